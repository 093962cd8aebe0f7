''' <summary>
''' Exercises the expense screen the way a user would, through its buttons, its OutObject dialog and
''' its grid, and checks both the dataset the screen holds and the database rows behind it. Each
''' test first empties the tables with Reset, often seeding the four Payees rows, and then opens the
''' screen through ExpenseScreen on a fresh Start window. Dialogs are answered inside Run. Each Run
''' clears Messages before collecting message box texts, so an assertion on Messages sees only the
''' latest Run.
''' </summary>
Public Class ExpenseTests
    Inherits UiTest

    ''' <summary>
    ''' Bakker appears twice and Slager once, and one row each has a NULL remark or a NULL payee.
    ''' The tests rely on these for the distinct-suggestion, NULL-display and delete cases. Amounts
    ''' read back divided by 10000, so 120000 shows as 12.
    ''' </summary>
    Private Const Payees As String = "INSERT INTO myOutgoingItems (myDate, myAmount, myOwner, myRemark) VALUES ('2026-01-07 00:00:00.000', 42500, 'Bakker', 'Brood'), ('2026-01-09 00:00:00.000', 120000, 'Slager', 'Worst'), ('2026-02-07 00:00:00.000', 38000, 'Bakker', NULL), ('2026-02-08 00:00:00.000', 9900, NULL, 'Kiosk')"

    ''' <summary>
    ''' ShowStart first closes any windows left over. The Uitgaand click then puts the screen in the
    ''' Start window's right panel, where PanelScreen expects exactly one.
    ''' </summary>
    Private Function ExpenseScreen() As f_Outgoing
        Dim window As Start = ShowStart()
        window.Outgoing_btn.PerformClick()
        Return PanelScreen(Of f_Outgoing)(window)
    End Function

    <Fact>
    Public Sub NieuwSuggestsEachStoredPayeeOnceAndStoresAPayeeCutTo50Characters()
        Reset(Payees)
        Dim screen As f_Outgoing = ExpenseScreen()
        Dim suggestions As New List(Of String)
        ' Sixty characters, fifty x's followed by ten digits, so the stored payee must be exactly
        ' the x's.
        Dim payee As String = New String("x"c, 50) & "0123456789"
        Run(Sub() screen.New_Button.PerformClick(),
            Sub(dialog)
                Dim expense As OutObject = CType(dialog, OutObject)
                ' The suggestions are read before anything is typed, so the list holds only what
                ' the dialog offers from stored payees.
                suggestions.AddRange(expense.ThisOwner.AutoCompleteCustomSource.Cast(Of String)())
                expense.ThisDtp.Value = New Date(2026, 3, 2)
                expense.ThisNud.Value = 19.99D
                expense.ThisOwner.Text = payee
                expense.ThisRemark.Text = "Abonnement"
                expense.OK_Button.PerformClick()
            End Sub)

        ' Bakker is stored twice and the NULL payee is not offered, so exactly two distinct
        ' suggestions are expected.
        Assert.Equal({"Bakker", "Slager"}, suggestions.OrderBy(Function(s) s))
        ' The IsmyRemarkNull test comes first, which passes over the seeded Bakker row whose
        ' remark is NULL before any remark is compared.
        Dim row = screen.SimplyHomeDBDataSet.myOutgoingItems.Single(Function(r) Not r.IsmyRemarkNull() AndAlso r.myRemark = "Abonnement")
        Assert.Equal(payee.Substring(0, 50), row.myOwner)
        Assert.Equal(19.99D, row.myAmount)
        Assert.Equal(New Date(2026, 3, 2), row.myDate)
    End Sub

    <Fact>
    Public Sub AnnuleerDeletesTheNewRowWhateverWasTyped()
        Reset()
        Dim screen As f_Outgoing = ExpenseScreen()
        Run(Sub() screen.New_Button.PerformClick(),
            Sub(dialog)
                Dim expense As OutObject = CType(dialog, OutObject)
                expense.ThisNud.Value = 2.5D
                expense.ThisOwner.Text = "Bakker"
                expense.Cancel_Button.PerformClick()
            End Sub)
        ' Cancel on a new row must leave the table empty even though an amount and a payee were
        ' typed.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM myOutgoingItems")))
    End Sub

    <Fact>
    Public Sub AFailedWijzigShowsAMessageAndKeepsTheDialogOpen()
        Reset(Payees)
        Dim screen As f_Outgoing = ExpenseScreen()
        ' Selects row 1, which the Wijzig test shows to be the Slager row.
        ClickCell(screen.DataGridView1, "myOwner", 1)
        Dim result As DialogResult
        Run(Sub() screen.Change_Button.PerformClick(),
            Sub(dialog)
                Dim expense As OutObject = CType(dialog, OutObject)
                expense.ThisOwner.Text = "Beenhouwer"
                ' The database can no longer be reached.
                expense.MyOutgoingItemsTableAdapter.Connection.ConnectionString = "Data Source=localhost,1;Connect Timeout=2"
                ' The result is read before Cancel closes the dialog. A failed save must leave it
                ' None, so the dialog stays open.
                expense.OK_Button.PerformClick()
                result = expense.DialogResult
                expense.Cancel_Button.PerformClick()
            End Sub)

        ' Exactly one message box, the update error, and the database keeps the old payee.
        Assert.Equal({"Fout tijdens update van huidig item"}, Messages)
        Assert.Equal(DialogResult.None, result)
        Assert.Equal("Slager", Sql("SELECT myOwner FROM myOutgoingItems WHERE myRemark = 'Worst'"))
    End Sub

    <Fact>
    Public Sub WijzigShowsTheSelectedRowAndStoresTheNewValuesInIt()
        Reset(Payees)
        Dim screen As f_Outgoing = ExpenseScreen()
        ' The id is read from the dataset before the click, so the dialog check and the SQL check
        ' refer to the same row.
        Dim id As Long = screen.SimplyHomeDBDataSet.myOutgoingItems(1).myId
        ClickCell(screen.DataGridView1, "myOwner", 1)
        Run(Sub() screen.Change_Button.PerformClick(),
            Sub(dialog)
                Dim expense As OutObject = CType(dialog, OutObject)
                Assert.Equal({id.ToString(), "Wijzig", "Slager"}, {expense.ThisId.Text, expense.OK_Button.Text, expense.ThisOwner.Text})
                ' The seeded 120000 shows in the dialog as 12.
                Assert.Equal(12D, expense.ThisNud.Value)
                expense.ThisOwner.Text = "Beenhouwer"
                expense.OK_Button.PerformClick()
            End Sub)

        Assert.Equal("Beenhouwer", Sql("SELECT myOwner FROM myOutgoingItems WHERE myId = " & id))
        ' The amount is unchanged because only the payee was edited.
        Assert.Equal(12D, screen.SimplyHomeDBDataSet.myOutgoingItems.FindBymyId(id).myAmount)

        ' A payee that the database holds as NULL opens as an empty one.
        ClickCell(screen.DataGridView1, "myOwner", 3)
        Run(Sub() screen.Change_Button.PerformClick(),
            Sub(dialog)
                Assert.Equal({"", "Kiosk"}, {CType(dialog, OutObject).ThisOwner.Text, CType(dialog, OutObject).ThisRemark.Text})
                CType(dialog, OutObject).Cancel_Button.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub GridEditsAreSavedAndAFailedSaveKeepsTheButtonEnabled()
        Reset(Payees)
        Dim screen As f_Outgoing = ExpenseScreen()
        ' Saving is disabled until a grid edit. The first save below shows that a successful save
        ' disables it again.
        Assert.False(screen.SaveChanges_Button.Enabled)
        Assert.True(TypeInCell(screen.DataGridView1, "myOwner", 1, "Beenhouwer"))
        ' Row 3 is the one whose payee is NULL, so after the save group_concat lists only the
        ' three named payees.
        DeleteRow(screen.DataGridView1, 3)
        Run(Sub() screen.SaveChanges_Button.PerformClick())
        Assert.False(screen.SaveChanges_Button.Enabled)
        Assert.Equal("Bakker,Beenhouwer,Bakker", Sql("SELECT group_concat(myOwner) FROM myOutgoingItems"))

        ' Changing the row behind the screen leaves the grid's copy out of date, so the next save,
        ' a remark edit on that row, is refused.
        Sql("UPDATE myOutgoingItems SET myOwner = 'Molenaar' WHERE myOwner = 'Beenhouwer'")
        TypeInCell(screen.DataGridView1, "myRemark", 1, "Gehakt")
        Run(Sub() screen.SaveChanges_Button.PerformClick())
        Assert.Equal({"Fout tijdens toepassen van de wijzigingen"}, Messages)
        Assert.True(screen.SaveChanges_Button.Enabled)
    End Sub

    <Fact>
    Public Sub CellChecksRejectNoDateNoNumberAndAmountsOnOrPastTheBounds()
        Reset(Payees)
        Dim grid As DataGridView = ExpenseScreen().DataGridView1
        Dim amountMessage As String = "Ongeldig formaat, enkel getallen tussen -999.999.999,99 en 999.999.999 zijn toegestaan"
        ' Each check holds a column, the typed text and the expected message. Both 1000000000 and
        ' -1000000000 lie past the bounds.
        For Each check In {({"myDate", "morgen", "Ongeldig formaat, enkel datums zijn toegestaan, bv 31/12/2001"}),
                           ({"myAmount", "veel", amountMessage}), ({"myAmount", "1000000000", amountMessage}), ({"myAmount", "-1000000000", amountMessage})}
            Dim kept As Boolean
            ' TypeInCell returns False when the grid keeps the cell for correction, so kept is
            ' True for a refused value.
            Run(Sub() kept = Not TypeInCell(grid, check(0), 0, check(1)))
            Assert.True(kept, check(1))
            Assert.Equal({check(2)}, Messages)
            ' Undoes the refused edit so that the next check starts on an unedited cell.
            grid.CancelEdit()
        Next
        ' 999999999.99, just below 1000000000, is accepted.
        Assert.True(TypeInCell(grid, "myAmount", 0, (999999999.99D).ToString()))
    End Sub

End Class

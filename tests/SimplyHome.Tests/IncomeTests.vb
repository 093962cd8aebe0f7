''' <summary>
''' Exercises the income screen through its Nieuw, Wijzig and Wijzigingen opslaan buttons, its
''' MoneyObject dialog and its grid. It checks both the dataset the screen holds and the rows in the
''' database. Each test starts from Reset, either empty, with one zero row or with the two TwoRows
''' rows, and opens the screen through IncomeScreen on a fresh Start window. Messages holds only the
''' message box texts of the latest Run.
''' </summary>
Public Class IncomeTests
    Inherits UiTest

    ''' <summary>
    ''' Two seed rows, Loon then Rente. Amounts read back divided by 10000, so the Rente row's 25000
    ''' shows as 2.5.
    ''' </summary>
    Private Const TwoRows As String = "INSERT INTO myIncomingItems (myDate, myAmount, myRemark) VALUES ('2026-01-05 00:00:00.000', 1500000, 'Loon'), ('2026-02-05 00:00:00.000', 25000, 'Rente')"

    Private Function IncomeScreen() As f_Incoming
        Dim window As Start = ShowStart()
        window.Incoming_btn.PerformClick()
        Return PanelScreen(Of f_Incoming)(window)
    End Function

    <Fact>
    Public Sub NieuwStoresTheDialogsFieldsInTheRowItInsertedAndReloadsTheList()
        Reset()
        Dim screen As f_Incoming = IncomeScreen()
        ' Captured inside the dialog, where the id shown must be the one of the row that Nieuw
        ' stored.
        Dim shownId As String = Nothing
        Run(Sub() screen.New_Button.PerformClick(),
            Sub(dialog)
                Dim money As MoneyObject = CType(dialog, MoneyObject)
                shownId = money.ThisId.Text
                ' A time of day is set so that the check below shows only the date is stored.
                money.ThisDtp.Value = New Date(2026, 3, 14, 15, 30, 0)
                money.ThisNud.Value = 1234.56D
                money.ThisRemark.Text = "Loon maart"
                money.OK_Button.PerformClick()
            End Sub)

        ' Single also shows that OK filled the one row Nieuw made instead of adding a second.
        Dim row = screen.SimplyHomeDBDataSet.myIncomingItems.Single()
        Assert.Equal(shownId, row.myId.ToString())
        Assert.Equal(New Date(2026, 3, 14), row.myDate)
        Assert.Equal(1234.56D, row.myAmount)
        Assert.Equal("Loon maart", row.myRemark)
    End Sub

    <Fact>
    Public Sub AnnuleerDeletesTheNewRowWhateverWasTypedButNoExistingRow()
        ' One existing row with amount 0 and an empty remark, the same values a cancelled new row
        ' may carry, so the counts show that Cancel removes only the row Nieuw made.
        Reset("INSERT INTO myIncomingItems (myDate, myAmount, myRemark) VALUES ('2026-01-05 00:00:00.000', 0, '')")
        Dim screen As f_Incoming = IncomeScreen()
        ' Builds a dialog answer that types an amount and a remark and then presses Cancel.
        Dim cancel = Function(amount As Decimal, remark As String) _
            Sub(dialog As Form)
                Dim money As MoneyObject = CType(dialog, MoneyObject)
                money.ThisNud.Value = amount
                money.ThisRemark.Text = remark
                money.Cancel_Button.PerformClick()
            End Sub
        Run(Sub() screen.New_Button.PerformClick(), cancel(0D, ""))
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM myIncomingItems")))
        ' A changed amount, then a typed remark. Each time the count must return to the one seeded
        ' row.
        Run(Sub() screen.New_Button.PerformClick(), cancel(5D, ""))
        Run(Sub() screen.New_Button.PerformClick(), cancel(0D, "Bewaren"))
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM myIncomingItems")))

        ' An existing row with amount 0 and no remark stays as well.
        ClickCell(screen.DataGridView1, "myRemark", 0)
        ' Cancel from Wijzig with the same zero and empty values must not delete the selected row.
        Run(Sub() screen.Change_Button.PerformClick(), cancel(0D, ""))
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM myIncomingItems")))
    End Sub

    <Fact>
    Public Sub WijzigShowsTheSelectedRowAndStoresTheNewValuesInIt()
        Reset(TwoRows)
        Dim screen As f_Incoming = IncomeScreen()
        ' Row 1 is the Rente row. Its id is read up front for the dialog check and the SQL checks.
        Dim id As Long = screen.SimplyHomeDBDataSet.myIncomingItems(1).myId
        ClickCell(screen.DataGridView1, "myRemark", 1)
        Run(Sub() screen.Change_Button.PerformClick(),
            Sub(dialog)
                Dim money As MoneyObject = CType(dialog, MoneyObject)
                Assert.Equal({id.ToString(), "Wijzig", "Rente"}, {money.ThisId.Text, money.OK_Button.Text, money.ThisRemark.Text})
                ' The seeded 25000 shows as 2.5.
                Assert.Equal(2.5D, money.ThisNud.Value)
                Assert.Equal(New Date(2026, 2, 5), money.ThisDtp.Value.Date)
                money.ThisNud.Value = 3.75D
                money.ThisRemark.Text = "Rente februari"
                money.OK_Button.PerformClick()
            End Sub)

        Assert.Equal("Rente februari", Sql("SELECT myRemark FROM myIncomingItems WHERE myId = " & id))
        Assert.Equal(3.75D, screen.SimplyHomeDBDataSet.myIncomingItems.FindBymyId(id).myAmount)
        ' The other row keeps its remark, so Wijzig changed only the selected row.
        Assert.Equal("Loon", Sql("SELECT myRemark FROM myIncomingItems WHERE myId <> " & id))

        ' A remark that the database holds as NULL opens as an empty one.
        Sql("UPDATE myIncomingItems SET myRemark = NULL WHERE myId = " & id)
        ' The screen is opened again so that it reloads the row whose remark was just set to NULL
        ' behind it.
        screen = IncomeScreen()
        ClickCell(screen.DataGridView1, "myRemark", 1)
        Run(Sub() screen.Change_Button.PerformClick(),
            Sub(dialog)
                Assert.Equal("", CType(dialog, MoneyObject).ThisRemark.Text)
                CType(dialog, MoneyObject).Cancel_Button.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub GridEditsAreSavedByWijzigingenOpslaan()
        Reset(TwoRows)
        Dim screen As f_Incoming = IncomeScreen()
        Assert.False(screen.SaveChanges_Button.Enabled)

        Assert.True(TypeInCell(screen.DataGridView1, "myRemark", 0, "Loon januari"))
        ' The first grid edit enables saving.
        Assert.True(screen.SaveChanges_Button.Enabled)
        ' The Rente row is deleted in the same save as the remark edit.
        DeleteRow(screen.DataGridView1, 1)
        Run(Sub() screen.SaveChanges_Button.PerformClick())

        ' A successful save shows no message and disables the button again.
        Assert.Empty(Messages)
        Assert.False(screen.SaveChanges_Button.Enabled)
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM myIncomingItems")))
        Assert.Equal("Loon januari", Sql("SELECT myRemark FROM myIncomingItems"))
    End Sub

    <Fact>
    Public Sub ASaveOverARowChangedSinceItWasReadShowsAMessageAndStaysEnabled()
        Reset(TwoRows)
        Dim screen As f_Incoming = IncomeScreen()
        ' Changed behind the screen after it loaded, so the grid's copy of the Loon row is out of
        ' date and the save must fail.
        Sql("UPDATE myIncomingItems SET myAmount = 1 WHERE myRemark = 'Loon'")
        TypeInCell(screen.DataGridView1, "myRemark", 0, "Loon januari")
        Run(Sub() screen.SaveChanges_Button.PerformClick())

        Assert.Equal({"Fout tijdens toepassen van wijzigingen"}, Messages)
        Assert.True(screen.SaveChanges_Button.Enabled)
        ' The remark edit was not written: the changed row still has its old remark.
        Assert.Equal("Loon", Sql("SELECT myRemark FROM myIncomingItems WHERE myAmount = 1"))
    End Sub

    <Fact>
    Public Sub CellChecksRejectNoDateNoNumberAndAmountsOnOrPastTheBounds()
        Reset(TwoRows)
        Dim grid As DataGridView = IncomeScreen().DataGridView1
        Dim dateMessage As String = "Ongeldig formaat, enkel datums toegestaan, bv 31/12/2001"
        Dim amountMessage As String = "Ongeldig formaat, enkel getallen tussen -999.999.999,99 en 999.999.999 zijn toegestaan"
        ' Each check holds a column, the typed text and the expected message. The date message is
        ' worded differently from the expense screen's.
        For Each check In {({"myDate", "geen datum", dateMessage}), ({"myAmount", "veel", amountMessage}),
                           ({"myAmount", "1000000000", amountMessage}), ({"myAmount", "-1000000000", amountMessage})}
            Dim kept As Boolean
            ' kept is True when TypeInCell reports that the grid kept the cell for correction.
            Run(Sub() kept = Not TypeInCell(grid, check(0), 0, check(1)))
            Assert.True(kept, check(1))
            Assert.Equal({check(2)}, Messages)
            ' Undoes the refused edit before the next check.
            grid.CancelEdit()
        Next
        ' Both 999999999.99 and -999999999.99 are accepted, on different rows.
        Assert.True(TypeInCell(grid, "myAmount", 0, (999999999.99D).ToString()))
        Assert.True(TypeInCell(grid, "myAmount", 1, (-999999999.99D).ToString()))
    End Sub

End Class

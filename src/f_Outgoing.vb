''' <summary>
''' Lists outgoing items by filling a dataset table through a table adapter and showing it in a
''' grid, where rows can be edited inline or removed. Edited cells and removed rows enable the save
''' button, which writes the table back through the same adapter. New and change buttons open an
''' OutObject dialog instead and, when it returns OK, refill the table. The shared m_isLoading flag
''' is raised around each refill so that rows arriving then do not count as edits. Typed cells are
''' checked by column name, and a value that fails is rejected with a message.
''' </summary>
Public Class f_Outgoing

    ''' <summary>
    ''' True while Fill loads the grid, so that the value and row events it raises do not enable
    ''' saving.
    ''' </summary>
    Private m_isLoading As Boolean = True 'tracks when form reads data.  Don't trigger change event when isLoading is set to True

    Private Sub f_Outgoing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MyOutgoingItemsTableAdapter.Fill(Me.SimplyHomeDBDataSet.myOutgoingItems)
        ' The flag starts True, so the rows added by this first Fill leave the save button
        ' disabled.
        m_isLoading = False

    End Sub

    Private Sub refreshCurrentView()
        ' A dialog has changed the stored data, so the table is filled again, and raising the flag
        ' around Fill keeps the reload from enabling saving.
        m_isLoading = True
        Me.MyOutgoingItemsTableAdapter.Fill(Me.SimplyHomeDBDataSet.myOutgoingItems)
        m_isLoading = False
    End Sub



#Region "User Changes And Save"

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged

        ' Only edits made after loading has finished count as changes worth saving.
        If Not m_isLoading Then
            Me.SaveChanges_Button.Enabled = True
        End If

    End Sub

    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating

        ' The assignment converts the typed text to a date, and the variable exists only for that
        ' conversion: text that cannot be converted, including an empty cell, throws, and e.Cancel
        ' then keeps the user in the cell.
        If (DataGridView1.Columns(e.ColumnIndex).Name = "myDate") Then
            Try
                Dim typedDate As Date = e.FormattedValue
            Catch ex As Exception
                MessageBox.Show("Ongeldig formaat, enkel datums zijn toegestaan, bv 31/12/2001")
                e.Cancel = True
            End Try
        End If

        If (DataGridView1.Columns(e.ColumnIndex).Name = "myAmount") Then
            Try
                Dim typedAmount As Double = e.FormattedValue
                ' Only values strictly between minus and plus one billion pass: 999999999.99 is
                ' accepted, while 1000000000 and -1000000000 are rejected.
                If (typedAmount <= -1000000000 OrElse typedAmount >= 1000000000) Then
                    MessageBox.Show("Ongeldig formaat, enkel getallen tussen -999.999.999,99 en 999.999.999 zijn toegestaan")
                    e.Cancel = True
                End If
            Catch ex As Exception
                MessageBox.Show("Ongeldig formaat, enkel getallen tussen -999.999.999,99 en 999.999.999 zijn toegestaan")
                e.Cancel = True
            End Try
        End If

        If (DataGridView1.Columns(e.ColumnIndex).Name = "myOwner") Then
            Try
                ' Owner and remark only have to convert to text, so this check rejects little.
                Dim typedText As String = e.FormattedValue
            Catch ex As Exception
                MessageBox.Show("Ongeldig formaat, enkel tekst is toegestaan")
                e.Cancel = True
            End Try
        End If

        If (DataGridView1.Columns(e.ColumnIndex).Name = "myRemark") Then
            Try
                Dim typedText As String = e.FormattedValue
            Catch ex As Exception
                MessageBox.Show("Ongeldig formaat, enkel tekst is toegestaan")
                e.Cancel = True
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Mono parses the typed text before CellValidating, so text that is no date or no number
    ''' ends here: it gets the same message and the cell is kept.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Every column except myDate gets the number message, whichever column actually failed.
        If (DataGridView1.Columns(e.ColumnIndex).Name = "myDate") Then
            MessageBox.Show("Ongeldig formaat, enkel datums zijn toegestaan, bv 31/12/2001")
        Else
            MessageBox.Show("Ongeldig formaat, enkel getallen tussen -999.999.999,99 en 999.999.999 zijn toegestaan")
        End If
        ' Cancelling rejects the value instead of committing it to the row.
        e.Cancel = True
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Value changes and removed rows count as user edits.
        m_isLoading = False
    End Sub

    Private Sub DataGridView1_RowsRemoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        ' Same guard as for cell edits, so rows dropped during a refill are not treated as
        ' deletions by the user.
        If Not m_isLoading Then
            Me.SaveChanges_Button.Enabled = True
        End If
    End Sub

    Private Sub SaveChanges_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveChanges_Button.Click

        Try
            ' EndEdit pushes the row still being edited into the table first, or Update would not
            ' send it.
            MyOutgoingItemsBindingSource.EndEdit()
            MyOutgoingItemsTableAdapter.Update(SimplyHomeDBDataSet.myOutgoingItems)
            SaveChanges_Button.Enabled = False
        Catch ex As Exception
            MessageBox.Show("Fout tijdens toepassen van de wijzigingen")
            ' On failure the button stays enabled so the save can be retried.
            SaveChanges_Button.Enabled = True
        End Try

    End Sub

#End Region

    Private Sub New_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles New_Button.Click

        Dim f As New OutObject
        If (f.ShowDialog = Windows.Forms.DialogResult.OK) Then
            refreshCurrentView()
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        f.Dispose()
    End Sub

    Private Sub Change_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Change_Button.Click

        ' With no selected cell there is no row to edit.
        If DataGridView1.SelectedCells.Count <= 0 Then
            Exit Sub
        End If

        ' Create the new cOutObject and pass to new form OutObject

        Dim mOut As New cOutObject(DataGridView1.Item("myId", DataGridView1.SelectedCells(0).RowIndex).Value)
        ' Every field comes from the row of the first selected cell, and ToString turns a null
        ' owner or remark into empty text.
        mOut.OutDate = DataGridView1.Item("myDate", DataGridView1.SelectedCells(0).RowIndex).Value
        mOut.OutAmount = DataGridView1.Item("myAmount", DataGridView1.SelectedCells(0).RowIndex).Value
        mOut.OutOwner = DataGridView1.Item("myOwner", DataGridView1.SelectedCells(0).RowIndex).Value.ToString()
        mOut.OutRemark = DataGridView1.Item("myRemark", DataGridView1.SelectedCells(0).RowIndex).Value.ToString()

        Dim mEdit As New OutObject
        ' The dialog edits this copy, and the grid reflects the changes only through the refill
        ' that follows OK.
        mEdit.myCurrentObject = mOut

        If (mEdit.ShowDialog = Windows.Forms.DialogResult.OK) Then
            refreshCurrentView()
        End If
        mEdit.Dispose()

    End Sub

End Class

''' <summary>
''' Shows the myIncomingItems table in an editable grid and writes inline edits back to the database
''' through the table adapter when the save button is pressed. The m_isLoading flag is set around
''' each Fill. While it is set, the change and removal events leave the save button as it is. Typed
''' values are checked in CellValidating, or in DataError when parsing fails first, and a bad value
''' cancels the edit with a Dutch message. The New and Change buttons open a MoneyObject dialog, and
''' the grid is filled again from the database only when that dialog returns OK.
''' </summary>
Public Class f_Incoming

    ''' <summary>
    ''' True while Fill loads the grid, so the change and removal events it raises do not enable the
    ''' save button.
    ''' </summary>
    Dim m_isLoading As Boolean = True

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Private Sub Incoming_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MyIncomingItemsTableAdapter.Fill(Me.SimplyHomeDBDataSet.myIncomingItems)
        ' The flag starts True, so the events raised by this first Fill are ignored, and it is
        ' cleared only once the fill is done.
        m_isLoading = False

    End Sub

    Private Sub refreshCurrentView()
        ' Setting the flag first keeps a reload after a dialog from enabling the save button.
        m_isLoading = True
        Me.MyIncomingItemsTableAdapter.Fill(Me.SimplyHomeDBDataSet.myIncomingItems)
        m_isLoading = False
    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        If Not m_isLoading Then
            Me.SaveChanges_Button.Enabled = True
        End If
    End Sub

    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        ' CType converts the formatted text to a Date, and a failed conversion cancels the edit,
        ' so the cell keeps focus until the value is valid.
        If Me.DataGridView1.Columns(e.ColumnIndex).Name = "myDate" Then
            Try
                Dim typedDate As Date = CType(e.FormattedValue, Date)
            Catch ex As Exception
                MessageBox.Show("Ongeldig formaat, enkel datums toegestaan, bv 31/12/2001")
                e.Cancel = True
                Exit Sub
            End Try
        End If
        If Me.DataGridView1.Columns(e.ColumnIndex).Name = "myAmount" Then
            Try
                Dim typedAmount As Double = CType(e.FormattedValue, Double)
                ' Both bounds are strict: 999999999.99 passes, but 1000000000 or -1000000000 is
                ' rejected and the edit is cancelled.
                If typedAmount <= -1000000000 OrElse typedAmount >= 1000000000 Then
                    MessageBox.Show("Ongeldig formaat, enkel getallen tussen -999.999.999,99 en 999.999.999 zijn toegestaan")
                    e.Cancel = True
                End If
            Catch ex As Exception
                MessageBox.Show("Ongeldig formaat, enkel getallen tussen -999.999.999,99 en 999.999.999 zijn toegestaan")
                e.Cancel = True
                Exit Sub
            End Try
        End If
        If Me.DataGridView1.Columns(e.ColumnIndex).Name = "myRemark" Then
            Try
                ' This conversion is the only check for remarks.
                Dim typedText As String = CType(e.FormattedValue, String)
            Catch ex As Exception
                MessageBox.Show("Ongeldig formaat, enkel tekst toegestaan")
                e.Cancel = True
                Exit Sub
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Mono parses the typed text before CellValidating, so text that is no date or no number
    ''' ends here: it gets the same message and the cell is kept.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Any column other than myDate gets the number message, myRemark included.
        If Me.DataGridView1.Columns(e.ColumnIndex).Name = "myDate" Then
            MessageBox.Show("Ongeldig formaat, enkel datums toegestaan, bv 31/12/2001")
        Else
            MessageBox.Show("Ongeldig formaat, enkel getallen tussen -999.999.999,99 en 999.999.999 zijn toegestaan")
        End If
        e.Cancel = True
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A cell click clears the flag, so edits made after it enable the save button even if the
        ' flag was still set.
        m_isLoading = False
    End Sub

    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        ' A deleted row counts as an unsaved change, just as an edited cell does.
        If Not m_isLoading Then
            Me.SaveChanges_Button.Enabled = True
        End If
    End Sub

    Private Sub SaveChanges_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveChanges_Button.Click
        Try
            ' Writes the added, changed and deleted rows of the table back to the database, the row
            ' still being edited in the grid included.
            Me.MyIncomingItemsBindingSource.EndEdit()
            Me.MyIncomingItemsTableAdapter.Update(Me.SimplyHomeDBDataSet.myIncomingItems)
            ' The button is disabled only after Update succeeds. On failure it stays enabled, so
            ' the user can retry.
            Me.SaveChanges_Button.Enabled = False
        Catch ex As Exception
            MessageBox.Show("Fout tijdens toepassen van wijzigingen")
            Me.SaveChanges_Button.Enabled = True
        End Try
    End Sub

    Private Sub New_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles New_Button.Click
        ' A dialog with no current object is used to enter a new item. The dialog is disposed here
        ' because ShowDialog does not dispose it.
        Dim moneyDialog As New MoneyObject()
        If moneyDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.refreshCurrentView()
        End If
        moneyDialog.Dispose()
    End Sub

    Private Sub Change_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Change_Button.Click
        ' The row of the first selected cell is used. Its id, date, amount and remark are copied
        ' into a cMoneyObject and handed to the dialog to edit.
        If DataGridView1.SelectedCells.Count > 0 Then
            Dim currentObject As New cMoneyObject(CType(Me.DataGridView1.Item("myId", Me.DataGridView1.SelectedCells(0).RowIndex).Value, Long))
            currentObject.MoneyDate = CType(Me.DataGridView1.Item("myDate", Me.DataGridView1.SelectedCells(0).RowIndex).Value, Date)
            currentObject.MoneyAmount = CType(Me.DataGridView1.Item("myAmount", Me.DataGridView1.SelectedCells(0).RowIndex).Value, Double)
            currentObject.MoneyRemark = Me.DataGridView1.Item("myRemark", Me.DataGridView1.SelectedCells(0).RowIndex).Value.ToString()
            Dim moneyDialog As New MoneyObject()
            moneyDialog.myCurrentObject = currentObject
            If moneyDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Me.refreshCurrentView()
            End If
            moneyDialog.Dispose()
        End If
    End Sub
End Class

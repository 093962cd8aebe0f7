<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user does, and the database behind them.
''' </summary>
Module Ui

    ''' <summary>
    ''' The text of each message box that Run closed.
    ''' </summary>
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>
    ''' Runs action while a timer answers, in turn, each dialog that it opens with the next of
    ''' answers, and closes each message box.
    ''' </summary>
    Public Sub Run(ByVal action As Action, ByVal ParamArray answers As Action(Of Form)())
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim handled As New HashSet(Of Form)
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not dialog.Modal OrElse Not dialog.Visible OrElse handled.Contains(dialog) Then Continue For
                    handled.Add(dialog)
                    Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    If text IsNot Nothing Then
                        Messages.Add(CStr(text.GetValue(dialog)))
                        dialog.Close()
                    ElseIf pending.Count > 0 Then
                        ' Answered after this tick, so that its own message boxes get ticks too; a
                        ' failed answer closes its dialog and fails the test.
                        Dim answer As Action(Of Form) = pending.Dequeue()
                        dialog.BeginInvoke(New Action(
                            Sub()
                                Try
                                    answer(dialog)
                                Catch ex As Exception
                                    failure = ex
                                    dialog.Close()
                                End Try
                            End Sub))
                    Else
                        dialog.Close()
                    End If
                Next
            End Sub
        Messages.Clear()
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
            ' Message boxes and dialogs that a failed answer closed may be left undisposed, and Mono's
            ' finalizer chokes on them at exit.
            For Each dialog As Form In handled
                dialog.Dispose()
            Next
        End Try
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Assert.Empty(pending)
    End Sub

    ''' <summary>
    ''' The main window, shown as My.Application shows it, once the last test's windows are closed.
    ''' </summary>
    Public Function ShowStart() As Start
        CloseAll()
        Dim window As New Start()
        window.Show()
        Return window
    End Function

    ''' <summary>
    ''' Closes and disposes every open window, the screens that Start dropped from its panel too.
    ''' </summary>
    Public Sub CloseAll()
        For Each left As Form In Application.OpenForms.Cast(Of Form)().ToList()
            left.Close()
            left.Dispose()
        Next
    End Sub

    Public Function PanelScreen(Of T As Form)(ByVal window As Start) As T
        Return window.SplitContainer1.Panel2.Controls.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' A click on the grid's cell.
    ''' </summary>
    Public Sub ClickCell(ByVal grid As DataGridView, ByVal column As String, ByVal row As Integer)
        grid.CurrentCell = grid.Item(column, row)
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(grid, {New DataGridViewCellEventArgs(grid.Columns(column).Index, row)})
    End Sub

    ''' <summary>
    ''' Types text into the cell and leaves it; False when the grid kept the cell for a correction.
    ''' </summary>
    Public Function TypeInCell(ByVal grid As DataGridView, ByVal column As String, ByVal row As Integer, ByVal text As String) As Boolean
        ClickCell(grid, column, row)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        Return grid.EndEdit()
    End Function

    ''' <summary>
    ''' The row selected by its header, then the Delete key.
    ''' </summary>
    Public Sub DeleteRow(ByVal grid As DataGridView, ByVal row As Integer)
        grid.ClearSelection()
        grid.Rows(row).Selected = True
        GetType(DataGridView).GetMethod("ProcessDeleteKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(grid, {Keys.Delete})
    End Sub

    Public Function Sql(ByVal statement As String) As Object
        Using connection As New SqlClient.SqlConnection(Global.SimplyHome.My.MySettings.Default.SimplyHomeDBConnectionString1)
            connection.Open()
            Using command As New SqlClient.SqlCommand(statement, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Empties both tables, then stores the given rows.
    ''' </summary>
    Public Sub Reset(ByVal ParamArray inserts As String())
        Sql("DELETE FROM myIncomingItems; DELETE FROM myOutgoingItems")
        For Each insert As String In inserts
            Sql(insert)
        Next
    End Sub

End Module

''' <summary>
''' A test that leaves no window behind.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class

''' <summary>
''' Restores the database from a backup file through the Herstel Backup dialog. It checks that the
''' backup's rows come back and that a missing file is reported. Restore answers the RestoreBackup
''' dialog, reports whether it closed with OK, and checks the window's cursor while the dialog is
''' open and after it closes.
''' </summary>
Public Class RestoreTests
    Inherits UiTest

    Private Shared Function Restore(ByVal window As Start, ByVal backupFile As String) As Boolean
        Dim restored As Boolean
        Run(Sub() window.RecoverBackup_btn.PerformClick(),
            Sub(dialog)
                Assert.Equal(Cursors.WaitCursor, window.Cursor)
                Dim restoring As RestoreBackup = CType(dialog, RestoreBackup)
                restoring.BackupFile.Text = backupFile
                restoring.OK_Button.PerformClick()
                restored = restoring.DialogResult = DialogResult.OK
                ' A failed restore leaves the dialog open, so Cancel closes it before Run ends.
                If Not restored Then restoring.Cancel_Button.PerformClick()
            End Sub)
        Assert.Equal(Cursors.Default, window.Cursor)
        Return restored
    End Function

    <Fact>
    Public Sub HerstelBackupBringsBackTheBackupsRowsAndDropsLaterOnes()
        Reset("INSERT INTO myIncomingItems (myDate, myAmount, myRemark) VALUES ('2026-01-05 00:00:00.000', 1500000, 'Voor de backup')")
        Dim backup As String = IO.Path.GetTempFileName()
        ' The copy holds only the Voor de backup row. The row inserted next must vanish on
        ' restore.
        IO.File.Copy(IO.Path.Combine(Environment.GetEnvironmentVariable("SIMPLYHOME_DATA"), "SimplyHomeDB.sqlite"), backup, True)
        Sql("INSERT INTO myIncomingItems (myDate, myAmount, myRemark) VALUES ('2026-01-06 00:00:00.000', 10000, 'Na de backup')")
        Dim window As Start = ShowStart()

        Assert.True(Restore(window, backup))
        Assert.Equal({"De backup is hersteld"}, Messages)
        window.Incoming_btn.PerformClick()
        Assert.Equal({"Voor de backup"}, PanelScreen(Of f_Incoming)(window).SimplyHomeDBDataSet.myIncomingItems.Select(Function(r) r.myRemark))

        ' A path that does not exist makes the restore fail with a message.
        Assert.False(Restore(window, backup & ".ontbreekt"))
        Assert.Equal({"Fout tijdens het herstellen van de backup"}, Messages)
        IO.File.Delete(backup)
    End Sub

End Class

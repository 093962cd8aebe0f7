''' <summary>
''' Lets the user pick a backup file, by dialog or by typing its path, and restores the
''' application's database from it over a connection to master. The database name comes from the
''' saved connection string, and both it and the file path go into the RESTORE statement as
''' parameters. A failed restore shows one generic message and leaves the dialog open. A successful
''' restore is confirmed and closes the dialog with OK, while Cancel closes it with Cancel.
''' </summary>
Public Class RestoreBackup

    '
    ' Bladeren: een backup bestand kiezen
    '
    Private Sub Browse_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browse_Button.Click
        If Me.OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.BackupFile.Text = Me.OpenFileDialog1.FileName
        End If
    End Sub

    '
    ' Herstel: de gekozen backup vervangt de databank
    '
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Try
            ' The database is restored from master, and no pooled connection may still use it.
            Dim builder As New SqlClient.SqlConnectionStringBuilder(My.Settings.SimplyHomeDBConnectionString1)
            Dim databaseName As String = builder.InitialCatalog
            builder.InitialCatalog = "master"
            SqlClient.SqlConnection.ClearAllPools()

            Using connection As New SqlClient.SqlConnection(builder.ConnectionString)
                Using command As New SqlClient.SqlCommand("RESTORE DATABASE @database FROM DISK = @disk WITH REPLACE", connection)
                    command.Parameters.AddWithValue("@database", databaseName)
                    command.Parameters.AddWithValue("@disk", Me.BackupFile.Text)
                    connection.Open()
                    command.ExecuteNonQuery()
                End Using
            End Using

        Catch exp As Exception

            MessageBox.Show("Fout tijdens het herstellen van de backup")
            ' Leaving here skips the success message and keeps the dialog open with the same path.
            ' The exception's own text is never shown.
            Exit Sub

        End Try

        MessageBox.Show("De backup is hersteld")

        ' Terugspringen
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    '
    ' "Annuleer" knop
    '
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class

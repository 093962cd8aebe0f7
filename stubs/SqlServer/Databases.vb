' Stand-in for SQL Server: one SQLite file a database, made from the schema script the first time
' it is served; RESTORE DATABASE copies a backup (a copy of such a file) over it.
Imports Microsoft.Data.Sqlite

Public Class Databases
    Private ReadOnly m_Folder As String
    Private ReadOnly m_SchemaScript As String
    Private ReadOnly m_Lock As New Object

    Public Sub New(ByVal folder As String, ByVal schemaScript As String)
        m_Folder = folder
        m_SchemaScript = schemaScript
    End Sub

    Private Function FileOf(ByVal database As String) As String
        Return IO.Path.Combine(m_Folder, database & ".sqlite")
    End Function

    Private Function ConnectionString(ByVal database As String) As String
        Return New SqliteConnectionStringBuilder() With {
            .DataSource = FileOf(database),
            .Pooling = False,
            .DefaultTimeout = 30}.ToString()
    End Function

    ''' <summary>
    ''' An open connection to the database; master, which holds no tables here, is kept in memory.
    ''' </summary>
    Public Function Open(ByVal database As String) As SqliteConnection
        If String.Equals(database, "master", StringComparison.OrdinalIgnoreCase) OrElse database = "" Then
            Dim memory As New SqliteConnection("Data Source=:memory:")
            memory.Open()
            Return memory
        End If
        SyncLock m_Lock
            Dim isNew As Boolean = Not IO.File.Exists(FileOf(database))
            Dim connection As New SqliteConnection(ConnectionString(database))
            connection.Open()
            If isNew Then
                For Each batch As String In Text.RegularExpressions.Regex.Split(IO.File.ReadAllText(m_SchemaScript), "^\s*GO\s*$", Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
                    For Each statement As String In SqlTranslator.Split(batch)
                        Using command As SqliteCommand = connection.CreateCommand()
                            command.CommandText = SqlTranslator.Translate(statement)
                            command.ExecuteNonQuery()
                        End Using
                    Next
                Next
            End If
            Return connection
        End SyncLock
    End Function

    ''' <summary>
    ''' Replaces the database's contents with those of the backup file.
    ''' </summary>
    Public Sub Restore(ByVal database As String, ByVal backupFile As String)
        If Not IO.File.Exists(backupFile) Then
            Throw New IO.FileNotFoundException("Cannot open backup device '" & backupFile & "'.")
        End If
        SyncLock m_Lock
            Using source As New SqliteConnection("Data Source=" & backupFile & ";Mode=ReadOnly;Pooling=False")
                source.Open()
                Using target As New SqliteConnection(ConnectionString(database))
                    target.Open()
                    source.BackupDatabase(target)
                End Using
            End Using
        End SyncLock
    End Sub
End Class

' Stand-in for SQL Server: turns the T-SQL that the project sends into SQLite's.
Imports System.Text.RegularExpressions

Public Module SqlTranslator

    ''' <summary>
    ''' The statements of a batch, split at each semicolon outside quotes and brackets.
    ''' </summary>
    Public Function Split(ByVal batch As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New Text.StringBuilder()
        Dim closing As Char = Nothing
        For Each c As Char In batch
            If closing <> Nothing Then
                If c = closing Then closing = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                closing = c
            ElseIf c = "["c Then
                closing = "]"c
            ElseIf c = ";"c Then
                statements.Add(current.ToString())
                current.Clear()
                Continue For
            End If
            current.Append(c)
        Next
        statements.Add(current.ToString())
        statements.RemoveAll(Function(s) s.Trim() = "")
        Return statements
    End Function

    ''' <summary>
    ''' One T-SQL statement in SQLite's words: no dbo schema, SCOPE_IDENTITY() as
    ''' last_insert_rowid(), an IDENTITY column as SQLite's INTEGER key, no (MAX) and no N prefix.
    ''' </summary>
    Public Function Translate(ByVal statement As String) As String
        Dim sql As String = Regex.Replace(statement, "(\[dbo\]|\bdbo)\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\b\w+\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)", "INTEGER", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\(\s*MAX\s*\)", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bN'", "'")
        Return sql
    End Function

End Module

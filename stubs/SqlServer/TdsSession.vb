' Stand-in for SQL Server: one client connection speaking TDS 7.4 (prelogin, login, SQL batches and
' sp_executesql RPCs), whose SQL runs on SQLite. Dates are stored as text, money as 1/10000 units.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

''' <summary>
''' Serves one client connection of the Tabular Data Stream protocol, answering prelogin, login, SQL
''' batches, sp_executesql calls and attention messages. The SQL runs on a SQLite connection that is
''' opened at login. Run reads messages until the client leaves, then disposes that connection and
''' the socket. Unlike SQL Server, it splits each batch into statements itself and types every
''' result column as bigint, datetime, money or nvarchar(max). It also takes only integer, money,
''' datetime and nvarchar parameters.
''' </summary>
Public Class TdsSession
    ''' <summary>
    ''' Replies are cut into packets of this fixed size whatever size the client asked for at login,
    ''' and no packet-size change is announced, unlike SQL Server.
    ''' </summary>
    Private Const PacketSize As Integer = 4096
    Private Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly BaseDate As New Date(1900, 1, 1)

    Private Enum Column
        BigInt
        DateTime
        Money
        NVarChar
    End Enum

    Private ReadOnly m_Client As TcpClient
    Private ReadOnly m_Stream As NetworkStream
    Private ReadOnly m_Databases As Databases
    Private m_Database As String = "master"
    Private m_Sqlite As SqliteConnection

    Public Sub New(ByVal client As TcpClient, ByVal databases As Databases)
        m_Client = client
        m_Stream = client.GetStream()
        m_Databases = databases
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message As Byte() = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : Send(&H4, PreloginAnswer())
                    Case &H10 : Send(&H4, Login(message))
                    Case &H1 : Send(&H4, Execute(Encoding.Unicode.GetString(message, AllHeadersLength(message), message.Length - AllHeadersLength(message)), New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)))
                    Case &H3 : Send(&H4, Rpc(message))
                    Case &H6 : Send(&H4, Done(&H20, 0, 0))
                    Case Else : Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine("SQL Server stand-in: connection dropped: " & ex.Message)
        Finally
            If m_Sqlite IsNot Nothing Then m_Sqlite.Dispose()
            m_Client.Close()
        End Try
    End Sub

#Region "Packets"

    ''' <summary>
    ''' The payload of one message, which may span several packets; Nothing once the client is gone.
    ''' </summary>
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim payload As New MemoryStream()
        Do
            Dim header(7) As Byte
            If Not ReadExactly(header) Then Return Nothing
            type = header(0)
            Dim body(((CInt(header(2)) << 8) Or header(3)) - 9) As Byte
            If Not ReadExactly(body) Then Return Nothing
            payload.Write(body, 0, body.Length)
            If (header(1) And &H1) <> 0 Then Return payload.ToArray()
        Loop
    End Function

    Private Function ReadExactly(ByVal buffer As Byte()) As Boolean
        Dim done As Integer = 0
        While done < buffer.Length
            Dim count As Integer = m_Stream.Read(buffer, done, buffer.Length - done)
            If count = 0 Then Return False
            done += count
        End While
        Return True
    End Function

    Private Sub Send(ByVal type As Byte, ByVal payload As Byte())
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim size As Integer = Math.Min(PacketSize - 8, payload.Length - offset)
            Dim last As Boolean = offset + size >= payload.Length
            Dim packet(size + 7) As Byte
            packet(0) = type
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            packet(6) = packetId
            Buffer.BlockCopy(payload, offset, packet, 8, size)
            m_Stream.Write(packet, 0, packet.Length)
            offset += size
            packetId = CByte((packetId + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub

    Private Shared Function AllHeadersLength(ByVal message As Byte()) As Integer
        Return BitConverter.ToInt32(message, 0)
    End Function

#End Region

#Region "Prelogin and login"

    Private Shared Function PreloginAnswer() As Byte()
        ' Options: VERSION (6 bytes), ENCRYPTION = not supported, INSTOPT, THREADID, MARS = off.
        Dim options As Byte()() = {New Byte() {&HF, &H0, &H7, &HD0, &H0, &H0}, New Byte() {&H2}, New Byte() {&H0}, New Byte() {}, New Byte() {&H0}}
        Dim result As New MemoryStream()
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            result.Write(New Byte() {CByte(i), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(options(i).Length)}, 0, 5)
            offset += options(i).Length
        Next
        result.WriteByte(&HFF)
        For Each data As Byte() In options
            result.Write(data, 0, data.Length)
        Next
        Return result.ToArray()
    End Function

    ''' <summary>
    ''' The login's user name and password are never read, so every login is accepted, unlike SQL
    ''' Server, which checks them. Only the database name is taken from the message.
    ''' </summary>
    Private Function Login(ByVal message As Byte()) As Byte()
        Dim databaseOffset As Integer = BitConverter.ToUInt16(message, 68)
        Dim databaseLength As Integer = BitConverter.ToUInt16(message, 70)
        If databaseLength > 0 Then m_Database = Encoding.Unicode.GetString(message, databaseOffset, databaseLength * 2)

        Dim tokens As New TokenWriter()
        Try
            ' A database that does not exist yet is created from the schema script here rather
            ' than refused, so error 4060 is sent only when opening itself fails.
            m_Sqlite = m_Databases.Open(m_Database)
        Catch ex As Exception
            tokens.ErrorToken(4060, "Cannot open database """ & m_Database & """ requested by the login. " & ex.Message)
            tokens.Write(Done(&H2, 0, 0))
            Return tokens.ToArray()
        End Try

        tokens.EnvChange(1, Encoding.Unicode.GetBytes(m_Database), True)
        tokens.EnvChange(7, Collation, False)
        Dim program As Byte() = Encoding.Unicode.GetBytes("SQL Server stand-in")
        tokens.WriteByte(&HAD)
        tokens.Write(CUShort(1 + 4 + 1 + program.Length + 4))
        tokens.WriteByte(1)
        tokens.Write(New Byte() {&H74, &H0, &H0, &H4})
        tokens.WriteByte(CByte(program.Length \ 2))
        tokens.Write(program)
        tokens.Write(New Byte() {15, 0, 7, 208})
        tokens.Write(Done(0, 0, 0))
        Return tokens.ToArray()
    End Function

#End Region

#Region "Requests"

    ''' <summary>
    ''' sp_executesql: the statement, the parameter declarations, then the values by name.
    ''' </summary>
    Private Function Rpc(ByVal message As Byte()) As Byte()
        Dim reader As New BinaryReader(New MemoryStream(message))
        reader.BaseStream.Position = AllHeadersLength(message)
        Dim nameLength As UShort = reader.ReadUInt16()
        If nameLength = &HFFFF Then
            reader.ReadUInt16()
        Else
            reader.ReadBytes(nameLength * 2)
        End If
        reader.ReadUInt16()

        Dim statement As String = Nothing
        Dim position As Integer = 0
        Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Try
            While reader.BaseStream.Position < reader.BaseStream.Length
                Dim name As String = Encoding.Unicode.GetString(reader.ReadBytes(reader.ReadByte() * 2))
                reader.ReadByte()
                Dim value As Object = ReadValue(reader)
                If position = 0 Then
                    statement = CStr(value)
                ElseIf position > 1 Then
                    values(name) = value
                End If
                position += 1
            End While
        Catch ex As NotSupportedException
            Dim tokens As New TokenWriter()
            tokens.ErrorToken(8009, ex.Message)
            tokens.Write(Done(&H2, 0, 0))
            Return tokens.ToArray()
        End Try
        Return Execute(statement, values)
    End Function

    ''' <summary>
    ''' A parameter's TYPE_INFO and value, as SQLite stores it.
    ''' </summary>
    Private Shared Function ReadValue(ByVal reader As BinaryReader) As Object
        Dim type As Byte = reader.ReadByte()
        Select Case type
            Case &H26, &H6E, &H6F
                reader.ReadByte()
                Dim length As Integer = reader.ReadByte()
                If length = 0 Then Return DBNull.Value
                Select Case type
                    Case &H26
                        Dim bytes(7) As Byte
                        reader.Read(bytes, 0, length)
                        If length < 8 AndAlso (bytes(length - 1) And &H80) <> 0 Then
                            For i As Integer = length To 7 : bytes(i) = &HFF : Next
                        End If
                        Return BitConverter.ToInt64(bytes, 0)
                    Case &H6E
                        Dim high As Long = reader.ReadInt32()
                        Return (high << 32) Or reader.ReadUInt32()
                    Case Else
                        Dim days As Integer = reader.ReadInt32()
                        Dim ticks As UInteger = reader.ReadUInt32()
                        Return BaseDate.AddDays(days).AddMilliseconds(Math.Round(ticks * 10.0R / 3.0R)).ToString(DateFormat)
                End Select
            Case &HE7
                Dim maxLength As UShort = reader.ReadUInt16()
                reader.ReadBytes(5)
                Dim bytes As Byte()
                If maxLength = &HFFFF Then
                    If reader.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return DBNull.Value
                    Dim data As New MemoryStream()
                    Do
                        Dim chunk As Integer = reader.ReadInt32()
                        If chunk = 0 Then Exit Do
                        data.Write(reader.ReadBytes(chunk), 0, chunk)
                    Loop
                    bytes = data.ToArray()
                Else
                    Dim length As UShort = reader.ReadUInt16()
                    If length = &HFFFF Then Return DBNull.Value
                    bytes = reader.ReadBytes(length)
                End If
                Return Encoding.Unicode.GetString(bytes)
        End Select
        ' Any other parameter type ends the request with error 8009 before anything runs, where
        ' SQL Server would accept it.
        Throw New NotSupportedException("The SQL Server stand-in does not take parameters of TDS type 0x" & type.ToString("X2") & ".")
    End Function

    ''' <summary>
    ''' Runs each statement of the batch, answering a result set for each query and a row count for
    ''' the rest; the first error ends the batch.
    ''' </summary>
    Private Function Execute(ByVal batch As String, ByVal values As Dictionary(Of String, Object)) As Byte()
        Dim tokens As New TokenWriter()
        Dim statements As List(Of String) = SqlTranslator.Split(batch)
        For i As Integer = 0 To statements.Count - 1
            Dim more As Integer = If(i < statements.Count - 1, &H1, 0)
            Try
                ' Only this exact shape of RESTORE is recognized, with no other options. The file
                ' is copied without checking whether other sessions use the database, where SQL
                ' Server requires exclusive access.
                Dim restore As Match = Regex.Match(statements(i), "^\s*RESTORE\s+DATABASE\s+(\S+)\s+FROM\s+DISK\s*=\s*(\S+)\s+WITH\s+REPLACE\s*$", RegexOptions.IgnoreCase)
                If restore.Success Then
                    m_Databases.Restore(Resolve(restore.Groups(1).Value, values), Resolve(restore.Groups(2).Value, values))
                    tokens.Write(Done(more, 0, 0))
                    Continue For
                End If
                Using command As SqliteCommand = m_Sqlite.CreateCommand()
                    command.CommandText = SqlTranslator.Translate(statements(i))
                    For Each name As Match In Regex.Matches(statements(i), "@\w+")
                        If values.ContainsKey(name.Value) AndAlso Not command.Parameters.Contains(name.Value) Then
                            command.Parameters.AddWithValue(name.Value, values(name.Value))
                        End If
                    Next
                    Using reader As SqliteDataReader = command.ExecuteReader()
                        If reader.FieldCount > 0 Then
                            Dim count As Long = WriteResult(tokens, reader)
                            tokens.Write(Done(more Or &H10, &HC1, count))
                        Else
                            Dim current As Integer = CommandCode(statements(i))
                            If reader.RecordsAffected >= 0 Then
                                tokens.Write(Done(more Or &H10, current, reader.RecordsAffected))
                            Else
                                tokens.Write(Done(more, current, 0))
                            End If
                        End If
                    End Using
                End Using
            Catch ex As Exception
                ' SQL Server keeps running a batch after most statement errors, but here any error
                ' ends the batch and is reported as number 50000 with SQLite's own message.
                tokens.ErrorToken(50000, ex.Message)
                tokens.Write(Done(&H2, 0, 0))
                Exit For
            End Try
        Next
        If statements.Count = 0 Then tokens.Write(Done(0, 0, 0))
        Return tokens.ToArray()
    End Function

    ''' <summary>
    ''' A RESTORE argument: a parameter's value, a quoted name or a bare name.
    ''' </summary>
    Private Shared Function Resolve(ByVal argument As String, ByVal values As Dictionary(Of String, Object)) As String
        If argument.StartsWith("@") Then Return CStr(values(argument))
        Return argument.Trim("'"c, "["c, "]"c).Replace("''", "'")
    End Function

    Private Shared Function CommandCode(ByVal statement As String) As Integer
        Select Case statement.TrimStart().Split(" "c, ControlChars.Cr, ControlChars.Lf, ControlChars.Tab)(0).ToUpperInvariant()
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
            Case Else : Return 0
        End Select
    End Function

#End Region

#Region "Results"

    ''' <summary>
    ''' COLMETADATA and a ROW for each row; the SQL type of a column comes from its declared type,
    ''' or else from its values.
    ''' </summary>
    Private Shared Function WriteResult(ByVal tokens As TokenWriter, ByVal reader As SqliteDataReader) As Long
        Dim rows As New List(Of Object())
        While reader.Read()
            Dim row(reader.FieldCount - 1) As Object
            reader.GetValues(row)
            rows.Add(row)
        End While
        Dim types(reader.FieldCount - 1) As Column
        For i As Integer = 0 To reader.FieldCount - 1
            Dim declared As String = ""
            Try
                declared = reader.GetDataTypeName(i).ToLowerInvariant()
            Catch ex As InvalidOperationException
            End Try
            Dim index As Integer = i
            Dim sample As Object = rows.Select(Function(r) r(index)).FirstOrDefault(Function(v) v IsNot DBNull.Value)
            ' A column declared int still goes out as bigint, so the client reads Int64 where SQL
            ' Server would send int. Likewise COUNT(*), which has no declared type but an integer
            ' value, becomes bigint. Values with no declared type go out as nvarchar unless the
            ' first non-null value is an integer.
            If declared.Contains("money") Then
                types(i) = Column.Money
            ElseIf declared.Contains("date") Then
                types(i) = Column.DateTime
            ElseIf declared.Contains("int") OrElse (Not declared.Contains("char") AndAlso TypeOf sample Is Long) Then
                types(i) = Column.BigInt
            Else
                types(i) = Column.NVarChar
            End If
        Next

        tokens.WriteByte(&H81)
        tokens.Write(CUShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            tokens.Write(0UI)
            tokens.Write(CUShort(&H1))
            Select Case types(i)
                Case Column.BigInt : tokens.Write(New Byte() {&H26, 8})
                Case Column.DateTime : tokens.Write(New Byte() {&H6F, 8})
                Case Column.Money : tokens.Write(New Byte() {&H6E, 8})
                Case Column.NVarChar
                    tokens.Write(New Byte() {&HE7, &HFF, &HFF})
                    tokens.Write(Collation)
            End Select
            Dim name As Byte() = Encoding.Unicode.GetBytes(reader.GetName(i))
            tokens.WriteByte(CByte(name.Length \ 2))
            tokens.Write(name)
        Next

        For Each row As Object() In rows
            tokens.WriteByte(&HD1)
            For i As Integer = 0 To row.Length - 1
                WriteColumnValue(tokens, types(i), row(i))
            Next
        Next
        Return rows.Count
    End Function

    Private Shared Sub WriteColumnValue(ByVal tokens As TokenWriter, ByVal type As Column, ByVal value As Object)
        If value Is DBNull.Value Then
            If type = Column.NVarChar Then
                tokens.Write(&HFFFFFFFFFFFFFFFFUL)
            Else
                tokens.WriteByte(0)
            End If
            Return
        End If
        If type <> Column.NVarChar Then tokens.WriteByte(8)
        Select Case type
            Case Column.BigInt : tokens.Write(Convert.ToInt64(value))
            Case Column.Money
                Dim units As Long = If(TypeOf value Is Long, CLng(value), CLng(Math.Round(Convert.ToDecimal(value) * 10000D)))
                tokens.Write(CInt(units >> 32))
                tokens.Write(CUInt(units And &HFFFFFFFFL))
            Case Column.DateTime
                Dim moment As Date = Date.ParseExact(CStr(value), DateFormat, Globalization.CultureInfo.InvariantCulture)
                Dim days As Integer = CInt((moment.Date - BaseDate).TotalDays)
                Dim ticks As Long = CLng(Math.Round(moment.TimeOfDay.TotalMilliseconds * 0.3R))
                If ticks >= 300L * 86400 Then
                    days += 1
                    ticks = 0
                End If
                tokens.Write(days)
                tokens.Write(CUInt(ticks))
            Case Column.NVarChar
                Dim text As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                tokens.Write(CULng(text.Length))
                If text.Length > 0 Then
                    tokens.Write(text.Length)
                    tokens.Write(text)
                End If
                tokens.Write(0)
        End Select
    End Sub

    Private Shared Function Done(ByVal status As Integer, ByVal current As Integer, ByVal count As Long) As Byte()
        Dim token As New MemoryStream()
        Dim writer As New BinaryWriter(token)
        writer.Write(CByte(&HFD))
        writer.Write(CUShort(status))
        writer.Write(CUShort(current))
        writer.Write(count)
        Return token.ToArray()
    End Function

#End Region

    ''' <summary>
    ''' A token stream under construction, little-endian as TDS wants it.
    ''' </summary>
    Private Class TokenWriter
        Inherits BinaryWriter

        Public Sub New()
            MyBase.New(New MemoryStream())
        End Sub

        Public Function ToArray() As Byte()
            Return CType(BaseStream, MemoryStream).ToArray()
        End Function

        Public Sub WriteByte(ByVal value As Integer)
            Write(CByte(value))
        End Sub

        Public Sub EnvChange(ByVal type As Byte, ByVal newValue As Byte(), ByVal isText As Boolean)
            WriteByte(&HE3)
            Write(CUShort(1 + 1 + newValue.Length + 1))
            WriteByte(type)
            WriteByte(If(isText, newValue.Length \ 2, newValue.Length))
            Write(newValue)
            WriteByte(0)
        End Sub

        Public Sub ErrorToken(ByVal number As Integer, ByVal message As String)
            Dim text As Byte() = Encoding.Unicode.GetBytes(message)
            Dim server As Byte() = Encoding.Unicode.GetBytes("localhost")
            WriteByte(&HAA)
            Write(CUShort(4 + 1 + 1 + 2 + text.Length + 1 + server.Length + 1 + 4))
            Write(number)
            WriteByte(1)
            WriteByte(16)
            Write(CUShort(text.Length \ 2))
            Write(text)
            WriteByte(server.Length \ 2)
            Write(server)
            WriteByte(0)
            Write(0)
        End Sub
    End Class

End Class

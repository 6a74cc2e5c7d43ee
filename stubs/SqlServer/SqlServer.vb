' Stand-in for the SQL Server that holds the catalog MathsTestResults. It listens on
' 127.0.0.1:1433 and speaks enough of TDS for Mono's SqlClient: pre-login (answering that
' encryption is not supported), login, SQL batches and RPC sp_executesql calls with their
' parameters. Every statement, with its parameters, is handed to SQLite; the results come back
' as result sets of nvarchar, int and float columns, row counts or errors. The database file is
' made at first start from MathsTestResults.sql, copied beside this program.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Mono.Data.Sqlite

''' <summary>
''' Accepts local TCP clients and runs each one on its own background thread. Each incoming message
''' is rebuilt from its packets and answered by type: fixed replies for pre-login and login,
''' statements run on one shared SQLite connection under a lock, and a bare acknowledgement for
''' attention. TokenWriter builds each reply as a stream of tokens, and Send splits it into packets.
''' </summary>
Module SqlServer

    Private Database As SqliteConnection

    Sub Main()
        Dim folder = AppDomain.CurrentDomain.BaseDirectory
        Dim file = Path.Combine(folder, "MathsTestResults.db")
        Dim isNew = Not IO.File.Exists(file)
        Database = New SqliteConnection("Data Source=" & file)
        Database.Open()
        If isNew Then
            Using create As New SqliteCommand(IO.File.ReadAllText(Path.Combine(folder, "MathsTestResults.sql")), Database)
                create.ExecuteNonQuery()
            End Using
        End If

        Dim listener As New TcpListener(IPAddress.Loopback, 1433)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:1433")
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New Thread(Sub() Serve(client))
            session.IsBackground = True
            session.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim message = Receive(stream, type)
                    If message Is Nothing Then Exit Do
                    Select Case type
                        Case Packet.PreLogin
                            Send(stream, PreLoginAnswer())
                        ' Any login gets a success reply without its user name or password being
                        ' read, unlike SQL Server, which refuses a login it cannot verify.
                        Case Packet.Login
                            Send(stream, LoginAnswer())
                        Case Packet.Batch
                            Dim sql = Encoding.Unicode.GetString(message, HeadersLength(message), message.Length - HeadersLength(message))
                            Send(stream, Execute(sql, New Dictionary(Of String, Object), False))
                        Case Packet.Rpc
                            Send(stream, RemoteCall(message))
                        ' An attention message is only acknowledged and nothing is cancelled,
                        ' because each statement has already run to its end before the next
                        ' message is read; SQL Server stops the request that is running.
                        Case Packet.Attention
                            Dim answer As New TokenWriter
                            answer.Done(Token.Done, DoneStatus.Attention, 0, 0)
                            Send(stream, answer.ToArray())
                    End Select
                Loop
            Catch ex As IOException
                ' The client went away.
            End Try
        End Using
    End Sub

    ''' <summary>Reads one message, joining its packets; Nothing when the client has closed.</summary>
    Private Function Receive(stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Do
            Dim header = ReadExactly(stream, 8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim length = header(2) * 256 + header(3)
            Dim body = ReadExactly(stream, length - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(stream As Stream, count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done = 0
        While done < count
            Dim n = stream.Read(buffer, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

    ''' <summary>Sends a reply as tabular-result packets of at most PacketSize bytes.</summary>
    Private Sub Send(stream As Stream, payload As Byte())
        Dim offset = 0
        Dim number As Byte = 1
        Do
            Dim size = Math.Min(PacketSize - 8, payload.Length - offset)
            Dim last = offset + size = payload.Length
            Dim header() As Byte = {Packet.Reply, CByte(If(last, 1, 0)), CByte((size + 8) \ 256), CByte((size + 8) Mod 256), 0, 0, number, 0}
            stream.Write(header, 0, 8)
            stream.Write(payload, offset, size)
            offset += size
            number = CByte((number + 1) Mod 256)
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    Private Const PacketSize As Integer = 4096

    Private Function PreLoginAnswer() As Byte()
        ' Options VERSION, ENCRYPTION (not supported), INSTOPT, MARS (off), then the terminator.
        Dim data() As Byte = {15, 0, 7, 208, 0, 0, 2, 0, 0}
        Dim lengths() As Integer = {6, 1, 1, 1}
        Dim tokens() As Byte = {0, 1, 2, 4}
        Dim answer As New MemoryStream
        Dim offset = tokens.Length * 5 + 1
        For i = 0 To tokens.Length - 1
            answer.Write({tokens(i), CByte(offset \ 256), CByte(offset Mod 256), 0, CByte(lengths(i))}, 0, 5)
            offset += lengths(i)
        Next
        answer.WriteByte(&HFF)
        answer.Write(data, 0, data.Length)
        Return answer.ToArray()
    End Function

    Private Function LoginAnswer() As Byte()
        Dim answer As New TokenWriter
        answer.EnvChange(1, "MathsTestResults", "master")
        ' Collation Latin1_General_CI_AS, which the client uses for its own text parameters.
        answer.Bytes({Token.EnvChange, 8, 0, 7, 5, 9, 4, &HD0, 0, &H34, 0})
        Dim name = Encoding.Unicode.GetBytes("SQL Server stand-in")
        answer.Bytes({Token.LoginAck})
        answer.WriteUShort(1 + 4 + 1 + name.Length + 4)
        answer.Bytes({1, &H74, 0, 0, 4, CByte(name.Length \ 2)})
        answer.Bytes(name)
        answer.Bytes({15, 0, 7, 208})
        answer.EnvChange(4, PacketSize.ToString(), PacketSize.ToString())
        answer.Done(Token.Done, DoneStatus.Final, 0, 0)
        Return answer.ToArray()
    End Function

    ''' <summary>Length of the ALL_HEADERS block that starts a batch or RPC message.</summary>
    Private Function HeadersLength(message As Byte()) As Integer
        Return BitConverter.ToInt32(message, 0)
    End Function

    ''' <summary>An RPC message: sp_executesql with its statement and named parameters.</summary>
    Private Function RemoteCall(message As Byte()) As Byte()
        Dim reader As New BinaryReader(New MemoryStream(message))
        reader.ReadBytes(HeadersLength(message))
        Dim nameLength = reader.ReadUInt16()
        If nameLength = &HFFFF Then
            reader.ReadUInt16()
        Else
            reader.ReadBytes(nameLength * 2)
        End If
        reader.ReadUInt16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While reader.BaseStream.Position < reader.BaseStream.Length
            Dim name = Encoding.Unicode.GetString(reader.ReadBytes(reader.ReadByte() * 2))
            reader.ReadByte()
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(reader)))
        End While
        Dim parameters As New Dictionary(Of String, Object)
        For Each pair In values.Skip(2)
            parameters(pair.Key) = pair.Value
        Next
        Return Execute(CStr(values(0).Value), parameters, True)
    End Function

    ''' <summary>Reads a parameter's TYPE_INFO and value.</summary>
    Private Function ReadValue(reader As BinaryReader) As Object
        Dim type = reader.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D ' INTN, BITN, FLTN
                reader.ReadByte()
                Dim length = reader.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim data = reader.ReadBytes(length)
                If type = &H6D Then Return If(length = 8, BitConverter.ToDouble(data, 0), CDbl(BitConverter.ToSingle(data, 0)))
                If type = &H68 Then Return CLng(data(0))
                Select Case length
                    Case 1 : Return CLng(data(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(data, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(data, 0))
                    Case Else : Return BitConverter.ToInt64(data, 0)
                End Select
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, VARCHAR, CHAR
                Dim maxLength = reader.ReadUInt16()
                reader.ReadBytes(5)
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    Dim total = reader.ReadUInt64()
                    If total = &HFFFFFFFFFFFFFFFFUL Then Return DBNull.Value
                    Dim chunks As New MemoryStream
                    Do
                        Dim chunk = reader.ReadUInt32()
                        If chunk = 0 Then Exit Do
                        chunks.Write(reader.ReadBytes(CInt(chunk)), 0, CInt(chunk))
                    Loop
                    data = chunks.ToArray()
                Else
                    Dim length = reader.ReadUInt16()
                    If length = &HFFFF Then Return DBNull.Value
                    data = reader.ReadBytes(length)
                End If
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode.GetString(data), Encoding.Default.GetString(data))
            Case Else
                Throw New NotSupportedException("parameter type " & type)
        End Select
    End Function

    ''' <summary>Runs SQL on SQLite and writes its results, row counts or error as tokens.</summary>
    Private Function Execute(sql As String, parameters As Dictionary(Of String, Object), inProc As Boolean) As Byte()
        Dim answer As New TokenWriter
        Dim command = CommandCode(sql)
        Try
            ' All client sessions share this one SQLite connection, so transactions and session
            ' settings are not kept apart per client as SQL Server keeps them. The text is run as
            ' SQLite SQL, not Transact-SQL.
            SyncLock Database
                Using statement As New SqliteCommand(sql, Database)
                    For Each pair In parameters
                        statement.Parameters.Add(New SqliteParameter(pair.Key, pair.Value))
                    Next
                    Using reader = statement.ExecuteReader()
                        If reader.FieldCount > 0 Then
                            Dim rows = answer.ResultSet(reader)
                            answer.Done(If(inProc, Token.DoneInProc, Token.Done), DoneStatus.Count Or If(inProc, DoneStatus.More, 0), command, rows)
                        Else
                            answer.Done(If(inProc, Token.DoneInProc, Token.Done), DoneStatus.Count Or If(inProc, DoneStatus.More, 0), command, Math.Max(reader.RecordsAffected, 0))
                        End If
                    End Using
                End Using
            End SyncLock
            If inProc Then
                answer.Bytes({Token.ReturnStatus, 0, 0, 0, 0})
                answer.Done(Token.DoneProc, DoneStatus.Final, &HE0, 0)
            End If
        Catch ex As SqliteException
            answer = New TokenWriter
            answer.ErrorMessage(ex.Message)
            answer.Done(If(inProc, Token.DoneProc, Token.Done), DoneStatus.HasError, command, 0)
        End Try
        Return answer.ToArray()
    End Function

    Private Function CommandCode(sql As String) As Integer
        Select Case sql.TrimStart().Split(" "c, ChrW(13), ChrW(10), ChrW(9))(0).ToUpperInvariant()
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
            Case Else : Return &HC1
        End Select
    End Function

    Private Enum Packet As Byte
        Batch = 1
        Rpc = 3
        Reply = 4
        Attention = 6
        Login = &H10
        PreLogin = &H12
    End Enum

    Private Class Token
        Public Const ReturnStatus As Byte = &H79
        Public Const ColMetadata As Byte = &H81
        Public Const ErrorToken As Byte = &HAA
        Public Const LoginAck As Byte = &HAD
        Public Const Row As Byte = &HD1
        Public Const EnvChange As Byte = &HE3
        Public Const Done As Byte = &HFD
        Public Const DoneProc As Byte = &HFE
        Public Const DoneInProc As Byte = &HFF
    End Class

    Private Class DoneStatus
        Public Const Final As Integer = 0
        Public Const More As Integer = 1
        Public Const HasError As Integer = 2
        Public Const Count As Integer = &H10
        Public Const Attention As Integer = &H20
    End Class

    ''' <summary>Builds a reply out of TDS tokens.</summary>
    Private Class TokenWriter
        Private ReadOnly Data As New MemoryStream

        Public Sub Bytes(values As Byte())
            Data.Write(values, 0, values.Length)
        End Sub

        Public Sub WriteUShort(value As Integer)
            Bytes(BitConverter.GetBytes(CUShort(value)))
        End Sub

        Private Sub BVarChar(text As String)
            Data.WriteByte(CByte(text.Length))
            Bytes(Encoding.Unicode.GetBytes(text))
        End Sub

        Public Sub EnvChange(type As Byte, newValue As String, oldValue As String)
            Data.WriteByte(Token.EnvChange)
            WriteUShort(3 + (newValue.Length + oldValue.Length) * 2)
            Data.WriteByte(type)
            BVarChar(newValue)
            BVarChar(oldValue)
        End Sub

        Public Sub Done(token As Byte, status As Integer, command As Integer, rows As Long)
            Data.WriteByte(token)
            WriteUShort(status)
            WriteUShort(command)
            Bytes(BitConverter.GetBytes(rows))
        End Sub

        Public Sub ErrorMessage(text As String)
            Dim server = "sqlserver"
            Data.WriteByte(Token.ErrorToken)
            WriteUShort(4 + 1 + 1 + 2 + text.Length * 2 + 1 + server.Length * 2 + 1 + 4)
            ' Every error goes out with number 50000, state 1 and class 16, whatever the failure,
            ' with only SQLite's message text; SQL Server sends the number of the actual error.
            Bytes(BitConverter.GetBytes(50000))
            Bytes({1, 16})
            WriteUShort(text.Length)
            Bytes(Encoding.Unicode.GetBytes(text))
            BVarChar(server)
            BVarChar("")
            Bytes(BitConverter.GetBytes(1))
        End Sub

        ''' <summary>Writes the reader's rows: int columns as INTN, real as FLTN, the rest as nvarchar.</summary>
        Public Function ResultSet(reader As SqliteDataReader) As Long
            Dim rows As New List(Of Object())
            While reader.Read()
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                rows.Add(values)
            End While
            Dim types(reader.FieldCount - 1) As Byte
            Data.WriteByte(Token.ColMetadata)
            WriteUShort(reader.FieldCount)
            For i = 0 To reader.FieldCount - 1
                Dim declared = reader.GetDataTypeName(i).ToUpperInvariant()
                Bytes({0, 0, 0, 0, 1, 0})
                ' Column types come only from SQLite's declared type names: an INT name gives a
                ' four-byte integer, a REAL, FLOA or DOUB name gives an eight-byte float, and
                ' anything else gives nvarchar, whereas SQL Server reports each column's own type
                ' and length.
                If declared.Contains("INT") Then
                    types(i) = &H26
                    Bytes({&H26, 4})
                ElseIf declared.Contains("REAL") OrElse declared.Contains("FLOA") OrElse declared.Contains("DOUB") Then
                    types(i) = &H6D
                    Bytes({&H6D, 8})
                Else
                    types(i) = &HE7
                    Bytes({&HE7, &H40, &H1F, 9, 4, &HD0, 0, &H34})
                End If
                BVarChar(reader.GetName(i))
            Next
            For Each values In rows
                Data.WriteByte(Token.Row)
                For i = 0 To values.Length - 1
                    Dim value = values(i)
                    If value Is Nothing OrElse TypeOf value Is DBNull Then
                        If types(i) = &HE7 Then WriteUShort(&HFFFF) Else Data.WriteByte(0)
                    ElseIf types(i) = &H26 Then
                        Data.WriteByte(4)
                        Bytes(BitConverter.GetBytes(Convert.ToInt32(value)))
                    ElseIf types(i) = &H6D Then
                        Data.WriteByte(8)
                        Bytes(BitConverter.GetBytes(Convert.ToDouble(value)))
                    Else
                        Dim text = Encoding.Unicode.GetBytes(Convert.ToString(value))
                        WriteUShort(text.Length)
                        Bytes(text)
                    End If
                Next
            Next
            Return rows.Count
        End Function

        Public Function ToArray() As Byte()
            Return Data.ToArray()
        End Function
    End Class
End Module

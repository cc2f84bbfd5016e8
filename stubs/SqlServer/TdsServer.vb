' Stand-in for SQL Server: it speaks the part of TDS 7.4 that the library's System.Data.SqlClient
' calls send (PRELOGIN without encryption, LOGIN7, SQL batches, RPC sp_executesql with int, bit and
' varchar parameters) and hands each statement to SQLite, which does the real work. It rewrites only
' what SQLite lacks: [dbo]. prefixes, SCOPE_IDENTITY(), IDENT_CURRENT('T') (the seed, 1, while the
' table has never held a row) and IDENTITY columns.
Public Class TdsServer
    Private Const PacketSize As Integer = 4096
    ' SQL_Latin1_General_CP1_CI_AS: varchar data travels in code page 1252.
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)
    Private ReadOnly db As SqliteConnection
    Private ReadOnly listener As TcpListener

    ''' <summary>Runs the scripts into a fresh in-memory database and starts listening on the loopback port.</summary>
    Public Sub New(ByVal port As Integer, ByVal scripts As IEnumerable(Of String))
        db = New SqliteConnection("Data Source=:memory:")
        db.Open()
        For Each script As String In scripts
            Using command As New SqliteCommand(Rewrite(File.ReadAllText(script)), db)
                command.ExecuteNonQuery()
            End Using
        Next
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim accepting As New Thread(AddressOf Accept)
        accepting.IsBackground = True
        accepting.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub Accept()
        Try
            Do
                Dim client As TcpClient = listener.AcceptTcpClient()
                Dim serving As New Thread(Sub() Serve(client))
                serving.IsBackground = True
                serving.Start()
            Loop
        Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
            ' The listener was stopped.
        End Try
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim message As Byte() = ReadMessage(stream, type)
                    If message Is Nothing Then Exit Do
                    Select Case type
                        Case &H12 : Send(stream, PreloginReply())
                        ' Any LOGIN7 gets this reply without its user name or password being read,
                        ' so every login succeeds here, unlike SQL Server, which checks the
                        ' credentials and refuses a wrong one.
                        Case &H10 : Send(stream, LoginReply())
                        Case &H1
                            Dim headers As Integer = BitConverter.ToInt32(message, 0)
                            Send(stream, Execute(Encoding.Unicode.GetString(message, headers, message.Length - headers), New Dictionary(Of String, Object), False))
                        Case &H3 : Send(stream, ExecuteRpc(message))
                        Case &H6 : Send(stream, Done(&HFD, &H20, 0, 0))
                    End Select
                Loop
            Catch ex As IOException
                ' The client went away.
            End Try
        End Using
    End Sub

    ''' <summary>Reads one message, joined from its packets; Nothing once the client has closed.</summary>
    Private Shared Function ReadMessage(ByVal stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(stream, header) Then Return Nothing
            type = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadFully(stream, body) Then Return Nothing
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Shared Function ReadFully(ByVal stream As Stream, ByVal buffer As Byte()) As Boolean
        Dim count As Integer = 0
        Do While count < buffer.Length
            Dim read As Integer = stream.Read(buffer, count, buffer.Length - count)
            If read = 0 Then Return False
            count += read
        Loop
        Return True
    End Function

    ''' <summary>Sends a reply as tabular-result packets of the negotiated size.</summary>
    Private Shared Sub Send(ByVal stream As Stream, ByVal payload As Byte())
        Dim offset As Integer = 0
        Dim packetId As Integer = 1
        Do
            Dim size As Integer = Math.Min(PacketSize - 8, payload.Length - offset)
            Dim length As Integer = size + 8
            Dim last As Boolean = offset + size = payload.Length
            stream.Write(New Byte() {4, If(last, 1, 0), length >> 8, length And &HFF, 0, 0, packetId And &HFF, 0}, 0, 8)
            stream.Write(payload, offset, size)
            offset += size
            packetId += 1
        Loop Until offset = payload.Length
    End Sub

    Private Shared Function PreloginReply() As Byte()
        ' VERSION 11.0, ENCRYPTION 2 (not supported: the login goes without TLS), MARS off.
        Return New Byte() {0, 0, 16, 0, 6, 1, 0, 22, 0, 1, 4, 0, 23, 0, 1, &HFF, 11, 0, 0, 0, 0, 0, 2, 0}
    End Function

    Private Shared Function LoginReply() As Byte()
        Dim w As New BinaryWriter(New MemoryStream())
        EnvChange(w, 1, BVarchar("metallica"), BVarchar("master"))
        ' SqlClient needs the collation before it can send or read any varchar.
        EnvChange(w, 7, New Byte() {CByte(Collation.Length)}.Concat(Collation).ToArray(), New Byte() {0})
        EnvChange(w, 4, BVarchar(CStr(PacketSize)), BVarchar(CStr(PacketSize)))
        Dim name As Byte() = BVarchar("SQL Server stand-in")
        w.Write(CByte(&HAD))
        w.Write(CUShort(1 + 4 + name.Length + 4))
        w.Write(New Byte() {1, &H74, 0, 0, 4})
        w.Write(name)
        w.Write(New Byte() {11, 0, 0, 0})
        w.Write(Done(&HFD, 0, 0, 0))
        Return CType(w.BaseStream, MemoryStream).ToArray()
    End Function

    Private Shared Sub EnvChange(ByVal w As BinaryWriter, ByVal type As Byte, ByVal newValue As Byte(), ByVal oldValue As Byte())
        w.Write(CByte(&HE3))
        w.Write(CUShort(1 + newValue.Length + oldValue.Length))
        w.Write(type)
        w.Write(newValue)
        w.Write(oldValue)
    End Sub

    Private Shared Function BVarchar(ByVal text As String) As Byte()
        Dim bytes As Byte() = Encoding.Unicode.GetBytes(text)
        Dim result(bytes.Length) As Byte
        result(0) = CByte(text.Length)
        bytes.CopyTo(result, 1)
        Return result
    End Function

    ''' <summary>A DONE, DONEPROC or DONEINPROC token; status 2 is error, &H10 count, 1 more.</summary>
    Private Shared Function Done(ByVal token As Byte, ByVal status As Integer, ByVal command As Integer, ByVal count As Long) As Byte()
        Dim w As New BinaryWriter(New MemoryStream())
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(command))
        w.Write(count)
        Return CType(w.BaseStream, MemoryStream).ToArray()
    End Function

    ''' <summary>An RPC call of sp_executesql: the statement, the parameters' declarations, then the parameters.</summary>
    Private Function ExecuteRpc(ByVal message As Byte()) As Byte()
        Dim r As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
        r.BaseStream.Position = r.ReadInt32() + 6
        Dim values As New List(Of Object)
        Dim parameters As New Dictionary(Of String, Object)
        Do While r.BaseStream.Position < message.Length
            Dim name As New String(r.ReadChars(r.ReadByte()))
            r.ReadByte()
            Dim value As Object = ReadValue(r)
            values.Add(value)
            If values.Count > 2 Then parameters(name) = value
        Loop
        Return Execute(CStr(values(0)), parameters, True)
    End Function

    Private Shared Function ReadValue(ByVal r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        Select Case type
            Case &H26, &H68 ' INTN, BITN
                r.ReadByte()
                Select Case r.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 1 : Return r.ReadByte()
                    Case 2 : Return r.ReadInt16()
                    Case 4 : Return r.ReadInt32()
                    Case Else : Return r.ReadInt64()
                End Select
            Case &HA7, &HE7 ' BIGVARCHAR, NVARCHAR
                Dim maxLength As Integer = r.ReadUInt16()
                r.ReadBytes(5)
                Dim bytes As Byte()
                If maxLength = &HFFFF Then
                    bytes = ReadPlp(r)
                Else
                    Dim length As Integer = r.ReadUInt16()
                    bytes = If(length = &HFFFF, Nothing, r.ReadBytes(length))
                End If
                If bytes Is Nothing Then Return DBNull.Value
                Return If(type = &HE7, Encoding.Unicode, Ansi).GetString(bytes)
            Case Else
                ' Only int, bit, varchar and nvarchar parameters are read here, unlike SQL Server,
                ' which also accepts types such as datetime, decimal or varbinary.
                Throw New NotSupportedException("TDS type " & type & " is not spoken here")
        End Select
    End Function

    ''' <summary>A (max) value: its length, then chunks up to one of length 0.</summary>
    Private Shared Function ReadPlp(ByVal r As BinaryReader) As Byte()
        If r.ReadUInt64() = UInt64.MaxValue Then Return Nothing
        Dim data As New MemoryStream()
        Do
            Dim chunk As Integer = r.ReadInt32()
            If chunk = 0 Then Return data.ToArray()
            data.Write(r.ReadBytes(chunk), 0, chunk)
        Loop
    End Function

    ''' <summary>Runs the statements and returns their result sets, row counts or error as TDS tokens.</summary>
    Private Function Execute(ByVal sql As String, ByVal parameters As Dictionary(Of String, Object), ByVal inProc As Boolean) As Byte()
        Dim w As New BinaryWriter(New MemoryStream())
        Dim doneToken As Byte = If(inProc, &HFF, &HFD)
        Dim status As Integer = 0
        Dim affected As Integer = -1
        SyncLock db
            Try
                Using command As New SqliteCommand(Rewrite(sql), db)
                    For Each parameter As KeyValuePair(Of String, Object) In parameters
                        command.Parameters.AddWithValue(parameter.Key, parameter.Value)
                    Next
                    Using reader As SqliteDataReader = command.ExecuteReader()
                        Do
                            If reader.FieldCount > 0 Then WriteResult(w, reader, doneToken)
                        Loop While reader.NextResult()
                        affected = reader.RecordsAffected
                    End Using
                End Using
            Catch ex As Exception
                WriteError(w, ex.Message)
                status = 2
            End Try
        End SyncLock
        ' The count of the INSERT, UPDATE and DELETE statements, which SqlDataAdapter.Update checks.
        If affected >= 0 Then status = status Or &H10
        w.Write(Done(doneToken, status, &HC3, Math.Max(affected, 0)))
        If inProc Then
            ' RETURNSTATUS 0 and DONEPROC close the call of sp_executesql.
            w.Write(CByte(&H79))
            w.Write(0)
            w.Write(Done(&HFE, status And 2, &HE0, 0))
        End If
        Return CType(w.BaseStream, MemoryStream).ToArray()
    End Function

    ''' <summary>COLMETADATA, ROW tokens and a DONE for one result set; each column is typed int, bit or
    ''' varchar from its declared type, else from its first value.</summary>
    Private Shared Sub WriteResult(ByVal w As BinaryWriter, ByVal reader As SqliteDataReader, ByVal doneToken As Byte)
        Dim count As Integer = reader.FieldCount
        Dim types(count - 1) As String
        For i As Integer = 0 To count - 1
            types(i) = reader.GetDataTypeName(i).ToLowerInvariant()
        Next
        Dim rows As New List(Of Object())
        Do While reader.Read()
            Dim values(count - 1) As Object
            reader.GetValues(values)
            rows.Add(values)
        Loop
        w.Write(CByte(&H81))
        w.Write(CUShort(count))
        For i As Integer = 0 To count - 1
            If types(i) <> "bit" AndAlso types(i) <> "varchar" Then
                ' The column is described only as bit, varchar or a 4-byte int, judged from
                ' SQLite, unlike SQL Server, which sends each column's declared type, length and
                ' nullability.
                types(i) = If(rows.Count > 0 AndAlso TypeOf rows(0)(i) Is String, "varchar", "int")
            End If
            w.Write(0)
            w.Write(CUShort(1))
            Select Case types(i)
                Case "bit" : w.Write(New Byte() {&H68, 1})
                Case "varchar" : w.Write(New Byte() {&HA7, &H40, &H1F}) : w.Write(Collation)
                Case Else : w.Write(New Byte() {&H26, 4})
            End Select
            w.Write(BVarchar(reader.GetName(i)))
        Next
        For Each values As Object() In rows
            w.Write(CByte(&HD1))
            For i As Integer = 0 To count - 1
                Dim value As Object = values(i)
                If types(i) = "varchar" Then
                    Dim bytes As Byte() = If(value Is DBNull.Value, Nothing, Ansi.GetBytes(CStr(value)))
                    w.Write(If(bytes Is Nothing, UShort.MaxValue, CUShort(bytes.Length)))
                    If bytes IsNot Nothing Then w.Write(bytes)
                ElseIf value Is DBNull.Value Then
                    w.Write(CByte(0))
                ElseIf types(i) = "bit" Then
                    w.Write(New Byte() {1, If(CLng(value) <> 0, 1, 0)})
                Else
                    w.Write(CByte(4))
                    w.Write(CInt(value))
                End If
            Next
        Next
        w.Write(Done(doneToken, &H11, &HC1, rows.Count))
    End Sub

    ''' <summary>An ERROR token of severity 16, so that SqlClient raises SqlException.</summary>
    Private Shared Sub WriteError(ByVal w As BinaryWriter, ByVal message As String)
        Dim text As Byte() = Encoding.Unicode.GetBytes(message)
        Dim server As Byte() = BVarchar("localhost")
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + text.Length + server.Length + 1 + 4))
        ' Every failure is reported as error 50000, severity 16, state 1 with SQLite's message,
        ' unlike SQL Server, which sends the error number and text of the actual failure.
        w.Write(50000)
        w.Write(New Byte() {1, 16})
        w.Write(CUShort(message.Length))
        w.Write(text)
        w.Write(server)
        w.Write(CByte(0))
        w.Write(1)
    End Sub

    Private Shared Function Rewrite(ByVal sql As String) As String
        sql = Regex.Replace(sql, "\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase)
        ' last_insert_rowid() belongs to the one SQLite connection that all clients share and
        ' gives 0 before any insert, unlike SCOPE_IDENTITY(), which is per session and scope and
        ' gives NULL when the scope made no insert.
        sql = Regex.Replace(sql, "SCOPE_IDENTITY\(\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "IDENT_CURRENT\('(\w+)'\)", "COALESCE((SELECT seq FROM sqlite_sequence WHERE name = '$1'), 1)", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "\bint IDENTITY\(1,1\) PRIMARY KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
    End Function
End Class

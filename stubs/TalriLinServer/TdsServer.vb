' Stand-in for the vendor's SQL Server (which can't be had): the TDS side that Mono's SqlClient
' speaks. PRELOGIN (no encryption), LOGIN7 (any user, Korean collation so that VarChar values
' travel as code page 949), the SQL batch SELECT GETDATE(), and RPC calls of stored procedures.
' Each procedure is plain SQL in procedures.sql, run on the SQLite store with the RPC's
' parameters bound by name; a failure goes back as an ERROR token, so it reaches the program as a
' SqlException.

Public Class TdsServer
    Private Shared ReadOnly Korean As Encoding = Encoding.GetEncoding(949)
    ' Korean_Wansung_CI_AS: LCID 0x0412, ignore case, kana and width; sort id 0.
    Friend Shared ReadOnly Collation As Byte() = {&H12, &H4, &HD0, 0, 0}

    Private ReadOnly storePath As String
    Private ReadOnly procedures As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private listener As TcpListener

    Public Sub New(ByVal storePath As String)
        Me.storePath = storePath
        Dim here As String = AppDomain.CurrentDomain.BaseDirectory
        If Not File.Exists(storePath) Then
            Using conn As SqliteConnection = OpenStore(), cmd As SqliteCommand = conn.CreateCommand()
                cmd.CommandText = File.ReadAllText(Path.Combine(here, "schema.sql")) & File.ReadAllText(Path.Combine(here, "seed.sql"))
                cmd.ExecuteNonQuery()
            End Using
        End If
        ' One entry a procedure: "-- PROCEDURE NAME" and the SQL below it.
        For Each entry As Match In Regex.Matches(File.ReadAllText(Path.Combine(here, "procedures.sql")), "^-- PROCEDURE (\w+)\s*$(.*?)(?=^-- PROCEDURE |\z)", RegexOptions.Multiline Or RegexOptions.Singleline)
            procedures(entry.Groups(1).Value) = entry.Groups(2).Value
        Next
    End Sub

    Private Function OpenStore() As SqliteConnection
        Dim conn As New SqliteConnection("Data Source=" & storePath)
        conn.Open()
        Return conn
    End Function

    ''' <summary>Listens on 127.0.0.1 (port 0 takes a free one) and returns the port.</summary>
    Public Function Start(ByVal port As Integer) As Integer
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim accept As New Thread(Sub()
                                     Do
                                         Dim client As TcpClient = listener.AcceptTcpClient()
                                         Dim worker As New Thread(Sub() Serve(client)) With {.IsBackground = True}
                                         worker.Start()
                                     Loop
                                 End Sub) With {.IsBackground = True}
        accept.Start()
        Return CType(listener.LocalEndpoint, IPEndPoint).Port
    End Function

    Private Sub Serve(ByVal client As TcpClient)
        Try
            Using stream As NetworkStream = client.GetStream(), store As SqliteConnection = OpenStore()
                Do
                    Dim type As Byte
                    Dim message As Byte() = ReadMessage(stream, type)
                    If message Is Nothing Then Exit Do
                    Dim reply As New TdsWriter()
                    Select Case type
                        Case &H12 : Prelogin(reply)
                        Case &H10 : Login(reply)
                        Case &H1 : Batch(message, reply)
                        Case &H3 : Rpc(message, store, reply)
                        ' Any other message type gets only a DONE with the attention flag (0x20),
                        ' which is how SQL Server answers an attention; a transaction manager or
                        ' other request is not carried out.
                        Case Else : reply.Done(&HFD, &H20, 0)
                    End Select
                    Send(stream, reply.ToArray())
                Loop
            End Using
        Catch ex As IOException
            ' The client went away.
        Catch ex As Exception
            Console.Error.WriteLine("TalriLinServer: " & ex.ToString())
        Finally
            client.Close()
        End Try
    End Sub

    Private Shared Function ReadMessage(ByVal stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Do
            Dim header As Byte() = ReadExactly(stream, 8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim body As Byte() = ReadExactly(stream, (CInt(header(2)) << 8 Or header(3)) - 8)
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Shared Function ReadExactly(ByVal stream As Stream, ByVal count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = stream.Read(buffer, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

    ''' <summary>Sends a tabular result (type 4) in packets of at most 4096 bytes.</summary>
    Private Shared Sub Send(ByVal stream As Stream, ByVal data As Byte())
        ' The packet size is fixed at 4096 whatever size the client asked for in LOGIN7, and the
        ' SPID bytes of each header stay 0.
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim size As Integer = Math.Min(4088, data.Length - offset)
            Dim last As Boolean = offset + size = data.Length
            Dim header As Byte() = {4, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 0, packetId, 0}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, size)
            offset += size
            packetId = CByte((packetId + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub

    Private Shared Sub Prelogin(ByVal reply As TdsWriter)
        ' Options VERSION (offset 11, 6 bytes) and ENCRYPTION (offset 17, 1 byte), terminator.
        reply.Bytes(0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF)
        reply.Bytes(11, 0, 0, 0, 0, 0)
        reply.Bytes(2) ' ENCRYPT_NOT_SUP
    End Sub

    Private Shared Sub Login(ByVal reply As TdsWriter)
        ' ENVCHANGE database, ENVCHANGE SQL collation, LOGINACK (TDS 7.4), DONE.
        Dim database As String = "PJ_TalriLin"
        ' The LOGIN7 body is never read, so any user and password are accepted and the database is
        ' always reported as this one, whatever the client named.
        reply.Bytes(&HE3) : reply.Word(1 + 1 + database.Length * 2 + 1) : reply.Bytes(1) : reply.BVarChar(database) : reply.Bytes(0)
        reply.Bytes(&HE3) : reply.Word(1 + 1 + 5 + 1) : reply.Bytes(7, 5) : reply.Bytes(Collation) : reply.Bytes(0)
        Dim program As String = "TalriLinServer"
        reply.Bytes(&HAD) : reply.Word(1 + 4 + 1 + program.Length * 2 + 4)
        reply.Bytes(1, &H74, 0, 0, 4) : reply.BVarChar(program) : reply.Bytes(11, 0, 0, 0)
        reply.Done(&HFD, 0, 0)
    End Sub

    ''' <summary>The program sends only SELECT GETDATE(): the local time, as a datetime.</summary>
    Private Shared Sub Batch(ByVal message As Byte(), ByVal reply As TdsWriter)
        Dim headers As Integer = BitConverter.ToInt32(message, 0)
        Dim sql As String = Encoding.Unicode.GetString(message, headers, message.Length - headers).Trim
        If Not Regex.IsMatch(sql, "^SELECT\s+GETDATE\(\)$", RegexOptions.IgnoreCase) Then
            reply.ErrorToken(102, "This server answers only SELECT GETDATE(): " & sql)
            reply.Done(&HFD, 2, 0)
            Return
        End If
        reply.ResultSet(New String() {""}, New List(Of Object()) From {New Object() {DateTime.Now}})
        reply.Done(&HFD, &H10, 1)
    End Sub

    Private Sub Rpc(ByVal message As Byte(), ByVal store As SqliteConnection, ByVal reply As TdsWriter)
        Dim reader As New TdsReader(message, BitConverter.ToInt32(message, 0))
        Dim name As String = reader.UsVarChar()
        reader.Word() ' option flags
        Try
            ' A database or schema prefix on the name is dropped without a check, so any prefix
            ' reaches the same procedure.
            name = name.Substring(name.LastIndexOf("."c) + 1)
            If Not procedures.ContainsKey(name) Then Throw New ApplicationException("Could not find stored procedure '" & name & "'.")
            Using cmd As SqliteCommand = store.CreateCommand()
                cmd.CommandText = procedures(name)
                ' Only the first call of a batched RPC request is run: the loop stops at the 0x80
                ' or 0xFF separator and ignores the rest of the message, where SQL Server runs
                ' each call.
                While reader.More
                    Dim parameterName As String = reader.BVarChar()
                    ' Output parameters are bound like inputs and are never sent back as
                    ' RETURNVALUE tokens.
                    reader.Byte() ' status
                    cmd.Parameters.Add(New SqliteParameter(parameterName, reader.TypedValue(Korean)))
                End While
                Using rows As SqliteDataReader = cmd.ExecuteReader()
                    Do
                        If rows.FieldCount > 0 Then
                            Dim names(rows.FieldCount - 1) As String
                            For i As Integer = 0 To names.Length - 1
                                names(i) = rows.GetName(i)
                            Next
                            Dim data As New List(Of Object())
                            While rows.Read()
                                Dim values(rows.FieldCount - 1) As Object
                                rows.GetValues(values)
                                data.Add(values)
                            End While
                            reply.ResultSet(names, data)
                            reply.Done(&HFF, &H10, data.Count)
                        End If
                    Loop While rows.NextResult()
                    reply.Done(&HFF, &H10, Math.Max(rows.RecordsAffected, 0))
                End Using
            End Using
            ' The return status is always 0, whatever the procedure's SQL does.
            reply.Bytes(&H79) : reply.Int(0)
            reply.Done(&HFE, 0, 0)
        Catch ex As Exception
            reply.ErrorToken(50000, ex.Message)
            reply.Done(&HFE, 2, 0)
        End Try
    End Sub
End Class

''' <summary>Reads the values of an RPC request.</summary>
Friend Class TdsReader
    Private ReadOnly data As Byte()
    Private pos As Integer

    Public Sub New(ByVal data As Byte(), ByVal start As Integer)
        Me.data = data
        pos = start
    End Sub

    Public ReadOnly Property More As Boolean
        Get
            Return pos < data.Length AndAlso data(pos) <> &HFF AndAlso data(pos) <> &H80
        End Get
    End Property

    Public Function [Byte]() As Byte
        pos += 1
        Return data(pos - 1)
    End Function

    Public Function Word() As Integer
        pos += 2
        Return BitConverter.ToUInt16(data, pos - 2)
    End Function

    Private Function Take(ByVal count As Integer) As Byte()
        Dim part(count - 1) As Byte
        Array.Copy(data, pos, part, 0, count)
        pos += count
        Return part
    End Function

    Public Function UsVarChar() As String
        Return Encoding.Unicode.GetString(Take(Word() * 2))
    End Function

    Public Function BVarChar() As String
        Return Encoding.Unicode.GetString(Take([Byte]() * 2))
    End Function

    ''' <summary>TYPE_INFO and value of a parameter: the types the program sends (Int, Bit, VarChar,
    ''' Char, NVarChar).</summary>
    Public Function TypedValue(ByVal korean As Encoding) As Object
        Dim type As Byte = [Byte]()
        Select Case type
            Case &H26, &H68 ' INTN, BITN
                [Byte]()
                Dim length As Integer = [Byte]()
                If length = 0 Then Return DBNull.Value
                Dim value As Byte() = Take(length)
                If type = &H68 Then Return value(0) <> 0
                Return BitConverter.ToInt32(value, 0)
            Case &HA7, &HAF, &HE7 ' VARCHAR, CHAR, NVARCHAR
                Word()
                Take(5) ' collation
                Dim length As Integer = Word()
                If length = &HFFFF Then Return DBNull.Value
                ' VarChar and Char text is decoded as code page 949, whatever collation the client
                ' sent with it.
                Return If(type = &HE7, Encoding.Unicode, korean).GetString(Take(length))
        End Select
        Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not supported.")
    End Function
End Class

''' <summary>Writes the tokens of a tabular result.</summary>
Friend Class TdsWriter
    Private ReadOnly buffer As New MemoryStream()

    Public Sub Bytes(ByVal ParamArray values As Byte())
        buffer.Write(values, 0, values.Length)
    End Sub

    Public Sub Word(ByVal value As Integer)
        Bytes(BitConverter.GetBytes(CUShort(value)))
    End Sub

    Public Sub Int(ByVal value As Integer)
        Bytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub BVarChar(ByVal value As String)
        Bytes(CByte(value.Length)) : Bytes(Encoding.Unicode.GetBytes(value))
    End Sub

    Public Sub Done(ByVal token As Byte, ByVal status As Integer, ByVal count As Long)
        Bytes(token) : Word(status) : Word(0) : Bytes(BitConverter.GetBytes(count))
    End Sub

    Public Sub ErrorToken(ByVal number As Integer, ByVal message As String)
        Dim server As String = "TalriLinServer"
        Bytes(&HAA) : Word(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        Int(number) : Bytes(1, 16) : Word(message.Length) : Bytes(Encoding.Unicode.GetBytes(message))
        BVarChar(server) : Bytes(0) : Int(1)
    End Sub

    ''' <summary>COLMETADATA and ROWs; each column's type follows its first non-null value.</summary>
    Public Sub ResultSet(ByVal names As String(), ByVal rows As List(Of Object()))
        ' Column types come from the data and not from a declaration: a column with no non-null
        ' value goes out as nvarchar, and integers of any width go out as a 4-byte int.
        Dim types(names.Length - 1) As Type
        For i As Integer = 0 To names.Length - 1
            types(i) = GetType(String)
            For Each row As Object() In rows
                If Not IsDBNull(row(i)) AndAlso row(i) IsNot Nothing Then
                    types(i) = row(i).GetType()
                    Exit For
                End If
            Next
        Next
        Bytes(&H81) : Word(names.Length)
        For i As Integer = 0 To names.Length - 1
            Int(0) : Word(1) ' user type, nullable
            Select Case types(i)
                Case GetType(Boolean) : Bytes(&H68, 1)
                Case GetType(Long), GetType(Integer), GetType(Short), GetType(Byte)
                    types(i) = GetType(Integer)
                    Bytes(&H26, 4)
                Case GetType(DateTime) : Bytes(&H6F, 8)
                Case Else
                    types(i) = GetType(String)
                    Bytes(&HE7) : Word(8000) : Bytes(TdsServer.Collation)
            End Select
            BVarChar(names(i))
        Next
        For Each row As Object() In rows
            Bytes(&HD1)
            For i As Integer = 0 To names.Length - 1
                Dim value As Object = row(i)
                Dim isNull As Boolean = value Is Nothing OrElse IsDBNull(value)
                Select Case types(i)
                    Case GetType(String)
                        If isNull Then
                            Word(&HFFFF)
                        Else
                            Dim text As Byte() = Encoding.Unicode.GetBytes(CStr(value))
                            Word(text.Length) : Bytes(text)
                        End If
                    Case Else
                        If isNull Then
                            Bytes(0)
                        ElseIf types(i) Is GetType(Boolean) Then
                            Bytes(1, CByte(If(CBool(value), 1, 0)))
                        ElseIf types(i) Is GetType(DateTime) Then
                            Dim time As DateTime = CDate(value)
                            Bytes(8) : Int(CInt((time.Date - New DateTime(1900, 1, 1)).TotalDays))
                            Bytes(BitConverter.GetBytes(CUInt(Math.Round(time.TimeOfDay.TotalMilliseconds * 3 / 10))))
                        Else
                            Bytes(4) : Int(CInt(value))
                        End If
                End Select
            Next
        Next
    End Sub

    Public Function ToArray() As Byte()
        Return buffer.ToArray()
    End Function
End Class

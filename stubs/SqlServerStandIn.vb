' Stand-in for SQL Server, the data source of program 002's "RDL erstellen": a plain server on
' 127.0.0.1:1433 speaking just enough TDS 7.x for Mono's System.Data.SqlClient (pre-login without
' encryption, a login with any SQL user name and password, SQL batches answered with one result set
' or an error). Each statement runs in SQLite (Mono.Data.Sqlite) on the small AdventureWorks-like
' database that AdventureWorks.sql beside the program builds in memory at start.
Module SqlServerStandIn

    Private Database As SqliteConnection

    Public Sub Start()
        Database = New SqliteConnection("Data Source=:memory:")
        Database.Open()
        Using command As New SqliteCommand("ATTACH ':memory:' AS Person; " &
                File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AdventureWorks.sql")), Database)
            command.ExecuteNonQuery()
        End Using
        Dim listener As New TcpListener(IPAddress.Loopback, 1433)
        listener.Start()
        Dim accept As New Threading.Thread(
            Sub()
                Do
                    Dim client As TcpClient = listener.AcceptTcpClient()
                    Dim worker As New Threading.Thread(Sub() Serve(client)) With {.IsBackground = True}
                    worker.Start()
                Loop
            End Sub) With {.IsBackground = True}
        accept.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:1433")
    End Sub

    ' Answers the client's messages until it hangs up.
    Private Sub Serve(ByVal client As TcpClient)
        Using client
            Try
                Dim stream As NetworkStream = client.GetStream()
                Dim type As Byte
                Dim message() As Byte = Receive(stream, type)
                Do While message IsNot Nothing
                    Select Case type
                        Case &H12 ' PRELOGIN: version 0.0.0.0, encryption not supported
                            Send(stream, New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 0, 0, 0, 0, 0, 0, 2})
                        Case &H10 ' LOGIN7: any user and password is let in
                            Send(stream, LoginAck())
                        Case 1 ' SQL batch
                            Send(stream, Batch(message))
                    End Select
                    message = Receive(stream, type)
                Loop
            Catch ex As IOException
                ' The client broke the connection off.
            End Try
        End Using
    End Sub

    ' Reads one message (its packets up to the one marked end of message), or Nothing at the end.
    Private Function Receive(ByVal stream As NetworkStream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(stream, header) Then Return Nothing
            type = header(0)
            Dim data((header(2) * 256 + header(3)) - 9) As Byte
            If Not ReadFully(stream, data) Then Return Nothing
            message.Write(data, 0, data.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadFully(ByVal stream As NetworkStream, ByVal buffer() As Byte) As Boolean
        Dim done As Integer = 0
        Do While done < buffer.Length
            Dim count As Integer = stream.Read(buffer, done, buffer.Length - done)
            If count = 0 Then Return False
            done += count
        Loop
        Return True
    End Function

    ' Sends a reply (packet type 4) in packets of at most 4096 bytes.
    Private Sub Send(ByVal stream As NetworkStream, ByVal reply() As Byte)
        Dim offset As Integer = 0
        Dim packet As Byte = 1
        Do
            Dim size As Integer = Math.Min(4088, reply.Length - offset)
            Dim last As Boolean = offset + size = reply.Length
            Dim header() As Byte = {4, CByte(If(last, 1, 0)), CByte((size + 8) \ 256), CByte((size + 8) Mod 256), 0, 0, packet, 0}
            stream.Write(header, 0, 8)
            stream.Write(reply, offset, size)
            offset += size
            packet = CByte((packet + 1) Mod 256)
            If last Then Return
        Loop
    End Sub

    ' LOGINACK (TDS 7.4) and DONE.
    Private Function LoginAck() As Byte()
        Dim reply As New MemoryStream()
        Dim w As New BinaryWriter(reply)
        Dim ack As New MemoryStream()
        Dim a As New BinaryWriter(ack)
        a.Write(CByte(1)) ' SQL_TSQL
        a.Write(New Byte() {&H74, 0, 0, 4})
        BVarChar(a, "SqlServerStandIn")
        a.Write(New Byte() {15, 0, 0, 0})
        w.Write(CByte(&HAD))
        w.Write(CUShort(ack.Length))
        w.Write(ack.ToArray())
        Done(w, 0, 0, 0)
        Return reply.ToArray()
    End Function

    ' Runs the batch's text (after its ALL_HEADERS block) in SQLite: a result set (COLMETADATA, ROWs,
    ' DONE with the row count), or an ERROR token with SQLite's message and DONE with the error bit.
    Private Function Batch(ByVal message() As Byte) As Byte()
        Dim headers As Integer = BitConverter.ToInt32(message, 0)
        If headers < 4 OrElse headers > message.Length Then headers = 0
        Dim sql As String = Encoding.Unicode.GetString(message, headers, message.Length - headers)
        Dim reply As New MemoryStream()
        Dim w As New BinaryWriter(reply)
        Try
            SyncLock Database
                Using command As New SqliteCommand(sql, Database), reader As SqliteDataReader = command.ExecuteReader()
                    Dim types(reader.FieldCount - 1) As Type
                    Dim rows As Long = 0
                    If reader.FieldCount > 0 Then
                        w.Write(CByte(&H81))
                        w.Write(CUShort(reader.FieldCount))
                        For i As Integer = 0 To reader.FieldCount - 1
                            types(i) = reader.GetFieldType(i)
                            w.Write(0UI) ' user type
                            w.Write(CUShort(1)) ' nullable
                            If types(i) Is GetType(Integer) Then
                                w.Write(New Byte() {&H26, 4}) ' INTN(4)
                            ElseIf types(i) Is GetType(Long) Then
                                w.Write(New Byte() {&H26, 8}) ' INTN(8)
                            ElseIf types(i) Is GetType(Double) OrElse types(i) Is GetType(Single) Then
                                w.Write(New Byte() {&H6D, 8}) ' FLTN(8)
                            Else
                                types(i) = GetType(String)
                                ' NVARCHAR(4000), collation SQL_Latin1_General_CP1_CI_AS
                                w.Write(New Byte() {&HE7, &H40, &H1F, 9, 4, &HD0, 0, &H34})
                            End If
                            BVarChar(w, reader.GetName(i))
                        Next
                        Do While reader.Read()
                            w.Write(CByte(&HD1))
                            For i As Integer = 0 To reader.FieldCount - 1
                                Dim value As Object = reader.GetValue(i)
                                If types(i) Is GetType(String) Then
                                    If IsDBNull(value) Then
                                        w.Write(UShort.MaxValue)
                                    Else
                                        Dim text() As Byte = Encoding.Unicode.GetBytes(Convert.ToString(value))
                                        w.Write(CUShort(text.Length))
                                        w.Write(text)
                                    End If
                                ElseIf IsDBNull(value) Then
                                    w.Write(CByte(0))
                                ElseIf types(i) Is GetType(Integer) Then
                                    w.Write(CByte(4))
                                    w.Write(Convert.ToInt32(value))
                                ElseIf types(i) Is GetType(Long) Then
                                    w.Write(CByte(8))
                                    w.Write(Convert.ToInt64(value))
                                Else
                                    w.Write(CByte(8))
                                    w.Write(Convert.ToDouble(value))
                                End If
                            Next
                            rows += 1
                        Loop
                    Else
                        rows = Math.Max(reader.RecordsAffected, 0)
                    End If
                    Done(w, &H10, &HC1, rows)
                End Using
            End SyncLock
        Catch ex As Exception
            ' Mono.Data.Sqlite puts "SQLite error" on a line before SQLite's own message.
            Dim text As String = ex.Message.Replace("SQLite error" & vbCrLf, "")
            reply = New MemoryStream()
            w = New BinaryWriter(reply)
            Dim [error] As New MemoryStream()
            Dim e As New BinaryWriter([error])
            e.Write(50000) ' number
            e.Write(CByte(1)) ' state
            e.Write(CByte(16)) ' class: an error in the statement
            e.Write(CUShort(text.Length))
            e.Write(Encoding.Unicode.GetBytes(text))
            BVarChar(e, "localhost")
            BVarChar(e, "")
            e.Write(1) ' line
            w.Write(CByte(&HAA))
            w.Write(CUShort([error].Length))
            w.Write([error].ToArray())
            Done(w, 2, &HC1, 0)
        End Try
        Return reply.ToArray()
    End Function

    ' A DONE token: status (&H10 the count is valid, 2 an error), current command, row count.
    Private Sub Done(ByVal w As BinaryWriter, ByVal status As UShort, ByVal command As UShort, ByVal rows As Long)
        w.Write(CByte(&HFD))
        w.Write(status)
        w.Write(command)
        w.Write(rows)
    End Sub

    ' A B_VARCHAR: the length in characters as one byte, then the text in UTF-16.
    Private Sub BVarChar(ByVal w As BinaryWriter, ByVal text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

End Module

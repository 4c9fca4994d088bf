' SQL Server stand-in (not SQL Server), for running SALESTableAdapter without one.
' It speaks the part of SQL Server's TDS protocol that System.Data.SqlClient uses for the adapter:
' PRELOGIN, LOGIN7 (any login is accepted), SQL batch and RPC sp_executesql, answering with result
' sets, row counts and errors. It does no SQL work of its own: each statement goes unchanged, with its
' parameters, to SQLite, the data file attached under the name dbo.
Public Class TdsServer

    Private Const PacketBatch As Byte = &H1
    Private Const PacketRpc As Byte = &H3
    Private Const PacketReply As Byte = &H4
    Private Const PacketLogin As Byte = &H10
    Private Const PacketPrelogin As Byte = &H12
    Private Const TokenDone As Byte = &HFD
    Private Const TokenDoneProc As Byte = &HFE
    Private Const DoneMore As Integer = &H1
    Private Const DoneError As Integer = &H2
    Private Const DoneCount As Integer = &H10
    Private Const ProcExecuteSql As Integer = 10
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly port As Integer
    Private ReadOnly dataFile As String
    Private listener As TcpListener

    Public Sub New(port As Integer, dataFile As String)
        Me.port = port
        Me.dataFile = Path.GetFullPath(dataFile)
    End Sub

    ' Creates the SALES table from SALES.sql when the data file lacks it, then accepts clients.
    Public Sub Start()
        Using db As SqliteConnection = OpenDatabase()
            Using check As SqliteCommand = db.CreateCommand()
                check.CommandText = "SELECT count(*) FROM dbo.sqlite_master WHERE name = @name"
                check.Parameters.AddWithValue("@name", "SALES")
                If CLng(check.ExecuteScalar()) = 0 Then
                    Using create As SqliteCommand = db.CreateCommand()
                        create.CommandText = File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "SALES.sql"))
                        create.ExecuteNonQuery()
                    End Using
                End If
            End Using
        End Using
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim acceptor As New Thread(AddressOf Accept) With {.IsBackground = True}
        acceptor.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Function OpenDatabase() As SqliteConnection
        ' In SQL Server, dbo is a schema. Here dbo is the data file attached to an in-memory
        ' SQLite database, and Serve opens one per connection. Two-part names such as dbo.SALES
        ' reach the file, but other schema names and three-part names don't.
        Dim db As New SqliteConnection("Data Source=:memory:")
        db.Open()
        Using attach As SqliteCommand = db.CreateCommand()
            attach.CommandText = "ATTACH DATABASE @file AS dbo"
            attach.Parameters.AddWithValue("@file", dataFile)
            attach.ExecuteNonQuery()
        End Using
        Return db
    End Function

    Private Sub Accept()
        Try
            Do
                Dim client As TcpClient = listener.AcceptTcpClient()
                Dim worker As New Thread(Sub() Serve(client)) With {.IsBackground = True}
                worker.Start()
            Loop
        Catch ex As SocketException
            ' the listener was stopped while waiting
        Catch ex As InvalidOperationException
            ' the listener was stopped before the wait began (ObjectDisposedException is one too)
        End Try
    End Sub

    Private Sub Serve(client As TcpClient)
        Dim packetSize As Integer = 4096
        Dim db As SqliteConnection = Nothing
        Try
            Using client
                Dim stream As NetworkStream = client.GetStream()
                Do
                    Dim type As Byte
                    Dim data As Byte() = ReadMessage(stream, type)
                    If data Is Nothing Then Exit Do
                    Dim reply As New MemoryStream()
                    Dim w As New BinaryWriter(reply)
                    Select Case type
                        Case PacketPrelogin
                            ' VERSION 16.0 and ENCRYPTION = NOT_SUP: no TLS follows
                            w.Write(New Byte() {&H0, &H0, &HB, &H0, &H6, &H1, &H0, &H11, &H0, &H1, &HFF, &H10, &H0, &H0, &H0, &H0, &H0, &H2})
                        Case PacketLogin
                            packetSize = BitConverter.ToInt32(data, 8)
                            db = OpenDatabase()
                            WriteLoginAnswer(w)
                        Case PacketBatch
                            Dim start As Integer = SkipHeaders(data)
                            ' A batch runs as a single SQLite command with no parameters. T-SQL
                            ' that SQLite cannot parse comes back as an error instead of running.
                            Execute(db, Encoding.Unicode.GetString(data, start, data.Length - start), New List(Of SqliteParameter)(), TokenDone, w)
                        Case PacketRpc
                            ExecuteRpc(db, data, w)
                        Case Else
                            WriteError(w, "The SQL Server stand-in does not take packets of type " & type & ".")
                            WriteDone(w, TokenDone, DoneError, 0)
                    End Select
                    w.Flush()
                    WriteMessage(stream, reply.ToArray(), packetSize)
                Loop
            End Using
        Catch ex As Exception
            ' the client went away, or sent what the stand-in can't read: its connection ends
        Finally
            If db IsNot Nothing Then db.Dispose()
        End Try
    End Sub

    ' Reads one message, which may span several packets (status bit 0x01 marks the last one).
    Private Shared Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadExactly(stream, header) Then Return Nothing
            type = header(0)
            Dim body(((CInt(header(2)) << 8) Or header(3)) - 9) As Byte
            If Not ReadExactly(stream, body) Then Return Nothing
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And &H1) <> 0
        Return message.ToArray()
    End Function

    Private Shared Function ReadExactly(stream As Stream, buffer As Byte()) As Boolean
        Dim done As Integer = 0
        Do While done < buffer.Length
            Dim n As Integer = stream.Read(buffer, done, buffer.Length - done)
            If n = 0 Then Return False
            done += n
        Loop
        Return True
    End Function

    ' Sends a reply, split into packets no longer than the client's packet size.
    Private Shared Sub WriteMessage(stream As Stream, data As Byte(), packetSize As Integer)
        Dim offset As Integer = 0
        Dim id As Integer = 1
        Do
            Dim n As Integer = Math.Min(packetSize - 8, data.Length - offset)
            Dim last As Boolean = offset + n >= data.Length
            Dim length As Integer = n + 8
            Dim packet(length - 1) As Byte
            packet(0) = PacketReply
            packet(1) = CByte(If(last, 1, 0))
            packet(2) = CByte((length >> 8) And &HFF)
            packet(3) = CByte(length And &HFF)
            packet(6) = CByte(id And &HFF)
            Array.Copy(data, offset, packet, 8, n)
            stream.Write(packet, 0, length)
            offset += n
            id += 1
            If last Then Exit Do
        Loop
    End Sub

    ' The ALL_HEADERS block in front of a batch or an RPC: its first 4 bytes give its length.
    Private Shared Function SkipHeaders(data As Byte()) As Integer
        Return BitConverter.ToInt32(data, 0)
    End Function

    ''' <summary>
    ''' At login SQL Server also reports the database, language and packet size through ENVCHANGE
    ''' tokens. This answer carries only the collation.
    ''' </summary>
    Private Shared Sub WriteLoginAnswer(w As BinaryWriter)
        ' ENVCHANGE: SQL collation
        w.Write(CByte(&HE3))
        w.Write(CUShort(3 + Collation.Length))
        w.Write(CByte(7))
        w.Write(CByte(Collation.Length))
        w.Write(Collation)
        w.Write(CByte(0))
        ' LOGINACK: interface 1, TDS 7.4 (big-endian), program name and version
        Dim name As Byte() = Encoding.Unicode.GetBytes("SQL Server stand-in")
        w.Write(CByte(&HAD))
        w.Write(CUShort(10 + name.Length))
        w.Write(CByte(1))
        w.Write(New Byte() {&H74, &H0, &H0, &H4})
        w.Write(CByte(name.Length \ 2))
        w.Write(name)
        w.Write(New Byte() {16, 0, 0, 0})
        WriteDone(w, TokenDone, 0, 0)
    End Sub

    ' RPC: only sp_executesql. @stmt and @params come first with empty names; the named values follow.
    Private Shared Sub ExecuteRpc(db As SqliteConnection, data As Byte(), w As BinaryWriter)
        Dim pos As Integer = SkipHeaders(data)
        Dim nameLength As Integer = BitConverter.ToUInt16(data, pos)
        Dim procId As Integer = If(nameLength = &HFFFF, BitConverter.ToUInt16(data, pos + 2), -1)
        If procId <> ProcExecuteSql Then
            WriteError(w, "The SQL Server stand-in runs no stored procedure but sp_executesql.")
            WriteDone(w, TokenDoneProc, DoneError, 0)
            Return
        End If
        pos += 6 ' name length, procedure id, option flags
        Dim statement As String = Nothing
        Dim parameters As New List(Of SqliteParameter)()
        Try
            Do While pos < data.Length
                Dim name As String = Encoding.Unicode.GetString(data, pos + 1, data(pos) * 2)
                pos += 1 + data(pos) * 2 + 1 ' name, status flags
                Dim value As Object = ReadValue(data, pos)
                If statement Is Nothing Then
                    statement = CStr(value)
                ElseIf name.Length > 0 Then
                    parameters.Add(New SqliteParameter(name, value))
                End If
            Loop
        Catch ex As NotSupportedException
            WriteError(w, ex.Message)
            WriteDone(w, TokenDoneProc, DoneError, 0)
            Return
        End Try
        Execute(db, statement, parameters, TokenDoneProc, w)
    End Sub

    ' Reads a parameter's TYPE_INFO and value: INTN, or NCHAR/NVARCHAR (PLP for NVARCHAR(max)).
    Private Shared Function ReadValue(data As Byte(), ByRef pos As Integer) As Object
        Dim type As Byte = data(pos)
        Select Case type
            Case &H26
                Dim length As Integer = data(pos + 2)
                pos += 3 + length
                Select Case length
                    Case 0 : Return DBNull.Value
                    Case 1 : Return data(pos - 1)
                    Case 2 : Return BitConverter.ToInt16(data, pos - 2)
                    Case 4 : Return BitConverter.ToInt32(data, pos - 4)
                    Case Else : Return BitConverter.ToInt64(data, pos - 8)
                End Select
            Case &HE7, &HEF
                Dim maxLength As Integer = BitConverter.ToUInt16(data, pos + 1)
                pos += 3 + Collation.Length
                If maxLength <> &HFFFF Then
                    Dim length As Integer = BitConverter.ToUInt16(data, pos)
                    pos += 2
                    If length = &HFFFF Then Return DBNull.Value
                    pos += length
                    Return Encoding.Unicode.GetString(data, pos - length, length)
                End If
                Dim total As ULong = BitConverter.ToUInt64(data, pos)
                pos += 8
                If total = ULong.MaxValue Then Return DBNull.Value
                Dim text As New MemoryStream()
                Do
                    Dim chunk As Integer = BitConverter.ToInt32(data, pos)
                    pos += 4
                    If chunk = 0 Then Exit Do
                    text.Write(data, pos, chunk)
                    pos += chunk
                Loop
                Return Encoding.Unicode.GetString(text.ToArray())
            Case Else
                Throw New NotSupportedException("The SQL Server stand-in does not take parameters of TDS type 0x" & type.ToString("X2") & ".")
        End Select
    End Function

    ' Hands the statement to SQLite and writes its result sets, row count or error.
    Private Shared Sub Execute(db As SqliteConnection, statement As String, parameters As List(Of SqliteParameter), doneToken As Byte, w As BinaryWriter)
        Try
            Using command As SqliteCommand = db.CreateCommand()
                command.CommandText = statement
                command.Parameters.AddRange(parameters)
                Using reader As SqliteDataReader = command.ExecuteReader()
                    Do
                        If reader.FieldCount > 0 Then WriteResultSet(reader, w)
                    Loop While reader.NextResult()
                    If reader.RecordsAffected >= 0 Then
                        WriteDone(w, doneToken, DoneCount, reader.RecordsAffected)
                    Else
                        WriteDone(w, doneToken, 0, 0)
                    End If
                End Using
            End Using
        Catch ex As SqliteException
            ' The error number sent is SQLite's result code, not a SQL Server message number, so
            ' SqlException.Number holds SQLite codes.
            WriteError(w, ex.Message, ex.SqliteErrorCode)
            WriteDone(w, doneToken, DoneError, 0)
        End Try
    End Sub

    ' COLMETADATA (int columns as INTN 4, the others as NVARCHAR), ROW tokens and a DONE with the count.
    Private Shared Sub WriteResultSet(reader As SqliteDataReader, w As BinaryWriter)
        Dim count As Integer = reader.FieldCount
        Dim isInteger(count - 1) As Boolean
        w.Write(CByte(&H81))
        w.Write(CUShort(count))
        For i As Integer = 0 To count - 1
            isInteger(i) = reader.GetDataTypeName(i).ToUpperInvariant().Contains("INT")
            w.Write(0) ' user type
            w.Write(CUShort(1)) ' flags: nullable
            If isInteger(i) Then
                w.Write(New Byte() {&H26, 4})
            Else
                w.Write(CByte(&HE7))
                w.Write(CUShort(8000))
                w.Write(Collation)
            End If
            Dim name As String = reader.GetName(i)
            w.Write(CByte(name.Length))
            w.Write(Encoding.Unicode.GetBytes(name))
        Next
        Dim rows As Long = 0
        Do While reader.Read()
            w.Write(CByte(&HD1))
            For i As Integer = 0 To count - 1
                Dim value As Object = reader.GetValue(i)
                If isInteger(i) Then
                    If value Is DBNull.Value Then
                        w.Write(CByte(0))
                    Else
                        w.Write(CByte(4))
                        w.Write(Convert.ToInt32(value))
                    End If
                ElseIf value Is DBNull.Value Then
                    w.Write(CUShort(&HFFFF))
                Else
                    Dim text As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
                    w.Write(CUShort(text.Length))
                    w.Write(text)
                End If
            Next
            rows += 1
        Loop
        WriteDone(w, TokenDone, DoneCount Or DoneMore, rows)
    End Sub

    Private Shared Sub WriteDone(w As BinaryWriter, token As Byte, status As Integer, count As Long)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(0))
        w.Write(count)
    End Sub

    ' ERROR token (class 16, so the client raises SqlException with the message).
    Private Shared Sub WriteError(w As BinaryWriter, message As String, Optional number As Integer = 50000)
        Dim text As Byte() = Encoding.Unicode.GetBytes(message)
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + text.Length + 1 + 1 + 4))
        w.Write(number)
        w.Write(CByte(1)) ' state
        ' Every error carries class 16 and state 1, while SQL Server's class and state depend on
        ' the error.
        w.Write(CByte(16)) ' class
        w.Write(CUShort(message.Length))
        w.Write(text)
        w.Write(CByte(0)) ' server name
        w.Write(CByte(0)) ' procedure name
        w.Write(1) ' line
    End Sub
End Class

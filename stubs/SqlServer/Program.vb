' Stands in for Microsoft SQL Server. It listens on 127.0.0.1 and answers what SqlClient sends in
' TDS 7.4 (PRELOGIN without TLS, LOGIN7, SQL batches), running each batch on a SQLite database file
' through Microsoft.Data.Sqlite. No security, and no T-SQL beyond what the program sends.
' Usage: SqlServer <database file> [port, 1433 when none] [file.sql ...]
Module Program

    Private db As SqliteConnection

    Sub Main(args As String())
        Dim dbFile As String = String.Empty
        Dim port As Integer = 1433
        Dim number As Integer
        Dim scripts As New List(Of String)
        For Each arg In args
            If Integer.TryParse(arg, number) Then
                port = number
            ElseIf arg.EndsWith(".sql", StringComparison.OrdinalIgnoreCase) Then
                scripts.Add(arg)
            Else
                dbFile = arg
            End If
        Next

        db = New SqliteConnection("Data Source=" & dbFile)
        db.Open()
        For Each script In scripts
            Using cmd As New SqliteCommand(File.ReadAllText(script), db)
                cmd.ExecuteNonQuery()
            End Using
        Next

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Listening on 127.0.0.1:" & port)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Threading.Thread(Sub() Serve(client))
            t.IsBackground = True
            t.Start()
        Loop
    End Sub

    ''' <summary>
    ''' Answers one connection's messages until the client goes away.
    ''' </summary>
    Private Sub Serve(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Try
                Do
                    Dim header(7) As Byte
                    Dim message As New MemoryStream
                    ' A message may span several packets; status bit 1 marks its last one.
                    Do
                        stream.ReadExactly(header)
                        Dim body(header(2) * 256 + header(3) - 9) As Byte
                        stream.ReadExactly(body)
                        message.Write(body)
                    Loop Until (header(1) And 1) = 1

                    Select Case header(0)
                        Case &H12 : Send(stream, PreLogin())
                        Case &H10 : Send(stream, Login(message.ToArray()))
                        Case &H1 : Send(stream, Batch(message.ToArray()))
                        Case &H6 : Send(stream, Done(&H20, 0, 0))  ' Attention: acknowledged.
                    End Select
                Loop
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is EndOfStreamException
                ' The client closed the connection.
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Sends a reply as tabular-result packets of at most 4096 bytes.
    ''' </summary>
    Private Sub Send(stream As Stream, data As Byte())
        Dim pos = 0
        Do
            Dim size = Math.Min(4088, data.Length - pos)
            Dim packet(size + 7) As Byte
            packet(0) = 4
            packet(1) = If(pos + size = data.Length, 1, 0)
            packet(2) = (size + 8) >> 8
            packet(3) = (size + 8) And 255
            packet(6) = 1
            Array.Copy(data, pos, packet, 8, size)
            stream.Write(packet)
            pos += size
        Loop Until pos = data.Length
    End Sub

    Private Function PreLogin() As Byte()
        ' Options VERSION, ENCRYPTION, INSTOPT and MARS, each with its offset and length, then their
        ' values: version 11.0, encryption 2 (not supported), instance 0 (any), MARS 0 (off).
        Return {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                11, 0, 0, 0, 0, 0, 2, 0, 0}
    End Function

    Private Function Login(message As Byte()) As Byte()
        ' LOGIN7 gives the database name's offset and length in characters at bytes 68 and 70.
        Dim database = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), 2 * BitConverter.ToUInt16(message, 70))
        Dim w = NewWriter()
        Dim ack = NewWriter()
        ack.Write(CByte(1))
        ack.Write(New Byte() {&H74, 0, 0, 4})   ' TDS 7.4
        WriteBVarChar(ack, "SqlServer")
        ack.Write(New Byte() {11, 0, 0, 0})
        WriteToken(w, &HAD, ack)
        Dim env = NewWriter()
        env.Write(CByte(1))
        WriteBVarChar(env, database)
        WriteBVarChar(env, "master")
        WriteToken(w, &HE3, env)
        w.Write(Done(0, 0, 0))
        Return ToBytes(w)
    End Function

    ''' <summary>
    ''' Runs a SQL batch on the database: a result set for a query, the row count for a change, and
    ''' an ERROR token with SQLite's message when it refuses the statement.
    ''' </summary>
    Private Function Batch(message As Byte()) As Byte()
        Dim headers = BitConverter.ToInt32(message, 0)
        Dim sql = Encoding.Unicode.GetString(message, headers, message.Length - headers)
        ' SQLite has LIMIT where T-SQL has TOP.
        sql = Regex.Replace(sql, "^\s*SELECT\s+TOP\s+(\d+)\s+(.*)$", "SELECT $2 LIMIT $1", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Dim w = NewWriter()
        SyncLock db
            Try
                Using cmd As New SqliteCommand(sql, db), reader = cmd.ExecuteReader()
                    If reader.FieldCount = 0 Then
                        w.Write(Done(&H10, &HC5, reader.RecordsAffected))
                    Else
                        WriteResult(w, reader)
                    End If
                End Using
            Catch ex As SqliteException
                w = NewWriter()
                Dim err = NewWriter()
                err.Write(ex.SqliteErrorCode)
                err.Write(CByte(1))
                err.Write(CByte(16))
                err.Write(CUShort(ex.Message.Length))
                err.Write(Encoding.Unicode.GetBytes(ex.Message))
                WriteBVarChar(err, "SqlServer")
                WriteBVarChar(err, String.Empty)
                err.Write(1)
                WriteToken(w, &HAA, err)
                w.Write(Done(2, 0, 0))
            End Try
        End SyncLock
        Return ToBytes(w)
    End Function

    ''' <summary>
    ''' Writes COLMETADATA, the ROW tokens and DONE. Each column takes the type of its values:
    ''' BIGINT when all are integers, FLOAT when any is a real, otherwise NVARCHAR.
    ''' </summary>
    Private Sub WriteResult(w As BinaryWriter, reader As SqliteDataReader)
        Dim rows As New List(Of Object())
        While reader.Read()
            Dim values(reader.FieldCount - 1) As Object
            reader.GetValues(values)
            rows.Add(values)
        End While

        Dim types(reader.FieldCount - 1) As Byte
        w.Write(CByte(&H81))
        w.Write(CUShort(reader.FieldCount))
        For i = 0 To reader.FieldCount - 1
            Dim column = i
            If rows.Exists(Function(r) Not TypeOf r(column) Is DBNull AndAlso Not TypeOf r(column) Is Long AndAlso Not TypeOf r(column) Is Double) OrElse
               rows.TrueForAll(Function(r) TypeOf r(column) Is DBNull) Then
                types(i) = &HE7
            ElseIf rows.Exists(Function(r) TypeOf r(column) Is Double) Then
                types(i) = &H6D
            Else
                types(i) = &H26
            End If
            w.Write(0)                  ' user type
            w.Write(CUShort(1))         ' nullable
            w.Write(types(i))
            If types(i) = &HE7 Then
                w.Write(CUShort(8000))
                w.Write(New Byte() {9, 4, &HD0, 0, &H34})   ' collation Latin1_General_CI_AS
            Else
                w.Write(CByte(8))
            End If
            WriteBVarChar(w, reader.GetName(i))
        Next

        For Each values In rows
            w.Write(CByte(&HD1))
            For i = 0 To values.Length - 1
                If TypeOf values(i) Is DBNull Then
                    If types(i) = &HE7 Then w.Write(UShort.MaxValue) Else w.Write(CByte(0))
                ElseIf types(i) = &H26 Then
                    w.Write(CByte(8))
                    w.Write(CLng(values(i)))
                ElseIf types(i) = &H6D Then
                    w.Write(CByte(8))
                    w.Write(CDbl(values(i)))
                Else
                    Dim text = Encoding.Unicode.GetBytes(Convert.ToString(values(i), Globalization.CultureInfo.InvariantCulture))
                    w.Write(CUShort(text.Length))
                    w.Write(text)
                End If
            Next
        Next
        w.Write(Done(&H10, &HC1, rows.Count))
    End Sub

    Private Function Done(status As UShort, command As UShort, count As Long) As Byte()
        Dim w = NewWriter()
        w.Write(CByte(&HFD))
        w.Write(status)
        w.Write(command)
        w.Write(count)
        Return ToBytes(w)
    End Function

    Private Sub WriteToken(w As BinaryWriter, token As Byte, body As BinaryWriter)
        Dim data = ToBytes(body)
        w.Write(token)
        w.Write(CUShort(data.Length))
        w.Write(data)
    End Sub

    Private Sub WriteBVarChar(w As BinaryWriter, text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Function NewWriter() As BinaryWriter
        Return New BinaryWriter(New MemoryStream)
    End Function

    Private Function ToBytes(w As BinaryWriter) As Byte()
        Return CType(w.BaseStream, MemoryStream).ToArray()
    End Function

End Module

' Stand-in for Microsoft SQL Server, which can't run here. It speaks as much TDS 7.4 as the program's
' System.Data.SqlClient needs (PRELOGIN without encryption, LOGIN7, SQL batches and RPC calls of
' sp_executesql) and runs each statement on SQLite through Mono.Data.Sqlite, one file per database in
' a data folder; a database whose file is missing is made from the schema script. Any login is taken.
' Usage: SqlServerStandIn <data folder> <schema script> [port, 1433 unless given]
Module Program

    Friend DataFolder As String
    Friend SchemaScript As String
    Friend ReadOnly DatabaseLock As New Object

    Sub Main(ByVal args() As String)
        DataFolder = args(0)
        SchemaScript = args(1)
        Dim port = If(args.Length > 2, Integer.Parse(args(2)), 1433)
        Directory.CreateDirectory(DataFolder)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & port)
        Do
            Dim session As New Session(listener.AcceptTcpClient())
            Dim thread As New Threading.Thread(AddressOf session.Run)
            thread.IsBackground = True
            thread.Start()
        Loop
    End Sub

    ' Drops the dbo. schema prefix, which SQLite would read as the name of an attached database.
    Friend Function WithoutSchema(ByVal sql As String) As String
        Return Regex.Replace(sql, "\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase)
    End Function

    Friend Function OpenDatabase(ByVal name As String) As SqliteConnection
        Dim file = Path.Combine(DataFolder, Path.GetFileName(name) & ".sqlite")
        SyncLock DatabaseLock
            Dim isNew = Not IO.File.Exists(file)
            Dim connection As New SqliteConnection("Data Source=" & file)
            connection.Open()
            If isNew Then
                Using command As New SqliteCommand(WithoutSchema(IO.File.ReadAllText(SchemaScript)), connection)
                    command.ExecuteNonQuery()
                End Using
            End If
            RoundDecimals(connection)
            Return connection
        End SyncLock
    End Function

    ' SQL Server stores a decimal rounded to the scale of its column: temporary triggers of the connection
    ' round the new values of each decimal column the same way, so that they compare equal to those read back.
    Private Sub RoundDecimals(ByVal connection As SqliteConnection)
        Dim triggers As New StringBuilder()
        Using columns As New SqliteCommand("SELECT m.name, c.name, c.type FROM sqlite_master m, pragma_table_info(m.name) c WHERE m.type = 'table'", connection)
            Using reader = columns.ExecuteReader()
                While reader.Read()
                    Dim size = Regex.Match(reader.GetString(2), "^decimal\s*\(\s*\d+\s*,\s*(\d+)\s*\)", RegexOptions.IgnoreCase)
                    If Not size.Success Then Continue While
                    For Each change In {"INSERT", "UPDATE"}
                        triggers.AppendFormat("CREATE TEMP TRIGGER [{0}_{1}_{2}] AFTER {2} ON [{0}] BEGIN UPDATE [{0}] SET [{1}] = ROUND([{1}], {3}) " &
                                              "WHERE rowid = NEW.rowid AND typeof([{1}]) = 'real'; END;", reader.GetString(0), reader.GetString(1), change, size.Groups(1).Value)
                    Next
                End While
            End Using
        End Using
        If triggers.Length = 0 Then Return
        Using command As New SqliteCommand(triggers.ToString(), connection)
            command.ExecuteNonQuery()
        End Using
    End Sub

    Friend Function SplitStatements(ByVal sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim start = 0, quoted = False
        For i = 0 To sql.Length
            If i < sql.Length AndAlso sql(i) = "'"c Then quoted = Not quoted
            If i = sql.Length OrElse (sql(i) = ";"c AndAlso Not quoted) Then
                Dim statement = sql.Substring(start, i - start).Trim()
                If statement <> "" Then statements.Add(statement)
                start = i + 1
            End If
        Next
        Return statements
    End Function

End Module

' One client connection: reads its TDS messages and answers each.
Friend Class Session

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private packetSize As Integer = 4096
    Private databaseName As String
    Private database As SqliteConnection

    Public Sub New(ByVal client As TcpClient)
        Me.client = client
        stream = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case 18 : Send(PreloginAnswer())
                    Case 16 : Send(Login(message))
                    Case 1 : Send(Execute(Batch(message), New Dictionary(Of String, Object), False))
                    Case 3
                        Dim parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                        Send(Execute(Rpc(message, parameters), parameters, True))
                    Case Else   ' attention, transaction manager requests
                        Dim answer As New TokenWriter()
                        ' A transaction manager request gets only a DONE here, so no transaction
                        ' is begun, committed or rolled back, unlike SQL Server.
                        answer.Done(&HFD, If(type = 6, &H20, 0), 0, 0)
                        Send(answer.ToArray())
                End Select
            Loop
        Catch ex As IOException
        Finally
            client.Close()
            If database IsNot Nothing Then database.Dispose()
        End Try
    End Sub

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Do
            Dim header = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim body = ReadExactly(header(2) * 256 + header(3) - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(ByVal count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done = 0
        While done < count
            Dim read = stream.Read(buffer, done, count - done)
            If read = 0 Then Return Nothing
            done += read
        End While
        Return buffer
    End Function

    ' Sends a reply in packets of the size the client asked for.
    Private Sub Send(ByVal data As Byte())
        Dim offset = 0, packetId = 1
        Do
            Dim size = Math.Min(packetSize - 8, data.Length - offset)
            Dim last = offset + size = data.Length
            Dim packet(size + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, 1, 0)
            packet(2) = (size + 8) >> 8
            packet(3) = (size + 8) And 255
            packet(6) = packetId Mod 256
            Array.Copy(data, offset, packet, 8, size)
            stream.Write(packet, 0, packet.Length)
            offset += size
            packetId += 1
            If last Then Exit Do
        Loop
    End Sub

    ' VERSION 12.0.2000, ENCRYPTION not supported, INSTOPT and MARS off.
    Private Shared Function PreloginAnswer() As Byte()
        Return New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                           12, 0, 7, &HD0, 0, 0, 2, 0, 0}
    End Function

    Private Function Login(ByVal message As Byte()) As Byte()
        packetSize = BitConverter.ToInt32(message, 8)
        databaseName = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), BitConverter.ToUInt16(message, 70) * 2)
        If databaseName = "" Then databaseName = "master"
        database = OpenDatabase(databaseName)
        Dim answer As New TokenWriter()
        answer.EnvChange(1, databaseName, "master")
        answer.CollationChange()
        answer.EnvChange(4, packetSize.ToString(), "4096")
        answer.LoginAck()
        answer.Done(&HFD, 0, 0, 0)
        Return answer.ToArray()
    End Function

    Private Shared Function Batch(ByVal message As Byte()) As String
        Dim headers = BitConverter.ToInt32(message, 0)
        Return Encoding.Unicode.GetString(message, headers, message.Length - headers)
    End Function

    ' An RPC call of sp_executesql: the statement, the declarations of its parameters, then their values.
    Private Shared Function Rpc(ByVal message As Byte(), ByVal parameters As Dictionary(Of String, Object)) As String
        Dim reader As New BinaryReader(New MemoryStream(message))
        reader.BaseStream.Position = reader.ReadInt32()
        Dim nameLength = reader.ReadUInt16()
        ' The procedure name or id is skipped unread, so every RPC is run as sp_executesql here,
        ' whatever procedure SQL Server would call.
        reader.ReadBytes(If(nameLength = &HFFFF, 2, nameLength * 2))
        reader.ReadUInt16()
        Dim sql As String = Nothing
        Dim index = 0
        Do While reader.BaseStream.Position < reader.BaseStream.Length
            Dim name = Encoding.Unicode.GetString(reader.ReadBytes(reader.ReadByte() * 2))
            reader.ReadByte()
            Dim value = ReadValue(reader)
            If index = 0 Then sql = value
            ' The declarations in the second parameter are dropped, and values are bound as sent,
            ' without the declared types SQL Server converts them to.
            If index > 1 Then parameters(name) = value
            index += 1
        Loop
        Return sql
    End Function

    Private Shared Function ReadValue(ByVal reader As BinaryReader) As Object
        Dim type = reader.ReadByte()
        Select Case type
            Case &H26, &H6F   ' INTN, DATETIMN
                reader.ReadByte()
                Dim data = reader.ReadBytes(reader.ReadByte())
                If data.Length = 0 Then Return DBNull.Value
                If type = &H6F AndAlso data.Length = 4 Then
                    Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(data, 0)).AddMinutes(BitConverter.ToUInt16(data, 2))
                End If
                If type = &H6F Then
                    Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(data, 0)).AddTicks(BitConverter.ToUInt32(data, 4) * 100000L \ 3)
                End If
                Dim unused = If(data.Length = 1, 0, 64 - 8 * data.Length)   ' tinyint is unsigned, the others keep their sign
                Array.Resize(data, 8)
                Return (BitConverter.ToInt64(data, 0) << unused) >> unused
            Case &H6A, &H6C   ' DECIMALN, NUMERICN
                reader.ReadByte()
                reader.ReadByte()
                Dim scale = reader.ReadByte()
                Dim length = reader.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim positive = reader.ReadByte() = 1
                Dim data = reader.ReadBytes(length - 1)
                Array.Resize(data, 16)
                Return New Decimal(BitConverter.ToInt32(data, 0), BitConverter.ToInt32(data, 4), BitConverter.ToInt32(data, 8), Not positive, scale)
            Case &HE7, &HEF, &HA5   ' NVARCHAR, NCHAR, VARBINARY
                Dim maximum = reader.ReadUInt16()
                If type <> &HA5 Then reader.ReadBytes(5)
                Return Decoded(type, ReadBytes(reader, maximum = &HFFFF))
            Case &H63, &H22   ' NTEXT, IMAGE
                reader.ReadInt32()
                If type <> &H22 Then reader.ReadBytes(5)
                Dim length = reader.ReadInt32()
                Return Decoded(type, If(length = -1, Nothing, reader.ReadBytes(length)))
        End Select
        ' Parameters of other types throw here, such as bit, float or money, which SQL Server
        ' accepts.
        Throw New NotSupportedException("TDS type " & type & " is not supported")
    End Function

    ' A value of USHORTLEN, or of PLP chunks where the maximum length is 0xFFFF.
    Private Shared Function ReadBytes(ByVal reader As BinaryReader, ByVal chunked As Boolean) As Byte()
        If Not chunked Then
            Dim length = reader.ReadUInt16()
            Return If(length = &HFFFF, Nothing, reader.ReadBytes(length))
        End If
        If reader.ReadUInt64() = UInt64.MaxValue Then Return Nothing
        Dim data As New MemoryStream()
        Do
            Dim chunk = reader.ReadInt32()
            If chunk = 0 Then Return data.ToArray()
            data.Write(reader.ReadBytes(chunk), 0, chunk)
        Loop
    End Function

    Private Shared Function Decoded(ByVal type As Byte, ByVal data As Byte()) As Object
        If data Is Nothing Then Return DBNull.Value
        If type = &HA5 OrElse type = &H22 Then Return data
        Return Encoding.Unicode.GetString(data)
    End Function

    ' Runs each statement of a batch in turn and answers with its rows or its row count; the first
    ' statement that fails ends the batch with an error token.
    Private Function Execute(ByVal sql As String, ByVal parameters As Dictionary(Of String, Object), ByVal inProcedure As Boolean) As Byte()
        Dim answer As New TokenWriter()
        Dim doneToken = If(inProcedure, &HFF, &HFD)
        Dim status = 0
        ' One lock shared by every session and database runs a single batch at a time, whereas SQL
        ' Server runs sessions concurrently.
        SyncLock DatabaseLock
            For Each statement In SplitStatements(WithoutSchema(sql))
                Try
                    RunStatement(statement, parameters, answer, doneToken)
                Catch ex As Exception
                    WriteError(answer, statement, ex)
                    status = 2
                    Exit For
                End Try
            Next
        End SyncLock
        If inProcedure Then
            answer.Write(CByte(&H79))
            answer.Write(0)
        End If
        answer.Done(If(inProcedure, &HFE, &HFD), status, 0, 0)
        Return answer.ToArray()
    End Function

    Private Sub RunStatement(ByVal statement As String, ByVal parameters As Dictionary(Of String, Object), ByVal answer As TokenWriter, ByVal doneToken As Byte)
        Using command As New SqliteCommand(statement, database)
            For Each name As Match In Regex.Matches(statement, "@\w+")
                If parameters.ContainsKey(name.Value) AndAlso Not command.Parameters.Contains(name.Value) Then
                    command.Parameters.Add(New SqliteParameter(name.Value, Stored(parameters(name.Value))))
                End If
            Next
            Using reader = command.ExecuteReader()
                If reader.FieldCount = 0 Then
                    answer.Done(doneToken, If(reader.RecordsAffected >= 0, &H11, 1), &HC3, Math.Max(reader.RecordsAffected, 0))
                    Return
                End If
                Dim columns(reader.FieldCount - 1) As Column
                answer.Write(CByte(&H81))
                answer.Write(CUShort(reader.FieldCount))
                For i = 0 To reader.FieldCount - 1
                    columns(i) = New Column(reader.GetDataTypeName(i))
                    answer.Write(0)
                    answer.Write(CUShort(1))
                    columns(i).WriteTypeInfo(answer)
                    answer.BVarChar(reader.GetName(i))
                Next
                Dim rows = 0L
                While reader.Read()
                    answer.Write(CByte(&HD1))
                    For i = 0 To reader.FieldCount - 1
                        columns(i).WriteValue(answer, If(reader.IsDBNull(i), Nothing, reader.GetValue(i)))
                    Next
                    rows += 1
                End While
                answer.Done(doneToken, &H11, &HC1, rows)
            End Using
        End Using
    End Sub

    ' Dates as sortable text and decimals as numbers in text, so that a value read back and sent again
    ' as a parameter compares equal to the stored one.
    Private Shared Function Stored(ByVal value As Object) As Object
        If TypeOf value Is DateTime Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture)
        If TypeOf value Is Decimal Then Return CDec(value).ToString(Globalization.CultureInfo.InvariantCulture)
        Return value
    End Function

    ' SQLite's constraint errors as the SQL Server errors of the same kind.
    Private Sub WriteError(ByVal answer As TokenWriter, ByVal statement As String, ByVal ex As Exception)
        Console.WriteLine("Error in: " & statement & Environment.NewLine & ex.Message)
        Dim failed = Regex.Match(ex.Message, "(UNIQUE|NOT NULL) constraint failed: (\w+)\.(\w+)")
        If failed.Success AndAlso failed.Groups(1).Value = "UNIQUE" Then
            Dim table = failed.Groups(2).Value
            ' Every UNIQUE failure is reported as a primary key named PK_ plus the table. SQL
            ' Server names the actual constraint, and calls a unique constraint a UNIQUE KEY.
            answer.SqlError(2627, 14, "Violation of PRIMARY KEY constraint 'PK_" & table & "'. Cannot insert duplicate key in object 'dbo." & table & "'.")
        ElseIf failed.Success Then
            answer.SqlError(515, 16, "Cannot insert the value NULL into column '" & failed.Groups(3).Value & "', table '" & databaseName &
                            ".dbo." & failed.Groups(2).Value & "'; column does not allow nulls. " & statement.Split(" "c)(0).ToUpperInvariant() & " fails.")
        Else
            ' Other SQLite errors are sent as number 50000 with SQLite's text, not with SQL
            ' Server's own error number and message.
            answer.SqlError(50000, 16, ex.Message)
        End If
    End Sub

End Class

' The type a result column is sent as, from its declared type.
Friend Class Column

    Private ReadOnly kind As Char
    Private ReadOnly precision As Byte = 18
    Private ReadOnly scale As Byte = 0

    Public Sub New(ByVal declaredType As String)
        Dim type = If(declaredType, "").ToLowerInvariant()
        Dim size = Regex.Match(type, "\((\d+)\s*,\s*(\d+)\)")
        If type.Contains("image") Then
            kind = "b"c
        ElseIf type.StartsWith("decimal") Then
            kind = "d"c
            If size.Success Then
                precision = Byte.Parse(size.Groups(1).Value)
                scale = Byte.Parse(size.Groups(2).Value)
            End If
        ElseIf type.Contains("date") Then
            ' Any declared type containing date, such as date or datetime2, goes out as datetime
            ' here, while SQL Server sends each type in its own format.
            kind = "t"c
        Else
            kind = "s"c
        End If
    End Sub

    ' nvarchar(max) for the texts and anything else, varbinary(max), decimal(p, s) or datetime.
    Public Sub WriteTypeInfo(ByVal writer As TokenWriter)
        Select Case kind
            Case "s"c
                writer.Write(New Byte() {&HE7, &HFF, &HFF})
                writer.Write(TokenWriter.Collation)
            Case "b"c : writer.Write(New Byte() {&HA5, &HFF, &HFF})
            Case "d"c : writer.Write(New Byte() {&H6A, 17, precision, scale})
            Case "t"c : writer.Write(New Byte() {&H6F, 8})
        End Select
    End Sub

    Public Sub WriteValue(ByVal writer As TokenWriter, ByVal value As Object)
        Dim invariant = Globalization.CultureInfo.InvariantCulture
        If value Is Nothing Then
            If kind = "s"c OrElse kind = "b"c Then writer.Write(UInt64.MaxValue) Else writer.Write(CByte(0))
            Return
        End If
        Select Case kind
            Case "s"c, "b"c
                Dim data = If(kind = "s"c, Encoding.Unicode.GetBytes(Convert.ToString(value, invariant)), CType(value, Byte()))
                writer.Write(CULng(data.Length))
                If data.Length > 0 Then
                    writer.Write(data.Length)
                    writer.Write(data)
                End If
                writer.Write(0)
            Case "d"c
                Dim number = Decimal.Truncate(Decimal.Round(Convert.ToDecimal(value, invariant), scale) * CDec(Math.Pow(10, scale)))
                Dim bits = Decimal.GetBits(Math.Abs(number))
                writer.Write(CByte(17))
                writer.Write(CByte(If(number < 0, 0, 1)))
                writer.Write(bits(0))
                writer.Write(bits(1))
                writer.Write(bits(2))
                writer.Write(0)
            Case "t"c
                Dim time = If(TypeOf value Is DateTime, CDate(value), DateTime.Parse(CStr(value), invariant))
                writer.Write(CByte(8))
                writer.Write((time.Date - New DateTime(1900, 1, 1)).Days)
                writer.Write(CUInt(Math.Round(time.TimeOfDay.Ticks * 3 / 100000.0)))
        End Select
    End Sub

End Class

' Writes TDS tokens, little-endian.
Friend Class TokenWriter
    Inherits BinaryWriter

    ' SQL_Latin1_General_CP1_CI_AS
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Sub New()
        MyBase.New(New MemoryStream())
    End Sub

    Public Function ToArray() As Byte()
        Flush()
        Return CType(BaseStream, MemoryStream).ToArray()
    End Function

    Public Sub BVarChar(ByVal text As String)
        Write(CByte(text.Length))
        Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Public Sub EnvChange(ByVal type As Byte, ByVal newValue As String, ByVal oldValue As String)
        Write(CByte(&HE3))
        Write(CUShort(3 + 2 * (newValue.Length + oldValue.Length)))
        Write(type)
        BVarChar(newValue)
        BVarChar(oldValue)
    End Sub

    Public Sub CollationChange()
        Write(New Byte() {&HE3, 8, 0, 7, 5})
        Write(Collation)
        Write(CByte(0))
    End Sub

    Public Sub LoginAck()
        Dim name = "Microsoft SQL Server"
        Write(CByte(&HAD))
        Write(CUShort(10 + 2 * name.Length))
        Write(New Byte() {1, &H74, 0, 0, 4})
        BVarChar(name)
        Write(New Byte() {12, 0, 7, &HD0})
    End Sub

    Public Sub Done(ByVal token As Byte, ByVal status As Integer, ByVal command As Integer, ByVal count As Long)
        Write(token)
        Write(CUShort(status))
        Write(CUShort(command))
        Write(count)
    End Sub

    Public Sub SqlError(ByVal number As Integer, ByVal severity As Byte, ByVal message As String)
        Dim server = "SqlServerStandIn"
        Write(CByte(&HAA))
        Write(CUShort(14 + 2 * (message.Length + server.Length)))
        Write(number)
        Write(CByte(1))
        Write(severity)
        Write(CUShort(message.Length))
        Write(Encoding.Unicode.GetBytes(message))
        BVarChar(server)
        BVarChar("")
        Write(1)
    End Sub

End Class

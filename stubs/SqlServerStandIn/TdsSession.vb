Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports Microsoft.Data.Sqlite

' One client connection of the SQL Server stand-in. It reads TDS messages (joining the packets they span),
' answers pre-login (encryption not supported, so no TLS) and login, runs SQL batches and sp_executesql calls
' in SQLite and sends back their result sets, row counts and errors, and begins, commits and rolls back the
' transactions that SqlTransaction asks for. Replies are split into packets of the size agreed at login.
Public Class TdsSession

    Private Const SqlBatch As Byte = 1, Rpc As Byte = 3, TabularResult As Byte = 4, Attention As Byte = 6
    Private Const TransactionManager As Byte = 14, Login7 As Byte = 16, PreLogin As Byte = 18
    Private Const Done As Byte = &HFD, DoneProc As Byte = &HFE, DoneInProc As Byte = &HFF
    Private Const DoneMore As Integer = 1, DoneError As Integer = 2, DoneCount As Integer = &H10
    ' The collation of every string: Latin1 general, case-insensitive, code page 1252.
    Private Shared ReadOnly Collation() As Byte = {&H9, &H4, &HD0, &H0, &H34}

    Private Enum ColumnType
        Int
        SmallInt
        DateTime
        Time
        Text
    End Enum

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly database As SqliteConnection
    Private ReadOnly reply As New MemoryStream()
    Private ReadOnly w As New BinaryWriter(reply)
    Private packetSize As Integer = 4096
    Private inTransaction As Boolean
    Private transactionId As Long
    Private statementDone As Byte
    Private lastDone As Integer
    Private statementStart As Integer

    Public Sub New(ByVal client As TcpClient, ByVal connectionString As String)
        Me.client = client
        Me.stream = client.GetStream()
        Me.database = New SqliteConnection(connectionString)
    End Sub

    Public Sub Run()
        Try
            database.Open()
            Do
                Dim type, status As Byte
                Dim message() As Byte = ReadMessage(type, status)
                If message Is Nothing Then Exit Do
                Dim r As New BinaryReader(New MemoryStream(message))
                lastDone = -1
                statementStart = 0
                Try
                    ' A pooled connection that is used again asks for a reset: what it left open is rolled back.
                    If (status And &H18) <> 0 AndAlso inTransaction Then
                        inTransaction = False
                        Execute("ROLLBACK")
                    End If
                    Select Case type
                        Case PreLogin : WritePreLogin()
                        Case Login7 : Login(message)
                        Case SqlBatch
                            SkipAllHeaders(r)
                            statementDone = Done
                            RunStatements(Encoding.Unicode.GetString(r.ReadBytes(message.Length)), New List(Of KeyValuePair(Of String, Object)))
                        Case Rpc
                            SkipAllHeaders(r)
                            statementDone = DoneInProc
                            RunExecuteSql(r)
                        Case TransactionManager
                            SkipAllHeaders(r)
                            RunTransactionRequest(r.ReadUInt16())
                        ' An attention is acknowledged at once and cancels nothing, because each
                        ' request here has already been answered in full before the next message
                        ' is read; SQL Server stops the request in progress.
                        Case Attention : WriteDone(Done, &H20, 0, 0)
                        Case Else : Exit Do
                    End Select
                    If type = Rpc Then
                        WriteDone(DoneProc, 0, 0, 0)
                    ElseIf type = SqlBatch AndAlso lastDone < 0 Then
                        WriteDone(Done, 0, 0, 0)
                    ElseIf lastDone >= 0 Then
                        reply.GetBuffer()(lastDone + 1) = reply.GetBuffer()(lastDone + 1) And Not DoneMore
                    End If
                Catch ex As Exception When TypeOf ex IsNot IOException
                    reply.SetLength(statementStart)
                    WriteError(ex.Message)
                    WriteDone(If(type = Rpc, DoneProc, Done), DoneError, 0, 0)
                End Try
                SendReply()
            Loop
        Catch ex As Exception
            ' The client went away, or its connection broke: only this session ends.
            Console.Error.WriteLine("session ended: " & ex.Message)
        Finally
            database.Dispose()
            client.Dispose()
        End Try
    End Sub

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(header) Then Return Nothing
            If message.Length = 0 Then type = header(0) : status = header(1)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadFully(body) Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) <> 0 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadFully(ByVal buffer() As Byte) As Boolean
        Dim count As Integer = 0
        While count < buffer.Length
            Dim read As Integer = stream.Read(buffer, count, buffer.Length - count)
            If read = 0 Then Return False
            count += read
        End While
        Return True
    End Function

    Private Sub SendReply()
        Dim data() As Byte = reply.ToArray()
        Dim offset As Integer = 0
        Dim packetId As Integer = 1
        Do
            Dim size As Integer = Math.Min(packetSize - 8, data.Length - offset)
            Dim packet(size + 7) As Byte
            packet(0) = TabularResult
            packet(1) = If(offset + size = data.Length, 1, 0)
            packet(2) = (size + 8) >> 8
            packet(3) = (size + 8) And 255
            packet(6) = packetId Mod 256
            Array.Copy(data, offset, packet, 8, size)
            stream.Write(packet, 0, packet.Length)
            offset += size
            packetId += 1
        Loop While offset < data.Length
        reply.SetLength(0)
    End Sub

    Private Sub WritePreLogin()
        ' VERSION, ENCRYPTION (2: not supported), INSTOPT and MARS, then the terminator and their data.
        Dim tokens() As Byte = {0, 1, 2, 4}
        Dim values()() As Byte = {New Byte() {12, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim offset As Integer = tokens.Length * 5 + 1
        For i As Integer = 0 To tokens.Length - 1
            w.Write(tokens(i))
            w.Write(New Byte() {offset >> 8, offset And 255, 0, values(i).Length})
            offset += values(i).Length
        Next
        w.Write(CByte(&HFF))
        For Each value() As Byte In values
            w.Write(value)
        Next
    End Sub

    Private Sub Login(ByVal message() As Byte)
        Dim requestedSize As Integer = BitConverter.ToInt32(message, 8)
        If requestedSize > 0 Then packetSize = Math.Min(requestedSize, 32767)
        Dim databaseName As String = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), BitConverter.ToUInt16(message, 70) * 2)
        WriteEnvChange(1, databaseName, "master")
        w.Write(New Byte() {&HE3, 8, 0, 7, 5}) ' ENVCHANGE of the collation
        w.Write(Collation)
        w.Write(CByte(0))
        Dim programName As String = "SQL Server stand-in"
        w.Write(CByte(&HAD)) ' LOGINACK: SQL interface, TDS 7.4, program name and version
        w.Write(CUShort(10 + programName.Length * 2))
        w.Write(New Byte() {1, &H74, 0, 0, 4})
        WriteBVarChar(programName)
        w.Write(New Byte() {12, 0, 0, 0})
        WriteEnvChange(4, packetSize.ToString(CultureInfo.InvariantCulture), "4096")
        WriteDone(Done, 0, 0, 0)
    End Sub

    Private Shared Sub SkipAllHeaders(ByVal r As BinaryReader)
        r.BaseStream.Position = r.ReadUInt32()
    End Sub

    Private Sub RunExecuteSql(ByVal r As BinaryReader)
        Dim nameLength As UShort = r.ReadUInt16()
        Dim procedure As String = If(nameLength = &HFFFF, "#" & r.ReadUInt16(), Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2)))
        ' Only sp_executesql is run, whether named or given by its procedure id 10. Any other
        ' procedure call fails here, where SQL Server would run that procedure.
        If procedure <> "#10" AndAlso Not procedure.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Throw New NotSupportedException("Could not find stored procedure '" & procedure & "'.")
        End If
        r.ReadUInt16() ' option flags
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While r.BaseStream.Position < r.BaseStream.Length
            Dim name As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte() ' status flags
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
        End While
        ' The statement, the declaration of its parameters, then their values.
        RunStatements(CStr(values(0).Value), values.Skip(2).ToList())
    End Sub

    ' Reads a parameter's type and value, giving times and dates in the one text form they are stored in.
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
            Case &H6F ' DATETIMN: days since 1900 and 1/300 seconds
                r.ReadByte()
                If r.ReadByte() = 0 Then Return DBNull.Value
                Dim value As Date = New Date(1900, 1, 1).AddDays(r.ReadInt32()).AddMilliseconds(Math.Round(r.ReadUInt32() / 0.3))
                Return DateText(value)
            Case &H29 ' TIMEN: units of 10^-scale seconds
                Dim scale As Integer = r.ReadByte()
                Dim length As Integer = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim units(7) As Byte
                r.Read(units, 0, length)
                Return TimeText(New TimeSpan(BitConverter.ToInt64(units, 0) * CLng(10 ^ (7 - scale))))
            Case &HE7, &HEF, &HA7, &HAF, &H63, &H23 ' NVARCHAR, NCHAR, VARCHAR, CHAR, NTEXT, TEXT
                Dim isText As Boolean = (type = &H63 OrElse type = &H23)
                Dim maxLength As Integer = If(isText, r.ReadInt32(), r.ReadUInt16())
                r.ReadBytes(5) ' collation
                Dim bytes() As Byte = Nothing
                If isText Then
                    Dim length As Integer = r.ReadInt32()
                    If length >= 0 Then bytes = r.ReadBytes(length)
                ElseIf maxLength = &HFFFF Then
                    bytes = ReadPlp(r)
                Else
                    Dim length As UShort = r.ReadUInt16()
                    If length <> &HFFFF Then bytes = r.ReadBytes(length)
                End If
                If bytes Is Nothing Then Return DBNull.Value
                Return If(type = &HE7 OrElse type = &HEF OrElse type = &H63, Encoding.Unicode, Encoding.GetEncoding(1252)).GetString(bytes)
            Case Else
                Throw New NotSupportedException("Parameters of TDS type 0x" & type.ToString("X2") & " are not supported.")
        End Select
    End Function

    ' A value in chunks (a MAX type): its total length, then chunks until one of length 0.
    Private Shared Function ReadPlp(ByVal r As BinaryReader) As Byte()
        If r.ReadUInt64() = ULong.MaxValue Then Return Nothing
        Dim data As New MemoryStream()
        Do
            Dim chunk As Integer = CInt(r.ReadUInt32())
            If chunk = 0 Then Return data.ToArray()
            data.Write(r.ReadBytes(chunk), 0, chunk)
        Loop
    End Function

    Private Shared Function DateText(ByVal value As Date) As String
        Return value.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

    Private Shared Function TimeText(ByVal value As TimeSpan) As String
        Return value.ToString("c", CultureInfo.InvariantCulture)
    End Function

    Private Sub RunStatements(ByVal sql As String, ByVal parameters As List(Of KeyValuePair(Of String, Object)))
        For Each statement As String In SqlTranslation.Statements(sql)
            statementStart = CInt(reply.Length)
            Using command As New SqliteCommand(statement, database)
                For Each parameter As KeyValuePair(Of String, Object) In parameters
                    command.Parameters.AddWithValue(parameter.Key, parameter.Value)
                Next
                Using reader As SqliteDataReader = command.ExecuteReader()
                    If reader.FieldCount > 0 Then
                        Dim types() As ColumnType = WriteColumns(reader)
                        Dim rows As Integer = 0
                        While reader.Read()
                            WriteRow(reader, types)
                            rows += 1
                        End While
                        WriteDone(statementDone, DoneMore Or DoneCount, &HC1, rows)
                    Else
                        Dim kind As Integer = Array.IndexOf({"INSERT", "DELETE", "UPDATE"}, Text.RegularExpressions.Regex.Match(statement, "^\w+").Value.ToUpperInvariant())
                        If kind < 0 Then
                            WriteDone(statementDone, DoneMore, 0, 0)
                        Else
                            WriteDone(statementDone, DoneMore Or DoneCount, &HC3 + kind, reader.RecordsAffected)
                        End If
                    End If
                End Using
            End Using
        Next
    End Sub

    Private Function WriteColumns(ByVal reader As SqliteDataReader) As ColumnType()
        Dim types(reader.FieldCount - 1) As ColumnType
        w.Write(CByte(&H81))
        w.Write(CUShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            Dim declared As String = reader.GetDataTypeName(i).ToUpperInvariant()
            w.Write(0UI) ' user type
            ' Every column is described as nullable and carries no identity or key flags. SQL
            ' Server's column metadata gives each column's own nullability.
            w.Write(CUShort(1)) ' flags: nullable
            If declared.Contains("DATETIME") Then
                types(i) = ColumnType.DateTime
                w.Write(New Byte() {&H6F, 8})
            ElseIf declared.Contains("TIME") Then
                types(i) = ColumnType.Time
                w.Write(New Byte() {&H29, 7})
            ElseIf declared.Contains("SMALLINT") Then
                types(i) = ColumnType.SmallInt
                w.Write(New Byte() {&H26, 2})
            ElseIf declared.Contains("INT") Then
                types(i) = ColumnType.Int
                w.Write(New Byte() {&H26, 4})
            Else
                types(i) = ColumnType.Text
                w.Write(CByte(&HE7))
                ' Every column that is not an integer, date-time or time is sent as nvarchar of
                ' 8000 bytes in the one collation, whatever its declared type and length. SQL
                ' Server sends the column's real type, length and collation.
                w.Write(CUShort(8000))
                w.Write(Collation)
            End If
            WriteBVarChar(reader.GetName(i))
        Next
        Return types
    End Function

    Private Sub WriteRow(ByVal reader As SqliteDataReader, ByVal types() As ColumnType)
        w.Write(CByte(&HD1))
        For i As Integer = 0 To types.Length - 1
            If reader.IsDBNull(i) Then
                If types(i) = ColumnType.Text Then w.Write(UShort.MaxValue) Else w.Write(CByte(0))
                Continue For
            End If
            Select Case types(i)
                Case ColumnType.Int
                    w.Write(CByte(4))
                    w.Write(Convert.ToInt32(reader.GetValue(i)))
                Case ColumnType.SmallInt
                    w.Write(CByte(2))
                    w.Write(Convert.ToInt16(reader.GetValue(i)))
                Case ColumnType.DateTime
                    Dim value As Date = Date.Parse(reader.GetString(i), CultureInfo.InvariantCulture)
                    w.Write(CByte(8))
                    w.Write(CInt((value.Date - New Date(1900, 1, 1)).TotalDays))
                    w.Write(CUInt(Math.Round(value.TimeOfDay.TotalMilliseconds * 0.3)))
                Case ColumnType.Time
                    w.Write(CByte(5))
                    w.Write(BitConverter.GetBytes(TimeSpan.Parse(reader.GetString(i), CultureInfo.InvariantCulture).Ticks), 0, 5)
                Case ColumnType.Text
                    Dim bytes() As Byte = Encoding.Unicode.GetBytes(Convert.ToString(reader.GetValue(i), CultureInfo.InvariantCulture))
                    w.Write(CUShort(bytes.Length))
                    w.Write(bytes)
            End Select
        Next
    End Sub

    ' Begin (5), commit (7) or rollback (8), answered with the change of transaction that SqlClient waits for.
    Private Sub RunTransactionRequest(ByVal request As UShort)
        Dim descriptor() As Byte = BitConverter.GetBytes(transactionId)
        Select Case request
            Case 5
                ' The isolation level and transaction name in the begin request are ignored. Every
                ' transaction starts as SQLite's BEGIN IMMEDIATE, which takes the write lock at
                ' once, whereas SQL Server uses the level that the client sends.
                Execute("BEGIN IMMEDIATE")
                inTransaction = True
                transactionId += 1
                descriptor = BitConverter.GetBytes(transactionId)
                w.Write(New Byte() {&HE3, 11, 0, 8, 8})
                w.Write(descriptor)
                w.Write(CByte(0))
            Case 7, 8
                Execute(If(request = 7, "COMMIT", "ROLLBACK"))
                inTransaction = False
                w.Write(New Byte() {&HE3, 11, 0, If(request = 7, 9, 10), 0, 8})
                w.Write(descriptor)
            Case Else
                Throw New NotSupportedException("Transaction request " & request & " is not supported.")
        End Select
        WriteDone(Done, 0, 0, 0)
    End Sub

    Private Sub Execute(ByVal sql As String)
        Using command As New SqliteCommand(sql, database)
            command.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub WriteBVarChar(ByVal text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Sub WriteEnvChange(ByVal type As Byte, ByVal newValue As String, ByVal oldValue As String)
        w.Write(CByte(&HE3))
        w.Write(CUShort(3 + (newValue.Length + oldValue.Length) * 2))
        w.Write(type)
        WriteBVarChar(newValue)
        WriteBVarChar(oldValue)
    End Sub

    Private Sub WriteDone(ByVal token As Byte, ByVal status As Integer, ByVal command As Integer, ByVal count As Long)
        lastDone = CInt(reply.Length)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(command))
        w.Write(CULng(Math.Max(count, 0)))
    End Sub

    Private Sub WriteError(ByVal message As String)
        Dim server As String = "SqlServerStandIn"
        w.Write(CByte(&HAA))
        w.Write(CUShort(14 + (message.Length + server.Length) * 2))
        w.Write(50000) ' number
        w.Write(New Byte() {1, 16}) ' state, class
        w.Write(CUShort(message.Length))
        w.Write(Encoding.Unicode.GetBytes(message))
        WriteBVarChar(server)
        WriteBVarChar("")
        w.Write(1) ' line
    End Sub

End Class

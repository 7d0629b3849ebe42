' Stand-in for SQL Server: one client connection. It speaks as much of TDS (the SQL Server wire protocol) as
' System.Data.SqlClient uses for this program: pre-login without encryption, login, SQL batches and
' sp_executesql calls, answered with result sets, row counts and errors from SQLite.
Imports System.Globalization
Imports Microsoft.Data.Sqlite

Friend Class Session

    Private Const NVarChar As Byte = &HE7
    Private Const NChar As Byte = &HEF
    Private Const IntN As Byte = &H26
    Private Const DateTimeN As Byte = &H6F
    Private Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"

    ' Latin1 general, case-insensitive: the collation sent with every Unicode column.
    Private Shared ReadOnly Collation As Byte() = {9, 4, &HD0, 0, &H34}
    Private Shared ReadOnly Epoch As New Date(1900, 1, 1)

    Private ReadOnly stream As Stream
    Private packetSize As Integer = 4096

    Public Sub New(ByVal stream As Stream)
        Me.stream = stream
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message As Byte() = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case &H12
                        ' Pre-login: version 16.0, encryption not supported, default instance, no MARS.
                        Send(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF, 16, 0, 0, 0, 0, 0, 2, 0, 0})
                    Case &H10
                        Send(Login(message))
                    Case &H1
                        Send(Batch(message))
                    Case &H3
                        Send(Rpc(message))
                    Case Else
                        Exit Do
                End Select
            Loop
        Catch ex As Exception
            ' The client has gone, or sent what this stand-in does not speak: only this connection ends.
            Console.Error.WriteLine("PubsServer: " & ex.Message)
        Finally
            stream.Dispose()
        End Try
    End Sub

    ' Reads the packets of one message and returns their data, or Nothing when the client has gone.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(header) Then Return Nothing
            type = header(0)
            Dim data(((CInt(header(2)) << 8) Or header(3)) - 9) As Byte
            If Not ReadFully(data) Then Return Nothing
            message.Write(data, 0, data.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadFully(ByVal buffer As Byte()) As Boolean
        Dim count As Integer = 0
        While count < buffer.Length
            Dim read As Integer = stream.Read(buffer, count, buffer.Length - count)
            If read = 0 Then Return False
            count += read
        End While
        Return True
    End Function

    ' Sends a reply as tabular-result packets of at most the agreed packet size.
    Private Sub Send(ByVal reply As Byte())
        Dim offset As Integer = 0
        Dim packet As Integer = 1
        Do
            Dim size As Integer = Math.Min(packetSize - 8, reply.Length - offset)
            Dim last As Boolean = offset + size = reply.Length
            stream.Write(New Byte() {4, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And 255), 0, 0, CByte(packet And 255), 0}, 0, 8)
            stream.Write(reply, offset, size)
            offset += size
            packet += 1
        Loop Until offset = reply.Length
        stream.Flush()
    End Sub

    ' Any login is accepted; the reply names the database, the collation and the client's packet size.
    Private Function Login(ByVal message As Byte()) As Byte()
        Dim requested As Integer = BitConverter.ToInt32(message, 8)
        Dim tokens As New MemoryStream()
        Dim w As New BinaryWriter(tokens)
        WriteEnvChange(w, 1, "Pubs", "master")
        w.Write(CByte(&HE3)) : w.Write(CUShort(8)) : w.Write(CByte(7)) : w.Write(CByte(5)) : w.Write(Collation) : w.Write(CByte(0))
        WriteEnvChange(w, 4, requested.ToString(), packetSize.ToString())
        Dim name As String = "PubsServer"
        w.Write(CByte(&HAD)) : w.Write(CUShort(10 + name.Length * 2)) : w.Write(CByte(1)) : w.Write(New Byte() {&H74, 0, 0, 4})
        WriteBVarChar(w, name) : w.Write(New Byte() {1, 0, 0, 0})
        WriteDone(w, &HFD, 0, 0, 0)
        packetSize = requested
        Return tokens.ToArray()
    End Function

    ' A SQL batch: the headers, then the statements as UTF-16 text.
    Private Function Batch(ByVal message As Byte()) As Byte()
        Dim headers As Integer = BitConverter.ToInt32(message, 0)
        Dim tokens As New MemoryStream()
        Dim w As New BinaryWriter(tokens)
        Dim ok As Boolean = Execute(w, Encoding.Unicode.GetString(message, headers, message.Length - headers), New List(Of SqliteParameter), &HFD)
        WriteDone(w, &HFD, If(ok, 0, 2), 0, 0)
        Return tokens.ToArray()
    End Function

    ' A call of sp_executesql: the statements, their declarations, then the values of the parameters.
    Private Function Rpc(ByVal message As Byte()) As Byte()
        Dim r As New BinaryReader(New MemoryStream(message))
        r.ReadBytes(r.ReadInt32() - 4)
        Dim procedure As Integer = r.ReadUInt16()
        r.ReadBytes(If(procedure = &HFFFF, 2, procedure * 2))
        r.ReadUInt16()
        Dim sql As String = Nothing
        Dim parameters As New List(Of SqliteParameter)
        Dim index As Integer = 0
        While r.BaseStream.Position < message.Length
            Dim name As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()
            Dim value As Object = ReadValue(r)
            If index = 0 Then
                sql = CStr(value)
            ElseIf index > 1 Then
                parameters.Add(New SqliteParameter(name, value))
            End If
            index += 1
        End While
        Dim tokens As New MemoryStream()
        Dim w As New BinaryWriter(tokens)
        Dim ok As Boolean = Execute(w, sql, parameters, &HFF)
        w.Write(CByte(&H79)) : w.Write(0)
        WriteDone(w, &HFE, If(ok, 0, 2), 0, 0)
        Return tokens.ToArray()
    End Function

    ' One parameter value of the types this client sends: nchar, nvarchar, tinyint, smallint, int, datetime.
    ' A datetime is kept as text in the same form that the schema's rows are written in.
    Private Shared Function ReadValue(ByVal r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        Select Case type
            Case NVarChar, NChar
                r.ReadUInt16()
                r.ReadBytes(Collation.Length)
                Dim length As Integer = r.ReadUInt16()
                If length = &HFFFF Then Return DBNull.Value
                Return Encoding.Unicode.GetString(r.ReadBytes(length))
            Case IntN
                r.ReadByte()
                Select Case r.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 1 : Return CLng(r.ReadByte())
                    Case 2 : Return CLng(r.ReadInt16())
                    Case 4 : Return CLng(r.ReadInt32())
                    Case Else : Return r.ReadInt64()
                End Select
            Case DateTimeN
                r.ReadByte()
                If r.ReadByte() = 0 Then Return DBNull.Value
                Dim day As Date = Epoch.AddDays(r.ReadInt32())
                Return day.AddTicks(CLng(Math.Round(r.ReadUInt32() * 100000.0 / 3))).ToString(DateFormat, CultureInfo.InvariantCulture)
            Case Else
                Throw New NotSupportedException("TDS type 0x" & type.ToString("X2"))
        End Select
    End Function

    ' Runs the statements on SQLite: each result set and each count of changed rows (RecordsAffected turns
    ' from -1 to 0 once a statement that writes has run) ends with a done token (done or done-in-procedure)
    ' that says more follows. A failure is answered with an error token.
    Private Shared Function Execute(ByVal w As BinaryWriter, ByVal sql As String, ByVal parameters As List(Of SqliteParameter), ByVal done As Byte) As Boolean
        SyncLock Database
            Try
                Using command As SqliteCommand = Database.CreateCommand()
                    command.CommandText = sql
                    command.Parameters.AddRange(parameters)
                    Using reader As SqliteDataReader = command.ExecuteReader()
                        Dim counted As Integer = -1
                        Dim more As Boolean = True
                        Do
                            If reader.RecordsAffected > counted Then
                                WriteDone(w, done, &H11, 0, reader.RecordsAffected - Math.Max(counted, 0))
                                counted = reader.RecordsAffected
                            End If
                            If Not more Then Exit Do
                            If reader.FieldCount > 0 Then WriteResult(w, reader, done)
                            more = reader.NextResult()
                        Loop
                    End Using
                End Using
                Return True
            Catch ex As SqliteException
                Dim server As String = "PubsServer"
                w.Write(CByte(&HAA)) : w.Write(CUShort(14 + ex.Message.Length * 2 + server.Length * 2))
                w.Write(ex.SqliteErrorCode) : w.Write(CByte(1)) : w.Write(CByte(16))
                w.Write(CUShort(ex.Message.Length)) : w.Write(Encoding.Unicode.GetBytes(ex.Message))
                WriteBVarChar(w, server) : w.Write(CByte(0)) : w.Write(1)
                Return False
            End Try
        End SyncLock
    End Function

    ' Column metadata from the declared types of the schema, then a row token for each row.
    Private Shared Sub WriteResult(ByVal w As BinaryWriter, ByVal reader As SqliteDataReader, ByVal done As Byte)
        Dim types(reader.FieldCount - 1) As Byte
        Dim sizes(reader.FieldCount - 1) As Byte
        w.Write(CByte(&H81)) : w.Write(CUShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            Dim declared As String = reader.GetDataTypeName(i).ToLowerInvariant()
            types(i) = IntN
            If declared.Contains("char") OrElse declared.Contains("text") Then
                types(i) = NVarChar
            ElseIf declared = "tinyint" Then
                sizes(i) = 1
            ElseIf declared = "smallint" Then
                sizes(i) = 2
            ElseIf declared = "bigint" OrElse declared = "integer" Then
                sizes(i) = 8
            ElseIf declared.Contains("int") Then
                sizes(i) = 4
            ElseIf declared.Contains("date") Then
                types(i) = DateTimeN
                sizes(i) = 8
            Else
                types(i) = NVarChar
            End If
            w.Write(0) : w.Write(CUShort(1)) : w.Write(types(i))
            If types(i) = NVarChar Then
                w.Write(CUShort(8000)) : w.Write(Collation)
            Else
                w.Write(sizes(i))
            End If
            WriteBVarChar(w, reader.GetName(i))
        Next
        Dim rows As Long = 0
        While reader.Read()
            w.Write(CByte(&HD1))
            For i As Integer = 0 To reader.FieldCount - 1
                Dim value As Object = reader.GetValue(i)
                If value Is DBNull.Value Then
                    If types(i) = NVarChar Then w.Write(UShort.MaxValue) Else w.Write(CByte(0))
                ElseIf types(i) = NVarChar Then
                    Dim text As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture))
                    w.Write(CUShort(text.Length)) : w.Write(text)
                ElseIf types(i) = IntN Then
                    w.Write(sizes(i)) : w.Write(BitConverter.GetBytes(Convert.ToInt64(value)), 0, sizes(i))
                Else
                    Dim moment As Date = Date.Parse(CStr(value), CultureInfo.InvariantCulture)
                    w.Write(sizes(i)) : w.Write((moment.Date - Epoch).Days) : w.Write(CUInt(Math.Round(moment.TimeOfDay.Ticks * 3 / 100000.0)))
                End If
            Next
            rows += 1
        End While
        WriteDone(w, done, &H11, &HC1, rows)
    End Sub

    Private Shared Sub WriteEnvChange(ByVal w As BinaryWriter, ByVal type As Byte, ByVal newValue As String, ByVal oldValue As String)
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + (newValue.Length + oldValue.Length) * 2)) : w.Write(type)
        WriteBVarChar(w, newValue) : WriteBVarChar(w, oldValue)
    End Sub

    Private Shared Sub WriteBVarChar(ByVal w As BinaryWriter, ByVal text As String)
        w.Write(CByte(text.Length)) : w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    ' status: 1 more follows, 2 error, &H10 the count is valid; command &HC1 marks a SELECT's count.
    Private Shared Sub WriteDone(ByVal w As BinaryWriter, ByVal token As Byte, ByVal status As Integer, ByVal command As Integer, ByVal count As Long)
        w.Write(token) : w.Write(CUShort(status)) : w.Write(CUShort(command)) : w.Write(count)
    End Sub

End Class

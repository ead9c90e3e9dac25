' Stand-in for SQL Server Express, not a rebuild of it: one client connection speaking TDS 7.4 (MS-TDS) as far as
' System.Data.SqlClient needs it: PRELOGIN without encryption, LOGIN7 with any SQL login, SQL batches, RPC calls
' to sp_executesql with int and nvarchar parameters, and attention requests.
Public Class TdsSession

    Private ReadOnly stream As Stream
    Private ReadOnly database As Database
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Sub New(stream As Stream, database As Database)
        Me.stream = stream
        Me.database = database
    End Sub

    Public Sub Run()
        Do
            Dim type As Byte
            Dim message = ReadMessage(type)
            If message Is Nothing Then Return
            Select Case type
                Case &H12 ' PRELOGIN
                    Send(PreloginAnswer())
                Case &H10 ' LOGIN7
                    Send(LoginAnswer(message))
                Case &H1 ' SQL batch
                    Send(Answer(database.Execute(BatchText(message), Nothing)))
                Case &H3 ' RPC
                    Send(RpcAnswer(message))
                Case &H6 ' attention
                    ' The attention request gets its DONE_ATTN at once. Each request here is
                    ' answered in full before the next message is read, so nothing is left to
                    ' cancel, whereas SQL Server stops sending the results still pending.
                    Send(Done(&H20, 0, 0))
            End Select
        Loop
    End Sub

    ' A message of one or more packets, each with an 8-byte header; Nothing when the client has closed.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim body As New MemoryStream()
        Do
            Dim header(7) As Byte
            If Not ReadFully(header) Then Return Nothing
            type = header(0)
            Dim data((header(2) * 256 + header(3)) - 9) As Byte
            If Not ReadFully(data) Then Return Nothing
            body.Write(data, 0, data.Length)
            If (header(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadFully(buffer As Byte()) As Boolean
        Try
            stream.ReadExactly(buffer, 0, buffer.Length)
            Return True
        Catch ex As Exception When TypeOf ex Is EndOfStreamException OrElse TypeOf ex Is IOException
            Return False
        End Try
    End Function

    ' Sends a tabular result in packets of at most 4096 bytes.
    Private Sub Send(payload As Byte())
        Dim offset = 0
        Dim packetId = 1
        Do
            Dim size = Math.Min(4088, payload.Length - offset)
            Dim last = offset + size = payload.Length
            ' The SPID bytes of this header are always 0, where SQL Server puts the process ID of
            ' the session.
            Dim header As Byte() = {4, If(last, 1, 0), CByte((size + 8) >> 8), CByte((size + 8) And 255), 0, 0, CByte(packetId And 255), 0}
            stream.Write(header, 0, 8)
            stream.Write(payload, offset, size)
            offset += size
            packetId += 1
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    ' Options VERSION 9.00.1399, ENCRYPTION not supported, INSTOPT and MARS off.
    Private Shared Function PreloginAnswer() As Byte()
        Dim options As Byte() = {0, 1, 2, 4}
        Dim values As Byte()() = {New Byte() {9, 0, 5, &H77, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim answer As New MemoryStream()
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            answer.Write({options(i), CByte(offset >> 8), CByte(offset And 255), 0, CByte(values(i).Length)}, 0, 5)
            offset += values(i).Length
        Next
        answer.WriteByte(&HFF)
        For Each value In values
            answer.Write(value, 0, value.Length)
        Next
        Return answer.ToArray()
    End Function

    ' Lets any login in, on the database it asks for: ENVCHANGE database and collation, LOGINACK, DONE.
    Private Shared Function LoginAnswer(login As Byte()) As Byte()
        ' The database named in LOGIN7 is taken as it stands and never checked, whereas SQL Server
        ' refuses a login to a database it does not have.
        Dim databaseName = Encoding.Unicode.GetString(login, BitConverter.ToUInt16(login, 68), BitConverter.ToUInt16(login, 70) * 2)
        Dim answer As New MemoryStream()
        Dim w As New BinaryWriter(answer)
        WriteToken(w, &HE3, Sub(t)
                                t.Write(CByte(1))
                                WriteBVarChar(t, databaseName)
                                WriteBVarChar(t, "master")
                            End Sub)
        WriteToken(w, &HE3, Sub(t)
                                t.Write(CByte(7))
                                t.Write(CByte(Collation.Length))
                                t.Write(Collation)
                                t.Write(CByte(0))
                            End Sub)
        WriteToken(w, &HAD, Sub(t)
                                t.Write(CByte(1))
                                t.Write(New Byte() {&H74, 0, 0, 4})
                                WriteBVarChar(t, "SQLEXPRESS stand-in")
                                t.Write(New Byte() {9, 0, 5, &H77})
                            End Sub)
        w.Write(Done(0, 0, 0))
        Return answer.ToArray()
    End Function

    ' A batch: ALL_HEADERS, then the statements as UCS-2.
    Private Shared Function BatchText(message As Byte()) As String
        Dim headers = BitConverter.ToInt32(message, 0)
        Return Encoding.Unicode.GetString(message, headers, message.Length - headers)
    End Function

    ' An RPC: ALL_HEADERS, the procedure (sp_executesql is ProcID 10), its options, then @stmt, @params and each parameter.
    Private Function RpcAnswer(message As Byte()) As Byte()
        Dim r As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
        r.ReadBytes(r.ReadInt32() - 4)
        Dim nameLength = r.ReadUInt16()
        Dim procedure = If(nameLength = &HFFFF, If(r.ReadUInt16() = 10, "sp_executesql", "?"), New String(r.ReadChars(nameLength)))
        r.ReadUInt16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Try
            If procedure.ToLowerInvariant() <> "sp_executesql" Then Throw New NotSupportedException("Only sp_executesql can be called, not " & procedure)
            While r.BaseStream.Position < r.BaseStream.Length
                Dim name = New String(r.ReadChars(r.ReadByte()))
                r.ReadByte()
                values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
            End While
        Catch ex As NotSupportedException
            Return Answer(New List(Of StatementResult) From {New StatementResult With {.ErrorMessage = ex.Message}})
        End Try
        ' The types declared in @params are never checked against the parameters that follow,
        ' which SQL Server does check. Only the parameters from the third on go to the database,
        ' by name.
        Return Answer(database.Execute(CStr(values(0).Value), values.Skip(2).ToList()))
    End Function

    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H26 ' INTN
                r.ReadByte()
                Select Case r.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 1 : Return r.ReadByte()
                    Case 2 : Return r.ReadInt16()
                    Case 4 : Return r.ReadInt32()
                    Case Else : Return r.ReadInt64()
                End Select
            Case &HE7 ' NVARCHAR
                If r.ReadUInt16() = &HFFFF Then Throw New NotSupportedException("nvarchar(max) parameters are not supported")
                r.ReadBytes(Collation.Length)
                Dim length = r.ReadUInt16()
                Return If(length = &HFFFF, DBNull.Value, CObj(Encoding.Unicode.GetString(r.ReadBytes(length))))
        End Select
        Throw New NotSupportedException("Parameters of TDS type 0x" & type.ToString("X2") & " are not supported")
    End Function

    ' Each statement's result set or count, then its DONE (DONE_MORE on all but the last); an error ends the batch.
    Private Shared Function Answer(results As List(Of StatementResult)) As Byte()
        Dim answerStream As New MemoryStream()
        Dim w As New BinaryWriter(answerStream)
        For i = 0 To results.Count - 1
            Dim result = results(i)
            Dim more = If(i < results.Count - 1, &H1, 0)
            If result.ErrorMessage IsNot Nothing Then
                WriteToken(w, &HAA, Sub(t)
                                        t.Write(50000)
                                        t.Write(CByte(1))
                                        t.Write(CByte(16))
                                        t.Write(CUShort(result.ErrorMessage.Length))
                                        t.Write(Encoding.Unicode.GetBytes(result.ErrorMessage))
                                        WriteBVarChar(t, "SQLEXPRESS")
                                        WriteBVarChar(t, "")
                                        t.Write(1)
                                    End Sub)
                w.Write(Done(&H2, 0, 0))
            ElseIf result.Columns.Count > 0 Then
                WriteResultSet(w, result)
                w.Write(Done(&H10 Or more, &HC1, result.Count))
            Else
                Dim command = Array.IndexOf({"INSERT", "DELETE", "UPDATE"}, result.Keyword)
                w.Write(Done(If(result.Count >= 0, &H10, 0) Or more, If(command >= 0, &HC3 + command, 0), Math.Max(result.Count, 0)))
            End If
        Next
        If results.Count = 0 Then w.Write(Done(0, 0, 0))
        Return answerStream.ToArray()
    End Function

    ' COLMETADATA and ROW tokens: int as INTN(4), datetime as DATETIMN(8), anything else as nvarchar.
    Private Shared Sub WriteResultSet(w As BinaryWriter, result As StatementResult)
        w.Write(CByte(&H81))
        w.Write(CUShort(result.Columns.Count))
        For Each column In result.Columns
            w.Write(0)
            ' Every column is flagged nullable, whatever the table declares, where SQL Server sets
            ' this flag from the column's definition.
            w.Write(CUShort(1))
            If IsInt(column.DeclaredType) Then
                w.Write(New Byte() {&H26, 4})
            ElseIf IsDate(column.DeclaredType) Then
                w.Write(New Byte() {&H6F, 8})
            Else
                Dim size = Regex.Match(column.DeclaredType, "\((\d+)\)")
                w.Write(CByte(&HE7))
                w.Write(CUShort(If(size.Success, Math.Min(2 * CInt(size.Groups(1).Value), 8000), 8000)))
                w.Write(Collation)
            End If
            WriteBVarChar(w, column.Name)
        Next
        For Each row In result.Rows
            w.Write(CByte(&HD1))
            For i = 0 To row.Length - 1
                Dim declaredType = result.Columns(i).DeclaredType
                If IsDBNull(row(i)) Then
                    If IsInt(declaredType) OrElse IsDate(declaredType) Then w.Write(CByte(0)) Else w.Write(UShort.MaxValue)
                ElseIf IsInt(declaredType) Then
                    w.Write(CByte(4))
                    w.Write(Convert.ToInt32(row(i)))
                ElseIf IsDate(declaredType) Then
                    Dim value = CDate(row(i))
                    w.Write(CByte(8))
                    w.Write(CInt((value.Date - New Date(1900, 1, 1)).TotalDays))
                    w.Write(CUInt(Math.Round(value.TimeOfDay.TotalMilliseconds * 0.3)))
                Else
                    Dim chars = Encoding.Unicode.GetBytes(Convert.ToString(row(i), Globalization.CultureInfo.InvariantCulture))
                    w.Write(CUShort(chars.Length))
                    w.Write(chars)
                End If
            Next
        Next
    End Sub

    Private Shared Function IsInt(declaredType As String) As Boolean
        Return declaredType = "int"
    End Function

    Private Shared Function IsDate(declaredType As String) As Boolean
        Return declaredType = "datetime"
    End Function

    ' DONE: status, the current command (0xC1 SELECT, 0xC3 INSERT, 0xC4 DELETE, 0xC5 UPDATE) and the row count.
    Private Shared Function Done(status As Integer, command As Integer, count As Long) As Byte()
        Dim token As New MemoryStream()
        Dim w As New BinaryWriter(token)
        w.Write(CByte(&HFD))
        w.Write(CUShort(status))
        w.Write(CUShort(command))
        w.Write(count)
        Return token.ToArray()
    End Function

    ' A token whose body is preceded by its length.
    Private Shared Sub WriteToken(w As BinaryWriter, token As Byte, writeBody As Action(Of BinaryWriter))
        Dim body As New MemoryStream()
        writeBody(New BinaryWriter(body))
        w.Write(token)
        w.Write(CUShort(body.Length))
        w.Write(body.ToArray())
    End Sub

    Private Shared Sub WriteBVarChar(w As BinaryWriter, text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

End Class

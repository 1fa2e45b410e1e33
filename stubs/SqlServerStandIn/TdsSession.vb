' Part of the SQL Server stand-in: one client connection, read as TDS messages and answered with
' TDS tokens from what SQLite returns.
Imports System.Globalization
Imports System.Linq
Imports System.Net.Sockets
Imports Microsoft.Data.Sqlite

Public Class TdsSession
    Private Const PacketSize As Integer = 4096
    ''' <summary>Latin1_General_CI_AS, the collation sent with every character column.</summary>
    Private Shared ReadOnly Collation() As Byte = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly Client As TcpClient
    Private ReadOnly Stream As NetworkStream
    Private ReadOnly Database As String
    Private Connection As SqliteConnection

    Public Sub New(ByVal client As TcpClient, ByVal database As String)
        Me.Client = client
        Stream = client.GetStream()
        Me.Database = database
    End Sub

    Public Sub Run()
        Try
            Connection = New SqliteConnection("Data Source=" & Database)
            Connection.Open()
            Do
                Dim type As Byte
                Dim message() As Byte = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Dim tokens As New MemoryStream
                Dim w As New BinaryWriter(tokens)
                ' Message types not listed here, such as the transaction manager requests
                ' SqlClient sends for BeginTransaction, get a reply with no tokens in this stub,
                ' while SQL Server answers them with tokens of its own.
                Select Case type
                    Case &H12 : w.Write(PreLoginResponse())
                    Case &H10 : WriteLoginResponse(w)
                    Case &H1 : Execute(w, SqlText(message), New SqliteParameter() {}, &HFD)
                    Case &H3 : ExecuteRpc(w, message)
                    Case &H6 : WriteDone(w, &HFD, &H20, 0)
                End Select
                Send(tokens.ToArray())
            Loop
        Catch ex As IOException
        Finally
            If Connection IsNot Nothing Then Connection.Dispose()
            Client.Close()
        End Try
    End Sub

    ''' <summary>Reads the packets of one message; Nothing when the client has gone.</summary>
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Do
            Dim header() As Byte = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim body() As Byte = ReadExactly(header(2) * 256 + header(3) - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(ByVal count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim received As Integer = 0
        While received < count
            Dim n As Integer = Stream.Read(buffer, received, count - received)
            If n = 0 Then Return Nothing
            received += n
        End While
        Return buffer
    End Function

    ''' <summary>Sends a reply as tabular-result packets.</summary>
    Private Sub Send(ByVal payload() As Byte)
        Dim offset As Integer = 0
        Dim packetId As Integer = 1
        Do
            Dim size As Integer = Math.Min(PacketSize - 8, payload.Length - offset)
            Dim last As Boolean = offset + size = payload.Length
            Dim header() As Byte = {&H4, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 0, CByte(packetId Mod 256), 0}
            Stream.Write(header, 0, header.Length)
            Stream.Write(payload, offset, size)
            offset += size
            packetId += 1
            If last Then Exit Do
        Loop
        Stream.Flush()
    End Sub

    ''' <summary>VERSION 11.0, ENCRYPTION not supported (no TLS at all), INSTOPT and MARS off.</summary>
    Private Shared Function PreLoginResponse() As Byte()
        Return New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                           11, 0, 0, 0, 0, 0, 2, 0, 0}
    End Function

    ''' <summary>Any login is accepted: database, collation and packet size, then LOGINACK for TDS 7.4.</summary>
    Private Sub WriteLoginResponse(ByVal w As BinaryWriter)
        WriteToken(w, &HE3, New Byte() {1}.Concat(BVarChar(Path.GetFileNameWithoutExtension(Database))).Concat(BVarChar("master")).ToArray())
        WriteToken(w, &HE3, New Byte() {7, 5}.Concat(Collation).Concat(New Byte() {0}).ToArray())
        ' The packet size reported back is fixed at 4096 here, whatever the client asked for in
        ' LOGIN7; SQL Server grants the requested size within its limits.
        WriteToken(w, &HE3, New Byte() {4}.Concat(BVarChar(PacketSize.ToString)).Concat(BVarChar(PacketSize.ToString)).ToArray())
        WriteToken(w, &HAD, New Byte() {1, &H74, 0, 0, 4}.Concat(BVarChar("Microsoft SQL Server")).Concat(New Byte() {11, 0, 0, 0}).ToArray())
        WriteDone(w, &HFD, 0, 0)
    End Sub

    ''' <summary>The text of a SQL batch, after its ALL_HEADERS.</summary>
    Private Shared Function SqlText(ByVal message() As Byte) As String
        Dim headers As Integer = BitConverter.ToInt32(message, 0)
        Return Encoding.Unicode.GetString(message, headers, message.Length - headers)
    End Function

    ''' <summary>
    ''' An RPC: only sp_executesql, whose first parameter is the statement, the second its parameter
    ''' declarations and the others the values.
    ''' </summary>
    Private Sub ExecuteRpc(ByVal w As BinaryWriter, ByVal message() As Byte)
        Dim r As New BinaryReader(New MemoryStream(message))
        r.ReadBytes(r.ReadInt32() - 4)
        Dim nameLength As UShort = r.ReadUInt16()
        Dim procedure As String
        If nameLength = &HFFFF Then
            procedure = If(r.ReadUInt16() = 10, "sp_executesql", "")
        Else
            procedure = Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2))
        End If
        r.ReadUInt16()
        Dim values As New List(Of SqliteParameter)
        Dim ok As Boolean
        Try
            While r.BaseStream.Position < r.BaseStream.Length
                Dim name As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
                r.ReadByte()
                values.Add(New SqliteParameter(name, If(ReadValue(r), DBNull.Value)))
            End While
            If procedure.ToLowerInvariant() <> "sp_executesql" Then Throw New NotSupportedException("Could not find stored procedure '" & procedure & "'.")
            ok = Execute(w, values(0).Value.ToString, values.Skip(2), &HFF)
        Catch ex As Exception
            WriteError(w, ex.Message)
            ok = False
        End Try
        WriteToken(w, &H79, BitConverter.GetBytes(0), False)
        WriteDone(w, &HFE, If(ok, 0, 2), 0)
    End Sub

    ''' <summary>One parameter value after its TYPE_INFO; Nothing for NULL.</summary>
    Private Shared Function ReadValue(ByVal r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        Select Case type
            Case &HE7, &HEF, &HA7, &HAF
                Dim maxLength As UShort = r.ReadUInt16()
                r.ReadBytes(Collation.Length)
                Dim bytes() As Byte
                If maxLength = &HFFFF Then
                    bytes = ReadPlp(r)
                Else
                    Dim length As UShort = r.ReadUInt16()
                    bytes = If(length = &HFFFF, Nothing, r.ReadBytes(length))
                End If
                If bytes Is Nothing Then Return Nothing
                If type = &HE7 OrElse type = &HEF Then Return Encoding.Unicode.GetString(bytes)
                Return Encoding.GetEncoding(1252).GetString(bytes)
            Case &H26
                r.ReadByte()
                Select Case r.ReadByte()
                    Case 0 : Return Nothing
                    Case 1 : Return CLng(r.ReadByte())
                    Case 2 : Return CLng(r.ReadInt16())
                    Case 4 : Return CLng(r.ReadInt32())
                    Case Else : Return r.ReadInt64()
                End Select
            Case &H6D
                r.ReadByte()
                Select Case r.ReadByte()
                    Case 0 : Return Nothing
                    Case 4 : Return CDbl(r.ReadSingle())
                    Case Else : Return r.ReadDouble()
                End Select
            Case &H68
                r.ReadByte()
                If r.ReadByte() = 0 Then Return Nothing
                Return CLng(r.ReadByte())
            Case &H6A, &H6C
                r.ReadBytes(2)
                Dim scale As Byte = r.ReadByte()
                Dim length As Byte = r.ReadByte()
                If length = 0 Then Return Nothing
                Dim negative As Boolean = r.ReadByte() = 0
                Dim magnitude() As Byte = r.ReadBytes(length - 1)
                Dim parts(3) As Integer
                For i As Integer = 0 To Math.Min(magnitude.Length, 12) - 1
                    parts(i \ 4) = parts(i \ 4) Or (CInt(magnitude(i)) << (8 * (i Mod 4)))
                Next
                ' Decimal and numeric parameters reach SQLite as Double in this stub, so digits
                ' past about fifteen significant ones are lost; SQL Server keeps them as exact
                ' decimals.
                Return CDbl(New Decimal(parts(0), parts(1), parts(2), negative, scale))
            Case Else
                ' Parameter types other than the character, integer, float, bit and decimal ones
                ' above, such as date, time, binary or uniqueidentifier, fail here, while SQL
                ' Server accepts them.
                Throw New NotSupportedException("TDS type 0x" & type.ToString("X2") & " is not supported.")
        End Select
    End Function

    ''' <summary>A partially length-prefixed value: total length, then chunks up to an empty one.</summary>
    Private Shared Function ReadPlp(ByVal r As BinaryReader) As Byte()
        If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim data As New MemoryStream
        Do
            Dim chunk As Integer = r.ReadInt32()
            If chunk = 0 Then Return data.ToArray()
            data.Write(r.ReadBytes(chunk), 0, chunk)
        Loop
    End Function

    ''' <summary>
    ''' Runs sql through SQLite and writes each result set and a closing DONE (DONEINPROC in a
    ''' procedure); on failure an ERROR token and a DONE marked as failed. False when it failed.
    ''' </summary>
    Private Function Execute(ByVal w As BinaryWriter, ByVal sql As String, ByVal parameters As IEnumerable(Of SqliteParameter), ByVal doneToken As Byte) As Boolean
        Try
            Using command As SqliteCommand = Connection.CreateCommand()
                command.CommandText = sql
                For Each parameter As SqliteParameter In parameters
                    command.Parameters.Add(parameter)
                Next
                Using reader As SqliteDataReader = command.ExecuteReader()
                    Do
                        If reader.FieldCount > 0 Then WriteDone(w, doneToken, &H11, WriteResultSet(w, reader))
                    Loop While reader.NextResult()
                    WriteDone(w, doneToken, If(reader.RecordsAffected >= 0, &H10, 0), Math.Max(reader.RecordsAffected, 0))
                End Using
            End Using
            Return True
        Catch ex As Exception
            WriteError(w, ex.Message)
            WriteDone(w, doneToken, &H2, 0)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' COLMETADATA and one ROW a record. Each column is sent as nvarchar, float, bigint or bit, by
    ''' its declared SQLite type or else by its first value. Returns the number of rows.
    ''' </summary>
    Private Shared Function WriteResultSet(ByVal w As BinaryWriter, ByVal reader As SqliteDataReader) As Long
        Dim count As Integer = reader.FieldCount
        Dim declared(count - 1) As String
        For i As Integer = 0 To count - 1
            Try
                declared(i) = reader.GetDataTypeName(i).ToUpperInvariant()
            Catch ex As Exception
                declared(i) = ""
            End Try
        Next
        Dim rows As New List(Of Object())
        While reader.Read()
            Dim values(count - 1) As Object
            reader.GetValues(values)
            rows.Add(values)
        End While
        Dim kinds(count - 1) As Char
        w.Write(CByte(&H81))
        w.Write(CUShort(count))
        For i As Integer = 0 To count - 1
            Dim column As Integer = i
            kinds(i) = KindOf(declared(i), rows.Select(Function(row) row(column)).FirstOrDefault(Function(v) Not TypeOf v Is DBNull))
            w.Write(0UI)
            w.Write(CUShort(1))
            Select Case kinds(i)
                Case "N"c : w.Write(CByte(&HE7)) : w.Write(CUShort(8000)) : w.Write(Collation)
                Case "F"c : w.Write(CByte(&H6D)) : w.Write(CByte(8))
                Case "I"c : w.Write(CByte(&H26)) : w.Write(CByte(8))
                Case "B"c : w.Write(CByte(&H68)) : w.Write(CByte(1))
            End Select
            w.Write(BVarChar(reader.GetName(i)))
        Next
        For Each values() As Object In rows
            w.Write(CByte(&HD1))
            For i As Integer = 0 To count - 1
                Dim value As Object = values(i)
                If TypeOf value Is DBNull Then
                    If kinds(i) = "N"c Then w.Write(&HFFFFUS) Else w.Write(CByte(0))
                    Continue For
                End If
                Select Case kinds(i)
                    Case "N"c
                        Dim bytes() As Byte = Encoding.Unicode.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture))
                        w.Write(CUShort(bytes.Length))
                        w.Write(bytes)
                    Case "F"c : w.Write(CByte(8)) : w.Write(Convert.ToDouble(value, CultureInfo.InvariantCulture))
                    Case "I"c : w.Write(CByte(8)) : w.Write(Convert.ToInt64(value, CultureInfo.InvariantCulture))
                    Case "B"c : w.Write(CByte(1)) : w.Write(CByte(If(Convert.ToDouble(value, CultureInfo.InvariantCulture) <> 0, 1, 0)))
                End Select
            Next
        Next
        Return rows.Count
    End Function

    Private Shared Function KindOf(ByVal declared As String, ByVal sample As Object) As Char
        If declared.Contains("CHAR") OrElse declared.Contains("TEXT") OrElse declared.Contains("CLOB") Then Return "N"c
        If declared.Contains("BIT") OrElse declared.Contains("BOOL") Then Return "B"c
        If declared.Contains("INT") Then Return "I"c
        If {"FLOA", "REAL", "DOUB", "DEC", "NUM"}.Any(Function(name) declared.Contains(name)) Then Return "F"c
        If TypeOf sample Is Long Then Return "I"c
        If TypeOf sample Is Double Then Return "F"c
        Return "N"c
    End Function

    Private Shared Sub WriteError(ByVal w As BinaryWriter, ByVal text As String)
        Dim body As New MemoryStream
        Dim b As New BinaryWriter(body)
        ' Every error carries number 50000, state 1 and class 16 in this stub, whatever went
        ' wrong; SQL Server sends the number, state and severity of the actual error.
        b.Write(50000)
        b.Write(CByte(1))
        b.Write(CByte(16))
        b.Write(CUShort(text.Length))
        b.Write(Encoding.Unicode.GetBytes(text))
        b.Write(BVarChar("SqlServerStandIn"))
        b.Write(BVarChar(""))
        b.Write(1)
        WriteToken(w, &HAA, body.ToArray())
    End Sub

    Private Shared Sub WriteDone(ByVal w As BinaryWriter, ByVal token As Byte, ByVal status As Integer, ByVal count As Long)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(0))
        w.Write(count)
    End Sub

    Private Shared Sub WriteToken(ByVal w As BinaryWriter, ByVal token As Byte, ByVal body() As Byte, Optional ByVal withLength As Boolean = True)
        w.Write(token)
        If withLength Then w.Write(CUShort(body.Length))
        w.Write(body)
    End Sub

    Private Shared Function BVarChar(ByVal text As String) As Byte()
        Return New Byte() {CByte(text.Length)}.Concat(Encoding.Unicode.GetBytes(text)).ToArray()
    End Function
End Class

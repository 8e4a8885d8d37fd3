' Part of the SQL Server stand-in: one client connection, speaking TDS 7.4 (see Program.vb).
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Friend Class Session
    Implements IDisposable

    Private ReadOnly stream As Stream
    Private ReadOnly db As SqliteConnection
    Private ReadOnly output As New MemoryStream()
    Private Shared ReadOnly collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly epoch As New Date(1900, 1, 1)

    ''' <summary>A parameter of an RPC call: its value and whether the client wants it back.</summary>
    Private Class Parameter
        Public Name As String
        Public Value As Object
        Public IsOutput As Boolean
        Public IsDate As Boolean
    End Class

    Public Sub New(stream As Stream, db As SqliteConnection)
        Me.stream = stream
        Me.db = db
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    Public Sub Run()
        Do
            Dim type As Byte
            Dim message As Byte() = ReadMessage(type)
            If message Is Nothing Then Return
            Select Case type
                Case &H12 : PreLogin()
                Case &H10 : Login()
                Case &H1 : Batch(message)
                Case &H3 : Rpc(message)
                Case Else : Done(&HFD, 0, 0, 0)
            End Select
            Flush()
        Loop
    End Sub

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim body As New MemoryStream()
        Do
            Dim header(7) As Byte
            If Not ReadExactly(header) Then Return Nothing
            type = header(0)
            Dim length As Integer = header(2) * 256 + header(3)
            Dim data(length - 9) As Byte
            If Not ReadExactly(data) Then Return Nothing
            body.Write(data, 0, data.Length)
            If (header(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadExactly(buffer As Byte()) As Boolean
        Dim read As Integer = 0
        Do While read < buffer.Length
            Dim n As Integer = stream.Read(buffer, read, buffer.Length - read)
            If n = 0 Then Return False
            read += n
        Loop
        Return True
    End Function

    ''' <summary>Sends what was written as type 4 packets of at most 4096 bytes.</summary>
    Private Sub Flush()
        Dim data As Byte() = output.ToArray()
        output.SetLength(0)
        Dim offset As Integer = 0
        Dim packet As Byte = 1
        Do
            Dim size As Integer = Math.Min(4088, data.Length - offset)
            Dim last As Boolean = offset + size >= data.Length
            Dim header As Byte() = {4, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 0, packet, 0}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, size)
            offset += size
            packet = CByte((packet + 1) And &HFF)
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

#Region "Writing tokens"

    Private Sub W(ParamArray bytes As Byte())
        output.Write(bytes, 0, bytes.Length)
    End Sub

    Private Sub WShort(value As Integer)
        W(CByte(value And &HFF), CByte((value >> 8) And &HFF))
    End Sub

    Private Sub WInt(value As Integer)
        W(BitConverter.GetBytes(value))
    End Sub

    Private Sub WBVarChar(text As String)
        W(CByte(text.Length))
        W(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Sub WUsVarChar(text As String)
        WShort(text.Length)
        W(Encoding.Unicode.GetBytes(text))
    End Sub

    ''' <summary>Writes a token whose 2-byte length precedes its body.</summary>
    Private Sub Token(type As Byte, body As Action)
        W(type)
        Dim at As Long = output.Position
        WShort(0)
        body()
        Dim length As Long = output.Position - at - 2
        output.Position = at
        WShort(CInt(length))
        output.Position = output.Length
    End Sub

    Private Sub Done(token As Byte, status As Integer, command As Integer, count As Long)
        W(token)
        WShort(status)
        WShort(command)
        W(BitConverter.GetBytes(count))
    End Sub

    Private Sub PreLogin()
        ' Options: VERSION, ENCRYPTION (2: not supported), INSTOPT, THREADID (empty), MARS, terminator.
        Dim options As Byte()() = {New Byte() {10, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            W(CByte(i), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(options(i).Length))
            offset += options(i).Length
        Next
        W(&HFF)
        For Each opt In options
            W(opt)
        Next
    End Sub

    Private Sub Login()
        Token(&HE3, Sub()
                        W(1)
                        WBVarChar("SMSEngine")
                        WBVarChar("master")
                    End Sub)
        Token(&HE3, Sub()
                        W(7, CByte(collation.Length))
                        W(collation)
                        W(0)
                    End Sub)
        Token(&HE3, Sub()
                        W(4)
                        WBVarChar("4096")
                        WBVarChar("4096")
                    End Sub)
        Token(&HAD, Sub()
                        W(1, &H74, 0, 0, 4)
                        WBVarChar("SMSEngine stand-in")
                        W(10, 0, 0, 0)
                    End Sub)
        Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub SqlError(message As String)
        Token(&HAA, Sub()
                        WInt(50000)
                        W(1, 16)
                        WUsVarChar(message)
                        WBVarChar("localhost")
                        WBVarChar("")
                        WInt(1)
                    End Sub)
    End Sub

#End Region

#Region "Requests"

    Private Sub Batch(message As Byte())
        Dim headers As Integer = BitConverter.ToInt32(message, 0)
        Dim sql As String = Encoding.Unicode.GetString(message, headers, message.Length - headers)
        Dim ok As Boolean = Execute(sql, New List(Of Parameter), &HFD)
        Done(&HFD, If(ok, 0, 2), 0, 0)
    End Sub

    Private Sub Rpc(message As Byte())
        Dim reader As New BinaryReader(New MemoryStream(message))
        reader.ReadBytes(reader.ReadInt32() - 4)
        Dim nameLength As Integer = reader.ReadUInt16()
        If nameLength = &HFFFF Then
            reader.ReadUInt16()
        Else
            reader.ReadBytes(nameLength * 2)
        End If
        reader.ReadUInt16()
        Dim parameters As New List(Of Parameter)
        Do While reader.BaseStream.Position < reader.BaseStream.Length
            Dim p As New Parameter With {.Name = Encoding.Unicode.GetString(reader.ReadBytes(reader.ReadByte() * 2))}
            p.IsOutput = (reader.ReadByte() And 1) <> 0
            p.Value = ReadValue(reader, p.IsDate)
            parameters.Add(p)
        Loop
        Dim sql As String = CStr(parameters(0).Value)
        Dim values As List(Of Parameter) = parameters.Skip(2).ToList()
        Dim ok As Boolean = Execute(sql, values, &HFF)
        If ok Then
            Dim ordinal As Integer = 2
            For Each p In values
                If p.IsOutput Then ReturnValue(ordinal, p)
                ordinal += 1
            Next
            W(&H79)
            WInt(0)
        End If
        Done(&HFE, If(ok, 0, 2), 0, 0)
    End Sub

    ''' <summary>Runs each statement; answers result sets, counts and errors. False after an error.</summary>
    Private Function Execute(sql As String, parameters As List(Of Parameter), doneToken As Byte) As Boolean
        Dim dates As New HashSet(Of String)(parameters.Where(Function(p) p.IsDate).Select(Function(p) p.Name.ToLowerInvariant()))
        Dim rowCount As Long = 0
        SyncLock Program.Gate
            For Each statement In Translator.Split(sql)
                Try
                    statement = Translator.Rewrite(statement, dates).Replace("@@ROWCOUNT", rowCount.ToString())
                    Dim setOutput As Match = Regex.Match(statement, "^\s*SET\s+(@\w+)\s*=\s*(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                    If setOutput.Success Then
                        Dim target As Parameter = parameters.Find(Function(p) String.Equals(p.Name, setOutput.Groups(1).Value, StringComparison.OrdinalIgnoreCase))
                        Dim value As Object = Scalar("SELECT " & setOutput.Groups(2).Value, parameters)
                        If target IsNot Nothing Then target.Value = value
                        Continue For
                    End If
                    If Regex.IsMatch(statement, "^\s*SET\s", RegexOptions.IgnoreCase) Then Continue For
                    Using command = NewCommand(statement, parameters)
                        Using reader = command.ExecuteReader()
                            If reader.FieldCount > 0 Then
                                rowCount = ResultSet(reader)
                                Done(doneToken, &H11, &HC1, rowCount)
                            Else
                                rowCount = reader.RecordsAffected
                                Done(doneToken, &H11, &HC3, rowCount)
                            End If
                        End Using
                    End Using
                Catch ex As SqliteException
                    SqlError(ex.Message)
                    Return False
                End Try
            Next
        End SyncLock
        Return True
    End Function

    Private Function NewCommand(sql As String, parameters As List(Of Parameter)) As SqliteCommand
        Dim command = db.CreateCommand()
        command.CommandText = sql
        For Each p In parameters
            If Regex.IsMatch(sql, Regex.Escape(p.Name) & "\b", RegexOptions.IgnoreCase) Then
                command.Parameters.AddWithValue(p.Name, If(p.Value, DBNull.Value))
            End If
        Next
        Return command
    End Function

    Private Function Scalar(sql As String, parameters As List(Of Parameter)) As Object
        Using command = NewCommand(sql, parameters)
            Dim value As Object = command.ExecuteScalar()
            Return If(TypeOf value Is DBNull, Nothing, value)
        End Using
    End Function

#End Region

#Region "Values"

    ''' <summary>Reads TYPE_INFO and the value of an RPC parameter.</summary>
    Private Function ReadValue(reader As BinaryReader, ByRef isDate As Boolean) As Object
        Dim type As Byte = reader.ReadByte()
        Select Case type
            Case &H26, &H68, &H6D, &H6F ' INTN, BITN, FLTN, DATETIMN
                reader.ReadByte()
                Dim length As Integer = reader.ReadByte()
                If length = 0 Then
                    isDate = type = &H6F
                    Return Nothing
                End If
                Dim data As Byte() = reader.ReadBytes(length)
                Select Case type
                    Case &H26
                        Return If(length = 1, CLng(data(0)), If(length = 2, CLng(BitConverter.ToInt16(data, 0)), If(length = 4, CLng(BitConverter.ToInt32(data, 0)), BitConverter.ToInt64(data, 0))))
                    Case &H68
                        Return CLng(data(0))
                    Case &H6D
                        Return If(length = 4, CDbl(BitConverter.ToSingle(data, 0)), BitConverter.ToDouble(data, 0))
                    Case Else
                        isDate = True
                        Dim days As Integer = If(length = 4, BitConverter.ToUInt16(data, 0), BitConverter.ToInt32(data, 0))
                        Dim time As Double = If(length = 4, BitConverter.ToUInt16(data, 2) * 60000.0, BitConverter.ToUInt32(data, 4) * 10 / 3.0)
                        Return DateText(epoch.AddDays(days).AddMilliseconds(time))
                End Select
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, BIGVARCHR, BIGCHAR
                Dim maxLength As Integer = reader.ReadUInt16()
                reader.ReadBytes(5)
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    If reader.ReadUInt64() = UInt64.MaxValue Then Return Nothing
                    Dim chunks As New MemoryStream()
                    Do
                        Dim chunk As Integer = reader.ReadInt32()
                        If chunk = 0 Then Exit Do
                        chunks.Write(reader.ReadBytes(chunk), 0, chunk)
                    Loop
                    data = chunks.ToArray()
                Else
                    Dim length As Integer = reader.ReadUInt16()
                    If length = &HFFFF Then Return Nothing
                    data = reader.ReadBytes(length)
                End If
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode.GetString(data), Encoding.Latin1.GetString(data))
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                reader.ReadByte()
                reader.ReadByte()
                Dim scale As Integer = reader.ReadByte()
                Dim length As Integer = reader.ReadByte()
                If length = 0 Then Return Nothing
                Dim sign As Byte = reader.ReadByte()
                Dim digits As New Numerics.BigInteger(reader.ReadBytes(length - 1).Concat({CByte(0)}).ToArray())
                Dim value As Decimal = CDec(digits) / CDec(Math.Pow(10, scale))
                Return CDbl(If(sign = 1, value, -value))
            Case &H2A, &H28 ' DATETIME2N, DATEN
                Dim scale As Integer = If(type = &H2A, reader.ReadByte(), 0)
                Dim length As Integer = reader.ReadByte()
                isDate = True
                If length = 0 Then Return Nothing
                Dim data As Byte() = reader.ReadBytes(length)
                Dim timeLength As Integer = length - 3
                Dim ticks As Long = 0
                For i As Integer = timeLength - 1 To 0 Step -1
                    ticks = ticks * 256 + data(i)
                Next
                Dim days As Integer = data(timeLength) + data(timeLength + 1) * 256 + data(timeLength + 2) * 65536
                Return DateText(New Date(1, 1, 1).AddDays(days).AddTicks(ticks * CLng(Math.Pow(10, 7 - scale))))
            Case Else
                Throw New NotSupportedException("TDS type " & type)
        End Select
    End Function

    Private Shared Function DateText(d As Date) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>The TDS type of a column: from its declared type, else from its values.</summary>
    Private Shared Function ColumnType(declared As String, values As IEnumerable(Of Object)) As Char
        declared = If(declared, "").ToLowerInvariant()
        If declared.Contains("bigint") Then Return "L"c
        If declared.Contains("bit") Then Return "B"c
        If declared.Contains("int") Then Return "I"c
        If declared.Contains("date") OrElse declared.Contains("time") Then Return "D"c
        If declared.Contains("char") OrElse declared.Contains("text") Then Return "S"c
        If declared.Contains("float") OrElse declared.Contains("real") OrElse declared.Contains("dec") OrElse declared.Contains("num") Then Return "F"c
        Dim present = values.Where(Function(v) v IsNot Nothing AndAlso Not TypeOf v Is DBNull).ToList()
        If present.Count > 0 AndAlso present.All(Function(v) TypeOf v Is Long) Then
            Return If(present.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), "I"c, "L"c)
        End If
        If present.Count > 0 AndAlso present.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double) Then Return "F"c
        Return "S"c
    End Function

    Private Sub TypeInfo(type As Char)
        Select Case type
            Case "I"c : W(&H26, 4)
            Case "L"c : W(&H26, 8)
            Case "B"c : W(&H68, 1)
            Case "F"c : W(&H6D, 8)
            Case "D"c : W(&H6F, 8)
            Case Else
                W(&HE7)
                WShort(8000)
                W(collation)
        End Select
    End Sub

    Private Sub Value(type As Char, value As Object)
        If value Is Nothing OrElse TypeOf value Is DBNull Then
            If type = "S"c Then WShort(&HFFFF) Else W(0)
            Return
        End If
        Select Case type
            Case "I"c
                W(4)
                WInt(CInt(value))
            Case "L"c
                W(8)
                W(BitConverter.GetBytes(CLng(value)))
            Case "B"c
                W(1, CByte(If(CLng(value) <> 0, 1, 0)))
            Case "F"c
                W(8)
                W(BitConverter.GetBytes(CDbl(value)))
            Case "D"c
                Dim d As Date
                If Not Date.TryParse(value.ToString(), CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
                    W(0)
                    Return
                End If
                W(8)
                WInt(CInt((d.Date - epoch).TotalDays))
                W(BitConverter.GetBytes(CUInt(d.TimeOfDay.TotalMilliseconds * 3 / 10)))
            Case Else
                Dim data As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture))
                WShort(data.Length)
                W(data)
        End Select
    End Sub

    ''' <summary>Writes COLMETADATA and the rows; returns how many rows.</summary>
    Private Function ResultSet(reader As SqliteDataReader) As Long
        Dim rows As New List(Of Object())
        Do While reader.Read()
            Dim row(reader.FieldCount - 1) As Object
            reader.GetValues(row)
            rows.Add(row)
        Loop
        Dim types(reader.FieldCount - 1) As Char
        W(&H81)
        WShort(reader.FieldCount)
        For i As Integer = 0 To reader.FieldCount - 1
            Dim column As Integer = i
            Dim declared As String = Nothing
            Try
                declared = reader.GetDataTypeName(i)
            Catch ex As Exception
            End Try
            types(i) = ColumnType(declared, rows.Select(Function(r) r(column)))
            WInt(0)
            WShort(&H9)
            TypeInfo(types(i))
            WBVarChar(reader.GetName(i))
        Next
        For Each row In rows
            W(&HD1)
            For i As Integer = 0 To row.Length - 1
                Value(types(i), row(i))
            Next
        Next
        Return rows.Count
    End Function

    Private Sub ReturnValue(ordinal As Integer, p As Parameter)
        Dim type As Char = ColumnType(Nothing, {p.Value})
        W(&HAC)
        WShort(ordinal)
        WBVarChar(p.Name)
        W(1)
        WInt(0)
        WShort(0)
        TypeInfo(type)
        Value(type, p.Value)
    End Sub

#End Region

End Class

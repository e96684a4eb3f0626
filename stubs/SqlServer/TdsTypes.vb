' Stand-in for Microsoft SQL Server, which can't run here: it lets the program's
' own System.Data.SqlClient code run against PostgreSQL. This file: TDS data
' types, reading parameter values sent by the client and writing result sets.

' Reads the client's messages: integers are little-endian, text is UTF-16.
Friend Class TdsReader
    Private ReadOnly m As Byte()
    Public Pos As Integer

    Public Sub New(message As Byte(), start As Integer)
        m = message
        Pos = start
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= m.Length
        End Get
    End Property

    Public ReadOnly Property Peek As Byte
        Get
            Return m(Pos)
        End Get
    End Property

    Public Function Bytes(count As Integer) As Byte()
        If count < 0 OrElse Pos + count > m.Length Then Throw New EndOfStreamException("truncated TDS message")
        Dim b(count - 1) As Byte
        Array.Copy(m, Pos, b, 0, count)
        Pos += count
        Return b
    End Function

    Public Function U8() As Integer
        Return Bytes(1)(0)
    End Function

    Public Function U16() As Integer
        Return BitConverter.ToUInt16(Bytes(2), 0)
    End Function

    Public Function U32() As Long
        Return BitConverter.ToUInt32(Bytes(4), 0)
    End Function

    Public Function Unicode(chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(chars * 2))
    End Function

    ' PLP (partially length-prefixed) data; Nothing for NULL.
    Private Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(Bytes(8), 0)
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim chunk = CInt(U32())
            If chunk = 0 Then Exit Do
            ms.Write(Bytes(chunk), 0, chunk)
        Loop
        Return ms.ToArray()
    End Function

    ' One parameter's TYPE_INFO and value. Returns DBNull, Byte() for binary
    ' types or the value as invariant text, which PostgreSQL then converts.
    Public Function TypedValue() As Object
        Dim type = U8()
        Select Case type
            ' fixed-length types
            Case &H30 : Return U8().ToString()                                     ' tinyint
            Case &H34 : Return BitConverter.ToInt16(Bytes(2), 0).ToString()        ' smallint
            Case &H38 : Return BitConverter.ToInt32(Bytes(4), 0).ToString()        ' int
            Case &H7F : Return BitConverter.ToInt64(Bytes(8), 0).ToString()        ' bigint
            Case &H32 : Return If(U8() <> 0, "1", "0")                             ' bit
            Case &H3B : Return Number(Bytes(4), &H6D)                              ' real
            Case &H3E : Return Number(Bytes(8), &H6D)                              ' float
            Case &H3D : Return Number(Bytes(8), &H6F)                              ' datetime
            Case &H3A : Return Number(Bytes(4), &H6F)                              ' smalldatetime
            Case &H3C : Return Number(Bytes(8), &H6E)                              ' money
            Case &H7A : Return Number(Bytes(4), &H6E)                              ' smallmoney
            ' nullable types with a length byte: INTN, BITN, FLTN, GUID, DATETIMN, MONEYN
            Case &H26, &H68, &H6D, &H24, &H6F, &H6E
                U8()
                Dim length = U8()
                If length = 0 Then Return DBNull.Value
                Return Number(Bytes(length), type)
            Case &H6A, &H6C   ' decimal, numeric
                U8()
                U8()   ' precision
                Dim scale = U8()
                Dim length = U8()
                If length = 0 Then Return DBNull.Value
                Dim sign = U8()
                Dim magnitude = New BigInteger(Bytes(length - 1).Concat({CByte(0)}).ToArray())
                Dim digits = magnitude.ToString().PadLeft(scale + 1, "0"c)
                If scale > 0 Then digits = digits.Insert(digits.Length - scale, ".")
                Return If(sign = 0, "-", "") & digits
            Case &H28   ' date
                Dim length = U8()
                If length = 0 Then Return DBNull.Value
                Return DateFromDays(Bytes(3)).ToString("yyyy-MM-dd")
            Case &H29, &H2A, &H2B   ' time, datetime2, datetimeoffset
                Dim scale = U8()
                Dim length = U8()
                If length = 0 Then Return DBNull.Value
                Dim timeLength = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim timeBytes = Bytes(timeLength).Concat(New Byte(7 - timeLength) {}).ToArray()
                Dim time = TimeSpan.FromTicks(BitConverter.ToInt64(timeBytes, 0) * CLng(Math.Pow(10, 7 - scale)))
                If type = &H29 Then Return time.ToString("c")
                Dim value = DateFromDays(Bytes(3)).Add(time)
                If type = &H2A Then Return value.ToString("yyyy-MM-dd HH:mm:ss.FFFFFFF")
                Dim offset = TimeSpan.FromMinutes(BitConverter.ToInt16(Bytes(2), 0))
                Return New DateTimeOffset(value.Add(offset), offset).ToString("yyyy-MM-dd HH:mm:ss.FFFFFFFzzz")
            Case &HE7, &HEF, &HA7, &HAF   ' nvarchar, nchar, varchar, char
                Dim maxLength = U16()
                Bytes(5)   ' collation
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    data = Plp()
                Else
                    Dim length = U16()
                    data = If(length = &HFFFF, Nothing, Bytes(length))
                End If
                If data Is Nothing Then Return DBNull.Value
                ' varchar, char and text bytes are decoded as Latin-1 whatever the skipped
                ' collation bytes say, while SQL Server decodes them with the code page of the
                ' collation.
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode, Encoding.Latin1).GetString(data)
            Case &HA5, &HAD   ' varbinary, binary
                Dim maxLength = U16()
                If maxLength = &HFFFF Then Return If(CObj(Plp()), DBNull.Value)
                Dim length = U16()
                Return If(length = &HFFFF, DBNull.Value, CObj(Bytes(length)))
            Case &H63, &H23, &H22   ' ntext, text, image
                U32()
                If type <> &H22 Then Bytes(5)
                Dim length = U32()
                If length = UInteger.MaxValue Then Return DBNull.Value
                Dim data = Bytes(CInt(length))
                If type = &H22 Then Return data
                Return If(type = &H63, Encoding.Unicode, Encoding.Latin1).GetString(data)
            Case &HF1   ' xml
                If U8() <> 0 Then
                    Unicode(U8()) : Unicode(U8()) : Unicode(U16())
                End If
                Dim data = Plp()
                Return If(data Is Nothing, DBNull.Value, CObj(Encoding.Unicode.GetString(data)))
            ' Parameter types outside these cases, such as sql_variant or table-valued parameters,
            ' end the call with NotSupportedException here, whereas SQL Server accepts them.
            Case Else
                Throw New NotSupportedException($"Parameter type 0x{type:X2} is not supported by this SQL Server stand-in.")
        End Select
    End Function

    Private Shared Function DateFromDays(b As Byte()) As DateTime
        Return New DateTime(1, 1, 1).AddDays(b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16))
    End Function

    ' Fixed-size value bytes of an integer, float, datetime, money, bit or guid type as text.
    Private Shared Function Number(b As Byte(), type As Integer) As String
        Dim inv = CultureInfo.InvariantCulture
        Select Case type
            Case &H26
                Select Case b.Length
                    Case 1 : Return b(0).ToString()
                    Case 2 : Return BitConverter.ToInt16(b, 0).ToString()
                    Case 4 : Return BitConverter.ToInt32(b, 0).ToString()
                    Case Else : Return BitConverter.ToInt64(b, 0).ToString()
                End Select
            Case &H68 : Return If(b(0) <> 0, "1", "0")
            Case &H6D
                If b.Length = 4 Then Return BitConverter.ToSingle(b, 0).ToString("R", inv)
                Return BitConverter.ToDouble(b, 0).ToString("R", inv)
            Case &H24 : Return New Guid(b).ToString()
            Case &H6F
                Dim value As DateTime
                If b.Length = 4 Then
                    value = New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                Else
                    value = New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0))
                End If
                Return value.ToString("yyyy-MM-dd HH:mm:ss.FFF", inv)
            Case &H6E
                Dim raw As Long = If(b.Length = 4, BitConverter.ToInt32(b, 0),
                                     (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4))
                Return (raw / 10000D).ToString(inv)
        End Select
        Throw New NotSupportedException($"type 0x{type:X2}")
    End Function
End Class

' Result sets: PostgreSQL columns described and sent as SQL Server types.
Friend Module ResultColumns
    Public Enum Kind
        Text
        Guid
        Int2
        Int4
        Int8
        Float
        [Decimal]
        Bit
        DateTime
        Binary
    End Enum

    Public Class Column
        Public Name As String
        Public Kind As Kind
        Public Precision As Integer
        Public Scale As Integer
        Public Utc As Boolean
    End Class

    Public Function Describe(rd As NpgsqlDataReader) As List(Of Column)
        Dim schema As IReadOnlyList(Of Schema.NpgsqlDbColumn) = Nothing
        Dim columns As New List(Of Column)()
        For i = 0 To rd.FieldCount - 1
            Dim c As New Column() With {.Name = rd.GetName(i)}
            Dim pgType = rd.GetDataTypeName(i)
            Dim t As Type = Nothing
            Try
                t = rd.GetFieldType(i)
            Catch ex As Exception
            End Try
            If t Is GetType(Guid) Then
                c.Kind = Kind.Guid
            ElseIf t Is GetType(Short) Then
                c.Kind = Kind.Int2
            ElseIf t Is GetType(Integer) Then
                c.Kind = Kind.Int4
            ElseIf t Is GetType(Long) Then
                c.Kind = Kind.Int8
            ElseIf t Is GetType(Double) OrElse t Is GetType(Single) Then
                c.Kind = Kind.Float
            ElseIf t Is GetType(Decimal) Then
                ' numeric(p,s) as decimal(p,s); plain numeric (as functions return it) as float
                If schema Is Nothing Then schema = rd.GetColumnSchema()
                Dim p = schema(i).NumericPrecision, s = schema(i).NumericScale
                If p.HasValue AndAlso s.HasValue AndAlso p.Value >= 1 AndAlso p.Value <= 38 AndAlso s.Value <= p.Value AndAlso pgType.StartsWith("numeric") Then
                    c.Kind = Kind.Decimal : c.Precision = p.Value : c.Scale = s.Value
                Else
                    c.Kind = Kind.Float
                End If
            ElseIf t Is GetType(Boolean) Then
                c.Kind = Kind.Bit
            ElseIf t Is GetType(DateTime) OrElse t Is GetType(DateOnly) Then
                c.Kind = Kind.DateTime
                c.Utc = pgType.Contains("with time zone")
            ElseIf t Is GetType(Byte()) Then
                c.Kind = Kind.Binary
            Else
                c.Kind = Kind.Text
            End If
            columns.Add(c)
        Next
        Return columns
    End Function

    Public Sub WriteMetadata(w As BinaryWriter, columns As List(Of Column), collation As Byte())
        w.Write(CByte(&H81))
        w.Write(CUShort(columns.Count))
        For Each c In columns
            w.Write(0)                ' user type
            ' Every column is described as nullable here, while SQL Server reports each column's
            ' real nullability.
            w.Write(CUShort(&H9))     ' flags: nullable, updatable unknown
            ' Text and binary columns always go out as nvarchar(max) and varbinary(max). Real and
            ' double both go out as 8-byte float, and date and timestamp columns go out as the old
            ' datetime type. SQL Server would describe each column with its declared type and
            ' length.
            Select Case c.Kind
                Case Kind.Text : w.Write(CByte(&HE7)) : w.Write(CUShort(&HFFFF)) : w.Write(collation)
                Case Kind.Binary : w.Write(CByte(&HA5)) : w.Write(CUShort(&HFFFF))
                Case Kind.Guid : w.Write(CByte(&H24)) : w.Write(CByte(16))
                Case Kind.Int2 : w.Write(CByte(&H26)) : w.Write(CByte(2))
                Case Kind.Int4 : w.Write(CByte(&H26)) : w.Write(CByte(4))
                Case Kind.Int8 : w.Write(CByte(&H26)) : w.Write(CByte(8))
                Case Kind.Float : w.Write(CByte(&H6D)) : w.Write(CByte(8))
                ' Decimal columns always take the 17-byte size, where SQL Server uses 5, 9, 13 or
                ' 17 bytes depending on the precision.
                Case Kind.Decimal : w.Write(CByte(&H6C)) : w.Write(CByte(17)) : w.Write(CByte(c.Precision)) : w.Write(CByte(c.Scale))
                Case Kind.Bit : w.Write(CByte(&H68)) : w.Write(CByte(1))
                Case Kind.DateTime : w.Write(CByte(&H6F)) : w.Write(CByte(8))
            End Select
            Dim name = If(c.Name, "")
            If name.Length > 128 Then name = name.Substring(0, 128)
            w.Write(CByte(name.Length))
            w.Write(Encoding.Unicode.GetBytes(name))
        Next
    End Sub

    Private Sub WritePlp(w As BinaryWriter, data As Byte())
        w.Write(CULng(data.Length))
        If data.Length > 0 Then
            w.Write(data.Length)
            w.Write(data)
        End If
        w.Write(0)   ' terminator
    End Sub

    Public Sub WriteRow(w As BinaryWriter, rd As NpgsqlDataReader, columns As List(Of Column))
        w.Write(CByte(&HD1))
        For i = 0 To columns.Count - 1
            Dim c = columns(i)
            If rd.IsDBNull(i) Then
                If c.Kind = Kind.Text OrElse c.Kind = Kind.Binary Then w.Write(ULong.MaxValue) Else w.Write(CByte(0))
                Continue For
            End If
            Select Case c.Kind
                Case Kind.Text
                    Dim value As Object
                    Try
                        value = rd.GetValue(i)
                    Catch ex As InvalidCastException
                        value = rd.GetFieldValue(Of String)(i)
                    End Try
                    WritePlp(w, Encoding.Unicode.GetBytes(AsText(value)))
                Case Kind.Binary : WritePlp(w, DirectCast(rd.GetValue(i), Byte()))
                Case Kind.Guid : w.Write(CByte(16)) : w.Write(rd.GetGuid(i).ToByteArray())
                Case Kind.Int2 : w.Write(CByte(2)) : w.Write(rd.GetInt16(i))
                Case Kind.Int4 : w.Write(CByte(4)) : w.Write(rd.GetInt32(i))
                Case Kind.Int8 : w.Write(CByte(8)) : w.Write(rd.GetInt64(i))
                Case Kind.Float : w.Write(CByte(8)) : w.Write(Convert.ToDouble(rd.GetValue(i), CultureInfo.InvariantCulture))
                Case Kind.Bit : w.Write(CByte(1)) : w.Write(If(rd.GetBoolean(i), CByte(1), CByte(0)))
                Case Kind.Decimal
                    Dim d = Math.Round(rd.GetDecimal(i), c.Scale, MidpointRounding.AwayFromZero)
                    Dim magnitude = BigInteger.Parse(Math.Abs(d).ToString("F" & c.Scale, CultureInfo.InvariantCulture).Replace(".", ""))
                    Dim bytes(15) As Byte
                    Dim raw = magnitude.ToByteArray()
                    Array.Copy(raw, bytes, Math.Min(raw.Length, 16))
                    w.Write(CByte(17)) : w.Write(If(d < 0, CByte(0), CByte(1))) : w.Write(bytes)
                Case Kind.DateTime
                    Dim value = rd.GetFieldValue(Of DateTime)(i)
                    If c.Utc Then value = value.ToLocalTime()
                    Dim days = (value.Date - New DateTime(1900, 1, 1)).Days
                    Dim ticks = CLng(Math.Round(value.TimeOfDay.Ticks / 10000.0 * 0.3))
                    If ticks >= 25920000 Then days += 1 : ticks = 0
                    w.Write(CByte(8)) : w.Write(days) : w.Write(CUInt(ticks))
            End Select
        Next
    End Sub

    Private Function AsText(value As Object) As String
        If TypeOf value Is String Then Return DirectCast(value, String)
        Dim f = TryCast(value, IFormattable)
        If f IsNot Nothing Then Return f.ToString(Nothing, CultureInfo.InvariantCulture)
        Dim a = TryCast(value, Array)
        If a IsNot Nothing Then Return "{" & String.Join(",", a.Cast(Of Object)().Select(Function(o) AsText(o))) & "}"
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function
End Module

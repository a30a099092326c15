' Stand-in for SQL Server: the TDS 7.4 reading and writing that the stand-in needs, and the conversion of
' TDS values to and from the values that SQLite stores.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>Reads the parts of one TDS message from the client.</summary>
Friend Class TdsReader
    Private ReadOnly _data As Byte()
    Public Position As Integer

    Public Sub New(data As Byte())
        _data = data
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Position >= _data.Length
        End Get
    End Property

    Public Function ReadByte() As Byte
        Position += 1
        Return _data(Position - 1)
    End Function

    Public Function ReadBytes(count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Array.Copy(_data, Position, result, 0, count)
        Position += count
        Return result
    End Function

    Public Function ReadUInt16() As Integer
        Position += 2
        Return BitConverter.ToUInt16(_data, Position - 2)
    End Function

    Public Function ReadInt32() As Integer
        Position += 4
        Return BitConverter.ToInt32(_data, Position - 4)
    End Function

    Public Function ReadUnicode(chars As Integer) As String
        Return Encoding.Unicode.GetString(ReadBytes(chars * 2))
    End Function

    ''' <summary>A partially length-prefixed value: total length, chunks, a chunk of length 0. Nothing for NULL.</summary>
    Public Function ReadPlp() As Byte()
        Dim total = BitConverter.ToUInt64(ReadBytes(8), 0)
        If total = ULong.MaxValue Then Return Nothing
        Using buffer As New MemoryStream()
            Do
                Dim chunk = ReadInt32()
                If chunk = 0 Then Return buffer.ToArray()
                buffer.Write(ReadBytes(chunk), 0, chunk)
            Loop
        End Using
    End Function

    ''' <summary>Reads a parameter's TYPE_INFO and value, and returns the value as SQLite stores it.</summary>
    Public Function ReadTypedValue() As Object
        Dim type = ReadByte()
        Select Case type
            Case TdsType.GuidN, TdsType.IntN, TdsType.BitN, TdsType.DateTimeN
                ReadByte()
                Dim length = ReadByte()
                If length = 0 Then Return DBNull.Value
                Return SqlValues.ToStored(type, ReadBytes(length), 0)
            Case TdsType.DateTimeOffsetN
                Dim scale = ReadByte()
                Dim length = ReadByte()
                If length = 0 Then Return DBNull.Value
                Return SqlValues.ToStored(type, ReadBytes(length), scale)
            Case TdsType.BigVarChar, TdsType.BigChar, TdsType.NVarChar, TdsType.NChar, TdsType.BigVarBinary, TdsType.BigBinary
                Dim maxLength = ReadUInt16()
                If type <> TdsType.BigVarBinary AndAlso type <> TdsType.BigBinary Then ReadBytes(5)
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    data = ReadPlp()
                Else
                    Dim length = ReadUInt16()
                    data = If(length = &HFFFF, Nothing, ReadBytes(length))
                End If
                If data Is Nothing Then Return DBNull.Value
                Return SqlValues.ToStored(type, data, 0)
            Case Else
                Throw New NotSupportedException(String.Format("The stand-in does not read parameters of TDS type 0x{0:X2}.", type))
        End Select
    End Function
End Class

''' <summary>Builds the tokens of one TDS message to the client.</summary>
Friend Class TdsWriter
    Public ReadOnly Buffer As New MemoryStream()

    Public Sub WriteByte(value As Integer)
        Buffer.WriteByte(CByte(value))
    End Sub

    Public Sub WriteBytes(value As Byte())
        Buffer.Write(value, 0, value.Length)
    End Sub

    Public Sub WriteUInt16(value As Integer)
        WriteBytes(BitConverter.GetBytes(CUShort(value)))
    End Sub

    Public Sub WriteInt32(value As Integer)
        WriteBytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub WriteInt64(value As Long)
        WriteBytes(BitConverter.GetBytes(value))
    End Sub

    ''' <summary>B_VARCHAR: a count of UTF-16 characters in one byte, then the characters.</summary>
    Public Sub WriteBVarChar(value As String)
        WriteByte(value.Length)
        WriteBytes(Encoding.Unicode.GetBytes(value))
    End Sub

    ''' <summary>A token whose body is prefixed with its length in two bytes.</summary>
    Public Sub WriteToken(token As Integer, body As Action(Of TdsWriter))
        Dim inner As New TdsWriter()
        body(inner)
        WriteByte(token)
        WriteUInt16(CInt(inner.Buffer.Length))
        WriteBytes(inner.Buffer.ToArray())
    End Sub

    ''' <summary>DONE, DONEINPROC or DONEPROC.</summary>
    Public Sub WriteDone(token As Integer, status As Integer, command As Integer, rowCount As Long)
        WriteByte(token)
        WriteUInt16(status)
        WriteUInt16(command)
        WriteInt64(rowCount)
    End Sub

    Public Sub WriteError(message As String)
        WriteToken(&HAA, Sub(w)
                             w.WriteInt32(50000)
                             w.WriteByte(1)
                             w.WriteByte(16)
                             w.WriteUInt16(message.Length)
                             w.WriteBytes(Encoding.Unicode.GetBytes(message))
                             w.WriteBVarChar("localhost")
                             w.WriteBVarChar("")
                             w.WriteInt32(1)
                         End Sub)
    End Sub

    ''' <summary>A partially length-prefixed value in one chunk.</summary>
    Public Sub WritePlp(value As Byte())
        WriteInt64(value.Length)
        If value.Length > 0 Then
            WriteInt32(value.Length)
            WriteBytes(value)
        End If
        WriteInt32(0)
    End Sub
End Class

Friend Class TdsType
    Public Const GuidN As Byte = &H24
    Public Const IntN As Byte = &H26
    Public Const DateTimeOffsetN As Byte = &H2B
    Public Const BitN As Byte = &H68
    Public Const DateTimeN As Byte = &H6F
    Public Const BigVarBinary As Byte = &HA5
    Public Const BigVarChar As Byte = &HA7
    Public Const BigBinary As Byte = &HAD
    Public Const BigChar As Byte = &HAF
    Public Const NVarChar As Byte = &HE7
    Public Const NChar As Byte = &HEF
End Class

''' <summary>A result column: its name and the TDS type of its declared SQL type.</summary>
Friend Class TdsColumn
    Public Name As String
    Public Type As Byte
    Public MaxLength As Integer

    ''' <summary>SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, case and accent flags, sort id 52 (code page 1252).</summary>
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Sub New(name As String, declaredType As String)
        Me.Name = name
        Dim match = Regex.Match(If(declaredType, ""), "^\s*(\w*)\s*(?:\(\s*(\d+)\s*\))?")
        Dim length = If(match.Groups(2).Success, Integer.Parse(match.Groups(2).Value), &HFFFF)
        Select Case match.Groups(1).Value.ToLowerInvariant()
            Case "uniqueidentifier" : Type = TdsType.GuidN : MaxLength = 16
            Case "int" : Type = TdsType.IntN : MaxLength = 4
            Case "bit" : Type = TdsType.BitN : MaxLength = 1
            Case "datetime" : Type = TdsType.DateTimeN : MaxLength = 8
            Case "smalldatetime" : Type = TdsType.DateTimeN : MaxLength = 4
            Case "datetimeoffset" : Type = TdsType.DateTimeOffsetN : MaxLength = 10
            Case "char" : Type = TdsType.BigChar : MaxLength = If(match.Groups(2).Success, length, 1)
            Case "varbinary" : Type = TdsType.BigVarBinary : MaxLength = length
            Case Else : Type = TdsType.BigVarChar : MaxLength = length
        End Select
    End Sub

    Private ReadOnly Property IsPlp As Boolean
        Get
            Return MaxLength = &HFFFF
        End Get
    End Property

    ''' <summary>The column's part of COLMETADATA: user type, flags (nullable), TYPE_INFO, name.</summary>
    Public Sub WriteMetadata(w As TdsWriter)
        w.WriteInt32(0)
        w.WriteUInt16(1)
        w.WriteByte(Type)
        Select Case Type
            Case TdsType.DateTimeOffsetN : w.WriteByte(7)
            Case TdsType.BigVarBinary : w.WriteUInt16(MaxLength)
            Case TdsType.BigChar, TdsType.BigVarChar : w.WriteUInt16(MaxLength) : w.WriteBytes(Collation)
            Case Else : w.WriteByte(MaxLength)
        End Select
        w.WriteBVarChar(Name)
    End Sub

    ''' <summary>Writes a value read from SQLite as this column's TDS value.</summary>
    Public Sub WriteValue(w As TdsWriter, value As Object)
        Dim isNull = value Is Nothing OrElse TypeOf value Is DBNull
        Select Case Type
            Case TdsType.BigChar, TdsType.BigVarChar, TdsType.BigVarBinary
                If isNull Then
                    If IsPlp Then w.WriteInt64(-1) Else w.WriteUInt16(&HFFFF)
                    Return
                End If
                Dim data As Byte()
                If Type = TdsType.BigVarBinary AndAlso TypeOf value Is Byte() Then
                    data = DirectCast(value, Byte())
                Else
                    Dim text = Convert.ToString(value, CultureInfo.InvariantCulture)
                    If Type = TdsType.BigChar Then text = text.PadRight(MaxLength)
                    data = SqlValues.Ansi.GetBytes(text)
                End If
                If IsPlp Then
                    w.WritePlp(data)
                Else
                    w.WriteUInt16(data.Length)
                    w.WriteBytes(data)
                End If
            Case Else
                If isNull Then
                    w.WriteByte(0)
                    Return
                End If
                Dim data = SqlValues.FromStored(Type, MaxLength, value)
                w.WriteByte(data.Length)
                w.WriteBytes(data)
        End Select
    End Sub
End Class

''' <summary>
''' How the stand-in stores SQL Server values in SQLite: uniqueidentifier as its text, int and bit as integers,
''' datetime and smalldatetime as 'yyyy-MM-dd HH:mm:ss.fff', datetimeoffset as its UTC time in that form (to
''' 100 ns) followed by its offset, so that the text order is the order of the instants; strings as text,
''' binary as blobs.
''' </summary>
Friend Module SqlValues
    Public ReadOnly Ansi As Encoding = GetAnsi()
    Private ReadOnly Base1900 As New DateTime(1900, 1, 1)
    Private Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
    Private Const UtcFormat As String = "yyyy-MM-dd HH:mm:ss.fffffff"

    Private Function GetAnsi() As Encoding
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Return Encoding.GetEncoding(1252)
    End Function

    Public Function ToStored(type As Byte, data As Byte(), scale As Integer) As Object
        Select Case type
            Case TdsType.GuidN
                Return New Guid(data).ToString()
            Case TdsType.IntN
                Select Case data.Length
                    Case 1 : Return CLng(data(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(data, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(data, 0))
                    Case Else : Return BitConverter.ToInt64(data, 0)
                End Select
            Case TdsType.BitN
                Return If(data(0) <> 0, 1L, 0L)
            Case TdsType.DateTimeN
                Dim value As DateTime
                If data.Length = 4 Then
                    value = Base1900.AddDays(BitConverter.ToUInt16(data, 0)).AddMinutes(BitConverter.ToUInt16(data, 2))
                Else
                    value = Base1900.AddDays(BitConverter.ToInt32(data, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(data, 4) * 10 / 3.0))
                End If
                Return value.ToString(DateFormat, CultureInfo.InvariantCulture)
            Case TdsType.DateTimeOffsetN
                Dim timeLength = data.Length - 5
                Dim units As Long = 0
                For i = timeLength - 1 To 0 Step -1
                    units = (units << 8) Or data(i)
                Next
                Dim days = data(timeLength) Or (CInt(data(timeLength + 1)) << 8) Or (CInt(data(timeLength + 2)) << 16)
                Dim utc = DateTime.MinValue.AddDays(days).AddTicks(units * CLng(10 ^ (7 - scale)))
                Dim offset = BitConverter.ToInt16(data, timeLength + 3)
                Return utc.ToString(UtcFormat, CultureInfo.InvariantCulture) & " " & If(offset < 0, "-", "+") &
                    TimeSpan.FromMinutes(Math.Abs(offset)).ToString("hh\:mm", CultureInfo.InvariantCulture)
            Case TdsType.NVarChar, TdsType.NChar
                Return Encoding.Unicode.GetString(data)
            Case TdsType.BigVarChar, TdsType.BigChar
                Return Ansi.GetString(data)
            Case Else
                Return data
        End Select
    End Function

    ''' <summary>The TDS bytes (without the length) of a stored value of a fixed-length type.</summary>
    Public Function FromStored(type As Byte, maxLength As Integer, value As Object) As Byte()
        Select Case type
            Case TdsType.GuidN
                If TypeOf value Is Byte() Then Return DirectCast(value, Byte())
                Return Guid.Parse(Convert.ToString(value, CultureInfo.InvariantCulture)).ToByteArray()
            Case TdsType.IntN
                Return BitConverter.GetBytes(Convert.ToInt32(value, CultureInfo.InvariantCulture))
            Case TdsType.BitN
                Return {If(Convert.ToInt64(value, CultureInfo.InvariantCulture) <> 0, CByte(1), CByte(0))}
            Case TdsType.DateTimeN
                Dim d = DateTime.Parse(Convert.ToString(value, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)
                Dim days = (d.Date - Base1900).Days
                If maxLength = 4 Then
                    Return BitConverter.GetBytes(CUShort(days)).Concat(BitConverter.GetBytes(CUShort(Math.Round(d.TimeOfDay.TotalMinutes)))).ToArray()
                End If
                Return BitConverter.GetBytes(days).Concat(BitConverter.GetBytes(CInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))).ToArray()
            Case Else
                Dim text = Convert.ToString(value, CultureInfo.InvariantCulture)
                Dim utc = DateTime.ParseExact(text.Substring(0, UtcFormat.Length), UtcFormat, CultureInfo.InvariantCulture)
                Dim offset = TimeSpan.Parse(text.Substring(UtcFormat.Length + 2), CultureInfo.InvariantCulture)
                Dim minutes = CShort(If(text(UtcFormat.Length + 1) = "-"c, -offset.TotalMinutes, offset.TotalMinutes))
                Return BitConverter.GetBytes(utc.TimeOfDay.Ticks).Take(5) _
                    .Concat(BitConverter.GetBytes((utc.Date - DateTime.MinValue).Days).Take(3)) _
                    .Concat(BitConverter.GetBytes(minutes)).ToArray()
        End Select
    End Function
End Module

' Stand-in for Microsoft SQL Server, used because SQL Server can't be had on this machine.
' This file holds the TDS data formats: the tokens written back to the client (ENVCHANGE, DONE,
' ERROR, COLMETADATA, ROW) and the reading of RPC parameter values.
Imports System.Globalization
Imports System.IO
Imports System.Text

Public Class TokenWriter

    Private ReadOnly _buffer As New MemoryStream()
    Private ReadOnly _w As New BinaryWriter(_buffer, Encoding.Unicode)

    Public Function ToArray() As Byte()
        Return _buffer.ToArray()
    End Function

    Public Sub Clear()
        _buffer.SetLength(0)
    End Sub

    Public Sub Bytes(b As Byte())
        _w.Write(b)
    End Sub

    Public Sub Word(v As UShort)
        _w.Write(v)
    End Sub

    Public Sub Int32(v As Integer)
        _w.Write(v)
    End Sub

    ''' <summary>B_VARCHAR: character count in one byte, then UTF-16.</summary>
    Public Shared Function BVarchar(s As String) As Byte()
        Return New Byte() {CByte(s.Length)}.Concat(Encoding.Unicode.GetBytes(s)).ToArray()
    End Function

    Public Shared Function VarByte(b As Byte()) As Byte()
        Return New Byte() {CByte(b.Length)}.Concat(b).ToArray()
    End Function

    ''' <summary>ENVCHANGE; new and old values come with their length prefix.</summary>
    Public Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        _w.Write(CByte(&HE3))
        _w.Write(CUShort(1 + newValue.Length + oldValue.Length))
        _w.Write(type)
        _w.Write(newValue)
        _w.Write(oldValue)
    End Sub

    ''' <summary>DONE (FD), DONEPROC (FE) or DONEINPROC (FF).</summary>
    Public Sub Done(token As Byte, status As UShort, command As UShort, count As Long)
        _w.Write(token)
        _w.Write(status)
        _w.Write(command)
        _w.Write(count)
    End Sub

    ''' <summary>ERROR token, severity 16, so the client raises a SqlException with this message.</summary>
    Public Sub ErrorToken(message As String)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        Dim server = BVarchar("SqlServerStub")
        _w.Write(CByte(&HAA))
        _w.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + server.Length + 1 + 4))
        _w.Write(50000)                 ' number
        _w.Write(CByte(1))              ' state
        _w.Write(CByte(16))             ' class
        _w.Write(CUShort(message.Length))
        _w.Write(Encoding.Unicode.GetBytes(message))
        _w.Write(server)
        _w.Write(CByte(0))              ' procedure name
        _w.Write(1)                     ' line
    End Sub

    Private Shared Function DecimalLength(precision As Byte) As Byte
        If precision <= 9 Then Return 5
        If precision <= 19 Then Return 9
        If precision <= 28 Then Return 13
        Return 17
    End Function

    ''' <summary>COLMETADATA and one ROW token for each row.</summary>
    Public Sub Rowset(result As StatementResult, collation As Byte())
        _w.Write(CByte(&H81))
        _w.Write(CUShort(result.Columns.Count))
        For Each c In result.Columns
            ' Every column is declared nullable with user type 0, whatever the data holds, whereas
            ' SQL Server reports each column's own nullability and user type.
            _w.Write(0)                 ' user type
            _w.Write(CUShort(&H9))      ' nullable, updatability unknown
            Select Case c.Kind
                Case ColKind.Int : _w.Write(New Byte() {&H26, 4})
                Case ColKind.BigInt : _w.Write(New Byte() {&H26, 8})
                Case ColKind.Float : _w.Write(New Byte() {&H6D, 8})
                Case ColKind.Dec : _w.Write(New Byte() {&H6A, DecimalLength(c.Precision), c.Precision, c.Scale})
                Case ColKind.DateTime : _w.Write(New Byte() {&H6F, 8})
                Case ColKind.DateOnly : _w.Write(CByte(&H28))
                Case ColKind.Bit : _w.Write(New Byte() {&H68, 1})
                ' Every text column goes out as NVARCHAR with the session collation, whereas SQL
                ' Server sends VARCHAR or CHAR metadata for non-Unicode columns.
                Case ColKind.Text
                    _w.Write(CByte(&HE7))
                    _w.Write(CUShort(c.MaxChars * 2))
                    _w.Write(collation)
                Case ColKind.LongText
                    _w.Write(CByte(&HE7))
                    _w.Write(UShort.MaxValue)
                    _w.Write(collation)
            End Select
            _w.Write(BVarchar(If(c.Name.Length > 128, c.Name.Substring(0, 128), c.Name)))
        Next
        For Each row In result.Rows
            _w.Write(CByte(&HD1))
            For i = 0 To row.Length - 1
                WriteValue(result.Columns(i), row(i))
            Next
        Next
    End Sub

    Private Sub WriteValue(c As ResultColumn, value As Object)
        If TypeOf value Is DBNull Then
            Select Case c.Kind
                Case ColKind.Text : _w.Write(UShort.MaxValue)
                Case ColKind.LongText : _w.Write(ULong.MaxValue)
                Case Else : _w.Write(CByte(0))
            End Select
            Return
        End If
        Select Case c.Kind
            Case ColKind.Int
                _w.Write(CByte(4))
                _w.Write(CInt(value))
            Case ColKind.BigInt
                _w.Write(CByte(8))
                _w.Write(CLng(value))
            Case ColKind.Float
                _w.Write(CByte(8))
                _w.Write(CDbl(value))
            Case ColKind.Dec
                ' sign, then the value times 10^scale as a little-endian whole number
                Dim d = CDec(value)
                Dim whole = Math.Abs(d)
                For i = 1 To c.Scale
                    whole *= 10D
                Next
                Dim bits = Decimal.GetBits(Decimal.Truncate(whole))
                Dim magnitude(15) As Byte
                For i = 0 To 2
                    BitConverter.GetBytes(bits(i)).CopyTo(magnitude, i * 4)
                Next
                Dim length = DecimalLength(c.Precision)
                _w.Write(length)
                _w.Write(CByte(If(d < 0, 0, 1)))
                _w.Write(magnitude, 0, length - 1)
            Case ColKind.DateTime
                Dim d = CDate(value)
                _w.Write(CByte(8))
                _w.Write((d.Date - New Date(1900, 1, 1)).Days)
                _w.Write(CUInt(Math.Min(25919999L, d.TimeOfDay.Ticks * 3L \ 100000L)))   ' 1/300 seconds
            Case ColKind.DateOnly
                Dim days = (CDate(value).Date - Date.MinValue).Days
                _w.Write(New Byte() {3, CByte(days And &HFF), CByte((days >> 8) And &HFF), CByte((days >> 16) And &HFF)})
            Case ColKind.Bit
                _w.Write(New Byte() {1, CByte(If(CBool(value), 1, 0))})
            Case ColKind.Text
                Dim b = Encoding.Unicode.GetBytes(CStr(value))
                _w.Write(CUShort(b.Length))
                _w.Write(b)
            Case ColKind.LongText
                ' PLP: total length, one chunk, terminator
                Dim b = Encoding.Unicode.GetBytes(CStr(value))
                _w.Write(CULng(b.Length))
                If b.Length > 0 Then
                    _w.Write(b.Length)
                    _w.Write(b)
                End If
                _w.Write(0)
        End Select
    End Sub

End Class

''' <summary>
''' Reads one RPC parameter value (TYPE_INFO and data) and gives it in the form stored in SQLite:
''' whole numbers and bits as Long, float, real and decimal as Double, datetime as
''' 'yyyy-MM-dd HH:mm:ss', date as 'yyyy-MM-dd', strings as String, NULL as DBNull.
''' </summary>
Public Module ParameterReader

    Public Function Read(p As Byte(), ByRef pos As Integer, varcharEncoding As Encoding) As Object
        Dim type = p(pos)
        pos += 1
        Dim length As Integer
        Select Case type
            Case &H30, &H32 : length = 1                ' tinyint, bit
            Case &H34 : length = 2                      ' smallint
            Case &H38, &H3B : length = 4                ' int, real
            Case &H7F, &H3E, &H3D : length = 8          ' bigint, float, datetime
            Case &H26, &H68, &H6D, &H6F                 ' INTN, BITN, FLTN, DATETIMN
                pos += 1
                length = p(pos)
                pos += 1
            Case &H6A, &H6C                             ' DECIMALN, NUMERICN
                Dim scale = p(pos + 2)
                length = p(pos + 3)
                pos += 4
                If length = 0 Then Return DBNull.Value
                Dim part(3) As Integer
                For i = 0 To Math.Min(3, (length - 1) \ 4) - 1
                    part(i) = BitConverter.ToInt32(p, pos + 1 + i * 4)
                Next
                ' Decimal and numeric parameters become Double, so digits beyond Double's
                ' precision are lost, whereas SQL Server keeps the exact decimal value.
                Dim d As New Decimal(part(0), part(1), part(2), p(pos) = 0, scale)
                pos += length
                Return CDbl(d)
            Case &H28                                   ' DATEN
                length = p(pos)
                pos += 1
                If length = 0 Then Return DBNull.Value
                Dim days = p(pos) Or (CInt(p(pos + 1)) << 8) Or (CInt(p(pos + 2)) << 16)
                pos += 3
                Return Date.MinValue.AddDays(days).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
            Case &HE7, &HEF, &HA7, &HAF                 ' NVARCHAR, NCHAR, VARCHAR, CHAR
                Dim maxLength = BitConverter.ToUInt16(p, pos)
                pos += 2 + 5                            ' max length, collation
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    data = ReadPlp(p, pos)
                Else
                    Dim n = BitConverter.ToUInt16(p, pos)
                    pos += 2
                    If n = &HFFFF Then Return DBNull.Value
                    data = New Byte(n - 1) {}
                    Array.Copy(p, pos, data, 0, n)
                    pos += n
                End If
                If data Is Nothing Then Return DBNull.Value
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode, varcharEncoding).GetString(data)
            Case &H23, &H63                             ' TEXT, NTEXT
                pos += 4 + 5                            ' max length, collation
                Dim n = BitConverter.ToInt32(p, pos)
                pos += 4
                If n = -1 Then Return DBNull.Value
                pos += n
                Return If(type = &H63, Encoding.Unicode, varcharEncoding).GetString(p, pos - n, n)
            Case Else
                ' Types not listed here, such as uniqueidentifier, varbinary, datetime2 or money,
                ' throw, whereas SQL Server accepts them as RPC parameters.
                Throw New NotSupportedException("parameter type 0x" & type.ToString("X2") & " is not supported by this stand-in")
        End Select

        If length = 0 Then Return DBNull.Value
        Dim value As Object
        Select Case type
            Case &H3B : value = CDbl(BitConverter.ToSingle(p, pos))
            Case &H3E : value = BitConverter.ToDouble(p, pos)
            Case &H6D : value = If(length = 4, CDbl(BitConverter.ToSingle(p, pos)), BitConverter.ToDouble(p, pos))
            Case &H3D, &H6F
                Dim d As Date
                If length = 4 Then
                    d = New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(p, pos)).AddMinutes(BitConverter.ToUInt16(p, pos + 2))
                Else
                    d = New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(p, pos)).AddTicks(BitConverter.ToUInt32(p, pos + 4) * 100000L \ 3L)
                End If
                ' The text form drops fractions of a second, which SQL Server's datetime keeps to
                ' 1/300 s.
                value = d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            Case &H32, &H68 : value = If(p(pos) <> 0, 1L, 0L)
            Case Else
                Select Case length
                    Case 1 : value = CLng(p(pos))
                    Case 2 : value = CLng(BitConverter.ToInt16(p, pos))
                    Case 4 : value = CLng(BitConverter.ToInt32(p, pos))
                    Case Else : value = BitConverter.ToInt64(p, pos)
                End Select
        End Select
        pos += length
        Return value
    End Function

    ''' <summary>Partially length-prefixed data: total length (all ones for NULL), chunks, a zero chunk.</summary>
    Private Function ReadPlp(p As Byte(), ByRef pos As Integer) As Byte()
        Dim total = BitConverter.ToUInt64(p, pos)
        pos += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim data As New MemoryStream()
        Do
            Dim n = BitConverter.ToInt32(p, pos)
            pos += 4
            If n = 0 Then Exit Do
            data.Write(p, pos, n)
            pos += n
        Loop
        Return data.ToArray()
    End Function

End Module

' Part of the SQL Server stand-in: reading the client's TDS messages and writing the server's
' tokens, in the encodings of the TDS 7.4 protocol.

''' <summary>Reads a request message: login fields, SQL text and RPC parameter values.</summary>
Public Class TdsReader
    Private ReadOnly _data As Byte()
    Private _position As Integer
    Private Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)

    Public Sub New(ByVal data As Byte())
        _data = data
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return _position >= _data.Length OrElse _data(_position) = &H80 OrElse _data(_position) = &HFF
        End Get
    End Property

    Public Function Int32At(ByVal offset As Integer) As Integer
        Return BitConverter.ToInt32(_data, offset)
    End Function

    Public Function UInt16At(ByVal offset As Integer) As Integer
        Return BitConverter.ToUInt16(_data, offset)
    End Function

    Public Function StringAt(ByVal offset As Integer, ByVal length As Integer) As String
        Return Encoding.Unicode.GetString(_data, offset, length * 2)
    End Function

    ''' <summary>LOGIN7 scrambles each password byte: nibbles swapped, then XOR 0xA5.</summary>
    Public Function PasswordAt(ByVal offset As Integer, ByVal length As Integer) As String
        Dim bytes(length * 2 - 1) As Byte
        For i As Integer = 0 To bytes.Length - 1
            Dim b As Integer = _data(offset + i) Xor &HA5
            bytes(i) = CByte(((b And &HF) << 4) Or (b >> 4))
        Next
        Return Encoding.Unicode.GetString(bytes)
    End Function

    Public Sub SkipAllHeaders()
        _position = Int32At(0)
    End Sub

    Public Function UnicodeToEnd() As String
        Return Encoding.Unicode.GetString(_data, _position, _data.Length - _position)
    End Function

    Public Function [Byte]() As Integer
        _position += 1
        Return _data(_position - 1)
    End Function

    Public Function UInt16() As Integer
        _position += 2
        Return BitConverter.ToUInt16(_data, _position - 2)
    End Function

    Private Function Int32() As Integer
        _position += 4
        Return BitConverter.ToInt32(_data, _position - 4)
    End Function

    Private Function Take(ByVal count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Buffer.BlockCopy(_data, _position, result, 0, count)
        _position += count
        Return result
    End Function

    Public Function Unicode(ByVal characters As Integer) As String
        Return Encoding.Unicode.GetString(Take(characters * 2))
    End Function

    ''' <summary>A parameter's TYPE_INFO and value, as the .NET value (DBNull for NULL).</summary>
    Public Function ParameterValue() As Object
        Dim type As Integer = [Byte]()
        Select Case type
            Case &H26, &H68, &H6D, &H6F ' INTN, BITN, FLTN, DATETIMN
                [Byte]()
                Dim length As Integer = [Byte]()
                If length = 0 Then Return DBNull.Value
                Dim bytes As Byte() = Take(length)
                If type = &H68 Then Return bytes(0) <> 0
                If type = &H6D Then Return If(length = 4, CDbl(BitConverter.ToSingle(bytes, 0)), BitConverter.ToDouble(bytes, 0))
                If type = &H6F AndAlso length = 8 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(bytes, 0)).AddTicks(BitConverter.ToUInt32(bytes, 4) * 100000L \ 3)
                If type = &H6F Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(bytes, 0)).AddMinutes(BitConverter.ToUInt16(bytes, 2))
                Select Case length
                    Case 1 : Return CInt(bytes(0))
                    Case 2 : Return CInt(BitConverter.ToInt16(bytes, 0))
                    Case 4 : Return BitConverter.ToInt32(bytes, 0)
                    Case Else : Return BitConverter.ToInt64(bytes, 0)
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                [Byte]()
                [Byte]()
                Dim scale As Integer = [Byte]()
                Dim length As Integer = [Byte]()
                If length = 0 Then Return DBNull.Value
                Dim positive As Boolean = [Byte]() = 1
                Dim magnitude(15) As Byte
                Buffer.BlockCopy(Take(length - 1), 0, magnitude, 0, length - 1)
                Return New Decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4), BitConverter.ToInt32(magnitude, 8), Not positive, CByte(scale))
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD ' varchar, char, nvarchar, nchar, varbinary, binary
                Dim maxLength As Integer = UInt16()
                ' The five collation bytes are skipped, so Decode reads varchar, char and text
                ' with code page 1252 whatever the collation says, whereas SQL Server decodes them
                ' by the collation's code page.
                If type <> &HA5 AndAlso type <> &HAD Then Take(5)
                Dim bytes As Byte()
                If maxLength = &HFFFF Then
                    bytes = PartiallyLengthPrefixed()
                Else
                    Dim length As Integer = UInt16()
                    bytes = If(length = &HFFFF, Nothing, Take(length))
                End If
                Return Decode(type, bytes)
            Case &H22, &H23, &H63 ' image, text, ntext
                Int32()
                If type <> &H22 Then Take(5)
                Dim length As Integer = Int32()
                Return Decode(type, If(length = -1, Nothing, Take(length)))
            Case Else
                ' Only the types listed above are read; SQL Server also accepts other parameter
                ' types, such as uniqueidentifier, datetime2 and money, which here raise
                ' NotSupportedException.
                Throw New NotSupportedException("The parameter type 0x" & type.ToString("X2") & " is not supported.")
        End Select
    End Function

    Private Function PartiallyLengthPrefixed() As Byte()
        Dim total As Long = BitConverter.ToInt64(Take(8), 0)
        If total = -1 Then Return Nothing
        Dim result As New MemoryStream
        Do
            Dim chunk As Integer = Int32()
            If chunk = 0 Then Return result.ToArray()
            result.Write(Take(chunk), 0, chunk)
        Loop
    End Function

    Private Shared Function Decode(ByVal type As Integer, ByVal bytes As Byte()) As Object
        If bytes Is Nothing Then Return DBNull.Value
        Select Case type
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(bytes)
            Case &HA7, &HAF, &H23 : Return Ansi.GetString(bytes)
            Case Else : Return bytes
        End Select
    End Function
End Class

''' <summary>Writes the server's response tokens.</summary>
Public Class TdsWriter
    Private ReadOnly _stream As New MemoryStream

    Public Function ToArray() As Byte()
        Return _stream.ToArray()
    End Function

    Public Sub [Byte](ByVal value As Integer)
        _stream.WriteByte(CByte(value And &HFF))
    End Sub

    Public Sub Bytes(ByVal value As Byte())
        _stream.Write(value, 0, value.Length)
    End Sub

    Public Sub UInt16(ByVal value As Integer)
        Bytes(BitConverter.GetBytes(CUShort(value And &HFFFF)))
    End Sub

    Public Sub UInt16BigEndian(ByVal value As Integer)
        [Byte](value >> 8)
        [Byte](value)
    End Sub

    Public Sub Int32(ByVal value As Integer)
        Bytes(BitConverter.GetBytes(value))
    End Sub

    Public Sub BVarChar(ByVal value As String)
        [Byte](value.Length)
        Bytes(Encoding.Unicode.GetBytes(value))
    End Sub

    Public Sub Done(ByVal token As Byte, ByVal status As Integer, ByVal command As Integer, ByVal rowCount As Long)
        [Byte](token)
        UInt16(status)
        UInt16(command)
        Bytes(BitConverter.GetBytes(rowCount))
    End Sub

    Public Sub EnvChange(ByVal type As Integer, ByVal newValue As String, ByVal oldValue As String)
        [Byte](&HE3)
        UInt16(3 + (newValue.Length + oldValue.Length) * 2)
        [Byte](type)
        BVarChar(newValue)
        BVarChar(oldValue)
    End Sub

    Public Sub ErrorToken(ByVal number As Integer, ByVal message As String, ByVal severity As Integer)
        ' Every error reports server name localhost, state 1, an empty procedure name and line
        ' number 1, where SQL Server sends its own server name and the actual state and line.
        Dim server As String = "localhost"
        [Byte](&HAA)
        UInt16(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        Int32(number)
        [Byte](1)
        [Byte](severity)
        UInt16(message.Length)
        Bytes(Encoding.Unicode.GetBytes(message))
        BVarChar(server)
        [Byte](0)
        Int32(1)
    End Sub

    ''' <summary>COLMETADATA and a ROW token for each row.</summary>
    Public Sub Rows(ByVal columns As List(Of ResultColumn), ByVal rows As List(Of Object()), ByVal collation As Byte())
        [Byte](&H81)
        UInt16(columns.Count)
        For Each column As ResultColumn In columns
            Int32(0)
            ' Flags 1 marks every column nullable, whatever the column allows; SQL Server sets
            ' these flags from the column's definition.
            UInt16(1)
            Select Case column.Kind
                Case ColumnKind.Int : Bytes(New Byte() {&H26, 4})
                Case ColumnKind.BigInt : Bytes(New Byte() {&H26, 8})
                Case ColumnKind.Bit : Bytes(New Byte() {&H68, 1})
                ' Decimal columns always declare a 17-byte length, and Value always sends 17
                ' bytes, where SQL Server uses 5, 9, 13 or 17 bytes by precision.
                Case ColumnKind.Decimal : Bytes(New Byte() {&H6A, 17, column.Precision, column.Scale})
                Case ColumnKind.Float : Bytes(New Byte() {&H6D, 8})
                Case ColumnKind.DateTime : Bytes(New Byte() {&H6F, 8})
                Case ColumnKind.Binary
                    [Byte](&HA5)
                    UInt16(&HFFFF)
                ' Text and binary results always go out as nvarchar(max) and varbinary(max), sent
                ' in chunks, instead of the column's declared type and length as SQL Server would
                ' send them.
                Case Else
                    [Byte](&HE7)
                    UInt16(&HFFFF)
                    Bytes(collation)
            End Select
            BVarChar(column.Name)
        Next
        For Each row As Object() In rows
            [Byte](&HD1)
            For i As Integer = 0 To columns.Count - 1
                Value(columns(i), row(i))
            Next
        Next
    End Sub

    Private Sub Value(ByVal column As ResultColumn, ByVal value As Object)
        Dim isNull As Boolean = IsDBNull(value)
        If isNull AndAlso (column.Kind = ColumnKind.Text OrElse column.Kind = ColumnKind.Binary) Then
            Bytes(BitConverter.GetBytes(-1L))
            Return
        ElseIf isNull Then
            [Byte](0)
            Return
        End If
        Select Case column.Kind
            Case ColumnKind.Int
                [Byte](4)
                Int32(CInt(value))
            Case ColumnKind.BigInt
                [Byte](8)
                Bytes(BitConverter.GetBytes(CLng(value)))
            Case ColumnKind.Bit
                [Byte](1)
                [Byte](If(CBool(value), 1, 0))
            Case ColumnKind.Decimal
                Dim scaled As Decimal = Decimal.Truncate(Decimal.Round(CDec(value), column.Scale) * CDec(Math.Pow(10, column.Scale)))
                Dim bits As Integer() = Decimal.GetBits(scaled)
                [Byte](17)
                [Byte](If(scaled < 0, 0, 1))
                Int32(bits(0))
                Int32(bits(1))
                Int32(bits(2))
                Int32(0)
            Case ColumnKind.Float
                [Byte](8)
                Bytes(BitConverter.GetBytes(CDbl(value)))
            Case ColumnKind.DateTime
                Dim time As Date = CDate(value)
                Dim days As Integer = (time.Date - New Date(1900, 1, 1)).Days
                Dim ticks As Long = CLng(Math.Round(time.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                If ticks >= 300L * 86400 Then
                    days += 1
                    ticks = 0
                End If
                [Byte](8)
                Int32(days)
                Bytes(BitConverter.GetBytes(CUInt(ticks)))
            Case Else
                Dim data As Byte() = If(column.Kind = ColumnKind.Binary, CType(value, Byte()), Encoding.Unicode.GetBytes(CStr(value)))
                Bytes(BitConverter.GetBytes(CLng(data.Length)))
                If data.Length > 0 Then
                    Int32(data.Length)
                    Bytes(data)
                End If
                Int32(0)
        End Select
    End Sub
End Class

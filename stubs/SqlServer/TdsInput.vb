' Stand-in for the SQL Server instance (local)\ACT7, which can't be had here: this part reads what
' System.Data.SqlClient sends in a TDS request, above all the typed parameters of an RPC call.
Imports System.Data.SqlTypes
Imports System.IO
Imports System.Text

Public Class TdsInput

    Private ReadOnly data As Byte()
    Private pos As Integer

    Public Sub New(data As Byte(), start As Integer)
        Me.data = data
        pos = start
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return pos >= data.Length
        End Get
    End Property

    Public Function Peek() As Byte
        Return data(pos)
    End Function

    Public Function [Byte]() As Byte
        pos += 1
        Return data(pos - 1)
    End Function

    Public Function Bytes(count As Integer) As Byte()
        Dim part(count - 1) As Byte
        Array.Copy(data, pos, part, 0, count)
        pos += count
        Return part
    End Function

    Public Function UInt16() As Integer
        pos += 2
        Return BitConverter.ToUInt16(data, pos - 2)
    End Function

    ''' <summary>UCS-2 text of the given number of characters.</summary>
    Public Function Text(chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(chars * 2))
    End Function

    ''' <summary>One parameter's TYPE_INFO and value as the CLR value it holds; Nothing for NULL.</summary>
    Public Function Value() As Object
        Dim type = [Byte]()
        Select Case type
            Case &H24 ' uniqueidentifier
                [Byte]()
                Return If([Byte]() = 0, Nothing, CObj(New Guid(Bytes(16))))
            Case &H26, &H68, &H6D, &H6E, &H6F ' intn, bitn, floatn, moneyn, datetimen
                [Byte]()
                Dim length = [Byte]()
                If length = 0 Then Return Nothing
                Dim b = Bytes(length)
                Select Case type
                    Case &H26
                        Select Case length
                            Case 1 : Return b(0)
                            Case 2 : Return BitConverter.ToInt16(b, 0)
                            Case 4 : Return BitConverter.ToInt32(b, 0)
                            Case Else : Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H68
                        Return b(0) <> 0
                    Case &H6D
                        Return If(length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6E
                        If length = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                        Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
                    Case Else
                        If length = 4 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                        Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddTicks((BitConverter.ToUInt32(b, 4) * 100000L + 1) \ 3)
                End Select
            Case &H6A, &H6C ' decimal, numeric
                [Byte]()
                Dim precision = [Byte]()
                Dim scale = [Byte]()
                Dim length = [Byte]()
                If length = 0 Then Return Nothing
                Dim positive = [Byte]() = 1
                Dim magnitude(15) As Byte
                Array.Copy(Bytes(length - 1), magnitude, length - 1)
                ' Converting to Decimal throws OverflowException for decimal(38) values beyond the
                ' .NET Decimal range, which SQL Server keeps whole.
                Return New SqlDecimal(precision, scale, positive, BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4),
                                      BitConverter.ToInt32(magnitude, 8), BitConverter.ToInt32(magnitude, 12)).Value
            Case &H2A, &H28 ' datetime2, date
                Dim scale = If(type = &H2A, CInt([Byte]()), 0)
                Dim length = [Byte]()
                If length = 0 Then Return Nothing
                Dim b = Bytes(length)
                Dim timeLength = length - 3
                Dim units = 0L
                For i = timeLength - 1 To 0 Step -1
                    units = (units << 8) Or b(i)
                Next
                Dim days = CInt(b(timeLength)) Or (CInt(b(timeLength + 1)) << 8) Or (CInt(b(timeLength + 2)) << 16)
                Return New Date(1, 1, 1).AddDays(days).AddTicks(units * CLng(10 ^ (7 - scale)))
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD ' nvarchar, nchar, varchar, char, varbinary, binary
                Dim maxLength = UInt16()
                Dim isText = type <> &HA5 AndAlso type <> &HAD
                If isText Then Bytes(5) ' collation
                Dim raw As Byte()
                If maxLength = &HFFFF Then
                    raw = Plp()
                Else
                    Dim length = UInt16()
                    raw = If(length = &HFFFF, Nothing, Bytes(length))
                End If
                If raw Is Nothing Then Return Nothing
                If type = &HE7 OrElse type = &HEF Then Return Encoding.Unicode.GetString(raw)
                ' char and varchar parameter text is decoded as Latin-1 whatever collation came
                ' with it, whereas SQL Server reads it in the code page of that collation.
                If isText Then Return Encoding.Latin1.GetString(raw)
                Return raw
            Case Else
                ' Parameters of other types, such as time, datetimeoffset or table-valued ones,
                ' are refused here, while SQL Server takes them.
                Throw New NotSupportedException($"The stand-in does not take parameters of TDS type 0x{type:X2}.")
        End Select
    End Function

    ''' <summary>A value of a (max) type: total length, then chunks up to one of length 0.</summary>
    Private Function Plp() As Byte()
        If BitConverter.ToUInt64(Bytes(8), 0) = ULong.MaxValue Then Return Nothing
        Dim result As New MemoryStream()
        Do
            Dim chunk = BitConverter.ToInt32(Bytes(4), 0)
            If chunk = 0 Then Return result.ToArray()
            result.Write(Bytes(chunk), 0, chunk)
        Loop
    End Function

End Class

' Stand-in for the SQL Server instance (local)\ACT7, which can't be had here: this part writes the
' server's side of TDS (tokens of a tabular result, cut into packets) for System.Data.SqlClient.
Imports System.Data.Common
Imports System.Data.SqlTypes
Imports System.IO
Imports System.Text

Public Class TdsOutput

    Public Const DoneFinal As UShort = 0
    Public Const DoneMore As UShort = &H1
    Public Const DoneError As UShort = &H2
    Public Const DoneCount As UShort = &H10
    Public Const DoneAttention As UShort = &H20
    Public Const CmdSelect As UShort = &HC1

    Public Const TokenDone As Byte = &HFD
    Public Const TokenDoneProc As Byte = &HFE
    Public Const TokenDoneInProc As Byte = &HFF

    ''' <summary>The collation sent for text: Latin1_General, code page 1252, case-insensitive.</summary>
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private Const PacketSize As Integer = 4096
    Private Const TabularResult As Byte = 4

    Private ReadOnly network As Stream
    Private ReadOnly buffer As New MemoryStream()
    Private ReadOnly w As New BinaryWriter(buffer)
    Private packetId As Byte

    Public Sub New(network As Stream)
        Me.network = network
    End Sub

    ''' <summary>Sends what has been written as packets; the last one ends the message when last is set.</summary>
    Public Sub Send(last As Boolean)
        Dim data = buffer.ToArray()
        Dim pos = 0
        Do
            Dim size = Math.Min(PacketSize - 8, data.Length - pos)
            Dim isLast = last AndAlso pos + size = data.Length
            If Not isLast AndAlso size < PacketSize - 8 Then Exit Do
            packetId = CByte((packetId + 1) And &HFF)
            ' Every packet carries the fixed SPID 51, unlike SQL Server, which sends the session's
            ' own SPID.
            Dim header As Byte() = {TabularResult, CByte(If(isLast, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 51, packetId, 0}
            network.Write(header, 0, 8)
            network.Write(data, pos, size)
            pos += size
            If isLast Then Exit Do
        Loop
        network.Flush()
        buffer.SetLength(0)
        buffer.Write(data, pos, data.Length - pos)
    End Sub

    ''' <summary>Sends full packets once enough has gathered, so long results are not held whole.</summary>
    Public Sub SendIfLarge()
        If buffer.Length > 16 * PacketSize Then Send(False)
    End Sub

    Public Sub Raw(bytes As Byte())
        w.Write(bytes)
    End Sub

    Private Sub BVarChar(text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Public Sub LoginAck(tdsVersion As Byte())
        Dim name = "SqlServer stand-in"
        w.Write(CByte(&HAD))
        w.Write(CUShort(1 + 4 + 1 + name.Length * 2 + 4))
        w.Write(CByte(1))
        w.Write(tdsVersion)
        BVarChar(name)
        w.Write(New Byte() {11, 0, &H8, &H34})
    End Sub

    Public Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        w.Write(CByte(&HE3))
        w.Write(CUShort(3 + (newValue.Length + oldValue.Length) * 2))
        w.Write(type)
        BVarChar(newValue)
        BVarChar(oldValue)
    End Sub

    Public Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        w.Write(CByte(&HE3))
        w.Write(CUShort(3 + newValue.Length + oldValue.Length))
        w.Write(type)
        w.Write(CByte(newValue.Length))
        w.Write(newValue)
        w.Write(CByte(oldValue.Length))
        w.Write(oldValue)
    End Sub

    Public Sub [Error](number As Integer, severity As Byte, message As String)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        Dim server = Environment.MachineName
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        w.Write(number)
        w.Write(CByte(1))
        w.Write(severity)
        w.Write(CUShort(message.Length))
        w.Write(Encoding.Unicode.GetBytes(message))
        BVarChar(server)
        ' The procedure name is always empty and the line number always 1, unlike SQL Server,
        ' which reports where in the batch the error arose.
        BVarChar("")
        w.Write(1)
    End Sub

    Public Sub Done(token As Byte, status As UShort, command As UShort, rows As Long)
        w.Write(token)
        w.Write(status)
        w.Write(command)
        w.Write(rows)
    End Sub

    Public Sub ReturnStatus(value As Integer)
        w.Write(CByte(&H79))
        w.Write(value)
    End Sub

    ''' <summary>
    ''' COLMETADATA for the reader's columns, each with the TDS type whose SqlDataReader getter
    ''' returns the CLR type that MySqlConnector gives for it. Returns the kinds used for the rows.
    ''' </summary>
    Public Function Columns(reader As DbDataReader) As ColumnKind()
        Dim schema = reader.GetColumnSchema()
        Dim kinds(reader.FieldCount - 1) As ColumnKind
        w.Write(CByte(&H81))
        w.Write(CUShort(reader.FieldCount))
        For i = 0 To reader.FieldCount - 1
            Dim kind As New ColumnKind With {.Type = reader.GetFieldType(i)}
            kinds(i) = kind
            w.Write(0)                 ' user type
            ' Every column is reported nullable with unknown updatability, while SQL Server
            ' reports each column's real nullability.
            w.Write(CUShort(&H9))      ' nullable, updatability unknown
            Select Case kind.Type
                Case GetType(Guid)
                    w.Write(New Byte() {&H24, 16})
                Case GetType(Byte)
                    w.Write(New Byte() {&H26, 1})
                Case GetType(SByte), GetType(Short)
                    w.Write(New Byte() {&H26, 2})
                Case GetType(UShort), GetType(Integer)
                    w.Write(New Byte() {&H26, 4})
                Case GetType(UInteger), GetType(Long)
                    w.Write(New Byte() {&H26, 8})
                Case GetType(Boolean)
                    w.Write(New Byte() {&H68, 1})
                Case GetType(Date)
                    w.Write(New Byte() {&H6F, 8})
                Case GetType(Single)
                    w.Write(New Byte() {&H6D, 4})
                Case GetType(Double)
                    w.Write(New Byte() {&H6D, 8})
                Case GetType(Decimal), GetType(ULong)
                    kind.Scale = CByte(If(schema(i).NumericScale, 0))
                    ' Decimals always go out with precision 38, with only the scale taken from the
                    ' schema, unlike SQL Server, which sends the declared precision.
                    w.Write(New Byte() {&H6A, 17, 38, kind.Scale})
                Case GetType(Byte())
                    w.Write(New Byte() {&HA5, &HFF, &HFF})
                Case Else
                    kind.Type = GetType(String)
                    ' Text, and every type not matched above, goes out as nvarchar(max) with one
                    ' fixed collation, while SQL Server sends each column's declared type, length
                    ' and collation.
                    w.Write(New Byte() {&HE7, &HFF, &HFF})
                    w.Write(Collation)
            End Select
            BVarChar(reader.GetName(i))
        Next
        Return kinds
    End Function

    ''' <summary>A ROW token with the reader's current values; NULL stays NULL.</summary>
    Public Sub Row(reader As DbDataReader, kinds As ColumnKind())
        w.Write(CByte(&HD1))
        For i = 0 To kinds.Length - 1
            Dim value = reader.GetValue(i)
            Dim type = kinds(i).Type
            If TypeOf value Is DBNull Then
                If type Is GetType(String) OrElse type Is GetType(Byte()) Then
                    w.Write(ULong.MaxValue)  ' PLP NULL
                Else
                    w.Write(CByte(0))
                End If
                Continue For
            End If
            Select Case type
                Case GetType(Guid)
                    w.Write(CByte(16))
                    w.Write(DirectCast(value, Guid).ToByteArray())
                Case GetType(Byte)
                    w.Write(CByte(1))
                    w.Write(DirectCast(value, Byte))
                Case GetType(SByte), GetType(Short)
                    w.Write(CByte(2))
                    w.Write(Convert.ToInt16(value))
                Case GetType(UShort), GetType(Integer)
                    w.Write(CByte(4))
                    w.Write(Convert.ToInt32(value))
                Case GetType(UInteger), GetType(Long)
                    w.Write(CByte(8))
                    w.Write(Convert.ToInt64(value))
                Case GetType(Boolean)
                    w.Write(CByte(1))
                    w.Write(CByte(If(DirectCast(value, Boolean), 1, 0)))
                Case GetType(Date)
                    w.Write(CByte(8))
                    WriteDateTime(DirectCast(value, Date))
                Case GetType(Single)
                    w.Write(CByte(4))
                    w.Write(DirectCast(value, Single))
                Case GetType(Double)
                    w.Write(CByte(8))
                    w.Write(DirectCast(value, Double))
                Case GetType(Decimal), GetType(ULong)
                    Dim number = SqlDecimal.ConvertToPrecScale(New SqlDecimal(Convert.ToDecimal(value)), 38, kinds(i).Scale)
                    w.Write(CByte(17))
                    w.Write(CByte(If(number.IsPositive, 1, 0)))
                    For Each part In number.Data
                        w.Write(part)
                    Next
                Case GetType(Byte())
                    Plp(DirectCast(value, Byte()))
                Case Else
                    Plp(Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)))
            End Select
        Next
    End Sub

    ''' <summary>datetime: days since 1900-01-01, then three-hundredths of a second since midnight.</summary>
    Private Sub WriteDateTime(value As Date)
        Dim days = CInt((value.Date - New Date(1900, 1, 1)).TotalDays)
        Dim ticks = (value.TimeOfDay.Ticks * 3 + 50000) \ 100000
        If ticks >= 25920000 Then
            days += 1
            ticks = 0
        End If
        w.Write(days)
        w.Write(CUInt(ticks))
    End Sub

    ''' <summary>A value of a (max) type as one chunk: total length, chunk length, data, terminator.</summary>
    Private Sub Plp(data As Byte())
        w.Write(CULng(data.Length))
        If data.Length > 0 Then
            w.Write(data.Length)
            w.Write(data)
        End If
        w.Write(0)
    End Sub

End Class

''' <summary>How one result column is sent.</summary>
Public Class ColumnKind
    Public Type As Type
    Public Scale As Byte
End Class

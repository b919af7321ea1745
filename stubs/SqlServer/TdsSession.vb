' Stand-in for the SQL Server instance (local)\ACT7, which can't be had here: this part is one
' client connection. It signs in to MariaDB with the login's own user, password and database,
' in sql_mode MSSQL, and hands it each statement, dropping only the dbo owner prefix.
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports MySqlConnector

Public Class TdsSession

    Private Const SqlBatch As Byte = 1
    Private Const Rpc As Byte = 3
    Private Const Attention As Byte = 6
    Private Const Login7 As Byte = &H10
    Private Const PreLogin As Byte = &H12
    Private Const ResetConnection As Byte = &H18
    Private Const ProcExecuteSql As Integer = 10

    Private ReadOnly client As TcpClient
    Private ReadOnly network As NetworkStream
    Private ReadOnly output As TdsOutput
    Private ReadOnly mariaHost As String
    Private ReadOnly mariaPort As Integer
    Private mariaDb As MySqlConnection

    Public Sub New(client As TcpClient, mariaHost As String, mariaPort As Integer)
        Me.client = client
        network = client.GetStream()
        output = New TdsOutput(network)
        Me.mariaHost = mariaHost
        Me.mariaPort = mariaPort
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type, status As Byte
                Dim message = ReadMessage(type, status)
                If message Is Nothing Then Exit Do
                ' Only the reset acknowledgement is sent and the MariaDB session keeps its state,
                ' whereas SQL Server would reset temporary tables, SET options and the like.
                If (status And ResetConnection) <> 0 Then output.EnvChange(18, Array.Empty(Of Byte)(), Array.Empty(Of Byte)())
                Select Case type
                    Case PreLogin
                        AnswerPreLogin()
                    Case Login7
                        Dim signedIn = LogIn(message)
                        output.Send(True)
                        If Not signedIn Then Exit Do
                        Continue Do
                    Case SqlBatch
                        Dim start = BitConverter.ToInt32(message, 0)
                        Execute(Encoding.Unicode.GetString(message, start, message.Length - start), New List(Of MySqlParameter)(), False)
                    Case Rpc
                        RunRpc(message)
                    Case Attention
                        ' A statement runs to its end before the next message is read, so an
                        ' attention gets only its acknowledgement and cancels nothing, unlike SQL
                        ' Server.
                        output.Done(TdsOutput.TokenDone, TdsOutput.DoneAttention, 0, 0)
                    Case Else
                        output.Error(50000, 16, $"The stand-in does not take TDS messages of type {type}.")
                        output.Done(TdsOutput.TokenDone, TdsOutput.DoneError, 0, 0)
                End Select
                output.Send(True)
            Loop
        Catch ex As Exception
            Console.Error.WriteLine("Connection ended: " & ex.Message)
        Finally
            mariaDb?.Dispose()
            client.Dispose()
        End Try
    End Sub

    ''' <summary>The body of one request, put together from its packets; Nothing once the client has gone.</summary>
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream()
        Dim header(7) As Byte
        Dim first = True
        Do
            If Not ReadFully(header) Then Return Nothing
            If first Then
                type = header(0)
                status = header(1)
                first = False
            End If
            Dim part(((CInt(header(2)) << 8) Or header(3)) - 9) As Byte
            If Not ReadFully(part) Then Return Nothing
            body.Write(part, 0, part.Length)
            If (header(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadFully(data As Byte()) As Boolean
        Dim count = 0
        Do While count < data.Length
            Dim read = network.Read(data, count, data.Length - count)
            If read = 0 Then Return False
            count += read
        Loop
        Return True
    End Function

    ''' <summary>Pre-login answer: version, no encryption, instance matched, no MARS.</summary>
    Private Sub AnswerPreLogin()
        ' The client's pre-login is not read, encryption is offered as not supported and the
        ' instance is reported matched, while SQL Server can encrypt and checks the instance name.
        Dim values As Byte()() = {New Byte() {11, 0, &H8, &H34, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim offset = values.Length * 5 + 1
        For index = 0 To values.Length - 1
            output.Raw(New Byte() {CByte(index), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(values(index).Length)})
            offset += values(index).Length
        Next
        output.Raw(New Byte() {&HFF})
        For Each value In values
            output.Raw(value)
        Next
    End Sub

    ''' <summary>LOGIN7: signs in to MariaDB with the same user, password and database.</summary>
    Private Function LogIn(message As Byte()) As Boolean
        Dim tdsVersion = {message(7), message(6), message(5), message(4)}
        Dim packetSize = BitConverter.ToInt32(message, 8)
        ' Only the LOGIN7 user name and password are used and Windows authentication data is not
        ' read, though SQL Server can sign in with it.
        Dim user = LoginText(message, 40)
        Dim database = LoginText(message, 68)
        Dim builder As New MySqlConnectionStringBuilder With {
            .Server = mariaHost, .Port = CUInt(mariaPort), .UserID = user, .Password = LoginPassword(message, 44),
            .Database = database, .Pooling = False}
        Try
            mariaDb = New MySqlConnection(builder.ConnectionString)
            mariaDb.Open()
            Using mode As New MySqlCommand("SET SESSION sql_mode = 'MSSQL'", mariaDb)
                mode.ExecuteNonQuery()
            End Using
        Catch ex As MySqlException
            output.Error(18456, 14, $"Login failed for user '{user}'. {ex.Message}")
            output.Done(TdsOutput.TokenDone, TdsOutput.DoneError, 0, 0)
            Return False
        End Try
        output.EnvChange(1, mariaDb.Database, "master")
        output.EnvChange(7, TdsOutput.Collation, Array.Empty(Of Byte)())
        output.LoginAck(tdsVersion)
        ' The client's packet size is echoed back, but TdsOutput always cuts packets at 4096
        ' bytes.
        output.EnvChange(4, If(packetSize > 0, packetSize, 4096).ToString(CultureInfo.InvariantCulture), "4096")
        output.Done(TdsOutput.TokenDone, TdsOutput.DoneFinal, 0, 0)
        Return True
    End Function

    ''' <summary>A LOGIN7 text field, found by its offset and character count at the given place.</summary>
    Private Shared Function LoginText(message As Byte(), place As Integer) As String
        Return Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, place), BitConverter.ToUInt16(message, place + 2) * 2)
    End Function

    ''' <summary>The password, undoing the protocol's own scrambling: each byte XOR A5, then nibbles swapped.</summary>
    Private Shared Function LoginPassword(message As Byte(), place As Integer) As String
        Dim start = BitConverter.ToUInt16(message, place)
        Dim raw(BitConverter.ToUInt16(message, place + 2) * 2 - 1) As Byte
        For i = 0 To raw.Length - 1
            Dim b = message(start + i) Xor &HA5
            raw(i) = CByte(((b And &HF) << 4) Or (b >> 4))
        Next
        Return Encoding.Unicode.GetString(raw)
    End Function

    ''' <summary>An RPC request: sp_executesql with its statement, declarations and typed parameters.</summary>
    Private Sub RunRpc(message As Byte())
        Dim input As New TdsInput(message, BitConverter.ToInt32(message, 0))
        Dim nameLength = input.UInt16()
        Dim name = If(nameLength = &HFFFF, If(input.UInt16() = ProcExecuteSql, "sp_executesql", "?"), input.Text(nameLength))
        input.UInt16() ' option flags
        Dim values As New List(Of Object)()
        Dim parameters As New List(Of MySqlParameter)()
        Try
            If Not String.Equals(name, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException($"The stand-in runs no procedure but sp_executesql ({name}).")
            End If
            ' Output parameters are not sent back and further batched RPC calls are not run, while
            ' SQL Server handles both.
            Do Until input.AtEnd OrElse input.Peek() >= &H80
                Dim parameterName = input.Text(input.Byte())
                input.Byte() ' status flags
                Dim value = input.Value()
                If values.Count >= 2 Then parameters.Add(New MySqlParameter(parameterName, If(value, DBNull.Value)))
                values.Add(value)
            Loop
        Catch ex As NotSupportedException
            output.Error(50000, 16, ex.Message)
            output.Done(TdsOutput.TokenDoneProc, TdsOutput.DoneError, 0, 0)
            Return
        End Try
        Execute(CStr(values(0)), parameters, True)
        output.ReturnStatus(0)
        output.Done(TdsOutput.TokenDoneProc, TdsOutput.DoneFinal, 0, 0)
    End Sub

    ''' <summary>
    ''' Runs the statement in MariaDB and answers with its result sets, or its row count, or its
    ''' error. A SET option that MariaDB does not know is passed over quietly.
    ''' </summary>
    Private Sub Execute(sql As String, parameters As List(Of MySqlParameter), inProc As Boolean)
        Dim doneToken = If(inProc, TdsOutput.TokenDoneInProc, TdsOutput.TokenDone)
        Dim more = If(inProc, TdsOutput.DoneMore, TdsOutput.DoneFinal)
        Try
            Using command As New MySqlCommand(Regex.Replace(sql, "\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase), mariaDb)
                command.Parameters.AddRange(parameters.ToArray())
                Using reader = command.ExecuteReader()
                    Dim hasResult = True
                    Dim sentResult = False
                    Do While hasResult
                        If reader.FieldCount = 0 Then
                            hasResult = reader.NextResult()
                            Continue Do
                        End If
                        Dim kinds = output.Columns(reader)
                        Dim rows = 0L
                        While reader.Read()
                            output.Row(reader, kinds)
                            rows += 1
                            output.SendIfLarge()
                        End While
                        hasResult = reader.NextResult()
                        output.Done(doneToken, TdsOutput.DoneCount Or If(hasResult, TdsOutput.DoneMore, more), TdsOutput.CmdSelect, rows)
                        sentResult = True
                    Loop
                    reader.Close()
                    If Not sentResult Then output.Done(doneToken, TdsOutput.DoneCount Or more, 0, Math.Max(0, reader.RecordsAffected))
                End Using
            End Using
        Catch ex As Exception When TypeOf ex Is MySqlException OrElse TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is NotSupportedException
            If Regex.IsMatch(sql, "^\s*SET\s", RegexOptions.IgnoreCase) Then
                ' A failing SET is answered as if it had worked, where SQL Server would report the
                ' error.
                output.Done(doneToken, more, 0, 0)
            Else
                ' Error numbers are MariaDB's own rather than SQL Server's, and the severity is
                ' always 16.
                output.Error(If(TypeOf ex Is MySqlException, DirectCast(ex, MySqlException).Number, 50000), 16, ex.Message)
                output.Done(doneToken, TdsOutput.DoneError Or more, 0, 0)
            End If
        End Try
    End Sub

End Class

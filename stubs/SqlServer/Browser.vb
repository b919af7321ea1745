' Stand-in for the SQL Server instance (local)\ACT7, which can't be had here: this part answers
' the instance lookup (the SQL Server Resolution Protocol) on UDP 127.0.0.1:1434 with the TCP
' port where the stand-in listens.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Browser

    Private Const ClntBcastEx As Byte = 2
    Private Const ClntUcastEx As Byte = 3
    Private Const ClntUcastInst As Byte = 4
    Private Const SvrResp As Byte = 5

    Sub Run(instance As String, tcpPort As Integer)
        Using udp As New UdpClient(New IPEndPoint(IPAddress.Loopback, 1434))
            Do
                Dim remote As IPEndPoint = Nothing
                Dim request = udp.Receive(remote)
                Dim reply = Answer(request, instance, tcpPort)
                If reply IsNot Nothing Then udp.Send(reply, reply.Length, remote)
            Loop
        End Using
    End Sub

    ''' <summary>SVR_RESP for a request that asks for every instance or for this one; else Nothing.</summary>
    Function Answer(request As Byte(), instance As String, tcpPort As Integer) As Byte()
        If request.Length = 0 Then Return Nothing
        Select Case request(0)
            Case ClntBcastEx, ClntUcastEx
            Case ClntUcastInst
                Dim asked = Encoding.ASCII.GetString(request, 1, request.Length - 1).TrimEnd(ChrW(0))
                If Not String.Equals(asked, instance, StringComparison.OrdinalIgnoreCase) Then Return Nothing
            Case Else
                Return Nothing
        End Select
        Dim text = $"ServerName;{Environment.MachineName};InstanceName;{instance};IsClustered;No;Version;11.0.2100.60;tcp;{tcpPort};;"
        Dim body = Encoding.ASCII.GetBytes(text)
        Dim reply(body.Length + 2) As Byte
        reply(0) = SvrResp
        reply(1) = CByte(body.Length And &HFF)
        reply(2) = CByte(body.Length >> 8)
        body.CopyTo(reply, 3)
        Return reply
    End Function

End Module

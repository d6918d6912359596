Imports System.Net.Sockets
Imports System.Net
Imports System.Text

Public Module TcpConnection

    Dim remoteIPAddress As IPAddress
    Dim ep As IPEndPoint
    Dim tnSocket As Socket

    ''' <summary>
    ''' Replaces the module's single socket. A failed connect is swallowed, so check Connected
    ''' afterwards. Bad address or port text throws.
    ''' </summary>
    Public Sub Connect(ByVal PIPAddress As String, ByVal PPort As String)

        remoteIPAddress = IPAddress.Parse(PIPAddress.Trim)
        ep = New IPEndPoint(remoteIPAddress, CInt(PPort.Trim))
        If tnSocket IsNot Nothing Then tnSocket.Close()
        tnSocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)

        Try
            tnSocket.Connect(ep)
        Catch ex As SocketException

        End Try

    End Sub
    ''' <summary>
    ''' Closes the link. Before any Connect, or once the link is closed, there is nothing to close.
    ''' </summary>
    Public Sub Disconnect()
        If tnSocket IsNot Nothing AndAlso tnSocket.Connected Then tnSocket.Disconnect(False)
    End Sub
    Public Sub Send_old(ByVal Message As String)
        Dim strResp As String = String.Empty
        Dim bytesReceived As Integer = 0
        Dim sendBytes As [Byte]() = Encoding.ASCII.GetBytes(Message & vbCrLf)
        Dim recvBytes As [Byte]() = New [Byte](255) {}

        Try
            If Not tnSocket.Connected Then
                Return
            End If

            tnSocket.Send(sendBytes, sendBytes.Length, SocketFlags.None)

            Do
                bytesReceived = tnSocket.Receive(recvBytes, recvBytes.Length, SocketFlags.None)
                strResp += Encoding.ASCII.GetString(recvBytes, 0, bytesReceived)
            Loop While bytesReceived = recvBytes.Length AndAlso tnSocket.Available > 0

            'Got It ! 
            frmConnection.txtLog.Text = strResp + frmConnection.txtLog.Text

        Catch ex As Exception
            ' No Message is sent to the user, when an error occurs
        End Try

    End Sub
    Public Function Send(ByVal Message As String) As String
        Dim strResp As String = String.Empty
        Dim bytesReceived As Integer = 0
        Dim sendBytes As [Byte]() = Encoding.ASCII.GetBytes(Message & vbCrLf)
        Dim recvBytes As [Byte]() = New [Byte](255) {}
        Dim Response As String

        Try

            tnSocket.Send(sendBytes, sendBytes.Length, SocketFlags.None)

            ' Reads until a Receive returns fewer than 256 bytes or nothing more is waiting. For
            ' example, 300 bytes available at once are read as 256, then 44.
            Do
                bytesReceived = tnSocket.Receive(recvBytes, recvBytes.Length, SocketFlags.None)
                strResp += Encoding.ASCII.GetString(recvBytes, 0, bytesReceived)
            Loop While bytesReceived = recvBytes.Length AndAlso tnSocket.Available > 0

            ' Removes every "Message=" echo, e.g. "VOL" with reply "VOL=12" gives "12".
            Response = strResp.Replace(Message + "=", "")

        Catch ex As Exception
            ' Any failure, including calling before Connect, returns Nothing.
            Response = Nothing
        End Try

        Return Response
    End Function
    Public ReadOnly Property Connected() As Boolean
        Get
            Return tnSocket.Connected
        End Get
    End Property

End Module

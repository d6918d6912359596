' Plain stand-in for the space-flight simulator's text server, which doesn't run here. Usage:
'   Simulator.exe <state file> [port]
' It listens on 127.0.0.1 (port 37777 unless given; 0 takes a free one) and serves one client after
' another. Each line it receives is answered with one line: the request, "=", the value, CRLF. The
' values come from the state file's lines REQUEST=value, matched without regard to case and read
' again for each request; a request the file lacks gets ERR. "ORB:SetTimeAccel:N" answers N and sets
' the answer to "ORB:TimeAccel" to N from then on.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Module Simulator

    Private Const SetTimeAccel As String = "ORB:SetTimeAccel:"
    Private timeAccel As String

    Sub Main(ByVal args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, If(args.Length > 1, CInt(args(1)), 37777))
        listener.Start()
        Console.WriteLine("listening on " & listener.LocalEndpoint.ToString())
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Console.WriteLine("client connected")
                Dim reader As New StreamReader(stream, Text.Encoding.ASCII)
                Dim writer As New StreamWriter(stream, Text.Encoding.ASCII) With {.NewLine = vbCrLf, .AutoFlush = True}
                Try
                    Dim request As String = reader.ReadLine()
                    Do While request IsNot Nothing
                        writer.WriteLine(request & "=" & Answer(request, args(0)))
                        request = reader.ReadLine()
                    Loop
                Catch ex As IOException
                    ' The client dropped the link.
                End Try
            End Using
            Console.WriteLine("client closed")
        Loop
    End Sub

    Function Answer(ByVal request As String, ByVal statePath As String) As String
        If request.StartsWith(SetTimeAccel, StringComparison.OrdinalIgnoreCase) Then
            timeAccel = request.Substring(SetTimeAccel.Length)
            Return timeAccel
        End If
        If timeAccel IsNot Nothing AndAlso String.Equals(request, "ORB:TimeAccel", StringComparison.OrdinalIgnoreCase) Then Return timeAccel

        For Each line As String In File.ReadAllLines(statePath)
            Dim separator As Integer = line.IndexOf("="c)
            If separator >= 0 AndAlso String.Equals(line.Substring(0, separator), request, StringComparison.OrdinalIgnoreCase) Then
                Return line.Substring(separator + 1)
            End If
        Next
        Return "ERR"
    End Function

End Module

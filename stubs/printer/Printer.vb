' Stand-in for the printer (a device, not here): listens on 127.0.0.1 at PORT and answers the
' library's one-line requests. A RefreshStatus request gets the first line of STATUSFILE, read
' anew at each request; an InstallRequest is printed and answered with 1.
' Usage: Printer.exe PORT STATUSFILE
Module Printer

    Function Main(ByVal args() As String) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: Printer.exe PORT STATUSFILE")
            Return 2
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("printer stand-in listening on 127.0.0.1:" & args(0))
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Dim stream As NetworkStream = client.GetStream()
                Dim request As String = New StreamReader(stream).ReadLine()
                Dim reply As String = ""
                If request IsNot Nothing AndAlso request.StartsWith("RefreshStatus;") Then
                    Dim lines() As String = File.ReadAllLines(args(1))
                    If lines.Length > 0 Then reply = lines(0)
                ElseIf request IsNot Nothing AndAlso request.StartsWith("InstallRequest;") Then
                    Console.WriteLine("install request: " & request)
                    reply = "1"
                End If
                Dim writer As New StreamWriter(stream)
                writer.WriteLine(reply)
                writer.Flush()
            End Using
        Loop
    End Function

End Module

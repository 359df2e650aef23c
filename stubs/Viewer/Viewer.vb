' Stand-in for the TV viewer program: it listens where the ComRemote stand-in sends
' and prints each line that it receives, until it is stopped.

Module Viewer

    Sub Main()
        Dim Listener As New TcpListener(IPAddress.Loopback, ComRemote.Remote.Port)
        Listener.Start()
        Do
            Using Client As TcpClient = Listener.AcceptTcpClient(), Reader As New StreamReader(Client.GetStream())
                Dim Line As String = Reader.ReadLine()
                Do While Line IsNot Nothing
                    Console.WriteLine(Line)
                    Line = Reader.ReadLine()
                Loop
            End Using
        Loop
    End Sub
End Module

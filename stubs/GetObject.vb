' Stand-in for Visual Basic's GetObject, which under Mono finds no running COM objects.
' Like the real one with no path, it attaches to a viewer that is already running:
' it throws while nothing listens on the ComRemote stand-in's port.
Friend Module RunningObjects

    Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
        Using New System.Net.Sockets.TcpClient("127.0.0.1", ComRemote.Remote.Port)
        End Using
        Return CreateObject([Class])
    End Function
End Module

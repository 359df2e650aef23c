' Stand-in for the TV viewer's COM server ComRemote.Remote, which can't be had here.
' A device's Send hands "Name: Data" as one line over TCP to the viewer stand-in (stubs/Viewer).

Namespace ComRemote

    Public Interface IRemoteDevice
        Sub Send(ByVal Data As String)
    End Interface

    Public Class Remote

        Public Const Port As Integer = 8520

        Public Function GetDevice(ByVal Name As String) As IRemoteDevice
            Return New Device(Name)
        End Function

        Private Class Device
            Implements IRemoteDevice

            Private ReadOnly Name As String

            Public Sub New(ByVal Name As String)
                Me.Name = Name
            End Sub

            ' Set once the viewer has gone away: like the real server's, this device then stays dead.
            Private Gone As Boolean

            ' A new connection each time, so that a viewer that has gone away makes Send throw at once.
            Public Sub Send(ByVal Data As String) Implements IRemoteDevice.Send
                If Gone Then Throw New InvalidOperationException("The viewer has closed.")
                Try
                    Using Client As New TcpClient("127.0.0.1", Port), Writer As New StreamWriter(Client.GetStream())
                        Writer.WriteLine(Name & ": " & Data)
                    End Using
                Catch
                    Gone = True
                    Throw
                End Try
            End Sub
        End Class
    End Class
End Namespace

Public Class Form1

    Private Remotedevice As ComRemote.IRemoteDevice
    Private Remote As ComRemote.Remote

    Private Function connect() As Boolean
        connect = False
        Try
            ' With no path, GetObject attaches to an instance that is already running. If there is
            ' none it throws, and Remote keeps whatever value it had before.
            Remote = GetObject(, "ComRemote.Remote")
        Catch
            'Not Found!!!
        End Try

        If Remote Is Nothing Then
            MsgBox("Please start DVBViewer first!", MsgBoxStyle.Critical, "Warning")
        Else
            connect = True
            ' "MyComDemo" should be a valid description for a remote device in your user.xml file (see Inisitup.cpp)
            Remotedevice = Remote.GetDevice("MyComDemo")
        End If
    End Function

    Private Sub Send(ByVal Data As String)
        If Remotedevice Is Nothing Then
            ' not connected yet: try! (this allows to start the app before DVBViewer)
            If Not connect() Then Exit Sub
        End If
        ' Note: On Error Resume Next doesn't work with failed COMs.
        ' See Microsoft Article ID 178781 "Error Trapping to Avoid Program Termination"
        Try
            Remotedevice.Send(Data)
        Catch
            ' not valid any more: DVBViewer closed, not initialized yet or any other reason
            Remote = Nothing
            ' Both fields are cleared together, so the next Send reconnects and connect never sees
            ' a stale Remote. The command that failed is dropped, not sent again.
            Remotedevice = Nothing
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Send("Power")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button12.Click
        ' Only buttons whose Tag holds the command text may use this handler. The digit buttons
        ' carry "0" to "9".
        Send(sender.Tag)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Send("Mute")
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Send("Red")
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Send("Green")
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Send("Blue")
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Send("Yellow")
    End Sub
End Class

' Each test drives Form1 as a user does, while a TcpListener plays the running viewer.
Public Class Form1Tests
    Implements IDisposable

    Private Viewer As TcpListener

    Private Sub Listen()
        Viewer = New TcpListener(IPAddress.Loopback, ComRemote.Remote.Port)
        Viewer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Viewer IsNot Nothing Then Viewer.Stop()
    End Sub

    ' The lines that have reached the viewer so far; GetObject's check that it runs sends none.
    Private Function Received() As List(Of String)
        Dim Lines As New List(Of String)
        ' Pending reports only connections already queued, so they are accepted in arrival order;
        ' a connection with no line, like GetObject's check, adds nothing.
        Do While Viewer.Pending()
            Using Client As TcpClient = Viewer.AcceptTcpClient(), Reader As New StreamReader(Client.GetStream())
                Dim Line As String = Reader.ReadLine()
                If Line IsNot Nothing Then Lines.Add(Line)
            End Using
        Loop
        Return Lines
    End Function

    ' Presses the button and returns the caption of the message box that the press opened, if any.
    Private Shared Function Press(ByVal Remote As Form1, ByVal Name As String) As String
        Dim Caption As String = Nothing
        ' The Windows Forms timer ticks on the UI thread while a modal box pumps messages, so it
        ' can close the box that PerformClick would otherwise wait on.
        Using Closer As New Timer With {.Interval = 200}
            AddHandler Closer.Tick, Sub()
                                        For Each Box As Form In Application.OpenForms
                                            ' Any open form other than Remote counts as the box;
                                            ' with none, Caption stays Nothing.
                                            If Box IsNot Remote Then
                                                Caption = Box.Text
                                                Box.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            Closer.Start()
            CType(Remote.Controls(Name), Button).PerformClick()
        End Using
        Return Caption
    End Function

    Private Shared Function Shown() As Form1
        Dim Remote As New Form1
        Remote.Show()
        Return Remote
    End Function

    <Fact>
    Public Sub KeysReachTheViewer()
        Listen()
        Using Remote As Form1 = Shown()
            For Each Name As String In {"Button1", "Button6", "Button12", "Button11", "Button13", "Button14", "Button15", "Button16"}
                Assert.Null(Press(Remote, Name))
            Next
        End Using
        ' For example, Button6 arrives as "5" and Button12 as "0".
        Assert.Equal({"MyComDemo: Power", "MyComDemo: 5", "MyComDemo: 0", "MyComDemo: Mute",
                      "MyComDemo: Red", "MyComDemo: Green", "MyComDemo: Yellow", "MyComDemo: Blue"}, Received())
    End Sub

    <Fact>
    Public Sub NoViewerWarns()
        Using Remote As Form1 = Shown()
            Assert.Equal("Warning", Press(Remote, "Button1"))
        End Using
    End Sub

    <Fact>
    Public Sub ReconnectsAfterTheViewerCloses()
        Using Remote As Form1 = Shown()
            Listen()
            Assert.Null(Press(Remote, "Button1"))
            Assert.Equal({"MyComDemo: Power"}, Received())
            Viewer.Stop()
            ' While nothing listens, this press is expected to open no box, and its line is lost.
            Assert.Null(Press(Remote, "Button11"))
            Listen()
            Assert.Null(Press(Remote, "Button2"))
            Assert.Equal({"MyComDemo: 1"}, Received())
        End Using
    End Sub
End Class

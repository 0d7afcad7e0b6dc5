''' <summary>
''' Checks that Start Socket opens a TCP listener, either on an explicit port or on the driver's
''' default, by connecting a client to it over loopback. StartSocket fills the path, the socket and
''' the explicit-call check box, then returns what H.Answer reports for the message the button
''' shows. A socket that is not a number is refused with -2.
''' </summary>
<Collection("Harness")>
Public Class PathSocketTests
    Inherits HarnessTests

    Public Sub New(ByVal harness As HarnessFixture)
        MyBase.New(harness)
    End Sub

    'Clicks Start Socket with "Use Explicit Call" checked and the socket given, or unchecked where it is Nothing.
    Private Function StartSocket(ByVal socket As String) As String
        Return H.Answer(F.btnStartSocket, Nothing, Sub()
                                                       ' With Use Explicit Call unchecked, the driver picks
                                                       ' its default port and the socket text is not used.
                                                       F.chkUseExplicit.Checked = socket IsNot Nothing
                                                       F.txtPath.Text = IO.Path.GetTempPath()
                                                       F.txtSocket.Text = socket
                                                   End Sub)
    End Function

    <Fact>
    Public Sub StartsAListeningSocketOnThePortGiven()
        ' Port 0 lets the OS pick a free port; the probe is stopped so the driver can bind that
        ' port.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Assert.Equal("LB_StartSocket: 0", StartSocket(port.ToString))
        AssertListens(port)
    End Sub

    <Fact>
    Public Sub StartsTheDriversDefaultSocketWithoutAnExplicitCall()
        Assert.Equal("LB_StartSocket: 0", StartSocket(Nothing))
        AssertListens(5510) 'the stand-in's default port
    End Sub

    Private Shared Sub AssertListens(ByVal port As Integer)
        Using client As New Net.Sockets.TcpClient()
            client.Connect(Net.IPAddress.Loopback, port)
            Assert.True(client.Connected)
        End Using
    End Sub

    <Fact>
    Public Sub RefusesASocketThatIsNotAPortNumber()
        Assert.Equal("LB_StartSocket: Failed (-2)", StartSocket("abc"))
    End Sub

End Class

<Collection("Harness")>
Public Class PathSocketTests
    Inherits HarnessTests

    Public Sub New(ByVal harness As HarnessFixture)
        MyBase.New(harness)
    End Sub

    Private Function StartSocket(ByVal socket As String) As String
        Return H.Answer(F.btnStartSocket, Nothing, Sub()
                                                       F.chkUseExplicit.Checked = True
                                                       F.txtPath.Text = IO.Path.GetTempPath()
                                                       F.txtSocket.Text = socket
                                                   End Sub)
    End Function

    <Fact>
    Public Sub StartsAListeningSocketOnThePortGiven()
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Assert.Equal("LB_StartSocket: 0", StartSocket(port.ToString))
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

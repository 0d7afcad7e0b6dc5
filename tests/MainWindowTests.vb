<Collection("Harness")>
Public Class MainWindowTests

    Private ReadOnly H As HarnessFixture

    Public Sub New(ByVal harness As HarnessFixture)
        H = harness
    End Sub

    <Fact>
    Public Sub StartsWithTitleAndEightTabs()
        Dim tabs As String = H.Ui(Function() H.Form.Text & ": " & String.Join(" | ", H.Form.tabMain.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text)))
        Assert.Equal("Power Meter Test Harness VB.NET: Path & Socket | Index && Address Functions | Init, CW && Pulse Mod | Meas Criteria & Offsets | Limits | Triggering | Ext Avg & Max Hold | Store, Recall & Misc", tabs)
    End Sub

End Class

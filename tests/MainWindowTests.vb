''' <summary>
''' Checks the main form as it opens and the Current Device group that the sensor list fills,
''' driving the form F through the harness H. Tests in the Harness collection run one at a time on
''' one shared form and driver. Each test therefore leaves the controls as the next one expects
''' them, which is why SelectRow turns auto fill back on. The six sensors have indexes and addresses
''' 1 to 6 and serial numbers 500001 to 500006.
''' </summary>
<Collection("Harness")>
Public Class MainWindowTests
    Inherits HarnessTests

    Public Sub New(ByVal harness As HarnessFixture)
        MyBase.New(harness)
    End Sub

    <Fact>
    Public Sub StartsWithTitleAndEightTabs()
        ' Joins the title and every tab caption into one string, so a single assert checks the
        ' title, each caption and the tabs' order.
        Dim tabs As String = H.Ui(Function() F.Text & ": " & String.Join(" | ", F.tabMain.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text)))
        Assert.Equal("Power Meter Test Harness VB.NET: Path & Socket | Index && Address Functions | Init, CW && Pulse Mod | Meas Criteria & Offsets | Limits | Triggering | Ext Avg & Max Hold | Store, Recall & Misc", tabs)
    End Sub

    <Fact>
    Public Sub CountsTheSensors()
        Assert.Equal("6", H.Press(F.btnLB_SensorCount, F.lblLB_SensorCount))
    End Sub

    <Fact>
    Public Sub ListsIndexAddressAndSerialNumberInColumns()
        Dim rows As String() = H.Ui(Function()
                                        F.btnLB_SensorList.PerformClick()
                                        Return F.lstLB_SensorList.Items.Cast(Of String)().ToArray()
                                    End Function)
        ' Each row gives the index, the address and the serial number, padded with spaces into
        ' columns.
        Assert.Equal({"1      1        500001", "2      2        500002", "3      3        500003", "4      4        500004", "5      5        500005", "6      6        500006"}, rows)
    End Sub

    'Selects a row of the sensor list with auto fill checked or not; gives what the Current Device group shows.
    Private Function SelectRow(ByVal row As Integer, ByVal autoFill As Boolean) As String
        Return H.Ui(Function()
                        F.btnLB_SensorList.PerformClick()
                        ' Clear runs first so that a row chosen without auto fill shows the empty
                        ' group rather than the previous fill.
                        F.btnClear.PerformClick()
                        F.chkAutoFill.Checked = autoFill
                        F.lstLB_SensorList.SelectedIndex = row
                        ' Auto fill is turned back on after the selection, as the other tests
                        ' expect it checked.
                        F.chkAutoFill.Checked = True
                        ' Gives the serial, index, address, model and comma-joined options; with
                        ' no options the string ends in a space, as in "PS-6G-CW ".
                        Return String.Join(" ", F.txtSerNo.Text, F.udIndex.Value, F.udAddress.Value, F.lblCurrMN.Text, String.Join(",", F.lstOptions.Items.Cast(Of String)()))
                    End Function)
    End Function

    <Fact>
    Public Sub SelectingARowFillsTheCurrentDeviceOnlyWithAutoFill()
        Assert.Equal("500001 1 1 PS-6G PULSE,BURST", SelectRow(0, True))
        Assert.Equal("500003 3 3 PS-6G-CW ", SelectRow(2, True))
        ' Without auto fill nothing is filled: the group keeps a blank serial, -1 for index and
        ' address, and - for the model.
        Assert.Equal(" -1 -1 - ", SelectRow(1, False))
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheCurrentDevice()
        SelectRow(1, True)
        Dim group As String = H.Ui(Function()
                                       F.btnClear.PerformClick()
                                       Return String.Join(" ", F.txtSerNo.Text, F.udIndex.Value, F.udAddress.Value, F.lblCurrMN.Text, F.lstOptions.Items.Count)
                                   End Function)
        Assert.Equal(" -1 -1 - 0", group)
    End Sub

End Class

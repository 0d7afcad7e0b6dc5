''' <summary>
''' Drives the initialize, measure and setting buttons and checks what the labels show. In the
''' tests' sensors file, sensor 1 reads -10 dBm and sensors 4 to 6 read -20, -21 and -22. Sensors 4
''' to 6 start uninitialized, so each initialize path can be shown to enable measuring. MeasureCW
''' and SetUnits wrap the address-and-press steps. Each test that changes a sensor's units sets them
''' back to DBM afterwards, because all tests share one driver state.
''' </summary>
<Collection("Harness")>
Public Class InitCWTests
    Inherits HarnessTests

    Public Sub New(ByVal harness As HarnessFixture)
        MyBase.New(harness)
    End Sub

    Private Function MeasureCW(ByVal addr As Integer) As String
        Return H.Press(F.btnLB_MeasureCW, F.lblLB_MeasureCW, Sub() F.udAddress.Value = addr)
    End Function

    Private Sub SetUnits(ByVal addr As Integer, ByVal units As MEAS_UNITS)
        H.Press(F.btnLB_SetMeasurementPowerUnits, F.lblLB_SetMeasurementPowerUnits, Sub()
                                                                                          F.udAddress.Value = addr
                                                                                          ' SelectedIndex takes the enum's Integer, so the
                                                                                          ' combo's items must follow MEAS_UNITS order; for
                                                                                          ' example, W is 6 and selects the seventh item.
                                                                                          F.cboLB_SetMeasurementPowerUnits.SelectedIndex = units
                                                                                      End Sub)
    End Sub

    <Fact>
    Public Sub MeasuresASensorOnlyOnceInitializedBySerialNumberIndexOrAddress()
        ' Sensor 4 is attached but not yet initialized, so the driver returns -3. Initializing it
        ' by serial 500004 then lets it read -20.
        Assert.Equal("Failed (-3)", MeasureCW(4))
        Assert.Equal("0", H.Press(F.btnLB_InitializeSensor_SN, F.lblLB_InitializeSensor_SN, Sub() F.txtSerNo.Text = "500004"))
        Assert.Equal("-20", MeasureCW(4))
        Assert.Equal("Failed (-3)", MeasureCW(5))
        Assert.Equal("0", H.Press(F.btnLB_InitializeSensor_Idx, F.lblLB_InitializeSensor_Idx, Sub() F.udIndex.Value = 5))
        Assert.Equal("-21", MeasureCW(5))
        Assert.Equal("Failed (-3)", MeasureCW(6))
        Assert.Equal("0", H.Press(F.btnLB_InitializeSensor_Addr, F.lblLB_InitializeSensor_Addr, Sub() F.udAddress.Value = 6))
        Assert.Equal("-22", MeasureCW(6))
        ' Address 9 has no sensor, so initializing there fails with -1, not the -3 of an
        ' uninitialized sensor.
        Assert.Equal("Failed (-1)", H.Press(F.btnLB_InitializeSensor_Addr, F.lblLB_InitializeSensor_Addr, Sub() F.udAddress.Value = 9))
    End Sub

    <Fact>
    Public Sub MeasuresCWInTheUnitsSet()
        H.Press(F.btnLB_InitializeSensor_Addr, F.lblLB_InitializeSensor_Addr, Sub() F.udAddress.Value = 1)
        SetUnits(1, MEAS_UNITS.DBM)
        Assert.Equal("-10", MeasureCW(1))
        SetUnits(1, MEAS_UNITS.W)
        ' -10 dBm is 10^(-10/10) mW = 0.1 mW, which is 0.0001 W.
        Assert.Equal("0.0001", MeasureCW(1))
        SetUnits(1, MEAS_UNITS.DBM)
    End Sub

    <Fact>
    Public Sub MeasuresPulsePeakAverageAndDutyCycle()
        H.Press(F.btnLB_InitializeSensor_Addr, F.lblLB_InitializeSensor_Addr, Sub() F.udAddress.Value = 1)
        ' Sensor 1 gives the same -10 for pulse, peak and average with a 100 % duty cycle; the
        ' four lines are joined by CR LF.
        Assert.Equal("Pulse: -10" & vbCrLf & "Peak: -10" & vbCrLf & "Average: -10" & vbCrLf & "Duty Cycle: 100 %", H.Press(F.btnLB_MeasurePulse, F.lblLB_MeasurePulse))
    End Sub

    'With "Cont" checked, each timer keeps measuring (a change of units shows in the next reading) until it is unchecked.
    <Fact>
    Public Sub ContKeepsMeasuringUntilUnchecked()
        H.Press(F.btnLB_InitializeSensor_Addr, F.lblLB_InitializeSensor_Addr, Sub() F.udAddress.Value = 1)
        SetUnits(1, MEAS_UNITS.DBM)
        ' Checking the Cont boxes before pressing leaves the timers running. The 700 ms sleep lets
        ' a tick run after the switch to DBW, and -10 dBm is -10 - 30 = -40 dBW.
        H.Press(F.btnLB_MeasureCW, F.lblLB_MeasureCW, Sub() F.cbLB_MeasureCW.Checked = True)
        H.Press(F.btnLB_MeasurePulse, F.lblLB_MeasurePulse, Sub() F.cbLB_MeasurePulse.Checked = True)
        SetUnits(1, MEAS_UNITS.DBW)
        Thread.Sleep(700)
        Assert.Equal("-40", H.Ui(Function() F.lblLB_MeasureCW.Text))
        Assert.StartsWith("Pulse: -40", H.Ui(Function() F.lblLB_MeasurePulse.Text))
        H.Ui(Sub()
                 F.cbLB_MeasureCW.Checked = False
                 F.cbLB_MeasurePulse.Checked = False
             End Sub)
        ' This sleep lets any tick already queued finish before the units go back to DBM. The
        ' labels must then stay at -40, which shows that no tick ran afterwards.
        Thread.Sleep(400)
        SetUnits(1, MEAS_UNITS.DBM)
        Thread.Sleep(700)
        Assert.Equal("-40", H.Ui(Function() F.lblLB_MeasureCW.Text))
        Assert.StartsWith("Pulse: -40", H.Ui(Function() F.lblLB_MeasurePulse.Text))
        Assert.False(H.Ui(Function() F.tmrCW.Enabled Or F.tmrPulse.Enabled))
    End Sub

    <Fact>
    Public Sub MeasuresABurstAndNeedsTheTriggerInForAnExternalTrigger()
        H.Press(F.btnLB_InitializeSensor_Addr, F.lblLB_InitializeSensor_Addr, Sub() F.udAddress.Value = 1)
        Dim burst As Func(Of String) = Function() String.Join(" ", F.lblBurstPeak.Text, F.lblBurstAvg.Text, F.lblBurstMin.Text)
        ' With the external trigger unchecked, the burst reads -10 for peak, average and minimum.
        ' When it is checked, the driver's -4 fills all three labels.
        H.Press(F.Button1, F.lblBurstPeak, Sub() F.chkBurstTrigExt.Checked = False)
        Assert.Equal("-10 -10 -10", H.Ui(burst))
        H.Press(F.Button1, F.lblBurstPeak, Sub() F.chkBurstTrigExt.Checked = True)
        Assert.Equal("Failed (-4) Failed (-4) Failed (-4)", H.Ui(burst))
    End Sub

    <Fact>
    Public Sub ReadsBackTheFrequencySetAndRefusesAnEmptyOne()
        Assert.Equal("0", H.Press(F.btnLB_SetFrequency, F.lblLB_SetFrequency, Sub()
                                                                                   F.udAddress.Value = 2
                                                                                   F.txtLB_SetFrequency.Text = "2.5e9"
                                                                               End Sub))
        ' An empty frequency is refused with -2, and the following get shows that 2.5e9 was kept.
        Assert.Equal("Failed (-2)", H.Press(F.btnLB_SetFrequency, F.lblLB_SetFrequency, Sub() F.txtLB_SetFrequency.Text = ""))
        Assert.Equal("0", H.Press(F.btnLB_GetFrequency, F.lblLB_GetFrequency))
        ' The read-back Double is printed without an exponent, so 2.5e9 becomes 2500000000.
        Assert.Equal("2500000000", H.Ui(Function() F.txtLB_GetFrequency.Text))
    End Sub

    <Fact>
    Public Sub ReadsBackTheAveragesSet()
        Assert.Equal("0", H.Press(F.btnLB_SetAverages, F.lblLB_SetAverages, Sub()
                                                                                 F.udAddress.Value = 2
                                                                                 F.txtLB_SetAverages.Text = "16"
                                                                             End Sub))
        Assert.Equal("0", H.Press(F.btnLB_GetAverages, F.lblLB_GetAverages))
        Assert.Equal("16", H.Ui(Function() F.txtLB_GetAverages.Text))
    End Sub

    <Fact>
    Public Sub ReadsBackThePowerUnitsByTheirName()
        SetUnits(2, MEAS_UNITS.W)
        Assert.Equal("0", H.Ui(Function() F.lblLB_SetMeasurementPowerUnits.Text))
        ' The label shows both the enum name and its Integer.
        Assert.Equal("W = 6", H.Press(F.btnLB_GetMeasurementPowerUnits, F.lblLB_GetMeasurementPowerUnits))
        SetUnits(2, MEAS_UNITS.DBM)
    End Sub

End Class

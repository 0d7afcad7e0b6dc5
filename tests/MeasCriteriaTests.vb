''' <summary>
''' Checks the measurement criteria and offset settings: each one is set on a sensor address, read
''' back and, where it changes a reading, checked against a CW measurement. SetState and SetValue
''' put the address and the value into the form and press the Set button, returning the result
''' label, where "0" means success and "Failed (n)" a refusal. Sensor 1 reads -10 dBm with no
''' correction, and every expected reading below is derived from that. Because all tests share one
''' form and driver, a test that turns a correction on turns it off again before it ends.
''' </summary>
<Collection("Harness")>
Public Class MeasCriteriaTests
    Inherits HarnessTests

    Public Sub New(ByVal harness As HarnessFixture)
        MyBase.New(harness)
    End Sub

    'Sets a setting through its combo (the item's index) on the sensor at the address; gives the Set's answer.
    Private Function SetState(ByVal addr As Integer, ByVal button As Button, ByVal combo As ComboBox, ByVal result As Label, ByVal item As Integer) As String
        Return H.Press(button, result, Sub()
                                           F.udAddress.Value = addr
                                           ' The item is an enum value used as the index, so the
                                           ' combo's items must follow the enum's order; -1 leaves
                                           ' no item chosen.
                                           combo.SelectedIndex = item
                                       End Sub)
    End Function

    Private Function SetValue(ByVal addr As Integer, ByVal button As Button, ByVal input As NumericUpDown, ByVal result As Label, ByVal value As Decimal) As String
        Return H.Press(button, result, Sub()
                                           F.udAddress.Value = addr
                                           input.Value = value
                                       End Sub)
    End Function

    'Initializes sensor 1 and measures CW in the units given.
    Private Function MeasureCW(ByVal units As MEAS_UNITS) As String
        H.Press(F.btnLB_InitializeSensor_Addr, F.lblLB_InitializeSensor_Addr, Sub() F.udAddress.Value = 1)
        ' The units enum's value doubles as the combo index here.
        SetState(1, F.btnLB_SetMeasurementPowerUnits, F.cboLB_SetMeasurementPowerUnits, F.lblLB_SetMeasurementPowerUnits, units)
        Return H.Press(F.btnLB_MeasureCW, F.lblLB_MeasureCW)
    End Function

    <Fact>
    Public Sub SeventyFiveOhmsReadsBackAndChangesTheVoltage()
        ' -10 dBm is 0.1 mW, and across 50 Ω that gives sqrt(0.0001 W × 50 Ω) = 0.0707107 V.
        Assert.Equal("0.0707107", MeasureCW(MEAS_UNITS.V))
        Assert.Equal("0", SetState(1, F.btnLB_Set75OhmsEnabled, F.cboLB_Set75OhmsEnabled, F.lblLB_Set75OhmsEnabled, STATE.ST_ON))
        Assert.Equal("ST_ON", H.Press(F.btnLB_Get75OhmsEnabled, F.lblLB_Get75OhmsEnabled))
        ' With 75 Ω the same power gives sqrt(0.0001 × 75) = 0.0866025 V.
        Assert.Equal("0.0866025", MeasureCW(MEAS_UNITS.V))
        ' Turns 75 Ω off and measures once in dBm, so later tests find sensor 1 as it was.
        SetState(1, F.btnLB_Set75OhmsEnabled, F.cboLB_Set75OhmsEnabled, F.lblLB_Set75OhmsEnabled, STATE.ST_OFF)
        MeasureCW(MEAS_UNITS.DBM)
    End Sub

    <Fact>
    Public Sub ResponseEnabledReadsBack()
        Assert.Equal("0", SetState(2, F.btnLB_SetResponseEnabled, F.cboLB_SetResponseEnabled, F.lblLB_SetResponseEnabled, STATE.ST_ON))
        Assert.Equal("ST_ON", H.Press(F.btnLB_GetResponseEnabled, F.lblLB_GetResponseEnabled))
    End Sub

    'The table is edited in an InputBox: OK sets it, Cancel keeps it; enabled, it corrects a reading, linear between points.
    <Fact>
    Public Sub ResponseTableIsEditedAndCorrectsTheReading()
        ' 2 GHz lies midway between the two points of the table set below.
        H.Press(F.btnLB_SetFrequency, F.lblLB_SetFrequency, Sub()
                                                                F.udAddress.Value = 1
                                                                F.txtLB_SetFrequency.Text = "2e9"
                                                            End Sub)
        ' The box first shows an empty table; OK with two points, each written "frequency, value"
        ' and separated by a semicolon, sets it.
        Assert.Equal("", H.Answer(F.btnLB_SetResponse, "1000000000, 1; 3000000000, 3"))
        Assert.Equal("0", H.Ui(Function() F.lblLB_SetResponse.Text))
        ' Answering Nothing cancels, and the box shows the table as OK set it.
        Assert.Equal("1000000000, 1; 3000000000, 3", H.Answer(F.btnLB_SetResponse, Nothing))
        Assert.Equal("0", H.Ui(Function() F.lblLB_SetResponse.Text))
        SetState(1, F.btnLB_SetResponseEnabled, F.cboLB_SetResponseEnabled, F.lblLB_SetResponseEnabled, STATE.ST_ON)
        ' Linear between 1 dB at 1 GHz and 3 dB at 3 GHz gives 2 dB at 2 GHz, and -10 + 2 = -8.
        Assert.Equal("-8", MeasureCW(MEAS_UNITS.DBM))
        SetState(1, F.btnLB_SetResponseEnabled, F.cboLB_SetResponseEnabled, F.lblLB_SetResponseEnabled, STATE.ST_OFF)
        'In a culture that writes a decimal comma, the box still shows the table as OK reads it back.
        H.InCulture("de-DE", Sub()
                                 ' The value is typed with a decimal point even under de-DE.
                                 H.Answer(F.btnLB_SetResponse, "1000000000, 0.5")
                                 Assert.Equal("1000000000, 0.5", H.Answer(F.btnLB_SetResponse, Nothing))
                             End Sub)
    End Sub

    <Fact>
    Public Sub PulseReferenceIsEditedAndRefusedOutOfOrder()
        ' The box shows the default 10, 50, 90 before OK sets 20, 50, 80 on sensor 2.
        Assert.Equal("10, 50, 90", H.Answer(F.btnLB_SetPulseReference, "20, 50, 80", Sub() F.udAddress.Value = 2))
        Assert.Equal("0", H.Ui(Function() F.lblLB_SetPulseReference.Text))
        ' In 60, 50, 80 the first value exceeds the second, so the Set fails with -2 and the box
        ' next shows 20, 50, 80 still.
        Assert.Equal("20, 50, 80", H.Answer(F.btnLB_SetPulseReference, "60, 50, 80"))
        Assert.Equal("Failed (-2)", H.Ui(Function() F.lblLB_SetPulseReference.Text))
        Assert.Equal("20, 50, 80", H.Answer(F.btnLB_SetPulseReference, Nothing))
        H.InCulture("de-DE", Sub()
                                 H.Answer(F.btnLB_SetPulseReference, "12.5, 50, 87.5")
                                 Assert.Equal("12.5, 50, 87.5", H.Answer(F.btnLB_SetPulseReference, Nothing))
                             End Sub)
    End Sub

    <Fact>
    Public Sub CWReferenceReadsBackAndIsTheZeroOfDBREL()
        Assert.Equal("0", SetValue(1, F.btnLB_SetCWReference, F.udLB_SetCWReference, F.lblLB_SetCWReference, 5.5D))
        Assert.Equal("5.5", H.Press(F.btnLB_GetCWReference, F.lblLB_GetCWReference))
        ' The reference of 5.5 becomes the zero of DBREL: -10 - 5.5 = -15.5.
        Assert.Equal("-15.5", MeasureCW(MEAS_UNITS.DBREL))
        ' Sets sensor 1 back to dBm for the tests that follow.
        MeasureCW(MEAS_UNITS.DBM)
    End Sub

    <Fact>
    Public Sub OffsetReadsBackAndIsAddedWhileEnabled()
        Assert.Equal("0", SetValue(1, F.btnLB_SetOffset, F.udLB_SetOffset, F.lblLB_SetOffset, 3.5D))
        Assert.Equal("3.5", H.Press(F.btnLB_GetOffset, F.lblLB_GetOffset))
        ' The offset is stored but not yet enabled, so the reading stays -10.
        Assert.Equal("-10", MeasureCW(MEAS_UNITS.DBM))
        Assert.Equal("0", SetState(1, F.btnLB_SetOffsetEnabled, F.cboLB_SetOffsetEnabled, F.lblLB_SetOffsetEnabled, STATE.ST_ON))
        Assert.Equal("ST_ON", H.Press(F.btnLB_GetOffsetEnabled, F.lblLB_GetOffsetEnabled))
        ' Once enabled, the offset is added: -10 + 3.5 = -6.5.
        Assert.Equal("-6.5", MeasureCW(MEAS_UNITS.DBM))
        SetState(1, F.btnLB_SetOffsetEnabled, F.cboLB_SetOffsetEnabled, F.lblLB_SetOffsetEnabled, STATE.ST_OFF)
    End Sub

    <Fact>
    Public Sub DutyCycleReadsBackAndRaisesThePulsePowerWhileEnabled()
        Assert.Equal("0", SetValue(1, F.btnSetDutyCyclePerCent, F.udSetDutyCyclePerCent, F.lblSetDutyCyclePerCent, 25D))
        Assert.Equal("25", H.Press(F.btnGetDutyCyclePerCent, F.lblGetDutyCyclePerCent))
        Assert.Equal("0", SetState(1, F.btnSetDutyCycleEnabled, F.cboSetDutyCycleEnabled, F.lblSetDutyCycleEnabled, STATE.ST_ON))
        Assert.Equal("ST_ON", H.Press(F.btnGetDutyCycleEnabled, F.lblGetDutyCycleEnabled))
        MeasureCW(MEAS_UNITS.DBM)
        ' At a 25 % duty cycle the pulse power is the average raised by 10·log10(1/0.25) ≈ 6.0206
        ' dB, so -10 + 6.0206 = -3.9794; peak and average stay -10.
        Assert.Equal("Pulse: -3.9794" & vbCrLf & "Peak: -10" & vbCrLf & "Average: -10" & vbCrLf & "Duty Cycle: 25 %", H.Press(F.btnLB_MeasurePulse, F.lblLB_MeasurePulse))
        SetState(1, F.btnSetDutyCycleEnabled, F.cboSetDutyCycleEnabled, F.lblSetDutyCycleEnabled, STATE.ST_OFF)
    End Sub

    <Fact>
    Public Sub PulseCriteriaReadsBack()
        Assert.Equal("0", SetValue(2, F.btnLB_SetPulseCriteria, F.udLB_SetPulseCriteria, F.lblLB_SetPulseCriteria, 2.5D))
        Assert.Equal("2.5", H.Press(F.btnLB_GetPulseCriteria, F.lblLB_GetPulseCriteria))
    End Sub

    <Fact>
    Public Sub AutoPulseEnabledReadsBack()
        Assert.Equal("0", SetState(2, F.btnSetAutoPulseEnabled, F.cboSetAutoPulseEnabled, F.lblSetAutoPulseEnabled, STATE.ST_ON))
        Assert.Equal("ST_ON", H.Press(F.btnGetAutoPulseEnabled, F.lblGetAutoPulseEnabled))
    End Sub

    'A Set with no item chosen passes -1, which the driver refuses; the setting stays.
    <Fact>
    Public Sub AntiAliasingReadsBackAndNoItemChosenIsRefused()
        Assert.Equal("0", SetState(2, F.btnLB_SetAntiAliasing, F.cboLB_SetAntiAliasing, F.lblLB_SetAntiAliasing, STATE.ST_ON))
        Assert.Equal("ST_ON", H.Press(F.btnLB_GetAntiAliasing, F.lblLB_GetAntiAliasing))
        Assert.Equal("Failed (-2)", SetState(2, F.btnLB_SetAntiAliasing, F.cboLB_SetAntiAliasing, F.lblLB_SetAntiAliasing, -1))
        Assert.Equal("ST_ON", H.Press(F.btnLB_GetAntiAliasing, F.lblLB_GetAntiAliasing))
    End Sub

End Class

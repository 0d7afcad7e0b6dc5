''' <summary>
''' Exercises the limit and TTL trigger buttons. Settings written through each Set button are read
''' back through its Get button, and measurements on sensor 1 are judged against the limits in
''' force. SetLimitState, SetSingle and SetDouble put the address, values and rule into the form and
''' press. They pass each enum's Integer as a combo box index, so the combo items must follow the
''' enums' order. Set and Get presses share the address box. The pass/fail test turns limits and
''' check boxes off at the end, because the driver and form are shared across the collection.
''' </summary>
<Collection("Harness")>
Public Class LimitsTriggeringTests
    Inherits HarnessTests

    Public Sub New(ByVal harness As HarnessFixture)
        MyBase.New(harness)
    End Sub

    Private Function SetLimitState(ByVal addr As Integer, ByVal state As LIMIT_STATE) As String
        Return H.Press(F.btnLB_SetLimitEnabled, F.lblLB_SetLimitEnabled_Rslt, Sub()
                                                                                  F.udAddress.Value = addr
                                                                                  F.cboLB_SetLimitEnabled_State.SelectedIndex = state
                                                                              End Sub)
    End Function

    ''' <summary>
    ''' Limits are Decimal because a NumericUpDown's Value is Decimal. A value such as -5.25 must
    ''' fit the control's range and decimal places to read back exactly.
    ''' </summary>
    Private Function SetSingle(ByVal addr As Integer, ByVal limit As Decimal, ByVal rule As SINGLE_SIDED_RULE) As String
        Return H.Press(F.btnSetSingleSidedLimit, F.lblSetSingleSidedLimit, Sub()
                                                                               F.udAddress.Value = addr
                                                                               F.udSetSingleSidedLimit.Value = limit
                                                                               F.cboSetSingleSidedLimit_Rule.SelectedIndex = rule
                                                                           End Sub)
    End Function

    Private Function SetDouble(ByVal addr As Integer, ByVal lower As Decimal, ByVal upper As Decimal, ByVal rule As DOUBLE_SIDED_RULE) As String
        Return H.Press(F.btnSetDoubleSidedLimit, F.lblLB_SetDoubleSidedLimit, Sub()
                                                                                  F.udAddress.Value = addr
                                                                                  F.udLB_SetDoubleSidedLimit_Lower.Value = lower
                                                                                  F.udLB_SetDoubleSidedLimit_Upper.Value = upper
                                                                                  F.cboLB_SetDoubleSidedLimit_Rule.SelectedIndex = rule
                                                                              End Sub)
    End Function

    <Fact>
    Public Sub LimitStateReadsBackByName()
        Assert.Equal("0", SetLimitState(2, LIMIT_STATE.DOUBLE_SIDED))
        Assert.Equal("DOUBLE_SIDED", H.Press(F.btnLB_GetLimitEnabled, F.lblLB_GetLimitEnabled_State))
        ' The Get press fills two labels: the state name, and the result code read here.
        Assert.Equal("0", H.Ui(Function() F.lblLB_GetLimitEnabled_Rslt.Text))
    End Sub

    <Fact>
    Public Sub SingleSidedLimitReadsBackWithItsRule()
        Assert.Equal("0", SetSingle(2, -5.25D, SINGLE_SIDED_RULE.PASS_GTE))
        ' The limit and its rule share one label, separated by a space.
        Assert.Equal("-5.25 PASS_GTE", H.Press(F.btnLB_GetSingleSidedLimit, F.lblGetSingleSidedLimit))
    End Sub

    <Fact>
    Public Sub DoubleSidedLimitReadsBackAndRefusesALowerAboveTheUpper()
        Assert.Equal("0", SetDouble(2, -20, 0, DOUBLE_SIDED_RULE.OUTSIDE_INC))
        Assert.Equal("-20 to 0" & vbCrLf & "OUTSIDE_INC", H.Press(F.btnGetDoubleSidedLimit, F.lblGetDoubleSidedLimit))
        Assert.Equal("0", H.Ui(Function() F.lblGetDoubleSidedLimit_Rslt.Text))
        ' A lower bound of 5 above an upper bound of 0 is refused with -2. The read-back that
        ' follows still shows -20 to 0, so the stored limits were kept.
        Assert.Equal("Failed (-2)", SetDouble(2, 5, 0, DOUBLE_SIDED_RULE.OUTSIDE_INC))
        Assert.Equal("-20 to 0" & vbCrLf & "OUTSIDE_INC", H.Press(F.btnGetDoubleSidedLimit, F.lblGetDoubleSidedLimit))
    End Sub

    'Sensor 1 reads -10 dBm: judged at the limits' edges, inside and outside them.
    <Fact>
    Public Sub PassFailFollowsTheLimitsInForce()
        H.Press(F.btnLB_InitializeSensor_Addr, F.lblLB_InitializeSensor_Addr, Sub() F.udAddress.Value = 1)
        ' cw checks ckCWPF again on every call. The label then shows the verdict after the
        ' reading, two spaces apart.
        Dim cw As Func(Of String) = Function() H.Press(F.btnLB_MeasureCW, F.lblLB_MeasureCW, Sub() F.ckCWPF.Checked = True)
        SetLimitState(1, LIMIT_STATE.LIMITS_OFF)
        Assert.Equal("-10  Pass", cw())
        SetLimitState(1, LIMIT_STATE.SINGLE_SIDED)
        ' With -10 against a limit of -10, PASS_LT needs strictly less and fails, while PASS_LTE
        ' includes equality and passes.
        SetSingle(1, -10, SINGLE_SIDED_RULE.PASS_LT)
        Assert.Equal("-10  Fail", cw())
        SetSingle(1, -10, SINGLE_SIDED_RULE.PASS_LTE)
        Assert.Equal("-10  Pass", cw())
        SetLimitState(1, LIMIT_STATE.DOUBLE_SIDED)
        ' BETWEEN_EXC excludes the bound -10, so -10 fails; BETWEEN_INC includes it and passes.
        SetDouble(1, -10, 0, DOUBLE_SIDED_RULE.BETWEEN_EXC)
        Assert.Equal("-10  Fail", cw())
        SetDouble(1, -10, 0, DOUBLE_SIDED_RULE.BETWEEN_INC)
        Assert.Equal("-10  Pass", cw())
        ' -10 lies inside -20..-5, so OUTSIDE_EXC fails. Against -20..-10 the reading sits on the
        ' upper bound, which OUTSIDE_INC counts as outside and OUTSIDE_EXC does not.
        SetDouble(1, -20, -5, DOUBLE_SIDED_RULE.OUTSIDE_EXC)
        Assert.Equal("-10  Fail", cw())
        SetDouble(1, -20, -10, DOUBLE_SIDED_RULE.OUTSIDE_INC)
        Assert.Equal("-10  Pass", cw())
        ' The pulse measurement is judged by the same limits, and only its first line carries the
        ' verdict.
        Assert.StartsWith("Pulse: -10  Pass" & vbCrLf, H.Press(F.btnLB_MeasurePulse, F.lblLB_MeasurePulse, Sub() F.ckPulsePF.Checked = True))
        SetDouble(1, -20, -10, DOUBLE_SIDED_RULE.OUTSIDE_EXC)
        Assert.StartsWith("Pulse: -10  Fail" & vbCrLf, H.Press(F.btnLB_MeasurePulse, F.lblLB_MeasurePulse))
        ' Limits off and both boxes cleared, so other tests on sensor 1 get plain readings.
        SetLimitState(1, LIMIT_STATE.LIMITS_OFF)
        H.Ui(Sub()
                 F.ckCWPF.Checked = False
                 F.ckPulsePF.Checked = False
             End Sub)
    End Sub

    <Fact>
    Public Sub TTLTriggerInTimeOutReadsBack()
        Assert.Equal("0", H.Press(F.btnSetTTLTriggerInTimeOut, F.lblSetTTLTriggerInTimeOut, Sub()
                                                                                                   F.udAddress.Value = 2
                                                                                                   F.udSetTTLTriggerInTimeOut.Value = 2500
                                                                                               End Sub))
        Assert.Equal("2500", H.Press(F.btnGetTTLTriggerInTimeOut, F.lblGetTTLTriggerInTimeOut))
    End Sub

    'Enabled, the trigger in lets a burst with External Trigger measure.
    <Fact>
    Public Sub TTLTriggerInEnabledReadsBackAndTriggersTheBurst()
        H.Press(F.btnLB_InitializeSensor_Addr, F.lblLB_InitializeSensor_Addr, Sub() F.udAddress.Value = 2)
        ' Before sensor 2's trigger input is turned on, an external-trigger burst gives -4. After
        ' enabling it, the next burst's average label shows 0 instead of the failure.
        Assert.Equal("Failed (-4)", H.Press(F.Button1, F.lblBurstAvg, Sub() F.chkBurstTrigExt.Checked = True))
        Assert.Equal("0", H.Press(F.btnSetTTLTriggerInEnabled, F.lblSetTTLTriggerInEnabled, Sub() F.cboSetTTLTriggerInEnabled.SelectedIndex = STATE.ST_ON))
        Assert.Equal("ST_ON", H.Press(F.btnGetTTLTriggerInEnabled, F.lblGetTTLTriggerInEnabled))
        Assert.Equal("0", H.Press(F.Button1, F.lblBurstAvg))
    End Sub

    <Fact>
    Public Sub TTLTriggerInvertedAndOutSettingsReadBack()
        ' Only the address is set up front; every later Set and Get press reuses it.
        H.Ui(Sub() F.udAddress.Value = 2)
        Assert.Equal("0", H.Press(F.btnSetTTLTriggerInInverted, F.lblSetTTLTriggerInInverted, Sub() F.cboSetTTLTriggerInInverted.SelectedIndex = STATE.ST_ON))
        Assert.Equal("ST_ON", H.Press(F.btnGetTTLTriggerInInverted, F.lblGetTTLTriggerInInverted))
        Assert.Equal("0", H.Press(F.btnSetTTLTriggerOutEnabled, F.lblSetTTLTriggerOutEnabled, Sub() F.cboSetTTLTriggerOutEnabled.SelectedIndex = STATE.ST_ON))
        Assert.Equal("ST_ON", H.Press(F.btnGetTTLTriggerOutEnabled, F.lblGetTTLTriggerOutEnabled))
        Assert.Equal("0", H.Press(F.btnSetTTLTriggerOutInverted, F.lblSetTTLTriggerOutInverted, Sub() F.cboSetTTLTriggerOutInverted.SelectedIndex = STATE.ST_ON))
        Assert.Equal("ST_ON", H.Press(F.btnGetTTLTriggerOutInverted, F.lblGetTTLTriggerOutInverted))
    End Sub

End Class

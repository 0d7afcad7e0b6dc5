''' <summary>
''' Checks extended averaging, max hold and the in-use query, along with the ways a sensor's state
''' is kept and restored: numbered registers, resets and an INI file. Most presses act on sensor 2;
''' SetOffset and Registers set the address and a value before pressing, and H.Press returns the
''' result label, "0" on success or "Failed (n)". A control keeps its value after a press, so a
''' press that sets no address acts on the address set last. The INI test changes the C locale of
''' the whole process and restores it in a Finally, so a failure there does not leave later tests in
''' that locale.
''' </summary>
<Collection("Harness")>
Public Class StoreRecallTests
    Inherits HarnessTests

    Public Sub New(ByVal harness As HarnessFixture)
        MyBase.New(harness)
    End Sub

    'The C library's locale of the process, which a host may set to one that writes a decimal comma.
    Private Declare Function setlocale Lib "libc.so.6" (ByVal category As Integer, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal locale As String) As IntPtr
    ''' <summary>
    ''' LC_NUMERIC's value in glibc; this category sets the decimal separator that the C library's
    ''' formatting and parsing use.
    ''' </summary>
    Private Const LC_NUMERIC As Integer = 1

    Private Function SetOffset(ByVal offset As Decimal) As String
        Return H.Press(F.btnLB_SetOffset, F.lblLB_SetOffset, Sub()
                                                                 F.udAddress.Value = 2
                                                                 F.udLB_SetOffset.Value = offset
                                                             End Sub)
    End Function

    Private Function Registers(ByVal button As Button, ByVal result As Label, ByVal register As NumericUpDown, ByVal reg As Integer) As String
        Return H.Press(button, result, Sub()
                                           F.udAddress.Value = 2
                                           register.Value = reg
                                       End Sub)
    End Function

    <Fact>
    Public Sub ExtendedAveragingReadsBackAndResets()
        Assert.Equal("0", H.Press(F.btnLB_SetExtendedAveraging, F.lblLB_SetExtendedAveraging, Sub()
                                                                                                   F.udAddress.Value = 2
                                                                                                   F.udLB_SetExtendedAveraging.Value = 64
                                                                                               End Sub))
        Assert.Equal("64", H.Press(F.btnLB_GetExtendedAveraging, F.lblLB_GetExtendedAveraging))
        Assert.Equal("0", H.Press(F.btnLB_SetExtendedAveragingEnabled, F.lblLB_SetExtendedAveragingEnabled, Sub() F.cboLB_SetExtendedAveragingEnabled.SelectedIndex = STATE.ST_ON))
        Assert.Equal("ST_ON", H.Press(F.btnLB_GetExtendedAveragingEnabled, F.lblLB_GetExtendedAveragingEnabled))
        ' A press with no setup acts on sensor 2, the address still left in the form.
        Assert.Equal("0", H.Press(F.btnLB_ResetExtendedAveraging, F.lblLB_ResetExtendedAveraging))
        ' No sensor sits at address 42, so the reset fails with -1.
        Assert.Equal("Failed (-1)", H.Press(F.btnLB_ResetExtendedAveraging, F.lblLB_ResetExtendedAveraging, Sub() F.udAddress.Value = 42))
    End Sub

    <Fact>
    Public Sub MaxHoldReadsBackAndResets()
        Assert.Equal("0", H.Press(F.btnLB_SetMaxHoldEnabled, F.lblLB_SetMaxHoldEnabled, Sub()
                                                                                             F.udAddress.Value = 2
                                                                                             F.cboLB_SetMaxHoldEnabled.SelectedIndex = STATE.ST_ON
                                                                                         End Sub))
        Assert.Equal("ST_ON", H.Press(F.btnLB_GetMaxHoldEnabled, F.lblLB_GetMaxHoldEnabled))
        Assert.Equal("0", H.Press(F.btnLB_ResetMaxHold, F.lblLB_ResetMaxHold))
    End Sub

    'Sensor 3 is never initialized by the tests.
    <Fact>
    Public Sub ADeviceIsInUseOnceInitialized()
        ' Initializes sensor 1, then asks by serial number and by address; sensor 1 is in use and
        ' sensor 3 is not.
        H.Press(F.btnLB_InitializeSensor_Addr, F.lblLB_InitializeSensor_Addr, Sub() F.udAddress.Value = 1)
        Assert.Equal("Yes", H.Press(F.btnLB_IsDeviceInUse_SN, F.lblLB_IsDeviceInUse_SN, Sub() F.txtLB_IsDeviceInUse_SN.Text = "500001"))
        Assert.Equal("No", H.Press(F.btnLB_IsDeviceInUse_SN, F.lblLB_IsDeviceInUse_SN, Sub() F.txtLB_IsDeviceInUse_SN.Text = "500003"))
        Assert.Equal("Yes", H.Press(F.btnLB_IsDeviceInUse_Addr, F.lblLB_IsDeviceInUse_Addr, Sub() F.udLB_IsDeviceInUse_Addr.Value = 1))
        Assert.Equal("No", H.Press(F.btnLB_IsDeviceInUse_Addr, F.lblLB_IsDeviceInUse_Addr, Sub() F.udLB_IsDeviceInUse_Addr.Value = 3))
    End Sub

    <Fact>
    Public Sub RecallBringsBackTheSettingsStored()
        SetOffset(1.5D)
        Assert.Equal("0", Registers(F.btnLB_Store, F.lblLB_Store, F.udLB_Store, 4))
        SetOffset(7D)
        ' Recalling register 4 replaces the 7 set after the store with the stored 1.5.
        Assert.Equal("0", Registers(F.btnLB_Recall, F.lblLB_Recall, F.udLB_Recall, 4))
        Assert.Equal("1.5", H.Press(F.btnLB_GetOffset, F.lblLB_GetOffset))
        ' Register 9 was never stored, so the recall fails with -5.
        Assert.Equal("Failed (-5)", Registers(F.btnLB_Recall, F.lblLB_Recall, F.udLB_Recall, 9))
    End Sub

    <Fact>
    Public Sub ResetsEmptyTheRegistersAndRestoreTheDefaults()
        Registers(F.btnLB_Store, F.lblLB_Store, F.udLB_Store, 2)
        ' Emptying the registers makes the recall of register 2, stored just before, fail with -5.
        Assert.Equal("0", H.Press(F.btnLB_ResetRegStates, F.lblLB_ResetRegStates))
        Assert.Equal("Failed (-5)", Registers(F.btnLB_Recall, F.lblLB_Recall, F.udLB_Recall, 2))
        SetOffset(4D)
        ' Resetting the current state puts the offset of 4 back to its default of 0.
        Assert.Equal("0", H.Press(F.btnLB_ResetCurrentState, F.lblLB_ResetCurrentState))
        Assert.Equal("0", H.Press(F.btnLB_GetOffset, F.lblLB_GetOffset))
    End Sub

    'The INI file is one per serial number in the folder the harness runs in; sensor 3's is never written.
    <Fact>
    Public Sub StateComesBackFromTheINIFile()
        Dim setFrequency As Func(Of String, String) = Function(hz) H.Press(F.btnLB_SetFrequency, F.lblLB_SetFrequency, Sub()
                                                                                                                          F.udAddress.Value = 2
                                                                                                                          F.txtLB_SetFrequency.Text = hz
                                                                                                                      End Sub)
        setFrequency("3e9")
        SetOffset(3.5D)
        'Written while the process's C locale writes a decimal comma, the file still reads back 3.5 in another.
        Dim own As String = Runtime.InteropServices.Marshal.PtrToStringAnsi(setlocale(LC_NUMERIC, Nothing))
        ' A null result means the system cannot set de_DE.UTF-8, and the assert then stops the
        ' test instead of writing in the usual locale.
        Assert.NotEqual(IntPtr.Zero, setlocale(LC_NUMERIC, "de_DE.UTF-8"))
        Try
            Assert.Equal("0", H.Press(F.btnLB_WriteStateToINI, F.lblLB_WriteStateToINI))
        Finally
            setlocale(LC_NUMERIC, own)
        End Try
        ' Both settings change after the write, so the read must bring them back.
        setFrequency("1e6")
        SetOffset(7D)
        Assert.Equal("0", H.Press(F.btnLB_ReadStateFromINI, F.lblLB_ReadStateFromINI))
        H.Press(F.btnLB_GetFrequency, F.lblLB_GetFrequency)
        ' The frequency read back shows in the text box, not in the result label.
        Assert.Equal("3000000000", H.Ui(Function() F.txtLB_GetFrequency.Text))
        Assert.Equal("3.5", H.Press(F.btnLB_GetOffset, F.lblLB_GetOffset))
        ' Sensor 3 has no INI file, so the read fails with -6.
        Assert.Equal("Failed (-6)", H.Press(F.btnLB_ReadStateFromINI, F.lblLB_ReadStateFromINI, Sub() F.udAddress.Value = 3))
    End Sub

End Class

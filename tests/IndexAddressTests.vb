''' <summary>
''' Checks the lookup, identity and addressing buttons against the sensors file the fixture sets for
''' the driver. In that file, address 1, index 1 and serial 500001 are one sensor, and the same
''' pairing holds for 2 and 3. Each test fills inputs, presses a button through H.Press and compares
''' the label text, which shows either the value or "Failed (code)". Every test in the "Harness"
''' collection shares one form and one driver. So tests that move a sensor put it back, and later
''' steps reuse inputs that earlier presses left on the form.
''' </summary>
<Collection("Harness")>
Public Class IndexAddressTests
    Inherits HarnessTests

    ''' <summary>
    ''' xUnit passes in the single HarnessFixture shared by the whole collection.
    ''' </summary>
    Public Sub New(ByVal harness As HarnessFixture)
        MyBase.New(harness)
    End Sub

    <Fact>
    Public Sub ShowsDriverAndFirmwareVersions()
        Assert.Equal("1.0 (stand-in)", H.Press(F.btnLB_DriverVersion, F.lblLB_DriverVersion))
        ' The firmware button has no address box of its own, so the test sets the shared udAddress
        ' before pressing it.
        Assert.Equal("2.04", H.Press(F.btnLB_GetFirmwareVersion, F.lblVersion, Sub() F.udAddress.Value = 2))
    End Sub

    <Fact>
    Public Sub GetsSerialNumberByAddressAndIndex()
        Assert.Equal("500003", H.Press(F.btnLB_GetSerNo_Addr, F.lblLB_GetSerNo_Addr, Sub() F.udAddress.Value = 3))
        Assert.Equal("500002", H.Press(F.btnLB_GetSerNo_Idx, F.lblLB_GetSerNo_Idx, Sub() F.udIndex.Value = 2))
    End Sub

    <Fact>
    Public Sub TellsWhetherASensorIsConnected()
        Assert.Equal("Yes", H.Press(F.btnLB_IsSensorConnected_Addr, F.lblLB_IsSensorConnected_Addr, Sub() F.udLB_IsSensorConnected_Addr.Value = 2))
        ' Address 9 holds no sensor in the tests' file, so the same label changes to No. Pressing
        ' twice also checks that the label is rewritten on every press.
        Assert.Equal("No", H.Press(F.btnLB_IsSensorConnected_Addr, F.lblLB_IsSensorConnected_Addr, Sub() F.udLB_IsSensorConnected_Addr.Value = 9))
        Assert.Equal("Yes", H.Press(F.btnLB_IsSensorConnected_SN, F.lblLB_IsSensorConnected_SN, Sub() F.txtLB_IsSensorConnected_SN.Text = "500001"))
        Assert.Equal("No", H.Press(F.btnLB_IsSensorConnected_SN, F.lblLB_IsSensorConnected_SN, Sub() F.txtLB_IsSensorConnected_SN.Text = "999"))
    End Sub

    <Fact>
    Public Sub GetsModelNumberBySerialNumberIndexAndAddress()
        Assert.Equal("PS-18G", H.Press(F.btnLB_GetModelNumber_SN, F.lblLB_GetModelNumber_SN, Sub() F.txtSerNo.Text = "500002"))
        Assert.Equal("PS-6G-CW", H.Press(F.btnLB_GetModelNumber_Idx, F.lblLB_GetModelNumber_Idx, Sub() F.udIndex.Value = 3))
        Assert.Equal("PS-6G", H.Press(F.btnLB_GetModelNumber_Addr, F.lblLB_GetModelNumber_Addr, Sub() F.udAddress.Value = 1))
    End Sub

    <Fact>
    Public Sub ReadsTheCalDueDateThatWasSet()
        Assert.Equal("01/15/27", H.Press(F.btnLB_GetCalDueDate, F.lblLB_GetCalDueDate, Sub() F.udAddress.Value = 2))
        Assert.Equal("0", H.Press(F.btnLB_SetCalDueDate, F.lblLB_SetCalDueDate, Sub() F.dtLB_SetCalDueDate.Value = New Date(2028, 2, 29)))
        ' This press has no inputs. It relies on udAddress still being 2, so the leap day just set
        ' for address 2 reads back as 02/29/28.
        Assert.Equal("02/29/28", H.Press(F.btnLB_GetCalDueDate, F.lblLB_GetCalDueDate))
    End Sub

    <Fact>
    Public Sub BlinksTheLedOfAnAttachedSensorOnly()
        Assert.Equal("0", H.Press(F.btnLB_BlinkLED_SN, F.lblLB_BlinkLED_SN, Sub() F.txtSerNo.Text = "500001"))
        Assert.Equal("0", H.Press(F.btnLB_BlinkLED_Addr, F.lblLB_BlinkLED_Addr, Sub() F.udAddress.Value = 2))
        Assert.Equal("0", H.Press(F.btnLB_BlinkLED_Idx, F.lblLB_BlinkLED_Idx, Sub() F.udIndex.Value = 3))
        ' Index 7 is past the attached sensors, so the label shows the driver's -1 instead of 0.
        Assert.Equal("Failed (-1)", H.Press(F.btnLB_BlinkLED_Idx, F.lblLB_BlinkLED_Idx, Sub() F.udIndex.Value = 7))
    End Sub

    <Fact>
    Public Sub LooksUpIndexAndAddress()
        Assert.Equal("3", H.Press(F.btnLB_GetIndex_SN, F.lblLB_GetIndex_SN, Sub() F.txtSerNo.Text = "500003"))
        Assert.Equal("2", H.Press(F.btnLB_GetIndex_Addr, F.lblLB_GetIndex_Addr, Sub() F.udAddress.Value = 2))
        Assert.Equal("1", H.Press(F.btnLB_GetAddress_Idx, F.lblLB_GetAddress_Idx, Sub() F.udIndex.Value = 1))
        Assert.Equal("3", H.Press(F.btnLB_GetAddress_SN, F.lblLB_GetAddress_SN, Sub() F.txtSerNo.Text = "500003"))
    End Sub

    <Fact>
    Public Sub GivesASensorANewAddress()
        Assert.Equal("0", H.Press(F.btnLB_SetAddress_SN, F.lblLB_SetAddress_SN, Sub()
                                                                                     F.txtSerNo.Text = "500003"
                                                                                     F.udLB_SetAddress_SN_Addr.Value = 7
                                                                                 End Sub))
        ' txtSerNo still holds 500003 from the previous step, so this reads back the address just
        ' set for that sensor.
        Assert.Equal("7", H.Press(F.btnLB_GetAddress_SN, F.lblLB_GetAddress_SN))
        Assert.Equal("0", H.Press(F.btnLB_SetAddress_Idx, F.lblLB_SetAddress_Idx, Sub()
                                                                                       F.udIndex.Value = 3
                                                                                       F.udLB_SetAddress_Idx_Address.Value = 8
                                                                                   End Sub))
        H.Press(F.btnLB_SensorList, F.lstLB_SensorList)
        ' The third row belongs to index 3 and shows its new address 8 beside serial 500003. The
        ' spacing is the list's column layout and must match exactly.
        Assert.Equal("3      8        500003", H.Ui(Function() F.lstLB_SensorList.Items(2)))
        ' Moving address 8 back to 3 undoes both earlier moves, so other tests find 500003 at
        ' address 3 again. Its index stays 3 throughout.
        Assert.Equal("0", H.Press(F.btnLB_ChangeAddress, F.lblLB_ChangeAddress, Sub()
                                                                                     F.udAddress.Value = 8
                                                                                     F.udLB_ChangeAddress_NewAddress.Value = 3
                                                                                 End Sub))
        Assert.Equal("3", H.Press(F.btnLB_GetIndex_Addr, F.lblLB_GetIndex_Addr, Sub() F.udAddress.Value = 3))
        ' udAddress is still 3 from the step before, and 256 is refused with -2, so the sensor
        ' does not move.
        Assert.Equal("Failed (-2)", H.Press(F.btnLB_ChangeAddress, F.lblLB_ChangeAddress, Sub() F.udLB_ChangeAddress_NewAddress.Value = 256))
    End Sub

    <Fact>
    Public Sub FindsAddressConflicts()
        Assert.Equal("Yes", H.Press(F.btnLB_WillAddressConflict, F.lblLB_WillAddressConflict, Sub() F.udLB_WillAddressConflict.Value = 2))
        Assert.Equal("No", H.Press(F.btnLB_WillAddressConflict, F.lblLB_WillAddressConflict, Sub() F.udLB_WillAddressConflict.Value = 9))
        Assert.Equal("No", H.Press(F.btnLB_AddressConflictExists, F.lblLB_AddressConflictExists))
        ' Moves 500003 from address 3 onto 2, which 500002 already holds, so a conflict now
        ' exists.
        H.Press(F.btnLB_ChangeAddress, F.lblLB_ChangeAddress, Sub()
                                                                  F.udAddress.Value = 3
                                                                  F.udLB_ChangeAddress_NewAddress.Value = 2
                                                              End Sub)
        ' The result is kept and asserted only after the sensor is moved back by serial number.
        ' That way a failing assertion cannot leave two sensors on address 2 for the other tests
        ' that share the fixture.
        Dim conflict As String = H.Press(F.btnLB_AddressConflictExists, F.lblLB_AddressConflictExists)
        H.Press(F.btnLB_SetAddress_SN, F.lblLB_SetAddress_SN, Sub()
                                                                  F.txtSerNo.Text = "500003"
                                                                  F.udLB_SetAddress_SN_Addr.Value = 3
                                                              End Sub)
        Assert.Equal("Yes", conflict)
    End Sub

    <Fact>
    Public Sub AnUnknownSensorShowsAFailureNotAStaleValue()
        ' The same label first shows a success and then must be overwritten by the failure rather
        ' than keep 500001.
        Assert.Equal("500001", H.Press(F.btnLB_GetSerNo_Addr, F.lblLB_GetSerNo_Addr, Sub() F.udAddress.Value = 1))
        Assert.Equal("Failed (-1)", H.Press(F.btnLB_GetSerNo_Addr, F.lblLB_GetSerNo_Addr, Sub() F.udAddress.Value = 42))
        Assert.Equal("3", H.Press(F.btnLB_GetAddress_SN, F.lblLB_GetAddress_SN, Sub() F.txtSerNo.Text = "500003"))
        Assert.Equal("Failed (-1)", H.Press(F.btnLB_GetAddress_SN, F.lblLB_GetAddress_SN, Sub() F.txtSerNo.Text = "123"))
    End Sub

End Class

Partial Public Class RgrTest_Tabbed
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.grpCurrentDevice = New System.Windows.Forms.GroupBox
        Me.btnClear = New System.Windows.Forms.Button
        Me.lblModelNum = New System.Windows.Forms.Label
        Me.lstOptions = New System.Windows.Forms.ListBox
        Me.lblCurrMN = New System.Windows.Forms.Label
        Me.lblAddr = New System.Windows.Forms.Label
        Me.udAddress = New System.Windows.Forms.NumericUpDown
        Me.lblIdx = New System.Windows.Forms.Label
        Me.udIndex = New System.Windows.Forms.NumericUpDown
        Me.lblSerNo = New System.Windows.Forms.Label
        Me.txtSerNo = New System.Windows.Forms.TextBox
        Me.chkAutoFill = New System.Windows.Forms.CheckBox
        Me.lblSensorList = New System.Windows.Forms.Label
        Me.lstLB_SensorList = New System.Windows.Forms.ListBox
        Me.btnLB_SensorList = New System.Windows.Forms.Button
        Me.lblLB_SensorCount = New System.Windows.Forms.Label
        Me.btnLB_SensorCount = New System.Windows.Forms.Button
        Me.btnCloseAll = New System.Windows.Forms.Button
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tabPathAndSocket = New System.Windows.Forms.TabPage
        Me.btnStartSocket = New System.Windows.Forms.Button
        Me.chkUseExplicit = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtSocket = New System.Windows.Forms.TextBox
        Me.txtPath = New System.Windows.Forms.TextBox
        Me.tabIndexAddress = New System.Windows.Forms.TabPage
        Me.lblLB_DriverVersion = New System.Windows.Forms.Label
        Me.btnLB_DriverVersion = New System.Windows.Forms.Button
        Me.lblLB_GetSerNo_Addr = New System.Windows.Forms.Label
        Me.btnLB_GetSerNo_Addr = New System.Windows.Forms.Button
        Me.lblLB_GetSerNo_Idx = New System.Windows.Forms.Label
        Me.btnLB_GetSerNo_Idx = New System.Windows.Forms.Button
        Me.lblIsSensorConnected_Addr_Rstl = New System.Windows.Forms.Label
        Me.lblIsSensorConnected_Addr_Parm = New System.Windows.Forms.Label
        Me.lblLB_IsSensorConnected_Addr = New System.Windows.Forms.Label
        Me.udLB_IsSensorConnected_Addr = New System.Windows.Forms.NumericUpDown
        Me.btnLB_IsSensorConnected_Addr = New System.Windows.Forms.Button
        Me.lblIsSensorConnected_SN_Rslt = New System.Windows.Forms.Label
        Me.lblIsSensorConnected_SN_Parm = New System.Windows.Forms.Label
        Me.txtLB_IsSensorConnected_SN = New System.Windows.Forms.TextBox
        Me.lblLB_IsSensorConnected_SN = New System.Windows.Forms.Label
        Me.btnLB_IsSensorConnected_SN = New System.Windows.Forms.Button
        Me.lblLB_GetModelNumber_Addr = New System.Windows.Forms.Label
        Me.btnLB_GetModelNumber_Addr = New System.Windows.Forms.Button
        Me.lblLB_GetModelNumber_Idx = New System.Windows.Forms.Label
        Me.btnLB_GetModelNumber_Idx = New System.Windows.Forms.Button
        Me.lblLB_GetModelNumber_SN = New System.Windows.Forms.Label
        Me.btnLB_GetModelNumber_SN = New System.Windows.Forms.Button
        Me.lblLB_SetCalDueDate = New System.Windows.Forms.Label
        Me.lblLB_GetCalDueDate = New System.Windows.Forms.Label
        Me.btnLB_GetCalDueDate = New System.Windows.Forms.Button
        Me.dtLB_SetCalDueDate = New System.Windows.Forms.DateTimePicker
        Me.btnLB_SetCalDueDate = New System.Windows.Forms.Button
        Me.lblLB_BlinkLED_SN = New System.Windows.Forms.Label
        Me.lblLB_BlinkLED_Addr = New System.Windows.Forms.Label
        Me.lblLB_BlinkLED_Idx = New System.Windows.Forms.Label
        Me.lblLB_ChangeAddress = New System.Windows.Forms.Label
        Me.lblLB_SetAddress_SN = New System.Windows.Forms.Label
        Me.udLB_SetAddress_SN_Addr = New System.Windows.Forms.NumericUpDown
        Me.btnLB_SetAddress_SN = New System.Windows.Forms.Button
        Me.lblLB_SetAddress_Idx = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.btnLB_GetFirmwareVersion = New System.Windows.Forms.Button
        Me.lblLB_GetIndex_SN = New System.Windows.Forms.Label
        Me.btnLB_GetIndex_SN = New System.Windows.Forms.Button
        Me.lblLB_GetIndex_Addr = New System.Windows.Forms.Label
        Me.btnLB_GetIndex_Addr = New System.Windows.Forms.Button
        Me.btnLB_BlinkLED_SN = New System.Windows.Forms.Button
        Me.btnLB_BlinkLED_Addr = New System.Windows.Forms.Button
        Me.btnLB_BlinkLED_Idx = New System.Windows.Forms.Button
        Me.lblLB_WillAddressConflict = New System.Windows.Forms.Label
        Me.udLB_WillAddressConflict = New System.Windows.Forms.NumericUpDown
        Me.btnLB_WillAddressConflict = New System.Windows.Forms.Button
        Me.lblLB_AddressConflictExists = New System.Windows.Forms.Label
        Me.btnLB_AddressConflictExists = New System.Windows.Forms.Button
        Me.udLB_ChangeAddress_NewAddress = New System.Windows.Forms.NumericUpDown
        Me.btnLB_ChangeAddress = New System.Windows.Forms.Button
        Me.udLB_SetAddress_Idx_Address = New System.Windows.Forms.NumericUpDown
        Me.btnLB_SetAddress_Idx = New System.Windows.Forms.Button
        Me.lblLB_GetAddress_Idx = New System.Windows.Forms.Label
        Me.btnLB_GetAddress_Idx = New System.Windows.Forms.Button
        Me.lblLB_GetAddress_SN = New System.Windows.Forms.Label
        Me.btnLB_GetAddress_SN = New System.Windows.Forms.Button
        Me.tabInitCW = New System.Windows.Forms.TabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblBurstMin = New System.Windows.Forms.Label
        Me.chkBurstTrigExt = New System.Windows.Forms.CheckBox
        Me.lblBurstAvg = New System.Windows.Forms.Label
        Me.udBurstTime = New System.Windows.Forms.NumericUpDown
        Me.udBurstDelay = New System.Windows.Forms.NumericUpDown
        Me.lblBurstPeak = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblLB_GetAverages = New System.Windows.Forms.Label
        Me.lblLB_SetFrequency = New System.Windows.Forms.Label
        Me.ckPulsePF = New System.Windows.Forms.CheckBox
        Me.ckCWPF = New System.Windows.Forms.CheckBox
        Me.cboLB_SetMeasurementPowerUnits = New System.Windows.Forms.ComboBox
        Me.lblSetMeasPowerUnits_Parm = New System.Windows.Forms.Label
        Me.lblLB_GetMeasurementPowerUnits = New System.Windows.Forms.Label
        Me.btnLB_GetMeasurementPowerUnits = New System.Windows.Forms.Button
        Me.lblLB_SetMeasurementPowerUnits = New System.Windows.Forms.Label
        Me.btnLB_SetMeasurementPowerUnits = New System.Windows.Forms.Button
        Me.lblLB_GetAverages_Parm = New System.Windows.Forms.Label
        Me.lblLB_SetAverages_Parm = New System.Windows.Forms.Label
        Me.txtLB_GetAverages = New System.Windows.Forms.TextBox
        Me.txtLB_SetAverages = New System.Windows.Forms.TextBox
        Me.btnLB_GetAverages = New System.Windows.Forms.Button
        Me.lblLB_SetAverages = New System.Windows.Forms.Label
        Me.btnLB_SetAverages = New System.Windows.Forms.Button
        Me.lblLB_GetFrequency_Parm = New System.Windows.Forms.Label
        Me.lblLB_SetFrequency_Parm = New System.Windows.Forms.Label
        Me.txtLB_GetFrequency = New System.Windows.Forms.TextBox
        Me.txtLB_SetFrequency = New System.Windows.Forms.TextBox
        Me.lblLB_GetFrequency = New System.Windows.Forms.Label
        Me.btnLB_GetFrequency = New System.Windows.Forms.Button
        Me.btnLB_SetFrequency = New System.Windows.Forms.Button
        Me.cbLB_MeasurePulse = New System.Windows.Forms.CheckBox
        Me.lblLB_MeasurePulse = New System.Windows.Forms.Label
        Me.btnLB_MeasurePulse = New System.Windows.Forms.Button
        Me.cbLB_MeasureCW = New System.Windows.Forms.CheckBox
        Me.lblLB_MeasureCW = New System.Windows.Forms.Label
        Me.btnLB_MeasureCW = New System.Windows.Forms.Button
        Me.lblLB_InitializeSensor_SN = New System.Windows.Forms.Label
        Me.lblLB_InitializeSensor_Addr = New System.Windows.Forms.Label
        Me.lblLB_InitializeSensor_Idx = New System.Windows.Forms.Label
        Me.btnLB_InitializeSensor_SN = New System.Windows.Forms.Button
        Me.btnLB_InitializeSensor_Addr = New System.Windows.Forms.Button
        Me.btnLB_InitializeSensor_Idx = New System.Windows.Forms.Button
        Me.tabMeasSettings_1 = New System.Windows.Forms.TabPage
        Me.cboLB_Set75OhmsEnabled = New System.Windows.Forms.ComboBox
        Me.btnLB_Get75OhmsEnabled = New System.Windows.Forms.Button
        Me.lblLB_Get75OhmsEnabled = New System.Windows.Forms.Label
        Me.btnLB_Set75OhmsEnabled = New System.Windows.Forms.Button
        Me.lblLB_Set75OhmsEnabled = New System.Windows.Forms.Label
        Me.lblLB_SetResponse = New System.Windows.Forms.Label
        Me.lblLB_SetPulseReference = New System.Windows.Forms.Label
        Me.cboLB_SetResponseEnabled = New System.Windows.Forms.ComboBox
        Me.lblLB_SetResponseEnabled = New System.Windows.Forms.Label
        Me.lblLB_GetResponseEnabled = New System.Windows.Forms.Label
        Me.btnLB_GetResponseEnabled = New System.Windows.Forms.Button
        Me.btnLB_SetResponseEnabled = New System.Windows.Forms.Button
        Me.btnLB_SetResponse = New System.Windows.Forms.Button
        Me.btnLB_SetPulseReference = New System.Windows.Forms.Button
        Me.btnLB_GetCWReference = New System.Windows.Forms.Button
        Me.lblLB_GetCWReference = New System.Windows.Forms.Label
        Me.btnLB_SetCWReference = New System.Windows.Forms.Button
        Me.lblLB_SetCWReference = New System.Windows.Forms.Label
        Me.udLB_SetCWReference = New System.Windows.Forms.NumericUpDown
        Me.btnLB_GetOffset = New System.Windows.Forms.Button
        Me.lblLB_GetOffset = New System.Windows.Forms.Label
        Me.btnLB_SetOffset = New System.Windows.Forms.Button
        Me.lblLB_SetOffset = New System.Windows.Forms.Label
        Me.udLB_SetOffset = New System.Windows.Forms.NumericUpDown
        Me.cboLB_SetOffsetEnabled = New System.Windows.Forms.ComboBox
        Me.lblLB_SetOffsetEnabled = New System.Windows.Forms.Label
        Me.lblLB_GetOffsetEnabled = New System.Windows.Forms.Label
        Me.btnLB_GetOffsetEnabled = New System.Windows.Forms.Button
        Me.btnLB_SetOffsetEnabled = New System.Windows.Forms.Button
        Me.btnGetDutyCyclePerCent = New System.Windows.Forms.Button
        Me.lblGetDutyCyclePerCent = New System.Windows.Forms.Label
        Me.cboSetDutyCycleEnabled = New System.Windows.Forms.ComboBox
        Me.lblSetDutyCycleEnabled = New System.Windows.Forms.Label
        Me.lblGetDutyCycleEnabled = New System.Windows.Forms.Label
        Me.btnGetDutyCycleEnabled = New System.Windows.Forms.Button
        Me.btnSetDutyCycleEnabled = New System.Windows.Forms.Button
        Me.btnSetDutyCyclePerCent = New System.Windows.Forms.Button
        Me.lblSetDutyCyclePerCent = New System.Windows.Forms.Label
        Me.udSetDutyCyclePerCent = New System.Windows.Forms.NumericUpDown
        Me.btnLB_GetPulseCriteria = New System.Windows.Forms.Button
        Me.lblLB_GetPulseCriteria = New System.Windows.Forms.Label
        Me.btnLB_SetPulseCriteria = New System.Windows.Forms.Button
        Me.lblLB_SetPulseCriteria = New System.Windows.Forms.Label
        Me.udLB_SetPulseCriteria = New System.Windows.Forms.NumericUpDown
        Me.cboSetAutoPulseEnabled = New System.Windows.Forms.ComboBox
        Me.lblSetAutoPulseEnabled = New System.Windows.Forms.Label
        Me.lblGetAutoPulseEnabled = New System.Windows.Forms.Label
        Me.btnGetAutoPulseEnabled = New System.Windows.Forms.Button
        Me.btnSetAutoPulseEnabled = New System.Windows.Forms.Button
        Me.cboLB_SetAntiAliasing = New System.Windows.Forms.ComboBox
        Me.lblLB_SetAntiAliasing = New System.Windows.Forms.Label
        Me.lblLB_GetAntiAliasing = New System.Windows.Forms.Label
        Me.btnLB_GetAntiAliasing = New System.Windows.Forms.Button
        Me.btnLB_SetAntiAliasing = New System.Windows.Forms.Button
        Me.tabLimits = New System.Windows.Forms.TabPage
        Me.lblGetDoubleSidedLimit_Rslt = New System.Windows.Forms.Label
        Me.cboLB_SetDoubleSidedLimit_Rule = New System.Windows.Forms.ComboBox
        Me.cboSetSingleSidedLimit_Rule = New System.Windows.Forms.ComboBox
        Me.lblLB_GetLimitEnabled_State = New System.Windows.Forms.Label
        Me.cboLB_SetLimitEnabled_State = New System.Windows.Forms.ComboBox
        Me.lblLB_GetLimitEnabled_Rslt = New System.Windows.Forms.Label
        Me.lblLB_SetLimitEnabled_Rslt = New System.Windows.Forms.Label
        Me.btnLB_GetLimitEnabled = New System.Windows.Forms.Button
        Me.btnLB_SetLimitEnabled = New System.Windows.Forms.Button
        Me.lblLB_SetDoubleSidedLimit = New System.Windows.Forms.Label
        Me.lblGetDoubleSidedLimit = New System.Windows.Forms.Label
        Me.btnSetDoubleSidedLimit = New System.Windows.Forms.Button
        Me.btnGetDoubleSidedLimit = New System.Windows.Forms.Button
        Me.btnSetSingleSidedLimit = New System.Windows.Forms.Button
        Me.lblSetSingleSidedLimit = New System.Windows.Forms.Label
        Me.udSetSingleSidedLimit = New System.Windows.Forms.NumericUpDown
        Me.udLB_SetDoubleSidedLimit_Lower = New System.Windows.Forms.NumericUpDown
        Me.udLB_SetDoubleSidedLimit_Upper = New System.Windows.Forms.NumericUpDown
        Me.btnLB_GetSingleSidedLimit = New System.Windows.Forms.Button
        Me.lblGetSingleSidedLimit = New System.Windows.Forms.Label
        Me.tabTriggering = New System.Windows.Forms.TabPage
        Me.btnGetTTLTriggerInTimeOut = New System.Windows.Forms.Button
        Me.lblGetTTLTriggerInTimeOut = New System.Windows.Forms.Label
        Me.btnSetTTLTriggerInTimeOut = New System.Windows.Forms.Button
        Me.lblSetTTLTriggerInTimeOut = New System.Windows.Forms.Label
        Me.udSetTTLTriggerInTimeOut = New System.Windows.Forms.NumericUpDown
        Me.cboSetTTLTriggerOutInverted = New System.Windows.Forms.ComboBox
        Me.lblSetTTLTriggerOutInverted = New System.Windows.Forms.Label
        Me.lblGetTTLTriggerOutInverted = New System.Windows.Forms.Label
        Me.btnGetTTLTriggerOutInverted = New System.Windows.Forms.Button
        Me.btnSetTTLTriggerOutInverted = New System.Windows.Forms.Button
        Me.cboSetTTLTriggerOutEnabled = New System.Windows.Forms.ComboBox
        Me.lblSetTTLTriggerOutEnabled = New System.Windows.Forms.Label
        Me.lblGetTTLTriggerOutEnabled = New System.Windows.Forms.Label
        Me.btnGetTTLTriggerOutEnabled = New System.Windows.Forms.Button
        Me.btnSetTTLTriggerOutEnabled = New System.Windows.Forms.Button
        Me.cboSetTTLTriggerInInverted = New System.Windows.Forms.ComboBox
        Me.lblSetTTLTriggerInInverted = New System.Windows.Forms.Label
        Me.lblGetTTLTriggerInInverted = New System.Windows.Forms.Label
        Me.btnGetTTLTriggerInInverted = New System.Windows.Forms.Button
        Me.btnSetTTLTriggerInInverted = New System.Windows.Forms.Button
        Me.cboSetTTLTriggerInEnabled = New System.Windows.Forms.ComboBox
        Me.lblSetTTLTriggerInEnabled = New System.Windows.Forms.Label
        Me.lblGetTTLTriggerInEnabled = New System.Windows.Forms.Label
        Me.btnGetTTLTriggerInEnabled = New System.Windows.Forms.Button
        Me.btnSetTTLTriggerInEnabled = New System.Windows.Forms.Button
        Me.tabExtAvgMaxHold = New System.Windows.Forms.TabPage
        Me.udLB_SetExtendedAveraging = New System.Windows.Forms.NumericUpDown
        Me.lblLB_ResetMaxHold = New System.Windows.Forms.Label
        Me.btnLB_ResetMaxHold = New System.Windows.Forms.Button
        Me.cboLB_SetMaxHoldEnabled = New System.Windows.Forms.ComboBox
        Me.lblLB_SetMaxHoldEnabled = New System.Windows.Forms.Label
        Me.lblLB_GetMaxHoldEnabled = New System.Windows.Forms.Label
        Me.btnLB_GetMaxHoldEnabled = New System.Windows.Forms.Button
        Me.btnLB_SetMaxHoldEnabled = New System.Windows.Forms.Button
        Me.lblLB_ResetExtendedAveraging = New System.Windows.Forms.Label
        Me.btnLB_ResetExtendedAveraging = New System.Windows.Forms.Button
        Me.lblLB_GetExtendedAveraging = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnLB_GetExtendedAveraging = New System.Windows.Forms.Button
        Me.lblLB_SetExtendedAveraging = New System.Windows.Forms.Label
        Me.btnLB_SetExtendedAveraging = New System.Windows.Forms.Button
        Me.cboLB_SetExtendedAveragingEnabled = New System.Windows.Forms.ComboBox
        Me.lblLB_SetExtendedAveragingEnabled = New System.Windows.Forms.Label
        Me.lblLB_GetExtendedAveragingEnabled = New System.Windows.Forms.Label
        Me.btnLB_GetExtendedAveragingEnabled = New System.Windows.Forms.Button
        Me.btnLB_SetExtendedAveragingEnabled = New System.Windows.Forms.Button
        Me.tabStoreRecall = New System.Windows.Forms.TabPage
        Me.txtLB_IsDeviceInUse_SN = New System.Windows.Forms.TextBox
        Me.lblLB_IsDeviceInUse_SN = New System.Windows.Forms.Label
        Me.btnLB_IsDeviceInUse_SN = New System.Windows.Forms.Button
        Me.lblLB_IsDeviceInUse_Addr = New System.Windows.Forms.Label
        Me.udLB_IsDeviceInUse_Addr = New System.Windows.Forms.NumericUpDown
        Me.btnLB_IsDeviceInUse_Addr = New System.Windows.Forms.Button
        Me.lblLB_Recall = New System.Windows.Forms.Label
        Me.lblLB_Store = New System.Windows.Forms.Label
        Me.lblLB_ReadStateFromINI = New System.Windows.Forms.Label
        Me.btnLB_ReadStateFromINI = New System.Windows.Forms.Button
        Me.lblLB_WriteStateToINI = New System.Windows.Forms.Label
        Me.btnLB_WriteStateToINI = New System.Windows.Forms.Button
        Me.lblLB_ResetRegStates = New System.Windows.Forms.Label
        Me.btnLB_ResetRegStates = New System.Windows.Forms.Button
        Me.lblLB_ResetCurrentState = New System.Windows.Forms.Label
        Me.btnLB_ResetCurrentState = New System.Windows.Forms.Button
        Me.btnLB_Recall = New System.Windows.Forms.Button
        Me.udLB_Recall = New System.Windows.Forms.NumericUpDown
        Me.btnLB_Store = New System.Windows.Forms.Button
        Me.udLB_Store = New System.Windows.Forms.NumericUpDown
        Me.btnClose = New System.Windows.Forms.Button
        Me.tmrCW = New System.Windows.Forms.Timer(Me.components)
        Me.tmrPulse = New System.Windows.Forms.Timer(Me.components)
        Me.Label8 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.grpCurrentDevice.SuspendLayout()
        CType(Me.udAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udIndex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMain.SuspendLayout()
        Me.tabPathAndSocket.SuspendLayout()
        Me.tabIndexAddress.SuspendLayout()
        CType(Me.udLB_IsSensorConnected_Addr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udLB_SetAddress_SN_Addr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udLB_WillAddressConflict, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udLB_ChangeAddress_NewAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udLB_SetAddress_Idx_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabInitCW.SuspendLayout()
        CType(Me.udBurstTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udBurstDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMeasSettings_1.SuspendLayout()
        CType(Me.udLB_SetCWReference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udLB_SetOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udSetDutyCyclePerCent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udLB_SetPulseCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabLimits.SuspendLayout()
        CType(Me.udSetSingleSidedLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udLB_SetDoubleSidedLimit_Lower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udLB_SetDoubleSidedLimit_Upper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTriggering.SuspendLayout()
        CType(Me.udSetTTLTriggerInTimeOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabExtAvgMaxHold.SuspendLayout()
        CType(Me.udLB_SetExtendedAveraging, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabStoreRecall.SuspendLayout()
        CType(Me.udLB_IsDeviceInUse_Addr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udLB_Recall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udLB_Store, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpCurrentDevice
        '
        Me.grpCurrentDevice.Controls.Add(Me.btnClear)
        Me.grpCurrentDevice.Controls.Add(Me.lblModelNum)
        Me.grpCurrentDevice.Controls.Add(Me.lstOptions)
        Me.grpCurrentDevice.Controls.Add(Me.lblCurrMN)
        Me.grpCurrentDevice.Controls.Add(Me.lblAddr)
        Me.grpCurrentDevice.Controls.Add(Me.udAddress)
        Me.grpCurrentDevice.Controls.Add(Me.lblIdx)
        Me.grpCurrentDevice.Controls.Add(Me.udIndex)
        Me.grpCurrentDevice.Controls.Add(Me.lblSerNo)
        Me.grpCurrentDevice.Controls.Add(Me.txtSerNo)
        Me.grpCurrentDevice.Location = New System.Drawing.Point(361, 12)
        Me.grpCurrentDevice.Name = "grpCurrentDevice"
        Me.grpCurrentDevice.Size = New System.Drawing.Size(444, 176)
        Me.grpCurrentDevice.TabIndex = 104
        Me.grpCurrentDevice.TabStop = False
        Me.grpCurrentDevice.Text = "Current Device"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(94, 137)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 104
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'lblModelNum
        '
        Me.lblModelNum.Location = New System.Drawing.Point(14, 29)
        Me.lblModelNum.Name = "lblModelNum"
        Me.lblModelNum.Size = New System.Drawing.Size(66, 13)
        Me.lblModelNum.TabIndex = 103
        Me.lblModelNum.Text = "Model No."
        Me.lblModelNum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lstOptions
        '
        Me.lstOptions.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstOptions.FormattingEnabled = True
        Me.lstOptions.ItemHeight = 14
        Me.lstOptions.Location = New System.Drawing.Point(175, 24)
        Me.lstOptions.Name = "lstOptions"
        Me.lstOptions.Size = New System.Drawing.Size(253, 130)
        Me.lstOptions.TabIndex = 102
        '
        'lblCurrMN
        '
        Me.lblCurrMN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCurrMN.Location = New System.Drawing.Point(89, 24)
        Me.lblCurrMN.Name = "lblCurrMN"
        Me.lblCurrMN.Size = New System.Drawing.Size(80, 23)
        Me.lblCurrMN.TabIndex = 101
        Me.lblCurrMN.Text = "-"
        Me.lblCurrMN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAddr
        '
        Me.lblAddr.Location = New System.Drawing.Point(14, 113)
        Me.lblAddr.Name = "lblAddr"
        Me.lblAddr.Size = New System.Drawing.Size(66, 13)
        Me.lblAddr.TabIndex = 100
        Me.lblAddr.Text = "Address"
        Me.lblAddr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'udAddress
        '
        Me.udAddress.Location = New System.Drawing.Point(89, 111)
        Me.udAddress.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.udAddress.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.udAddress.Name = "udAddress"
        Me.udAddress.Size = New System.Drawing.Size(80, 20)
        Me.udAddress.TabIndex = 99
        Me.udAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblIdx
        '
        Me.lblIdx.Location = New System.Drawing.Point(14, 87)
        Me.lblIdx.Name = "lblIdx"
        Me.lblIdx.Size = New System.Drawing.Size(66, 13)
        Me.lblIdx.TabIndex = 98
        Me.lblIdx.Text = "Index"
        Me.lblIdx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'udIndex
        '
        Me.udIndex.Location = New System.Drawing.Point(89, 82)
        Me.udIndex.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.udIndex.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.udIndex.Name = "udIndex"
        Me.udIndex.Size = New System.Drawing.Size(80, 20)
        Me.udIndex.TabIndex = 97
        Me.udIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udIndex.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblSerNo
        '
        Me.lblSerNo.Location = New System.Drawing.Point(14, 58)
        Me.lblSerNo.Name = "lblSerNo"
        Me.lblSerNo.Size = New System.Drawing.Size(66, 13)
        Me.lblSerNo.TabIndex = 96
        Me.lblSerNo.Text = "Ser No."
        Me.lblSerNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSerNo
        '
        Me.txtSerNo.Location = New System.Drawing.Point(89, 54)
        Me.txtSerNo.Name = "txtSerNo"
        Me.txtSerNo.Size = New System.Drawing.Size(80, 20)
        Me.txtSerNo.TabIndex = 95
        Me.txtSerNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkAutoFill
        '
        Me.chkAutoFill.AutoSize = True
        Me.chkAutoFill.Checked = True
        Me.chkAutoFill.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAutoFill.Location = New System.Drawing.Point(16, 106)
        Me.chkAutoFill.Name = "chkAutoFill"
        Me.chkAutoFill.Size = New System.Drawing.Size(106, 17)
        Me.chkAutoFill.TabIndex = 103
        Me.chkAutoFill.Text = "Auto fill on select"
        Me.chkAutoFill.UseVisualStyleBackColor = True
        '
        'lblSensorList
        '
        Me.lblSensorList.AutoSize = True
        Me.lblSensorList.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblSensorList.Location = New System.Drawing.Point(159, 56)
        Me.lblSensorList.Name = "lblSensorList"
        Me.lblSensorList.Size = New System.Drawing.Size(152, 17)
        Me.lblSensorList.TabIndex = 102
        Me.lblSensorList.Text = "Idx    Adr      SN"
        '
        'lstLB_SensorList
        '
        Me.lstLB_SensorList.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstLB_SensorList.FormattingEnabled = True
        Me.lstLB_SensorList.IntegralHeight = False
        Me.lstLB_SensorList.ItemHeight = 14
        Me.lstLB_SensorList.Location = New System.Drawing.Point(159, 76)
        Me.lstLB_SensorList.Name = "lstLB_SensorList"
        Me.lstLB_SensorList.Size = New System.Drawing.Size(190, 112)
        Me.lstLB_SensorList.TabIndex = 101
        '
        'btnLB_SensorList
        '
        Me.btnLB_SensorList.Location = New System.Drawing.Point(12, 77)
        Me.btnLB_SensorList.Name = "btnLB_SensorList"
        Me.btnLB_SensorList.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_SensorList.TabIndex = 100
        Me.btnLB_SensorList.Text = "LB_SensorList( )"
        Me.btnLB_SensorList.UseVisualStyleBackColor = True
        '
        'lblLB_SensorCount
        '
        Me.lblLB_SensorCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SensorCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLB_SensorCount.Location = New System.Drawing.Point(159, 22)
        Me.lblLB_SensorCount.Name = "lblLB_SensorCount"
        Me.lblLB_SensorCount.Size = New System.Drawing.Size(72, 23)
        Me.lblLB_SensorCount.TabIndex = 99
        Me.lblLB_SensorCount.Text = "-"
        Me.lblLB_SensorCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnLB_SensorCount
        '
        Me.btnLB_SensorCount.Location = New System.Drawing.Point(12, 22)
        Me.btnLB_SensorCount.Name = "btnLB_SensorCount"
        Me.btnLB_SensorCount.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_SensorCount.TabIndex = 98
        Me.btnLB_SensorCount.Text = "LB_SensorCnt( )"
        Me.btnLB_SensorCount.UseVisualStyleBackColor = True
        '
        'btnCloseAll
        '
        Me.btnCloseAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseAll.Location = New System.Drawing.Point(999, 672)
        Me.btnCloseAll.Name = "btnCloseAll"
        Me.btnCloseAll.Size = New System.Drawing.Size(75, 23)
        Me.btnCloseAll.TabIndex = 97
        Me.btnCloseAll.Text = "Close"
        Me.btnCloseAll.UseVisualStyleBackColor = True
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabPathAndSocket)
        Me.tabMain.Controls.Add(Me.tabIndexAddress)
        Me.tabMain.Controls.Add(Me.tabInitCW)
        Me.tabMain.Controls.Add(Me.tabMeasSettings_1)
        Me.tabMain.Controls.Add(Me.tabLimits)
        Me.tabMain.Controls.Add(Me.tabTriggering)
        Me.tabMain.Controls.Add(Me.tabExtAvgMaxHold)
        Me.tabMain.Controls.Add(Me.tabStoreRecall)
        Me.tabMain.Location = New System.Drawing.Point(16, 194)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(943, 392)
        Me.tabMain.TabIndex = 96
        '
        'tabPathAndSocket
        '
        Me.tabPathAndSocket.Controls.Add(Me.Label8)
        Me.tabPathAndSocket.Controls.Add(Me.btnStartSocket)
        Me.tabPathAndSocket.Controls.Add(Me.chkUseExplicit)
        Me.tabPathAndSocket.Controls.Add(Me.Label7)
        Me.tabPathAndSocket.Controls.Add(Me.Label6)
        Me.tabPathAndSocket.Controls.Add(Me.txtSocket)
        Me.tabPathAndSocket.Controls.Add(Me.txtPath)
        Me.tabPathAndSocket.Location = New System.Drawing.Point(4, 22)
        Me.tabPathAndSocket.Name = "tabPathAndSocket"
        Me.tabPathAndSocket.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPathAndSocket.Size = New System.Drawing.Size(935, 366)
        Me.tabPathAndSocket.TabIndex = 7
        Me.tabPathAndSocket.Text = "Path & Socket"
        Me.tabPathAndSocket.UseVisualStyleBackColor = True
        '
        'btnStartSocket
        '
        Me.btnStartSocket.Location = New System.Drawing.Point(30, 83)
        Me.btnStartSocket.Name = "btnStartSocket"
        Me.btnStartSocket.Size = New System.Drawing.Size(75, 23)
        Me.btnStartSocket.TabIndex = 5
        Me.btnStartSocket.Text = "Start Socket"
        Me.btnStartSocket.UseVisualStyleBackColor = True
        '
        'chkUseExplicit
        '
        Me.chkUseExplicit.AutoSize = True
        Me.chkUseExplicit.Location = New System.Drawing.Point(72, 8)
        Me.chkUseExplicit.Name = "chkUseExplicit"
        Me.chkUseExplicit.Size = New System.Drawing.Size(101, 17)
        Me.chkUseExplicit.TabIndex = 4
        Me.chkUseExplicit.Text = "Use Explicit Call"
        Me.chkUseExplicit.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(27, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Socket"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(37, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Path"
        '
        'txtSocket
        '
        Me.txtSocket.Location = New System.Drawing.Point(72, 57)
        Me.txtSocket.Name = "txtSocket"
        Me.txtSocket.Size = New System.Drawing.Size(438, 20)
        Me.txtSocket.TabIndex = 1
        '
        'txtPath
        '
        Me.txtPath.Location = New System.Drawing.Point(72, 31)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Size = New System.Drawing.Size(438, 20)
        Me.txtPath.TabIndex = 0
        '
        'tabIndexAddress
        '
        Me.tabIndexAddress.Controls.Add(Me.lblLB_DriverVersion)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_DriverVersion)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_GetSerNo_Addr)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_GetSerNo_Addr)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_GetSerNo_Idx)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_GetSerNo_Idx)
        Me.tabIndexAddress.Controls.Add(Me.lblIsSensorConnected_Addr_Rstl)
        Me.tabIndexAddress.Controls.Add(Me.lblIsSensorConnected_Addr_Parm)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_IsSensorConnected_Addr)
        Me.tabIndexAddress.Controls.Add(Me.udLB_IsSensorConnected_Addr)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_IsSensorConnected_Addr)
        Me.tabIndexAddress.Controls.Add(Me.lblIsSensorConnected_SN_Rslt)
        Me.tabIndexAddress.Controls.Add(Me.lblIsSensorConnected_SN_Parm)
        Me.tabIndexAddress.Controls.Add(Me.txtLB_IsSensorConnected_SN)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_IsSensorConnected_SN)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_IsSensorConnected_SN)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_GetModelNumber_Addr)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_GetModelNumber_Addr)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_GetModelNumber_Idx)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_GetModelNumber_Idx)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_GetModelNumber_SN)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_GetModelNumber_SN)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_SetCalDueDate)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_GetCalDueDate)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_GetCalDueDate)
        Me.tabIndexAddress.Controls.Add(Me.dtLB_SetCalDueDate)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_SetCalDueDate)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_BlinkLED_SN)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_BlinkLED_Addr)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_BlinkLED_Idx)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_ChangeAddress)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_SetAddress_SN)
        Me.tabIndexAddress.Controls.Add(Me.udLB_SetAddress_SN_Addr)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_SetAddress_SN)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_SetAddress_Idx)
        Me.tabIndexAddress.Controls.Add(Me.lblVersion)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_GetFirmwareVersion)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_GetIndex_SN)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_GetIndex_SN)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_GetIndex_Addr)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_GetIndex_Addr)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_BlinkLED_SN)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_BlinkLED_Addr)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_BlinkLED_Idx)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_WillAddressConflict)
        Me.tabIndexAddress.Controls.Add(Me.udLB_WillAddressConflict)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_WillAddressConflict)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_AddressConflictExists)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_AddressConflictExists)
        Me.tabIndexAddress.Controls.Add(Me.udLB_ChangeAddress_NewAddress)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_ChangeAddress)
        Me.tabIndexAddress.Controls.Add(Me.udLB_SetAddress_Idx_Address)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_SetAddress_Idx)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_GetAddress_Idx)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_GetAddress_Idx)
        Me.tabIndexAddress.Controls.Add(Me.lblLB_GetAddress_SN)
        Me.tabIndexAddress.Controls.Add(Me.btnLB_GetAddress_SN)
        Me.tabIndexAddress.Location = New System.Drawing.Point(4, 22)
        Me.tabIndexAddress.Name = "tabIndexAddress"
        Me.tabIndexAddress.Padding = New System.Windows.Forms.Padding(3)
        Me.tabIndexAddress.Size = New System.Drawing.Size(935, 366)
        Me.tabIndexAddress.TabIndex = 0
        Me.tabIndexAddress.Text = "Index && Address Functions"
        Me.tabIndexAddress.UseVisualStyleBackColor = True
        '
        'lblLB_DriverVersion
        '
        Me.lblLB_DriverVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_DriverVersion.Location = New System.Drawing.Point(153, 336)
        Me.lblLB_DriverVersion.Name = "lblLB_DriverVersion"
        Me.lblLB_DriverVersion.Size = New System.Drawing.Size(92, 20)
        Me.lblLB_DriverVersion.TabIndex = 149
        Me.lblLB_DriverVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_DriverVersion
        '
        Me.btnLB_DriverVersion.Location = New System.Drawing.Point(6, 335)
        Me.btnLB_DriverVersion.Name = "btnLB_DriverVersion"
        Me.btnLB_DriverVersion.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_DriverVersion.TabIndex = 148
        Me.btnLB_DriverVersion.Text = "LB_DriverVersion"
        Me.btnLB_DriverVersion.UseVisualStyleBackColor = True
        '
        'lblLB_GetSerNo_Addr
        '
        Me.lblLB_GetSerNo_Addr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetSerNo_Addr.Location = New System.Drawing.Point(153, 307)
        Me.lblLB_GetSerNo_Addr.Name = "lblLB_GetSerNo_Addr"
        Me.lblLB_GetSerNo_Addr.Size = New System.Drawing.Size(188, 20)
        Me.lblLB_GetSerNo_Addr.TabIndex = 147
        Me.lblLB_GetSerNo_Addr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetSerNo_Addr
        '
        Me.btnLB_GetSerNo_Addr.Location = New System.Drawing.Point(6, 306)
        Me.btnLB_GetSerNo_Addr.Name = "btnLB_GetSerNo_Addr"
        Me.btnLB_GetSerNo_Addr.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetSerNo_Addr.TabIndex = 145
        Me.btnLB_GetSerNo_Addr.Text = "LB_GetSerNo_Addr( )"
        Me.btnLB_GetSerNo_Addr.UseVisualStyleBackColor = True
        '
        'lblLB_GetSerNo_Idx
        '
        Me.lblLB_GetSerNo_Idx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetSerNo_Idx.Location = New System.Drawing.Point(153, 278)
        Me.lblLB_GetSerNo_Idx.Name = "lblLB_GetSerNo_Idx"
        Me.lblLB_GetSerNo_Idx.Size = New System.Drawing.Size(188, 20)
        Me.lblLB_GetSerNo_Idx.TabIndex = 142
        Me.lblLB_GetSerNo_Idx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetSerNo_Idx
        '
        Me.btnLB_GetSerNo_Idx.Location = New System.Drawing.Point(6, 277)
        Me.btnLB_GetSerNo_Idx.Name = "btnLB_GetSerNo_Idx"
        Me.btnLB_GetSerNo_Idx.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetSerNo_Idx.TabIndex = 140
        Me.btnLB_GetSerNo_Idx.Text = "LB_GetSerNo_Idx( )"
        Me.btnLB_GetSerNo_Idx.UseVisualStyleBackColor = True
        '
        'lblIsSensorConnected_Addr_Rstl
        '
        Me.lblIsSensorConnected_Addr_Rstl.AutoSize = True
        Me.lblIsSensorConnected_Addr_Rstl.Location = New System.Drawing.Point(626, 320)
        Me.lblIsSensorConnected_Addr_Rstl.Name = "lblIsSensorConnected_Addr_Rstl"
        Me.lblIsSensorConnected_Addr_Rstl.Size = New System.Drawing.Size(44, 13)
        Me.lblIsSensorConnected_Addr_Rstl.TabIndex = 139
        Me.lblIsSensorConnected_Addr_Rstl.Text = "Yes/No"
        '
        'lblIsSensorConnected_Addr_Parm
        '
        Me.lblIsSensorConnected_Addr_Parm.AutoSize = True
        Me.lblIsSensorConnected_Addr_Parm.Location = New System.Drawing.Point(531, 320)
        Me.lblIsSensorConnected_Addr_Parm.Name = "lblIsSensorConnected_Addr_Parm"
        Me.lblIsSensorConnected_Addr_Parm.Size = New System.Drawing.Size(45, 13)
        Me.lblIsSensorConnected_Addr_Parm.TabIndex = 138
        Me.lblIsSensorConnected_Addr_Parm.Text = "Address"
        '
        'lblLB_IsSensorConnected_Addr
        '
        Me.lblLB_IsSensorConnected_Addr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_IsSensorConnected_Addr.Location = New System.Drawing.Point(603, 334)
        Me.lblLB_IsSensorConnected_Addr.Name = "lblLB_IsSensorConnected_Addr"
        Me.lblLB_IsSensorConnected_Addr.Size = New System.Drawing.Size(92, 20)
        Me.lblLB_IsSensorConnected_Addr.TabIndex = 137
        Me.lblLB_IsSensorConnected_Addr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'udLB_IsSensorConnected_Addr
        '
        Me.udLB_IsSensorConnected_Addr.Location = New System.Drawing.Point(505, 334)
        Me.udLB_IsSensorConnected_Addr.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.udLB_IsSensorConnected_Addr.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.udLB_IsSensorConnected_Addr.Name = "udLB_IsSensorConnected_Addr"
        Me.udLB_IsSensorConnected_Addr.Size = New System.Drawing.Size(92, 20)
        Me.udLB_IsSensorConnected_Addr.TabIndex = 136
        Me.udLB_IsSensorConnected_Addr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udLB_IsSensorConnected_Addr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnLB_IsSensorConnected_Addr
        '
        Me.btnLB_IsSensorConnected_Addr.Location = New System.Drawing.Point(358, 333)
        Me.btnLB_IsSensorConnected_Addr.Name = "btnLB_IsSensorConnected_Addr"
        Me.btnLB_IsSensorConnected_Addr.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_IsSensorConnected_Addr.TabIndex = 135
        Me.btnLB_IsSensorConnected_Addr.Text = "IsSensorConnected_Addr( )"
        Me.btnLB_IsSensorConnected_Addr.UseVisualStyleBackColor = True
        '
        'lblIsSensorConnected_SN_Rslt
        '
        Me.lblIsSensorConnected_SN_Rslt.AutoSize = True
        Me.lblIsSensorConnected_SN_Rslt.Location = New System.Drawing.Point(626, 276)
        Me.lblIsSensorConnected_SN_Rslt.Name = "lblIsSensorConnected_SN_Rslt"
        Me.lblIsSensorConnected_SN_Rslt.Size = New System.Drawing.Size(44, 13)
        Me.lblIsSensorConnected_SN_Rslt.TabIndex = 134
        Me.lblIsSensorConnected_SN_Rslt.Text = "Yes/No"
        '
        'lblIsSensorConnected_SN_Parm
        '
        Me.lblIsSensorConnected_SN_Parm.AutoSize = True
        Me.lblIsSensorConnected_SN_Parm.Location = New System.Drawing.Point(531, 276)
        Me.lblIsSensorConnected_SN_Parm.Name = "lblIsSensorConnected_SN_Parm"
        Me.lblIsSensorConnected_SN_Parm.Size = New System.Drawing.Size(43, 13)
        Me.lblIsSensorConnected_SN_Parm.TabIndex = 133
        Me.lblIsSensorConnected_SN_Parm.Text = "Ser No."
        '
        'txtLB_IsSensorConnected_SN
        '
        Me.txtLB_IsSensorConnected_SN.Location = New System.Drawing.Point(505, 292)
        Me.txtLB_IsSensorConnected_SN.MaxLength = 10
        Me.txtLB_IsSensorConnected_SN.Name = "txtLB_IsSensorConnected_SN"
        Me.txtLB_IsSensorConnected_SN.Size = New System.Drawing.Size(92, 20)
        Me.txtLB_IsSensorConnected_SN.TabIndex = 132
        Me.txtLB_IsSensorConnected_SN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLB_IsSensorConnected_SN
        '
        Me.lblLB_IsSensorConnected_SN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_IsSensorConnected_SN.Location = New System.Drawing.Point(603, 292)
        Me.lblLB_IsSensorConnected_SN.Name = "lblLB_IsSensorConnected_SN"
        Me.lblLB_IsSensorConnected_SN.Size = New System.Drawing.Size(92, 20)
        Me.lblLB_IsSensorConnected_SN.TabIndex = 131
        Me.lblLB_IsSensorConnected_SN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_IsSensorConnected_SN
        '
        Me.btnLB_IsSensorConnected_SN.AutoSize = True
        Me.btnLB_IsSensorConnected_SN.Location = New System.Drawing.Point(358, 291)
        Me.btnLB_IsSensorConnected_SN.Name = "btnLB_IsSensorConnected_SN"
        Me.btnLB_IsSensorConnected_SN.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_IsSensorConnected_SN.TabIndex = 130
        Me.btnLB_IsSensorConnected_SN.Text = "IsSensorConnected_SN( )"
        Me.btnLB_IsSensorConnected_SN.UseVisualStyleBackColor = True
        '
        'lblLB_GetModelNumber_Addr
        '
        Me.lblLB_GetModelNumber_Addr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetModelNumber_Addr.Location = New System.Drawing.Point(505, 250)
        Me.lblLB_GetModelNumber_Addr.Name = "lblLB_GetModelNumber_Addr"
        Me.lblLB_GetModelNumber_Addr.Size = New System.Drawing.Size(190, 20)
        Me.lblLB_GetModelNumber_Addr.TabIndex = 127
        Me.lblLB_GetModelNumber_Addr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetModelNumber_Addr
        '
        Me.btnLB_GetModelNumber_Addr.Location = New System.Drawing.Point(358, 249)
        Me.btnLB_GetModelNumber_Addr.Name = "btnLB_GetModelNumber_Addr"
        Me.btnLB_GetModelNumber_Addr.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetModelNumber_Addr.TabIndex = 125
        Me.btnLB_GetModelNumber_Addr.Text = "GetModelNumber_Addr( )"
        Me.btnLB_GetModelNumber_Addr.UseVisualStyleBackColor = True
        '
        'lblLB_GetModelNumber_Idx
        '
        Me.lblLB_GetModelNumber_Idx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetModelNumber_Idx.Location = New System.Drawing.Point(505, 220)
        Me.lblLB_GetModelNumber_Idx.Name = "lblLB_GetModelNumber_Idx"
        Me.lblLB_GetModelNumber_Idx.Size = New System.Drawing.Size(190, 20)
        Me.lblLB_GetModelNumber_Idx.TabIndex = 122
        Me.lblLB_GetModelNumber_Idx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetModelNumber_Idx
        '
        Me.btnLB_GetModelNumber_Idx.Location = New System.Drawing.Point(358, 219)
        Me.btnLB_GetModelNumber_Idx.Name = "btnLB_GetModelNumber_Idx"
        Me.btnLB_GetModelNumber_Idx.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetModelNumber_Idx.TabIndex = 120
        Me.btnLB_GetModelNumber_Idx.Text = "GetModelNumber_Idx( )"
        Me.btnLB_GetModelNumber_Idx.UseVisualStyleBackColor = True
        '
        'lblLB_GetModelNumber_SN
        '
        Me.lblLB_GetModelNumber_SN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetModelNumber_SN.Location = New System.Drawing.Point(505, 189)
        Me.lblLB_GetModelNumber_SN.Name = "lblLB_GetModelNumber_SN"
        Me.lblLB_GetModelNumber_SN.Size = New System.Drawing.Size(190, 20)
        Me.lblLB_GetModelNumber_SN.TabIndex = 116
        Me.lblLB_GetModelNumber_SN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetModelNumber_SN
        '
        Me.btnLB_GetModelNumber_SN.AutoSize = True
        Me.btnLB_GetModelNumber_SN.Location = New System.Drawing.Point(358, 188)
        Me.btnLB_GetModelNumber_SN.Name = "btnLB_GetModelNumber_SN"
        Me.btnLB_GetModelNumber_SN.Size = New System.Drawing.Size(141, 27)
        Me.btnLB_GetModelNumber_SN.TabIndex = 115
        Me.btnLB_GetModelNumber_SN.Text = "GetModelNumber_SN( )"
        Me.btnLB_GetModelNumber_SN.UseVisualStyleBackColor = True
        '
        'lblLB_SetCalDueDate
        '
        Me.lblLB_SetCalDueDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetCalDueDate.Location = New System.Drawing.Point(603, 159)
        Me.lblLB_SetCalDueDate.Name = "lblLB_SetCalDueDate"
        Me.lblLB_SetCalDueDate.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_SetCalDueDate.TabIndex = 114
        Me.lblLB_SetCalDueDate.Text = "-"
        Me.lblLB_SetCalDueDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_GetCalDueDate
        '
        Me.lblLB_GetCalDueDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetCalDueDate.Location = New System.Drawing.Point(505, 130)
        Me.lblLB_GetCalDueDate.Name = "lblLB_GetCalDueDate"
        Me.lblLB_GetCalDueDate.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_GetCalDueDate.TabIndex = 113
        Me.lblLB_GetCalDueDate.Text = "-"
        Me.lblLB_GetCalDueDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetCalDueDate
        '
        Me.btnLB_GetCalDueDate.Location = New System.Drawing.Point(358, 130)
        Me.btnLB_GetCalDueDate.Name = "btnLB_GetCalDueDate"
        Me.btnLB_GetCalDueDate.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetCalDueDate.TabIndex = 112
        Me.btnLB_GetCalDueDate.Text = "LB_GetCalDueDate()"
        Me.btnLB_GetCalDueDate.UseVisualStyleBackColor = True
        '
        'dtLB_SetCalDueDate
        '
        Me.dtLB_SetCalDueDate.CustomFormat = "MM/dd/yy"
        Me.dtLB_SetCalDueDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtLB_SetCalDueDate.Location = New System.Drawing.Point(505, 160)
        Me.dtLB_SetCalDueDate.Name = "dtLB_SetCalDueDate"
        Me.dtLB_SetCalDueDate.Size = New System.Drawing.Size(92, 20)
        Me.dtLB_SetCalDueDate.TabIndex = 111
        '
        'btnLB_SetCalDueDate
        '
        Me.btnLB_SetCalDueDate.Location = New System.Drawing.Point(358, 159)
        Me.btnLB_SetCalDueDate.Name = "btnLB_SetCalDueDate"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

    'Shows a driver's answer: that the call failed and its code, else the value read (or, for a Set, the code).
    Private Function Rslt(ByVal rc As Integer, Optional ByVal value As Object = Nothing) As String
        ' Any negative return code counts as a failure and wins over the value, so a value the
        ' driver may not have filled is never shown; for example rc = -3 gives "Failed (-3)".
        If rc < 0 Then Return "Failed (" & rc & ")"
        ' With no value given, a non-negative code is shown as it stands. Set calls and
        ' LB_SensorCnt rely on this, so a return of 4 shows "4".
        If value Is Nothing Then Return rc.ToString
        ' For a StringBuilder from TextRslt this is the text the driver wrote into it. For Integer
        ' and Double values it is the default ToString of the current culture.
        Return value.ToString
    End Function

    'Shows a text that the driver writes into the StringBuilder it is given.
    Private Function TextRslt(ByVal read As Func(Of StringBuilder, Integer)) As String
        ' The buffer is created with capacity 256. Every lambda passed here reads Capacity back
        ' and hands it to the driver as the buffer length, so that length and this size cannot
        ' drift apart.
        Dim text As New StringBuilder(256)
        ' read(text) runs before Rslt is entered, so the driver has written into the same builder
        ' by the time Rslt calls ToString on it or decides to show the failure code instead.
        Return Rslt(read(text), text)
    End Function

    ''' <summary>
    ''' The code is read three ways: positive shows "Yes", zero shows "No", and negative shows
    ''' "Failed (n)". It is used for the IsSensorConnected, conflict and device-in-use queries.
    ''' </summary>
    Private Function YesNo(ByVal rc As Integer) As String
        Return Rslt(rc, If(rc > 0, "Yes", "No"))
    End Function

    Private Sub btnLB_SensorCount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SensorCount.Click
        ' The sensor count is the return code itself, so a count and a failure share one integer:
        ' three sensors show "3", while an error shows "Failed (-n)".
        lblLB_SensorCount.Text = Rslt(LB_SensorCnt())
    End Sub

    Private Sub btnLB_SensorList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SensorList.Click
        ' The whole list arrives as one text in a 4096-character buffer, and its Capacity is
        ' passed as the size the driver may fill.
        Dim list As New StringBuilder(4096)
        Dim rc As Integer = LB_SensorList(list, list.Capacity)
        ' The list box is emptied first, so it only ever shows the result of this call.
        lstLB_SensorList.Items.Clear()
        ' On failure the code is added as a single line of its own before the parsing loop runs
        ' over the buffer.
        If rc < 0 Then lstLB_SensorList.Items.Add(Rslt(rc))
        ' Rows are split on line feeds, and empty entries are dropped so a trailing line feed adds
        ' no blank item. Each row's first three space-separated fields fill the Idx, Adr and SN
        ' columns of the lblSensorList header.
        For Each row As String In list.ToString.Split(New Char() {ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            Dim field() As String = row.Split(" "c)
            ' The index is padded to 7 characters and the address to 9, so the rows line up under
            ' the Courier New header. For example, the row "2 17 A123" becomes "2" plus six
            ' spaces, "17" plus seven spaces, then "A123".
            lstLB_SensorList.Items.Add(String.Format("{0,-7}{1,-9}{2}", field(0), field(1), field(2)))
        Next
    End Sub

    Private Sub lstLB_SensorList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstLB_SensorList.SelectedIndexChanged
        ' Auto fill works only while "Auto fill on select" is checked and an item is actually
        ' selected. A selection set back to none gives Nothing here and is ignored.
        If Not chkAutoFill.Checked OrElse lstLB_SensorList.SelectedItem Is Nothing Then Exit Sub
        ' Splitting on spaces with empty entries removed undoes the column padding and recovers
        ' the three fields. A failure line such as "Failed (-3)" yields only two fields, so the
        ' length check below skips it.
        Dim field() As String = lstLB_SensorList.SelectedItem.ToString.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        If field.Length < 3 Then Exit Sub
        ' The strings are converted implicitly to the Decimal values of the up-down controls. A
        ' number outside a control's Minimum..Maximum makes NumericUpDown throw
        ' ArgumentOutOfRangeException.
        udIndex.Value = field(0)
        udAddress.Value = field(1)
        txtSerNo.Text = field(2)
        ' The model number is looked up by the serial number just placed in txtSerNo. The lambda
        ' reads txtSerNo.Text at the moment TextRslt invokes it.
        lblCurrMN.Text = TextRslt(Function(model) LB_GetModelNumber_SN(txtSerNo.Text, model, model.Capacity))
        lstOptions.Items.Clear()
        ' The options arrive as one comma-separated text, and each non-empty entry becomes one
        ' list item. On failure the single item is the "Failed (-n)" text.
        lstOptions.Items.AddRange(TextRslt(Function(options) LB_GetOptions_SN(txtSerNo.Text, options, options.Capacity)).Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

    ''' <summary>
    ''' Resets the Current Device group that the per-call handlers read their serial number, index
    ''' and address from.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtSerNo.Text = ""
        ' Index and address go back to the controls' Minimum, which is not the designer's starting
        ' Value of 1.
        udIndex.Value = udIndex.Minimum
        udAddress.Value = udAddress.Minimum
        lblCurrMN.Text = "-"
        lstOptions.Items.Clear()
    End Sub

    ''' <summary>
    ''' One handler serves both Close buttons, and closing the form ends every handler below, timers
    ''' included.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click, btnCloseAll.Click
        Me.Close()
    End Sub

    'Index & Address Functions

    Private Sub btnLB_DriverVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_DriverVersion.Click
        ' The driver version is read without any sensor selector: no serial number, index or
        ' address is passed.
        lblLB_DriverVersion.Text = TextRslt(Function(version) LB_DriverVersion(version, version.Capacity))
    End Sub

    Private Sub btnLB_GetFirmwareVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetFirmwareVersion.Click
        ' Like most calls on the later tabs, this one targets the sensor at the address in the
        ' Current Device group, not a control on its own tab.
        lblVersion.Text = TextRslt(Function(version) LB_GetFirmwareVersion(udAddress.Value, version, version.Capacity))
    End Sub

    Private Sub btnLB_GetSerNo_Addr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetSerNo_Addr.Click
        ' Reads a serial number by address into a fresh 256-character buffer.
        lblLB_GetSerNo_Addr.Text = TextRslt(Function(serNo) LB_GetSerNo_Addr(udAddress.Value, serNo, serNo.Capacity))
    End Sub

    Private Sub btnLB_GetSerNo_Idx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetSerNo_Idx.Click
        ' Reads a serial number by the index in the Current Device group.
        lblLB_GetSerNo_Idx.Text = TextRslt(Function(serNo) LB_GetSerNo_Idx(udIndex.Value, serNo, serNo.Capacity))
    End Sub

    Private Sub btnLB_IsSensorConnected_Addr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_IsSensorConnected_Addr.Click
        ' This query uses the tab's own address up-down, not udAddress, so it can probe an address
        ' other than the current device's.
        lblLB_IsSensorConnected_Addr.Text = YesNo(LB_IsSensorConnected_Addr(udLB_IsSensorConnected_Addr.Value))
    End Sub

    Private Sub btnLB_IsSensorConnected_SN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_IsSensorConnected_SN.Click
        ' The serial number comes from this tab's own text box, which is limited to 10 characters,
        ' not from txtSerNo.
        lblLB_IsSensorConnected_SN.Text = YesNo(LB_IsSensorConnected_SN(txtLB_IsSensorConnected_SN.Text))
    End Sub

    Private Sub btnLB_GetModelNumber_SN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetModelNumber_SN.Click
        ' These three calls fetch the same model number by serial number, index and address, so
        ' comparing the labels shows whether the three selectors point at one sensor.
        lblLB_GetModelNumber_SN.Text = TextRslt(Function(model) LB_GetModelNumber_SN(txtSerNo.Text, model, model.Capacity))
    End Sub

    Private Sub btnLB_GetModelNumber_Idx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetModelNumber_Idx.Click
        lblLB_GetModelNumber_Idx.Text = TextRslt(Function(model) LB_GetModelNumber_Idx(udIndex.Value, model, model.Capacity))
    End Sub

    Private Sub btnLB_GetModelNumber_Addr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetModelNumber_Addr.Click
        lblLB_GetModelNumber_Addr.Text = TextRslt(Function(model) LB_GetModelNumber_Addr(udAddress.Value, model, model.Capacity))
    End Sub

    Private Sub btnLB_GetCalDueDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetCalDueDate.Click
        Dim month, day, year As Integer
        ' The due date comes back as three separate integer out-parameters, in the order month,
        ' day, year.
        Dim rc As Integer = LB_GetCalDueDate(udAddress.Value, month, day, year)
        ' The date is built before Rslt looks at rc. DateSerial rolls out-of-range parts over, so
        ' month 13 becomes January of the following year, and the result is shown as MM/dd/yy.
        lblLB_GetCalDueDate.Text = Rslt(rc, Format(DateSerial(year, month, day), "MM/dd/yy"))
    End Sub

    Private Sub btnLB_SetCalDueDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetCalDueDate.Click
        ' The picker's Value also carries a time of day, but only month, day and year are passed
        ' on, in the same order that LB_GetCalDueDate returns them.
        Dim due As Date = dtLB_SetCalDueDate.Value
        lblLB_SetCalDueDate.Text = Rslt(LB_SetCalDueDate(udAddress.Value, due.Month, due.Day, due.Year))
    End Sub

    Private Sub btnLB_BlinkLED_SN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_BlinkLED_SN.Click
        ' These three calls blink the LED on the sensor chosen by serial number, address or index
        ' from the Current Device group. Only the return code is shown.
        lblLB_BlinkLED_SN.Text = Rslt(LB_BlinkLED_SN(txtSerNo.Text))
    End Sub

    Private Sub btnLB_BlinkLED_Addr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_BlinkLED_Addr.Click
        lblLB_BlinkLED_Addr.Text = Rslt(LB_BlinkLED_Addr(udAddress.Value))
    End Sub

    Private Sub btnLB_BlinkLED_Idx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_BlinkLED_Idx.Click
        lblLB_BlinkLED_Idx.Text = Rslt(LB_BlinkLED_Idx(udIndex.Value))
    End Sub

    Private Sub btnLB_GetIndex_SN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetIndex_SN.Click
        Dim idx As Integer
        ' idx is an out-parameter. It is displayed only when the code is non-negative; otherwise
        ' the failure text replaces it.
        lblLB_GetIndex_SN.Text = Rslt(LB_GetIndex_SN(txtSerNo.Text, idx), idx)
    End Sub

    Private Sub btnLB_GetIndex_Addr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetIndex_Addr.Click
        Dim idx As Integer
        ' Converts the current address to its index. Pairing it with GetAddress_Idx shows the
        ' mapping in both directions.
        lblLB_GetIndex_Addr.Text = Rslt(LB_GetIndex_Addr(udAddress.Value, idx), idx)
    End Sub

    Private Sub btnLB_GetAddress_Idx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetAddress_Idx.Click
        Dim addr As Integer
        ' Returns the address of the sensor at the given index, shown through the same
        ' code-or-value rule.
        lblLB_GetAddress_Idx.Text = Rslt(LB_GetAddress_Idx(udIndex.Value, addr), addr)
    End Sub

    Private Sub btnLB_GetAddress_SN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetAddress_SN.Click
        Dim addr As Integer
        ' Resolves the address from the serial number in txtSerNo.
        lblLB_GetAddress_SN.Text = Rslt(LB_GetAddress_SN(txtSerNo.Text, addr), addr)
    End Sub

    Private Sub btnLB_SetAddress_SN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetAddress_SN.Click
        ' The target is chosen by serial number and the new address comes from this tab's up-down.
        ' udAddress is not updated, so later address-based calls still use the old value.
        lblLB_SetAddress_SN.Text = Rslt(LB_SetAddress_SN(txtSerNo.Text, udLB_SetAddress_SN_Addr.Value))
    End Sub

    Private Sub btnLB_SetAddress_Idx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetAddress_Idx.Click
        ' Same as by serial number, but the sensor is chosen by index.
        lblLB_SetAddress_Idx.Text = Rslt(LB_SetAddress_Idx(udIndex.Value, udLB_SetAddress_Idx_Address.Value))
    End Sub

    Private Sub btnLB_ChangeAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_ChangeAddress.Click
        ' Moves the sensor at the current address to the new one; udAddress keeps the old number
        ' until it is edited or auto-filled again.
        lblLB_ChangeAddress.Text = Rslt(LB_ChangeAddress(udAddress.Value, udLB_ChangeAddress_NewAddress.Value))
    End Sub

    Private Sub btnLB_WillAddressConflict_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_WillAddressConflict.Click
        ' The tab's own up-down supplies the address to test. A positive code shows "Yes" and zero
        ' shows "No".
        lblLB_WillAddressConflict.Text = YesNo(LB_WillAddressConflict(udLB_WillAddressConflict.Value))
    End Sub

    Private Sub btnLB_AddressConflictExists_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_AddressConflictExists.Click
        ' Takes no address at all, so the answer does not depend on the Current Device group.
        lblLB_AddressConflictExists.Text = YesNo(LB_AddressConflictExists())
    End Sub

    'Init, CW & Pulse Mod

    Private Sub btnLB_InitializeSensor_SN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_InitializeSensor_SN.Click
        ' Each initialize call shows only its return code. The selectors are serial number,
        ' address and index from the Current Device group.
        lblLB_InitializeSensor_SN.Text = Rslt(LB_InitializeSensor_SN(txtSerNo.Text))
    End Sub

    Private Sub btnLB_InitializeSensor_Addr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_InitializeSensor_Addr.Click
        lblLB_InitializeSensor_Addr.Text = Rslt(LB_InitializeSensor_Addr(udAddress.Value))
    End Sub

    Private Sub btnLB_InitializeSensor_Idx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_InitializeSensor_Idx.Click
        lblLB_InitializeSensor_Idx.Text = Rslt(LB_InitializeSensor_Idx(udIndex.Value))
    End Sub

    'A click measures once; with "Cont" checked it starts tmrCW, whose ticks measure again until "Cont" is unchecked.
    Private Sub btnLB_MeasureCW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_MeasureCW.Click, tmrCW.Tick
        ' Every click and every tick copies the "Cont" box into the timer. A click with the box
        ' unchecked therefore measures once and stops any running repeat.
        tmrCW.Enabled = cbLB_MeasureCW.Checked
        ' A tick that arrives after "Cont" was unchecked has just disabled the timer, so it
        ' returns without measuring. A click always measures.
        If sender Is tmrCW AndAlso Not tmrCW.Enabled Then Exit Sub
        Dim power As Double, passFail As Integer
        If ckCWPF.Checked Then
            ' A nonzero passFail means Pass. The power is shown with six significant digits, so
            ' -12.3456789 prints as "-12.3457".
            lblLB_MeasureCW.Text = Rslt(LB_MeasureCW_PF(udAddress.Value, power, passFail), power.ToString("G6") & If(passFail <> 0, "  Pass", "  Fail"))
        Else
            lblLB_MeasureCW.Text = Rslt(LB_MeasureCW(udAddress.Value, power), power.ToString("G6"))
        End If
    End Sub

    Private Sub btnLB_MeasurePulse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_MeasurePulse.Click, tmrPulse.Tick
        ' Same start and stop logic as the CW handler, driven by cbLB_MeasurePulse and tmrPulse.
        tmrPulse.Enabled = cbLB_MeasurePulse.Checked
        If sender Is tmrPulse AndAlso Not tmrPulse.Enabled Then Exit Sub
        ' passFail stays 0 when the plain call is used, but it is only displayed when ckPulsePF is
        ' checked.
        Dim pulse, peak, average, dutyCycle As Double, passFail, rc As Integer
        If ckPulsePF.Checked Then
            rc = LB_MeasurePulse_PF(udAddress.Value, pulse, peak, average, dutyCycle, passFail)
        Else
            rc = LB_MeasurePulse(udAddress.Value, pulse, peak, average, dutyCycle)
        End If
        ' All four readings go into one label on separate lines. The Pass/Fail text appears only
        ' in pass/fail mode, and a failure replaces the whole block with the code.
        lblLB_MeasurePulse.Text = Rslt(rc, "Pulse: " & pulse.ToString("G6") & If(ckPulsePF.Checked, If(passFail <> 0, "  Pass", "  Fail"), "") & vbCrLf & "Peak: " & peak.ToString("G6") & vbCrLf & _
            "Average: " & average.ToString("G6") & vbCrLf & "Duty Cycle: " & dutyCycle.ToString("G6") & " %")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim peak, average, minimum As Double
        ' Delay and time are passed as the Decimal values of their up-downs, and the
        ' external-trigger flag as a Boolean. Peak, average and minimum come back as
        ' out-parameters.
        Dim rc As Integer = LB_MeasureBurst_DBM(udAddress.Value, udBurstDelay.Value, udBurstTime.Value, chkBurstTrigExt.Checked, peak, average, minimum)
        ' All three labels use the same rc, so a failure shows the same "Failed (n)" text in each.
        lblBurstPeak.Text = Rslt(rc, peak.ToString("G6"))
        lblBurstAvg.Text = Rslt(rc, average.ToString("G6"))
        lblBurstMin.Text = Rslt(rc, minimum.ToString("G6"))
    End Sub

    Private Sub btnLB_SetFrequency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetFrequency.Click
        ' Val reads the longest leading number using "." as the decimal point and ignoring spaces.
        ' For example "915e6 Hz" gives 915000000, and text with no leading number gives 0.
        lblLB_SetFrequency.Text = Rslt(LB_SetFrequency(udAddress.Value, Val(txtLB_SetFrequency.Text)))
    End Sub

    Private Sub btnLB_GetFrequency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetFrequency.Click
        Dim frequency As Double
        Dim rc As Integer = LB_GetFrequency(udAddress.Value, frequency)
        ' The frequency goes into the text box and the bare code into the label. On failure both
        ' show the failure text.
        txtLB_GetFrequency.Text = Rslt(rc, frequency)
        lblLB_GetFrequency.Text = Rslt(rc)
    End Sub

    Private Sub btnLB_SetAverages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetAverages.Click
        ' The average count is parsed with Val just like the frequency, so non-numeric text is
        ' sent as 0.
        lblLB_SetAverages.Text = Rslt(LB_SetAverages(udAddress.Value, Val(txtLB_SetAverages.Text)))
    End Sub

    Private Sub btnLB_GetAverages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetAverages.Click
        Dim averages As Integer
        Dim rc As Integer = LB_GetAverages(udAddress.Value, averages)
        ' The count goes to the text box and the code to the label, mirroring the frequency pair.
        txtLB_GetAverages.Text = Rslt(rc, averages)
        lblLB_GetAverages.Text = Rslt(rc)
    End Sub

    Private Sub btnLB_SetMeasurementPowerUnits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetMeasurementPowerUnits.Click
        ' The combo's item order is the code table in both directions: Set sends the selected
        ' position, and Get shows Items(units). With nothing selected, SelectedIndex is -1 and is
        ' passed as it is.
        lblLB_SetMeasurementPowerUnits.Text = Rslt(LB_SetMeasurementPowerUnits(udAddress.Value, cboLB_SetMeasurementPowerUnits.SelectedIndex))
    End Sub

    Private Sub btnLB_GetMeasurementPowerUnits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetMeasurementPowerUnits.Click
        Dim units As MEAS_UNITS
        ' The returned enum value is used directly as a position in the Set combo's items.
        lblLB_GetMeasurementPowerUnits.Text = Rslt(LB_GetMeasurementPowerUnits(udAddress.Value, units), cboLB_SetMeasurementPowerUnits.Items(units))
    End Sub


    'Meas Criteria & Offsets

    Private Sub btnLB_Set75OhmsEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_Set75OhmsEnabled.Click
        ' Every Enabled pair below follows this pattern: Set sends the combo position, and Get
        ' shows that combo's item at the returned STATE value.
        lblLB_Set75OhmsEnabled.Text = Rslt(LB_Set75OhmsEnabled(udAddress.Value, cboLB_Set75OhmsEnabled.SelectedIndex))
    End Sub

    Private Sub btnLB_Get75OhmsEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_Get75OhmsEnabled.Click
        Dim st As STATE
        lblLB_Get75OhmsEnabled.Text = Rslt(LB_Get75OhmsEnabled(udAddress.Value, st), cboLB_Set75OhmsEnabled.Items(st))
    End Sub

    Private Sub btnLB_SetResponseEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetResponseEnabled.Click
        lblLB_SetResponseEnabled.Text = Rslt(LB_SetResponseEnabled(udAddress.Value, cboLB_SetResponseEnabled.SelectedIndex))
    End Sub

    Private Sub btnLB_GetResponseEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetResponseEnabled.Click
        Dim st As STATE
        lblLB_GetResponseEnabled.Text = Rslt(LB_GetResponseEnabled(udAddress.Value, st), cboLB_SetResponseEnabled.Items(st))
    End Sub

    'Opens the sensor's frequency response in an InputBox, "frequency (Hz), correction (dB)" pairs separated by
    '"; ", and sets the table as edited on OK.
    Private Sub btnLB_SetResponse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetResponse.Click
        ' Both arrays hold 16 elements (indexes 0 to 15), and that length is passed as the
        ' capacity. count is set to how many pairs were filled.
        Dim frequencies(15), corrections(15) As Double, count As Integer
        Dim rc As Integer = LB_GetResponse(udAddress.Value, frequencies, corrections, frequencies.Length, count)
        ' When the read fails, no box is opened and the sensor keeps its table.
        If rc < 0 Then
            lblLB_SetResponse.Text = Rslt(rc)
            Exit Sub
        End If
        Dim pairs As New List(Of String)
        For i As Integer = 0 To count - 1
            ' Invariant culture keeps "." as the decimal separator, so the ", " between frequency
            ' and correction stays unambiguous; for example 1000000 and -0.15 become "1000000,
            ' -0.15".
            pairs.Add(String.Format(Globalization.CultureInfo.InvariantCulture, "{0}, {1}", frequencies(i), corrections(i)))
        Next
        Dim table As String = InputBox("Frequency (Hz), correction (dB); ...", "LB_Get(Set)Response", String.Join("; ", pairs))
        ' Cancel and an emptied box both return "", and both leave the sensor unchanged.
        If table = "" Then Exit Sub
        ' Every segment becomes a row, including an empty one after a trailing ";", which Val then
        ' reads as 0 Hz and 0 dB.
        Dim rows() As String = table.Split(";"c)
        ' The arrays are resized to the edited row count and the values read earlier are
        ' discarded. The new length can differ from 16.
        ReDim frequencies(rows.Length - 1), corrections(rows.Length - 1)
        For i As Integer = 0 To rows.Length - 1
            ' Appending "," guarantees that pair(1) exists. A row such as " 2e9" therefore gives
            ' pair(1) = "", which Val turns into 0 dB.
            Dim pair() As String = (rows(i) & ",").Split(","c)
            frequencies(i) = Val(pair(0))
            corrections(i) = Val(pair(1))
        Next
        ' rows.Length, not the earlier count, tells the driver how many pairs to take.
        lblLB_SetResponse.Text = Rslt(LB_SetResponse(udAddress.Value, frequencies, corrections, rows.Length))
    End Sub

    'Opens the sensor's pulse reference levels in an InputBox, "lower, middle, upper" in percent, and sets them on OK.
    Private Sub btnLB_SetPulseReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetPulseReference.Click
        Dim lower, middle, upper As Double
        ' The current levels are read first only to prefill the box. A failure stops before
        ' anything is set.
        Dim rc As Integer = LB_GetPulseReference(udAddress.Value, lower, middle, upper)
        If rc < 0 Then
            lblLB_SetPulseReference.Text = Rslt(rc)
            Exit Sub
        End If
        Dim levels As String = InputBox("Lower, middle, upper (%)", "LB_Get(Set)PulseReference", String.Format(Globalization.CultureInfo.InvariantCulture, "{0}, {1}, {2}", lower, middle, upper))
        If levels = "" Then Exit Sub
        ' Appending ",," makes sure three fields exist. For example "10, 50" splits into "10", "
        ' 50" and "", so upper becomes 0.
        Dim level() As String = (levels & ",,").Split(","c)
        lblLB_SetPulseReference.Text = Rslt(LB_SetPulseReference(udAddress.Value, Val(level(0)), Val(level(1)), Val(level(2))))
    End Sub

    Private Sub btnLB_SetCWReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetCWReference.Click
        ' The reference is passed as the Decimal value of the up-down.
        lblLB_SetCWReference.Text = Rslt(LB_SetCWReference(udAddress.Value, udLB_SetCWReference.Value))
    End Sub

    Private Sub btnLB_GetCWReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetCWReference.Click
        Dim reference As Double
        ' Reads the CW reference and shows it through the code-or-value rule.
        lblLB_GetCWReference.Text = Rslt(LB_GetCWReference(udAddress.Value, reference), reference)
    End Sub

    Private Sub btnLB_SetOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetOffset.Click
        ' Sends the offset from its up-down. The matching Get shows the value read, or the failure
        ' text.
        lblLB_SetOffset.Text = Rslt(LB_SetOffset(udAddress.Value, udLB_SetOffset.Value))
    End Sub

    Private Sub btnLB_GetOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetOffset.Click
        Dim offset As Double
        lblLB_GetOffset.Text = Rslt(LB_GetOffset(udAddress.Value, offset), offset)
    End Sub

    Private Sub btnLB_SetOffsetEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetOffsetEnabled.Click
        ' Offset enabling follows the same combo-position rule as the other Enabled pairs.
        lblLB_SetOffsetEnabled.Text = Rslt(LB_SetOffsetEnabled(udAddress.Value, cboLB_SetOffsetEnabled.SelectedIndex))
    End Sub

    Private Sub btnLB_GetOffsetEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetOffsetEnabled.Click
        Dim st As STATE
        lblLB_GetOffsetEnabled.Text = Rslt(LB_GetOffsetEnabled(udAddress.Value, st), cboLB_SetOffsetEnabled.Items(st))
    End Sub

    Private Sub btnSetDutyCyclePerCent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetDutyCyclePerCent.Click
        ' Sends the duty cycle in percent as the Decimal value of the up-down.
        lblSetDutyCyclePerCent.Text = Rslt(LB_SetDutyCyclePerCent(udAddress.Value, udSetDutyCyclePerCent.Value))
    End Sub

    Private Sub btnGetDutyCyclePerCent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetDutyCyclePerCent.Click
        Dim dutyCycle As Double
        ' Shows the duty cycle read with default Double formatting.
        lblGetDutyCyclePerCent.Text = Rslt(LB_GetDutyCyclePerCent(udAddress.Value, dutyCycle), dutyCycle)
    End Sub

    Private Sub btnSetDutyCycleEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetDutyCycleEnabled.Click
        ' The combo position is the state that is sent.
        lblSetDutyCycleEnabled.Text = Rslt(LB_SetDutyCycleEnabled(udAddress.Value, cboSetDutyCycleEnabled.SelectedIndex))
    End Sub

    Private Sub btnGetDutyCycleEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetDutyCycleEnabled.Click
        Dim st As STATE
        ' The returned STATE indexes the same combo, so both directions stay consistent.
        lblGetDutyCycleEnabled.Text = Rslt(LB_GetDutyCycleEnabled(udAddress.Value, st), cboSetDutyCycleEnabled.Items(st))
    End Sub

    Private Sub btnLB_SetPulseCriteria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetPulseCriteria.Click
        ' The pulse criteria value comes from its up-down, and the read-back below uses the
        ' code-or-value rule.
        lblLB_SetPulseCriteria.Text = Rslt(LB_SetPulseCriteria(udAddress.Value, udLB_SetPulseCriteria.Value))
    End Sub

    Private Sub btnLB_GetPulseCriteria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetPulseCriteria.Click
        Dim criteria As Double
        lblLB_GetPulseCriteria.Text = Rslt(LB_GetPulseCriteria(udAddress.Value, criteria), criteria)
    End Sub

    Private Sub btnSetAutoPulseEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetAutoPulseEnabled.Click
        ' Auto pulse follows the same combo-position rule.
        lblSetAutoPulseEnabled.Text = Rslt(LB_SetAutoPulseEnabled(udAddress.Value, cboSetAutoPulseEnabled.SelectedIndex))
    End Sub

    Private Sub btnGetAutoPulseEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetAutoPulseEnabled.Click
        Dim st As STATE
        lblGetAutoPulseEnabled.Text = Rslt(LB_GetAutoPulseEnabled(udAddress.Value, st), cboSetAutoPulseEnabled.Items(st))
    End Sub

    Private Sub btnLB_SetAntiAliasing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetAntiAliasing.Click
        ' Anti-aliasing uses its combo position for Set and its items for Get.
        lblLB_SetAntiAliasing.Text = Rslt(LB_SetAntiAliasing(udAddress.Value, cboLB_SetAntiAliasing.SelectedIndex))
    End Sub

    Private Sub btnLB_GetAntiAliasing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetAntiAliasing.Click
        Dim st As STATE
        lblLB_GetAntiAliasing.Text = Rslt(LB_GetAntiAliasing(udAddress.Value, st), cboLB_SetAntiAliasing.Items(st))
    End Sub


    'Limits

    Private Sub btnLB_SetLimitEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetLimitEnabled.Click
        ' Limit checking uses the LIMIT_STATE combo in the same position-as-code way.
        lblLB_SetLimitEnabled_Rslt.Text = Rslt(LB_SetLimitEnabled(udAddress.Value, cboLB_SetLimitEnabled_State.SelectedIndex))
    End Sub

    Private Sub btnLB_GetLimitEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetLimitEnabled.Click
        Dim st As LIMIT_STATE
        Dim rc As Integer = LB_GetLimitEnabled(udAddress.Value, st)
        ' The state text and the bare code go to two labels, and both show the failure text when
        ' rc is negative.
        lblLB_GetLimitEnabled_State.Text = Rslt(rc, cboLB_SetLimitEnabled_State.Items(st))
        lblLB_GetLimitEnabled_Rslt.Text = Rslt(rc)
    End Sub

    Private Sub btnSetSingleSidedLimit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetSingleSidedLimit.Click
        ' The limit value and the rule's combo position are sent together.
        lblSetSingleSidedLimit.Text = Rslt(LB_SetSingleSidedLimit(udAddress.Value, udSetSingleSidedLimit.Value, cboSetSingleSidedLimit_Rule.SelectedIndex))
    End Sub

    Private Sub btnLB_GetSingleSidedLimit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetSingleSidedLimit.Click
        Dim limit As Double, rule As SINGLE_SIDED_RULE
        Dim rc As Integer = LB_GetSingleSidedLimit(udAddress.Value, limit, rule)
        ' The limit's default formatting is joined to the rule's combo text by a space.
        lblGetSingleSidedLimit.Text = Rslt(rc, limit & " " & cboSetSingleSidedLimit_Rule.Items(rule))
    End Sub

    Private Sub btnSetDoubleSidedLimit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetDoubleSidedLimit.Click
        ' Lower, upper and the rule position from its combo are sent in that order.
        lblLB_SetDoubleSidedLimit.Text = Rslt(LB_SetDoubleSidedLimit(udAddress.Value, udLB_SetDoubleSidedLimit_Lower.Value, udLB_SetDoubleSidedLimit_Upper.Value, cboLB_SetDoubleSidedLimit_Rule.SelectedIndex))
    End Sub

    Private Sub btnGetDoubleSidedLimit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetDoubleSidedLimit.Click
        Dim lower, upper As Double, rule As DOUBLE_SIDED_RULE
        Dim rc As Integer = LB_GetDoubleSidedLimit(udAddress.Value, lower, upper, rule)
        ' Shows "lower to upper" on one line and the rule text on the next, with the code in a
        ' separate label.
        lblGetDoubleSidedLimit.Text = Rslt(rc, lower & " to " & upper & vbCrLf & cboLB_SetDoubleSidedLimit_Rule.Items(rule))
        lblGetDoubleSidedLimit_Rslt.Text = Rslt(rc)
    End Sub

    'Triggering
    Private Sub btnSetTTLTriggerInTimeOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetTTLTriggerInTimeOut.Click
        ' The timeout is the Decimal value of the up-down, and the Get below reads it back as an
        ' Integer.
        lblSetTTLTriggerInTimeOut.Text = Rslt(LB_SetTTLTriggerInTimeOut(udAddress.Value, udSetTTLTriggerInTimeOut.Value))
    End Sub

    Private Sub btnGetTTLTriggerInTimeOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTTLTriggerInTimeOut.Click
        Dim timeOut As Integer
        lblGetTTLTriggerInTimeOut.Text = Rslt(LB_GetTTLTriggerInTimeOut(udAddress.Value, timeOut), timeOut)
    End Sub

    Private Sub btnSetTTLTriggerInEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetTTLTriggerInEnabled.Click
        ' The four TTL In/Out Enabled/Inverted pairs all map combo position to STATE in both
        ' directions.
        lblSetTTLTriggerInEnabled.Text = Rslt(LB_SetTTLTriggerInEnabled(udAddress.Value, cboSetTTLTriggerInEnabled.SelectedIndex))
    End Sub

    Private Sub btnGetTTLTriggerInEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTTLTriggerInEnabled.Click
        Dim st As STATE
        lblGetTTLTriggerInEnabled.Text = Rslt(LB_GetTTLTriggerInEnabled(udAddress.Value, st), cboSetTTLTriggerInEnabled.Items(st))
    End Sub

    Private Sub btnSetTTLTriggerInInverted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetTTLTriggerInInverted.Click
        lblSetTTLTriggerInInverted.Text = Rslt(LB_SetTTLTriggerInInverted(udAddress.Value, cboSetTTLTriggerInInverted.SelectedIndex))
    End Sub

    Private Sub btnGetTTLTriggerInInverted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTTLTriggerInInverted.Click
        Dim st As STATE
        lblGetTTLTriggerInInverted.Text = Rslt(LB_GetTTLTriggerInInverted(udAddress.Value, st), cboSetTTLTriggerInInverted.Items(st))
    End Sub

    Private Sub btnSetTTLTriggerOutEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetTTLTriggerOutEnabled.Click
        lblSetTTLTriggerOutEnabled.Text = Rslt(LB_SetTTLTriggerOutEnabled(udAddress.Value, cboSetTTLTriggerOutEnabled.SelectedIndex))
    End Sub

    Private Sub btnGetTTLTriggerOutEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTTLTriggerOutEnabled.Click
        Dim st As STATE
        lblGetTTLTriggerOutEnabled.Text = Rslt(LB_GetTTLTriggerOutEnabled(udAddress.Value, st), cboSetTTLTriggerOutEnabled.Items(st))
    End Sub

    Private Sub btnSetTTLTriggerOutInverted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetTTLTriggerOutInverted.Click
        lblSetTTLTriggerOutInverted.Text = Rslt(LB_SetTTLTriggerOutInverted(udAddress.Value, cboSetTTLTriggerOutInverted.SelectedIndex))
    End Sub

    Private Sub btnGetTTLTriggerOutInverted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTTLTriggerOutInverted.Click
        Dim st As STATE
        lblGetTTLTriggerOutInverted.Text = Rslt(LB_GetTTLTriggerOutInverted(udAddress.Value, st), cboSetTTLTriggerOutInverted.Items(st))
    End Sub


    'Ext Avg & Max Hold

    Private Sub btnLB_SetExtendedAveraging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetExtendedAveraging.Click
        ' Sends the extended average count from its up-down; the Get below reads it back as an
        ' Integer.
        lblLB_SetExtendedAveraging.Text = Rslt(LB_SetExtendedAveraging(udAddress.Value, udLB_SetExtendedAveraging.Value))
    End Sub

    Private Sub btnLB_GetExtendedAveraging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetExtendedAveraging.Click
        Dim averages As Integer
        lblLB_GetExtendedAveraging.Text = Rslt(LB_GetExtendedAveraging(udAddress.Value, averages), averages)
    End Sub

    Private Sub btnLB_SetExtendedAveragingEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetExtendedAveragingEnabled.Click
        ' Enabling extended averaging follows the same combo-position rule.
        lblLB_SetExtendedAveragingEnabled.Text = Rslt(LB_SetExtendedAveragingEnabled(udAddress.Value, cboLB_SetExtendedAveragingEnabled.SelectedIndex))
    End Sub

    Private Sub btnLB_GetExtendedAveragingEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetExtendedAveragingEnabled.Click
        Dim st As STATE
        lblLB_GetExtendedAveragingEnabled.Text = Rslt(LB_GetExtendedAveragingEnabled(udAddress.Value, st), cboLB_SetExtendedAveragingEnabled.Items(st))
    End Sub

    Private Sub btnLB_ResetExtendedAveraging_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_ResetExtendedAveraging.Click
        ' The reset takes only the address and shows only the code.
        lblLB_ResetExtendedAveraging.Text = Rslt(LB_ResetExtendedAveraging(udAddress.Value))
    End Sub

    Private Sub btnLB_SetMaxHoldEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_SetMaxHoldEnabled.Click
        ' Max hold enabling uses the combo's position and items.
        lblLB_SetMaxHoldEnabled.Text = Rslt(LB_SetMaxHoldEnabled(udAddress.Value, cboLB_SetMaxHoldEnabled.SelectedIndex))
    End Sub

    Private Sub btnLB_GetMaxHoldEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_GetMaxHoldEnabled.Click
        Dim st As STATE
        lblLB_GetMaxHoldEnabled.Text = Rslt(LB_GetMaxHoldEnabled(udAddress.Value, st), cboLB_SetMaxHoldEnabled.Items(st))
    End Sub

    Private Sub btnLB_ResetMaxHold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_ResetMaxHold.Click
        ' Resets max hold at the current address and shows only the code.
        lblLB_ResetMaxHold.Text = Rslt(LB_ResetMaxHold(udAddress.Value))
    End Sub

    'Store, Recall & Misc
    Private Sub btnLB_IsDeviceInUse_SN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_IsDeviceInUse_SN.Click
        ' The serial number comes from this tab's own text box, and a positive code reads as
        ' "Yes".
        lblLB_IsDeviceInUse_SN.Text = YesNo(LB_IsDeviceInUse_SN(txtLB_IsDeviceInUse_SN.Text))
    End Sub

    Private Sub btnLB_IsDeviceInUse_Addr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_IsDeviceInUse_Addr.Click
        ' This query uses the tab's own address up-down rather than udAddress.
        lblLB_IsDeviceInUse_Addr.Text = YesNo(LB_IsDeviceInUse_Addr(udLB_IsDeviceInUse_Addr.Value))
    End Sub

    Private Sub btnLB_Store_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_Store.Click
        ' The register number comes from the Store up-down; Recall below reads its register from a
        ' separate up-down.
        lblLB_Store.Text = Rslt(LB_Store(udAddress.Value, udLB_Store.Value))
    End Sub

    Private Sub btnLB_Recall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_Recall.Click
        lblLB_Recall.Text = Rslt(LB_Recall(udAddress.Value, udLB_Recall.Value))
    End Sub

    Private Sub btnLB_ResetRegStates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_ResetRegStates.Click
        ' Both resets act on the current address and show only the return code.
        lblLB_ResetRegStates.Text = Rslt(LB_ResetRegStates(udAddress.Value))
    End Sub

    Private Sub btnLB_ResetCurrentState_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_ResetCurrentState.Click
        lblLB_ResetCurrentState.Text = Rslt(LB_ResetCurrentState(udAddress.Value))
    End Sub

    Private Sub btnLB_WriteStateToINI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_WriteStateToINI.Click
        ' Writing and reading the state file each take only the address.
        lblLB_WriteStateToINI.Text = Rslt(LB_WriteStateToINI(udAddress.Value))
    End Sub

    Private Sub btnLB_ReadStateFromINI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLB_ReadStateFromINI.Click
        lblLB_ReadStateFromINI.Text = Rslt(LB_ReadStateFromINI(udAddress.Value))
    End Sub

    'Path & Socket: with "Use Explicit Call" checked the driver is given the Path and the Socket typed, else it takes its defaults.
    Private Sub btnStartSocket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartSocket.Click
        ' VB's If operator evaluates only the chosen branch, so the driver is called once. With
        ' the box unchecked, Nothing is passed for both the path and the socket.
        Dim rc As Integer = If(chkUseExplicit.Checked, LB_StartSocket(txtPath.Text, txtSocket.Text), LB_StartSocket(Nothing, Nothing))
        ' The result goes to a message box rather than a label, and a non-negative code is shown
        ' as a number.
        MsgBox("LB_StartSocket: " & Rslt(rc))
    End Sub

End Class

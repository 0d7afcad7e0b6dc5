Partial Public Class RgrTest_Tabbed
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.btnLB_SetCalDueDate.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_SetCalDueDate.TabIndex = 110
        Me.btnLB_SetCalDueDate.Text = "LB_SetCalDueDate()"
        Me.btnLB_SetCalDueDate.UseVisualStyleBackColor = True
        '
        'lblLB_BlinkLED_SN
        '
        Me.lblLB_BlinkLED_SN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_BlinkLED_SN.Location = New System.Drawing.Point(505, 72)
        Me.lblLB_BlinkLED_SN.Name = "lblLB_BlinkLED_SN"
        Me.lblLB_BlinkLED_SN.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_BlinkLED_SN.TabIndex = 109
        Me.lblLB_BlinkLED_SN.Text = "-"
        Me.lblLB_BlinkLED_SN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_BlinkLED_Addr
        '
        Me.lblLB_BlinkLED_Addr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_BlinkLED_Addr.Location = New System.Drawing.Point(505, 42)
        Me.lblLB_BlinkLED_Addr.Name = "lblLB_BlinkLED_Addr"
        Me.lblLB_BlinkLED_Addr.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_BlinkLED_Addr.TabIndex = 108
        Me.lblLB_BlinkLED_Addr.Text = "-"
        Me.lblLB_BlinkLED_Addr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_BlinkLED_Idx
        '
        Me.lblLB_BlinkLED_Idx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_BlinkLED_Idx.Location = New System.Drawing.Point(505, 13)
        Me.lblLB_BlinkLED_Idx.Name = "lblLB_BlinkLED_Idx"
        Me.lblLB_BlinkLED_Idx.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_BlinkLED_Idx.TabIndex = 107
        Me.lblLB_BlinkLED_Idx.Text = "-"
        Me.lblLB_BlinkLED_Idx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_ChangeAddress
        '
        Me.lblLB_ChangeAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_ChangeAddress.Location = New System.Drawing.Point(249, 129)
        Me.lblLB_ChangeAddress.Name = "lblLB_ChangeAddress"
        Me.lblLB_ChangeAddress.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_ChangeAddress.TabIndex = 106
        Me.lblLB_ChangeAddress.Text = "-"
        Me.lblLB_ChangeAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_SetAddress_SN
        '
        Me.lblLB_SetAddress_SN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetAddress_SN.Location = New System.Drawing.Point(249, 100)
        Me.lblLB_SetAddress_SN.Name = "lblLB_SetAddress_SN"
        Me.lblLB_SetAddress_SN.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_SetAddress_SN.TabIndex = 105
        Me.lblLB_SetAddress_SN.Text = "-"
        Me.lblLB_SetAddress_SN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'udLB_SetAddress_SN_Addr
        '
        Me.udLB_SetAddress_SN_Addr.Location = New System.Drawing.Point(153, 101)
        Me.udLB_SetAddress_SN_Addr.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.udLB_SetAddress_SN_Addr.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.udLB_SetAddress_SN_Addr.Name = "udLB_SetAddress_SN_Addr"
        Me.udLB_SetAddress_SN_Addr.Size = New System.Drawing.Size(92, 20)
        Me.udLB_SetAddress_SN_Addr.TabIndex = 103
        Me.udLB_SetAddress_SN_Addr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udLB_SetAddress_SN_Addr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnLB_SetAddress_SN
        '
        Me.btnLB_SetAddress_SN.Location = New System.Drawing.Point(6, 100)
        Me.btnLB_SetAddress_SN.Name = "btnLB_SetAddress_SN"
        Me.btnLB_SetAddress_SN.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_SetAddress_SN.TabIndex = 102
        Me.btnLB_SetAddress_SN.Text = "LB_SetAddress_SN( )"
        Me.btnLB_SetAddress_SN.UseVisualStyleBackColor = True
        '
        'lblLB_SetAddress_Idx
        '
        Me.lblLB_SetAddress_Idx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetAddress_Idx.Location = New System.Drawing.Point(249, 71)
        Me.lblLB_SetAddress_Idx.Name = "lblLB_SetAddress_Idx"
        Me.lblLB_SetAddress_Idx.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_SetAddress_Idx.TabIndex = 101
        Me.lblLB_SetAddress_Idx.Text = "-"
        Me.lblLB_SetAddress_Idx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVersion
        '
        Me.lblVersion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVersion.Location = New System.Drawing.Point(505, 101)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(92, 23)
        Me.lblVersion.TabIndex = 97
        Me.lblVersion.Text = "-"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetFirmwareVersion
        '
        Me.btnLB_GetFirmwareVersion.Location = New System.Drawing.Point(358, 101)
        Me.btnLB_GetFirmwareVersion.Name = "btnLB_GetFirmwareVersion"
        Me.btnLB_GetFirmwareVersion.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetFirmwareVersion.TabIndex = 96
        Me.btnLB_GetFirmwareVersion.Text = "LB_GetFirmwareVersion()"
        Me.btnLB_GetFirmwareVersion.UseVisualStyleBackColor = True
        '
        'lblLB_GetIndex_SN
        '
        Me.lblLB_GetIndex_SN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetIndex_SN.Location = New System.Drawing.Point(153, 187)
        Me.lblLB_GetIndex_SN.Name = "lblLB_GetIndex_SN"
        Me.lblLB_GetIndex_SN.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_GetIndex_SN.TabIndex = 93
        Me.lblLB_GetIndex_SN.Text = "-"
        Me.lblLB_GetIndex_SN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetIndex_SN
        '
        Me.btnLB_GetIndex_SN.Location = New System.Drawing.Point(6, 187)
        Me.btnLB_GetIndex_SN.Name = "btnLB_GetIndex_SN"
        Me.btnLB_GetIndex_SN.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetIndex_SN.TabIndex = 91
        Me.btnLB_GetIndex_SN.Text = "LB_GetIndex_SN( )"
        Me.btnLB_GetIndex_SN.UseVisualStyleBackColor = True
        '
        'lblLB_GetIndex_Addr
        '
        Me.lblLB_GetIndex_Addr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetIndex_Addr.Location = New System.Drawing.Point(153, 158)
        Me.lblLB_GetIndex_Addr.Name = "lblLB_GetIndex_Addr"
        Me.lblLB_GetIndex_Addr.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_GetIndex_Addr.TabIndex = 90
        Me.lblLB_GetIndex_Addr.Text = "-"
        Me.lblLB_GetIndex_Addr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetIndex_Addr
        '
        Me.btnLB_GetIndex_Addr.Location = New System.Drawing.Point(6, 158)
        Me.btnLB_GetIndex_Addr.Name = "btnLB_GetIndex_Addr"
        Me.btnLB_GetIndex_Addr.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetIndex_Addr.TabIndex = 86
        Me.btnLB_GetIndex_Addr.Text = "LB_GetIndex_Addr( )"
        Me.btnLB_GetIndex_Addr.UseVisualStyleBackColor = True
        '
        'btnLB_BlinkLED_SN
        '
        Me.btnLB_BlinkLED_SN.Location = New System.Drawing.Point(358, 72)
        Me.btnLB_BlinkLED_SN.Name = "btnLB_BlinkLED_SN"
        Me.btnLB_BlinkLED_SN.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_BlinkLED_SN.TabIndex = 81
        Me.btnLB_BlinkLED_SN.Text = "LB_BlinkLED_SN( )"
        Me.btnLB_BlinkLED_SN.UseVisualStyleBackColor = True
        '
        'btnLB_BlinkLED_Addr
        '
        Me.btnLB_BlinkLED_Addr.Location = New System.Drawing.Point(358, 42)
        Me.btnLB_BlinkLED_Addr.Name = "btnLB_BlinkLED_Addr"
        Me.btnLB_BlinkLED_Addr.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_BlinkLED_Addr.TabIndex = 79
        Me.btnLB_BlinkLED_Addr.Text = "LB_BlinkLED_Addr( )"
        Me.btnLB_BlinkLED_Addr.UseVisualStyleBackColor = True
        '
        'btnLB_BlinkLED_Idx
        '
        Me.btnLB_BlinkLED_Idx.Location = New System.Drawing.Point(358, 13)
        Me.btnLB_BlinkLED_Idx.Name = "btnLB_BlinkLED_Idx"
        Me.btnLB_BlinkLED_Idx.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_BlinkLED_Idx.TabIndex = 77
        Me.btnLB_BlinkLED_Idx.Text = "LB_BlinkLED_Idx( )"
        Me.btnLB_BlinkLED_Idx.UseVisualStyleBackColor = True
        '
        'lblLB_WillAddressConflict
        '
        Me.lblLB_WillAddressConflict.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_WillAddressConflict.Location = New System.Drawing.Point(249, 248)
        Me.lblLB_WillAddressConflict.Name = "lblLB_WillAddressConflict"
        Me.lblLB_WillAddressConflict.Size = New System.Drawing.Size(94, 23)
        Me.lblLB_WillAddressConflict.TabIndex = 73
        Me.lblLB_WillAddressConflict.Text = "not tested"
        Me.lblLB_WillAddressConflict.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'udLB_WillAddressConflict
        '
        Me.udLB_WillAddressConflict.Location = New System.Drawing.Point(153, 249)
        Me.udLB_WillAddressConflict.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.udLB_WillAddressConflict.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.udLB_WillAddressConflict.Name = "udLB_WillAddressConflict"
        Me.udLB_WillAddressConflict.Size = New System.Drawing.Size(92, 20)
        Me.udLB_WillAddressConflict.TabIndex = 72
        Me.udLB_WillAddressConflict.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udLB_WillAddressConflict.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnLB_WillAddressConflict
        '
        Me.btnLB_WillAddressConflict.Location = New System.Drawing.Point(6, 248)
        Me.btnLB_WillAddressConflict.Name = "btnLB_WillAddressConflict"
        Me.btnLB_WillAddressConflict.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_WillAddressConflict.TabIndex = 71
        Me.btnLB_WillAddressConflict.Text = "LB_WillAddressConflict( )"
        Me.btnLB_WillAddressConflict.UseVisualStyleBackColor = True
        '
        'lblLB_AddressConflictExists
        '
        Me.lblLB_AddressConflictExists.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_AddressConflictExists.Location = New System.Drawing.Point(153, 219)
        Me.lblLB_AddressConflictExists.Name = "lblLB_AddressConflictExists"
        Me.lblLB_AddressConflictExists.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_AddressConflictExists.TabIndex = 70
        Me.lblLB_AddressConflictExists.Text = "not tested"
        Me.lblLB_AddressConflictExists.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_AddressConflictExists
        '
        Me.btnLB_AddressConflictExists.Location = New System.Drawing.Point(6, 219)
        Me.btnLB_AddressConflictExists.Name = "btnLB_AddressConflictExists"
        Me.btnLB_AddressConflictExists.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_AddressConflictExists.TabIndex = 69
        Me.btnLB_AddressConflictExists.Text = "LB_AddressConflictExists( )"
        Me.btnLB_AddressConflictExists.UseVisualStyleBackColor = True
        '
        'udLB_ChangeAddress_NewAddress
        '
        Me.udLB_ChangeAddress_NewAddress.Location = New System.Drawing.Point(153, 130)
        Me.udLB_ChangeAddress_NewAddress.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.udLB_ChangeAddress_NewAddress.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.udLB_ChangeAddress_NewAddress.Name = "udLB_ChangeAddress_NewAddress"
        Me.udLB_ChangeAddress_NewAddress.Size = New System.Drawing.Size(92, 20)
        Me.udLB_ChangeAddress_NewAddress.TabIndex = 66
        Me.udLB_ChangeAddress_NewAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udLB_ChangeAddress_NewAddress.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnLB_ChangeAddress
        '
        Me.btnLB_ChangeAddress.Location = New System.Drawing.Point(6, 129)
        Me.btnLB_ChangeAddress.Name = "btnLB_ChangeAddress"
        Me.btnLB_ChangeAddress.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_ChangeAddress.TabIndex = 64
        Me.btnLB_ChangeAddress.Text = "LB_ChangeAddress"
        Me.btnLB_ChangeAddress.UseVisualStyleBackColor = True
        '
        'udLB_SetAddress_Idx_Address
        '
        Me.udLB_SetAddress_Idx_Address.Location = New System.Drawing.Point(153, 72)
        Me.udLB_SetAddress_Idx_Address.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.udLB_SetAddress_Idx_Address.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.udLB_SetAddress_Idx_Address.Name = "udLB_SetAddress_Idx_Address"
        Me.udLB_SetAddress_Idx_Address.Size = New System.Drawing.Size(92, 20)
        Me.udLB_SetAddress_Idx_Address.TabIndex = 61
        Me.udLB_SetAddress_Idx_Address.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udLB_SetAddress_Idx_Address.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnLB_SetAddress_Idx
        '
        Me.btnLB_SetAddress_Idx.Location = New System.Drawing.Point(6, 71)
        Me.btnLB_SetAddress_Idx.Name = "btnLB_SetAddress_Idx"
        Me.btnLB_SetAddress_Idx.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_SetAddress_Idx.TabIndex = 59
        Me.btnLB_SetAddress_Idx.Text = "LB_SetAddress_Idx( )"
        Me.btnLB_SetAddress_Idx.UseVisualStyleBackColor = True
        '
        'lblLB_GetAddress_Idx
        '
        Me.lblLB_GetAddress_Idx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetAddress_Idx.Location = New System.Drawing.Point(153, 13)
        Me.lblLB_GetAddress_Idx.Name = "lblLB_GetAddress_Idx"
        Me.lblLB_GetAddress_Idx.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_GetAddress_Idx.TabIndex = 58
        Me.lblLB_GetAddress_Idx.Text = "-"
        Me.lblLB_GetAddress_Idx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetAddress_Idx
        '
        Me.btnLB_GetAddress_Idx.Location = New System.Drawing.Point(6, 13)
        Me.btnLB_GetAddress_Idx.Name = "btnLB_GetAddress_Idx"
        Me.btnLB_GetAddress_Idx.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetAddress_Idx.TabIndex = 56
        Me.btnLB_GetAddress_Idx.Text = "LB_GetAddress_Idx( )"
        Me.btnLB_GetAddress_Idx.UseVisualStyleBackColor = True
        '
        'lblLB_GetAddress_SN
        '
        Me.lblLB_GetAddress_SN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetAddress_SN.Location = New System.Drawing.Point(153, 42)
        Me.lblLB_GetAddress_SN.Name = "lblLB_GetAddress_SN"
        Me.lblLB_GetAddress_SN.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_GetAddress_SN.TabIndex = 55
        Me.lblLB_GetAddress_SN.Text = "-"
        Me.lblLB_GetAddress_SN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetAddress_SN
        '
        Me.btnLB_GetAddress_SN.Location = New System.Drawing.Point(6, 42)
        Me.btnLB_GetAddress_SN.Name = "btnLB_GetAddress_SN"
        Me.btnLB_GetAddress_SN.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetAddress_SN.TabIndex = 53
        Me.btnLB_GetAddress_SN.Text = "LB_GetAddress_SN( )"
        Me.btnLB_GetAddress_SN.UseVisualStyleBackColor = True
        '
        'tabInitCW
        '
        Me.tabInitCW.Controls.Add(Me.Label5)
        Me.tabInitCW.Controls.Add(Me.Label4)
        Me.tabInitCW.Controls.Add(Me.Label3)
        Me.tabInitCW.Controls.Add(Me.Label2)
        Me.tabInitCW.Controls.Add(Me.Label1)
        Me.tabInitCW.Controls.Add(Me.lblBurstMin)
        Me.tabInitCW.Controls.Add(Me.chkBurstTrigExt)
        Me.tabInitCW.Controls.Add(Me.lblBurstAvg)
        Me.tabInitCW.Controls.Add(Me.udBurstTime)
        Me.tabInitCW.Controls.Add(Me.udBurstDelay)
        Me.tabInitCW.Controls.Add(Me.lblBurstPeak)
        Me.tabInitCW.Controls.Add(Me.Button1)
        Me.tabInitCW.Controls.Add(Me.lblLB_GetAverages)
        Me.tabInitCW.Controls.Add(Me.lblLB_SetFrequency)
        Me.tabInitCW.Controls.Add(Me.ckPulsePF)
        Me.tabInitCW.Controls.Add(Me.ckCWPF)
        Me.tabInitCW.Controls.Add(Me.cboLB_SetMeasurementPowerUnits)
        Me.tabInitCW.Controls.Add(Me.lblSetMeasPowerUnits_Parm)
        Me.tabInitCW.Controls.Add(Me.lblLB_GetMeasurementPowerUnits)
        Me.tabInitCW.Controls.Add(Me.btnLB_GetMeasurementPowerUnits)
        Me.tabInitCW.Controls.Add(Me.lblLB_SetMeasurementPowerUnits)
        Me.tabInitCW.Controls.Add(Me.btnLB_SetMeasurementPowerUnits)
        Me.tabInitCW.Controls.Add(Me.lblLB_GetAverages_Parm)
        Me.tabInitCW.Controls.Add(Me.lblLB_SetAverages_Parm)
        Me.tabInitCW.Controls.Add(Me.txtLB_GetAverages)
        Me.tabInitCW.Controls.Add(Me.txtLB_SetAverages)
        Me.tabInitCW.Controls.Add(Me.btnLB_GetAverages)
        Me.tabInitCW.Controls.Add(Me.lblLB_SetAverages)
        Me.tabInitCW.Controls.Add(Me.btnLB_SetAverages)
        Me.tabInitCW.Controls.Add(Me.lblLB_GetFrequency_Parm)
        Me.tabInitCW.Controls.Add(Me.lblLB_SetFrequency_Parm)
        Me.tabInitCW.Controls.Add(Me.txtLB_GetFrequency)
        Me.tabInitCW.Controls.Add(Me.txtLB_SetFrequency)
        Me.tabInitCW.Controls.Add(Me.lblLB_GetFrequency)
        Me.tabInitCW.Controls.Add(Me.btnLB_GetFrequency)
        Me.tabInitCW.Controls.Add(Me.btnLB_SetFrequency)
        Me.tabInitCW.Controls.Add(Me.cbLB_MeasurePulse)
        Me.tabInitCW.Controls.Add(Me.lblLB_MeasurePulse)
        Me.tabInitCW.Controls.Add(Me.btnLB_MeasurePulse)
        Me.tabInitCW.Controls.Add(Me.cbLB_MeasureCW)
        Me.tabInitCW.Controls.Add(Me.lblLB_MeasureCW)
        Me.tabInitCW.Controls.Add(Me.btnLB_MeasureCW)
        Me.tabInitCW.Controls.Add(Me.lblLB_InitializeSensor_SN)
        Me.tabInitCW.Controls.Add(Me.lblLB_InitializeSensor_Addr)
        Me.tabInitCW.Controls.Add(Me.lblLB_InitializeSensor_Idx)
        Me.tabInitCW.Controls.Add(Me.btnLB_InitializeSensor_SN)
        Me.tabInitCW.Controls.Add(Me.btnLB_InitializeSensor_Addr)
        Me.tabInitCW.Controls.Add(Me.btnLB_InitializeSensor_Idx)
        Me.tabInitCW.Location = New System.Drawing.Point(4, 22)
        Me.tabInitCW.Name = "tabInitCW"
        Me.tabInitCW.Padding = New System.Windows.Forms.Padding(3)
        Me.tabInitCW.Size = New System.Drawing.Size(935, 366)
        Me.tabInitCW.TabIndex = 1
        Me.tabInitCW.Text = "Init, CW && Pulse Mod"
        Me.tabInitCW.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(751, 235)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 13)
        Me.Label5.TabIndex = 184
        Me.Label5.Text = "Min (dBm)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(661, 235)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 183
        Me.Label4.Text = "Avg (dBm)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(569, 235)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 182
        Me.Label3.Text = "Peak (dBm)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(635, 189)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 181
        Me.Label2.Text = "Time (usec)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(556, 189)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 180
        Me.Label1.Text = "Delay (usec)"
        '
        'lblBurstMin
        '
        Me.lblBurstMin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBurstMin.Location = New System.Drawing.Point(737, 251)
        Me.lblBurstMin.Name = "lblBurstMin"
        Me.lblBurstMin.Size = New System.Drawing.Size(83, 23)
        Me.lblBurstMin.TabIndex = 179
        Me.lblBurstMin.Text = "-"
        Me.lblBurstMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkBurstTrigExt
        '
        Me.chkBurstTrigExt.AutoSize = True
        Me.chkBurstTrigExt.Location = New System.Drawing.Point(720, 209)
        Me.chkBurstTrigExt.Name = "chkBurstTrigExt"
        Me.chkBurstTrigExt.Size = New System.Drawing.Size(100, 17)
        Me.chkBurstTrigExt.TabIndex = 178
        Me.chkBurstTrigExt.Text = "External Trigger"
        Me.chkBurstTrigExt.UseVisualStyleBackColor = True
        '
        'lblBurstAvg
        '
        Me.lblBurstAvg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBurstAvg.Location = New System.Drawing.Point(648, 251)
        Me.lblBurstAvg.Name = "lblBurstAvg"
        Me.lblBurstAvg.Size = New System.Drawing.Size(83, 23)
        Me.lblBurstAvg.TabIndex = 177
        Me.lblBurstAvg.Text = "-"
        Me.lblBurstAvg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'udBurstTime
        '
        Me.udBurstTime.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.udBurstTime.Location = New System.Drawing.Point(633, 207)
        Me.udBurstTime.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.udBurstTime.Name = "udBurstTime"
        Me.udBurstTime.Size = New System.Drawing.Size(68, 20)
        Me.udBurstTime.TabIndex = 176
        Me.udBurstTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udBurstTime.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'udBurstDelay
        '
        Me.udBurstDelay.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.udBurstDelay.Location = New System.Drawing.Point(559, 207)
        Me.udBurstDelay.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.udBurstDelay.Name = "udBurstDelay"
        Me.udBurstDelay.Size = New System.Drawing.Size(68, 20)
        Me.udBurstDelay.TabIndex = 175
        Me.udBurstDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udBurstDelay.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'lblBurstPeak
        '
        Me.lblBurstPeak.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBurstPeak.Location = New System.Drawing.Point(559, 251)
        Me.lblBurstPeak.Name = "lblBurstPeak"
        Me.lblBurstPeak.Size = New System.Drawing.Size(83, 23)
        Me.lblBurstPeak.TabIndex = 137
        Me.lblBurstPeak.Text = "-"
        Me.lblBurstPeak.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(410, 206)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(141, 23)
        Me.Button1.TabIndex = 136
        Me.Button1.Text = "LB_MeasureBurst_DBM( )"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblLB_GetAverages
        '
        Me.lblLB_GetAverages.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetAverages.Location = New System.Drawing.Point(310, 304)
        Me.lblLB_GetAverages.Name = "lblLB_GetAverages"
        Me.lblLB_GetAverages.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_GetAverages.TabIndex = 135
        Me.lblLB_GetAverages.Text = "-"
        Me.lblLB_GetAverages.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_SetFrequency
        '
        Me.lblLB_SetFrequency.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetFrequency.Location = New System.Drawing.Point(310, 111)
        Me.lblLB_SetFrequency.Name = "lblLB_SetFrequency"
        Me.lblLB_SetFrequency.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_SetFrequency.TabIndex = 134
        Me.lblLB_SetFrequency.Text = "-"
        Me.lblLB_SetFrequency.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ckPulsePF
        '
        Me.ckPulsePF.AutoSize = True
        Me.ckPulsePF.Location = New System.Drawing.Point(557, 75)
        Me.ckPulsePF.Name = "ckPulsePF"
        Me.ckPulsePF.Size = New System.Drawing.Size(68, 17)
        Me.ckPulsePF.TabIndex = 133
        Me.ckPulsePF.Text = "Pass Fail"
        Me.ckPulsePF.UseVisualStyleBackColor = True
        '
        'ckCWPF
        '
        Me.ckCWPF.AutoSize = True
        Me.ckCWPF.Location = New System.Drawing.Point(557, 19)
        Me.ckCWPF.Name = "ckCWPF"
        Me.ckCWPF.Size = New System.Drawing.Size(68, 17)
        Me.ckCWPF.TabIndex = 132
        Me.ckCWPF.Text = "Pass Fail"
        Me.ckCWPF.UseVisualStyleBackColor = True
        '
        'cboLB_SetMeasurementPowerUnits
        '
        Me.cboLB_SetMeasurementPowerUnits.FormattingEnabled = True
        Me.cboLB_SetMeasurementPowerUnits.Items.AddRange(New Object() {"DBM = 0", "DBW = 1", "DBKW = 2", "DBUV = 3", "DBmV =4", "DBV = 5", "W = 6", "V = 7", "DBREL = 8"})
        Me.cboLB_SetMeasurementPowerUnits.Location = New System.Drawing.Point(153, 190)
        Me.cboLB_SetMeasurementPowerUnits.Name = "cboLB_SetMeasurementPowerUnits"
        Me.cboLB_SetMeasurementPowerUnits.Size = New System.Drawing.Size(151, 21)
        Me.cboLB_SetMeasurementPowerUnits.TabIndex = 131
        '
        'lblSetMeasPowerUnits_Parm
        '
        Me.lblSetMeasPowerUnits_Parm.AutoSize = True
        Me.lblSetMeasPowerUnits_Parm.Location = New System.Drawing.Point(190, 174)
        Me.lblSetMeasPowerUnits_Parm.Name = "lblSetMeasPowerUnits_Parm"
        Me.lblSetMeasPowerUnits_Parm.Size = New System.Drawing.Size(64, 13)
        Me.lblSetMeasPowerUnits_Parm.TabIndex = 130
        Me.lblSetMeasPowerUnits_Parm.Text = "Power Units"
        '
        'lblLB_GetMeasurementPowerUnits
        '
        Me.lblLB_GetMeasurementPowerUnits.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetMeasurementPowerUnits.Location = New System.Drawing.Point(153, 228)
        Me.lblLB_GetMeasurementPowerUnits.Name = "lblLB_GetMeasurementPowerUnits"
        Me.lblLB_GetMeasurementPowerUnits.Size = New System.Drawing.Size(151, 23)
        Me.lblLB_GetMeasurementPowerUnits.TabIndex = 129
        Me.lblLB_GetMeasurementPowerUnits.Text = "-"
        Me.lblLB_GetMeasurementPowerUnits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetMeasurementPowerUnits
        '
        Me.btnLB_GetMeasurementPowerUnits.Location = New System.Drawing.Point(6, 228)
        Me.btnLB_GetMeasurementPowerUnits.Name = "btnLB_GetMeasurementPowerUnits"
        Me.btnLB_GetMeasurementPowerUnits.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetMeasurementPowerUnits.TabIndex = 128
        Me.btnLB_GetMeasurementPowerUnits.Text = "GetMeasPowerUnits"
        Me.btnLB_GetMeasurementPowerUnits.UseVisualStyleBackColor = True
        '
        'lblLB_SetMeasurementPowerUnits
        '
        Me.lblLB_SetMeasurementPowerUnits.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetMeasurementPowerUnits.Location = New System.Drawing.Point(310, 189)
        Me.lblLB_SetMeasurementPowerUnits.Name = "lblLB_SetMeasurementPowerUnits"
        Me.lblLB_SetMeasurementPowerUnits.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_SetMeasurementPowerUnits.TabIndex = 127
        Me.lblLB_SetMeasurementPowerUnits.Text = "-"
        Me.lblLB_SetMeasurementPowerUnits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_SetMeasurementPowerUnits
        '
        Me.btnLB_SetMeasurementPowerUnits.Location = New System.Drawing.Point(6, 189)
        Me.btnLB_SetMeasurementPowerUnits.Name = "btnLB_SetMeasurementPowerUnits"
        Me.btnLB_SetMeasurementPowerUnits.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_SetMeasurementPowerUnits.TabIndex = 126
        Me.btnLB_SetMeasurementPowerUnits.Text = "SetMeasPowerUnits"
        Me.btnLB_SetMeasurementPowerUnits.UseVisualStyleBackColor = True
        '
        'lblLB_GetAverages_Parm
        '
        Me.lblLB_GetAverages_Parm.AutoSize = True
        Me.lblLB_GetAverages_Parm.Location = New System.Drawing.Point(202, 290)
        Me.lblLB_GetAverages_Parm.Name = "lblLB_GetAverages_Parm"
        Me.lblLB_GetAverages_Parm.Size = New System.Drawing.Size(52, 13)
        Me.lblLB_GetAverages_Parm.TabIndex = 125
        Me.lblLB_GetAverages_Parm.Text = "Averages"
        '
        'lblLB_SetAverages_Parm
        '
        Me.lblLB_SetAverages_Parm.AutoSize = True
        Me.lblLB_SetAverages_Parm.Location = New System.Drawing.Point(202, 251)
        Me.lblLB_SetAverages_Parm.Name = "lblLB_SetAverages_Parm"
        Me.lblLB_SetAverages_Parm.Size = New System.Drawing.Size(52, 13)
        Me.lblLB_SetAverages_Parm.TabIndex = 124
        Me.lblLB_SetAverages_Parm.Text = "Averages"
        '
        'txtLB_GetAverages
        '
        Me.txtLB_GetAverages.Location = New System.Drawing.Point(153, 306)
        Me.txtLB_GetAverages.Name = "txtLB_GetAverages"
        Me.txtLB_GetAverages.Size = New System.Drawing.Size(151, 20)
        Me.txtLB_GetAverages.TabIndex = 123
        Me.txtLB_GetAverages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLB_SetAverages
        '
        Me.txtLB_SetAverages.Location = New System.Drawing.Point(153, 267)
        Me.txtLB_SetAverages.Name = "txtLB_SetAverages"
        Me.txtLB_SetAverages.Size = New System.Drawing.Size(151, 20)
        Me.txtLB_SetAverages.TabIndex = 122
        Me.txtLB_SetAverages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnLB_GetAverages
        '
        Me.btnLB_GetAverages.Location = New System.Drawing.Point(6, 304)
        Me.btnLB_GetAverages.Name = "btnLB_GetAverages"
        Me.btnLB_GetAverages.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetAverages.TabIndex = 121
        Me.btnLB_GetAverages.Text = "LB_GetAverages( )"
        Me.btnLB_GetAverages.UseVisualStyleBackColor = True
        '
        'lblLB_SetAverages
        '
        Me.lblLB_SetAverages.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetAverages.Location = New System.Drawing.Point(310, 265)
        Me.lblLB_SetAverages.Name = "lblLB_SetAverages"
        Me.lblLB_SetAverages.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_SetAverages.TabIndex = 120
        Me.lblLB_SetAverages.Text = "-"
        Me.lblLB_SetAverages.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_SetAverages
        '
        Me.btnLB_SetAverages.Location = New System.Drawing.Point(6, 267)
        Me.btnLB_SetAverages.Name = "btnLB_SetAverages"
        Me.btnLB_SetAverages.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_SetAverages.TabIndex = 119
        Me.btnLB_SetAverages.Text = "LB_SetAverages( )"
        Me.btnLB_SetAverages.UseVisualStyleBackColor = True
        '
        'lblLB_GetFrequency_Parm
        '
        Me.lblLB_GetFrequency_Parm.AutoSize = True
        Me.lblLB_GetFrequency_Parm.Location = New System.Drawing.Point(188, 137)
        Me.lblLB_GetFrequency_Parm.Name = "lblLB_GetFrequency_Parm"
        Me.lblLB_GetFrequency_Parm.Size = New System.Drawing.Size(79, 13)
        Me.lblLB_GetFrequency_Parm.TabIndex = 118
        Me.lblLB_GetFrequency_Parm.Text = "Frequency (Hz)"
        '
        'lblLB_SetFrequency_Parm
        '
        Me.lblLB_SetFrequency_Parm.AutoSize = True
        Me.lblLB_SetFrequency_Parm.Location = New System.Drawing.Point(188, 94)
        Me.lblLB_SetFrequency_Parm.Name = "lblLB_SetFrequency_Parm"
        Me.lblLB_SetFrequency_Parm.Size = New System.Drawing.Size(79, 13)
        Me.lblLB_SetFrequency_Parm.TabIndex = 117
        Me.lblLB_SetFrequency_Parm.Text = "Frequency (Hz)"
        '
        'txtLB_GetFrequency
        '
        Me.txtLB_GetFrequency.Location = New System.Drawing.Point(153, 151)
        Me.txtLB_GetFrequency.Name = "txtLB_GetFrequency"
        Me.txtLB_GetFrequency.Size = New System.Drawing.Size(151, 20)
        Me.txtLB_GetFrequency.TabIndex = 116
        Me.txtLB_GetFrequency.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLB_SetFrequency
        '
        Me.txtLB_SetFrequency.Location = New System.Drawing.Point(153, 113)
        Me.txtLB_SetFrequency.Name = "txtLB_SetFrequency"
        Me.txtLB_SetFrequency.Size = New System.Drawing.Size(151, 20)
        Me.txtLB_SetFrequency.TabIndex = 115
        Me.txtLB_SetFrequency.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLB_GetFrequency
        '
        Me.lblLB_GetFrequency.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetFrequency.Location = New System.Drawing.Point(310, 150)
        Me.lblLB_GetFrequency.Name = "lblLB_GetFrequency"
        Me.lblLB_GetFrequency.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_GetFrequency.TabIndex = 114
        Me.lblLB_GetFrequency.Text = "-"
        Me.lblLB_GetFrequency.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetFrequency
        '
        Me.btnLB_GetFrequency.Location = New System.Drawing.Point(6, 150)
        Me.btnLB_GetFrequency.Name = "btnLB_GetFrequency"
        Me.btnLB_GetFrequency.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetFrequency.TabIndex = 113
        Me.btnLB_GetFrequency.Text = "LB_GetFrequency( )"
        Me.btnLB_GetFrequency.UseVisualStyleBackColor = True
        '
        'btnLB_SetFrequency
        '
        Me.btnLB_SetFrequency.Location = New System.Drawing.Point(6, 110)
        Me.btnLB_SetFrequency.Name = "btnLB_SetFrequency"
        Me.btnLB_SetFrequency.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_SetFrequency.TabIndex = 112
        Me.btnLB_SetFrequency.Text = "LB_SetFrequency( )"
        Me.btnLB_SetFrequency.UseVisualStyleBackColor = True
        '
        'cbLB_MeasurePulse
        '
        Me.cbLB_MeasurePulse.AutoSize = True
        Me.cbLB_MeasurePulse.Location = New System.Drawing.Point(631, 77)
        Me.cbLB_MeasurePulse.Name = "cbLB_MeasurePulse"
        Me.cbLB_MeasurePulse.Size = New System.Drawing.Size(48, 17)
        Me.cbLB_MeasurePulse.TabIndex = 111
        Me.cbLB_MeasurePulse.Text = "Cont"
        Me.cbLB_MeasurePulse.UseVisualStyleBackColor = True
        '
        'lblLB_MeasurePulse
        '
        Me.lblLB_MeasurePulse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_MeasurePulse.Location = New System.Drawing.Point(410, 102)
        Me.lblLB_MeasurePulse.Name = "lblLB_MeasurePulse"
        Me.lblLB_MeasurePulse.Size = New System.Drawing.Size(468, 58)
        Me.lblLB_MeasurePulse.TabIndex = 110
        Me.lblLB_MeasurePulse.Text = "-"
        Me.lblLB_MeasurePulse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_MeasurePulse
        '
        Me.btnLB_MeasurePulse.Location = New System.Drawing.Point(410, 71)
        Me.btnLB_MeasurePulse.Name = "btnLB_MeasurePulse"
        Me.btnLB_MeasurePulse.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_MeasurePulse.TabIndex = 109
        Me.btnLB_MeasurePulse.Text = "LB_MeasurePulse( )"
        Me.btnLB_MeasurePulse.UseVisualStyleBackColor = True
        '
        'cbLB_MeasureCW
        '
        Me.cbLB_MeasureCW.AutoSize = True
        Me.cbLB_MeasureCW.Location = New System.Drawing.Point(631, 19)
        Me.cbLB_MeasureCW.Name = "cbLB_MeasureCW"
        Me.cbLB_MeasureCW.Size = New System.Drawing.Size(48, 17)
        Me.cbLB_MeasureCW.TabIndex = 108
        Me.cbLB_MeasureCW.Text = "Cont"
        Me.cbLB_MeasureCW.UseVisualStyleBackColor = True
        '
        'lblLB_MeasureCW
        '
        Me.lblLB_MeasureCW.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_MeasureCW.Location = New System.Drawing.Point(410, 42)
        Me.lblLB_MeasureCW.Name = "lblLB_MeasureCW"
        Me.lblLB_MeasureCW.Size = New System.Drawing.Size(468, 23)
        Me.lblLB_MeasureCW.TabIndex = 107
        Me.lblLB_MeasureCW.Text = "-"
        Me.lblLB_MeasureCW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_MeasureCW
        '
        Me.btnLB_MeasureCW.Location = New System.Drawing.Point(410, 13)
        Me.btnLB_MeasureCW.Name = "btnLB_MeasureCW"
        Me.btnLB_MeasureCW.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_MeasureCW.TabIndex = 106
        Me.btnLB_MeasureCW.Text = "LB_MeasureCW( )"
        Me.btnLB_MeasureCW.UseVisualStyleBackColor = True
        '
        'lblLB_InitializeSensor_SN
        '
        Me.lblLB_InitializeSensor_SN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_InitializeSensor_SN.Location = New System.Drawing.Point(153, 71)
        Me.lblLB_InitializeSensor_SN.Name = "lblLB_InitializeSensor_SN"
        Me.lblLB_InitializeSensor_SN.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_InitializeSensor_SN.TabIndex = 61
        Me.lblLB_InitializeSensor_SN.Text = "-"
        Me.lblLB_InitializeSensor_SN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_InitializeSensor_Addr
        '
        Me.lblLB_InitializeSensor_Addr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_InitializeSensor_Addr.Location = New System.Drawing.Point(153, 42)
        Me.lblLB_InitializeSensor_Addr.Name = "lblLB_InitializeSensor_Addr"
        Me.lblLB_InitializeSensor_Addr.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_InitializeSensor_Addr.TabIndex = 60
        Me.lblLB_InitializeSensor_Addr.Text = "-"
        Me.lblLB_InitializeSensor_Addr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_InitializeSensor_Idx
        '
        Me.lblLB_InitializeSensor_Idx.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_InitializeSensor_Idx.Location = New System.Drawing.Point(153, 13)
        Me.lblLB_InitializeSensor_Idx.Name = "lblLB_InitializeSensor_Idx"
        Me.lblLB_InitializeSensor_Idx.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_InitializeSensor_Idx.TabIndex = 59
        Me.lblLB_InitializeSensor_Idx.Text = "-"
        Me.lblLB_InitializeSensor_Idx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_InitializeSensor_SN
        '
        Me.btnLB_InitializeSensor_SN.Location = New System.Drawing.Point(6, 71)
        Me.btnLB_InitializeSensor_SN.Name = "btnLB_InitializeSensor_SN"
        Me.btnLB_InitializeSensor_SN.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_InitializeSensor_SN.TabIndex = 57
        Me.btnLB_InitializeSensor_SN.Text = "LB_InitializeSensor_SN( )"
        Me.btnLB_InitializeSensor_SN.UseVisualStyleBackColor = True
        '
        'btnLB_InitializeSensor_Addr
        '
        Me.btnLB_InitializeSensor_Addr.Location = New System.Drawing.Point(6, 42)
        Me.btnLB_InitializeSensor_Addr.Name = "btnLB_InitializeSensor_Addr"
        Me.btnLB_InitializeSensor_Addr.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_InitializeSensor_Addr.TabIndex = 55
        Me.btnLB_InitializeSensor_Addr.Text = "LB_InitializeSensor_Addr( )"
        Me.btnLB_InitializeSensor_Addr.UseVisualStyleBackColor = True
        '
        'btnLB_InitializeSensor_Idx
        '
        Me.btnLB_InitializeSensor_Idx.Location = New System.Drawing.Point(6, 13)
        Me.btnLB_InitializeSensor_Idx.Name = "btnLB_InitializeSensor_Idx"
        Me.btnLB_InitializeSensor_Idx.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_InitializeSensor_Idx.TabIndex = 53
        Me.btnLB_InitializeSensor_Idx.Text = "LB_InitializeSensor_Idx( )"
        Me.btnLB_InitializeSensor_Idx.UseVisualStyleBackColor = True
        '
        'tabMeasSettings_1
        '
        Me.tabMeasSettings_1.Controls.Add(Me.cboLB_Set75OhmsEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_Get75OhmsEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_Get75OhmsEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_Set75OhmsEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_Set75OhmsEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_SetResponse)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_SetPulseReference)
        Me.tabMeasSettings_1.Controls.Add(Me.cboLB_SetResponseEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_SetResponseEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_GetResponseEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_GetResponseEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_SetResponseEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_SetResponse)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_SetPulseReference)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_GetCWReference)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_GetCWReference)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_SetCWReference)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_SetCWReference)
        Me.tabMeasSettings_1.Controls.Add(Me.udLB_SetCWReference)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_GetOffset)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_GetOffset)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_SetOffset)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_SetOffset)
        Me.tabMeasSettings_1.Controls.Add(Me.udLB_SetOffset)
        Me.tabMeasSettings_1.Controls.Add(Me.cboLB_SetOffsetEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_SetOffsetEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_GetOffsetEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_GetOffsetEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_SetOffsetEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.btnGetDutyCyclePerCent)
        Me.tabMeasSettings_1.Controls.Add(Me.lblGetDutyCyclePerCent)
        Me.tabMeasSettings_1.Controls.Add(Me.cboSetDutyCycleEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.lblSetDutyCycleEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.lblGetDutyCycleEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.btnGetDutyCycleEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.btnSetDutyCycleEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.btnSetDutyCyclePerCent)
        Me.tabMeasSettings_1.Controls.Add(Me.lblSetDutyCyclePerCent)
        Me.tabMeasSettings_1.Controls.Add(Me.udSetDutyCyclePerCent)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_GetPulseCriteria)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_GetPulseCriteria)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_SetPulseCriteria)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_SetPulseCriteria)
        Me.tabMeasSettings_1.Controls.Add(Me.udLB_SetPulseCriteria)
        Me.tabMeasSettings_1.Controls.Add(Me.cboSetAutoPulseEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.lblSetAutoPulseEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.lblGetAutoPulseEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.btnGetAutoPulseEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.btnSetAutoPulseEnabled)
        Me.tabMeasSettings_1.Controls.Add(Me.cboLB_SetAntiAliasing)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_SetAntiAliasing)
        Me.tabMeasSettings_1.Controls.Add(Me.lblLB_GetAntiAliasing)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_GetAntiAliasing)
        Me.tabMeasSettings_1.Controls.Add(Me.btnLB_SetAntiAliasing)
        Me.tabMeasSettings_1.Location = New System.Drawing.Point(4, 22)
        Me.tabMeasSettings_1.Name = "tabMeasSettings_1"
        Me.tabMeasSettings_1.Size = New System.Drawing.Size(935, 366)
        Me.tabMeasSettings_1.TabIndex = 3
        Me.tabMeasSettings_1.Text = "Meas Criteria & Offsets"
        Me.tabMeasSettings_1.UseVisualStyleBackColor = True
        '
        'cboLB_Set75OhmsEnabled
        '
        Me.cboLB_Set75OhmsEnabled.FormattingEnabled = True
        Me.cboLB_Set75OhmsEnabled.Items.AddRange(New Object() {"ST_OFF", "ST_ON"})
        Me.cboLB_Set75OhmsEnabled.Location = New System.Drawing.Point(153, 300)
        Me.cboLB_Set75OhmsEnabled.Name = "cboLB_Set75OhmsEnabled"
        Me.cboLB_Set75OhmsEnabled.Size = New System.Drawing.Size(92, 21)
        Me.cboLB_Set75OhmsEnabled.TabIndex = 228
        '
        'btnLB_Get75OhmsEnabled
        '
        Me.btnLB_Get75OhmsEnabled.Location = New System.Drawing.Point(6, 328)
        Me.btnLB_Get75OhmsEnabled.Name = "btnLB_Get75OhmsEnabled"
        Me.btnLB_Get75OhmsEnabled.Size = New System.Drawing.Size(141, 24)
        Me.btnLB_Get75OhmsEnabled.TabIndex = 227
        Me.btnLB_Get75OhmsEnabled.Text = "LB_Get75OhmsEnabled"
        Me.btnLB_Get75OhmsEnabled.UseVisualStyleBackColor = True
        '
        'lblLB_Get75OhmsEnabled
        '
        Me.lblLB_Get75OhmsEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_Get75OhmsEnabled.Location = New System.Drawing.Point(153, 328)
        Me.lblLB_Get75OhmsEnabled.Name = "lblLB_Get75OhmsEnabled"
        Me.lblLB_Get75OhmsEnabled.Size = New System.Drawing.Size(188, 24)
        Me.lblLB_Get75OhmsEnabled.TabIndex = 226
        Me.lblLB_Get75OhmsEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_Set75OhmsEnabled
        '
        Me.btnLB_Set75OhmsEnabled.Location = New System.Drawing.Point(6, 299)
        Me.btnLB_Set75OhmsEnabled.Name = "btnLB_Set75OhmsEnabled"
        Me.btnLB_Set75OhmsEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_Set75OhmsEnabled.TabIndex = 225
        Me.btnLB_Set75OhmsEnabled.Text = "LB_Set75OhmsEnabled"
        Me.btnLB_Set75OhmsEnabled.UseVisualStyleBackColor = True
    End Sub

End Class

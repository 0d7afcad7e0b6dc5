Partial Class RgrTest_Tabbed
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RgrTest_Tabbed))
        '
        'lblGetTTLTriggerOutEnabled
        '
        Me.lblGetTTLTriggerOutEnabled.Size = New System.Drawing.Size(190, 23)
        Me.lblGetTTLTriggerOutEnabled.TabIndex = 221
        Me.lblGetTTLTriggerOutEnabled.Text = "-"
        Me.lblGetTTLTriggerOutEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGetTTLTriggerOutEnabled
        '
        Me.btnGetTTLTriggerOutEnabled.Location = New System.Drawing.Point(369, 42)
        Me.btnGetTTLTriggerOutEnabled.Name = "btnGetTTLTriggerOutEnabled"
        Me.btnGetTTLTriggerOutEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnGetTTLTriggerOutEnabled.TabIndex = 220
        Me.btnGetTTLTriggerOutEnabled.Text = "GetTTLTriggerOutEnabled"
        Me.btnGetTTLTriggerOutEnabled.UseVisualStyleBackColor = True
        '
        'btnSetTTLTriggerOutEnabled
        '
        Me.btnSetTTLTriggerOutEnabled.Location = New System.Drawing.Point(369, 13)
        Me.btnSetTTLTriggerOutEnabled.Name = "btnSetTTLTriggerOutEnabled"
        Me.btnSetTTLTriggerOutEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnSetTTLTriggerOutEnabled.TabIndex = 219
        Me.btnSetTTLTriggerOutEnabled.Text = "SetTTLTriggerOutEnabled"
        Me.btnSetTTLTriggerOutEnabled.UseVisualStyleBackColor = True
        '
        'cboSetTTLTriggerInInverted
        '
        Me.cboSetTTLTriggerInInverted.FormattingEnabled = True
        Me.cboSetTTLTriggerInInverted.Items.AddRange(New Object() {"ST_OFF", "ST_ON"})
        Me.cboSetTTLTriggerInInverted.Location = New System.Drawing.Point(153, 130)
        Me.cboSetTTLTriggerInInverted.Name = "cboSetTTLTriggerInInverted"
        Me.cboSetTTLTriggerInInverted.Size = New System.Drawing.Size(92, 21)
        Me.cboSetTTLTriggerInInverted.TabIndex = 213
        '
        'lblSetTTLTriggerInInverted
        '
        Me.lblSetTTLTriggerInInverted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSetTTLTriggerInInverted.Location = New System.Drawing.Point(251, 129)
        Me.lblSetTTLTriggerInInverted.Name = "lblSetTTLTriggerInInverted"
        Me.lblSetTTLTriggerInInverted.Size = New System.Drawing.Size(92, 23)
        Me.lblSetTTLTriggerInInverted.TabIndex = 212
        Me.lblSetTTLTriggerInInverted.Text = "-"
        Me.lblSetTTLTriggerInInverted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGetTTLTriggerInInverted
        '
        Me.lblGetTTLTriggerInInverted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGetTTLTriggerInInverted.Location = New System.Drawing.Point(153, 158)
        Me.lblGetTTLTriggerInInverted.Name = "lblGetTTLTriggerInInverted"
        Me.lblGetTTLTriggerInInverted.Size = New System.Drawing.Size(190, 23)
        Me.lblGetTTLTriggerInInverted.TabIndex = 211
        Me.lblGetTTLTriggerInInverted.Text = "-"
        Me.lblGetTTLTriggerInInverted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGetTTLTriggerInInverted
        '
        Me.btnGetTTLTriggerInInverted.Location = New System.Drawing.Point(6, 158)
        Me.btnGetTTLTriggerInInverted.Name = "btnGetTTLTriggerInInverted"
        Me.btnGetTTLTriggerInInverted.Size = New System.Drawing.Size(141, 23)
        Me.btnGetTTLTriggerInInverted.TabIndex = 210
        Me.btnGetTTLTriggerInInverted.Text = "GetTTLTriggerInInverted"
        Me.btnGetTTLTriggerInInverted.UseVisualStyleBackColor = True
        '
        'btnSetTTLTriggerInInverted
        '
        Me.btnSetTTLTriggerInInverted.Location = New System.Drawing.Point(6, 129)
        Me.btnSetTTLTriggerInInverted.Name = "btnSetTTLTriggerInInverted"
        Me.btnSetTTLTriggerInInverted.Size = New System.Drawing.Size(141, 23)
        Me.btnSetTTLTriggerInInverted.TabIndex = 209
        Me.btnSetTTLTriggerInInverted.Text = "SetTTLTriggerInInverted"
        Me.btnSetTTLTriggerInInverted.UseVisualStyleBackColor = True
        '
        'cboSetTTLTriggerInEnabled
        '
        Me.cboSetTTLTriggerInEnabled.FormattingEnabled = True
        Me.cboSetTTLTriggerInEnabled.Items.AddRange(New Object() {"ST_OFF", "ST_ON"})
        Me.cboSetTTLTriggerInEnabled.Location = New System.Drawing.Point(153, 14)
        Me.cboSetTTLTriggerInEnabled.Name = "cboSetTTLTriggerInEnabled"
        Me.cboSetTTLTriggerInEnabled.Size = New System.Drawing.Size(92, 21)
        Me.cboSetTTLTriggerInEnabled.TabIndex = 208
        '
        'lblSetTTLTriggerInEnabled
        '
        Me.lblSetTTLTriggerInEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSetTTLTriggerInEnabled.Location = New System.Drawing.Point(251, 13)
        Me.lblSetTTLTriggerInEnabled.Name = "lblSetTTLTriggerInEnabled"
        Me.lblSetTTLTriggerInEnabled.Size = New System.Drawing.Size(92, 23)
        Me.lblSetTTLTriggerInEnabled.TabIndex = 207
        Me.lblSetTTLTriggerInEnabled.Text = "-"
        Me.lblSetTTLTriggerInEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGetTTLTriggerInEnabled
        '
        Me.lblGetTTLTriggerInEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGetTTLTriggerInEnabled.Location = New System.Drawing.Point(153, 42)
        Me.lblGetTTLTriggerInEnabled.Name = "lblGetTTLTriggerInEnabled"
        Me.lblGetTTLTriggerInEnabled.Size = New System.Drawing.Size(190, 23)
        Me.lblGetTTLTriggerInEnabled.TabIndex = 206
        Me.lblGetTTLTriggerInEnabled.Text = "-"
        Me.lblGetTTLTriggerInEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGetTTLTriggerInEnabled
        '
        Me.btnGetTTLTriggerInEnabled.Location = New System.Drawing.Point(6, 42)
        Me.btnGetTTLTriggerInEnabled.Name = "btnGetTTLTriggerInEnabled"
        Me.btnGetTTLTriggerInEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnGetTTLTriggerInEnabled.TabIndex = 205
        Me.btnGetTTLTriggerInEnabled.Text = "GetTTLTriggerInEnabled"
        Me.btnGetTTLTriggerInEnabled.UseVisualStyleBackColor = True
        '
        'btnSetTTLTriggerInEnabled
        '
        Me.btnSetTTLTriggerInEnabled.Location = New System.Drawing.Point(6, 13)
        Me.btnSetTTLTriggerInEnabled.Name = "btnSetTTLTriggerInEnabled"
        Me.btnSetTTLTriggerInEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnSetTTLTriggerInEnabled.TabIndex = 204
        Me.btnSetTTLTriggerInEnabled.Text = "SetTTLTriggerInEnabled"
        Me.btnSetTTLTriggerInEnabled.UseVisualStyleBackColor = True
        '
        'tabExtAvgMaxHold
        '
        Me.tabExtAvgMaxHold.Controls.Add(Me.udLB_SetExtendedAveraging)
        Me.tabExtAvgMaxHold.Controls.Add(Me.lblLB_ResetMaxHold)
        Me.tabExtAvgMaxHold.Controls.Add(Me.btnLB_ResetMaxHold)
        Me.tabExtAvgMaxHold.Controls.Add(Me.cboLB_SetMaxHoldEnabled)
        Me.tabExtAvgMaxHold.Controls.Add(Me.lblLB_SetMaxHoldEnabled)
        Me.tabExtAvgMaxHold.Controls.Add(Me.lblLB_GetMaxHoldEnabled)
        Me.tabExtAvgMaxHold.Controls.Add(Me.btnLB_GetMaxHoldEnabled)
        Me.tabExtAvgMaxHold.Controls.Add(Me.btnLB_SetMaxHoldEnabled)
        Me.tabExtAvgMaxHold.Controls.Add(Me.lblLB_ResetExtendedAveraging)
        Me.tabExtAvgMaxHold.Controls.Add(Me.btnLB_ResetExtendedAveraging)
        Me.tabExtAvgMaxHold.Controls.Add(Me.lblLB_GetExtendedAveraging)
        Me.tabExtAvgMaxHold.Controls.Add(Me.Label10)
        Me.tabExtAvgMaxHold.Controls.Add(Me.btnLB_GetExtendedAveraging)
        Me.tabExtAvgMaxHold.Controls.Add(Me.lblLB_SetExtendedAveraging)
        Me.tabExtAvgMaxHold.Controls.Add(Me.btnLB_SetExtendedAveraging)
        Me.tabExtAvgMaxHold.Controls.Add(Me.cboLB_SetExtendedAveragingEnabled)
        Me.tabExtAvgMaxHold.Controls.Add(Me.lblLB_SetExtendedAveragingEnabled)
        Me.tabExtAvgMaxHold.Controls.Add(Me.lblLB_GetExtendedAveragingEnabled)
        Me.tabExtAvgMaxHold.Controls.Add(Me.btnLB_GetExtendedAveragingEnabled)
        Me.tabExtAvgMaxHold.Controls.Add(Me.btnLB_SetExtendedAveragingEnabled)
        Me.tabExtAvgMaxHold.Location = New System.Drawing.Point(4, 22)
        Me.tabExtAvgMaxHold.Name = "tabExtAvgMaxHold"
        Me.tabExtAvgMaxHold.Padding = New System.Windows.Forms.Padding(3)
        Me.tabExtAvgMaxHold.Size = New System.Drawing.Size(935, 366)
        Me.tabExtAvgMaxHold.TabIndex = 5
        Me.tabExtAvgMaxHold.Text = "Ext Avg & Max Hold"
        Me.tabExtAvgMaxHold.UseVisualStyleBackColor = True
        '
        'udLB_SetExtendedAveraging
        '
        Me.udLB_SetExtendedAveraging.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.udLB_SetExtendedAveraging.Location = New System.Drawing.Point(153, 89)
        Me.udLB_SetExtendedAveraging.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.udLB_SetExtendedAveraging.Name = "udLB_SetExtendedAveraging"
        Me.udLB_SetExtendedAveraging.Size = New System.Drawing.Size(151, 20)
        Me.udLB_SetExtendedAveraging.TabIndex = 232
        Me.udLB_SetExtendedAveraging.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udLB_SetExtendedAveraging.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'lblLB_ResetMaxHold
        '
        Me.lblLB_ResetMaxHold.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_ResetMaxHold.Location = New System.Drawing.Point(153, 232)
        Me.lblLB_ResetMaxHold.Name = "lblLB_ResetMaxHold"
        Me.lblLB_ResetMaxHold.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_ResetMaxHold.TabIndex = 231
        Me.lblLB_ResetMaxHold.Text = "-"
        Me.lblLB_ResetMaxHold.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_ResetMaxHold
        '
        Me.btnLB_ResetMaxHold.Location = New System.Drawing.Point(6, 232)
        Me.btnLB_ResetMaxHold.Name = "btnLB_ResetMaxHold"
        Me.btnLB_ResetMaxHold.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_ResetMaxHold.TabIndex = 230
        Me.btnLB_ResetMaxHold.Text = "ResetMaxHold"
        Me.btnLB_ResetMaxHold.UseVisualStyleBackColor = True
        '
        'cboLB_SetMaxHoldEnabled
        '
        Me.cboLB_SetMaxHoldEnabled.FormattingEnabled = True
        Me.cboLB_SetMaxHoldEnabled.Items.AddRange(New Object() {"ST_OFF", "ST_ON"})
        Me.cboLB_SetMaxHoldEnabled.Location = New System.Drawing.Point(153, 175)
        Me.cboLB_SetMaxHoldEnabled.Name = "cboLB_SetMaxHoldEnabled"
        Me.cboLB_SetMaxHoldEnabled.Size = New System.Drawing.Size(92, 21)
        Me.cboLB_SetMaxHoldEnabled.TabIndex = 229
        '
        'lblLB_SetMaxHoldEnabled
        '
        Me.lblLB_SetMaxHoldEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetMaxHoldEnabled.Location = New System.Drawing.Point(251, 174)
        Me.lblLB_SetMaxHoldEnabled.Name = "lblLB_SetMaxHoldEnabled"
        Me.lblLB_SetMaxHoldEnabled.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_SetMaxHoldEnabled.TabIndex = 228
        Me.lblLB_SetMaxHoldEnabled.Text = "-"
        Me.lblLB_SetMaxHoldEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_GetMaxHoldEnabled
        '
        Me.lblLB_GetMaxHoldEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetMaxHoldEnabled.Location = New System.Drawing.Point(153, 203)
        Me.lblLB_GetMaxHoldEnabled.Name = "lblLB_GetMaxHoldEnabled"
        Me.lblLB_GetMaxHoldEnabled.Size = New System.Drawing.Size(190, 23)
        Me.lblLB_GetMaxHoldEnabled.TabIndex = 227
        Me.lblLB_GetMaxHoldEnabled.Text = "-"
        Me.lblLB_GetMaxHoldEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetMaxHoldEnabled
        '
        Me.btnLB_GetMaxHoldEnabled.Location = New System.Drawing.Point(6, 203)
        Me.btnLB_GetMaxHoldEnabled.Name = "btnLB_GetMaxHoldEnabled"
        Me.btnLB_GetMaxHoldEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetMaxHoldEnabled.TabIndex = 226
        Me.btnLB_GetMaxHoldEnabled.Text = "GetMaxHoldEnabled"
        Me.btnLB_GetMaxHoldEnabled.UseVisualStyleBackColor = True
        '
        'btnLB_SetMaxHoldEnabled
        '
        Me.btnLB_SetMaxHoldEnabled.Location = New System.Drawing.Point(6, 174)
        Me.btnLB_SetMaxHoldEnabled.Name = "btnLB_SetMaxHoldEnabled"
        Me.btnLB_SetMaxHoldEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_SetMaxHoldEnabled.TabIndex = 225
        Me.btnLB_SetMaxHoldEnabled.Text = "SetMaxHoldEnabled"
        Me.btnLB_SetMaxHoldEnabled.UseVisualStyleBackColor = True
        '
        'lblLB_ResetExtendedAveraging
        '
        Me.lblLB_ResetExtendedAveraging.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_ResetExtendedAveraging.Location = New System.Drawing.Point(153, 145)
        Me.lblLB_ResetExtendedAveraging.Name = "lblLB_ResetExtendedAveraging"
        Me.lblLB_ResetExtendedAveraging.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_ResetExtendedAveraging.TabIndex = 224
        Me.lblLB_ResetExtendedAveraging.Text = "-"
        Me.lblLB_ResetExtendedAveraging.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_ResetExtendedAveraging
        '
        Me.btnLB_ResetExtendedAveraging.Location = New System.Drawing.Point(6, 145)
        Me.btnLB_ResetExtendedAveraging.Name = "btnLB_ResetExtendedAveraging"
        Me.btnLB_ResetExtendedAveraging.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_ResetExtendedAveraging.TabIndex = 223
        Me.btnLB_ResetExtendedAveraging.Text = "ResetExtendedAveraging"
        Me.btnLB_ResetExtendedAveraging.UseVisualStyleBackColor = True
        '
        'lblLB_GetExtendedAveraging
        '
        Me.lblLB_GetExtendedAveraging.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetExtendedAveraging.Location = New System.Drawing.Point(153, 118)
        Me.lblLB_GetExtendedAveraging.Name = "lblLB_GetExtendedAveraging"
        Me.lblLB_GetExtendedAveraging.Size = New System.Drawing.Size(92, 21)
        Me.lblLB_GetExtendedAveraging.TabIndex = 222
        Me.lblLB_GetExtendedAveraging.Text = "-"
        Me.lblLB_GetExtendedAveraging.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(202, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 13)
        Me.Label10.TabIndex = 221
        Me.Label10.Text = "Averages"
        '
        'btnLB_GetExtendedAveraging
        '
        Me.btnLB_GetExtendedAveraging.Location = New System.Drawing.Point(6, 117)
        Me.btnLB_GetExtendedAveraging.Name = "btnLB_GetExtendedAveraging"
        Me.btnLB_GetExtendedAveraging.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetExtendedAveraging.TabIndex = 218
        Me.btnLB_GetExtendedAveraging.Text = "GetExtendedAveraging"
        Me.btnLB_GetExtendedAveraging.UseVisualStyleBackColor = True
        '
        'lblLB_SetExtendedAveraging
        '
        Me.lblLB_SetExtendedAveraging.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetExtendedAveraging.Location = New System.Drawing.Point(310, 88)
        Me.lblLB_SetExtendedAveraging.Name = "lblLB_SetExtendedAveraging"
        Me.lblLB_SetExtendedAveraging.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_SetExtendedAveraging.TabIndex = 217
        Me.lblLB_SetExtendedAveraging.Text = "-"
        Me.lblLB_SetExtendedAveraging.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_SetExtendedAveraging
        '
        Me.btnLB_SetExtendedAveraging.Location = New System.Drawing.Point(6, 88)
        Me.btnLB_SetExtendedAveraging.Name = "btnLB_SetExtendedAveraging"
        Me.btnLB_SetExtendedAveraging.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_SetExtendedAveraging.TabIndex = 216
        Me.btnLB_SetExtendedAveraging.Text = "SetExtendedAveraging"
        Me.btnLB_SetExtendedAveraging.UseVisualStyleBackColor = True
        '
        'cboLB_SetExtendedAveragingEnabled
        '
        Me.cboLB_SetExtendedAveragingEnabled.FormattingEnabled = True
        Me.cboLB_SetExtendedAveragingEnabled.Items.AddRange(New Object() {"ST_OFF", "ST_ON"})
        Me.cboLB_SetExtendedAveragingEnabled.Location = New System.Drawing.Point(153, 15)
        Me.cboLB_SetExtendedAveragingEnabled.Name = "cboLB_SetExtendedAveragingEnabled"
        Me.cboLB_SetExtendedAveragingEnabled.Size = New System.Drawing.Size(92, 21)
        Me.cboLB_SetExtendedAveragingEnabled.TabIndex = 213
        '
        'lblLB_SetExtendedAveragingEnabled
        '
        Me.lblLB_SetExtendedAveragingEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetExtendedAveragingEnabled.Location = New System.Drawing.Point(251, 14)
        Me.lblLB_SetExtendedAveragingEnabled.Name = "lblLB_SetExtendedAveragingEnabled"
        Me.lblLB_SetExtendedAveragingEnabled.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_SetExtendedAveragingEnabled.TabIndex = 212
        Me.lblLB_SetExtendedAveragingEnabled.Text = "-"
        Me.lblLB_SetExtendedAveragingEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_GetExtendedAveragingEnabled
        '
        Me.lblLB_GetExtendedAveragingEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetExtendedAveragingEnabled.Location = New System.Drawing.Point(153, 43)
        Me.lblLB_GetExtendedAveragingEnabled.Name = "lblLB_GetExtendedAveragingEnabled"
        Me.lblLB_GetExtendedAveragingEnabled.Size = New System.Drawing.Size(190, 23)
        Me.lblLB_GetExtendedAveragingEnabled.TabIndex = 211
        Me.lblLB_GetExtendedAveragingEnabled.Text = "-"
        Me.lblLB_GetExtendedAveragingEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetExtendedAveragingEnabled
        '
        Me.btnLB_GetExtendedAveragingEnabled.Location = New System.Drawing.Point(6, 43)
        Me.btnLB_GetExtendedAveragingEnabled.Name = "btnLB_GetExtendedAveragingEnabled"
        Me.btnLB_GetExtendedAveragingEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetExtendedAveragingEnabled.TabIndex = 210
        Me.btnLB_GetExtendedAveragingEnabled.Text = "GetExtAveragingEnabled"
        Me.btnLB_GetExtendedAveragingEnabled.UseVisualStyleBackColor = True
        '
        'btnLB_SetExtendedAveragingEnabled
        '
        Me.btnLB_SetExtendedAveragingEnabled.Location = New System.Drawing.Point(6, 14)
        Me.btnLB_SetExtendedAveragingEnabled.Name = "btnLB_SetExtendedAveragingEnabled"
        Me.btnLB_SetExtendedAveragingEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_SetExtendedAveragingEnabled.TabIndex = 209
        Me.btnLB_SetExtendedAveragingEnabled.Text = "SetExtAveragingEnabled"
        Me.btnLB_SetExtendedAveragingEnabled.UseVisualStyleBackColor = True
        '
        'tabStoreRecall
        '
        Me.tabStoreRecall.Controls.Add(Me.txtLB_IsDeviceInUse_SN)
        Me.tabStoreRecall.Controls.Add(Me.lblLB_IsDeviceInUse_SN)
        Me.tabStoreRecall.Controls.Add(Me.btnLB_IsDeviceInUse_SN)
        Me.tabStoreRecall.Controls.Add(Me.lblLB_IsDeviceInUse_Addr)
        Me.tabStoreRecall.Controls.Add(Me.udLB_IsDeviceInUse_Addr)
        Me.tabStoreRecall.Controls.Add(Me.btnLB_IsDeviceInUse_Addr)
        Me.tabStoreRecall.Controls.Add(Me.lblLB_Recall)
        Me.tabStoreRecall.Controls.Add(Me.lblLB_Store)
        Me.tabStoreRecall.Controls.Add(Me.lblLB_ReadStateFromINI)
        Me.tabStoreRecall.Controls.Add(Me.btnLB_ReadStateFromINI)
        Me.tabStoreRecall.Controls.Add(Me.lblLB_WriteStateToINI)
        Me.tabStoreRecall.Controls.Add(Me.btnLB_WriteStateToINI)
        Me.tabStoreRecall.Controls.Add(Me.lblLB_ResetRegStates)
        Me.tabStoreRecall.Controls.Add(Me.btnLB_ResetRegStates)
        Me.tabStoreRecall.Controls.Add(Me.lblLB_ResetCurrentState)
        Me.tabStoreRecall.Controls.Add(Me.btnLB_ResetCurrentState)
        Me.tabStoreRecall.Controls.Add(Me.btnLB_Recall)
        Me.tabStoreRecall.Controls.Add(Me.udLB_Recall)
        Me.tabStoreRecall.Controls.Add(Me.btnLB_Store)
        Me.tabStoreRecall.Controls.Add(Me.udLB_Store)
        Me.tabStoreRecall.Location = New System.Drawing.Point(4, 22)
        Me.tabStoreRecall.Name = "tabStoreRecall"
        Me.tabStoreRecall.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStoreRecall.Size = New System.Drawing.Size(935, 366)
        Me.tabStoreRecall.TabIndex = 6
        Me.tabStoreRecall.Text = "Store, Recall & Misc"
        Me.tabStoreRecall.UseVisualStyleBackColor = True
        '
        'txtLB_IsDeviceInUse_SN
        '
        Me.txtLB_IsDeviceInUse_SN.Location = New System.Drawing.Point(153, 219)
        Me.txtLB_IsDeviceInUse_SN.MaxLength = 10
        Me.txtLB_IsDeviceInUse_SN.Name = "txtLB_IsDeviceInUse_SN"
        Me.txtLB_IsDeviceInUse_SN.Size = New System.Drawing.Size(92, 20)
        Me.txtLB_IsDeviceInUse_SN.TabIndex = 251
        Me.txtLB_IsDeviceInUse_SN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLB_IsDeviceInUse_SN
        '
        Me.lblLB_IsDeviceInUse_SN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_IsDeviceInUse_SN.Location = New System.Drawing.Point(249, 219)
        Me.lblLB_IsDeviceInUse_SN.Name = "lblLB_IsDeviceInUse_SN"
        Me.lblLB_IsDeviceInUse_SN.Size = New System.Drawing.Size(92, 20)
        Me.lblLB_IsDeviceInUse_SN.TabIndex = 250
        Me.lblLB_IsDeviceInUse_SN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_IsDeviceInUse_SN
        '
        Me.btnLB_IsDeviceInUse_SN.AutoSize = True
        Me.btnLB_IsDeviceInUse_SN.Location = New System.Drawing.Point(6, 218)
        Me.btnLB_IsDeviceInUse_SN.Name = "btnLB_IsDeviceInUse_SN"
        Me.btnLB_IsDeviceInUse_SN.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_IsDeviceInUse_SN.TabIndex = 249
        Me.btnLB_IsDeviceInUse_SN.Text = "LB_IsDeviceInUse_SN"
        Me.btnLB_IsDeviceInUse_SN.UseVisualStyleBackColor = True
        '
        'lblLB_IsDeviceInUse_Addr
        '
        Me.lblLB_IsDeviceInUse_Addr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_IsDeviceInUse_Addr.Location = New System.Drawing.Point(249, 191)
        Me.lblLB_IsDeviceInUse_Addr.Name = "lblLB_IsDeviceInUse_Addr"
        Me.lblLB_IsDeviceInUse_Addr.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_IsDeviceInUse_Addr.TabIndex = 248
        Me.lblLB_IsDeviceInUse_Addr.Text = "-"
        Me.lblLB_IsDeviceInUse_Addr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'udLB_IsDeviceInUse_Addr
        '
        Me.udLB_IsDeviceInUse_Addr.Location = New System.Drawing.Point(153, 192)
        Me.udLB_IsDeviceInUse_Addr.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.udLB_IsDeviceInUse_Addr.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.udLB_IsDeviceInUse_Addr.Name = "udLB_IsDeviceInUse_Addr"
        Me.udLB_IsDeviceInUse_Addr.Size = New System.Drawing.Size(92, 20)
        Me.udLB_IsDeviceInUse_Addr.TabIndex = 247
        Me.udLB_IsDeviceInUse_Addr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udLB_IsDeviceInUse_Addr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnLB_IsDeviceInUse_Addr
        '
        Me.btnLB_IsDeviceInUse_Addr.Location = New System.Drawing.Point(6, 191)
        Me.btnLB_IsDeviceInUse_Addr.Name = "btnLB_IsDeviceInUse_Addr"
        Me.btnLB_IsDeviceInUse_Addr.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_IsDeviceInUse_Addr.TabIndex = 246
        Me.btnLB_IsDeviceInUse_Addr.Text = "LB_IsDeviceInUse_Addr"
        Me.btnLB_IsDeviceInUse_Addr.UseVisualStyleBackColor = True
        '
        'lblLB_Recall
        '
        Me.lblLB_Recall.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_Recall.Location = New System.Drawing.Point(251, 46)
        Me.lblLB_Recall.Name = "lblLB_Recall"
        Me.lblLB_Recall.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_Recall.TabIndex = 245
        Me.lblLB_Recall.Text = "-"
        Me.lblLB_Recall.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_Store
        '
        Me.lblLB_Store.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_Store.Location = New System.Drawing.Point(251, 16)
        Me.lblLB_Store.Name = "lblLB_Store"
        Me.lblLB_Store.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_Store.TabIndex = 244
        Me.lblLB_Store.Text = "-"
        Me.lblLB_Store.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_ReadStateFromINI
        '
        Me.lblLB_ReadStateFromINI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_ReadStateFromINI.Location = New System.Drawing.Point(153, 162)
        Me.lblLB_ReadStateFromINI.Name = "lblLB_ReadStateFromINI"
        Me.lblLB_ReadStateFromINI.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_ReadStateFromINI.TabIndex = 243
        Me.lblLB_ReadStateFromINI.Text = "-"
        Me.lblLB_ReadStateFromINI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_ReadStateFromINI
        '
        Me.btnLB_ReadStateFromINI.Location = New System.Drawing.Point(6, 162)
        Me.btnLB_ReadStateFromINI.Name = "btnLB_ReadStateFromINI"
        Me.btnLB_ReadStateFromINI.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_ReadStateFromINI.TabIndex = 242
        Me.btnLB_ReadStateFromINI.Text = "LB_ReadStateFromINI"
        Me.btnLB_ReadStateFromINI.UseVisualStyleBackColor = True
        '
        'lblLB_WriteStateToINI
        '
        Me.lblLB_WriteStateToINI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_WriteStateToINI.Location = New System.Drawing.Point(153, 133)
        Me.lblLB_WriteStateToINI.Name = "lblLB_WriteStateToINI"
        Me.lblLB_WriteStateToINI.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_WriteStateToINI.TabIndex = 241
        Me.lblLB_WriteStateToINI.Text = "-"
        Me.lblLB_WriteStateToINI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_WriteStateToINI
        '
        Me.btnLB_WriteStateToINI.Location = New System.Drawing.Point(6, 133)
        Me.btnLB_WriteStateToINI.Name = "btnLB_WriteStateToINI"
        Me.btnLB_WriteStateToINI.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_WriteStateToINI.TabIndex = 240
        Me.btnLB_WriteStateToINI.Text = "LB_WriteStateToINI"
        Me.btnLB_WriteStateToINI.UseVisualStyleBackColor = True
        '
        'lblLB_ResetRegStates
        '
        Me.lblLB_ResetRegStates.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_ResetRegStates.Location = New System.Drawing.Point(153, 104)
        Me.lblLB_ResetRegStates.Name = "lblLB_ResetRegStates"
        Me.lblLB_ResetRegStates.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_ResetRegStates.TabIndex = 239
        Me.lblLB_ResetRegStates.Text = "-"
        Me.lblLB_ResetRegStates.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_ResetRegStates
        '
        Me.btnLB_ResetRegStates.Location = New System.Drawing.Point(6, 104)
        Me.btnLB_ResetRegStates.Name = "btnLB_ResetRegStates"
        Me.btnLB_ResetRegStates.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_ResetRegStates.TabIndex = 238
        Me.btnLB_ResetRegStates.Text = "LB_ResetRegStates"
        Me.btnLB_ResetRegStates.UseVisualStyleBackColor = True
        '
        'lblLB_ResetCurrentState
        '
        Me.lblLB_ResetCurrentState.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_ResetCurrentState.Location = New System.Drawing.Point(153, 75)
        Me.lblLB_ResetCurrentState.Name = "lblLB_ResetCurrentState"
        Me.lblLB_ResetCurrentState.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_ResetCurrentState.TabIndex = 237
        Me.lblLB_ResetCurrentState.Text = "-"
        Me.lblLB_ResetCurrentState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_ResetCurrentState
        '
        Me.btnLB_ResetCurrentState.Location = New System.Drawing.Point(6, 75)
        Me.btnLB_ResetCurrentState.Name = "btnLB_ResetCurrentState"
        Me.btnLB_ResetCurrentState.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_ResetCurrentState.TabIndex = 236
        Me.btnLB_ResetCurrentState.Text = "LB_ResetCurrentState"
        Me.btnLB_ResetCurrentState.UseVisualStyleBackColor = True
        '
        'btnLB_Recall
        '
        Me.btnLB_Recall.Location = New System.Drawing.Point(6, 45)
        Me.btnLB_Recall.Name = "btnLB_Recall"
        Me.btnLB_Recall.Size = New System.Drawing.Size(141, 24)
        Me.btnLB_Recall.TabIndex = 235
        Me.btnLB_Recall.Text = "LB_Recall"
        Me.btnLB_Recall.UseVisualStyleBackColor = True
        '
        'udLB_Recall
        '
        Me.udLB_Recall.Location = New System.Drawing.Point(153, 47)
        Me.udLB_Recall.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.udLB_Recall.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udLB_Recall.Name = "udLB_Recall"
        Me.udLB_Recall.Size = New System.Drawing.Size(92, 20)
        Me.udLB_Recall.TabIndex = 234
        Me.udLB_Recall.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udLB_Recall.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnLB_Store
        '
        Me.btnLB_Store.Location = New System.Drawing.Point(6, 15)
        Me.btnLB_Store.Name = "btnLB_Store"
        Me.btnLB_Store.Size = New System.Drawing.Size(141, 24)
        Me.btnLB_Store.TabIndex = 233
        Me.btnLB_Store.Text = "LB_Store"
        Me.btnLB_Store.UseVisualStyleBackColor = True
        '
        'udLB_Store
        '
        Me.udLB_Store.Location = New System.Drawing.Point(153, 17)
        Me.udLB_Store.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.udLB_Store.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udLB_Store.Name = "udLB_Store"
        Me.udLB_Store.Size = New System.Drawing.Size(92, 20)
        Me.udLB_Store.TabIndex = 232
        Me.udLB_Store.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udLB_Store.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(884, 592)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 105
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'tmrCW
        '
        Me.tmrCW.Interval = 250
        '
        'tmrPulse
        '
        Me.tmrPulse.Interval = 250
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(37, 118)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(473, 227)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = resources.GetString("Label8.Text")
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'RgrTest_Tabbed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(969, 625)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grpCurrentDevice)
        Me.Controls.Add(Me.chkAutoFill)
        Me.Controls.Add(Me.lblSensorList)
        Me.Controls.Add(Me.lstLB_SensorList)
        Me.Controls.Add(Me.btnLB_SensorList)
        Me.Controls.Add(Me.lblLB_SensorCount)
        Me.Controls.Add(Me.btnLB_SensorCount)
        Me.Controls.Add(Me.btnCloseAll)
        Me.Controls.Add(Me.tabMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RgrTest_Tabbed"
        Me.Text = "Power Meter Test Harness VB.NET"
        Me.grpCurrentDevice.ResumeLayout(False)
        Me.grpCurrentDevice.PerformLayout()
        CType(Me.udAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udIndex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMain.ResumeLayout(False)
        Me.tabPathAndSocket.ResumeLayout(False)
        Me.tabPathAndSocket.PerformLayout()
        Me.tabIndexAddress.ResumeLayout(False)
        Me.tabIndexAddress.PerformLayout()
        CType(Me.udLB_IsSensorConnected_Addr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udLB_SetAddress_SN_Addr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udLB_WillAddressConflict, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udLB_ChangeAddress_NewAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udLB_SetAddress_Idx_Address, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabInitCW.ResumeLayout(False)
        Me.tabInitCW.PerformLayout()
        CType(Me.udBurstTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udBurstDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMeasSettings_1.ResumeLayout(False)
        CType(Me.udLB_SetCWReference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udLB_SetOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udSetDutyCyclePerCent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udLB_SetPulseCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabLimits.ResumeLayout(False)
        CType(Me.udSetSingleSidedLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udLB_SetDoubleSidedLimit_Lower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udLB_SetDoubleSidedLimit_Upper, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTriggering.ResumeLayout(False)
        CType(Me.udSetTTLTriggerInTimeOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabExtAvgMaxHold.ResumeLayout(False)
        Me.tabExtAvgMaxHold.PerformLayout()
        CType(Me.udLB_SetExtendedAveraging, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabStoreRecall.ResumeLayout(False)
        Me.tabStoreRecall.PerformLayout()
        CType(Me.udLB_IsDeviceInUse_Addr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udLB_Recall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udLB_Store, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RgrTest_Tabbed
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.lblLB_Set75OhmsEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_Set75OhmsEnabled.Location = New System.Drawing.Point(251, 299)
        Me.lblLB_Set75OhmsEnabled.Name = "lblLB_Set75OhmsEnabled"
        Me.lblLB_Set75OhmsEnabled.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_Set75OhmsEnabled.TabIndex = 224
        Me.lblLB_Set75OhmsEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_SetResponse
        '
        Me.lblLB_SetResponse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetResponse.Location = New System.Drawing.Point(559, 273)
        Me.lblLB_SetResponse.Name = "lblLB_SetResponse"
        Me.lblLB_SetResponse.Size = New System.Drawing.Size(161, 23)
        Me.lblLB_SetResponse.TabIndex = 222
        Me.lblLB_SetResponse.Text = "-"
        Me.lblLB_SetResponse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_SetPulseReference
        '
        Me.lblLB_SetPulseReference.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetPulseReference.Location = New System.Drawing.Point(559, 190)
        Me.lblLB_SetPulseReference.Name = "lblLB_SetPulseReference"
        Me.lblLB_SetPulseReference.Size = New System.Drawing.Size(161, 23)
        Me.lblLB_SetPulseReference.TabIndex = 221
        Me.lblLB_SetPulseReference.Text = "-"
        Me.lblLB_SetPulseReference.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboLB_SetResponseEnabled
        '
        Me.cboLB_SetResponseEnabled.FormattingEnabled = True
        Me.cboLB_SetResponseEnabled.Items.AddRange(New Object() {"ST_OFF", "ST_ON"})
        Me.cboLB_SetResponseEnabled.Location = New System.Drawing.Point(532, 220)
        Me.cboLB_SetResponseEnabled.Name = "cboLB_SetResponseEnabled"
        Me.cboLB_SetResponseEnabled.Size = New System.Drawing.Size(92, 21)
        Me.cboLB_SetResponseEnabled.TabIndex = 220
        '
        'lblLB_SetResponseEnabled
        '
        Me.lblLB_SetResponseEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetResponseEnabled.Location = New System.Drawing.Point(630, 219)
        Me.lblLB_SetResponseEnabled.Name = "lblLB_SetResponseEnabled"
        Me.lblLB_SetResponseEnabled.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_SetResponseEnabled.TabIndex = 219
        Me.lblLB_SetResponseEnabled.Text = "-"
        Me.lblLB_SetResponseEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_GetResponseEnabled
        '
        Me.lblLB_GetResponseEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetResponseEnabled.Location = New System.Drawing.Point(532, 247)
        Me.lblLB_GetResponseEnabled.Name = "lblLB_GetResponseEnabled"
        Me.lblLB_GetResponseEnabled.Size = New System.Drawing.Size(190, 23)
        Me.lblLB_GetResponseEnabled.TabIndex = 218
        Me.lblLB_GetResponseEnabled.Text = "-"
        Me.lblLB_GetResponseEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetResponseEnabled
        '
        Me.btnLB_GetResponseEnabled.Location = New System.Drawing.Point(385, 245)
        Me.btnLB_GetResponseEnabled.Name = "btnLB_GetResponseEnabled"
        Me.btnLB_GetResponseEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetResponseEnabled.TabIndex = 217
        Me.btnLB_GetResponseEnabled.Text = "LB_GetResponseEnabled"
        Me.btnLB_GetResponseEnabled.UseVisualStyleBackColor = True
        '
        'btnLB_SetResponseEnabled
        '
        Me.btnLB_SetResponseEnabled.Location = New System.Drawing.Point(385, 219)
        Me.btnLB_SetResponseEnabled.Name = "btnLB_SetResponseEnabled"
        Me.btnLB_SetResponseEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_SetResponseEnabled.TabIndex = 216
        Me.btnLB_SetResponseEnabled.Text = "LB_SetResponseEnabled"
        Me.btnLB_SetResponseEnabled.UseVisualStyleBackColor = True
        '
        'btnLB_SetResponse
        '
        Me.btnLB_SetResponse.Location = New System.Drawing.Point(385, 273)
        Me.btnLB_SetResponse.Name = "btnLB_SetResponse"
        Me.btnLB_SetResponse.Size = New System.Drawing.Size(168, 23)
        Me.btnLB_SetResponse.TabIndex = 215
        Me.btnLB_SetResponse.Text = "LB_Get(Set)Response..."
        Me.btnLB_SetResponse.UseVisualStyleBackColor = True
        '
        'btnLB_SetPulseReference
        '
        Me.btnLB_SetPulseReference.Location = New System.Drawing.Point(385, 190)
        Me.btnLB_SetPulseReference.Name = "btnLB_SetPulseReference"
        Me.btnLB_SetPulseReference.Size = New System.Drawing.Size(168, 23)
        Me.btnLB_SetPulseReference.TabIndex = 214
        Me.btnLB_SetPulseReference.Text = "LB_Get(Set)PulseReference..."
        Me.btnLB_SetPulseReference.UseVisualStyleBackColor = True
        '
        'btnLB_GetCWReference
        '
        Me.btnLB_GetCWReference.Location = New System.Drawing.Point(385, 160)
        Me.btnLB_GetCWReference.Name = "btnLB_GetCWReference"
        Me.btnLB_GetCWReference.Size = New System.Drawing.Size(141, 24)
        Me.btnLB_GetCWReference.TabIndex = 213
        Me.btnLB_GetCWReference.Text = "LB_GetCWReference"
        Me.btnLB_GetCWReference.UseVisualStyleBackColor = True
        '
        'lblLB_GetCWReference
        '
        Me.lblLB_GetCWReference.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetCWReference.Location = New System.Drawing.Point(532, 160)
        Me.lblLB_GetCWReference.Name = "lblLB_GetCWReference"
        Me.lblLB_GetCWReference.Size = New System.Drawing.Size(188, 24)
        Me.lblLB_GetCWReference.TabIndex = 212
        Me.lblLB_GetCWReference.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_SetCWReference
        '
        Me.btnLB_SetCWReference.Location = New System.Drawing.Point(385, 130)
        Me.btnLB_SetCWReference.Name = "btnLB_SetCWReference"
        Me.btnLB_SetCWReference.Size = New System.Drawing.Size(141, 24)
        Me.btnLB_SetCWReference.TabIndex = 211
        Me.btnLB_SetCWReference.Text = "LB_SetCWReference"
        Me.btnLB_SetCWReference.UseVisualStyleBackColor = True
        '
        'lblLB_SetCWReference
        '
        Me.lblLB_SetCWReference.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetCWReference.Location = New System.Drawing.Point(617, 130)
        Me.lblLB_SetCWReference.Name = "lblLB_SetCWReference"
        Me.lblLB_SetCWReference.Size = New System.Drawing.Size(103, 24)
        Me.lblLB_SetCWReference.TabIndex = 210
        Me.lblLB_SetCWReference.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'udLB_SetCWReference
        '
        Me.udLB_SetCWReference.DecimalPlaces = 1
        Me.udLB_SetCWReference.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.udLB_SetCWReference.Location = New System.Drawing.Point(532, 132)
        Me.udLB_SetCWReference.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.udLB_SetCWReference.Minimum = New Decimal(New Integer() {210, 0, 0, -2147483648})
        Me.udLB_SetCWReference.Name = "udLB_SetCWReference"
        Me.udLB_SetCWReference.Size = New System.Drawing.Size(79, 20)
        Me.udLB_SetCWReference.TabIndex = 209
        Me.udLB_SetCWReference.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnLB_GetOffset
        '
        Me.btnLB_GetOffset.Location = New System.Drawing.Point(385, 100)
        Me.btnLB_GetOffset.Name = "btnLB_GetOffset"
        Me.btnLB_GetOffset.Size = New System.Drawing.Size(141, 24)
        Me.btnLB_GetOffset.TabIndex = 208
        Me.btnLB_GetOffset.Text = "LB_GetOffset"
        Me.btnLB_GetOffset.UseVisualStyleBackColor = True
        '
        'lblLB_GetOffset
        '
        Me.lblLB_GetOffset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetOffset.Location = New System.Drawing.Point(532, 100)
        Me.lblLB_GetOffset.Name = "lblLB_GetOffset"
        Me.lblLB_GetOffset.Size = New System.Drawing.Size(188, 24)
        Me.lblLB_GetOffset.TabIndex = 207
        Me.lblLB_GetOffset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_SetOffset
        '
        Me.btnLB_SetOffset.Location = New System.Drawing.Point(385, 70)
        Me.btnLB_SetOffset.Name = "btnLB_SetOffset"
        Me.btnLB_SetOffset.Size = New System.Drawing.Size(141, 24)
        Me.btnLB_SetOffset.TabIndex = 206
        Me.btnLB_SetOffset.Text = "LB_SetOffset"
        Me.btnLB_SetOffset.UseVisualStyleBackColor = True
        '
        'lblLB_SetOffset
        '
        Me.lblLB_SetOffset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetOffset.Location = New System.Drawing.Point(617, 70)
        Me.lblLB_SetOffset.Name = "lblLB_SetOffset"
        Me.lblLB_SetOffset.Size = New System.Drawing.Size(103, 24)
        Me.lblLB_SetOffset.TabIndex = 205
        Me.lblLB_SetOffset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'udLB_SetOffset
        '
        Me.udLB_SetOffset.DecimalPlaces = 1
        Me.udLB_SetOffset.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.udLB_SetOffset.Location = New System.Drawing.Point(532, 72)
        Me.udLB_SetOffset.Maximum = New Decimal(New Integer() {210, 0, 0, 0})
        Me.udLB_SetOffset.Minimum = New Decimal(New Integer() {210, 0, 0, -2147483648})
        Me.udLB_SetOffset.Name = "udLB_SetOffset"
        Me.udLB_SetOffset.Size = New System.Drawing.Size(79, 20)
        Me.udLB_SetOffset.TabIndex = 204
        Me.udLB_SetOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboLB_SetOffsetEnabled
        '
        Me.cboLB_SetOffsetEnabled.FormattingEnabled = True
        Me.cboLB_SetOffsetEnabled.Items.AddRange(New Object() {"ST_OFF", "ST_ON"})
        Me.cboLB_SetOffsetEnabled.Location = New System.Drawing.Point(532, 15)
        Me.cboLB_SetOffsetEnabled.Name = "cboLB_SetOffsetEnabled"
        Me.cboLB_SetOffsetEnabled.Size = New System.Drawing.Size(92, 21)
        Me.cboLB_SetOffsetEnabled.TabIndex = 203
        '
        'lblLB_SetOffsetEnabled
        '
        Me.lblLB_SetOffsetEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetOffsetEnabled.Location = New System.Drawing.Point(630, 14)
        Me.lblLB_SetOffsetEnabled.Name = "lblLB_SetOffsetEnabled"
        Me.lblLB_SetOffsetEnabled.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_SetOffsetEnabled.TabIndex = 202
        Me.lblLB_SetOffsetEnabled.Text = "-"
        Me.lblLB_SetOffsetEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_GetOffsetEnabled
        '
        Me.lblLB_GetOffsetEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetOffsetEnabled.Location = New System.Drawing.Point(532, 42)
        Me.lblLB_GetOffsetEnabled.Name = "lblLB_GetOffsetEnabled"
        Me.lblLB_GetOffsetEnabled.Size = New System.Drawing.Size(190, 23)
        Me.lblLB_GetOffsetEnabled.TabIndex = 201
        Me.lblLB_GetOffsetEnabled.Text = "-"
        Me.lblLB_GetOffsetEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetOffsetEnabled
        '
        Me.btnLB_GetOffsetEnabled.Location = New System.Drawing.Point(385, 40)
        Me.btnLB_GetOffsetEnabled.Name = "btnLB_GetOffsetEnabled"
        Me.btnLB_GetOffsetEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetOffsetEnabled.TabIndex = 200
        Me.btnLB_GetOffsetEnabled.Text = "LB_GetOffsetEnabled"
        Me.btnLB_GetOffsetEnabled.UseVisualStyleBackColor = True
        '
        'btnLB_SetOffsetEnabled
        '
        Me.btnLB_SetOffsetEnabled.Location = New System.Drawing.Point(385, 14)
        Me.btnLB_SetOffsetEnabled.Name = "btnLB_SetOffsetEnabled"
        Me.btnLB_SetOffsetEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_SetOffsetEnabled.TabIndex = 199
        Me.btnLB_SetOffsetEnabled.Text = "LB_SetOffsetEnabled"
        Me.btnLB_SetOffsetEnabled.UseVisualStyleBackColor = True
        '
        'btnGetDutyCyclePerCent
        '
        Me.btnGetDutyCyclePerCent.Location = New System.Drawing.Point(6, 270)
        Me.btnGetDutyCyclePerCent.Name = "btnGetDutyCyclePerCent"
        Me.btnGetDutyCyclePerCent.Size = New System.Drawing.Size(141, 24)
        Me.btnGetDutyCyclePerCent.TabIndex = 198
        Me.btnGetDutyCyclePerCent.Text = "GetDutyCyclePerCent"
        Me.btnGetDutyCyclePerCent.UseVisualStyleBackColor = True
        '
        'lblGetDutyCyclePerCent
        '
        Me.lblGetDutyCyclePerCent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGetDutyCyclePerCent.Location = New System.Drawing.Point(153, 270)
        Me.lblGetDutyCyclePerCent.Name = "lblGetDutyCyclePerCent"
        Me.lblGetDutyCyclePerCent.Size = New System.Drawing.Size(188, 24)
        Me.lblGetDutyCyclePerCent.TabIndex = 197
        Me.lblGetDutyCyclePerCent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboSetDutyCycleEnabled
        '
        Me.cboSetDutyCycleEnabled.FormattingEnabled = True
        Me.cboSetDutyCycleEnabled.Items.AddRange(New Object() {"ST_OFF", "ST_ON"})
        Me.cboSetDutyCycleEnabled.Location = New System.Drawing.Point(153, 185)
        Me.cboSetDutyCycleEnabled.Name = "cboSetDutyCycleEnabled"
        Me.cboSetDutyCycleEnabled.Size = New System.Drawing.Size(92, 21)
        Me.cboSetDutyCycleEnabled.TabIndex = 196
        '
        'lblSetDutyCycleEnabled
        '
        Me.lblSetDutyCycleEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSetDutyCycleEnabled.Location = New System.Drawing.Point(251, 184)
        Me.lblSetDutyCycleEnabled.Name = "lblSetDutyCycleEnabled"
        Me.lblSetDutyCycleEnabled.Size = New System.Drawing.Size(92, 23)
        Me.lblSetDutyCycleEnabled.TabIndex = 195
        Me.lblSetDutyCycleEnabled.Text = "-"
        Me.lblSetDutyCycleEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGetDutyCycleEnabled
        '
        Me.lblGetDutyCycleEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGetDutyCycleEnabled.Location = New System.Drawing.Point(153, 212)
        Me.lblGetDutyCycleEnabled.Name = "lblGetDutyCycleEnabled"
        Me.lblGetDutyCycleEnabled.Size = New System.Drawing.Size(190, 23)
        Me.lblGetDutyCycleEnabled.TabIndex = 194
        Me.lblGetDutyCycleEnabled.Text = "-"
        Me.lblGetDutyCycleEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGetDutyCycleEnabled
        '
        Me.btnGetDutyCycleEnabled.Location = New System.Drawing.Point(6, 212)
        Me.btnGetDutyCycleEnabled.Name = "btnGetDutyCycleEnabled"
        Me.btnGetDutyCycleEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnGetDutyCycleEnabled.TabIndex = 193
        Me.btnGetDutyCycleEnabled.Text = "GetDutyCycleEnabled"
        Me.btnGetDutyCycleEnabled.UseVisualStyleBackColor = True
        '
        'btnSetDutyCycleEnabled
        '
        Me.btnSetDutyCycleEnabled.Location = New System.Drawing.Point(6, 184)
        Me.btnSetDutyCycleEnabled.Name = "btnSetDutyCycleEnabled"
        Me.btnSetDutyCycleEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnSetDutyCycleEnabled.TabIndex = 192
        Me.btnSetDutyCycleEnabled.Text = "SetDutyCycleEnabled"
        Me.btnSetDutyCycleEnabled.UseVisualStyleBackColor = True
        '
        'btnSetDutyCyclePerCent
        '
        Me.btnSetDutyCyclePerCent.Location = New System.Drawing.Point(6, 241)
        Me.btnSetDutyCyclePerCent.Name = "btnSetDutyCyclePerCent"
        Me.btnSetDutyCyclePerCent.Size = New System.Drawing.Size(141, 23)
        Me.btnSetDutyCyclePerCent.TabIndex = 188
        Me.btnSetDutyCyclePerCent.Text = "SetDutyCyclePerCent"
        Me.btnSetDutyCyclePerCent.UseVisualStyleBackColor = True
        '
        'lblSetDutyCyclePerCent
        '
        Me.lblSetDutyCyclePerCent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSetDutyCyclePerCent.Location = New System.Drawing.Point(251, 241)
        Me.lblSetDutyCyclePerCent.Name = "lblSetDutyCyclePerCent"
        Me.lblSetDutyCyclePerCent.Size = New System.Drawing.Size(92, 23)
        Me.lblSetDutyCyclePerCent.TabIndex = 187
        Me.lblSetDutyCyclePerCent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'udSetDutyCyclePerCent
        '
        Me.udSetDutyCyclePerCent.DecimalPlaces = 2
        Me.udSetDutyCyclePerCent.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.udSetDutyCyclePerCent.Location = New System.Drawing.Point(153, 242)
        Me.udSetDutyCyclePerCent.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udSetDutyCyclePerCent.Name = "udSetDutyCyclePerCent"
        Me.udSetDutyCyclePerCent.Size = New System.Drawing.Size(92, 20)
        Me.udSetDutyCyclePerCent.TabIndex = 186
        Me.udSetDutyCyclePerCent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udSetDutyCyclePerCent.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'btnLB_GetPulseCriteria
        '
        Me.btnLB_GetPulseCriteria.Location = New System.Drawing.Point(6, 154)
        Me.btnLB_GetPulseCriteria.Name = "btnLB_GetPulseCriteria"
        Me.btnLB_GetPulseCriteria.Size = New System.Drawing.Size(141, 24)
        Me.btnLB_GetPulseCriteria.TabIndex = 179
        Me.btnLB_GetPulseCriteria.Text = "LB_GetPulseCriteria"
        Me.btnLB_GetPulseCriteria.UseVisualStyleBackColor = True
        '
        'lblLB_GetPulseCriteria
        '
        Me.lblLB_GetPulseCriteria.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetPulseCriteria.Location = New System.Drawing.Point(153, 154)
        Me.lblLB_GetPulseCriteria.Name = "lblLB_GetPulseCriteria"
        Me.lblLB_GetPulseCriteria.Size = New System.Drawing.Size(188, 24)
        Me.lblLB_GetPulseCriteria.TabIndex = 178
        Me.lblLB_GetPulseCriteria.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_SetPulseCriteria
        '
        Me.btnLB_SetPulseCriteria.Location = New System.Drawing.Point(6, 124)
        Me.btnLB_SetPulseCriteria.Name = "btnLB_SetPulseCriteria"
        Me.btnLB_SetPulseCriteria.Size = New System.Drawing.Size(141, 24)
        Me.btnLB_SetPulseCriteria.TabIndex = 176
        Me.btnLB_SetPulseCriteria.Text = "LB_SetPulseCriteria"
        Me.btnLB_SetPulseCriteria.UseVisualStyleBackColor = True
        '
        'lblLB_SetPulseCriteria
        '
        Me.lblLB_SetPulseCriteria.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetPulseCriteria.Location = New System.Drawing.Point(238, 124)
        Me.lblLB_SetPulseCriteria.Name = "lblLB_SetPulseCriteria"
        Me.lblLB_SetPulseCriteria.Size = New System.Drawing.Size(103, 24)
        Me.lblLB_SetPulseCriteria.TabIndex = 175
        Me.lblLB_SetPulseCriteria.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'udLB_SetPulseCriteria
        '
        Me.udLB_SetPulseCriteria.DecimalPlaces = 1
        Me.udLB_SetPulseCriteria.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udLB_SetPulseCriteria.Location = New System.Drawing.Point(153, 126)
        Me.udLB_SetPulseCriteria.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.udLB_SetPulseCriteria.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udLB_SetPulseCriteria.Name = "udLB_SetPulseCriteria"
        Me.udLB_SetPulseCriteria.Size = New System.Drawing.Size(79, 20)
        Me.udLB_SetPulseCriteria.TabIndex = 174
        Me.udLB_SetPulseCriteria.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udLB_SetPulseCriteria.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'cboSetAutoPulseEnabled
        '
        Me.cboSetAutoPulseEnabled.FormattingEnabled = True
        Me.cboSetAutoPulseEnabled.Items.AddRange(New Object() {"ST_OFF", "ST_ON"})
        Me.cboSetAutoPulseEnabled.Location = New System.Drawing.Point(153, 69)
        Me.cboSetAutoPulseEnabled.Name = "cboSetAutoPulseEnabled"
        Me.cboSetAutoPulseEnabled.Size = New System.Drawing.Size(92, 21)
        Me.cboSetAutoPulseEnabled.TabIndex = 173
        '
        'lblSetAutoPulseEnabled
        '
        Me.lblSetAutoPulseEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSetAutoPulseEnabled.Location = New System.Drawing.Point(251, 68)
        Me.lblSetAutoPulseEnabled.Name = "lblSetAutoPulseEnabled"
        Me.lblSetAutoPulseEnabled.Size = New System.Drawing.Size(92, 23)
        Me.lblSetAutoPulseEnabled.TabIndex = 172
        Me.lblSetAutoPulseEnabled.Text = "-"
        Me.lblSetAutoPulseEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGetAutoPulseEnabled
        '
        Me.lblGetAutoPulseEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGetAutoPulseEnabled.Location = New System.Drawing.Point(153, 96)
        Me.lblGetAutoPulseEnabled.Name = "lblGetAutoPulseEnabled"
        Me.lblGetAutoPulseEnabled.Size = New System.Drawing.Size(190, 23)
        Me.lblGetAutoPulseEnabled.TabIndex = 171
        Me.lblGetAutoPulseEnabled.Text = "-"
        Me.lblGetAutoPulseEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGetAutoPulseEnabled
        '
        Me.btnGetAutoPulseEnabled.Location = New System.Drawing.Point(6, 96)
        Me.btnGetAutoPulseEnabled.Name = "btnGetAutoPulseEnabled"
        Me.btnGetAutoPulseEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnGetAutoPulseEnabled.TabIndex = 170
        Me.btnGetAutoPulseEnabled.Text = "GetAutoPulseEnabled"
        Me.btnGetAutoPulseEnabled.UseVisualStyleBackColor = True
        '
        'btnSetAutoPulseEnabled
        '
        Me.btnSetAutoPulseEnabled.Location = New System.Drawing.Point(6, 68)
        Me.btnSetAutoPulseEnabled.Name = "btnSetAutoPulseEnabled"
        Me.btnSetAutoPulseEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnSetAutoPulseEnabled.TabIndex = 169
        Me.btnSetAutoPulseEnabled.Text = "SetAutoPulseEnabled"
        Me.btnSetAutoPulseEnabled.UseVisualStyleBackColor = True
        '
        'cboLB_SetAntiAliasing
        '
        Me.cboLB_SetAntiAliasing.FormattingEnabled = True
        Me.cboLB_SetAntiAliasing.Items.AddRange(New Object() {"ST_OFF", "ST_ON"})
        Me.cboLB_SetAntiAliasing.Location = New System.Drawing.Point(153, 14)
        Me.cboLB_SetAntiAliasing.Name = "cboLB_SetAntiAliasing"
        Me.cboLB_SetAntiAliasing.Size = New System.Drawing.Size(92, 21)
        Me.cboLB_SetAntiAliasing.TabIndex = 168
        '
        'lblLB_SetAntiAliasing
        '
        Me.lblLB_SetAntiAliasing.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetAntiAliasing.Location = New System.Drawing.Point(251, 13)
        Me.lblLB_SetAntiAliasing.Name = "lblLB_SetAntiAliasing"
        Me.lblLB_SetAntiAliasing.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_SetAntiAliasing.TabIndex = 115
        Me.lblLB_SetAntiAliasing.Text = "-"
        Me.lblLB_SetAntiAliasing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_GetAntiAliasing
        '
        Me.lblLB_GetAntiAliasing.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetAntiAliasing.Location = New System.Drawing.Point(153, 41)
        Me.lblLB_GetAntiAliasing.Name = "lblLB_GetAntiAliasing"
        Me.lblLB_GetAntiAliasing.Size = New System.Drawing.Size(190, 22)
        Me.lblLB_GetAntiAliasing.TabIndex = 114
        Me.lblLB_GetAntiAliasing.Text = "-"
        Me.lblLB_GetAntiAliasing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetAntiAliasing
        '
        Me.btnLB_GetAntiAliasing.Location = New System.Drawing.Point(6, 41)
        Me.btnLB_GetAntiAliasing.Name = "btnLB_GetAntiAliasing"
        Me.btnLB_GetAntiAliasing.Size = New System.Drawing.Size(141, 22)
        Me.btnLB_GetAntiAliasing.TabIndex = 112
        Me.btnLB_GetAntiAliasing.Text = "LB_GetAntiAliasing"
        Me.btnLB_GetAntiAliasing.UseVisualStyleBackColor = True
        '
        'btnLB_SetAntiAliasing
        '
        Me.btnLB_SetAntiAliasing.Location = New System.Drawing.Point(6, 13)
        Me.btnLB_SetAntiAliasing.Name = "btnLB_SetAntiAliasing"
        Me.btnLB_SetAntiAliasing.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_SetAntiAliasing.TabIndex = 111
        Me.btnLB_SetAntiAliasing.Text = "LB_SetAntiAliasing"
        Me.btnLB_SetAntiAliasing.UseVisualStyleBackColor = True
        '
        'tabLimits
        '
        Me.tabLimits.Controls.Add(Me.lblGetDoubleSidedLimit_Rslt)
        Me.tabLimits.Controls.Add(Me.cboLB_SetDoubleSidedLimit_Rule)
        Me.tabLimits.Controls.Add(Me.cboSetSingleSidedLimit_Rule)
        Me.tabLimits.Controls.Add(Me.lblLB_GetLimitEnabled_State)
        Me.tabLimits.Controls.Add(Me.cboLB_SetLimitEnabled_State)
        Me.tabLimits.Controls.Add(Me.lblLB_GetLimitEnabled_Rslt)
        Me.tabLimits.Controls.Add(Me.lblLB_SetLimitEnabled_Rslt)
        Me.tabLimits.Controls.Add(Me.btnLB_GetLimitEnabled)
        Me.tabLimits.Controls.Add(Me.btnLB_SetLimitEnabled)
        Me.tabLimits.Controls.Add(Me.lblLB_SetDoubleSidedLimit)
        Me.tabLimits.Controls.Add(Me.lblGetDoubleSidedLimit)
        Me.tabLimits.Controls.Add(Me.btnSetDoubleSidedLimit)
        Me.tabLimits.Controls.Add(Me.btnGetDoubleSidedLimit)
        Me.tabLimits.Controls.Add(Me.btnSetSingleSidedLimit)
        Me.tabLimits.Controls.Add(Me.lblSetSingleSidedLimit)
        Me.tabLimits.Controls.Add(Me.udSetSingleSidedLimit)
        Me.tabLimits.Controls.Add(Me.udLB_SetDoubleSidedLimit_Lower)
        Me.tabLimits.Controls.Add(Me.udLB_SetDoubleSidedLimit_Upper)
        Me.tabLimits.Controls.Add(Me.btnLB_GetSingleSidedLimit)
        Me.tabLimits.Controls.Add(Me.lblGetSingleSidedLimit)
        Me.tabLimits.Location = New System.Drawing.Point(4, 22)
        Me.tabLimits.Name = "tabLimits"
        Me.tabLimits.Size = New System.Drawing.Size(935, 366)
        Me.tabLimits.TabIndex = 2
        Me.tabLimits.Text = "Limits"
        Me.tabLimits.UseVisualStyleBackColor = True
        '
        'lblGetDoubleSidedLimit_Rslt
        '
        Me.lblGetDoubleSidedLimit_Rslt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGetDoubleSidedLimit_Rslt.Location = New System.Drawing.Point(356, 186)
        Me.lblGetDoubleSidedLimit_Rslt.Name = "lblGetDoubleSidedLimit_Rslt"
        Me.lblGetDoubleSidedLimit_Rslt.Size = New System.Drawing.Size(92, 23)
        Me.lblGetDoubleSidedLimit_Rslt.TabIndex = 171
        Me.lblGetDoubleSidedLimit_Rslt.Text = "-"
        Me.lblGetDoubleSidedLimit_Rslt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboLB_SetDoubleSidedLimit_Rule
        '
        Me.cboLB_SetDoubleSidedLimit_Rule.FormattingEnabled = True
        Me.cboLB_SetDoubleSidedLimit_Rule.Items.AddRange(New Object() {"BETWEEN_EXC", "BETWEEN_INC", "OUTSIDE_EXC", "OUTSIDE_INC"})
        Me.cboLB_SetDoubleSidedLimit_Rule.Location = New System.Drawing.Point(261, 130)
        Me.cboLB_SetDoubleSidedLimit_Rule.Name = "cboLB_SetDoubleSidedLimit_Rule"
        Me.cboLB_SetDoubleSidedLimit_Rule.Size = New System.Drawing.Size(92, 21)
        Me.cboLB_SetDoubleSidedLimit_Rule.TabIndex = 170
        '
        'cboSetSingleSidedLimit_Rule
        '
        Me.cboSetSingleSidedLimit_Rule.FormattingEnabled = True
        Me.cboSetSingleSidedLimit_Rule.Items.AddRange(New Object() {"PASS_LT", "PASS_LTE", "PASS_GT", "PASS_GTE"})
        Me.cboSetSingleSidedLimit_Rule.Location = New System.Drawing.Point(261, 101)
        Me.cboSetSingleSidedLimit_Rule.Name = "cboSetSingleSidedLimit_Rule"
        Me.cboSetSingleSidedLimit_Rule.Size = New System.Drawing.Size(92, 21)
        Me.cboSetSingleSidedLimit_Rule.TabIndex = 169
        '
        'lblLB_GetLimitEnabled_State
        '
        Me.lblLB_GetLimitEnabled_State.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetLimitEnabled_State.Location = New System.Drawing.Point(163, 42)
        Me.lblLB_GetLimitEnabled_State.Name = "lblLB_GetLimitEnabled_State"
        Me.lblLB_GetLimitEnabled_State.Size = New System.Drawing.Size(92, 24)
        Me.lblLB_GetLimitEnabled_State.TabIndex = 168
        Me.lblLB_GetLimitEnabled_State.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboLB_SetLimitEnabled_State
        '
        Me.cboLB_SetLimitEnabled_State.FormattingEnabled = True
        Me.cboLB_SetLimitEnabled_State.Items.AddRange(New Object() {"LIMITS_OFF", "SINGLE_SIDED", "DOUBLE_SIDED"})
        Me.cboLB_SetLimitEnabled_State.Location = New System.Drawing.Point(163, 13)
        Me.cboLB_SetLimitEnabled_State.Name = "cboLB_SetLimitEnabled_State"
        Me.cboLB_SetLimitEnabled_State.Size = New System.Drawing.Size(92, 21)
        Me.cboLB_SetLimitEnabled_State.TabIndex = 167
        '
        'lblLB_GetLimitEnabled_Rslt
        '
        Me.lblLB_GetLimitEnabled_Rslt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_GetLimitEnabled_Rslt.Location = New System.Drawing.Point(259, 42)
        Me.lblLB_GetLimitEnabled_Rslt.Name = "lblLB_GetLimitEnabled_Rslt"
        Me.lblLB_GetLimitEnabled_Rslt.Size = New System.Drawing.Size(92, 24)
        Me.lblLB_GetLimitEnabled_Rslt.TabIndex = 166
        Me.lblLB_GetLimitEnabled_Rslt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLB_SetLimitEnabled_Rslt
        '
        Me.lblLB_SetLimitEnabled_Rslt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetLimitEnabled_Rslt.Location = New System.Drawing.Point(259, 13)
        Me.lblLB_SetLimitEnabled_Rslt.Name = "lblLB_SetLimitEnabled_Rslt"
        Me.lblLB_SetLimitEnabled_Rslt.Size = New System.Drawing.Size(92, 24)
        Me.lblLB_SetLimitEnabled_Rslt.TabIndex = 165
        Me.lblLB_SetLimitEnabled_Rslt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLB_GetLimitEnabled
        '
        Me.btnLB_GetLimitEnabled.Location = New System.Drawing.Point(16, 42)
        Me.btnLB_GetLimitEnabled.Name = "btnLB_GetLimitEnabled"
        Me.btnLB_GetLimitEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetLimitEnabled.TabIndex = 164
        Me.btnLB_GetLimitEnabled.Text = "LB_GetLimitEnabled"
        Me.btnLB_GetLimitEnabled.UseVisualStyleBackColor = True
        '
        'btnLB_SetLimitEnabled
        '
        Me.btnLB_SetLimitEnabled.Location = New System.Drawing.Point(16, 13)
        Me.btnLB_SetLimitEnabled.Name = "btnLB_SetLimitEnabled"
        Me.btnLB_SetLimitEnabled.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_SetLimitEnabled.TabIndex = 163
        Me.btnLB_SetLimitEnabled.Text = "LB_SetLimitEnabled"
        Me.btnLB_SetLimitEnabled.UseVisualStyleBackColor = True
        '
        'lblLB_SetDoubleSidedLimit
        '
        Me.lblLB_SetDoubleSidedLimit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLB_SetDoubleSidedLimit.Location = New System.Drawing.Point(356, 129)
        Me.lblLB_SetDoubleSidedLimit.Name = "lblLB_SetDoubleSidedLimit"
        Me.lblLB_SetDoubleSidedLimit.Size = New System.Drawing.Size(92, 23)
        Me.lblLB_SetDoubleSidedLimit.TabIndex = 162
        Me.lblLB_SetDoubleSidedLimit.Text = "-"
        Me.lblLB_SetDoubleSidedLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGetDoubleSidedLimit
        '
        Me.lblGetDoubleSidedLimit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGetDoubleSidedLimit.Location = New System.Drawing.Point(163, 186)
        Me.lblGetDoubleSidedLimit.Name = "lblGetDoubleSidedLimit"
        Me.lblGetDoubleSidedLimit.Size = New System.Drawing.Size(190, 47)
        Me.lblGetDoubleSidedLimit.TabIndex = 159
        Me.lblGetDoubleSidedLimit.Text = "-"
        Me.lblGetDoubleSidedLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSetDoubleSidedLimit
        '
        Me.btnSetDoubleSidedLimit.Location = New System.Drawing.Point(16, 129)
        Me.btnSetDoubleSidedLimit.Name = "btnSetDoubleSidedLimit"
        Me.btnSetDoubleSidedLimit.Size = New System.Drawing.Size(141, 23)
        Me.btnSetDoubleSidedLimit.TabIndex = 155
        Me.btnSetDoubleSidedLimit.Text = "SetDoubleSidedLimit"
        Me.btnSetDoubleSidedLimit.UseVisualStyleBackColor = True
        '
        'btnGetDoubleSidedLimit
        '
        Me.btnGetDoubleSidedLimit.Location = New System.Drawing.Point(16, 186)
        Me.btnGetDoubleSidedLimit.Name = "btnGetDoubleSidedLimit"
        Me.btnGetDoubleSidedLimit.Size = New System.Drawing.Size(141, 23)
        Me.btnGetDoubleSidedLimit.TabIndex = 152
        Me.btnGetDoubleSidedLimit.Text = "GetDoubleSidedLimit"
        Me.btnGetDoubleSidedLimit.UseVisualStyleBackColor = True
        '
        'btnSetSingleSidedLimit
        '
        Me.btnSetSingleSidedLimit.Location = New System.Drawing.Point(16, 100)
        Me.btnSetSingleSidedLimit.Name = "btnSetSingleSidedLimit"
        Me.btnSetSingleSidedLimit.Size = New System.Drawing.Size(141, 23)
        Me.btnSetSingleSidedLimit.TabIndex = 149
        Me.btnSetSingleSidedLimit.Text = "SetSingleSidedLimit"
        Me.btnSetSingleSidedLimit.UseVisualStyleBackColor = True
        '
        'lblSetSingleSidedLimit
        '
        Me.lblSetSingleSidedLimit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSetSingleSidedLimit.Location = New System.Drawing.Point(358, 99)
        Me.lblSetSingleSidedLimit.Name = "lblSetSingleSidedLimit"
        Me.lblSetSingleSidedLimit.Size = New System.Drawing.Size(90, 24)
        Me.lblSetSingleSidedLimit.TabIndex = 148
        Me.lblSetSingleSidedLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'udSetSingleSidedLimit
        '
        Me.udSetSingleSidedLimit.DecimalPlaces = 2
        Me.udSetSingleSidedLimit.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udSetSingleSidedLimit.Location = New System.Drawing.Point(163, 101)
        Me.udSetSingleSidedLimit.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.udSetSingleSidedLimit.Minimum = New Decimal(New Integer() {200, 0, 0, -2147483648})
        Me.udSetSingleSidedLimit.Name = "udSetSingleSidedLimit"
        Me.udSetSingleSidedLimit.Size = New System.Drawing.Size(92, 20)
        Me.udSetSingleSidedLimit.TabIndex = 147
        Me.udSetSingleSidedLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'udLB_SetDoubleSidedLimit_Lower
        '
        Me.udLB_SetDoubleSidedLimit_Lower.DecimalPlaces = 2
        Me.udLB_SetDoubleSidedLimit_Lower.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udLB_SetDoubleSidedLimit_Lower.Location = New System.Drawing.Point(163, 158)
        Me.udLB_SetDoubleSidedLimit_Lower.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.udLB_SetDoubleSidedLimit_Lower.Minimum = New Decimal(New Integer() {200, 0, 0, -2147483648})
        Me.udLB_SetDoubleSidedLimit_Lower.Name = "udLB_SetDoubleSidedLimit_Lower"
        Me.udLB_SetDoubleSidedLimit_Lower.Size = New System.Drawing.Size(92, 20)
        Me.udLB_SetDoubleSidedLimit_Lower.TabIndex = 146
        Me.udLB_SetDoubleSidedLimit_Lower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'udLB_SetDoubleSidedLimit_Upper
        '
        Me.udLB_SetDoubleSidedLimit_Upper.DecimalPlaces = 2
        Me.udLB_SetDoubleSidedLimit_Upper.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.udLB_SetDoubleSidedLimit_Upper.Location = New System.Drawing.Point(163, 130)
        Me.udLB_SetDoubleSidedLimit_Upper.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.udLB_SetDoubleSidedLimit_Upper.Minimum = New Decimal(New Integer() {200, 0, 0, -2147483648})
        Me.udLB_SetDoubleSidedLimit_Upper.Name = "udLB_SetDoubleSidedLimit_Upper"
        Me.udLB_SetDoubleSidedLimit_Upper.Size = New System.Drawing.Size(92, 20)
        Me.udLB_SetDoubleSidedLimit_Upper.TabIndex = 143
        Me.udLB_SetDoubleSidedLimit_Upper.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnLB_GetSingleSidedLimit
        '
        Me.btnLB_GetSingleSidedLimit.Location = New System.Drawing.Point(16, 71)
        Me.btnLB_GetSingleSidedLimit.Name = "btnLB_GetSingleSidedLimit"
        Me.btnLB_GetSingleSidedLimit.Size = New System.Drawing.Size(141, 23)
        Me.btnLB_GetSingleSidedLimit.TabIndex = 142
        Me.btnLB_GetSingleSidedLimit.Text = "GetSingleSidedLimit"
        Me.btnLB_GetSingleSidedLimit.UseVisualStyleBackColor = True
        '
        'lblGetSingleSidedLimit
        '
        Me.lblGetSingleSidedLimit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGetSingleSidedLimit.Location = New System.Drawing.Point(164, 70)
        Me.lblGetSingleSidedLimit.Name = "lblGetSingleSidedLimit"
        Me.lblGetSingleSidedLimit.Size = New System.Drawing.Size(189, 24)
        Me.lblGetSingleSidedLimit.TabIndex = 141
        Me.lblGetSingleSidedLimit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabTriggering
        '
        Me.tabTriggering.Controls.Add(Me.btnGetTTLTriggerInTimeOut)
        Me.tabTriggering.Controls.Add(Me.lblGetTTLTriggerInTimeOut)
        Me.tabTriggering.Controls.Add(Me.btnSetTTLTriggerInTimeOut)
        Me.tabTriggering.Controls.Add(Me.lblSetTTLTriggerInTimeOut)
        Me.tabTriggering.Controls.Add(Me.udSetTTLTriggerInTimeOut)
        Me.tabTriggering.Controls.Add(Me.cboSetTTLTriggerOutInverted)
        Me.tabTriggering.Controls.Add(Me.lblSetTTLTriggerOutInverted)
        Me.tabTriggering.Controls.Add(Me.lblGetTTLTriggerOutInverted)
        Me.tabTriggering.Controls.Add(Me.btnGetTTLTriggerOutInverted)
        Me.tabTriggering.Controls.Add(Me.btnSetTTLTriggerOutInverted)
        Me.tabTriggering.Controls.Add(Me.cboSetTTLTriggerOutEnabled)
        Me.tabTriggering.Controls.Add(Me.lblSetTTLTriggerOutEnabled)
        Me.tabTriggering.Controls.Add(Me.lblGetTTLTriggerOutEnabled)
        Me.tabTriggering.Controls.Add(Me.btnGetTTLTriggerOutEnabled)
        Me.tabTriggering.Controls.Add(Me.btnSetTTLTriggerOutEnabled)
        Me.tabTriggering.Controls.Add(Me.cboSetTTLTriggerInInverted)
        Me.tabTriggering.Controls.Add(Me.lblSetTTLTriggerInInverted)
        Me.tabTriggering.Controls.Add(Me.lblGetTTLTriggerInInverted)
        Me.tabTriggering.Controls.Add(Me.btnGetTTLTriggerInInverted)
        Me.tabTriggering.Controls.Add(Me.btnSetTTLTriggerInInverted)
        Me.tabTriggering.Controls.Add(Me.cboSetTTLTriggerInEnabled)
        Me.tabTriggering.Controls.Add(Me.lblSetTTLTriggerInEnabled)
        Me.tabTriggering.Controls.Add(Me.lblGetTTLTriggerInEnabled)
        Me.tabTriggering.Controls.Add(Me.btnGetTTLTriggerInEnabled)
        Me.tabTriggering.Controls.Add(Me.btnSetTTLTriggerInEnabled)
        Me.tabTriggering.Location = New System.Drawing.Point(4, 22)
        Me.tabTriggering.Name = "tabTriggering"
        Me.tabTriggering.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTriggering.Size = New System.Drawing.Size(935, 366)
        Me.tabTriggering.TabIndex = 4
        Me.tabTriggering.Text = "Triggering"
        Me.tabTriggering.UseVisualStyleBackColor = True
        '
        'btnGetTTLTriggerInTimeOut
        '
        Me.btnGetTTLTriggerInTimeOut.Location = New System.Drawing.Point(6, 101)
        Me.btnGetTTLTriggerInTimeOut.Name = "btnGetTTLTriggerInTimeOut"
        Me.btnGetTTLTriggerInTimeOut.Size = New System.Drawing.Size(141, 24)
        Me.btnGetTTLTriggerInTimeOut.TabIndex = 233
        Me.btnGetTTLTriggerInTimeOut.Text = "GetTTLTriggerInTimeOut"
        Me.btnGetTTLTriggerInTimeOut.UseVisualStyleBackColor = True
        '
        'lblGetTTLTriggerInTimeOut
        '
        Me.lblGetTTLTriggerInTimeOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGetTTLTriggerInTimeOut.Location = New System.Drawing.Point(153, 101)
        Me.lblGetTTLTriggerInTimeOut.Name = "lblGetTTLTriggerInTimeOut"
        Me.lblGetTTLTriggerInTimeOut.Size = New System.Drawing.Size(188, 24)
        Me.lblGetTTLTriggerInTimeOut.TabIndex = 232
        Me.lblGetTTLTriggerInTimeOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSetTTLTriggerInTimeOut
        '
        Me.btnSetTTLTriggerInTimeOut.Location = New System.Drawing.Point(6, 71)
        Me.btnSetTTLTriggerInTimeOut.Name = "btnSetTTLTriggerInTimeOut"
        Me.btnSetTTLTriggerInTimeOut.Size = New System.Drawing.Size(141, 24)
        Me.btnSetTTLTriggerInTimeOut.TabIndex = 231
        Me.btnSetTTLTriggerInTimeOut.Text = "SetTTLTriggerInTimeOut"
        Me.btnSetTTLTriggerInTimeOut.UseVisualStyleBackColor = True
        '
        'lblSetTTLTriggerInTimeOut
        '
        Me.lblSetTTLTriggerInTimeOut.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSetTTLTriggerInTimeOut.Location = New System.Drawing.Point(251, 72)
        Me.lblSetTTLTriggerInTimeOut.Name = "lblSetTTLTriggerInTimeOut"
        Me.lblSetTTLTriggerInTimeOut.Size = New System.Drawing.Size(92, 23)
        Me.lblSetTTLTriggerInTimeOut.TabIndex = 230
        Me.lblSetTTLTriggerInTimeOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'udSetTTLTriggerInTimeOut
        '
        Me.udSetTTLTriggerInTimeOut.Location = New System.Drawing.Point(153, 73)
        Me.udSetTTLTriggerInTimeOut.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.udSetTTLTriggerInTimeOut.Name = "udSetTTLTriggerInTimeOut"
        Me.udSetTTLTriggerInTimeOut.Size = New System.Drawing.Size(92, 20)
        Me.udSetTTLTriggerInTimeOut.TabIndex = 229
        Me.udSetTTLTriggerInTimeOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboSetTTLTriggerOutInverted
        '
        Me.cboSetTTLTriggerOutInverted.FormattingEnabled = True
        Me.cboSetTTLTriggerOutInverted.Items.AddRange(New Object() {"ST_OFF", "ST_ON"})
        Me.cboSetTTLTriggerOutInverted.Location = New System.Drawing.Point(516, 73)
        Me.cboSetTTLTriggerOutInverted.Name = "cboSetTTLTriggerOutInverted"
        Me.cboSetTTLTriggerOutInverted.Size = New System.Drawing.Size(92, 21)
        Me.cboSetTTLTriggerOutInverted.TabIndex = 228
        '
        'lblSetTTLTriggerOutInverted
        '
        Me.lblSetTTLTriggerOutInverted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSetTTLTriggerOutInverted.Location = New System.Drawing.Point(614, 72)
        Me.lblSetTTLTriggerOutInverted.Name = "lblSetTTLTriggerOutInverted"
        Me.lblSetTTLTriggerOutInverted.Size = New System.Drawing.Size(92, 23)
        Me.lblSetTTLTriggerOutInverted.TabIndex = 227
        Me.lblSetTTLTriggerOutInverted.Text = "-"
        Me.lblSetTTLTriggerOutInverted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGetTTLTriggerOutInverted
        '
        Me.lblGetTTLTriggerOutInverted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGetTTLTriggerOutInverted.Location = New System.Drawing.Point(516, 102)
        Me.lblGetTTLTriggerOutInverted.Name = "lblGetTTLTriggerOutInverted"
        Me.lblGetTTLTriggerOutInverted.Size = New System.Drawing.Size(190, 23)
        Me.lblGetTTLTriggerOutInverted.TabIndex = 226
        Me.lblGetTTLTriggerOutInverted.Text = "-"
        Me.lblGetTTLTriggerOutInverted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGetTTLTriggerOutInverted
        '
        Me.btnGetTTLTriggerOutInverted.Location = New System.Drawing.Point(369, 102)
        Me.btnGetTTLTriggerOutInverted.Name = "btnGetTTLTriggerOutInverted"
        Me.btnGetTTLTriggerOutInverted.Size = New System.Drawing.Size(141, 23)
        Me.btnGetTTLTriggerOutInverted.TabIndex = 225
        Me.btnGetTTLTriggerOutInverted.Text = "GetTTLTriggerOutInverted"
        Me.btnGetTTLTriggerOutInverted.UseVisualStyleBackColor = True
        '
        'btnSetTTLTriggerOutInverted
        '
        Me.btnSetTTLTriggerOutInverted.Location = New System.Drawing.Point(369, 72)
        Me.btnSetTTLTriggerOutInverted.Name = "btnSetTTLTriggerOutInverted"
        Me.btnSetTTLTriggerOutInverted.Size = New System.Drawing.Size(141, 23)
        Me.btnSetTTLTriggerOutInverted.TabIndex = 224
        Me.btnSetTTLTriggerOutInverted.Text = "SetTTLTriggerOutInverted"
        Me.btnSetTTLTriggerOutInverted.UseVisualStyleBackColor = True
        '
        'cboSetTTLTriggerOutEnabled
        '
        Me.cboSetTTLTriggerOutEnabled.FormattingEnabled = True
        Me.cboSetTTLTriggerOutEnabled.Items.AddRange(New Object() {"ST_OFF", "ST_ON"})
        Me.cboSetTTLTriggerOutEnabled.Location = New System.Drawing.Point(516, 14)
        Me.cboSetTTLTriggerOutEnabled.Name = "cboSetTTLTriggerOutEnabled"
        Me.cboSetTTLTriggerOutEnabled.Size = New System.Drawing.Size(92, 21)
        Me.cboSetTTLTriggerOutEnabled.TabIndex = 223
        '
        'lblSetTTLTriggerOutEnabled
        '
        Me.lblSetTTLTriggerOutEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSetTTLTriggerOutEnabled.Location = New System.Drawing.Point(614, 13)
        Me.lblSetTTLTriggerOutEnabled.Name = "lblSetTTLTriggerOutEnabled"
        Me.lblSetTTLTriggerOutEnabled.Size = New System.Drawing.Size(92, 23)
        Me.lblSetTTLTriggerOutEnabled.TabIndex = 222
        Me.lblSetTTLTriggerOutEnabled.Text = "-"
        Me.lblSetTTLTriggerOutEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGetTTLTriggerOutEnabled
        '
        Me.lblGetTTLTriggerOutEnabled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGetTTLTriggerOutEnabled.Location = New System.Drawing.Point(516, 42)
        Me.lblGetTTLTriggerOutEnabled.Name = "lblGetTTLTriggerOutEnabled"
    End Sub


    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents grpCurrentDevice As System.Windows.Forms.GroupBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents lblModelNum As System.Windows.Forms.Label
    Friend WithEvents lstOptions As System.Windows.Forms.ListBox
    Friend WithEvents lblCurrMN As System.Windows.Forms.Label
    Friend WithEvents lblAddr As System.Windows.Forms.Label
    Friend WithEvents udAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblIdx As System.Windows.Forms.Label
    Friend WithEvents udIndex As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSerNo As System.Windows.Forms.Label
    Friend WithEvents txtSerNo As System.Windows.Forms.TextBox
    Friend WithEvents chkAutoFill As System.Windows.Forms.CheckBox
    Friend WithEvents lblSensorList As System.Windows.Forms.Label
    Friend WithEvents lstLB_SensorList As System.Windows.Forms.ListBox
    Friend WithEvents btnLB_SensorList As System.Windows.Forms.Button
    Friend WithEvents lblLB_SensorCount As System.Windows.Forms.Label
    Friend WithEvents btnLB_SensorCount As System.Windows.Forms.Button
    Friend WithEvents btnCloseAll As System.Windows.Forms.Button
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabPathAndSocket As System.Windows.Forms.TabPage
    Friend WithEvents btnStartSocket As System.Windows.Forms.Button
    Friend WithEvents chkUseExplicit As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtSocket As System.Windows.Forms.TextBox
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents tabIndexAddress As System.Windows.Forms.TabPage
    Friend WithEvents lblLB_DriverVersion As System.Windows.Forms.Label
    Friend WithEvents btnLB_DriverVersion As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetSerNo_Addr As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetSerNo_Addr As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetSerNo_Idx As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetSerNo_Idx As System.Windows.Forms.Button
    Friend WithEvents lblIsSensorConnected_Addr_Rstl As System.Windows.Forms.Label
    Friend WithEvents lblIsSensorConnected_Addr_Parm As System.Windows.Forms.Label
    Friend WithEvents lblLB_IsSensorConnected_Addr As System.Windows.Forms.Label
    Friend WithEvents udLB_IsSensorConnected_Addr As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnLB_IsSensorConnected_Addr As System.Windows.Forms.Button
    Friend WithEvents lblIsSensorConnected_SN_Rslt As System.Windows.Forms.Label
    Friend WithEvents lblIsSensorConnected_SN_Parm As System.Windows.Forms.Label
    Friend WithEvents txtLB_IsSensorConnected_SN As System.Windows.Forms.TextBox
    Friend WithEvents lblLB_IsSensorConnected_SN As System.Windows.Forms.Label
    Friend WithEvents btnLB_IsSensorConnected_SN As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetModelNumber_Addr As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetModelNumber_Addr As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetModelNumber_Idx As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetModelNumber_Idx As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetModelNumber_SN As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetModelNumber_SN As System.Windows.Forms.Button
    Friend WithEvents lblLB_SetCalDueDate As System.Windows.Forms.Label
    Friend WithEvents lblLB_GetCalDueDate As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetCalDueDate As System.Windows.Forms.Button
    Friend WithEvents dtLB_SetCalDueDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnLB_SetCalDueDate As System.Windows.Forms.Button
    Friend WithEvents lblLB_BlinkLED_SN As System.Windows.Forms.Label
    Friend WithEvents lblLB_BlinkLED_Addr As System.Windows.Forms.Label
    Friend WithEvents lblLB_BlinkLED_Idx As System.Windows.Forms.Label
    Friend WithEvents lblLB_ChangeAddress As System.Windows.Forms.Label
    Friend WithEvents lblLB_SetAddress_SN As System.Windows.Forms.Label
    Friend WithEvents udLB_SetAddress_SN_Addr As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnLB_SetAddress_SN As System.Windows.Forms.Button
    Friend WithEvents lblLB_SetAddress_Idx As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetFirmwareVersion As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetIndex_SN As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetIndex_SN As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetIndex_Addr As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetIndex_Addr As System.Windows.Forms.Button
    Friend WithEvents btnLB_BlinkLED_SN As System.Windows.Forms.Button
    Friend WithEvents btnLB_BlinkLED_Addr As System.Windows.Forms.Button
    Friend WithEvents btnLB_BlinkLED_Idx As System.Windows.Forms.Button
    Friend WithEvents lblLB_WillAddressConflict As System.Windows.Forms.Label
    Friend WithEvents udLB_WillAddressConflict As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnLB_WillAddressConflict As System.Windows.Forms.Button
    Friend WithEvents lblLB_AddressConflictExists As System.Windows.Forms.Label
    Friend WithEvents btnLB_AddressConflictExists As System.Windows.Forms.Button
    Friend WithEvents udLB_ChangeAddress_NewAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnLB_ChangeAddress As System.Windows.Forms.Button
    Friend WithEvents udLB_SetAddress_Idx_Address As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnLB_SetAddress_Idx As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetAddress_Idx As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetAddress_Idx As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetAddress_SN As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetAddress_SN As System.Windows.Forms.Button
    Friend WithEvents tabInitCW As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblBurstMin As System.Windows.Forms.Label
    Friend WithEvents chkBurstTrigExt As System.Windows.Forms.CheckBox
    Friend WithEvents lblBurstAvg As System.Windows.Forms.Label
    Friend WithEvents udBurstTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents udBurstDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBurstPeak As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetAverages As System.Windows.Forms.Label
    Friend WithEvents lblLB_SetFrequency As System.Windows.Forms.Label
    Friend WithEvents ckPulsePF As System.Windows.Forms.CheckBox
    Friend WithEvents ckCWPF As System.Windows.Forms.CheckBox
    Friend WithEvents cboLB_SetMeasurementPowerUnits As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetMeasPowerUnits_Parm As System.Windows.Forms.Label
    Friend WithEvents lblLB_GetMeasurementPowerUnits As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetMeasurementPowerUnits As System.Windows.Forms.Button
    Friend WithEvents lblLB_SetMeasurementPowerUnits As System.Windows.Forms.Label
    Friend WithEvents btnLB_SetMeasurementPowerUnits As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetAverages_Parm As System.Windows.Forms.Label
    Friend WithEvents lblLB_SetAverages_Parm As System.Windows.Forms.Label
    Friend WithEvents txtLB_GetAverages As System.Windows.Forms.TextBox
    Friend WithEvents txtLB_SetAverages As System.Windows.Forms.TextBox
    Friend WithEvents btnLB_GetAverages As System.Windows.Forms.Button
    Friend WithEvents lblLB_SetAverages As System.Windows.Forms.Label
    Friend WithEvents btnLB_SetAverages As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetFrequency_Parm As System.Windows.Forms.Label
    Friend WithEvents lblLB_SetFrequency_Parm As System.Windows.Forms.Label
    Friend WithEvents txtLB_GetFrequency As System.Windows.Forms.TextBox
    Friend WithEvents txtLB_SetFrequency As System.Windows.Forms.TextBox
    Friend WithEvents lblLB_GetFrequency As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetFrequency As System.Windows.Forms.Button
    Friend WithEvents btnLB_SetFrequency As System.Windows.Forms.Button
    Friend WithEvents cbLB_MeasurePulse As System.Windows.Forms.CheckBox
    Friend WithEvents lblLB_MeasurePulse As System.Windows.Forms.Label
    Friend WithEvents btnLB_MeasurePulse As System.Windows.Forms.Button
    Friend WithEvents cbLB_MeasureCW As System.Windows.Forms.CheckBox
    Friend WithEvents lblLB_MeasureCW As System.Windows.Forms.Label
    Friend WithEvents btnLB_MeasureCW As System.Windows.Forms.Button
    Friend WithEvents lblLB_InitializeSensor_SN As System.Windows.Forms.Label
    Friend WithEvents lblLB_InitializeSensor_Addr As System.Windows.Forms.Label
    Friend WithEvents lblLB_InitializeSensor_Idx As System.Windows.Forms.Label
    Friend WithEvents btnLB_InitializeSensor_SN As System.Windows.Forms.Button
    Friend WithEvents btnLB_InitializeSensor_Addr As System.Windows.Forms.Button
    Friend WithEvents btnLB_InitializeSensor_Idx As System.Windows.Forms.Button
    Friend WithEvents tabMeasSettings_1 As System.Windows.Forms.TabPage
    Friend WithEvents cboLB_Set75OhmsEnabled As System.Windows.Forms.ComboBox
    Friend WithEvents btnLB_Get75OhmsEnabled As System.Windows.Forms.Button
    Friend WithEvents lblLB_Get75OhmsEnabled As System.Windows.Forms.Label
    Friend WithEvents btnLB_Set75OhmsEnabled As System.Windows.Forms.Button
    Friend WithEvents lblLB_Set75OhmsEnabled As System.Windows.Forms.Label
    Friend WithEvents lblLB_SetResponse As System.Windows.Forms.Label
    Friend WithEvents lblLB_SetPulseReference As System.Windows.Forms.Label
    Friend WithEvents cboLB_SetResponseEnabled As System.Windows.Forms.ComboBox
    Friend WithEvents lblLB_SetResponseEnabled As System.Windows.Forms.Label
    Friend WithEvents lblLB_GetResponseEnabled As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetResponseEnabled As System.Windows.Forms.Button
    Friend WithEvents btnLB_SetResponseEnabled As System.Windows.Forms.Button
    Friend WithEvents btnLB_SetResponse As System.Windows.Forms.Button
    Friend WithEvents btnLB_SetPulseReference As System.Windows.Forms.Button
    Friend WithEvents btnLB_GetCWReference As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetCWReference As System.Windows.Forms.Label
    Friend WithEvents btnLB_SetCWReference As System.Windows.Forms.Button
    Friend WithEvents lblLB_SetCWReference As System.Windows.Forms.Label
    Friend WithEvents udLB_SetCWReference As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnLB_GetOffset As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetOffset As System.Windows.Forms.Label
    Friend WithEvents btnLB_SetOffset As System.Windows.Forms.Button
    Friend WithEvents lblLB_SetOffset As System.Windows.Forms.Label
    Friend WithEvents udLB_SetOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboLB_SetOffsetEnabled As System.Windows.Forms.ComboBox
    Friend WithEvents lblLB_SetOffsetEnabled As System.Windows.Forms.Label
    Friend WithEvents lblLB_GetOffsetEnabled As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetOffsetEnabled As System.Windows.Forms.Button
    Friend WithEvents btnLB_SetOffsetEnabled As System.Windows.Forms.Button
    Friend WithEvents btnGetDutyCyclePerCent As System.Windows.Forms.Button
    Friend WithEvents lblGetDutyCyclePerCent As System.Windows.Forms.Label
    Friend WithEvents cboSetDutyCycleEnabled As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetDutyCycleEnabled As System.Windows.Forms.Label
    Friend WithEvents lblGetDutyCycleEnabled As System.Windows.Forms.Label
    Friend WithEvents btnGetDutyCycleEnabled As System.Windows.Forms.Button
    Friend WithEvents btnSetDutyCycleEnabled As System.Windows.Forms.Button
    Friend WithEvents btnSetDutyCyclePerCent As System.Windows.Forms.Button
    Friend WithEvents lblSetDutyCyclePerCent As System.Windows.Forms.Label
    Friend WithEvents udSetDutyCyclePerCent As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnLB_GetPulseCriteria As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetPulseCriteria As System.Windows.Forms.Label
    Friend WithEvents btnLB_SetPulseCriteria As System.Windows.Forms.Button
    Friend WithEvents lblLB_SetPulseCriteria As System.Windows.Forms.Label
    Friend WithEvents udLB_SetPulseCriteria As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboSetAutoPulseEnabled As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetAutoPulseEnabled As System.Windows.Forms.Label
    Friend WithEvents lblGetAutoPulseEnabled As System.Windows.Forms.Label
    Friend WithEvents btnGetAutoPulseEnabled As System.Windows.Forms.Button
    Friend WithEvents btnSetAutoPulseEnabled As System.Windows.Forms.Button
    Friend WithEvents cboLB_SetAntiAliasing As System.Windows.Forms.ComboBox
    Friend WithEvents lblLB_SetAntiAliasing As System.Windows.Forms.Label
    Friend WithEvents lblLB_GetAntiAliasing As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetAntiAliasing As System.Windows.Forms.Button
    Friend WithEvents btnLB_SetAntiAliasing As System.Windows.Forms.Button
    Friend WithEvents tabLimits As System.Windows.Forms.TabPage
    Friend WithEvents lblGetDoubleSidedLimit_Rslt As System.Windows.Forms.Label
    Friend WithEvents cboLB_SetDoubleSidedLimit_Rule As System.Windows.Forms.ComboBox
    Friend WithEvents cboSetSingleSidedLimit_Rule As System.Windows.Forms.ComboBox
    Friend WithEvents lblLB_GetLimitEnabled_State As System.Windows.Forms.Label
    Friend WithEvents cboLB_SetLimitEnabled_State As System.Windows.Forms.ComboBox
    Friend WithEvents lblLB_GetLimitEnabled_Rslt As System.Windows.Forms.Label
    Friend WithEvents lblLB_SetLimitEnabled_Rslt As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetLimitEnabled As System.Windows.Forms.Button
    Friend WithEvents btnLB_SetLimitEnabled As System.Windows.Forms.Button
    Friend WithEvents lblLB_SetDoubleSidedLimit As System.Windows.Forms.Label
    Friend WithEvents lblGetDoubleSidedLimit As System.Windows.Forms.Label
    Friend WithEvents btnSetDoubleSidedLimit As System.Windows.Forms.Button
    Friend WithEvents btnGetDoubleSidedLimit As System.Windows.Forms.Button
    Friend WithEvents btnSetSingleSidedLimit As System.Windows.Forms.Button
    Friend WithEvents lblSetSingleSidedLimit As System.Windows.Forms.Label
    Friend WithEvents udSetSingleSidedLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents udLB_SetDoubleSidedLimit_Lower As System.Windows.Forms.NumericUpDown
    Friend WithEvents udLB_SetDoubleSidedLimit_Upper As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnLB_GetSingleSidedLimit As System.Windows.Forms.Button
    Friend WithEvents lblGetSingleSidedLimit As System.Windows.Forms.Label
    Friend WithEvents tabTriggering As System.Windows.Forms.TabPage
    Friend WithEvents btnGetTTLTriggerInTimeOut As System.Windows.Forms.Button
    Friend WithEvents lblGetTTLTriggerInTimeOut As System.Windows.Forms.Label
    Friend WithEvents btnSetTTLTriggerInTimeOut As System.Windows.Forms.Button
    Friend WithEvents lblSetTTLTriggerInTimeOut As System.Windows.Forms.Label
    Friend WithEvents udSetTTLTriggerInTimeOut As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboSetTTLTriggerOutInverted As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetTTLTriggerOutInverted As System.Windows.Forms.Label
    Friend WithEvents lblGetTTLTriggerOutInverted As System.Windows.Forms.Label
    Friend WithEvents btnGetTTLTriggerOutInverted As System.Windows.Forms.Button
    Friend WithEvents btnSetTTLTriggerOutInverted As System.Windows.Forms.Button
    Friend WithEvents cboSetTTLTriggerOutEnabled As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetTTLTriggerOutEnabled As System.Windows.Forms.Label
    Friend WithEvents lblGetTTLTriggerOutEnabled As System.Windows.Forms.Label
    Friend WithEvents btnGetTTLTriggerOutEnabled As System.Windows.Forms.Button
    Friend WithEvents btnSetTTLTriggerOutEnabled As System.Windows.Forms.Button
    Friend WithEvents cboSetTTLTriggerInInverted As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetTTLTriggerInInverted As System.Windows.Forms.Label
    Friend WithEvents lblGetTTLTriggerInInverted As System.Windows.Forms.Label
    Friend WithEvents btnGetTTLTriggerInInverted As System.Windows.Forms.Button
    Friend WithEvents btnSetTTLTriggerInInverted As System.Windows.Forms.Button
    Friend WithEvents cboSetTTLTriggerInEnabled As System.Windows.Forms.ComboBox
    Friend WithEvents lblSetTTLTriggerInEnabled As System.Windows.Forms.Label
    Friend WithEvents lblGetTTLTriggerInEnabled As System.Windows.Forms.Label
    Friend WithEvents btnGetTTLTriggerInEnabled As System.Windows.Forms.Button
    Friend WithEvents btnSetTTLTriggerInEnabled As System.Windows.Forms.Button
    Friend WithEvents tabExtAvgMaxHold As System.Windows.Forms.TabPage
    Friend WithEvents udLB_SetExtendedAveraging As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLB_ResetMaxHold As System.Windows.Forms.Label
    Friend WithEvents btnLB_ResetMaxHold As System.Windows.Forms.Button
    Friend WithEvents cboLB_SetMaxHoldEnabled As System.Windows.Forms.ComboBox
    Friend WithEvents lblLB_SetMaxHoldEnabled As System.Windows.Forms.Label
    Friend WithEvents lblLB_GetMaxHoldEnabled As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetMaxHoldEnabled As System.Windows.Forms.Button
    Friend WithEvents btnLB_SetMaxHoldEnabled As System.Windows.Forms.Button
    Friend WithEvents lblLB_ResetExtendedAveraging As System.Windows.Forms.Label
    Friend WithEvents btnLB_ResetExtendedAveraging As System.Windows.Forms.Button
    Friend WithEvents lblLB_GetExtendedAveraging As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetExtendedAveraging As System.Windows.Forms.Button
    Friend WithEvents lblLB_SetExtendedAveraging As System.Windows.Forms.Label
    Friend WithEvents btnLB_SetExtendedAveraging As System.Windows.Forms.Button
    Friend WithEvents cboLB_SetExtendedAveragingEnabled As System.Windows.Forms.ComboBox
    Friend WithEvents lblLB_SetExtendedAveragingEnabled As System.Windows.Forms.Label
    Friend WithEvents lblLB_GetExtendedAveragingEnabled As System.Windows.Forms.Label
    Friend WithEvents btnLB_GetExtendedAveragingEnabled As System.Windows.Forms.Button
    Friend WithEvents btnLB_SetExtendedAveragingEnabled As System.Windows.Forms.Button
    Friend WithEvents tabStoreRecall As System.Windows.Forms.TabPage
    Friend WithEvents txtLB_IsDeviceInUse_SN As System.Windows.Forms.TextBox
    Friend WithEvents lblLB_IsDeviceInUse_SN As System.Windows.Forms.Label
    Friend WithEvents btnLB_IsDeviceInUse_SN As System.Windows.Forms.Button
    Friend WithEvents lblLB_IsDeviceInUse_Addr As System.Windows.Forms.Label
    Friend WithEvents udLB_IsDeviceInUse_Addr As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnLB_IsDeviceInUse_Addr As System.Windows.Forms.Button
    Friend WithEvents lblLB_Recall As System.Windows.Forms.Label
    Friend WithEvents lblLB_Store As System.Windows.Forms.Label
    Friend WithEvents lblLB_ReadStateFromINI As System.Windows.Forms.Label
    Friend WithEvents btnLB_ReadStateFromINI As System.Windows.Forms.Button
    Friend WithEvents lblLB_WriteStateToINI As System.Windows.Forms.Label
    Friend WithEvents btnLB_WriteStateToINI As System.Windows.Forms.Button
    Friend WithEvents lblLB_ResetRegStates As System.Windows.Forms.Label
    Friend WithEvents btnLB_ResetRegStates As System.Windows.Forms.Button
    Friend WithEvents lblLB_ResetCurrentState As System.Windows.Forms.Label
    Friend WithEvents btnLB_ResetCurrentState As System.Windows.Forms.Button
    Friend WithEvents btnLB_Recall As System.Windows.Forms.Button
    Friend WithEvents udLB_Recall As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnLB_Store As System.Windows.Forms.Button
    Friend WithEvents udLB_Store As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents tmrCW As System.Windows.Forms.Timer
    Friend WithEvents tmrPulse As System.Windows.Forms.Timer
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class

Partial Class BMIP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Alm48
        '
        Me.Alm48.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm48.Name = "Alm48"
        Me.Alm48.Size = New System.Drawing.Size(73, 21)
        Me.Alm48.TabIndex = 356
        Me.Alm48.Text = " Normal"
        Me.Alm48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm47
        '
        Me.Alm47.AutoSize = True
        Me.Alm47.BackColor = System.Drawing.Color.Silver
        Me.Alm47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm47.ForeColor = System.Drawing.Color.Black
        Me.Alm47.Location = New System.Drawing.Point(12, 141)
        Me.Alm47.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm47.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm47.Name = "Alm47"
        Me.Alm47.Size = New System.Drawing.Size(73, 21)
        Me.Alm47.TabIndex = 355
        Me.Alm47.Text = " Normal"
        Me.Alm47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm46
        '
        Me.Alm46.AutoSize = True
        Me.Alm46.BackColor = System.Drawing.Color.Silver
        Me.Alm46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm46.ForeColor = System.Drawing.Color.Black
        Me.Alm46.Location = New System.Drawing.Point(73, 84)
        Me.Alm46.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm46.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm46.Name = "Alm46"
        Me.Alm46.Size = New System.Drawing.Size(73, 21)
        Me.Alm46.TabIndex = 354
        Me.Alm46.Text = " Normal"
        Me.Alm46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm45
        '
        Me.Alm45.AutoSize = True
        Me.Alm45.BackColor = System.Drawing.Color.Silver
        Me.Alm45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm45.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm45.ForeColor = System.Drawing.Color.Black
        Me.Alm45.Location = New System.Drawing.Point(73, 120)
        Me.Alm45.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm45.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm45.Name = "Alm45"
        Me.Alm45.Size = New System.Drawing.Size(73, 21)
        Me.Alm45.TabIndex = 353
        Me.Alm45.Text = " Normal"
        Me.Alm45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm44
        '
        Me.Alm44.AutoSize = True
        Me.Alm44.BackColor = System.Drawing.Color.Silver
        Me.Alm44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm44.ForeColor = System.Drawing.Color.Black
        Me.Alm44.Location = New System.Drawing.Point(73, 102)
        Me.Alm44.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm44.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm44.Name = "Alm44"
        Me.Alm44.Size = New System.Drawing.Size(73, 21)
        Me.Alm44.TabIndex = 352
        Me.Alm44.Text = " Normal"
        Me.Alm44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm43
        '
        Me.Alm43.AutoSize = True
        Me.Alm43.BackColor = System.Drawing.Color.Silver
        Me.Alm43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm43.ForeColor = System.Drawing.Color.Black
        Me.Alm43.Location = New System.Drawing.Point(73, 66)
        Me.Alm43.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm43.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm43.Name = "Alm43"
        Me.Alm43.Size = New System.Drawing.Size(73, 21)
        Me.Alm43.TabIndex = 340
        Me.Alm43.Text = " Normal"
        Me.Alm43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm42
        '
        Me.Alm42.AutoSize = True
        Me.Alm42.BackColor = System.Drawing.Color.Silver
        Me.Alm42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm42.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm42.ForeColor = System.Drawing.Color.Black
        Me.Alm42.Location = New System.Drawing.Point(73, 48)
        Me.Alm42.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm42.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm42.Name = "Alm42"
        Me.Alm42.Size = New System.Drawing.Size(73, 21)
        Me.Alm42.TabIndex = 339
        Me.Alm42.Text = " Normal"
        Me.Alm42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm41
        '
        Me.Alm41.AutoSize = True
        Me.Alm41.BackColor = System.Drawing.Color.Silver
        Me.Alm41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm41.ForeColor = System.Drawing.Color.Black
        Me.Alm41.Location = New System.Drawing.Point(73, 30)
        Me.Alm41.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm41.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm41.Name = "Alm41"
        Me.Alm41.Size = New System.Drawing.Size(73, 21)
        Me.Alm41.TabIndex = 338
        Me.Alm41.Text = " Normal"
        Me.Alm41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm40
        '
        Me.Alm40.AutoSize = True
        Me.Alm40.BackColor = System.Drawing.Color.Silver
        Me.Alm40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm40.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm40.ForeColor = System.Drawing.Color.Black
        Me.Alm40.Location = New System.Drawing.Point(12, 12)
        Me.Alm40.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm40.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm40.Name = "Alm40"
        Me.Alm40.Size = New System.Drawing.Size(73, 21)
        Me.Alm40.TabIndex = 337
        Me.Alm40.Text = " Normal"
        Me.Alm40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox4.Controls.Add(Me.Label386)
        Me.GroupBox4.Controls.Add(Me.Label387)
        Me.GroupBox4.Controls.Add(Me.Panel9)
        Me.GroupBox4.Controls.Add(Me.Label388)
        Me.GroupBox4.Controls.Add(Me.Label377)
        Me.GroupBox4.Controls.Add(Me.cmbTMP_VGS)
        Me.GroupBox4.Controls.Add(Me.Label382)
        Me.GroupBox4.Controls.Add(Me.cmbTMP_VVA)
        Me.GroupBox4.Controls.Add(Me.cmbTMP_PA)
        Me.GroupBox4.Controls.Add(Me.cmbTMP_FAN)
        Me.GroupBox4.Controls.Add(Me.Label376)
        Me.GroupBox4.Controls.Add(Me.Label375)
        Me.GroupBox4.Controls.Add(Me.Label374)
        Me.GroupBox4.Controls.Add(Me.Label373)
        Me.GroupBox4.Controls.Add(Me.Label314)
        Me.GroupBox4.Controls.Add(Me.TH59)
        Me.GroupBox4.Controls.Add(Me.Label311)
        Me.GroupBox4.Controls.Add(Me.Label310)
        Me.GroupBox4.Controls.Add(Me.TH58)
        Me.GroupBox4.Controls.Add(Me.TH55)
        Me.GroupBox4.Controls.Add(Me.TH54)
        Me.GroupBox4.Controls.Add(Me.TH51)
        Me.GroupBox4.Controls.Add(Me.TH50)
        Me.GroupBox4.Controls.Add(Me.Label231)
        Me.GroupBox4.Controls.Add(Me.Label232)
        Me.GroupBox4.Controls.Add(Me.Label242)
        Me.GroupBox4.Controls.Add(Me.Label281)
        Me.GroupBox4.Controls.Add(Me.Label284)
        Me.GroupBox4.Controls.Add(Me.Label285)
        Me.GroupBox4.Controls.Add(Me.Label306)
        Me.GroupBox4.Controls.Add(Me.Label307)
        Me.GroupBox4.Controls.Add(Me.Label308)
        Me.GroupBox4.Controls.Add(Me.Label309)
        Me.GroupBox4.Controls.Add(Me.TH25)
        Me.GroupBox4.Controls.Add(Me.Label186)
        Me.GroupBox4.Controls.Add(Me.Label187)
        Me.GroupBox4.Controls.Add(Me.Label134)
        Me.GroupBox4.Controls.Add(Me.Label135)
        Me.GroupBox4.Controls.Add(Me.cTH15)
        Me.GroupBox4.Controls.Add(Me.cTH14)
        Me.GroupBox4.Controls.Add(Me.Label131)
        Me.GroupBox4.Controls.Add(Me.Label130)
        Me.GroupBox4.Controls.Add(Me.Label59)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.cTH13)
        Me.GroupBox4.Controls.Add(Me.cTH12)
        Me.GroupBox4.Controls.Add(Me.TH23)
        Me.GroupBox4.Controls.Add(Me.TH22)
        Me.GroupBox4.Controls.Add(Me.TH24)
        Me.GroupBox4.Controls.Add(Me.Label179)
        Me.GroupBox4.Controls.Add(Me.Label145)
        Me.GroupBox4.Controls.Add(Me.btnGetVersion)
        Me.GroupBox4.Controls.Add(Me.txtVer11)
        Me.GroupBox4.Controls.Add(Me.txtVer10)
        Me.GroupBox4.Controls.Add(Me.Label122)
        Me.GroupBox4.Controls.Add(Me.Label117)
        Me.GroupBox4.Controls.Add(Me.Label115)
        Me.GroupBox4.Controls.Add(Me.Label114)
        Me.GroupBox4.Controls.Add(Me.Label94)
        Me.GroupBox4.Controls.Add(Me.Label95)
        Me.GroupBox4.Controls.Add(Me.Label93)
        Me.GroupBox4.Controls.Add(Me.Label92)
        Me.GroupBox4.Controls.Add(Me.Label91)
        Me.GroupBox4.Controls.Add(Me.Label90)
        Me.GroupBox4.Controls.Add(Me.Label86)
        Me.GroupBox4.Controls.Add(Me.Label87)
        Me.GroupBox4.Controls.Add(Me.Label88)
        Me.GroupBox4.Controls.Add(Me.Label89)
        Me.GroupBox4.Controls.Add(Me.Label84)
        Me.GroupBox4.Controls.Add(Me.Label85)
        Me.GroupBox4.Controls.Add(Me.Label83)
        Me.GroupBox4.Controls.Add(Me.Label82)
        Me.GroupBox4.Controls.Add(Me.Label80)
        Me.GroupBox4.Controls.Add(Me.Label81)
        Me.GroupBox4.Controls.Add(Me.Label79)
        Me.GroupBox4.Controls.Add(Me.Label78)
        Me.GroupBox4.Controls.Add(Me.Label77)
        Me.GroupBox4.Controls.Add(Me.btncSetProdId)
        Me.GroupBox4.Controls.Add(Me.Label229)
        Me.GroupBox4.Controls.Add(Me.Label233)
        Me.GroupBox4.Controls.Add(Me.btncGetProdId)
        Me.GroupBox4.Controls.Add(Me.Label234)
        Me.GroupBox4.Controls.Add(Me.btncBUCResart)
        Me.GroupBox4.Controls.Add(Me.txtVer01)
        Me.GroupBox4.Controls.Add(Me.Label221)
        Me.GroupBox4.Controls.Add(Me.btnRepeat4)
        Me.GroupBox4.Controls.Add(Me.txtVer00)
        Me.GroupBox4.Controls.Add(Me.Label226)
        Me.GroupBox4.Controls.Add(Me.Label227)
        Me.GroupBox4.Controls.Add(Me.Label222)
        Me.GroupBox4.Controls.Add(Me.TH21)
        Me.GroupBox4.Controls.Add(Me.TH19)
        Me.GroupBox4.Controls.Add(Me.TH20)
        Me.GroupBox4.Controls.Add(Me.Label223)
        Me.GroupBox4.Controls.Add(Me.Label224)
        Me.GroupBox4.Controls.Add(Me.TH18)
        Me.GroupBox4.Controls.Add(Me.Label225)
        Me.GroupBox4.Controls.Add(Me.Label215)
        Me.GroupBox4.Controls.Add(Me.TH17)
        Me.GroupBox4.Controls.Add(Me.TH15)
        Me.GroupBox4.Controls.Add(Me.TH16)
        Me.GroupBox4.Controls.Add(Me.Label216)
        Me.GroupBox4.Controls.Add(Me.Label217)
        Me.GroupBox4.Controls.Add(Me.TH13)
        Me.GroupBox4.Controls.Add(Me.TH12)
        Me.GroupBox4.Controls.Add(Me.TH14)
        Me.GroupBox4.Controls.Add(Me.Label218)
        Me.GroupBox4.Controls.Add(Me.Label219)
        Me.GroupBox4.Controls.Add(Me.Label220)
        Me.GroupBox4.Controls.Add(Me.Label209)
        Me.GroupBox4.Controls.Add(Me.cTH11)
        Me.GroupBox4.Controls.Add(Me.TH11)
        Me.GroupBox4.Controls.Add(Me.cTH09)
        Me.GroupBox4.Controls.Add(Me.cTH10)
        Me.GroupBox4.Controls.Add(Me.TH09)
        Me.GroupBox4.Controls.Add(Me.TH10)
        Me.GroupBox4.Controls.Add(Me.Label210)
        Me.GroupBox4.Controls.Add(Me.Label211)
        Me.GroupBox4.Controls.Add(Me.cTH07)
        Me.GroupBox4.Controls.Add(Me.cTH06)
        Me.GroupBox4.Controls.Add(Me.cTH08)
        Me.GroupBox4.Controls.Add(Me.TH07)
        Me.GroupBox4.Controls.Add(Me.TH06)
        Me.GroupBox4.Controls.Add(Me.TH08)
        Me.GroupBox4.Controls.Add(Me.Label212)
        Me.GroupBox4.Controls.Add(Me.Label213)
        Me.GroupBox4.Controls.Add(Me.Label214)
        Me.GroupBox4.Controls.Add(Me.btnSetThresh)
        Me.GroupBox4.Controls.Add(Me.btnGetThresh)
        Me.GroupBox4.Controls.Add(Me.Label208)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.cTH05)
        Me.GroupBox4.Controls.Add(Me.TH05)
        Me.GroupBox4.Controls.Add(Me.cTH03)
        Me.GroupBox4.Controls.Add(Me.cTH04)
        Me.GroupBox4.Controls.Add(Me.TH03)
        Me.GroupBox4.Controls.Add(Me.TH04)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.cTH01)
        Me.GroupBox4.Controls.Add(Me.cTH00)
        Me.GroupBox4.Controls.Add(Me.cTH02)
        Me.GroupBox4.Controls.Add(Me.TH01)
        Me.GroupBox4.Controls.Add(Me.TH00)
        Me.GroupBox4.Controls.Add(Me.TH02)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.Label207)
        Me.GroupBox4.Controls.Add(Me.Panel7)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.ForeColor = System.Drawing.Color.LightGray
        Me.GroupBox4.Location = New System.Drawing.Point(2, 28)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1005, 400)
        Me.GroupBox4.TabIndex = 331
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Visible = False
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label386.ForeColor = System.Drawing.Color.Black
        Me.Label386.Location = New System.Drawing.Point(660, 225)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(88, 17)
        Me.Label386.TabIndex = 824
        Me.Label386.Text = "Duty Cycle"
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label387.ForeColor = System.Drawing.Color.Black
        Me.Label387.Location = New System.Drawing.Point(660, 202)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(106, 17)
        Me.Label387.TabIndex = 823
        Me.Label387.Text = "Control Mode"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label389)
        Me.Panel9.Controls.Add(Me.inputDuty)
        Me.Panel9.Controls.Add(Me.selectFanMode)
        Me.Panel9.Controls.Add(Me.btnSFan)
        Me.Panel9.Location = New System.Drawing.Point(753, 182)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(222, 69)
        Me.Panel9.TabIndex = 819
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label389.ForeColor = System.Drawing.Color.Black
        Me.Label389.Location = New System.Drawing.Point(109, 43)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(17, 17)
        Me.Label389.TabIndex = 821
        Me.Label389.Text = "%"
        '
        'inputDuty
        '
        Me.inputDuty.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.inputDuty.Location = New System.Drawing.Point(21, 38)
        Me.inputDuty.Name = "inputDuty"
        Me.inputDuty.Size = New System.Drawing.Size(84, 24)
        Me.inputDuty.TabIndex = 820
        Me.inputDuty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'selectFanMode
        '
        Me.selectFanMode.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.selectFanMode.FormattingEnabled = True
        Me.selectFanMode.Items.AddRange(New Object() {"Normal", "ON", "OFF", "Auto"})
        Me.selectFanMode.Location = New System.Drawing.Point(21, 14)
        Me.selectFanMode.Name = "selectFanMode"
        Me.selectFanMode.Size = New System.Drawing.Size(84, 24)
        Me.selectFanMode.TabIndex = 819
        '
        'btnSFan
        '
        Me.btnSFan.BackColor = System.Drawing.SystemColors.ControlDark
        Me.btnSFan.Enabled = False
        Me.btnSFan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSFan.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSFan.ForeColor = System.Drawing.Color.Black
        Me.btnSFan.Location = New System.Drawing.Point(140, 13)
        Me.btnSFan.Name = "btnSFan"
        Me.btnSFan.Size = New System.Drawing.Size(63, 48)
        Me.btnSFan.TabIndex = 818
        Me.btnSFan.Text = "SET"
        Me.btnSFan.UseVisualStyleBackColor = False
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label388.ForeColor = System.Drawing.Color.Black
        Me.Label388.Location = New System.Drawing.Point(630, 182)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(124, 20)
        Me.Label388.TabIndex = 818
        Me.Label388.Text = "FAN Control"
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label377.ForeColor = System.Drawing.Color.Black
        Me.Label377.Location = New System.Drawing.Point(602, 375)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(179, 17)
        Me.Label377.TabIndex = 812
        Me.Label377.Text = "** TEMP0 is max. value"
        '
        'cmbTMP_VGS
        '
        Me.cmbTMP_VGS.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTMP_VGS.FormattingEnabled = True
        Me.cmbTMP_VGS.Items.AddRange(New Object() {"TBL", "EXT"})
        Me.cmbTMP_VGS.Location = New System.Drawing.Point(671, 347)
        Me.cmbTMP_VGS.Name = "cmbTMP_VGS"
        Me.cmbTMP_VGS.Size = New System.Drawing.Size(65, 24)
        Me.cmbTMP_VGS.TabIndex = 811
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label382.ForeColor = System.Drawing.Color.Black
        Me.Label382.Location = New System.Drawing.Point(614, 352)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(76, 17)
        Me.Label382.TabIndex = 810
        Me.Label382.Text = "VGS TBL"
        '
        'cmbTMP_VVA
        '
        Me.cmbTMP_VVA.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTMP_VVA.FormattingEnabled = True
        Me.cmbTMP_VVA.Items.AddRange(New Object() {"TBL", "EXT"})
        Me.cmbTMP_VVA.Location = New System.Drawing.Point(671, 324)
        Me.cmbTMP_VVA.Name = "cmbTMP_VVA"
        Me.cmbTMP_VVA.Size = New System.Drawing.Size(65, 24)
        Me.cmbTMP_VVA.TabIndex = 809
        '
        'cmbTMP_PA
        '
        Me.cmbTMP_PA.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTMP_PA.FormattingEnabled = True
        Me.cmbTMP_PA.Items.AddRange(New Object() {"TBL", "EXT"})
        Me.cmbTMP_PA.Location = New System.Drawing.Point(671, 301)
        Me.cmbTMP_PA.Name = "cmbTMP_PA"
        Me.cmbTMP_PA.Size = New System.Drawing.Size(65, 24)
        Me.cmbTMP_PA.TabIndex = 808
        '
        'cmbTMP_FAN
        '
        Me.cmbTMP_FAN.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTMP_FAN.FormattingEnabled = True
        Me.cmbTMP_FAN.Items.AddRange(New Object() {"TBL", "EXT"})
        Me.cmbTMP_FAN.Location = New System.Drawing.Point(671, 278)
        Me.cmbTMP_FAN.Name = "cmbTMP_FAN"
        Me.cmbTMP_FAN.Size = New System.Drawing.Size(65, 24)
        Me.cmbTMP_FAN.TabIndex = 807
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label376.ForeColor = System.Drawing.Color.Black
        Me.Label376.Location = New System.Drawing.Point(614, 329)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(76, 17)
        Me.Label376.TabIndex = 766
        Me.Label376.Text = "VVA TBL"
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label375.ForeColor = System.Drawing.Color.Black
        Me.Label375.Location = New System.Drawing.Point(614, 306)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(64, 17)
        Me.Label375.TabIndex = 765
        Me.Label375.Text = "PA TBL"
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label374.ForeColor = System.Drawing.Color.Black
        Me.Label374.Location = New System.Drawing.Point(614, 283)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(39, 17)
        Me.Label374.TabIndex = 764
        Me.Label374.Text = "FAN"
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label373.ForeColor = System.Drawing.Color.Black
        Me.Label373.Location = New System.Drawing.Point(594, 263)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(173, 17)
        Me.Label373.TabIndex = 763
        Me.Label373.Text = "Temp sensor selection"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label314.ForeColor = System.Drawing.Color.Black
        Me.Label314.Location = New System.Drawing.Point(346, 372)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(258, 17)
        Me.Label314.TabIndex = 762
        Me.Label314.Text = "** Monitor=(Vadc - Offset) * Gain"
        '
        'TH59
        '
        Me.TH59.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH59.Location = New System.Drawing.Point(442, 347)
        Me.TH59.Name = "TH59"
        Me.TH59.Size = New System.Drawing.Size(65, 24)
        Me.TH59.TabIndex = 759
        Me.TH59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label311.ForeColor = System.Drawing.Color.Black
        Me.Label311.Location = New System.Drawing.Point(513, 351)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(84, 17)
        Me.Label311.TabIndex = 758
        Me.Label311.Text = "Amp/Vadc"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label310.ForeColor = System.Drawing.Color.Black
        Me.Label310.Location = New System.Drawing.Point(325, 351)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(125, 17)
        Me.Label310.TabIndex = 757
        Me.Label310.Text = "IDS sensor Gain"
        '
        'TH58
        '
        Me.TH58.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH58.Location = New System.Drawing.Point(442, 329)
        Me.TH58.Name = "TH58"
        Me.TH58.Size = New System.Drawing.Size(65, 24)
        Me.TH58.TabIndex = 756
        Me.TH58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH55
        '
        Me.TH55.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH55.Location = New System.Drawing.Point(442, 311)
        Me.TH55.Name = "TH55"
        Me.TH55.Size = New System.Drawing.Size(65, 24)
        Me.TH55.TabIndex = 755
        Me.TH55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH54
        '
        Me.TH54.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH54.Location = New System.Drawing.Point(442, 293)
        Me.TH54.Name = "TH54"
        Me.TH54.Size = New System.Drawing.Size(65, 24)
        Me.TH54.TabIndex = 754
        Me.TH54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH51
        '
        Me.TH51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH51.Location = New System.Drawing.Point(442, 275)
        Me.TH51.Name = "TH51"
        Me.TH51.Size = New System.Drawing.Size(65, 24)
        Me.TH51.TabIndex = 753
        Me.TH51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH50
        '
        Me.TH50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH50.Location = New System.Drawing.Point(442, 257)
        Me.TH50.Name = "TH50"
        Me.TH50.Size = New System.Drawing.Size(65, 24)
        Me.TH50.TabIndex = 752
        Me.TH50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.Black
        Me.Label231.Location = New System.Drawing.Point(513, 333)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(44, 17)
        Me.Label231.TabIndex = 751
        Me.Label231.Text = "Vadc"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label232.ForeColor = System.Drawing.Color.Black
        Me.Label232.Location = New System.Drawing.Point(513, 315)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(94, 17)
        Me.Label232.TabIndex = 750
        Me.Label232.Text = "deg C/Vadc"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label242.ForeColor = System.Drawing.Color.Black
        Me.Label242.Location = New System.Drawing.Point(513, 297)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(44, 17)
        Me.Label242.TabIndex = 749
        Me.Label242.Text = "Vadc"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label281.ForeColor = System.Drawing.Color.Black
        Me.Label281.Location = New System.Drawing.Point(513, 279)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(83, 17)
        Me.Label281.TabIndex = 748
        Me.Label281.Text = "Volt/Vadc"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label284.ForeColor = System.Drawing.Color.Black
        Me.Label284.Location = New System.Drawing.Point(325, 333)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(137, 17)
        Me.Label284.TabIndex = 747
        Me.Label284.Text = "IDS sensor Offset"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.Black
        Me.Label285.Location = New System.Drawing.Point(325, 315)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(139, 17)
        Me.Label285.TabIndex = 746
        Me.Label285.Text = "Temp sensor Gain"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.Black
        Me.Label306.Location = New System.Drawing.Point(325, 297)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(151, 17)
        Me.Label306.TabIndex = 745
        Me.Label306.Text = "Temp sensor Offset"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label307.ForeColor = System.Drawing.Color.Black
        Me.Label307.Location = New System.Drawing.Point(325, 279)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(120, 17)
        Me.Label307.TabIndex = 744
        Me.Label307.Text = "PS sensor Gain"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label308.ForeColor = System.Drawing.Color.Black
        Me.Label308.Location = New System.Drawing.Point(513, 261)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(44, 17)
        Me.Label308.TabIndex = 743
        Me.Label308.Text = "Vadc"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label309.ForeColor = System.Drawing.Color.Black
        Me.Label309.Location = New System.Drawing.Point(325, 261)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(132, 17)
        Me.Label309.TabIndex = 742
        Me.Label309.Text = "PS sensor Offset"
        '
        'TH25
        '
        Me.TH25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH25.Location = New System.Drawing.Point(443, 55)
        Me.TH25.Name = "TH25"
        Me.TH25.Size = New System.Drawing.Size(65, 24)
        Me.TH25.TabIndex = 726
        Me.TH25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.Black
        Me.Label186.Location = New System.Drawing.Point(258, 344)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(39, 17)
        Me.Label186.TabIndex = 725
        Me.Label186.Text = "Amp"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.Black
        Me.Label187.Location = New System.Drawing.Point(258, 326)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(39, 17)
        Me.Label187.TabIndex = 724
        Me.Label187.Text = "Amp"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Black
        Me.Label134.Location = New System.Drawing.Point(32, 344)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(118, 17)
        Me.Label134.TabIndex = 723
        Me.Label134.Text = "Over Current 4"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Black
        Me.Label135.Location = New System.Drawing.Point(32, 326)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(118, 17)
        Me.Label135.TabIndex = 722
        Me.Label135.Text = "Over Current 3"
        '
        'cTH15
        '
        Me.cTH15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH15.Location = New System.Drawing.Point(190, 340)
        Me.cTH15.Name = "cTH15"
        Me.cTH15.Size = New System.Drawing.Size(65, 24)
        Me.cTH15.TabIndex = 721
        Me.cTH15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cTH14
        '
        Me.cTH14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH14.Location = New System.Drawing.Point(190, 322)
        Me.cTH14.Name = "cTH14"
        Me.cTH14.Size = New System.Drawing.Size(65, 24)
        Me.cTH14.TabIndex = 720
        Me.cTH14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Black
        Me.Label131.Location = New System.Drawing.Point(32, 308)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(118, 17)
        Me.Label131.TabIndex = 719
        Me.Label131.Text = "Over Current 2"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Black
        Me.Label130.Location = New System.Drawing.Point(32, 290)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(118, 17)
        Me.Label130.TabIndex = 718
        Me.Label130.Text = "Over Current 1"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(258, 308)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(39, 17)
        Me.Label59.TabIndex = 717
        Me.Label59.Text = "Amp"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(258, 290)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(39, 17)
        Me.Label58.TabIndex = 716
        Me.Label58.Text = "Amp"
        '
        'cTH13
        '
        Me.cTH13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH13.Location = New System.Drawing.Point(190, 304)
        Me.cTH13.Name = "cTH13"
        Me.cTH13.Size = New System.Drawing.Size(65, 24)
        Me.cTH13.TabIndex = 715
        Me.cTH13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cTH12
        '
        Me.cTH12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH12.Location = New System.Drawing.Point(190, 286)
        Me.cTH12.Name = "cTH12"
        Me.cTH12.Size = New System.Drawing.Size(65, 24)
        Me.cTH12.TabIndex = 714
        Me.cTH12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH23
        '
        Me.TH23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH23.Location = New System.Drawing.Point(443, 192)
        Me.TH23.Name = "TH23"
        Me.TH23.Size = New System.Drawing.Size(65, 24)
        Me.TH23.TabIndex = 713
        Me.TH23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH22
        '
        Me.TH22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH22.Location = New System.Drawing.Point(443, 174)
        Me.TH22.Name = "TH22"
        Me.TH22.Size = New System.Drawing.Size(65, 24)
        Me.TH22.TabIndex = 712
        Me.TH22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH24
        '
        Me.TH24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH24.Location = New System.Drawing.Point(443, 210)
        Me.TH24.Name = "TH24"
        Me.TH24.Size = New System.Drawing.Size(65, 24)
        Me.TH24.TabIndex = 711
        Me.TH24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.Location = New System.Drawing.Point(832, 104)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(72, 17)
        Me.Label179.TabIndex = 710
        Me.Label179.Text = "Deactive"
        Me.Label179.Visible = False
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Location = New System.Drawing.Point(772, 104)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(55, 17)
        Me.Label145.TabIndex = 709
        Me.Label145.Text = "Active"
        '
        'btnGetVersion
        '
        Me.btnGetVersion.BackColor = System.Drawing.Color.Lime
        Me.btnGetVersion.Enabled = False
        Me.btnGetVersion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetVersion.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGetVersion.ForeColor = System.Drawing.Color.Black
        Me.btnGetVersion.Location = New System.Drawing.Point(762, 187)
        Me.btnGetVersion.Name = "btnGetVersion"
        Me.btnGetVersion.Size = New System.Drawing.Size(65, 26)
        Me.btnGetVersion.TabIndex = 703
        Me.btnGetVersion.Text = "Get"
        Me.btnGetVersion.UseVisualStyleBackColor = True
        Me.btnGetVersion.Visible = False
        '
        'txtVer11
        '
        Me.txtVer11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVer11.Location = New System.Drawing.Point(829, 141)
        Me.txtVer11.Name = "txtVer11"
        Me.txtVer11.Size = New System.Drawing.Size(65, 24)
        Me.txtVer11.TabIndex = 702
        Me.txtVer11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVer11.Visible = False
        '
        'txtVer10
        '
        Me.txtVer10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVer10.Location = New System.Drawing.Point(762, 140)
        Me.txtVer10.Name = "txtVer10"
        Me.txtVer10.Size = New System.Drawing.Size(65, 24)
        Me.txtVer10.TabIndex = 701
        Me.txtVer10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Location = New System.Drawing.Point(513, 58)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(39, 17)
        Me.Label122.TabIndex = 700
        Me.Label122.Text = "dBm"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.Location = New System.Drawing.Point(513, 196)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(17, 17)
        Me.Label117.TabIndex = 699
        Me.Label117.Text = "%"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(513, 214)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(73, 17)
        Me.Label115.TabIndex = 698
        Me.Label115.Text = "%／deg.C"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(513, 178)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(17, 17)
        Me.Label114.TabIndex = 697
        Me.Label114.Text = "%"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(513, 160)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(47, 17)
        Me.Label94.TabIndex = 696
        Me.Label94.Text = "deg.C"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(513, 142)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(47, 17)
        Me.Label95.TabIndex = 695
        Me.Label95.Text = "deg.C"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(513, 124)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(47, 17)
        Me.Label93.TabIndex = 694
        Me.Label93.Text = "deg.C"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(513, 94)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(39, 17)
        Me.Label92.TabIndex = 693
        Me.Label92.Text = "dBm"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
    End Sub
End Class

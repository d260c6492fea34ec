Partial Class BMIP
    Inherits System.Windows.Forms.Form

    'ノート: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Alm38
        '
        Me.Alm38.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm38.Name = "Alm38"
        Me.Alm38.Size = New System.Drawing.Size(73, 21)
        Me.Alm38.TabIndex = 345
        Me.Alm38.Text = " Normal"
        Me.Alm38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm37
        '
        Me.Alm37.AutoSize = True
        Me.Alm37.BackColor = System.Drawing.Color.Silver
        Me.Alm37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm37.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm37.ForeColor = System.Drawing.Color.Black
        Me.Alm37.Location = New System.Drawing.Point(12, 122)
        Me.Alm37.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm37.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm37.Name = "Alm37"
        Me.Alm37.Size = New System.Drawing.Size(73, 21)
        Me.Alm37.TabIndex = 344
        Me.Alm37.Text = " Normal"
        Me.Alm37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm35
        '
        Me.Alm35.AutoSize = True
        Me.Alm35.BackColor = System.Drawing.Color.Silver
        Me.Alm35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm35.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm35.ForeColor = System.Drawing.Color.Black
        Me.Alm35.Location = New System.Drawing.Point(73, 102)
        Me.Alm35.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm35.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm35.Name = "Alm35"
        Me.Alm35.Size = New System.Drawing.Size(73, 21)
        Me.Alm35.TabIndex = 342
        Me.Alm35.Text = " Normal"
        Me.Alm35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm34
        '
        Me.Alm34.AutoSize = True
        Me.Alm34.BackColor = System.Drawing.Color.Silver
        Me.Alm34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm34.ForeColor = System.Drawing.Color.Black
        Me.Alm34.Location = New System.Drawing.Point(73, 84)
        Me.Alm34.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm34.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm34.Name = "Alm34"
        Me.Alm34.Size = New System.Drawing.Size(73, 21)
        Me.Alm34.TabIndex = 341
        Me.Alm34.Text = " Normal"
        Me.Alm34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm32
        '
        Me.Alm32.AutoSize = True
        Me.Alm32.BackColor = System.Drawing.Color.Silver
        Me.Alm32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm32.ForeColor = System.Drawing.Color.Black
        Me.Alm32.Location = New System.Drawing.Point(73, 48)
        Me.Alm32.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm32.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm32.Name = "Alm32"
        Me.Alm32.Size = New System.Drawing.Size(73, 21)
        Me.Alm32.TabIndex = 339
        Me.Alm32.Text = " Normal"
        Me.Alm32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm33
        '
        Me.Alm33.AutoSize = True
        Me.Alm33.BackColor = System.Drawing.Color.Silver
        Me.Alm33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm33.ForeColor = System.Drawing.Color.Black
        Me.Alm33.Location = New System.Drawing.Point(73, 66)
        Me.Alm33.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm33.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm33.Name = "Alm33"
        Me.Alm33.Size = New System.Drawing.Size(73, 21)
        Me.Alm33.TabIndex = 340
        Me.Alm33.Text = " Normal"
        Me.Alm33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm31
        '
        Me.Alm31.AutoSize = True
        Me.Alm31.BackColor = System.Drawing.Color.Silver
        Me.Alm31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm31.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm31.ForeColor = System.Drawing.Color.Black
        Me.Alm31.Location = New System.Drawing.Point(73, 30)
        Me.Alm31.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm31.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm31.Name = "Alm31"
        Me.Alm31.Size = New System.Drawing.Size(73, 21)
        Me.Alm31.TabIndex = 338
        Me.Alm31.Text = " Normal"
        Me.Alm31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm30
        '
        Me.Alm30.AutoSize = True
        Me.Alm30.BackColor = System.Drawing.Color.Silver
        Me.Alm30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm30.ForeColor = System.Drawing.Color.Black
        Me.Alm30.Location = New System.Drawing.Point(12, 12)
        Me.Alm30.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm30.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm30.Name = "Alm30"
        Me.Alm30.Size = New System.Drawing.Size(73, 21)
        Me.Alm30.TabIndex = 337
        Me.Alm30.Text = " Normal"
        Me.Alm30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_IDSMON4
        '
        Me.L_IDSMON4.AutoSize = True
        Me.L_IDSMON4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_IDSMON4.ForeColor = System.Drawing.Color.Black
        Me.L_IDSMON4.Location = New System.Drawing.Point(659, 348)
        Me.L_IDSMON4.Name = "L_IDSMON4"
        Me.L_IDSMON4.Size = New System.Drawing.Size(103, 17)
        Me.L_IDSMON4.TabIndex = 499
        Me.L_IDSMON4.Text = "IDS Monitor4"
        '
        'L_IDSMON3
        '
        Me.L_IDSMON3.AutoSize = True
        Me.L_IDSMON3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_IDSMON3.ForeColor = System.Drawing.Color.Black
        Me.L_IDSMON3.Location = New System.Drawing.Point(659, 327)
        Me.L_IDSMON3.Name = "L_IDSMON3"
        Me.L_IDSMON3.Size = New System.Drawing.Size(103, 17)
        Me.L_IDSMON3.TabIndex = 498
        Me.L_IDSMON3.Text = "IDS Monitor3"
        '
        'L_IDSUNIT4
        '
        Me.L_IDSUNIT4.AutoSize = True
        Me.L_IDSUNIT4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_IDSUNIT4.ForeColor = System.Drawing.Color.Black
        Me.L_IDSUNIT4.Location = New System.Drawing.Point(944, 344)
        Me.L_IDSUNIT4.Name = "L_IDSUNIT4"
        Me.L_IDSUNIT4.Size = New System.Drawing.Size(39, 17)
        Me.L_IDSUNIT4.TabIndex = 497
        Me.L_IDSUNIT4.Text = "Amp"
        '
        'L_IDSUNIT3
        '
        Me.L_IDSUNIT3.AutoSize = True
        Me.L_IDSUNIT3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_IDSUNIT3.ForeColor = System.Drawing.Color.Black
        Me.L_IDSUNIT3.Location = New System.Drawing.Point(944, 324)
        Me.L_IDSUNIT3.Name = "L_IDSUNIT3"
        Me.L_IDSUNIT3.Size = New System.Drawing.Size(39, 17)
        Me.L_IDSUNIT3.TabIndex = 496
        Me.L_IDSUNIT3.Text = "Amp"
        '
        'L_IDSMON2
        '
        Me.L_IDSMON2.AutoSize = True
        Me.L_IDSMON2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_IDSMON2.ForeColor = System.Drawing.Color.Black
        Me.L_IDSMON2.Location = New System.Drawing.Point(659, 306)
        Me.L_IDSMON2.Name = "L_IDSMON2"
        Me.L_IDSMON2.Size = New System.Drawing.Size(103, 17)
        Me.L_IDSMON2.TabIndex = 495
        Me.L_IDSMON2.Text = "IDS Monitor2"
        '
        'L_IDSMON1
        '
        Me.L_IDSMON1.AutoSize = True
        Me.L_IDSMON1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_IDSMON1.ForeColor = System.Drawing.Color.Black
        Me.L_IDSMON1.Location = New System.Drawing.Point(659, 285)
        Me.L_IDSMON1.Name = "L_IDSMON1"
        Me.L_IDSMON1.Size = New System.Drawing.Size(103, 17)
        Me.L_IDSMON1.TabIndex = 494
        Me.L_IDSMON1.Text = "IDS Monitor1"
        '
        'L_IDSUNIT2
        '
        Me.L_IDSUNIT2.AutoSize = True
        Me.L_IDSUNIT2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_IDSUNIT2.ForeColor = System.Drawing.Color.Black
        Me.L_IDSUNIT2.Location = New System.Drawing.Point(944, 304)
        Me.L_IDSUNIT2.Name = "L_IDSUNIT2"
        Me.L_IDSUNIT2.Size = New System.Drawing.Size(39, 17)
        Me.L_IDSUNIT2.TabIndex = 493
        Me.L_IDSUNIT2.Text = "Amp"
        '
        'L_IDSUNIT1
        '
        Me.L_IDSUNIT1.AutoSize = True
        Me.L_IDSUNIT1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L_IDSUNIT1.ForeColor = System.Drawing.Color.Black
        Me.L_IDSUNIT1.Location = New System.Drawing.Point(944, 284)
        Me.L_IDSUNIT1.Name = "L_IDSUNIT1"
        Me.L_IDSUNIT1.Size = New System.Drawing.Size(39, 17)
        Me.L_IDSUNIT1.TabIndex = 492
        Me.L_IDSUNIT1.Text = "Amp"
        '
        'GetAlmLog
        '
        Me.GetAlmLog.BackColor = System.Drawing.Color.Lime
        Me.GetAlmLog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GetAlmLog.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetAlmLog.ForeColor = System.Drawing.Color.Black
        Me.GetAlmLog.Location = New System.Drawing.Point(265, 3)
        Me.GetAlmLog.Name = "GetAlmLog"
        Me.GetAlmLog.Size = New System.Drawing.Size(115, 30)
        Me.GetAlmLog.TabIndex = 422
        Me.GetAlmLog.Text = "Get Alarm Log"
        Me.GetAlmLog.UseVisualStyleBackColor = False
        '
        'txtGPST1
        '
        Me.txtGPST1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGPST1.Location = New System.Drawing.Point(525, 202)
        Me.txtGPST1.Name = "txtGPST1"
        Me.txtGPST1.Size = New System.Drawing.Size(70, 24)
        Me.txtGPST1.TabIndex = 487
        Me.txtGPST1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnGetPowSt
        '
        Me.btnGetPowSt.BackColor = System.Drawing.Color.Lime
        Me.btnGetPowSt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetPowSt.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGetPowSt.ForeColor = System.Drawing.Color.Black
        Me.btnGetPowSt.Location = New System.Drawing.Point(521, 163)
        Me.btnGetPowSt.Name = "btnGetPowSt"
        Me.btnGetPowSt.Size = New System.Drawing.Size(135, 30)
        Me.btnGetPowSt.TabIndex = 484
        Me.btnGetPowSt.Text = "Get PA Status"
        Me.btnGetPowSt.UseVisualStyleBackColor = False
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Black
        Me.Label128.Location = New System.Drawing.Point(605, 99)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(33, 17)
        Me.Label128.TabIndex = 483
        Me.Label128.Text = "min"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Black
        Me.Label129.Location = New System.Drawing.Point(606, 54)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(17, 17)
        Me.Label129.TabIndex = 482
        Me.Label129.Text = "%"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Black
        Me.Label127.Location = New System.Drawing.Point(956, 139)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(39, 17)
        Me.Label127.TabIndex = 481
        Me.Label127.Text = "dBm"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Location = New System.Drawing.Point(944, 188)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(38, 17)
        Me.Label126.TabIndex = 480
        Me.Label126.Text = "Volt"
        Me.Label126.Visible = False
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Location = New System.Drawing.Point(944, 168)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(38, 17)
        Me.Label125.TabIndex = 479
        Me.Label125.Text = "Volt"
        Me.Label125.Visible = False
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Location = New System.Drawing.Point(956, 120)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(38, 17)
        Me.Label124.TabIndex = 478
        Me.Label124.Text = "Volt"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.Location = New System.Drawing.Point(956, 99)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(47, 17)
        Me.Label123.TabIndex = 477
        Me.Label123.Text = "deg.C"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.Location = New System.Drawing.Point(956, 79)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(47, 17)
        Me.Label121.TabIndex = 476
        Me.Label121.Text = "deg.C"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.Location = New System.Drawing.Point(956, 59)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(47, 17)
        Me.Label120.TabIndex = 474
        Me.Label120.Text = "deg.C"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(659, 257)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(144, 17)
        Me.Label119.TabIndex = 473
        Me.Label119.Text = "Power Level (REV)"
        Me.Label119.Visible = False
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(670, 138)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(108, 17)
        Me.Label118.TabIndex = 472
        Me.Label118.Text = "Output Power"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(659, 211)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(138, 15)
        Me.Label116.TabIndex = 470
        Me.Label116.Text = "PS Voltage Monitor4"
        Me.Label116.Visible = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(659, 190)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(138, 15)
        Me.Label103.TabIndex = 469
        Me.Label103.Text = "PS Voltage Monitor3"
        Me.Label103.Visible = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(659, 169)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(138, 15)
        Me.Label96.TabIndex = 468
        Me.Label96.Text = "PS Voltage Monitor2"
        Me.Label96.Visible = False
        '
        'txtGPST3
        '
        Me.txtGPST3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGPST3.Location = New System.Drawing.Point(525, 245)
        Me.txtGPST3.Name = "txtGPST3"
        Me.txtGPST3.Size = New System.Drawing.Size(70, 24)
        Me.txtGPST3.TabIndex = 467
        Me.txtGPST3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGPST3.Visible = False
        '
        'txtGPST2
        '
        Me.txtGPST2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGPST2.Location = New System.Drawing.Point(525, 224)
        Me.txtGPST2.Name = "txtGPST2"
        Me.txtGPST2.Size = New System.Drawing.Size(70, 24)
        Me.txtGPST2.TabIndex = 466
        Me.txtGPST2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGPST2.Visible = False
        '
        'viewCtrlMode
        '
        Me.viewCtrlMode.BackColor = System.Drawing.SystemColors.Window
        Me.viewCtrlMode.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.viewCtrlMode.Location = New System.Drawing.Point(586, 323)
        Me.viewCtrlMode.Name = "viewCtrlMode"
        Me.viewCtrlMode.ReadOnly = True
        Me.viewCtrlMode.Size = New System.Drawing.Size(70, 24)
        Me.viewCtrlMode.TabIndex = 465
        Me.viewCtrlMode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.viewCtrlMode.Visible = False
        '
        'txtDuty
        '
        Me.txtDuty.BackColor = System.Drawing.SystemColors.Window
        Me.txtDuty.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDuty.Location = New System.Drawing.Point(528, 49)
        Me.txtDuty.Name = "txtDuty"
        Me.txtDuty.ReadOnly = True
        Me.txtDuty.Size = New System.Drawing.Size(70, 24)
        Me.txtDuty.TabIndex = 465
        Me.txtDuty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtOpTime2
        '
        Me.txtOpTime2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOpTime2.Location = New System.Drawing.Point(528, 96)
        Me.txtOpTime2.Name = "txtOpTime2"
        Me.txtOpTime2.Size = New System.Drawing.Size(70, 24)
        Me.txtOpTime2.TabIndex = 464
        Me.txtOpTime2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Alm25
        '
        Me.Alm25.AutoSize = True
        Me.Alm25.BackColor = System.Drawing.Color.Silver
        Me.Alm25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm25.ForeColor = System.Drawing.Color.Black
        Me.Alm25.Location = New System.Drawing.Point(529, 74)
        Me.Alm25.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm25.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Alm25.Name = "Alm25"
        Me.Alm25.Size = New System.Drawing.Size(73, 21)
        Me.Alm25.TabIndex = 460
        Me.Alm25.Text = " Normal"
        Me.Alm25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Location = New System.Drawing.Point(944, 257)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(39, 17)
        Me.Label111.TabIndex = 457
        Me.Label111.Text = "dBm"
        Me.Label111.Visible = False
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(944, 208)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(38, 17)
        Me.Label112.TabIndex = 456
        Me.Label112.Text = "Volt"
        Me.Label112.Visible = False
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Location = New System.Drawing.Point(938, 365)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(47, 17)
        Me.Label113.TabIndex = 455
        Me.Label113.Text = "deg.C"
        Me.Label113.Visible = False
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(400, 170)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(104, 20)
        Me.Label110.TabIndex = 451
        Me.Label110.Text = "PA Status"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(671, 120)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(176, 15)
        Me.Label104.TabIndex = 448
        Me.Label104.Text = "Voltage of DC power input"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(654, 366)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(117, 17)
        Me.Label105.TabIndex = 447
        Me.Label105.Text = "Temp Monitor4"
        Me.Label105.Visible = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(671, 101)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(220, 17)
        Me.Label106.TabIndex = 446
        Me.Label106.Text = "Temperature of TEMP3(M&&C)"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(671, 80)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(218, 17)
        Me.Label107.TabIndex = 445
        Me.Label107.Text = "Temperature of TEMP2(HPA)"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(671, 59)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(206, 17)
        Me.Label108.TabIndex = 444
        Me.Label108.Text = "Temperature of TEMP1(PS)"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.TextIDS4)
        Me.Panel8.Controls.Add(Me.TextIDS3)
        Me.Panel8.Controls.Add(Me.TextIDS2)
        Me.Panel8.Controls.Add(Me.TextIDS1)
        Me.Panel8.Controls.Add(Me.txtPW2s)
        Me.Panel8.Controls.Add(Me.txtPS4)
        Me.Panel8.Controls.Add(Me.txtPS3)
        Me.Panel8.Controls.Add(Me.txtPW1s)
        Me.Panel8.Controls.Add(Me.txtPS2)
        Me.Panel8.Controls.Add(Me.txtTMP3)
        Me.Panel8.Controls.Add(Me.txtTMP2)
        Me.Panel8.Controls.Add(Me.txtTMP1)
        Me.Panel8.Controls.Add(Me.txtPS1)
        Me.Panel8.Location = New System.Drawing.Point(845, 48)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(103, 325)
        Me.Panel8.TabIndex = 443
        '
        'TextIDS4
        '
        Me.TextIDS4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextIDS4.Location = New System.Drawing.Point(25, 295)
        Me.TextIDS4.Name = "TextIDS4"
        Me.TextIDS4.Size = New System.Drawing.Size(50, 24)
        Me.TextIDS4.TabIndex = 499
        Me.TextIDS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextIDS3
        '
        Me.TextIDS3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextIDS3.Location = New System.Drawing.Point(25, 274)
        Me.TextIDS3.Name = "TextIDS3"
        Me.TextIDS3.Size = New System.Drawing.Size(50, 24)
        Me.TextIDS3.TabIndex = 498
        Me.TextIDS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextIDS2
        '
        Me.TextIDS2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextIDS2.Location = New System.Drawing.Point(25, 253)
        Me.TextIDS2.Name = "TextIDS2"
        Me.TextIDS2.Size = New System.Drawing.Size(50, 24)
        Me.TextIDS2.TabIndex = 493
        Me.TextIDS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextIDS1
        '
        Me.TextIDS1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextIDS1.Location = New System.Drawing.Point(25, 232)
        Me.TextIDS1.Name = "TextIDS1"
        Me.TextIDS1.Size = New System.Drawing.Size(50, 24)
        Me.TextIDS1.TabIndex = 492
        Me.TextIDS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPW2s
        '
        Me.txtPW2s.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPW2s.Location = New System.Drawing.Point(25, 205)
        Me.txtPW2s.Name = "txtPW2s"
        Me.txtPW2s.Size = New System.Drawing.Size(50, 24)
        Me.txtPW2s.TabIndex = 320
        Me.txtPW2s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPW2s.Visible = False
        '
        'txtPS4
        '
        Me.txtPS4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPS4.Location = New System.Drawing.Point(25, 158)
        Me.txtPS4.Name = "txtPS4"
        Me.txtPS4.Size = New System.Drawing.Size(50, 24)
        Me.txtPS4.TabIndex = 318
        Me.txtPS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPS4.Visible = False
        '
        'txtPS3
        '
        Me.txtPS3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPS3.Location = New System.Drawing.Point(25, 137)
        Me.txtPS3.Name = "txtPS3"
        Me.txtPS3.Size = New System.Drawing.Size(50, 24)
        Me.txtPS3.TabIndex = 317
        Me.txtPS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPS3.Visible = False
        '
        'txtPW1s
        '
        Me.txtPW1s.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPW1s.Location = New System.Drawing.Point(25, 90)
        Me.txtPW1s.Name = "txtPW1s"
        Me.txtPW1s.Size = New System.Drawing.Size(50, 24)
        Me.txtPW1s.TabIndex = 316
        Me.txtPW1s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPS2
        '
        Me.txtPS2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPS2.Location = New System.Drawing.Point(25, 116)
        Me.txtPS2.Name = "txtPS2"
        Me.txtPS2.Size = New System.Drawing.Size(50, 24)
        Me.txtPS2.TabIndex = 315
        Me.txtPS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPS2.Visible = False
        '
        'txtTMP3
        '
        Me.txtTMP3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTMP3.Location = New System.Drawing.Point(25, 48)
        Me.txtTMP3.Name = "txtTMP3"
        Me.txtTMP3.Size = New System.Drawing.Size(50, 24)
        Me.txtTMP3.TabIndex = 313
        Me.txtTMP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTMP2
        '
        Me.txtTMP2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTMP2.Location = New System.Drawing.Point(25, 27)
        Me.txtTMP2.Name = "txtTMP2"
        Me.txtTMP2.Size = New System.Drawing.Size(50, 24)
        Me.txtTMP2.TabIndex = 312
        Me.txtTMP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTMP1
        '
        Me.txtTMP1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTMP1.Location = New System.Drawing.Point(25, 6)
        Me.txtTMP1.Name = "txtTMP1"
        Me.txtTMP1.Size = New System.Drawing.Size(50, 24)
        Me.txtTMP1.TabIndex = 310
        Me.txtTMP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPS1
        '
        Me.txtPS1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPS1.Location = New System.Drawing.Point(25, 69)
        Me.txtPS1.Name = "txtPS1"
        Me.txtPS1.Size = New System.Drawing.Size(50, 24)
        Me.txtPS1.TabIndex = 309
        Me.txtPS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnGMon
        '
        Me.btnGMon.BackColor = System.Drawing.Color.Lime
        Me.btnGMon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGMon.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGMon.ForeColor = System.Drawing.Color.Black
        Me.btnGMon.Location = New System.Drawing.Point(829, 3)
        Me.btnGMon.Name = "btnGMon"
        Me.btnGMon.Size = New System.Drawing.Size(135, 30)
        Me.btnGMon.TabIndex = 442
        Me.btnGMon.Text = "Get Monitor"
        Me.btnGMon.UseVisualStyleBackColor = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(685, 14)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(138, 20)
        Me.Label109.TabIndex = 441
        Me.Label109.Text = "Monitor Value"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(409, 206)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(78, 17)
        Me.Label97.TabIndex = 439
        Me.Label97.Text = "Tx Status"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(410, 54)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(88, 17)
        Me.Label98.TabIndex = 438
        Me.Label98.Text = "Duty Cycle"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Location = New System.Drawing.Point(410, 102)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(142, 15)
        Me.Label99.TabIndex = 437
        Me.Label99.Text = "Total Operation Time"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(410, 77)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(143, 17)
        Me.Label100.TabIndex = 436
        Me.Label100.Text = "Fan Lifetime Alarm"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Location = New System.Drawing.Point(468, 327)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(106, 17)
        Me.Label101.TabIndex = 435
        Me.Label101.Text = "Control Mode"
        Me.Label101.Visible = False
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(395, 14)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(117, 20)
        Me.Label102.TabIndex = 432
        Me.Label102.Text = "FAN Status"
        '
        'btnRlutch2
        '
        Me.btnRlutch2.BackColor = System.Drawing.Color.DeepPink
        Me.btnRlutch2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRlutch2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRlutch2.ForeColor = System.Drawing.Color.Black
        Me.btnRlutch2.Location = New System.Drawing.Point(468, 356)
        Me.btnRlutch2.Name = "btnRlutch2"
        Me.btnRlutch2.Size = New System.Drawing.Size(96, 34)
        Me.btnRlutch2.TabIndex = 428
        Me.btnRlutch2.Text = "Reset Latch"
        Me.btnRlutch2.UseVisualStyleBackColor = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(261, 34)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(73, 17)
        Me.Label54.TabIndex = 425
        Me.Label54.Text = "Latched"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(9, 14)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(140, 20)
        Me.Label72.TabIndex = 414
        Me.Label72.Text = "Detail ALARM"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Alm4H)
        Me.Panel5.Controls.Add(Me.Alm4G)
        Me.Panel5.Controls.Add(Me.Alm4F)
        Me.Panel5.Controls.Add(Me.Alm4E)
        Me.Panel5.Controls.Add(Me.Alm4D)
        Me.Panel5.Controls.Add(Me.Alm4C)
        Me.Panel5.Controls.Add(Me.Alm4B)
        Me.Panel5.Controls.Add(Me.Alm4A)
        Me.Panel5.Controls.Add(Me.Alm49)
        Me.Panel5.Controls.Add(Me.Alm48)
        Me.Panel5.Controls.Add(Me.Alm47)
        Me.Panel5.Controls.Add(Me.Alm46)
        Me.Panel5.Controls.Add(Me.Alm45)
        Me.Panel5.Controls.Add(Me.Alm44)
        Me.Panel5.Controls.Add(Me.Alm43)
        Me.Panel5.Controls.Add(Me.Alm42)
        Me.Panel5.Controls.Add(Me.Alm41)
        Me.Panel5.Controls.Add(Me.Alm40)
        Me.Panel5.Location = New System.Drawing.Point(328, 37)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(136, 354)
        Me.Panel5.TabIndex = 423
        '
        'Alm4H
        '
        Me.Alm4H.AutoSize = True
        Me.Alm4H.BackColor = System.Drawing.Color.Silver
        Me.Alm4H.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm4H.Enabled = False
        Me.Alm4H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm4H.ForeColor = System.Drawing.Color.Black
        Me.Alm4H.Location = New System.Drawing.Point(73, 327)
        Me.Alm4H.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm4H.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm4H.Name = "Alm4H"
        Me.Alm4H.Size = New System.Drawing.Size(73, 21)
        Me.Alm4H.TabIndex = 365
        Me.Alm4H.Text = " Normal"
        Me.Alm4H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm4G
        '
        Me.Alm4G.AutoSize = True
        Me.Alm4G.BackColor = System.Drawing.Color.Silver
        Me.Alm4G.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm4G.Enabled = False
        Me.Alm4G.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm4G.ForeColor = System.Drawing.Color.Black
        Me.Alm4G.Location = New System.Drawing.Point(73, 309)
        Me.Alm4G.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm4G.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm4G.Name = "Alm4G"
        Me.Alm4G.Size = New System.Drawing.Size(73, 21)
        Me.Alm4G.TabIndex = 364
        Me.Alm4G.Text = " Normal"
        Me.Alm4G.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm4F
        '
        Me.Alm4F.AutoSize = True
        Me.Alm4F.BackColor = System.Drawing.Color.Silver
        Me.Alm4F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm4F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm4F.ForeColor = System.Drawing.Color.Black
        Me.Alm4F.Location = New System.Drawing.Point(73, 291)
        Me.Alm4F.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm4F.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm4F.Name = "Alm4F"
        Me.Alm4F.Size = New System.Drawing.Size(73, 21)
        Me.Alm4F.TabIndex = 363
        Me.Alm4F.Text = " Normal"
        Me.Alm4F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm4E
        '
        Me.Alm4E.AutoSize = True
        Me.Alm4E.BackColor = System.Drawing.Color.Silver
        Me.Alm4E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm4E.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm4E.ForeColor = System.Drawing.Color.Black
        Me.Alm4E.Location = New System.Drawing.Point(73, 273)
        Me.Alm4E.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm4E.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm4E.Name = "Alm4E"
        Me.Alm4E.Size = New System.Drawing.Size(73, 21)
        Me.Alm4E.TabIndex = 362
        Me.Alm4E.Text = " Normal"
        Me.Alm4E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm4D
        '
        Me.Alm4D.AutoSize = True
        Me.Alm4D.BackColor = System.Drawing.Color.Silver
        Me.Alm4D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm4D.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm4D.ForeColor = System.Drawing.Color.Black
        Me.Alm4D.Location = New System.Drawing.Point(12, 255)
        Me.Alm4D.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm4D.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm4D.Name = "Alm4D"
        Me.Alm4D.Size = New System.Drawing.Size(73, 21)
        Me.Alm4D.TabIndex = 361
        Me.Alm4D.Text = " Normal"
        Me.Alm4D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm4C
        '
        Me.Alm4C.AutoSize = True
        Me.Alm4C.BackColor = System.Drawing.Color.Silver
        Me.Alm4C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm4C.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm4C.ForeColor = System.Drawing.Color.Black
        Me.Alm4C.Location = New System.Drawing.Point(73, 234)
        Me.Alm4C.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm4C.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm4C.Name = "Alm4C"
        Me.Alm4C.Size = New System.Drawing.Size(73, 21)
        Me.Alm4C.TabIndex = 360
        Me.Alm4C.Text = " Normal"
        Me.Alm4C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm4B
        '
        Me.Alm4B.AutoSize = True
        Me.Alm4B.BackColor = System.Drawing.Color.Silver
        Me.Alm4B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm4B.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm4B.ForeColor = System.Drawing.Color.Black
        Me.Alm4B.Location = New System.Drawing.Point(12, 216)
        Me.Alm4B.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm4B.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm4B.Name = "Alm4B"
        Me.Alm4B.Size = New System.Drawing.Size(73, 21)
        Me.Alm4B.TabIndex = 359
        Me.Alm4B.Text = " Normal"
        Me.Alm4B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm4A
        '
        Me.Alm4A.AutoSize = True
        Me.Alm4A.BackColor = System.Drawing.Color.Silver
        Me.Alm4A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm4A.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm4A.ForeColor = System.Drawing.Color.Black
        Me.Alm4A.Location = New System.Drawing.Point(73, 195)
        Me.Alm4A.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm4A.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm4A.Name = "Alm4A"
        Me.Alm4A.Size = New System.Drawing.Size(73, 21)
        Me.Alm4A.TabIndex = 358
        Me.Alm4A.Text = " Normal"
        Me.Alm4A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm49
        '
        Me.Alm49.AutoSize = True
        Me.Alm49.BackColor = System.Drawing.Color.Silver
        Me.Alm49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm49.ForeColor = System.Drawing.Color.Black
        Me.Alm49.Location = New System.Drawing.Point(73, 177)
        Me.Alm49.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm49.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm49.Name = "Alm49"
        Me.Alm49.Size = New System.Drawing.Size(73, 21)
        Me.Alm49.TabIndex = 357
        Me.Alm49.Text = " Normal"
        Me.Alm49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm48
        '
        Me.Alm48.AutoSize = True
        Me.Alm48.BackColor = System.Drawing.Color.Silver
        Me.Alm48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm48.ForeColor = System.Drawing.Color.Black
        Me.Alm48.Location = New System.Drawing.Point(73, 159)
        Me.Alm48.Margin = New System.Windows.Forms.Padding(3)
    End Sub

End Class

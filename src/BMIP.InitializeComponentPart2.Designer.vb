Partial Class BMIP
    Inherits System.Windows.Forms.Form

    'NOTE: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lblParm8
        '
        Me.lblParm8.Name = "lblParm8"
        Me.lblParm8.Size = New System.Drawing.Size(53, 17)
        Me.lblParm8.TabIndex = 320
        Me.lblParm8.Text = "Parm8"
        Me.lblParm8.Visible = False
        '
        'txtParm8
        '
        Me.txtParm8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtParm8.Location = New System.Drawing.Point(670, 456)
        Me.txtParm8.Name = "txtParm8"
        Me.txtParm8.Size = New System.Drawing.Size(105, 24)
        Me.txtParm8.TabIndex = 319
        Me.txtParm8.Visible = False
        '
        'cmbParm9
        '
        Me.cmbParm9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbParm9.FormattingEnabled = True
        Me.cmbParm9.Location = New System.Drawing.Point(777, 456)
        Me.cmbParm9.Name = "cmbParm9"
        Me.cmbParm9.Size = New System.Drawing.Size(105, 24)
        Me.cmbParm9.TabIndex = 324
        Me.cmbParm9.Visible = False
        '
        'lblParm9
        '
        Me.lblParm9.AutoSize = True
        Me.lblParm9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblParm9.ForeColor = System.Drawing.Color.White
        Me.lblParm9.Location = New System.Drawing.Point(777, 440)
        Me.lblParm9.Name = "lblParm9"
        Me.lblParm9.Size = New System.Drawing.Size(53, 17)
        Me.lblParm9.TabIndex = 323
        Me.lblParm9.Text = "Parm9"
        Me.lblParm9.Visible = False
        '
        'txtParm9
        '
        Me.txtParm9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtParm9.Location = New System.Drawing.Point(777, 456)
        Me.txtParm9.Name = "txtParm9"
        Me.txtParm9.Size = New System.Drawing.Size(105, 24)
        Me.txtParm9.TabIndex = 322
        Me.txtParm9.Visible = False
        '
        'btn_clrall
        '
        Me.btn_clrall.BackColor = System.Drawing.Color.DimGray
        Me.btn_clrall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_clrall.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_clrall.Location = New System.Drawing.Point(18, 523)
        Me.btn_clrall.Name = "btn_clrall"
        Me.btn_clrall.Size = New System.Drawing.Size(100, 25)
        Me.btn_clrall.TabIndex = 325
        Me.btn_clrall.Text = "All Clear"
        Me.btn_clrall.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmPAGE1, Me.tsmPAGE2, Me.tsmPAGE3, Me.tsmPAGE6, Me.tsmPAGE4, Me.tsmPAGE5})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1009, 28)
        Me.MenuStrip1.TabIndex = 326
        Me.MenuStrip1.Text = " "
        '
        'tsmPAGE1
        '
        Me.tsmPAGE1.BackColor = System.Drawing.Color.GreenYellow
        Me.tsmPAGE1.Name = "tsmPAGE1"
        Me.tsmPAGE1.Size = New System.Drawing.Size(96, 24)
        Me.tsmPAGE1.Text = "USER PAGE"
        '
        'tsmPAGE2
        '
        Me.tsmPAGE2.BackColor = System.Drawing.Color.LightGray
        Me.tsmPAGE2.Name = "tsmPAGE2"
        Me.tsmPAGE2.Size = New System.Drawing.Size(126, 24)
        Me.tsmPAGE2.Text = "Alarm&&Monitor"
        '
        'tsmPAGE3
        '
        Me.tsmPAGE3.BackColor = System.Drawing.Color.DimGray
        Me.tsmPAGE3.Name = "tsmPAGE3"
        Me.tsmPAGE3.Size = New System.Drawing.Size(117, 24)
        Me.tsmPAGE3.Text = "Compensation"
        Me.tsmPAGE3.Visible = False
        '
        'tsmPAGE6
        '
        Me.tsmPAGE6.Name = "tsmPAGE6"
        Me.tsmPAGE6.Size = New System.Drawing.Size(148, 24)
        Me.tsmPAGE6.Text = "Compensation VGS"
        Me.tsmPAGE6.Visible = False
        '
        'tsmPAGE4
        '
        Me.tsmPAGE4.BackColor = System.Drawing.Color.LightGray
        Me.tsmPAGE4.Name = "tsmPAGE4"
        Me.tsmPAGE4.Size = New System.Drawing.Size(164, 24)
        Me.tsmPAGE4.Text = "Threshold&&ProductID"
        Me.tsmPAGE4.Visible = False
        '
        'tsmPAGE5
        '
        Me.tsmPAGE5.Name = "tsmPAGE5"
        Me.tsmPAGE5.Size = New System.Drawing.Size(134, 24)
        Me.tsmPAGE5.Text = "Direct Command"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.btnRepeat1)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label75)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.txtGLed)
        Me.GroupBox1.Controls.Add(Me.txtGRef)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Sd_Addr_Set)
        Me.GroupBox1.Controls.Add(Me.cmbSaddr)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Sd_Band_Standard)
        Me.GroupBox1.Controls.Add(Me.Sd_Band_Universal)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label144)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label139)
        Me.GroupBox1.Controls.Add(Me.Panel10)
        Me.GroupBox1.Controls.Add(Me.Label287)
        Me.GroupBox1.Controls.Add(Me.btnRFanTimer)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.chkFS)
        Me.GroupBox1.Controls.Add(Me.chkBS)
        Me.GroupBox1.Controls.Add(Me.txtInterval)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.btnRlutch)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.GetFault)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Sd_Tx_Dis)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Sd_Tx_En)
        Me.GroupBox1.Controls.Add(Me.GetProdID)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.GetAllStatus)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.cmbSatt)
        Me.GroupBox1.Controls.Add(Me.Sd_ExtPS_Short)
        Me.GroupBox1.Controls.Add(Me.Sd_ExtPS_Open)
        Me.GroupBox1.Controls.Add(Me.Sd_ExtPS_Dis)
        Me.GroupBox1.Controls.Add(Me.Sd_ExtPS_En)
        Me.GroupBox1.Controls.Add(Me.Sd_LED_Dis)
        Me.GroupBox1.Controls.Add(Me.Sd_Pll_Ext)
        Me.GroupBox1.Controls.Add(Me.Sd_Pll_Int)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Sd_LED_En)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Sd_Att_Set)
        Me.GroupBox1.Controls.Add(Me.Label289)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(2, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1005, 400)
        Me.GroupBox1.TabIndex = 329
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 17)
        Me.Label2.TabIndex = 297
        Me.Label2.Text = "TX Status"
        '
        'btnRepeat1
        '
        Me.btnRepeat1.BackColor = System.Drawing.Color.Lime
        Me.btnRepeat1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRepeat1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRepeat1.ForeColor = System.Drawing.Color.Black
        Me.btnRepeat1.Location = New System.Drawing.Point(806, 292)
        Me.btnRepeat1.Name = "btnRepeat1"
        Me.btnRepeat1.Size = New System.Drawing.Size(181, 98)
        Me.btnRepeat1.TabIndex = 415
        Me.btnRepeat1.Text = "Get All Status"
        Me.btnRepeat1.UseVisualStyleBackColor = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(468, 104)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(209, 17)
        Me.Label29.TabIndex = 315
        Me.Label29.Text = "Summary temperature alarm"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(468, 167)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(246, 17)
        Me.Label75.TabIndex = 475
        Me.Label75.Text = "Out of voltage of DC power input"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(468, 188)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(175, 17)
        Me.Label28.TabIndex = 474
        Me.Label28.Text = "Summary current alarm"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(468, 146)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(314, 17)
        Me.Label25.TabIndex = 473
        Me.Label25.Text = "Voltage alarm for internal negative voltage"
        '
        'txtGLed
        '
        Me.txtGLed.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGLed.Location = New System.Drawing.Point(192, 355)
        Me.txtGLed.Name = "txtGLed"
        Me.txtGLed.Size = New System.Drawing.Size(70, 24)
        Me.txtGLed.TabIndex = 316
        Me.txtGLed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGLed.Visible = False
        '
        'txtGRef
        '
        Me.txtGRef.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGRef.Location = New System.Drawing.Point(192, 321)
        Me.txtGRef.Name = "txtGRef"
        Me.txtGRef.Size = New System.Drawing.Size(70, 24)
        Me.txtGRef.TabIndex = 315
        Me.txtGRef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtGRef.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(8, 64)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(134, 14)
        Me.Label18.TabIndex = 472
        Me.Label18.Text = "(Cmd, KeyLine, !Alam)"
        Me.Label18.Visible = False
        '
        'Sd_Addr_Set
        '
        Me.Sd_Addr_Set.BackColor = System.Drawing.Color.Orange
        Me.Sd_Addr_Set.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sd_Addr_Set.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_Addr_Set.ForeColor = System.Drawing.Color.Black
        Me.Sd_Addr_Set.Location = New System.Drawing.Point(733, 317)
        Me.Sd_Addr_Set.Name = "Sd_Addr_Set"
        Me.Sd_Addr_Set.Size = New System.Drawing.Size(57, 26)
        Me.Sd_Addr_Set.TabIndex = 471
        Me.Sd_Addr_Set.Text = "SET"
        Me.Sd_Addr_Set.UseVisualStyleBackColor = False
        '
        'cmbSaddr
        '
        Me.cmbSaddr.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSaddr.FormattingEnabled = True
        Me.cmbSaddr.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.cmbSaddr.Location = New System.Drawing.Point(665, 320)
        Me.cmbSaddr.Name = "cmbSaddr"
        Me.cmbSaddr.Size = New System.Drawing.Size(64, 24)
        Me.cmbSaddr.TabIndex = 470
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(468, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 17)
        Me.Label8.TabIndex = 469
        Me.Label8.Text = "Summary alarm"
        '
        'Sd_Band_Standard
        '
        Me.Sd_Band_Standard.BackColor = System.Drawing.Color.Silver
        Me.Sd_Band_Standard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sd_Band_Standard.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_Band_Standard.ForeColor = System.Drawing.Color.Black
        Me.Sd_Band_Standard.Location = New System.Drawing.Point(353, 173)
        Me.Sd_Band_Standard.Name = "Sd_Band_Standard"
        Me.Sd_Band_Standard.Size = New System.Drawing.Size(80, 30)
        Me.Sd_Band_Standard.TabIndex = 468
        Me.Sd_Band_Standard.Text = "Standard"
        Me.Sd_Band_Standard.UseVisualStyleBackColor = True
        Me.Sd_Band_Standard.Visible = False
        '
        'Sd_Band_Universal
        '
        Me.Sd_Band_Universal.BackColor = System.Drawing.Color.Silver
        Me.Sd_Band_Universal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sd_Band_Universal.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_Band_Universal.ForeColor = System.Drawing.Color.Black
        Me.Sd_Band_Universal.Location = New System.Drawing.Point(273, 173)
        Me.Sd_Band_Universal.Name = "Sd_Band_Universal"
        Me.Sd_Band_Universal.Size = New System.Drawing.Size(80, 30)
        Me.Sd_Band_Universal.TabIndex = 467
        Me.Sd_Band_Universal.Text = "Universal"
        Me.Sd_Band_Universal.UseVisualStyleBackColor = False
        Me.Sd_Band_Universal.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(8, 178)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 17)
        Me.Label6.TabIndex = 466
        Me.Label6.Text = "TX Band"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Black
        Me.Label144.Location = New System.Drawing.Point(820, 242)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(172, 20)
        Me.Label144.TabIndex = 464
        Me.Label144.Text = "Repeat Command"
        Me.Label144.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Enabled = False
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(795, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 17)
        Me.Label11.TabIndex = 407
        Me.Label11.Text = "Latched"
        Me.Label11.Visible = False
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Enabled = False
        Me.Label139.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.Location = New System.Drawing.Point(821, 10)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(165, 20)
        Me.Label139.TabIndex = 462
        Me.Label139.Text = "Update Software"
        Me.Label139.Visible = False
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label141)
        Me.Panel10.Controls.Add(Me.Label140)
        Me.Panel10.Controls.Add(Me.Label42)
        Me.Panel10.Controls.Add(Me.txtHexFile)
        Me.Panel10.Controls.Add(Me.btnSndFile)
        Me.Panel10.Controls.Add(Me.btnSelFile)
        Me.Panel10.Controls.Add(Me.btnBUCReset)
        Me.Panel10.Enabled = False
        Me.Panel10.Location = New System.Drawing.Point(786, 19)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(199, 187)
        Me.Panel10.TabIndex = 463
        Me.Panel10.Visible = False
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Black
        Me.Label141.Location = New System.Drawing.Point(6, 152)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(55, 17)
        Me.Label141.TabIndex = 464
        Me.Label141.Text = "Step3"
        Me.Label141.Visible = False
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Black
        Me.Label140.Location = New System.Drawing.Point(6, 109)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(55, 17)
        Me.Label140.TabIndex = 463
        Me.Label140.Text = "Step2"
        Me.Label140.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(6, 31)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(55, 17)
        Me.Label42.TabIndex = 462
        Me.Label42.Text = "Step1"
        Me.Label42.Visible = False
        '
        'txtHexFile
        '
        Me.txtHexFile.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHexFile.Location = New System.Drawing.Point(56, 64)
        Me.txtHexFile.Name = "txtHexFile"
        Me.txtHexFile.Size = New System.Drawing.Size(131, 24)
        Me.txtHexFile.TabIndex = 461
        Me.txtHexFile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtHexFile.Visible = False
        '
        'btnSndFile
        '
        Me.btnSndFile.BackColor = System.Drawing.Color.Lime
        Me.btnSndFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSndFile.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSndFile.ForeColor = System.Drawing.Color.Black
        Me.btnSndFile.Location = New System.Drawing.Point(57, 101)
        Me.btnSndFile.Name = "btnSndFile"
        Me.btnSndFile.Size = New System.Drawing.Size(131, 25)
        Me.btnSndFile.TabIndex = 460
        Me.btnSndFile.Text = "Send File"
        Me.btnSndFile.UseVisualStyleBackColor = False
        Me.btnSndFile.Visible = False
        '
        'btnSelFile
        '
        Me.btnSelFile.BackColor = System.Drawing.Color.Lime
        Me.btnSelFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelFile.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSelFile.ForeColor = System.Drawing.Color.Black
        Me.btnSelFile.Location = New System.Drawing.Point(56, 24)
        Me.btnSelFile.Name = "btnSelFile"
        Me.btnSelFile.Size = New System.Drawing.Size(131, 25)
        Me.btnSelFile.TabIndex = 459
        Me.btnSelFile.Text = "Select File"
        Me.btnSelFile.UseVisualStyleBackColor = False
        Me.btnSelFile.Visible = False
        '
        'btnBUCReset
        '
        Me.btnBUCReset.BackColor = System.Drawing.Color.DeepPink
        Me.btnBUCReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBUCReset.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBUCReset.ForeColor = System.Drawing.Color.Black
        Me.btnBUCReset.Location = New System.Drawing.Point(58, 145)
        Me.btnBUCReset.Name = "btnBUCReset"
        Me.btnBUCReset.Size = New System.Drawing.Size(131, 25)
        Me.btnBUCReset.TabIndex = 412
        Me.btnBUCReset.Text = "BUC RESET"
        Me.btnBUCReset.UseVisualStyleBackColor = False
        Me.btnBUCReset.Visible = False
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label287.ForeColor = System.Drawing.Color.Black
        Me.Label287.Location = New System.Drawing.Point(8, 201)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(193, 17)
        Me.Label287.TabIndex = 460
        Me.Label287.Text = "Parallel I/O Configuration"
        '
        'btnRFanTimer
        '
        Me.btnRFanTimer.BackColor = System.Drawing.Color.DeepPink
        Me.btnRFanTimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRFanTimer.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRFanTimer.ForeColor = System.Drawing.Color.Black
        Me.btnRFanTimer.Location = New System.Drawing.Point(787, 252)
        Me.btnRFanTimer.Name = "btnRFanTimer"
        Me.btnRFanTimer.Size = New System.Drawing.Size(85, 23)
        Me.btnRFanTimer.TabIndex = 455
        Me.btnRFanTimer.Text = "ResetTimer"
        Me.btnRFanTimer.UseVisualStyleBackColor = False
        Me.btnRFanTimer.Visible = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(774, 316)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(275, 22)
        Me.Label50.TabIndex = 423
        Me.Label50.Text = "*Fill in the interval time for command. "
        Me.Label50.UseCompatibleTextRendering = True
        Me.Label50.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Enabled = False
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(774, 330)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(260, 22)
        Me.Label49.TabIndex = 422
        Me.Label49.Text = "*Blank indicates one time command."
        Me.Label49.UseCompatibleTextRendering = True
        Me.Label49.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(833, 275)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(62, 17)
        Me.Label48.TabIndex = 421
        Me.Label48.Text = "Interval"
        Me.Label48.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(947, 274)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(34, 17)
        Me.Label46.TabIndex = 420
        Me.Label46.Text = "sec"
        Me.Label46.Visible = False
        '
        'chkFS
        '
        Me.chkFS.AutoSize = True
        Me.chkFS.Checked = True
        Me.chkFS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFS.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkFS.ForeColor = System.Drawing.Color.Black
        Me.chkFS.Location = New System.Drawing.Point(733, 8)
        Me.chkFS.Name = "chkFS"
        Me.chkFS.Size = New System.Drawing.Size(90, 21)
        Me.chkFS.TabIndex = 419
        Me.chkFS.Text = "Execute"
        Me.chkFS.UseVisualStyleBackColor = True
        Me.chkFS.Visible = False
        '
        'chkBS
        '
        Me.chkBS.AutoSize = True
        Me.chkBS.Checked = True
        Me.chkBS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBS.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkBS.ForeColor = System.Drawing.Color.Black
        Me.chkBS.Location = New System.Drawing.Point(270, 9)
        Me.chkBS.Name = "chkBS"
        Me.chkBS.Size = New System.Drawing.Size(90, 21)
        Me.chkBS.TabIndex = 418
        Me.chkBS.Text = "Execute"
        Me.chkBS.UseVisualStyleBackColor = True
        Me.chkBS.Visible = False
        '
        'txtInterval
        '
        Me.txtInterval.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtInterval.Location = New System.Drawing.Point(883, 269)
        Me.txtInterval.Name = "txtInterval"
        Me.txtInterval.Size = New System.Drawing.Size(60, 27)
        Me.txtInterval.TabIndex = 417
        Me.txtInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtInterval.Visible = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(833, 296)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(191, 17)
        Me.Label45.TabIndex = 416
        Me.Label45.Text = "0.1 to 10 sec step 0.1sec"
        Me.Label45.Visible = False
        '
        'btnRlutch
        '
        Me.btnRlutch.BackColor = System.Drawing.Color.DeepPink
        Me.btnRlutch.Enabled = False
        Me.btnRlutch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRlutch.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRlutch.ForeColor = System.Drawing.Color.Black
        Me.btnRlutch.Location = New System.Drawing.Point(742, 284)
        Me.btnRlutch.Name = "btnRlutch"
        Me.btnRlutch.Size = New System.Drawing.Size(85, 23)
        Me.btnRlutch.TabIndex = 413
        Me.btnRlutch.Text = "ResetLatch"
        Me.btnRlutch.UseVisualStyleBackColor = False
        Me.btnRlutch.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(714, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 17)
        Me.Label7.TabIndex = 406
        Me.Label7.Text = "Updated"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Alm14)
        Me.Panel4.Controls.Add(Me.Alm13)
        Me.Panel4.Controls.Add(Me.Alm12)
        Me.Panel4.Controls.Add(Me.Alm11)
        Me.Panel4.Controls.Add(Me.Alm10)
        Me.Panel4.Location = New System.Drawing.Point(787, 49)
        Me.Panel4.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(85, 200)
        Me.Panel4.TabIndex = 405
        Me.Panel4.Visible = False
        '
        'Alm14
        '
        Me.Alm14.AutoSize = True
        Me.Alm14.BackColor = System.Drawing.Color.Silver
        Me.Alm14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm14.Enabled = False
        Me.Alm14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm14.ForeColor = System.Drawing.Color.Black
        Me.Alm14.Location = New System.Drawing.Point(11, 52)
        Me.Alm14.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm14.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Alm14.Name = "Alm14"
        Me.Alm14.Size = New System.Drawing.Size(73, 21)
        Me.Alm14.TabIndex = 341
        Me.Alm14.Text = " Normal"
        Me.Alm14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Alm14.Visible = False
        '
        'Alm13
        '
        Me.Alm13.AutoSize = True
        Me.Alm13.BackColor = System.Drawing.Color.Silver
        Me.Alm13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm13.Enabled = False
        Me.Alm13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm13.ForeColor = System.Drawing.Color.Black
        Me.Alm13.Location = New System.Drawing.Point(11, 31)
        Me.Alm13.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm13.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Alm13.Name = "Alm13"
        Me.Alm13.Size = New System.Drawing.Size(73, 21)
        Me.Alm13.TabIndex = 340
        Me.Alm13.Text = " Normal"
        Me.Alm13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Alm13.Visible = False
        '
        'Alm12
        '
        Me.Alm12.AutoSize = True
        Me.Alm12.BackColor = System.Drawing.Color.Silver
        Me.Alm12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm12.Enabled = False
        Me.Alm12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm12.ForeColor = System.Drawing.Color.Black
        Me.Alm12.Location = New System.Drawing.Point(11, 158)
        Me.Alm12.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm12.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Alm12.Name = "Alm12"
        Me.Alm12.Size = New System.Drawing.Size(73, 21)
        Me.Alm12.TabIndex = 339
        Me.Alm12.Text = " Normal"
        Me.Alm12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Alm12.Visible = False
        '
        'Alm11
        '
        Me.Alm11.AutoSize = True
        Me.Alm11.BackColor = System.Drawing.Color.Silver
        Me.Alm11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm11.Enabled = False
        Me.Alm11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm11.ForeColor = System.Drawing.Color.Black
        Me.Alm11.Location = New System.Drawing.Point(11, 73)
        Me.Alm11.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm11.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Alm11.Name = "Alm11"
        Me.Alm11.Size = New System.Drawing.Size(73, 21)
        Me.Alm11.TabIndex = 338
        Me.Alm11.Text = " Normal"
        Me.Alm11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Alm11.Visible = False
        '
        'Alm10
        '
        Me.Alm10.AutoSize = True
        Me.Alm10.BackColor = System.Drawing.Color.Silver
        Me.Alm10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm10.Enabled = False
        Me.Alm10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm10.ForeColor = System.Drawing.Color.Black
        Me.Alm10.Location = New System.Drawing.Point(11, 10)
        Me.Alm10.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm10.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Alm10.Name = "Alm10"
        Me.Alm10.Size = New System.Drawing.Size(75, 21)
        Me.Alm10.TabIndex = 337
        Me.Alm10.Text = "Standby"
        Me.Alm10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Alm10.Visible = False
        '
        'GetFault
        '
        Me.GetFault.BackColor = System.Drawing.Color.Lime
        Me.GetFault.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GetFault.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetFault.ForeColor = System.Drawing.Color.Black
        Me.GetFault.Location = New System.Drawing.Point(583, 4)
        Me.GetFault.Name = "GetFault"
        Me.GetFault.Size = New System.Drawing.Size(147, 30)
        Me.GetFault.TabIndex = 404
        Me.GetFault.Text = "Get Fault Status"
        Me.GetFault.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Alm08)
        Me.Panel3.Controls.Add(Me.Alm07)
        Me.Panel3.Controls.Add(Me.Alm06)
        Me.Panel3.Controls.Add(Me.txtOpTime)
        Me.Panel3.Controls.Add(Me.Alm05)
        Me.Panel3.Controls.Add(Me.Alm04)
        Me.Panel3.Controls.Add(Me.Alm03)
        Me.Panel3.Controls.Add(Me.Alm02)
        Me.Panel3.Controls.Add(Me.Alm01)
        Me.Panel3.Controls.Add(Me.Alm00)
        Me.Panel3.Location = New System.Drawing.Point(713, 49)
        Me.Panel3.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(92, 229)
        Me.Panel3.TabIndex = 403
        '
        'Alm08
        '
        Me.Alm08.AutoSize = True
        Me.Alm08.BackColor = System.Drawing.Color.Silver
        Me.Alm08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm08.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm08.ForeColor = System.Drawing.Color.Black
        Me.Alm08.Location = New System.Drawing.Point(12, 116)
        Me.Alm08.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm08.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Alm08.Name = "Alm08"
        Me.Alm08.Size = New System.Drawing.Size(73, 21)
        Me.Alm08.TabIndex = 475
        Me.Alm08.Text = " Normal"
        Me.Alm08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm07
        '
        Me.Alm07.AutoSize = True
        Me.Alm07.BackColor = System.Drawing.Color.Silver
        Me.Alm07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm07.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm07.ForeColor = System.Drawing.Color.Black
        Me.Alm07.Location = New System.Drawing.Point(12, 137)
        Me.Alm07.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm07.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Alm07.Name = "Alm07"
        Me.Alm07.Size = New System.Drawing.Size(73, 21)
        Me.Alm07.TabIndex = 474
        Me.Alm07.Text = " Normal"
        Me.Alm07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm06
        '
        Me.Alm06.AutoSize = True
        Me.Alm06.BackColor = System.Drawing.Color.Silver
        Me.Alm06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm06.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm06.ForeColor = System.Drawing.Color.Black
        Me.Alm06.Location = New System.Drawing.Point(12, 95)
        Me.Alm06.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm06.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Alm06.Name = "Alm06"
        Me.Alm06.Size = New System.Drawing.Size(73, 21)
        Me.Alm06.TabIndex = 473
        Me.Alm06.Text = " Normal"
        Me.Alm06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtOpTime
        '
        Me.txtOpTime.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOpTime.Location = New System.Drawing.Point(4, 202)
        Me.txtOpTime.Name = "txtOpTime"
        Me.txtOpTime.Size = New System.Drawing.Size(83, 22)
        Me.txtOpTime.TabIndex = 343
        Me.txtOpTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Alm05
        '
        Me.Alm05.AutoSize = True
        Me.Alm05.BackColor = System.Drawing.Color.Silver
        Me.Alm05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm05.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm05.ForeColor = System.Drawing.Color.Black
        Me.Alm05.Location = New System.Drawing.Point(12, 179)
        Me.Alm05.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm05.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Alm05.Name = "Alm05"
        Me.Alm05.Size = New System.Drawing.Size(73, 21)
        Me.Alm05.TabIndex = 342
        Me.Alm05.Text = " Normal"
        Me.Alm05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm04
        '
        Me.Alm04.AutoSize = True
        Me.Alm04.BackColor = System.Drawing.Color.Silver
        Me.Alm04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm04.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm04.ForeColor = System.Drawing.Color.Black
        Me.Alm04.Location = New System.Drawing.Point(12, 53)
        Me.Alm04.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm04.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Alm04.Name = "Alm04"
        Me.Alm04.Size = New System.Drawing.Size(73, 21)
        Me.Alm04.TabIndex = 341
        Me.Alm04.Text = " Normal"
        Me.Alm04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm03
        '
        Me.Alm03.AutoSize = True
        Me.Alm03.BackColor = System.Drawing.Color.Silver
        Me.Alm03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm03.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm03.ForeColor = System.Drawing.Color.Black
        Me.Alm03.Location = New System.Drawing.Point(12, 31)
        Me.Alm03.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm03.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Alm03.Name = "Alm03"
        Me.Alm03.Size = New System.Drawing.Size(73, 21)
        Me.Alm03.TabIndex = 340
        Me.Alm03.Text = " Normal"
        Me.Alm03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm02
        '
        Me.Alm02.AutoSize = True
        Me.Alm02.BackColor = System.Drawing.Color.Silver
        Me.Alm02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm02.ForeColor = System.Drawing.Color.Black
        Me.Alm02.Location = New System.Drawing.Point(12, 158)
        Me.Alm02.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm02.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Alm02.Name = "Alm02"
        Me.Alm02.Size = New System.Drawing.Size(73, 21)
        Me.Alm02.TabIndex = 339
        Me.Alm02.Text = " Normal"
        Me.Alm02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm01
        '
        Me.Alm01.AutoSize = True
        Me.Alm01.BackColor = System.Drawing.Color.Silver
        Me.Alm01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm01.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm01.ForeColor = System.Drawing.Color.Black
        Me.Alm01.Location = New System.Drawing.Point(12, 74)
        Me.Alm01.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm01.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Alm01.Name = "Alm01"
        Me.Alm01.Size = New System.Drawing.Size(73, 21)
        Me.Alm01.TabIndex = 338
        Me.Alm01.Text = " Normal"
        Me.Alm01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm00
        '
        Me.Alm00.AutoSize = True
        Me.Alm00.BackColor = System.Drawing.Color.Silver
        Me.Alm00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm00.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm00.ForeColor = System.Drawing.Color.Black
        Me.Alm00.Location = New System.Drawing.Point(12, 10)
        Me.Alm00.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm00.MinimumSize = New System.Drawing.Size(60, 17)
        Me.Alm00.Name = "Alm00"
        Me.Alm00.Size = New System.Drawing.Size(73, 21)
        Me.Alm00.TabIndex = 337
        Me.Alm00.Text = " Normal"
        Me.Alm00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(469, 371)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 15)
        Me.Label4.TabIndex = 402
        Me.Label4.Text = "Software Version"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(469, 350)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 17)
        Me.Label5.TabIndex = 401
        Me.Label5.Text = "Power Class"
        '
        'Sd_Tx_Dis
        '
        Me.Sd_Tx_Dis.BackColor = System.Drawing.Color.Silver
        Me.Sd_Tx_Dis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sd_Tx_Dis.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_Tx_Dis.ForeColor = System.Drawing.Color.Black
        Me.Sd_Tx_Dis.Location = New System.Drawing.Point(354, 45)
        Me.Sd_Tx_Dis.Name = "Sd_Tx_Dis"
        Me.Sd_Tx_Dis.Size = New System.Drawing.Size(80, 30)
        Me.Sd_Tx_Dis.TabIndex = 454
        Me.Sd_Tx_Dis.Text = "Off"
        Me.Sd_Tx_Dis.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(469, 325)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 17)
        Me.Label9.TabIndex = 397
        Me.Label9.Text = "BUC Address"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtVer)
        Me.Panel2.Controls.Add(Me.txtAddr)
        Me.Panel2.Controls.Add(Me.txtPwCls)
        Me.Panel2.Location = New System.Drawing.Point(584, 315)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(78, 80)
        Me.Panel2.TabIndex = 396
        '
        'txtVer
        '
        Me.txtVer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVer.Location = New System.Drawing.Point(13, 53)
        Me.txtVer.Name = "txtVer"
        Me.txtVer.Size = New System.Drawing.Size(53, 24)
        Me.txtVer.TabIndex = 315
        Me.txtVer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddr
        '
        Me.txtAddr.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddr.Location = New System.Drawing.Point(13, 5)
        Me.txtAddr.Name = "txtAddr"
    End Sub

End Class

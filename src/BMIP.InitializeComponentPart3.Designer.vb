Partial Class BMIP
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtAddr
        '
        Me.txtAddr.Size = New System.Drawing.Size(53, 24)
        Me.txtAddr.TabIndex = 310
        Me.txtAddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPwCls
        '
        Me.txtPwCls.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPwCls.Location = New System.Drawing.Point(13, 29)
        Me.txtPwCls.Name = "txtPwCls"
        Me.txtPwCls.Size = New System.Drawing.Size(53, 24)
        Me.txtPwCls.TabIndex = 309
        Me.txtPwCls.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sd_Tx_En
        '
        Me.Sd_Tx_En.BackColor = System.Drawing.Color.Silver
        Me.Sd_Tx_En.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sd_Tx_En.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_Tx_En.ForeColor = System.Drawing.Color.Black
        Me.Sd_Tx_En.Location = New System.Drawing.Point(274, 45)
        Me.Sd_Tx_En.Name = "Sd_Tx_En"
        Me.Sd_Tx_En.Size = New System.Drawing.Size(80, 30)
        Me.Sd_Tx_En.TabIndex = 453
        Me.Sd_Tx_En.Text = "On"
        Me.Sd_Tx_En.UseVisualStyleBackColor = False
        '
        'GetProdID
        '
        Me.GetProdID.BackColor = System.Drawing.Color.Lime
        Me.GetProdID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GetProdID.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetProdID.ForeColor = System.Drawing.Color.Black
        Me.GetProdID.Location = New System.Drawing.Point(581, 284)
        Me.GetProdID.Name = "GetProdID"
        Me.GetProdID.Size = New System.Drawing.Size(149, 30)
        Me.GetProdID.TabIndex = 395
        Me.GetProdID.Text = "Get Product Info"
        Me.GetProdID.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(454, 287)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 20)
        Me.Label3.TabIndex = 394
        Me.Label3.Text = "Product Info"
        '
        'GetAllStatus
        '
        Me.GetAllStatus.BackColor = System.Drawing.Color.Lime
        Me.GetAllStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GetAllStatus.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetAllStatus.ForeColor = System.Drawing.Color.Black
        Me.GetAllStatus.Location = New System.Drawing.Point(164, 4)
        Me.GetAllStatus.Name = "GetAllStatus"
        Me.GetAllStatus.Size = New System.Drawing.Size(101, 30)
        Me.GetAllStatus.TabIndex = 393
        Me.GetAllStatus.Text = "Get Status"
        Me.GetAllStatus.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtGOffsel)
        Me.Panel1.Controls.Add(Me.txtGBand)
        Me.Panel1.Controls.Add(Me.txtGEmute)
        Me.Panel1.Controls.Add(Me.txtTMP)
        Me.Panel1.Controls.Add(Me.txtPW)
        Me.Panel1.Controls.Add(Me.txtGPST)
        Me.Panel1.Controls.Add(Me.txtGATT)
        Me.Panel1.Location = New System.Drawing.Point(166, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(98, 259)
        Me.Panel1.TabIndex = 392
        '
        'txtGOffsel
        '
        Me.txtGOffsel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGOffsel.Location = New System.Drawing.Point(13, 225)
        Me.txtGOffsel.Name = "txtGOffsel"
        Me.txtGOffsel.Size = New System.Drawing.Size(70, 24)
        Me.txtGOffsel.TabIndex = 318
        Me.txtGOffsel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGBand
        '
        Me.txtGBand.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGBand.Location = New System.Drawing.Point(13, 139)
        Me.txtGBand.Name = "txtGBand"
        Me.txtGBand.Size = New System.Drawing.Size(70, 24)
        Me.txtGBand.TabIndex = 465
        Me.txtGBand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGEmute
        '
        Me.txtGEmute.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGEmute.Location = New System.Drawing.Point(13, 181)
        Me.txtGEmute.Name = "txtGEmute"
        Me.txtGEmute.Size = New System.Drawing.Size(70, 24)
        Me.txtGEmute.TabIndex = 317
        Me.txtGEmute.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTMP
        '
        Me.txtTMP.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTMP.Location = New System.Drawing.Point(13, 71)
        Me.txtTMP.Name = "txtTMP"
        Me.txtTMP.Size = New System.Drawing.Size(70, 24)
        Me.txtTMP.TabIndex = 314
        Me.txtTMP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPW
        '
        Me.txtPW.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPW.Location = New System.Drawing.Point(13, 42)
        Me.txtPW.Name = "txtPW"
        Me.txtPW.Size = New System.Drawing.Size(70, 24)
        Me.txtPW.TabIndex = 313
        Me.txtPW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGPST
        '
        Me.txtGPST.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGPST.Location = New System.Drawing.Point(13, 13)
        Me.txtGPST.Name = "txtGPST"
        Me.txtGPST.Size = New System.Drawing.Size(70, 24)
        Me.txtGPST.TabIndex = 310
        Me.txtGPST.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGATT
        '
        Me.txtGATT.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGATT.Location = New System.Drawing.Point(13, 100)
        Me.txtGATT.Name = "txtGATT"
        Me.txtGATT.Size = New System.Drawing.Size(70, 24)
        Me.txtGATT.TabIndex = 309
        Me.txtGATT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbSatt
        '
        Me.cmbSatt.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSatt.FormattingEnabled = True
        Me.cmbSatt.Items.AddRange(New Object() {"0.0", "0.5", "1.0", "1.5", "2.0", "2.5", "3.0", "3.5", "4.0", "4.5", "5.0", "5.5", "6.0", "6.5", "7.0", "7.5", "8.0", "8.5", "9.0", "9.5", "10.0", "10.5", "11.0", "11.5", "12.0", "12.5", "13.0", "13.5", "14.0", "14.5", "15.0", "15.5", "16.0", "16.5", "17.0", "17.5", "18.0", "18.5", "19.0", "19.5", "20.0", "20.5", "21.0", "21.5", "22.0", "22.5", "23.0", "23.5", "24.0", "24.5", "25.0", "25.5", "26.0", "26.5", "27.0", "27.5", "28.0", "28.5", "29.0", "29.5", "30.0", "30.5", "31.0", "31.5"})
        Me.cmbSatt.Location = New System.Drawing.Point(299, 138)
        Me.cmbSatt.Name = "cmbSatt"
        Me.cmbSatt.Size = New System.Drawing.Size(70, 24)
        Me.cmbSatt.TabIndex = 391
        '
        'Sd_ExtPS_Short
        '
        Me.Sd_ExtPS_Short.BackColor = System.Drawing.Color.Silver
        Me.Sd_ExtPS_Short.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sd_ExtPS_Short.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_ExtPS_Short.ForeColor = System.Drawing.Color.Black
        Me.Sd_ExtPS_Short.Location = New System.Drawing.Point(353, 258)
        Me.Sd_ExtPS_Short.Name = "Sd_ExtPS_Short"
        Me.Sd_ExtPS_Short.Size = New System.Drawing.Size(80, 30)
        Me.Sd_ExtPS_Short.TabIndex = 390
        Me.Sd_ExtPS_Short.Text = "Short"
        Me.Sd_ExtPS_Short.UseVisualStyleBackColor = False
        '
        'Sd_ExtPS_Open
        '
        Me.Sd_ExtPS_Open.BackColor = System.Drawing.Color.Silver
        Me.Sd_ExtPS_Open.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sd_ExtPS_Open.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_ExtPS_Open.ForeColor = System.Drawing.Color.Black
        Me.Sd_ExtPS_Open.Location = New System.Drawing.Point(273, 258)
        Me.Sd_ExtPS_Open.Name = "Sd_ExtPS_Open"
        Me.Sd_ExtPS_Open.Size = New System.Drawing.Size(80, 30)
        Me.Sd_ExtPS_Open.TabIndex = 389
        Me.Sd_ExtPS_Open.Text = "Open"
        Me.Sd_ExtPS_Open.UseVisualStyleBackColor = False
        '
        'Sd_ExtPS_Dis
        '
        Me.Sd_ExtPS_Dis.BackColor = System.Drawing.Color.Silver
        Me.Sd_ExtPS_Dis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sd_ExtPS_Dis.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_ExtPS_Dis.ForeColor = System.Drawing.Color.Black
        Me.Sd_ExtPS_Dis.Location = New System.Drawing.Point(353, 215)
        Me.Sd_ExtPS_Dis.Name = "Sd_ExtPS_Dis"
        Me.Sd_ExtPS_Dis.Size = New System.Drawing.Size(80, 30)
        Me.Sd_ExtPS_Dis.TabIndex = 388
        Me.Sd_ExtPS_Dis.Text = "Disable"
        Me.Sd_ExtPS_Dis.UseVisualStyleBackColor = False
        '
        'Sd_ExtPS_En
        '
        Me.Sd_ExtPS_En.BackColor = System.Drawing.Color.Silver
        Me.Sd_ExtPS_En.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sd_ExtPS_En.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_ExtPS_En.ForeColor = System.Drawing.Color.Black
        Me.Sd_ExtPS_En.Location = New System.Drawing.Point(273, 215)
        Me.Sd_ExtPS_En.Name = "Sd_ExtPS_En"
        Me.Sd_ExtPS_En.Size = New System.Drawing.Size(80, 30)
        Me.Sd_ExtPS_En.TabIndex = 387
        Me.Sd_ExtPS_En.Text = "Enable"
        Me.Sd_ExtPS_En.UseVisualStyleBackColor = False
        '
        'Sd_LED_Dis
        '
        Me.Sd_LED_Dis.BackColor = System.Drawing.Color.Silver
        Me.Sd_LED_Dis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sd_LED_Dis.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_LED_Dis.ForeColor = System.Drawing.Color.Black
        Me.Sd_LED_Dis.Location = New System.Drawing.Point(365, 351)
        Me.Sd_LED_Dis.Name = "Sd_LED_Dis"
        Me.Sd_LED_Dis.Size = New System.Drawing.Size(80, 30)
        Me.Sd_LED_Dis.TabIndex = 386
        Me.Sd_LED_Dis.Text = "Disable"
        Me.Sd_LED_Dis.UseVisualStyleBackColor = False
        Me.Sd_LED_Dis.Visible = False
        '
        'Sd_Pll_Ext
        '
        Me.Sd_Pll_Ext.BackColor = System.Drawing.Color.Silver
        Me.Sd_Pll_Ext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sd_Pll_Ext.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_Pll_Ext.ForeColor = System.Drawing.Color.Black
        Me.Sd_Pll_Ext.Location = New System.Drawing.Point(365, 317)
        Me.Sd_Pll_Ext.Name = "Sd_Pll_Ext"
        Me.Sd_Pll_Ext.Size = New System.Drawing.Size(80, 30)
        Me.Sd_Pll_Ext.TabIndex = 385
        Me.Sd_Pll_Ext.Text = "External"
        Me.Sd_Pll_Ext.UseVisualStyleBackColor = True
        Me.Sd_Pll_Ext.Visible = False
        '
        'Sd_Pll_Int
        '
        Me.Sd_Pll_Int.BackColor = System.Drawing.Color.Silver
        Me.Sd_Pll_Int.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sd_Pll_Int.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_Pll_Int.ForeColor = System.Drawing.Color.Black
        Me.Sd_Pll_Int.Location = New System.Drawing.Point(285, 317)
        Me.Sd_Pll_Int.Name = "Sd_Pll_Int"
        Me.Sd_Pll_Int.Size = New System.Drawing.Size(80, 30)
        Me.Sd_Pll_Int.TabIndex = 384
        Me.Sd_Pll_Int.Text = "Internal"
        Me.Sd_Pll_Int.UseVisualStyleBackColor = False
        Me.Sd_Pll_Int.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(36, 256)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(133, 51)
        Me.Label47.TabIndex = 342
        Me.Label47.Text = """TX ON"" in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Transmit On/Off " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(37, 219)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(133, 34)
        Me.Label34.TabIndex = 341
        Me.Label34.Text = "Transmit On/Off " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(9, 358)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 17)
        Me.Label35.TabIndex = 340
        Me.Label35.Text = "LED Indicate"
        Me.Label35.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(9, 325)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(117, 17)
        Me.Label44.TabIndex = 339
        Me.Label44.Text = "PLL Reference"
        Me.Label44.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(468, 230)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(140, 17)
        Me.Label37.TabIndex = 320
        Me.Label37.Text = "Fan Lifetime alarm"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(468, 83)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(194, 17)
        Me.Label30.TabIndex = 314
        Me.Label30.Text = "Over power for HPA input"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(468, 209)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(139, 17)
        Me.Label31.TabIndex = 313
        Me.Label31.Text = "Fan rotation alarm"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(468, 125)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(164, 17)
        Me.Label32.TabIndex = 312
        Me.Label32.Text = "L.O. PLL out-of-Lock"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(454, 7)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(124, 20)
        Me.Label33.TabIndex = 311
        Me.Label33.Text = "Fault Status"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(271, 142)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(27, 17)
        Me.Label27.TabIndex = 309
        Me.Label27.Text = "dB"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(271, 84)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(39, 17)
        Me.Label26.TabIndex = 307
        Me.Label26.Text = "dBm"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(271, 113)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(47, 17)
        Me.Label24.TabIndex = 303
        Me.Label24.Text = "deg.C"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(8, 144)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(125, 17)
        Me.Label23.TabIndex = 301
        Me.Label23.Text = "Step Attenuator"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(8, 86)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(108, 17)
        Me.Label22.TabIndex = 299
        Me.Label22.Text = "Output Power"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(8, 114)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(139, 17)
        Me.Label21.TabIndex = 298
        Me.Label21.Text = "Temperature(Max)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 20)
        Me.Label1.TabIndex = 296
        Me.Label1.Text = "BUC Status"
        '
        'Sd_Att_Set
        '
        Me.Sd_Att_Set.BackColor = System.Drawing.Color.Orange
        Me.Sd_Att_Set.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sd_Att_Set.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_Att_Set.ForeColor = System.Drawing.Color.Black
        Me.Sd_Att_Set.Location = New System.Drawing.Point(373, 137)
        Me.Sd_Att_Set.Name = "Sd_Att_Set"
        Me.Sd_Att_Set.Size = New System.Drawing.Size(57, 24)
        Me.Sd_Att_Set.TabIndex = 288
        Me.Sd_Att_Set.Text = "SET"
        Me.Sd_Att_Set.UseVisualStyleBackColor = False
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label289.ForeColor = System.Drawing.Color.Black
        Me.Label289.Location = New System.Drawing.Point(18, 220)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(26, 60)
        Me.Label289.TabIndex = 461
        Me.Label289.Text = "|－" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "|－"
        '
        'btn_GetFanStat
        '
        Me.btn_GetFanStat.BackColor = System.Drawing.Color.Lime
        Me.btn_GetFanStat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_GetFanStat.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_GetFanStat.ForeColor = System.Drawing.Color.Black
        Me.btn_GetFanStat.Location = New System.Drawing.Point(521, 3)
        Me.btn_GetFanStat.Name = "btn_GetFanStat"
        Me.btn_GetFanStat.Size = New System.Drawing.Size(135, 30)
        Me.btn_GetFanStat.TabIndex = 254
        Me.btn_GetFanStat.Text = "Get FAN Status"
        Me.btn_GetFanStat.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox2.Controls.Add(Me.btnRepeat2)
        Me.GroupBox2.Controls.Add(Me.Label200)
        Me.GroupBox2.Controls.Add(Me.Label199)
        Me.GroupBox2.Controls.Add(Me.Label74)
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.txtTMP4)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.Alm36)
        Me.GroupBox2.Controls.Add(Me.Label66)
        Me.GroupBox2.Controls.Add(Me.Label67)
        Me.GroupBox2.Controls.Add(Me.Label68)
        Me.GroupBox2.Controls.Add(Me.Label69)
        Me.GroupBox2.Controls.Add(Me.Label70)
        Me.GroupBox2.Controls.Add(Me.Label71)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.GetAlarm)
        Me.GroupBox2.Controls.Add(Me.Panel6)
        Me.GroupBox2.Controls.Add(Me.L_IDSMON4)
        Me.GroupBox2.Controls.Add(Me.L_IDSMON3)
        Me.GroupBox2.Controls.Add(Me.L_IDSUNIT4)
        Me.GroupBox2.Controls.Add(Me.L_IDSUNIT3)
        Me.GroupBox2.Controls.Add(Me.L_IDSMON2)
        Me.GroupBox2.Controls.Add(Me.L_IDSMON1)
        Me.GroupBox2.Controls.Add(Me.L_IDSUNIT2)
        Me.GroupBox2.Controls.Add(Me.L_IDSUNIT1)
        Me.GroupBox2.Controls.Add(Me.GetAlmLog)
        Me.GroupBox2.Controls.Add(Me.txtGPST1)
        Me.GroupBox2.Controls.Add(Me.btnGetPowSt)
        Me.GroupBox2.Controls.Add(Me.Label128)
        Me.GroupBox2.Controls.Add(Me.Label129)
        Me.GroupBox2.Controls.Add(Me.Label127)
        Me.GroupBox2.Controls.Add(Me.Label126)
        Me.GroupBox2.Controls.Add(Me.Label125)
        Me.GroupBox2.Controls.Add(Me.Label124)
        Me.GroupBox2.Controls.Add(Me.Label123)
        Me.GroupBox2.Controls.Add(Me.Label121)
        Me.GroupBox2.Controls.Add(Me.Label120)
        Me.GroupBox2.Controls.Add(Me.Label119)
        Me.GroupBox2.Controls.Add(Me.Label118)
        Me.GroupBox2.Controls.Add(Me.Label116)
        Me.GroupBox2.Controls.Add(Me.Label103)
        Me.GroupBox2.Controls.Add(Me.Label96)
        Me.GroupBox2.Controls.Add(Me.txtGPST3)
        Me.GroupBox2.Controls.Add(Me.txtGPST2)
        Me.GroupBox2.Controls.Add(Me.viewCtrlMode)
        Me.GroupBox2.Controls.Add(Me.txtDuty)
        Me.GroupBox2.Controls.Add(Me.txtOpTime2)
        Me.GroupBox2.Controls.Add(Me.Alm25)
        Me.GroupBox2.Controls.Add(Me.Label111)
        Me.GroupBox2.Controls.Add(Me.Label112)
        Me.GroupBox2.Controls.Add(Me.Label113)
        Me.GroupBox2.Controls.Add(Me.Label110)
        Me.GroupBox2.Controls.Add(Me.Label104)
        Me.GroupBox2.Controls.Add(Me.Label105)
        Me.GroupBox2.Controls.Add(Me.Label106)
        Me.GroupBox2.Controls.Add(Me.Label107)
        Me.GroupBox2.Controls.Add(Me.Label108)
        Me.GroupBox2.Controls.Add(Me.Panel8)
        Me.GroupBox2.Controls.Add(Me.btnGMon)
        Me.GroupBox2.Controls.Add(Me.btn_GetFanStat)
        Me.GroupBox2.Controls.Add(Me.Label109)
        Me.GroupBox2.Controls.Add(Me.Label97)
        Me.GroupBox2.Controls.Add(Me.Label98)
        Me.GroupBox2.Controls.Add(Me.Label99)
        Me.GroupBox2.Controls.Add(Me.Label100)
        Me.GroupBox2.Controls.Add(Me.Label101)
        Me.GroupBox2.Controls.Add(Me.Label102)
        Me.GroupBox2.Controls.Add(Me.btnRlutch2)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.Label72)
        Me.GroupBox2.Controls.Add(Me.Panel5)
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(2, 27)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1005, 400)
        Me.GroupBox2.TabIndex = 330
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'btnRepeat2
        '
        Me.btnRepeat2.BackColor = System.Drawing.Color.Lime
        Me.btnRepeat2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRepeat2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRepeat2.ForeColor = System.Drawing.Color.Black
        Me.btnRepeat2.Location = New System.Drawing.Point(806, 180)
        Me.btnRepeat2.Name = "btnRepeat2"
        Me.btnRepeat2.Size = New System.Drawing.Size(181, 98)
        Me.btnRepeat2.TabIndex = 450
        Me.btnRepeat2.Text = "Get All Status"
        Me.btnRepeat2.UseVisualStyleBackColor = False
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Enabled = False
        Me.Label200.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.Black
        Me.Label200.Location = New System.Drawing.Point(11, 368)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(78, 17)
        Me.Label200.TabIndex = 501
        Me.Label200.Text = "Current 4"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Enabled = False
        Me.Label199.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.Black
        Me.Label199.Location = New System.Drawing.Point(11, 350)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(78, 17)
        Me.Label199.TabIndex = 500
        Me.Label199.Text = "Current 3"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(11, 332)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(78, 17)
        Me.Label74.TabIndex = 491
        Me.Label74.Text = "Current 2"
        Me.Label74.Visible = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(11, 291)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(201, 17)
        Me.Label73.TabIndex = 490
        Me.Label73.Text = "Over current alarm of HPA"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(3, 273)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(180, 17)
        Me.Label38.TabIndex = 489
        Me.Label38.Text = "Summary current alarm "
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(11, 105)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(194, 17)
        Me.Label57.TabIndex = 486
        Me.Label57.Text = "Over power for HPA input"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(2, 234)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(246, 17)
        Me.Label56.TabIndex = 485
        Me.Label56.Text = "Out of voltage of DC power input"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(10, 213)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(256, 17)
        Me.Label52.TabIndex = 427
        Me.Label52.Text = "Over temperature of TEMP3(M&&C)"
        '
        'txtTMP4
        '
        Me.txtTMP4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTMP4.Location = New System.Drawing.Point(845, 372)
        Me.txtTMP4.Name = "txtTMP4"
        Me.txtTMP4.Size = New System.Drawing.Size(50, 24)
        Me.txtTMP4.TabIndex = 314
        Me.txtTMP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTMP4.Visible = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(10, 195)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(254, 17)
        Me.Label53.TabIndex = 426
        Me.Label53.Text = "Over temperature of TEMP2(HPA)"
        '
        'Alm36
        '
        Me.Alm36.AutoSize = True
        Me.Alm36.BackColor = System.Drawing.Color.Silver
        Me.Alm36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm36.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm36.ForeColor = System.Drawing.Color.Black
        Me.Alm36.Location = New System.Drawing.Point(560, 295)
        Me.Alm36.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm36.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm36.Name = "Alm36"
        Me.Alm36.Size = New System.Drawing.Size(73, 21)
        Me.Alm36.TabIndex = 343
        Me.Alm36.Text = " Normal"
        Me.Alm36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Alm36.Visible = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(11, 140)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(140, 17)
        Me.Label66.TabIndex = 420
        Me.Label66.Text = "Fan Lifetime alarm"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(12, 90)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(314, 17)
        Me.Label67.TabIndex = 419
        Me.Label67.Text = "Voltage alarm for internal negative voltage"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(10, 177)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(242, 17)
        Me.Label68.TabIndex = 418
        Me.Label68.Text = "Over temperature of TEMP1(PS)"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(11, 122)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(139, 17)
        Me.Label69.TabIndex = 417
        Me.Label69.Text = "Fan rotation alarm"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(11, 72)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(164, 17)
        Me.Label70.TabIndex = 416
        Me.Label70.Text = "L.O. PLL out-of-Lock"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(2, 54)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(116, 17)
        Me.Label71.TabIndex = 415
        Me.Label71.Text = "Summary alarm"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(2, 159)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(209, 17)
        Me.Label39.TabIndex = 329
        Me.Label39.Text = "Summary temperature alarm"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(10, 252)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(291, 17)
        Me.Label40.TabIndex = 328
        Me.Label40.Text = "Voltage alarm of CH1 – DC power input"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(561, 295)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(79, 17)
        Me.Label41.TabIndex = 327
        Me.Label41.Text = "PA VSWR"
        Me.Label41.Visible = False
        '
        'GetAlarm
        '
        Me.GetAlarm.BackColor = System.Drawing.Color.Lime
        Me.GetAlarm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GetAlarm.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GetAlarm.ForeColor = System.Drawing.Color.Black
        Me.GetAlarm.Location = New System.Drawing.Point(261, 3)
        Me.GetAlarm.Name = "GetAlarm"
        Me.GetAlarm.Size = New System.Drawing.Size(137, 30)
        Me.GetAlarm.TabIndex = 488
        Me.GetAlarm.Text = "Get Alarm"
        Me.GetAlarm.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Alm3H)
        Me.Panel6.Controls.Add(Me.Alm3G)
        Me.Panel6.Controls.Add(Me.Alm3F)
        Me.Panel6.Controls.Add(Me.Alm3E)
        Me.Panel6.Controls.Add(Me.Alm3D)
        Me.Panel6.Controls.Add(Me.Alm3C)
        Me.Panel6.Controls.Add(Me.Alm3B)
        Me.Panel6.Controls.Add(Me.Alm3A)
        Me.Panel6.Controls.Add(Me.Alm39)
        Me.Panel6.Controls.Add(Me.Alm38)
        Me.Panel6.Controls.Add(Me.Alm37)
        Me.Panel6.Controls.Add(Me.Alm35)
        Me.Panel6.Controls.Add(Me.Alm34)
        Me.Panel6.Controls.Add(Me.Alm32)
        Me.Panel6.Controls.Add(Me.Alm33)
        Me.Panel6.Controls.Add(Me.Alm31)
        Me.Panel6.Controls.Add(Me.Alm30)
        Me.Panel6.Location = New System.Drawing.Point(262, 37)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(136, 286)
        Me.Panel6.TabIndex = 421
        '
        'Alm3H
        '
        Me.Alm3H.AutoSize = True
        Me.Alm3H.BackColor = System.Drawing.Color.Silver
        Me.Alm3H.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm3H.Enabled = False
        Me.Alm3H.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm3H.ForeColor = System.Drawing.Color.Black
        Me.Alm3H.Location = New System.Drawing.Point(73, 327)
        Me.Alm3H.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm3H.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm3H.Name = "Alm3H"
        Me.Alm3H.Size = New System.Drawing.Size(73, 21)
        Me.Alm3H.TabIndex = 354
        Me.Alm3H.Text = " Normal"
        Me.Alm3H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm3G
        '
        Me.Alm3G.AutoSize = True
        Me.Alm3G.BackColor = System.Drawing.Color.Silver
        Me.Alm3G.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm3G.Enabled = False
        Me.Alm3G.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm3G.ForeColor = System.Drawing.Color.Black
        Me.Alm3G.Location = New System.Drawing.Point(73, 309)
        Me.Alm3G.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm3G.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm3G.Name = "Alm3G"
        Me.Alm3G.Size = New System.Drawing.Size(73, 21)
        Me.Alm3G.TabIndex = 353
        Me.Alm3G.Text = " Normal"
        Me.Alm3G.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm3F
        '
        Me.Alm3F.AutoSize = True
        Me.Alm3F.BackColor = System.Drawing.Color.Silver
        Me.Alm3F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm3F.Enabled = False
        Me.Alm3F.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm3F.ForeColor = System.Drawing.Color.Black
        Me.Alm3F.Location = New System.Drawing.Point(73, 291)
        Me.Alm3F.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm3F.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm3F.Name = "Alm3F"
        Me.Alm3F.Size = New System.Drawing.Size(73, 21)
        Me.Alm3F.TabIndex = 352
        Me.Alm3F.Text = " Normal"
        Me.Alm3F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Alm3F.Visible = False
        '
        'Alm3E
        '
        Me.Alm3E.AutoSize = True
        Me.Alm3E.BackColor = System.Drawing.Color.Silver
        Me.Alm3E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm3E.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm3E.ForeColor = System.Drawing.Color.Black
        Me.Alm3E.Location = New System.Drawing.Point(73, 254)
        Me.Alm3E.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm3E.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm3E.Name = "Alm3E"
        Me.Alm3E.Size = New System.Drawing.Size(73, 21)
        Me.Alm3E.TabIndex = 351
        Me.Alm3E.Text = " Normal"
        Me.Alm3E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm3D
        '
        Me.Alm3D.AutoSize = True
        Me.Alm3D.BackColor = System.Drawing.Color.Silver
        Me.Alm3D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm3D.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm3D.ForeColor = System.Drawing.Color.Black
        Me.Alm3D.Location = New System.Drawing.Point(12, 236)
        Me.Alm3D.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm3D.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm3D.Name = "Alm3D"
        Me.Alm3D.Size = New System.Drawing.Size(73, 21)
        Me.Alm3D.TabIndex = 350
        Me.Alm3D.Text = " Normal"
        Me.Alm3D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm3C
        '
        Me.Alm3C.AutoSize = True
        Me.Alm3C.BackColor = System.Drawing.Color.Silver
        Me.Alm3C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm3C.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm3C.ForeColor = System.Drawing.Color.Black
        Me.Alm3C.Location = New System.Drawing.Point(73, 215)
        Me.Alm3C.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm3C.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm3C.Name = "Alm3C"
        Me.Alm3C.Size = New System.Drawing.Size(73, 21)
        Me.Alm3C.TabIndex = 349
        Me.Alm3C.Text = " Normal"
        Me.Alm3C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm3B
        '
        Me.Alm3B.AutoSize = True
        Me.Alm3B.BackColor = System.Drawing.Color.Silver
        Me.Alm3B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm3B.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm3B.ForeColor = System.Drawing.Color.Black
        Me.Alm3B.Location = New System.Drawing.Point(12, 197)
        Me.Alm3B.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm3B.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm3B.Name = "Alm3B"
        Me.Alm3B.Size = New System.Drawing.Size(73, 21)
        Me.Alm3B.TabIndex = 348
        Me.Alm3B.Text = " Normal"
        Me.Alm3B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm3A
        '
        Me.Alm3A.AutoSize = True
        Me.Alm3A.BackColor = System.Drawing.Color.Silver
        Me.Alm3A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm3A.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm3A.ForeColor = System.Drawing.Color.Black
        Me.Alm3A.Location = New System.Drawing.Point(73, 176)
        Me.Alm3A.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm3A.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm3A.Name = "Alm3A"
        Me.Alm3A.Size = New System.Drawing.Size(73, 21)
        Me.Alm3A.TabIndex = 347
        Me.Alm3A.Text = " Normal"
        Me.Alm3A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm39
        '
        Me.Alm39.AutoSize = True
        Me.Alm39.BackColor = System.Drawing.Color.Silver
        Me.Alm39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm39.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm39.ForeColor = System.Drawing.Color.Black
        Me.Alm39.Location = New System.Drawing.Point(73, 158)
        Me.Alm39.Margin = New System.Windows.Forms.Padding(3)
        Me.Alm39.MinimumSize = New System.Drawing.Size(58, 17)
        Me.Alm39.Name = "Alm39"
        Me.Alm39.Size = New System.Drawing.Size(73, 21)
        Me.Alm39.TabIndex = 346
        Me.Alm39.Text = " Normal"
        Me.Alm39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alm38
        '
        Me.Alm38.AutoSize = True
        Me.Alm38.BackColor = System.Drawing.Color.Silver
        Me.Alm38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Alm38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Alm38.ForeColor = System.Drawing.Color.Black
        Me.Alm38.Location = New System.Drawing.Point(73, 140)
        Me.Alm38.Margin = New System.Windows.Forms.Padding(3)

    End Sub

End Class

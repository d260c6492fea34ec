Partial Class BMIP
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.GroupBox3.Controls.Add(Me.Label167)
        Me.GroupBox3.Controls.Add(Me.Label168)
        Me.GroupBox3.Controls.Add(Me.Label132)
        Me.GroupBox3.Controls.Add(Me.btn_VVA_CMP)
        Me.GroupBox3.Controls.Add(Me.Label133)
        Me.GroupBox3.Controls.Add(Me.btn_sVVA_CMP)
        Me.GroupBox3.Controls.Add(Me.txtVVA01)
        Me.GroupBox3.Controls.Add(Me.cmbVVA1)
        Me.GroupBox3.Controls.Add(Me.Label153)
        Me.GroupBox3.Controls.Add(Me.Label160)
        Me.GroupBox3.Controls.Add(Me.Ptbl11)
        Me.GroupBox3.Controls.Add(Me.Ptbl10)
        Me.GroupBox3.Controls.Add(Me.Ptbl12)
        Me.GroupBox3.Controls.Add(Me.btnGPTbl)
        Me.GroupBox3.Controls.Add(Me.Label157)
        Me.GroupBox3.Controls.Add(Me.Ptbl01)
        Me.GroupBox3.Controls.Add(Me.Ptbl00)
        Me.GroupBox3.Controls.Add(Me.Ptbl02)
        Me.GroupBox3.Controls.Add(Me.Label154)
        Me.GroupBox3.Controls.Add(Me.btnsGPTbl)
        Me.GroupBox3.Controls.Add(Me.Label155)
        Me.GroupBox3.Controls.Add(Me.Label156)
        Me.GroupBox3.Controls.Add(Me.Label150)
        Me.GroupBox3.Controls.Add(Me.btn_FTable)
        Me.GroupBox3.Controls.Add(Me.btn_sFTable)
        Me.GroupBox3.Controls.Add(Me.txtDet22)
        Me.GroupBox3.Controls.Add(Me.txtDet21)
        Me.GroupBox3.Controls.Add(Me.Label142)
        Me.GroupBox3.Controls.Add(Me.Label143)
        Me.GroupBox3.Controls.Add(Me.txtDet12)
        Me.GroupBox3.Controls.Add(Me.txtDet11)
        Me.GroupBox3.Controls.Add(Me.btn_Pmon_CMP)
        Me.GroupBox3.Controls.Add(Me.Label146)
        Me.GroupBox3.Controls.Add(Me.Ttbl1)
        Me.GroupBox3.Controls.Add(Me.Ttbl0)
        Me.GroupBox3.Controls.Add(Me.txtFrq)
        Me.GroupBox3.Controls.Add(Me.Ttbl2)
        Me.GroupBox3.Controls.Add(Me.txtTEMP2)
        Me.GroupBox3.Controls.Add(Me.txtTEMP1)
        Me.GroupBox3.Controls.Add(Me.cmbFrq)
        Me.GroupBox3.Controls.Add(Me.Label136)
        Me.GroupBox3.Controls.Add(Me.Label137)
        Me.GroupBox3.Controls.Add(Me.Label138)
        Me.GroupBox3.Controls.Add(Me.Label147)
        Me.GroupBox3.Controls.Add(Me.Label148)
        Me.GroupBox3.Controls.Add(Me.Label151)
        Me.GroupBox3.Controls.Add(Me.Label152)
        Me.GroupBox3.Controls.Add(Me.Label158)
        Me.GroupBox3.Controls.Add(Me.Label159)
        Me.GroupBox3.Controls.Add(Me.Label161)
        Me.GroupBox3.Controls.Add(Me.Label61)
        Me.GroupBox3.Controls.Add(Me.Label60)
        Me.GroupBox3.Controls.Add(Me.Label163)
        Me.GroupBox3.Controls.Add(Me.Label164)
        Me.GroupBox3.Controls.Add(Me.Label165)
        Me.GroupBox3.Controls.Add(Me.btn_TMP_CMP)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(2, 28)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1005, 400)
        Me.GroupBox3.TabIndex = 466
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Visible = False
        '
        'txtVARCAPc
        '
        Me.txtVARCAPc.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVARCAPc.Location = New System.Drawing.Point(406, 173)
        Me.txtVARCAPc.Name = "txtVARCAPc"
        Me.txtVARCAPc.ReadOnly = True
        Me.txtVARCAPc.Size = New System.Drawing.Size(65, 24)
        Me.txtVARCAPc.TabIndex = 696
        Me.txtVARCAPc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label385.ForeColor = System.Drawing.Color.Black
        Me.Label385.Location = New System.Drawing.Point(473, 176)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(25, 17)
        Me.Label385.TabIndex = 695
        Me.Label385.Text = "pF"
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label384.ForeColor = System.Drawing.Color.Black
        Me.Label384.Location = New System.Drawing.Point(358, 155)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(47, 17)
        Me.Label384.TabIndex = 694
        Me.Label384.Text = "State"
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label383.ForeColor = System.Drawing.Color.Black
        Me.Label383.Location = New System.Drawing.Point(358, 175)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(27, 17)
        Me.Label383.TabIndex = 693
        Me.Label383.Text = "Cs"
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Enabled = False
        Me.Label380.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label380.ForeColor = System.Drawing.Color.Black
        Me.Label380.Location = New System.Drawing.Point(216, 102)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(44, 17)
        Me.Label380.TabIndex = 691
        Me.Label380.Text = "degC"
        '
        'txtTEMP4
        '
        Me.txtTEMP4.Enabled = False
        Me.txtTEMP4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTEMP4.Location = New System.Drawing.Point(139, 99)
        Me.txtTEMP4.Name = "txtTEMP4"
        Me.txtTEMP4.Size = New System.Drawing.Size(70, 24)
        Me.txtTEMP4.TabIndex = 690
        Me.txtTEMP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Enabled = False
        Me.Label381.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label381.ForeColor = System.Drawing.Color.Black
        Me.Label381.Location = New System.Drawing.Point(83, 102)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(69, 17)
        Me.Label381.TabIndex = 689
        Me.Label381.Text = "TEMP-4"
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.Black
        Me.Label366.Location = New System.Drawing.Point(91, 178)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(48, 17)
        Me.Label366.TabIndex = 687
        Me.Label366.Text = "EQ-4"
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label365.ForeColor = System.Drawing.Color.Black
        Me.Label365.Location = New System.Drawing.Point(198, 179)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(62, 17)
        Me.Label365.TabIndex = 686
        Me.Label365.Text = "0-4095"
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label364.ForeColor = System.Drawing.Color.Black
        Me.Label364.Location = New System.Drawing.Point(91, 158)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(48, 17)
        Me.Label364.TabIndex = 685
        Me.Label364.Text = "EQ-3"
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label363.ForeColor = System.Drawing.Color.Black
        Me.Label363.Location = New System.Drawing.Point(198, 158)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(62, 17)
        Me.Label363.TabIndex = 684
        Me.Label363.Text = "0-4095"
        '
        'btn_sEQDAC
        '
        Me.btn_sEQDAC.BackColor = System.Drawing.Color.Orange
        Me.btn_sEQDAC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sEQDAC.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_sEQDAC.ForeColor = System.Drawing.Color.Black
        Me.btn_sEQDAC.Location = New System.Drawing.Point(196, 125)
        Me.btn_sEQDAC.Name = "btn_sEQDAC"
        Me.btn_sEQDAC.Size = New System.Drawing.Size(65, 26)
        Me.btn_sEQDAC.TabIndex = 683
        Me.btn_sEQDAC.Text = "SET"
        Me.btn_sEQDAC.UseVisualStyleBackColor = False
        '
        'btn_EQDAC
        '
        Me.btn_EQDAC.BackColor = System.Drawing.Color.Lime
        Me.btn_EQDAC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_EQDAC.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_EQDAC.ForeColor = System.Drawing.Color.Black
        Me.btn_EQDAC.Location = New System.Drawing.Point(130, 125)
        Me.btn_EQDAC.Name = "btn_EQDAC"
        Me.btn_EQDAC.Size = New System.Drawing.Size(65, 26)
        Me.btn_EQDAC.TabIndex = 682
        Me.btn_EQDAC.Text = "Get"
        Me.btn_EQDAC.UseVisualStyleBackColor = False
        '
        'txtEQDAC2
        '
        Me.txtEQDAC2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEQDAC2.Location = New System.Drawing.Point(130, 175)
        Me.txtEQDAC2.Name = "txtEQDAC2"
        Me.txtEQDAC2.Size = New System.Drawing.Size(65, 24)
        Me.txtEQDAC2.TabIndex = 681
        Me.txtEQDAC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtEQDAC1
        '
        Me.txtEQDAC1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEQDAC1.Location = New System.Drawing.Point(130, 154)
        Me.txtEQDAC1.Name = "txtEQDAC1"
        Me.txtEQDAC1.Size = New System.Drawing.Size(65, 24)
        Me.txtEQDAC1.TabIndex = 680
        Me.txtEQDAC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.Black
        Me.Label188.Location = New System.Drawing.Point(16, 130)
        Me.Label188.Name = "Label188"
        Me.Label188.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label188.Size = New System.Drawing.Size(138, 19)
        Me.Label188.TabIndex = 679
        Me.Label188.Text = "Equalizer DAC"
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label293.ForeColor = System.Drawing.Color.Black
        Me.Label293.Location = New System.Drawing.Point(937, 253)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(72, 17)
        Me.Label293.TabIndex = 678
        Me.Label293.Text = "0 - 4095"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label292.ForeColor = System.Drawing.Color.Black
        Me.Label292.Location = New System.Drawing.Point(937, 233)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(72, 17)
        Me.Label292.TabIndex = 677
        Me.Label292.Text = "0 - 4095"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label291.ForeColor = System.Drawing.Color.Black
        Me.Label291.Location = New System.Drawing.Point(937, 212)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(72, 17)
        Me.Label291.TabIndex = 676
        Me.Label291.Text = "0 - 4095"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label290.ForeColor = System.Drawing.Color.Black
        Me.Label290.Location = New System.Drawing.Point(937, 191)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(72, 17)
        Me.Label290.TabIndex = 675
        Me.Label290.Text = "0 - 4095"
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Location = New System.Drawing.Point(473, 155)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(44, 17)
        Me.Label193.TabIndex = 674
        Me.Label193.Text = "0-31"
        '
        'btn_sVCAP
        '
        Me.btn_sVCAP.BackColor = System.Drawing.Color.Orange
        Me.btn_sVCAP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sVCAP.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_sVCAP.ForeColor = System.Drawing.Color.Black
        Me.btn_sVCAP.Location = New System.Drawing.Point(472, 123)
        Me.btn_sVCAP.Name = "btn_sVCAP"
        Me.btn_sVCAP.Size = New System.Drawing.Size(65, 26)
        Me.btn_sVCAP.TabIndex = 673
        Me.btn_sVCAP.Text = "SET"
        Me.btn_sVCAP.UseVisualStyleBackColor = False
        '
        'btn_VCAP
        '
        Me.btn_VCAP.BackColor = System.Drawing.Color.Lime
        Me.btn_VCAP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_VCAP.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_VCAP.ForeColor = System.Drawing.Color.Black
        Me.btn_VCAP.Location = New System.Drawing.Point(406, 123)
        Me.btn_VCAP.Name = "btn_VCAP"
        Me.btn_VCAP.Size = New System.Drawing.Size(65, 26)
        Me.btn_VCAP.TabIndex = 672
        Me.btn_VCAP.Text = "Get"
        Me.btn_VCAP.UseVisualStyleBackColor = False
        '
        'txtVARCAP
        '
        Me.txtVARCAP.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVARCAP.Location = New System.Drawing.Point(406, 152)
        Me.txtVARCAP.Name = "txtVARCAP"
        Me.txtVARCAP.Size = New System.Drawing.Size(65, 24)
        Me.txtVARCAP.TabIndex = 671
        Me.txtVARCAP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Black
        Me.Label192.Location = New System.Drawing.Point(263, 128)
        Me.Label192.Name = "Label192"
        Me.Label192.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label192.Size = New System.Drawing.Size(175, 19)
        Me.Label192.TabIndex = 670
        Me.Label192.Text = "Variable Capacitor"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label288.ForeColor = System.Drawing.Color.Black
        Me.Label288.Location = New System.Drawing.Point(937, 51)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(62, 17)
        Me.Label288.TabIndex = 666
        Me.Label288.Text = "0-4095"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label286.ForeColor = System.Drawing.Color.Black
        Me.Label286.Location = New System.Drawing.Point(358, 51)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(51, 17)
        Me.Label286.TabIndex = 665
        Me.Label286.Text = "DATA"
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label294.ForeColor = System.Drawing.Color.Black
        Me.Label294.Location = New System.Drawing.Point(216, 81)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(44, 17)
        Me.Label294.TabIndex = 646
        Me.Label294.Text = "degC"
        '
        'txtTEMP3
        '
        Me.txtTEMP3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTEMP3.Location = New System.Drawing.Point(139, 78)
        Me.txtTEMP3.Name = "txtTEMP3"
        Me.txtTEMP3.Size = New System.Drawing.Size(70, 24)
        Me.txtTEMP3.TabIndex = 645
        Me.txtTEMP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label295.ForeColor = System.Drawing.Color.Black
        Me.Label295.Location = New System.Drawing.Point(83, 81)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(69, 17)
        Me.Label295.TabIndex = 644
        Me.Label295.Text = "TEMP-3"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(729, 276)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(237, 17)
        Me.Label62.TabIndex = 623
        Me.Label62.Text = "未使用温度データ は 127 に設定"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(350, 373)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(382, 17)
        Me.Label15.TabIndex = 622
        Me.Label15.Text = "Addr00 を最大周波数とし以降周波数を小さく設定する"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label282.ForeColor = System.Drawing.Color.Black
        Me.Label282.Location = New System.Drawing.Point(417, 350)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(44, 17)
        Me.Label282.TabIndex = 621
        Me.Label282.Text = "degC"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label283.ForeColor = System.Drawing.Color.Black
        Me.Label283.Location = New System.Drawing.Point(409, 266)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(65, 17)
        Me.Label283.TabIndex = 618
        Me.Label283.Text = "TEMP #"
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.Black
        Me.Label280.Location = New System.Drawing.Point(480, 351)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(58, 15)
        Me.Label280.TabIndex = 617
        Me.Label280.Text = "±5.0dB"
        '
        'txtDet23
        '
        Me.txtDet23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDet23.Location = New System.Drawing.Point(472, 89)
        Me.txtDet23.Name = "txtDet23"
        Me.txtDet23.Size = New System.Drawing.Size(65, 24)
        Me.txtDet23.TabIndex = 616
        Me.txtDet23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Black
        Me.Label149.Location = New System.Drawing.Point(549, 92)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(39, 17)
        Me.Label149.TabIndex = 615
        Me.Label149.Text = "dBm"
        '
        'txtDet13
        '
        Me.txtDet13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDet13.Location = New System.Drawing.Point(406, 89)
        Me.txtDet13.Name = "txtDet13"
        Me.txtDet13.Size = New System.Drawing.Size(65, 24)
        Me.txtDet13.TabIndex = 614
        Me.txtDet13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label279.ForeColor = System.Drawing.Color.Black
        Me.Label279.Location = New System.Drawing.Point(358, 92)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(50, 17)
        Me.Label279.TabIndex = 613
        Me.Label279.Text = "CALC"
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label278.ForeColor = System.Drawing.Color.Black
        Me.Label278.Location = New System.Drawing.Point(360, 71)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(43, 17)
        Me.Label278.TabIndex = 612
        Me.Label278.Text = "RAW"
        '
        'txtVVA12
        '
        Me.txtVVA12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVVA12.Location = New System.Drawing.Point(860, 69)
        Me.txtVVA12.Name = "txtVVA12"
        Me.txtVVA12.Size = New System.Drawing.Size(65, 24)
        Me.txtVVA12.TabIndex = 611
        Me.txtVVA12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVVA11
        '
        Me.txtVVA11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVVA11.Location = New System.Drawing.Point(860, 47)
        Me.txtVVA11.Name = "txtVVA11"
        Me.txtVVA11.Size = New System.Drawing.Size(65, 24)
        Me.txtVVA11.TabIndex = 609
        Me.txtVVA11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label277.ForeColor = System.Drawing.Color.Black
        Me.Label277.Location = New System.Drawing.Point(863, 33)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(72, 17)
        Me.Label277.TabIndex = 610
        Me.Label277.Text = "CmpData"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(217, 38)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(44, 17)
        Me.Label65.TabIndex = 608
        Me.Label65.Text = "degC"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(216, 60)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(44, 17)
        Me.Label76.TabIndex = 607
        Me.Label76.Text = "degC"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(731, 153)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(57, 15)
        Me.Label64.TabIndex = 606
        Me.Label64.Text = "TEMP #"
        '
        'Vtbl23
        '
        Me.Vtbl23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl23.Location = New System.Drawing.Point(860, 229)
        Me.Vtbl23.Name = "Vtbl23"
        Me.Vtbl23.Size = New System.Drawing.Size(65, 24)
        Me.Vtbl23.TabIndex = 603
        Me.Vtbl23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl24
        '
        Me.Vtbl24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl24.Location = New System.Drawing.Point(860, 250)
        Me.Vtbl24.Name = "Vtbl24"
        Me.Vtbl24.Size = New System.Drawing.Size(65, 24)
        Me.Vtbl24.TabIndex = 602
        Me.Vtbl24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl21
        '
        Me.Vtbl21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl21.Location = New System.Drawing.Point(860, 187)
        Me.Vtbl21.Name = "Vtbl21"
        Me.Vtbl21.Size = New System.Drawing.Size(65, 24)
        Me.Vtbl21.TabIndex = 601
        Me.Vtbl21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl20
        '
        Me.Vtbl20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl20.Location = New System.Drawing.Point(860, 166)
        Me.Vtbl20.Name = "Vtbl20"
        Me.Vtbl20.Size = New System.Drawing.Size(65, 24)
        Me.Vtbl20.TabIndex = 600
        Me.Vtbl20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl22
        '
        Me.Vtbl22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl22.Location = New System.Drawing.Point(860, 208)
        Me.Vtbl22.Name = "Vtbl22"
        Me.Vtbl22.Size = New System.Drawing.Size(65, 24)
        Me.Vtbl22.TabIndex = 599
        Me.Vtbl22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl13
        '
        Me.Vtbl13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl13.Location = New System.Drawing.Point(794, 229)
        Me.Vtbl13.Name = "Vtbl13"
        Me.Vtbl13.Size = New System.Drawing.Size(65, 24)
        Me.Vtbl13.TabIndex = 596
        Me.Vtbl13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl14
        '
        Me.Vtbl14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl14.Location = New System.Drawing.Point(794, 250)
        Me.Vtbl14.Name = "Vtbl14"
        Me.Vtbl14.Size = New System.Drawing.Size(65, 24)
        Me.Vtbl14.TabIndex = 595
        Me.Vtbl14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ttbl03
        '
        Me.Ttbl03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ttbl03.Location = New System.Drawing.Point(728, 229)
        Me.Ttbl03.Name = "Ttbl03"
        Me.Ttbl03.Size = New System.Drawing.Size(65, 24)
        Me.Ttbl03.TabIndex = 594
        Me.Ttbl03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ttbl04
        '
        Me.Ttbl04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ttbl04.Location = New System.Drawing.Point(728, 250)
        Me.Ttbl04.Name = "Ttbl04"
        Me.Ttbl04.Size = New System.Drawing.Size(65, 24)
        Me.Ttbl04.TabIndex = 593
        Me.Ttbl04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(680, 74)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 17)
        Me.Label10.TabIndex = 592
        Me.Label10.Text = "VVA-2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(680, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 17)
        Me.Label13.TabIndex = 591
        Me.Label13.Text = "VVA-1"
        '
        'txtVVA02
        '
        Me.txtVVA02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVVA02.Location = New System.Drawing.Point(794, 69)
        Me.txtVVA02.Name = "txtVVA02"
        Me.txtVVA02.Size = New System.Drawing.Size(65, 24)
        Me.txtVVA02.TabIndex = 590
        Me.txtVVA02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbVVA2
        '
        Me.cmbVVA2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbVVA2.FormattingEnabled = True
        Me.cmbVVA2.Items.AddRange(New Object() {"TBL", "EXT"})
        Me.cmbVVA2.Location = New System.Drawing.Point(728, 69)
        Me.cmbVVA2.Name = "cmbVVA2"
        Me.cmbVVA2.Size = New System.Drawing.Size(65, 24)
        Me.cmbVVA2.TabIndex = 589
        '
        'btnsPoly
        '
        Me.btnsPoly.BackColor = System.Drawing.Color.Orange
        Me.btnsPoly.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsPoly.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnsPoly.ForeColor = System.Drawing.Color.Black
        Me.btnsPoly.Location = New System.Drawing.Point(271, 323)
        Me.btnsPoly.Name = "btnsPoly"
        Me.btnsPoly.Size = New System.Drawing.Size(41, 60)
        Me.btnsPoly.TabIndex = 588
        Me.btnsPoly.Text = "SET"
        Me.btnsPoly.UseVisualStyleBackColor = False
        '
        'btnPoly
        '
        Me.btnPoly.BackColor = System.Drawing.Color.Lime
        Me.btnPoly.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPoly.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPoly.ForeColor = System.Drawing.Color.Black
        Me.btnPoly.Location = New System.Drawing.Point(271, 258)
        Me.btnPoly.Name = "btnPoly"
        Me.btnPoly.Size = New System.Drawing.Size(41, 60)
        Me.btnPoly.TabIndex = 587
        Me.btnPoly.Text = "GET"
        Me.btnPoly.UseVisualStyleBackColor = False
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Location = New System.Drawing.Point(20, 366)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(100, 17)
        Me.Label178.TabIndex = 586
        Me.Label178.Text = "a5 (5次係数)"
        '
        'a15
        '
        Me.a15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a15.Location = New System.Drawing.Point(185, 363)
        Me.a15.Name = "a15"
        Me.a15.Size = New System.Drawing.Size(85, 24)
        Me.a15.TabIndex = 585
        Me.a15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'a05
        '
        Me.a05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a05.Location = New System.Drawing.Point(99, 363)
        Me.a05.Name = "a05"
        Me.a05.Size = New System.Drawing.Size(85, 24)
        Me.a05.TabIndex = 584
        Me.a05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Black
        Me.Label177.Location = New System.Drawing.Point(11, 231)
        Me.Label177.Name = "Label177"
        Me.Label177.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label177.Size = New System.Drawing.Size(293, 15)
        Me.Label177.TabIndex = 583
        Me.Label177.Text = "( y = a0 +a1x +a2x^2 +a3x^3 +a4x^4 +a5x^5)"
        '
        'a13
        '
        Me.a13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a13.Location = New System.Drawing.Point(185, 321)
        Me.a13.Name = "a13"
        Me.a13.Size = New System.Drawing.Size(85, 24)
        Me.a13.TabIndex = 582
        Me.a13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'a14
        '
        Me.a14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a14.Location = New System.Drawing.Point(185, 342)
        Me.a14.Name = "a14"
        Me.a14.Size = New System.Drawing.Size(85, 24)
        Me.a14.TabIndex = 581
        Me.a14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'a03
        '
        Me.a03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a03.Location = New System.Drawing.Point(99, 321)
        Me.a03.Name = "a03"
        Me.a03.Size = New System.Drawing.Size(85, 24)
        Me.a03.TabIndex = 580
        Me.a03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'a04
        '
        Me.a04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a04.Location = New System.Drawing.Point(99, 342)
        Me.a04.Name = "a04"
        Me.a04.Size = New System.Drawing.Size(85, 24)
        Me.a04.TabIndex = 579
        Me.a04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Black
        Me.Label175.Location = New System.Drawing.Point(20, 347)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(100, 17)
        Me.Label175.TabIndex = 578
        Me.Label175.Text = "a4 (4次係数)"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Black
        Me.Label176.Location = New System.Drawing.Point(20, 327)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(100, 17)
        Me.Label176.TabIndex = 577
        Me.Label176.Text = "a3 (3次係数)"
        '
        'a11
        '
        Me.a11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a11.Location = New System.Drawing.Point(185, 279)
        Me.a11.Name = "a11"
        Me.a11.Size = New System.Drawing.Size(85, 24)
        Me.a11.TabIndex = 576
        Me.a11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'a10
        '
        Me.a10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a10.Location = New System.Drawing.Point(185, 258)
        Me.a10.Name = "a10"
        Me.a10.Size = New System.Drawing.Size(85, 24)
        Me.a10.TabIndex = 575
        Me.a10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'a12
        '
        Me.a12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a12.Location = New System.Drawing.Point(185, 300)
        Me.a12.Name = "a12"
        Me.a12.Size = New System.Drawing.Size(85, 24)
        Me.a12.TabIndex = 574
        Me.a12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'a01
        '
        Me.a01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a01.Location = New System.Drawing.Point(99, 279)
        Me.a01.Name = "a01"
        Me.a01.Size = New System.Drawing.Size(85, 24)
        Me.a01.TabIndex = 571
        Me.a01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'a00
        '
        Me.a00.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a00.Location = New System.Drawing.Point(99, 258)
        Me.a00.Name = "a00"
        Me.a00.Size = New System.Drawing.Size(85, 24)
        Me.a00.TabIndex = 570
        Me.a00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'a02
        '
        Me.a02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.a02.Location = New System.Drawing.Point(99, 300)
        Me.a02.Name = "a02"
        Me.a02.Size = New System.Drawing.Size(85, 24)
        Me.a02.TabIndex = 569
        Me.a02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Black
        Me.Label170.Location = New System.Drawing.Point(20, 307)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(100, 17)
        Me.Label170.TabIndex = 568
        Me.Label170.Text = "a2 (2次係数)"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Black
        Me.Label171.Location = New System.Drawing.Point(20, 285)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(100, 17)
        Me.Label171.TabIndex = 567
        Me.Label171.Text = "a1 (1次係数)"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Black
        Me.Label172.Location = New System.Drawing.Point(20, 265)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(91, 17)
        Me.Label172.TabIndex = 566
        Me.Label172.Text = "a0 (定数項)"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Black
        Me.Label173.Location = New System.Drawing.Point(128, 246)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(36, 17)
        Me.Label173.TabIndex = 572
        Me.Label173.Text = "Fwd"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.Location = New System.Drawing.Point(217, 246)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(36, 17)
        Me.Label174.TabIndex = 573
        Me.Label174.Text = "Rev"
        '
        'btnRepeat3
        '
        Me.btnRepeat3.BackColor = System.Drawing.Color.Lime
        Me.btnRepeat3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRepeat3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRepeat3.ForeColor = System.Drawing.Color.Black
        Me.btnRepeat3.Location = New System.Drawing.Point(851, 316)
        Me.btnRepeat3.Name = "btnRepeat3"
        Me.btnRepeat3.Size = New System.Drawing.Size(127, 76)
        Me.btnRepeat3.TabIndex = 565
        Me.btnRepeat3.Text = "Get All Status"
        Me.btnRepeat3.UseVisualStyleBackColor = False
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Location = New System.Drawing.Point(6, 213)
        Me.Label169.Name = "Label169"
        Me.Label169.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label169.Size = New System.Drawing.Size(114, 20)
        Me.Label169.TabIndex = 564
        Me.Label169.Text = "多項式近似"
        '
        'Vtbl11
        '
        Me.Vtbl11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl11.Location = New System.Drawing.Point(794, 187)
        Me.Vtbl11.Name = "Vtbl11"
        Me.Vtbl11.Size = New System.Drawing.Size(65, 24)
        Me.Vtbl11.TabIndex = 562
        Me.Vtbl11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl10
        '
        Me.Vtbl10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl10.Location = New System.Drawing.Point(794, 166)
        Me.Vtbl10.Name = "Vtbl10"
        Me.Vtbl10.Size = New System.Drawing.Size(65, 24)
        Me.Vtbl10.TabIndex = 561
        Me.Vtbl10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl12
        '
        Me.Vtbl12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl12.Location = New System.Drawing.Point(794, 208)
        Me.Vtbl12.Name = "Vtbl12"
        Me.Vtbl12.Size = New System.Drawing.Size(65, 24)
        Me.Vtbl12.TabIndex = 560
        Me.Vtbl12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnVvaTbl
        '
        Me.btnVvaTbl.BackColor = System.Drawing.Color.Lime
        Me.btnVvaTbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVvaTbl.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnVvaTbl.ForeColor = System.Drawing.Color.Black
        Me.btnVvaTbl.Location = New System.Drawing.Point(793, 114)
        Me.btnVvaTbl.Name = "btnVvaTbl"
        Me.btnVvaTbl.Size = New System.Drawing.Size(65, 26)
        Me.btnVvaTbl.TabIndex = 557
        Me.btnVvaTbl.Text = "Get"
        Me.btnVvaTbl.UseVisualStyleBackColor = False
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.Location = New System.Drawing.Point(646, 122)
        Me.Label162.Name = "Label162"
        Me.Label162.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label162.Size = New System.Drawing.Size(109, 20)
        Me.Label162.TabIndex = 556
        Me.Label162.Text = "VVA Table"
        '
        'Ttbl01
        '
        Me.Ttbl01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ttbl01.Location = New System.Drawing.Point(728, 187)
        Me.Ttbl01.Name = "Ttbl01"
        Me.Ttbl01.Size = New System.Drawing.Size(65, 24)
        Me.Ttbl01.TabIndex = 555
        Me.Ttbl01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ttbl00
        '
        Me.Ttbl00.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ttbl00.Location = New System.Drawing.Point(728, 166)
        Me.Ttbl00.Name = "Ttbl00"
        Me.Ttbl00.Size = New System.Drawing.Size(65, 24)
        Me.Ttbl00.TabIndex = 554
        Me.Ttbl00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ttbl02
        '
        Me.Ttbl02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ttbl02.Location = New System.Drawing.Point(728, 208)
        Me.Ttbl02.Name = "Ttbl02"
        Me.Ttbl02.Size = New System.Drawing.Size(65, 24)
        Me.Ttbl02.TabIndex = 553
        Me.Ttbl02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnsVvaTbl
        '
        Me.btnsVvaTbl.BackColor = System.Drawing.Color.Orange
        Me.btnsVvaTbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsVvaTbl.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnsVvaTbl.ForeColor = System.Drawing.Color.Black
        Me.btnsVvaTbl.Location = New System.Drawing.Point(859, 114)
    End Sub
End Class

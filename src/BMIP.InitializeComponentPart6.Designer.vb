Partial Class BMIP
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(513, 76)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(29, 17)
        Me.Label91.TabIndex = 692
        Me.Label91.Text = "：１"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(513, 232)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(65, 17)
        Me.Label90.TabIndex = 691
        Me.Label90.Text = "minutes"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(258, 266)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(38, 17)
        Me.Label86.TabIndex = 690
        Me.Label86.Text = "Volt"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(258, 248)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(38, 17)
        Me.Label87.TabIndex = 689
        Me.Label87.Text = "Volt"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(258, 230)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(38, 17)
        Me.Label88.TabIndex = 688
        Me.Label88.Text = "Volt"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(258, 212)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(38, 17)
        Me.Label89.TabIndex = 687
        Me.Label89.Text = "Volt"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(258, 189)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(38, 17)
        Me.Label84.TabIndex = 686
        Me.Label84.Text = "Volt"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(258, 171)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(38, 17)
        Me.Label85.TabIndex = 685
        Me.Label85.Text = "Volt"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(258, 153)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(38, 17)
        Me.Label83.TabIndex = 684
        Me.Label83.Text = "Volt"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(258, 135)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(38, 17)
        Me.Label82.TabIndex = 683
        Me.Label82.Text = "Volt"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(258, 112)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(47, 17)
        Me.Label80.TabIndex = 682
        Me.Label80.Text = "deg.C"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(258, 94)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(47, 17)
        Me.Label81.TabIndex = 681
        Me.Label81.Text = "deg.C"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(258, 76)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(47, 17)
        Me.Label79.TabIndex = 680
        Me.Label79.Text = "deg.C"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(258, 58)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(47, 17)
        Me.Label78.TabIndex = 679
        Me.Label78.Text = "deg.C"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(453, 42)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(58, 17)
        Me.Label77.TabIndex = 678
        Me.Label77.Text = "Detect"
        '
        'btncSetProdId
        '
        Me.btncSetProdId.BackColor = System.Drawing.Color.Orange
        Me.btncSetProdId.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncSetProdId.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btncSetProdId.ForeColor = System.Drawing.Color.Black
        Me.btncSetProdId.Location = New System.Drawing.Point(817, 3)
        Me.btncSetProdId.Name = "btncSetProdId"
        Me.btncSetProdId.Size = New System.Drawing.Size(65, 26)
        Me.btncSetProdId.TabIndex = 677
        Me.btncSetProdId.Text = "SET"
        Me.btncSetProdId.UseVisualStyleBackColor = False
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.Black
        Me.Label229.Location = New System.Drawing.Point(638, 68)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(97, 17)
        Me.Label229.TabIndex = 676
        Me.Label229.Text = "Power Class"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label233.ForeColor = System.Drawing.Color.Black
        Me.Label233.Location = New System.Drawing.Point(638, 44)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(127, 17)
        Me.Label233.TabIndex = 672
        Me.Label233.Text = "BUC Information"
        '
        'btncGetProdId
        '
        Me.btncGetProdId.BackColor = System.Drawing.Color.Lime
        Me.btncGetProdId.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncGetProdId.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btncGetProdId.ForeColor = System.Drawing.Color.Black
        Me.btncGetProdId.Location = New System.Drawing.Point(751, 3)
        Me.btncGetProdId.Name = "btncGetProdId"
        Me.btncGetProdId.Size = New System.Drawing.Size(65, 26)
        Me.btncGetProdId.TabIndex = 670
        Me.btncGetProdId.Text = "Get"
        Me.btncGetProdId.UseVisualStyleBackColor = False
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.Black
        Me.Label234.Location = New System.Drawing.Point(623, 6)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(109, 20)
        Me.Label234.TabIndex = 669
        Me.Label234.Text = "Product ID"
        '
        'btncBUCResart
        '
        Me.btncBUCResart.BackColor = System.Drawing.Color.DeepPink
        Me.btncBUCResart.Enabled = False
        Me.btncBUCResart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncBUCResart.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btncBUCResart.ForeColor = System.Drawing.Color.Black
        Me.btncBUCResart.Location = New System.Drawing.Point(829, 187)
        Me.btncBUCResart.Name = "btncBUCResart"
        Me.btncBUCResart.Size = New System.Drawing.Size(147, 25)
        Me.btncBUCResart.TabIndex = 668
        Me.btncBUCResart.Text = "BUC RESTART"
        Me.btncBUCResart.UseVisualStyleBackColor = False
        Me.btncBUCResart.Visible = False
        '
        'txtVer01
        '
        Me.txtVer01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVer01.Location = New System.Drawing.Point(829, 119)
        Me.txtVer01.Name = "txtVer01"
        Me.txtVer01.Size = New System.Drawing.Size(65, 24)
        Me.txtVer01.TabIndex = 666
        Me.txtVer01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVer01.Visible = False
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label221.ForeColor = System.Drawing.Color.Black
        Me.Label221.Location = New System.Drawing.Point(684, 143)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(77, 17)
        Me.Label221.TabIndex = 665
        Me.Label221.Text = "Selection"
        '
        'btnRepeat4
        '
        Me.btnRepeat4.BackColor = System.Drawing.Color.Lime
        Me.btnRepeat4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRepeat4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRepeat4.ForeColor = System.Drawing.Color.Black
        Me.btnRepeat4.Location = New System.Drawing.Point(860, 312)
        Me.btnRepeat4.Name = "btnRepeat4"
        Me.btnRepeat4.Size = New System.Drawing.Size(124, 76)
        Me.btnRepeat4.TabIndex = 664
        Me.btnRepeat4.Text = "Get All Status"
        Me.btnRepeat4.UseVisualStyleBackColor = False
        '
        'txtVer00
        '
        Me.txtVer00.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVer00.Location = New System.Drawing.Point(762, 118)
        Me.txtVer00.Name = "txtVer00"
        Me.txtVer00.Size = New System.Drawing.Size(65, 24)
        Me.txtVer00.TabIndex = 663
        Me.txtVer00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label226.ForeColor = System.Drawing.Color.Black
        Me.Label226.Location = New System.Drawing.Point(623, 92)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(134, 20)
        Me.Label226.TabIndex = 660
        Me.Label226.Text = "Software Info"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label227.ForeColor = System.Drawing.Color.Black
        Me.Label227.Location = New System.Drawing.Point(684, 124)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(64, 17)
        Me.Label227.TabIndex = 659
        Me.Label227.Text = "Version"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.Black
        Me.Label222.Location = New System.Drawing.Point(329, 58)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(93, 17)
        Me.Label222.TabIndex = 658
        Me.Label222.Text = "Power Limit"
        '
        'TH21
        '
        Me.TH21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH21.Location = New System.Drawing.Point(443, 156)
        Me.TH21.Name = "TH21"
        Me.TH21.Size = New System.Drawing.Size(65, 24)
        Me.TH21.TabIndex = 656
        Me.TH21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH19
        '
        Me.TH19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH19.Location = New System.Drawing.Point(443, 120)
        Me.TH19.Name = "TH19"
        Me.TH19.Size = New System.Drawing.Size(65, 24)
        Me.TH19.TabIndex = 653
        Me.TH19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH20
        '
        Me.TH20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH20.Location = New System.Drawing.Point(443, 138)
        Me.TH20.Name = "TH20"
        Me.TH20.Size = New System.Drawing.Size(65, 24)
        Me.TH20.TabIndex = 652
        Me.TH20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label223.ForeColor = System.Drawing.Color.Black
        Me.Label223.Location = New System.Drawing.Point(329, 214)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(121, 17)
        Me.Label223.TabIndex = 651
        Me.Label223.Text = "FAN Duty Ratio"
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label224.ForeColor = System.Drawing.Color.Black
        Me.Label224.Location = New System.Drawing.Point(329, 196)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(108, 17)
        Me.Label224.TabIndex = 650
        Me.Label224.Text = "FAN Duty min"
        '
        'TH18
        '
        Me.TH18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH18.Location = New System.Drawing.Point(443, 91)
        Me.TH18.Name = "TH18"
        Me.TH18.Size = New System.Drawing.Size(65, 24)
        Me.TH18.TabIndex = 648
        Me.TH18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.Black
        Me.Label225.Location = New System.Drawing.Point(329, 178)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(112, 17)
        Me.Label225.TabIndex = 647
        Me.Label225.Text = "FAN Duty Max"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.Black
        Me.Label215.Location = New System.Drawing.Point(329, 160)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(142, 17)
        Me.Label215.TabIndex = 645
        Me.Label215.Text = "FAN Control Temp"
        '
        'TH17
        '
        Me.TH17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH17.Location = New System.Drawing.Point(443, 73)
        Me.TH17.Name = "TH17"
        Me.TH17.Size = New System.Drawing.Size(65, 24)
        Me.TH17.TabIndex = 643
        Me.TH17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH15
        '
        Me.TH15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH15.Location = New System.Drawing.Point(124, 340)
        Me.TH15.Name = "TH15"
        Me.TH15.Size = New System.Drawing.Size(65, 24)
        Me.TH15.TabIndex = 640
        Me.TH15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH16
        '
        Me.TH16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH16.Location = New System.Drawing.Point(443, 228)
        Me.TH16.Name = "TH16"
        Me.TH16.Size = New System.Drawing.Size(65, 24)
        Me.TH16.TabIndex = 639
        Me.TH16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.Black
        Me.Label216.Location = New System.Drawing.Point(329, 142)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(121, 17)
        Me.Label216.TabIndex = 638
        Me.Label216.Text = "FAN Stop Temp"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.Black
        Me.Label217.Location = New System.Drawing.Point(329, 124)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(124, 17)
        Me.Label217.TabIndex = 637
        Me.Label217.Text = "FAN Start Temp"
        '
        'TH13
        '
        Me.TH13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH13.Location = New System.Drawing.Point(124, 304)
        Me.TH13.Name = "TH13"
        Me.TH13.Size = New System.Drawing.Size(65, 24)
        Me.TH13.TabIndex = 633
        Me.TH13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH12
        '
        Me.TH12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH12.Location = New System.Drawing.Point(124, 286)
        Me.TH12.Name = "TH12"
        Me.TH12.Size = New System.Drawing.Size(65, 24)
        Me.TH12.TabIndex = 632
        Me.TH12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH14
        '
        Me.TH14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH14.Location = New System.Drawing.Point(124, 322)
        Me.TH14.Name = "TH14"
        Me.TH14.Size = New System.Drawing.Size(65, 24)
        Me.TH14.TabIndex = 631
        Me.TH14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.Black
        Me.Label218.Location = New System.Drawing.Point(329, 94)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(95, 17)
        Me.Label218.TabIndex = 630
        Me.Label218.Text = "VSWR Mask"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.Black
        Me.Label219.Location = New System.Drawing.Point(329, 76)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(53, 17)
        Me.Label219.TabIndex = 629
        Me.Label219.Text = "VSWR"
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.Black
        Me.Label220.Location = New System.Drawing.Point(329, 232)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(71, 17)
        Me.Label220.TabIndex = 628
        Me.Label220.Text = "FAN Life"
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.Black
        Me.Label209.Location = New System.Drawing.Point(32, 266)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(114, 17)
        Me.Label209.TabIndex = 627
        Me.Label209.Text = "High Voltage 4"
        '
        'cTH11
        '
        Me.cTH11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH11.Location = New System.Drawing.Point(190, 263)
        Me.cTH11.Name = "cTH11"
        Me.cTH11.Size = New System.Drawing.Size(65, 24)
        Me.cTH11.TabIndex = 626
        Me.cTH11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH11
        '
        Me.TH11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH11.Location = New System.Drawing.Point(124, 263)
        Me.TH11.Name = "TH11"
        Me.TH11.Size = New System.Drawing.Size(65, 24)
        Me.TH11.TabIndex = 625
        Me.TH11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cTH09
        '
        Me.cTH09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH09.Location = New System.Drawing.Point(190, 227)
        Me.cTH09.Name = "cTH09"
        Me.cTH09.Size = New System.Drawing.Size(65, 24)
        Me.cTH09.TabIndex = 624
        Me.cTH09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cTH10
        '
        Me.cTH10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH10.Location = New System.Drawing.Point(190, 245)
        Me.cTH10.Name = "cTH10"
        Me.cTH10.Size = New System.Drawing.Size(65, 24)
        Me.cTH10.TabIndex = 623
        Me.cTH10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH09
        '
        Me.TH09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH09.Location = New System.Drawing.Point(124, 227)
        Me.TH09.Name = "TH09"
        Me.TH09.Size = New System.Drawing.Size(65, 24)
        Me.TH09.TabIndex = 622
        Me.TH09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH10
        '
        Me.TH10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH10.Location = New System.Drawing.Point(124, 245)
        Me.TH10.Name = "TH10"
        Me.TH10.Size = New System.Drawing.Size(65, 24)
        Me.TH10.TabIndex = 621
        Me.TH10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.Black
        Me.Label210.Location = New System.Drawing.Point(32, 248)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(114, 17)
        Me.Label210.TabIndex = 620
        Me.Label210.Text = "High Voltage 3"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Black
        Me.Label211.Location = New System.Drawing.Point(32, 230)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(114, 17)
        Me.Label211.TabIndex = 619
        Me.Label211.Text = "High Voltage 2"
        '
        'cTH07
        '
        Me.cTH07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH07.Location = New System.Drawing.Point(190, 186)
        Me.cTH07.Name = "cTH07"
        Me.cTH07.Size = New System.Drawing.Size(65, 24)
        Me.cTH07.TabIndex = 618
        Me.cTH07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cTH06
        '
        Me.cTH06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH06.Location = New System.Drawing.Point(190, 168)
        Me.cTH06.Name = "cTH06"
        Me.cTH06.Size = New System.Drawing.Size(65, 24)
        Me.cTH06.TabIndex = 617
        Me.cTH06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cTH08
        '
        Me.cTH08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH08.Location = New System.Drawing.Point(190, 209)
        Me.cTH08.Name = "cTH08"
        Me.cTH08.Size = New System.Drawing.Size(65, 24)
        Me.cTH08.TabIndex = 616
        Me.cTH08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH07
        '
        Me.TH07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH07.Location = New System.Drawing.Point(124, 186)
        Me.TH07.Name = "TH07"
        Me.TH07.Size = New System.Drawing.Size(65, 24)
        Me.TH07.TabIndex = 615
        Me.TH07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH06
        '
        Me.TH06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH06.Location = New System.Drawing.Point(124, 168)
        Me.TH06.Name = "TH06"
        Me.TH06.Size = New System.Drawing.Size(65, 24)
        Me.TH06.TabIndex = 614
        Me.TH06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH08
        '
        Me.TH08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH08.Location = New System.Drawing.Point(124, 209)
        Me.TH08.Name = "TH08"
        Me.TH08.Size = New System.Drawing.Size(65, 24)
        Me.TH08.TabIndex = 613
        Me.TH08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.Black
        Me.Label212.Location = New System.Drawing.Point(32, 212)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(114, 17)
        Me.Label212.TabIndex = 612
        Me.Label212.Text = "High Voltage 1"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.Black
        Me.Label213.Location = New System.Drawing.Point(32, 189)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(111, 17)
        Me.Label213.TabIndex = 611
        Me.Label213.Text = "Low Voltage 4"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label214.ForeColor = System.Drawing.Color.Black
        Me.Label214.Location = New System.Drawing.Point(32, 171)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(111, 17)
        Me.Label214.TabIndex = 610
        Me.Label214.Text = "Low Voltage 3"
        '
        'btnSetThresh
        '
        Me.btnSetThresh.BackColor = System.Drawing.Color.Orange
        Me.btnSetThresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetThresh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSetThresh.ForeColor = System.Drawing.Color.Black
        Me.btnSetThresh.Location = New System.Drawing.Point(308, 5)
        Me.btnSetThresh.Name = "btnSetThresh"
        Me.btnSetThresh.Size = New System.Drawing.Size(65, 26)
        Me.btnSetThresh.TabIndex = 609
        Me.btnSetThresh.Text = "SET"
        Me.btnSetThresh.UseVisualStyleBackColor = False
        '
        'btnGetThresh
        '
        Me.btnGetThresh.BackColor = System.Drawing.Color.Lime
        Me.btnGetThresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGetThresh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGetThresh.ForeColor = System.Drawing.Color.Black
        Me.btnGetThresh.Location = New System.Drawing.Point(242, 5)
        Me.btnGetThresh.Name = "btnGetThresh"
        Me.btnGetThresh.Size = New System.Drawing.Size(65, 26)
        Me.btnGetThresh.TabIndex = 608
        Me.btnGetThresh.Text = "Get"
        Me.btnGetThresh.UseVisualStyleBackColor = False
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.Black
        Me.Label208.Location = New System.Drawing.Point(6, 6)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(204, 20)
        Me.Label208.TabIndex = 607
        Me.Label208.Text = "Threshold Parameter"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(32, 153)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(111, 17)
        Me.Label14.TabIndex = 606
        Me.Label14.Text = "Low Voltage 2"
        '
        'cTH05
        '
        Me.cTH05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH05.Location = New System.Drawing.Point(190, 150)
        Me.cTH05.Name = "cTH05"
        Me.cTH05.Size = New System.Drawing.Size(65, 24)
        Me.cTH05.TabIndex = 605
        Me.cTH05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH05
        '
        Me.TH05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH05.Location = New System.Drawing.Point(124, 150)
        Me.TH05.Name = "TH05"
        Me.TH05.Size = New System.Drawing.Size(65, 24)
        Me.TH05.TabIndex = 604
        Me.TH05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cTH03
        '
        Me.cTH03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH03.Location = New System.Drawing.Point(190, 109)
        Me.cTH03.Name = "cTH03"
        Me.cTH03.Size = New System.Drawing.Size(65, 24)
        Me.cTH03.TabIndex = 603
        Me.cTH03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cTH04
        '
        Me.cTH04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH04.Location = New System.Drawing.Point(190, 132)
        Me.cTH04.Name = "cTH04"
        Me.cTH04.Size = New System.Drawing.Size(65, 24)
        Me.cTH04.TabIndex = 602
        Me.cTH04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH03
        '
        Me.TH03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH03.Location = New System.Drawing.Point(124, 109)
        Me.TH03.Name = "TH03"
        Me.TH03.Size = New System.Drawing.Size(65, 24)
        Me.TH03.TabIndex = 601
        Me.TH03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH04
        '
        Me.TH04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH04.Location = New System.Drawing.Point(124, 132)
        Me.TH04.Name = "TH04"
        Me.TH04.Size = New System.Drawing.Size(65, 24)
        Me.TH04.TabIndex = 600
        Me.TH04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(32, 135)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(111, 17)
        Me.Label16.TabIndex = 599
        Me.Label16.Text = "Low Voltage 1"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(40, 112)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(98, 17)
        Me.Label17.TabIndex = 598
        Me.Label17.Text = "High Temp 4"
        '
        'cTH01
        '
        Me.cTH01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH01.Location = New System.Drawing.Point(190, 73)
        Me.cTH01.Name = "cTH01"
        Me.cTH01.Size = New System.Drawing.Size(65, 24)
        Me.cTH01.TabIndex = 597
        Me.cTH01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cTH00
        '
        Me.cTH00.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH00.Location = New System.Drawing.Point(190, 55)
        Me.cTH00.Name = "cTH00"
        Me.cTH00.Size = New System.Drawing.Size(65, 24)
        Me.cTH00.TabIndex = 596
        Me.cTH00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cTH02
        '
        Me.cTH02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cTH02.Location = New System.Drawing.Point(190, 91)
        Me.cTH02.Name = "cTH02"
        Me.cTH02.Size = New System.Drawing.Size(65, 24)
        Me.cTH02.TabIndex = 595
        Me.cTH02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH01
        '
        Me.TH01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH01.Location = New System.Drawing.Point(124, 73)
        Me.TH01.Name = "TH01"
        Me.TH01.Size = New System.Drawing.Size(65, 24)
        Me.TH01.TabIndex = 592
        Me.TH01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH00
        '
        Me.TH00.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH00.Location = New System.Drawing.Point(124, 55)
        Me.TH00.Name = "TH00"
        Me.TH00.Size = New System.Drawing.Size(65, 24)
        Me.TH00.TabIndex = 591
        Me.TH00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TH02
        '
        Me.TH02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TH02.Location = New System.Drawing.Point(124, 91)
        Me.TH02.Name = "TH02"
        Me.TH02.Size = New System.Drawing.Size(65, 24)
        Me.TH02.TabIndex = 590
        Me.TH02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(40, 94)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(98, 17)
        Me.Label19.TabIndex = 589
        Me.Label19.Text = "High Temp 3"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(40, 76)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(98, 17)
        Me.Label20.TabIndex = 588
        Me.Label20.Text = "High Temp 2"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(40, 58)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(98, 17)
        Me.Label43.TabIndex = 587
        Me.Label43.Text = "High Temp 1"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(137, 41)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(58, 17)
        Me.Label51.TabIndex = 593
        Me.Label51.Text = "Detect"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.Black
        Me.Label207.Location = New System.Drawing.Point(198, 41)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(58, 17)
        Me.Label207.TabIndex = 594
        Me.Label207.Text = "Cancel"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.txtcProd00)
        Me.Panel7.Controls.Add(Me.txtcProd04)
        Me.Panel7.Location = New System.Drawing.Point(753, 34)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(221, 144)
        Me.Panel7.TabIndex = 671
        '
        'txtcProd00
        '
        Me.txtcProd00.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtcProd00.Location = New System.Drawing.Point(4, 5)
        Me.txtcProd00.Name = "txtcProd00"
        Me.txtcProd00.Size = New System.Drawing.Size(212, 24)
        Me.txtcProd00.TabIndex = 310
        Me.txtcProd00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtcProd04
        '
        Me.txtcProd04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtcProd04.Location = New System.Drawing.Point(4, 28)
        Me.txtcProd04.Name = "txtcProd04"
        Me.txtcProd04.Size = New System.Drawing.Size(69, 24)
        Me.txtcProd04.TabIndex = 309
        Me.txtcProd04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox3.Controls.Add(Me.txtVARCAPc)
        Me.GroupBox3.Controls.Add(Me.Label385)
        Me.GroupBox3.Controls.Add(Me.Label384)
        Me.GroupBox3.Controls.Add(Me.Label383)
        Me.GroupBox3.Controls.Add(Me.Label380)
        Me.GroupBox3.Controls.Add(Me.txtTEMP4)
        Me.GroupBox3.Controls.Add(Me.Label381)
        Me.GroupBox3.Controls.Add(Me.Label366)
        Me.GroupBox3.Controls.Add(Me.Label365)
        Me.GroupBox3.Controls.Add(Me.Label364)
        Me.GroupBox3.Controls.Add(Me.Label363)
        Me.GroupBox3.Controls.Add(Me.btn_sEQDAC)
        Me.GroupBox3.Controls.Add(Me.btn_EQDAC)
        Me.GroupBox3.Controls.Add(Me.txtEQDAC2)
        Me.GroupBox3.Controls.Add(Me.txtEQDAC1)
        Me.GroupBox3.Controls.Add(Me.Label188)
        Me.GroupBox3.Controls.Add(Me.Label293)
        Me.GroupBox3.Controls.Add(Me.Label292)
        Me.GroupBox3.Controls.Add(Me.Label291)
        Me.GroupBox3.Controls.Add(Me.Label290)
        Me.GroupBox3.Controls.Add(Me.Label193)
        Me.GroupBox3.Controls.Add(Me.btn_sVCAP)
        Me.GroupBox3.Controls.Add(Me.btn_VCAP)
        Me.GroupBox3.Controls.Add(Me.txtVARCAP)
        Me.GroupBox3.Controls.Add(Me.Label192)
        Me.GroupBox3.Controls.Add(Me.Label288)
        Me.GroupBox3.Controls.Add(Me.Label286)
        Me.GroupBox3.Controls.Add(Me.Label294)
        Me.GroupBox3.Controls.Add(Me.txtTEMP3)
        Me.GroupBox3.Controls.Add(Me.Label295)
        Me.GroupBox3.Controls.Add(Me.Label62)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label282)
        Me.GroupBox3.Controls.Add(Me.Label283)
        Me.GroupBox3.Controls.Add(Me.Label280)
        Me.GroupBox3.Controls.Add(Me.txtDet23)
        Me.GroupBox3.Controls.Add(Me.Label149)
        Me.GroupBox3.Controls.Add(Me.txtDet13)
        Me.GroupBox3.Controls.Add(Me.Label279)
        Me.GroupBox3.Controls.Add(Me.Label278)
        Me.GroupBox3.Controls.Add(Me.txtVVA12)
        Me.GroupBox3.Controls.Add(Me.txtVVA11)
        Me.GroupBox3.Controls.Add(Me.Label277)
        Me.GroupBox3.Controls.Add(Me.Label65)
        Me.GroupBox3.Controls.Add(Me.Label76)
        Me.GroupBox3.Controls.Add(Me.Label64)
        Me.GroupBox3.Controls.Add(Me.Vtbl23)
        Me.GroupBox3.Controls.Add(Me.Vtbl24)
        Me.GroupBox3.Controls.Add(Me.Vtbl21)
        Me.GroupBox3.Controls.Add(Me.Vtbl20)
        Me.GroupBox3.Controls.Add(Me.Vtbl22)
        Me.GroupBox3.Controls.Add(Me.Vtbl13)
        Me.GroupBox3.Controls.Add(Me.Vtbl14)
        Me.GroupBox3.Controls.Add(Me.Ttbl03)
        Me.GroupBox3.Controls.Add(Me.Ttbl04)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.txtVVA02)
        Me.GroupBox3.Controls.Add(Me.cmbVVA2)
        Me.GroupBox3.Controls.Add(Me.btnsPoly)
        Me.GroupBox3.Controls.Add(Me.btnPoly)
        Me.GroupBox3.Controls.Add(Me.Label178)
        Me.GroupBox3.Controls.Add(Me.a15)
        Me.GroupBox3.Controls.Add(Me.a05)
        Me.GroupBox3.Controls.Add(Me.Label177)
        Me.GroupBox3.Controls.Add(Me.a13)
        Me.GroupBox3.Controls.Add(Me.a14)
        Me.GroupBox3.Controls.Add(Me.a03)
        Me.GroupBox3.Controls.Add(Me.a04)
        Me.GroupBox3.Controls.Add(Me.Label175)
        Me.GroupBox3.Controls.Add(Me.Label176)
        Me.GroupBox3.Controls.Add(Me.a11)
        Me.GroupBox3.Controls.Add(Me.a10)
        Me.GroupBox3.Controls.Add(Me.a12)
        Me.GroupBox3.Controls.Add(Me.a01)
        Me.GroupBox3.Controls.Add(Me.a00)
        Me.GroupBox3.Controls.Add(Me.a02)
        Me.GroupBox3.Controls.Add(Me.Label170)
        Me.GroupBox3.Controls.Add(Me.Label171)
        Me.GroupBox3.Controls.Add(Me.Label172)
        Me.GroupBox3.Controls.Add(Me.Label173)
        Me.GroupBox3.Controls.Add(Me.Label174)
        Me.GroupBox3.Controls.Add(Me.btnRepeat3)
        Me.GroupBox3.Controls.Add(Me.Label169)
        Me.GroupBox3.Controls.Add(Me.Vtbl11)
        Me.GroupBox3.Controls.Add(Me.Vtbl10)
        Me.GroupBox3.Controls.Add(Me.Vtbl12)
        Me.GroupBox3.Controls.Add(Me.btnVvaTbl)
        Me.GroupBox3.Controls.Add(Me.Label162)
        Me.GroupBox3.Controls.Add(Me.Ttbl01)
        Me.GroupBox3.Controls.Add(Me.Ttbl00)
        Me.GroupBox3.Controls.Add(Me.Ttbl02)
        Me.GroupBox3.Controls.Add(Me.btnsVvaTbl)
        Me.GroupBox3.Controls.Add(Me.Label166)
    End Sub

End Class

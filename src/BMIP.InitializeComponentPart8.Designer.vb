Partial Public Class BMIP
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナーで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'btnsVvaTbl
        '
        Me.btnsVvaTbl.Name = "btnsVvaTbl"
        Me.btnsVvaTbl.Size = New System.Drawing.Size(65, 26)
        Me.btnsVvaTbl.TabIndex = 551
        Me.btnsVvaTbl.Text = "SET"
        Me.btnsVvaTbl.UseVisualStyleBackColor = False
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.Location = New System.Drawing.Point(803, 152)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(59, 17)
        Me.Label166.TabIndex = 558
        Me.Label166.Text = "VVA-1"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Location = New System.Drawing.Point(868, 152)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(59, 17)
        Me.Label167.TabIndex = 559
        Me.Label167.Text = "VVA-2"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Black
        Me.Label168.Location = New System.Drawing.Point(937, 170)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(72, 17)
        Me.Label168.TabIndex = 563
        Me.Label168.Text = "0 - 4095"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Black
        Me.Label132.Location = New System.Drawing.Point(937, 73)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(62, 17)
        Me.Label132.TabIndex = 546
        Me.Label132.Text = "0-4095"
        '
        'btn_VVA_CMP
        '
        Me.btn_VVA_CMP.BackColor = System.Drawing.Color.Lime
        Me.btn_VVA_CMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_VVA_CMP.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_VVA_CMP.ForeColor = System.Drawing.Color.Black
        Me.btn_VVA_CMP.Location = New System.Drawing.Point(793, 5)
        Me.btn_VVA_CMP.Name = "btn_VVA_CMP"
        Me.btn_VVA_CMP.Size = New System.Drawing.Size(65, 26)
        Me.btn_VVA_CMP.TabIndex = 545
        Me.btn_VVA_CMP.Text = "Get"
        Me.btn_VVA_CMP.UseVisualStyleBackColor = False
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Black
        Me.Label133.Location = New System.Drawing.Point(646, 13)
        Me.Label133.Name = "Label133"
        Me.Label133.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label133.Size = New System.Drawing.Size(187, 19)
        Me.Label133.TabIndex = 544
        Me.Label133.Text = "Variable Attenuator"
        '
        'btn_sVVA_CMP
        '
        Me.btn_sVVA_CMP.BackColor = System.Drawing.Color.Orange
        Me.btn_sVVA_CMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sVVA_CMP.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_sVVA_CMP.ForeColor = System.Drawing.Color.Black
        Me.btn_sVVA_CMP.Location = New System.Drawing.Point(859, 5)
        Me.btn_sVVA_CMP.Name = "btn_sVVA_CMP"
        Me.btn_sVVA_CMP.Size = New System.Drawing.Size(65, 26)
        Me.btn_sVVA_CMP.TabIndex = 543
        Me.btn_sVVA_CMP.Text = "SET"
        Me.btn_sVVA_CMP.UseVisualStyleBackColor = False
        '
        'txtVVA01
        '
        Me.txtVVA01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVVA01.Location = New System.Drawing.Point(794, 47)
        Me.txtVVA01.Name = "txtVVA01"
        Me.txtVVA01.Size = New System.Drawing.Size(65, 24)
        Me.txtVVA01.TabIndex = 542
        Me.txtVVA01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbVVA1
        '
        Me.cmbVVA1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbVVA1.FormattingEnabled = True
        Me.cmbVVA1.Items.AddRange(New Object() {"TBL", "EXT"})
        Me.cmbVVA1.Location = New System.Drawing.Point(728, 47)
        Me.cmbVVA1.Name = "cmbVVA1"
        Me.cmbVVA1.Size = New System.Drawing.Size(65, 24)
        Me.cmbVVA1.TabIndex = 541
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Location = New System.Drawing.Point(743, 33)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(47, 17)
        Me.Label153.TabIndex = 547
        Me.Label153.Text = "Mode"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Black
        Me.Label160.Location = New System.Drawing.Point(802, 33)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(65, 17)
        Me.Label160.TabIndex = 548
        Me.Label160.Text = "ExtData"
        '
        'Ptbl11
        '
        Me.Ptbl11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ptbl11.Location = New System.Drawing.Point(538, 301)
        Me.Ptbl11.Name = "Ptbl11"
        Me.Ptbl11.Size = New System.Drawing.Size(65, 24)
        Me.Ptbl11.TabIndex = 538
        Me.Ptbl11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ptbl10
        '
        Me.Ptbl10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ptbl10.Location = New System.Drawing.Point(538, 280)
        Me.Ptbl10.Name = "Ptbl10"
        Me.Ptbl10.Size = New System.Drawing.Size(65, 24)
        Me.Ptbl10.TabIndex = 537
        Me.Ptbl10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ptbl12
        '
        Me.Ptbl12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ptbl12.Location = New System.Drawing.Point(538, 321)
        Me.Ptbl12.Name = "Ptbl12"
        Me.Ptbl12.Size = New System.Drawing.Size(65, 24)
        Me.Ptbl12.TabIndex = 536
        Me.Ptbl12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnGPTbl
        '
        Me.btnGPTbl.BackColor = System.Drawing.Color.Lime
        Me.btnGPTbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGPTbl.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGPTbl.ForeColor = System.Drawing.Color.Black
        Me.btnGPTbl.Location = New System.Drawing.Point(406, 197)
        Me.btnGPTbl.Name = "btnGPTbl"
        Me.btnGPTbl.Size = New System.Drawing.Size(65, 26)
        Me.btnGPTbl.TabIndex = 533
        Me.btnGPTbl.Text = "Get"
        Me.btnGPTbl.UseVisualStyleBackColor = False
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.Black
        Me.Label157.Location = New System.Drawing.Point(251, 202)
        Me.Label157.Name = "Label157"
        Me.Label157.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label157.Size = New System.Drawing.Size(189, 20)
        Me.Label157.TabIndex = 532
        Me.Label157.Text = "Power Offset Table"
        '
        'Ptbl01
        '
        Me.Ptbl01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ptbl01.Location = New System.Drawing.Point(472, 301)
        Me.Ptbl01.Name = "Ptbl01"
        Me.Ptbl01.Size = New System.Drawing.Size(65, 24)
        Me.Ptbl01.TabIndex = 530
        Me.Ptbl01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ptbl00
        '
        Me.Ptbl00.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ptbl00.Location = New System.Drawing.Point(472, 280)
        Me.Ptbl00.Name = "Ptbl00"
        Me.Ptbl00.Size = New System.Drawing.Size(65, 24)
        Me.Ptbl00.TabIndex = 529
        Me.Ptbl00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ptbl02
        '
        Me.Ptbl02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ptbl02.Location = New System.Drawing.Point(472, 322)
        Me.Ptbl02.Name = "Ptbl02"
        Me.Ptbl02.Size = New System.Drawing.Size(65, 24)
        Me.Ptbl02.TabIndex = 528
        Me.Ptbl02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.Black
        Me.Label154.Location = New System.Drawing.Point(334, 324)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(82, 17)
        Me.Label154.TabIndex = 527
        Me.Label154.Text = "@+60degC"
        '
        'btnsGPTbl
        '
        Me.btnsGPTbl.BackColor = System.Drawing.Color.Orange
        Me.btnsGPTbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsGPTbl.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnsGPTbl.ForeColor = System.Drawing.Color.Black
        Me.btnsGPTbl.Location = New System.Drawing.Point(472, 197)
        Me.btnsGPTbl.Name = "btnsGPTbl"
        Me.btnsGPTbl.Size = New System.Drawing.Size(65, 26)
        Me.btnsGPTbl.TabIndex = 526
        Me.btnsGPTbl.Text = "SET"
        Me.btnsGPTbl.UseVisualStyleBackColor = False
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Location = New System.Drawing.Point(334, 303)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(82, 17)
        Me.Label155.TabIndex = 525
        Me.Label155.Text = "@+25degC"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Location = New System.Drawing.Point(334, 282)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(82, 17)
        Me.Label156.TabIndex = 524
        Me.Label156.Text = "@-40degC"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.Location = New System.Drawing.Point(550, 245)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(40, 17)
        Me.Label150.TabIndex = 521
        Me.Label150.Text = "MHz"
        '
        'btn_FTable
        '
        Me.btn_FTable.BackColor = System.Drawing.Color.Gray
        Me.btn_FTable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_FTable.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_FTable.ForeColor = System.Drawing.Color.Black
        Me.btn_FTable.Location = New System.Drawing.Point(651, 366)
        Me.btn_FTable.Name = "btn_FTable"
        Me.btn_FTable.Size = New System.Drawing.Size(135, 26)
        Me.btn_FTable.TabIndex = 520
        Me.btn_FTable.Text = "Get Freq. Table"
        Me.btn_FTable.UseVisualStyleBackColor = False
        Me.btn_FTable.Visible = False
        '
        'btn_sFTable
        '
        Me.btn_sFTable.BackColor = System.Drawing.Color.Orange
        Me.btn_sFTable.Enabled = False
        Me.btn_sFTable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sFTable.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_sFTable.ForeColor = System.Drawing.Color.Black
        Me.btn_sFTable.Location = New System.Drawing.Point(472, 5)
        Me.btn_sFTable.Name = "btn_sFTable"
        Me.btn_sFTable.Size = New System.Drawing.Size(65, 26)
        Me.btn_sFTable.TabIndex = 518
        Me.btn_sFTable.Text = "SET"
        Me.btn_sFTable.UseVisualStyleBackColor = False
        Me.btn_sFTable.Visible = False
        '
        'txtDet22
        '
        Me.txtDet22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDet22.Location = New System.Drawing.Point(472, 67)
        Me.txtDet22.Name = "txtDet22"
        Me.txtDet22.Size = New System.Drawing.Size(65, 24)
        Me.txtDet22.TabIndex = 515
        Me.txtDet22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDet21
        '
        Me.txtDet21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDet21.Location = New System.Drawing.Point(472, 45)
        Me.txtDet21.Name = "txtDet21"
        Me.txtDet21.Size = New System.Drawing.Size(65, 24)
        Me.txtDet21.TabIndex = 514
        Me.txtDet21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.Black
        Me.Label142.Location = New System.Drawing.Point(541, 48)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(62, 17)
        Me.Label142.TabIndex = 513
        Me.Label142.Text = "0-4095"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.Black
        Me.Label143.Location = New System.Drawing.Point(549, 70)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(39, 17)
        Me.Label143.TabIndex = 512
        Me.Label143.Text = "dBm"
        '
        'txtDet12
        '
        Me.txtDet12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDet12.Location = New System.Drawing.Point(406, 67)
        Me.txtDet12.Name = "txtDet12"
        Me.txtDet12.Size = New System.Drawing.Size(65, 24)
        Me.txtDet12.TabIndex = 511
        Me.txtDet12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDet11
        '
        Me.txtDet11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDet11.Location = New System.Drawing.Point(406, 45)
        Me.txtDet11.Name = "txtDet11"
        Me.txtDet11.Size = New System.Drawing.Size(65, 24)
        Me.txtDet11.TabIndex = 510
        Me.txtDet11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_Pmon_CMP
        '
        Me.btn_Pmon_CMP.BackColor = System.Drawing.Color.Lime
        Me.btn_Pmon_CMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Pmon_CMP.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_Pmon_CMP.ForeColor = System.Drawing.Color.Black
        Me.btn_Pmon_CMP.Location = New System.Drawing.Point(406, 5)
        Me.btn_Pmon_CMP.Name = "btn_Pmon_CMP"
        Me.btn_Pmon_CMP.Size = New System.Drawing.Size(65, 26)
        Me.btn_Pmon_CMP.TabIndex = 507
        Me.btn_Pmon_CMP.Text = "Get"
        Me.btn_Pmon_CMP.UseVisualStyleBackColor = False
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Black
        Me.Label146.Location = New System.Drawing.Point(281, 12)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(143, 20)
        Me.Label146.TabIndex = 506
        Me.Label146.Text = "Power Monitor"
        '
        'Ttbl1
        '
        Me.Ttbl1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ttbl1.Location = New System.Drawing.Point(406, 301)
        Me.Ttbl1.Name = "Ttbl1"
        Me.Ttbl1.Size = New System.Drawing.Size(65, 24)
        Me.Ttbl1.TabIndex = 503
        Me.Ttbl1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ttbl0
        '
        Me.Ttbl0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ttbl0.Location = New System.Drawing.Point(406, 280)
        Me.Ttbl0.Name = "Ttbl0"
        Me.Ttbl0.Size = New System.Drawing.Size(65, 24)
        Me.Ttbl0.TabIndex = 502
        Me.Ttbl0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFrq
        '
        Me.txtFrq.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFrq.Location = New System.Drawing.Point(472, 239)
        Me.txtFrq.Name = "txtFrq"
        Me.txtFrq.Size = New System.Drawing.Size(65, 24)
        Me.txtFrq.TabIndex = 501
        Me.txtFrq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ttbl2
        '
        Me.Ttbl2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ttbl2.Location = New System.Drawing.Point(406, 322)
        Me.Ttbl2.Name = "Ttbl2"
        Me.Ttbl2.Size = New System.Drawing.Size(65, 24)
        Me.Ttbl2.TabIndex = 500
        Me.Ttbl2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTEMP2
        '
        Me.txtTEMP2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTEMP2.Location = New System.Drawing.Point(139, 57)
        Me.txtTEMP2.Name = "txtTEMP2"
        Me.txtTEMP2.Size = New System.Drawing.Size(70, 24)
        Me.txtTEMP2.TabIndex = 495
        Me.txtTEMP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTEMP1
        '
        Me.txtTEMP1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTEMP1.Location = New System.Drawing.Point(139, 36)
        Me.txtTEMP1.Name = "txtTEMP1"
        Me.txtTEMP1.Size = New System.Drawing.Size(70, 24)
        Me.txtTEMP1.TabIndex = 494
        Me.txtTEMP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbFrq
        '
        Me.cmbFrq.Enabled = False
        Me.cmbFrq.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFrq.FormattingEnabled = True
        Me.cmbFrq.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15"})
        Me.cmbFrq.Location = New System.Drawing.Point(406, 239)
        Me.cmbFrq.Name = "cmbFrq"
        Me.cmbFrq.Size = New System.Drawing.Size(65, 24)
        Me.cmbFrq.TabIndex = 493
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Black
        Me.Label136.Location = New System.Drawing.Point(83, 61)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(69, 17)
        Me.Label136.TabIndex = 487
        Me.Label136.Text = "TEMP-2"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Black
        Me.Label137.Location = New System.Drawing.Point(83, 40)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(69, 17)
        Me.Label137.TabIndex = 486
        Me.Label137.Text = "TEMP-1"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.Location = New System.Drawing.Point(9, 12)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(142, 20)
        Me.Label138.TabIndex = 484
        Me.Label138.Text = "Temp. Monitor"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Black
        Me.Label147.Location = New System.Drawing.Point(427, 33)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(36, 17)
        Me.Label147.TabIndex = 516
        Me.Label147.Text = "Fwd"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Location = New System.Drawing.Point(488, 33)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(36, 17)
        Me.Label148.TabIndex = 517
        Me.Label148.Text = "Rev"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Location = New System.Drawing.Point(428, 227)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(41, 17)
        Me.Label151.TabIndex = 522
        Me.Label151.Text = "Addr"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Location = New System.Drawing.Point(489, 227)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(40, 17)
        Me.Label152.TabIndex = 523
        Me.Label152.Text = "Freq"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.Black
        Me.Label158.Location = New System.Drawing.Point(494, 267)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(36, 17)
        Me.Label158.TabIndex = 534
        Me.Label158.Text = "Fwd"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.Black
        Me.Label159.Location = New System.Drawing.Point(555, 267)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(36, 17)
        Me.Label159.TabIndex = 535
        Me.Label159.Text = "Rev"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Black
        Me.Label161.Location = New System.Drawing.Point(543, 351)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(58, 15)
        Me.Label161.TabIndex = 540
        Me.Label161.Text = "±5.0dB"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(661, 255)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(79, 17)
        Me.Label61.TabIndex = 598
        Me.Label61.Text = "Tp4[High]"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(660, 234)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(62, 17)
        Me.Label60.TabIndex = 597
        Me.Label60.Text = "Tp3  ↓"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.Location = New System.Drawing.Point(660, 213)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(35, 17)
        Me.Label163.TabIndex = 552
        Me.Label163.Text = "Tp2"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.Black
        Me.Label164.Location = New System.Drawing.Point(660, 191)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(62, 17)
        Me.Label164.TabIndex = 550
        Me.Label164.Text = "Tp1  ↑"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Black
        Me.Label165.Location = New System.Drawing.Point(660, 170)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(81, 17)
        Me.Label165.TabIndex = 549
        Me.Label165.Text = "Tp0 [Low]"
        '
        'btn_TMP_CMP
        '
        Me.btn_TMP_CMP.BackColor = System.Drawing.Color.Lime
        Me.btn_TMP_CMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_TMP_CMP.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_TMP_CMP.ForeColor = System.Drawing.Color.Black
        Me.btn_TMP_CMP.Location = New System.Drawing.Point(131, 5)
        Me.btn_TMP_CMP.Name = "btn_TMP_CMP"
        Me.btn_TMP_CMP.Size = New System.Drawing.Size(135, 26)
        Me.btn_TMP_CMP.TabIndex = 485
        Me.btn_TMP_CMP.Text = "Get Temperature"
        Me.btn_TMP_CMP.UseVisualStyleBackColor = False
        '
        'cmbParm10
        '
        Me.cmbParm10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbParm10.FormattingEnabled = True
        Me.cmbParm10.Location = New System.Drawing.Point(884, 456)
        Me.cmbParm10.Name = "cmbParm10"
        Me.cmbParm10.Size = New System.Drawing.Size(99, 24)
        Me.cmbParm10.TabIndex = 467
        Me.cmbParm10.Visible = False
        '
        'lblParm10
        '
        Me.lblParm10.AutoSize = True
        Me.lblParm10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblParm10.ForeColor = System.Drawing.Color.White
        Me.lblParm10.Location = New System.Drawing.Point(882, 439)
        Me.lblParm10.Name = "lblParm10"
        Me.lblParm10.Size = New System.Drawing.Size(62, 17)
        Me.lblParm10.TabIndex = 468
        Me.lblParm10.Text = "Parm10"
        Me.lblParm10.Visible = False
        '
        'txtParm10
        '
        Me.txtParm10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtParm10.Location = New System.Drawing.Point(884, 457)
        Me.txtParm10.Name = "txtParm10"
        Me.txtParm10.Size = New System.Drawing.Size(98, 24)
        Me.txtParm10.TabIndex = 469
        Me.txtParm10.Visible = False
        '
        'Sd_user_08h
        '
        Me.Sd_user_08h.BackColor = System.Drawing.Color.Lime
        Me.Sd_user_08h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_08h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_08h.Location = New System.Drawing.Point(141, 217)
        Me.Sd_user_08h.Name = "Sd_user_08h"
        Me.Sd_user_08h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_08h.TabIndex = 410
        Me.Sd_user_08h.Text = "08h"
        Me.Sd_user_08h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_DAh
        '
        Me.Sd_srvc_DAh.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_DAh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_DAh.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_DAh.Location = New System.Drawing.Point(549, 300)
        Me.Sd_srvc_DAh.Name = "Sd_srvc_DAh"
        Me.Sd_srvc_DAh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_DAh.TabIndex = 427
        Me.Sd_srvc_DAh.Text = "sDAh"
        Me.Sd_srvc_DAh.UseVisualStyleBackColor = False
        '
        'Sd_srvc_DFh
        '
        Me.Sd_srvc_DFh.BackColor = System.Drawing.Color.Salmon
        Me.Sd_srvc_DFh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_DFh.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_DFh.Location = New System.Drawing.Point(733, 58)
        Me.Sd_srvc_DFh.Name = "Sd_srvc_DFh"
        Me.Sd_srvc_DFh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_DFh.TabIndex = 428
        Me.Sd_srvc_DFh.Text = "sDFh"
        Me.Sd_srvc_DFh.UseVisualStyleBackColor = False
        '
        'Sd_srvc_DEh
        '
        Me.Sd_srvc_DEh.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_DEh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_DEh.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_DEh.Location = New System.Drawing.Point(734, 31)
        Me.Sd_srvc_DEh.Name = "Sd_srvc_DEh"
        Me.Sd_srvc_DEh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_DEh.TabIndex = 435
        Me.Sd_srvc_DEh.Text = "sDEh"
        Me.Sd_srvc_DEh.UseVisualStyleBackColor = False
        '
        'Sd_user_7Eh
        '
        Me.Sd_user_7Eh.BackColor = System.Drawing.Color.Red
        Me.Sd_user_7Eh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_7Eh.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_7Eh.Location = New System.Drawing.Point(328, 326)
        Me.Sd_user_7Eh.Name = "Sd_user_7Eh"
        Me.Sd_user_7Eh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_7Eh.TabIndex = 461
        Me.Sd_user_7Eh.Text = "7Eh"
        Me.Sd_user_7Eh.UseVisualStyleBackColor = False
        '
        'Sd_user_0Dh
        '
        Me.Sd_user_0Dh.BackColor = System.Drawing.Color.Lime
        Me.Sd_user_0Dh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_0Dh.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_0Dh.Location = New System.Drawing.Point(141, 352)
        Me.Sd_user_0Dh.Name = "Sd_user_0Dh"
        Me.Sd_user_0Dh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_0Dh.TabIndex = 441
        Me.Sd_user_0Dh.Text = "0Dh"
        Me.Sd_user_0Dh.UseVisualStyleBackColor = False
        '
        'Sd_user_04h
        '
        Me.Sd_user_04h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_user_04h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_04h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_04h.Location = New System.Drawing.Point(141, 110)
        Me.Sd_user_04h.Name = "Sd_user_04h"
        Me.Sd_user_04h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_04h.TabIndex = 424
        Me.Sd_user_04h.Text = "04h"
        Me.Sd_user_04h.UseVisualStyleBackColor = False
        '
        'Sd_user_12h
        '
        Me.Sd_user_12h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_user_12h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_12h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_12h.Location = New System.Drawing.Point(330, 111)
        Me.Sd_user_12h.Name = "Sd_user_12h"
        Me.Sd_user_12h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_12h.TabIndex = 429
        Me.Sd_user_12h.Text = "12h"
        Me.Sd_user_12h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_FEh
        '
        Me.Sd_srvc_FEh.BackColor = System.Drawing.Color.Salmon
        Me.Sd_srvc_FEh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_FEh.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_FEh.Location = New System.Drawing.Point(929, 140)
        Me.Sd_srvc_FEh.Name = "Sd_srvc_FEh"
        Me.Sd_srvc_FEh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_FEh.TabIndex = 432
        Me.Sd_srvc_FEh.Text = "sFEh"
        Me.Sd_srvc_FEh.UseVisualStyleBackColor = False
        '
        'Sd_user_07h
        '
        Me.Sd_user_07h.BackColor = System.Drawing.Color.Lime
        Me.Sd_user_07h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_07h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_07h.Location = New System.Drawing.Point(141, 189)
        Me.Sd_user_07h.Name = "Sd_user_07h"
        Me.Sd_user_07h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_07h.TabIndex = 440
        Me.Sd_user_07h.Text = "07h"
        Me.Sd_user_07h.UseVisualStyleBackColor = False
        '
        'Sd_user_02h
        '
        Me.Sd_user_02h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_user_02h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_02h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_02h.Location = New System.Drawing.Point(141, 58)
        Me.Sd_user_02h.Name = "Sd_user_02h"
        Me.Sd_user_02h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_02h.TabIndex = 423
        Me.Sd_user_02h.Text = "02h"
        Me.Sd_user_02h.UseVisualStyleBackColor = False
        '
        'Sd_user_14h
        '
        Me.Sd_user_14h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_user_14h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_14h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_14h.Location = New System.Drawing.Point(328, 165)
        Me.Sd_user_14h.Name = "Sd_user_14h"
        Me.Sd_user_14h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_14h.TabIndex = 425
        Me.Sd_user_14h.Text = "14h"
        Me.Sd_user_14h.UseVisualStyleBackColor = False
        '
        'Sd_user_0Fh
        '
        Me.Sd_user_0Fh.BackColor = System.Drawing.Color.Lime
        Me.Sd_user_0Fh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_0Fh.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_0Fh.Location = New System.Drawing.Point(329, 30)
        Me.Sd_user_0Fh.Name = "Sd_user_0Fh"
        Me.Sd_user_0Fh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_0Fh.TabIndex = 426
        Me.Sd_user_0Fh.Text = "0Fh"
        Me.Sd_user_0Fh.UseVisualStyleBackColor = False
        '
        'Sd_user_16h
        '
        Me.Sd_user_16h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_user_16h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_16h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_16h.Location = New System.Drawing.Point(328, 218)
        Me.Sd_user_16h.Name = "Sd_user_16h"
        Me.Sd_user_16h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_16h.TabIndex = 444
        Me.Sd_user_16h.Text = "16h"
        Me.Sd_user_16h.UseVisualStyleBackColor = False
        '
        'Sd_user_10h
        '
        Me.Sd_user_10h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_user_10h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_10h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_10h.Location = New System.Drawing.Point(329, 57)
        Me.Sd_user_10h.Name = "Sd_user_10h"
        Me.Sd_user_10h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_10h.TabIndex = 431
        Me.Sd_user_10h.Text = "10h"
        Me.Sd_user_10h.UseVisualStyleBackColor = False
        '
        'Sd_user_01h
        '
        Me.Sd_user_01h.BackColor = System.Drawing.Color.Lime
        Me.Sd_user_01h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_01h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_01h.Location = New System.Drawing.Point(141, 31)
        Me.Sd_user_01h.Name = "Sd_user_01h"
        Me.Sd_user_01h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_01h.TabIndex = 447
        Me.Sd_user_01h.Text = "01h"
        Me.Sd_user_01h.UseVisualStyleBackColor = False
        '
        'btn_CmdUser
        '
        Me.btn_CmdUser.BackColor = System.Drawing.Color.LightGray
        Me.btn_CmdUser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_CmdUser.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_CmdUser.ForeColor = System.Drawing.Color.Black
        Me.btn_CmdUser.Location = New System.Drawing.Point(150, 5)
        Me.btn_CmdUser.Name = "btn_CmdUser"
        Me.btn_CmdUser.Size = New System.Drawing.Size(86, 22)
        Me.btn_CmdUser.TabIndex = 433
        Me.btn_CmdUser.Text = "USER"
        Me.btn_CmdUser.UseVisualStyleBackColor = False
        Me.btn_CmdUser.Visible = False
        '
        'Sd_srvc_FBh
        '
        Me.Sd_srvc_FBh.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_FBh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_FBh.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_FBh.Location = New System.Drawing.Point(929, 59)
        Me.Sd_srvc_FBh.Name = "Sd_srvc_FBh"
        Me.Sd_srvc_FBh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_FBh.TabIndex = 448
        Me.Sd_srvc_FBh.Text = "sFBh"
        Me.Sd_srvc_FBh.UseVisualStyleBackColor = False
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Location = New System.Drawing.Point(15, 5)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(149, 20)
        Me.Label180.TabIndex = 434
        Me.Label180.Text = "User Command"
        '
        'Sd_user_13h
        '
        Me.Sd_user_13h.BackColor = System.Drawing.Color.Lime
        Me.Sd_user_13h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_13h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_13h.Location = New System.Drawing.Point(330, 138)
        Me.Sd_user_13h.Name = "Sd_user_13h"
        Me.Sd_user_13h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_13h.TabIndex = 436
        Me.Sd_user_13h.Text = "13h"
        Me.Sd_user_13h.UseVisualStyleBackColor = False
        '
        'Sd_user_0Ch
        '
        Me.Sd_user_0Ch.BackColor = System.Drawing.Color.Lime
        Me.Sd_user_0Ch.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_0Ch.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_0Ch.Location = New System.Drawing.Point(141, 325)
        Me.Sd_user_0Ch.Name = "Sd_user_0Ch"
        Me.Sd_user_0Ch.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_0Ch.TabIndex = 465
        Me.Sd_user_0Ch.Text = "0Ch"
        Me.Sd_user_0Ch.UseVisualStyleBackColor = False
        '
        'Sd_srvc_D4h
        '
        Me.Sd_srvc_D4h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_srvc_D4h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_D4h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_D4h.Location = New System.Drawing.Point(548, 138)
        Me.Sd_srvc_D4h.Name = "Sd_srvc_D4h"
        Me.Sd_srvc_D4h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_D4h.TabIndex = 466
        Me.Sd_srvc_D4h.Text = "sD4h"
        Me.Sd_srvc_D4h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_E4h
        '
        Me.Sd_srvc_E4h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_srvc_E4h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_E4h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_E4h.Location = New System.Drawing.Point(733, 193)
        Me.Sd_srvc_E4h.Name = "Sd_srvc_E4h"
        Me.Sd_srvc_E4h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_E4h.TabIndex = 469
        Me.Sd_srvc_E4h.Text = "sE4h"
        Me.Sd_srvc_E4h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_E3h
        '
        Me.Sd_srvc_E3h.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_E3h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_E3h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_E3h.Location = New System.Drawing.Point(733, 166)
        Me.Sd_srvc_E3h.Name = "Sd_srvc_E3h"
        Me.Sd_srvc_E3h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_E3h.TabIndex = 470
        Me.Sd_srvc_E3h.Text = "sE3h"
        Me.Sd_srvc_E3h.UseVisualStyleBackColor = False
        '
        'Sd_user_0Bh
        '
        Me.Sd_user_0Bh.BackColor = System.Drawing.Color.Lime
        Me.Sd_user_0Bh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_0Bh.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_0Bh.Location = New System.Drawing.Point(141, 298)
        Me.Sd_user_0Bh.Name = "Sd_user_0Bh"
        Me.Sd_user_0Bh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_0Bh.TabIndex = 474
        Me.Sd_user_0Bh.Text = "0Bh"
        Me.Sd_user_0Bh.UseVisualStyleBackColor = False
        '
        'Sd_user_0Ah
        '
        Me.Sd_user_0Ah.BackColor = System.Drawing.Color.Lime
        Me.Sd_user_0Ah.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_0Ah.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_0Ah.Location = New System.Drawing.Point(141, 271)
        Me.Sd_user_0Ah.Name = "Sd_user_0Ah"
        Me.Sd_user_0Ah.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_0Ah.TabIndex = 475
        Me.Sd_user_0Ah.Text = "0Ah"
        Me.Sd_user_0Ah.UseVisualStyleBackColor = False
        '
        'Sd_user_06h
        '
        Me.Sd_user_06h.BackColor = System.Drawing.Color.Lime
        Me.Sd_user_06h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_06h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_06h.Location = New System.Drawing.Point(141, 162)
        Me.Sd_user_06h.Name = "Sd_user_06h"
        Me.Sd_user_06h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_06h.TabIndex = 476
        Me.Sd_user_06h.Text = "06h"
        Me.Sd_user_06h.UseVisualStyleBackColor = False
        '
        'Sd_user_15h
        '
        Me.Sd_user_15h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_user_15h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_15h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_15h.Location = New System.Drawing.Point(328, 191)
        Me.Sd_user_15h.Name = "Sd_user_15h"
        Me.Sd_user_15h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_15h.TabIndex = 477
        Me.Sd_user_15h.Text = "15h"
        Me.Sd_user_15h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_DDh
        '
        Me.Sd_srvc_DDh.BackColor = System.Drawing.Color.Salmon
        Me.Sd_srvc_DDh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_DDh.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_DDh.Location = New System.Drawing.Point(549, 381)
        Me.Sd_srvc_DDh.Name = "Sd_srvc_DDh"
        Me.Sd_srvc_DDh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_DDh.TabIndex = 478
        Me.Sd_srvc_DDh.Text = "sDDh"
        Me.Sd_srvc_DDh.UseVisualStyleBackColor = False
        '
        'Sd_srvc_DBh
        '
        Me.Sd_srvc_DBh.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_DBh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_DBh.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_DBh.Location = New System.Drawing.Point(548, 327)
        Me.Sd_srvc_DBh.Name = "Sd_srvc_DBh"
        Me.Sd_srvc_DBh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_DBh.TabIndex = 479
        Me.Sd_srvc_DBh.Text = "sDBh"
        Me.Sd_srvc_DBh.UseVisualStyleBackColor = False
        '
        'Sd_srvc_D9h
        '
        Me.Sd_srvc_D9h.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_D9h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_D9h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_D9h.Location = New System.Drawing.Point(548, 273)
        Me.Sd_srvc_D9h.Name = "Sd_srvc_D9h"
        Me.Sd_srvc_D9h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_D9h.TabIndex = 480
        Me.Sd_srvc_D9h.Text = "sD9h"
        Me.Sd_srvc_D9h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_D7h
        '
        Me.Sd_srvc_D7h.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_D7h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_D7h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_D7h.Location = New System.Drawing.Point(548, 219)
        Me.Sd_srvc_D7h.Name = "Sd_srvc_D7h"
        Me.Sd_srvc_D7h.Size = New System.Drawing.Size(60, 25)

    End Sub

#End Region
End Class

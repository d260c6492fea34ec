Partial Class BMIP
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()

        Me.GroupBox5.Controls.Add(Me.Sd_user_12h)
        Me.GroupBox5.Controls.Add(Me.Sd_user_04h)
        Me.GroupBox5.Controls.Add(Me.Sd_user_0Dh)
        Me.GroupBox5.Controls.Add(Me.Sd_user_7Eh)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_DEh)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_DFh)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_DAh)
        Me.GroupBox5.Controls.Add(Me.Sd_user_08h)
        Me.GroupBox5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Location = New System.Drawing.Point(0, 23)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1005, 406)
        Me.GroupBox5.TabIndex = 465
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Visible = False
        '
        'Sd_srvc_E8h
        '
        Me.Sd_srvc_E8h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_srvc_E8h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_E8h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_E8h.Location = New System.Drawing.Point(733, 299)
        Me.Sd_srvc_E8h.Name = "Sd_srvc_E8h"
        Me.Sd_srvc_E8h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_E8h.TabIndex = 591
        Me.Sd_srvc_E8h.Text = "sE8h"
        Me.Sd_srvc_E8h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_E9h
        '
        Me.Sd_srvc_E9h.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_E9h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_E9h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_E9h.Location = New System.Drawing.Point(734, 325)
        Me.Sd_srvc_E9h.Name = "Sd_srvc_E9h"
        Me.Sd_srvc_E9h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_E9h.TabIndex = 590
        Me.Sd_srvc_E9h.Text = "sE9h"
        Me.Sd_srvc_E9h.UseVisualStyleBackColor = False
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label371.ForeColor = System.Drawing.Color.Black
        Me.Label371.Location = New System.Drawing.Point(631, 308)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(86, 14)
        Me.Label371.TabIndex = 589
        Me.Label371.Text = "SEQDACVAL"
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label372.ForeColor = System.Drawing.Color.Black
        Me.Label372.Location = New System.Drawing.Point(631, 334)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(88, 14)
        Me.Label372.TabIndex = 588
        Me.Label372.Text = "GEQDACVAL"
        '
        'Sd_user_03h
        '
        Me.Sd_user_03h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_user_03h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_03h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_03h.Location = New System.Drawing.Point(141, 84)
        Me.Sd_user_03h.Name = "Sd_user_03h"
        Me.Sd_user_03h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_03h.TabIndex = 587
        Me.Sd_user_03h.Text = "03h"
        Me.Sd_user_03h.UseVisualStyleBackColor = False
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.Black
        Me.Label204.Location = New System.Drawing.Point(38, 92)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(69, 14)
        Me.Label204.TabIndex = 586
        Me.Label204.Text = "SBUCADR"
        '
        'Sd_user_FFh
        '
        Me.Sd_user_FFh.BackColor = System.Drawing.Color.Lime
        Me.Sd_user_FFh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_FFh.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_FFh.Location = New System.Drawing.Point(328, 354)
        Me.Sd_user_FFh.Name = "Sd_user_FFh"
        Me.Sd_user_FFh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_FFh.TabIndex = 585
        Me.Sd_user_FFh.Text = "FFh"
        Me.Sd_user_FFh.UseVisualStyleBackColor = False
        '
        'btn_IDS_CMP
        '
        Me.btn_IDS_CMP.BackColor = System.Drawing.Color.Lime
        Me.btn_IDS_CMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_IDS_CMP.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_IDS_CMP.ForeColor = System.Drawing.Color.Black
        Me.btn_IDS_CMP.Location = New System.Drawing.Point(140, 11)
        Me.btn_IDS_CMP.Name = "btn_IDS_CMP"
        Me.btn_IDS_CMP.Size = New System.Drawing.Size(120, 33)
        Me.btn_IDS_CMP.TabIndex = 676
        Me.btn_IDS_CMP.Text = "Get Temp./IDS"
        Me.btn_IDS_CMP.UseVisualStyleBackColor = False
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label347.ForeColor = System.Drawing.Color.Black
        Me.Label347.Location = New System.Drawing.Point(20, 9)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(142, 20)
        Me.Label347.TabIndex = 675
        Me.Label347.Text = "Temp. Monitor"
        '
        'Label346
        '
        Me.Label346.AutoSize = True
        Me.Label346.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label346.ForeColor = System.Drawing.Color.Black
        Me.Label346.Location = New System.Drawing.Point(52, 65)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(69, 17)
        Me.Label346.TabIndex = 677
        Me.Label346.Text = "TEMP-1"
        '
        'Label345
        '
        Me.Label345.AutoSize = True
        Me.Label345.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label345.ForeColor = System.Drawing.Color.Black
        Me.Label345.Location = New System.Drawing.Point(52, 86)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(69, 17)
        Me.Label345.TabIndex = 678
        Me.Label345.Text = "TEMP-2"
        '
        'txtTEMP12
        '
        Me.txtTEMP12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTEMP12.Location = New System.Drawing.Point(139, 60)
        Me.txtTEMP12.Name = "txtTEMP12"
        Me.txtTEMP12.Size = New System.Drawing.Size(70, 24)
        Me.txtTEMP12.TabIndex = 679
        Me.txtTEMP12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTEMP22
        '
        Me.txtTEMP22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTEMP22.Location = New System.Drawing.Point(139, 81)
        Me.txtTEMP22.Name = "txtTEMP22"
        Me.txtTEMP22.Size = New System.Drawing.Size(70, 24)
        Me.txtTEMP22.TabIndex = 680
        Me.txtTEMP22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label341
        '
        Me.Label341.AutoSize = True
        Me.Label341.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label341.ForeColor = System.Drawing.Color.Black
        Me.Label341.Location = New System.Drawing.Point(539, 39)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(65, 17)
        Me.Label341.TabIndex = 699
        Me.Label341.Text = "ExtData"
        '
        'Label340
        '
        Me.Label340.AutoSize = True
        Me.Label340.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label340.ForeColor = System.Drawing.Color.Black
        Me.Label340.Location = New System.Drawing.Point(480, 39)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(47, 17)
        Me.Label340.TabIndex = 698
        Me.Label340.Text = "Mode"
        '
        'btn_sVGS_CMP
        '
        Me.btn_sVGS_CMP.BackColor = System.Drawing.Color.Orange
        Me.btn_sVGS_CMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_sVGS_CMP.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_sVGS_CMP.ForeColor = System.Drawing.Color.Black
        Me.btn_sVGS_CMP.Location = New System.Drawing.Point(530, 9)
        Me.btn_sVGS_CMP.Name = "btn_sVGS_CMP"
        Me.btn_sVGS_CMP.Size = New System.Drawing.Size(65, 26)
        Me.btn_sVGS_CMP.TabIndex = 694
        Me.btn_sVGS_CMP.Text = "SET"
        Me.btn_sVGS_CMP.UseVisualStyleBackColor = False
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label339.ForeColor = System.Drawing.Color.Black
        Me.Label339.Location = New System.Drawing.Point(333, 17)
        Me.Label339.Name = "Label339"
        Me.Label339.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label339.Size = New System.Drawing.Size(123, 19)
        Me.Label339.TabIndex = 695
        Me.Label339.Text = "VGS Control"
        '
        'btn_VGS_CMP
        '
        Me.btn_VGS_CMP.BackColor = System.Drawing.Color.Lime
        Me.btn_VGS_CMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_VGS_CMP.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_VGS_CMP.ForeColor = System.Drawing.Color.Black
        Me.btn_VGS_CMP.Location = New System.Drawing.Point(464, 9)
        Me.btn_VGS_CMP.Name = "btn_VGS_CMP"
        Me.btn_VGS_CMP.Size = New System.Drawing.Size(65, 26)
        Me.btn_VGS_CMP.TabIndex = 696
        Me.btn_VGS_CMP.Text = "Get"
        Me.btn_VGS_CMP.UseVisualStyleBackColor = False
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label335.ForeColor = System.Drawing.Color.Black
        Me.Label335.Location = New System.Drawing.Point(216, 84)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(44, 17)
        Me.Label335.TabIndex = 704
        Me.Label335.Text = "degC"
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label334.ForeColor = System.Drawing.Color.Black
        Me.Label334.Location = New System.Drawing.Point(217, 62)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(44, 17)
        Me.Label334.TabIndex = 705
        Me.Label334.Text = "degC"
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label333.ForeColor = System.Drawing.Color.Black
        Me.Label333.Location = New System.Drawing.Point(600, 39)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(72, 17)
        Me.Label333.TabIndex = 707
        Me.Label333.Text = "CmpData"
        '
        'cmbVGS1
        '
        Me.cmbVGS1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbVGS1.FormattingEnabled = True
        Me.cmbVGS1.Items.AddRange(New Object() {"TBL", "EXT"})
        Me.cmbVGS1.Location = New System.Drawing.Point(465, 55)
        Me.cmbVGS1.Name = "cmbVGS1"
        Me.cmbVGS1.Size = New System.Drawing.Size(65, 24)
        Me.cmbVGS1.TabIndex = 714
        '
        'txtVGS01
        '
        Me.txtVGS01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVGS01.Location = New System.Drawing.Point(531, 55)
        Me.txtVGS01.Name = "txtVGS01"
        Me.txtVGS01.Size = New System.Drawing.Size(65, 24)
        Me.txtVGS01.TabIndex = 715
        Me.txtVGS01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbVGS2
        '
        Me.cmbVGS2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbVGS2.FormattingEnabled = True
        Me.cmbVGS2.Items.AddRange(New Object() {"TBL", "EXT"})
        Me.cmbVGS2.Location = New System.Drawing.Point(465, 77)
        Me.cmbVGS2.Name = "cmbVGS2"
        Me.cmbVGS2.Size = New System.Drawing.Size(65, 24)
        Me.cmbVGS2.TabIndex = 716
        '
        'txtVGS02
        '
        Me.txtVGS02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVGS02.Location = New System.Drawing.Point(531, 77)
        Me.txtVGS02.Name = "txtVGS02"
        Me.txtVGS02.Size = New System.Drawing.Size(65, 24)
        Me.txtVGS02.TabIndex = 717
        Me.txtVGS02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label329.ForeColor = System.Drawing.Color.Black
        Me.Label329.Location = New System.Drawing.Point(402, 60)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(59, 17)
        Me.Label329.TabIndex = 718
        Me.Label329.Text = "VGS-1"
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label328.ForeColor = System.Drawing.Color.Black
        Me.Label328.Location = New System.Drawing.Point(402, 81)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(59, 17)
        Me.Label328.TabIndex = 719
        Me.Label328.Text = "VGS-2"
        '
        'txtVGS11
        '
        Me.txtVGS11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVGS11.Location = New System.Drawing.Point(597, 55)
        Me.txtVGS11.Name = "txtVGS11"
        Me.txtVGS11.Size = New System.Drawing.Size(65, 24)
        Me.txtVGS11.TabIndex = 720
        Me.txtVGS11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVGS12
        '
        Me.txtVGS12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVGS12.Location = New System.Drawing.Point(597, 77)
        Me.txtVGS12.Name = "txtVGS12"
        Me.txtVGS12.Size = New System.Drawing.Size(65, 24)
        Me.txtVGS12.TabIndex = 721
        Me.txtVGS12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label327.ForeColor = System.Drawing.Color.Black
        Me.Label327.Location = New System.Drawing.Point(52, 107)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(69, 17)
        Me.Label327.TabIndex = 722
        Me.Label327.Text = "TEMP-3"
        '
        'txtTEMP32
        '
        Me.txtTEMP32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTEMP32.Location = New System.Drawing.Point(139, 102)
        Me.txtTEMP32.Name = "txtTEMP32"
        Me.txtTEMP32.Size = New System.Drawing.Size(70, 24)
        Me.txtTEMP32.TabIndex = 723
        Me.txtTEMP32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label326.ForeColor = System.Drawing.Color.Black
        Me.Label326.Location = New System.Drawing.Point(216, 105)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(44, 17)
        Me.Label326.TabIndex = 724
        Me.Label326.Text = "degC"
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label325.ForeColor = System.Drawing.Color.Black
        Me.Label325.Location = New System.Drawing.Point(52, 179)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(51, 17)
        Me.Label325.TabIndex = 725
        Me.Label325.Text = "IDS-1"
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label324.ForeColor = System.Drawing.Color.Black
        Me.Label324.Location = New System.Drawing.Point(216, 177)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(39, 17)
        Me.Label324.TabIndex = 726
        Me.Label324.Text = "Amp"
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label323.ForeColor = System.Drawing.Color.Black
        Me.Label323.Location = New System.Drawing.Point(52, 200)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(51, 17)
        Me.Label323.TabIndex = 727
        Me.Label323.Text = "IDS-2"
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label322.ForeColor = System.Drawing.Color.Black
        Me.Label322.Location = New System.Drawing.Point(216, 198)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(39, 17)
        Me.Label322.TabIndex = 728
        Me.Label322.Text = "Amp"
        '
        'txtIDS1
        '
        Me.txtIDS1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIDS1.Location = New System.Drawing.Point(139, 174)
        Me.txtIDS1.Name = "txtIDS1"
        Me.txtIDS1.Size = New System.Drawing.Size(70, 24)
        Me.txtIDS1.TabIndex = 729
        Me.txtIDS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIDS2
        '
        Me.txtIDS2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIDS2.Location = New System.Drawing.Point(139, 195)
        Me.txtIDS2.Name = "txtIDS2"
        Me.txtIDS2.Size = New System.Drawing.Size(70, 24)
        Me.txtIDS2.TabIndex = 730
        Me.txtIDS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label319.ForeColor = System.Drawing.Color.Black
        Me.Label319.Location = New System.Drawing.Point(674, 58)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(62, 17)
        Me.Label319.TabIndex = 733
        Me.Label319.Text = "0-4095"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label318.ForeColor = System.Drawing.Color.Black
        Me.Label318.Location = New System.Drawing.Point(674, 80)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(62, 17)
        Me.Label318.TabIndex = 734
        Me.Label318.Text = "0-4095"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label317.ForeColor = System.Drawing.Color.Black
        Me.Label317.Location = New System.Drawing.Point(20, 26)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(119, 20)
        Me.Label317.TabIndex = 735
        Me.Label317.Text = "IDS Monitor"
        '
        'Label350
        '
        Me.Label350.AutoSize = True
        Me.Label350.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label350.ForeColor = System.Drawing.Color.Black
        Me.Label350.Location = New System.Drawing.Point(367, 251)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(81, 17)
        Me.Label350.TabIndex = 736
        Me.Label350.Text = "Tp0 [Low]"
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label349.ForeColor = System.Drawing.Color.Black
        Me.Label349.Location = New System.Drawing.Point(367, 272)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(62, 17)
        Me.Label349.TabIndex = 737
        Me.Label349.Text = "Tp1  ↑"
        '
        'Label348
        '
        Me.Label348.AutoSize = True
        Me.Label348.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label348.ForeColor = System.Drawing.Color.Black
        Me.Label348.Location = New System.Drawing.Point(367, 294)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(35, 17)
        Me.Label348.TabIndex = 739
        Me.Label348.Text = "Tp2"
        '
        'Label344
        '
        Me.Label344.AutoSize = True
        Me.Label344.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label344.ForeColor = System.Drawing.Color.Black
        Me.Label344.Location = New System.Drawing.Point(367, 315)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(62, 17)
        Me.Label344.TabIndex = 755
        Me.Label344.Text = "Tp3  ↓"
        '
        'Label343
        '
        Me.Label343.AutoSize = True
        Me.Label343.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label343.ForeColor = System.Drawing.Color.Black
        Me.Label343.Location = New System.Drawing.Point(368, 336)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(79, 17)
        Me.Label343.TabIndex = 756
        Me.Label343.Text = "Tp4[High]"
        '
        'Label342
        '
        Me.Label342.AutoSize = True
        Me.Label342.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label342.ForeColor = System.Drawing.Color.Black
        Me.Label342.Location = New System.Drawing.Point(753, 252)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(62, 17)
        Me.Label342.TabIndex = 750
        Me.Label342.Text = "0-4095"
        '
        'Label336
        '
        Me.Label336.AutoSize = True
        Me.Label336.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label336.ForeColor = System.Drawing.Color.Black
        Me.Label336.Location = New System.Drawing.Point(332, 202)
        Me.Label336.Name = "Label336"
        Me.Label336.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label336.Size = New System.Drawing.Size(109, 20)
        Me.Label336.TabIndex = 743
        Me.Label336.Text = "VGS Table"
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label331.ForeColor = System.Drawing.Color.Black
        Me.Label331.Location = New System.Drawing.Point(370, 357)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(237, 17)
        Me.Label331.TabIndex = 763
        Me.Label331.Text = "未使用温度データ は 127 に設定"
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label330.ForeColor = System.Drawing.Color.Black
        Me.Label330.Location = New System.Drawing.Point(579, 232)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(59, 17)
        Me.Label330.TabIndex = 765
        Me.Label330.Text = "VGS-2"
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label321.ForeColor = System.Drawing.Color.Black
        Me.Label321.Location = New System.Drawing.Point(525, 232)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(59, 17)
        Me.Label321.TabIndex = 764
        Me.Label321.Text = "VGS-1"
        '
        'Vtbl32
        '
        Me.Vtbl32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl32.Location = New System.Drawing.Point(521, 290)
        Me.Vtbl32.Name = "Vtbl32"
        Me.Vtbl32.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl32.TabIndex = 766
        Me.Vtbl32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl30
        '
        Me.Vtbl30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl30.Location = New System.Drawing.Point(521, 248)
        Me.Vtbl30.Name = "Vtbl30"
        Me.Vtbl30.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl30.TabIndex = 767
        Me.Vtbl30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl31
        '
        Me.Vtbl31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl31.Location = New System.Drawing.Point(521, 269)
        Me.Vtbl31.Name = "Vtbl31"
        Me.Vtbl31.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl31.TabIndex = 768
        Me.Vtbl31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl34
        '
        Me.Vtbl34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl34.Location = New System.Drawing.Point(521, 332)
        Me.Vtbl34.Name = "Vtbl34"
        Me.Vtbl34.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl34.TabIndex = 769
        Me.Vtbl34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl33
        '
        Me.Vtbl33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl33.Location = New System.Drawing.Point(521, 311)
        Me.Vtbl33.Name = "Vtbl33"
        Me.Vtbl33.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl33.TabIndex = 770
        Me.Vtbl33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl42
        '
        Me.Vtbl42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl42.Location = New System.Drawing.Point(575, 290)
        Me.Vtbl42.Name = "Vtbl42"
        Me.Vtbl42.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl42.TabIndex = 771
        Me.Vtbl42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl40
        '
        Me.Vtbl40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl40.Location = New System.Drawing.Point(575, 248)
        Me.Vtbl40.Name = "Vtbl40"
        Me.Vtbl40.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl40.TabIndex = 772
        Me.Vtbl40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl41
        '
        Me.Vtbl41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl41.Location = New System.Drawing.Point(575, 269)
        Me.Vtbl41.Name = "Vtbl41"
        Me.Vtbl41.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl41.TabIndex = 773
        Me.Vtbl41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl44
        '
        Me.Vtbl44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl44.Location = New System.Drawing.Point(575, 332)
        Me.Vtbl44.Name = "Vtbl44"
        Me.Vtbl44.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl44.TabIndex = 774
        Me.Vtbl44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl43
        '
        Me.Vtbl43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl43.Location = New System.Drawing.Point(575, 311)
        Me.Vtbl43.Name = "Vtbl43"
        Me.Vtbl43.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl43.TabIndex = 775
        Me.Vtbl43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ttbl12
        '
        Me.Ttbl12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ttbl12.Location = New System.Drawing.Point(465, 290)
        Me.Ttbl12.Name = "Ttbl12"
        Me.Ttbl12.Size = New System.Drawing.Size(54, 24)
        Me.Ttbl12.TabIndex = 776
        Me.Ttbl12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ttbl10
        '
        Me.Ttbl10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ttbl10.Location = New System.Drawing.Point(465, 248)
        Me.Ttbl10.Name = "Ttbl10"
        Me.Ttbl10.Size = New System.Drawing.Size(54, 24)
        Me.Ttbl10.TabIndex = 777
        Me.Ttbl10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ttbl11
        '
        Me.Ttbl11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ttbl11.Location = New System.Drawing.Point(465, 269)
        Me.Ttbl11.Name = "Ttbl11"
        Me.Ttbl11.Size = New System.Drawing.Size(54, 24)
        Me.Ttbl11.TabIndex = 778
        Me.Ttbl11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ttbl14
        '
        Me.Ttbl14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ttbl14.Location = New System.Drawing.Point(465, 332)
        Me.Ttbl14.Name = "Ttbl14"
        Me.Ttbl14.Size = New System.Drawing.Size(54, 24)
        Me.Ttbl14.TabIndex = 779
        Me.Ttbl14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ttbl13
        '
        Me.Ttbl13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ttbl13.Location = New System.Drawing.Point(465, 311)
        Me.Ttbl13.Name = "Ttbl13"
        Me.Ttbl13.Size = New System.Drawing.Size(54, 24)
        Me.Ttbl13.TabIndex = 780
        Me.Ttbl13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label320.ForeColor = System.Drawing.Color.Black
        Me.Label320.Location = New System.Drawing.Point(468, 233)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(57, 15)
        Me.Label320.TabIndex = 781
        Me.Label320.Text = "TEMP #"
        '
        'btnsVgsTbl
        '
        Me.btnsVgsTbl.BackColor = System.Drawing.Color.Orange
        Me.btnsVgsTbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsVgsTbl.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnsVgsTbl.ForeColor = System.Drawing.Color.Black
        Me.btnsVgsTbl.Location = New System.Drawing.Point(530, 197)
        Me.btnsVgsTbl.Name = "btnsVgsTbl"
        Me.btnsVgsTbl.Size = New System.Drawing.Size(65, 26)
        Me.btnsVgsTbl.TabIndex = 784
        Me.btnsVgsTbl.Text = "SET"
        Me.btnsVgsTbl.UseVisualStyleBackColor = False
        '
        'btnVgsTbl
        '
        Me.btnVgsTbl.BackColor = System.Drawing.Color.Lime
        Me.btnVgsTbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVgsTbl.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnVgsTbl.ForeColor = System.Drawing.Color.Black
        Me.btnVgsTbl.Location = New System.Drawing.Point(464, 197)
        Me.btnVgsTbl.Name = "btnVgsTbl"
        Me.btnVgsTbl.Size = New System.Drawing.Size(65, 26)
        Me.btnVgsTbl.TabIndex = 785
        Me.btnVgsTbl.Text = "Get"
        Me.btnVgsTbl.UseVisualStyleBackColor = False
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Enabled = False
        Me.Label332.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label332.ForeColor = System.Drawing.Color.Black
        Me.Label332.Location = New System.Drawing.Point(52, 221)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(51, 17)
        Me.Label332.TabIndex = 786
        Me.Label332.Text = "IDS-3"
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Enabled = False
        Me.Label315.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label315.ForeColor = System.Drawing.Color.Black
        Me.Label315.Location = New System.Drawing.Point(216, 219)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(39, 17)
        Me.Label315.TabIndex = 787
        Me.Label315.Text = "Amp"
        '
        'txtIDS3
        '
        Me.txtIDS3.Enabled = False
        Me.txtIDS3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIDS3.Location = New System.Drawing.Point(139, 216)
        Me.txtIDS3.Name = "txtIDS3"
        Me.txtIDS3.Size = New System.Drawing.Size(70, 24)
        Me.txtIDS3.TabIndex = 788
        Me.txtIDS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Enabled = False
        Me.Label354.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label354.ForeColor = System.Drawing.Color.Black
        Me.Label354.Location = New System.Drawing.Point(52, 242)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(51, 17)
        Me.Label354.TabIndex = 789
        Me.Label354.Text = "IDS-4"
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Enabled = False
        Me.Label353.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label353.ForeColor = System.Drawing.Color.Black
        Me.Label353.Location = New System.Drawing.Point(216, 240)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(39, 17)
        Me.Label353.TabIndex = 790
        Me.Label353.Text = "Amp"
        '
        'txtIDS4
        '
        Me.txtIDS4.Enabled = False
        Me.txtIDS4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIDS4.Location = New System.Drawing.Point(139, 237)
        Me.txtIDS4.Name = "txtIDS4"
        Me.txtIDS4.Size = New System.Drawing.Size(70, 24)
        Me.txtIDS4.TabIndex = 793
        Me.txtIDS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbVGS3
        '
        Me.cmbVGS3.Enabled = False
        Me.cmbVGS3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbVGS3.FormattingEnabled = True
        Me.cmbVGS3.Items.AddRange(New Object() {"TBL", "EXT"})
        Me.cmbVGS3.Location = New System.Drawing.Point(465, 99)
        Me.cmbVGS3.Name = "cmbVGS3"
        Me.cmbVGS3.Size = New System.Drawing.Size(65, 24)
        Me.cmbVGS3.TabIndex = 804
        '
        'txtVGS03
        '
        Me.txtVGS03.Enabled = False
        Me.txtVGS03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVGS03.Location = New System.Drawing.Point(531, 99)
        Me.txtVGS03.Name = "txtVGS03"
        Me.txtVGS03.Size = New System.Drawing.Size(65, 24)
        Me.txtVGS03.TabIndex = 805
        Me.txtVGS03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbVGS4
        '
        Me.cmbVGS4.Enabled = False
        Me.cmbVGS4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbVGS4.FormattingEnabled = True
        Me.cmbVGS4.Items.AddRange(New Object() {"TBL", "EXT"})
        Me.cmbVGS4.Location = New System.Drawing.Point(465, 121)
        Me.cmbVGS4.Name = "cmbVGS4"
        Me.cmbVGS4.Size = New System.Drawing.Size(65, 24)
        Me.cmbVGS4.TabIndex = 806
        '
        'txtVGS04
        '
        Me.txtVGS04.Enabled = False
        Me.txtVGS04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVGS04.Location = New System.Drawing.Point(531, 121)
        Me.txtVGS04.Name = "txtVGS04"
        Me.txtVGS04.Size = New System.Drawing.Size(65, 24)
        Me.txtVGS04.TabIndex = 807
        Me.txtVGS04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Enabled = False
        Me.Label303.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label303.ForeColor = System.Drawing.Color.Black
        Me.Label303.Location = New System.Drawing.Point(402, 104)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(59, 17)
        Me.Label303.TabIndex = 808
        Me.Label303.Text = "VGS-3"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Enabled = False
        Me.Label302.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label302.ForeColor = System.Drawing.Color.Black
        Me.Label302.Location = New System.Drawing.Point(402, 125)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(59, 17)
        Me.Label302.TabIndex = 809
        Me.Label302.Text = "VGS-4"
        '
        'txtVGS13
        '
        Me.txtVGS13.Enabled = False
        Me.txtVGS13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVGS13.Location = New System.Drawing.Point(597, 99)
        Me.txtVGS13.Name = "txtVGS13"
        Me.txtVGS13.Size = New System.Drawing.Size(65, 24)
        Me.txtVGS13.TabIndex = 810
        Me.txtVGS13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVGS14
        '
        Me.txtVGS14.Enabled = False
        Me.txtVGS14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtVGS14.Location = New System.Drawing.Point(597, 121)
        Me.txtVGS14.Name = "txtVGS14"
        Me.txtVGS14.Size = New System.Drawing.Size(65, 24)
        Me.txtVGS14.TabIndex = 811
        Me.txtVGS14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Enabled = False
        Me.Label301.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label301.ForeColor = System.Drawing.Color.Black
        Me.Label301.Location = New System.Drawing.Point(674, 102)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(62, 17)
        Me.Label301.TabIndex = 812
        Me.Label301.Text = "0-4095"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Enabled = False
        Me.Label300.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label300.ForeColor = System.Drawing.Color.Black
        Me.Label300.Location = New System.Drawing.Point(674, 124)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(62, 17)
        Me.Label300.TabIndex = 813
        Me.Label300.Text = "0-4095"
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Enabled = False
        Me.Label362.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label362.ForeColor = System.Drawing.Color.Black
        Me.Label362.Location = New System.Drawing.Point(687, 232)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(59, 17)
        Me.Label362.TabIndex = 835
        Me.Label362.Text = "VGS-4"
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Enabled = False
        Me.Label316.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label316.ForeColor = System.Drawing.Color.Black
        Me.Label316.Location = New System.Drawing.Point(633, 232)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(59, 17)
        Me.Label316.TabIndex = 834
        Me.Label316.Text = "VGS-3"
        '
        'Vtbl52
        '
        Me.Vtbl52.Enabled = False
        Me.Vtbl52.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl52.Location = New System.Drawing.Point(629, 290)
        Me.Vtbl52.Name = "Vtbl52"
        Me.Vtbl52.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl52.TabIndex = 836
        Me.Vtbl52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl50
        '
        Me.Vtbl50.Enabled = False
        Me.Vtbl50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl50.Location = New System.Drawing.Point(629, 248)
        Me.Vtbl50.Name = "Vtbl50"
        Me.Vtbl50.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl50.TabIndex = 837
        Me.Vtbl50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl51
        '
        Me.Vtbl51.Enabled = False
        Me.Vtbl51.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl51.Location = New System.Drawing.Point(629, 269)
        Me.Vtbl51.Name = "Vtbl51"
        Me.Vtbl51.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl51.TabIndex = 838
        Me.Vtbl51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl54
        '
        Me.Vtbl54.Enabled = False
        Me.Vtbl54.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl54.Location = New System.Drawing.Point(629, 332)
        Me.Vtbl54.Name = "Vtbl54"
        Me.Vtbl54.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl54.TabIndex = 839
        Me.Vtbl54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl53
        '
        Me.Vtbl53.Enabled = False
        Me.Vtbl53.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl53.Location = New System.Drawing.Point(629, 311)
        Me.Vtbl53.Name = "Vtbl53"
        Me.Vtbl53.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl53.TabIndex = 840
        Me.Vtbl53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl62
        '
        Me.Vtbl62.Enabled = False
        Me.Vtbl62.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl62.Location = New System.Drawing.Point(683, 290)
        Me.Vtbl62.Name = "Vtbl62"
        Me.Vtbl62.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl62.TabIndex = 841
        Me.Vtbl62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl60
        '
        Me.Vtbl60.Enabled = False
        Me.Vtbl60.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl60.Location = New System.Drawing.Point(683, 248)
        Me.Vtbl60.Name = "Vtbl60"
        Me.Vtbl60.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl60.TabIndex = 842
        Me.Vtbl60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl61
        '
        Me.Vtbl61.Enabled = False
        Me.Vtbl61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl61.Location = New System.Drawing.Point(683, 269)
        Me.Vtbl61.Name = "Vtbl61"
        Me.Vtbl61.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl61.TabIndex = 843
        Me.Vtbl61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl64
        '
        Me.Vtbl64.Enabled = False
        Me.Vtbl64.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl64.Location = New System.Drawing.Point(683, 332)
        Me.Vtbl64.Name = "Vtbl64"
        Me.Vtbl64.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl64.TabIndex = 844
        Me.Vtbl64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vtbl63
        '
        Me.Vtbl63.Enabled = False
        Me.Vtbl63.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vtbl63.Location = New System.Drawing.Point(683, 311)
        Me.Vtbl63.Name = "Vtbl63"
    End Sub
End Class

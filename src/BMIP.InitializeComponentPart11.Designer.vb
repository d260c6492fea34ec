Partial Class BMIP
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BMIP))
        Me.Vtbl63.Size = New System.Drawing.Size(54, 24)
        Me.Vtbl63.TabIndex = 845
        Me.Vtbl63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox6.Controls.Add(Me.Label378)
        Me.GroupBox6.Controls.Add(Me.txtTEMP42)
        Me.GroupBox6.Controls.Add(Me.Label379)
        Me.GroupBox6.Controls.Add(Me.btnRepeat6)
        Me.GroupBox6.Controls.Add(Me.Label367)
        Me.GroupBox6.Controls.Add(Me.Label368)
        Me.GroupBox6.Controls.Add(Me.Label369)
        Me.GroupBox6.Controls.Add(Me.Label370)
        Me.GroupBox6.Controls.Add(Me.Vtbl63)
        Me.GroupBox6.Controls.Add(Me.Vtbl64)
        Me.GroupBox6.Controls.Add(Me.Vtbl61)
        Me.GroupBox6.Controls.Add(Me.Vtbl60)
        Me.GroupBox6.Controls.Add(Me.Vtbl62)
        Me.GroupBox6.Controls.Add(Me.Vtbl53)
        Me.GroupBox6.Controls.Add(Me.Vtbl54)
        Me.GroupBox6.Controls.Add(Me.Vtbl51)
        Me.GroupBox6.Controls.Add(Me.Vtbl50)
        Me.GroupBox6.Controls.Add(Me.Vtbl52)
        Me.GroupBox6.Controls.Add(Me.Label316)
        Me.GroupBox6.Controls.Add(Me.Label362)
        Me.GroupBox6.Controls.Add(Me.Label300)
        Me.GroupBox6.Controls.Add(Me.Label301)
        Me.GroupBox6.Controls.Add(Me.txtVGS14)
        Me.GroupBox6.Controls.Add(Me.txtVGS13)
        Me.GroupBox6.Controls.Add(Me.Label302)
        Me.GroupBox6.Controls.Add(Me.Label303)
        Me.GroupBox6.Controls.Add(Me.txtVGS04)
        Me.GroupBox6.Controls.Add(Me.cmbVGS4)
        Me.GroupBox6.Controls.Add(Me.txtVGS03)
        Me.GroupBox6.Controls.Add(Me.cmbVGS3)
        Me.GroupBox6.Controls.Add(Me.txtIDS4)
        Me.GroupBox6.Controls.Add(Me.Label353)
        Me.GroupBox6.Controls.Add(Me.Label354)
        Me.GroupBox6.Controls.Add(Me.txtIDS3)
        Me.GroupBox6.Controls.Add(Me.Label315)
        Me.GroupBox6.Controls.Add(Me.Label332)
        Me.GroupBox6.Controls.Add(Me.btnVgsTbl)
        Me.GroupBox6.Controls.Add(Me.btnsVgsTbl)
        Me.GroupBox6.Controls.Add(Me.Label320)
        Me.GroupBox6.Controls.Add(Me.Ttbl13)
        Me.GroupBox6.Controls.Add(Me.Ttbl14)
        Me.GroupBox6.Controls.Add(Me.Ttbl11)
        Me.GroupBox6.Controls.Add(Me.Ttbl10)
        Me.GroupBox6.Controls.Add(Me.Ttbl12)
        Me.GroupBox6.Controls.Add(Me.Vtbl43)
        Me.GroupBox6.Controls.Add(Me.Vtbl44)
        Me.GroupBox6.Controls.Add(Me.Vtbl41)
        Me.GroupBox6.Controls.Add(Me.Vtbl40)
        Me.GroupBox6.Controls.Add(Me.Vtbl42)
        Me.GroupBox6.Controls.Add(Me.Vtbl33)
        Me.GroupBox6.Controls.Add(Me.Vtbl34)
        Me.GroupBox6.Controls.Add(Me.Vtbl31)
        Me.GroupBox6.Controls.Add(Me.Vtbl30)
        Me.GroupBox6.Controls.Add(Me.Vtbl32)
        Me.GroupBox6.Controls.Add(Me.Label321)
        Me.GroupBox6.Controls.Add(Me.Label330)
        Me.GroupBox6.Controls.Add(Me.Label331)
        Me.GroupBox6.Controls.Add(Me.Label336)
        Me.GroupBox6.Controls.Add(Me.Label342)
        Me.GroupBox6.Controls.Add(Me.Label343)
        Me.GroupBox6.Controls.Add(Me.Label344)
        Me.GroupBox6.Controls.Add(Me.Label348)
        Me.GroupBox6.Controls.Add(Me.Label349)
        Me.GroupBox6.Controls.Add(Me.Label350)
        Me.GroupBox6.Controls.Add(Me.Label317)
        Me.GroupBox6.Controls.Add(Me.Label318)
        Me.GroupBox6.Controls.Add(Me.Label319)
        Me.GroupBox6.Controls.Add(Me.txtIDS2)
        Me.GroupBox6.Controls.Add(Me.txtIDS1)
        Me.GroupBox6.Controls.Add(Me.Label322)
        Me.GroupBox6.Controls.Add(Me.Label323)
        Me.GroupBox6.Controls.Add(Me.Label324)
        Me.GroupBox6.Controls.Add(Me.Label325)
        Me.GroupBox6.Controls.Add(Me.Label326)
        Me.GroupBox6.Controls.Add(Me.txtTEMP32)
        Me.GroupBox6.Controls.Add(Me.Label327)
        Me.GroupBox6.Controls.Add(Me.txtVGS12)
        Me.GroupBox6.Controls.Add(Me.txtVGS11)
        Me.GroupBox6.Controls.Add(Me.Label328)
        Me.GroupBox6.Controls.Add(Me.Label329)
        Me.GroupBox6.Controls.Add(Me.txtVGS02)
        Me.GroupBox6.Controls.Add(Me.cmbVGS2)
        Me.GroupBox6.Controls.Add(Me.txtVGS01)
        Me.GroupBox6.Controls.Add(Me.cmbVGS1)
        Me.GroupBox6.Controls.Add(Me.Label333)
        Me.GroupBox6.Controls.Add(Me.Label334)
        Me.GroupBox6.Controls.Add(Me.Label335)
        Me.GroupBox6.Controls.Add(Me.btn_VGS_CMP)
        Me.GroupBox6.Controls.Add(Me.Label339)
        Me.GroupBox6.Controls.Add(Me.btn_sVGS_CMP)
        Me.GroupBox6.Controls.Add(Me.Label340)
        Me.GroupBox6.Controls.Add(Me.Label341)
        Me.GroupBox6.Controls.Add(Me.txtTEMP22)
        Me.GroupBox6.Controls.Add(Me.txtTEMP12)
        Me.GroupBox6.Controls.Add(Me.Label345)
        Me.GroupBox6.Controls.Add(Me.Label346)
        Me.GroupBox6.Controls.Add(Me.Label347)
        Me.GroupBox6.Controls.Add(Me.btn_IDS_CMP)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 28)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1005, 402)
        Me.GroupBox6.TabIndex = 470
        Me.GroupBox6.TabStop = False
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Enabled = False
        Me.Label378.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label378.ForeColor = System.Drawing.Color.Black
        Me.Label378.Location = New System.Drawing.Point(216, 126)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(44, 17)
        Me.Label378.TabIndex = 877
        Me.Label378.Text = "degC"
        '
        'txtTEMP42
        '
        Me.txtTEMP42.Enabled = False
        Me.txtTEMP42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTEMP42.Location = New System.Drawing.Point(139, 123)
        Me.txtTEMP42.Name = "txtTEMP42"
        Me.txtTEMP42.Size = New System.Drawing.Size(70, 24)
        Me.txtTEMP42.TabIndex = 876
        Me.txtTEMP42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Enabled = False
        Me.Label379.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label379.ForeColor = System.Drawing.Color.Black
        Me.Label379.Location = New System.Drawing.Point(52, 128)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(69, 17)
        Me.Label379.TabIndex = 875
        Me.Label379.Text = "TEMP-4"
        '
        'btnRepeat6
        '
        Me.btnRepeat6.BackColor = System.Drawing.Color.Lime
        Me.btnRepeat6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRepeat6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRepeat6.ForeColor = System.Drawing.Color.Black
        Me.btnRepeat6.Location = New System.Drawing.Point(848, 286)
        Me.btnRepeat6.Name = "btnRepeat6"
        Me.btnRepeat6.Size = New System.Drawing.Size(127, 76)
        Me.btnRepeat6.TabIndex = 874
        Me.btnRepeat6.Text = "Get All Status"
        Me.btnRepeat6.UseVisualStyleBackColor = False
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label367.ForeColor = System.Drawing.Color.Black
        Me.Label367.Location = New System.Drawing.Point(753, 336)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(62, 17)
        Me.Label367.TabIndex = 873
        Me.Label367.Text = "0-4095"
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label368.ForeColor = System.Drawing.Color.Black
        Me.Label368.Location = New System.Drawing.Point(753, 315)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(62, 17)
        Me.Label368.TabIndex = 872
        Me.Label368.Text = "0-4095"
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label369.ForeColor = System.Drawing.Color.Black
        Me.Label369.Location = New System.Drawing.Point(753, 294)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(62, 17)
        Me.Label369.TabIndex = 871
        Me.Label369.Text = "0-4095"
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label370.ForeColor = System.Drawing.Color.Black
        Me.Label370.Location = New System.Drawing.Point(753, 273)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(62, 17)
        Me.Label370.TabIndex = 870
        Me.Label370.Text = "0-4095"
        '
        'BMIP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(1009, 687)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.txtParm10)
        Me.Controls.Add(Me.lblParm10)
        Me.Controls.Add(Me.cmbParm10)
        Me.Controls.Add(Me.btn_clrall)
        Me.Controls.Add(Me.lblParm9)
        Me.Controls.Add(Me.txtParm9)
        Me.Controls.Add(Me.lblParm8)
        Me.Controls.Add(Me.txtParm8)
        Me.Controls.Add(Me.lblParm7)
        Me.Controls.Add(Me.txtParm7)
        Me.Controls.Add(Me.btn_clrrd)
        Me.Controls.Add(Me.btn_clrsd)
        Me.Controls.Add(Me.lblParm6)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.lblParm4)
        Me.Controls.Add(Me.lblParm5)
        Me.Controls.Add(Me.Sd_frame)
        Me.Controls.Add(Me.lblParm3)
        Me.Controls.Add(Me.Lbl_Snd)
        Me.Controls.Add(Me.txtParm5)
        Me.Controls.Add(Me.Lbl_Rsp)
        Me.Controls.Add(Me.txtParm4)
        Me.Controls.Add(Me.Rd_frame)
        Me.Controls.Add(Me.txtParm3)
        Me.Controls.Add(Me.btn_EXIT)
        Me.Controls.Add(Me.txtParm6)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.cmbParm9)
        Me.Controls.Add(Me.cmbParm8)
        Me.Controls.Add(Me.cmbParm7)
        Me.Controls.Add(Me.cmbParm5)
        Me.Controls.Add(Me.cmbParm4)
        Me.Controls.Add(Me.cmbParm3)
        Me.Controls.Add(Me.cmbParm6)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BMIP"
        Me.Text = "DorreRio PelsaVik M&C GUI"
        Me.MenuStrip1.ResumeLayout(false)
        Me.MenuStrip1.PerformLayout
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.Panel10.ResumeLayout(false)
        Me.Panel10.PerformLayout
        Me.Panel4.ResumeLayout(false)
        Me.Panel4.PerformLayout
        Me.Panel3.ResumeLayout(false)
        Me.Panel3.PerformLayout
        Me.Panel2.ResumeLayout(false)
        Me.Panel2.PerformLayout
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        Me.Panel6.ResumeLayout(false)
        Me.Panel6.PerformLayout
        Me.Panel8.ResumeLayout(false)
        Me.Panel8.PerformLayout
        Me.Panel5.ResumeLayout(false)
        Me.Panel5.PerformLayout
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout
        Me.Panel9.ResumeLayout(false)
        Me.Panel9.PerformLayout
        Me.Panel7.ResumeLayout(false)
        Me.Panel7.PerformLayout
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        Me.GroupBox5.ResumeLayout(false)
        Me.GroupBox5.PerformLayout
        Me.GroupBox6.ResumeLayout(false)
        Me.GroupBox6.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
End Class

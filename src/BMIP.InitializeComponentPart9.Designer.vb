Partial Class BMIP
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        'Sd_srvc_D7h
        '
        Me.Sd_srvc_D7h.TabIndex = 481
        Me.Sd_srvc_D7h.Text = "sD7h"
        Me.Sd_srvc_D7h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_D8h
        '
        Me.Sd_srvc_D8h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_srvc_D8h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_D8h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_D8h.Location = New System.Drawing.Point(548, 246)
        Me.Sd_srvc_D8h.Name = "Sd_srvc_D8h"
        Me.Sd_srvc_D8h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_D8h.TabIndex = 482
        Me.Sd_srvc_D8h.Text = "sD8h"
        Me.Sd_srvc_D8h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_D5h
        '
        Me.Sd_srvc_D5h.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_D5h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_D5h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_D5h.Location = New System.Drawing.Point(548, 165)
        Me.Sd_srvc_D5h.Name = "Sd_srvc_D5h"
        Me.Sd_srvc_D5h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_D5h.TabIndex = 483
        Me.Sd_srvc_D5h.Text = "sD5h"
        Me.Sd_srvc_D5h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_D6h
        '
        Me.Sd_srvc_D6h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_srvc_D6h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_D6h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_D6h.Location = New System.Drawing.Point(548, 192)
        Me.Sd_srvc_D6h.Name = "Sd_srvc_D6h"
        Me.Sd_srvc_D6h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_D6h.TabIndex = 484
        Me.Sd_srvc_D6h.Text = "sD6h"
        Me.Sd_srvc_D6h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_D3h
        '
        Me.Sd_srvc_D3h.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_D3h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_D3h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_D3h.Location = New System.Drawing.Point(548, 111)
        Me.Sd_srvc_D3h.Name = "Sd_srvc_D3h"
        Me.Sd_srvc_D3h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_D3h.TabIndex = 485
        Me.Sd_srvc_D3h.Text = "sD3h"
        Me.Sd_srvc_D3h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_D2h
        '
        Me.Sd_srvc_D2h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_srvc_D2h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_D2h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_D2h.Location = New System.Drawing.Point(549, 84)
        Me.Sd_srvc_D2h.Name = "Sd_srvc_D2h"
        Me.Sd_srvc_D2h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_D2h.TabIndex = 486
        Me.Sd_srvc_D2h.Text = "sD2h"
        Me.Sd_srvc_D2h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_D1h
        '
        Me.Sd_srvc_D1h.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_D1h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_D1h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_D1h.Location = New System.Drawing.Point(548, 57)
        Me.Sd_srvc_D1h.Name = "Sd_srvc_D1h"
        Me.Sd_srvc_D1h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_D1h.TabIndex = 487
        Me.Sd_srvc_D1h.Text = "sD1h"
        Me.Sd_srvc_D1h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_E0h
        '
        Me.Sd_srvc_E0h.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_E0h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_E0h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_E0h.Location = New System.Drawing.Point(733, 85)
        Me.Sd_srvc_E0h.Name = "Sd_srvc_E0h"
        Me.Sd_srvc_E0h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_E0h.TabIndex = 488
        Me.Sd_srvc_E0h.Text = "sE0h"
        Me.Sd_srvc_E0h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_E2h
        '
        Me.Sd_srvc_E2h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_srvc_E2h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_E2h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_E2h.Location = New System.Drawing.Point(733, 139)
        Me.Sd_srvc_E2h.Name = "Sd_srvc_E2h"
        Me.Sd_srvc_E2h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_E2h.TabIndex = 489
        Me.Sd_srvc_E2h.Text = "sE2h"
        Me.Sd_srvc_E2h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_E1h
        '
        Me.Sd_srvc_E1h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_srvc_E1h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_E1h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_E1h.Location = New System.Drawing.Point(733, 112)
        Me.Sd_srvc_E1h.Name = "Sd_srvc_E1h"
        Me.Sd_srvc_E1h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_E1h.TabIndex = 490
        Me.Sd_srvc_E1h.Text = "sE1h"
        Me.Sd_srvc_E1h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_DCh
        '
        Me.Sd_srvc_DCh.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_DCh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_DCh.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_DCh.Location = New System.Drawing.Point(548, 354)
        Me.Sd_srvc_DCh.Name = "Sd_srvc_DCh"
        Me.Sd_srvc_DCh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_DCh.TabIndex = 491
        Me.Sd_srvc_DCh.Text = "sDCh"
        Me.Sd_srvc_DCh.UseVisualStyleBackColor = False
        '
        'Sd_srvc_FAh
        '
        Me.Sd_srvc_FAh.BackColor = System.Drawing.Color.Red
        Me.Sd_srvc_FAh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_FAh.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_FAh.Location = New System.Drawing.Point(929, 32)
        Me.Sd_srvc_FAh.Name = "Sd_srvc_FAh"
        Me.Sd_srvc_FAh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_FAh.TabIndex = 493
        Me.Sd_srvc_FAh.Text = "sFAh"
        Me.Sd_srvc_FAh.UseVisualStyleBackColor = False
        '
        'Sd_srvc_FCh
        '
        Me.Sd_srvc_FCh.BackColor = System.Drawing.Color.Salmon
        Me.Sd_srvc_FCh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_FCh.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_FCh.Location = New System.Drawing.Point(929, 86)
        Me.Sd_srvc_FCh.Name = "Sd_srvc_FCh"
        Me.Sd_srvc_FCh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_FCh.TabIndex = 494
        Me.Sd_srvc_FCh.Text = "sFCh"
        Me.Sd_srvc_FCh.UseVisualStyleBackColor = False
        '
        'Sd_srvc_FDh
        '
        Me.Sd_srvc_FDh.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_FDh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_FDh.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_FDh.Location = New System.Drawing.Point(929, 113)
        Me.Sd_srvc_FDh.Name = "Sd_srvc_FDh"
        Me.Sd_srvc_FDh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_FDh.TabIndex = 495
        Me.Sd_srvc_FDh.Text = "sFDh"
        Me.Sd_srvc_FDh.UseVisualStyleBackColor = False
        '
        'Sd_user_11h
        '
        Me.Sd_user_11h.BackColor = System.Drawing.Color.Lime
        Me.Sd_user_11h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_11h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_11h.Location = New System.Drawing.Point(330, 84)
        Me.Sd_user_11h.Name = "Sd_user_11h"
        Me.Sd_user_11h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_11h.TabIndex = 496
        Me.Sd_user_11h.Text = "11h"
        Me.Sd_user_11h.UseVisualStyleBackColor = False
        '
        'Sd_user_09h
        '
        Me.Sd_user_09h.BackColor = System.Drawing.Color.Lime
        Me.Sd_user_09h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_09h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_09h.Location = New System.Drawing.Point(141, 244)
        Me.Sd_user_09h.Name = "Sd_user_09h"
        Me.Sd_user_09h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_09h.TabIndex = 497
        Me.Sd_user_09h.Text = "09h"
        Me.Sd_user_09h.UseVisualStyleBackColor = False
        '
        'Sd_user_05h
        '
        Me.Sd_user_05h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_user_05h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_05h.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_05h.Location = New System.Drawing.Point(141, 136)
        Me.Sd_user_05h.Name = "Sd_user_05h"
        Me.Sd_user_05h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_05h.TabIndex = 498
        Me.Sd_user_05h.Text = "05h"
        Me.Sd_user_05h.UseVisualStyleBackColor = False
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.Black
        Me.Label182.Location = New System.Drawing.Point(404, 5)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(176, 20)
        Me.Label182.TabIndex = 500
        Me.Label182.Text = "Service Command"
        '
        'Sd_user_0Eh
        '
        Me.Sd_user_0Eh.BackColor = System.Drawing.Color.Salmon
        Me.Sd_user_0Eh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_0Eh.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_0Eh.Location = New System.Drawing.Point(141, 379)
        Me.Sd_user_0Eh.Name = "Sd_user_0Eh"
        Me.Sd_user_0Eh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_0Eh.TabIndex = 501
        Me.Sd_user_0Eh.Text = "0Eh"
        Me.Sd_user_0Eh.UseVisualStyleBackColor = False
        '
        'Sd_user_7Ch
        '
        Me.Sd_user_7Ch.BackColor = System.Drawing.Color.Violet
        Me.Sd_user_7Ch.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_7Ch.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_7Ch.Location = New System.Drawing.Point(328, 272)
        Me.Sd_user_7Ch.Name = "Sd_user_7Ch"
        Me.Sd_user_7Ch.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_7Ch.TabIndex = 502
        Me.Sd_user_7Ch.Text = "7Ch"
        Me.Sd_user_7Ch.UseVisualStyleBackColor = False
        '
        'Sd_user_7Dh
        '
        Me.Sd_user_7Dh.BackColor = System.Drawing.Color.Violet
        Me.Sd_user_7Dh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_7Dh.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_7Dh.Location = New System.Drawing.Point(328, 299)
        Me.Sd_user_7Dh.Name = "Sd_user_7Dh"
        Me.Sd_user_7Dh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_7Dh.TabIndex = 503
        Me.Sd_user_7Dh.Text = "7Dh"
        Me.Sd_user_7Dh.UseVisualStyleBackColor = False
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Black
        Me.Label190.Location = New System.Drawing.Point(38, 360)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(80, 14)
        Me.Label190.TabIndex = 509
        Me.Label190.Text = "GBANDFILT"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.Black
        Me.Label189.Location = New System.Drawing.Point(38, 386)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(78, 14)
        Me.Label189.TabIndex = 510
        Me.Label189.Text = "SBANDFILT"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.Black
        Me.Label191.Location = New System.Drawing.Point(823, 65)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(74, 14)
        Me.Label191.TabIndex = 513
        Me.Label191.Text = "GBUCINFO"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.Black
        Me.Label195.Location = New System.Drawing.Point(232, 280)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(68, 14)
        Me.Label195.TabIndex = 514
        Me.Label195.Text = "SENDFILE"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Black
        Me.Label194.Location = New System.Drawing.Point(232, 306)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(84, 14)
        Me.Label194.TabIndex = 515
        Me.Label194.Text = "STATUSFILE"
        '
        'Sd_user_7Bh
        '
        Me.Sd_user_7Bh.BackColor = System.Drawing.Color.Violet
        Me.Sd_user_7Bh.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_user_7Bh.ForeColor = System.Drawing.Color.Black
        Me.Sd_user_7Bh.Location = New System.Drawing.Point(330, 245)
        Me.Sd_user_7Bh.Name = "Sd_user_7Bh"
        Me.Sd_user_7Bh.Size = New System.Drawing.Size(60, 25)
        Me.Sd_user_7Bh.TabIndex = 522
        Me.Sd_user_7Bh.Text = "7Bh"
        Me.Sd_user_7Bh.UseVisualStyleBackColor = False
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.Black
        Me.Label202.Location = New System.Drawing.Point(232, 253)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(101, 14)
        Me.Label202.TabIndex = 523
        Me.Label202.Text = "PROG_UPDATE"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.Black
        Me.Label201.Location = New System.Drawing.Point(232, 333)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(63, 14)
        Me.Label201.TabIndex = 524
        Me.Label201.Text = "BUC_RST"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.Black
        Me.Label240.Location = New System.Drawing.Point(232, 198)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(112, 14)
        Me.Label240.TabIndex = 529
        Me.Label240.Text = "SFANCTRLMODE"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label239.ForeColor = System.Drawing.Color.Black
        Me.Label239.Location = New System.Drawing.Point(232, 225)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(109, 14)
        Me.Label239.TabIndex = 530
        Me.Label239.Text = "SFANCTRLDUTY"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.Black
        Me.Label238.Location = New System.Drawing.Point(38, 199)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(92, 14)
        Me.Label238.TabIndex = 531
        Me.Label238.Text = "RFANSTATUS"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label237.ForeColor = System.Drawing.Color.Black
        Me.Label237.Location = New System.Drawing.Point(38, 67)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(78, 14)
        Me.Label237.TabIndex = 532
        Me.Label237.Text = "SPAONOFF"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.Black
        Me.Label236.Location = New System.Drawing.Point(38, 308)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(63, 14)
        Me.Label236.TabIndex = 533
        Me.Label236.Text = "GPAPWR"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label235.ForeColor = System.Drawing.Color.Black
        Me.Label235.Location = New System.Drawing.Point(38, 145)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(71, 14)
        Me.Label235.TabIndex = 534
        Me.Label235.Text = "SATTGAIN"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.Black
        Me.Label228.Location = New System.Drawing.Point(38, 171)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(73, 14)
        Me.Label228.TabIndex = 535
        Me.Label228.Text = "GATTGAIN"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.Black
        Me.Label206.Location = New System.Drawing.Point(38, 119)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(77, 14)
        Me.Label206.TabIndex = 536
        Me.Label206.Text = "SCARFREQ"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.Black
        Me.Label205.Location = New System.Drawing.Point(38, 228)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(93, 14)
        Me.Label205.TabIndex = 537
        Me.Label205.Text = "GFANSTATUS"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label241.ForeColor = System.Drawing.Color.Black
        Me.Label241.Location = New System.Drawing.Point(232, 64)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(65, 14)
        Me.Label241.TabIndex = 540
        Me.Label241.Text = "SPLLREF"
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label245.ForeColor = System.Drawing.Color.Black
        Me.Label245.Location = New System.Drawing.Point(630, 120)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(79, 14)
        Me.Label245.TabIndex = 541
        Me.Label245.Text = "SDACCORR"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label244.ForeColor = System.Drawing.Color.Black
        Me.Label244.Location = New System.Drawing.Point(630, 147)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(77, 14)
        Me.Label244.TabIndex = 542
        Me.Label244.Text = "SDACDATA"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label243.ForeColor = System.Drawing.Color.Black
        Me.Label243.Location = New System.Drawing.Point(630, 93)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(81, 14)
        Me.Label243.TabIndex = 543
        Me.Label243.Text = "GDACCORR"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label254.ForeColor = System.Drawing.Color.Black
        Me.Label254.Location = New System.Drawing.Point(232, 38)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(67, 14)
        Me.Label254.TabIndex = 544
        Me.Label254.Text = "GPLLREF"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label253.ForeColor = System.Drawing.Color.Black
        Me.Label253.Location = New System.Drawing.Point(232, 173)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(101, 14)
        Me.Label253.TabIndex = 545
        Me.Label253.Text = "SEXTPSONOFF"
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label252.ForeColor = System.Drawing.Color.Black
        Me.Label252.Location = New System.Drawing.Point(38, 253)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(83, 14)
        Me.Label252.TabIndex = 546
        Me.Label252.Text = "GPSOUT_CH"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label251.ForeColor = System.Drawing.Color.Black
        Me.Label251.Location = New System.Drawing.Point(232, 119)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(85, 14)
        Me.Label251.TabIndex = 547
        Me.Label251.Text = "SLEDONOFF"
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label250.ForeColor = System.Drawing.Color.Black
        Me.Label250.Location = New System.Drawing.Point(232, 91)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(87, 14)
        Me.Label250.TabIndex = 548
        Me.Label250.Text = "GLEDONOFF"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label249.ForeColor = System.Drawing.Color.Black
        Me.Label249.Location = New System.Drawing.Point(38, 282)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(74, 14)
        Me.Label249.TabIndex = 549
        Me.Label249.Text = "GTEMP_CH"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label248.ForeColor = System.Drawing.Color.Black
        Me.Label248.Location = New System.Drawing.Point(38, 42)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(91, 14)
        Me.Label248.TabIndex = 550
        Me.Label248.Text = "GSYSSTATUS"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label247.ForeColor = System.Drawing.Color.Black
        Me.Label247.Location = New System.Drawing.Point(38, 333)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(86, 14)
        Me.Label247.TabIndex = 551
        Me.Label247.Text = "GSYSALARM"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.Black
        Me.Label246.Location = New System.Drawing.Point(232, 146)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(103, 14)
        Me.Label246.TabIndex = 552
        Me.Label246.Text = "GPEXTSONOFF"
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.Black
        Me.Label256.Location = New System.Drawing.Point(438, 93)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(113, 14)
        Me.Label256.TabIndex = 553
        Me.Label256.Text = "SPACOMPTABLE"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label255.ForeColor = System.Drawing.Color.Black
        Me.Label255.Location = New System.Drawing.Point(438, 64)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(115, 14)
        Me.Label255.TabIndex = 554
        Me.Label255.Text = "GPACOMPTABLE"
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label257.ForeColor = System.Drawing.Color.Black
        Me.Label257.Location = New System.Drawing.Point(823, 147)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(88, 14)
        Me.Label257.TabIndex = 555
        Me.Label257.Text = "SCMDALLOW"
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label265.ForeColor = System.Drawing.Color.Black
        Me.Label265.Location = New System.Drawing.Point(438, 146)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(110, 14)
        Me.Label265.TabIndex = 556
        Me.Label265.Text = "SPAFREQTABLE"
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.ForeColor = System.Drawing.Color.Black
        Me.Label264.Location = New System.Drawing.Point(438, 199)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(110, 14)
        Me.Label264.TabIndex = 557
        Me.Label264.Text = "SPATEMPTABLE"
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.Black
        Me.Label263.Location = New System.Drawing.Point(438, 173)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(112, 14)
        Me.Label263.TabIndex = 558
        Me.Label263.Text = "GPATEMPTABLE"
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label262.ForeColor = System.Drawing.Color.Black
        Me.Label262.Location = New System.Drawing.Point(438, 253)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(110, 14)
        Me.Label262.TabIndex = 559
        Me.Label262.Text = "SPAPOLYTABLE"
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label261.ForeColor = System.Drawing.Color.Black
        Me.Label261.Location = New System.Drawing.Point(438, 228)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(112, 14)
        Me.Label261.TabIndex = 560
        Me.Label261.Text = "GPAPOLYTABLE"
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label260.ForeColor = System.Drawing.Color.Black
        Me.Label260.Location = New System.Drawing.Point(438, 280)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(98, 14)
        Me.Label260.TabIndex = 561
        Me.Label260.Text = "GPARAWDATA"
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label259.ForeColor = System.Drawing.Color.Black
        Me.Label259.Location = New System.Drawing.Point(438, 307)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(90, 14)
        Me.Label259.TabIndex = 562
        Me.Label259.Text = "GALARMLOG"
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label258.ForeColor = System.Drawing.Color.Black
        Me.Label258.Location = New System.Drawing.Point(438, 120)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(112, 14)
        Me.Label258.TabIndex = 563
        Me.Label258.Text = "GPAFREQTABLE"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label276.ForeColor = System.Drawing.Color.Black
        Me.Label276.Location = New System.Drawing.Point(438, 388)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(94, 14)
        Me.Label276.TabIndex = 564
        Me.Label276.Text = "SPAOVERDET"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label275.ForeColor = System.Drawing.Color.Black
        Me.Label275.Location = New System.Drawing.Point(438, 363)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(96, 14)
        Me.Label275.TabIndex = 565
        Me.Label275.Text = "GPAOVERDET"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label274.ForeColor = System.Drawing.Color.Black
        Me.Label274.Location = New System.Drawing.Point(630, 67)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(87, 14)
        Me.Label274.TabIndex = 566
        Me.Label274.Text = "SPARAMVAL"
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label273.ForeColor = System.Drawing.Color.Black
        Me.Label273.Location = New System.Drawing.Point(631, 42)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(89, 14)
        Me.Label273.TabIndex = 567
        Me.Label273.Text = "GPARAMVAL"
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label272.ForeColor = System.Drawing.Color.Black
        Me.Label272.Location = New System.Drawing.Point(630, 205)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(84, 14)
        Me.Label272.TabIndex = 568
        Me.Label272.Text = "SDACTABLE"
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label271.ForeColor = System.Drawing.Color.Black
        Me.Label271.Location = New System.Drawing.Point(438, 336)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(89, 14)
        Me.Label271.TabIndex = 569
        Me.Label271.Text = "RALARMLOG"
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label270.ForeColor = System.Drawing.Color.Black
        Me.Label270.Location = New System.Drawing.Point(630, 174)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(86, 14)
        Me.Label270.TabIndex = 570
        Me.Label270.Text = "GDACTABLE"
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label269.ForeColor = System.Drawing.Color.Black
        Me.Label269.Location = New System.Drawing.Point(823, 121)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(133, 14)
        Me.Label269.TabIndex = 571
        Me.Label269.Text = "GSOFTWAREVER_EX"
        '
        'Label268
        '
        Me.Label268.AutoSize = True
        Me.Label268.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label268.ForeColor = System.Drawing.Color.Black
        Me.Label268.Location = New System.Drawing.Point(823, 94)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(72, 14)
        Me.Label268.TabIndex = 572
        Me.Label268.Text = "SBUCINFO"
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label267.ForeColor = System.Drawing.Color.Black
        Me.Label267.Location = New System.Drawing.Point(823, 40)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(92, 14)
        Me.Label267.TabIndex = 573
        Me.Label267.Text = "BUC_REBOOT"
        '
        'btn_CmdSrvc
        '
        Me.btn_CmdSrvc.BackColor = System.Drawing.Color.LightGray
        Me.btn_CmdSrvc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_CmdSrvc.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_CmdSrvc.ForeColor = System.Drawing.Color.Black
        Me.btn_CmdSrvc.Location = New System.Drawing.Point(561, 5)
        Me.btn_CmdSrvc.Name = "btn_CmdSrvc"
        Me.btn_CmdSrvc.Size = New System.Drawing.Size(83, 23)
        Me.btn_CmdSrvc.TabIndex = 575
        Me.btn_CmdSrvc.Text = "SERVICE"
        Me.btn_CmdSrvc.UseVisualStyleBackColor = False
        Me.btn_CmdSrvc.Visible = False
        '
        'Sd_srvc_E5h
        '
        Me.Sd_srvc_E5h.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_E5h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_E5h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_E5h.Location = New System.Drawing.Point(733, 220)
        Me.Sd_srvc_E5h.Name = "Sd_srvc_E5h"
        Me.Sd_srvc_E5h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_E5h.TabIndex = 576
        Me.Sd_srvc_E5h.Text = "sE5h"
        Me.Sd_srvc_E5h.UseVisualStyleBackColor = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(630, 229)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(100, 14)
        Me.Label63.TabIndex = 577
        Me.Label63.Text = "GIDSRAWDATA"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Black
        Me.Label181.Location = New System.Drawing.Point(630, 282)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(73, 14)
        Me.Label181.TabIndex = 578
        Me.Label181.Text = "GIFEQCAP"
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label266.ForeColor = System.Drawing.Color.Black
        Me.Label266.Location = New System.Drawing.Point(630, 256)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(71, 14)
        Me.Label266.TabIndex = 579
        Me.Label266.Text = "SIFEQCAP"
        '
        'Sd_srvc_E7h
        '
        Me.Sd_srvc_E7h.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_E7h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_E7h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_E7h.Location = New System.Drawing.Point(734, 273)
        Me.Sd_srvc_E7h.Name = "Sd_srvc_E7h"
        Me.Sd_srvc_E7h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_E7h.TabIndex = 580
        Me.Sd_srvc_E7h.Text = "sE7h"
        Me.Sd_srvc_E7h.UseVisualStyleBackColor = False
        '
        'Sd_srvc_E6h
        '
        Me.Sd_srvc_E6h.BackColor = System.Drawing.Color.Salmon
        Me.Sd_srvc_E6h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_E6h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_E6h.Location = New System.Drawing.Point(733, 247)
        Me.Sd_srvc_E6h.Name = "Sd_srvc_E6h"
        Me.Sd_srvc_E6h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_E6h.TabIndex = 581
        Me.Sd_srvc_E6h.Text = "sE6h"
        Me.Sd_srvc_E6h.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(438, 41)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(109, 14)
        Me.Label12.TabIndex = 582
        Me.Label12.Text = "GPARAWPOWER"
        '
        'Sd_srvc_D0h
        '
        Me.Sd_srvc_D0h.BackColor = System.Drawing.Color.Lime
        Me.Sd_srvc_D0h.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sd_srvc_D0h.ForeColor = System.Drawing.Color.Black
        Me.Sd_srvc_D0h.Location = New System.Drawing.Point(548, 30)
        Me.Sd_srvc_D0h.Name = "Sd_srvc_D0h"
        Me.Sd_srvc_D0h.Size = New System.Drawing.Size(60, 25)
        Me.Sd_srvc_D0h.TabIndex = 583
        Me.Sd_srvc_D0h.Text = "sD0h"
        Me.Sd_srvc_D0h.UseVisualStyleBackColor = False
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label305.ForeColor = System.Drawing.Color.Black
        Me.Label305.Location = New System.Drawing.Point(232, 364)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(71, 14)
        Me.Label305.TabIndex = 584
        Me.Label305.Text = "GBUCADR"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_E8h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_E9h)
        Me.GroupBox5.Controls.Add(Me.Label371)
        Me.GroupBox5.Controls.Add(Me.Label372)
        Me.GroupBox5.Controls.Add(Me.Sd_user_03h)
        Me.GroupBox5.Controls.Add(Me.Label204)
        Me.GroupBox5.Controls.Add(Me.Sd_user_FFh)
        Me.GroupBox5.Controls.Add(Me.Label305)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_D0h)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_E6h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_E7h)
        Me.GroupBox5.Controls.Add(Me.Label266)
        Me.GroupBox5.Controls.Add(Me.Label181)
        Me.GroupBox5.Controls.Add(Me.Label63)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_E5h)
        Me.GroupBox5.Controls.Add(Me.btn_CmdSrvc)
        Me.GroupBox5.Controls.Add(Me.Label267)
        Me.GroupBox5.Controls.Add(Me.Label268)
        Me.GroupBox5.Controls.Add(Me.Label269)
        Me.GroupBox5.Controls.Add(Me.Label270)
        Me.GroupBox5.Controls.Add(Me.Label271)
        Me.GroupBox5.Controls.Add(Me.Label272)
        Me.GroupBox5.Controls.Add(Me.Label273)
        Me.GroupBox5.Controls.Add(Me.Label274)
        Me.GroupBox5.Controls.Add(Me.Label275)
        Me.GroupBox5.Controls.Add(Me.Label276)
        Me.GroupBox5.Controls.Add(Me.Label258)
        Me.GroupBox5.Controls.Add(Me.Label259)
        Me.GroupBox5.Controls.Add(Me.Label260)
        Me.GroupBox5.Controls.Add(Me.Label261)
        Me.GroupBox5.Controls.Add(Me.Label262)
        Me.GroupBox5.Controls.Add(Me.Label263)
        Me.GroupBox5.Controls.Add(Me.Label264)
        Me.GroupBox5.Controls.Add(Me.Label265)
        Me.GroupBox5.Controls.Add(Me.Label257)
        Me.GroupBox5.Controls.Add(Me.Label255)
        Me.GroupBox5.Controls.Add(Me.Label256)
        Me.GroupBox5.Controls.Add(Me.Label246)
        Me.GroupBox5.Controls.Add(Me.Label247)
        Me.GroupBox5.Controls.Add(Me.Label248)
        Me.GroupBox5.Controls.Add(Me.Label249)
        Me.GroupBox5.Controls.Add(Me.Label250)
        Me.GroupBox5.Controls.Add(Me.Label251)
        Me.GroupBox5.Controls.Add(Me.Label252)
        Me.GroupBox5.Controls.Add(Me.Label253)
        Me.GroupBox5.Controls.Add(Me.Label254)
        Me.GroupBox5.Controls.Add(Me.Label243)
        Me.GroupBox5.Controls.Add(Me.Label244)
        Me.GroupBox5.Controls.Add(Me.Label245)
        Me.GroupBox5.Controls.Add(Me.Label241)
        Me.GroupBox5.Controls.Add(Me.Label205)
        Me.GroupBox5.Controls.Add(Me.Label206)
        Me.GroupBox5.Controls.Add(Me.Label228)
        Me.GroupBox5.Controls.Add(Me.Label235)
        Me.GroupBox5.Controls.Add(Me.Label236)
        Me.GroupBox5.Controls.Add(Me.Label237)
        Me.GroupBox5.Controls.Add(Me.Label238)
        Me.GroupBox5.Controls.Add(Me.Label239)
        Me.GroupBox5.Controls.Add(Me.Label240)
        Me.GroupBox5.Controls.Add(Me.Label201)
        Me.GroupBox5.Controls.Add(Me.Label202)
        Me.GroupBox5.Controls.Add(Me.Sd_user_7Bh)
        Me.GroupBox5.Controls.Add(Me.Label194)
        Me.GroupBox5.Controls.Add(Me.Label195)
        Me.GroupBox5.Controls.Add(Me.Label191)
        Me.GroupBox5.Controls.Add(Me.Label189)
        Me.GroupBox5.Controls.Add(Me.Label190)
        Me.GroupBox5.Controls.Add(Me.Sd_user_7Dh)
        Me.GroupBox5.Controls.Add(Me.Sd_user_7Ch)
        Me.GroupBox5.Controls.Add(Me.Sd_user_0Eh)
        Me.GroupBox5.Controls.Add(Me.Label182)
        Me.GroupBox5.Controls.Add(Me.Sd_user_05h)
        Me.GroupBox5.Controls.Add(Me.Sd_user_09h)
        Me.GroupBox5.Controls.Add(Me.Sd_user_11h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_FDh)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_FCh)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_FAh)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_DCh)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_E1h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_E2h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_E0h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_D1h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_D2h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_D3h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_D6h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_D5h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_D8h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_D7h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_D9h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_DBh)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_DDh)
        Me.GroupBox5.Controls.Add(Me.Sd_user_15h)
        Me.GroupBox5.Controls.Add(Me.Sd_user_06h)
        Me.GroupBox5.Controls.Add(Me.Sd_user_0Ah)
        Me.GroupBox5.Controls.Add(Me.Sd_user_0Bh)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_E3h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_E4h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_D4h)
        Me.GroupBox5.Controls.Add(Me.Sd_user_0Ch)
        Me.GroupBox5.Controls.Add(Me.Sd_user_13h)
        Me.GroupBox5.Controls.Add(Me.Label180)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_FBh)
        Me.GroupBox5.Controls.Add(Me.btn_CmdUser)
        Me.GroupBox5.Controls.Add(Me.Sd_user_01h)
        Me.GroupBox5.Controls.Add(Me.Sd_user_10h)
        Me.GroupBox5.Controls.Add(Me.Sd_user_16h)
        Me.GroupBox5.Controls.Add(Me.Sd_user_0Fh)
        Me.GroupBox5.Controls.Add(Me.Sd_user_14h)
        Me.GroupBox5.Controls.Add(Me.Sd_user_02h)
        Me.GroupBox5.Controls.Add(Me.Sd_user_07h)
        Me.GroupBox5.Controls.Add(Me.Sd_srvc_FEh)
    End Sub

End Class

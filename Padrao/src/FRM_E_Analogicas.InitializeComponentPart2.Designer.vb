Partial Class FRM_E_Analogicas
    Inherits System.Windows.Forms.Form

    'OBSERVAÇĂO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Năo o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'LBL_EA7
        '
        Me.LBL_EA7.Size = New System.Drawing.Size(63, 16)
        Me.LBL_EA7.TabIndex = 1109
        Me.LBL_EA7.Text = "LBL_EA7"
        Me.LBL_EA7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA7
        '
        Me.COMBO_EA7.FormattingEnabled = True
        Me.COMBO_EA7.Location = New System.Drawing.Point(6, 307)
        Me.COMBO_EA7.Name = "COMBO_EA7"
        Me.COMBO_EA7.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA7.TabIndex = 1110
        Me.COMBO_EA7.Text = "7"
        '
        'LBL_EA8
        '
        Me.LBL_EA8.AutoSize = True
        Me.LBL_EA8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA8.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA8.Location = New System.Drawing.Point(151, 354)
        Me.LBL_EA8.Name = "LBL_EA8"
        Me.LBL_EA8.Size = New System.Drawing.Size(63, 16)
        Me.LBL_EA8.TabIndex = 1111
        Me.LBL_EA8.Text = "LBL_EA8"
        Me.LBL_EA8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA8
        '
        Me.COMBO_EA8.FormattingEnabled = True
        Me.COMBO_EA8.Location = New System.Drawing.Point(6, 350)
        Me.COMBO_EA8.Name = "COMBO_EA8"
        Me.COMBO_EA8.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA8.TabIndex = 1112
        Me.COMBO_EA8.Text = "8"
        '
        'LBL_EA9
        '
        Me.LBL_EA9.AutoSize = True
        Me.LBL_EA9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA9.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA9.Location = New System.Drawing.Point(151, 397)
        Me.LBL_EA9.Name = "LBL_EA9"
        Me.LBL_EA9.Size = New System.Drawing.Size(63, 16)
        Me.LBL_EA9.TabIndex = 1113
        Me.LBL_EA9.Text = "LBL_EA9"
        Me.LBL_EA9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA9
        '
        Me.COMBO_EA9.FormattingEnabled = True
        Me.COMBO_EA9.Location = New System.Drawing.Point(6, 393)
        Me.COMBO_EA9.Name = "COMBO_EA9"
        Me.COMBO_EA9.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA9.TabIndex = 1114
        Me.COMBO_EA9.Text = "9"
        '
        'LBL_EA10
        '
        Me.LBL_EA10.AutoSize = True
        Me.LBL_EA10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA10.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA10.Location = New System.Drawing.Point(151, 440)
        Me.LBL_EA10.Name = "LBL_EA10"
        Me.LBL_EA10.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA10.TabIndex = 1115
        Me.LBL_EA10.Text = "LBL_EA10"
        Me.LBL_EA10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA10
        '
        Me.COMBO_EA10.FormattingEnabled = True
        Me.COMBO_EA10.Location = New System.Drawing.Point(6, 436)
        Me.COMBO_EA10.Name = "COMBO_EA10"
        Me.COMBO_EA10.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA10.TabIndex = 1116
        Me.COMBO_EA10.Text = "10"
        '
        'LBL_EA11
        '
        Me.LBL_EA11.AutoSize = True
        Me.LBL_EA11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA11.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA11.Location = New System.Drawing.Point(151, 487)
        Me.LBL_EA11.Name = "LBL_EA11"
        Me.LBL_EA11.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA11.TabIndex = 1117
        Me.LBL_EA11.Text = "LBL_EA11"
        Me.LBL_EA11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA11
        '
        Me.COMBO_EA11.FormattingEnabled = True
        Me.COMBO_EA11.Location = New System.Drawing.Point(6, 483)
        Me.COMBO_EA11.Name = "COMBO_EA11"
        Me.COMBO_EA11.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA11.TabIndex = 1118
        Me.COMBO_EA11.Text = "11"
        '
        'LBL_EA12
        '
        Me.LBL_EA12.AutoSize = True
        Me.LBL_EA12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA12.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA12.Location = New System.Drawing.Point(624, 10)
        Me.LBL_EA12.Name = "LBL_EA12"
        Me.LBL_EA12.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA12.TabIndex = 1119
        Me.LBL_EA12.Text = "LBL_EA12"
        Me.LBL_EA12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA12
        '
        Me.COMBO_EA12.FormattingEnabled = True
        Me.COMBO_EA12.Location = New System.Drawing.Point(479, 6)
        Me.COMBO_EA12.Name = "COMBO_EA12"
        Me.COMBO_EA12.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA12.TabIndex = 1120
        Me.COMBO_EA12.Text = "12"
        '
        'LBL_EA13
        '
        Me.LBL_EA13.AutoSize = True
        Me.LBL_EA13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA13.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA13.Location = New System.Drawing.Point(624, 53)
        Me.LBL_EA13.Name = "LBL_EA13"
        Me.LBL_EA13.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA13.TabIndex = 1121
        Me.LBL_EA13.Text = "LBL_EA13"
        Me.LBL_EA13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA13
        '
        Me.COMBO_EA13.FormattingEnabled = True
        Me.COMBO_EA13.Location = New System.Drawing.Point(479, 49)
        Me.COMBO_EA13.Name = "COMBO_EA13"
        Me.COMBO_EA13.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA13.TabIndex = 1122
        Me.COMBO_EA13.Text = "13"
        '
        'LBL_EA14
        '
        Me.LBL_EA14.AutoSize = True
        Me.LBL_EA14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA14.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA14.Location = New System.Drawing.Point(624, 96)
        Me.LBL_EA14.Name = "LBL_EA14"
        Me.LBL_EA14.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA14.TabIndex = 1123
        Me.LBL_EA14.Text = "LBL_EA14"
        Me.LBL_EA14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA14
        '
        Me.COMBO_EA14.FormattingEnabled = True
        Me.COMBO_EA14.Location = New System.Drawing.Point(479, 92)
        Me.COMBO_EA14.Name = "COMBO_EA14"
        Me.COMBO_EA14.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA14.TabIndex = 1124
        Me.COMBO_EA14.Text = "14"
        '
        'LBL_EA15
        '
        Me.LBL_EA15.AutoSize = True
        Me.LBL_EA15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA15.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA15.Location = New System.Drawing.Point(624, 139)
        Me.LBL_EA15.Name = "LBL_EA15"
        Me.LBL_EA15.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA15.TabIndex = 1125
        Me.LBL_EA15.Text = "LBL_EA15"
        Me.LBL_EA15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA15
        '
        Me.COMBO_EA15.FormattingEnabled = True
        Me.COMBO_EA15.Location = New System.Drawing.Point(479, 135)
        Me.COMBO_EA15.Name = "COMBO_EA15"
        Me.COMBO_EA15.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA15.TabIndex = 1126
        Me.COMBO_EA15.Text = "15"
        '
        'EA1
        '
        Me.EA1.BackColor = System.Drawing.Color.Silver
        Me.EA1.Controls.Add(Me.LBL_EA47)
        Me.EA1.Controls.Add(Me.COMBO_EA47)
        Me.EA1.Controls.Add(Me.LBL_EA46)
        Me.EA1.Controls.Add(Me.COMBO_EA46)
        Me.EA1.Controls.Add(Me.LBL_EA40)
        Me.EA1.Controls.Add(Me.LBL_EA45)
        Me.EA1.Controls.Add(Me.LBL_VEA39)
        Me.EA1.Controls.Add(Me.LBL_VEA40)
        Me.EA1.Controls.Add(Me.COMBO_EA40)
        Me.EA1.Controls.Add(Me.COMBO_EA41)
        Me.EA1.Controls.Add(Me.COMBO_EA45)
        Me.EA1.Controls.Add(Me.LBL_VEA38)
        Me.EA1.Controls.Add(Me.LBL_VEA41)
        Me.EA1.Controls.Add(Me.LBL_EA39)
        Me.EA1.Controls.Add(Me.LBL_EA41)
        Me.EA1.Controls.Add(Me.LBL_EA44)
        Me.EA1.Controls.Add(Me.LBL_VEA37)
        Me.EA1.Controls.Add(Me.LBL_VEA42)
        Me.EA1.Controls.Add(Me.LBL_VEA47)
        Me.EA1.Controls.Add(Me.COMBO_EA39)
        Me.EA1.Controls.Add(Me.COMBO_EA42)
        Me.EA1.Controls.Add(Me.COMBO_EA44)
        Me.EA1.Controls.Add(Me.LBL_VEA43)
        Me.EA1.Controls.Add(Me.LBL_VEA46)
        Me.EA1.Controls.Add(Me.LBL_EA38)
        Me.EA1.Controls.Add(Me.COMBO_EA37)
        Me.EA1.Controls.Add(Me.LBL_EA42)
        Me.EA1.Controls.Add(Me.LBL_EA43)
        Me.EA1.Controls.Add(Me.COMBO_EA43)
        Me.EA1.Controls.Add(Me.LBL_EA37)
        Me.EA1.Controls.Add(Me.LBL_VEA44)
        Me.EA1.Controls.Add(Me.COMBO_EA38)
        Me.EA1.Controls.Add(Me.LBL_VEA45)
        Me.EA1.Controls.Add(Me.COMBO_EA33)
        Me.EA1.Controls.Add(Me.COMBO_EA34)
        Me.EA1.Controls.Add(Me.LBL_VEA33)
        Me.EA1.Controls.Add(Me.LBL_EA34)
        Me.EA1.Controls.Add(Me.COMBO_EA35)
        Me.EA1.Controls.Add(Me.LBL_EA35)
        Me.EA1.Controls.Add(Me.COMBO_EA36)
        Me.EA1.Controls.Add(Me.LBL_EA36)
        Me.EA1.Controls.Add(Me.LBL_VEA36)
        Me.EA1.Controls.Add(Me.LBL_EA33)
        Me.EA1.Controls.Add(Me.LBL_VEA35)
        Me.EA1.Controls.Add(Me.LBL_VEA34)
        Me.EA1.Controls.Add(Me.LBL_VEA32)
        Me.EA1.Controls.Add(Me.COMBO_EA29)
        Me.EA1.Controls.Add(Me.LBL_EA29)
        Me.EA1.Controls.Add(Me.LBL_VEA31)
        Me.EA1.Controls.Add(Me.LBL_EA32)
        Me.EA1.Controls.Add(Me.LBL_VEA30)
        Me.EA1.Controls.Add(Me.COMBO_EA30)
        Me.EA1.Controls.Add(Me.COMBO_EA32)
        Me.EA1.Controls.Add(Me.LBL_VEA29)
        Me.EA1.Controls.Add(Me.LBL_EA30)
        Me.EA1.Controls.Add(Me.LBL_EA31)
        Me.EA1.Controls.Add(Me.COMBO_EA31)
        Me.EA1.Controls.Add(Me.COMBO_EA24)
        Me.EA1.Controls.Add(Me.LBL_VEA24)
        Me.EA1.Controls.Add(Me.LBL_EA24)
        Me.EA1.Controls.Add(Me.COMBO_EA28)
        Me.EA1.Controls.Add(Me.LBL_EA27)
        Me.EA1.Controls.Add(Me.LBL_EA28)
        Me.EA1.Controls.Add(Me.COMBO_EA27)
        Me.EA1.Controls.Add(Me.LBL_VEA25)
        Me.EA1.Controls.Add(Me.LBL_EA26)
        Me.EA1.Controls.Add(Me.COMBO_EA26)
        Me.EA1.Controls.Add(Me.LBL_VEA26)
        Me.EA1.Controls.Add(Me.LBL_EA25)
        Me.EA1.Controls.Add(Me.LBL_VEA28)
        Me.EA1.Controls.Add(Me.COMBO_EA25)
        Me.EA1.Controls.Add(Me.LBL_VEA27)
        Me.EA1.Location = New System.Drawing.Point(4, 25)
        Me.EA1.Name = "EA1"
        Me.EA1.Size = New System.Drawing.Size(986, 528)
        Me.EA1.TabIndex = 3
        Me.EA1.Text = "EA1"
        '
        'LBL_EA47
        '
        Me.LBL_EA47.AutoSize = True
        Me.LBL_EA47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA47.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA47.Location = New System.Drawing.Point(620, 490)
        Me.LBL_EA47.Name = "LBL_EA47"
        Me.LBL_EA47.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA47.TabIndex = 1374
        Me.LBL_EA47.Text = "LBL EA47"
        Me.LBL_EA47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA47
        '
        Me.COMBO_EA47.FormattingEnabled = True
        Me.COMBO_EA47.Location = New System.Drawing.Point(475, 486)
        Me.COMBO_EA47.Name = "COMBO_EA47"
        Me.COMBO_EA47.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA47.TabIndex = 1375
        Me.COMBO_EA47.Text = "47"
        '
        'LBL_EA46
        '
        Me.LBL_EA46.AutoSize = True
        Me.LBL_EA46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA46.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA46.Location = New System.Drawing.Point(620, 447)
        Me.LBL_EA46.Name = "LBL_EA46"
        Me.LBL_EA46.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA46.TabIndex = 1376
        Me.LBL_EA46.Text = "LBL EA46"
        Me.LBL_EA46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA46
        '
        Me.COMBO_EA46.FormattingEnabled = True
        Me.COMBO_EA46.Location = New System.Drawing.Point(475, 443)
        Me.COMBO_EA46.Name = "COMBO_EA46"
        Me.COMBO_EA46.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA46.TabIndex = 1377
        Me.COMBO_EA46.Text = "46"
        '
        'LBL_EA40
        '
        Me.LBL_EA40.AutoSize = True
        Me.LBL_EA40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA40.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA40.Location = New System.Drawing.Point(620, 189)
        Me.LBL_EA40.Name = "LBL_EA40"
        Me.LBL_EA40.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA40.TabIndex = 1388
        Me.LBL_EA40.Text = "LBL EA40"
        Me.LBL_EA40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_EA45
        '
        Me.LBL_EA45.AutoSize = True
        Me.LBL_EA45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA45.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA45.Location = New System.Drawing.Point(620, 404)
        Me.LBL_EA45.Name = "LBL_EA45"
        Me.LBL_EA45.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA45.TabIndex = 1378
        Me.LBL_EA45.Text = "LBL EA45"
        Me.LBL_EA45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_VEA39
        '
        Me.LBL_VEA39.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA39.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA39.Location = New System.Drawing.Point(551, 142)
        Me.LBL_VEA39.Name = "LBL_VEA39"
        Me.LBL_VEA39.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA39.TabIndex = 1398
        Me.LBL_VEA39.Text = "39"
        Me.LBL_VEA39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA40
        '
        Me.LBL_VEA40.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA40.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA40.Location = New System.Drawing.Point(551, 185)
        Me.LBL_VEA40.Name = "LBL_VEA40"
        Me.LBL_VEA40.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA40.TabIndex = 1399
        Me.LBL_VEA40.Text = "40"
        Me.LBL_VEA40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_EA40
        '
        Me.COMBO_EA40.FormattingEnabled = True
        Me.COMBO_EA40.Location = New System.Drawing.Point(475, 185)
        Me.COMBO_EA40.Name = "COMBO_EA40"
        Me.COMBO_EA40.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA40.TabIndex = 1389
        Me.COMBO_EA40.Text = "40"
        '
        'COMBO_EA41
        '
        Me.COMBO_EA41.FormattingEnabled = True
        Me.COMBO_EA41.Location = New System.Drawing.Point(475, 228)
        Me.COMBO_EA41.Name = "COMBO_EA41"
        Me.COMBO_EA41.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA41.TabIndex = 1387
        Me.COMBO_EA41.Text = "41"
        '
        'COMBO_EA45
        '
        Me.COMBO_EA45.FormattingEnabled = True
        Me.COMBO_EA45.Location = New System.Drawing.Point(475, 400)
        Me.COMBO_EA45.Name = "COMBO_EA45"
        Me.COMBO_EA45.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA45.TabIndex = 1379
        Me.COMBO_EA45.Text = "45"
        '
        'LBL_VEA38
        '
        Me.LBL_VEA38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA38.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA38.Location = New System.Drawing.Point(551, 99)
        Me.LBL_VEA38.Name = "LBL_VEA38"
        Me.LBL_VEA38.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA38.TabIndex = 1397
        Me.LBL_VEA38.Text = "38"
        Me.LBL_VEA38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA41
        '
        Me.LBL_VEA41.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA41.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA41.Location = New System.Drawing.Point(551, 228)
        Me.LBL_VEA41.Name = "LBL_VEA41"
        Me.LBL_VEA41.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA41.TabIndex = 1400
        Me.LBL_VEA41.Text = "41"
        Me.LBL_VEA41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA39
        '
        Me.LBL_EA39.AutoSize = True
        Me.LBL_EA39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA39.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA39.Location = New System.Drawing.Point(620, 146)
        Me.LBL_EA39.Name = "LBL_EA39"
        Me.LBL_EA39.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA39.TabIndex = 1390
        Me.LBL_EA39.Text = "LBL EA39"
        Me.LBL_EA39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_EA41
        '
        Me.LBL_EA41.AutoSize = True
        Me.LBL_EA41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA41.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA41.Location = New System.Drawing.Point(620, 232)
        Me.LBL_EA41.Name = "LBL_EA41"
        Me.LBL_EA41.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA41.TabIndex = 1386
        Me.LBL_EA41.Text = "LBL EA41"
        Me.LBL_EA41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_EA44
        '
        Me.LBL_EA44.AutoSize = True
        Me.LBL_EA44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA44.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA44.Location = New System.Drawing.Point(620, 361)
        Me.LBL_EA44.Name = "LBL_EA44"
        Me.LBL_EA44.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA44.TabIndex = 1380
        Me.LBL_EA44.Text = "LBL EA44"
        Me.LBL_EA44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_VEA37
        '
        Me.LBL_VEA37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA37.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA37.Location = New System.Drawing.Point(551, 56)
        Me.LBL_VEA37.Name = "LBL_VEA37"
        Me.LBL_VEA37.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA37.TabIndex = 1396
        Me.LBL_VEA37.Text = "37"
        Me.LBL_VEA37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA42
        '
        Me.LBL_VEA42.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA42.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA42.Location = New System.Drawing.Point(551, 271)
        Me.LBL_VEA42.Name = "LBL_VEA42"
        Me.LBL_VEA42.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA42.TabIndex = 1401
        Me.LBL_VEA42.Text = "42"
        Me.LBL_VEA42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA47
        '
        Me.LBL_VEA47.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA47.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA47.Location = New System.Drawing.Point(551, 486)
        Me.LBL_VEA47.Name = "LBL_VEA47"
        Me.LBL_VEA47.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA47.TabIndex = 1406
        Me.LBL_VEA47.Text = "47"
        Me.LBL_VEA47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_EA39
        '
        Me.COMBO_EA39.FormattingEnabled = True
        Me.COMBO_EA39.Location = New System.Drawing.Point(475, 142)
        Me.COMBO_EA39.Name = "COMBO_EA39"
        Me.COMBO_EA39.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA39.TabIndex = 1391
        Me.COMBO_EA39.Text = "39"
        '
        'COMBO_EA42
        '
        Me.COMBO_EA42.FormattingEnabled = True
        Me.COMBO_EA42.Location = New System.Drawing.Point(475, 271)
        Me.COMBO_EA42.Name = "COMBO_EA42"
        Me.COMBO_EA42.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA42.TabIndex = 1385
        Me.COMBO_EA42.Text = "42"
        '
        'COMBO_EA44
        '
        Me.COMBO_EA44.FormattingEnabled = True
        Me.COMBO_EA44.Location = New System.Drawing.Point(475, 357)
        Me.COMBO_EA44.Name = "COMBO_EA44"
        Me.COMBO_EA44.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA44.TabIndex = 1381
        Me.COMBO_EA44.Text = "44"
        '
        'LBL_VEA43
        '
        Me.LBL_VEA43.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA43.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA43.Location = New System.Drawing.Point(551, 314)
        Me.LBL_VEA43.Name = "LBL_VEA43"
        Me.LBL_VEA43.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA43.TabIndex = 1402
        Me.LBL_VEA43.Text = "43"
        Me.LBL_VEA43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA46
        '
        Me.LBL_VEA46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA46.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA46.Location = New System.Drawing.Point(551, 443)
        Me.LBL_VEA46.Name = "LBL_VEA46"
        Me.LBL_VEA46.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA46.TabIndex = 1405
        Me.LBL_VEA46.Text = "46"
        Me.LBL_VEA46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA38
        '
        Me.LBL_EA38.AutoSize = True
        Me.LBL_EA38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA38.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA38.Location = New System.Drawing.Point(620, 103)
        Me.LBL_EA38.Name = "LBL_EA38"
        Me.LBL_EA38.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA38.TabIndex = 1392
        Me.LBL_EA38.Text = "LBL EA38"
        Me.LBL_EA38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA37
        '
        Me.COMBO_EA37.FormattingEnabled = True
        Me.COMBO_EA37.Location = New System.Drawing.Point(475, 56)
        Me.COMBO_EA37.Name = "COMBO_EA37"
        Me.COMBO_EA37.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA37.TabIndex = 1395
        Me.COMBO_EA37.Text = "37"
        '
        'LBL_EA42
        '
        Me.LBL_EA42.AutoSize = True
        Me.LBL_EA42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA42.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA42.Location = New System.Drawing.Point(620, 275)
        Me.LBL_EA42.Name = "LBL_EA42"
        Me.LBL_EA42.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA42.TabIndex = 1384
        Me.LBL_EA42.Text = "LBL EA42"
        Me.LBL_EA42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_EA43
        '
        Me.LBL_EA43.AutoSize = True
        Me.LBL_EA43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA43.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA43.Location = New System.Drawing.Point(620, 318)
        Me.LBL_EA43.Name = "LBL_EA43"
        Me.LBL_EA43.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA43.TabIndex = 1382
        Me.LBL_EA43.Text = "LBL EA43"
        Me.LBL_EA43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA43
        '
        Me.COMBO_EA43.FormattingEnabled = True
        Me.COMBO_EA43.Location = New System.Drawing.Point(475, 314)
        Me.COMBO_EA43.Name = "COMBO_EA43"
        Me.COMBO_EA43.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA43.TabIndex = 1383
        Me.COMBO_EA43.Text = "43"
        '
        'LBL_EA37
        '
        Me.LBL_EA37.AutoSize = True
        Me.LBL_EA37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA37.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA37.Location = New System.Drawing.Point(620, 60)
        Me.LBL_EA37.Name = "LBL_EA37"
        Me.LBL_EA37.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA37.TabIndex = 1394
        Me.LBL_EA37.Text = "LBL EA37"
        Me.LBL_EA37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_VEA44
        '
        Me.LBL_VEA44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA44.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA44.Location = New System.Drawing.Point(551, 357)
        Me.LBL_VEA44.Name = "LBL_VEA44"
        Me.LBL_VEA44.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA44.TabIndex = 1403
        Me.LBL_VEA44.Text = "44"
        Me.LBL_VEA44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_EA38
        '
        Me.COMBO_EA38.FormattingEnabled = True
        Me.COMBO_EA38.Location = New System.Drawing.Point(475, 99)
        Me.COMBO_EA38.Name = "COMBO_EA38"
        Me.COMBO_EA38.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA38.TabIndex = 1393
        Me.COMBO_EA38.Text = "38"
        '
        'LBL_VEA45
        '
        Me.LBL_VEA45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA45.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA45.Location = New System.Drawing.Point(551, 400)
        Me.LBL_VEA45.Name = "LBL_VEA45"
        Me.LBL_VEA45.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA45.TabIndex = 1404
        Me.LBL_VEA45.Text = "45"
        Me.LBL_VEA45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_EA33
        '
        Me.COMBO_EA33.FormattingEnabled = True
        Me.COMBO_EA33.Location = New System.Drawing.Point(3, 400)
        Me.COMBO_EA33.Name = "COMBO_EA33"
        Me.COMBO_EA33.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA33.TabIndex = 1363
        Me.COMBO_EA33.Text = "33"
        '
        'COMBO_EA34
        '
        Me.COMBO_EA34.FormattingEnabled = True
        Me.COMBO_EA34.Location = New System.Drawing.Point(3, 443)
        Me.COMBO_EA34.Name = "COMBO_EA34"
        Me.COMBO_EA34.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA34.TabIndex = 1369
        Me.COMBO_EA34.Text = "34"
        '
        'LBL_VEA33
        '
        Me.LBL_VEA33.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA33.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA33.Location = New System.Drawing.Point(79, 400)
        Me.LBL_VEA33.Name = "LBL_VEA33"
        Me.LBL_VEA33.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA33.TabIndex = 1370
        Me.LBL_VEA33.Tag = ""
        Me.LBL_VEA33.Text = "33"
        Me.LBL_VEA33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA34
        '
        Me.LBL_EA34.AutoSize = True
        Me.LBL_EA34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA34.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA34.Location = New System.Drawing.Point(148, 447)
        Me.LBL_EA34.Name = "LBL_EA34"
        Me.LBL_EA34.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA34.TabIndex = 1368
        Me.LBL_EA34.Text = "LBL EA34"
        Me.LBL_EA34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA35
        '
        Me.COMBO_EA35.FormattingEnabled = True
        Me.COMBO_EA35.Location = New System.Drawing.Point(3, 486)
        Me.COMBO_EA35.Name = "COMBO_EA35"
        Me.COMBO_EA35.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA35.TabIndex = 1367
        Me.COMBO_EA35.Text = "35"
        '
        'LBL_EA35
        '
        Me.LBL_EA35.AutoSize = True
        Me.LBL_EA35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA35.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA35.Location = New System.Drawing.Point(148, 490)
        Me.LBL_EA35.Name = "LBL_EA35"
        Me.LBL_EA35.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA35.TabIndex = 1366
        Me.LBL_EA35.Text = "LBL EA35"
        Me.LBL_EA35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA36
        '
        Me.COMBO_EA36.FormattingEnabled = True
        Me.COMBO_EA36.Location = New System.Drawing.Point(475, 13)
        Me.COMBO_EA36.Name = "COMBO_EA36"
        Me.COMBO_EA36.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA36.TabIndex = 1365
        Me.COMBO_EA36.Text = "36"
        '
        'LBL_EA36
        '
        Me.LBL_EA36.AutoSize = True
        Me.LBL_EA36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA36.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA36.Location = New System.Drawing.Point(620, 17)
        Me.LBL_EA36.Name = "LBL_EA36"
        Me.LBL_EA36.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA36.TabIndex = 1364
        Me.LBL_EA36.Text = "LBL EA36"
        Me.LBL_EA36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_VEA36
        '
        Me.LBL_VEA36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA36.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA36.Location = New System.Drawing.Point(551, 13)
        Me.LBL_VEA36.Name = "LBL_VEA36"
        Me.LBL_VEA36.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA36.TabIndex = 1373
        Me.LBL_VEA36.Text = "36"
        Me.LBL_VEA36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA33
        '
        Me.LBL_EA33.AutoSize = True
        Me.LBL_EA33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA33.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA33.Location = New System.Drawing.Point(148, 404)
        Me.LBL_EA33.Name = "LBL_EA33"
        Me.LBL_EA33.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA33.TabIndex = 1362
        Me.LBL_EA33.Text = "LBL EA33"
        Me.LBL_EA33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_VEA35
        '
        Me.LBL_VEA35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA35.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA35.Location = New System.Drawing.Point(79, 486)
        Me.LBL_VEA35.Name = "LBL_VEA35"
        Me.LBL_VEA35.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA35.TabIndex = 1372
        Me.LBL_VEA35.Text = "35"
        Me.LBL_VEA35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA34
        '
        Me.LBL_VEA34.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA34.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA34.Location = New System.Drawing.Point(79, 443)
        Me.LBL_VEA34.Name = "LBL_VEA34"
        Me.LBL_VEA34.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA34.TabIndex = 1371
        Me.LBL_VEA34.Text = "34"
        Me.LBL_VEA34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA32
        '
        Me.LBL_VEA32.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA32.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA32.Location = New System.Drawing.Point(79, 357)
        Me.LBL_VEA32.Name = "LBL_VEA32"
        Me.LBL_VEA32.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA32.TabIndex = 1361
        Me.LBL_VEA32.Text = "32"
        Me.LBL_VEA32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_EA29
        '
        Me.COMBO_EA29.FormattingEnabled = True
        Me.COMBO_EA29.Location = New System.Drawing.Point(3, 228)
        Me.COMBO_EA29.Name = "COMBO_EA29"
        Me.COMBO_EA29.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA29.TabIndex = 1357
        Me.COMBO_EA29.Text = "29"
        '
        'LBL_EA29
        '
        Me.LBL_EA29.AutoSize = True
        Me.LBL_EA29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA29.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA29.Location = New System.Drawing.Point(148, 232)
        Me.LBL_EA29.Name = "LBL_EA29"
        Me.LBL_EA29.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA29.TabIndex = 1356
        Me.LBL_EA29.Text = "LBL_EA29"
        Me.LBL_EA29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_VEA31
        '
        Me.LBL_VEA31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA31.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA31.Location = New System.Drawing.Point(79, 314)
        Me.LBL_VEA31.Name = "LBL_VEA31"
        Me.LBL_VEA31.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA31.TabIndex = 1360
        Me.LBL_VEA31.Text = "31"
        Me.LBL_VEA31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA32
        '
        Me.LBL_EA32.AutoSize = True
        Me.LBL_EA32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA32.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA32.Location = New System.Drawing.Point(148, 361)
        Me.LBL_EA32.Name = "LBL_EA32"
        Me.LBL_EA32.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA32.TabIndex = 1350
        Me.LBL_EA32.Text = "LBL_EA32"
        Me.LBL_EA32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_VEA30
        '
        Me.LBL_VEA30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA30.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA30.Location = New System.Drawing.Point(79, 271)
        Me.LBL_VEA30.Name = "LBL_VEA30"
        Me.LBL_VEA30.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA30.TabIndex = 1359
        Me.LBL_VEA30.Text = "30"
        Me.LBL_VEA30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_EA30
        '
        Me.COMBO_EA30.FormattingEnabled = True
        Me.COMBO_EA30.Location = New System.Drawing.Point(3, 271)
        Me.COMBO_EA30.Name = "COMBO_EA30"
        Me.COMBO_EA30.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA30.TabIndex = 1355
        Me.COMBO_EA30.Text = "30"
        '
        'COMBO_EA32
        '
        Me.COMBO_EA32.FormattingEnabled = True
        Me.COMBO_EA32.Location = New System.Drawing.Point(3, 357)
        Me.COMBO_EA32.Name = "COMBO_EA32"
        Me.COMBO_EA32.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA32.TabIndex = 1351
        Me.COMBO_EA32.Text = "32"
        '
        'LBL_VEA29
        '
        Me.LBL_VEA29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA29.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA29.Location = New System.Drawing.Point(79, 228)
        Me.LBL_VEA29.Name = "LBL_VEA29"
        Me.LBL_VEA29.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA29.TabIndex = 1358
        Me.LBL_VEA29.Text = "29"
        Me.LBL_VEA29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA30
        '
        Me.LBL_EA30.AutoSize = True
        Me.LBL_EA30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA30.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA30.Location = New System.Drawing.Point(148, 275)
        Me.LBL_EA30.Name = "LBL_EA30"
        Me.LBL_EA30.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA30.TabIndex = 1354
        Me.LBL_EA30.Text = "LBL_EA30"
        Me.LBL_EA30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_EA31
        '
        Me.LBL_EA31.AutoSize = True
        Me.LBL_EA31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA31.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA31.Location = New System.Drawing.Point(148, 318)
        Me.LBL_EA31.Name = "LBL_EA31"
        Me.LBL_EA31.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA31.TabIndex = 1352
        Me.LBL_EA31.Text = "LBL_EA31"
        Me.LBL_EA31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA31
        '
        Me.COMBO_EA31.FormattingEnabled = True
        Me.COMBO_EA31.Location = New System.Drawing.Point(3, 314)
        Me.COMBO_EA31.Name = "COMBO_EA31"
        Me.COMBO_EA31.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA31.TabIndex = 1353
        Me.COMBO_EA31.Text = "31"
        '
        'COMBO_EA24
        '
        Me.COMBO_EA24.FormattingEnabled = True
        Me.COMBO_EA24.Location = New System.Drawing.Point(3, 13)
        Me.COMBO_EA24.Name = "COMBO_EA24"
        Me.COMBO_EA24.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA24.TabIndex = 1348
        Me.COMBO_EA24.Text = "24"
        '
        'LBL_VEA24
        '
        Me.LBL_VEA24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA24.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA24.Location = New System.Drawing.Point(79, 13)
        Me.LBL_VEA24.Name = "LBL_VEA24"
        Me.LBL_VEA24.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA24.TabIndex = 1349
        Me.LBL_VEA24.Text = "24"
        Me.LBL_VEA24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA24
        '
        Me.LBL_EA24.AutoSize = True
        Me.LBL_EA24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA24.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA24.Location = New System.Drawing.Point(148, 17)
        Me.LBL_EA24.Name = "LBL_EA24"
        Me.LBL_EA24.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA24.TabIndex = 1347
        Me.LBL_EA24.Text = "LBL_EA24"
        Me.LBL_EA24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA28
        '
        Me.COMBO_EA28.FormattingEnabled = True
        Me.COMBO_EA28.Location = New System.Drawing.Point(3, 185)
        Me.COMBO_EA28.Name = "COMBO_EA28"
        Me.COMBO_EA28.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA28.TabIndex = 1310
        Me.COMBO_EA28.Text = "28"
        '
        'LBL_EA27
        '
        Me.LBL_EA27.AutoSize = True
        Me.LBL_EA27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA27.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA27.Location = New System.Drawing.Point(148, 146)
        Me.LBL_EA27.Name = "LBL_EA27"
        Me.LBL_EA27.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA27.TabIndex = 1311
        Me.LBL_EA27.Text = "LBL_EA27"
        Me.LBL_EA27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_EA28
        '
        Me.LBL_EA28.AutoSize = True
        Me.LBL_EA28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA28.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA28.Location = New System.Drawing.Point(148, 189)
        Me.LBL_EA28.Name = "LBL_EA28"
        Me.LBL_EA28.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA28.TabIndex = 1309
        Me.LBL_EA28.Text = "LBL_EA28"
        Me.LBL_EA28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA27
        '
        Me.COMBO_EA27.FormattingEnabled = True
        Me.COMBO_EA27.Location = New System.Drawing.Point(3, 142)
        Me.COMBO_EA27.Name = "COMBO_EA27"
        Me.COMBO_EA27.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA27.TabIndex = 1312
        Me.COMBO_EA27.Text = "27"
        '
        'LBL_VEA25
        '
        Me.LBL_VEA25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA25.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA25.Location = New System.Drawing.Point(79, 56)
        Me.LBL_VEA25.Name = "LBL_VEA25"
        Me.LBL_VEA25.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA25.TabIndex = 1320
        Me.LBL_VEA25.Text = "25"
        Me.LBL_VEA25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA26
        '
        Me.LBL_EA26.AutoSize = True
        Me.LBL_EA26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA26.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA26.Location = New System.Drawing.Point(148, 103)
        Me.LBL_EA26.Name = "LBL_EA26"
        Me.LBL_EA26.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA26.TabIndex = 1313
        Me.LBL_EA26.Text = "LBL_EA26"
        Me.LBL_EA26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA26
        '
        Me.COMBO_EA26.FormattingEnabled = True
        Me.COMBO_EA26.Location = New System.Drawing.Point(3, 99)
        Me.COMBO_EA26.Name = "COMBO_EA26"
        Me.COMBO_EA26.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA26.TabIndex = 1314
        Me.COMBO_EA26.Text = "26"
        '
        'LBL_VEA26
        '
        Me.LBL_VEA26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA26.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA26.Location = New System.Drawing.Point(79, 99)
        Me.LBL_VEA26.Name = "LBL_VEA26"
        Me.LBL_VEA26.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA26.TabIndex = 1321
        Me.LBL_VEA26.Text = "26"
        Me.LBL_VEA26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA25
        '
        Me.LBL_EA25.AutoSize = True
        Me.LBL_EA25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA25.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA25.Location = New System.Drawing.Point(148, 60)
        Me.LBL_EA25.Name = "LBL_EA25"
        Me.LBL_EA25.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA25.TabIndex = 1315
        Me.LBL_EA25.Text = "LBL_EA25"
        Me.LBL_EA25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_VEA28
        '
        Me.LBL_VEA28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA28.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA28.Location = New System.Drawing.Point(79, 185)
        Me.LBL_VEA28.Name = "LBL_VEA28"
        Me.LBL_VEA28.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA28.TabIndex = 1323
        Me.LBL_VEA28.Text = "28"
        Me.LBL_VEA28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_EA25
        '
        Me.COMBO_EA25.FormattingEnabled = True
        Me.COMBO_EA25.Location = New System.Drawing.Point(3, 56)
        Me.COMBO_EA25.Name = "COMBO_EA25"
        Me.COMBO_EA25.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA25.TabIndex = 1316
        Me.COMBO_EA25.Text = "25"
        '
        'LBL_VEA27
        '
        Me.LBL_VEA27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA27.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA27.Location = New System.Drawing.Point(79, 142)
        Me.LBL_VEA27.Name = "LBL_VEA27"
        Me.LBL_VEA27.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA27.TabIndex = 1322
        Me.LBL_VEA27.Text = "27"
        Me.LBL_VEA27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EA2
        '
        Me.EA2.BackColor = System.Drawing.Color.Silver
        Me.EA2.Controls.Add(Me.LBL_VEA68)
        Me.EA2.Controls.Add(Me.LBL_VEA69)
        Me.EA2.Controls.Add(Me.LBL_VEA70)
        Me.EA2.Controls.Add(Me.LBL_VEA71)
        Me.EA2.Controls.Add(Me.LBL_VEA67)
        Me.EA2.Controls.Add(Me.LBL_EA71)
        Me.EA2.Controls.Add(Me.COMBO_EA71)
        Me.EA2.Controls.Add(Me.LBL_EA70)
        Me.EA2.Controls.Add(Me.COMBO_EA70)
        Me.EA2.Controls.Add(Me.LBL_EA69)
        Me.EA2.Controls.Add(Me.COMBO_EA69)
        Me.EA2.Controls.Add(Me.LBL_EA68)
        Me.EA2.Controls.Add(Me.COMBO_EA68)
        Me.EA2.Controls.Add(Me.LBL_EA67)
        Me.EA2.Controls.Add(Me.COMBO_EA67)
        Me.EA2.Controls.Add(Me.LBL_VEA66)
        Me.EA2.Controls.Add(Me.LBL_VEA60)
        Me.EA2.Controls.Add(Me.LBL_VEA61)
        Me.EA2.Controls.Add(Me.LBL_VEA62)
        Me.EA2.Controls.Add(Me.LBL_VEA63)
        Me.EA2.Controls.Add(Me.LBL_VEA64)
        Me.EA2.Controls.Add(Me.LBL_VEA65)
        Me.EA2.Controls.Add(Me.LBL_EA60)
        Me.EA2.Controls.Add(Me.COMBO_EA60)
        Me.EA2.Controls.Add(Me.LBL_EA61)
        Me.EA2.Controls.Add(Me.COMBO_EA61)
        Me.EA2.Controls.Add(Me.LBL_EA62)
        Me.EA2.Controls.Add(Me.COMBO_EA62)
        Me.EA2.Controls.Add(Me.LBL_EA63)
        Me.EA2.Controls.Add(Me.COMBO_EA63)
        Me.EA2.Controls.Add(Me.LBL_EA64)
        Me.EA2.Controls.Add(Me.COMBO_EA64)
        Me.EA2.Controls.Add(Me.LBL_EA65)
        Me.EA2.Controls.Add(Me.COMBO_EA65)
        Me.EA2.Controls.Add(Me.LBL_EA66)
        Me.EA2.Controls.Add(Me.COMBO_EA66)
        Me.EA2.Controls.Add(Me.LBL_VEA51)
        Me.EA2.Controls.Add(Me.LBL_VEA52)
        Me.EA2.Controls.Add(Me.LBL_VEA53)
        Me.EA2.Controls.Add(Me.LBL_VEA54)
        Me.EA2.Controls.Add(Me.LBL_VEA55)
        Me.EA2.Controls.Add(Me.LBL_VEA56)
        Me.EA2.Controls.Add(Me.LBL_VEA57)
        Me.EA2.Controls.Add(Me.LBL_VEA58)
        Me.EA2.Controls.Add(Me.LBL_VEA59)
        Me.EA2.Controls.Add(Me.LBL_VEA50)
        Me.EA2.Controls.Add(Me.LBL_EA50)
        Me.EA2.Controls.Add(Me.COMBO_EA50)
        Me.EA2.Controls.Add(Me.LBL_EA51)
        Me.EA2.Controls.Add(Me.COMBO_EA51)
        Me.EA2.Controls.Add(Me.LBL_EA52)
        Me.EA2.Controls.Add(Me.COMBO_EA52)
        Me.EA2.Controls.Add(Me.LBL_EA53)
        Me.EA2.Controls.Add(Me.COMBO_EA53)
        Me.EA2.Controls.Add(Me.LBL_EA54)
        Me.EA2.Controls.Add(Me.COMBO_EA54)
        Me.EA2.Controls.Add(Me.LBL_EA55)
        Me.EA2.Controls.Add(Me.COMBO_EA55)
        Me.EA2.Controls.Add(Me.LBL_EA56)
        Me.EA2.Controls.Add(Me.COMBO_EA56)
        Me.EA2.Controls.Add(Me.LBL_EA57)
        Me.EA2.Controls.Add(Me.COMBO_EA57)
        Me.EA2.Controls.Add(Me.LBL_EA58)
        Me.EA2.Controls.Add(Me.COMBO_EA58)
        Me.EA2.Controls.Add(Me.LBL_EA59)
        Me.EA2.Controls.Add(Me.COMBO_EA59)
        Me.EA2.Controls.Add(Me.LBL_VEA49)
        Me.EA2.Controls.Add(Me.LBL_EA49)
        Me.EA2.Controls.Add(Me.COMBO_EA49)
        Me.EA2.Controls.Add(Me.COMBO_EA48)
        Me.EA2.Controls.Add(Me.LBL_EA48)
        Me.EA2.Controls.Add(Me.LBL_VEA48)
        Me.EA2.Location = New System.Drawing.Point(4, 25)
        Me.EA2.Name = "EA2"
        Me.EA2.Size = New System.Drawing.Size(986, 528)
        Me.EA2.TabIndex = 4
        Me.EA2.Text = "EA2"
        '
        'LBL_VEA68
        '
        Me.LBL_VEA68.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class

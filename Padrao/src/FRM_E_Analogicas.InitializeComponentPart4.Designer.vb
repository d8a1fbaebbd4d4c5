Partial Class FRM_E_Analogicas
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_E_Analogicas))
        '
        'LBL_EA90
        '
        Me.LBL_EA90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA90.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA90.Location = New System.Drawing.Point(655, 272)
        Me.LBL_EA90.Name = "LBL_EA90"
        Me.LBL_EA90.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA90.TabIndex = 1448
        Me.LBL_EA90.Text = "LBL EA90"
        Me.LBL_EA90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA90
        '
        Me.COMBO_EA90.FormattingEnabled = True
        Me.COMBO_EA90.Location = New System.Drawing.Point(510, 268)
        Me.COMBO_EA90.Name = "COMBO_EA90"
        Me.COMBO_EA90.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA90.TabIndex = 1449
        Me.COMBO_EA90.Text = "90"
        '
        'LBL_EA89
        '
        Me.LBL_EA89.AutoSize = True
        Me.LBL_EA89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA89.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA89.Location = New System.Drawing.Point(655, 230)
        Me.LBL_EA89.Name = "LBL_EA89"
        Me.LBL_EA89.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA89.TabIndex = 1450
        Me.LBL_EA89.Text = "LBL EA89"
        Me.LBL_EA89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA89
        '
        Me.COMBO_EA89.FormattingEnabled = True
        Me.COMBO_EA89.Location = New System.Drawing.Point(510, 226)
        Me.COMBO_EA89.Name = "COMBO_EA89"
        Me.COMBO_EA89.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA89.TabIndex = 1451
        Me.COMBO_EA89.Text = "89"
        '
        'LBL_EA88
        '
        Me.LBL_EA88.AutoSize = True
        Me.LBL_EA88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA88.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA88.Location = New System.Drawing.Point(655, 188)
        Me.LBL_EA88.Name = "LBL_EA88"
        Me.LBL_EA88.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA88.TabIndex = 1452
        Me.LBL_EA88.Text = "LBL EA88"
        Me.LBL_EA88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA88
        '
        Me.COMBO_EA88.FormattingEnabled = True
        Me.COMBO_EA88.Location = New System.Drawing.Point(510, 184)
        Me.COMBO_EA88.Name = "COMBO_EA88"
        Me.COMBO_EA88.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA88.TabIndex = 1453
        Me.COMBO_EA88.Text = "88"
        '
        'LBL_EA87
        '
        Me.LBL_EA87.AutoSize = True
        Me.LBL_EA87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA87.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA87.Location = New System.Drawing.Point(655, 146)
        Me.LBL_EA87.Name = "LBL_EA87"
        Me.LBL_EA87.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA87.TabIndex = 1454
        Me.LBL_EA87.Text = "LBL EA87"
        Me.LBL_EA87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA87
        '
        Me.COMBO_EA87.FormattingEnabled = True
        Me.COMBO_EA87.Location = New System.Drawing.Point(510, 142)
        Me.COMBO_EA87.Name = "COMBO_EA87"
        Me.COMBO_EA87.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA87.TabIndex = 1455
        Me.COMBO_EA87.Text = "87"
        '
        'LBL_EA86
        '
        Me.LBL_EA86.AutoSize = True
        Me.LBL_EA86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA86.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA86.Location = New System.Drawing.Point(655, 104)
        Me.LBL_EA86.Name = "LBL_EA86"
        Me.LBL_EA86.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA86.TabIndex = 1456
        Me.LBL_EA86.Text = "LBL EA86"
        Me.LBL_EA86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA86
        '
        Me.COMBO_EA86.FormattingEnabled = True
        Me.COMBO_EA86.Location = New System.Drawing.Point(510, 100)
        Me.COMBO_EA86.Name = "COMBO_EA86"
        Me.COMBO_EA86.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA86.TabIndex = 1457
        Me.COMBO_EA86.Text = "86"
        '
        'LBL_EA85
        '
        Me.LBL_EA85.AutoSize = True
        Me.LBL_EA85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA85.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA85.Location = New System.Drawing.Point(655, 62)
        Me.LBL_EA85.Name = "LBL_EA85"
        Me.LBL_EA85.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA85.TabIndex = 1458
        Me.LBL_EA85.Text = "LBL EA85"
        Me.LBL_EA85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA85
        '
        Me.COMBO_EA85.FormattingEnabled = True
        Me.COMBO_EA85.Location = New System.Drawing.Point(510, 58)
        Me.COMBO_EA85.Name = "COMBO_EA85"
        Me.COMBO_EA85.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA85.TabIndex = 1459
        Me.COMBO_EA85.Text = "85"
        '
        'LBL_EA84
        '
        Me.LBL_EA84.AutoSize = True
        Me.LBL_EA84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA84.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA84.Location = New System.Drawing.Point(655, 20)
        Me.LBL_EA84.Name = "LBL_EA84"
        Me.LBL_EA84.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA84.TabIndex = 1436
        Me.LBL_EA84.Text = "LBL EA84"
        Me.LBL_EA84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA84
        '
        Me.COMBO_EA84.FormattingEnabled = True
        Me.COMBO_EA84.Location = New System.Drawing.Point(510, 16)
        Me.COMBO_EA84.Name = "COMBO_EA84"
        Me.COMBO_EA84.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA84.TabIndex = 1437
        Me.COMBO_EA84.Text = "84"
        '
        'LBL_VEA83
        '
        Me.LBL_VEA83.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA83.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA83.Location = New System.Drawing.Point(78, 478)
        Me.LBL_VEA83.Name = "LBL_VEA83"
        Me.LBL_VEA83.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA83.TabIndex = 1435
        Me.LBL_VEA83.Text = "83"
        Me.LBL_VEA83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA72
        '
        Me.LBL_VEA72.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA72.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA72.Location = New System.Drawing.Point(78, 16)
        Me.LBL_VEA72.Name = "LBL_VEA72"
        Me.LBL_VEA72.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA72.TabIndex = 1424
        Me.LBL_VEA72.Text = "72"
        Me.LBL_VEA72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA73
        '
        Me.LBL_VEA73.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA73.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA73.Location = New System.Drawing.Point(78, 58)
        Me.LBL_VEA73.Name = "LBL_VEA73"
        Me.LBL_VEA73.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA73.TabIndex = 1425
        Me.LBL_VEA73.Text = "73"
        Me.LBL_VEA73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA74
        '
        Me.LBL_VEA74.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA74.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA74.Location = New System.Drawing.Point(78, 100)
        Me.LBL_VEA74.Name = "LBL_VEA74"
        Me.LBL_VEA74.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA74.TabIndex = 1426
        Me.LBL_VEA74.Text = "74"
        Me.LBL_VEA74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA75
        '
        Me.LBL_VEA75.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA75.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA75.Location = New System.Drawing.Point(78, 142)
        Me.LBL_VEA75.Name = "LBL_VEA75"
        Me.LBL_VEA75.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA75.TabIndex = 1427
        Me.LBL_VEA75.Text = "75"
        Me.LBL_VEA75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA76
        '
        Me.LBL_VEA76.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA76.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA76.Location = New System.Drawing.Point(78, 184)
        Me.LBL_VEA76.Name = "LBL_VEA76"
        Me.LBL_VEA76.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA76.TabIndex = 1428
        Me.LBL_VEA76.Text = "76"
        Me.LBL_VEA76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA77
        '
        Me.LBL_VEA77.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA77.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA77.Location = New System.Drawing.Point(78, 226)
        Me.LBL_VEA77.Name = "LBL_VEA77"
        Me.LBL_VEA77.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA77.TabIndex = 1429
        Me.LBL_VEA77.Text = "77"
        Me.LBL_VEA77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA78
        '
        Me.LBL_VEA78.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA78.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA78.Location = New System.Drawing.Point(78, 268)
        Me.LBL_VEA78.Name = "LBL_VEA78"
        Me.LBL_VEA78.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA78.TabIndex = 1430
        Me.LBL_VEA78.Text = "78"
        Me.LBL_VEA78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA79
        '
        Me.LBL_VEA79.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA79.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA79.Location = New System.Drawing.Point(78, 310)
        Me.LBL_VEA79.Name = "LBL_VEA79"
        Me.LBL_VEA79.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA79.TabIndex = 1431
        Me.LBL_VEA79.Text = "79"
        Me.LBL_VEA79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA80
        '
        Me.LBL_VEA80.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA80.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA80.Location = New System.Drawing.Point(78, 352)
        Me.LBL_VEA80.Name = "LBL_VEA80"
        Me.LBL_VEA80.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA80.TabIndex = 1432
        Me.LBL_VEA80.Text = "80"
        Me.LBL_VEA80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA81
        '
        Me.LBL_VEA81.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA81.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA81.Location = New System.Drawing.Point(78, 394)
        Me.LBL_VEA81.Name = "LBL_VEA81"
        Me.LBL_VEA81.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA81.TabIndex = 1433
        Me.LBL_VEA81.Text = "81"
        Me.LBL_VEA81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA82
        '
        Me.LBL_VEA82.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA82.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA82.Location = New System.Drawing.Point(78, 436)
        Me.LBL_VEA82.Name = "LBL_VEA82"
        Me.LBL_VEA82.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA82.TabIndex = 1434
        Me.LBL_VEA82.Text = "82"
        Me.LBL_VEA82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA81
        '
        Me.LBL_EA81.AutoSize = True
        Me.LBL_EA81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA81.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA81.Location = New System.Drawing.Point(147, 398)
        Me.LBL_EA81.Name = "LBL_EA81"
        Me.LBL_EA81.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA81.TabIndex = 1400
        Me.LBL_EA81.Text = "LBL EA81"
        Me.LBL_EA81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA81
        '
        Me.COMBO_EA81.FormattingEnabled = True
        Me.COMBO_EA81.Location = New System.Drawing.Point(2, 394)
        Me.COMBO_EA81.Name = "COMBO_EA81"
        Me.COMBO_EA81.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA81.TabIndex = 1401
        Me.COMBO_EA81.Text = "81"
        '
        'LBL_EA80
        '
        Me.LBL_EA80.AutoSize = True
        Me.LBL_EA80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA80.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA80.Location = New System.Drawing.Point(147, 356)
        Me.LBL_EA80.Name = "LBL_EA80"
        Me.LBL_EA80.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA80.TabIndex = 1402
        Me.LBL_EA80.Text = "LBL EA80"
        Me.LBL_EA80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA80
        '
        Me.COMBO_EA80.FormattingEnabled = True
        Me.COMBO_EA80.Location = New System.Drawing.Point(2, 352)
        Me.COMBO_EA80.Name = "COMBO_EA80"
        Me.COMBO_EA80.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA80.TabIndex = 1403
        Me.COMBO_EA80.Text = "80"
        '
        'LBL_EA79
        '
        Me.LBL_EA79.AutoSize = True
        Me.LBL_EA79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA79.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA79.Location = New System.Drawing.Point(147, 314)
        Me.LBL_EA79.Name = "LBL_EA79"
        Me.LBL_EA79.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA79.TabIndex = 1404
        Me.LBL_EA79.Text = "LBL EA79"
        Me.LBL_EA79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA79
        '
        Me.COMBO_EA79.FormattingEnabled = True
        Me.COMBO_EA79.Location = New System.Drawing.Point(2, 310)
        Me.COMBO_EA79.Name = "COMBO_EA79"
        Me.COMBO_EA79.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA79.TabIndex = 1405
        Me.COMBO_EA79.Text = "79"
        '
        'LBL_EA78
        '
        Me.LBL_EA78.AutoSize = True
        Me.LBL_EA78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA78.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA78.Location = New System.Drawing.Point(147, 272)
        Me.LBL_EA78.Name = "LBL_EA78"
        Me.LBL_EA78.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA78.TabIndex = 1406
        Me.LBL_EA78.Text = "LBL EA78"
        Me.LBL_EA78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA78
        '
        Me.COMBO_EA78.FormattingEnabled = True
        Me.COMBO_EA78.Location = New System.Drawing.Point(2, 268)
        Me.COMBO_EA78.Name = "COMBO_EA78"
        Me.COMBO_EA78.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA78.TabIndex = 1407
        Me.COMBO_EA78.Text = "78"
        '
        'LBL_EA77
        '
        Me.LBL_EA77.AutoSize = True
        Me.LBL_EA77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA77.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA77.Location = New System.Drawing.Point(147, 230)
        Me.LBL_EA77.Name = "LBL_EA77"
        Me.LBL_EA77.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA77.TabIndex = 1408
        Me.LBL_EA77.Text = "LBL EA77"
        Me.LBL_EA77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA77
        '
        Me.COMBO_EA77.FormattingEnabled = True
        Me.COMBO_EA77.Location = New System.Drawing.Point(2, 226)
        Me.COMBO_EA77.Name = "COMBO_EA77"
        Me.COMBO_EA77.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA77.TabIndex = 1409
        Me.COMBO_EA77.Text = "77"
        '
        'LBL_EA76
        '
        Me.LBL_EA76.AutoSize = True
        Me.LBL_EA76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA76.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA76.Location = New System.Drawing.Point(147, 188)
        Me.LBL_EA76.Name = "LBL_EA76"
        Me.LBL_EA76.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA76.TabIndex = 1410
        Me.LBL_EA76.Text = "LBL EA76"
        Me.LBL_EA76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA76
        '
        Me.COMBO_EA76.FormattingEnabled = True
        Me.COMBO_EA76.Location = New System.Drawing.Point(2, 184)
        Me.COMBO_EA76.Name = "COMBO_EA76"
        Me.COMBO_EA76.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA76.TabIndex = 1411
        Me.COMBO_EA76.Text = "76"
        '
        'LBL_EA75
        '
        Me.LBL_EA75.AutoSize = True
        Me.LBL_EA75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA75.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA75.Location = New System.Drawing.Point(147, 146)
        Me.LBL_EA75.Name = "LBL_EA75"
        Me.LBL_EA75.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA75.TabIndex = 1412
        Me.LBL_EA75.Text = "LBL EA75"
        Me.LBL_EA75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA75
        '
        Me.COMBO_EA75.FormattingEnabled = True
        Me.COMBO_EA75.Location = New System.Drawing.Point(2, 142)
        Me.COMBO_EA75.Name = "COMBO_EA75"
        Me.COMBO_EA75.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA75.TabIndex = 1413
        Me.COMBO_EA75.Text = "75"
        '
        'LBL_EA74
        '
        Me.LBL_EA74.AutoSize = True
        Me.LBL_EA74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA74.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA74.Location = New System.Drawing.Point(147, 104)
        Me.LBL_EA74.Name = "LBL_EA74"
        Me.LBL_EA74.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA74.TabIndex = 1414
        Me.LBL_EA74.Text = "LBL EA74"
        Me.LBL_EA74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA74
        '
        Me.COMBO_EA74.FormattingEnabled = True
        Me.COMBO_EA74.Location = New System.Drawing.Point(2, 100)
        Me.COMBO_EA74.Name = "COMBO_EA74"
        Me.COMBO_EA74.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA74.TabIndex = 1415
        Me.COMBO_EA74.Text = "74"
        '
        'LBL_EA73
        '
        Me.LBL_EA73.AutoSize = True
        Me.LBL_EA73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA73.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA73.Location = New System.Drawing.Point(147, 62)
        Me.LBL_EA73.Name = "LBL_EA73"
        Me.LBL_EA73.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA73.TabIndex = 1416
        Me.LBL_EA73.Text = "LBL EA73"
        Me.LBL_EA73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA73
        '
        Me.COMBO_EA73.FormattingEnabled = True
        Me.COMBO_EA73.Location = New System.Drawing.Point(2, 58)
        Me.COMBO_EA73.Name = "COMBO_EA73"
        Me.COMBO_EA73.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA73.TabIndex = 1417
        Me.COMBO_EA73.Text = "73"
        '
        'LBL_EA72
        '
        Me.LBL_EA72.AutoSize = True
        Me.LBL_EA72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA72.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA72.Location = New System.Drawing.Point(147, 20)
        Me.LBL_EA72.Name = "LBL_EA72"
        Me.LBL_EA72.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA72.TabIndex = 1418
        Me.LBL_EA72.Text = "LBL EA72"
        Me.LBL_EA72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA72
        '
        Me.COMBO_EA72.FormattingEnabled = True
        Me.COMBO_EA72.Location = New System.Drawing.Point(2, 16)
        Me.COMBO_EA72.Name = "COMBO_EA72"
        Me.COMBO_EA72.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA72.TabIndex = 1419
        Me.COMBO_EA72.Text = "72"
        '
        'LBL_EA83
        '
        Me.LBL_EA83.AutoSize = True
        Me.LBL_EA83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA83.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA83.Location = New System.Drawing.Point(147, 482)
        Me.LBL_EA83.Name = "LBL_EA83"
        Me.LBL_EA83.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA83.TabIndex = 1420
        Me.LBL_EA83.Text = "LBL EA83"
        Me.LBL_EA83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA83
        '
        Me.COMBO_EA83.FormattingEnabled = True
        Me.COMBO_EA83.Location = New System.Drawing.Point(2, 478)
        Me.COMBO_EA83.Name = "COMBO_EA83"
        Me.COMBO_EA83.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA83.TabIndex = 1421
        Me.COMBO_EA83.Text = "83"
        '
        'LBL_EA82
        '
        Me.LBL_EA82.AutoSize = True
        Me.LBL_EA82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA82.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA82.Location = New System.Drawing.Point(147, 440)
        Me.LBL_EA82.Name = "LBL_EA82"
        Me.LBL_EA82.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA82.TabIndex = 1422
        Me.LBL_EA82.Text = "LBL EA82"
        Me.LBL_EA82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA82
        '
        Me.COMBO_EA82.FormattingEnabled = True
        Me.COMBO_EA82.Location = New System.Drawing.Point(2, 436)
        Me.COMBO_EA82.Name = "COMBO_EA82"
        Me.COMBO_EA82.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA82.TabIndex = 1423
        Me.COMBO_EA82.Text = "82"
        '
        'EA4
        '
        Me.EA4.BackColor = System.Drawing.Color.Silver
        Me.EA4.Controls.Add(Me.LBL_VEA100)
        Me.EA4.Controls.Add(Me.LBL_VEA96)
        Me.EA4.Controls.Add(Me.LBL_VEA97)
        Me.EA4.Controls.Add(Me.LBL_VEA98)
        Me.EA4.Controls.Add(Me.LBL_VEA99)
        Me.EA4.Controls.Add(Me.LBL_EA100)
        Me.EA4.Controls.Add(Me.COMBO_EA100)
        Me.EA4.Controls.Add(Me.LBL_EA99)
        Me.EA4.Controls.Add(Me.COMBO_EA99)
        Me.EA4.Controls.Add(Me.LBL_EA98)
        Me.EA4.Controls.Add(Me.COMBO_EA98)
        Me.EA4.Controls.Add(Me.LBL_EA97)
        Me.EA4.Controls.Add(Me.COMBO_EA97)
        Me.EA4.Controls.Add(Me.LBL_EA96)
        Me.EA4.Controls.Add(Me.COMBO_EA96)
        Me.EA4.Location = New System.Drawing.Point(4, 25)
        Me.EA4.Name = "EA4"
        Me.EA4.Size = New System.Drawing.Size(986, 528)
        Me.EA4.TabIndex = 2
        Me.EA4.Text = "EA4"
        '
        'LBL_VEA100
        '
        Me.LBL_VEA100.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA100.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA100.Location = New System.Drawing.Point(79, 190)
        Me.LBL_VEA100.Name = "LBL_VEA100"
        Me.LBL_VEA100.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA100.TabIndex = 1400
        Me.LBL_VEA100.Text = "100"
        Me.LBL_VEA100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA96
        '
        Me.LBL_VEA96.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA96.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA96.Location = New System.Drawing.Point(79, 14)
        Me.LBL_VEA96.Name = "LBL_VEA96"
        Me.LBL_VEA96.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA96.TabIndex = 1395
        Me.LBL_VEA96.Text = "96"
        Me.LBL_VEA96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA97
        '
        Me.LBL_VEA97.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA97.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA97.Location = New System.Drawing.Point(79, 58)
        Me.LBL_VEA97.Name = "LBL_VEA97"
        Me.LBL_VEA97.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA97.TabIndex = 1396
        Me.LBL_VEA97.Text = "97"
        Me.LBL_VEA97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA98
        '
        Me.LBL_VEA98.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA98.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA98.Location = New System.Drawing.Point(79, 102)
        Me.LBL_VEA98.Name = "LBL_VEA98"
        Me.LBL_VEA98.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA98.TabIndex = 1397
        Me.LBL_VEA98.Text = "98"
        Me.LBL_VEA98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA99
        '
        Me.LBL_VEA99.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA99.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA99.Location = New System.Drawing.Point(79, 146)
        Me.LBL_VEA99.Name = "LBL_VEA99"
        Me.LBL_VEA99.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA99.TabIndex = 1398
        Me.LBL_VEA99.Text = "99"
        Me.LBL_VEA99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA100
        '
        Me.LBL_EA100.AutoSize = True
        Me.LBL_EA100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA100.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA100.Location = New System.Drawing.Point(148, 194)
        Me.LBL_EA100.Name = "LBL_EA100"
        Me.LBL_EA100.Size = New System.Drawing.Size(73, 16)
        Me.LBL_EA100.TabIndex = 1365
        Me.LBL_EA100.Text = "LBL EA100"
        Me.LBL_EA100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA100
        '
        Me.COMBO_EA100.FormattingEnabled = True
        Me.COMBO_EA100.Location = New System.Drawing.Point(3, 190)
        Me.COMBO_EA100.Name = "COMBO_EA100"
        Me.COMBO_EA100.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA100.TabIndex = 1366
        Me.COMBO_EA100.Text = "100"
        '
        'LBL_EA99
        '
        Me.LBL_EA99.AutoSize = True
        Me.LBL_EA99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA99.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA99.Location = New System.Drawing.Point(148, 150)
        Me.LBL_EA99.Name = "LBL_EA99"
        Me.LBL_EA99.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA99.TabIndex = 1357
        Me.LBL_EA99.Text = "LBL EA99"
        Me.LBL_EA99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA99
        '
        Me.COMBO_EA99.FormattingEnabled = True
        Me.COMBO_EA99.Location = New System.Drawing.Point(3, 146)
        Me.COMBO_EA99.Name = "COMBO_EA99"
        Me.COMBO_EA99.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA99.TabIndex = 1358
        Me.COMBO_EA99.Text = "99"
        '
        'LBL_EA98
        '
        Me.LBL_EA98.AutoSize = True
        Me.LBL_EA98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA98.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA98.Location = New System.Drawing.Point(148, 106)
        Me.LBL_EA98.Name = "LBL_EA98"
        Me.LBL_EA98.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA98.TabIndex = 1359
        Me.LBL_EA98.Text = "LBL EA98"
        Me.LBL_EA98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA98
        '
        Me.COMBO_EA98.FormattingEnabled = True
        Me.COMBO_EA98.Location = New System.Drawing.Point(3, 102)
        Me.COMBO_EA98.Name = "COMBO_EA98"
        Me.COMBO_EA98.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA98.TabIndex = 1360
        Me.COMBO_EA98.Text = "98"
        '
        'LBL_EA97
        '
        Me.LBL_EA97.AutoSize = True
        Me.LBL_EA97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA97.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA97.Location = New System.Drawing.Point(148, 62)
        Me.LBL_EA97.Name = "LBL_EA97"
        Me.LBL_EA97.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA97.TabIndex = 1361
        Me.LBL_EA97.Text = "LBL EA97"
        Me.LBL_EA97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA97
        '
        Me.COMBO_EA97.FormattingEnabled = True
        Me.COMBO_EA97.Location = New System.Drawing.Point(3, 58)
        Me.COMBO_EA97.Name = "COMBO_EA97"
        Me.COMBO_EA97.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA97.TabIndex = 1362
        Me.COMBO_EA97.Text = "97"
        '
        'LBL_EA96
        '
        Me.LBL_EA96.AutoSize = True
        Me.LBL_EA96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA96.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA96.Location = New System.Drawing.Point(148, 18)
        Me.LBL_EA96.Name = "LBL_EA96"
        Me.LBL_EA96.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA96.TabIndex = 1363
        Me.LBL_EA96.Text = "LBL EA96"
        Me.LBL_EA96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA96
        '
        Me.COMBO_EA96.FormattingEnabled = True
        Me.COMBO_EA96.Location = New System.Drawing.Point(3, 14)
        Me.COMBO_EA96.Name = "COMBO_EA96"
        Me.COMBO_EA96.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA96.TabIndex = 1364
        Me.COMBO_EA96.Text = "96"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 23)
        Me.Label1.TabIndex = 1280
        Me.Label1.Text = "Desabilitar Entrada Analógica: 100"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Silver
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TOOL_SAIR, Me.TOOL_Teclado, Me.TOOL_DESAB_TODAS, Me.TOOL_Atualiza, Me.TOOL_Salva})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1018, 24)
        Me.MenuStrip1.TabIndex = 1928
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TOOL_SAIR
        '
        Me.TOOL_SAIR.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_SAIR.Name = "TOOL_SAIR"
        Me.TOOL_SAIR.Size = New System.Drawing.Size(38, 20)
        Me.TOOL_SAIR.Text = "Sair"
        '
        'TOOL_Teclado
        '
        Me.TOOL_Teclado.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_Teclado.Name = "TOOL_Teclado"
        Me.TOOL_Teclado.Size = New System.Drawing.Size(59, 20)
        Me.TOOL_Teclado.Text = "Teclado"
        '
        'TOOL_DESAB_TODAS
        '
        Me.TOOL_DESAB_TODAS.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_DESAB_TODAS.Name = "TOOL_DESAB_TODAS"
        Me.TOOL_DESAB_TODAS.Size = New System.Drawing.Size(103, 20)
        Me.TOOL_DESAB_TODAS.Text = "Desabilita Todas"
        '
        'TOOL_Atualiza
        '
        Me.TOOL_Atualiza.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_Atualiza.Name = "TOOL_Atualiza"
        Me.TOOL_Atualiza.Size = New System.Drawing.Size(61, 20)
        Me.TOOL_Atualiza.Text = "Atualiza"
        '
        'TOOL_Salva
        '
        Me.TOOL_Salva.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_Salva.Name = "TOOL_Salva"
        Me.TOOL_Salva.Size = New System.Drawing.Size(46, 20)
        Me.TOOL_Salva.Text = "Salva"
        '
        'TIMER_IHM_EA
        '
        Me.TIMER_IHM_EA.Interval = 1000
        '
        'LBL_Aviso
        '
        Me.LBL_Aviso.AutoSize = True
        Me.LBL_Aviso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Aviso.Location = New System.Drawing.Point(496, 39)
        Me.LBL_Aviso.Name = "LBL_Aviso"
        Me.LBL_Aviso.Size = New System.Drawing.Size(107, 16)
        Me.LBL_Aviso.TabIndex = 1929
        Me.LBL_Aviso.Text = "Aviso do Projeto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'FRM_E_Analogicas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1018, 729)
        Me.Controls.Add(Me.LBL_Aviso)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.LBL_Salvando_EA)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TABCONF_E_Analog)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_E_Analogicas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ENTRADAS ANALÓGICAS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TABCONF_E_Analog.ResumeLayout(False)
        Me.EA0.ResumeLayout(False)
        Me.EA0.PerformLayout()
        Me.EA1.ResumeLayout(False)
        Me.EA1.PerformLayout()
        Me.EA2.ResumeLayout(False)
        Me.EA2.PerformLayout()
        Me.EA3.ResumeLayout(False)
        Me.EA3.PerformLayout()
        Me.EA4.ResumeLayout(False)
        Me.EA4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

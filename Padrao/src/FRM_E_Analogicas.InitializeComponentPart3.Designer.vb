Partial Class FRM_E_Analogicas
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'LBL_VEA68
        '
        Me.LBL_VEA68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA68.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA68.Location = New System.Drawing.Point(568, 350)
        Me.LBL_VEA68.Name = "LBL_VEA68"
        Me.LBL_VEA68.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA68.TabIndex = 1430
        Me.LBL_VEA68.Text = "68"
        Me.LBL_VEA68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA69
        '
        Me.LBL_VEA69.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA69.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA69.Location = New System.Drawing.Point(568, 392)
        Me.LBL_VEA69.Name = "LBL_VEA69"
        Me.LBL_VEA69.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA69.TabIndex = 1431
        Me.LBL_VEA69.Text = "69"
        Me.LBL_VEA69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA70
        '
        Me.LBL_VEA70.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA70.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA70.Location = New System.Drawing.Point(568, 434)
        Me.LBL_VEA70.Name = "LBL_VEA70"
        Me.LBL_VEA70.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA70.TabIndex = 1432
        Me.LBL_VEA70.Text = "70"
        Me.LBL_VEA70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA71
        '
        Me.LBL_VEA71.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA71.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA71.Location = New System.Drawing.Point(568, 476)
        Me.LBL_VEA71.Name = "LBL_VEA71"
        Me.LBL_VEA71.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA71.TabIndex = 1433
        Me.LBL_VEA71.Text = "71"
        Me.LBL_VEA71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA67
        '
        Me.LBL_VEA67.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA67.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA67.Location = New System.Drawing.Point(568, 308)
        Me.LBL_VEA67.Name = "LBL_VEA67"
        Me.LBL_VEA67.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA67.TabIndex = 1429
        Me.LBL_VEA67.Tag = ""
        Me.LBL_VEA67.Text = "67"
        Me.LBL_VEA67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA71
        '
        Me.LBL_EA71.AutoSize = True
        Me.LBL_EA71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA71.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA71.Location = New System.Drawing.Point(637, 480)
        Me.LBL_EA71.Name = "LBL_EA71"
        Me.LBL_EA71.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA71.TabIndex = 1419
        Me.LBL_EA71.Text = "LBL EA71"
        Me.LBL_EA71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA71
        '
        Me.COMBO_EA71.FormattingEnabled = True
        Me.COMBO_EA71.Location = New System.Drawing.Point(492, 476)
        Me.COMBO_EA71.Name = "COMBO_EA71"
        Me.COMBO_EA71.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA71.TabIndex = 1420
        Me.COMBO_EA71.Text = "71"
        '
        'LBL_EA70
        '
        Me.LBL_EA70.AutoSize = True
        Me.LBL_EA70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA70.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA70.Location = New System.Drawing.Point(637, 438)
        Me.LBL_EA70.Name = "LBL_EA70"
        Me.LBL_EA70.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA70.TabIndex = 1421
        Me.LBL_EA70.Text = "LBL EA70"
        Me.LBL_EA70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA70
        '
        Me.COMBO_EA70.FormattingEnabled = True
        Me.COMBO_EA70.Location = New System.Drawing.Point(492, 434)
        Me.COMBO_EA70.Name = "COMBO_EA70"
        Me.COMBO_EA70.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA70.TabIndex = 1422
        Me.COMBO_EA70.Text = "70"
        '
        'LBL_EA69
        '
        Me.LBL_EA69.AutoSize = True
        Me.LBL_EA69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA69.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA69.Location = New System.Drawing.Point(637, 396)
        Me.LBL_EA69.Name = "LBL_EA69"
        Me.LBL_EA69.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA69.TabIndex = 1423
        Me.LBL_EA69.Text = "LBL EA69"
        Me.LBL_EA69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA69
        '
        Me.COMBO_EA69.FormattingEnabled = True
        Me.COMBO_EA69.Location = New System.Drawing.Point(492, 392)
        Me.COMBO_EA69.Name = "COMBO_EA69"
        Me.COMBO_EA69.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA69.TabIndex = 1424
        Me.COMBO_EA69.Text = "69"
        '
        'LBL_EA68
        '
        Me.LBL_EA68.AutoSize = True
        Me.LBL_EA68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA68.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA68.Location = New System.Drawing.Point(637, 354)
        Me.LBL_EA68.Name = "LBL_EA68"
        Me.LBL_EA68.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA68.TabIndex = 1425
        Me.LBL_EA68.Text = "LBL EA68"
        Me.LBL_EA68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA68
        '
        Me.COMBO_EA68.FormattingEnabled = True
        Me.COMBO_EA68.Location = New System.Drawing.Point(492, 350)
        Me.COMBO_EA68.Name = "COMBO_EA68"
        Me.COMBO_EA68.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA68.TabIndex = 1426
        Me.COMBO_EA68.Text = "68"
        '
        'LBL_EA67
        '
        Me.LBL_EA67.AutoSize = True
        Me.LBL_EA67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA67.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA67.Location = New System.Drawing.Point(637, 312)
        Me.LBL_EA67.Name = "LBL_EA67"
        Me.LBL_EA67.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA67.TabIndex = 1427
        Me.LBL_EA67.Text = "LBL EA67"
        Me.LBL_EA67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA67
        '
        Me.COMBO_EA67.FormattingEnabled = True
        Me.COMBO_EA67.Location = New System.Drawing.Point(492, 308)
        Me.COMBO_EA67.Name = "COMBO_EA67"
        Me.COMBO_EA67.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA67.TabIndex = 1428
        Me.COMBO_EA67.Text = "67"
        '
        'LBL_VEA66
        '
        Me.LBL_VEA66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA66.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA66.Location = New System.Drawing.Point(568, 266)
        Me.LBL_VEA66.Name = "LBL_VEA66"
        Me.LBL_VEA66.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA66.TabIndex = 1418
        Me.LBL_VEA66.Text = "66"
        Me.LBL_VEA66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA60
        '
        Me.LBL_VEA60.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA60.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA60.Location = New System.Drawing.Point(568, 14)
        Me.LBL_VEA60.Name = "LBL_VEA60"
        Me.LBL_VEA60.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA60.TabIndex = 1412
        Me.LBL_VEA60.Text = "60"
        Me.LBL_VEA60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA61
        '
        Me.LBL_VEA61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA61.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA61.Location = New System.Drawing.Point(568, 56)
        Me.LBL_VEA61.Name = "LBL_VEA61"
        Me.LBL_VEA61.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA61.TabIndex = 1413
        Me.LBL_VEA61.Text = "61"
        Me.LBL_VEA61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA62
        '
        Me.LBL_VEA62.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA62.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA62.Location = New System.Drawing.Point(568, 98)
        Me.LBL_VEA62.Name = "LBL_VEA62"
        Me.LBL_VEA62.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA62.TabIndex = 1414
        Me.LBL_VEA62.Text = "62"
        Me.LBL_VEA62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA63
        '
        Me.LBL_VEA63.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA63.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA63.Location = New System.Drawing.Point(568, 140)
        Me.LBL_VEA63.Name = "LBL_VEA63"
        Me.LBL_VEA63.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA63.TabIndex = 1415
        Me.LBL_VEA63.Text = "63"
        Me.LBL_VEA63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA64
        '
        Me.LBL_VEA64.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA64.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA64.Location = New System.Drawing.Point(568, 182)
        Me.LBL_VEA64.Name = "LBL_VEA64"
        Me.LBL_VEA64.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA64.TabIndex = 1416
        Me.LBL_VEA64.Text = "64"
        Me.LBL_VEA64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA65
        '
        Me.LBL_VEA65.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA65.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA65.Location = New System.Drawing.Point(568, 224)
        Me.LBL_VEA65.Name = "LBL_VEA65"
        Me.LBL_VEA65.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA65.TabIndex = 1417
        Me.LBL_VEA65.Text = "65"
        Me.LBL_VEA65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA60
        '
        Me.LBL_EA60.AutoSize = True
        Me.LBL_EA60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA60.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA60.Location = New System.Drawing.Point(637, 18)
        Me.LBL_EA60.Name = "LBL_EA60"
        Me.LBL_EA60.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA60.TabIndex = 1398
        Me.LBL_EA60.Text = "LBL EA60"
        Me.LBL_EA60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA60
        '
        Me.COMBO_EA60.FormattingEnabled = True
        Me.COMBO_EA60.Location = New System.Drawing.Point(492, 14)
        Me.COMBO_EA60.Name = "COMBO_EA60"
        Me.COMBO_EA60.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA60.TabIndex = 1399
        Me.COMBO_EA60.Text = "60"
        '
        'LBL_EA61
        '
        Me.LBL_EA61.AutoSize = True
        Me.LBL_EA61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA61.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA61.Location = New System.Drawing.Point(637, 60)
        Me.LBL_EA61.Name = "LBL_EA61"
        Me.LBL_EA61.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA61.TabIndex = 1400
        Me.LBL_EA61.Text = "LBL EA61"
        Me.LBL_EA61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA61
        '
        Me.COMBO_EA61.FormattingEnabled = True
        Me.COMBO_EA61.Location = New System.Drawing.Point(492, 56)
        Me.COMBO_EA61.Name = "COMBO_EA61"
        Me.COMBO_EA61.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA61.TabIndex = 1401
        Me.COMBO_EA61.Text = "61"
        '
        'LBL_EA62
        '
        Me.LBL_EA62.AutoSize = True
        Me.LBL_EA62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA62.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA62.Location = New System.Drawing.Point(637, 102)
        Me.LBL_EA62.Name = "LBL_EA62"
        Me.LBL_EA62.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA62.TabIndex = 1402
        Me.LBL_EA62.Text = "LBL EA62"
        Me.LBL_EA62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA62
        '
        Me.COMBO_EA62.FormattingEnabled = True
        Me.COMBO_EA62.Location = New System.Drawing.Point(492, 98)
        Me.COMBO_EA62.Name = "COMBO_EA62"
        Me.COMBO_EA62.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA62.TabIndex = 1403
        Me.COMBO_EA62.Text = "62"
        '
        'LBL_EA63
        '
        Me.LBL_EA63.AutoSize = True
        Me.LBL_EA63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA63.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA63.Location = New System.Drawing.Point(637, 144)
        Me.LBL_EA63.Name = "LBL_EA63"
        Me.LBL_EA63.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA63.TabIndex = 1404
        Me.LBL_EA63.Text = "LBL EA63"
        Me.LBL_EA63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA63
        '
        Me.COMBO_EA63.FormattingEnabled = True
        Me.COMBO_EA63.Location = New System.Drawing.Point(492, 140)
        Me.COMBO_EA63.Name = "COMBO_EA63"
        Me.COMBO_EA63.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA63.TabIndex = 1405
        Me.COMBO_EA63.Text = "63"
        '
        'LBL_EA64
        '
        Me.LBL_EA64.AutoSize = True
        Me.LBL_EA64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA64.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA64.Location = New System.Drawing.Point(637, 186)
        Me.LBL_EA64.Name = "LBL_EA64"
        Me.LBL_EA64.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA64.TabIndex = 1406
        Me.LBL_EA64.Text = "LBL EA64"
        Me.LBL_EA64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA64
        '
        Me.COMBO_EA64.FormattingEnabled = True
        Me.COMBO_EA64.Location = New System.Drawing.Point(492, 182)
        Me.COMBO_EA64.Name = "COMBO_EA64"
        Me.COMBO_EA64.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA64.TabIndex = 1407
        Me.COMBO_EA64.Text = "64"
        '
        'LBL_EA65
        '
        Me.LBL_EA65.AutoSize = True
        Me.LBL_EA65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA65.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA65.Location = New System.Drawing.Point(637, 228)
        Me.LBL_EA65.Name = "LBL_EA65"
        Me.LBL_EA65.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA65.TabIndex = 1408
        Me.LBL_EA65.Text = "LBL EA65"
        Me.LBL_EA65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA65
        '
        Me.COMBO_EA65.FormattingEnabled = True
        Me.COMBO_EA65.Location = New System.Drawing.Point(492, 224)
        Me.COMBO_EA65.Name = "COMBO_EA65"
        Me.COMBO_EA65.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA65.TabIndex = 1409
        Me.COMBO_EA65.Text = "65"
        '
        'LBL_EA66
        '
        Me.LBL_EA66.AutoSize = True
        Me.LBL_EA66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA66.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA66.Location = New System.Drawing.Point(637, 270)
        Me.LBL_EA66.Name = "LBL_EA66"
        Me.LBL_EA66.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA66.TabIndex = 1410
        Me.LBL_EA66.Text = "LBL EA66"
        Me.LBL_EA66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA66
        '
        Me.COMBO_EA66.FormattingEnabled = True
        Me.COMBO_EA66.Location = New System.Drawing.Point(492, 266)
        Me.COMBO_EA66.Name = "COMBO_EA66"
        Me.COMBO_EA66.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA66.TabIndex = 1411
        Me.COMBO_EA66.Text = "66"
        '
        'LBL_VEA51
        '
        Me.LBL_VEA51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA51.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA51.Location = New System.Drawing.Point(79, 140)
        Me.LBL_VEA51.Name = "LBL_VEA51"
        Me.LBL_VEA51.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA51.TabIndex = 1389
        Me.LBL_VEA51.Text = "51"
        Me.LBL_VEA51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA52
        '
        Me.LBL_VEA52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA52.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA52.Location = New System.Drawing.Point(79, 182)
        Me.LBL_VEA52.Name = "LBL_VEA52"
        Me.LBL_VEA52.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA52.TabIndex = 1390
        Me.LBL_VEA52.Text = "52"
        Me.LBL_VEA52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA53
        '
        Me.LBL_VEA53.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA53.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA53.Location = New System.Drawing.Point(79, 224)
        Me.LBL_VEA53.Name = "LBL_VEA53"
        Me.LBL_VEA53.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA53.TabIndex = 1391
        Me.LBL_VEA53.Text = "53"
        Me.LBL_VEA53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA54
        '
        Me.LBL_VEA54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA54.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA54.Location = New System.Drawing.Point(79, 266)
        Me.LBL_VEA54.Name = "LBL_VEA54"
        Me.LBL_VEA54.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA54.TabIndex = 1392
        Me.LBL_VEA54.Text = "54"
        Me.LBL_VEA54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA55
        '
        Me.LBL_VEA55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA55.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA55.Location = New System.Drawing.Point(79, 308)
        Me.LBL_VEA55.Name = "LBL_VEA55"
        Me.LBL_VEA55.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA55.TabIndex = 1393
        Me.LBL_VEA55.Text = "55"
        Me.LBL_VEA55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA56
        '
        Me.LBL_VEA56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA56.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA56.Location = New System.Drawing.Point(79, 350)
        Me.LBL_VEA56.Name = "LBL_VEA56"
        Me.LBL_VEA56.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA56.TabIndex = 1394
        Me.LBL_VEA56.Text = "56"
        Me.LBL_VEA56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA57
        '
        Me.LBL_VEA57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA57.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA57.Location = New System.Drawing.Point(79, 392)
        Me.LBL_VEA57.Name = "LBL_VEA57"
        Me.LBL_VEA57.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA57.TabIndex = 1395
        Me.LBL_VEA57.Text = "57"
        Me.LBL_VEA57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA58
        '
        Me.LBL_VEA58.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA58.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA58.Location = New System.Drawing.Point(79, 434)
        Me.LBL_VEA58.Name = "LBL_VEA58"
        Me.LBL_VEA58.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA58.TabIndex = 1396
        Me.LBL_VEA58.Text = "58"
        Me.LBL_VEA58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA59
        '
        Me.LBL_VEA59.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA59.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA59.Location = New System.Drawing.Point(79, 476)
        Me.LBL_VEA59.Name = "LBL_VEA59"
        Me.LBL_VEA59.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA59.TabIndex = 1397
        Me.LBL_VEA59.Text = "59"
        Me.LBL_VEA59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA50
        '
        Me.LBL_VEA50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA50.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA50.Location = New System.Drawing.Point(79, 98)
        Me.LBL_VEA50.Name = "LBL_VEA50"
        Me.LBL_VEA50.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA50.TabIndex = 1388
        Me.LBL_VEA50.Tag = ""
        Me.LBL_VEA50.Text = "50"
        Me.LBL_VEA50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA50
        '
        Me.LBL_EA50.AutoSize = True
        Me.LBL_EA50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA50.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA50.Location = New System.Drawing.Point(148, 102)
        Me.LBL_EA50.Name = "LBL_EA50"
        Me.LBL_EA50.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA50.TabIndex = 1368
        Me.LBL_EA50.Text = "LBL EA50"
        Me.LBL_EA50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA50
        '
        Me.COMBO_EA50.FormattingEnabled = True
        Me.COMBO_EA50.Location = New System.Drawing.Point(3, 98)
        Me.COMBO_EA50.Name = "COMBO_EA50"
        Me.COMBO_EA50.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA50.TabIndex = 1369
        Me.COMBO_EA50.Text = "50"
        '
        'LBL_EA51
        '
        Me.LBL_EA51.AutoSize = True
        Me.LBL_EA51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA51.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA51.Location = New System.Drawing.Point(148, 144)
        Me.LBL_EA51.Name = "LBL_EA51"
        Me.LBL_EA51.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA51.TabIndex = 1370
        Me.LBL_EA51.Text = "LBL EA51"
        Me.LBL_EA51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA51
        '
        Me.COMBO_EA51.FormattingEnabled = True
        Me.COMBO_EA51.Location = New System.Drawing.Point(3, 140)
        Me.COMBO_EA51.Name = "COMBO_EA51"
        Me.COMBO_EA51.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA51.TabIndex = 1371
        Me.COMBO_EA51.Text = "51"
        '
        'LBL_EA52
        '
        Me.LBL_EA52.AutoSize = True
        Me.LBL_EA52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA52.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA52.Location = New System.Drawing.Point(148, 186)
        Me.LBL_EA52.Name = "LBL_EA52"
        Me.LBL_EA52.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA52.TabIndex = 1372
        Me.LBL_EA52.Text = "LBL EA52"
        Me.LBL_EA52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA52
        '
        Me.COMBO_EA52.FormattingEnabled = True
        Me.COMBO_EA52.Location = New System.Drawing.Point(3, 182)
        Me.COMBO_EA52.Name = "COMBO_EA52"
        Me.COMBO_EA52.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA52.TabIndex = 1373
        Me.COMBO_EA52.Text = "52"
        '
        'LBL_EA53
        '
        Me.LBL_EA53.AutoSize = True
        Me.LBL_EA53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA53.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA53.Location = New System.Drawing.Point(148, 228)
        Me.LBL_EA53.Name = "LBL_EA53"
        Me.LBL_EA53.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA53.TabIndex = 1374
        Me.LBL_EA53.Text = "LBL EA53"
        Me.LBL_EA53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA53
        '
        Me.COMBO_EA53.FormattingEnabled = True
        Me.COMBO_EA53.Location = New System.Drawing.Point(3, 224)
        Me.COMBO_EA53.Name = "COMBO_EA53"
        Me.COMBO_EA53.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA53.TabIndex = 1375
        Me.COMBO_EA53.Text = "53"
        '
        'LBL_EA54
        '
        Me.LBL_EA54.AutoSize = True
        Me.LBL_EA54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA54.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA54.Location = New System.Drawing.Point(148, 270)
        Me.LBL_EA54.Name = "LBL_EA54"
        Me.LBL_EA54.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA54.TabIndex = 1376
        Me.LBL_EA54.Text = "LBL EA54"
        Me.LBL_EA54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA54
        '
        Me.COMBO_EA54.FormattingEnabled = True
        Me.COMBO_EA54.Location = New System.Drawing.Point(3, 266)
        Me.COMBO_EA54.Name = "COMBO_EA54"
        Me.COMBO_EA54.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA54.TabIndex = 1377
        Me.COMBO_EA54.Text = "54"
        '
        'LBL_EA55
        '
        Me.LBL_EA55.AutoSize = True
        Me.LBL_EA55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA55.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA55.Location = New System.Drawing.Point(148, 312)
        Me.LBL_EA55.Name = "LBL_EA55"
        Me.LBL_EA55.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA55.TabIndex = 1378
        Me.LBL_EA55.Text = "LBL EA55"
        Me.LBL_EA55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA55
        '
        Me.COMBO_EA55.FormattingEnabled = True
        Me.COMBO_EA55.Location = New System.Drawing.Point(3, 308)
        Me.COMBO_EA55.Name = "COMBO_EA55"
        Me.COMBO_EA55.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA55.TabIndex = 1379
        Me.COMBO_EA55.Text = "55"
        '
        'LBL_EA56
        '
        Me.LBL_EA56.AutoSize = True
        Me.LBL_EA56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA56.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA56.Location = New System.Drawing.Point(148, 354)
        Me.LBL_EA56.Name = "LBL_EA56"
        Me.LBL_EA56.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA56.TabIndex = 1380
        Me.LBL_EA56.Text = "LBL EA56"
        Me.LBL_EA56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA56
        '
        Me.COMBO_EA56.FormattingEnabled = True
        Me.COMBO_EA56.Location = New System.Drawing.Point(3, 350)
        Me.COMBO_EA56.Name = "COMBO_EA56"
        Me.COMBO_EA56.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA56.TabIndex = 1381
        Me.COMBO_EA56.Text = "56"
        '
        'LBL_EA57
        '
        Me.LBL_EA57.AutoSize = True
        Me.LBL_EA57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA57.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA57.Location = New System.Drawing.Point(148, 396)
        Me.LBL_EA57.Name = "LBL_EA57"
        Me.LBL_EA57.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA57.TabIndex = 1382
        Me.LBL_EA57.Text = "LBL EA57"
        Me.LBL_EA57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA57
        '
        Me.COMBO_EA57.FormattingEnabled = True
        Me.COMBO_EA57.Location = New System.Drawing.Point(3, 392)
        Me.COMBO_EA57.Name = "COMBO_EA57"
        Me.COMBO_EA57.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA57.TabIndex = 1383
        Me.COMBO_EA57.Text = "57"
        '
        'LBL_EA58
        '
        Me.LBL_EA58.AutoSize = True
        Me.LBL_EA58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA58.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA58.Location = New System.Drawing.Point(148, 438)
        Me.LBL_EA58.Name = "LBL_EA58"
        Me.LBL_EA58.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA58.TabIndex = 1384
        Me.LBL_EA58.Text = "LBL EA58"
        Me.LBL_EA58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA58
        '
        Me.COMBO_EA58.FormattingEnabled = True
        Me.COMBO_EA58.Location = New System.Drawing.Point(3, 434)
        Me.COMBO_EA58.Name = "COMBO_EA58"
        Me.COMBO_EA58.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA58.TabIndex = 1385
        Me.COMBO_EA58.Text = "58"
        '
        'LBL_EA59
        '
        Me.LBL_EA59.AutoSize = True
        Me.LBL_EA59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA59.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA59.Location = New System.Drawing.Point(148, 480)
        Me.LBL_EA59.Name = "LBL_EA59"
        Me.LBL_EA59.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA59.TabIndex = 1386
        Me.LBL_EA59.Text = "LBL EA59"
        Me.LBL_EA59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA59
        '
        Me.COMBO_EA59.FormattingEnabled = True
        Me.COMBO_EA59.Location = New System.Drawing.Point(3, 476)
        Me.COMBO_EA59.Name = "COMBO_EA59"
        Me.COMBO_EA59.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA59.TabIndex = 1387
        Me.COMBO_EA59.Text = "59"
        '
        'LBL_VEA49
        '
        Me.LBL_VEA49.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA49.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA49.Location = New System.Drawing.Point(79, 56)
        Me.LBL_VEA49.Name = "LBL_VEA49"
        Me.LBL_VEA49.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA49.TabIndex = 1367
        Me.LBL_VEA49.Text = "49"
        Me.LBL_VEA49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA49
        '
        Me.LBL_EA49.AutoSize = True
        Me.LBL_EA49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA49.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA49.Location = New System.Drawing.Point(148, 60)
        Me.LBL_EA49.Name = "LBL_EA49"
        Me.LBL_EA49.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA49.TabIndex = 1362
        Me.LBL_EA49.Text = "LBL EA49"
        Me.LBL_EA49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA49
        '
        Me.COMBO_EA49.FormattingEnabled = True
        Me.COMBO_EA49.Location = New System.Drawing.Point(3, 56)
        Me.COMBO_EA49.Name = "COMBO_EA49"
        Me.COMBO_EA49.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA49.TabIndex = 1363
        Me.COMBO_EA49.Text = "49"
        '
        'COMBO_EA48
        '
        Me.COMBO_EA48.FormattingEnabled = True
        Me.COMBO_EA48.Location = New System.Drawing.Point(3, 14)
        Me.COMBO_EA48.Name = "COMBO_EA48"
        Me.COMBO_EA48.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA48.TabIndex = 1365
        Me.COMBO_EA48.Text = "48"
        '
        'LBL_EA48
        '
        Me.LBL_EA48.AutoSize = True
        Me.LBL_EA48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA48.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA48.Location = New System.Drawing.Point(148, 18)
        Me.LBL_EA48.Name = "LBL_EA48"
        Me.LBL_EA48.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA48.TabIndex = 1364
        Me.LBL_EA48.Text = "LBL EA48"
        Me.LBL_EA48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_VEA48
        '
        Me.LBL_VEA48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA48.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA48.Location = New System.Drawing.Point(79, 14)
        Me.LBL_VEA48.Name = "LBL_VEA48"
        Me.LBL_VEA48.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA48.TabIndex = 1366
        Me.LBL_VEA48.Text = "48"
        Me.LBL_VEA48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EA3
        '
        Me.EA3.BackColor = System.Drawing.Color.Silver
        Me.EA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EA3.Controls.Add(Me.LBL_VEA85)
        Me.EA3.Controls.Add(Me.LBL_VEA86)
        Me.EA3.Controls.Add(Me.LBL_VEA87)
        Me.EA3.Controls.Add(Me.LBL_VEA88)
        Me.EA3.Controls.Add(Me.LBL_VEA89)
        Me.EA3.Controls.Add(Me.LBL_VEA90)
        Me.EA3.Controls.Add(Me.LBL_VEA91)
        Me.EA3.Controls.Add(Me.LBL_VEA92)
        Me.EA3.Controls.Add(Me.LBL_VEA93)
        Me.EA3.Controls.Add(Me.LBL_VEA94)
        Me.EA3.Controls.Add(Me.LBL_VEA95)
        Me.EA3.Controls.Add(Me.LBL_VEA84)
        Me.EA3.Controls.Add(Me.LBL_EA95)
        Me.EA3.Controls.Add(Me.COMBO_EA95)
        Me.EA3.Controls.Add(Me.LBL_EA94)
        Me.EA3.Controls.Add(Me.COMBO_EA94)
        Me.EA3.Controls.Add(Me.LBL_EA93)
        Me.EA3.Controls.Add(Me.COMBO_EA93)
        Me.EA3.Controls.Add(Me.LBL_EA92)
        Me.EA3.Controls.Add(Me.COMBO_EA92)
        Me.EA3.Controls.Add(Me.LBL_EA91)
        Me.EA3.Controls.Add(Me.COMBO_EA91)
        Me.EA3.Controls.Add(Me.LBL_EA90)
        Me.EA3.Controls.Add(Me.COMBO_EA90)
        Me.EA3.Controls.Add(Me.LBL_EA89)
        Me.EA3.Controls.Add(Me.COMBO_EA89)
        Me.EA3.Controls.Add(Me.LBL_EA88)
        Me.EA3.Controls.Add(Me.COMBO_EA88)
        Me.EA3.Controls.Add(Me.LBL_EA87)
        Me.EA3.Controls.Add(Me.COMBO_EA87)
        Me.EA3.Controls.Add(Me.LBL_EA86)
        Me.EA3.Controls.Add(Me.COMBO_EA86)
        Me.EA3.Controls.Add(Me.LBL_EA85)
        Me.EA3.Controls.Add(Me.COMBO_EA85)
        Me.EA3.Controls.Add(Me.LBL_EA84)
        Me.EA3.Controls.Add(Me.COMBO_EA84)
        Me.EA3.Controls.Add(Me.LBL_VEA83)
        Me.EA3.Controls.Add(Me.LBL_VEA72)
        Me.EA3.Controls.Add(Me.LBL_VEA73)
        Me.EA3.Controls.Add(Me.LBL_VEA74)
        Me.EA3.Controls.Add(Me.LBL_VEA75)
        Me.EA3.Controls.Add(Me.LBL_VEA76)
        Me.EA3.Controls.Add(Me.LBL_VEA77)
        Me.EA3.Controls.Add(Me.LBL_VEA78)
        Me.EA3.Controls.Add(Me.LBL_VEA79)
        Me.EA3.Controls.Add(Me.LBL_VEA80)
        Me.EA3.Controls.Add(Me.LBL_VEA81)
        Me.EA3.Controls.Add(Me.LBL_VEA82)
        Me.EA3.Controls.Add(Me.LBL_EA81)
        Me.EA3.Controls.Add(Me.COMBO_EA81)
        Me.EA3.Controls.Add(Me.LBL_EA80)
        Me.EA3.Controls.Add(Me.COMBO_EA80)
        Me.EA3.Controls.Add(Me.LBL_EA79)
        Me.EA3.Controls.Add(Me.COMBO_EA79)
        Me.EA3.Controls.Add(Me.LBL_EA78)
        Me.EA3.Controls.Add(Me.COMBO_EA78)
        Me.EA3.Controls.Add(Me.LBL_EA77)
        Me.EA3.Controls.Add(Me.COMBO_EA77)
        Me.EA3.Controls.Add(Me.LBL_EA76)
        Me.EA3.Controls.Add(Me.COMBO_EA76)
        Me.EA3.Controls.Add(Me.LBL_EA75)
        Me.EA3.Controls.Add(Me.COMBO_EA75)
        Me.EA3.Controls.Add(Me.LBL_EA74)
        Me.EA3.Controls.Add(Me.COMBO_EA74)
        Me.EA3.Controls.Add(Me.LBL_EA73)
        Me.EA3.Controls.Add(Me.COMBO_EA73)
        Me.EA3.Controls.Add(Me.LBL_EA72)
        Me.EA3.Controls.Add(Me.COMBO_EA72)
        Me.EA3.Controls.Add(Me.LBL_EA83)
        Me.EA3.Controls.Add(Me.COMBO_EA83)
        Me.EA3.Controls.Add(Me.LBL_EA82)
        Me.EA3.Controls.Add(Me.COMBO_EA82)
        Me.EA3.Location = New System.Drawing.Point(4, 25)
        Me.EA3.Name = "EA3"
        Me.EA3.Padding = New System.Windows.Forms.Padding(3)
        Me.EA3.Size = New System.Drawing.Size(986, 528)
        Me.EA3.TabIndex = 1
        Me.EA3.Text = "EA3"
        '
        'LBL_VEA85
        '
        Me.LBL_VEA85.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA85.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA85.Location = New System.Drawing.Point(586, 58)
        Me.LBL_VEA85.Name = "LBL_VEA85"
        Me.LBL_VEA85.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA85.TabIndex = 1461
        Me.LBL_VEA85.Text = "85"
        Me.LBL_VEA85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA86
        '
        Me.LBL_VEA86.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA86.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA86.Location = New System.Drawing.Point(586, 100)
        Me.LBL_VEA86.Name = "LBL_VEA86"
        Me.LBL_VEA86.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA86.TabIndex = 1462
        Me.LBL_VEA86.Text = "86"
        Me.LBL_VEA86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA87
        '
        Me.LBL_VEA87.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA87.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA87.Location = New System.Drawing.Point(586, 142)
        Me.LBL_VEA87.Name = "LBL_VEA87"
        Me.LBL_VEA87.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA87.TabIndex = 1463
        Me.LBL_VEA87.Text = "87"
        Me.LBL_VEA87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA88
        '
        Me.LBL_VEA88.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA88.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA88.Location = New System.Drawing.Point(586, 184)
        Me.LBL_VEA88.Name = "LBL_VEA88"
        Me.LBL_VEA88.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA88.TabIndex = 1464
        Me.LBL_VEA88.Text = "88"
        Me.LBL_VEA88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA89
        '
        Me.LBL_VEA89.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA89.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA89.Location = New System.Drawing.Point(586, 226)
        Me.LBL_VEA89.Name = "LBL_VEA89"
        Me.LBL_VEA89.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA89.TabIndex = 1465
        Me.LBL_VEA89.Text = "89"
        Me.LBL_VEA89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA90
        '
        Me.LBL_VEA90.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA90.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA90.Location = New System.Drawing.Point(586, 268)
        Me.LBL_VEA90.Name = "LBL_VEA90"
        Me.LBL_VEA90.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA90.TabIndex = 1466
        Me.LBL_VEA90.Text = "90"
        Me.LBL_VEA90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA91
        '
        Me.LBL_VEA91.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA91.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA91.Location = New System.Drawing.Point(586, 310)
        Me.LBL_VEA91.Name = "LBL_VEA91"
        Me.LBL_VEA91.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA91.TabIndex = 1467
        Me.LBL_VEA91.Text = "91"
        Me.LBL_VEA91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA92
        '
        Me.LBL_VEA92.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA92.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA92.Location = New System.Drawing.Point(586, 352)
        Me.LBL_VEA92.Name = "LBL_VEA92"
        Me.LBL_VEA92.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA92.TabIndex = 1468
        Me.LBL_VEA92.Text = "92"
        Me.LBL_VEA92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA93
        '
        Me.LBL_VEA93.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA93.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA93.Location = New System.Drawing.Point(586, 394)
        Me.LBL_VEA93.Name = "LBL_VEA93"
        Me.LBL_VEA93.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA93.TabIndex = 1469
        Me.LBL_VEA93.Text = "93"
        Me.LBL_VEA93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA94
        '
        Me.LBL_VEA94.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA94.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA94.Location = New System.Drawing.Point(586, 436)
        Me.LBL_VEA94.Name = "LBL_VEA94"
        Me.LBL_VEA94.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA94.TabIndex = 1470
        Me.LBL_VEA94.Text = "94"
        Me.LBL_VEA94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA95
        '
        Me.LBL_VEA95.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA95.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA95.Location = New System.Drawing.Point(586, 478)
        Me.LBL_VEA95.Name = "LBL_VEA95"
        Me.LBL_VEA95.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA95.TabIndex = 1471
        Me.LBL_VEA95.Text = "95"
        Me.LBL_VEA95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA84
        '
        Me.LBL_VEA84.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA84.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA84.Location = New System.Drawing.Point(586, 16)
        Me.LBL_VEA84.Name = "LBL_VEA84"
        Me.LBL_VEA84.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA84.TabIndex = 1460
        Me.LBL_VEA84.Tag = ""
        Me.LBL_VEA84.Text = "84"
        Me.LBL_VEA84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA95
        '
        Me.LBL_EA95.AutoSize = True
        Me.LBL_EA95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA95.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA95.Location = New System.Drawing.Point(655, 482)
        Me.LBL_EA95.Name = "LBL_EA95"
        Me.LBL_EA95.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA95.TabIndex = 1438
        Me.LBL_EA95.Text = "LBL EA95"
        Me.LBL_EA95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA95
        '
        Me.COMBO_EA95.FormattingEnabled = True
        Me.COMBO_EA95.Location = New System.Drawing.Point(510, 478)
        Me.COMBO_EA95.Name = "COMBO_EA95"
        Me.COMBO_EA95.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA95.TabIndex = 1439
        Me.COMBO_EA95.Text = "95"
        '
        'LBL_EA94
        '
        Me.LBL_EA94.AutoSize = True
        Me.LBL_EA94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA94.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA94.Location = New System.Drawing.Point(655, 440)
        Me.LBL_EA94.Name = "LBL_EA94"
        Me.LBL_EA94.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA94.TabIndex = 1440
        Me.LBL_EA94.Text = "LBL EA94"
        Me.LBL_EA94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA94
        '
        Me.COMBO_EA94.FormattingEnabled = True
        Me.COMBO_EA94.Location = New System.Drawing.Point(510, 436)
        Me.COMBO_EA94.Name = "COMBO_EA94"
        Me.COMBO_EA94.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA94.TabIndex = 1441
        Me.COMBO_EA94.Text = "94"
        '
        'LBL_EA93
        '
        Me.LBL_EA93.AutoSize = True
        Me.LBL_EA93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA93.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA93.Location = New System.Drawing.Point(655, 398)
        Me.LBL_EA93.Name = "LBL_EA93"
        Me.LBL_EA93.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA93.TabIndex = 1442
        Me.LBL_EA93.Text = "LBL EA93"
        Me.LBL_EA93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA93
        '
        Me.COMBO_EA93.FormattingEnabled = True
        Me.COMBO_EA93.Location = New System.Drawing.Point(510, 394)
        Me.COMBO_EA93.Name = "COMBO_EA93"
        Me.COMBO_EA93.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA93.TabIndex = 1443
        Me.COMBO_EA93.Text = "93"
        '
        'LBL_EA92
        '
        Me.LBL_EA92.AutoSize = True
        Me.LBL_EA92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA92.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA92.Location = New System.Drawing.Point(655, 356)
        Me.LBL_EA92.Name = "LBL_EA92"
        Me.LBL_EA92.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA92.TabIndex = 1444
        Me.LBL_EA92.Text = "LBL EA92"
        Me.LBL_EA92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA92
        '
        Me.COMBO_EA92.FormattingEnabled = True
        Me.COMBO_EA92.Location = New System.Drawing.Point(510, 352)
        Me.COMBO_EA92.Name = "COMBO_EA92"
        Me.COMBO_EA92.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA92.TabIndex = 1445
        Me.COMBO_EA92.Text = "92"
        '
        'LBL_EA91
        '
        Me.LBL_EA91.AutoSize = True
        Me.LBL_EA91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA91.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA91.Location = New System.Drawing.Point(655, 314)
        Me.LBL_EA91.Name = "LBL_EA91"
        Me.LBL_EA91.Size = New System.Drawing.Size(66, 16)
        Me.LBL_EA91.TabIndex = 1446
        Me.LBL_EA91.Text = "LBL EA91"
        Me.LBL_EA91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA91
        '
        Me.COMBO_EA91.FormattingEnabled = True
        Me.COMBO_EA91.Location = New System.Drawing.Point(510, 310)
        Me.COMBO_EA91.Name = "COMBO_EA91"
        Me.COMBO_EA91.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA91.TabIndex = 1447
        Me.COMBO_EA91.Text = "91"
        '
        'LBL_EA90
        '
        Me.LBL_EA90.AutoSize = True
    End Sub

End Class

Partial Class FRM_S_Digitais
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.COMBO_SD84.Location = New System.Drawing.Point(459, 13)
        Me.COMBO_SD84.Name = "COMBO_SD84"
        Me.COMBO_SD84.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD84.TabIndex = 1377
        Me.COMBO_SD84.Text = "84"
        '
        'LBL_SD84
        '
        Me.LBL_SD84.AutoSize = True
        Me.LBL_SD84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD84.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD84.Location = New System.Drawing.Point(580, 17)
        Me.LBL_SD84.Name = "LBL_SD84"
        Me.LBL_SD84.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD84.TabIndex = 1376
        Me.LBL_SD84.Text = "LBL SD84"
        Me.LBL_SD84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD95
        '
        Me.LBL_SD95.AutoSize = True
        Me.LBL_SD95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD95.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD95.Location = New System.Drawing.Point(580, 468)
        Me.LBL_SD95.Name = "LBL_SD95"
        Me.LBL_SD95.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD95.TabIndex = 1378
        Me.LBL_SD95.Text = "LBL SD95"
        Me.LBL_SD95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD85
        '
        Me.COMBO_SD85.FormattingEnabled = True
        Me.COMBO_SD85.Location = New System.Drawing.Point(459, 54)
        Me.COMBO_SD85.Name = "COMBO_SD85"
        Me.COMBO_SD85.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD85.TabIndex = 1399
        Me.COMBO_SD85.Text = "85"
        '
        'COMBO_SD95
        '
        Me.COMBO_SD95.FormattingEnabled = True
        Me.COMBO_SD95.Location = New System.Drawing.Point(459, 464)
        Me.COMBO_SD95.Name = "COMBO_SD95"
        Me.COMBO_SD95.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD95.TabIndex = 1379
        Me.COMBO_SD95.Text = "95"
        '
        'LBL_SD85
        '
        Me.LBL_SD85.AutoSize = True
        Me.LBL_SD85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD85.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD85.Location = New System.Drawing.Point(580, 58)
        Me.LBL_SD85.Name = "LBL_SD85"
        Me.LBL_SD85.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD85.TabIndex = 1398
        Me.LBL_SD85.Text = "LBL SD85"
        Me.LBL_SD85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD94
        '
        Me.LBL_SD94.AutoSize = True
        Me.LBL_SD94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD94.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD94.Location = New System.Drawing.Point(580, 427)
        Me.LBL_SD94.Name = "LBL_SD94"
        Me.LBL_SD94.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD94.TabIndex = 1380
        Me.LBL_SD94.Text = "LBL SD94"
        Me.LBL_SD94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD86
        '
        Me.COMBO_SD86.FormattingEnabled = True
        Me.COMBO_SD86.Location = New System.Drawing.Point(459, 95)
        Me.COMBO_SD86.Name = "COMBO_SD86"
        Me.COMBO_SD86.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD86.TabIndex = 1397
        Me.COMBO_SD86.Text = "86"
        '
        'COMBO_SD94
        '
        Me.COMBO_SD94.FormattingEnabled = True
        Me.COMBO_SD94.Location = New System.Drawing.Point(459, 423)
        Me.COMBO_SD94.Name = "COMBO_SD94"
        Me.COMBO_SD94.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD94.TabIndex = 1381
        Me.COMBO_SD94.Text = "94"
        '
        'LBL_SD86
        '
        Me.LBL_SD86.AutoSize = True
        Me.LBL_SD86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD86.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD86.Location = New System.Drawing.Point(580, 99)
        Me.LBL_SD86.Name = "LBL_SD86"
        Me.LBL_SD86.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD86.TabIndex = 1396
        Me.LBL_SD86.Text = "LBL SD86"
        Me.LBL_SD86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD93
        '
        Me.LBL_SD93.AutoSize = True
        Me.LBL_SD93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD93.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD93.Location = New System.Drawing.Point(580, 386)
        Me.LBL_SD93.Name = "LBL_SD93"
        Me.LBL_SD93.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD93.TabIndex = 1382
        Me.LBL_SD93.Text = "LBL SD93"
        Me.LBL_SD93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD87
        '
        Me.COMBO_SD87.FormattingEnabled = True
        Me.COMBO_SD87.Location = New System.Drawing.Point(459, 136)
        Me.COMBO_SD87.Name = "COMBO_SD87"
        Me.COMBO_SD87.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD87.TabIndex = 1395
        Me.COMBO_SD87.Text = "87"
        '
        'COMBO_SD93
        '
        Me.COMBO_SD93.FormattingEnabled = True
        Me.COMBO_SD93.Location = New System.Drawing.Point(459, 382)
        Me.COMBO_SD93.Name = "COMBO_SD93"
        Me.COMBO_SD93.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD93.TabIndex = 1383
        Me.COMBO_SD93.Text = "93"
        '
        'LBL_SD87
        '
        Me.LBL_SD87.AutoSize = True
        Me.LBL_SD87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD87.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD87.Location = New System.Drawing.Point(580, 140)
        Me.LBL_SD87.Name = "LBL_SD87"
        Me.LBL_SD87.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD87.TabIndex = 1394
        Me.LBL_SD87.Text = "LBL SD87"
        Me.LBL_SD87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD92
        '
        Me.LBL_SD92.AutoSize = True
        Me.LBL_SD92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD92.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD92.Location = New System.Drawing.Point(580, 345)
        Me.LBL_SD92.Name = "LBL_SD92"
        Me.LBL_SD92.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD92.TabIndex = 1384
        Me.LBL_SD92.Text = "LBL SD92"
        Me.LBL_SD92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD88
        '
        Me.COMBO_SD88.FormattingEnabled = True
        Me.COMBO_SD88.Location = New System.Drawing.Point(459, 177)
        Me.COMBO_SD88.Name = "COMBO_SD88"
        Me.COMBO_SD88.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD88.TabIndex = 1393
        Me.COMBO_SD88.Text = "88"
        '
        'COMBO_SD92
        '
        Me.COMBO_SD92.FormattingEnabled = True
        Me.COMBO_SD92.Location = New System.Drawing.Point(459, 341)
        Me.COMBO_SD92.Name = "COMBO_SD92"
        Me.COMBO_SD92.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD92.TabIndex = 1385
        Me.COMBO_SD92.Text = "92"
        '
        'LBL_SD88
        '
        Me.LBL_SD88.AutoSize = True
        Me.LBL_SD88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD88.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD88.Location = New System.Drawing.Point(580, 181)
        Me.LBL_SD88.Name = "LBL_SD88"
        Me.LBL_SD88.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD88.TabIndex = 1392
        Me.LBL_SD88.Text = "LBL SD88"
        Me.LBL_SD88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD91
        '
        Me.LBL_SD91.AutoSize = True
        Me.LBL_SD91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD91.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD91.Location = New System.Drawing.Point(580, 304)
        Me.LBL_SD91.Name = "LBL_SD91"
        Me.LBL_SD91.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD91.TabIndex = 1386
        Me.LBL_SD91.Text = "LBL SD91"
        Me.LBL_SD91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD89
        '
        Me.COMBO_SD89.FormattingEnabled = True
        Me.COMBO_SD89.Location = New System.Drawing.Point(459, 218)
        Me.COMBO_SD89.Name = "COMBO_SD89"
        Me.COMBO_SD89.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD89.TabIndex = 1391
        Me.COMBO_SD89.Text = "89"
        '
        'COMBO_SD91
        '
        Me.COMBO_SD91.FormattingEnabled = True
        Me.COMBO_SD91.Location = New System.Drawing.Point(459, 300)
        Me.COMBO_SD91.Name = "COMBO_SD91"
        Me.COMBO_SD91.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD91.TabIndex = 1387
        Me.COMBO_SD91.Text = "91"
        '
        'LBL_SD89
        '
        Me.LBL_SD89.AutoSize = True
        Me.LBL_SD89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD89.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD89.Location = New System.Drawing.Point(580, 222)
        Me.LBL_SD89.Name = "LBL_SD89"
        Me.LBL_SD89.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD89.TabIndex = 1390
        Me.LBL_SD89.Text = "LBL SD89"
        Me.LBL_SD89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD90
        '
        Me.LBL_SD90.AutoSize = True
        Me.LBL_SD90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD90.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD90.Location = New System.Drawing.Point(580, 263)
        Me.LBL_SD90.Name = "LBL_SD90"
        Me.LBL_SD90.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD90.TabIndex = 1388
        Me.LBL_SD90.Text = "LBL SD90"
        Me.LBL_SD90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD90
        '
        Me.COMBO_SD90.FormattingEnabled = True
        Me.COMBO_SD90.Location = New System.Drawing.Point(459, 259)
        Me.COMBO_SD90.Name = "COMBO_SD90"
        Me.COMBO_SD90.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD90.TabIndex = 1389
        Me.COMBO_SD90.Text = "90"
        '
        'COMBO_SD82
        '
        Me.COMBO_SD82.FormattingEnabled = True
        Me.COMBO_SD82.Location = New System.Drawing.Point(2, 423)
        Me.COMBO_SD82.Name = "COMBO_SD82"
        Me.COMBO_SD82.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD82.TabIndex = 1371
        Me.COMBO_SD82.Text = "82"
        '
        'LBL_SD82
        '
        Me.LBL_SD82.AutoSize = True
        Me.LBL_SD82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD82.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD82.Location = New System.Drawing.Point(123, 427)
        Me.LBL_SD82.Name = "LBL_SD82"
        Me.LBL_SD82.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD82.TabIndex = 1370
        Me.LBL_SD82.Text = "LBL SD82"
        Me.LBL_SD82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD83
        '
        Me.COMBO_SD83.FormattingEnabled = True
        Me.COMBO_SD83.Location = New System.Drawing.Point(2, 464)
        Me.COMBO_SD83.Name = "COMBO_SD83"
        Me.COMBO_SD83.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD83.TabIndex = 1369
        Me.COMBO_SD83.Text = "83"
        '
        'BTN_SD83
        '
        Me.BTN_SD83.BackColor = System.Drawing.Color.Red
        Me.BTN_SD83.ForeColor = System.Drawing.Color.White
        Me.BTN_SD83.Location = New System.Drawing.Point(58, 461)
        Me.BTN_SD83.Name = "BTN_SD83"
        Me.BTN_SD83.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD83.TabIndex = 1375
        Me.BTN_SD83.Text = "83"
        Me.BTN_SD83.UseVisualStyleBackColor = False
        '
        'LBL_SD83
        '
        Me.LBL_SD83.AutoSize = True
        Me.LBL_SD83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD83.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD83.Location = New System.Drawing.Point(123, 468)
        Me.LBL_SD83.Name = "LBL_SD83"
        Me.LBL_SD83.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD83.TabIndex = 1368
        Me.LBL_SD83.Text = "LBL SD83"
        Me.LBL_SD83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD82
        '
        Me.BTN_SD82.BackColor = System.Drawing.Color.Red
        Me.BTN_SD82.ForeColor = System.Drawing.Color.White
        Me.BTN_SD82.Location = New System.Drawing.Point(58, 420)
        Me.BTN_SD82.Name = "BTN_SD82"
        Me.BTN_SD82.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD82.TabIndex = 1374
        Me.BTN_SD82.Text = "82"
        Me.BTN_SD82.UseVisualStyleBackColor = False
        '
        'BTN_SD81
        '
        Me.BTN_SD81.BackColor = System.Drawing.Color.Lime
        Me.BTN_SD81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SD81.ForeColor = System.Drawing.Color.Black
        Me.BTN_SD81.Location = New System.Drawing.Point(58, 379)
        Me.BTN_SD81.Name = "BTN_SD81"
        Me.BTN_SD81.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD81.TabIndex = 1373
        Me.BTN_SD81.Text = "81"
        Me.BTN_SD81.UseVisualStyleBackColor = False
        '
        'BTN_SD80
        '
        Me.BTN_SD80.BackColor = System.Drawing.Color.Red
        Me.BTN_SD80.ForeColor = System.Drawing.Color.White
        Me.BTN_SD80.Location = New System.Drawing.Point(58, 338)
        Me.BTN_SD80.Name = "BTN_SD80"
        Me.BTN_SD80.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD80.TabIndex = 1372
        Me.BTN_SD80.Text = "80"
        Me.BTN_SD80.UseVisualStyleBackColor = False
        '
        'COMBO_SD80
        '
        Me.COMBO_SD80.FormattingEnabled = True
        Me.COMBO_SD80.Location = New System.Drawing.Point(2, 341)
        Me.COMBO_SD80.Name = "COMBO_SD80"
        Me.COMBO_SD80.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD80.TabIndex = 1367
        Me.COMBO_SD80.Text = "80"
        '
        'LBL_SD80
        '
        Me.LBL_SD80.AutoSize = True
        Me.LBL_SD80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD80.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD80.Location = New System.Drawing.Point(123, 345)
        Me.LBL_SD80.Name = "LBL_SD80"
        Me.LBL_SD80.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD80.TabIndex = 1366
        Me.LBL_SD80.Text = "LBL SD80"
        Me.LBL_SD80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD81
        '
        Me.COMBO_SD81.FormattingEnabled = True
        Me.COMBO_SD81.Location = New System.Drawing.Point(2, 382)
        Me.COMBO_SD81.Name = "COMBO_SD81"
        Me.COMBO_SD81.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD81.TabIndex = 1365
        Me.COMBO_SD81.Text = "81"
        '
        'LBL_SD81
        '
        Me.LBL_SD81.AutoSize = True
        Me.LBL_SD81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD81.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD81.Location = New System.Drawing.Point(123, 386)
        Me.LBL_SD81.Name = "LBL_SD81"
        Me.LBL_SD81.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD81.TabIndex = 1364
        Me.LBL_SD81.Text = "LBL SD81"
        Me.LBL_SD81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD79
        '
        Me.BTN_SD79.BackColor = System.Drawing.Color.Red
        Me.BTN_SD79.ForeColor = System.Drawing.Color.White
        Me.BTN_SD79.Location = New System.Drawing.Point(58, 297)
        Me.BTN_SD79.Name = "BTN_SD79"
        Me.BTN_SD79.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD79.TabIndex = 1359
        Me.BTN_SD79.Text = "79"
        Me.BTN_SD79.UseVisualStyleBackColor = False
        '
        'BTN_SD72
        '
        Me.BTN_SD72.BackColor = System.Drawing.Color.Red
        Me.BTN_SD72.ForeColor = System.Drawing.Color.White
        Me.BTN_SD72.Location = New System.Drawing.Point(58, 10)
        Me.BTN_SD72.Name = "BTN_SD72"
        Me.BTN_SD72.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD72.TabIndex = 1352
        Me.BTN_SD72.Text = "72"
        Me.BTN_SD72.UseVisualStyleBackColor = False
        '
        'BTN_SD78
        '
        Me.BTN_SD78.BackColor = System.Drawing.Color.Red
        Me.BTN_SD78.ForeColor = System.Drawing.Color.White
        Me.BTN_SD78.Location = New System.Drawing.Point(58, 256)
        Me.BTN_SD78.Name = "BTN_SD78"
        Me.BTN_SD78.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD78.TabIndex = 1358
        Me.BTN_SD78.Text = "78"
        Me.BTN_SD78.UseVisualStyleBackColor = False
        '
        'BTN_SD73
        '
        Me.BTN_SD73.BackColor = System.Drawing.Color.Red
        Me.BTN_SD73.ForeColor = System.Drawing.Color.White
        Me.BTN_SD73.Location = New System.Drawing.Point(58, 51)
        Me.BTN_SD73.Name = "BTN_SD73"
        Me.BTN_SD73.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD73.TabIndex = 1353
        Me.BTN_SD73.Text = "73"
        Me.BTN_SD73.UseVisualStyleBackColor = False
        '
        'BTN_SD77
        '
        Me.BTN_SD77.BackColor = System.Drawing.Color.Red
        Me.BTN_SD77.ForeColor = System.Drawing.Color.White
        Me.BTN_SD77.Location = New System.Drawing.Point(58, 215)
        Me.BTN_SD77.Name = "BTN_SD77"
        Me.BTN_SD77.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD77.TabIndex = 1357
        Me.BTN_SD77.Text = "77"
        Me.BTN_SD77.UseVisualStyleBackColor = False
        '
        'BTN_SD74
        '
        Me.BTN_SD74.BackColor = System.Drawing.Color.Red
        Me.BTN_SD74.ForeColor = System.Drawing.Color.White
        Me.BTN_SD74.Location = New System.Drawing.Point(58, 92)
        Me.BTN_SD74.Name = "BTN_SD74"
        Me.BTN_SD74.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD74.TabIndex = 1354
        Me.BTN_SD74.Text = "74"
        Me.BTN_SD74.UseVisualStyleBackColor = False
        '
        'BTN_SD76
        '
        Me.BTN_SD76.BackColor = System.Drawing.Color.Red
        Me.BTN_SD76.ForeColor = System.Drawing.Color.White
        Me.BTN_SD76.Location = New System.Drawing.Point(58, 174)
        Me.BTN_SD76.Name = "BTN_SD76"
        Me.BTN_SD76.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD76.TabIndex = 1356
        Me.BTN_SD76.Text = "76"
        Me.BTN_SD76.UseVisualStyleBackColor = False
        '
        'BTN_SD75
        '
        Me.BTN_SD75.BackColor = System.Drawing.Color.Red
        Me.BTN_SD75.ForeColor = System.Drawing.Color.White
        Me.BTN_SD75.Location = New System.Drawing.Point(58, 133)
        Me.BTN_SD75.Name = "BTN_SD75"
        Me.BTN_SD75.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD75.TabIndex = 1355
        Me.BTN_SD75.Text = "75"
        Me.BTN_SD75.UseVisualStyleBackColor = False
        '
        'BTN_SD143
        '
        Me.BTN_SD143.BackColor = System.Drawing.Color.Red
        Me.BTN_SD143.ForeColor = System.Drawing.Color.White
        Me.BTN_SD143.Location = New System.Drawing.Point(530, 458)
        Me.BTN_SD143.Name = "BTN_SD143"
        Me.BTN_SD143.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD143.TabIndex = 1423
        Me.BTN_SD143.Text = "143"
        Me.BTN_SD143.UseVisualStyleBackColor = False
        '
        'BTN_SD142
        '
        Me.BTN_SD142.BackColor = System.Drawing.Color.Red
        Me.BTN_SD142.ForeColor = System.Drawing.Color.White
        Me.BTN_SD142.Location = New System.Drawing.Point(530, 417)
        Me.BTN_SD142.Name = "BTN_SD142"
        Me.BTN_SD142.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD142.TabIndex = 1422
        Me.BTN_SD142.Text = "142"
        Me.BTN_SD142.UseVisualStyleBackColor = False
        '
        'BTN_SD141
        '
        Me.BTN_SD141.BackColor = System.Drawing.Color.Red
        Me.BTN_SD141.ForeColor = System.Drawing.Color.White
        Me.BTN_SD141.Location = New System.Drawing.Point(530, 376)
        Me.BTN_SD141.Name = "BTN_SD141"
        Me.BTN_SD141.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD141.TabIndex = 1421
        Me.BTN_SD141.Text = "141"
        Me.BTN_SD141.UseVisualStyleBackColor = False
        '
        'BTN_SD140
        '
        Me.BTN_SD140.BackColor = System.Drawing.Color.Red
        Me.BTN_SD140.ForeColor = System.Drawing.Color.White
        Me.BTN_SD140.Location = New System.Drawing.Point(530, 335)
        Me.BTN_SD140.Name = "BTN_SD140"
        Me.BTN_SD140.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD140.TabIndex = 1420
        Me.BTN_SD140.Text = "140"
        Me.BTN_SD140.UseVisualStyleBackColor = False
        '
        'BTN_SD139
        '
        Me.BTN_SD139.BackColor = System.Drawing.Color.Red
        Me.BTN_SD139.ForeColor = System.Drawing.Color.White
        Me.BTN_SD139.Location = New System.Drawing.Point(530, 294)
        Me.BTN_SD139.Name = "BTN_SD139"
        Me.BTN_SD139.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD139.TabIndex = 1419
        Me.BTN_SD139.Text = "139"
        Me.BTN_SD139.UseVisualStyleBackColor = False
        '
        'BTN_SD138
        '
        Me.BTN_SD138.BackColor = System.Drawing.Color.Red
        Me.BTN_SD138.ForeColor = System.Drawing.Color.White
        Me.BTN_SD138.Location = New System.Drawing.Point(530, 253)
        Me.BTN_SD138.Name = "BTN_SD138"
        Me.BTN_SD138.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD138.TabIndex = 1418
        Me.BTN_SD138.Text = "138"
        Me.BTN_SD138.UseVisualStyleBackColor = False
        '
        'BTN_SD137
        '
        Me.BTN_SD137.BackColor = System.Drawing.Color.Red
        Me.BTN_SD137.ForeColor = System.Drawing.Color.White
        Me.BTN_SD137.Location = New System.Drawing.Point(530, 212)
        Me.BTN_SD137.Name = "BTN_SD137"
        Me.BTN_SD137.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD137.TabIndex = 1417
        Me.BTN_SD137.Text = "137"
        Me.BTN_SD137.UseVisualStyleBackColor = False
        '
        'BTN_SD136
        '
        Me.BTN_SD136.BackColor = System.Drawing.Color.Red
        Me.BTN_SD136.ForeColor = System.Drawing.Color.White
        Me.BTN_SD136.Location = New System.Drawing.Point(530, 171)
        Me.BTN_SD136.Name = "BTN_SD136"
        Me.BTN_SD136.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD136.TabIndex = 1416
        Me.BTN_SD136.Text = "136"
        Me.BTN_SD136.UseVisualStyleBackColor = False
        '
        'BTN_SD135
        '
        Me.BTN_SD135.BackColor = System.Drawing.Color.Red
        Me.BTN_SD135.ForeColor = System.Drawing.Color.White
        Me.BTN_SD135.Location = New System.Drawing.Point(530, 130)
        Me.BTN_SD135.Name = "BTN_SD135"
        Me.BTN_SD135.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD135.TabIndex = 1415
        Me.BTN_SD135.Text = "135"
        Me.BTN_SD135.UseVisualStyleBackColor = False
        '
        'BTN_SD134
        '
        Me.BTN_SD134.BackColor = System.Drawing.Color.Red
        Me.BTN_SD134.ForeColor = System.Drawing.Color.White
        Me.BTN_SD134.Location = New System.Drawing.Point(530, 89)
        Me.BTN_SD134.Name = "BTN_SD134"
        Me.BTN_SD134.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD134.TabIndex = 1414
        Me.BTN_SD134.Text = "134"
        Me.BTN_SD134.UseVisualStyleBackColor = False
        '
        'BTN_SD133
        '
        Me.BTN_SD133.BackColor = System.Drawing.Color.Red
        Me.BTN_SD133.ForeColor = System.Drawing.Color.White
        Me.BTN_SD133.Location = New System.Drawing.Point(530, 48)
        Me.BTN_SD133.Name = "BTN_SD133"
        Me.BTN_SD133.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD133.TabIndex = 1413
        Me.BTN_SD133.Text = "133"
        Me.BTN_SD133.UseVisualStyleBackColor = False
        '
        'BTN_SD132
        '
        Me.BTN_SD132.BackColor = System.Drawing.Color.Red
        Me.BTN_SD132.ForeColor = System.Drawing.Color.White
        Me.BTN_SD132.Location = New System.Drawing.Point(530, 7)
        Me.BTN_SD132.Name = "BTN_SD132"
        Me.BTN_SD132.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD132.TabIndex = 1412
        Me.BTN_SD132.Text = "132"
        Me.BTN_SD132.UseVisualStyleBackColor = False
        '
        'BTN_SD131
        '
        Me.BTN_SD131.BackColor = System.Drawing.Color.Red
        Me.BTN_SD131.ForeColor = System.Drawing.Color.White
        Me.BTN_SD131.Location = New System.Drawing.Point(59, 458)
        Me.BTN_SD131.Name = "BTN_SD131"
        Me.BTN_SD131.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD131.TabIndex = 1411
        Me.BTN_SD131.Text = "131"
        Me.BTN_SD131.UseVisualStyleBackColor = False
        '
        'BTN_SD130
        '
        Me.BTN_SD130.BackColor = System.Drawing.Color.Red
        Me.BTN_SD130.ForeColor = System.Drawing.Color.White
        Me.BTN_SD130.Location = New System.Drawing.Point(59, 417)
        Me.BTN_SD130.Name = "BTN_SD130"
        Me.BTN_SD130.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD130.TabIndex = 1410
        Me.BTN_SD130.Text = "130"
        Me.BTN_SD130.UseVisualStyleBackColor = False
        '
        'BTN_SD129
        '
        Me.BTN_SD129.BackColor = System.Drawing.Color.Lime
        Me.BTN_SD129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SD129.ForeColor = System.Drawing.Color.Black
        Me.BTN_SD129.Location = New System.Drawing.Point(59, 376)
        Me.BTN_SD129.Name = "BTN_SD129"
        Me.BTN_SD129.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD129.TabIndex = 1409
        Me.BTN_SD129.Text = "129"
        Me.BTN_SD129.UseVisualStyleBackColor = False
        '
        'BTN_SD128
        '
        Me.BTN_SD128.BackColor = System.Drawing.Color.Red
        Me.BTN_SD128.ForeColor = System.Drawing.Color.White
        Me.BTN_SD128.Location = New System.Drawing.Point(59, 335)
        Me.BTN_SD128.Name = "BTN_SD128"
        Me.BTN_SD128.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD128.TabIndex = 1408
        Me.BTN_SD128.Text = "128"
        Me.BTN_SD128.UseVisualStyleBackColor = False
        '
        'BTN_SD127
        '
        Me.BTN_SD127.BackColor = System.Drawing.Color.Red
        Me.BTN_SD127.ForeColor = System.Drawing.Color.White
        Me.BTN_SD127.Location = New System.Drawing.Point(59, 294)
        Me.BTN_SD127.Name = "BTN_SD127"
        Me.BTN_SD127.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD127.TabIndex = 1407
        Me.BTN_SD127.Text = "127"
        Me.BTN_SD127.UseVisualStyleBackColor = False
        '
        'BTN_SD126
        '
        Me.BTN_SD126.BackColor = System.Drawing.Color.Red
        Me.BTN_SD126.ForeColor = System.Drawing.Color.White
        Me.BTN_SD126.Location = New System.Drawing.Point(59, 253)
        Me.BTN_SD126.Name = "BTN_SD126"
        Me.BTN_SD126.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD126.TabIndex = 1406
        Me.BTN_SD126.Text = "126"
        Me.BTN_SD126.UseVisualStyleBackColor = False
        '
        'BTN_SD125
        '
        Me.BTN_SD125.BackColor = System.Drawing.Color.Red
        Me.BTN_SD125.ForeColor = System.Drawing.Color.White
        Me.BTN_SD125.Location = New System.Drawing.Point(59, 212)
        Me.BTN_SD125.Name = "BTN_SD125"
        Me.BTN_SD125.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD125.TabIndex = 1405
        Me.BTN_SD125.Text = "125"
        Me.BTN_SD125.UseVisualStyleBackColor = False
        '
        'BTN_SD124
        '
        Me.BTN_SD124.BackColor = System.Drawing.Color.Red
        Me.BTN_SD124.ForeColor = System.Drawing.Color.White
        Me.BTN_SD124.Location = New System.Drawing.Point(59, 171)
        Me.BTN_SD124.Name = "BTN_SD124"
        Me.BTN_SD124.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD124.TabIndex = 1404
        Me.BTN_SD124.Text = "124"
        Me.BTN_SD124.UseVisualStyleBackColor = False
        '
        'BTN_SD123
        '
        Me.BTN_SD123.BackColor = System.Drawing.Color.Red
        Me.BTN_SD123.ForeColor = System.Drawing.Color.White
        Me.BTN_SD123.Location = New System.Drawing.Point(59, 130)
        Me.BTN_SD123.Name = "BTN_SD123"
        Me.BTN_SD123.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD123.TabIndex = 1403
        Me.BTN_SD123.Text = "123"
        Me.BTN_SD123.UseVisualStyleBackColor = False
        '
        'BTN_SD122
        '
        Me.BTN_SD122.BackColor = System.Drawing.Color.Red
        Me.BTN_SD122.ForeColor = System.Drawing.Color.White
        Me.BTN_SD122.Location = New System.Drawing.Point(59, 89)
        Me.BTN_SD122.Name = "BTN_SD122"
        Me.BTN_SD122.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD122.TabIndex = 1402
        Me.BTN_SD122.Text = "122"
        Me.BTN_SD122.UseVisualStyleBackColor = False
        '
        'BTN_SD121
        '
        Me.BTN_SD121.BackColor = System.Drawing.Color.Red
        Me.BTN_SD121.ForeColor = System.Drawing.Color.White
        Me.BTN_SD121.Location = New System.Drawing.Point(59, 48)
        Me.BTN_SD121.Name = "BTN_SD121"
        Me.BTN_SD121.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD121.TabIndex = 1401
        Me.BTN_SD121.Text = "121"
        Me.BTN_SD121.UseVisualStyleBackColor = False
        '
        'BTN_SD120
        '
        Me.BTN_SD120.BackColor = System.Drawing.Color.Red
        Me.BTN_SD120.ForeColor = System.Drawing.Color.White
        Me.BTN_SD120.Location = New System.Drawing.Point(59, 7)
        Me.BTN_SD120.Name = "BTN_SD120"
        Me.BTN_SD120.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD120.TabIndex = 1400
        Me.BTN_SD120.Text = "120"
        Me.BTN_SD120.UseVisualStyleBackColor = False
        '
        'BTN_SD111
        '
        Me.BTN_SD111.BackColor = System.Drawing.Color.Red
        Me.BTN_SD111.ForeColor = System.Drawing.Color.White
        Me.BTN_SD111.Location = New System.Drawing.Point(527, 134)
        Me.BTN_SD111.Name = "BTN_SD111"
        Me.BTN_SD111.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD111.TabIndex = 1391
        Me.BTN_SD111.Text = "111"
        Me.BTN_SD111.UseVisualStyleBackColor = False
        '
        'BTN_SD110
        '
        Me.BTN_SD110.BackColor = System.Drawing.Color.Red
        Me.BTN_SD110.ForeColor = System.Drawing.Color.White
        Me.BTN_SD110.Location = New System.Drawing.Point(527, 93)
        Me.BTN_SD110.Name = "BTN_SD110"
        Me.BTN_SD110.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD110.TabIndex = 1390
        Me.BTN_SD110.Text = "110"
        Me.BTN_SD110.UseVisualStyleBackColor = False
        '
        'BTN_SD109
        '
        Me.BTN_SD109.BackColor = System.Drawing.Color.Red
        Me.BTN_SD109.ForeColor = System.Drawing.Color.White
        Me.BTN_SD109.Location = New System.Drawing.Point(527, 52)
        Me.BTN_SD109.Name = "BTN_SD109"
        Me.BTN_SD109.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD109.TabIndex = 1389
        Me.BTN_SD109.Text = "109"
        Me.BTN_SD109.UseVisualStyleBackColor = False
        '
        'BTN_SD108
        '
        Me.BTN_SD108.BackColor = System.Drawing.Color.Red
        Me.BTN_SD108.ForeColor = System.Drawing.Color.White
        Me.BTN_SD108.Location = New System.Drawing.Point(527, 11)
        Me.BTN_SD108.Name = "BTN_SD108"
        Me.BTN_SD108.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD108.TabIndex = 1388
        Me.BTN_SD108.Text = "108"
        Me.BTN_SD108.UseVisualStyleBackColor = False
        '
        'BTN_SD107
        '
        Me.BTN_SD107.BackColor = System.Drawing.Color.Red
        Me.BTN_SD107.ForeColor = System.Drawing.Color.White
        Me.BTN_SD107.Location = New System.Drawing.Point(59, 462)
        Me.BTN_SD107.Name = "BTN_SD107"
        Me.BTN_SD107.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD107.TabIndex = 1387
        Me.BTN_SD107.Text = "107"
        Me.BTN_SD107.UseVisualStyleBackColor = False
        '
        'BTN_SD106
        '
        Me.BTN_SD106.BackColor = System.Drawing.Color.Red
        Me.BTN_SD106.ForeColor = System.Drawing.Color.White
        Me.BTN_SD106.Location = New System.Drawing.Point(59, 421)
        Me.BTN_SD106.Name = "BTN_SD106"
        Me.BTN_SD106.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD106.TabIndex = 1386
        Me.BTN_SD106.Text = "106"
        Me.BTN_SD106.UseVisualStyleBackColor = False
        '
        'BTN_SD105
        '
        Me.BTN_SD105.BackColor = System.Drawing.Color.Red
        Me.BTN_SD105.ForeColor = System.Drawing.Color.White
        Me.BTN_SD105.Location = New System.Drawing.Point(59, 380)
        Me.BTN_SD105.Name = "BTN_SD105"
        Me.BTN_SD105.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD105.TabIndex = 1385
        Me.BTN_SD105.Text = "105"
        Me.BTN_SD105.UseVisualStyleBackColor = False
        '
        'BTN_SD104
        '
        Me.BTN_SD104.BackColor = System.Drawing.Color.Red
        Me.BTN_SD104.ForeColor = System.Drawing.Color.White
        Me.BTN_SD104.Location = New System.Drawing.Point(59, 339)
        Me.BTN_SD104.Name = "BTN_SD104"
        Me.BTN_SD104.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD104.TabIndex = 1384
        Me.BTN_SD104.Text = "104"
        Me.BTN_SD104.UseVisualStyleBackColor = False
        '
        'BTN_SD103
        '
        Me.BTN_SD103.BackColor = System.Drawing.Color.Red
        Me.BTN_SD103.ForeColor = System.Drawing.Color.White
        Me.BTN_SD103.Location = New System.Drawing.Point(59, 298)
        Me.BTN_SD103.Name = "BTN_SD103"
        Me.BTN_SD103.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD103.TabIndex = 1383
        Me.BTN_SD103.Text = "103"
        Me.BTN_SD103.UseVisualStyleBackColor = False
        '
        'BTN_SD102
        '
        Me.BTN_SD102.BackColor = System.Drawing.Color.Red
        Me.BTN_SD102.ForeColor = System.Drawing.Color.White
        Me.BTN_SD102.Location = New System.Drawing.Point(59, 257)
        Me.BTN_SD102.Name = "BTN_SD102"
        Me.BTN_SD102.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD102.TabIndex = 1382
        Me.BTN_SD102.Text = "102"
        Me.BTN_SD102.UseVisualStyleBackColor = False
        '
        'BTN_SD101
        '
        Me.BTN_SD101.BackColor = System.Drawing.Color.Red
        Me.BTN_SD101.ForeColor = System.Drawing.Color.White
        Me.BTN_SD101.Location = New System.Drawing.Point(59, 216)
        Me.BTN_SD101.Name = "BTN_SD101"
        Me.BTN_SD101.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD101.TabIndex = 1381
        Me.BTN_SD101.Text = "101"
        Me.BTN_SD101.UseVisualStyleBackColor = False
        '
        'BTN_SD100
        '
        Me.BTN_SD100.BackColor = System.Drawing.Color.Red
        Me.BTN_SD100.ForeColor = System.Drawing.Color.White
        Me.BTN_SD100.Location = New System.Drawing.Point(59, 175)
        Me.BTN_SD100.Name = "BTN_SD100"
        Me.BTN_SD100.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD100.TabIndex = 1380
        Me.BTN_SD100.Text = "100"
        Me.BTN_SD100.UseVisualStyleBackColor = False
        '
        'BTN_SD99
        '
        Me.BTN_SD99.BackColor = System.Drawing.Color.Red
        Me.BTN_SD99.ForeColor = System.Drawing.Color.White
        Me.BTN_SD99.Location = New System.Drawing.Point(59, 134)
        Me.BTN_SD99.Name = "BTN_SD99"
        Me.BTN_SD99.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD99.TabIndex = 1379
        Me.BTN_SD99.Text = "99"
        Me.BTN_SD99.UseVisualStyleBackColor = False
        '
        'BTN_SD98
        '
        Me.BTN_SD98.BackColor = System.Drawing.Color.Red
        Me.BTN_SD98.ForeColor = System.Drawing.Color.White
        Me.BTN_SD98.Location = New System.Drawing.Point(59, 93)
        Me.BTN_SD98.Name = "BTN_SD98"
        Me.BTN_SD98.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD98.TabIndex = 1378
        Me.BTN_SD98.Text = "98"
        Me.BTN_SD98.UseVisualStyleBackColor = False
        '
        'BTN_SD97
        '
        Me.BTN_SD97.BackColor = System.Drawing.Color.Lime
        Me.BTN_SD97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SD97.ForeColor = System.Drawing.Color.Black
        Me.BTN_SD97.Location = New System.Drawing.Point(59, 52)
        Me.BTN_SD97.Name = "BTN_SD97"
        Me.BTN_SD97.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD97.TabIndex = 1377
        Me.BTN_SD97.Text = "97"
        Me.BTN_SD97.UseVisualStyleBackColor = False
        '
        'BTN_SD96
        '
        Me.BTN_SD96.BackColor = System.Drawing.Color.Red
        Me.BTN_SD96.ForeColor = System.Drawing.Color.White
        Me.BTN_SD96.Location = New System.Drawing.Point(59, 11)
        Me.BTN_SD96.Name = "BTN_SD96"
        Me.BTN_SD96.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD96.TabIndex = 1376
        Me.BTN_SD96.Text = "96"
        Me.BTN_SD96.UseVisualStyleBackColor = False
        '
        'LBL_SD141
        '
        Me.LBL_SD141.AutoSize = True
        Me.LBL_SD141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD141.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD141.Location = New System.Drawing.Point(595, 383)
        Me.LBL_SD141.Name = "LBL_SD141"
        Me.LBL_SD141.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD141.TabIndex = 1271
        Me.LBL_SD141.Text = "LBL SD141"
        Me.LBL_SD141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD141
        '
        Me.COMBO_SD141.FormattingEnabled = True
        Me.COMBO_SD141.Location = New System.Drawing.Point(474, 379)
        Me.COMBO_SD141.Name = "COMBO_SD141"
        Me.COMBO_SD141.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD141.TabIndex = 1272
        Me.COMBO_SD141.Text = "141"
        '
        'LBL_SD140
        '
        Me.LBL_SD140.AutoSize = True
        Me.LBL_SD140.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD140.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD140.Location = New System.Drawing.Point(595, 342)
        Me.LBL_SD140.Name = "LBL_SD140"
        Me.LBL_SD140.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD140.TabIndex = 1273
        Me.LBL_SD140.Text = "LBL SD140"
        Me.LBL_SD140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD140
        '
        Me.COMBO_SD140.FormattingEnabled = True
        Me.COMBO_SD140.Location = New System.Drawing.Point(474, 338)
        Me.COMBO_SD140.Name = "COMBO_SD140"
        Me.COMBO_SD140.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD140.TabIndex = 1274
        Me.COMBO_SD140.Text = "140"
        '
        'LBL_SD139
        '
        Me.LBL_SD139.AutoSize = True
        Me.LBL_SD139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD139.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD139.Location = New System.Drawing.Point(595, 301)
        Me.LBL_SD139.Name = "LBL_SD139"
        Me.LBL_SD139.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD139.TabIndex = 1275
        Me.LBL_SD139.Text = "LBL SD139"
        Me.LBL_SD139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD139
        '
        Me.COMBO_SD139.FormattingEnabled = True
        Me.COMBO_SD139.Location = New System.Drawing.Point(474, 297)
        Me.COMBO_SD139.Name = "COMBO_SD139"
        Me.COMBO_SD139.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD139.TabIndex = 1276
        Me.COMBO_SD139.Text = "139"
        '
        'LBL_SD138
        '
        Me.LBL_SD138.AutoSize = True
        Me.LBL_SD138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD138.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD138.Location = New System.Drawing.Point(595, 260)
        Me.LBL_SD138.Name = "LBL_SD138"
        Me.LBL_SD138.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD138.TabIndex = 1277
        Me.LBL_SD138.Text = "LBL SD138"
        Me.LBL_SD138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD138
        '
        Me.COMBO_SD138.FormattingEnabled = True
        Me.COMBO_SD138.Location = New System.Drawing.Point(474, 256)
        Me.COMBO_SD138.Name = "COMBO_SD138"
        Me.COMBO_SD138.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD138.TabIndex = 1278
        Me.COMBO_SD138.Text = "138"
        '
        'LBL_SD137
        '
        Me.LBL_SD137.AutoSize = True
        Me.LBL_SD137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD137.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD137.Location = New System.Drawing.Point(595, 219)
        Me.LBL_SD137.Name = "LBL_SD137"
        Me.LBL_SD137.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD137.TabIndex = 1279
        Me.LBL_SD137.Text = "LBL SD137"
        Me.LBL_SD137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED137
        '
        Me.COMBO_ED137.FormattingEnabled = True
        Me.COMBO_ED137.Location = New System.Drawing.Point(474, 215)
        Me.COMBO_ED137.Name = "COMBO_ED137"
        Me.COMBO_ED137.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_ED137.TabIndex = 1280
        Me.COMBO_ED137.Text = "137"
        '
        'LBL_SD136
        '
        Me.LBL_SD136.AutoSize = True
        Me.LBL_SD136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD136.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD136.Location = New System.Drawing.Point(595, 178)
        Me.LBL_SD136.Name = "LBL_SD136"
        Me.LBL_SD136.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD136.TabIndex = 1281
        Me.LBL_SD136.Text = "LBL SD136"
        Me.LBL_SD136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD136
        '
        Me.COMBO_SD136.FormattingEnabled = True
        Me.COMBO_SD136.Location = New System.Drawing.Point(474, 174)
        Me.COMBO_SD136.Name = "COMBO_SD136"
        Me.COMBO_SD136.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD136.TabIndex = 1282
        Me.COMBO_SD136.Text = "136"
        '
        'LBL_SD135
        '
        Me.LBL_SD135.AutoSize = True
        Me.LBL_SD135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD135.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD135.Location = New System.Drawing.Point(595, 137)
        Me.LBL_SD135.Name = "LBL_SD135"
        Me.LBL_SD135.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD135.TabIndex = 1283
        Me.LBL_SD135.Text = "LBL SD135"
        Me.LBL_SD135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD135
        '
        Me.COMBO_SD135.FormattingEnabled = True
        Me.COMBO_SD135.Location = New System.Drawing.Point(474, 133)
        Me.COMBO_SD135.Name = "COMBO_SD135"
        Me.COMBO_SD135.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD135.TabIndex = 1284
        Me.COMBO_SD135.Text = "135"
        '
        'LBL_SD134
        '
        Me.LBL_SD134.AutoSize = True
        Me.LBL_SD134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD134.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD134.Location = New System.Drawing.Point(595, 96)
        Me.LBL_SD134.Name = "LBL_SD134"
        Me.LBL_SD134.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD134.TabIndex = 1285
        Me.LBL_SD134.Text = "LBL SD134"
        Me.LBL_SD134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD134
        '
        Me.COMBO_SD134.FormattingEnabled = True
        Me.COMBO_SD134.Location = New System.Drawing.Point(474, 92)
        Me.COMBO_SD134.Name = "COMBO_SD134"
        Me.COMBO_SD134.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD134.TabIndex = 1286
        Me.COMBO_SD134.Text = "134"
        '
        'LBL_SD133
        '
        Me.LBL_SD133.AutoSize = True
        Me.LBL_SD133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD133.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD133.Location = New System.Drawing.Point(595, 55)
        Me.LBL_SD133.Name = "LBL_SD133"
        Me.LBL_SD133.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD133.TabIndex = 1287
        Me.LBL_SD133.Text = "LBL SD133"
        Me.LBL_SD133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD133
        '
        Me.COMBO_SD133.FormattingEnabled = True
        Me.COMBO_SD133.Location = New System.Drawing.Point(474, 51)
        Me.COMBO_SD133.Name = "COMBO_SD133"
        Me.COMBO_SD133.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD133.TabIndex = 1288
        Me.COMBO_SD133.Text = "133"
        '
        'COMBO_SD97
        '
        Me.COMBO_SD97.FormattingEnabled = True
        Me.COMBO_SD97.Location = New System.Drawing.Point(3, 55)
        Me.COMBO_SD97.Name = "COMBO_SD97"
        Me.COMBO_SD97.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD97.TabIndex = 1194
        Me.COMBO_SD97.Text = "97"
        '
        'LBL_SD97
        '
        Me.LBL_SD97.AutoSize = True
        Me.LBL_SD97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD97.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD97.Location = New System.Drawing.Point(124, 59)
        Me.LBL_SD97.Name = "LBL_SD97"
        Me.LBL_SD97.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD97.TabIndex = 1193
        Me.LBL_SD97.Tag = ""
        Me.LBL_SD97.Text = "LBL SD97"
        Me.LBL_SD97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD98
        '
        Me.LBL_SD98.AutoSize = True
        Me.LBL_SD98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD98.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD98.Location = New System.Drawing.Point(124, 100)
        Me.LBL_SD98.Name = "LBL_SD98"
        Me.LBL_SD98.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD98.TabIndex = 1195
        Me.LBL_SD98.Tag = ""
        Me.LBL_SD98.Text = "LBL SD98"
        Me.LBL_SD98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD98
        '
        Me.COMBO_SD98.FormattingEnabled = True
        Me.COMBO_SD98.Location = New System.Drawing.Point(3, 96)
        Me.COMBO_SD98.Name = "COMBO_SD98"
        Me.COMBO_SD98.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD98.TabIndex = 1196
        Me.COMBO_SD98.Text = "98"
        '
        'LBL_SD99
        '
        Me.LBL_SD99.AutoSize = True
        Me.LBL_SD99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD99.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD99.Location = New System.Drawing.Point(124, 141)
        Me.LBL_SD99.Name = "LBL_SD99"
        Me.LBL_SD99.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD99.TabIndex = 1197
        Me.LBL_SD99.Tag = ""
        Me.LBL_SD99.Text = "LBL SD99"
        Me.LBL_SD99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD99
        '
        Me.COMBO_SD99.FormattingEnabled = True
        Me.COMBO_SD99.Location = New System.Drawing.Point(3, 137)
        Me.COMBO_SD99.Name = "COMBO_SD99"
        Me.COMBO_SD99.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD99.TabIndex = 1198
        Me.COMBO_SD99.Text = "99"
        '
        'LBL_SD100
        '
        Me.LBL_SD100.AutoSize = True
        Me.LBL_SD100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD100.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD100.Location = New System.Drawing.Point(124, 182)
        Me.LBL_SD100.Name = "LBL_SD100"
        Me.LBL_SD100.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD100.TabIndex = 1199
        Me.LBL_SD100.Tag = ""
        Me.LBL_SD100.Text = "LBL SD100"
        Me.LBL_SD100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD100
        '
        Me.COMBO_SD100.FormattingEnabled = True
        Me.COMBO_SD100.Location = New System.Drawing.Point(3, 178)
        Me.COMBO_SD100.Name = "COMBO_SD100"
        Me.COMBO_SD100.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD100.TabIndex = 1200
        Me.COMBO_SD100.Text = "100"
        '
        'LBL_SD101
        '
        Me.LBL_SD101.AutoSize = True
        Me.LBL_SD101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD101.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD101.Location = New System.Drawing.Point(124, 223)
        Me.LBL_SD101.Name = "LBL_SD101"
        Me.LBL_SD101.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD101.TabIndex = 1201
        Me.LBL_SD101.Tag = ""
        Me.LBL_SD101.Text = "LBL SD101"
        Me.LBL_SD101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD101
        '
        Me.COMBO_SD101.FormattingEnabled = True
        Me.COMBO_SD101.Location = New System.Drawing.Point(3, 219)
        Me.COMBO_SD101.Name = "COMBO_SD101"
        Me.COMBO_SD101.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD101.TabIndex = 1202
        Me.COMBO_SD101.Text = "101"
        '
        'LBL_SD102
        '
        Me.LBL_SD102.AutoSize = True
        Me.LBL_SD102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD102.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD102.Location = New System.Drawing.Point(124, 264)
        Me.LBL_SD102.Name = "LBL_SD102"
        Me.LBL_SD102.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD102.TabIndex = 1203
        Me.LBL_SD102.Tag = ""
        Me.LBL_SD102.Text = "LBL SD102"
        Me.LBL_SD102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD102
        '
        Me.COMBO_SD102.FormattingEnabled = True
        Me.COMBO_SD102.Location = New System.Drawing.Point(3, 260)
        Me.COMBO_SD102.Name = "COMBO_SD102"
        Me.COMBO_SD102.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD102.TabIndex = 1204
        Me.COMBO_SD102.Text = "102"
        '
        'LBL_SD103
        '
        Me.LBL_SD103.AutoSize = True
        Me.LBL_SD103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD103.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD103.Location = New System.Drawing.Point(124, 305)
        Me.LBL_SD103.Name = "LBL_SD103"
        Me.LBL_SD103.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD103.TabIndex = 1205
        Me.LBL_SD103.Tag = ""
        Me.LBL_SD103.Text = "LBL SD103"
        Me.LBL_SD103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD103
        '
        Me.COMBO_SD103.FormattingEnabled = True
        Me.COMBO_SD103.Location = New System.Drawing.Point(3, 301)
        Me.COMBO_SD103.Name = "COMBO_SD103"
        Me.COMBO_SD103.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD103.TabIndex = 1206
        Me.COMBO_SD103.Text = "103"
        '
        'LBL_SD104
        '
        Me.LBL_SD104.AutoSize = True
        Me.LBL_SD104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD104.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD104.Location = New System.Drawing.Point(124, 346)
        Me.LBL_SD104.Name = "LBL_SD104"
        Me.LBL_SD104.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD104.TabIndex = 1207
        Me.LBL_SD104.Tag = ""
        Me.LBL_SD104.Text = "LBL SD104"
        Me.LBL_SD104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD104
        '
        Me.COMBO_SD104.FormattingEnabled = True
        Me.COMBO_SD104.Location = New System.Drawing.Point(3, 342)
        Me.COMBO_SD104.Name = "COMBO_SD104"
        Me.COMBO_SD104.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD104.TabIndex = 1208
        Me.COMBO_SD104.Text = "104"
        '
        'LBL_SD105
        '
        Me.LBL_SD105.AutoSize = True
        Me.LBL_SD105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD105.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD105.Location = New System.Drawing.Point(124, 387)
        Me.LBL_SD105.Name = "LBL_SD105"
        Me.LBL_SD105.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD105.TabIndex = 1209
        Me.LBL_SD105.Tag = ""
        Me.LBL_SD105.Text = "LBL SD105"
        Me.LBL_SD105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD105
        '
        Me.COMBO_SD105.FormattingEnabled = True
        Me.COMBO_SD105.Location = New System.Drawing.Point(3, 383)
        Me.COMBO_SD105.Name = "COMBO_SD105"
        Me.COMBO_SD105.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD105.TabIndex = 1210
        Me.COMBO_SD105.Text = "105"
        '
        'LBL_SD106
        '
        Me.LBL_SD106.AutoSize = True
        Me.LBL_SD106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD106.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD106.Location = New System.Drawing.Point(124, 428)
        Me.LBL_SD106.Name = "LBL_SD106"
        Me.LBL_SD106.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD106.TabIndex = 1211
        Me.LBL_SD106.Tag = ""
        Me.LBL_SD106.Text = "LBL SD106"
        Me.LBL_SD106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD106
        '
        Me.COMBO_SD106.FormattingEnabled = True
        Me.COMBO_SD106.Location = New System.Drawing.Point(3, 424)
        Me.COMBO_SD106.Name = "COMBO_SD106"
        Me.COMBO_SD106.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD106.TabIndex = 1212
        Me.COMBO_SD106.Text = "106"
        '
        'LBL_SD107
        '
        Me.LBL_SD107.AutoSize = True
        Me.LBL_SD107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD107.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD107.Location = New System.Drawing.Point(124, 469)
        Me.LBL_SD107.Name = "LBL_SD107"
        Me.LBL_SD107.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD107.TabIndex = 1213
        Me.LBL_SD107.Tag = ""
        Me.LBL_SD107.Text = "LBL SD107"
        Me.LBL_SD107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD107
        '
        Me.COMBO_SD107.FormattingEnabled = True
        Me.COMBO_SD107.Location = New System.Drawing.Point(3, 465)
        Me.COMBO_SD107.Name = "COMBO_SD107"
        Me.COMBO_SD107.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD107.TabIndex = 1214
        Me.COMBO_SD107.Text = "107"
        '
        'LBL_SD108
        '
        Me.LBL_SD108.AutoSize = True
        Me.LBL_SD108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD108.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD108.Location = New System.Drawing.Point(592, 18)
        Me.LBL_SD108.Name = "LBL_SD108"
        Me.LBL_SD108.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD108.TabIndex = 1215
        Me.LBL_SD108.Tag = ""
        Me.LBL_SD108.Text = "LBL SD108"
        Me.LBL_SD108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD108
        '
        Me.COMBO_SD108.FormattingEnabled = True
        Me.COMBO_SD108.Location = New System.Drawing.Point(471, 14)
        Me.COMBO_SD108.Name = "COMBO_SD108"
        Me.COMBO_SD108.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD108.TabIndex = 1216
        Me.COMBO_SD108.Text = "108"
        '
        'LBL_SD109
        '
        Me.LBL_SD109.AutoSize = True
        Me.LBL_SD109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD109.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD109.Location = New System.Drawing.Point(592, 59)
        Me.LBL_SD109.Name = "LBL_SD109"
        Me.LBL_SD109.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD109.TabIndex = 1217
        Me.LBL_SD109.Tag = ""
        Me.LBL_SD109.Text = "LBL SD109"
        Me.LBL_SD109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD109
        '
        Me.COMBO_SD109.FormattingEnabled = True
        Me.COMBO_SD109.Location = New System.Drawing.Point(471, 55)
        Me.COMBO_SD109.Name = "COMBO_SD109"
        Me.COMBO_SD109.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD109.TabIndex = 1218
        Me.COMBO_SD109.Text = "109"
        '
        'LBL_SD110
        '
        Me.LBL_SD110.AutoSize = True
        Me.LBL_SD110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD110.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD110.Location = New System.Drawing.Point(592, 100)
        Me.LBL_SD110.Name = "LBL_SD110"
        Me.LBL_SD110.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD110.TabIndex = 1219
        Me.LBL_SD110.Tag = ""
        Me.LBL_SD110.Text = "LBL SD110"
        Me.LBL_SD110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD110
        '
        Me.COMBO_SD110.FormattingEnabled = True
        Me.COMBO_SD110.Location = New System.Drawing.Point(471, 96)
        Me.COMBO_SD110.Name = "COMBO_SD110"
        Me.COMBO_SD110.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD110.TabIndex = 1220
        Me.COMBO_SD110.Text = "110"
        '
        'LBL_SD111
        '
        Me.LBL_SD111.AutoSize = True
        Me.LBL_SD111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD111.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD111.Location = New System.Drawing.Point(592, 141)
        Me.LBL_SD111.Name = "LBL_SD111"
        Me.LBL_SD111.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD111.TabIndex = 1221
        Me.LBL_SD111.Tag = ""
        Me.LBL_SD111.Text = "LBL SD111"
        Me.LBL_SD111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD111
        '
        Me.COMBO_SD111.FormattingEnabled = True
        Me.COMBO_SD111.Location = New System.Drawing.Point(471, 137)
        Me.COMBO_SD111.Name = "COMBO_SD111"
    End Sub
End Class

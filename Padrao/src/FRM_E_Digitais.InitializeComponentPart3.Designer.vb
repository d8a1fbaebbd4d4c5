Partial Class FRM_E_Digitais
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.LBL_ED72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED72.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED72.Location = New System.Drawing.Point(78, 10)
        Me.LBL_ED72.Name = "LBL_ED72"
        Me.LBL_ED72.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED72.TabIndex = 1247
        Me.LBL_ED72.Text = "LBL ED72"
        Me.LBL_ED72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED91
        '
        Me.LBL_ED91.AutoSize = True
        Me.LBL_ED91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED91.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED91.Location = New System.Drawing.Point(586, 304)
        Me.LBL_ED91.Name = "LBL_ED91"
        Me.LBL_ED91.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED91.TabIndex = 1275
        Me.LBL_ED91.Text = "LBL ED91"
        Me.LBL_ED91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED80
        '
        Me.COMBO_ED80.FormattingEnabled = True
        Me.COMBO_ED80.Location = New System.Drawing.Point(6, 342)
        Me.COMBO_ED80.Name = "COMBO_ED80"
        Me.COMBO_ED80.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED80.TabIndex = 1232
        Me.COMBO_ED80.Text = "80"
        '
        'COMBO_ED91
        '
        Me.COMBO_ED91.FormattingEnabled = True
        Me.COMBO_ED91.Location = New System.Drawing.Point(514, 300)
        Me.COMBO_ED91.Name = "COMBO_ED91"
        Me.COMBO_ED91.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED91.TabIndex = 1276
        Me.COMBO_ED91.Text = "91"
        '
        'LBL_ED81
        '
        Me.LBL_ED81.AutoSize = True
        Me.LBL_ED81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED81.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED81.Location = New System.Drawing.Point(78, 388)
        Me.LBL_ED81.Name = "LBL_ED81"
        Me.LBL_ED81.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED81.TabIndex = 1229
        Me.LBL_ED81.Text = "LBL ED81"
        Me.LBL_ED81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED90
        '
        Me.LBL_ED90.AutoSize = True
        Me.LBL_ED90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED90.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED90.Location = New System.Drawing.Point(586, 262)
        Me.LBL_ED90.Name = "LBL_ED90"
        Me.LBL_ED90.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED90.TabIndex = 1277
        Me.LBL_ED90.Text = "LBL ED90"
        Me.LBL_ED90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED81
        '
        Me.COMBO_ED81.FormattingEnabled = True
        Me.COMBO_ED81.Location = New System.Drawing.Point(6, 384)
        Me.COMBO_ED81.Name = "COMBO_ED81"
        Me.COMBO_ED81.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED81.TabIndex = 1230
        Me.COMBO_ED81.Text = "81"
        '
        'COMBO_ED90
        '
        Me.COMBO_ED90.FormattingEnabled = True
        Me.COMBO_ED90.Location = New System.Drawing.Point(514, 258)
        Me.COMBO_ED90.Name = "COMBO_ED90"
        Me.COMBO_ED90.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED90.TabIndex = 1278
        Me.COMBO_ED90.Text = "90"
        '
        'LBL_ED80
        '
        Me.LBL_ED80.AutoSize = True
        Me.LBL_ED80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED80.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED80.Location = New System.Drawing.Point(78, 346)
        Me.LBL_ED80.Name = "LBL_ED80"
        Me.LBL_ED80.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED80.TabIndex = 1231
        Me.LBL_ED80.Text = "LBL ED80"
        Me.LBL_ED80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED89
        '
        Me.LBL_ED89.AutoSize = True
        Me.LBL_ED89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED89.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED89.Location = New System.Drawing.Point(586, 220)
        Me.LBL_ED89.Name = "LBL_ED89"
        Me.LBL_ED89.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED89.TabIndex = 1279
        Me.LBL_ED89.Text = "LBL ED89"
        Me.LBL_ED89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED83
        '
        Me.LBL_ED83.AutoSize = True
        Me.LBL_ED83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED83.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED83.Location = New System.Drawing.Point(78, 472)
        Me.LBL_ED83.Name = "LBL_ED83"
        Me.LBL_ED83.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED83.TabIndex = 1261
        Me.LBL_ED83.Text = "LBL ED83"
        Me.LBL_ED83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED89
        '
        Me.COMBO_ED89.FormattingEnabled = True
        Me.COMBO_ED89.Location = New System.Drawing.Point(514, 216)
        Me.COMBO_ED89.Name = "COMBO_ED89"
        Me.COMBO_ED89.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED89.TabIndex = 1280
        Me.COMBO_ED89.Text = "89"
        '
        'COMBO_ED83
        '
        Me.COMBO_ED83.FormattingEnabled = True
        Me.COMBO_ED83.Location = New System.Drawing.Point(6, 468)
        Me.COMBO_ED83.Name = "COMBO_ED83"
        Me.COMBO_ED83.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED83.TabIndex = 1262
        Me.COMBO_ED83.Text = "83"
        '
        'LBL_ED88
        '
        Me.LBL_ED88.AutoSize = True
        Me.LBL_ED88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED88.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED88.Location = New System.Drawing.Point(586, 178)
        Me.LBL_ED88.Name = "LBL_ED88"
        Me.LBL_ED88.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED88.TabIndex = 1281
        Me.LBL_ED88.Text = "LBL ED88"
        Me.LBL_ED88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED82
        '
        Me.LBL_ED82.AutoSize = True
        Me.LBL_ED82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED82.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED82.Location = New System.Drawing.Point(78, 430)
        Me.LBL_ED82.Name = "LBL_ED82"
        Me.LBL_ED82.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED82.TabIndex = 1263
        Me.LBL_ED82.Text = "LBL ED82"
        Me.LBL_ED82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED88
        '
        Me.COMBO_ED88.FormattingEnabled = True
        Me.COMBO_ED88.Location = New System.Drawing.Point(514, 174)
        Me.COMBO_ED88.Name = "COMBO_ED88"
        Me.COMBO_ED88.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED88.TabIndex = 1282
        Me.COMBO_ED88.Text = "88"
        '
        'COMBO_ED82
        '
        Me.COMBO_ED82.FormattingEnabled = True
        Me.COMBO_ED82.Location = New System.Drawing.Point(6, 426)
        Me.COMBO_ED82.Name = "COMBO_ED82"
        Me.COMBO_ED82.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED82.TabIndex = 1264
        Me.COMBO_ED82.Text = "82"
        '
        'LBL_ED87
        '
        Me.LBL_ED87.AutoSize = True
        Me.LBL_ED87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED87.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED87.Location = New System.Drawing.Point(586, 136)
        Me.LBL_ED87.Name = "LBL_ED87"
        Me.LBL_ED87.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED87.TabIndex = 1283
        Me.LBL_ED87.Text = "LBL ED87"
        Me.LBL_ED87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED84
        '
        Me.COMBO_ED84.FormattingEnabled = True
        Me.COMBO_ED84.Location = New System.Drawing.Point(514, 6)
        Me.COMBO_ED84.Name = "COMBO_ED84"
        Me.COMBO_ED84.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED84.TabIndex = 1260
        Me.COMBO_ED84.Text = "84"
        '
        'COMBO_ED87
        '
        Me.COMBO_ED87.FormattingEnabled = True
        Me.COMBO_ED87.Location = New System.Drawing.Point(514, 132)
        Me.COMBO_ED87.Name = "COMBO_ED87"
        Me.COMBO_ED87.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED87.TabIndex = 1284
        Me.COMBO_ED87.Text = "87"
        '
        'LBL_ED84
        '
        Me.LBL_ED84.AutoSize = True
        Me.LBL_ED84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED84.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED84.Location = New System.Drawing.Point(586, 10)
        Me.LBL_ED84.Name = "LBL_ED84"
        Me.LBL_ED84.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED84.TabIndex = 1259
        Me.LBL_ED84.Text = "LBL ED84"
        Me.LBL_ED84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED86
        '
        Me.LBL_ED86.AutoSize = True
        Me.LBL_ED86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED86.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED86.Location = New System.Drawing.Point(586, 94)
        Me.LBL_ED86.Name = "LBL_ED86"
        Me.LBL_ED86.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED86.TabIndex = 1285
        Me.LBL_ED86.Text = "LBL ED86"
        Me.LBL_ED86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED85
        '
        Me.COMBO_ED85.FormattingEnabled = True
        Me.COMBO_ED85.Location = New System.Drawing.Point(514, 48)
        Me.COMBO_ED85.Name = "COMBO_ED85"
        Me.COMBO_ED85.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED85.TabIndex = 1288
        Me.COMBO_ED85.Text = "85"
        '
        'COMBO_ED86
        '
        Me.COMBO_ED86.FormattingEnabled = True
        Me.COMBO_ED86.Location = New System.Drawing.Point(514, 90)
        Me.COMBO_ED86.Name = "COMBO_ED86"
        Me.COMBO_ED86.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED86.TabIndex = 1286
        Me.COMBO_ED86.Text = "86"
        '
        'LBL_ED85
        '
        Me.LBL_ED85.AutoSize = True
        Me.LBL_ED85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED85.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED85.Location = New System.Drawing.Point(586, 52)
        Me.LBL_ED85.Name = "LBL_ED85"
        Me.LBL_ED85.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED85.TabIndex = 1287
        Me.LBL_ED85.Text = "LBL ED85"
        Me.LBL_ED85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ED4
        '
        Me.ED4.BackColor = System.Drawing.Color.Silver
        Me.ED4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ED4.Controls.Add(Me.LBL_ED96)
        Me.ED4.Controls.Add(Me.COMBO_ED96)
        Me.ED4.Controls.Add(Me.COMBO_ED97)
        Me.ED4.Controls.Add(Me.LBL_ED97)
        Me.ED4.Controls.Add(Me.LBL_ED98)
        Me.ED4.Controls.Add(Me.COMBO_ED98)
        Me.ED4.Controls.Add(Me.LBL_ED99)
        Me.ED4.Controls.Add(Me.COMBO_ED99)
        Me.ED4.Controls.Add(Me.LBL_ED100)
        Me.ED4.Controls.Add(Me.COMBO_ED100)
        Me.ED4.Controls.Add(Me.LBL_ED101)
        Me.ED4.Controls.Add(Me.COMBO_ED101)
        Me.ED4.Controls.Add(Me.LBL_ED102)
        Me.ED4.Controls.Add(Me.COMBO_ED102)
        Me.ED4.Controls.Add(Me.LBL_ED103)
        Me.ED4.Controls.Add(Me.COMBO_ED103)
        Me.ED4.Controls.Add(Me.LBL_ED104)
        Me.ED4.Controls.Add(Me.COMBO_ED104)
        Me.ED4.Controls.Add(Me.LBL_ED105)
        Me.ED4.Controls.Add(Me.COMBO_ED105)
        Me.ED4.Controls.Add(Me.LBL_ED106)
        Me.ED4.Controls.Add(Me.COMBO_ED106)
        Me.ED4.Controls.Add(Me.LBL_ED107)
        Me.ED4.Controls.Add(Me.COMBO_ED107)
        Me.ED4.Controls.Add(Me.LBL_ED108)
        Me.ED4.Controls.Add(Me.COMBO_ED108)
        Me.ED4.Controls.Add(Me.LBL_ED109)
        Me.ED4.Controls.Add(Me.COMBO_ED109)
        Me.ED4.Controls.Add(Me.LBL_ED110)
        Me.ED4.Controls.Add(Me.COMBO_ED110)
        Me.ED4.Controls.Add(Me.LBL_ED111)
        Me.ED4.Controls.Add(Me.COMBO_ED111)
        Me.ED4.Controls.Add(Me.LBL_ED112)
        Me.ED4.Controls.Add(Me.COMBO_ED112)
        Me.ED4.Controls.Add(Me.LBL_ED113)
        Me.ED4.Controls.Add(Me.COMBO_ED113)
        Me.ED4.Controls.Add(Me.LBL_ED114)
        Me.ED4.Controls.Add(Me.COMBO_ED114)
        Me.ED4.Controls.Add(Me.LBL_ED119)
        Me.ED4.Controls.Add(Me.COMBO_ED119)
        Me.ED4.Controls.Add(Me.LBL_ED118)
        Me.ED4.Controls.Add(Me.COMBO_ED118)
        Me.ED4.Controls.Add(Me.LBL_ED117)
        Me.ED4.Controls.Add(Me.COMBO_ED117)
        Me.ED4.Controls.Add(Me.LBL_ED116)
        Me.ED4.Controls.Add(Me.COMBO_ED116)
        Me.ED4.Controls.Add(Me.LBL_ED115)
        Me.ED4.Controls.Add(Me.COMBO_ED115)
        Me.ED4.Location = New System.Drawing.Point(4, 25)
        Me.ED4.Name = "ED4"
        Me.ED4.Size = New System.Drawing.Size(986, 512)
        Me.ED4.TabIndex = 2
        Me.ED4.Text = "ED4"
        '
        'LBL_ED96
        '
        Me.LBL_ED96.AutoSize = True
        Me.LBL_ED96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED96.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED96.Location = New System.Drawing.Point(79, 14)
        Me.LBL_ED96.Name = "LBL_ED96"
        Me.LBL_ED96.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED96.TabIndex = 1289
        Me.LBL_ED96.Tag = ""
        Me.LBL_ED96.Text = "LBL ED96"
        Me.LBL_ED96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED96
        '
        Me.COMBO_ED96.FormattingEnabled = True
        Me.COMBO_ED96.Location = New System.Drawing.Point(3, 10)
        Me.COMBO_ED96.Name = "COMBO_ED96"
        Me.COMBO_ED96.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED96.TabIndex = 1290
        Me.COMBO_ED96.Text = "96"
        '
        'COMBO_ED97
        '
        Me.COMBO_ED97.FormattingEnabled = True
        Me.COMBO_ED97.Location = New System.Drawing.Point(3, 52)
        Me.COMBO_ED97.Name = "COMBO_ED97"
        Me.COMBO_ED97.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED97.TabIndex = 1194
        Me.COMBO_ED97.Text = "97"
        '
        'LBL_ED97
        '
        Me.LBL_ED97.AutoSize = True
        Me.LBL_ED97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED97.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED97.Location = New System.Drawing.Point(79, 56)
        Me.LBL_ED97.Name = "LBL_ED97"
        Me.LBL_ED97.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED97.TabIndex = 1193
        Me.LBL_ED97.Tag = ""
        Me.LBL_ED97.Text = "LBL ED97"
        Me.LBL_ED97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED98
        '
        Me.LBL_ED98.AutoSize = True
        Me.LBL_ED98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED98.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED98.Location = New System.Drawing.Point(79, 98)
        Me.LBL_ED98.Name = "LBL_ED98"
        Me.LBL_ED98.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED98.TabIndex = 1195
        Me.LBL_ED98.Tag = ""
        Me.LBL_ED98.Text = "LBL ED98"
        Me.LBL_ED98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED98
        '
        Me.COMBO_ED98.FormattingEnabled = True
        Me.COMBO_ED98.Location = New System.Drawing.Point(3, 94)
        Me.COMBO_ED98.Name = "COMBO_ED98"
        Me.COMBO_ED98.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED98.TabIndex = 1196
        Me.COMBO_ED98.Text = "98"
        '
        'LBL_ED99
        '
        Me.LBL_ED99.AutoSize = True
        Me.LBL_ED99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED99.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED99.Location = New System.Drawing.Point(79, 140)
        Me.LBL_ED99.Name = "LBL_ED99"
        Me.LBL_ED99.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED99.TabIndex = 1197
        Me.LBL_ED99.Tag = ""
        Me.LBL_ED99.Text = "LBL ED99"
        Me.LBL_ED99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED99
        '
        Me.COMBO_ED99.FormattingEnabled = True
        Me.COMBO_ED99.Location = New System.Drawing.Point(3, 136)
        Me.COMBO_ED99.Name = "COMBO_ED99"
        Me.COMBO_ED99.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED99.TabIndex = 1198
        Me.COMBO_ED99.Text = "99"
        '
        'LBL_ED100
        '
        Me.LBL_ED100.AutoSize = True
        Me.LBL_ED100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED100.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED100.Location = New System.Drawing.Point(79, 182)
        Me.LBL_ED100.Name = "LBL_ED100"
        Me.LBL_ED100.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED100.TabIndex = 1199
        Me.LBL_ED100.Tag = ""
        Me.LBL_ED100.Text = "LBL ED100"
        Me.LBL_ED100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED100
        '
        Me.COMBO_ED100.FormattingEnabled = True
        Me.COMBO_ED100.Location = New System.Drawing.Point(3, 178)
        Me.COMBO_ED100.Name = "COMBO_ED100"
        Me.COMBO_ED100.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED100.TabIndex = 1200
        Me.COMBO_ED100.Text = "100"
        '
        'LBL_ED101
        '
        Me.LBL_ED101.AutoSize = True
        Me.LBL_ED101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED101.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED101.Location = New System.Drawing.Point(79, 224)
        Me.LBL_ED101.Name = "LBL_ED101"
        Me.LBL_ED101.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED101.TabIndex = 1201
        Me.LBL_ED101.Tag = ""
        Me.LBL_ED101.Text = "LBL ED101"
        Me.LBL_ED101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED101
        '
        Me.COMBO_ED101.FormattingEnabled = True
        Me.COMBO_ED101.Location = New System.Drawing.Point(3, 220)
        Me.COMBO_ED101.Name = "COMBO_ED101"
        Me.COMBO_ED101.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED101.TabIndex = 1202
        Me.COMBO_ED101.Text = "101"
        '
        'LBL_ED102
        '
        Me.LBL_ED102.AutoSize = True
        Me.LBL_ED102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED102.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED102.Location = New System.Drawing.Point(79, 266)
        Me.LBL_ED102.Name = "LBL_ED102"
        Me.LBL_ED102.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED102.TabIndex = 1203
        Me.LBL_ED102.Tag = ""
        Me.LBL_ED102.Text = "LBL ED102"
        Me.LBL_ED102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED102
        '
        Me.COMBO_ED102.FormattingEnabled = True
        Me.COMBO_ED102.Location = New System.Drawing.Point(3, 262)
        Me.COMBO_ED102.Name = "COMBO_ED102"
        Me.COMBO_ED102.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED102.TabIndex = 1204
        Me.COMBO_ED102.Text = "102"
        '
        'LBL_ED103
        '
        Me.LBL_ED103.AutoSize = True
        Me.LBL_ED103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED103.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED103.Location = New System.Drawing.Point(79, 308)
        Me.LBL_ED103.Name = "LBL_ED103"
        Me.LBL_ED103.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED103.TabIndex = 1205
        Me.LBL_ED103.Tag = ""
        Me.LBL_ED103.Text = "LBL ED103"
        Me.LBL_ED103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED103
        '
        Me.COMBO_ED103.FormattingEnabled = True
        Me.COMBO_ED103.Location = New System.Drawing.Point(3, 304)
        Me.COMBO_ED103.Name = "COMBO_ED103"
        Me.COMBO_ED103.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED103.TabIndex = 1206
        Me.COMBO_ED103.Text = "103"
        '
        'LBL_ED104
        '
        Me.LBL_ED104.AutoSize = True
        Me.LBL_ED104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED104.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED104.Location = New System.Drawing.Point(79, 350)
        Me.LBL_ED104.Name = "LBL_ED104"
        Me.LBL_ED104.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED104.TabIndex = 1207
        Me.LBL_ED104.Tag = ""
        Me.LBL_ED104.Text = "LBL ED104"
        Me.LBL_ED104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED104
        '
        Me.COMBO_ED104.FormattingEnabled = True
        Me.COMBO_ED104.Location = New System.Drawing.Point(3, 346)
        Me.COMBO_ED104.Name = "COMBO_ED104"
        Me.COMBO_ED104.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED104.TabIndex = 1208
        Me.COMBO_ED104.Text = "104"
        '
        'LBL_ED105
        '
        Me.LBL_ED105.AutoSize = True
        Me.LBL_ED105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED105.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED105.Location = New System.Drawing.Point(79, 392)
        Me.LBL_ED105.Name = "LBL_ED105"
        Me.LBL_ED105.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED105.TabIndex = 1209
        Me.LBL_ED105.Tag = ""
        Me.LBL_ED105.Text = "LBL ED105"
        Me.LBL_ED105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED105
        '
        Me.COMBO_ED105.FormattingEnabled = True
        Me.COMBO_ED105.Location = New System.Drawing.Point(3, 388)
        Me.COMBO_ED105.Name = "COMBO_ED105"
        Me.COMBO_ED105.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED105.TabIndex = 1210
        Me.COMBO_ED105.Text = "105"
        '
        'LBL_ED106
        '
        Me.LBL_ED106.AutoSize = True
        Me.LBL_ED106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED106.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED106.Location = New System.Drawing.Point(79, 434)
        Me.LBL_ED106.Name = "LBL_ED106"
        Me.LBL_ED106.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED106.TabIndex = 1211
        Me.LBL_ED106.Tag = ""
        Me.LBL_ED106.Text = "LBL ED106"
        Me.LBL_ED106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED106
        '
        Me.COMBO_ED106.FormattingEnabled = True
        Me.COMBO_ED106.Location = New System.Drawing.Point(3, 430)
        Me.COMBO_ED106.Name = "COMBO_ED106"
        Me.COMBO_ED106.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED106.TabIndex = 1212
        Me.COMBO_ED106.Text = "106"
        '
        'LBL_ED107
        '
        Me.LBL_ED107.AutoSize = True
        Me.LBL_ED107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED107.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED107.Location = New System.Drawing.Point(79, 476)
        Me.LBL_ED107.Name = "LBL_ED107"
        Me.LBL_ED107.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED107.TabIndex = 1213
        Me.LBL_ED107.Tag = ""
        Me.LBL_ED107.Text = "LBL ED107"
        Me.LBL_ED107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED107
        '
        Me.COMBO_ED107.FormattingEnabled = True
        Me.COMBO_ED107.Location = New System.Drawing.Point(3, 472)
        Me.COMBO_ED107.Name = "COMBO_ED107"
        Me.COMBO_ED107.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED107.TabIndex = 1214
        Me.COMBO_ED107.Text = "107"
        '
        'LBL_ED108
        '
        Me.LBL_ED108.AutoSize = True
        Me.LBL_ED108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED108.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED108.Location = New System.Drawing.Point(583, 14)
        Me.LBL_ED108.Name = "LBL_ED108"
        Me.LBL_ED108.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED108.TabIndex = 1215
        Me.LBL_ED108.Tag = ""
        Me.LBL_ED108.Text = "LBL ED108"
        Me.LBL_ED108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED108
        '
        Me.COMBO_ED108.FormattingEnabled = True
        Me.COMBO_ED108.Location = New System.Drawing.Point(507, 10)
        Me.COMBO_ED108.Name = "COMBO_ED108"
        Me.COMBO_ED108.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED108.TabIndex = 1216
        Me.COMBO_ED108.Text = "108"
        '
        'LBL_ED109
        '
        Me.LBL_ED109.AutoSize = True
        Me.LBL_ED109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED109.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED109.Location = New System.Drawing.Point(583, 56)
        Me.LBL_ED109.Name = "LBL_ED109"
        Me.LBL_ED109.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED109.TabIndex = 1217
        Me.LBL_ED109.Tag = ""
        Me.LBL_ED109.Text = "LBL ED109"
        Me.LBL_ED109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED109
        '
        Me.COMBO_ED109.FormattingEnabled = True
        Me.COMBO_ED109.Location = New System.Drawing.Point(507, 52)
        Me.COMBO_ED109.Name = "COMBO_ED109"
        Me.COMBO_ED109.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED109.TabIndex = 1218
        Me.COMBO_ED109.Text = "109"
        '
        'LBL_ED110
        '
        Me.LBL_ED110.AutoSize = True
        Me.LBL_ED110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED110.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED110.Location = New System.Drawing.Point(583, 98)
        Me.LBL_ED110.Name = "LBL_ED110"
        Me.LBL_ED110.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED110.TabIndex = 1219
        Me.LBL_ED110.Tag = ""
        Me.LBL_ED110.Text = "LBL ED110"
        Me.LBL_ED110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED110
        '
        Me.COMBO_ED110.FormattingEnabled = True
        Me.COMBO_ED110.Location = New System.Drawing.Point(507, 94)
        Me.COMBO_ED110.Name = "COMBO_ED110"
        Me.COMBO_ED110.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED110.TabIndex = 1220
        Me.COMBO_ED110.Text = "110"
        '
        'LBL_ED111
        '
        Me.LBL_ED111.AutoSize = True
        Me.LBL_ED111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED111.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED111.Location = New System.Drawing.Point(583, 140)
        Me.LBL_ED111.Name = "LBL_ED111"
        Me.LBL_ED111.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED111.TabIndex = 1221
        Me.LBL_ED111.Tag = ""
        Me.LBL_ED111.Text = "LBL ED111"
        Me.LBL_ED111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED111
        '
        Me.COMBO_ED111.FormattingEnabled = True
        Me.COMBO_ED111.Location = New System.Drawing.Point(507, 136)
        Me.COMBO_ED111.Name = "COMBO_ED111"
        Me.COMBO_ED111.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED111.TabIndex = 1222
        Me.COMBO_ED111.Text = "111"
        '
        'LBL_ED112
        '
        Me.LBL_ED112.AutoSize = True
        Me.LBL_ED112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED112.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED112.Location = New System.Drawing.Point(583, 182)
        Me.LBL_ED112.Name = "LBL_ED112"
        Me.LBL_ED112.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED112.TabIndex = 1223
        Me.LBL_ED112.Text = "LBL ED112"
        Me.LBL_ED112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED112
        '
        Me.COMBO_ED112.FormattingEnabled = True
        Me.COMBO_ED112.Location = New System.Drawing.Point(507, 178)
        Me.COMBO_ED112.Name = "COMBO_ED112"
        Me.COMBO_ED112.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED112.TabIndex = 1224
        Me.COMBO_ED112.Text = "112"
        '
        'LBL_ED113
        '
        Me.LBL_ED113.AutoSize = True
        Me.LBL_ED113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED113.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED113.Location = New System.Drawing.Point(583, 224)
        Me.LBL_ED113.Name = "LBL_ED113"
        Me.LBL_ED113.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED113.TabIndex = 1225
        Me.LBL_ED113.Text = "LBL ED113"
        Me.LBL_ED113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED113
        '
        Me.COMBO_ED113.FormattingEnabled = True
        Me.COMBO_ED113.Location = New System.Drawing.Point(507, 220)
        Me.COMBO_ED113.Name = "COMBO_ED113"
        Me.COMBO_ED113.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED113.TabIndex = 1226
        Me.COMBO_ED113.Text = "113"
        '
        'LBL_ED114
        '
        Me.LBL_ED114.AutoSize = True
        Me.LBL_ED114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED114.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED114.Location = New System.Drawing.Point(583, 266)
        Me.LBL_ED114.Name = "LBL_ED114"
        Me.LBL_ED114.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED114.TabIndex = 1227
        Me.LBL_ED114.Text = "LBL ED114"
        Me.LBL_ED114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED114
        '
        Me.COMBO_ED114.FormattingEnabled = True
        Me.COMBO_ED114.Location = New System.Drawing.Point(507, 262)
        Me.COMBO_ED114.Name = "COMBO_ED114"
        Me.COMBO_ED114.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED114.TabIndex = 1228
        Me.COMBO_ED114.Text = "114"
        '
        'LBL_ED119
        '
        Me.LBL_ED119.AutoSize = True
        Me.LBL_ED119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED119.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED119.Location = New System.Drawing.Point(583, 476)
        Me.LBL_ED119.Name = "LBL_ED119"
        Me.LBL_ED119.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED119.TabIndex = 1249
        Me.LBL_ED119.Text = "LBL ED119"
        Me.LBL_ED119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED119
        '
        Me.COMBO_ED119.FormattingEnabled = True
        Me.COMBO_ED119.Location = New System.Drawing.Point(507, 472)
        Me.COMBO_ED119.Name = "COMBO_ED119"
        Me.COMBO_ED119.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED119.TabIndex = 1250
        Me.COMBO_ED119.Text = "119"
        '
        'LBL_ED118
        '
        Me.LBL_ED118.AutoSize = True
        Me.LBL_ED118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED118.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED118.Location = New System.Drawing.Point(583, 434)
        Me.LBL_ED118.Name = "LBL_ED118"
        Me.LBL_ED118.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED118.TabIndex = 1251
        Me.LBL_ED118.Text = "LBL ED118"
        Me.LBL_ED118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED118
        '
        Me.COMBO_ED118.FormattingEnabled = True
        Me.COMBO_ED118.Location = New System.Drawing.Point(507, 430)
        Me.COMBO_ED118.Name = "COMBO_ED118"
        Me.COMBO_ED118.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED118.TabIndex = 1252
        Me.COMBO_ED118.Text = "118"
        '
        'LBL_ED117
        '
        Me.LBL_ED117.AutoSize = True
        Me.LBL_ED117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED117.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED117.Location = New System.Drawing.Point(583, 392)
        Me.LBL_ED117.Name = "LBL_ED117"
        Me.LBL_ED117.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED117.TabIndex = 1253
        Me.LBL_ED117.Text = "LBL ED117"
        Me.LBL_ED117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED117
        '
        Me.COMBO_ED117.FormattingEnabled = True
        Me.COMBO_ED117.Location = New System.Drawing.Point(507, 388)
        Me.COMBO_ED117.Name = "COMBO_ED117"
        Me.COMBO_ED117.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED117.TabIndex = 1254
        Me.COMBO_ED117.Text = "117"
        '
        'LBL_ED116
        '
        Me.LBL_ED116.AutoSize = True
        Me.LBL_ED116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED116.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED116.Location = New System.Drawing.Point(583, 350)
        Me.LBL_ED116.Name = "LBL_ED116"
        Me.LBL_ED116.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED116.TabIndex = 1255
        Me.LBL_ED116.Text = "LBL ED116"
        Me.LBL_ED116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED116
        '
        Me.COMBO_ED116.FormattingEnabled = True
        Me.COMBO_ED116.Location = New System.Drawing.Point(507, 346)
        Me.COMBO_ED116.Name = "COMBO_ED116"
        Me.COMBO_ED116.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED116.TabIndex = 1256
        Me.COMBO_ED116.Text = "116"
        '
        'LBL_ED115
        '
        Me.LBL_ED115.AutoSize = True
        Me.LBL_ED115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED115.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED115.Location = New System.Drawing.Point(583, 308)
        Me.LBL_ED115.Name = "LBL_ED115"
        Me.LBL_ED115.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED115.TabIndex = 1257
        Me.LBL_ED115.Text = "LBL ED115"
        Me.LBL_ED115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED115
        '
        Me.COMBO_ED115.FormattingEnabled = True
        Me.COMBO_ED115.Location = New System.Drawing.Point(507, 304)
        Me.COMBO_ED115.Name = "COMBO_ED115"
        Me.COMBO_ED115.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED115.TabIndex = 1258
        Me.COMBO_ED115.Text = "115"
        '
        'ED5
        '
        Me.ED5.BackColor = System.Drawing.Color.Silver
        Me.ED5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ED5.Controls.Add(Me.LBL_ED127)
        Me.ED5.Controls.Add(Me.COMBO_ED127)
        Me.ED5.Controls.Add(Me.LBL_ED126)
        Me.ED5.Controls.Add(Me.COMBO_ED126)
        Me.ED5.Controls.Add(Me.LBL_ED125)
        Me.ED5.Controls.Add(Me.COMBO_ED125)
        Me.ED5.Controls.Add(Me.LBL_ED124)
        Me.ED5.Controls.Add(Me.COMBO_ED124)
        Me.ED5.Controls.Add(Me.LBL_ED123)
        Me.ED5.Controls.Add(Me.COMBO_ED123)
        Me.ED5.Controls.Add(Me.LBL_ED122)
        Me.ED5.Controls.Add(Me.COMBO_ED122)
        Me.ED5.Controls.Add(Me.LBL_ED121)
        Me.ED5.Controls.Add(Me.COMBO_ED121)
        Me.ED5.Controls.Add(Me.LBL_ED120)
        Me.ED5.Controls.Add(Me.COMBO_ED120)
        Me.ED5.Controls.Add(Me.LBL_ED143)
        Me.ED5.Controls.Add(Me.COMBO_ED143)
        Me.ED5.Controls.Add(Me.LBL_ED142)
        Me.ED5.Controls.Add(Me.COMBO_ED142)
        Me.ED5.Controls.Add(Me.LBL_ED141)
        Me.ED5.Controls.Add(Me.COMBO_ED141)
        Me.ED5.Controls.Add(Me.LBL_ED140)
        Me.ED5.Controls.Add(Me.COMBO_ED128)
        Me.ED5.Controls.Add(Me.COMBO_ED140)
        Me.ED5.Controls.Add(Me.COMBO_ED130)
        Me.ED5.Controls.Add(Me.LBL_ED139)
        Me.ED5.Controls.Add(Me.LBL_ED130)
        Me.ED5.Controls.Add(Me.COMBO_ED139)
        Me.ED5.Controls.Add(Me.COMBO_ED131)
        Me.ED5.Controls.Add(Me.LBL_ED138)
        Me.ED5.Controls.Add(Me.LBL_ED131)
        Me.ED5.Controls.Add(Me.COMBO_ED138)
        Me.ED5.Controls.Add(Me.COMBO_ED132)
        Me.ED5.Controls.Add(Me.LBL_ED137)
        Me.ED5.Controls.Add(Me.LBL_ED132)
        Me.ED5.Controls.Add(Me.COMBO_ED137)
        Me.ED5.Controls.Add(Me.LBL_ED128)
        Me.ED5.Controls.Add(Me.LBL_ED136)
        Me.ED5.Controls.Add(Me.COMBO_ED129)
        Me.ED5.Controls.Add(Me.COMBO_ED136)
        Me.ED5.Controls.Add(Me.LBL_ED129)
        Me.ED5.Controls.Add(Me.COMBO_ED134)
        Me.ED5.Controls.Add(Me.LBL_ED135)
        Me.ED5.Controls.Add(Me.LBL_ED134)
        Me.ED5.Controls.Add(Me.COMBO_ED133)
        Me.ED5.Controls.Add(Me.LBL_ED133)
        Me.ED5.Controls.Add(Me.COMBO_ED135)
        Me.ED5.Location = New System.Drawing.Point(4, 25)
        Me.ED5.Name = "ED5"
        Me.ED5.Size = New System.Drawing.Size(986, 512)
        Me.ED5.TabIndex = 3
        Me.ED5.Text = "ED5"
        '
        'LBL_ED127
        '
        Me.LBL_ED127.AutoSize = True
        Me.LBL_ED127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED127.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED127.Location = New System.Drawing.Point(79, 305)
        Me.LBL_ED127.Name = "LBL_ED127"
        Me.LBL_ED127.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED127.TabIndex = 1291
        Me.LBL_ED127.Text = "LBL ED127"
        Me.LBL_ED127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED127
        '
        Me.COMBO_ED127.FormattingEnabled = True
        Me.COMBO_ED127.Location = New System.Drawing.Point(3, 301)
        Me.COMBO_ED127.Name = "COMBO_ED127"
        Me.COMBO_ED127.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED127.TabIndex = 1292
        Me.COMBO_ED127.Text = "127"
        '
        'LBL_ED126
        '
        Me.LBL_ED126.AutoSize = True
        Me.LBL_ED126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED126.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED126.Location = New System.Drawing.Point(79, 263)
        Me.LBL_ED126.Name = "LBL_ED126"
        Me.LBL_ED126.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED126.TabIndex = 1293
        Me.LBL_ED126.Text = "LBL ED126"
        Me.LBL_ED126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED126
        '
        Me.COMBO_ED126.FormattingEnabled = True
        Me.COMBO_ED126.Location = New System.Drawing.Point(3, 259)
        Me.COMBO_ED126.Name = "COMBO_ED126"
        Me.COMBO_ED126.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED126.TabIndex = 1294
        Me.COMBO_ED126.Text = "126"
        '
        'LBL_ED125
        '
        Me.LBL_ED125.AutoSize = True
        Me.LBL_ED125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED125.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED125.Location = New System.Drawing.Point(79, 221)
        Me.LBL_ED125.Name = "LBL_ED125"
        Me.LBL_ED125.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED125.TabIndex = 1295
        Me.LBL_ED125.Text = "LBL ED125"
        Me.LBL_ED125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED125
        '
        Me.COMBO_ED125.FormattingEnabled = True
        Me.COMBO_ED125.Location = New System.Drawing.Point(3, 217)
        Me.COMBO_ED125.Name = "COMBO_ED125"
        Me.COMBO_ED125.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED125.TabIndex = 1296
        Me.COMBO_ED125.Text = "125"
        '
        'LBL_ED124
        '
        Me.LBL_ED124.AutoSize = True
        Me.LBL_ED124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED124.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED124.Location = New System.Drawing.Point(79, 179)
        Me.LBL_ED124.Name = "LBL_ED124"
        Me.LBL_ED124.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED124.TabIndex = 1297
        Me.LBL_ED124.Text = "LBL ED124"
        Me.LBL_ED124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED124
        '
        Me.COMBO_ED124.FormattingEnabled = True
        Me.COMBO_ED124.Location = New System.Drawing.Point(3, 175)
        Me.COMBO_ED124.Name = "COMBO_ED124"
        Me.COMBO_ED124.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED124.TabIndex = 1298
        Me.COMBO_ED124.Text = "124"
        '
        'LBL_ED123
        '
        Me.LBL_ED123.AutoSize = True
        Me.LBL_ED123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED123.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED123.Location = New System.Drawing.Point(79, 137)
        Me.LBL_ED123.Name = "LBL_ED123"
        Me.LBL_ED123.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED123.TabIndex = 1299
        Me.LBL_ED123.Text = "LBL ED123"
        Me.LBL_ED123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED123
        '
        Me.COMBO_ED123.FormattingEnabled = True
        Me.COMBO_ED123.Location = New System.Drawing.Point(3, 133)
        Me.COMBO_ED123.Name = "COMBO_ED123"
        Me.COMBO_ED123.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED123.TabIndex = 1300
        Me.COMBO_ED123.Text = "123"
        '
        'LBL_ED122
        '
        Me.LBL_ED122.AutoSize = True
        Me.LBL_ED122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED122.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED122.Location = New System.Drawing.Point(79, 95)
        Me.LBL_ED122.Name = "LBL_ED122"
        Me.LBL_ED122.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED122.TabIndex = 1301
        Me.LBL_ED122.Text = "LBL ED122"
        Me.LBL_ED122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED122
        '
        Me.COMBO_ED122.FormattingEnabled = True
        Me.COMBO_ED122.Location = New System.Drawing.Point(3, 91)
        Me.COMBO_ED122.Name = "COMBO_ED122"
        Me.COMBO_ED122.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED122.TabIndex = 1302
        Me.COMBO_ED122.Text = "122"
        '
        'LBL_ED121
        '
        Me.LBL_ED121.AutoSize = True
        Me.LBL_ED121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED121.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED121.Location = New System.Drawing.Point(79, 53)
        Me.LBL_ED121.Name = "LBL_ED121"
        Me.LBL_ED121.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED121.TabIndex = 1303
        Me.LBL_ED121.Text = "LBL ED121"
        Me.LBL_ED121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED121
        '
        Me.COMBO_ED121.FormattingEnabled = True
        Me.COMBO_ED121.Location = New System.Drawing.Point(3, 49)
        Me.COMBO_ED121.Name = "COMBO_ED121"
        Me.COMBO_ED121.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED121.TabIndex = 1304
        Me.COMBO_ED121.Text = "121"
        '
        'LBL_ED120
        '
        Me.LBL_ED120.AutoSize = True
        Me.LBL_ED120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED120.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED120.Location = New System.Drawing.Point(79, 11)
        Me.LBL_ED120.Name = "LBL_ED120"
        Me.LBL_ED120.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED120.TabIndex = 1305
        Me.LBL_ED120.Text = "LBL ED120"
        Me.LBL_ED120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED120
        '
        Me.COMBO_ED120.FormattingEnabled = True
        Me.COMBO_ED120.Location = New System.Drawing.Point(3, 7)
        Me.COMBO_ED120.Name = "COMBO_ED120"
        Me.COMBO_ED120.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED120.TabIndex = 1306
        Me.COMBO_ED120.Text = "120"
        '
        'LBL_ED143
        '
        Me.LBL_ED143.AutoSize = True
        Me.LBL_ED143.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED143.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED143.Location = New System.Drawing.Point(576, 473)
        Me.LBL_ED143.Name = "LBL_ED143"
        Me.LBL_ED143.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED143.TabIndex = 1267
        Me.LBL_ED143.Text = "LBL ED143"
        Me.LBL_ED143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED143
        '
        Me.COMBO_ED143.FormattingEnabled = True
        Me.COMBO_ED143.Location = New System.Drawing.Point(500, 469)
        Me.COMBO_ED143.Name = "COMBO_ED143"
        Me.COMBO_ED143.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED143.TabIndex = 1268
        Me.COMBO_ED143.Text = "143"
        '
        'LBL_ED142
        '
        Me.LBL_ED142.AutoSize = True
        Me.LBL_ED142.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED142.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED142.Location = New System.Drawing.Point(576, 431)
        Me.LBL_ED142.Name = "LBL_ED142"
        Me.LBL_ED142.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED142.TabIndex = 1269
        Me.LBL_ED142.Text = "LBL ED142"
        Me.LBL_ED142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED142
        '
        Me.COMBO_ED142.FormattingEnabled = True
        Me.COMBO_ED142.Location = New System.Drawing.Point(500, 427)
        Me.COMBO_ED142.Name = "COMBO_ED142"
        Me.COMBO_ED142.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED142.TabIndex = 1270
        Me.COMBO_ED142.Text = "142"
        '
        'LBL_ED141
        '
        Me.LBL_ED141.AutoSize = True
        Me.LBL_ED141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED141.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED141.Location = New System.Drawing.Point(576, 389)
        Me.LBL_ED141.Name = "LBL_ED141"
        Me.LBL_ED141.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED141.TabIndex = 1271
        Me.LBL_ED141.Text = "LBL ED141"
        Me.LBL_ED141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED141
        '
        Me.COMBO_ED141.FormattingEnabled = True
        Me.COMBO_ED141.Location = New System.Drawing.Point(500, 385)
        Me.COMBO_ED141.Name = "COMBO_ED141"
        Me.COMBO_ED141.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED141.TabIndex = 1272
        Me.COMBO_ED141.Text = "141"
        '
        'LBL_ED140
        '
        Me.LBL_ED140.AutoSize = True
        Me.LBL_ED140.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED140.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED140.Location = New System.Drawing.Point(576, 347)
        Me.LBL_ED140.Name = "LBL_ED140"
        Me.LBL_ED140.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED140.TabIndex = 1273
        Me.LBL_ED140.Text = "LBL ED140"
        Me.LBL_ED140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED128
        '
        Me.COMBO_ED128.FormattingEnabled = True
        Me.COMBO_ED128.Location = New System.Drawing.Point(3, 343)
        Me.COMBO_ED128.Name = "COMBO_ED128"
        Me.COMBO_ED128.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED128.TabIndex = 1232
        Me.COMBO_ED128.Text = "128"
        '
        'COMBO_ED140
        '
        Me.COMBO_ED140.FormattingEnabled = True
        Me.COMBO_ED140.Location = New System.Drawing.Point(500, 343)
        Me.COMBO_ED140.Name = "COMBO_ED140"
        Me.COMBO_ED140.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED140.TabIndex = 1274
        Me.COMBO_ED140.Text = "140"
        '
        'COMBO_ED130
        '
        Me.COMBO_ED130.FormattingEnabled = True
        Me.COMBO_ED130.Location = New System.Drawing.Point(3, 427)
        Me.COMBO_ED130.Name = "COMBO_ED130"
        Me.COMBO_ED130.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED130.TabIndex = 1264
        Me.COMBO_ED130.Text = "130"
        '
        'LBL_ED139
        '
        Me.LBL_ED139.AutoSize = True
        Me.LBL_ED139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED139.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED139.Location = New System.Drawing.Point(576, 305)
        Me.LBL_ED139.Name = "LBL_ED139"
        Me.LBL_ED139.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED139.TabIndex = 1275
        Me.LBL_ED139.Text = "LBL ED139"
        Me.LBL_ED139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED130
        '
        Me.LBL_ED130.AutoSize = True
        Me.LBL_ED130.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED130.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED130.Location = New System.Drawing.Point(79, 431)
        Me.LBL_ED130.Name = "LBL_ED130"
        Me.LBL_ED130.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED130.TabIndex = 1263
        Me.LBL_ED130.Text = "LBL ED130"
        Me.LBL_ED130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED139
        '
        Me.COMBO_ED139.FormattingEnabled = True
        Me.COMBO_ED139.Location = New System.Drawing.Point(500, 301)
        Me.COMBO_ED139.Name = "COMBO_ED139"
        Me.COMBO_ED139.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED139.TabIndex = 1276
        Me.COMBO_ED139.Text = "139"
        '
        'COMBO_ED131
        '
        Me.COMBO_ED131.FormattingEnabled = True
        Me.COMBO_ED131.Location = New System.Drawing.Point(3, 469)
        Me.COMBO_ED131.Name = "COMBO_ED131"
        Me.COMBO_ED131.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED131.TabIndex = 1262
        Me.COMBO_ED131.Text = "131"
        '
        'LBL_ED138
        '
        Me.LBL_ED138.AutoSize = True
        Me.LBL_ED138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED138.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED138.Location = New System.Drawing.Point(576, 263)
        Me.LBL_ED138.Name = "LBL_ED138"
        Me.LBL_ED138.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED138.TabIndex = 1277
        Me.LBL_ED138.Text = "LBL ED138"
        Me.LBL_ED138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED131
        '
        Me.LBL_ED131.AutoSize = True
        Me.LBL_ED131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED131.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED131.Location = New System.Drawing.Point(79, 473)
        Me.LBL_ED131.Name = "LBL_ED131"
        Me.LBL_ED131.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED131.TabIndex = 1261
        Me.LBL_ED131.Text = "LBL ED131"
        Me.LBL_ED131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED138
        '
        Me.COMBO_ED138.FormattingEnabled = True
        Me.COMBO_ED138.Location = New System.Drawing.Point(500, 259)
        Me.COMBO_ED138.Name = "COMBO_ED138"
        Me.COMBO_ED138.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED138.TabIndex = 1278
        Me.COMBO_ED138.Text = "138"
        '
        'COMBO_ED132
        '
        Me.COMBO_ED132.FormattingEnabled = True
        Me.COMBO_ED132.Location = New System.Drawing.Point(500, 7)
        Me.COMBO_ED132.Name = "COMBO_ED132"
        Me.COMBO_ED132.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED132.TabIndex = 1260
        Me.COMBO_ED132.Text = "132"
        '
        'LBL_ED137
        '
        Me.LBL_ED137.AutoSize = True
        Me.LBL_ED137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED137.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED137.Location = New System.Drawing.Point(576, 221)
        Me.LBL_ED137.Name = "LBL_ED137"
        Me.LBL_ED137.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED137.TabIndex = 1279
        Me.LBL_ED137.Text = "LBL ED137"
        Me.LBL_ED137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED132
        '
        Me.LBL_ED132.AutoSize = True
        Me.LBL_ED132.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED132.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED132.Location = New System.Drawing.Point(576, 11)
        Me.LBL_ED132.Name = "LBL_ED132"
        Me.LBL_ED132.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED132.TabIndex = 1259
        Me.LBL_ED132.Text = "LBL ED132"
        Me.LBL_ED132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED137
        '
        Me.COMBO_ED137.FormattingEnabled = True
        Me.COMBO_ED137.Location = New System.Drawing.Point(500, 217)
        Me.COMBO_ED137.Name = "COMBO_ED137"
        Me.COMBO_ED137.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED137.TabIndex = 1280
        Me.COMBO_ED137.Text = "137"
        '
        'LBL_ED128
        '
        Me.LBL_ED128.AutoSize = True
        Me.LBL_ED128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED128.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED128.Location = New System.Drawing.Point(79, 347)
        Me.LBL_ED128.Name = "LBL_ED128"
        Me.LBL_ED128.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED128.TabIndex = 1231
        Me.LBL_ED128.Text = "LBL ED128"
    End Sub

End Class

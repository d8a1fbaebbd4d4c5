Partial Class FRM_S_Digitais
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        '
        'LBL_SD70
        '
        Me.LBL_SD70.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD70.TabIndex = 1360
        Me.LBL_SD70.Text = "LBL SD70"
        Me.LBL_SD70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD68
        '
        Me.COMBO_SD68.FormattingEnabled = True
        Me.COMBO_SD68.Location = New System.Drawing.Point(465, 344)
        Me.COMBO_SD68.Name = "COMBO_SD68"
        Me.COMBO_SD68.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD68.TabIndex = 1365
        Me.COMBO_SD68.Text = "68"
        '
        'COMBO_SD70
        '
        Me.COMBO_SD70.FormattingEnabled = True
        Me.COMBO_SD70.Location = New System.Drawing.Point(465, 426)
        Me.COMBO_SD70.Name = "COMBO_SD70"
        Me.COMBO_SD70.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD70.TabIndex = 1361
        Me.COMBO_SD70.Text = "70"
        '
        'LBL_SD68
        '
        Me.LBL_SD68.AutoSize = True
        Me.LBL_SD68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD68.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD68.Location = New System.Drawing.Point(586, 348)
        Me.LBL_SD68.Name = "LBL_SD68"
        Me.LBL_SD68.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD68.TabIndex = 1364
        Me.LBL_SD68.Text = "LBL SD68"
        Me.LBL_SD68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD69
        '
        Me.LBL_SD69.AutoSize = True
        Me.LBL_SD69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD69.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD69.Location = New System.Drawing.Point(586, 389)
        Me.LBL_SD69.Name = "LBL_SD69"
        Me.LBL_SD69.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD69.TabIndex = 1362
        Me.LBL_SD69.Text = "LBL SD69"
        Me.LBL_SD69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD69
        '
        Me.COMBO_SD69.FormattingEnabled = True
        Me.COMBO_SD69.Location = New System.Drawing.Point(465, 385)
        Me.COMBO_SD69.Name = "COMBO_SD69"
        Me.COMBO_SD69.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD69.TabIndex = 1363
        Me.COMBO_SD69.Text = "69"
        '
        'BTN_SD63
        '
        Me.BTN_SD63.BackColor = System.Drawing.Color.Red
        Me.BTN_SD63.ForeColor = System.Drawing.Color.White
        Me.BTN_SD63.Location = New System.Drawing.Point(521, 136)
        Me.BTN_SD63.Name = "BTN_SD63"
        Me.BTN_SD63.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD63.TabIndex = 1343
        Me.BTN_SD63.Text = "63"
        Me.BTN_SD63.UseVisualStyleBackColor = False
        '
        'BTN_SD62
        '
        Me.BTN_SD62.BackColor = System.Drawing.Color.Red
        Me.BTN_SD62.ForeColor = System.Drawing.Color.White
        Me.BTN_SD62.Location = New System.Drawing.Point(521, 95)
        Me.BTN_SD62.Name = "BTN_SD62"
        Me.BTN_SD62.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD62.TabIndex = 1342
        Me.BTN_SD62.Text = "62"
        Me.BTN_SD62.UseVisualStyleBackColor = False
        '
        'BTN_SD61
        '
        Me.BTN_SD61.BackColor = System.Drawing.Color.Red
        Me.BTN_SD61.ForeColor = System.Drawing.Color.White
        Me.BTN_SD61.Location = New System.Drawing.Point(521, 54)
        Me.BTN_SD61.Name = "BTN_SD61"
        Me.BTN_SD61.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD61.TabIndex = 1341
        Me.BTN_SD61.Text = "61"
        Me.BTN_SD61.UseVisualStyleBackColor = False
        '
        'BTN_SD60
        '
        Me.BTN_SD60.BackColor = System.Drawing.Color.Red
        Me.BTN_SD60.ForeColor = System.Drawing.Color.White
        Me.BTN_SD60.Location = New System.Drawing.Point(521, 13)
        Me.BTN_SD60.Name = "BTN_SD60"
        Me.BTN_SD60.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD60.TabIndex = 1340
        Me.BTN_SD60.Text = "60"
        Me.BTN_SD60.UseVisualStyleBackColor = False
        '
        'BTN_SD59
        '
        Me.BTN_SD59.BackColor = System.Drawing.Color.Red
        Me.BTN_SD59.ForeColor = System.Drawing.Color.White
        Me.BTN_SD59.Location = New System.Drawing.Point(58, 464)
        Me.BTN_SD59.Name = "BTN_SD59"
        Me.BTN_SD59.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD59.TabIndex = 1339
        Me.BTN_SD59.Text = "59"
        Me.BTN_SD59.UseVisualStyleBackColor = False
        '
        'BTN_SD58
        '
        Me.BTN_SD58.BackColor = System.Drawing.Color.Red
        Me.BTN_SD58.ForeColor = System.Drawing.Color.White
        Me.BTN_SD58.Location = New System.Drawing.Point(58, 423)
        Me.BTN_SD58.Name = "BTN_SD58"
        Me.BTN_SD58.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD58.TabIndex = 1338
        Me.BTN_SD58.Text = "58"
        Me.BTN_SD58.UseVisualStyleBackColor = False
        '
        'BTN_SD57
        '
        Me.BTN_SD57.BackColor = System.Drawing.Color.Red
        Me.BTN_SD57.ForeColor = System.Drawing.Color.White
        Me.BTN_SD57.Location = New System.Drawing.Point(58, 382)
        Me.BTN_SD57.Name = "BTN_SD57"
        Me.BTN_SD57.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD57.TabIndex = 1337
        Me.BTN_SD57.Text = "57"
        Me.BTN_SD57.UseVisualStyleBackColor = False
        '
        'BTN_SD56
        '
        Me.BTN_SD56.BackColor = System.Drawing.Color.Red
        Me.BTN_SD56.ForeColor = System.Drawing.Color.White
        Me.BTN_SD56.Location = New System.Drawing.Point(58, 341)
        Me.BTN_SD56.Name = "BTN_SD56"
        Me.BTN_SD56.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD56.TabIndex = 1336
        Me.BTN_SD56.Text = "56"
        Me.BTN_SD56.UseVisualStyleBackColor = False
        '
        'BTN_SD55
        '
        Me.BTN_SD55.BackColor = System.Drawing.Color.Red
        Me.BTN_SD55.ForeColor = System.Drawing.Color.White
        Me.BTN_SD55.Location = New System.Drawing.Point(58, 300)
        Me.BTN_SD55.Name = "BTN_SD55"
        Me.BTN_SD55.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD55.TabIndex = 1335
        Me.BTN_SD55.Text = "55"
        Me.BTN_SD55.UseVisualStyleBackColor = False
        '
        'BTN_SD54
        '
        Me.BTN_SD54.BackColor = System.Drawing.Color.Red
        Me.BTN_SD54.ForeColor = System.Drawing.Color.White
        Me.BTN_SD54.Location = New System.Drawing.Point(58, 259)
        Me.BTN_SD54.Name = "BTN_SD54"
        Me.BTN_SD54.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD54.TabIndex = 1334
        Me.BTN_SD54.Text = "54"
        Me.BTN_SD54.UseVisualStyleBackColor = False
        '
        'BTN_SD53
        '
        Me.BTN_SD53.BackColor = System.Drawing.Color.Red
        Me.BTN_SD53.ForeColor = System.Drawing.Color.White
        Me.BTN_SD53.Location = New System.Drawing.Point(58, 218)
        Me.BTN_SD53.Name = "BTN_SD53"
        Me.BTN_SD53.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD53.TabIndex = 1333
        Me.BTN_SD53.Text = "53"
        Me.BTN_SD53.UseVisualStyleBackColor = False
        '
        'BTN_SD52
        '
        Me.BTN_SD52.BackColor = System.Drawing.Color.Red
        Me.BTN_SD52.ForeColor = System.Drawing.Color.White
        Me.BTN_SD52.Location = New System.Drawing.Point(58, 177)
        Me.BTN_SD52.Name = "BTN_SD52"
        Me.BTN_SD52.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD52.TabIndex = 1332
        Me.BTN_SD52.Text = "52"
        Me.BTN_SD52.UseVisualStyleBackColor = False
        '
        'BTN_SD51
        '
        Me.BTN_SD51.BackColor = System.Drawing.Color.Red
        Me.BTN_SD51.ForeColor = System.Drawing.Color.White
        Me.BTN_SD51.Location = New System.Drawing.Point(58, 136)
        Me.BTN_SD51.Name = "BTN_SD51"
        Me.BTN_SD51.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD51.TabIndex = 1331
        Me.BTN_SD51.Text = "51"
        Me.BTN_SD51.UseVisualStyleBackColor = False
        '
        'BTN_SD50
        '
        Me.BTN_SD50.BackColor = System.Drawing.Color.Red
        Me.BTN_SD50.ForeColor = System.Drawing.Color.White
        Me.BTN_SD50.Location = New System.Drawing.Point(58, 95)
        Me.BTN_SD50.Name = "BTN_SD50"
        Me.BTN_SD50.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD50.TabIndex = 1330
        Me.BTN_SD50.Text = "50"
        Me.BTN_SD50.UseVisualStyleBackColor = False
        '
        'BTN_SD49
        '
        Me.BTN_SD49.BackColor = System.Drawing.Color.Lime
        Me.BTN_SD49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SD49.ForeColor = System.Drawing.Color.Black
        Me.BTN_SD49.Location = New System.Drawing.Point(58, 54)
        Me.BTN_SD49.Name = "BTN_SD49"
        Me.BTN_SD49.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD49.TabIndex = 1329
        Me.BTN_SD49.Text = "49"
        Me.BTN_SD49.UseVisualStyleBackColor = False
        '
        'BTN_SD48
        '
        Me.BTN_SD48.BackColor = System.Drawing.Color.Red
        Me.BTN_SD48.ForeColor = System.Drawing.Color.White
        Me.BTN_SD48.Location = New System.Drawing.Point(58, 13)
        Me.BTN_SD48.Name = "BTN_SD48"
        Me.BTN_SD48.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD48.TabIndex = 1328
        Me.BTN_SD48.Text = "48"
        Me.BTN_SD48.UseVisualStyleBackColor = False
        '
        'LBL_SD48
        '
        Me.LBL_SD48.AutoSize = True
        Me.LBL_SD48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD48.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD48.Location = New System.Drawing.Point(123, 20)
        Me.LBL_SD48.Name = "LBL_SD48"
        Me.LBL_SD48.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD48.TabIndex = 1289
        Me.LBL_SD48.Text = "LBL SD48"
        Me.LBL_SD48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD48
        '
        Me.COMBO_SD48.FormattingEnabled = True
        Me.COMBO_SD48.Location = New System.Drawing.Point(2, 16)
        Me.COMBO_SD48.Name = "COMBO_SD48"
        Me.COMBO_SD48.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD48.TabIndex = 1290
        Me.COMBO_SD48.Text = "48"
        '
        'COMBO_SD49
        '
        Me.COMBO_SD49.FormattingEnabled = True
        Me.COMBO_SD49.Location = New System.Drawing.Point(2, 57)
        Me.COMBO_SD49.Name = "COMBO_SD49"
        Me.COMBO_SD49.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD49.TabIndex = 1194
        Me.COMBO_SD49.Text = "49"
        '
        'LBL_SD49
        '
        Me.LBL_SD49.AutoSize = True
        Me.LBL_SD49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD49.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD49.Location = New System.Drawing.Point(123, 61)
        Me.LBL_SD49.Name = "LBL_SD49"
        Me.LBL_SD49.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD49.TabIndex = 1193
        Me.LBL_SD49.Text = "LBL SD49"
        Me.LBL_SD49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD50
        '
        Me.LBL_SD50.AutoSize = True
        Me.LBL_SD50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD50.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD50.Location = New System.Drawing.Point(123, 102)
        Me.LBL_SD50.Name = "LBL_SD50"
        Me.LBL_SD50.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD50.TabIndex = 1195
        Me.LBL_SD50.Text = "LBL SD50"
        Me.LBL_SD50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD50
        '
        Me.COMBO_SD50.FormattingEnabled = True
        Me.COMBO_SD50.Location = New System.Drawing.Point(2, 98)
        Me.COMBO_SD50.Name = "COMBO_SD50"
        Me.COMBO_SD50.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD50.TabIndex = 1196
        Me.COMBO_SD50.Text = "50"
        '
        'LBL_SD51
        '
        Me.LBL_SD51.AutoSize = True
        Me.LBL_SD51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD51.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD51.Location = New System.Drawing.Point(123, 143)
        Me.LBL_SD51.Name = "LBL_SD51"
        Me.LBL_SD51.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD51.TabIndex = 1197
        Me.LBL_SD51.Text = "LBL SD51"
        Me.LBL_SD51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD51
        '
        Me.COMBO_SD51.FormattingEnabled = True
        Me.COMBO_SD51.Location = New System.Drawing.Point(2, 139)
        Me.COMBO_SD51.Name = "COMBO_SD51"
        Me.COMBO_SD51.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD51.TabIndex = 1198
        Me.COMBO_SD51.Text = "51"
        '
        'LBL_SD52
        '
        Me.LBL_SD52.AutoSize = True
        Me.LBL_SD52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD52.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD52.Location = New System.Drawing.Point(123, 184)
        Me.LBL_SD52.Name = "LBL_SD52"
        Me.LBL_SD52.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD52.TabIndex = 1199
        Me.LBL_SD52.Text = "LBL SD52"
        Me.LBL_SD52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD52
        '
        Me.COMBO_SD52.FormattingEnabled = True
        Me.COMBO_SD52.Location = New System.Drawing.Point(2, 180)
        Me.COMBO_SD52.Name = "COMBO_SD52"
        Me.COMBO_SD52.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD52.TabIndex = 1200
        Me.COMBO_SD52.Text = "52"
        '
        'LBL_SD53
        '
        Me.LBL_SD53.AutoSize = True
        Me.LBL_SD53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD53.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD53.Location = New System.Drawing.Point(123, 225)
        Me.LBL_SD53.Name = "LBL_SD53"
        Me.LBL_SD53.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD53.TabIndex = 1201
        Me.LBL_SD53.Text = "LBL SD53"
        Me.LBL_SD53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD53
        '
        Me.COMBO_SD53.FormattingEnabled = True
        Me.COMBO_SD53.Location = New System.Drawing.Point(2, 221)
        Me.COMBO_SD53.Name = "COMBO_SD53"
        Me.COMBO_SD53.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD53.TabIndex = 1202
        Me.COMBO_SD53.Text = "53"
        '
        'LBL_SD54
        '
        Me.LBL_SD54.AutoSize = True
        Me.LBL_SD54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD54.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD54.Location = New System.Drawing.Point(123, 266)
        Me.LBL_SD54.Name = "LBL_SD54"
        Me.LBL_SD54.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD54.TabIndex = 1203
        Me.LBL_SD54.Text = "LBL SD54"
        Me.LBL_SD54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD54
        '
        Me.COMBO_SD54.FormattingEnabled = True
        Me.COMBO_SD54.Location = New System.Drawing.Point(2, 262)
        Me.COMBO_SD54.Name = "COMBO_SD54"
        Me.COMBO_SD54.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD54.TabIndex = 1204
        Me.COMBO_SD54.Text = "54"
        '
        'LBL_SD55
        '
        Me.LBL_SD55.AutoSize = True
        Me.LBL_SD55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD55.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD55.Location = New System.Drawing.Point(123, 307)
        Me.LBL_SD55.Name = "LBL_SD55"
        Me.LBL_SD55.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD55.TabIndex = 1205
        Me.LBL_SD55.Text = "LBL SD55"
        Me.LBL_SD55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD55
        '
        Me.COMBO_SD55.FormattingEnabled = True
        Me.COMBO_SD55.Location = New System.Drawing.Point(2, 303)
        Me.COMBO_SD55.Name = "COMBO_SD55"
        Me.COMBO_SD55.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD55.TabIndex = 1206
        Me.COMBO_SD55.Text = "55"
        '
        'LBL_SD56
        '
        Me.LBL_SD56.AutoSize = True
        Me.LBL_SD56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD56.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD56.Location = New System.Drawing.Point(123, 348)
        Me.LBL_SD56.Name = "LBL_SD56"
        Me.LBL_SD56.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD56.TabIndex = 1207
        Me.LBL_SD56.Text = "LBL SD56"
        Me.LBL_SD56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD56
        '
        Me.COMBO_SD56.FormattingEnabled = True
        Me.COMBO_SD56.Location = New System.Drawing.Point(2, 344)
        Me.COMBO_SD56.Name = "COMBO_SD56"
        Me.COMBO_SD56.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD56.TabIndex = 1208
        Me.COMBO_SD56.Text = "56"
        '
        'LBL_SD57
        '
        Me.LBL_SD57.AutoSize = True
        Me.LBL_SD57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD57.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD57.Location = New System.Drawing.Point(123, 389)
        Me.LBL_SD57.Name = "LBL_SD57"
        Me.LBL_SD57.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD57.TabIndex = 1209
        Me.LBL_SD57.Text = "LBL SD57"
        Me.LBL_SD57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD57
        '
        Me.COMBO_SD57.FormattingEnabled = True
        Me.COMBO_SD57.Location = New System.Drawing.Point(2, 385)
        Me.COMBO_SD57.Name = "COMBO_SD57"
        Me.COMBO_SD57.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD57.TabIndex = 1210
        Me.COMBO_SD57.Text = "57"
        '
        'LBL_SD58
        '
        Me.LBL_SD58.AutoSize = True
        Me.LBL_SD58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD58.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD58.Location = New System.Drawing.Point(123, 430)
        Me.LBL_SD58.Name = "LBL_SD58"
        Me.LBL_SD58.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD58.TabIndex = 1211
        Me.LBL_SD58.Text = "LBL SD58"
        Me.LBL_SD58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD58
        '
        Me.COMBO_SD58.FormattingEnabled = True
        Me.COMBO_SD58.Location = New System.Drawing.Point(2, 426)
        Me.COMBO_SD58.Name = "COMBO_SD58"
        Me.COMBO_SD58.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD58.TabIndex = 1212
        Me.COMBO_SD58.Text = "58"
        '
        'LBL_SD59
        '
        Me.LBL_SD59.AutoSize = True
        Me.LBL_SD59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD59.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD59.Location = New System.Drawing.Point(123, 471)
        Me.LBL_SD59.Name = "LBL_SD59"
        Me.LBL_SD59.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD59.TabIndex = 1213
        Me.LBL_SD59.Text = "LBL SD59"
        Me.LBL_SD59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD59
        '
        Me.COMBO_SD59.FormattingEnabled = True
        Me.COMBO_SD59.Location = New System.Drawing.Point(2, 467)
        Me.COMBO_SD59.Name = "COMBO_SD59"
        Me.COMBO_SD59.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD59.TabIndex = 1214
        Me.COMBO_SD59.Text = "59"
        '
        'LBL_SD60
        '
        Me.LBL_SD60.AutoSize = True
        Me.LBL_SD60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD60.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD60.Location = New System.Drawing.Point(586, 20)
        Me.LBL_SD60.Name = "LBL_SD60"
        Me.LBL_SD60.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD60.TabIndex = 1215
        Me.LBL_SD60.Text = "LBL SD60"
        Me.LBL_SD60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD60
        '
        Me.COMBO_SD60.FormattingEnabled = True
        Me.COMBO_SD60.Location = New System.Drawing.Point(465, 16)
        Me.COMBO_SD60.Name = "COMBO_SD60"
        Me.COMBO_SD60.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD60.TabIndex = 1216
        Me.COMBO_SD60.Text = "60"
        '
        'LBL_SD61
        '
        Me.LBL_SD61.AutoSize = True
        Me.LBL_SD61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD61.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD61.Location = New System.Drawing.Point(586, 61)
        Me.LBL_SD61.Name = "LBL_SD61"
        Me.LBL_SD61.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD61.TabIndex = 1217
        Me.LBL_SD61.Text = "LBL SD61"
        Me.LBL_SD61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD61
        '
        Me.COMBO_SD61.FormattingEnabled = True
        Me.COMBO_SD61.Location = New System.Drawing.Point(465, 57)
        Me.COMBO_SD61.Name = "COMBO_SD61"
        Me.COMBO_SD61.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD61.TabIndex = 1218
        Me.COMBO_SD61.Text = "61"
        '
        'LBL_SD62
        '
        Me.LBL_SD62.AutoSize = True
        Me.LBL_SD62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD62.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD62.Location = New System.Drawing.Point(586, 102)
        Me.LBL_SD62.Name = "LBL_SD62"
        Me.LBL_SD62.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD62.TabIndex = 1219
        Me.LBL_SD62.Text = "LBL SD62"
        Me.LBL_SD62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD62
        '
        Me.COMBO_SD62.FormattingEnabled = True
        Me.COMBO_SD62.Location = New System.Drawing.Point(465, 98)
        Me.COMBO_SD62.Name = "COMBO_SD62"
        Me.COMBO_SD62.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD62.TabIndex = 1220
        Me.COMBO_SD62.Text = "62"
        '
        'LBL_SD63
        '
        Me.LBL_SD63.AutoSize = True
        Me.LBL_SD63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD63.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD63.Location = New System.Drawing.Point(586, 143)
        Me.LBL_SD63.Name = "LBL_SD63"
        Me.LBL_SD63.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD63.TabIndex = 1221
        Me.LBL_SD63.Text = "LBL SD63"
        Me.LBL_SD63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD63
        '
        Me.COMBO_SD63.FormattingEnabled = True
        Me.COMBO_SD63.Location = New System.Drawing.Point(465, 139)
        Me.COMBO_SD63.Name = "COMBO_SD63"
        Me.COMBO_SD63.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD63.TabIndex = 1222
        Me.COMBO_SD63.Text = "63"
        '
        'SD4
        '
        Me.SD4.BackColor = System.Drawing.Color.Silver
        Me.SD4.Controls.Add(Me.COMBO_SD119)
        Me.SD4.Controls.Add(Me.LBL_SD119)
        Me.SD4.Controls.Add(Me.BTN_SD119)
        Me.SD4.Controls.Add(Me.COMBO_SD112)
        Me.SD4.Controls.Add(Me.LBL_SD118)
        Me.SD4.Controls.Add(Me.BTN_SD115)
        Me.SD4.Controls.Add(Me.LBL_SD112)
        Me.SD4.Controls.Add(Me.COMBO_SD118)
        Me.SD4.Controls.Add(Me.BTN_SD116)
        Me.SD4.Controls.Add(Me.BTN_SD114)
        Me.SD4.Controls.Add(Me.LBL_SD113)
        Me.SD4.Controls.Add(Me.LBL_SD117)
        Me.SD4.Controls.Add(Me.COMBO_SD117)
        Me.SD4.Controls.Add(Me.BTN_SD113)
        Me.SD4.Controls.Add(Me.LBL_SD116)
        Me.SD4.Controls.Add(Me.BTN_SD117)
        Me.SD4.Controls.Add(Me.COMBO_SD114)
        Me.SD4.Controls.Add(Me.COMBO_SD116)
        Me.SD4.Controls.Add(Me.COMBO_SD113)
        Me.SD4.Controls.Add(Me.BTN_SD112)
        Me.SD4.Controls.Add(Me.LBL_SD115)
        Me.SD4.Controls.Add(Me.COMBO_SD115)
        Me.SD4.Controls.Add(Me.BTN_SD118)
        Me.SD4.Controls.Add(Me.LBL_SD114)
        Me.SD4.Controls.Add(Me.BTN_SD111)
        Me.SD4.Controls.Add(Me.COMBO_SD96)
        Me.SD4.Controls.Add(Me.COMBO_SD98)
        Me.SD4.Controls.Add(Me.BTN_SD110)
        Me.SD4.Controls.Add(Me.LBL_SD106)
        Me.SD4.Controls.Add(Me.COMBO_SD105)
        Me.SD4.Controls.Add(Me.BTN_SD97)
        Me.SD4.Controls.Add(Me.LBL_SD99)
        Me.SD4.Controls.Add(Me.LBL_SD109)
        Me.SD4.Controls.Add(Me.BTN_SD109)
        Me.SD4.Controls.Add(Me.COMBO_SD109)
        Me.SD4.Controls.Add(Me.BTN_SD96)
        Me.SD4.Controls.Add(Me.LBL_SD98)
        Me.SD4.Controls.Add(Me.BTN_SD98)
        Me.SD4.Controls.Add(Me.LBL_SD105)
        Me.SD4.Controls.Add(Me.COMBO_SD108)
        Me.SD4.Controls.Add(Me.LBL_SD110)
        Me.SD4.Controls.Add(Me.BTN_SD108)
        Me.SD4.Controls.Add(Me.LBL_SD96)
        Me.SD4.Controls.Add(Me.COMBO_SD99)
        Me.SD4.Controls.Add(Me.BTN_SD99)
        Me.SD4.Controls.Add(Me.COMBO_SD106)
        Me.SD4.Controls.Add(Me.LBL_SD108)
        Me.SD4.Controls.Add(Me.COMBO_SD110)
        Me.SD4.Controls.Add(Me.COMBO_SD104)
        Me.SD4.Controls.Add(Me.LBL_SD102)
        Me.SD4.Controls.Add(Me.BTN_SD100)
        Me.SD4.Controls.Add(Me.BTN_SD107)
        Me.SD4.Controls.Add(Me.COMBO_SD102)
        Me.SD4.Controls.Add(Me.LBL_SD111)
        Me.SD4.Controls.Add(Me.LBL_SD100)
        Me.SD4.Controls.Add(Me.COMBO_SD107)
        Me.SD4.Controls.Add(Me.BTN_SD101)
        Me.SD4.Controls.Add(Me.LBL_SD97)
        Me.SD4.Controls.Add(Me.COMBO_SD101)
        Me.SD4.Controls.Add(Me.COMBO_SD111)
        Me.SD4.Controls.Add(Me.BTN_SD106)
        Me.SD4.Controls.Add(Me.LBL_SD103)
        Me.SD4.Controls.Add(Me.BTN_SD102)
        Me.SD4.Controls.Add(Me.LBL_SD104)
        Me.SD4.Controls.Add(Me.COMBO_SD97)
        Me.SD4.Controls.Add(Me.LBL_SD101)
        Me.SD4.Controls.Add(Me.LBL_SD107)
        Me.SD4.Controls.Add(Me.COMBO_SD100)
        Me.SD4.Controls.Add(Me.BTN_SD104)
        Me.SD4.Controls.Add(Me.BTN_SD103)
        Me.SD4.Controls.Add(Me.BTN_SD105)
        Me.SD4.Controls.Add(Me.COMBO_SD103)
        Me.SD4.Location = New System.Drawing.Point(4, 25)
        Me.SD4.Name = "SD4"
        Me.SD4.Size = New System.Drawing.Size(986, 512)
        Me.SD4.TabIndex = 5
        Me.SD4.Text = "SD4"
        '
        'COMBO_SD119
        '
        Me.COMBO_SD119.FormattingEnabled = True
        Me.COMBO_SD119.Location = New System.Drawing.Point(471, 465)
        Me.COMBO_SD119.Name = "COMBO_SD119"
        Me.COMBO_SD119.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD119.TabIndex = 1421
        Me.COMBO_SD119.Text = "119"
        '
        'LBL_SD119
        '
        Me.LBL_SD119.AutoSize = True
        Me.LBL_SD119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD119.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD119.Location = New System.Drawing.Point(592, 469)
        Me.LBL_SD119.Name = "LBL_SD119"
        Me.LBL_SD119.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD119.TabIndex = 1420
        Me.LBL_SD119.Text = "LBL SD119"
        Me.LBL_SD119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD119
        '
        Me.BTN_SD119.BackColor = System.Drawing.Color.Red
        Me.BTN_SD119.ForeColor = System.Drawing.Color.White
        Me.BTN_SD119.Location = New System.Drawing.Point(527, 462)
        Me.BTN_SD119.Name = "BTN_SD119"
        Me.BTN_SD119.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD119.TabIndex = 1422
        Me.BTN_SD119.Text = "119"
        Me.BTN_SD119.UseVisualStyleBackColor = False
        '
        'COMBO_SD112
        '
        Me.COMBO_SD112.FormattingEnabled = True
        Me.COMBO_SD112.Location = New System.Drawing.Point(471, 178)
        Me.COMBO_SD112.Name = "COMBO_SD112"
        Me.COMBO_SD112.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD112.TabIndex = 1400
        Me.COMBO_SD112.Text = "112"
        '
        'LBL_SD118
        '
        Me.LBL_SD118.AutoSize = True
        Me.LBL_SD118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD118.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD118.Location = New System.Drawing.Point(592, 428)
        Me.LBL_SD118.Name = "LBL_SD118"
        Me.LBL_SD118.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD118.TabIndex = 1405
        Me.LBL_SD118.Text = "LBL SD118"
        Me.LBL_SD118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD115
        '
        Me.BTN_SD115.BackColor = System.Drawing.Color.Red
        Me.BTN_SD115.ForeColor = System.Drawing.Color.White
        Me.BTN_SD115.Location = New System.Drawing.Point(527, 298)
        Me.BTN_SD115.Name = "BTN_SD115"
        Me.BTN_SD115.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD115.TabIndex = 1416
        Me.BTN_SD115.Text = "115"
        Me.BTN_SD115.UseVisualStyleBackColor = False
        '
        'LBL_SD112
        '
        Me.LBL_SD112.AutoSize = True
        Me.LBL_SD112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD112.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD112.Location = New System.Drawing.Point(592, 182)
        Me.LBL_SD112.Name = "LBL_SD112"
        Me.LBL_SD112.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD112.TabIndex = 1399
        Me.LBL_SD112.Text = "LBL SD112"
        Me.LBL_SD112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD118
        '
        Me.COMBO_SD118.FormattingEnabled = True
        Me.COMBO_SD118.Location = New System.Drawing.Point(471, 424)
        Me.COMBO_SD118.Name = "COMBO_SD118"
        Me.COMBO_SD118.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD118.TabIndex = 1406
        Me.COMBO_SD118.Text = "118"
        '
        'BTN_SD116
        '
        Me.BTN_SD116.BackColor = System.Drawing.Color.Red
        Me.BTN_SD116.ForeColor = System.Drawing.Color.White
        Me.BTN_SD116.Location = New System.Drawing.Point(527, 339)
        Me.BTN_SD116.Name = "BTN_SD116"
        Me.BTN_SD116.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD116.TabIndex = 1417
        Me.BTN_SD116.Text = "116"
        Me.BTN_SD116.UseVisualStyleBackColor = False
        '
        'BTN_SD114
        '
        Me.BTN_SD114.BackColor = System.Drawing.Color.Red
        Me.BTN_SD114.ForeColor = System.Drawing.Color.White
        Me.BTN_SD114.Location = New System.Drawing.Point(527, 257)
        Me.BTN_SD114.Name = "BTN_SD114"
        Me.BTN_SD114.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD114.TabIndex = 1415
        Me.BTN_SD114.Text = "114"
        Me.BTN_SD114.UseVisualStyleBackColor = False
        '
        'LBL_SD113
        '
        Me.LBL_SD113.AutoSize = True
        Me.LBL_SD113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD113.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD113.Location = New System.Drawing.Point(592, 223)
        Me.LBL_SD113.Name = "LBL_SD113"
        Me.LBL_SD113.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD113.TabIndex = 1401
        Me.LBL_SD113.Text = "LBL SD113"
        Me.LBL_SD113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD117
        '
        Me.LBL_SD117.AutoSize = True
        Me.LBL_SD117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD117.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD117.Location = New System.Drawing.Point(592, 387)
        Me.LBL_SD117.Name = "LBL_SD117"
        Me.LBL_SD117.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD117.TabIndex = 1407
        Me.LBL_SD117.Text = "LBL SD117"
        Me.LBL_SD117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD117
        '
        Me.COMBO_SD117.FormattingEnabled = True
        Me.COMBO_SD117.Location = New System.Drawing.Point(471, 383)
        Me.COMBO_SD117.Name = "COMBO_SD117"
        Me.COMBO_SD117.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD117.TabIndex = 1408
        Me.COMBO_SD117.Text = "117"
        '
        'BTN_SD113
        '
        Me.BTN_SD113.BackColor = System.Drawing.Color.Lime
        Me.BTN_SD113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SD113.ForeColor = System.Drawing.Color.Black
        Me.BTN_SD113.Location = New System.Drawing.Point(527, 216)
        Me.BTN_SD113.Name = "BTN_SD113"
        Me.BTN_SD113.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD113.TabIndex = 1414
        Me.BTN_SD113.Text = "113"
        Me.BTN_SD113.UseVisualStyleBackColor = False
        '
        'LBL_SD116
        '
        Me.LBL_SD116.AutoSize = True
        Me.LBL_SD116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD116.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD116.Location = New System.Drawing.Point(592, 346)
        Me.LBL_SD116.Name = "LBL_SD116"
        Me.LBL_SD116.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD116.TabIndex = 1409
        Me.LBL_SD116.Text = "LBL SD116"
        Me.LBL_SD116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD117
        '
        Me.BTN_SD117.BackColor = System.Drawing.Color.Red
        Me.BTN_SD117.ForeColor = System.Drawing.Color.White
        Me.BTN_SD117.Location = New System.Drawing.Point(527, 380)
        Me.BTN_SD117.Name = "BTN_SD117"
        Me.BTN_SD117.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD117.TabIndex = 1418
        Me.BTN_SD117.Text = "117"
        Me.BTN_SD117.UseVisualStyleBackColor = False
        '
        'COMBO_SD114
        '
        Me.COMBO_SD114.FormattingEnabled = True
        Me.COMBO_SD114.Location = New System.Drawing.Point(471, 260)
        Me.COMBO_SD114.Name = "COMBO_SD114"
        Me.COMBO_SD114.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD114.TabIndex = 1404
        Me.COMBO_SD114.Text = "114"
        '
        'COMBO_SD116
        '
        Me.COMBO_SD116.FormattingEnabled = True
        Me.COMBO_SD116.Location = New System.Drawing.Point(471, 342)
        Me.COMBO_SD116.Name = "COMBO_SD116"
        Me.COMBO_SD116.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD116.TabIndex = 1410
        Me.COMBO_SD116.Text = "116"
        '
        'COMBO_SD113
        '
        Me.COMBO_SD113.FormattingEnabled = True
        Me.COMBO_SD113.Location = New System.Drawing.Point(471, 219)
        Me.COMBO_SD113.Name = "COMBO_SD113"
        Me.COMBO_SD113.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD113.TabIndex = 1402
        Me.COMBO_SD113.Text = "113"
        '
        'BTN_SD112
        '
        Me.BTN_SD112.BackColor = System.Drawing.Color.Red
        Me.BTN_SD112.ForeColor = System.Drawing.Color.White
        Me.BTN_SD112.Location = New System.Drawing.Point(527, 175)
        Me.BTN_SD112.Name = "BTN_SD112"
        Me.BTN_SD112.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD112.TabIndex = 1413
        Me.BTN_SD112.Text = "112"
        Me.BTN_SD112.UseVisualStyleBackColor = False
        '
        'LBL_SD115
        '
        Me.LBL_SD115.AutoSize = True
        Me.LBL_SD115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD115.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD115.Location = New System.Drawing.Point(592, 305)
        Me.LBL_SD115.Name = "LBL_SD115"
        Me.LBL_SD115.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD115.TabIndex = 1411
        Me.LBL_SD115.Text = "LBL SD115"
        Me.LBL_SD115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD115
        '
        Me.COMBO_SD115.FormattingEnabled = True
        Me.COMBO_SD115.Location = New System.Drawing.Point(471, 301)
        Me.COMBO_SD115.Name = "COMBO_SD115"
        Me.COMBO_SD115.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD115.TabIndex = 1412
        Me.COMBO_SD115.Text = "115"
        '
        'BTN_SD118
        '
        Me.BTN_SD118.BackColor = System.Drawing.Color.Red
        Me.BTN_SD118.ForeColor = System.Drawing.Color.White
        Me.BTN_SD118.Location = New System.Drawing.Point(527, 421)
        Me.BTN_SD118.Name = "BTN_SD118"
        Me.BTN_SD118.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD118.TabIndex = 1419
        Me.BTN_SD118.Text = "118"
        Me.BTN_SD118.UseVisualStyleBackColor = False
        '
        'LBL_SD114
        '
        Me.LBL_SD114.AutoSize = True
        Me.LBL_SD114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD114.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD114.Location = New System.Drawing.Point(592, 264)
        Me.LBL_SD114.Name = "LBL_SD114"
        Me.LBL_SD114.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD114.TabIndex = 1403
        Me.LBL_SD114.Text = "LBL SD114"
        Me.LBL_SD114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SD5
        '
        Me.SD5.BackColor = System.Drawing.Color.Silver
        Me.SD5.Controls.Add(Me.BTN_SD127)
        Me.SD5.Controls.Add(Me.BTN_SD143)
        Me.SD5.Controls.Add(Me.LBL_SD124)
        Me.SD5.Controls.Add(Me.BTN_SD126)
        Me.SD5.Controls.Add(Me.COMBO_SD124)
        Me.SD5.Controls.Add(Me.COMBO_SD125)
        Me.SD5.Controls.Add(Me.COMBO_SD134)
        Me.SD5.Controls.Add(Me.BTN_SD125)
        Me.SD5.Controls.Add(Me.LBL_SD133)
        Me.SD5.Controls.Add(Me.LBL_SD123)
        Me.SD5.Controls.Add(Me.LBL_SD134)
        Me.SD5.Controls.Add(Me.COMBO_SD133)
        Me.SD5.Controls.Add(Me.BTN_SD142)
        Me.SD5.Controls.Add(Me.COMBO_SD135)
        Me.SD5.Controls.Add(Me.LBL_SD125)
        Me.SD5.Controls.Add(Me.LBL_SD129)
        Me.SD5.Controls.Add(Me.LBL_SD135)
        Me.SD5.Controls.Add(Me.BTN_SD124)
        Me.SD5.Controls.Add(Me.COMBO_SD129)
        Me.SD5.Controls.Add(Me.COMBO_SD123)
        Me.SD5.Controls.Add(Me.COMBO_SD136)
        Me.SD5.Controls.Add(Me.COMBO_SD126)
        Me.SD5.Controls.Add(Me.LBL_SD128)
        Me.SD5.Controls.Add(Me.LBL_SD136)
        Me.SD5.Controls.Add(Me.BTN_SD123)
        Me.SD5.Controls.Add(Me.BTN_SD128)
        Me.SD5.Controls.Add(Me.LBL_SD122)
        Me.SD5.Controls.Add(Me.COMBO_ED137)
        Me.SD5.Controls.Add(Me.BTN_SD141)
        Me.SD5.Controls.Add(Me.LBL_SD132)
        Me.SD5.Controls.Add(Me.LBL_SD137)
        Me.SD5.Controls.Add(Me.LBL_SD126)
        Me.SD5.Controls.Add(Me.BTN_SD129)
        Me.SD5.Controls.Add(Me.BTN_SD122)
        Me.SD5.Controls.Add(Me.COMBO_SD138)
        Me.SD5.Controls.Add(Me.COMBO_SD132)
        Me.SD5.Controls.Add(Me.COMBO_SD122)
        Me.SD5.Controls.Add(Me.LBL_SD138)
        Me.SD5.Controls.Add(Me.COMBO_SD127)
        Me.SD5.Controls.Add(Me.BTN_SD130)
        Me.SD5.Controls.Add(Me.BTN_SD121)
        Me.SD5.Controls.Add(Me.COMBO_SD139)
        Me.SD5.Controls.Add(Me.LBL_SD131)
        Me.SD5.Controls.Add(Me.LBL_SD121)
        Me.SD5.Controls.Add(Me.LBL_SD139)
        Me.SD5.Controls.Add(Me.BTN_SD137)
        Me.SD5.Controls.Add(Me.BTN_SD131)
        Me.SD5.Controls.Add(Me.BTN_SD140)
        Me.SD5.Controls.Add(Me.COMBO_SD140)
        Me.SD5.Controls.Add(Me.LBL_SD127)
        Me.SD5.Controls.Add(Me.COMBO_SD131)
        Me.SD5.Controls.Add(Me.LBL_SD140)
        Me.SD5.Controls.Add(Me.BTN_SD120)
        Me.SD5.Controls.Add(Me.BTN_SD138)
        Me.SD5.Controls.Add(Me.BTN_SD132)
        Me.SD5.Controls.Add(Me.COMBO_SD141)
        Me.SD5.Controls.Add(Me.COMBO_SD121)
        Me.SD5.Controls.Add(Me.LBL_SD130)
        Me.SD5.Controls.Add(Me.BTN_SD136)
        Me.SD5.Controls.Add(Me.LBL_SD141)
        Me.SD5.Controls.Add(Me.BTN_SD133)
        Me.SD5.Controls.Add(Me.COMBO_SD142)
        Me.SD5.Controls.Add(Me.COMBO_SD130)
        Me.SD5.Controls.Add(Me.COMBO_SD120)
        Me.SD5.Controls.Add(Me.LBL_SD120)
        Me.SD5.Controls.Add(Me.LBL_SD142)
        Me.SD5.Controls.Add(Me.BTN_SD135)
        Me.SD5.Controls.Add(Me.BTN_SD134)
        Me.SD5.Controls.Add(Me.BTN_SD139)
        Me.SD5.Controls.Add(Me.LBL_SD143)
        Me.SD5.Controls.Add(Me.COMBO_SD143)
        Me.SD5.Controls.Add(Me.COMBO_SD128)
        Me.SD5.Location = New System.Drawing.Point(4, 25)
        Me.SD5.Name = "SD5"
        Me.SD5.Size = New System.Drawing.Size(986, 512)
        Me.SD5.TabIndex = 6
        Me.SD5.Text = "SD5"
        '
        'SD8
        '
        Me.SD8.BackColor = System.Drawing.Color.Silver
        Me.SD8.Controls.Add(Me.LBL_SD_RESERVA)
        Me.SD8.Controls.Add(Me.BTN_SD_RESERVA)
        Me.SD8.Controls.Add(Me.COMBO_SD_RESERVA)
        Me.SD8.Controls.Add(Me.BTN_SD199)
        Me.SD8.Controls.Add(Me.BTN_SD198)
        Me.SD8.Controls.Add(Me.BTN_SD197)
        Me.SD8.Controls.Add(Me.BTN_SD196)
        Me.SD8.Controls.Add(Me.BTN_SD195)
        Me.SD8.Controls.Add(Me.BTN_SD194)
        Me.SD8.Controls.Add(Me.BTN_SD193)
        Me.SD8.Controls.Add(Me.BTN_SD192)
        Me.SD8.Controls.Add(Me.LBL_SD192)
        Me.SD8.Controls.Add(Me.COMBO_SD192)
        Me.SD8.Controls.Add(Me.LBL_SD199)
        Me.SD8.Controls.Add(Me.COMBO_SD199)
        Me.SD8.Controls.Add(Me.LBL_SD198)
        Me.SD8.Controls.Add(Me.COMBO_SD198)
        Me.SD8.Controls.Add(Me.LBL_SD197)
        Me.SD8.Controls.Add(Me.COMBO_SD197)
        Me.SD8.Controls.Add(Me.LBL_SD193)
        Me.SD8.Controls.Add(Me.COMBO_SD193)
        Me.SD8.Controls.Add(Me.LBL_SD196)
        Me.SD8.Controls.Add(Me.COMBO_SD196)
        Me.SD8.Controls.Add(Me.LBL_SD195)
        Me.SD8.Controls.Add(Me.COMBO_SD195)
        Me.SD8.Controls.Add(Me.LBL_SD194)
        Me.SD8.Controls.Add(Me.COMBO_SD194)
        Me.SD8.Location = New System.Drawing.Point(4, 25)
        Me.SD8.Name = "SD8"
        Me.SD8.Size = New System.Drawing.Size(986, 512)
        Me.SD8.TabIndex = 8
        Me.SD8.Text = "SD8"
        '
        'LBL_SD_RESERVA
        '
        Me.LBL_SD_RESERVA.AutoSize = True
        Me.LBL_SD_RESERVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD_RESERVA.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD_RESERVA.Location = New System.Drawing.Point(124, 349)
        Me.LBL_SD_RESERVA.Name = "LBL_SD_RESERVA"
        Me.LBL_SD_RESERVA.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD_RESERVA.TabIndex = 1413
        Me.LBL_SD_RESERVA.Text = "LBL SD200"
        Me.LBL_SD_RESERVA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD_RESERVA
        '
        Me.BTN_SD_RESERVA.BackColor = System.Drawing.Color.Red
        Me.BTN_SD_RESERVA.ForeColor = System.Drawing.Color.White
        Me.BTN_SD_RESERVA.Location = New System.Drawing.Point(59, 342)
        Me.BTN_SD_RESERVA.Name = "BTN_SD_RESERVA"
        Me.BTN_SD_RESERVA.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD_RESERVA.TabIndex = 1412
        Me.BTN_SD_RESERVA.Text = "200"
        Me.BTN_SD_RESERVA.UseVisualStyleBackColor = False
        '
        'COMBO_SD_RESERVA
        '
        Me.COMBO_SD_RESERVA.FormattingEnabled = True
        Me.COMBO_SD_RESERVA.Location = New System.Drawing.Point(3, 345)
        Me.COMBO_SD_RESERVA.Name = "COMBO_SD_RESERVA"
        Me.COMBO_SD_RESERVA.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD_RESERVA.TabIndex = 1411
        Me.COMBO_SD_RESERVA.Text = "200"
        '
        'BTN_SD199
        '
        Me.BTN_SD199.BackColor = System.Drawing.Color.Red
        Me.BTN_SD199.ForeColor = System.Drawing.Color.White
        Me.BTN_SD199.Location = New System.Drawing.Point(59, 301)
        Me.BTN_SD199.Name = "BTN_SD199"
        Me.BTN_SD199.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD199.TabIndex = 1410
        Me.BTN_SD199.Text = "199"
        Me.BTN_SD199.UseVisualStyleBackColor = False
        '
        'BTN_SD198
        '
        Me.BTN_SD198.BackColor = System.Drawing.Color.Red
        Me.BTN_SD198.ForeColor = System.Drawing.Color.White
        Me.BTN_SD198.Location = New System.Drawing.Point(59, 260)
        Me.BTN_SD198.Name = "BTN_SD198"
        Me.BTN_SD198.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD198.TabIndex = 1409
        Me.BTN_SD198.Text = "198"
        Me.BTN_SD198.UseVisualStyleBackColor = False
        '
        'BTN_SD197
        '
        Me.BTN_SD197.BackColor = System.Drawing.Color.Red
        Me.BTN_SD197.ForeColor = System.Drawing.Color.White
        Me.BTN_SD197.Location = New System.Drawing.Point(59, 219)
        Me.BTN_SD197.Name = "BTN_SD197"
        Me.BTN_SD197.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD197.TabIndex = 1408
        Me.BTN_SD197.Text = "197"
        Me.BTN_SD197.UseVisualStyleBackColor = False
        '
        'BTN_SD196
        '
        Me.BTN_SD196.BackColor = System.Drawing.Color.Red
        Me.BTN_SD196.ForeColor = System.Drawing.Color.White
        Me.BTN_SD196.Location = New System.Drawing.Point(59, 178)
        Me.BTN_SD196.Name = "BTN_SD196"
        Me.BTN_SD196.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD196.TabIndex = 1407
        Me.BTN_SD196.Text = "196"
        Me.BTN_SD196.UseVisualStyleBackColor = False
        '
        'BTN_SD195
        '
        Me.BTN_SD195.BackColor = System.Drawing.Color.Red
        Me.BTN_SD195.ForeColor = System.Drawing.Color.White
        Me.BTN_SD195.Location = New System.Drawing.Point(59, 137)
        Me.BTN_SD195.Name = "BTN_SD195"
        Me.BTN_SD195.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD195.TabIndex = 1406
        Me.BTN_SD195.Text = "195"
        Me.BTN_SD195.UseVisualStyleBackColor = False
        '
    End Sub

End Class

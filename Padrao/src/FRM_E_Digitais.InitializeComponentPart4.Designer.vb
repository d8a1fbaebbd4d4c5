Partial Class FRM_E_Digitais
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.LBL_ED128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED136
        '
        Me.LBL_ED136.AutoSize = True
        Me.LBL_ED136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED136.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED136.Location = New System.Drawing.Point(576, 179)
        Me.LBL_ED136.Name = "LBL_ED136"
        Me.LBL_ED136.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED136.TabIndex = 1281
        Me.LBL_ED136.Text = "LBL ED136"
        Me.LBL_ED136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED129
        '
        Me.COMBO_ED129.FormattingEnabled = True
        Me.COMBO_ED129.Location = New System.Drawing.Point(3, 385)
        Me.COMBO_ED129.Name = "COMBO_ED129"
        Me.COMBO_ED129.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED129.TabIndex = 1230
        Me.COMBO_ED129.Text = "129"
        '
        'COMBO_ED136
        '
        Me.COMBO_ED136.FormattingEnabled = True
        Me.COMBO_ED136.Location = New System.Drawing.Point(500, 175)
        Me.COMBO_ED136.Name = "COMBO_ED136"
        Me.COMBO_ED136.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED136.TabIndex = 1282
        Me.COMBO_ED136.Text = "136"
        '
        'LBL_ED129
        '
        Me.LBL_ED129.AutoSize = True
        Me.LBL_ED129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED129.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED129.Location = New System.Drawing.Point(79, 389)
        Me.LBL_ED129.Name = "LBL_ED129"
        Me.LBL_ED129.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED129.TabIndex = 1229
        Me.LBL_ED129.Text = "LBL ED129"
        Me.LBL_ED129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED134
        '
        Me.COMBO_ED134.FormattingEnabled = True
        Me.COMBO_ED134.Location = New System.Drawing.Point(500, 91)
        Me.COMBO_ED134.Name = "COMBO_ED134"
        Me.COMBO_ED134.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED134.TabIndex = 1286
        Me.COMBO_ED134.Text = "134"
        '
        'LBL_ED135
        '
        Me.LBL_ED135.AutoSize = True
        Me.LBL_ED135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED135.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED135.Location = New System.Drawing.Point(576, 137)
        Me.LBL_ED135.Name = "LBL_ED135"
        Me.LBL_ED135.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED135.TabIndex = 1283
        Me.LBL_ED135.Text = "LBL ED135"
        Me.LBL_ED135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED134
        '
        Me.LBL_ED134.AutoSize = True
        Me.LBL_ED134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED134.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED134.Location = New System.Drawing.Point(576, 95)
        Me.LBL_ED134.Name = "LBL_ED134"
        Me.LBL_ED134.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED134.TabIndex = 1285
        Me.LBL_ED134.Text = "LBL ED134"
        Me.LBL_ED134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED133
        '
        Me.COMBO_ED133.FormattingEnabled = True
        Me.COMBO_ED133.Location = New System.Drawing.Point(500, 49)
        Me.COMBO_ED133.Name = "COMBO_ED133"
        Me.COMBO_ED133.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED133.TabIndex = 1288
        Me.COMBO_ED133.Text = "133"
        '
        'LBL_ED133
        '
        Me.LBL_ED133.AutoSize = True
        Me.LBL_ED133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED133.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED133.Location = New System.Drawing.Point(576, 53)
        Me.LBL_ED133.Name = "LBL_ED133"
        Me.LBL_ED133.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED133.TabIndex = 1287
        Me.LBL_ED133.Text = "LBL ED133"
        Me.LBL_ED133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED135
        '
        Me.COMBO_ED135.FormattingEnabled = True
        Me.COMBO_ED135.Location = New System.Drawing.Point(500, 133)
        Me.COMBO_ED135.Name = "COMBO_ED135"
        Me.COMBO_ED135.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED135.TabIndex = 1284
        Me.COMBO_ED135.Text = "135"
        '
        'ED6
        '
        Me.ED6.BackColor = System.Drawing.Color.Silver
        Me.ED6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ED6.Controls.Add(Me.LBL_ED144)
        Me.ED6.Controls.Add(Me.COMBO_ED144)
        Me.ED6.Controls.Add(Me.COMBO_ED145)
        Me.ED6.Controls.Add(Me.LBL_ED145)
        Me.ED6.Controls.Add(Me.LBL_ED146)
        Me.ED6.Controls.Add(Me.COMBO_ED146)
        Me.ED6.Controls.Add(Me.LBL_ED147)
        Me.ED6.Controls.Add(Me.COMBO_ED147)
        Me.ED6.Controls.Add(Me.LBL_ED148)
        Me.ED6.Controls.Add(Me.COMBO_ED148)
        Me.ED6.Controls.Add(Me.LBL_ED149)
        Me.ED6.Controls.Add(Me.COMBO_ED149)
        Me.ED6.Controls.Add(Me.LBL_ED150)
        Me.ED6.Controls.Add(Me.COMBO_ED150)
        Me.ED6.Controls.Add(Me.LBL_ED151)
        Me.ED6.Controls.Add(Me.COMBO_ED151)
        Me.ED6.Controls.Add(Me.LBL_ED152)
        Me.ED6.Controls.Add(Me.COMBO_ED152)
        Me.ED6.Controls.Add(Me.LBL_ED153)
        Me.ED6.Controls.Add(Me.COMBO_ED153)
        Me.ED6.Controls.Add(Me.LBL_ED154)
        Me.ED6.Controls.Add(Me.COMBO_ED154)
        Me.ED6.Controls.Add(Me.LBL_ED155)
        Me.ED6.Controls.Add(Me.COMBO_ED155)
        Me.ED6.Controls.Add(Me.LBL_ED156)
        Me.ED6.Controls.Add(Me.COMBO_ED156)
        Me.ED6.Controls.Add(Me.LBL_ED157)
        Me.ED6.Controls.Add(Me.COMBO_ED157)
        Me.ED6.Controls.Add(Me.LBL_ED158)
        Me.ED6.Controls.Add(Me.COMBO_ED158)
        Me.ED6.Controls.Add(Me.LBL_ED159)
        Me.ED6.Controls.Add(Me.COMBO_ED159)
        Me.ED6.Controls.Add(Me.COMBO_ED160)
        Me.ED6.Controls.Add(Me.COMBO_ED163)
        Me.ED6.Controls.Add(Me.LBL_ED163)
        Me.ED6.Controls.Add(Me.COMBO_ED164)
        Me.ED6.Controls.Add(Me.LBL_ED164)
        Me.ED6.Controls.Add(Me.COMBO_ED165)
        Me.ED6.Controls.Add(Me.LBL_ED165)
        Me.ED6.Controls.Add(Me.COMBO_ED166)
        Me.ED6.Controls.Add(Me.LBL_ED166)
        Me.ED6.Controls.Add(Me.COMBO_ED167)
        Me.ED6.Controls.Add(Me.LBL_ED167)
        Me.ED6.Controls.Add(Me.LBL_ED160)
        Me.ED6.Controls.Add(Me.LBL_ED162)
        Me.ED6.Controls.Add(Me.COMBO_ED162)
        Me.ED6.Controls.Add(Me.LBL_ED161)
        Me.ED6.Controls.Add(Me.COMBO_ED161)
        Me.ED6.Location = New System.Drawing.Point(4, 25)
        Me.ED6.Name = "ED6"
        Me.ED6.Size = New System.Drawing.Size(986, 512)
        Me.ED6.TabIndex = 4
        Me.ED6.Text = "ED6"
        '
        'LBL_ED144
        '
        Me.LBL_ED144.AutoSize = True
        Me.LBL_ED144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED144.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED144.Location = New System.Drawing.Point(79, 15)
        Me.LBL_ED144.Name = "LBL_ED144"
        Me.LBL_ED144.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED144.TabIndex = 1319
        Me.LBL_ED144.Text = "LBL ED144"
        Me.LBL_ED144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED144
        '
        Me.COMBO_ED144.FormattingEnabled = True
        Me.COMBO_ED144.Location = New System.Drawing.Point(3, 11)
        Me.COMBO_ED144.Name = "COMBO_ED144"
        Me.COMBO_ED144.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED144.TabIndex = 1320
        Me.COMBO_ED144.Text = "144"
        '
        'COMBO_ED145
        '
        Me.COMBO_ED145.FormattingEnabled = True
        Me.COMBO_ED145.Location = New System.Drawing.Point(3, 52)
        Me.COMBO_ED145.Name = "COMBO_ED145"
        Me.COMBO_ED145.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED145.TabIndex = 1314
        Me.COMBO_ED145.Text = "145"
        '
        'LBL_ED145
        '
        Me.LBL_ED145.AutoSize = True
        Me.LBL_ED145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED145.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED145.Location = New System.Drawing.Point(79, 56)
        Me.LBL_ED145.Name = "LBL_ED145"
        Me.LBL_ED145.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED145.TabIndex = 1313
        Me.LBL_ED145.Text = "LBL ED145"
        Me.LBL_ED145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED146
        '
        Me.LBL_ED146.AutoSize = True
        Me.LBL_ED146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED146.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED146.Location = New System.Drawing.Point(79, 97)
        Me.LBL_ED146.Name = "LBL_ED146"
        Me.LBL_ED146.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED146.TabIndex = 1315
        Me.LBL_ED146.Text = "LBL ED146"
        Me.LBL_ED146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED146
        '
        Me.COMBO_ED146.FormattingEnabled = True
        Me.COMBO_ED146.Location = New System.Drawing.Point(3, 93)
        Me.COMBO_ED146.Name = "COMBO_ED146"
        Me.COMBO_ED146.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED146.TabIndex = 1316
        Me.COMBO_ED146.Text = "146"
        '
        'LBL_ED147
        '
        Me.LBL_ED147.AutoSize = True
        Me.LBL_ED147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED147.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED147.Location = New System.Drawing.Point(79, 138)
        Me.LBL_ED147.Name = "LBL_ED147"
        Me.LBL_ED147.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED147.TabIndex = 1317
        Me.LBL_ED147.Text = "LBL ED147"
        Me.LBL_ED147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED147
        '
        Me.COMBO_ED147.FormattingEnabled = True
        Me.COMBO_ED147.Location = New System.Drawing.Point(3, 134)
        Me.COMBO_ED147.Name = "COMBO_ED147"
        Me.COMBO_ED147.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED147.TabIndex = 1318
        Me.COMBO_ED147.Text = "147"
        '
        'LBL_ED148
        '
        Me.LBL_ED148.AutoSize = True
        Me.LBL_ED148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED148.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED148.Location = New System.Drawing.Point(79, 179)
        Me.LBL_ED148.Name = "LBL_ED148"
        Me.LBL_ED148.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED148.TabIndex = 1289
        Me.LBL_ED148.Text = "LBL ED148"
        Me.LBL_ED148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED148
        '
        Me.COMBO_ED148.FormattingEnabled = True
        Me.COMBO_ED148.Location = New System.Drawing.Point(3, 175)
        Me.COMBO_ED148.Name = "COMBO_ED148"
        Me.COMBO_ED148.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED148.TabIndex = 1290
        Me.COMBO_ED148.Text = "148"
        '
        'LBL_ED149
        '
        Me.LBL_ED149.AutoSize = True
        Me.LBL_ED149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED149.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED149.Location = New System.Drawing.Point(79, 220)
        Me.LBL_ED149.Name = "LBL_ED149"
        Me.LBL_ED149.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED149.TabIndex = 1291
        Me.LBL_ED149.Text = "LBL ED149"
        Me.LBL_ED149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED149
        '
        Me.COMBO_ED149.FormattingEnabled = True
        Me.COMBO_ED149.Location = New System.Drawing.Point(3, 216)
        Me.COMBO_ED149.Name = "COMBO_ED149"
        Me.COMBO_ED149.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED149.TabIndex = 1292
        Me.COMBO_ED149.Text = "149"
        '
        'LBL_ED150
        '
        Me.LBL_ED150.AutoSize = True
        Me.LBL_ED150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED150.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED150.Location = New System.Drawing.Point(79, 261)
        Me.LBL_ED150.Name = "LBL_ED150"
        Me.LBL_ED150.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED150.TabIndex = 1293
        Me.LBL_ED150.Text = "LBL ED150"
        Me.LBL_ED150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED150
        '
        Me.COMBO_ED150.FormattingEnabled = True
        Me.COMBO_ED150.Location = New System.Drawing.Point(3, 257)
        Me.COMBO_ED150.Name = "COMBO_ED150"
        Me.COMBO_ED150.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED150.TabIndex = 1294
        Me.COMBO_ED150.Text = "150"
        '
        'LBL_ED151
        '
        Me.LBL_ED151.AutoSize = True
        Me.LBL_ED151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED151.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED151.Location = New System.Drawing.Point(79, 302)
        Me.LBL_ED151.Name = "LBL_ED151"
        Me.LBL_ED151.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED151.TabIndex = 1295
        Me.LBL_ED151.Text = "LBL ED151"
        Me.LBL_ED151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED151
        '
        Me.COMBO_ED151.FormattingEnabled = True
        Me.COMBO_ED151.Location = New System.Drawing.Point(3, 298)
        Me.COMBO_ED151.Name = "COMBO_ED151"
        Me.COMBO_ED151.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED151.TabIndex = 1296
        Me.COMBO_ED151.Text = "151"
        '
        'LBL_ED152
        '
        Me.LBL_ED152.AutoSize = True
        Me.LBL_ED152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED152.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED152.Location = New System.Drawing.Point(79, 343)
        Me.LBL_ED152.Name = "LBL_ED152"
        Me.LBL_ED152.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED152.TabIndex = 1297
        Me.LBL_ED152.Text = "LBL ED152"
        Me.LBL_ED152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED152
        '
        Me.COMBO_ED152.FormattingEnabled = True
        Me.COMBO_ED152.Location = New System.Drawing.Point(3, 339)
        Me.COMBO_ED152.Name = "COMBO_ED152"
        Me.COMBO_ED152.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED152.TabIndex = 1298
        Me.COMBO_ED152.Text = "152"
        '
        'LBL_ED153
        '
        Me.LBL_ED153.AutoSize = True
        Me.LBL_ED153.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED153.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED153.Location = New System.Drawing.Point(79, 384)
        Me.LBL_ED153.Name = "LBL_ED153"
        Me.LBL_ED153.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED153.TabIndex = 1299
        Me.LBL_ED153.Text = "LBL ED153"
        Me.LBL_ED153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED153
        '
        Me.COMBO_ED153.FormattingEnabled = True
        Me.COMBO_ED153.Location = New System.Drawing.Point(3, 380)
        Me.COMBO_ED153.Name = "COMBO_ED153"
        Me.COMBO_ED153.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED153.TabIndex = 1300
        Me.COMBO_ED153.Text = "153"
        '
        'LBL_ED154
        '
        Me.LBL_ED154.AutoSize = True
        Me.LBL_ED154.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED154.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED154.Location = New System.Drawing.Point(79, 425)
        Me.LBL_ED154.Name = "LBL_ED154"
        Me.LBL_ED154.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED154.TabIndex = 1301
        Me.LBL_ED154.Text = "LBL ED154"
        Me.LBL_ED154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED154
        '
        Me.COMBO_ED154.FormattingEnabled = True
        Me.COMBO_ED154.Location = New System.Drawing.Point(3, 421)
        Me.COMBO_ED154.Name = "COMBO_ED154"
        Me.COMBO_ED154.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED154.TabIndex = 1302
        Me.COMBO_ED154.Text = "154"
        '
        'LBL_ED155
        '
        Me.LBL_ED155.AutoSize = True
        Me.LBL_ED155.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED155.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED155.Location = New System.Drawing.Point(79, 466)
        Me.LBL_ED155.Name = "LBL_ED155"
        Me.LBL_ED155.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED155.TabIndex = 1303
        Me.LBL_ED155.Text = "LBL ED155"
        Me.LBL_ED155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED155
        '
        Me.COMBO_ED155.FormattingEnabled = True
        Me.COMBO_ED155.Location = New System.Drawing.Point(3, 462)
        Me.COMBO_ED155.Name = "COMBO_ED155"
        Me.COMBO_ED155.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED155.TabIndex = 1304
        Me.COMBO_ED155.Text = "155"
        '
        'LBL_ED156
        '
        Me.LBL_ED156.AutoSize = True
        Me.LBL_ED156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED156.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED156.Location = New System.Drawing.Point(580, 15)
        Me.LBL_ED156.Name = "LBL_ED156"
        Me.LBL_ED156.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED156.TabIndex = 1305
        Me.LBL_ED156.Text = "LBL ED156"
        Me.LBL_ED156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED156
        '
        Me.COMBO_ED156.FormattingEnabled = True
        Me.COMBO_ED156.Location = New System.Drawing.Point(504, 11)
        Me.COMBO_ED156.Name = "COMBO_ED156"
        Me.COMBO_ED156.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED156.TabIndex = 1306
        Me.COMBO_ED156.Text = "156"
        '
        'LBL_ED157
        '
        Me.LBL_ED157.AutoSize = True
        Me.LBL_ED157.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED157.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED157.Location = New System.Drawing.Point(580, 56)
        Me.LBL_ED157.Name = "LBL_ED157"
        Me.LBL_ED157.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED157.TabIndex = 1307
        Me.LBL_ED157.Text = "LBL ED157"
        Me.LBL_ED157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED157
        '
        Me.COMBO_ED157.FormattingEnabled = True
        Me.COMBO_ED157.Location = New System.Drawing.Point(504, 52)
        Me.COMBO_ED157.Name = "COMBO_ED157"
        Me.COMBO_ED157.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED157.TabIndex = 1308
        Me.COMBO_ED157.Text = "157"
        '
        'LBL_ED158
        '
        Me.LBL_ED158.AutoSize = True
        Me.LBL_ED158.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED158.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED158.Location = New System.Drawing.Point(580, 97)
        Me.LBL_ED158.Name = "LBL_ED158"
        Me.LBL_ED158.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED158.TabIndex = 1309
        Me.LBL_ED158.Text = "LBL ED158"
        Me.LBL_ED158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED158
        '
        Me.COMBO_ED158.FormattingEnabled = True
        Me.COMBO_ED158.Location = New System.Drawing.Point(504, 93)
        Me.COMBO_ED158.Name = "COMBO_ED158"
        Me.COMBO_ED158.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED158.TabIndex = 1310
        Me.COMBO_ED158.Text = "158"
        '
        'LBL_ED159
        '
        Me.LBL_ED159.AutoSize = True
        Me.LBL_ED159.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED159.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED159.Location = New System.Drawing.Point(580, 138)
        Me.LBL_ED159.Name = "LBL_ED159"
        Me.LBL_ED159.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED159.TabIndex = 1311
        Me.LBL_ED159.Text = "LBL ED159"
        Me.LBL_ED159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED159
        '
        Me.COMBO_ED159.FormattingEnabled = True
        Me.COMBO_ED159.Location = New System.Drawing.Point(504, 134)
        Me.COMBO_ED159.Name = "COMBO_ED159"
        Me.COMBO_ED159.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED159.TabIndex = 1312
        Me.COMBO_ED159.Text = "159"
        '
        'COMBO_ED160
        '
        Me.COMBO_ED160.FormattingEnabled = True
        Me.COMBO_ED160.Location = New System.Drawing.Point(504, 175)
        Me.COMBO_ED160.Name = "COMBO_ED160"
        Me.COMBO_ED160.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED160.TabIndex = 1224
        Me.COMBO_ED160.Text = "160"
        '
        'COMBO_ED163
        '
        Me.COMBO_ED163.FormattingEnabled = True
        Me.COMBO_ED163.Location = New System.Drawing.Point(504, 298)
        Me.COMBO_ED163.Name = "COMBO_ED163"
        Me.COMBO_ED163.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED163.TabIndex = 1258
        Me.COMBO_ED163.Text = "163"
        '
        'LBL_ED163
        '
        Me.LBL_ED163.AutoSize = True
        Me.LBL_ED163.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED163.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED163.Location = New System.Drawing.Point(580, 302)
        Me.LBL_ED163.Name = "LBL_ED163"
        Me.LBL_ED163.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED163.TabIndex = 1257
        Me.LBL_ED163.Text = "LBL ED163"
        Me.LBL_ED163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED164
        '
        Me.COMBO_ED164.FormattingEnabled = True
        Me.COMBO_ED164.Location = New System.Drawing.Point(504, 339)
        Me.COMBO_ED164.Name = "COMBO_ED164"
        Me.COMBO_ED164.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED164.TabIndex = 1256
        Me.COMBO_ED164.Text = "164"
        '
        'LBL_ED164
        '
        Me.LBL_ED164.AutoSize = True
        Me.LBL_ED164.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED164.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED164.Location = New System.Drawing.Point(580, 343)
        Me.LBL_ED164.Name = "LBL_ED164"
        Me.LBL_ED164.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED164.TabIndex = 1255
        Me.LBL_ED164.Text = "LBL ED164"
        Me.LBL_ED164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED165
        '
        Me.COMBO_ED165.FormattingEnabled = True
        Me.COMBO_ED165.Location = New System.Drawing.Point(504, 380)
        Me.COMBO_ED165.Name = "COMBO_ED165"
        Me.COMBO_ED165.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED165.TabIndex = 1254
        Me.COMBO_ED165.Text = "165"
        '
        'LBL_ED165
        '
        Me.LBL_ED165.AutoSize = True
        Me.LBL_ED165.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED165.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED165.Location = New System.Drawing.Point(580, 384)
        Me.LBL_ED165.Name = "LBL_ED165"
        Me.LBL_ED165.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED165.TabIndex = 1253
        Me.LBL_ED165.Text = "LBL ED165"
        Me.LBL_ED165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED166
        '
        Me.COMBO_ED166.FormattingEnabled = True
        Me.COMBO_ED166.Location = New System.Drawing.Point(504, 421)
        Me.COMBO_ED166.Name = "COMBO_ED166"
        Me.COMBO_ED166.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED166.TabIndex = 1252
        Me.COMBO_ED166.Text = "166"
        '
        'LBL_ED166
        '
        Me.LBL_ED166.AutoSize = True
        Me.LBL_ED166.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED166.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED166.Location = New System.Drawing.Point(580, 425)
        Me.LBL_ED166.Name = "LBL_ED166"
        Me.LBL_ED166.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED166.TabIndex = 1251
        Me.LBL_ED166.Text = "LBL ED166"
        Me.LBL_ED166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED167
        '
        Me.COMBO_ED167.FormattingEnabled = True
        Me.COMBO_ED167.Location = New System.Drawing.Point(504, 462)
        Me.COMBO_ED167.Name = "COMBO_ED167"
        Me.COMBO_ED167.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED167.TabIndex = 1250
        Me.COMBO_ED167.Text = "167"
        '
        'LBL_ED167
        '
        Me.LBL_ED167.AutoSize = True
        Me.LBL_ED167.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED167.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED167.Location = New System.Drawing.Point(580, 466)
        Me.LBL_ED167.Name = "LBL_ED167"
        Me.LBL_ED167.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED167.TabIndex = 1249
        Me.LBL_ED167.Text = "LBL ED167"
        Me.LBL_ED167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED160
        '
        Me.LBL_ED160.AutoSize = True
        Me.LBL_ED160.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED160.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED160.Location = New System.Drawing.Point(580, 179)
        Me.LBL_ED160.Name = "LBL_ED160"
        Me.LBL_ED160.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED160.TabIndex = 1223
        Me.LBL_ED160.Text = "LBL ED160"
        Me.LBL_ED160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED162
        '
        Me.LBL_ED162.AutoSize = True
        Me.LBL_ED162.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED162.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED162.Location = New System.Drawing.Point(580, 261)
        Me.LBL_ED162.Name = "LBL_ED162"
        Me.LBL_ED162.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED162.TabIndex = 1227
        Me.LBL_ED162.Text = "LBL ED162"
        Me.LBL_ED162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED162
        '
        Me.COMBO_ED162.FormattingEnabled = True
        Me.COMBO_ED162.Location = New System.Drawing.Point(504, 257)
        Me.COMBO_ED162.Name = "COMBO_ED162"
        Me.COMBO_ED162.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED162.TabIndex = 1228
        Me.COMBO_ED162.Text = "162"
        '
        'LBL_ED161
        '
        Me.LBL_ED161.AutoSize = True
        Me.LBL_ED161.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED161.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED161.Location = New System.Drawing.Point(580, 220)
        Me.LBL_ED161.Name = "LBL_ED161"
        Me.LBL_ED161.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED161.TabIndex = 1225
        Me.LBL_ED161.Text = "LBL ED161"
        Me.LBL_ED161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED161
        '
        Me.COMBO_ED161.FormattingEnabled = True
        Me.COMBO_ED161.Location = New System.Drawing.Point(504, 216)
        Me.COMBO_ED161.Name = "COMBO_ED161"
        Me.COMBO_ED161.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED161.TabIndex = 1226
        Me.COMBO_ED161.Text = "161"
        '
        'ED7
        '
        Me.ED7.BackColor = System.Drawing.Color.Silver
        Me.ED7.Controls.Add(Me.COMBO_ED168)
        Me.ED7.Controls.Add(Me.LBL_ED168)
        Me.ED7.Controls.Add(Me.COMBO_ED169)
        Me.ED7.Controls.Add(Me.LBL_ED169)
        Me.ED7.Controls.Add(Me.COMBO_ED170)
        Me.ED7.Controls.Add(Me.LBL_ED170)
        Me.ED7.Controls.Add(Me.COMBO_ED171)
        Me.ED7.Controls.Add(Me.LBL_ED171)
        Me.ED7.Controls.Add(Me.LBL_ED191)
        Me.ED7.Controls.Add(Me.COMBO_ED191)
        Me.ED7.Controls.Add(Me.LBL_ED190)
        Me.ED7.Controls.Add(Me.COMBO_ED190)
        Me.ED7.Controls.Add(Me.LBL_ED189)
        Me.ED7.Controls.Add(Me.COMBO_ED189)
        Me.ED7.Controls.Add(Me.LBL_ED188)
        Me.ED7.Controls.Add(Me.COMBO_ED176)
        Me.ED7.Controls.Add(Me.COMBO_ED188)
        Me.ED7.Controls.Add(Me.COMBO_ED178)
        Me.ED7.Controls.Add(Me.LBL_ED187)
        Me.ED7.Controls.Add(Me.LBL_ED178)
        Me.ED7.Controls.Add(Me.COMBO_ED182)
        Me.ED7.Controls.Add(Me.COMBO_ED187)
        Me.ED7.Controls.Add(Me.LBL_ED182)
        Me.ED7.Controls.Add(Me.COMBO_ED179)
        Me.ED7.Controls.Add(Me.LBL_ED181)
        Me.ED7.Controls.Add(Me.LBL_ED186)
        Me.ED7.Controls.Add(Me.COMBO_ED183)
        Me.ED7.Controls.Add(Me.LBL_ED179)
        Me.ED7.Controls.Add(Me.COMBO_ED181)
        Me.ED7.Controls.Add(Me.COMBO_ED186)
        Me.ED7.Controls.Add(Me.LBL_ED183)
        Me.ED7.Controls.Add(Me.COMBO_ED180)
        Me.ED7.Controls.Add(Me.LBL_ED177)
        Me.ED7.Controls.Add(Me.LBL_ED185)
        Me.ED7.Controls.Add(Me.COMBO_ED184)
        Me.ED7.Controls.Add(Me.LBL_ED180)
        Me.ED7.Controls.Add(Me.COMBO_ED177)
        Me.ED7.Controls.Add(Me.COMBO_ED185)
        Me.ED7.Controls.Add(Me.LBL_ED184)
        Me.ED7.Controls.Add(Me.LBL_ED176)
        Me.ED7.Controls.Add(Me.COMBO_ED172)
        Me.ED7.Controls.Add(Me.LBL_ED172)
        Me.ED7.Controls.Add(Me.COMBO_ED173)
        Me.ED7.Controls.Add(Me.LBL_ED173)
        Me.ED7.Controls.Add(Me.COMBO_ED174)
        Me.ED7.Controls.Add(Me.LBL_ED174)
        Me.ED7.Controls.Add(Me.COMBO_ED175)
        Me.ED7.Controls.Add(Me.LBL_ED175)
        Me.ED7.Location = New System.Drawing.Point(4, 25)
        Me.ED7.Name = "ED7"
        Me.ED7.Size = New System.Drawing.Size(986, 512)
        Me.ED7.TabIndex = 7
        Me.ED7.Text = "ED7"
        '
        'COMBO_ED168
        '
        Me.COMBO_ED168.FormattingEnabled = True
        Me.COMBO_ED168.Location = New System.Drawing.Point(3, 13)
        Me.COMBO_ED168.Name = "COMBO_ED168"
        Me.COMBO_ED168.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED168.TabIndex = 1328
        Me.COMBO_ED168.Text = "168"
        '
        'LBL_ED168
        '
        Me.LBL_ED168.AutoSize = True
        Me.LBL_ED168.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED168.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED168.Location = New System.Drawing.Point(79, 17)
        Me.LBL_ED168.Name = "LBL_ED168"
        Me.LBL_ED168.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED168.TabIndex = 1327
        Me.LBL_ED168.Text = "LBL ED168"
        Me.LBL_ED168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED169
        '
        Me.COMBO_ED169.FormattingEnabled = True
        Me.COMBO_ED169.Location = New System.Drawing.Point(3, 54)
        Me.COMBO_ED169.Name = "COMBO_ED169"
        Me.COMBO_ED169.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED169.TabIndex = 1326
        Me.COMBO_ED169.Text = "169"
        '
        'LBL_ED169
        '
        Me.LBL_ED169.AutoSize = True
        Me.LBL_ED169.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED169.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED169.Location = New System.Drawing.Point(79, 58)
        Me.LBL_ED169.Name = "LBL_ED169"
        Me.LBL_ED169.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED169.TabIndex = 1325
        Me.LBL_ED169.Text = "LBL ED169"
        Me.LBL_ED169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED170
        '
        Me.COMBO_ED170.FormattingEnabled = True
        Me.COMBO_ED170.Location = New System.Drawing.Point(3, 95)
        Me.COMBO_ED170.Name = "COMBO_ED170"
        Me.COMBO_ED170.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED170.TabIndex = 1324
        Me.COMBO_ED170.Text = "170"
        '
        'LBL_ED170
        '
        Me.LBL_ED170.AutoSize = True
        Me.LBL_ED170.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED170.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED170.Location = New System.Drawing.Point(79, 99)
        Me.LBL_ED170.Name = "LBL_ED170"
        Me.LBL_ED170.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED170.TabIndex = 1323
        Me.LBL_ED170.Text = "LBL ED170"
        Me.LBL_ED170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED171
        '
        Me.COMBO_ED171.FormattingEnabled = True
        Me.COMBO_ED171.Location = New System.Drawing.Point(3, 136)
        Me.COMBO_ED171.Name = "COMBO_ED171"
        Me.COMBO_ED171.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED171.TabIndex = 1322
        Me.COMBO_ED171.Text = "171"
        '
        'LBL_ED171
        '
        Me.LBL_ED171.AutoSize = True
        Me.LBL_ED171.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED171.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED171.Location = New System.Drawing.Point(79, 140)
        Me.LBL_ED171.Name = "LBL_ED171"
        Me.LBL_ED171.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED171.TabIndex = 1321
        Me.LBL_ED171.Text = "LBL ED171"
        Me.LBL_ED171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED191
        '
        Me.LBL_ED191.AutoSize = True
        Me.LBL_ED191.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED191.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED191.Location = New System.Drawing.Point(570, 468)
        Me.LBL_ED191.Name = "LBL_ED191"
        Me.LBL_ED191.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED191.TabIndex = 1299
        Me.LBL_ED191.Text = "LBL ED191"
        Me.LBL_ED191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED191
        '
        Me.COMBO_ED191.FormattingEnabled = True
        Me.COMBO_ED191.Location = New System.Drawing.Point(494, 464)
        Me.COMBO_ED191.Name = "COMBO_ED191"
        Me.COMBO_ED191.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED191.TabIndex = 1300
        Me.COMBO_ED191.Text = "191"
        '
        'LBL_ED190
        '
        Me.LBL_ED190.AutoSize = True
        Me.LBL_ED190.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED190.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED190.Location = New System.Drawing.Point(570, 427)
        Me.LBL_ED190.Name = "LBL_ED190"
        Me.LBL_ED190.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED190.TabIndex = 1301
        Me.LBL_ED190.Text = "LBL ED190"
        Me.LBL_ED190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED190
        '
        Me.COMBO_ED190.FormattingEnabled = True
        Me.COMBO_ED190.Location = New System.Drawing.Point(494, 423)
        Me.COMBO_ED190.Name = "COMBO_ED190"
        Me.COMBO_ED190.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED190.TabIndex = 1302
        Me.COMBO_ED190.Text = "190"
        '
        'LBL_ED189
        '
        Me.LBL_ED189.AutoSize = True
        Me.LBL_ED189.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED189.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED189.Location = New System.Drawing.Point(570, 386)
        Me.LBL_ED189.Name = "LBL_ED189"
        Me.LBL_ED189.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED189.TabIndex = 1303
        Me.LBL_ED189.Text = "LBL ED189"
        Me.LBL_ED189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED189
        '
        Me.COMBO_ED189.FormattingEnabled = True
        Me.COMBO_ED189.Location = New System.Drawing.Point(494, 382)
        Me.COMBO_ED189.Name = "COMBO_ED189"
        Me.COMBO_ED189.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED189.TabIndex = 1304
        Me.COMBO_ED189.Text = "189"
        '
        'LBL_ED188
        '
        Me.LBL_ED188.AutoSize = True
        Me.LBL_ED188.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED188.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED188.Location = New System.Drawing.Point(570, 345)
        Me.LBL_ED188.Name = "LBL_ED188"
        Me.LBL_ED188.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED188.TabIndex = 1305
        Me.LBL_ED188.Text = "LBL ED188"
        Me.LBL_ED188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED176
        '
        Me.COMBO_ED176.FormattingEnabled = True
        Me.COMBO_ED176.Location = New System.Drawing.Point(3, 341)
        Me.COMBO_ED176.Name = "COMBO_ED176"
        Me.COMBO_ED176.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED176.TabIndex = 1292
        Me.COMBO_ED176.Text = "176"
        '
        'COMBO_ED188
        '
        Me.COMBO_ED188.FormattingEnabled = True
        Me.COMBO_ED188.Location = New System.Drawing.Point(494, 341)
        Me.COMBO_ED188.Name = "COMBO_ED188"
        Me.COMBO_ED188.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED188.TabIndex = 1306
        Me.COMBO_ED188.Text = "188"
        '
        'COMBO_ED178
        '
        Me.COMBO_ED178.FormattingEnabled = True
        Me.COMBO_ED178.Location = New System.Drawing.Point(3, 423)
        Me.COMBO_ED178.Name = "COMBO_ED178"
        Me.COMBO_ED178.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED178.TabIndex = 1298
        Me.COMBO_ED178.Text = "178"
        '
        'LBL_ED187
        '
        Me.LBL_ED187.AutoSize = True
        Me.LBL_ED187.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED187.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED187.Location = New System.Drawing.Point(570, 304)
        Me.LBL_ED187.Name = "LBL_ED187"
        Me.LBL_ED187.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED187.TabIndex = 1307
        Me.LBL_ED187.Text = "LBL ED187"
        Me.LBL_ED187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED178
        '
        Me.LBL_ED178.AutoSize = True
        Me.LBL_ED178.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED178.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED178.Location = New System.Drawing.Point(79, 427)
        Me.LBL_ED178.Name = "LBL_ED178"
        Me.LBL_ED178.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED178.TabIndex = 1297
        Me.LBL_ED178.Text = "LBL ED178"
        Me.LBL_ED178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED182
        '
        Me.COMBO_ED182.FormattingEnabled = True
        Me.COMBO_ED182.Location = New System.Drawing.Point(494, 95)
        Me.COMBO_ED182.Name = "COMBO_ED182"
        Me.COMBO_ED182.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED182.TabIndex = 1318
        Me.COMBO_ED182.Text = "182"
        '
        'COMBO_ED187
        '
        Me.COMBO_ED187.FormattingEnabled = True
        Me.COMBO_ED187.Location = New System.Drawing.Point(494, 300)
        Me.COMBO_ED187.Name = "COMBO_ED187"
        Me.COMBO_ED187.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED187.TabIndex = 1308
        Me.COMBO_ED187.Text = "187"
        '
        'LBL_ED182
        '
        Me.LBL_ED182.AutoSize = True
        Me.LBL_ED182.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED182.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED182.Location = New System.Drawing.Point(570, 99)
        Me.LBL_ED182.Name = "LBL_ED182"
        Me.LBL_ED182.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED182.TabIndex = 1317
        Me.LBL_ED182.Text = "LBL ED182"
        Me.LBL_ED182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED179
        '
        Me.COMBO_ED179.FormattingEnabled = True
        Me.COMBO_ED179.Location = New System.Drawing.Point(3, 464)
        Me.COMBO_ED179.Name = "COMBO_ED179"
        Me.COMBO_ED179.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED179.TabIndex = 1296
        Me.COMBO_ED179.Text = "179"
        '
        'LBL_ED181
        '
        Me.LBL_ED181.AutoSize = True
        Me.LBL_ED181.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED181.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED181.Location = New System.Drawing.Point(570, 58)
        Me.LBL_ED181.Name = "LBL_ED181"
        Me.LBL_ED181.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED181.TabIndex = 1319
        Me.LBL_ED181.Text = "LBL ED181"
        Me.LBL_ED181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED186
        '
        Me.LBL_ED186.AutoSize = True
        Me.LBL_ED186.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED186.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED186.Location = New System.Drawing.Point(570, 263)
        Me.LBL_ED186.Name = "LBL_ED186"
        Me.LBL_ED186.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED186.TabIndex = 1309
        Me.LBL_ED186.Text = "LBL ED186"
        Me.LBL_ED186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED183
        '
        Me.COMBO_ED183.FormattingEnabled = True
        Me.COMBO_ED183.Location = New System.Drawing.Point(494, 136)
        Me.COMBO_ED183.Name = "COMBO_ED183"
        Me.COMBO_ED183.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED183.TabIndex = 1316
        Me.COMBO_ED183.Text = "183"
        '
        'LBL_ED179
        '
        Me.LBL_ED179.AutoSize = True
        Me.LBL_ED179.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED179.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED179.Location = New System.Drawing.Point(79, 468)
        Me.LBL_ED179.Name = "LBL_ED179"
        Me.LBL_ED179.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED179.TabIndex = 1295
        Me.LBL_ED179.Text = "LBL ED179"
        Me.LBL_ED179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED181
        '
        Me.COMBO_ED181.FormattingEnabled = True
        Me.COMBO_ED181.Location = New System.Drawing.Point(494, 54)
        Me.COMBO_ED181.Name = "COMBO_ED181"
        Me.COMBO_ED181.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED181.TabIndex = 1320
        Me.COMBO_ED181.Text = "181"
        '
        'COMBO_ED186
        '
        Me.COMBO_ED186.FormattingEnabled = True
        Me.COMBO_ED186.Location = New System.Drawing.Point(494, 259)
        Me.COMBO_ED186.Name = "COMBO_ED186"
        Me.COMBO_ED186.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED186.TabIndex = 1310
        Me.COMBO_ED186.Text = "186"
        '
        'LBL_ED183
        '
        Me.LBL_ED183.AutoSize = True
        Me.LBL_ED183.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED183.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED183.Location = New System.Drawing.Point(570, 140)
        Me.LBL_ED183.Name = "LBL_ED183"
        Me.LBL_ED183.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED183.TabIndex = 1315
        Me.LBL_ED183.Text = "LBL ED183"
        Me.LBL_ED183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED180
        '
        Me.COMBO_ED180.FormattingEnabled = True
        Me.COMBO_ED180.Location = New System.Drawing.Point(494, 13)
        Me.COMBO_ED180.Name = "COMBO_ED180"
        Me.COMBO_ED180.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED180.TabIndex = 1294
        Me.COMBO_ED180.Text = "180"
        '
        'LBL_ED177
        '
        Me.LBL_ED177.AutoSize = True
        Me.LBL_ED177.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED177.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED177.Location = New System.Drawing.Point(79, 386)
        Me.LBL_ED177.Name = "LBL_ED177"
        Me.LBL_ED177.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED177.TabIndex = 1289
        Me.LBL_ED177.Text = "LBL ED177"
        Me.LBL_ED177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED185
        '
        Me.LBL_ED185.AutoSize = True
        Me.LBL_ED185.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED185.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED185.Location = New System.Drawing.Point(570, 222)
        Me.LBL_ED185.Name = "LBL_ED185"
        Me.LBL_ED185.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED185.TabIndex = 1311
        Me.LBL_ED185.Text = "LBL ED185"
        Me.LBL_ED185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED184
        '
        Me.COMBO_ED184.FormattingEnabled = True
        Me.COMBO_ED184.Location = New System.Drawing.Point(494, 177)
        Me.COMBO_ED184.Name = "COMBO_ED184"
        Me.COMBO_ED184.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED184.TabIndex = 1314
        Me.COMBO_ED184.Text = "184"
        '
        'LBL_ED180
        '
        Me.LBL_ED180.AutoSize = True
        Me.LBL_ED180.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED180.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED180.Location = New System.Drawing.Point(570, 17)
        Me.LBL_ED180.Name = "LBL_ED180"
        Me.LBL_ED180.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED180.TabIndex = 1293
        Me.LBL_ED180.Text = "LBL ED180"
        Me.LBL_ED180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED177
        '
        Me.COMBO_ED177.FormattingEnabled = True
        Me.COMBO_ED177.Location = New System.Drawing.Point(3, 382)
        Me.COMBO_ED177.Name = "COMBO_ED177"
        Me.COMBO_ED177.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED177.TabIndex = 1290
        Me.COMBO_ED177.Text = "177"
        '
        'COMBO_ED185
        '
        Me.COMBO_ED185.FormattingEnabled = True
        Me.COMBO_ED185.Location = New System.Drawing.Point(494, 218)
        Me.COMBO_ED185.Name = "COMBO_ED185"
        Me.COMBO_ED185.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED185.TabIndex = 1312
        Me.COMBO_ED185.Text = "185"
        '
        'LBL_ED184
        '
        Me.LBL_ED184.AutoSize = True
        Me.LBL_ED184.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED184.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED184.Location = New System.Drawing.Point(570, 181)
        Me.LBL_ED184.Name = "LBL_ED184"
        Me.LBL_ED184.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED184.TabIndex = 1313
        Me.LBL_ED184.Text = "LBL ED184"
        Me.LBL_ED184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED176
        '
        Me.LBL_ED176.AutoSize = True
        Me.LBL_ED176.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED176.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED176.Location = New System.Drawing.Point(79, 345)
        Me.LBL_ED176.Name = "LBL_ED176"
        Me.LBL_ED176.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED176.TabIndex = 1291
        Me.LBL_ED176.Text = "LBL ED176"
        Me.LBL_ED176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED172
        '
        Me.COMBO_ED172.FormattingEnabled = True
        Me.COMBO_ED172.Location = New System.Drawing.Point(3, 177)
        Me.COMBO_ED172.Name = "COMBO_ED172"
        Me.COMBO_ED172.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED172.TabIndex = 1276
        Me.COMBO_ED172.Text = "172"
        '
        'LBL_ED172
        '
        Me.LBL_ED172.AutoSize = True
        Me.LBL_ED172.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED172.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED172.Location = New System.Drawing.Point(79, 181)
        Me.LBL_ED172.Name = "LBL_ED172"
        Me.LBL_ED172.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED172.TabIndex = 1275
        Me.LBL_ED172.Text = "LBL ED172"
        Me.LBL_ED172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED173
        '
        Me.COMBO_ED173.FormattingEnabled = True
        Me.COMBO_ED173.Location = New System.Drawing.Point(3, 218)
        Me.COMBO_ED173.Name = "COMBO_ED173"
        Me.COMBO_ED173.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED173.TabIndex = 1274
        Me.COMBO_ED173.Text = "173"
        '
        'LBL_ED173
        '
        Me.LBL_ED173.AutoSize = True
        Me.LBL_ED173.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED173.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED173.Location = New System.Drawing.Point(79, 222)
        Me.LBL_ED173.Name = "LBL_ED173"
        Me.LBL_ED173.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED173.TabIndex = 1273
        Me.LBL_ED173.Text = "LBL ED173"
        Me.LBL_ED173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED174
        '
        Me.COMBO_ED174.FormattingEnabled = True
        Me.COMBO_ED174.Location = New System.Drawing.Point(3, 259)
        Me.COMBO_ED174.Name = "COMBO_ED174"
        Me.COMBO_ED174.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED174.TabIndex = 1272
        Me.COMBO_ED174.Text = "174"
        '
        'LBL_ED174
        '
        Me.LBL_ED174.AutoSize = True
        Me.LBL_ED174.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED174.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED174.Location = New System.Drawing.Point(79, 263)
        Me.LBL_ED174.Name = "LBL_ED174"
        Me.LBL_ED174.Size = New System.Drawing.Size(74, 16)
        Me.LBL_ED174.TabIndex = 1271
        Me.LBL_ED174.Text = "LBL ED174"
        Me.LBL_ED174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED175
        '
        Me.COMBO_ED175.FormattingEnabled = True
        Me.COMBO_ED175.Location = New System.Drawing.Point(3, 300)
        Me.COMBO_ED175.Name = "COMBO_ED175"
        Me.COMBO_ED175.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED175.TabIndex = 1270
        Me.COMBO_ED175.Text = "175"
        '
        'LBL_ED175
        '
        Me.LBL_ED175.AutoSize = True
    End Sub

End Class

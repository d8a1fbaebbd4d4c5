Partial Class FRM_S_Digitais
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'LBL_SD149
        '
        Me.LBL_SD149.Name = "LBL_SD149"
        Me.LBL_SD149.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD149.TabIndex = 1201
        Me.LBL_SD149.Text = "LBL SD149"
        Me.LBL_SD149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD149
        '
        Me.COMBO_SD149.FormattingEnabled = True
        Me.COMBO_SD149.Location = New System.Drawing.Point(2, 219)
        Me.COMBO_SD149.Name = "COMBO_SD149"
        Me.COMBO_SD149.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD149.TabIndex = 1202
        Me.COMBO_SD149.Text = "149"
        '
        'LBL_SD150
        '
        Me.LBL_SD150.AutoSize = True
        Me.LBL_SD150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD150.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD150.Location = New System.Drawing.Point(123, 264)
        Me.LBL_SD150.Name = "LBL_SD150"
        Me.LBL_SD150.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD150.TabIndex = 1203
        Me.LBL_SD150.Text = "LBL SD150"
        Me.LBL_SD150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD150
        '
        Me.COMBO_SD150.FormattingEnabled = True
        Me.COMBO_SD150.Location = New System.Drawing.Point(2, 260)
        Me.COMBO_SD150.Name = "COMBO_SD150"
        Me.COMBO_SD150.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD150.TabIndex = 1204
        Me.COMBO_SD150.Text = "150"
        '
        'LBL_SD151
        '
        Me.LBL_SD151.AutoSize = True
        Me.LBL_SD151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD151.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD151.Location = New System.Drawing.Point(123, 305)
        Me.LBL_SD151.Name = "LBL_SD151"
        Me.LBL_SD151.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD151.TabIndex = 1205
        Me.LBL_SD151.Text = "LBL SD151"
        Me.LBL_SD151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD151
        '
        Me.COMBO_SD151.FormattingEnabled = True
        Me.COMBO_SD151.Location = New System.Drawing.Point(2, 301)
        Me.COMBO_SD151.Name = "COMBO_SD151"
        Me.COMBO_SD151.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD151.TabIndex = 1206
        Me.COMBO_SD151.Text = "151"
        '
        'LBL_SD152
        '
        Me.LBL_SD152.AutoSize = True
        Me.LBL_SD152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD152.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD152.Location = New System.Drawing.Point(123, 346)
        Me.LBL_SD152.Name = "LBL_SD152"
        Me.LBL_SD152.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD152.TabIndex = 1207
        Me.LBL_SD152.Text = "LBL SD152"
        Me.LBL_SD152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD152
        '
        Me.COMBO_SD152.FormattingEnabled = True
        Me.COMBO_SD152.Location = New System.Drawing.Point(2, 342)
        Me.COMBO_SD152.Name = "COMBO_SD152"
        Me.COMBO_SD152.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD152.TabIndex = 1208
        Me.COMBO_SD152.Text = "152"
        '
        'LBL_SD153
        '
        Me.LBL_SD153.AutoSize = True
        Me.LBL_SD153.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD153.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD153.Location = New System.Drawing.Point(123, 387)
        Me.LBL_SD153.Name = "LBL_SD153"
        Me.LBL_SD153.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD153.TabIndex = 1209
        Me.LBL_SD153.Text = "LBL SD153"
        Me.LBL_SD153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD153
        '
        Me.COMBO_SD153.FormattingEnabled = True
        Me.COMBO_SD153.Location = New System.Drawing.Point(2, 383)
        Me.COMBO_SD153.Name = "COMBO_SD153"
        Me.COMBO_SD153.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD153.TabIndex = 1210
        Me.COMBO_SD153.Text = "153"
        '
        'LBL_SD154
        '
        Me.LBL_SD154.AutoSize = True
        Me.LBL_SD154.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD154.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD154.Location = New System.Drawing.Point(123, 428)
        Me.LBL_SD154.Name = "LBL_SD154"
        Me.LBL_SD154.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD154.TabIndex = 1211
        Me.LBL_SD154.Text = "LBL SD154"
        Me.LBL_SD154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD154
        '
        Me.COMBO_SD154.FormattingEnabled = True
        Me.COMBO_SD154.Location = New System.Drawing.Point(2, 424)
        Me.COMBO_SD154.Name = "COMBO_SD154"
        Me.COMBO_SD154.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD154.TabIndex = 1212
        Me.COMBO_SD154.Text = "154"
        '
        'LBL_SD155
        '
        Me.LBL_SD155.AutoSize = True
        Me.LBL_SD155.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD155.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD155.Location = New System.Drawing.Point(123, 469)
        Me.LBL_SD155.Name = "LBL_SD155"
        Me.LBL_SD155.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD155.TabIndex = 1213
        Me.LBL_SD155.Text = "LBL SD155"
        Me.LBL_SD155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD155
        '
        Me.COMBO_SD155.FormattingEnabled = True
        Me.COMBO_SD155.Location = New System.Drawing.Point(2, 465)
        Me.COMBO_SD155.Name = "COMBO_SD155"
        Me.COMBO_SD155.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD155.TabIndex = 1214
        Me.COMBO_SD155.Text = "155"
        '
        'LBL_SD156
        '
        Me.LBL_SD156.AutoSize = True
        Me.LBL_SD156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD156.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD156.Location = New System.Drawing.Point(591, 18)
        Me.LBL_SD156.Name = "LBL_SD156"
        Me.LBL_SD156.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD156.TabIndex = 1215
        Me.LBL_SD156.Text = "LBL SD156"
        Me.LBL_SD156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD156
        '
        Me.COMBO_SD156.FormattingEnabled = True
        Me.COMBO_SD156.Location = New System.Drawing.Point(470, 14)
        Me.COMBO_SD156.Name = "COMBO_SD156"
        Me.COMBO_SD156.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD156.TabIndex = 1216
        Me.COMBO_SD156.Text = "156"
        '
        'LBL_SD157
        '
        Me.LBL_SD157.AutoSize = True
        Me.LBL_SD157.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD157.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD157.Location = New System.Drawing.Point(591, 59)
        Me.LBL_SD157.Name = "LBL_SD157"
        Me.LBL_SD157.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD157.TabIndex = 1217
        Me.LBL_SD157.Text = "LBL SD157"
        Me.LBL_SD157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD157
        '
        Me.COMBO_SD157.FormattingEnabled = True
        Me.COMBO_SD157.Location = New System.Drawing.Point(470, 55)
        Me.COMBO_SD157.Name = "COMBO_SD157"
        Me.COMBO_SD157.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD157.TabIndex = 1218
        Me.COMBO_SD157.Text = "157"
        '
        'LBL_SD158
        '
        Me.LBL_SD158.AutoSize = True
        Me.LBL_SD158.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD158.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD158.Location = New System.Drawing.Point(591, 100)
        Me.LBL_SD158.Name = "LBL_SD158"
        Me.LBL_SD158.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD158.TabIndex = 1219
        Me.LBL_SD158.Text = "LBL SD158"
        Me.LBL_SD158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD158
        '
        Me.COMBO_SD158.FormattingEnabled = True
        Me.COMBO_SD158.Location = New System.Drawing.Point(470, 96)
        Me.COMBO_SD158.Name = "COMBO_SD158"
        Me.COMBO_SD158.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD158.TabIndex = 1220
        Me.COMBO_SD158.Text = "158"
        '
        'LBL_SD159
        '
        Me.LBL_SD159.AutoSize = True
        Me.LBL_SD159.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD159.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD159.Location = New System.Drawing.Point(591, 141)
        Me.LBL_SD159.Name = "LBL_SD159"
        Me.LBL_SD159.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD159.TabIndex = 1221
        Me.LBL_SD159.Text = "LBL SD159"
        Me.LBL_SD159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD159
        '
        Me.COMBO_SD159.FormattingEnabled = True
        Me.COMBO_SD159.Location = New System.Drawing.Point(470, 137)
        Me.COMBO_SD159.Name = "COMBO_SD159"
        Me.COMBO_SD159.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD159.TabIndex = 1222
        Me.COMBO_SD159.Text = "159"
        '
        'LBL_SD160
        '
        Me.LBL_SD160.AutoSize = True
        Me.LBL_SD160.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD160.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD160.Location = New System.Drawing.Point(591, 182)
        Me.LBL_SD160.Name = "LBL_SD160"
        Me.LBL_SD160.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD160.TabIndex = 1223
        Me.LBL_SD160.Text = "LBL SD160"
        Me.LBL_SD160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD160
        '
        Me.COMBO_SD160.FormattingEnabled = True
        Me.COMBO_SD160.Location = New System.Drawing.Point(470, 178)
        Me.COMBO_SD160.Name = "COMBO_SD160"
        Me.COMBO_SD160.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD160.TabIndex = 1224
        Me.COMBO_SD160.Text = "160"
        '
        'LBL_SD161
        '
        Me.LBL_SD161.AutoSize = True
        Me.LBL_SD161.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD161.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD161.Location = New System.Drawing.Point(591, 223)
        Me.LBL_SD161.Name = "LBL_SD161"
        Me.LBL_SD161.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD161.TabIndex = 1225
        Me.LBL_SD161.Text = "LBL SD161"
        Me.LBL_SD161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD161
        '
        Me.COMBO_SD161.FormattingEnabled = True
        Me.COMBO_SD161.Location = New System.Drawing.Point(470, 219)
        Me.COMBO_SD161.Name = "COMBO_SD161"
        Me.COMBO_SD161.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD161.TabIndex = 1226
        Me.COMBO_SD161.Text = "161"
        '
        'LBL_SD162
        '
        Me.LBL_SD162.AutoSize = True
        Me.LBL_SD162.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD162.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD162.Location = New System.Drawing.Point(591, 264)
        Me.LBL_SD162.Name = "LBL_SD162"
        Me.LBL_SD162.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD162.TabIndex = 1227
        Me.LBL_SD162.Text = "LBL SD162"
        Me.LBL_SD162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD162
        '
        Me.COMBO_SD162.FormattingEnabled = True
        Me.COMBO_SD162.Location = New System.Drawing.Point(470, 260)
        Me.COMBO_SD162.Name = "COMBO_SD162"
        Me.COMBO_SD162.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD162.TabIndex = 1228
        Me.COMBO_SD162.Text = "162"
        '
        'LBL_SD167
        '
        Me.LBL_SD167.AutoSize = True
        Me.LBL_SD167.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD167.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD167.Location = New System.Drawing.Point(591, 469)
        Me.LBL_SD167.Name = "LBL_SD167"
        Me.LBL_SD167.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD167.TabIndex = 1249
        Me.LBL_SD167.Text = "LBL SD167"
        Me.LBL_SD167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD167
        '
        Me.COMBO_SD167.FormattingEnabled = True
        Me.COMBO_SD167.Location = New System.Drawing.Point(470, 465)
        Me.COMBO_SD167.Name = "COMBO_SD167"
        Me.COMBO_SD167.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD167.TabIndex = 1250
        Me.COMBO_SD167.Text = "167"
        '
        'LBL_SD166
        '
        Me.LBL_SD166.AutoSize = True
        Me.LBL_SD166.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD166.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD166.Location = New System.Drawing.Point(591, 428)
        Me.LBL_SD166.Name = "LBL_SD166"
        Me.LBL_SD166.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD166.TabIndex = 1251
        Me.LBL_SD166.Text = "LBL SD166"
        Me.LBL_SD166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD166
        '
        Me.COMBO_SD166.FormattingEnabled = True
        Me.COMBO_SD166.Location = New System.Drawing.Point(470, 424)
        Me.COMBO_SD166.Name = "COMBO_SD166"
        Me.COMBO_SD166.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD166.TabIndex = 1252
        Me.COMBO_SD166.Text = "166"
        '
        'LBL_SD165
        '
        Me.LBL_SD165.AutoSize = True
        Me.LBL_SD165.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD165.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD165.Location = New System.Drawing.Point(591, 387)
        Me.LBL_SD165.Name = "LBL_SD165"
        Me.LBL_SD165.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD165.TabIndex = 1253
        Me.LBL_SD165.Text = "LBL SD165"
        Me.LBL_SD165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD165
        '
        Me.COMBO_SD165.FormattingEnabled = True
        Me.COMBO_SD165.Location = New System.Drawing.Point(470, 383)
        Me.COMBO_SD165.Name = "COMBO_SD165"
        Me.COMBO_SD165.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD165.TabIndex = 1254
        Me.COMBO_SD165.Text = "165"
        '
        'LBL_SD164
        '
        Me.LBL_SD164.AutoSize = True
        Me.LBL_SD164.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD164.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD164.Location = New System.Drawing.Point(591, 346)
        Me.LBL_SD164.Name = "LBL_SD164"
        Me.LBL_SD164.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD164.TabIndex = 1255
        Me.LBL_SD164.Text = "LBL SD164"
        Me.LBL_SD164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD164
        '
        Me.COMBO_SD164.FormattingEnabled = True
        Me.COMBO_SD164.Location = New System.Drawing.Point(470, 342)
        Me.COMBO_SD164.Name = "COMBO_SD164"
        Me.COMBO_SD164.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD164.TabIndex = 1256
        Me.COMBO_SD164.Text = "164"
        '
        'LBL_SD163
        '
        Me.LBL_SD163.AutoSize = True
        Me.LBL_SD163.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD163.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD163.Location = New System.Drawing.Point(591, 305)
        Me.LBL_SD163.Name = "LBL_SD163"
        Me.LBL_SD163.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD163.TabIndex = 1257
        Me.LBL_SD163.Text = "LBL SD163"
        Me.LBL_SD163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD163
        '
        Me.COMBO_SD163.FormattingEnabled = True
        Me.COMBO_SD163.Location = New System.Drawing.Point(470, 301)
        Me.COMBO_SD163.Name = "COMBO_SD163"
        Me.COMBO_SD163.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD163.TabIndex = 1258
        Me.COMBO_SD163.Text = "163"
        '
        'BTN_SD191
        '
        Me.BTN_SD191.BackColor = System.Drawing.Color.Red
        Me.BTN_SD191.ForeColor = System.Drawing.Color.White
        Me.BTN_SD191.Location = New System.Drawing.Point(525, 456)
        Me.BTN_SD191.Name = "BTN_SD191"
        Me.BTN_SD191.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD191.TabIndex = 1423
        Me.BTN_SD191.Text = "191"
        Me.BTN_SD191.UseVisualStyleBackColor = False
        '
        'BTN_SD190
        '
        Me.BTN_SD190.BackColor = System.Drawing.Color.Red
        Me.BTN_SD190.ForeColor = System.Drawing.Color.White
        Me.BTN_SD190.Location = New System.Drawing.Point(525, 416)
        Me.BTN_SD190.Name = "BTN_SD190"
        Me.BTN_SD190.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD190.TabIndex = 1422
        Me.BTN_SD190.Text = "190"
        Me.BTN_SD190.UseVisualStyleBackColor = False
        '
        'BTN_SD189
        '
        Me.BTN_SD189.BackColor = System.Drawing.Color.Red
        Me.BTN_SD189.ForeColor = System.Drawing.Color.White
        Me.BTN_SD189.Location = New System.Drawing.Point(525, 376)
        Me.BTN_SD189.Name = "BTN_SD189"
        Me.BTN_SD189.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD189.TabIndex = 1421
        Me.BTN_SD189.Text = "189"
        Me.BTN_SD189.UseVisualStyleBackColor = False
        '
        'BTN_SD188
        '
        Me.BTN_SD188.BackColor = System.Drawing.Color.Red
        Me.BTN_SD188.ForeColor = System.Drawing.Color.White
        Me.BTN_SD188.Location = New System.Drawing.Point(525, 336)
        Me.BTN_SD188.Name = "BTN_SD188"
        Me.BTN_SD188.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD188.TabIndex = 1420
        Me.BTN_SD188.Text = "188"
        Me.BTN_SD188.UseVisualStyleBackColor = False
        '
        'BTN_SD187
        '
        Me.BTN_SD187.BackColor = System.Drawing.Color.Red
        Me.BTN_SD187.ForeColor = System.Drawing.Color.White
        Me.BTN_SD187.Location = New System.Drawing.Point(525, 296)
        Me.BTN_SD187.Name = "BTN_SD187"
        Me.BTN_SD187.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD187.TabIndex = 1419
        Me.BTN_SD187.Text = "187"
        Me.BTN_SD187.UseVisualStyleBackColor = False
        '
        'BTN_SD186
        '
        Me.BTN_SD186.BackColor = System.Drawing.Color.Red
        Me.BTN_SD186.ForeColor = System.Drawing.Color.White
        Me.BTN_SD186.Location = New System.Drawing.Point(525, 256)
        Me.BTN_SD186.Name = "BTN_SD186"
        Me.BTN_SD186.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD186.TabIndex = 1418
        Me.BTN_SD186.Text = "186"
        Me.BTN_SD186.UseVisualStyleBackColor = False
        '
        'BTN_SD185
        '
        Me.BTN_SD185.BackColor = System.Drawing.Color.Red
        Me.BTN_SD185.ForeColor = System.Drawing.Color.White
        Me.BTN_SD185.Location = New System.Drawing.Point(525, 216)
        Me.BTN_SD185.Name = "BTN_SD185"
        Me.BTN_SD185.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD185.TabIndex = 1417
        Me.BTN_SD185.Text = "185"
        Me.BTN_SD185.UseVisualStyleBackColor = False
        '
        'BTN_SD184
        '
        Me.BTN_SD184.BackColor = System.Drawing.Color.Red
        Me.BTN_SD184.ForeColor = System.Drawing.Color.White
        Me.BTN_SD184.Location = New System.Drawing.Point(525, 176)
        Me.BTN_SD184.Name = "BTN_SD184"
        Me.BTN_SD184.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD184.TabIndex = 1416
        Me.BTN_SD184.Text = "184"
        Me.BTN_SD184.UseVisualStyleBackColor = False
        '
        'BTN_SD183
        '
        Me.BTN_SD183.BackColor = System.Drawing.Color.Red
        Me.BTN_SD183.ForeColor = System.Drawing.Color.White
        Me.BTN_SD183.Location = New System.Drawing.Point(525, 136)
        Me.BTN_SD183.Name = "BTN_SD183"
        Me.BTN_SD183.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD183.TabIndex = 1415
        Me.BTN_SD183.Text = "183"
        Me.BTN_SD183.UseVisualStyleBackColor = False
        '
        'BTN_SD182
        '
        Me.BTN_SD182.BackColor = System.Drawing.Color.Red
        Me.BTN_SD182.ForeColor = System.Drawing.Color.White
        Me.BTN_SD182.Location = New System.Drawing.Point(525, 96)
        Me.BTN_SD182.Name = "BTN_SD182"
        Me.BTN_SD182.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD182.TabIndex = 1414
        Me.BTN_SD182.Text = "182"
        Me.BTN_SD182.UseVisualStyleBackColor = False
        '
        'BTN_SD181
        '
        Me.BTN_SD181.BackColor = System.Drawing.Color.Red
        Me.BTN_SD181.ForeColor = System.Drawing.Color.White
        Me.BTN_SD181.Location = New System.Drawing.Point(525, 56)
        Me.BTN_SD181.Name = "BTN_SD181"
        Me.BTN_SD181.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD181.TabIndex = 1413
        Me.BTN_SD181.Text = "181"
        Me.BTN_SD181.UseVisualStyleBackColor = False
        '
        'BTN_SD180
        '
        Me.BTN_SD180.BackColor = System.Drawing.Color.Red
        Me.BTN_SD180.ForeColor = System.Drawing.Color.White
        Me.BTN_SD180.Location = New System.Drawing.Point(525, 16)
        Me.BTN_SD180.Name = "BTN_SD180"
        Me.BTN_SD180.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD180.TabIndex = 1412
        Me.BTN_SD180.Text = "180"
        Me.BTN_SD180.UseVisualStyleBackColor = False
        '
        'BTN_SD179
        '
        Me.BTN_SD179.BackColor = System.Drawing.Color.Red
        Me.BTN_SD179.ForeColor = System.Drawing.Color.White
        Me.BTN_SD179.Location = New System.Drawing.Point(59, 456)
        Me.BTN_SD179.Name = "BTN_SD179"
        Me.BTN_SD179.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD179.TabIndex = 1411
        Me.BTN_SD179.Text = "179"
        Me.BTN_SD179.UseVisualStyleBackColor = False
        '
        'BTN_SD178
        '
        Me.BTN_SD178.BackColor = System.Drawing.Color.Red
        Me.BTN_SD178.ForeColor = System.Drawing.Color.White
        Me.BTN_SD178.Location = New System.Drawing.Point(59, 416)
        Me.BTN_SD178.Name = "BTN_SD178"
        Me.BTN_SD178.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD178.TabIndex = 1410
        Me.BTN_SD178.Text = "178"
        Me.BTN_SD178.UseVisualStyleBackColor = False
        '
        'BTN_SD177
        '
        Me.BTN_SD177.BackColor = System.Drawing.Color.Lime
        Me.BTN_SD177.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SD177.ForeColor = System.Drawing.Color.Black
        Me.BTN_SD177.Location = New System.Drawing.Point(59, 376)
        Me.BTN_SD177.Name = "BTN_SD177"
        Me.BTN_SD177.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD177.TabIndex = 1409
        Me.BTN_SD177.Text = "177"
        Me.BTN_SD177.UseVisualStyleBackColor = False
        '
        'BTN_SD176
        '
        Me.BTN_SD176.BackColor = System.Drawing.Color.Red
        Me.BTN_SD176.ForeColor = System.Drawing.Color.White
        Me.BTN_SD176.Location = New System.Drawing.Point(59, 336)
        Me.BTN_SD176.Name = "BTN_SD176"
        Me.BTN_SD176.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD176.TabIndex = 1408
        Me.BTN_SD176.Text = "176"
        Me.BTN_SD176.UseVisualStyleBackColor = False
        '
        'LBL_SD191
        '
        Me.LBL_SD191.AutoSize = True
        Me.LBL_SD191.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD191.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD191.Location = New System.Drawing.Point(590, 463)
        Me.LBL_SD191.Name = "LBL_SD191"
        Me.LBL_SD191.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD191.TabIndex = 1267
        Me.LBL_SD191.Text = "LBL SD191"
        Me.LBL_SD191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD191
        '
        Me.COMBO_SD191.FormattingEnabled = True
        Me.COMBO_SD191.Location = New System.Drawing.Point(469, 459)
        Me.COMBO_SD191.Name = "COMBO_SD191"
        Me.COMBO_SD191.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD191.TabIndex = 1268
        Me.COMBO_SD191.Text = "191"
        '
        'LBL_SD190
        '
        Me.LBL_SD190.AutoSize = True
        Me.LBL_SD190.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD190.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD190.Location = New System.Drawing.Point(590, 423)
        Me.LBL_SD190.Name = "LBL_SD190"
        Me.LBL_SD190.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD190.TabIndex = 1269
        Me.LBL_SD190.Text = "LBL SD190"
        Me.LBL_SD190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD190
        '
        Me.COMBO_SD190.FormattingEnabled = True
        Me.COMBO_SD190.Location = New System.Drawing.Point(469, 419)
        Me.COMBO_SD190.Name = "COMBO_SD190"
        Me.COMBO_SD190.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD190.TabIndex = 1270
        Me.COMBO_SD190.Text = "190"
        '
        'LBL_SD189
        '
        Me.LBL_SD189.AutoSize = True
        Me.LBL_SD189.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD189.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD189.Location = New System.Drawing.Point(590, 383)
        Me.LBL_SD189.Name = "LBL_SD189"
        Me.LBL_SD189.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD189.TabIndex = 1271
        Me.LBL_SD189.Text = "LBL SD189"
        Me.LBL_SD189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD189
        '
        Me.COMBO_SD189.FormattingEnabled = True
        Me.COMBO_SD189.Location = New System.Drawing.Point(469, 379)
        Me.COMBO_SD189.Name = "COMBO_SD189"
        Me.COMBO_SD189.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD189.TabIndex = 1272
        Me.COMBO_SD189.Text = "189"
        '
        'LBL_SD188
        '
        Me.LBL_SD188.AutoSize = True
        Me.LBL_SD188.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD188.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD188.Location = New System.Drawing.Point(590, 343)
        Me.LBL_SD188.Name = "LBL_SD188"
        Me.LBL_SD188.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD188.TabIndex = 1273
        Me.LBL_SD188.Text = "LBL SD188"
        Me.LBL_SD188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD188
        '
        Me.COMBO_SD188.FormattingEnabled = True
        Me.COMBO_SD188.Location = New System.Drawing.Point(469, 339)
        Me.COMBO_SD188.Name = "COMBO_SD188"
        Me.COMBO_SD188.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD188.TabIndex = 1274
        Me.COMBO_SD188.Text = "188"
        '
        'LBL_SD187
        '
        Me.LBL_SD187.AutoSize = True
        Me.LBL_SD187.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD187.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD187.Location = New System.Drawing.Point(590, 303)
        Me.LBL_SD187.Name = "LBL_SD187"
        Me.LBL_SD187.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD187.TabIndex = 1275
        Me.LBL_SD187.Text = "LBL SD187"
        Me.LBL_SD187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD187
        '
        Me.COMBO_SD187.FormattingEnabled = True
        Me.COMBO_SD187.Location = New System.Drawing.Point(469, 299)
        Me.COMBO_SD187.Name = "COMBO_SD187"
        Me.COMBO_SD187.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD187.TabIndex = 1276
        Me.COMBO_SD187.Text = "187"
        '
        'LBL_SD186
        '
        Me.LBL_SD186.AutoSize = True
        Me.LBL_SD186.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD186.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD186.Location = New System.Drawing.Point(590, 263)
        Me.LBL_SD186.Name = "LBL_SD186"
        Me.LBL_SD186.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD186.TabIndex = 1277
        Me.LBL_SD186.Text = "LBL SD186"
        Me.LBL_SD186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD186
        '
        Me.COMBO_SD186.FormattingEnabled = True
        Me.COMBO_SD186.Location = New System.Drawing.Point(469, 259)
        Me.COMBO_SD186.Name = "COMBO_SD186"
        Me.COMBO_SD186.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD186.TabIndex = 1278
        Me.COMBO_SD186.Text = "186"
        '
        'LBL_SD185
        '
        Me.LBL_SD185.AutoSize = True
        Me.LBL_SD185.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD185.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD185.Location = New System.Drawing.Point(590, 223)
        Me.LBL_SD185.Name = "LBL_SD185"
        Me.LBL_SD185.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD185.TabIndex = 1279
        Me.LBL_SD185.Text = "LBL SD185"
        Me.LBL_SD185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD185
        '
        Me.COMBO_SD185.FormattingEnabled = True
        Me.COMBO_SD185.Location = New System.Drawing.Point(469, 219)
        Me.COMBO_SD185.Name = "COMBO_SD185"
        Me.COMBO_SD185.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD185.TabIndex = 1280
        Me.COMBO_SD185.Text = "185"
        '
        'LBL_SD184
        '
        Me.LBL_SD184.AutoSize = True
        Me.LBL_SD184.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD184.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD184.Location = New System.Drawing.Point(590, 183)
        Me.LBL_SD184.Name = "LBL_SD184"
        Me.LBL_SD184.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD184.TabIndex = 1281
        Me.LBL_SD184.Text = "LBL SD184"
        Me.LBL_SD184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD184
        '
        Me.COMBO_SD184.FormattingEnabled = True
        Me.COMBO_SD184.Location = New System.Drawing.Point(469, 179)
        Me.COMBO_SD184.Name = "COMBO_SD184"
        Me.COMBO_SD184.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD184.TabIndex = 1282
        Me.COMBO_SD184.Text = "184"
        '
        'LBL_SD183
        '
        Me.LBL_SD183.AutoSize = True
        Me.LBL_SD183.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD183.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD183.Location = New System.Drawing.Point(590, 143)
        Me.LBL_SD183.Name = "LBL_SD183"
        Me.LBL_SD183.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD183.TabIndex = 1283
        Me.LBL_SD183.Text = "LBL SD183"
        Me.LBL_SD183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD183
        '
        Me.COMBO_SD183.FormattingEnabled = True
        Me.COMBO_SD183.Location = New System.Drawing.Point(469, 139)
        Me.COMBO_SD183.Name = "COMBO_SD183"
        Me.COMBO_SD183.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD183.TabIndex = 1284
        Me.COMBO_SD183.Text = "183"
        '
        'LBL_SD182
        '
        Me.LBL_SD182.AutoSize = True
        Me.LBL_SD182.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD182.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD182.Location = New System.Drawing.Point(590, 103)
        Me.LBL_SD182.Name = "LBL_SD182"
        Me.LBL_SD182.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD182.TabIndex = 1285
        Me.LBL_SD182.Text = "LBL SD182"
        Me.LBL_SD182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD182
        '
        Me.COMBO_SD182.FormattingEnabled = True
        Me.COMBO_SD182.Location = New System.Drawing.Point(469, 99)
        Me.COMBO_SD182.Name = "COMBO_SD182"
        Me.COMBO_SD182.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD182.TabIndex = 1286
        Me.COMBO_SD182.Text = "182"
        '
        'LBL_SD181
        '
        Me.LBL_SD181.AutoSize = True
        Me.LBL_SD181.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD181.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD181.Location = New System.Drawing.Point(590, 63)
        Me.LBL_SD181.Name = "LBL_SD181"
        Me.LBL_SD181.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD181.TabIndex = 1287
        Me.LBL_SD181.Text = "LBL SD181"
        Me.LBL_SD181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD181
        '
        Me.COMBO_SD181.FormattingEnabled = True
        Me.COMBO_SD181.Location = New System.Drawing.Point(469, 59)
        Me.COMBO_SD181.Name = "COMBO_SD181"
        Me.COMBO_SD181.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD181.TabIndex = 1288
        Me.COMBO_SD181.Text = "181"
        '
        'LBL_SD177
        '
        Me.LBL_SD177.AutoSize = True
        Me.LBL_SD177.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD177.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD177.Location = New System.Drawing.Point(124, 383)
        Me.LBL_SD177.Name = "LBL_SD177"
        Me.LBL_SD177.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD177.TabIndex = 1229
        Me.LBL_SD177.Text = "LBL SD177"
        Me.LBL_SD177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD177
        '
        Me.COMBO_SD177.FormattingEnabled = True
        Me.COMBO_SD177.Location = New System.Drawing.Point(3, 379)
        Me.COMBO_SD177.Name = "COMBO_SD177"
        Me.COMBO_SD177.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD177.TabIndex = 1230
        Me.COMBO_SD177.Text = "177"
        '
        'LBL_SD176
        '
        Me.LBL_SD176.AutoSize = True
        Me.LBL_SD176.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD176.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD176.Location = New System.Drawing.Point(124, 343)
        Me.LBL_SD176.Name = "LBL_SD176"
        Me.LBL_SD176.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD176.TabIndex = 1231
        Me.LBL_SD176.Text = "LBL SD176"
        Me.LBL_SD176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD176
        '
        Me.COMBO_SD176.FormattingEnabled = True
        Me.COMBO_SD176.Location = New System.Drawing.Point(3, 339)
        Me.COMBO_SD176.Name = "COMBO_SD176"
        Me.COMBO_SD176.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD176.TabIndex = 1232
        Me.COMBO_SD176.Text = "176"
        '
        'LBL_SD180
        '
        Me.LBL_SD180.AutoSize = True
        Me.LBL_SD180.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD180.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD180.Location = New System.Drawing.Point(590, 23)
        Me.LBL_SD180.Name = "LBL_SD180"
        Me.LBL_SD180.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD180.TabIndex = 1259
        Me.LBL_SD180.Text = "LBL SD180"
        Me.LBL_SD180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD180
        '
        Me.COMBO_SD180.FormattingEnabled = True
        Me.COMBO_SD180.Location = New System.Drawing.Point(469, 19)
        Me.COMBO_SD180.Name = "COMBO_SD180"
        Me.COMBO_SD180.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD180.TabIndex = 1260
        Me.COMBO_SD180.Text = "180"
        '
        'LBL_SD179
        '
        Me.LBL_SD179.AutoSize = True
        Me.LBL_SD179.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD179.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD179.Location = New System.Drawing.Point(124, 463)
        Me.LBL_SD179.Name = "LBL_SD179"
        Me.LBL_SD179.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD179.TabIndex = 1261
        Me.LBL_SD179.Text = "LBL SD179"
        Me.LBL_SD179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD179
        '
        Me.COMBO_SD179.FormattingEnabled = True
        Me.COMBO_SD179.Location = New System.Drawing.Point(3, 459)
        Me.COMBO_SD179.Name = "COMBO_SD179"
        Me.COMBO_SD179.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD179.TabIndex = 1262
        Me.COMBO_SD179.Text = "179"
        '
        'LBL_SD178
        '
        Me.LBL_SD178.AutoSize = True
        Me.LBL_SD178.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD178.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD178.Location = New System.Drawing.Point(124, 423)
        Me.LBL_SD178.Name = "LBL_SD178"
        Me.LBL_SD178.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD178.TabIndex = 1263
        Me.LBL_SD178.Text = "LBL SD178"
        Me.LBL_SD178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD178
        '
        Me.COMBO_SD178.FormattingEnabled = True
        Me.COMBO_SD178.Location = New System.Drawing.Point(3, 419)
        Me.COMBO_SD178.Name = "COMBO_SD178"
        Me.COMBO_SD178.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD178.TabIndex = 1264
        Me.COMBO_SD178.Text = "178"
        '
        'COMBO_SD96
        '
        Me.COMBO_SD96.FormattingEnabled = True
        Me.COMBO_SD96.Location = New System.Drawing.Point(3, 14)
        Me.COMBO_SD96.Name = "COMBO_SD96"
        Me.COMBO_SD96.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD96.TabIndex = 1290
        Me.COMBO_SD96.Text = "96"
        '
        'LBL_SD143
        '
        Me.LBL_SD143.AutoSize = True
        Me.LBL_SD143.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD143.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD143.Location = New System.Drawing.Point(595, 465)
        Me.LBL_SD143.Name = "LBL_SD143"
        Me.LBL_SD143.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD143.TabIndex = 1267
        Me.LBL_SD143.Text = "LBL SD143"
        Me.LBL_SD143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD143
        '
        Me.COMBO_SD143.FormattingEnabled = True
        Me.COMBO_SD143.Location = New System.Drawing.Point(474, 461)
        Me.COMBO_SD143.Name = "COMBO_SD143"
        Me.COMBO_SD143.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD143.TabIndex = 1268
        Me.COMBO_SD143.Text = "143"
        '
        'LBL_SD96
        '
        Me.LBL_SD96.AutoSize = True
        Me.LBL_SD96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD96.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD96.Location = New System.Drawing.Point(124, 18)
        Me.LBL_SD96.Name = "LBL_SD96"
        Me.LBL_SD96.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD96.TabIndex = 1289
        Me.LBL_SD96.Tag = ""
        Me.LBL_SD96.Text = "LBL SD96"
        Me.LBL_SD96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD142
        '
        Me.LBL_SD142.AutoSize = True
        Me.LBL_SD142.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD142.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD142.Location = New System.Drawing.Point(595, 424)
        Me.LBL_SD142.Name = "LBL_SD142"
        Me.LBL_SD142.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD142.TabIndex = 1269
        Me.LBL_SD142.Text = "LBL SD142"
        Me.LBL_SD142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD79
        '
        Me.LBL_SD79.AutoSize = True
        Me.LBL_SD79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD79.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD79.Location = New System.Drawing.Point(123, 304)
        Me.LBL_SD79.Name = "LBL_SD79"
        Me.LBL_SD79.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD79.TabIndex = 1233
        Me.LBL_SD79.Text = "LBL SD79"
        Me.LBL_SD79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD79
        '
        Me.COMBO_SD79.FormattingEnabled = True
        Me.COMBO_SD79.Location = New System.Drawing.Point(2, 300)
        Me.COMBO_SD79.Name = "COMBO_SD79"
        Me.COMBO_SD79.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD79.TabIndex = 1234
        Me.COMBO_SD79.Text = "79"
        '
        'LBL_SD78
        '
        Me.LBL_SD78.AutoSize = True
        Me.LBL_SD78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD78.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD78.Location = New System.Drawing.Point(123, 263)
        Me.LBL_SD78.Name = "LBL_SD78"
        Me.LBL_SD78.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD78.TabIndex = 1235
        Me.LBL_SD78.Text = "LBL SD78"
        Me.LBL_SD78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD78
        '
        Me.COMBO_SD78.FormattingEnabled = True
        Me.COMBO_SD78.Location = New System.Drawing.Point(2, 259)
        Me.COMBO_SD78.Name = "COMBO_SD78"
        Me.COMBO_SD78.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD78.TabIndex = 1236
        Me.COMBO_SD78.Text = "78"
        '
        'LBL_SD77
        '
        Me.LBL_SD77.AutoSize = True
        Me.LBL_SD77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD77.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD77.Location = New System.Drawing.Point(123, 222)
        Me.LBL_SD77.Name = "LBL_SD77"
        Me.LBL_SD77.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD77.TabIndex = 1237
        Me.LBL_SD77.Text = "LBL SD77"
        Me.LBL_SD77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD77
        '
        Me.COMBO_SD77.FormattingEnabled = True
        Me.COMBO_SD77.Location = New System.Drawing.Point(2, 218)
        Me.COMBO_SD77.Name = "COMBO_SD77"
        Me.COMBO_SD77.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD77.TabIndex = 1238
        Me.COMBO_SD77.Text = "77"
        '
        'LBL_SD76
        '
        Me.LBL_SD76.AutoSize = True
        Me.LBL_SD76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD76.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD76.Location = New System.Drawing.Point(123, 181)
        Me.LBL_SD76.Name = "LBL_SD76"
        Me.LBL_SD76.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD76.TabIndex = 1239
        Me.LBL_SD76.Text = "LBL SD76"
        Me.LBL_SD76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD76
        '
        Me.COMBO_SD76.FormattingEnabled = True
        Me.COMBO_SD76.Location = New System.Drawing.Point(2, 177)
        Me.COMBO_SD76.Name = "COMBO_SD76"
        Me.COMBO_SD76.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD76.TabIndex = 1240
        Me.COMBO_SD76.Text = "76"
        '
        'LBL_SD75
        '
        Me.LBL_SD75.AutoSize = True
        Me.LBL_SD75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD75.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD75.Location = New System.Drawing.Point(123, 140)
        Me.LBL_SD75.Name = "LBL_SD75"
        Me.LBL_SD75.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD75.TabIndex = 1241
        Me.LBL_SD75.Text = "LBL SD75"
        Me.LBL_SD75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD75
        '
        Me.COMBO_SD75.FormattingEnabled = True
        Me.COMBO_SD75.Location = New System.Drawing.Point(2, 136)
        Me.COMBO_SD75.Name = "COMBO_SD75"
        Me.COMBO_SD75.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD75.TabIndex = 1242
        Me.COMBO_SD75.Text = "75"
        '
        'LBL_SD74
        '
        Me.LBL_SD74.AutoSize = True
        Me.LBL_SD74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD74.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD74.Location = New System.Drawing.Point(123, 99)
        Me.LBL_SD74.Name = "LBL_SD74"
        Me.LBL_SD74.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD74.TabIndex = 1243
        Me.LBL_SD74.Text = "LBL SD74"
        Me.LBL_SD74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD74
        '
        Me.COMBO_SD74.FormattingEnabled = True
        Me.COMBO_SD74.Location = New System.Drawing.Point(2, 95)
        Me.COMBO_SD74.Name = "COMBO_SD74"
        Me.COMBO_SD74.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD74.TabIndex = 1244
        Me.COMBO_SD74.Text = "74"
        '
        'LBL_SD73
        '
        Me.LBL_SD73.AutoSize = True
        Me.LBL_SD73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD73.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD73.Location = New System.Drawing.Point(123, 58)
        Me.LBL_SD73.Name = "LBL_SD73"
        Me.LBL_SD73.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD73.TabIndex = 1245
        Me.LBL_SD73.Text = "LBL SD73"
        Me.LBL_SD73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD73
        '
        Me.COMBO_SD73.FormattingEnabled = True
        Me.COMBO_SD73.Location = New System.Drawing.Point(2, 54)
        Me.COMBO_SD73.Name = "COMBO_SD73"
        Me.COMBO_SD73.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD73.TabIndex = 1246
        Me.COMBO_SD73.Text = "73"
        '
        'LBL_SD72
        '
        Me.LBL_SD72.AutoSize = True
        Me.LBL_SD72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD72.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD72.Location = New System.Drawing.Point(123, 17)
        Me.LBL_SD72.Name = "LBL_SD72"
        Me.LBL_SD72.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD72.TabIndex = 1247
        Me.LBL_SD72.Text = "LBL SD72"
        Me.LBL_SD72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD72
        '
        Me.COMBO_SD72.FormattingEnabled = True
        Me.COMBO_SD72.Location = New System.Drawing.Point(2, 13)
        Me.COMBO_SD72.Name = "COMBO_SD72"
        Me.COMBO_SD72.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD72.TabIndex = 1248
        Me.COMBO_SD72.Text = "72"
        '
        'COMBO_SD142
        '
        Me.COMBO_SD142.FormattingEnabled = True
        Me.COMBO_SD142.Location = New System.Drawing.Point(474, 420)
        Me.COMBO_SD142.Name = "COMBO_SD142"
        Me.COMBO_SD142.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD142.TabIndex = 1270
        Me.COMBO_SD142.Text = "142"
        '
        'SD3
        '
        Me.SD3.BackColor = System.Drawing.Color.Silver
        Me.SD3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SD3.Controls.Add(Me.BTN_SD95)
        Me.SD3.Controls.Add(Me.BTN_SD94)
        Me.SD3.Controls.Add(Me.BTN_SD93)
        Me.SD3.Controls.Add(Me.BTN_SD92)
        Me.SD3.Controls.Add(Me.BTN_SD91)
        Me.SD3.Controls.Add(Me.BTN_SD90)
        Me.SD3.Controls.Add(Me.BTN_SD89)
        Me.SD3.Controls.Add(Me.BTN_SD88)
        Me.SD3.Controls.Add(Me.BTN_SD87)
        Me.SD3.Controls.Add(Me.BTN_SD86)
        Me.SD3.Controls.Add(Me.BTN_SD85)
        Me.SD3.Controls.Add(Me.BTN_SD84)
        Me.SD3.Controls.Add(Me.COMBO_SD84)
        Me.SD3.Controls.Add(Me.LBL_SD84)
        Me.SD3.Controls.Add(Me.LBL_SD95)
        Me.SD3.Controls.Add(Me.COMBO_SD85)
        Me.SD3.Controls.Add(Me.COMBO_SD95)
        Me.SD3.Controls.Add(Me.LBL_SD85)
        Me.SD3.Controls.Add(Me.LBL_SD94)
        Me.SD3.Controls.Add(Me.COMBO_SD86)
        Me.SD3.Controls.Add(Me.COMBO_SD94)
        Me.SD3.Controls.Add(Me.LBL_SD86)
        Me.SD3.Controls.Add(Me.LBL_SD93)
        Me.SD3.Controls.Add(Me.COMBO_SD87)
        Me.SD3.Controls.Add(Me.COMBO_SD93)
        Me.SD3.Controls.Add(Me.LBL_SD87)
        Me.SD3.Controls.Add(Me.LBL_SD92)
        Me.SD3.Controls.Add(Me.COMBO_SD88)
        Me.SD3.Controls.Add(Me.COMBO_SD92)
        Me.SD3.Controls.Add(Me.LBL_SD88)
        Me.SD3.Controls.Add(Me.LBL_SD91)
        Me.SD3.Controls.Add(Me.COMBO_SD89)
        Me.SD3.Controls.Add(Me.COMBO_SD91)
        Me.SD3.Controls.Add(Me.LBL_SD89)
        Me.SD3.Controls.Add(Me.LBL_SD90)
        Me.SD3.Controls.Add(Me.COMBO_SD90)
        Me.SD3.Controls.Add(Me.COMBO_SD82)
        Me.SD3.Controls.Add(Me.LBL_SD82)
        Me.SD3.Controls.Add(Me.COMBO_SD83)
        Me.SD3.Controls.Add(Me.BTN_SD83)
        Me.SD3.Controls.Add(Me.LBL_SD83)
        Me.SD3.Controls.Add(Me.BTN_SD82)
        Me.SD3.Controls.Add(Me.BTN_SD81)
        Me.SD3.Controls.Add(Me.BTN_SD80)
        Me.SD3.Controls.Add(Me.COMBO_SD80)
        Me.SD3.Controls.Add(Me.LBL_SD80)
        Me.SD3.Controls.Add(Me.COMBO_SD81)
        Me.SD3.Controls.Add(Me.LBL_SD81)
        Me.SD3.Controls.Add(Me.LBL_SD79)
        Me.SD3.Controls.Add(Me.COMBO_SD79)
        Me.SD3.Controls.Add(Me.LBL_SD78)
        Me.SD3.Controls.Add(Me.COMBO_SD78)
        Me.SD3.Controls.Add(Me.LBL_SD77)
        Me.SD3.Controls.Add(Me.COMBO_SD77)
        Me.SD3.Controls.Add(Me.LBL_SD76)
        Me.SD3.Controls.Add(Me.COMBO_SD76)
        Me.SD3.Controls.Add(Me.LBL_SD75)
        Me.SD3.Controls.Add(Me.COMBO_SD75)
        Me.SD3.Controls.Add(Me.LBL_SD74)
        Me.SD3.Controls.Add(Me.COMBO_SD74)
        Me.SD3.Controls.Add(Me.LBL_SD73)
        Me.SD3.Controls.Add(Me.COMBO_SD73)
        Me.SD3.Controls.Add(Me.LBL_SD72)
        Me.SD3.Controls.Add(Me.COMBO_SD72)
        Me.SD3.Controls.Add(Me.BTN_SD79)
        Me.SD3.Controls.Add(Me.BTN_SD72)
        Me.SD3.Controls.Add(Me.BTN_SD78)
        Me.SD3.Controls.Add(Me.BTN_SD73)
        Me.SD3.Controls.Add(Me.BTN_SD77)
        Me.SD3.Controls.Add(Me.BTN_SD74)
        Me.SD3.Controls.Add(Me.BTN_SD76)
        Me.SD3.Controls.Add(Me.BTN_SD75)
        Me.SD3.Location = New System.Drawing.Point(4, 25)
        Me.SD3.Name = "SD3"
        Me.SD3.Size = New System.Drawing.Size(986, 512)
        Me.SD3.TabIndex = 2
        Me.SD3.Text = "SD3"
        '
        'BTN_SD95
        '
        Me.BTN_SD95.BackColor = System.Drawing.Color.Red
        Me.BTN_SD95.ForeColor = System.Drawing.Color.White
        Me.BTN_SD95.Location = New System.Drawing.Point(515, 461)
        Me.BTN_SD95.Name = "BTN_SD95"
        Me.BTN_SD95.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD95.TabIndex = 1411
        Me.BTN_SD95.Text = "95"
        Me.BTN_SD95.UseVisualStyleBackColor = False
        '
        'BTN_SD94
        '
        Me.BTN_SD94.BackColor = System.Drawing.Color.Red
        Me.BTN_SD94.ForeColor = System.Drawing.Color.White
        Me.BTN_SD94.Location = New System.Drawing.Point(515, 420)
        Me.BTN_SD94.Name = "BTN_SD94"
        Me.BTN_SD94.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD94.TabIndex = 1410
        Me.BTN_SD94.Text = "94"
        Me.BTN_SD94.UseVisualStyleBackColor = False
        '
        'BTN_SD93
        '
        Me.BTN_SD93.BackColor = System.Drawing.Color.Red
        Me.BTN_SD93.ForeColor = System.Drawing.Color.White
        Me.BTN_SD93.Location = New System.Drawing.Point(515, 379)
        Me.BTN_SD93.Name = "BTN_SD93"
        Me.BTN_SD93.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD93.TabIndex = 1409
        Me.BTN_SD93.Text = "93"
        Me.BTN_SD93.UseVisualStyleBackColor = False
        '
        'BTN_SD92
        '
        Me.BTN_SD92.BackColor = System.Drawing.Color.Red
        Me.BTN_SD92.ForeColor = System.Drawing.Color.White
        Me.BTN_SD92.Location = New System.Drawing.Point(515, 338)
        Me.BTN_SD92.Name = "BTN_SD92"
        Me.BTN_SD92.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD92.TabIndex = 1408
        Me.BTN_SD92.Text = "92"
        Me.BTN_SD92.UseVisualStyleBackColor = False
        '
        'BTN_SD91
        '
        Me.BTN_SD91.BackColor = System.Drawing.Color.Red
        Me.BTN_SD91.ForeColor = System.Drawing.Color.White
        Me.BTN_SD91.Location = New System.Drawing.Point(515, 297)
        Me.BTN_SD91.Name = "BTN_SD91"
        Me.BTN_SD91.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD91.TabIndex = 1407
        Me.BTN_SD91.Text = "91"
        Me.BTN_SD91.UseVisualStyleBackColor = False
        '
        'BTN_SD90
        '
        Me.BTN_SD90.BackColor = System.Drawing.Color.Red
        Me.BTN_SD90.ForeColor = System.Drawing.Color.White
        Me.BTN_SD90.Location = New System.Drawing.Point(515, 256)
        Me.BTN_SD90.Name = "BTN_SD90"
        Me.BTN_SD90.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD90.TabIndex = 1406
        Me.BTN_SD90.Text = "90"
        Me.BTN_SD90.UseVisualStyleBackColor = False
        '
        'BTN_SD89
        '
        Me.BTN_SD89.BackColor = System.Drawing.Color.Red
        Me.BTN_SD89.ForeColor = System.Drawing.Color.White
        Me.BTN_SD89.Location = New System.Drawing.Point(515, 215)
        Me.BTN_SD89.Name = "BTN_SD89"
        Me.BTN_SD89.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD89.TabIndex = 1405
        Me.BTN_SD89.Text = "89"
        Me.BTN_SD89.UseVisualStyleBackColor = False
        '
        'BTN_SD88
        '
        Me.BTN_SD88.BackColor = System.Drawing.Color.Red
        Me.BTN_SD88.ForeColor = System.Drawing.Color.White
        Me.BTN_SD88.Location = New System.Drawing.Point(515, 174)
        Me.BTN_SD88.Name = "BTN_SD88"
        Me.BTN_SD88.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD88.TabIndex = 1404
        Me.BTN_SD88.Text = "88"
        Me.BTN_SD88.UseVisualStyleBackColor = False
        '
        'BTN_SD87
        '
        Me.BTN_SD87.BackColor = System.Drawing.Color.Red
        Me.BTN_SD87.ForeColor = System.Drawing.Color.White
        Me.BTN_SD87.Location = New System.Drawing.Point(515, 133)
        Me.BTN_SD87.Name = "BTN_SD87"
        Me.BTN_SD87.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD87.TabIndex = 1403
        Me.BTN_SD87.Text = "87"
        Me.BTN_SD87.UseVisualStyleBackColor = False
        '
        'BTN_SD86
        '
        Me.BTN_SD86.BackColor = System.Drawing.Color.Red
        Me.BTN_SD86.ForeColor = System.Drawing.Color.White
        Me.BTN_SD86.Location = New System.Drawing.Point(515, 92)
        Me.BTN_SD86.Name = "BTN_SD86"
        Me.BTN_SD86.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD86.TabIndex = 1402
        Me.BTN_SD86.Text = "86"
        Me.BTN_SD86.UseVisualStyleBackColor = False
        '
        'BTN_SD85
        '
        Me.BTN_SD85.BackColor = System.Drawing.Color.Red
        Me.BTN_SD85.ForeColor = System.Drawing.Color.White
        Me.BTN_SD85.Location = New System.Drawing.Point(515, 51)
        Me.BTN_SD85.Name = "BTN_SD85"
        Me.BTN_SD85.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD85.TabIndex = 1401
        Me.BTN_SD85.Text = "85"
        Me.BTN_SD85.UseVisualStyleBackColor = False
        '
        'BTN_SD84
        '
        Me.BTN_SD84.BackColor = System.Drawing.Color.Red
        Me.BTN_SD84.ForeColor = System.Drawing.Color.White
        Me.BTN_SD84.Location = New System.Drawing.Point(515, 10)
        Me.BTN_SD84.Name = "BTN_SD84"
        Me.BTN_SD84.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD84.TabIndex = 1400
        Me.BTN_SD84.Text = "84"
        Me.BTN_SD84.UseVisualStyleBackColor = False
        '
        'COMBO_SD84
        '
        Me.COMBO_SD84.FormattingEnabled = True
    End Sub

End Class

Partial Class FRM_S_Digitais
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.COMBO_SD111.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD111.TabIndex = 1222
        Me.COMBO_SD111.Text = "111"
        '
        'LBL_SD129
        '
        Me.LBL_SD129.AutoSize = True
        Me.LBL_SD129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD129.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD129.Location = New System.Drawing.Point(124, 383)
        Me.LBL_SD129.Name = "LBL_SD129"
        Me.LBL_SD129.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD129.TabIndex = 1229
        Me.LBL_SD129.Text = "LBL SD129"
        Me.LBL_SD129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD129
        '
        Me.COMBO_SD129.FormattingEnabled = True
        Me.COMBO_SD129.Location = New System.Drawing.Point(3, 379)
        Me.COMBO_SD129.Name = "COMBO_SD129"
        Me.COMBO_SD129.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD129.TabIndex = 1230
        Me.COMBO_SD129.Text = "129"
        '
        'LBL_SD128
        '
        Me.LBL_SD128.AutoSize = True
        Me.LBL_SD128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD128.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD128.Location = New System.Drawing.Point(124, 342)
        Me.LBL_SD128.Name = "LBL_SD128"
        Me.LBL_SD128.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD128.TabIndex = 1231
        Me.LBL_SD128.Text = "LBL SD128"
        Me.LBL_SD128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD128
        '
        Me.COMBO_SD128.FormattingEnabled = True
        Me.COMBO_SD128.Location = New System.Drawing.Point(3, 338)
        Me.COMBO_SD128.Name = "COMBO_SD128"
        Me.COMBO_SD128.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD128.TabIndex = 1232
        Me.COMBO_SD128.Text = "128"
        '
        'LBL_SD127
        '
        Me.LBL_SD127.AutoSize = True
        Me.LBL_SD127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD127.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD127.Location = New System.Drawing.Point(124, 301)
        Me.LBL_SD127.Name = "LBL_SD127"
        Me.LBL_SD127.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD127.TabIndex = 1233
        Me.LBL_SD127.Text = "LBL SD127"
        Me.LBL_SD127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD127
        '
        Me.COMBO_SD127.FormattingEnabled = True
        Me.COMBO_SD127.Location = New System.Drawing.Point(3, 297)
        Me.COMBO_SD127.Name = "COMBO_SD127"
        Me.COMBO_SD127.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD127.TabIndex = 1234
        Me.COMBO_SD127.Text = "127"
        '
        'LBL_SD126
        '
        Me.LBL_SD126.AutoSize = True
        Me.LBL_SD126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD126.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD126.Location = New System.Drawing.Point(124, 260)
        Me.LBL_SD126.Name = "LBL_SD126"
        Me.LBL_SD126.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD126.TabIndex = 1235
        Me.LBL_SD126.Text = "LBL SD126"
        Me.LBL_SD126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD126
        '
        Me.COMBO_SD126.FormattingEnabled = True
        Me.COMBO_SD126.Location = New System.Drawing.Point(3, 256)
        Me.COMBO_SD126.Name = "COMBO_SD126"
        Me.COMBO_SD126.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD126.TabIndex = 1236
        Me.COMBO_SD126.Text = "126"
        '
        'LBL_SD125
        '
        Me.LBL_SD125.AutoSize = True
        Me.LBL_SD125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD125.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD125.Location = New System.Drawing.Point(124, 219)
        Me.LBL_SD125.Name = "LBL_SD125"
        Me.LBL_SD125.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD125.TabIndex = 1237
        Me.LBL_SD125.Text = "LBL SD125"
        Me.LBL_SD125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD125
        '
        Me.COMBO_SD125.FormattingEnabled = True
        Me.COMBO_SD125.Location = New System.Drawing.Point(3, 215)
        Me.COMBO_SD125.Name = "COMBO_SD125"
        Me.COMBO_SD125.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD125.TabIndex = 1238
        Me.COMBO_SD125.Text = "125"
        '
        'LBL_SD124
        '
        Me.LBL_SD124.AutoSize = True
        Me.LBL_SD124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD124.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD124.Location = New System.Drawing.Point(124, 178)
        Me.LBL_SD124.Name = "LBL_SD124"
        Me.LBL_SD124.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD124.TabIndex = 1239
        Me.LBL_SD124.Text = "LBL SD124"
        Me.LBL_SD124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD124
        '
        Me.COMBO_SD124.FormattingEnabled = True
        Me.COMBO_SD124.Location = New System.Drawing.Point(3, 174)
        Me.COMBO_SD124.Name = "COMBO_SD124"
        Me.COMBO_SD124.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD124.TabIndex = 1240
        Me.COMBO_SD124.Text = "124"
        '
        'LBL_SD123
        '
        Me.LBL_SD123.AutoSize = True
        Me.LBL_SD123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD123.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD123.Location = New System.Drawing.Point(124, 137)
        Me.LBL_SD123.Name = "LBL_SD123"
        Me.LBL_SD123.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD123.TabIndex = 1241
        Me.LBL_SD123.Text = "LBL SD123"
        Me.LBL_SD123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD123
        '
        Me.COMBO_SD123.FormattingEnabled = True
        Me.COMBO_SD123.Location = New System.Drawing.Point(3, 133)
        Me.COMBO_SD123.Name = "COMBO_SD123"
        Me.COMBO_SD123.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD123.TabIndex = 1242
        Me.COMBO_SD123.Text = "123"
        '
        'LBL_SD122
        '
        Me.LBL_SD122.AutoSize = True
        Me.LBL_SD122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD122.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD122.Location = New System.Drawing.Point(124, 96)
        Me.LBL_SD122.Name = "LBL_SD122"
        Me.LBL_SD122.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD122.TabIndex = 1243
        Me.LBL_SD122.Text = "LBL SD122"
        Me.LBL_SD122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD122
        '
        Me.COMBO_SD122.FormattingEnabled = True
        Me.COMBO_SD122.Location = New System.Drawing.Point(3, 92)
        Me.COMBO_SD122.Name = "COMBO_SD122"
        Me.COMBO_SD122.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD122.TabIndex = 1244
        Me.COMBO_SD122.Text = "122"
        '
        'LBL_SD121
        '
        Me.LBL_SD121.AutoSize = True
        Me.LBL_SD121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD121.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD121.Location = New System.Drawing.Point(124, 55)
        Me.LBL_SD121.Name = "LBL_SD121"
        Me.LBL_SD121.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD121.TabIndex = 1245
        Me.LBL_SD121.Text = "LBL SD121"
        Me.LBL_SD121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD121
        '
        Me.COMBO_SD121.FormattingEnabled = True
        Me.COMBO_SD121.Location = New System.Drawing.Point(3, 51)
        Me.COMBO_SD121.Name = "COMBO_SD121"
        Me.COMBO_SD121.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD121.TabIndex = 1246
        Me.COMBO_SD121.Text = "121"
        '
        'LBL_SD120
        '
        Me.LBL_SD120.AutoSize = True
        Me.LBL_SD120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD120.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD120.Location = New System.Drawing.Point(124, 14)
        Me.LBL_SD120.Name = "LBL_SD120"
        Me.LBL_SD120.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD120.TabIndex = 1247
        Me.LBL_SD120.Text = "LBL SD120"
        Me.LBL_SD120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD120
        '
        Me.COMBO_SD120.FormattingEnabled = True
        Me.COMBO_SD120.Location = New System.Drawing.Point(3, 10)
        Me.COMBO_SD120.Name = "COMBO_SD120"
        Me.COMBO_SD120.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD120.TabIndex = 1248
        Me.COMBO_SD120.Text = "120"
        '
        'LBL_SD132
        '
        Me.LBL_SD132.AutoSize = True
        Me.LBL_SD132.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD132.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD132.Location = New System.Drawing.Point(595, 14)
        Me.LBL_SD132.Name = "LBL_SD132"
        Me.LBL_SD132.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD132.TabIndex = 1259
        Me.LBL_SD132.Text = "LBL SD132"
        Me.LBL_SD132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD132
        '
        Me.COMBO_SD132.FormattingEnabled = True
        Me.COMBO_SD132.Location = New System.Drawing.Point(474, 10)
        Me.COMBO_SD132.Name = "COMBO_SD132"
        Me.COMBO_SD132.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD132.TabIndex = 1260
        Me.COMBO_SD132.Text = "132"
        '
        'LBL_SD131
        '
        Me.LBL_SD131.AutoSize = True
        Me.LBL_SD131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD131.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD131.Location = New System.Drawing.Point(124, 465)
        Me.LBL_SD131.Name = "LBL_SD131"
        Me.LBL_SD131.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD131.TabIndex = 1261
        Me.LBL_SD131.Text = "LBL SD131"
        Me.LBL_SD131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD131
        '
        Me.COMBO_SD131.FormattingEnabled = True
        Me.COMBO_SD131.Location = New System.Drawing.Point(3, 461)
        Me.COMBO_SD131.Name = "COMBO_SD131"
        Me.COMBO_SD131.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD131.TabIndex = 1262
        Me.COMBO_SD131.Text = "131"
        '
        'LBL_SD130
        '
        Me.LBL_SD130.AutoSize = True
        Me.LBL_SD130.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD130.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD130.Location = New System.Drawing.Point(124, 424)
        Me.LBL_SD130.Name = "LBL_SD130"
        Me.LBL_SD130.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD130.TabIndex = 1263
        Me.LBL_SD130.Text = "LBL SD130"
        Me.LBL_SD130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD130
        '
        Me.COMBO_SD130.FormattingEnabled = True
        Me.COMBO_SD130.Location = New System.Drawing.Point(3, 420)
        Me.COMBO_SD130.Name = "COMBO_SD130"
        Me.COMBO_SD130.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD130.TabIndex = 1264
        Me.COMBO_SD130.Text = "130"
        '
        'LBL_Salvando_SD
        '
        Me.LBL_Salvando_SD.AutoSize = True
        Me.LBL_Salvando_SD.BackColor = System.Drawing.Color.Yellow
        Me.LBL_Salvando_SD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_Salvando_SD.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Salvando_SD.ForeColor = System.Drawing.Color.Black
        Me.LBL_Salvando_SD.Location = New System.Drawing.Point(618, 59)
        Me.LBL_Salvando_SD.Name = "LBL_Salvando_SD"
        Me.LBL_Salvando_SD.Size = New System.Drawing.Size(65, 17)
        Me.LBL_Salvando_SD.TabIndex = 1283
        Me.LBL_Salvando_SD.Text = "SALVANDO"
        Me.LBL_Salvando_SD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SD7
        '
        Me.SD7.BackColor = System.Drawing.Color.Silver
        Me.SD7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SD7.Controls.Add(Me.BTN_SD175)
        Me.SD7.Controls.Add(Me.BTN_SD174)
        Me.SD7.Controls.Add(Me.BTN_SD173)
        Me.SD7.Controls.Add(Me.BTN_SD172)
        Me.SD7.Controls.Add(Me.BTN_SD171)
        Me.SD7.Controls.Add(Me.BTN_SD170)
        Me.SD7.Controls.Add(Me.BTN_SD169)
        Me.SD7.Controls.Add(Me.BTN_SD168)
        Me.SD7.Controls.Add(Me.LBL_SD175)
        Me.SD7.Controls.Add(Me.COMBO_SD175)
        Me.SD7.Controls.Add(Me.LBL_SD174)
        Me.SD7.Controls.Add(Me.COMBO_SD174)
        Me.SD7.Controls.Add(Me.LBL_SD173)
        Me.SD7.Controls.Add(Me.COMBO_SD173)
        Me.SD7.Controls.Add(Me.LBL_SD172)
        Me.SD7.Controls.Add(Me.COMBO_SD172)
        Me.SD7.Controls.Add(Me.LBL_SD171)
        Me.SD7.Controls.Add(Me.COMBO_SD171)
        Me.SD7.Controls.Add(Me.LBL_SD170)
        Me.SD7.Controls.Add(Me.COMBO_SD170)
        Me.SD7.Controls.Add(Me.LBL_SD169)
        Me.SD7.Controls.Add(Me.COMBO_SD169)
        Me.SD7.Controls.Add(Me.LBL_SD168)
        Me.SD7.Controls.Add(Me.COMBO_SD168)
        Me.SD7.Controls.Add(Me.BTN_SD191)
        Me.SD7.Controls.Add(Me.BTN_SD190)
        Me.SD7.Controls.Add(Me.BTN_SD189)
        Me.SD7.Controls.Add(Me.BTN_SD188)
        Me.SD7.Controls.Add(Me.BTN_SD187)
        Me.SD7.Controls.Add(Me.BTN_SD186)
        Me.SD7.Controls.Add(Me.BTN_SD185)
        Me.SD7.Controls.Add(Me.BTN_SD184)
        Me.SD7.Controls.Add(Me.BTN_SD183)
        Me.SD7.Controls.Add(Me.COMBO_SD176)
        Me.SD7.Controls.Add(Me.BTN_SD182)
        Me.SD7.Controls.Add(Me.COMBO_SD178)
        Me.SD7.Controls.Add(Me.BTN_SD181)
        Me.SD7.Controls.Add(Me.LBL_SD178)
        Me.SD7.Controls.Add(Me.BTN_SD180)
        Me.SD7.Controls.Add(Me.COMBO_SD179)
        Me.SD7.Controls.Add(Me.BTN_SD179)
        Me.SD7.Controls.Add(Me.LBL_SD179)
        Me.SD7.Controls.Add(Me.BTN_SD178)
        Me.SD7.Controls.Add(Me.COMBO_SD180)
        Me.SD7.Controls.Add(Me.BTN_SD177)
        Me.SD7.Controls.Add(Me.LBL_SD191)
        Me.SD7.Controls.Add(Me.LBL_SD180)
        Me.SD7.Controls.Add(Me.COMBO_SD191)
        Me.SD7.Controls.Add(Me.BTN_SD176)
        Me.SD7.Controls.Add(Me.LBL_SD190)
        Me.SD7.Controls.Add(Me.LBL_SD176)
        Me.SD7.Controls.Add(Me.COMBO_SD190)
        Me.SD7.Controls.Add(Me.COMBO_SD177)
        Me.SD7.Controls.Add(Me.LBL_SD189)
        Me.SD7.Controls.Add(Me.LBL_SD177)
        Me.SD7.Controls.Add(Me.COMBO_SD189)
        Me.SD7.Controls.Add(Me.COMBO_SD181)
        Me.SD7.Controls.Add(Me.LBL_SD188)
        Me.SD7.Controls.Add(Me.LBL_SD181)
        Me.SD7.Controls.Add(Me.COMBO_SD188)
        Me.SD7.Controls.Add(Me.COMBO_SD182)
        Me.SD7.Controls.Add(Me.LBL_SD187)
        Me.SD7.Controls.Add(Me.LBL_SD182)
        Me.SD7.Controls.Add(Me.COMBO_SD187)
        Me.SD7.Controls.Add(Me.COMBO_SD183)
        Me.SD7.Controls.Add(Me.LBL_SD186)
        Me.SD7.Controls.Add(Me.LBL_SD183)
        Me.SD7.Controls.Add(Me.COMBO_SD186)
        Me.SD7.Controls.Add(Me.COMBO_SD184)
        Me.SD7.Controls.Add(Me.LBL_SD185)
        Me.SD7.Controls.Add(Me.LBL_SD184)
        Me.SD7.Controls.Add(Me.COMBO_SD185)
        Me.SD7.Location = New System.Drawing.Point(4, 25)
        Me.SD7.Name = "SD7"
        Me.SD7.Size = New System.Drawing.Size(986, 512)
        Me.SD7.TabIndex = 4
        Me.SD7.Text = "SD7"
        '
        'BTN_SD175
        '
        Me.BTN_SD175.BackColor = System.Drawing.Color.Red
        Me.BTN_SD175.ForeColor = System.Drawing.Color.White
        Me.BTN_SD175.Location = New System.Drawing.Point(59, 296)
        Me.BTN_SD175.Name = "BTN_SD175"
        Me.BTN_SD175.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD175.TabIndex = 1447
        Me.BTN_SD175.Text = "175"
        Me.BTN_SD175.UseVisualStyleBackColor = False
        '
        'BTN_SD174
        '
        Me.BTN_SD174.BackColor = System.Drawing.Color.Red
        Me.BTN_SD174.ForeColor = System.Drawing.Color.White
        Me.BTN_SD174.Location = New System.Drawing.Point(59, 256)
        Me.BTN_SD174.Name = "BTN_SD174"
        Me.BTN_SD174.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD174.TabIndex = 1446
        Me.BTN_SD174.Text = "174"
        Me.BTN_SD174.UseVisualStyleBackColor = False
        '
        'BTN_SD173
        '
        Me.BTN_SD173.BackColor = System.Drawing.Color.Red
        Me.BTN_SD173.ForeColor = System.Drawing.Color.White
        Me.BTN_SD173.Location = New System.Drawing.Point(59, 216)
        Me.BTN_SD173.Name = "BTN_SD173"
        Me.BTN_SD173.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD173.TabIndex = 1445
        Me.BTN_SD173.Text = "173"
        Me.BTN_SD173.UseVisualStyleBackColor = False
        '
        'BTN_SD172
        '
        Me.BTN_SD172.BackColor = System.Drawing.Color.Red
        Me.BTN_SD172.ForeColor = System.Drawing.Color.White
        Me.BTN_SD172.Location = New System.Drawing.Point(59, 176)
        Me.BTN_SD172.Name = "BTN_SD172"
        Me.BTN_SD172.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD172.TabIndex = 1444
        Me.BTN_SD172.Text = "172"
        Me.BTN_SD172.UseVisualStyleBackColor = False
        '
        'BTN_SD171
        '
        Me.BTN_SD171.BackColor = System.Drawing.Color.Red
        Me.BTN_SD171.ForeColor = System.Drawing.Color.White
        Me.BTN_SD171.Location = New System.Drawing.Point(59, 136)
        Me.BTN_SD171.Name = "BTN_SD171"
        Me.BTN_SD171.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD171.TabIndex = 1443
        Me.BTN_SD171.Text = "171"
        Me.BTN_SD171.UseVisualStyleBackColor = False
        '
        'BTN_SD170
        '
        Me.BTN_SD170.BackColor = System.Drawing.Color.Red
        Me.BTN_SD170.ForeColor = System.Drawing.Color.White
        Me.BTN_SD170.Location = New System.Drawing.Point(59, 96)
        Me.BTN_SD170.Name = "BTN_SD170"
        Me.BTN_SD170.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD170.TabIndex = 1442
        Me.BTN_SD170.Text = "170"
        Me.BTN_SD170.UseVisualStyleBackColor = False
        '
        'BTN_SD169
        '
        Me.BTN_SD169.BackColor = System.Drawing.Color.Red
        Me.BTN_SD169.ForeColor = System.Drawing.Color.White
        Me.BTN_SD169.Location = New System.Drawing.Point(59, 56)
        Me.BTN_SD169.Name = "BTN_SD169"
        Me.BTN_SD169.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD169.TabIndex = 1441
        Me.BTN_SD169.Text = "169"
        Me.BTN_SD169.UseVisualStyleBackColor = False
        '
        'BTN_SD168
        '
        Me.BTN_SD168.BackColor = System.Drawing.Color.Red
        Me.BTN_SD168.ForeColor = System.Drawing.Color.White
        Me.BTN_SD168.Location = New System.Drawing.Point(59, 16)
        Me.BTN_SD168.Name = "BTN_SD168"
        Me.BTN_SD168.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD168.TabIndex = 1440
        Me.BTN_SD168.Text = "168"
        Me.BTN_SD168.UseVisualStyleBackColor = False
        '
        'LBL_SD175
        '
        Me.LBL_SD175.AutoSize = True
        Me.LBL_SD175.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD175.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD175.Location = New System.Drawing.Point(124, 303)
        Me.LBL_SD175.Name = "LBL_SD175"
        Me.LBL_SD175.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD175.TabIndex = 1424
        Me.LBL_SD175.Text = "LBL SD175"
        Me.LBL_SD175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD175
        '
        Me.COMBO_SD175.FormattingEnabled = True
        Me.COMBO_SD175.Location = New System.Drawing.Point(3, 299)
        Me.COMBO_SD175.Name = "COMBO_SD175"
        Me.COMBO_SD175.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD175.TabIndex = 1425
        Me.COMBO_SD175.Text = "175"
        '
        'LBL_SD174
        '
        Me.LBL_SD174.AutoSize = True
        Me.LBL_SD174.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD174.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD174.Location = New System.Drawing.Point(124, 263)
        Me.LBL_SD174.Name = "LBL_SD174"
        Me.LBL_SD174.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD174.TabIndex = 1426
        Me.LBL_SD174.Text = "LBL SD174"
        Me.LBL_SD174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD174
        '
        Me.COMBO_SD174.FormattingEnabled = True
        Me.COMBO_SD174.Location = New System.Drawing.Point(3, 259)
        Me.COMBO_SD174.Name = "COMBO_SD174"
        Me.COMBO_SD174.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD174.TabIndex = 1427
        Me.COMBO_SD174.Text = "174"
        '
        'LBL_SD173
        '
        Me.LBL_SD173.AutoSize = True
        Me.LBL_SD173.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD173.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD173.Location = New System.Drawing.Point(124, 223)
        Me.LBL_SD173.Name = "LBL_SD173"
        Me.LBL_SD173.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD173.TabIndex = 1428
        Me.LBL_SD173.Text = "LBL SD173"
        Me.LBL_SD173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD173
        '
        Me.COMBO_SD173.FormattingEnabled = True
        Me.COMBO_SD173.Location = New System.Drawing.Point(3, 219)
        Me.COMBO_SD173.Name = "COMBO_SD173"
        Me.COMBO_SD173.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD173.TabIndex = 1429
        Me.COMBO_SD173.Text = "173"
        '
        'LBL_SD172
        '
        Me.LBL_SD172.AutoSize = True
        Me.LBL_SD172.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD172.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD172.Location = New System.Drawing.Point(124, 183)
        Me.LBL_SD172.Name = "LBL_SD172"
        Me.LBL_SD172.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD172.TabIndex = 1430
        Me.LBL_SD172.Text = "LBL SD172"
        Me.LBL_SD172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD172
        '
        Me.COMBO_SD172.FormattingEnabled = True
        Me.COMBO_SD172.Location = New System.Drawing.Point(3, 179)
        Me.COMBO_SD172.Name = "COMBO_SD172"
        Me.COMBO_SD172.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD172.TabIndex = 1431
        Me.COMBO_SD172.Text = "172"
        '
        'LBL_SD171
        '
        Me.LBL_SD171.AutoSize = True
        Me.LBL_SD171.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD171.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD171.Location = New System.Drawing.Point(124, 143)
        Me.LBL_SD171.Name = "LBL_SD171"
        Me.LBL_SD171.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD171.TabIndex = 1432
        Me.LBL_SD171.Text = "LBL SD171"
        Me.LBL_SD171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD171
        '
        Me.COMBO_SD171.FormattingEnabled = True
        Me.COMBO_SD171.Location = New System.Drawing.Point(3, 139)
        Me.COMBO_SD171.Name = "COMBO_SD171"
        Me.COMBO_SD171.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD171.TabIndex = 1433
        Me.COMBO_SD171.Text = "171"
        '
        'LBL_SD170
        '
        Me.LBL_SD170.AutoSize = True
        Me.LBL_SD170.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD170.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD170.Location = New System.Drawing.Point(124, 103)
        Me.LBL_SD170.Name = "LBL_SD170"
        Me.LBL_SD170.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD170.TabIndex = 1434
        Me.LBL_SD170.Text = "LBL SD170"
        Me.LBL_SD170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD170
        '
        Me.COMBO_SD170.FormattingEnabled = True
        Me.COMBO_SD170.Location = New System.Drawing.Point(3, 99)
        Me.COMBO_SD170.Name = "COMBO_SD170"
        Me.COMBO_SD170.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD170.TabIndex = 1435
        Me.COMBO_SD170.Text = "170"
        '
        'LBL_SD169
        '
        Me.LBL_SD169.AutoSize = True
        Me.LBL_SD169.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD169.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD169.Location = New System.Drawing.Point(124, 63)
        Me.LBL_SD169.Name = "LBL_SD169"
        Me.LBL_SD169.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD169.TabIndex = 1436
        Me.LBL_SD169.Text = "LBL SD169"
        Me.LBL_SD169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD169
        '
        Me.COMBO_SD169.FormattingEnabled = True
        Me.COMBO_SD169.Location = New System.Drawing.Point(3, 59)
        Me.COMBO_SD169.Name = "COMBO_SD169"
        Me.COMBO_SD169.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD169.TabIndex = 1437
        Me.COMBO_SD169.Text = "169"
        '
        'LBL_SD168
        '
        Me.LBL_SD168.AutoSize = True
        Me.LBL_SD168.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD168.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD168.Location = New System.Drawing.Point(124, 23)
        Me.LBL_SD168.Name = "LBL_SD168"
        Me.LBL_SD168.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD168.TabIndex = 1438
        Me.LBL_SD168.Text = "LBL SD168"
        Me.LBL_SD168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD168
        '
        Me.COMBO_SD168.FormattingEnabled = True
        Me.COMBO_SD168.Location = New System.Drawing.Point(3, 19)
        Me.COMBO_SD168.Name = "COMBO_SD168"
        Me.COMBO_SD168.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD168.TabIndex = 1439
        Me.COMBO_SD168.Text = "168"
        '
        'LBL_SD0
        '
        Me.LBL_SD0.AutoSize = True
        Me.LBL_SD0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD0.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD0.Location = New System.Drawing.Point(132, 18)
        Me.LBL_SD0.Name = "LBL_SD0"
        Me.LBL_SD0.Size = New System.Drawing.Size(60, 16)
        Me.LBL_SD0.TabIndex = 1278
        Me.LBL_SD0.Text = "LBL SD0"
        Me.LBL_SD0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD47
        '
        Me.LBL_SD47.AutoSize = True
        Me.LBL_SD47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD47.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD47.Location = New System.Drawing.Point(600, 469)
        Me.LBL_SD47.Name = "LBL_SD47"
        Me.LBL_SD47.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD47.TabIndex = 1171
        Me.LBL_SD47.Text = "LBL SD47"
        Me.LBL_SD47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD0
        '
        Me.COMBO_SD0.FormattingEnabled = True
        Me.COMBO_SD0.Location = New System.Drawing.Point(2, 14)
        Me.COMBO_SD0.Name = "COMBO_SD0"
        Me.COMBO_SD0.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD0.TabIndex = 1279
        Me.COMBO_SD0.Text = "0"
        '
        'COMBO_SD47
        '
        Me.COMBO_SD47.FormattingEnabled = True
        Me.COMBO_SD47.Location = New System.Drawing.Point(470, 465)
        Me.COMBO_SD47.Name = "COMBO_SD47"
        Me.COMBO_SD47.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD47.TabIndex = 1172
        Me.COMBO_SD47.Text = "47"
        '
        'LBL_SD46
        '
        Me.LBL_SD46.AutoSize = True
        Me.LBL_SD46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD46.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD46.Location = New System.Drawing.Point(600, 428)
        Me.LBL_SD46.Name = "LBL_SD46"
        Me.LBL_SD46.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD46.TabIndex = 1173
        Me.LBL_SD46.Text = "LBL SD46"
        Me.LBL_SD46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD46
        '
        Me.COMBO_SD46.FormattingEnabled = True
        Me.COMBO_SD46.Location = New System.Drawing.Point(470, 424)
        Me.COMBO_SD46.Name = "COMBO_SD46"
        Me.COMBO_SD46.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD46.TabIndex = 1174
        Me.COMBO_SD46.Text = "46"
        '
        'LBL_SD45
        '
        Me.LBL_SD45.AutoSize = True
        Me.LBL_SD45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD45.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD45.Location = New System.Drawing.Point(600, 387)
        Me.LBL_SD45.Name = "LBL_SD45"
        Me.LBL_SD45.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD45.TabIndex = 1175
        Me.LBL_SD45.Text = "LBL SD45"
        Me.LBL_SD45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD1
        '
        Me.COMBO_SD1.FormattingEnabled = True
        Me.COMBO_SD1.Location = New System.Drawing.Point(2, 55)
        Me.COMBO_SD1.Name = "COMBO_SD1"
        Me.COMBO_SD1.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD1.TabIndex = 1097
        Me.COMBO_SD1.Text = "1"
        '
        'LBL_SD2
        '
        Me.LBL_SD2.AutoSize = True
        Me.LBL_SD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD2.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD2.Location = New System.Drawing.Point(132, 100)
        Me.LBL_SD2.Name = "LBL_SD2"
        Me.LBL_SD2.Size = New System.Drawing.Size(60, 16)
        Me.LBL_SD2.TabIndex = 1098
        Me.LBL_SD2.Text = "LBL SD2"
        Me.LBL_SD2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD2
        '
        Me.COMBO_SD2.FormattingEnabled = True
        Me.COMBO_SD2.Location = New System.Drawing.Point(2, 96)
        Me.COMBO_SD2.Name = "COMBO_SD2"
        Me.COMBO_SD2.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD2.TabIndex = 1099
        Me.COMBO_SD2.Text = "2"
        '
        'LBL_SD3
        '
        Me.LBL_SD3.AutoSize = True
        Me.LBL_SD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD3.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD3.Location = New System.Drawing.Point(132, 141)
        Me.LBL_SD3.Name = "LBL_SD3"
        Me.LBL_SD3.Size = New System.Drawing.Size(60, 16)
        Me.LBL_SD3.TabIndex = 1100
        Me.LBL_SD3.Text = "LBL SD3"
        Me.LBL_SD3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD3
        '
        Me.COMBO_SD3.FormattingEnabled = True
        Me.COMBO_SD3.Location = New System.Drawing.Point(2, 137)
        Me.COMBO_SD3.Name = "COMBO_SD3"
        Me.COMBO_SD3.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD3.TabIndex = 1101
        Me.COMBO_SD3.Text = "3"
        '
        'LBL_SD4
        '
        Me.LBL_SD4.AutoSize = True
        Me.LBL_SD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD4.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD4.Location = New System.Drawing.Point(132, 182)
        Me.LBL_SD4.Name = "LBL_SD4"
        Me.LBL_SD4.Size = New System.Drawing.Size(60, 16)
        Me.LBL_SD4.TabIndex = 1102
        Me.LBL_SD4.Text = "LBL SD4"
        Me.LBL_SD4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD4
        '
        Me.COMBO_SD4.FormattingEnabled = True
        Me.COMBO_SD4.Location = New System.Drawing.Point(2, 178)
        Me.COMBO_SD4.Name = "COMBO_SD4"
        Me.COMBO_SD4.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD4.TabIndex = 1103
        Me.COMBO_SD4.Text = "4"
        '
        'LBL_SD5
        '
        Me.LBL_SD5.AutoSize = True
        Me.LBL_SD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD5.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD5.Location = New System.Drawing.Point(132, 223)
        Me.LBL_SD5.Name = "LBL_SD5"
        Me.LBL_SD5.Size = New System.Drawing.Size(60, 16)
        Me.LBL_SD5.TabIndex = 1104
        Me.LBL_SD5.Text = "LBL SD5"
        Me.LBL_SD5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD5
        '
        Me.COMBO_SD5.FormattingEnabled = True
        Me.COMBO_SD5.Location = New System.Drawing.Point(2, 219)
        Me.COMBO_SD5.Name = "COMBO_SD5"
        Me.COMBO_SD5.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD5.TabIndex = 1106
        Me.COMBO_SD5.Text = "5"
        '
        'LBL_SD6
        '
        Me.LBL_SD6.AutoSize = True
        Me.LBL_SD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD6.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD6.Location = New System.Drawing.Point(132, 264)
        Me.LBL_SD6.Name = "LBL_SD6"
        Me.LBL_SD6.Size = New System.Drawing.Size(60, 16)
        Me.LBL_SD6.TabIndex = 1107
        Me.LBL_SD6.Text = "LBL SD6"
        Me.LBL_SD6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD6
        '
        Me.COMBO_SD6.FormattingEnabled = True
        Me.COMBO_SD6.Location = New System.Drawing.Point(2, 260)
        Me.COMBO_SD6.Name = "COMBO_SD6"
        Me.COMBO_SD6.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD6.TabIndex = 1108
        Me.COMBO_SD6.Text = "6"
        '
        'TABCONF_S_Digitais
        '
        Me.TABCONF_S_Digitais.Controls.Add(Me.SD0)
        Me.TABCONF_S_Digitais.Controls.Add(Me.SD1)
        Me.TABCONF_S_Digitais.Controls.Add(Me.SD2)
        Me.TABCONF_S_Digitais.Controls.Add(Me.SD3)
        Me.TABCONF_S_Digitais.Controls.Add(Me.SD4)
        Me.TABCONF_S_Digitais.Controls.Add(Me.SD5)
        Me.TABCONF_S_Digitais.Controls.Add(Me.SD6)
        Me.TABCONF_S_Digitais.Controls.Add(Me.SD7)
        Me.TABCONF_S_Digitais.Controls.Add(Me.SD8)
        Me.TABCONF_S_Digitais.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TABCONF_S_Digitais.Location = New System.Drawing.Point(12, 122)
        Me.TABCONF_S_Digitais.Name = "TABCONF_S_Digitais"
        Me.TABCONF_S_Digitais.SelectedIndex = 0
        Me.TABCONF_S_Digitais.Size = New System.Drawing.Size(994, 541)
        Me.TABCONF_S_Digitais.TabIndex = 1282
        '
        'SD0
        '
        Me.SD0.BackColor = System.Drawing.Color.Silver
        Me.SD0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SD0.Controls.Add(Me.COMBO_SD16)
        Me.SD0.Controls.Add(Me.LBL_SD16)
        Me.SD0.Controls.Add(Me.BTN_SD15)
        Me.SD0.Controls.Add(Me.BTN_SD14)
        Me.SD0.Controls.Add(Me.LBL_SD17)
        Me.SD0.Controls.Add(Me.BTN_SD13)
        Me.SD0.Controls.Add(Me.BTN_SD12)
        Me.SD0.Controls.Add(Me.COMBO_SD17)
        Me.SD0.Controls.Add(Me.BTN_SD11)
        Me.SD0.Controls.Add(Me.BTN_SD10)
        Me.SD0.Controls.Add(Me.LBL_SD18)
        Me.SD0.Controls.Add(Me.BTN_SD9)
        Me.SD0.Controls.Add(Me.BTN_SD8)
        Me.SD0.Controls.Add(Me.COMBO_SD18)
        Me.SD0.Controls.Add(Me.BTN_SD7)
        Me.SD0.Controls.Add(Me.BTN_SD6)
        Me.SD0.Controls.Add(Me.BTN_SD5)
        Me.SD0.Controls.Add(Me.BTN_SD4)
        Me.SD0.Controls.Add(Me.BTN_SD3)
        Me.SD0.Controls.Add(Me.BTN_SD2)
        Me.SD0.Controls.Add(Me.BTN_SD1)
        Me.SD0.Controls.Add(Me.BTN_SD0)
        Me.SD0.Controls.Add(Me.LBL_SD0)
        Me.SD0.Controls.Add(Me.COMBO_SD21)
        Me.SD0.Controls.Add(Me.COMBO_SD0)
        Me.SD0.Controls.Add(Me.COMBO_SD1)
        Me.SD0.Controls.Add(Me.LBL_SD1)
        Me.SD0.Controls.Add(Me.LBL_SD2)
        Me.SD0.Controls.Add(Me.COMBO_SD2)
        Me.SD0.Controls.Add(Me.LBL_SD3)
        Me.SD0.Controls.Add(Me.LBL_SD21)
        Me.SD0.Controls.Add(Me.COMBO_SD3)
        Me.SD0.Controls.Add(Me.LBL_SD4)
        Me.SD0.Controls.Add(Me.LBL_SD20)
        Me.SD0.Controls.Add(Me.COMBO_SD4)
        Me.SD0.Controls.Add(Me.LBL_SD5)
        Me.SD0.Controls.Add(Me.COMBO_SD5)
        Me.SD0.Controls.Add(Me.LBL_SD6)
        Me.SD0.Controls.Add(Me.COMBO_SD6)
        Me.SD0.Controls.Add(Me.BTN_SD16)
        Me.SD0.Controls.Add(Me.LBL_SD7)
        Me.SD0.Controls.Add(Me.COMBO_SD22)
        Me.SD0.Controls.Add(Me.COMBO_SD7)
        Me.SD0.Controls.Add(Me.LBL_SD8)
        Me.SD0.Controls.Add(Me.COMBO_SD20)
        Me.SD0.Controls.Add(Me.COMBO_SD8)
        Me.SD0.Controls.Add(Me.BTN_SD17)
        Me.SD0.Controls.Add(Me.LBL_SD9)
        Me.SD0.Controls.Add(Me.COMBO_SD9)
        Me.SD0.Controls.Add(Me.LBL_SD10)
        Me.SD0.Controls.Add(Me.COMBO_SD10)
        Me.SD0.Controls.Add(Me.BTN_SD18)
        Me.SD0.Controls.Add(Me.LBL_SD11)
        Me.SD0.Controls.Add(Me.LBL_SD22)
        Me.SD0.Controls.Add(Me.COMBO_SD11)
        Me.SD0.Controls.Add(Me.LBL_SD12)
        Me.SD0.Controls.Add(Me.LBL_SD19)
        Me.SD0.Controls.Add(Me.COMBO_SD12)
        Me.SD0.Controls.Add(Me.BTN_SD19)
        Me.SD0.Controls.Add(Me.LBL_SD13)
        Me.SD0.Controls.Add(Me.COMBO_SD13)
        Me.SD0.Controls.Add(Me.LBL_SD14)
        Me.SD0.Controls.Add(Me.COMBO_SD14)
        Me.SD0.Controls.Add(Me.BTN_SD20)
        Me.SD0.Controls.Add(Me.LBL_SD15)
        Me.SD0.Controls.Add(Me.COMBO_SD23)
        Me.SD0.Controls.Add(Me.COMBO_SD15)
        Me.SD0.Controls.Add(Me.BTN_SD22)
        Me.SD0.Controls.Add(Me.COMBO_SD19)
        Me.SD0.Controls.Add(Me.LBL_SD23)
        Me.SD0.Controls.Add(Me.BTN_SD21)
        Me.SD0.Controls.Add(Me.BTN_SD23)
        Me.SD0.Location = New System.Drawing.Point(4, 25)
        Me.SD0.Name = "SD0"
        Me.SD0.Padding = New System.Windows.Forms.Padding(3)
        Me.SD0.Size = New System.Drawing.Size(986, 512)
        Me.SD0.TabIndex = 0
        Me.SD0.Text = "SD0"
        '
        'COMBO_SD16
        '
        Me.COMBO_SD16.FormattingEnabled = True
        Me.COMBO_SD16.Location = New System.Drawing.Point(470, 178)
        Me.COMBO_SD16.Name = "COMBO_SD16"
        Me.COMBO_SD16.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD16.TabIndex = 1128
        Me.COMBO_SD16.Text = "16"
        '
        'LBL_SD16
        '
        Me.LBL_SD16.AutoSize = True
        Me.LBL_SD16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD16.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD16.Location = New System.Drawing.Point(600, 182)
        Me.LBL_SD16.Name = "LBL_SD16"
        Me.LBL_SD16.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD16.TabIndex = 1127
        Me.LBL_SD16.Text = "LBL SD16"
        Me.LBL_SD16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD15
        '
        Me.BTN_SD15.BackColor = System.Drawing.Color.Red
        Me.BTN_SD15.ForeColor = System.Drawing.Color.White
        Me.BTN_SD15.Location = New System.Drawing.Point(535, 134)
        Me.BTN_SD15.Name = "BTN_SD15"
        Me.BTN_SD15.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD15.TabIndex = 1295
        Me.BTN_SD15.Text = "15"
        Me.BTN_SD15.UseVisualStyleBackColor = False
        '
        'BTN_SD14
        '
        Me.BTN_SD14.BackColor = System.Drawing.Color.Red
        Me.BTN_SD14.ForeColor = System.Drawing.Color.White
        Me.BTN_SD14.Location = New System.Drawing.Point(535, 93)
        Me.BTN_SD14.Name = "BTN_SD14"
        Me.BTN_SD14.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD14.TabIndex = 1294
        Me.BTN_SD14.Text = "14"
        Me.BTN_SD14.UseVisualStyleBackColor = False
        '
        'LBL_SD17
        '
        Me.LBL_SD17.AutoSize = True
        Me.LBL_SD17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD17.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD17.Location = New System.Drawing.Point(600, 223)
        Me.LBL_SD17.Name = "LBL_SD17"
        Me.LBL_SD17.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD17.TabIndex = 1129
        Me.LBL_SD17.Text = "LBL SD17"
        Me.LBL_SD17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD13
        '
        Me.BTN_SD13.BackColor = System.Drawing.Color.Red
        Me.BTN_SD13.ForeColor = System.Drawing.Color.White
        Me.BTN_SD13.Location = New System.Drawing.Point(535, 52)
        Me.BTN_SD13.Name = "BTN_SD13"
        Me.BTN_SD13.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD13.TabIndex = 1293
        Me.BTN_SD13.Text = "13"
        Me.BTN_SD13.UseVisualStyleBackColor = False
        '
        'BTN_SD12
        '
        Me.BTN_SD12.BackColor = System.Drawing.Color.Red
        Me.BTN_SD12.ForeColor = System.Drawing.Color.White
        Me.BTN_SD12.Location = New System.Drawing.Point(535, 11)
        Me.BTN_SD12.Name = "BTN_SD12"
        Me.BTN_SD12.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD12.TabIndex = 1292
        Me.BTN_SD12.Text = "12"
        Me.BTN_SD12.UseVisualStyleBackColor = False
        '
        'COMBO_SD17
        '
        Me.COMBO_SD17.FormattingEnabled = True
        Me.COMBO_SD17.Location = New System.Drawing.Point(470, 219)
        Me.COMBO_SD17.Name = "COMBO_SD17"
        Me.COMBO_SD17.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD17.TabIndex = 1130
        Me.COMBO_SD17.Text = "17"
        '
        'BTN_SD11
        '
        Me.BTN_SD11.BackColor = System.Drawing.Color.Red
        Me.BTN_SD11.ForeColor = System.Drawing.Color.White
        Me.BTN_SD11.Location = New System.Drawing.Point(67, 462)
        Me.BTN_SD11.Name = "BTN_SD11"
        Me.BTN_SD11.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD11.TabIndex = 1291
        Me.BTN_SD11.Text = "11"
        Me.BTN_SD11.UseVisualStyleBackColor = False
        '
        'BTN_SD10
        '
        Me.BTN_SD10.BackColor = System.Drawing.Color.Red
        Me.BTN_SD10.ForeColor = System.Drawing.Color.White
        Me.BTN_SD10.Location = New System.Drawing.Point(67, 421)
        Me.BTN_SD10.Name = "BTN_SD10"
        Me.BTN_SD10.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD10.TabIndex = 1290
        Me.BTN_SD10.Text = "10"
        Me.BTN_SD10.UseVisualStyleBackColor = False
        '
        'LBL_SD18
        '
        Me.LBL_SD18.AutoSize = True
        Me.LBL_SD18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD18.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD18.Location = New System.Drawing.Point(600, 264)
        Me.LBL_SD18.Name = "LBL_SD18"
        Me.LBL_SD18.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD18.TabIndex = 1131
        Me.LBL_SD18.Text = "LBL SD18"
        Me.LBL_SD18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD9
        '
        Me.BTN_SD9.BackColor = System.Drawing.Color.Red
        Me.BTN_SD9.ForeColor = System.Drawing.Color.White
        Me.BTN_SD9.Location = New System.Drawing.Point(67, 380)
        Me.BTN_SD9.Name = "BTN_SD9"
        Me.BTN_SD9.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD9.TabIndex = 1289
        Me.BTN_SD9.Text = "9"
        Me.BTN_SD9.UseVisualStyleBackColor = False
        '
        'BTN_SD8
        '
        Me.BTN_SD8.BackColor = System.Drawing.Color.Red
        Me.BTN_SD8.ForeColor = System.Drawing.Color.White
        Me.BTN_SD8.Location = New System.Drawing.Point(67, 339)
        Me.BTN_SD8.Name = "BTN_SD8"
        Me.BTN_SD8.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD8.TabIndex = 1288
        Me.BTN_SD8.Text = "8"
        Me.BTN_SD8.UseVisualStyleBackColor = False
        '
        'COMBO_SD18
        '
        Me.COMBO_SD18.FormattingEnabled = True
        Me.COMBO_SD18.Location = New System.Drawing.Point(470, 260)
        Me.COMBO_SD18.Name = "COMBO_SD18"
        Me.COMBO_SD18.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD18.TabIndex = 1132
        Me.COMBO_SD18.Text = "18"
        '
        'BTN_SD7
        '
        Me.BTN_SD7.BackColor = System.Drawing.Color.Red
        Me.BTN_SD7.ForeColor = System.Drawing.Color.White
        Me.BTN_SD7.Location = New System.Drawing.Point(67, 298)
        Me.BTN_SD7.Name = "BTN_SD7"
        Me.BTN_SD7.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD7.TabIndex = 1287
        Me.BTN_SD7.Text = "7"
        Me.BTN_SD7.UseVisualStyleBackColor = False
        '
        'BTN_SD6
        '
        Me.BTN_SD6.BackColor = System.Drawing.Color.Red
        Me.BTN_SD6.ForeColor = System.Drawing.Color.White
        Me.BTN_SD6.Location = New System.Drawing.Point(67, 257)
        Me.BTN_SD6.Name = "BTN_SD6"
        Me.BTN_SD6.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD6.TabIndex = 1286
        Me.BTN_SD6.Text = "6"
        Me.BTN_SD6.UseVisualStyleBackColor = False
        '
        'BTN_SD5
        '
        Me.BTN_SD5.BackColor = System.Drawing.Color.Red
        Me.BTN_SD5.ForeColor = System.Drawing.Color.White
        Me.BTN_SD5.Location = New System.Drawing.Point(67, 216)
        Me.BTN_SD5.Name = "BTN_SD5"
        Me.BTN_SD5.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD5.TabIndex = 1285
        Me.BTN_SD5.Text = "5"
        Me.BTN_SD5.UseVisualStyleBackColor = False
        '
        'BTN_SD4
        '
        Me.BTN_SD4.BackColor = System.Drawing.Color.Red
        Me.BTN_SD4.ForeColor = System.Drawing.Color.White
        Me.BTN_SD4.Location = New System.Drawing.Point(67, 175)
        Me.BTN_SD4.Name = "BTN_SD4"
        Me.BTN_SD4.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD4.TabIndex = 1284
        Me.BTN_SD4.Text = "4"
        Me.BTN_SD4.UseVisualStyleBackColor = False
        '
        'BTN_SD3
        '
        Me.BTN_SD3.BackColor = System.Drawing.Color.Red
        Me.BTN_SD3.ForeColor = System.Drawing.Color.White
        Me.BTN_SD3.Location = New System.Drawing.Point(67, 134)
        Me.BTN_SD3.Name = "BTN_SD3"
        Me.BTN_SD3.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD3.TabIndex = 1283
        Me.BTN_SD3.Text = "3"
        Me.BTN_SD3.UseVisualStyleBackColor = False
        '
        'BTN_SD2
        '
        Me.BTN_SD2.BackColor = System.Drawing.Color.Red
        Me.BTN_SD2.ForeColor = System.Drawing.Color.White
        Me.BTN_SD2.Location = New System.Drawing.Point(67, 93)
        Me.BTN_SD2.Name = "BTN_SD2"
        Me.BTN_SD2.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD2.TabIndex = 1282
        Me.BTN_SD2.Text = "2"
        Me.BTN_SD2.UseVisualStyleBackColor = False
        '
        'BTN_SD1
        '
        Me.BTN_SD1.BackColor = System.Drawing.Color.Lime
        Me.BTN_SD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SD1.ForeColor = System.Drawing.Color.Black
        Me.BTN_SD1.Location = New System.Drawing.Point(67, 52)
        Me.BTN_SD1.Name = "BTN_SD1"
        Me.BTN_SD1.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD1.TabIndex = 1281
        Me.BTN_SD1.Text = "1"
        Me.BTN_SD1.UseVisualStyleBackColor = False
        '
        'BTN_SD0
        '
        Me.BTN_SD0.BackColor = System.Drawing.Color.Red
        Me.BTN_SD0.ForeColor = System.Drawing.Color.White
        Me.BTN_SD0.Location = New System.Drawing.Point(67, 11)
        Me.BTN_SD0.Name = "BTN_SD0"
        Me.BTN_SD0.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD0.TabIndex = 1280
        Me.BTN_SD0.Text = "0"
        Me.BTN_SD0.UseVisualStyleBackColor = False
        '
        'COMBO_SD21
        '
        Me.COMBO_SD21.FormattingEnabled = True
        Me.COMBO_SD21.Location = New System.Drawing.Point(470, 383)
        Me.COMBO_SD21.Name = "COMBO_SD21"
        Me.COMBO_SD21.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD21.TabIndex = 1158
        Me.COMBO_SD21.Text = "21"
        '
        'LBL_SD1
        '
        Me.LBL_SD1.AutoSize = True
        Me.LBL_SD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD1.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD1.Location = New System.Drawing.Point(132, 59)
        Me.LBL_SD1.Name = "LBL_SD1"
        Me.LBL_SD1.Size = New System.Drawing.Size(60, 16)
        Me.LBL_SD1.TabIndex = 1096
        Me.LBL_SD1.Text = "LBL SD1"
        Me.LBL_SD1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD21
        '
        Me.LBL_SD21.AutoSize = True
        Me.LBL_SD21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD21.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD21.Location = New System.Drawing.Point(600, 387)
        Me.LBL_SD21.Name = "LBL_SD21"
        Me.LBL_SD21.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD21.TabIndex = 1157
        Me.LBL_SD21.Text = "LBL SD21"
        Me.LBL_SD21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD20
        '
        Me.LBL_SD20.AutoSize = True
        Me.LBL_SD20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD20.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD20.Location = New System.Drawing.Point(600, 346)
        Me.LBL_SD20.Name = "LBL_SD20"
        Me.LBL_SD20.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD20.TabIndex = 1159
        Me.LBL_SD20.Text = "LBL SD20"
        Me.LBL_SD20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD16
        '
        Me.BTN_SD16.BackColor = System.Drawing.Color.Red
        Me.BTN_SD16.ForeColor = System.Drawing.Color.White
        Me.BTN_SD16.Location = New System.Drawing.Point(535, 175)
        Me.BTN_SD16.Name = "BTN_SD16"
        Me.BTN_SD16.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD16.TabIndex = 1296
        Me.BTN_SD16.Text = "16"
        Me.BTN_SD16.UseVisualStyleBackColor = False
        '
        'LBL_SD7
        '
        Me.LBL_SD7.AutoSize = True
        Me.LBL_SD7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD7.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD7.Location = New System.Drawing.Point(132, 305)
        Me.LBL_SD7.Name = "LBL_SD7"
        Me.LBL_SD7.Size = New System.Drawing.Size(60, 16)
        Me.LBL_SD7.TabIndex = 1109
        Me.LBL_SD7.Text = "LBL SD7"
        Me.LBL_SD7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD22
        '
        Me.COMBO_SD22.FormattingEnabled = True
        Me.COMBO_SD22.Location = New System.Drawing.Point(470, 424)
        Me.COMBO_SD22.Name = "COMBO_SD22"
        Me.COMBO_SD22.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD22.TabIndex = 1156
        Me.COMBO_SD22.Text = "22"
        '
        'COMBO_SD7
        '
        Me.COMBO_SD7.FormattingEnabled = True
        Me.COMBO_SD7.Location = New System.Drawing.Point(2, 301)
        Me.COMBO_SD7.Name = "COMBO_SD7"
        Me.COMBO_SD7.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD7.TabIndex = 1110
        Me.COMBO_SD7.Text = "7"
        '
        'LBL_SD8
        '
        Me.LBL_SD8.AutoSize = True
        Me.LBL_SD8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD8.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD8.Location = New System.Drawing.Point(132, 346)
        Me.LBL_SD8.Name = "LBL_SD8"
        Me.LBL_SD8.Size = New System.Drawing.Size(60, 16)
        Me.LBL_SD8.TabIndex = 1111
        Me.LBL_SD8.Text = "LBL SD8"
        Me.LBL_SD8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD20
        '
        Me.COMBO_SD20.FormattingEnabled = True
        Me.COMBO_SD20.Location = New System.Drawing.Point(470, 342)
        Me.COMBO_SD20.Name = "COMBO_SD20"
        Me.COMBO_SD20.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD20.TabIndex = 1160
        Me.COMBO_SD20.Text = "20"
        '
        'COMBO_SD8
        '
        Me.COMBO_SD8.FormattingEnabled = True
        Me.COMBO_SD8.Location = New System.Drawing.Point(2, 342)
        Me.COMBO_SD8.Name = "COMBO_SD8"
        Me.COMBO_SD8.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD8.TabIndex = 1112
        Me.COMBO_SD8.Text = "8"
        '
        'BTN_SD17
        '
        Me.BTN_SD17.BackColor = System.Drawing.Color.Lime
        Me.BTN_SD17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SD17.ForeColor = System.Drawing.Color.Black
        Me.BTN_SD17.Location = New System.Drawing.Point(535, 216)
        Me.BTN_SD17.Name = "BTN_SD17"
        Me.BTN_SD17.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD17.TabIndex = 1297
        Me.BTN_SD17.Text = "17"
        Me.BTN_SD17.UseVisualStyleBackColor = False
        '
        'LBL_SD9
        '
        Me.LBL_SD9.AutoSize = True
        Me.LBL_SD9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD9.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD9.Location = New System.Drawing.Point(132, 387)
        Me.LBL_SD9.Name = "LBL_SD9"
        Me.LBL_SD9.Size = New System.Drawing.Size(60, 16)
        Me.LBL_SD9.TabIndex = 1113
        Me.LBL_SD9.Text = "LBL SD9"
        Me.LBL_SD9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

End Class

Partial Class FRM_E_Digitais
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.TABCONF_E_Digitais.Controls.Add(Me.ED1)
        Me.TABCONF_E_Digitais.Controls.Add(Me.ED2)
        Me.TABCONF_E_Digitais.Controls.Add(Me.ED3)
        Me.TABCONF_E_Digitais.Controls.Add(Me.ED4)
        Me.TABCONF_E_Digitais.Controls.Add(Me.ED5)
        Me.TABCONF_E_Digitais.Controls.Add(Me.ED6)
        Me.TABCONF_E_Digitais.Controls.Add(Me.ED7)
        Me.TABCONF_E_Digitais.Controls.Add(Me.ED8)
        Me.TABCONF_E_Digitais.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TABCONF_E_Digitais.Location = New System.Drawing.Point(12, 115)
        Me.TABCONF_E_Digitais.Name = "TABCONF_E_Digitais"
        Me.TABCONF_E_Digitais.SelectedIndex = 0
        Me.TABCONF_E_Digitais.Size = New System.Drawing.Size(994, 541)
        Me.TABCONF_E_Digitais.TabIndex = 1275
        '
        'ED0
        '
        Me.ED0.BackColor = System.Drawing.Color.Silver
        Me.ED0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ED0.Controls.Add(Me.LBL_ED0)
        Me.ED0.Controls.Add(Me.COMBO_ED0)
        Me.ED0.Controls.Add(Me.COMBO_ED1)
        Me.ED0.Controls.Add(Me.LBL_ED1)
        Me.ED0.Controls.Add(Me.LBL_ED2)
        Me.ED0.Controls.Add(Me.COMBO_ED2)
        Me.ED0.Controls.Add(Me.LBL_ED3)
        Me.ED0.Controls.Add(Me.COMBO_ED3)
        Me.ED0.Controls.Add(Me.LBL_ED4)
        Me.ED0.Controls.Add(Me.COMBO_ED4)
        Me.ED0.Controls.Add(Me.LBL_ED5)
        Me.ED0.Controls.Add(Me.COMBO_ED5)
        Me.ED0.Controls.Add(Me.LBL_ED6)
        Me.ED0.Controls.Add(Me.COMBO_ED6)
        Me.ED0.Controls.Add(Me.LBL_ED7)
        Me.ED0.Controls.Add(Me.COMBO_ED7)
        Me.ED0.Controls.Add(Me.LBL_ED8)
        Me.ED0.Controls.Add(Me.COMBO_ED8)
        Me.ED0.Controls.Add(Me.LBL_ED9)
        Me.ED0.Controls.Add(Me.COMBO_ED9)
        Me.ED0.Controls.Add(Me.LBL_ED10)
        Me.ED0.Controls.Add(Me.COMBO_ED10)
        Me.ED0.Controls.Add(Me.LBL_ED11)
        Me.ED0.Controls.Add(Me.COMBO_ED11)
        Me.ED0.Controls.Add(Me.LBL_ED12)
        Me.ED0.Controls.Add(Me.COMBO_ED12)
        Me.ED0.Controls.Add(Me.LBL_ED13)
        Me.ED0.Controls.Add(Me.COMBO_ED13)
        Me.ED0.Controls.Add(Me.LBL_ED14)
        Me.ED0.Controls.Add(Me.COMBO_ED14)
        Me.ED0.Controls.Add(Me.LBL_ED15)
        Me.ED0.Controls.Add(Me.COMBO_ED15)
        Me.ED0.Controls.Add(Me.LBL_ED16)
        Me.ED0.Controls.Add(Me.COMBO_ED16)
        Me.ED0.Controls.Add(Me.LBL_ED17)
        Me.ED0.Controls.Add(Me.COMBO_ED17)
        Me.ED0.Controls.Add(Me.LBL_ED18)
        Me.ED0.Controls.Add(Me.COMBO_ED18)
        Me.ED0.Controls.Add(Me.LBL_ED23)
        Me.ED0.Controls.Add(Me.COMBO_ED23)
        Me.ED0.Controls.Add(Me.LBL_ED22)
        Me.ED0.Controls.Add(Me.COMBO_ED22)
        Me.ED0.Controls.Add(Me.LBL_ED21)
        Me.ED0.Controls.Add(Me.COMBO_ED21)
        Me.ED0.Controls.Add(Me.LBL_ED20)
        Me.ED0.Controls.Add(Me.COMBO_ED20)
        Me.ED0.Controls.Add(Me.LBL_ED19)
        Me.ED0.Controls.Add(Me.COMBO_ED19)
        Me.ED0.Location = New System.Drawing.Point(4, 25)
        Me.ED0.Name = "ED0"
        Me.ED0.Padding = New System.Windows.Forms.Padding(3)
        Me.ED0.Size = New System.Drawing.Size(986, 512)
        Me.ED0.TabIndex = 0
        Me.ED0.Text = "ED0"
        '
        'LBL_ED0
        '
        Me.LBL_ED0.AutoSize = True
        Me.LBL_ED0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED0.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED0.Location = New System.Drawing.Point(78, 10)
        Me.LBL_ED0.Name = "LBL_ED0"
        Me.LBL_ED0.Size = New System.Drawing.Size(60, 16)
        Me.LBL_ED0.TabIndex = 1278
        Me.LBL_ED0.Text = "LBL ED0"
        Me.LBL_ED0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED0
        '
        Me.COMBO_ED0.FormattingEnabled = True
        Me.COMBO_ED0.Location = New System.Drawing.Point(6, 6)
        Me.COMBO_ED0.Name = "COMBO_ED0"
        Me.COMBO_ED0.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED0.TabIndex = 1279
        Me.COMBO_ED0.Text = "0"
        '
        'ED1
        '
        Me.ED1.BackColor = System.Drawing.Color.Silver
        Me.ED1.Controls.Add(Me.COMBO_ED24)
        Me.ED1.Controls.Add(Me.LBL_ED47)
        Me.ED1.Controls.Add(Me.LBL_ED31)
        Me.ED1.Controls.Add(Me.COMBO_ED31)
        Me.ED1.Controls.Add(Me.LBL_ED30)
        Me.ED1.Controls.Add(Me.COMBO_ED47)
        Me.ED1.Controls.Add(Me.COMBO_ED30)
        Me.ED1.Controls.Add(Me.LBL_ED29)
        Me.ED1.Controls.Add(Me.LBL_ED46)
        Me.ED1.Controls.Add(Me.COMBO_ED29)
        Me.ED1.Controls.Add(Me.LBL_ED28)
        Me.ED1.Controls.Add(Me.COMBO_ED46)
        Me.ED1.Controls.Add(Me.COMBO_ED28)
        Me.ED1.Controls.Add(Me.LBL_ED24)
        Me.ED1.Controls.Add(Me.LBL_ED45)
        Me.ED1.Controls.Add(Me.LBL_ED27)
        Me.ED1.Controls.Add(Me.COMBO_ED25)
        Me.ED1.Controls.Add(Me.COMBO_ED45)
        Me.ED1.Controls.Add(Me.COMBO_ED27)
        Me.ED1.Controls.Add(Me.LBL_ED25)
        Me.ED1.Controls.Add(Me.LBL_ED44)
        Me.ED1.Controls.Add(Me.LBL_ED26)
        Me.ED1.Controls.Add(Me.COMBO_ED32)
        Me.ED1.Controls.Add(Me.COMBO_ED44)
        Me.ED1.Controls.Add(Me.COMBO_ED26)
        Me.ED1.Controls.Add(Me.COMBO_ED34)
        Me.ED1.Controls.Add(Me.COMBO_ED38)
        Me.ED1.Controls.Add(Me.LBL_ED43)
        Me.ED1.Controls.Add(Me.LBL_ED38)
        Me.ED1.Controls.Add(Me.LBL_ED34)
        Me.ED1.Controls.Add(Me.LBL_ED37)
        Me.ED1.Controls.Add(Me.COMBO_ED43)
        Me.ED1.Controls.Add(Me.COMBO_ED39)
        Me.ED1.Controls.Add(Me.COMBO_ED35)
        Me.ED1.Controls.Add(Me.COMBO_ED37)
        Me.ED1.Controls.Add(Me.LBL_ED42)
        Me.ED1.Controls.Add(Me.LBL_ED39)
        Me.ED1.Controls.Add(Me.LBL_ED35)
        Me.ED1.Controls.Add(Me.LBL_ED33)
        Me.ED1.Controls.Add(Me.COMBO_ED42)
        Me.ED1.Controls.Add(Me.COMBO_ED40)
        Me.ED1.Controls.Add(Me.COMBO_ED36)
        Me.ED1.Controls.Add(Me.COMBO_ED33)
        Me.ED1.Controls.Add(Me.LBL_ED41)
        Me.ED1.Controls.Add(Me.LBL_ED40)
        Me.ED1.Controls.Add(Me.LBL_ED36)
        Me.ED1.Controls.Add(Me.LBL_ED32)
        Me.ED1.Controls.Add(Me.COMBO_ED41)
        Me.ED1.Location = New System.Drawing.Point(4, 25)
        Me.ED1.Name = "ED1"
        Me.ED1.Size = New System.Drawing.Size(986, 512)
        Me.ED1.TabIndex = 5
        Me.ED1.Text = "ED1"
        '
        'LBL_ED47
        '
        Me.LBL_ED47.AutoSize = True
        Me.LBL_ED47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED47.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED47.Location = New System.Drawing.Point(572, 473)
        Me.LBL_ED47.Name = "LBL_ED47"
        Me.LBL_ED47.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED47.TabIndex = 1171
        Me.LBL_ED47.Text = "LBL ED47"
        Me.LBL_ED47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED47
        '
        Me.COMBO_ED47.FormattingEnabled = True
        Me.COMBO_ED47.Location = New System.Drawing.Point(500, 469)
        Me.COMBO_ED47.Name = "COMBO_ED47"
        Me.COMBO_ED47.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED47.TabIndex = 1172
        Me.COMBO_ED47.Text = "47"
        '
        'LBL_ED46
        '
        Me.LBL_ED46.AutoSize = True
        Me.LBL_ED46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED46.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED46.Location = New System.Drawing.Point(572, 431)
        Me.LBL_ED46.Name = "LBL_ED46"
        Me.LBL_ED46.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED46.TabIndex = 1173
        Me.LBL_ED46.Text = "LBL ED46"
        Me.LBL_ED46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED46
        '
        Me.COMBO_ED46.FormattingEnabled = True
        Me.COMBO_ED46.Location = New System.Drawing.Point(500, 427)
        Me.COMBO_ED46.Name = "COMBO_ED46"
        Me.COMBO_ED46.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED46.TabIndex = 1174
        Me.COMBO_ED46.Text = "46"
        '
        'LBL_ED45
        '
        Me.LBL_ED45.AutoSize = True
        Me.LBL_ED45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED45.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED45.Location = New System.Drawing.Point(572, 389)
        Me.LBL_ED45.Name = "LBL_ED45"
        Me.LBL_ED45.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED45.TabIndex = 1175
        Me.LBL_ED45.Text = "LBL ED45"
        Me.LBL_ED45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED45
        '
        Me.COMBO_ED45.FormattingEnabled = True
        Me.COMBO_ED45.Location = New System.Drawing.Point(500, 385)
        Me.COMBO_ED45.Name = "COMBO_ED45"
        Me.COMBO_ED45.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED45.TabIndex = 1176
        Me.COMBO_ED45.Text = "45"
        '
        'LBL_ED44
        '
        Me.LBL_ED44.AutoSize = True
        Me.LBL_ED44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED44.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED44.Location = New System.Drawing.Point(572, 347)
        Me.LBL_ED44.Name = "LBL_ED44"
        Me.LBL_ED44.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED44.TabIndex = 1177
        Me.LBL_ED44.Text = "LBL ED44"
        Me.LBL_ED44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED44
        '
        Me.COMBO_ED44.FormattingEnabled = True
        Me.COMBO_ED44.Location = New System.Drawing.Point(500, 343)
        Me.COMBO_ED44.Name = "COMBO_ED44"
        Me.COMBO_ED44.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED44.TabIndex = 1178
        Me.COMBO_ED44.Text = "44"
        '
        'COMBO_ED38
        '
        Me.COMBO_ED38.FormattingEnabled = True
        Me.COMBO_ED38.Location = New System.Drawing.Point(500, 91)
        Me.COMBO_ED38.Name = "COMBO_ED38"
        Me.COMBO_ED38.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED38.TabIndex = 1190
        Me.COMBO_ED38.Text = "38"
        '
        'LBL_ED43
        '
        Me.LBL_ED43.AutoSize = True
        Me.LBL_ED43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED43.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED43.Location = New System.Drawing.Point(572, 305)
        Me.LBL_ED43.Name = "LBL_ED43"
        Me.LBL_ED43.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED43.TabIndex = 1179
        Me.LBL_ED43.Text = "LBL ED43"
        Me.LBL_ED43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED38
        '
        Me.LBL_ED38.AutoSize = True
        Me.LBL_ED38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED38.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED38.Location = New System.Drawing.Point(572, 95)
        Me.LBL_ED38.Name = "LBL_ED38"
        Me.LBL_ED38.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED38.TabIndex = 1189
        Me.LBL_ED38.Text = "LBL ED38"
        Me.LBL_ED38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED37
        '
        Me.LBL_ED37.AutoSize = True
        Me.LBL_ED37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED37.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED37.Location = New System.Drawing.Point(572, 53)
        Me.LBL_ED37.Name = "LBL_ED37"
        Me.LBL_ED37.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED37.TabIndex = 1191
        Me.LBL_ED37.Text = "LBL ED37"
        Me.LBL_ED37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED43
        '
        Me.COMBO_ED43.FormattingEnabled = True
        Me.COMBO_ED43.Location = New System.Drawing.Point(500, 301)
        Me.COMBO_ED43.Name = "COMBO_ED43"
        Me.COMBO_ED43.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED43.TabIndex = 1180
        Me.COMBO_ED43.Text = "43"
        '
        'COMBO_ED39
        '
        Me.COMBO_ED39.FormattingEnabled = True
        Me.COMBO_ED39.Location = New System.Drawing.Point(500, 133)
        Me.COMBO_ED39.Name = "COMBO_ED39"
        Me.COMBO_ED39.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED39.TabIndex = 1188
        Me.COMBO_ED39.Text = "39"
        '
        'COMBO_ED37
        '
        Me.COMBO_ED37.FormattingEnabled = True
        Me.COMBO_ED37.Location = New System.Drawing.Point(500, 49)
        Me.COMBO_ED37.Name = "COMBO_ED37"
        Me.COMBO_ED37.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED37.TabIndex = 1192
        Me.COMBO_ED37.Text = "37"
        '
        'LBL_ED42
        '
        Me.LBL_ED42.AutoSize = True
        Me.LBL_ED42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED42.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED42.Location = New System.Drawing.Point(572, 263)
        Me.LBL_ED42.Name = "LBL_ED42"
        Me.LBL_ED42.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED42.TabIndex = 1181
        Me.LBL_ED42.Text = "LBL ED42"
        Me.LBL_ED42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED39
        '
        Me.LBL_ED39.AutoSize = True
        Me.LBL_ED39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED39.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED39.Location = New System.Drawing.Point(572, 137)
        Me.LBL_ED39.Name = "LBL_ED39"
        Me.LBL_ED39.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED39.TabIndex = 1187
        Me.LBL_ED39.Text = "LBL ED39"
        Me.LBL_ED39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED42
        '
        Me.COMBO_ED42.FormattingEnabled = True
        Me.COMBO_ED42.Location = New System.Drawing.Point(500, 259)
        Me.COMBO_ED42.Name = "COMBO_ED42"
        Me.COMBO_ED42.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED42.TabIndex = 1182
        Me.COMBO_ED42.Text = "42"
        '
        'COMBO_ED40
        '
        Me.COMBO_ED40.FormattingEnabled = True
        Me.COMBO_ED40.Location = New System.Drawing.Point(500, 175)
        Me.COMBO_ED40.Name = "COMBO_ED40"
        Me.COMBO_ED40.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED40.TabIndex = 1186
        Me.COMBO_ED40.Text = "40"
        '
        'LBL_ED41
        '
        Me.LBL_ED41.AutoSize = True
        Me.LBL_ED41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED41.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED41.Location = New System.Drawing.Point(572, 221)
        Me.LBL_ED41.Name = "LBL_ED41"
        Me.LBL_ED41.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED41.TabIndex = 1183
        Me.LBL_ED41.Text = "LBL ED41"
        Me.LBL_ED41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED40
        '
        Me.LBL_ED40.AutoSize = True
        Me.LBL_ED40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED40.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED40.Location = New System.Drawing.Point(572, 179)
        Me.LBL_ED40.Name = "LBL_ED40"
        Me.LBL_ED40.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED40.TabIndex = 1185
        Me.LBL_ED40.Text = "LBL ED40"
        Me.LBL_ED40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED41
        '
        Me.COMBO_ED41.FormattingEnabled = True
        Me.COMBO_ED41.Location = New System.Drawing.Point(500, 217)
        Me.COMBO_ED41.Name = "COMBO_ED41"
        Me.COMBO_ED41.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED41.TabIndex = 1184
        Me.COMBO_ED41.Text = "41"
        '
        'ED2
        '
        Me.ED2.BackColor = System.Drawing.Color.Silver
        Me.ED2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ED2.Controls.Add(Me.LBL_ED48)
        Me.ED2.Controls.Add(Me.COMBO_ED48)
        Me.ED2.Controls.Add(Me.COMBO_ED49)
        Me.ED2.Controls.Add(Me.LBL_ED49)
        Me.ED2.Controls.Add(Me.LBL_ED50)
        Me.ED2.Controls.Add(Me.COMBO_ED50)
        Me.ED2.Controls.Add(Me.LBL_ED51)
        Me.ED2.Controls.Add(Me.COMBO_ED51)
        Me.ED2.Controls.Add(Me.LBL_ED52)
        Me.ED2.Controls.Add(Me.COMBO_ED52)
        Me.ED2.Controls.Add(Me.LBL_ED53)
        Me.ED2.Controls.Add(Me.COMBO_ED53)
        Me.ED2.Controls.Add(Me.LBL_ED54)
        Me.ED2.Controls.Add(Me.COMBO_ED54)
        Me.ED2.Controls.Add(Me.LBL_ED55)
        Me.ED2.Controls.Add(Me.COMBO_ED55)
        Me.ED2.Controls.Add(Me.LBL_ED56)
        Me.ED2.Controls.Add(Me.COMBO_ED56)
        Me.ED2.Controls.Add(Me.LBL_ED57)
        Me.ED2.Controls.Add(Me.COMBO_ED57)
        Me.ED2.Controls.Add(Me.LBL_ED58)
        Me.ED2.Controls.Add(Me.COMBO_ED58)
        Me.ED2.Controls.Add(Me.LBL_ED59)
        Me.ED2.Controls.Add(Me.COMBO_ED59)
        Me.ED2.Controls.Add(Me.LBL_ED60)
        Me.ED2.Controls.Add(Me.COMBO_ED60)
        Me.ED2.Controls.Add(Me.LBL_ED61)
        Me.ED2.Controls.Add(Me.COMBO_ED61)
        Me.ED2.Controls.Add(Me.LBL_ED62)
        Me.ED2.Controls.Add(Me.COMBO_ED62)
        Me.ED2.Controls.Add(Me.LBL_ED63)
        Me.ED2.Controls.Add(Me.COMBO_ED63)
        Me.ED2.Controls.Add(Me.LBL_ED64)
        Me.ED2.Controls.Add(Me.COMBO_ED64)
        Me.ED2.Controls.Add(Me.LBL_ED65)
        Me.ED2.Controls.Add(Me.COMBO_ED65)
        Me.ED2.Controls.Add(Me.LBL_ED66)
        Me.ED2.Controls.Add(Me.COMBO_ED66)
        Me.ED2.Controls.Add(Me.LBL_ED71)
        Me.ED2.Controls.Add(Me.COMBO_ED71)
        Me.ED2.Controls.Add(Me.LBL_ED70)
        Me.ED2.Controls.Add(Me.COMBO_ED70)
        Me.ED2.Controls.Add(Me.LBL_ED69)
        Me.ED2.Controls.Add(Me.COMBO_ED69)
        Me.ED2.Controls.Add(Me.LBL_ED68)
        Me.ED2.Controls.Add(Me.COMBO_ED68)
        Me.ED2.Controls.Add(Me.LBL_ED67)
        Me.ED2.Controls.Add(Me.COMBO_ED67)
        Me.ED2.Location = New System.Drawing.Point(4, 25)
        Me.ED2.Name = "ED2"
        Me.ED2.Padding = New System.Windows.Forms.Padding(3)
        Me.ED2.Size = New System.Drawing.Size(986, 512)
        Me.ED2.TabIndex = 1
        Me.ED2.Text = "ED2"
        '
        'LBL_ED48
        '
        Me.LBL_ED48.AutoSize = True
        Me.LBL_ED48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED48.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED48.Location = New System.Drawing.Point(78, 10)
        Me.LBL_ED48.Name = "LBL_ED48"
        Me.LBL_ED48.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED48.TabIndex = 1289
        Me.LBL_ED48.Text = "LBL ED48"
        Me.LBL_ED48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED48
        '
        Me.COMBO_ED48.FormattingEnabled = True
        Me.COMBO_ED48.Location = New System.Drawing.Point(6, 6)
        Me.COMBO_ED48.Name = "COMBO_ED48"
        Me.COMBO_ED48.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED48.TabIndex = 1290
        Me.COMBO_ED48.Text = "48"
        '
        'COMBO_ED49
        '
        Me.COMBO_ED49.FormattingEnabled = True
        Me.COMBO_ED49.Location = New System.Drawing.Point(6, 50)
        Me.COMBO_ED49.Name = "COMBO_ED49"
        Me.COMBO_ED49.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED49.TabIndex = 1194
        Me.COMBO_ED49.Text = "49"
        '
        'LBL_ED49
        '
        Me.LBL_ED49.AutoSize = True
        Me.LBL_ED49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED49.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED49.Location = New System.Drawing.Point(78, 54)
        Me.LBL_ED49.Name = "LBL_ED49"
        Me.LBL_ED49.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED49.TabIndex = 1193
        Me.LBL_ED49.Text = "LBL ED49"
        Me.LBL_ED49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED50
        '
        Me.LBL_ED50.AutoSize = True
        Me.LBL_ED50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED50.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED50.Location = New System.Drawing.Point(78, 96)
        Me.LBL_ED50.Name = "LBL_ED50"
        Me.LBL_ED50.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED50.TabIndex = 1195
        Me.LBL_ED50.Text = "LBL ED50"
        Me.LBL_ED50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED50
        '
        Me.COMBO_ED50.FormattingEnabled = True
        Me.COMBO_ED50.Location = New System.Drawing.Point(6, 92)
        Me.COMBO_ED50.Name = "COMBO_ED50"
        Me.COMBO_ED50.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED50.TabIndex = 1196
        Me.COMBO_ED50.Text = "50"
        '
        'LBL_ED51
        '
        Me.LBL_ED51.AutoSize = True
        Me.LBL_ED51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED51.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED51.Location = New System.Drawing.Point(78, 138)
        Me.LBL_ED51.Name = "LBL_ED51"
        Me.LBL_ED51.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED51.TabIndex = 1197
        Me.LBL_ED51.Text = "LBL ED51"
        Me.LBL_ED51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED51
        '
        Me.COMBO_ED51.FormattingEnabled = True
        Me.COMBO_ED51.Location = New System.Drawing.Point(6, 134)
        Me.COMBO_ED51.Name = "COMBO_ED51"
        Me.COMBO_ED51.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED51.TabIndex = 1198
        Me.COMBO_ED51.Text = "51"
        '
        'LBL_ED52
        '
        Me.LBL_ED52.AutoSize = True
        Me.LBL_ED52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED52.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED52.Location = New System.Drawing.Point(78, 180)
        Me.LBL_ED52.Name = "LBL_ED52"
        Me.LBL_ED52.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED52.TabIndex = 1199
        Me.LBL_ED52.Text = "LBL ED52"
        Me.LBL_ED52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED52
        '
        Me.COMBO_ED52.FormattingEnabled = True
        Me.COMBO_ED52.Location = New System.Drawing.Point(6, 176)
        Me.COMBO_ED52.Name = "COMBO_ED52"
        Me.COMBO_ED52.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED52.TabIndex = 1200
        Me.COMBO_ED52.Text = "52"
        '
        'LBL_ED53
        '
        Me.LBL_ED53.AutoSize = True
        Me.LBL_ED53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED53.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED53.Location = New System.Drawing.Point(78, 222)
        Me.LBL_ED53.Name = "LBL_ED53"
        Me.LBL_ED53.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED53.TabIndex = 1201
        Me.LBL_ED53.Text = "LBL ED53"
        Me.LBL_ED53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED53
        '
        Me.COMBO_ED53.FormattingEnabled = True
        Me.COMBO_ED53.Location = New System.Drawing.Point(6, 218)
        Me.COMBO_ED53.Name = "COMBO_ED53"
        Me.COMBO_ED53.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED53.TabIndex = 1202
        Me.COMBO_ED53.Text = "53"
        '
        'LBL_ED54
        '
        Me.LBL_ED54.AutoSize = True
        Me.LBL_ED54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED54.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED54.Location = New System.Drawing.Point(78, 264)
        Me.LBL_ED54.Name = "LBL_ED54"
        Me.LBL_ED54.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED54.TabIndex = 1203
        Me.LBL_ED54.Text = "LBL ED54"
        Me.LBL_ED54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED54
        '
        Me.COMBO_ED54.FormattingEnabled = True
        Me.COMBO_ED54.Location = New System.Drawing.Point(6, 260)
        Me.COMBO_ED54.Name = "COMBO_ED54"
        Me.COMBO_ED54.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED54.TabIndex = 1204
        Me.COMBO_ED54.Text = "54"
        '
        'LBL_ED55
        '
        Me.LBL_ED55.AutoSize = True
        Me.LBL_ED55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED55.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED55.Location = New System.Drawing.Point(78, 306)
        Me.LBL_ED55.Name = "LBL_ED55"
        Me.LBL_ED55.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED55.TabIndex = 1205
        Me.LBL_ED55.Text = "LBL ED55"
        Me.LBL_ED55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED55
        '
        Me.COMBO_ED55.FormattingEnabled = True
        Me.COMBO_ED55.Location = New System.Drawing.Point(6, 302)
        Me.COMBO_ED55.Name = "COMBO_ED55"
        Me.COMBO_ED55.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED55.TabIndex = 1206
        Me.COMBO_ED55.Text = "55"
        '
        'LBL_ED56
        '
        Me.LBL_ED56.AutoSize = True
        Me.LBL_ED56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED56.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED56.Location = New System.Drawing.Point(78, 348)
        Me.LBL_ED56.Name = "LBL_ED56"
        Me.LBL_ED56.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED56.TabIndex = 1207
        Me.LBL_ED56.Text = "LBL ED56"
        Me.LBL_ED56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED56
        '
        Me.COMBO_ED56.FormattingEnabled = True
        Me.COMBO_ED56.Location = New System.Drawing.Point(6, 344)
        Me.COMBO_ED56.Name = "COMBO_ED56"
        Me.COMBO_ED56.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED56.TabIndex = 1208
        Me.COMBO_ED56.Text = "56"
        '
        'LBL_ED57
        '
        Me.LBL_ED57.AutoSize = True
        Me.LBL_ED57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED57.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED57.Location = New System.Drawing.Point(78, 390)
        Me.LBL_ED57.Name = "LBL_ED57"
        Me.LBL_ED57.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED57.TabIndex = 1209
        Me.LBL_ED57.Text = "LBL ED57"
        Me.LBL_ED57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED57
        '
        Me.COMBO_ED57.FormattingEnabled = True
        Me.COMBO_ED57.Location = New System.Drawing.Point(6, 386)
        Me.COMBO_ED57.Name = "COMBO_ED57"
        Me.COMBO_ED57.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED57.TabIndex = 1210
        Me.COMBO_ED57.Text = "57"
        '
        'LBL_ED58
        '
        Me.LBL_ED58.AutoSize = True
        Me.LBL_ED58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED58.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED58.Location = New System.Drawing.Point(78, 432)
        Me.LBL_ED58.Name = "LBL_ED58"
        Me.LBL_ED58.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED58.TabIndex = 1211
        Me.LBL_ED58.Text = "LBL ED58"
        Me.LBL_ED58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED58
        '
        Me.COMBO_ED58.FormattingEnabled = True
        Me.COMBO_ED58.Location = New System.Drawing.Point(6, 428)
        Me.COMBO_ED58.Name = "COMBO_ED58"
        Me.COMBO_ED58.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED58.TabIndex = 1212
        Me.COMBO_ED58.Text = "58"
        '
        'LBL_ED59
        '
        Me.LBL_ED59.AutoSize = True
        Me.LBL_ED59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED59.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED59.Location = New System.Drawing.Point(78, 474)
        Me.LBL_ED59.Name = "LBL_ED59"
        Me.LBL_ED59.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED59.TabIndex = 1213
        Me.LBL_ED59.Text = "LBL ED59"
        Me.LBL_ED59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED59
        '
        Me.COMBO_ED59.FormattingEnabled = True
        Me.COMBO_ED59.Location = New System.Drawing.Point(6, 470)
        Me.COMBO_ED59.Name = "COMBO_ED59"
        Me.COMBO_ED59.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED59.TabIndex = 1214
        Me.COMBO_ED59.Text = "59"
        '
        'LBL_ED60
        '
        Me.LBL_ED60.AutoSize = True
        Me.LBL_ED60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED60.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED60.Location = New System.Drawing.Point(572, 10)
        Me.LBL_ED60.Name = "LBL_ED60"
        Me.LBL_ED60.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED60.TabIndex = 1215
        Me.LBL_ED60.Text = "LBL ED60"
        Me.LBL_ED60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED60
        '
        Me.COMBO_ED60.FormattingEnabled = True
        Me.COMBO_ED60.Location = New System.Drawing.Point(500, 6)
        Me.COMBO_ED60.Name = "COMBO_ED60"
        Me.COMBO_ED60.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED60.TabIndex = 1216
        Me.COMBO_ED60.Text = "60"
        '
        'LBL_ED61
        '
        Me.LBL_ED61.AutoSize = True
        Me.LBL_ED61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED61.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED61.Location = New System.Drawing.Point(572, 54)
        Me.LBL_ED61.Name = "LBL_ED61"
        Me.LBL_ED61.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED61.TabIndex = 1217
        Me.LBL_ED61.Text = "LBL ED61"
        Me.LBL_ED61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED61
        '
        Me.COMBO_ED61.FormattingEnabled = True
        Me.COMBO_ED61.Location = New System.Drawing.Point(500, 50)
        Me.COMBO_ED61.Name = "COMBO_ED61"
        Me.COMBO_ED61.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED61.TabIndex = 1218
        Me.COMBO_ED61.Text = "61"
        '
        'LBL_ED62
        '
        Me.LBL_ED62.AutoSize = True
        Me.LBL_ED62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED62.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED62.Location = New System.Drawing.Point(572, 96)
        Me.LBL_ED62.Name = "LBL_ED62"
        Me.LBL_ED62.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED62.TabIndex = 1219
        Me.LBL_ED62.Text = "LBL ED62"
        Me.LBL_ED62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED62
        '
        Me.COMBO_ED62.FormattingEnabled = True
        Me.COMBO_ED62.Location = New System.Drawing.Point(500, 92)
        Me.COMBO_ED62.Name = "COMBO_ED62"
        Me.COMBO_ED62.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED62.TabIndex = 1220
        Me.COMBO_ED62.Text = "62"
        '
        'LBL_ED63
        '
        Me.LBL_ED63.AutoSize = True
        Me.LBL_ED63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED63.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED63.Location = New System.Drawing.Point(572, 138)
        Me.LBL_ED63.Name = "LBL_ED63"
        Me.LBL_ED63.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED63.TabIndex = 1221
        Me.LBL_ED63.Text = "LBL ED63"
        Me.LBL_ED63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED63
        '
        Me.COMBO_ED63.FormattingEnabled = True
        Me.COMBO_ED63.Location = New System.Drawing.Point(500, 134)
        Me.COMBO_ED63.Name = "COMBO_ED63"
        Me.COMBO_ED63.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED63.TabIndex = 1222
        Me.COMBO_ED63.Text = "63"
        '
        'LBL_ED64
        '
        Me.LBL_ED64.AutoSize = True
        Me.LBL_ED64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED64.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED64.Location = New System.Drawing.Point(572, 180)
        Me.LBL_ED64.Name = "LBL_ED64"
        Me.LBL_ED64.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED64.TabIndex = 1223
        Me.LBL_ED64.Text = "LBL ED64"
        Me.LBL_ED64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED64
        '
        Me.COMBO_ED64.FormattingEnabled = True
        Me.COMBO_ED64.Location = New System.Drawing.Point(500, 176)
        Me.COMBO_ED64.Name = "COMBO_ED64"
        Me.COMBO_ED64.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED64.TabIndex = 1224
        Me.COMBO_ED64.Text = "64"
        '
        'LBL_ED65
        '
        Me.LBL_ED65.AutoSize = True
        Me.LBL_ED65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED65.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED65.Location = New System.Drawing.Point(572, 222)
        Me.LBL_ED65.Name = "LBL_ED65"
        Me.LBL_ED65.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED65.TabIndex = 1225
        Me.LBL_ED65.Text = "LBL ED65"
        Me.LBL_ED65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED65
        '
        Me.COMBO_ED65.FormattingEnabled = True
        Me.COMBO_ED65.Location = New System.Drawing.Point(500, 218)
        Me.COMBO_ED65.Name = "COMBO_ED65"
        Me.COMBO_ED65.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED65.TabIndex = 1226
        Me.COMBO_ED65.Text = "65"
        '
        'LBL_ED66
        '
        Me.LBL_ED66.AutoSize = True
        Me.LBL_ED66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED66.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED66.Location = New System.Drawing.Point(572, 264)
        Me.LBL_ED66.Name = "LBL_ED66"
        Me.LBL_ED66.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED66.TabIndex = 1227
        Me.LBL_ED66.Text = "LBL ED66"
        Me.LBL_ED66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED66
        '
        Me.COMBO_ED66.FormattingEnabled = True
        Me.COMBO_ED66.Location = New System.Drawing.Point(500, 260)
        Me.COMBO_ED66.Name = "COMBO_ED66"
        Me.COMBO_ED66.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED66.TabIndex = 1228
        Me.COMBO_ED66.Text = "66"
        '
        'LBL_ED71
        '
        Me.LBL_ED71.AutoSize = True
        Me.LBL_ED71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED71.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED71.Location = New System.Drawing.Point(572, 474)
        Me.LBL_ED71.Name = "LBL_ED71"
        Me.LBL_ED71.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED71.TabIndex = 1249
        Me.LBL_ED71.Text = "LBL ED71"
        Me.LBL_ED71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED71
        '
        Me.COMBO_ED71.FormattingEnabled = True
        Me.COMBO_ED71.Location = New System.Drawing.Point(500, 470)
        Me.COMBO_ED71.Name = "COMBO_ED71"
        Me.COMBO_ED71.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED71.TabIndex = 1250
        Me.COMBO_ED71.Text = "71"
        '
        'LBL_ED70
        '
        Me.LBL_ED70.AutoSize = True
        Me.LBL_ED70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED70.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED70.Location = New System.Drawing.Point(572, 432)
        Me.LBL_ED70.Name = "LBL_ED70"
        Me.LBL_ED70.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED70.TabIndex = 1251
        Me.LBL_ED70.Text = "LBL ED70"
        Me.LBL_ED70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED70
        '
        Me.COMBO_ED70.FormattingEnabled = True
        Me.COMBO_ED70.Location = New System.Drawing.Point(500, 428)
        Me.COMBO_ED70.Name = "COMBO_ED70"
        Me.COMBO_ED70.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED70.TabIndex = 1252
        Me.COMBO_ED70.Text = "70"
        '
        'LBL_ED69
        '
        Me.LBL_ED69.AutoSize = True
        Me.LBL_ED69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED69.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED69.Location = New System.Drawing.Point(572, 390)
        Me.LBL_ED69.Name = "LBL_ED69"
        Me.LBL_ED69.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED69.TabIndex = 1253
        Me.LBL_ED69.Text = "LBL ED69"
        Me.LBL_ED69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED69
        '
        Me.COMBO_ED69.FormattingEnabled = True
        Me.COMBO_ED69.Location = New System.Drawing.Point(500, 386)
        Me.COMBO_ED69.Name = "COMBO_ED69"
        Me.COMBO_ED69.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED69.TabIndex = 1254
        Me.COMBO_ED69.Text = "69"
        '
        'LBL_ED68
        '
        Me.LBL_ED68.AutoSize = True
        Me.LBL_ED68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED68.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED68.Location = New System.Drawing.Point(572, 348)
        Me.LBL_ED68.Name = "LBL_ED68"
        Me.LBL_ED68.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED68.TabIndex = 1255
        Me.LBL_ED68.Text = "LBL ED68"
        Me.LBL_ED68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED68
        '
        Me.COMBO_ED68.FormattingEnabled = True
        Me.COMBO_ED68.Location = New System.Drawing.Point(500, 344)
        Me.COMBO_ED68.Name = "COMBO_ED68"
        Me.COMBO_ED68.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED68.TabIndex = 1256
        Me.COMBO_ED68.Text = "68"
        '
        'LBL_ED67
        '
        Me.LBL_ED67.AutoSize = True
        Me.LBL_ED67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED67.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED67.Location = New System.Drawing.Point(572, 306)
        Me.LBL_ED67.Name = "LBL_ED67"
        Me.LBL_ED67.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED67.TabIndex = 1257
        Me.LBL_ED67.Text = "LBL ED67"
        Me.LBL_ED67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED67
        '
        Me.COMBO_ED67.FormattingEnabled = True
        Me.COMBO_ED67.Location = New System.Drawing.Point(500, 302)
        Me.COMBO_ED67.Name = "COMBO_ED67"
        Me.COMBO_ED67.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED67.TabIndex = 1258
        Me.COMBO_ED67.Text = "67"
        '
        'ED3
        '
        Me.ED3.BackColor = System.Drawing.Color.Silver
        Me.ED3.Controls.Add(Me.COMBO_ED72)
        Me.ED3.Controls.Add(Me.LBL_ED79)
        Me.ED3.Controls.Add(Me.LBL_ED95)
        Me.ED3.Controls.Add(Me.COMBO_ED79)
        Me.ED3.Controls.Add(Me.LBL_ED78)
        Me.ED3.Controls.Add(Me.COMBO_ED95)
        Me.ED3.Controls.Add(Me.COMBO_ED78)
        Me.ED3.Controls.Add(Me.LBL_ED77)
        Me.ED3.Controls.Add(Me.LBL_ED94)
        Me.ED3.Controls.Add(Me.COMBO_ED77)
        Me.ED3.Controls.Add(Me.LBL_ED76)
        Me.ED3.Controls.Add(Me.COMBO_ED94)
        Me.ED3.Controls.Add(Me.COMBO_ED76)
        Me.ED3.Controls.Add(Me.LBL_ED75)
        Me.ED3.Controls.Add(Me.LBL_ED93)
        Me.ED3.Controls.Add(Me.COMBO_ED75)
        Me.ED3.Controls.Add(Me.LBL_ED74)
        Me.ED3.Controls.Add(Me.COMBO_ED93)
        Me.ED3.Controls.Add(Me.COMBO_ED74)
        Me.ED3.Controls.Add(Me.LBL_ED73)
        Me.ED3.Controls.Add(Me.LBL_ED92)
        Me.ED3.Controls.Add(Me.COMBO_ED73)
        Me.ED3.Controls.Add(Me.COMBO_ED92)
        Me.ED3.Controls.Add(Me.LBL_ED72)
        Me.ED3.Controls.Add(Me.LBL_ED91)
        Me.ED3.Controls.Add(Me.COMBO_ED80)
        Me.ED3.Controls.Add(Me.COMBO_ED91)
        Me.ED3.Controls.Add(Me.LBL_ED81)
        Me.ED3.Controls.Add(Me.LBL_ED90)
        Me.ED3.Controls.Add(Me.COMBO_ED81)
        Me.ED3.Controls.Add(Me.COMBO_ED90)
        Me.ED3.Controls.Add(Me.LBL_ED80)
        Me.ED3.Controls.Add(Me.LBL_ED89)
        Me.ED3.Controls.Add(Me.LBL_ED83)
        Me.ED3.Controls.Add(Me.COMBO_ED89)
        Me.ED3.Controls.Add(Me.COMBO_ED83)
        Me.ED3.Controls.Add(Me.LBL_ED88)
        Me.ED3.Controls.Add(Me.LBL_ED82)
        Me.ED3.Controls.Add(Me.COMBO_ED88)
        Me.ED3.Controls.Add(Me.COMBO_ED82)
        Me.ED3.Controls.Add(Me.LBL_ED87)
        Me.ED3.Controls.Add(Me.COMBO_ED84)
        Me.ED3.Controls.Add(Me.COMBO_ED87)
        Me.ED3.Controls.Add(Me.LBL_ED84)
        Me.ED3.Controls.Add(Me.LBL_ED86)
        Me.ED3.Controls.Add(Me.COMBO_ED85)
        Me.ED3.Controls.Add(Me.COMBO_ED86)
        Me.ED3.Controls.Add(Me.LBL_ED85)
        Me.ED3.Location = New System.Drawing.Point(4, 25)
        Me.ED3.Name = "ED3"
        Me.ED3.Size = New System.Drawing.Size(986, 512)
        Me.ED3.TabIndex = 6
        Me.ED3.Text = "ED3"
        '
        'COMBO_ED72
        '
        Me.COMBO_ED72.FormattingEnabled = True
        Me.COMBO_ED72.Location = New System.Drawing.Point(6, 6)
        Me.COMBO_ED72.Name = "COMBO_ED72"
        Me.COMBO_ED72.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED72.TabIndex = 1248
        Me.COMBO_ED72.Text = "72"
        '
        'LBL_ED79
        '
        Me.LBL_ED79.AutoSize = True
        Me.LBL_ED79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED79.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED79.Location = New System.Drawing.Point(78, 304)
        Me.LBL_ED79.Name = "LBL_ED79"
        Me.LBL_ED79.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED79.TabIndex = 1233
        Me.LBL_ED79.Text = "LBL ED79"
        Me.LBL_ED79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED95
        '
        Me.LBL_ED95.AutoSize = True
        Me.LBL_ED95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED95.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED95.Location = New System.Drawing.Point(586, 472)
        Me.LBL_ED95.Name = "LBL_ED95"
        Me.LBL_ED95.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED95.TabIndex = 1267
        Me.LBL_ED95.Text = "LBL ED95"
        Me.LBL_ED95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED79
        '
        Me.COMBO_ED79.FormattingEnabled = True
        Me.COMBO_ED79.Location = New System.Drawing.Point(6, 300)
        Me.COMBO_ED79.Name = "COMBO_ED79"
        Me.COMBO_ED79.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED79.TabIndex = 1234
        Me.COMBO_ED79.Text = "79"
        '
        'LBL_ED78
        '
        Me.LBL_ED78.AutoSize = True
        Me.LBL_ED78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED78.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED78.Location = New System.Drawing.Point(78, 262)
        Me.LBL_ED78.Name = "LBL_ED78"
        Me.LBL_ED78.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED78.TabIndex = 1235
        Me.LBL_ED78.Text = "LBL ED78"
        Me.LBL_ED78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED95
        '
        Me.COMBO_ED95.FormattingEnabled = True
        Me.COMBO_ED95.Location = New System.Drawing.Point(514, 468)
        Me.COMBO_ED95.Name = "COMBO_ED95"
        Me.COMBO_ED95.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED95.TabIndex = 1268
        Me.COMBO_ED95.Text = "95"
        '
        'COMBO_ED78
        '
        Me.COMBO_ED78.FormattingEnabled = True
        Me.COMBO_ED78.Location = New System.Drawing.Point(6, 258)
        Me.COMBO_ED78.Name = "COMBO_ED78"
        Me.COMBO_ED78.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED78.TabIndex = 1236
        Me.COMBO_ED78.Text = "78"
        '
        'LBL_ED77
        '
        Me.LBL_ED77.AutoSize = True
        Me.LBL_ED77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED77.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED77.Location = New System.Drawing.Point(78, 220)
        Me.LBL_ED77.Name = "LBL_ED77"
        Me.LBL_ED77.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED77.TabIndex = 1237
        Me.LBL_ED77.Text = "LBL ED77"
        Me.LBL_ED77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED94
        '
        Me.LBL_ED94.AutoSize = True
        Me.LBL_ED94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED94.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED94.Location = New System.Drawing.Point(586, 430)
        Me.LBL_ED94.Name = "LBL_ED94"
        Me.LBL_ED94.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED94.TabIndex = 1269
        Me.LBL_ED94.Text = "LBL ED94"
        Me.LBL_ED94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED77
        '
        Me.COMBO_ED77.FormattingEnabled = True
        Me.COMBO_ED77.Location = New System.Drawing.Point(6, 216)
        Me.COMBO_ED77.Name = "COMBO_ED77"
        Me.COMBO_ED77.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED77.TabIndex = 1238
        Me.COMBO_ED77.Text = "77"
        '
        'LBL_ED76
        '
        Me.LBL_ED76.AutoSize = True
        Me.LBL_ED76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED76.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED76.Location = New System.Drawing.Point(78, 178)
        Me.LBL_ED76.Name = "LBL_ED76"
        Me.LBL_ED76.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED76.TabIndex = 1239
        Me.LBL_ED76.Text = "LBL ED76"
        Me.LBL_ED76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED94
        '
        Me.COMBO_ED94.FormattingEnabled = True
        Me.COMBO_ED94.Location = New System.Drawing.Point(514, 426)
        Me.COMBO_ED94.Name = "COMBO_ED94"
        Me.COMBO_ED94.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED94.TabIndex = 1270
        Me.COMBO_ED94.Text = "94"
        '
        'COMBO_ED76
        '
        Me.COMBO_ED76.FormattingEnabled = True
        Me.COMBO_ED76.Location = New System.Drawing.Point(6, 174)
        Me.COMBO_ED76.Name = "COMBO_ED76"
        Me.COMBO_ED76.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED76.TabIndex = 1240
        Me.COMBO_ED76.Text = "76"
        '
        'LBL_ED75
        '
        Me.LBL_ED75.AutoSize = True
        Me.LBL_ED75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED75.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED75.Location = New System.Drawing.Point(78, 136)
        Me.LBL_ED75.Name = "LBL_ED75"
        Me.LBL_ED75.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED75.TabIndex = 1241
        Me.LBL_ED75.Text = "LBL ED75"
        Me.LBL_ED75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED93
        '
        Me.LBL_ED93.AutoSize = True
        Me.LBL_ED93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED93.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED93.Location = New System.Drawing.Point(586, 388)
        Me.LBL_ED93.Name = "LBL_ED93"
        Me.LBL_ED93.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED93.TabIndex = 1271
        Me.LBL_ED93.Text = "LBL ED93"
        Me.LBL_ED93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED75
        '
        Me.COMBO_ED75.FormattingEnabled = True
        Me.COMBO_ED75.Location = New System.Drawing.Point(6, 132)
        Me.COMBO_ED75.Name = "COMBO_ED75"
        Me.COMBO_ED75.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED75.TabIndex = 1242
        Me.COMBO_ED75.Text = "75"
        '
        'LBL_ED74
        '
        Me.LBL_ED74.AutoSize = True
        Me.LBL_ED74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED74.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED74.Location = New System.Drawing.Point(78, 94)
        Me.LBL_ED74.Name = "LBL_ED74"
        Me.LBL_ED74.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED74.TabIndex = 1243
        Me.LBL_ED74.Text = "LBL ED74"
        Me.LBL_ED74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED93
        '
        Me.COMBO_ED93.FormattingEnabled = True
        Me.COMBO_ED93.Location = New System.Drawing.Point(514, 384)
        Me.COMBO_ED93.Name = "COMBO_ED93"
        Me.COMBO_ED93.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED93.TabIndex = 1272
        Me.COMBO_ED93.Text = "93"
        '
        'COMBO_ED74
        '
        Me.COMBO_ED74.FormattingEnabled = True
        Me.COMBO_ED74.Location = New System.Drawing.Point(6, 90)
        Me.COMBO_ED74.Name = "COMBO_ED74"
        Me.COMBO_ED74.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED74.TabIndex = 1244
        Me.COMBO_ED74.Text = "74"
        '
        'LBL_ED73
        '
        Me.LBL_ED73.AutoSize = True
        Me.LBL_ED73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED73.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED73.Location = New System.Drawing.Point(78, 52)
        Me.LBL_ED73.Name = "LBL_ED73"
        Me.LBL_ED73.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED73.TabIndex = 1245
        Me.LBL_ED73.Text = "LBL ED73"
        Me.LBL_ED73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED92
        '
        Me.LBL_ED92.AutoSize = True
        Me.LBL_ED92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED92.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED92.Location = New System.Drawing.Point(586, 346)
        Me.LBL_ED92.Name = "LBL_ED92"
        Me.LBL_ED92.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED92.TabIndex = 1273
        Me.LBL_ED92.Text = "LBL ED92"
        Me.LBL_ED92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED73
        '
        Me.COMBO_ED73.FormattingEnabled = True
        Me.COMBO_ED73.Location = New System.Drawing.Point(6, 48)
        Me.COMBO_ED73.Name = "COMBO_ED73"
        Me.COMBO_ED73.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED73.TabIndex = 1246
        Me.COMBO_ED73.Text = "73"
        '
        'COMBO_ED92
        '
        Me.COMBO_ED92.FormattingEnabled = True
        Me.COMBO_ED92.Location = New System.Drawing.Point(514, 342)
        Me.COMBO_ED92.Name = "COMBO_ED92"
        Me.COMBO_ED92.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED92.TabIndex = 1274
        Me.COMBO_ED92.Text = "92"
        '
        'LBL_ED72
        '
        Me.LBL_ED72.AutoSize = True
    End Sub
End Class

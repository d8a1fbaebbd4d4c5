Partial Class FRM_S_Digitais
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.COMBO_SD9.FormattingEnabled = True
        Me.COMBO_SD9.Location = New System.Drawing.Point(2, 383)
        Me.COMBO_SD9.Name = "COMBO_SD9"
        Me.COMBO_SD9.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD9.TabIndex = 1114
        Me.COMBO_SD9.Text = "9"
        '
        'LBL_SD10
        '
        Me.LBL_SD10.AutoSize = True
        Me.LBL_SD10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD10.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD10.Location = New System.Drawing.Point(132, 428)
        Me.LBL_SD10.Name = "LBL_SD10"
        Me.LBL_SD10.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD10.TabIndex = 1115
        Me.LBL_SD10.Text = "LBL SD10"
        Me.LBL_SD10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD10
        '
        Me.COMBO_SD10.FormattingEnabled = True
        Me.COMBO_SD10.Location = New System.Drawing.Point(2, 424)
        Me.COMBO_SD10.Name = "COMBO_SD10"
        Me.COMBO_SD10.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD10.TabIndex = 1116
        Me.COMBO_SD10.Text = "10"
        '
        'BTN_SD18
        '
        Me.BTN_SD18.BackColor = System.Drawing.Color.Red
        Me.BTN_SD18.ForeColor = System.Drawing.Color.White
        Me.BTN_SD18.Location = New System.Drawing.Point(535, 257)
        Me.BTN_SD18.Name = "BTN_SD18"
        Me.BTN_SD18.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD18.TabIndex = 1298
        Me.BTN_SD18.Text = "18"
        Me.BTN_SD18.UseVisualStyleBackColor = False
        '
        'LBL_SD11
        '
        Me.LBL_SD11.AutoSize = True
        Me.LBL_SD11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD11.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD11.Location = New System.Drawing.Point(132, 469)
        Me.LBL_SD11.Name = "LBL_SD11"
        Me.LBL_SD11.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD11.TabIndex = 1117
        Me.LBL_SD11.Text = "LBL SD11"
        Me.LBL_SD11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD22
        '
        Me.LBL_SD22.AutoSize = True
        Me.LBL_SD22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD22.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD22.Location = New System.Drawing.Point(600, 428)
        Me.LBL_SD22.Name = "LBL_SD22"
        Me.LBL_SD22.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD22.TabIndex = 1155
        Me.LBL_SD22.Text = "LBL SD22"
        Me.LBL_SD22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD11
        '
        Me.COMBO_SD11.FormattingEnabled = True
        Me.COMBO_SD11.Location = New System.Drawing.Point(2, 465)
        Me.COMBO_SD11.Name = "COMBO_SD11"
        Me.COMBO_SD11.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD11.TabIndex = 1118
        Me.COMBO_SD11.Text = "11"
        '
        'LBL_SD12
        '
        Me.LBL_SD12.AutoSize = True
        Me.LBL_SD12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD12.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD12.Location = New System.Drawing.Point(600, 18)
        Me.LBL_SD12.Name = "LBL_SD12"
        Me.LBL_SD12.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD12.TabIndex = 1119
        Me.LBL_SD12.Text = "LBL SD12"
        Me.LBL_SD12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD19
        '
        Me.LBL_SD19.AutoSize = True
        Me.LBL_SD19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD19.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD19.Location = New System.Drawing.Point(600, 305)
        Me.LBL_SD19.Name = "LBL_SD19"
        Me.LBL_SD19.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD19.TabIndex = 1161
        Me.LBL_SD19.Text = "LBL SD19"
        Me.LBL_SD19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD12
        '
        Me.COMBO_SD12.FormattingEnabled = True
        Me.COMBO_SD12.Location = New System.Drawing.Point(470, 14)
        Me.COMBO_SD12.Name = "COMBO_SD12"
        Me.COMBO_SD12.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD12.TabIndex = 1120
        Me.COMBO_SD12.Text = "12"
        '
        'BTN_SD19
        '
        Me.BTN_SD19.BackColor = System.Drawing.Color.Red
        Me.BTN_SD19.ForeColor = System.Drawing.Color.White
        Me.BTN_SD19.Location = New System.Drawing.Point(535, 298)
        Me.BTN_SD19.Name = "BTN_SD19"
        Me.BTN_SD19.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD19.TabIndex = 1299
        Me.BTN_SD19.Text = "19"
        Me.BTN_SD19.UseVisualStyleBackColor = False
        '
        'LBL_SD13
        '
        Me.LBL_SD13.AutoSize = True
        Me.LBL_SD13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD13.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD13.Location = New System.Drawing.Point(600, 59)
        Me.LBL_SD13.Name = "LBL_SD13"
        Me.LBL_SD13.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD13.TabIndex = 1121
        Me.LBL_SD13.Text = "LBL SD13"
        Me.LBL_SD13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD13
        '
        Me.COMBO_SD13.FormattingEnabled = True
        Me.COMBO_SD13.Location = New System.Drawing.Point(470, 55)
        Me.COMBO_SD13.Name = "COMBO_SD13"
        Me.COMBO_SD13.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD13.TabIndex = 1122
        Me.COMBO_SD13.Text = "13"
        '
        'LBL_SD14
        '
        Me.LBL_SD14.AutoSize = True
        Me.LBL_SD14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD14.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD14.Location = New System.Drawing.Point(600, 100)
        Me.LBL_SD14.Name = "LBL_SD14"
        Me.LBL_SD14.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD14.TabIndex = 1123
        Me.LBL_SD14.Text = "LBL SD14"
        Me.LBL_SD14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD14
        '
        Me.COMBO_SD14.FormattingEnabled = True
        Me.COMBO_SD14.Location = New System.Drawing.Point(470, 96)
        Me.COMBO_SD14.Name = "COMBO_SD14"
        Me.COMBO_SD14.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD14.TabIndex = 1124
        Me.COMBO_SD14.Text = "14"
        '
        'BTN_SD20
        '
        Me.BTN_SD20.BackColor = System.Drawing.Color.Red
        Me.BTN_SD20.ForeColor = System.Drawing.Color.White
        Me.BTN_SD20.Location = New System.Drawing.Point(535, 339)
        Me.BTN_SD20.Name = "BTN_SD20"
        Me.BTN_SD20.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD20.TabIndex = 1300
        Me.BTN_SD20.Text = "20"
        Me.BTN_SD20.UseVisualStyleBackColor = False
        '
        'LBL_SD15
        '
        Me.LBL_SD15.AutoSize = True
        Me.LBL_SD15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD15.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD15.Location = New System.Drawing.Point(600, 141)
        Me.LBL_SD15.Name = "LBL_SD15"
        Me.LBL_SD15.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD15.TabIndex = 1125
        Me.LBL_SD15.Text = "LBL SD15"
        Me.LBL_SD15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD23
        '
        Me.COMBO_SD23.FormattingEnabled = True
        Me.COMBO_SD23.Location = New System.Drawing.Point(470, 465)
        Me.COMBO_SD23.Name = "COMBO_SD23"
        Me.COMBO_SD23.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD23.TabIndex = 1154
        Me.COMBO_SD23.Text = "23"
        '
        'COMBO_SD15
        '
        Me.COMBO_SD15.FormattingEnabled = True
        Me.COMBO_SD15.Location = New System.Drawing.Point(470, 137)
        Me.COMBO_SD15.Name = "COMBO_SD15"
        Me.COMBO_SD15.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD15.TabIndex = 1126
        Me.COMBO_SD15.Text = "15"
        '
        'BTN_SD22
        '
        Me.BTN_SD22.BackColor = System.Drawing.Color.Red
        Me.BTN_SD22.ForeColor = System.Drawing.Color.White
        Me.BTN_SD22.Location = New System.Drawing.Point(535, 421)
        Me.BTN_SD22.Name = "BTN_SD22"
        Me.BTN_SD22.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD22.TabIndex = 1302
        Me.BTN_SD22.Text = "22"
        Me.BTN_SD22.UseVisualStyleBackColor = False
        '
        'COMBO_SD19
        '
        Me.COMBO_SD19.FormattingEnabled = True
        Me.COMBO_SD19.Location = New System.Drawing.Point(470, 301)
        Me.COMBO_SD19.Name = "COMBO_SD19"
        Me.COMBO_SD19.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD19.TabIndex = 1162
        Me.COMBO_SD19.Text = "19"
        '
        'LBL_SD23
        '
        Me.LBL_SD23.AutoSize = True
        Me.LBL_SD23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD23.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD23.Location = New System.Drawing.Point(600, 469)
        Me.LBL_SD23.Name = "LBL_SD23"
        Me.LBL_SD23.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD23.TabIndex = 1153
        Me.LBL_SD23.Text = "LBL SD23"
        Me.LBL_SD23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD21
        '
        Me.BTN_SD21.BackColor = System.Drawing.Color.Red
        Me.BTN_SD21.ForeColor = System.Drawing.Color.White
        Me.BTN_SD21.Location = New System.Drawing.Point(535, 380)
        Me.BTN_SD21.Name = "BTN_SD21"
        Me.BTN_SD21.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD21.TabIndex = 1301
        Me.BTN_SD21.Text = "21"
        Me.BTN_SD21.UseVisualStyleBackColor = False
        '
        'BTN_SD23
        '
        Me.BTN_SD23.BackColor = System.Drawing.Color.Red
        Me.BTN_SD23.ForeColor = System.Drawing.Color.White
        Me.BTN_SD23.Location = New System.Drawing.Point(535, 462)
        Me.BTN_SD23.Name = "BTN_SD23"
        Me.BTN_SD23.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD23.TabIndex = 1303
        Me.BTN_SD23.Text = "23"
        Me.BTN_SD23.UseVisualStyleBackColor = False
        '
        'SD1
        '
        Me.SD1.BackColor = System.Drawing.Color.Silver
        Me.SD1.Controls.Add(Me.LBL_SD31)
        Me.SD1.Controls.Add(Me.COMBO_SD31)
        Me.SD1.Controls.Add(Me.LBL_SD30)
        Me.SD1.Controls.Add(Me.COMBO_SD30)
        Me.SD1.Controls.Add(Me.LBL_SD29)
        Me.SD1.Controls.Add(Me.BTN_SD27)
        Me.SD1.Controls.Add(Me.COMBO_SD29)
        Me.SD1.Controls.Add(Me.BTN_SD28)
        Me.SD1.Controls.Add(Me.LBL_SD28)
        Me.SD1.Controls.Add(Me.COMBO_SD28)
        Me.SD1.Controls.Add(Me.LBL_SD27)
        Me.SD1.Controls.Add(Me.BTN_SD26)
        Me.SD1.Controls.Add(Me.COMBO_SD27)
        Me.SD1.Controls.Add(Me.BTN_SD29)
        Me.SD1.Controls.Add(Me.LBL_SD26)
        Me.SD1.Controls.Add(Me.BTN_SD25)
        Me.SD1.Controls.Add(Me.COMBO_SD26)
        Me.SD1.Controls.Add(Me.BTN_SD30)
        Me.SD1.Controls.Add(Me.LBL_SD25)
        Me.SD1.Controls.Add(Me.BTN_SD24)
        Me.SD1.Controls.Add(Me.COMBO_SD25)
        Me.SD1.Controls.Add(Me.BTN_SD31)
        Me.SD1.Controls.Add(Me.LBL_SD24)
        Me.SD1.Controls.Add(Me.COMBO_SD24)
        Me.SD1.Controls.Add(Me.BTN_SD47)
        Me.SD1.Controls.Add(Me.COMBO_SD32)
        Me.SD1.Controls.Add(Me.COMBO_SD34)
        Me.SD1.Controls.Add(Me.LBL_SD46)
        Me.SD1.Controls.Add(Me.COMBO_SD42)
        Me.SD1.Controls.Add(Me.COMBO_SD38)
        Me.SD1.Controls.Add(Me.BTN_SD37)
        Me.SD1.Controls.Add(Me.BTN_SD46)
        Me.SD1.Controls.Add(Me.BTN_SD38)
        Me.SD1.Controls.Add(Me.LBL_SD37)
        Me.SD1.Controls.Add(Me.LBL_SD42)
        Me.SD1.Controls.Add(Me.COMBO_SD46)
        Me.SD1.Controls.Add(Me.LBL_SD34)
        Me.SD1.Controls.Add(Me.LBL_SD41)
        Me.SD1.Controls.Add(Me.BTN_SD39)
        Me.SD1.Controls.Add(Me.COMBO_SD47)
        Me.SD1.Controls.Add(Me.BTN_SD45)
        Me.SD1.Controls.Add(Me.LBL_SD38)
        Me.SD1.Controls.Add(Me.BTN_SD36)
        Me.SD1.Controls.Add(Me.COMBO_SD43)
        Me.SD1.Controls.Add(Me.LBL_SD45)
        Me.SD1.Controls.Add(Me.COMBO_SD37)
        Me.SD1.Controls.Add(Me.COMBO_SD41)
        Me.SD1.Controls.Add(Me.BTN_SD40)
        Me.SD1.Controls.Add(Me.COMBO_SD35)
        Me.SD1.Controls.Add(Me.BTN_SD44)
        Me.SD1.Controls.Add(Me.COMBO_SD39)
        Me.SD1.Controls.Add(Me.LBL_SD36)
        Me.SD1.Controls.Add(Me.LBL_SD47)
        Me.SD1.Controls.Add(Me.LBL_SD43)
        Me.SD1.Controls.Add(Me.COMBO_SD45)
        Me.SD1.Controls.Add(Me.BTN_SD33)
        Me.SD1.Controls.Add(Me.BTN_SD35)
        Me.SD1.Controls.Add(Me.LBL_SD40)
        Me.SD1.Controls.Add(Me.BTN_SD41)
        Me.SD1.Controls.Add(Me.BTN_SD32)
        Me.SD1.Controls.Add(Me.LBL_SD33)
        Me.SD1.Controls.Add(Me.BTN_SD43)
        Me.SD1.Controls.Add(Me.LBL_SD39)
        Me.SD1.Controls.Add(Me.COMBO_SD36)
        Me.SD1.Controls.Add(Me.LBL_SD35)
        Me.SD1.Controls.Add(Me.COMBO_SD44)
        Me.SD1.Controls.Add(Me.LBL_SD44)
        Me.SD1.Controls.Add(Me.LBL_SD32)
        Me.SD1.Controls.Add(Me.COMBO_SD33)
        Me.SD1.Controls.Add(Me.COMBO_SD40)
        Me.SD1.Controls.Add(Me.BTN_SD42)
        Me.SD1.Controls.Add(Me.BTN_SD34)
        Me.SD1.Location = New System.Drawing.Point(4, 25)
        Me.SD1.Name = "SD1"
        Me.SD1.Size = New System.Drawing.Size(986, 512)
        Me.SD1.TabIndex = 7
        Me.SD1.Text = "SD1"
        '
        'LBL_SD31
        '
        Me.LBL_SD31.AutoSize = True
        Me.LBL_SD31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD31.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD31.Location = New System.Drawing.Point(133, 305)
        Me.LBL_SD31.Name = "LBL_SD31"
        Me.LBL_SD31.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD31.TabIndex = 1328
        Me.LBL_SD31.Text = "LBL SD31"
        Me.LBL_SD31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD31
        '
        Me.COMBO_SD31.FormattingEnabled = True
        Me.COMBO_SD31.Location = New System.Drawing.Point(3, 301)
        Me.COMBO_SD31.Name = "COMBO_SD31"
        Me.COMBO_SD31.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD31.TabIndex = 1329
        Me.COMBO_SD31.Text = "31"
        '
        'LBL_SD30
        '
        Me.LBL_SD30.AutoSize = True
        Me.LBL_SD30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD30.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD30.Location = New System.Drawing.Point(133, 264)
        Me.LBL_SD30.Name = "LBL_SD30"
        Me.LBL_SD30.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD30.TabIndex = 1330
        Me.LBL_SD30.Text = "LBL SD30"
        Me.LBL_SD30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD30
        '
        Me.COMBO_SD30.FormattingEnabled = True
        Me.COMBO_SD30.Location = New System.Drawing.Point(3, 260)
        Me.COMBO_SD30.Name = "COMBO_SD30"
        Me.COMBO_SD30.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD30.TabIndex = 1331
        Me.COMBO_SD30.Text = "30"
        '
        'LBL_SD29
        '
        Me.LBL_SD29.AutoSize = True
        Me.LBL_SD29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD29.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD29.Location = New System.Drawing.Point(133, 223)
        Me.LBL_SD29.Name = "LBL_SD29"
        Me.LBL_SD29.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD29.TabIndex = 1332
        Me.LBL_SD29.Text = "LBL SD29"
        Me.LBL_SD29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD27
        '
        Me.BTN_SD27.BackColor = System.Drawing.Color.Red
        Me.BTN_SD27.ForeColor = System.Drawing.Color.White
        Me.BTN_SD27.Location = New System.Drawing.Point(68, 134)
        Me.BTN_SD27.Name = "BTN_SD27"
        Me.BTN_SD27.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD27.TabIndex = 1347
        Me.BTN_SD27.Text = "27"
        Me.BTN_SD27.UseVisualStyleBackColor = False
        '
        'COMBO_SD29
        '
        Me.COMBO_SD29.FormattingEnabled = True
        Me.COMBO_SD29.Location = New System.Drawing.Point(3, 219)
        Me.COMBO_SD29.Name = "COMBO_SD29"
        Me.COMBO_SD29.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD29.TabIndex = 1333
        Me.COMBO_SD29.Text = "29"
        '
        'BTN_SD28
        '
        Me.BTN_SD28.BackColor = System.Drawing.Color.Red
        Me.BTN_SD28.ForeColor = System.Drawing.Color.White
        Me.BTN_SD28.Location = New System.Drawing.Point(68, 175)
        Me.BTN_SD28.Name = "BTN_SD28"
        Me.BTN_SD28.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD28.TabIndex = 1348
        Me.BTN_SD28.Text = "28"
        Me.BTN_SD28.UseVisualStyleBackColor = False
        '
        'LBL_SD28
        '
        Me.LBL_SD28.AutoSize = True
        Me.LBL_SD28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD28.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD28.Location = New System.Drawing.Point(133, 182)
        Me.LBL_SD28.Name = "LBL_SD28"
        Me.LBL_SD28.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD28.TabIndex = 1334
        Me.LBL_SD28.Text = "LBL SD28"
        Me.LBL_SD28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD28
        '
        Me.COMBO_SD28.FormattingEnabled = True
        Me.COMBO_SD28.Location = New System.Drawing.Point(3, 178)
        Me.COMBO_SD28.Name = "COMBO_SD28"
        Me.COMBO_SD28.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD28.TabIndex = 1335
        Me.COMBO_SD28.Text = "28"
        '
        'LBL_SD27
        '
        Me.LBL_SD27.AutoSize = True
        Me.LBL_SD27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD27.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD27.Location = New System.Drawing.Point(133, 141)
        Me.LBL_SD27.Name = "LBL_SD27"
        Me.LBL_SD27.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD27.TabIndex = 1336
        Me.LBL_SD27.Text = "LBL SD27"
        Me.LBL_SD27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD26
        '
        Me.BTN_SD26.BackColor = System.Drawing.Color.Red
        Me.BTN_SD26.ForeColor = System.Drawing.Color.White
        Me.BTN_SD26.Location = New System.Drawing.Point(68, 93)
        Me.BTN_SD26.Name = "BTN_SD26"
        Me.BTN_SD26.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD26.TabIndex = 1346
        Me.BTN_SD26.Text = "26"
        Me.BTN_SD26.UseVisualStyleBackColor = False
        '
        'COMBO_SD27
        '
        Me.COMBO_SD27.FormattingEnabled = True
        Me.COMBO_SD27.Location = New System.Drawing.Point(3, 137)
        Me.COMBO_SD27.Name = "COMBO_SD27"
        Me.COMBO_SD27.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD27.TabIndex = 1337
        Me.COMBO_SD27.Text = "27"
        '
        'BTN_SD29
        '
        Me.BTN_SD29.BackColor = System.Drawing.Color.Red
        Me.BTN_SD29.ForeColor = System.Drawing.Color.White
        Me.BTN_SD29.Location = New System.Drawing.Point(68, 216)
        Me.BTN_SD29.Name = "BTN_SD29"
        Me.BTN_SD29.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD29.TabIndex = 1349
        Me.BTN_SD29.Text = "29"
        Me.BTN_SD29.UseVisualStyleBackColor = False
        '
        'LBL_SD26
        '
        Me.LBL_SD26.AutoSize = True
        Me.LBL_SD26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD26.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD26.Location = New System.Drawing.Point(133, 100)
        Me.LBL_SD26.Name = "LBL_SD26"
        Me.LBL_SD26.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD26.TabIndex = 1338
        Me.LBL_SD26.Text = "LBL SD26"
        Me.LBL_SD26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD25
        '
        Me.BTN_SD25.BackColor = System.Drawing.Color.Red
        Me.BTN_SD25.ForeColor = System.Drawing.Color.White
        Me.BTN_SD25.Location = New System.Drawing.Point(68, 52)
        Me.BTN_SD25.Name = "BTN_SD25"
        Me.BTN_SD25.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD25.TabIndex = 1345
        Me.BTN_SD25.Text = "25"
        Me.BTN_SD25.UseVisualStyleBackColor = False
        '
        'COMBO_SD26
        '
        Me.COMBO_SD26.FormattingEnabled = True
        Me.COMBO_SD26.Location = New System.Drawing.Point(3, 96)
        Me.COMBO_SD26.Name = "COMBO_SD26"
        Me.COMBO_SD26.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD26.TabIndex = 1339
        Me.COMBO_SD26.Text = "26"
        '
        'BTN_SD30
        '
        Me.BTN_SD30.BackColor = System.Drawing.Color.Red
        Me.BTN_SD30.ForeColor = System.Drawing.Color.White
        Me.BTN_SD30.Location = New System.Drawing.Point(68, 257)
        Me.BTN_SD30.Name = "BTN_SD30"
        Me.BTN_SD30.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD30.TabIndex = 1350
        Me.BTN_SD30.Text = "30"
        Me.BTN_SD30.UseVisualStyleBackColor = False
        '
        'LBL_SD25
        '
        Me.LBL_SD25.AutoSize = True
        Me.LBL_SD25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD25.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD25.Location = New System.Drawing.Point(133, 59)
        Me.LBL_SD25.Name = "LBL_SD25"
        Me.LBL_SD25.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD25.TabIndex = 1340
        Me.LBL_SD25.Text = "LBL SD25"
        Me.LBL_SD25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD24
        '
        Me.BTN_SD24.BackColor = System.Drawing.Color.Red
        Me.BTN_SD24.ForeColor = System.Drawing.Color.White
        Me.BTN_SD24.Location = New System.Drawing.Point(68, 11)
        Me.BTN_SD24.Name = "BTN_SD24"
        Me.BTN_SD24.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD24.TabIndex = 1344
        Me.BTN_SD24.Text = "24"
        Me.BTN_SD24.UseVisualStyleBackColor = False
        '
        'COMBO_SD25
        '
        Me.COMBO_SD25.FormattingEnabled = True
        Me.COMBO_SD25.Location = New System.Drawing.Point(3, 55)
        Me.COMBO_SD25.Name = "COMBO_SD25"
        Me.COMBO_SD25.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD25.TabIndex = 1341
        Me.COMBO_SD25.Text = "25"
        '
        'BTN_SD31
        '
        Me.BTN_SD31.BackColor = System.Drawing.Color.Red
        Me.BTN_SD31.ForeColor = System.Drawing.Color.White
        Me.BTN_SD31.Location = New System.Drawing.Point(68, 298)
        Me.BTN_SD31.Name = "BTN_SD31"
        Me.BTN_SD31.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD31.TabIndex = 1351
        Me.BTN_SD31.Text = "31"
        Me.BTN_SD31.UseVisualStyleBackColor = False
        '
        'LBL_SD24
        '
        Me.LBL_SD24.AutoSize = True
        Me.LBL_SD24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD24.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD24.Location = New System.Drawing.Point(133, 18)
        Me.LBL_SD24.Name = "LBL_SD24"
        Me.LBL_SD24.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD24.TabIndex = 1342
        Me.LBL_SD24.Text = "LBL SD24"
        Me.LBL_SD24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD24
        '
        Me.COMBO_SD24.FormattingEnabled = True
        Me.COMBO_SD24.Location = New System.Drawing.Point(3, 14)
        Me.COMBO_SD24.Name = "COMBO_SD24"
        Me.COMBO_SD24.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD24.TabIndex = 1343
        Me.COMBO_SD24.Text = "24"
        '
        'BTN_SD47
        '
        Me.BTN_SD47.BackColor = System.Drawing.Color.Red
        Me.BTN_SD47.ForeColor = System.Drawing.Color.White
        Me.BTN_SD47.Location = New System.Drawing.Point(535, 462)
        Me.BTN_SD47.Name = "BTN_SD47"
        Me.BTN_SD47.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD47.TabIndex = 1327
        Me.BTN_SD47.Text = "47"
        Me.BTN_SD47.UseVisualStyleBackColor = False
        '
        'COMBO_SD32
        '
        Me.COMBO_SD32.FormattingEnabled = True
        Me.COMBO_SD32.Location = New System.Drawing.Point(3, 342)
        Me.COMBO_SD32.Name = "COMBO_SD32"
        Me.COMBO_SD32.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD32.TabIndex = 1136
        Me.COMBO_SD32.Text = "32"
        '
        'COMBO_SD34
        '
        Me.COMBO_SD34.FormattingEnabled = True
        Me.COMBO_SD34.Location = New System.Drawing.Point(3, 424)
        Me.COMBO_SD34.Name = "COMBO_SD34"
        Me.COMBO_SD34.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD34.TabIndex = 1168
        Me.COMBO_SD34.Text = "34"
        '
        'COMBO_SD42
        '
        Me.COMBO_SD42.FormattingEnabled = True
        Me.COMBO_SD42.Location = New System.Drawing.Point(470, 260)
        Me.COMBO_SD42.Name = "COMBO_SD42"
        Me.COMBO_SD42.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD42.TabIndex = 1182
        Me.COMBO_SD42.Text = "42"
        '
        'COMBO_SD38
        '
        Me.COMBO_SD38.FormattingEnabled = True
        Me.COMBO_SD38.Location = New System.Drawing.Point(470, 96)
        Me.COMBO_SD38.Name = "COMBO_SD38"
        Me.COMBO_SD38.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD38.TabIndex = 1190
        Me.COMBO_SD38.Text = "38"
        '
        'BTN_SD37
        '
        Me.BTN_SD37.BackColor = System.Drawing.Color.Red
        Me.BTN_SD37.ForeColor = System.Drawing.Color.White
        Me.BTN_SD37.Location = New System.Drawing.Point(535, 52)
        Me.BTN_SD37.Name = "BTN_SD37"
        Me.BTN_SD37.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD37.TabIndex = 1317
        Me.BTN_SD37.Text = "37"
        Me.BTN_SD37.UseVisualStyleBackColor = False
        '
        'BTN_SD46
        '
        Me.BTN_SD46.BackColor = System.Drawing.Color.Red
        Me.BTN_SD46.ForeColor = System.Drawing.Color.White
        Me.BTN_SD46.Location = New System.Drawing.Point(535, 421)
        Me.BTN_SD46.Name = "BTN_SD46"
        Me.BTN_SD46.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD46.TabIndex = 1326
        Me.BTN_SD46.Text = "46"
        Me.BTN_SD46.UseVisualStyleBackColor = False
        '
        'BTN_SD38
        '
        Me.BTN_SD38.BackColor = System.Drawing.Color.Red
        Me.BTN_SD38.ForeColor = System.Drawing.Color.White
        Me.BTN_SD38.Location = New System.Drawing.Point(535, 93)
        Me.BTN_SD38.Name = "BTN_SD38"
        Me.BTN_SD38.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD38.TabIndex = 1318
        Me.BTN_SD38.Text = "38"
        Me.BTN_SD38.UseVisualStyleBackColor = False
        '
        'LBL_SD37
        '
        Me.LBL_SD37.AutoSize = True
        Me.LBL_SD37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD37.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD37.Location = New System.Drawing.Point(600, 59)
        Me.LBL_SD37.Name = "LBL_SD37"
        Me.LBL_SD37.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD37.TabIndex = 1191
        Me.LBL_SD37.Text = "LBL SD37"
        Me.LBL_SD37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD42
        '
        Me.LBL_SD42.AutoSize = True
        Me.LBL_SD42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD42.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD42.Location = New System.Drawing.Point(600, 264)
        Me.LBL_SD42.Name = "LBL_SD42"
        Me.LBL_SD42.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD42.TabIndex = 1181
        Me.LBL_SD42.Text = "LBL SD42"
        Me.LBL_SD42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD34
        '
        Me.LBL_SD34.AutoSize = True
        Me.LBL_SD34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD34.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD34.Location = New System.Drawing.Point(133, 428)
        Me.LBL_SD34.Name = "LBL_SD34"
        Me.LBL_SD34.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD34.TabIndex = 1167
        Me.LBL_SD34.Text = "LBL SD34"
        Me.LBL_SD34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD41
        '
        Me.LBL_SD41.AutoSize = True
        Me.LBL_SD41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD41.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD41.Location = New System.Drawing.Point(600, 223)
        Me.LBL_SD41.Name = "LBL_SD41"
        Me.LBL_SD41.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD41.TabIndex = 1183
        Me.LBL_SD41.Text = "LBL SD41"
        Me.LBL_SD41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD39
        '
        Me.BTN_SD39.BackColor = System.Drawing.Color.Red
        Me.BTN_SD39.ForeColor = System.Drawing.Color.White
        Me.BTN_SD39.Location = New System.Drawing.Point(535, 134)
        Me.BTN_SD39.Name = "BTN_SD39"
        Me.BTN_SD39.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD39.TabIndex = 1319
        Me.BTN_SD39.Text = "39"
        Me.BTN_SD39.UseVisualStyleBackColor = False
        '
        'BTN_SD45
        '
        Me.BTN_SD45.BackColor = System.Drawing.Color.Red
        Me.BTN_SD45.ForeColor = System.Drawing.Color.White
        Me.BTN_SD45.Location = New System.Drawing.Point(535, 380)
        Me.BTN_SD45.Name = "BTN_SD45"
        Me.BTN_SD45.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD45.TabIndex = 1325
        Me.BTN_SD45.Text = "45"
        Me.BTN_SD45.UseVisualStyleBackColor = False
        '
        'LBL_SD38
        '
        Me.LBL_SD38.AutoSize = True
        Me.LBL_SD38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD38.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD38.Location = New System.Drawing.Point(600, 100)
        Me.LBL_SD38.Name = "LBL_SD38"
        Me.LBL_SD38.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD38.TabIndex = 1189
        Me.LBL_SD38.Text = "LBL SD38"
        Me.LBL_SD38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD36
        '
        Me.BTN_SD36.BackColor = System.Drawing.Color.Red
        Me.BTN_SD36.ForeColor = System.Drawing.Color.White
        Me.BTN_SD36.Location = New System.Drawing.Point(535, 11)
        Me.BTN_SD36.Name = "BTN_SD36"
        Me.BTN_SD36.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD36.TabIndex = 1316
        Me.BTN_SD36.Text = "36"
        Me.BTN_SD36.UseVisualStyleBackColor = False
        '
        'COMBO_SD43
        '
        Me.COMBO_SD43.FormattingEnabled = True
        Me.COMBO_SD43.Location = New System.Drawing.Point(470, 301)
        Me.COMBO_SD43.Name = "COMBO_SD43"
        Me.COMBO_SD43.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD43.TabIndex = 1180
        Me.COMBO_SD43.Text = "43"
        '
        'COMBO_SD37
        '
        Me.COMBO_SD37.FormattingEnabled = True
        Me.COMBO_SD37.Location = New System.Drawing.Point(470, 55)
        Me.COMBO_SD37.Name = "COMBO_SD37"
        Me.COMBO_SD37.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD37.TabIndex = 1192
        Me.COMBO_SD37.Text = "37"
        '
        'COMBO_SD41
        '
        Me.COMBO_SD41.FormattingEnabled = True
        Me.COMBO_SD41.Location = New System.Drawing.Point(470, 219)
        Me.COMBO_SD41.Name = "COMBO_SD41"
        Me.COMBO_SD41.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD41.TabIndex = 1184
        Me.COMBO_SD41.Text = "41"
        '
        'BTN_SD40
        '
        Me.BTN_SD40.BackColor = System.Drawing.Color.Red
        Me.BTN_SD40.ForeColor = System.Drawing.Color.White
        Me.BTN_SD40.Location = New System.Drawing.Point(535, 175)
        Me.BTN_SD40.Name = "BTN_SD40"
        Me.BTN_SD40.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD40.TabIndex = 1320
        Me.BTN_SD40.Text = "40"
        Me.BTN_SD40.UseVisualStyleBackColor = False
        '
        'COMBO_SD35
        '
        Me.COMBO_SD35.FormattingEnabled = True
        Me.COMBO_SD35.Location = New System.Drawing.Point(3, 465)
        Me.COMBO_SD35.Name = "COMBO_SD35"
        Me.COMBO_SD35.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD35.TabIndex = 1166
        Me.COMBO_SD35.Text = "35"
        '
        'BTN_SD44
        '
        Me.BTN_SD44.BackColor = System.Drawing.Color.Red
        Me.BTN_SD44.ForeColor = System.Drawing.Color.White
        Me.BTN_SD44.Location = New System.Drawing.Point(535, 339)
        Me.BTN_SD44.Name = "BTN_SD44"
        Me.BTN_SD44.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD44.TabIndex = 1324
        Me.BTN_SD44.Text = "44"
        Me.BTN_SD44.UseVisualStyleBackColor = False
        '
        'COMBO_SD39
        '
        Me.COMBO_SD39.FormattingEnabled = True
        Me.COMBO_SD39.Location = New System.Drawing.Point(470, 137)
        Me.COMBO_SD39.Name = "COMBO_SD39"
        Me.COMBO_SD39.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD39.TabIndex = 1188
        Me.COMBO_SD39.Text = "39"
        '
        'LBL_SD36
        '
        Me.LBL_SD36.AutoSize = True
        Me.LBL_SD36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD36.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD36.Location = New System.Drawing.Point(600, 18)
        Me.LBL_SD36.Name = "LBL_SD36"
        Me.LBL_SD36.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD36.TabIndex = 1163
        Me.LBL_SD36.Text = "LBL SD36"
        Me.LBL_SD36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD43
        '
        Me.LBL_SD43.AutoSize = True
        Me.LBL_SD43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD43.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD43.Location = New System.Drawing.Point(600, 305)
        Me.LBL_SD43.Name = "LBL_SD43"
        Me.LBL_SD43.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD43.TabIndex = 1179
        Me.LBL_SD43.Text = "LBL SD43"
        Me.LBL_SD43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD45
        '
        Me.COMBO_SD45.FormattingEnabled = True
        Me.COMBO_SD45.Location = New System.Drawing.Point(470, 383)
        Me.COMBO_SD45.Name = "COMBO_SD45"
        Me.COMBO_SD45.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD45.TabIndex = 1176
        Me.COMBO_SD45.Text = "45"
        '
        'BTN_SD33
        '
        Me.BTN_SD33.BackColor = System.Drawing.Color.Lime
        Me.BTN_SD33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SD33.ForeColor = System.Drawing.Color.Black
        Me.BTN_SD33.Location = New System.Drawing.Point(68, 380)
        Me.BTN_SD33.Name = "BTN_SD33"
        Me.BTN_SD33.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD33.TabIndex = 1313
        Me.BTN_SD33.Text = "33"
        Me.BTN_SD33.UseVisualStyleBackColor = False
        '
        'BTN_SD35
        '
        Me.BTN_SD35.BackColor = System.Drawing.Color.Red
        Me.BTN_SD35.ForeColor = System.Drawing.Color.White
        Me.BTN_SD35.Location = New System.Drawing.Point(68, 462)
        Me.BTN_SD35.Name = "BTN_SD35"
        Me.BTN_SD35.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD35.TabIndex = 1315
        Me.BTN_SD35.Text = "35"
        Me.BTN_SD35.UseVisualStyleBackColor = False
        '
        'LBL_SD40
        '
        Me.LBL_SD40.AutoSize = True
        Me.LBL_SD40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD40.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD40.Location = New System.Drawing.Point(600, 182)
        Me.LBL_SD40.Name = "LBL_SD40"
        Me.LBL_SD40.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD40.TabIndex = 1185
        Me.LBL_SD40.Text = "LBL SD40"
        Me.LBL_SD40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD41
        '
        Me.BTN_SD41.BackColor = System.Drawing.Color.Red
        Me.BTN_SD41.ForeColor = System.Drawing.Color.White
        Me.BTN_SD41.Location = New System.Drawing.Point(535, 216)
        Me.BTN_SD41.Name = "BTN_SD41"
        Me.BTN_SD41.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD41.TabIndex = 1321
        Me.BTN_SD41.Text = "41"
        Me.BTN_SD41.UseVisualStyleBackColor = False
        '
        'BTN_SD32
        '
        Me.BTN_SD32.BackColor = System.Drawing.Color.Red
        Me.BTN_SD32.ForeColor = System.Drawing.Color.White
        Me.BTN_SD32.Location = New System.Drawing.Point(68, 339)
        Me.BTN_SD32.Name = "BTN_SD32"
        Me.BTN_SD32.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD32.TabIndex = 1312
        Me.BTN_SD32.Text = "32"
        Me.BTN_SD32.UseVisualStyleBackColor = False
        '
        'LBL_SD33
        '
        Me.LBL_SD33.AutoSize = True
        Me.LBL_SD33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD33.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD33.Location = New System.Drawing.Point(133, 387)
        Me.LBL_SD33.Name = "LBL_SD33"
        Me.LBL_SD33.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD33.TabIndex = 1133
        Me.LBL_SD33.Text = "LBL SD33"
        Me.LBL_SD33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD43
        '
        Me.BTN_SD43.BackColor = System.Drawing.Color.Red
        Me.BTN_SD43.ForeColor = System.Drawing.Color.White
        Me.BTN_SD43.Location = New System.Drawing.Point(535, 298)
        Me.BTN_SD43.Name = "BTN_SD43"
        Me.BTN_SD43.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD43.TabIndex = 1323
        Me.BTN_SD43.Text = "43"
        Me.BTN_SD43.UseVisualStyleBackColor = False
        '
        'LBL_SD39
        '
        Me.LBL_SD39.AutoSize = True
        Me.LBL_SD39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD39.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD39.Location = New System.Drawing.Point(600, 141)
        Me.LBL_SD39.Name = "LBL_SD39"
        Me.LBL_SD39.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD39.TabIndex = 1187
        Me.LBL_SD39.Text = "LBL SD39"
        Me.LBL_SD39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD36
        '
        Me.COMBO_SD36.FormattingEnabled = True
        Me.COMBO_SD36.Location = New System.Drawing.Point(470, 14)
        Me.COMBO_SD36.Name = "COMBO_SD36"
        Me.COMBO_SD36.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD36.TabIndex = 1164
        Me.COMBO_SD36.Text = "36"
        '
        'LBL_SD35
        '
        Me.LBL_SD35.AutoSize = True
        Me.LBL_SD35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD35.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD35.Location = New System.Drawing.Point(133, 469)
        Me.LBL_SD35.Name = "LBL_SD35"
        Me.LBL_SD35.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD35.TabIndex = 1165
        Me.LBL_SD35.Text = "LBL SD35"
        Me.LBL_SD35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD44
        '
        Me.COMBO_SD44.FormattingEnabled = True
        Me.COMBO_SD44.Location = New System.Drawing.Point(470, 342)
        Me.COMBO_SD44.Name = "COMBO_SD44"
        Me.COMBO_SD44.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD44.TabIndex = 1178
        Me.COMBO_SD44.Text = "44"
        '
        'LBL_SD44
        '
        Me.LBL_SD44.AutoSize = True
        Me.LBL_SD44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD44.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD44.Location = New System.Drawing.Point(600, 346)
        Me.LBL_SD44.Name = "LBL_SD44"
        Me.LBL_SD44.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD44.TabIndex = 1177
        Me.LBL_SD44.Text = "LBL SD44"
        Me.LBL_SD44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD32
        '
        Me.LBL_SD32.AutoSize = True
        Me.LBL_SD32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD32.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD32.Location = New System.Drawing.Point(133, 346)
        Me.LBL_SD32.Name = "LBL_SD32"
        Me.LBL_SD32.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD32.TabIndex = 1135
        Me.LBL_SD32.Text = "LBL SD32"
        Me.LBL_SD32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD33
        '
        Me.COMBO_SD33.FormattingEnabled = True
        Me.COMBO_SD33.Location = New System.Drawing.Point(3, 383)
        Me.COMBO_SD33.Name = "COMBO_SD33"
        Me.COMBO_SD33.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD33.TabIndex = 1134
        Me.COMBO_SD33.Text = "33"
        '
        'COMBO_SD40
        '
        Me.COMBO_SD40.FormattingEnabled = True
        Me.COMBO_SD40.Location = New System.Drawing.Point(470, 178)
        Me.COMBO_SD40.Name = "COMBO_SD40"
        Me.COMBO_SD40.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SD40.TabIndex = 1186
        Me.COMBO_SD40.Text = "40"
        '
        'BTN_SD42
        '
        Me.BTN_SD42.BackColor = System.Drawing.Color.Red
        Me.BTN_SD42.ForeColor = System.Drawing.Color.White
        Me.BTN_SD42.Location = New System.Drawing.Point(535, 257)
        Me.BTN_SD42.Name = "BTN_SD42"
        Me.BTN_SD42.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD42.TabIndex = 1322
        Me.BTN_SD42.Text = "42"
        Me.BTN_SD42.UseVisualStyleBackColor = False
        '
        'BTN_SD34
        '
        Me.BTN_SD34.BackColor = System.Drawing.Color.Red
        Me.BTN_SD34.ForeColor = System.Drawing.Color.White
        Me.BTN_SD34.Location = New System.Drawing.Point(68, 421)
        Me.BTN_SD34.Name = "BTN_SD34"
        Me.BTN_SD34.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD34.TabIndex = 1314
        Me.BTN_SD34.Text = "34"
        Me.BTN_SD34.UseVisualStyleBackColor = False
        '
        'SD2
        '
        Me.SD2.BackColor = System.Drawing.Color.Silver
        Me.SD2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SD2.Controls.Add(Me.COMBO_SD64)
        Me.SD2.Controls.Add(Me.LBL_SD64)
        Me.SD2.Controls.Add(Me.LBL_SD65)
        Me.SD2.Controls.Add(Me.COMBO_SD65)
        Me.SD2.Controls.Add(Me.LBL_SD66)
        Me.SD2.Controls.Add(Me.COMBO_SD66)
        Me.SD2.Controls.Add(Me.BTN_SD64)
        Me.SD2.Controls.Add(Me.BTN_SD65)
        Me.SD2.Controls.Add(Me.BTN_SD66)
        Me.SD2.Controls.Add(Me.BTN_SD67)
        Me.SD2.Controls.Add(Me.BTN_SD68)
        Me.SD2.Controls.Add(Me.BTN_SD69)
        Me.SD2.Controls.Add(Me.BTN_SD70)
        Me.SD2.Controls.Add(Me.LBL_SD71)
        Me.SD2.Controls.Add(Me.BTN_SD71)
        Me.SD2.Controls.Add(Me.COMBO_SD67)
        Me.SD2.Controls.Add(Me.COMBO_SD71)
        Me.SD2.Controls.Add(Me.LBL_SD67)
        Me.SD2.Controls.Add(Me.LBL_SD70)
        Me.SD2.Controls.Add(Me.COMBO_SD68)
        Me.SD2.Controls.Add(Me.COMBO_SD70)
        Me.SD2.Controls.Add(Me.LBL_SD68)
        Me.SD2.Controls.Add(Me.LBL_SD69)
        Me.SD2.Controls.Add(Me.COMBO_SD69)
        Me.SD2.Controls.Add(Me.BTN_SD63)
        Me.SD2.Controls.Add(Me.BTN_SD62)
        Me.SD2.Controls.Add(Me.BTN_SD61)
        Me.SD2.Controls.Add(Me.BTN_SD60)
        Me.SD2.Controls.Add(Me.BTN_SD59)
        Me.SD2.Controls.Add(Me.BTN_SD58)
        Me.SD2.Controls.Add(Me.BTN_SD57)
        Me.SD2.Controls.Add(Me.BTN_SD56)
        Me.SD2.Controls.Add(Me.BTN_SD55)
        Me.SD2.Controls.Add(Me.BTN_SD54)
        Me.SD2.Controls.Add(Me.BTN_SD53)
        Me.SD2.Controls.Add(Me.BTN_SD52)
        Me.SD2.Controls.Add(Me.BTN_SD51)
        Me.SD2.Controls.Add(Me.BTN_SD50)
        Me.SD2.Controls.Add(Me.BTN_SD49)
        Me.SD2.Controls.Add(Me.BTN_SD48)
        Me.SD2.Controls.Add(Me.LBL_SD48)
        Me.SD2.Controls.Add(Me.COMBO_SD48)
        Me.SD2.Controls.Add(Me.COMBO_SD49)
        Me.SD2.Controls.Add(Me.LBL_SD49)
        Me.SD2.Controls.Add(Me.LBL_SD50)
        Me.SD2.Controls.Add(Me.COMBO_SD50)
        Me.SD2.Controls.Add(Me.LBL_SD51)
        Me.SD2.Controls.Add(Me.COMBO_SD51)
        Me.SD2.Controls.Add(Me.LBL_SD52)
        Me.SD2.Controls.Add(Me.COMBO_SD52)
        Me.SD2.Controls.Add(Me.LBL_SD53)
        Me.SD2.Controls.Add(Me.COMBO_SD53)
        Me.SD2.Controls.Add(Me.LBL_SD54)
        Me.SD2.Controls.Add(Me.COMBO_SD54)
        Me.SD2.Controls.Add(Me.LBL_SD55)
        Me.SD2.Controls.Add(Me.COMBO_SD55)
        Me.SD2.Controls.Add(Me.LBL_SD56)
        Me.SD2.Controls.Add(Me.COMBO_SD56)
        Me.SD2.Controls.Add(Me.LBL_SD57)
        Me.SD2.Controls.Add(Me.COMBO_SD57)
        Me.SD2.Controls.Add(Me.LBL_SD58)
        Me.SD2.Controls.Add(Me.COMBO_SD58)
        Me.SD2.Controls.Add(Me.LBL_SD59)
        Me.SD2.Controls.Add(Me.COMBO_SD59)
        Me.SD2.Controls.Add(Me.LBL_SD60)
        Me.SD2.Controls.Add(Me.COMBO_SD60)
        Me.SD2.Controls.Add(Me.LBL_SD61)
        Me.SD2.Controls.Add(Me.COMBO_SD61)
        Me.SD2.Controls.Add(Me.LBL_SD62)
        Me.SD2.Controls.Add(Me.COMBO_SD62)
        Me.SD2.Controls.Add(Me.LBL_SD63)
        Me.SD2.Controls.Add(Me.COMBO_SD63)
        Me.SD2.Location = New System.Drawing.Point(4, 25)
        Me.SD2.Name = "SD2"
        Me.SD2.Padding = New System.Windows.Forms.Padding(3)
        Me.SD2.Size = New System.Drawing.Size(986, 512)
        Me.SD2.TabIndex = 1
        Me.SD2.Text = "SD2"
        '
        'COMBO_SD64
        '
        Me.COMBO_SD64.FormattingEnabled = True
        Me.COMBO_SD64.Location = New System.Drawing.Point(465, 180)
        Me.COMBO_SD64.Name = "COMBO_SD64"
        Me.COMBO_SD64.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD64.TabIndex = 1353
        Me.COMBO_SD64.Text = "64"
        '
        'LBL_SD64
        '
        Me.LBL_SD64.AutoSize = True
        Me.LBL_SD64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD64.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD64.Location = New System.Drawing.Point(586, 184)
        Me.LBL_SD64.Name = "LBL_SD64"
        Me.LBL_SD64.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD64.TabIndex = 1352
        Me.LBL_SD64.Text = "LBL SD64"
        Me.LBL_SD64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD65
        '
        Me.LBL_SD65.AutoSize = True
        Me.LBL_SD65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD65.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD65.Location = New System.Drawing.Point(586, 225)
        Me.LBL_SD65.Name = "LBL_SD65"
        Me.LBL_SD65.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD65.TabIndex = 1354
        Me.LBL_SD65.Text = "LBL SD65"
        Me.LBL_SD65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD65
        '
        Me.COMBO_SD65.FormattingEnabled = True
        Me.COMBO_SD65.Location = New System.Drawing.Point(465, 221)
        Me.COMBO_SD65.Name = "COMBO_SD65"
        Me.COMBO_SD65.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD65.TabIndex = 1355
        Me.COMBO_SD65.Text = "65"
        '
        'LBL_SD66
        '
        Me.LBL_SD66.AutoSize = True
        Me.LBL_SD66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD66.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD66.Location = New System.Drawing.Point(586, 266)
        Me.LBL_SD66.Name = "LBL_SD66"
        Me.LBL_SD66.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD66.TabIndex = 1356
        Me.LBL_SD66.Text = "LBL SD66"
        Me.LBL_SD66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD66
        '
        Me.COMBO_SD66.FormattingEnabled = True
        Me.COMBO_SD66.Location = New System.Drawing.Point(465, 262)
        Me.COMBO_SD66.Name = "COMBO_SD66"
        Me.COMBO_SD66.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD66.TabIndex = 1357
        Me.COMBO_SD66.Text = "66"
        '
        'BTN_SD64
        '
        Me.BTN_SD64.BackColor = System.Drawing.Color.Red
        Me.BTN_SD64.ForeColor = System.Drawing.Color.White
        Me.BTN_SD64.Location = New System.Drawing.Point(521, 177)
        Me.BTN_SD64.Name = "BTN_SD64"
        Me.BTN_SD64.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD64.TabIndex = 1368
        Me.BTN_SD64.Text = "64"
        Me.BTN_SD64.UseVisualStyleBackColor = False
        '
        'BTN_SD65
        '
        Me.BTN_SD65.BackColor = System.Drawing.Color.Lime
        Me.BTN_SD65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SD65.ForeColor = System.Drawing.Color.Black
        Me.BTN_SD65.Location = New System.Drawing.Point(521, 218)
        Me.BTN_SD65.Name = "BTN_SD65"
        Me.BTN_SD65.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD65.TabIndex = 1369
        Me.BTN_SD65.Text = "65"
        Me.BTN_SD65.UseVisualStyleBackColor = False
        '
        'BTN_SD66
        '
        Me.BTN_SD66.BackColor = System.Drawing.Color.Red
        Me.BTN_SD66.ForeColor = System.Drawing.Color.White
        Me.BTN_SD66.Location = New System.Drawing.Point(521, 259)
        Me.BTN_SD66.Name = "BTN_SD66"
        Me.BTN_SD66.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD66.TabIndex = 1370
        Me.BTN_SD66.Text = "66"
        Me.BTN_SD66.UseVisualStyleBackColor = False
        '
        'BTN_SD67
        '
        Me.BTN_SD67.BackColor = System.Drawing.Color.Red
        Me.BTN_SD67.ForeColor = System.Drawing.Color.White
        Me.BTN_SD67.Location = New System.Drawing.Point(521, 300)
        Me.BTN_SD67.Name = "BTN_SD67"
        Me.BTN_SD67.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD67.TabIndex = 1371
        Me.BTN_SD67.Text = "67"
        Me.BTN_SD67.UseVisualStyleBackColor = False
        '
        'BTN_SD68
        '
        Me.BTN_SD68.BackColor = System.Drawing.Color.Red
        Me.BTN_SD68.ForeColor = System.Drawing.Color.White
        Me.BTN_SD68.Location = New System.Drawing.Point(521, 341)
        Me.BTN_SD68.Name = "BTN_SD68"
        Me.BTN_SD68.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD68.TabIndex = 1372
        Me.BTN_SD68.Text = "68"
        Me.BTN_SD68.UseVisualStyleBackColor = False
        '
        'BTN_SD69
        '
        Me.BTN_SD69.BackColor = System.Drawing.Color.Red
        Me.BTN_SD69.ForeColor = System.Drawing.Color.White
        Me.BTN_SD69.Location = New System.Drawing.Point(521, 382)
        Me.BTN_SD69.Name = "BTN_SD69"
        Me.BTN_SD69.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD69.TabIndex = 1373
        Me.BTN_SD69.Text = "69"
        Me.BTN_SD69.UseVisualStyleBackColor = False
        '
        'BTN_SD70
        '
        Me.BTN_SD70.BackColor = System.Drawing.Color.Red
        Me.BTN_SD70.ForeColor = System.Drawing.Color.White
        Me.BTN_SD70.Location = New System.Drawing.Point(521, 423)
        Me.BTN_SD70.Name = "BTN_SD70"
        Me.BTN_SD70.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD70.TabIndex = 1374
        Me.BTN_SD70.Text = "70"
        Me.BTN_SD70.UseVisualStyleBackColor = False
        '
        'LBL_SD71
        '
        Me.LBL_SD71.AutoSize = True
        Me.LBL_SD71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD71.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD71.Location = New System.Drawing.Point(586, 471)
        Me.LBL_SD71.Name = "LBL_SD71"
        Me.LBL_SD71.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD71.TabIndex = 1358
        Me.LBL_SD71.Text = "LBL SD71"
        Me.LBL_SD71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SD71
        '
        Me.BTN_SD71.BackColor = System.Drawing.Color.Red
        Me.BTN_SD71.ForeColor = System.Drawing.Color.White
        Me.BTN_SD71.Location = New System.Drawing.Point(521, 464)
        Me.BTN_SD71.Name = "BTN_SD71"
        Me.BTN_SD71.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD71.TabIndex = 1375
        Me.BTN_SD71.Text = "71"
        Me.BTN_SD71.UseVisualStyleBackColor = False
        '
        'COMBO_SD67
        '
        Me.COMBO_SD67.FormattingEnabled = True
        Me.COMBO_SD67.Location = New System.Drawing.Point(465, 303)
        Me.COMBO_SD67.Name = "COMBO_SD67"
        Me.COMBO_SD67.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD67.TabIndex = 1367
        Me.COMBO_SD67.Text = "67"
        '
        'COMBO_SD71
        '
        Me.COMBO_SD71.FormattingEnabled = True
        Me.COMBO_SD71.Location = New System.Drawing.Point(465, 467)
        Me.COMBO_SD71.Name = "COMBO_SD71"
        Me.COMBO_SD71.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD71.TabIndex = 1359
        Me.COMBO_SD71.Text = "71"
        '
        'LBL_SD67
        '
        Me.LBL_SD67.AutoSize = True
        Me.LBL_SD67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD67.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD67.Location = New System.Drawing.Point(586, 307)
        Me.LBL_SD67.Name = "LBL_SD67"
        Me.LBL_SD67.Size = New System.Drawing.Size(67, 16)
        Me.LBL_SD67.TabIndex = 1366
        Me.LBL_SD67.Text = "LBL SD67"
        Me.LBL_SD67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD70
        '
        Me.LBL_SD70.AutoSize = True
        Me.LBL_SD70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD70.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD70.Location = New System.Drawing.Point(586, 430)
        Me.LBL_SD70.Name = "LBL_SD70"
    End Sub

End Class

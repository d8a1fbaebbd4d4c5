Partial Class FRM_S_Digitais
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_S_Digitais))
        Me.BTN_SD194.BackColor = System.Drawing.Color.Red
        Me.BTN_SD194.ForeColor = System.Drawing.Color.White
        Me.BTN_SD194.Location = New System.Drawing.Point(59, 96)
        Me.BTN_SD194.Name = "BTN_SD194"
        Me.BTN_SD194.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD194.TabIndex = 1405
        Me.BTN_SD194.Text = "194"
        Me.BTN_SD194.UseVisualStyleBackColor = False
        '
        'BTN_SD193
        '
        Me.BTN_SD193.BackColor = System.Drawing.Color.Lime
        Me.BTN_SD193.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SD193.ForeColor = System.Drawing.Color.Black
        Me.BTN_SD193.Location = New System.Drawing.Point(59, 55)
        Me.BTN_SD193.Name = "BTN_SD193"
        Me.BTN_SD193.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD193.TabIndex = 1404
        Me.BTN_SD193.Text = "193"
        Me.BTN_SD193.UseVisualStyleBackColor = False
        '
        'BTN_SD192
        '
        Me.BTN_SD192.BackColor = System.Drawing.Color.Red
        Me.BTN_SD192.ForeColor = System.Drawing.Color.White
        Me.BTN_SD192.Location = New System.Drawing.Point(59, 14)
        Me.BTN_SD192.Name = "BTN_SD192"
        Me.BTN_SD192.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD192.TabIndex = 1403
        Me.BTN_SD192.Text = "192"
        Me.BTN_SD192.UseVisualStyleBackColor = False
        '
        'LBL_SD192
        '
        Me.LBL_SD192.AutoSize = True
        Me.LBL_SD192.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD192.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD192.Location = New System.Drawing.Point(124, 21)
        Me.LBL_SD192.Name = "LBL_SD192"
        Me.LBL_SD192.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD192.TabIndex = 1401
        Me.LBL_SD192.Text = "LBL SD192"
        Me.LBL_SD192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD192
        '
        Me.COMBO_SD192.FormattingEnabled = True
        Me.COMBO_SD192.Location = New System.Drawing.Point(3, 17)
        Me.COMBO_SD192.Name = "COMBO_SD192"
        Me.COMBO_SD192.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD192.TabIndex = 1402
        Me.COMBO_SD192.Text = "192"
        '
        'LBL_SD199
        '
        Me.LBL_SD199.AutoSize = True
        Me.LBL_SD199.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD199.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD199.Location = New System.Drawing.Point(124, 308)
        Me.LBL_SD199.Name = "LBL_SD199"
        Me.LBL_SD199.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD199.TabIndex = 1395
        Me.LBL_SD199.Text = "LBL SD199"
        Me.LBL_SD199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD199
        '
        Me.COMBO_SD199.FormattingEnabled = True
        Me.COMBO_SD199.Location = New System.Drawing.Point(3, 304)
        Me.COMBO_SD199.Name = "COMBO_SD199"
        Me.COMBO_SD199.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD199.TabIndex = 1396
        Me.COMBO_SD199.Text = "199"
        '
        'LBL_SD198
        '
        Me.LBL_SD198.AutoSize = True
        Me.LBL_SD198.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD198.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD198.Location = New System.Drawing.Point(124, 267)
        Me.LBL_SD198.Name = "LBL_SD198"
        Me.LBL_SD198.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD198.TabIndex = 1397
        Me.LBL_SD198.Text = "LBL SD198"
        Me.LBL_SD198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD198
        '
        Me.COMBO_SD198.FormattingEnabled = True
        Me.COMBO_SD198.Location = New System.Drawing.Point(3, 263)
        Me.COMBO_SD198.Name = "COMBO_SD198"
        Me.COMBO_SD198.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD198.TabIndex = 1398
        Me.COMBO_SD198.Text = "198"
        '
        'LBL_SD197
        '
        Me.LBL_SD197.AutoSize = True
        Me.LBL_SD197.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD197.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD197.Location = New System.Drawing.Point(124, 226)
        Me.LBL_SD197.Name = "LBL_SD197"
        Me.LBL_SD197.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD197.TabIndex = 1399
        Me.LBL_SD197.Text = "LBL SD197"
        Me.LBL_SD197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD197
        '
        Me.COMBO_SD197.FormattingEnabled = True
        Me.COMBO_SD197.Location = New System.Drawing.Point(3, 222)
        Me.COMBO_SD197.Name = "COMBO_SD197"
        Me.COMBO_SD197.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD197.TabIndex = 1400
        Me.COMBO_SD197.Text = "197"
        '
        'LBL_SD193
        '
        Me.LBL_SD193.AutoSize = True
        Me.LBL_SD193.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD193.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD193.Location = New System.Drawing.Point(124, 62)
        Me.LBL_SD193.Name = "LBL_SD193"
        Me.LBL_SD193.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD193.TabIndex = 1387
        Me.LBL_SD193.Text = "LBL SD193"
        Me.LBL_SD193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD193
        '
        Me.COMBO_SD193.FormattingEnabled = True
        Me.COMBO_SD193.Location = New System.Drawing.Point(3, 58)
        Me.COMBO_SD193.Name = "COMBO_SD193"
        Me.COMBO_SD193.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD193.TabIndex = 1388
        Me.COMBO_SD193.Text = "193"
        '
        'LBL_SD196
        '
        Me.LBL_SD196.AutoSize = True
        Me.LBL_SD196.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD196.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD196.Location = New System.Drawing.Point(124, 185)
        Me.LBL_SD196.Name = "LBL_SD196"
        Me.LBL_SD196.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD196.TabIndex = 1389
        Me.LBL_SD196.Text = "LBL SD196"
        Me.LBL_SD196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD196
        '
        Me.COMBO_SD196.FormattingEnabled = True
        Me.COMBO_SD196.Location = New System.Drawing.Point(3, 181)
        Me.COMBO_SD196.Name = "COMBO_SD196"
        Me.COMBO_SD196.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD196.TabIndex = 1390
        Me.COMBO_SD196.Text = "196"
        '
        'LBL_SD195
        '
        Me.LBL_SD195.AutoSize = True
        Me.LBL_SD195.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD195.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD195.Location = New System.Drawing.Point(124, 144)
        Me.LBL_SD195.Name = "LBL_SD195"
        Me.LBL_SD195.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD195.TabIndex = 1391
        Me.LBL_SD195.Text = "LBL SD195"
        Me.LBL_SD195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD195
        '
        Me.COMBO_SD195.FormattingEnabled = True
        Me.COMBO_SD195.Location = New System.Drawing.Point(3, 140)
        Me.COMBO_SD195.Name = "COMBO_SD195"
        Me.COMBO_SD195.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD195.TabIndex = 1392
        Me.COMBO_SD195.Text = "195"
        '
        'LBL_SD194
        '
        Me.LBL_SD194.AutoSize = True
        Me.LBL_SD194.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD194.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD194.Location = New System.Drawing.Point(124, 103)
        Me.LBL_SD194.Name = "LBL_SD194"
        Me.LBL_SD194.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD194.TabIndex = 1393
        Me.LBL_SD194.Text = "LBL SD194"
        Me.LBL_SD194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD194
        '
        Me.COMBO_SD194.FormattingEnabled = True
        Me.COMBO_SD194.Location = New System.Drawing.Point(3, 99)
        Me.COMBO_SD194.Name = "COMBO_SD194"
        Me.COMBO_SD194.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD194.TabIndex = 1394
        Me.COMBO_SD194.Text = "194"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(805, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 23)
        Me.Label1.TabIndex = 1280
        Me.Label1.Text = "Desabilitar Saída Digital: 200"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_Comando_Saidas_Digitais
        '
        Me.LBL_Comando_Saidas_Digitais.AutoSize = True
        Me.LBL_Comando_Saidas_Digitais.BackColor = System.Drawing.Color.Yellow
        Me.LBL_Comando_Saidas_Digitais.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_Comando_Saidas_Digitais.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Comando_Saidas_Digitais.ForeColor = System.Drawing.Color.Red
        Me.LBL_Comando_Saidas_Digitais.Location = New System.Drawing.Point(414, 59)
        Me.LBL_Comando_Saidas_Digitais.Name = "LBL_Comando_Saidas_Digitais"
        Me.LBL_Comando_Saidas_Digitais.Size = New System.Drawing.Size(198, 22)
        Me.LBL_Comando_Saidas_Digitais.TabIndex = 1290
        Me.LBL_Comando_Saidas_Digitais.Text = "COMANDANDO MANUAL"
        Me.LBL_Comando_Saidas_Digitais.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Silver
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TOOL_SAIR, Me.TOOL_Teclado, Me.TOOL_DESAB_TODAS, Me.TOOL_Atualiza, Me.TOOL_Comando, Me.TOOL_Salva})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1014, 24)
        Me.MenuStrip1.TabIndex = 1925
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
        'TOOL_Comando
        '
        Me.TOOL_Comando.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_Comando.Name = "TOOL_Comando"
        Me.TOOL_Comando.Size = New System.Drawing.Size(115, 20)
        Me.TOOL_Comando.Text = "Comando Manual"
        '
        'TOOL_Salva
        '
        Me.TOOL_Salva.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_Salva.Name = "TOOL_Salva"
        Me.TOOL_Salva.Size = New System.Drawing.Size(46, 20)
        Me.TOOL_Salva.Text = "Salva"
        '
        'TIMER_IHM_SD
        '
        Me.TIMER_IHM_SD.Interval = 1000
        '
        'LBL_Aviso
        '
        Me.LBL_Aviso.AutoSize = True
        Me.LBL_Aviso.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Aviso.Location = New System.Drawing.Point(13, 86)
        Me.LBL_Aviso.Name = "LBL_Aviso"
        Me.LBL_Aviso.Size = New System.Drawing.Size(111, 17)
        Me.LBL_Aviso.TabIndex = 1926
        Me.LBL_Aviso.Text = "Aviso do Projeto"
        '
        'FRM_S_Digitais
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1014, 671)
        Me.Controls.Add(Me.LBL_Aviso)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.LBL_Comando_Saidas_Digitais)
        Me.Controls.Add(Me.LBL_Salvando_SD)
        Me.Controls.Add(Me.TABCONF_S_Digitais)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_S_Digitais"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SAÍDAS DIGITAIS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SD6.ResumeLayout(False)
        Me.SD6.PerformLayout()
        Me.SD3.ResumeLayout(False)
        Me.SD3.PerformLayout()
        Me.SD7.ResumeLayout(False)
        Me.SD7.PerformLayout()
        Me.TABCONF_S_Digitais.ResumeLayout(False)
        Me.SD0.ResumeLayout(False)
        Me.SD0.PerformLayout()
        Me.SD1.ResumeLayout(False)
        Me.SD1.PerformLayout()
        Me.SD2.ResumeLayout(False)
        Me.SD2.PerformLayout()
        Me.SD4.ResumeLayout(False)
        Me.SD4.PerformLayout()
        Me.SD5.ResumeLayout(False)
        Me.SD5.PerformLayout()
        Me.SD8.ResumeLayout(False)
        Me.SD8.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

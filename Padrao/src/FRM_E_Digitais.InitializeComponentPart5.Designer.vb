Partial Class FRM_E_Digitais
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_E_Digitais))
        LBL_ED175.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBL_ED175.ForeColor = System.Drawing.Color.Black
        LBL_ED175.Location = New System.Drawing.Point(79, 304)
        LBL_ED175.Name = "LBL_ED175"
        LBL_ED175.Size = New System.Drawing.Size(74, 16)
        LBL_ED175.TabIndex = 1269
        LBL_ED175.Text = "LBL ED175"
        LBL_ED175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ED8
        '
        ED8.BackColor = System.Drawing.Color.Silver
        ED8.Controls.Add(LBL_ED192)
        ED8.Controls.Add(COMBO_ED192)
        ED8.Controls.Add(COMBO_ED193)
        ED8.Controls.Add(LBL_ED193)
        ED8.Controls.Add(LBL_ED196)
        ED8.Controls.Add(LBL_ED200)
        ED8.Controls.Add(COMBO_ED196)
        ED8.Controls.Add(COMBO_ED197)
        ED8.Controls.Add(COMBO_ED200)
        ED8.Controls.Add(LBL_ED195)
        ED8.Controls.Add(LBL_ED197)
        ED8.Controls.Add(COMBO_ED195)
        ED8.Controls.Add(LBL_ED199)
        ED8.Controls.Add(LBL_ED194)
        ED8.Controls.Add(COMBO_ED198)
        ED8.Controls.Add(COMBO_ED199)
        ED8.Controls.Add(COMBO_ED194)
        ED8.Controls.Add(LBL_ED198)
        ED8.Location = New System.Drawing.Point(4, 25)
        ED8.Name = "ED8"
        ED8.Size = New System.Drawing.Size(986, 512)
        ED8.TabIndex = 8
        ED8.Text = "ED8"
        '
        'LBL_ED192
        '
        LBL_ED192.AutoSize = True
        LBL_ED192.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBL_ED192.ForeColor = System.Drawing.Color.Black
        LBL_ED192.Location = New System.Drawing.Point(79, 16)
        LBL_ED192.Name = "LBL_ED192"
        LBL_ED192.Size = New System.Drawing.Size(74, 16)
        LBL_ED192.TabIndex = 1285
        LBL_ED192.Text = "LBL ED192"
        LBL_ED192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED192
        '
        COMBO_ED192.FormattingEnabled = True
        COMBO_ED192.Location = New System.Drawing.Point(3, 12)
        COMBO_ED192.Name = "COMBO_ED192"
        COMBO_ED192.Size = New System.Drawing.Size(70, 24)
        COMBO_ED192.TabIndex = 1286
        COMBO_ED192.Text = "192"
        '
        'COMBO_ED193
        '
        COMBO_ED193.FormattingEnabled = True
        COMBO_ED193.Location = New System.Drawing.Point(3, 53)
        COMBO_ED193.Name = "COMBO_ED193"
        COMBO_ED193.Size = New System.Drawing.Size(70, 24)
        COMBO_ED193.TabIndex = 1270
        COMBO_ED193.Text = "193"
        '
        'LBL_ED193
        '
        LBL_ED193.AutoSize = True
        LBL_ED193.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBL_ED193.ForeColor = System.Drawing.Color.Black
        LBL_ED193.Location = New System.Drawing.Point(79, 57)
        LBL_ED193.Name = "LBL_ED193"
        LBL_ED193.Size = New System.Drawing.Size(74, 16)
        LBL_ED193.TabIndex = 1269
        LBL_ED193.Text = "LBL ED193"
        LBL_ED193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED196
        '
        LBL_ED196.AutoSize = True
        LBL_ED196.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBL_ED196.ForeColor = System.Drawing.Color.Black
        LBL_ED196.Location = New System.Drawing.Point(79, 180)
        LBL_ED196.Name = "LBL_ED196"
        LBL_ED196.Size = New System.Drawing.Size(74, 16)
        LBL_ED196.TabIndex = 1271
        LBL_ED196.Text = "LBL ED196"
        LBL_ED196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED200
        '
        LBL_ED200.AutoSize = True
        LBL_ED200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBL_ED200.ForeColor = System.Drawing.Color.Black
        LBL_ED200.Location = New System.Drawing.Point(79, 344)
        LBL_ED200.Name = "LBL_ED200"
        LBL_ED200.Size = New System.Drawing.Size(74, 16)
        LBL_ED200.TabIndex = 1277
        LBL_ED200.Text = "LBL ED200"
        LBL_ED200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED196
        '
        COMBO_ED196.FormattingEnabled = True
        COMBO_ED196.Location = New System.Drawing.Point(3, 176)
        COMBO_ED196.Name = "COMBO_ED196"
        COMBO_ED196.Size = New System.Drawing.Size(70, 24)
        COMBO_ED196.TabIndex = 1272
        COMBO_ED196.Text = "196"
        '
        'COMBO_ED197
        '
        COMBO_ED197.FormattingEnabled = True
        COMBO_ED197.Location = New System.Drawing.Point(3, 217)
        COMBO_ED197.Name = "COMBO_ED197"
        COMBO_ED197.Size = New System.Drawing.Size(70, 24)
        COMBO_ED197.TabIndex = 1284
        COMBO_ED197.Text = "197"
        '
        'COMBO_ED200
        '
        COMBO_ED200.FormattingEnabled = True
        COMBO_ED200.Location = New System.Drawing.Point(3, 340)
        COMBO_ED200.Name = "COMBO_ED200"
        COMBO_ED200.Size = New System.Drawing.Size(70, 24)
        COMBO_ED200.TabIndex = 1278
        COMBO_ED200.Text = "200"
        '
        'LBL_ED195
        '
        LBL_ED195.AutoSize = True
        LBL_ED195.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBL_ED195.ForeColor = System.Drawing.Color.Black
        LBL_ED195.Location = New System.Drawing.Point(79, 139)
        LBL_ED195.Name = "LBL_ED195"
        LBL_ED195.Size = New System.Drawing.Size(74, 16)
        LBL_ED195.TabIndex = 1273
        LBL_ED195.Text = "LBL ED195"
        LBL_ED195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED197
        '
        LBL_ED197.AutoSize = True
        LBL_ED197.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBL_ED197.ForeColor = System.Drawing.Color.Black
        LBL_ED197.Location = New System.Drawing.Point(79, 221)
        LBL_ED197.Name = "LBL_ED197"
        LBL_ED197.Size = New System.Drawing.Size(74, 16)
        LBL_ED197.TabIndex = 1283
        LBL_ED197.Text = "LBL ED197"
        LBL_ED197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED195
        '
        COMBO_ED195.FormattingEnabled = True
        COMBO_ED195.Location = New System.Drawing.Point(3, 135)
        COMBO_ED195.Name = "COMBO_ED195"
        COMBO_ED195.Size = New System.Drawing.Size(70, 24)
        COMBO_ED195.TabIndex = 1274
        COMBO_ED195.Text = "195"
        '
        'LBL_ED199
        '
        LBL_ED199.AutoSize = True
        LBL_ED199.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBL_ED199.ForeColor = System.Drawing.Color.Black
        LBL_ED199.Location = New System.Drawing.Point(79, 303)
        LBL_ED199.Name = "LBL_ED199"
        LBL_ED199.Size = New System.Drawing.Size(74, 16)
        LBL_ED199.TabIndex = 1279
        LBL_ED199.Text = "LBL ED199"
        LBL_ED199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_ED194
        '
        LBL_ED194.AutoSize = True
        LBL_ED194.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBL_ED194.ForeColor = System.Drawing.Color.Black
        LBL_ED194.Location = New System.Drawing.Point(79, 98)
        LBL_ED194.Name = "LBL_ED194"
        LBL_ED194.Size = New System.Drawing.Size(74, 16)
        LBL_ED194.TabIndex = 1275
        LBL_ED194.Text = "LBL ED194"
        LBL_ED194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED198
        '
        COMBO_ED198.FormattingEnabled = True
        COMBO_ED198.Location = New System.Drawing.Point(3, 258)
        COMBO_ED198.Name = "COMBO_ED198"
        COMBO_ED198.Size = New System.Drawing.Size(70, 24)
        COMBO_ED198.TabIndex = 1282
        COMBO_ED198.Text = "198"
        '
        'COMBO_ED199
        '
        COMBO_ED199.FormattingEnabled = True
        COMBO_ED199.Location = New System.Drawing.Point(3, 299)
        COMBO_ED199.Name = "COMBO_ED199"
        COMBO_ED199.Size = New System.Drawing.Size(70, 24)
        COMBO_ED199.TabIndex = 1280
        COMBO_ED199.Text = "199"
        '
        'COMBO_ED194
        '
        COMBO_ED194.FormattingEnabled = True
        COMBO_ED194.Location = New System.Drawing.Point(3, 94)
        COMBO_ED194.Name = "COMBO_ED194"
        COMBO_ED194.Size = New System.Drawing.Size(70, 24)
        COMBO_ED194.TabIndex = 1276
        COMBO_ED194.Text = "194"
        '
        'LBL_ED198
        '
        LBL_ED198.AutoSize = True
        LBL_ED198.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBL_ED198.ForeColor = System.Drawing.Color.Black
        LBL_ED198.Location = New System.Drawing.Point(79, 262)
        LBL_ED198.Name = "LBL_ED198"
        LBL_ED198.Size = New System.Drawing.Size(74, 16)
        LBL_ED198.TabIndex = 1281
        LBL_ED198.Text = "LBL ED198"
        LBL_ED198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_Salvando_ED
        '
        LBL_Salvando_ED.AutoSize = True
        LBL_Salvando_ED.BackColor = System.Drawing.Color.Yellow
        LBL_Salvando_ED.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LBL_Salvando_ED.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LBL_Salvando_ED.ForeColor = System.Drawing.Color.Black
        LBL_Salvando_ED.Location = New System.Drawing.Point(280, 92)
        LBL_Salvando_ED.Name = "LBL_Salvando_ED"
        LBL_Salvando_ED.Size = New System.Drawing.Size(83, 18)
        LBL_Salvando_ED.TabIndex = 1276
        LBL_Salvando_ED.Text = "SALVANDO"
        LBL_Salvando_ED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        MenuStrip1.BackColor = System.Drawing.Color.Silver
        MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {TOOL_SAIR, TOOL_Teclado, TOOL_DESAB_TODAS, TOOL_Atualiza, TOOL_Salva})
        MenuStrip1.Location = New System.Drawing.Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New System.Drawing.Size(1018, 24)
        MenuStrip1.TabIndex = 1927
        MenuStrip1.Text = "MenuStrip1"
        '
        'TOOL_SAIR
        '
        TOOL_SAIR.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        TOOL_SAIR.Name = "TOOL_SAIR"
        TOOL_SAIR.Size = New System.Drawing.Size(38, 20)
        TOOL_SAIR.Text = "Sair"
        '
        'TOOL_Teclado
        '
        TOOL_Teclado.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        TOOL_Teclado.Name = "TOOL_Teclado"
        TOOL_Teclado.Size = New System.Drawing.Size(59, 20)
        TOOL_Teclado.Text = "Teclado"
        '
        'TOOL_DESAB_TODAS
        '
        TOOL_DESAB_TODAS.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        TOOL_DESAB_TODAS.Name = "TOOL_DESAB_TODAS"
        TOOL_DESAB_TODAS.Size = New System.Drawing.Size(103, 20)
        TOOL_DESAB_TODAS.Text = "Desabilita Todas"
        '
        'TOOL_Atualiza
        '
        TOOL_Atualiza.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        TOOL_Atualiza.Name = "TOOL_Atualiza"
        TOOL_Atualiza.Size = New System.Drawing.Size(61, 20)
        TOOL_Atualiza.Text = "Atualiza"
        '
        'TOOL_Salva
        '
        TOOL_Salva.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        TOOL_Salva.Name = "TOOL_Salva"
        TOOL_Salva.Size = New System.Drawing.Size(46, 20)
        TOOL_Salva.Text = "Salva"
        '
        'TIMER_IHM_ED
        '
        TIMER_IHM_ED.Interval = 1000
        '
        'FRM_E_Digitais
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1018, 671)
        Me.Controls.Add(MenuStrip1)
        Me.Controls.Add(LBL_Salvando_ED)
        Me.Controls.Add(TABCONF_E_Digitais)
        Me.Controls.Add(Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_E_Digitais"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ENTRADAS DIGITAIS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        TABCONF_E_Digitais.ResumeLayout(False)
        ED0.ResumeLayout(False)
        ED0.PerformLayout()
        ED1.ResumeLayout(False)
        ED1.PerformLayout()
        ED2.ResumeLayout(False)
        ED2.PerformLayout()
        ED3.ResumeLayout(False)
        ED3.PerformLayout()
        ED4.ResumeLayout(False)
        ED4.PerformLayout()
        ED5.ResumeLayout(False)
        ED5.PerformLayout()
        ED6.ResumeLayout(False)
        ED6.PerformLayout()
        ED7.ResumeLayout(False)
        ED7.PerformLayout()
        ED8.ResumeLayout(False)
        ED8.PerformLayout()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

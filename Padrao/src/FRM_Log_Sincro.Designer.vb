<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Log_Sincro
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Log_Sincro))
        Me.BTN_Sair = New System.Windows.Forms.Button()
        Me.LBL_IP_Remoto = New System.Windows.Forms.Label()
        Me.TXT_IP_Remoto = New System.Windows.Forms.TextBox()
        Me.LBL_STATUS = New System.Windows.Forms.Label()
        Me.BTN_Recebe = New System.Windows.Forms.Button()
        Me.BTN_Envia = New System.Windows.Forms.Button()
        Me.BTN_Teclado = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BTN_Sair
        '
        Me.BTN_Sair.BackColor = System.Drawing.Color.Silver
        Me.BTN_Sair.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Sair.FlatAppearance.BorderSize = 0
        Me.BTN_Sair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Sair.Image = CType(resources.GetObject("BTN_Sair.Image"), System.Drawing.Image)
        Me.BTN_Sair.Location = New System.Drawing.Point(200, 90)
        Me.BTN_Sair.Name = "BTN_Sair"
        Me.BTN_Sair.Size = New System.Drawing.Size(74, 72)
        Me.BTN_Sair.TabIndex = 1026
        Me.BTN_Sair.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTN_Sair.UseVisualStyleBackColor = False
        '
        'LBL_IP_Remoto
        '
        Me.LBL_IP_Remoto.AutoSize = True
        Me.LBL_IP_Remoto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_IP_Remoto.ForeColor = System.Drawing.Color.Black
        Me.LBL_IP_Remoto.Location = New System.Drawing.Point(6, 14)
        Me.LBL_IP_Remoto.Name = "LBL_IP_Remoto"
        Me.LBL_IP_Remoto.Size = New System.Drawing.Size(70, 13)
        Me.LBL_IP_Remoto.TabIndex = 1297
        Me.LBL_IP_Remoto.Text = "IP REMOTO "
        Me.LBL_IP_Remoto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_IP_Remoto
        '
        Me.TXT_IP_Remoto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_IP_Remoto.Location = New System.Drawing.Point(78, 10)
        Me.TXT_IP_Remoto.Margin = New System.Windows.Forms.Padding(2)
        Me.TXT_IP_Remoto.Name = "TXT_IP_Remoto"
        Me.TXT_IP_Remoto.Size = New System.Drawing.Size(177, 20)
        Me.TXT_IP_Remoto.TabIndex = 1302
        '
        'LBL_STATUS
        '
        Me.LBL_STATUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_STATUS.ForeColor = System.Drawing.Color.Black
        Me.LBL_STATUS.Location = New System.Drawing.Point(13, 63)
        Me.LBL_STATUS.Name = "LBL_STATUS"
        Me.LBL_STATUS.Size = New System.Drawing.Size(450, 16)
        Me.LBL_STATUS.TabIndex = 1303
        Me.LBL_STATUS.Text = "CONECTANDO AO BANCO REMOTO, AGUARDE."
        Me.LBL_STATUS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_Recebe
        '
        Me.BTN_Recebe.BackColor = System.Drawing.Color.Silver
        Me.BTN_Recebe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Recebe.FlatAppearance.BorderSize = 0
        Me.BTN_Recebe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Recebe.Image = CType(resources.GetObject("BTN_Recebe.Image"), System.Drawing.Image)
        Me.BTN_Recebe.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTN_Recebe.Location = New System.Drawing.Point(333, 98)
        Me.BTN_Recebe.Name = "BTN_Recebe"
        Me.BTN_Recebe.Size = New System.Drawing.Size(130, 57)
        Me.BTN_Recebe.TabIndex = 1306
        Me.BTN_Recebe.Text = "Recebe De IP Remoto"
        Me.BTN_Recebe.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTN_Recebe.UseVisualStyleBackColor = False
        '
        'BTN_Envia
        '
        Me.BTN_Envia.BackColor = System.Drawing.Color.Silver
        Me.BTN_Envia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Envia.FlatAppearance.BorderSize = 0
        Me.BTN_Envia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Envia.Image = CType(resources.GetObject("BTN_Envia.Image"), System.Drawing.Image)
        Me.BTN_Envia.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTN_Envia.Location = New System.Drawing.Point(13, 98)
        Me.BTN_Envia.Name = "BTN_Envia"
        Me.BTN_Envia.Size = New System.Drawing.Size(130, 57)
        Me.BTN_Envia.TabIndex = 1304
        Me.BTN_Envia.Text = "Envia Para IP Remoto"
        Me.BTN_Envia.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTN_Envia.UseVisualStyleBackColor = False
        '
        'BTN_Teclado
        '
        Me.BTN_Teclado.BackColor = System.Drawing.Color.Silver
        Me.BTN_Teclado.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Teclado.FlatAppearance.BorderSize = 0
        Me.BTN_Teclado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Teclado.Location = New System.Drawing.Point(393, 5)
        Me.BTN_Teclado.Name = "BTN_Teclado"
        Me.BTN_Teclado.Size = New System.Drawing.Size(74, 31)
        Me.BTN_Teclado.TabIndex = 1307
        Me.BTN_Teclado.Text = "Teclado"
        Me.BTN_Teclado.UseVisualStyleBackColor = False
        '
        'FRM_Log_Sincro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(472, 176)
        Me.Controls.Add(Me.BTN_Teclado)
        Me.Controls.Add(Me.BTN_Recebe)
        Me.Controls.Add(Me.BTN_Envia)
        Me.Controls.Add(Me.LBL_STATUS)
        Me.Controls.Add(Me.TXT_IP_Remoto)
        Me.Controls.Add(Me.LBL_IP_Remoto)
        Me.Controls.Add(Me.BTN_Sair)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "FRM_Log_Sincro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sincronismo com Banco Remoto"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BTN_Sair As Button
    Friend WithEvents LBL_IP_Remoto As Label
    Friend WithEvents TXT_IP_Remoto As TextBox
    Friend WithEvents LBL_STATUS As Label
    Friend WithEvents BTN_Envia As Button
    Friend WithEvents BTN_Recebe As Button
    Friend WithEvents BTN_Teclado As Button
End Class

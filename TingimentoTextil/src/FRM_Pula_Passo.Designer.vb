<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Pula_Passo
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Pula_Passo))
        Me.LBL_Partida = New System.Windows.Forms.Label()
        Me.BTN_Sair = New System.Windows.Forms.Button()
        Me.LTV_Pula_Passo = New System.Windows.Forms.ListView()
        Me.SuspendLayout()
        '
        'LBL_Partida
        '
        Me.LBL_Partida.AutoSize = True
        Me.LBL_Partida.BackColor = System.Drawing.Color.Turquoise
        Me.LBL_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Partida.ForeColor = System.Drawing.Color.Black
        Me.LBL_Partida.Location = New System.Drawing.Point(120, 10)
        Me.LBL_Partida.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBL_Partida.Name = "LBL_Partida"
        Me.LBL_Partida.Size = New System.Drawing.Size(50, 16)
        Me.LBL_Partida.TabIndex = 1198
        Me.LBL_Partida.Text = "Partida"
        '
        'BTN_Sair
        '
        Me.BTN_Sair.BackColor = System.Drawing.Color.Silver
        Me.BTN_Sair.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Sair.Location = New System.Drawing.Point(14, 2)
        Me.BTN_Sair.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BTN_Sair.Name = "BTN_Sair"
        Me.BTN_Sair.Size = New System.Drawing.Size(88, 35)
        Me.BTN_Sair.TabIndex = 1199
        Me.BTN_Sair.Text = "Sair"
        Me.BTN_Sair.UseVisualStyleBackColor = False
        '
        'LTV_Pula_Passo
        '
        Me.LTV_Pula_Passo.BackColor = System.Drawing.Color.Silver
        Me.LTV_Pula_Passo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTV_Pula_Passo.ForeColor = System.Drawing.Color.Black
        Me.LTV_Pula_Passo.HideSelection = False
        Me.LTV_Pula_Passo.Location = New System.Drawing.Point(14, 44)
        Me.LTV_Pula_Passo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LTV_Pula_Passo.Name = "LTV_Pula_Passo"
        Me.LTV_Pula_Passo.Size = New System.Drawing.Size(937, 529)
        Me.LTV_Pula_Passo.TabIndex = 1200
        Me.LTV_Pula_Passo.UseCompatibleStateImageBehavior = False
        '
        'FRM_Pula_Passo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Turquoise
        Me.ClientSize = New System.Drawing.Size(961, 589)
        Me.Controls.Add(Me.LTV_Pula_Passo)
        Me.Controls.Add(Me.BTN_Sair)
        Me.Controls.Add(Me.LBL_Partida)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "FRM_Pula_Passo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Histórico de Passos Pulados"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LBL_Partida As Label
    Friend WithEvents BTN_Sair As Button
    Friend WithEvents LTV_Pula_Passo As ListView
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Aguarda_Graus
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Aguarda_Graus))
        Me.LTV_Aguarda_Graus = New System.Windows.Forms.ListView()
        Me.BTN_Sair = New System.Windows.Forms.Button()
        Me.LBL_Partida = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LTV_Aguarda_Graus
        '
        Me.LTV_Aguarda_Graus.BackColor = System.Drawing.Color.Silver
        Me.LTV_Aguarda_Graus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTV_Aguarda_Graus.ForeColor = System.Drawing.Color.Black
        Me.LTV_Aguarda_Graus.HideSelection = False
        Me.LTV_Aguarda_Graus.Location = New System.Drawing.Point(12, 48)
        Me.LTV_Aguarda_Graus.Name = "LTV_Aguarda_Graus"
        Me.LTV_Aguarda_Graus.Size = New System.Drawing.Size(937, 529)
        Me.LTV_Aguarda_Graus.TabIndex = 1206
        Me.LTV_Aguarda_Graus.UseCompatibleStateImageBehavior = False
        '
        'BTN_Sair
        '
        Me.BTN_Sair.BackColor = System.Drawing.Color.Silver
        Me.BTN_Sair.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Sair.Location = New System.Drawing.Point(12, 12)
        Me.BTN_Sair.Name = "BTN_Sair"
        Me.BTN_Sair.Size = New System.Drawing.Size(75, 30)
        Me.BTN_Sair.TabIndex = 1205
        Me.BTN_Sair.Text = "Sair"
        Me.BTN_Sair.UseVisualStyleBackColor = False
        '
        'LBL_Partida
        '
        Me.LBL_Partida.AutoSize = True
        Me.LBL_Partida.BackColor = System.Drawing.Color.Turquoise
        Me.LBL_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Partida.ForeColor = System.Drawing.Color.Black
        Me.LBL_Partida.Location = New System.Drawing.Point(103, 19)
        Me.LBL_Partida.Name = "LBL_Partida"
        Me.LBL_Partida.Size = New System.Drawing.Size(50, 16)
        Me.LBL_Partida.TabIndex = 1204
        Me.LBL_Partida.Text = "Partida"
        '
        'FRM_Aguarda_Graus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Turquoise
        Me.ClientSize = New System.Drawing.Size(961, 589)
        Me.Controls.Add(Me.LTV_Aguarda_Graus)
        Me.Controls.Add(Me.BTN_Sair)
        Me.Controls.Add(Me.LBL_Partida)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "FRM_Aguarda_Graus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Histórico de Aguardando Temperatura"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LTV_Aguarda_Graus As ListView
    Friend WithEvents BTN_Sair As Button
    Friend WithEvents LBL_Partida As Label
End Class

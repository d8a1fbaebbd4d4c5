<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Interven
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Interven))
        Me.LTV_Intervencao = New System.Windows.Forms.ListView()
        Me.BTN_Sair = New System.Windows.Forms.Button()
        Me.LBL_Partida = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LTV_Intervencao
        '
        Me.LTV_Intervencao.BackColor = System.Drawing.Color.Silver
        Me.LTV_Intervencao.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LTV_Intervencao.ForeColor = System.Drawing.Color.Black
        Me.LTV_Intervencao.HideSelection = False
        Me.LTV_Intervencao.Location = New System.Drawing.Point(14, 55)
        Me.LTV_Intervencao.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.LTV_Intervencao.Name = "LTV_Intervencao"
        Me.LTV_Intervencao.Size = New System.Drawing.Size(937, 529)
        Me.LTV_Intervencao.TabIndex = 1209
        Me.LTV_Intervencao.UseCompatibleStateImageBehavior = False
        '
        'BTN_Sair
        '
        Me.BTN_Sair.BackColor = System.Drawing.Color.Silver
        Me.BTN_Sair.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Sair.Location = New System.Drawing.Point(14, 14)
        Me.BTN_Sair.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BTN_Sair.Name = "BTN_Sair"
        Me.BTN_Sair.Size = New System.Drawing.Size(88, 35)
        Me.BTN_Sair.TabIndex = 1208
        Me.BTN_Sair.Text = "Sair"
        Me.BTN_Sair.UseVisualStyleBackColor = False
        '
        'LBL_Partida
        '
        Me.LBL_Partida.AutoSize = True
        Me.LBL_Partida.BackColor = System.Drawing.Color.Turquoise
        Me.LBL_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Partida.ForeColor = System.Drawing.Color.Black
        Me.LBL_Partida.Location = New System.Drawing.Point(120, 22)
        Me.LBL_Partida.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBL_Partida.Name = "LBL_Partida"
        Me.LBL_Partida.Size = New System.Drawing.Size(50, 16)
        Me.LBL_Partida.TabIndex = 1207
        Me.LBL_Partida.Text = "Partida"
        '
        'FRM_Interven
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Turquoise
        Me.ClientSize = New System.Drawing.Size(961, 589)
        Me.Controls.Add(Me.LTV_Intervencao)
        Me.Controls.Add(Me.BTN_Sair)
        Me.Controls.Add(Me.LBL_Partida)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "FRM_Interven"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Histórico de Intervenções"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LTV_Intervencao As ListView
    Friend WithEvents BTN_Sair As Button
    Friend WithEvents LBL_Partida As Label
End Class

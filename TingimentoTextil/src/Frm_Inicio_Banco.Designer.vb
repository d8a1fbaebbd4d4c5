<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Inicio_Banco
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Inicio_Banco))
        Me.LBL_Inicio_Banco = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LBL_Inicio_Banco
        '
        Me.LBL_Inicio_Banco.BackColor = System.Drawing.Color.Turquoise
        Me.LBL_Inicio_Banco.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Inicio_Banco.ForeColor = System.Drawing.Color.Black
        Me.LBL_Inicio_Banco.Location = New System.Drawing.Point(14, 14)
        Me.LBL_Inicio_Banco.Name = "LBL_Inicio_Banco"
        Me.LBL_Inicio_Banco.Size = New System.Drawing.Size(372, 72)
        Me.LBL_Inicio_Banco.TabIndex = 0
        Me.LBL_Inicio_Banco.Text = "Conectando ao banco de dados..."
        Me.LBL_Inicio_Banco.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Frm_Inicio_Banco
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Turquoise
        Me.ClientSize = New System.Drawing.Size(400, 100)
        Me.ControlBox = False
        Me.Controls.Add(Me.LBL_Inicio_Banco)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "Frm_Inicio_Banco"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Iniciando"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LBL_Inicio_Banco As Label
End Class

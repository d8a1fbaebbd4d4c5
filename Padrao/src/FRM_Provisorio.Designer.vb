<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Provisorio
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
        Me.BTN_Cria_FRM = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BTN_Cria_FRM
        '
        Me.BTN_Cria_FRM.Location = New System.Drawing.Point(269, 119)
        Me.BTN_Cria_FRM.Name = "BTN_Cria_FRM"
        Me.BTN_Cria_FRM.Size = New System.Drawing.Size(189, 55)
        Me.BTN_Cria_FRM.TabIndex = 0
        Me.BTN_Cria_FRM.Text = "Cria FRM"
        Me.BTN_Cria_FRM.UseVisualStyleBackColor = True
        '
        'FRM_Provisorio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1046, 758)
        Me.Controls.Add(Me.BTN_Cria_FRM)
        Me.Name = "FRM_Provisorio"
        Me.Text = "FRM_Provisorio"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BTN_Cria_FRM As Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Preventiva_Config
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Preventiva_Config))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TOOL_Sair = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Salva = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BTN_Reset_Horimetro = New System.Windows.Forms.Button()
        Me.LBL_Horimetro = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TOOL_Sair, Me.TOOL_Salva})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(804, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TOOL_Sair
        '
        Me.TOOL_Sair.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TOOL_Sair.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Sair.Name = "TOOL_Sair"
        Me.TOOL_Sair.Size = New System.Drawing.Size(33, 22)
        Me.TOOL_Sair.Text = "Sair"
        '
        'TOOL_Salva
        '
        Me.TOOL_Salva.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TOOL_Salva.Image = CType(resources.GetObject("TOOL_Salva.Image"), System.Drawing.Image)
        Me.TOOL_Salva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Salva.Name = "TOOL_Salva"
        Me.TOOL_Salva.Size = New System.Drawing.Size(41, 22)
        Me.TOOL_Salva.Text = "Salva"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(10, 25)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(283, 30)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "HORAS EM ZERO, DESABILITA A CONTAGEM"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_Reset_Horimetro
        '
        Me.BTN_Reset_Horimetro.Location = New System.Drawing.Point(681, 25)
        Me.BTN_Reset_Horimetro.Name = "BTN_Reset_Horimetro"
        Me.BTN_Reset_Horimetro.Size = New System.Drawing.Size(77, 30)
        Me.BTN_Reset_Horimetro.TabIndex = 14
        Me.BTN_Reset_Horimetro.Text = "RESET"
        Me.BTN_Reset_Horimetro.UseVisualStyleBackColor = False
        '
        'LBL_Horimetro
        '
        Me.LBL_Horimetro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_Horimetro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Horimetro.Location = New System.Drawing.Point(564, 25)
        Me.LBL_Horimetro.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBL_Horimetro.Name = "LBL_Horimetro"
        Me.LBL_Horimetro.Size = New System.Drawing.Size(117, 30)
        Me.LBL_Horimetro.TabIndex = 13
        Me.LBL_Horimetro.Text = "HH:MM:SS"
        Me.LBL_Horimetro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(474, 25)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 30)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "HORÍMETRO"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FRM_Manut_Prevent_Config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(804, 727)
        Me.Controls.Add(Me.BTN_Reset_Horimetro)
        Me.Controls.Add(Me.LBL_Horimetro)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_Manut_Prevent_Config"
        Me.Text = "Manutenção Preventiva Configurações"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents TOOL_Sair As ToolStripButton
    Friend WithEvents TOOL_Salva As ToolStripButton
    Friend WithEvents Label1 As Label
    Friend WithEvents BTN_Reset_Horimetro As Button
    Friend WithEvents LBL_Horimetro As Label
    Friend WithEvents Label2 As Label
End Class

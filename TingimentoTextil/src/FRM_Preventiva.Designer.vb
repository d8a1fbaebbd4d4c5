<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Preventiva
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Preventiva))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TOOL_Sair = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Config = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Historico = New System.Windows.Forms.ToolStripButton()
        Me.LBL_Horimetro = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TOOL_Teclado = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TOOL_Sair, Me.TOOL_Config, Me.TOOL_Historico, Me.TOOL_Teclado})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(814, 25)
        Me.ToolStrip1.TabIndex = 1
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
        'TOOL_Config
        '
        Me.TOOL_Config.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TOOL_Config.Image = CType(resources.GetObject("TOOL_Config.Image"), System.Drawing.Image)
        Me.TOOL_Config.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Config.Name = "TOOL_Config"
        Me.TOOL_Config.Size = New System.Drawing.Size(64, 22)
        Me.TOOL_Config.Text = "Configura"
        '
        'TOOL_Historico
        '
        Me.TOOL_Historico.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TOOL_Historico.Image = CType(resources.GetObject("TOOL_Historico.Image"), System.Drawing.Image)
        Me.TOOL_Historico.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Historico.Name = "TOOL_Historico"
        Me.TOOL_Historico.Size = New System.Drawing.Size(59, 22)
        Me.TOOL_Historico.Text = "Histórico"
        '
        'LBL_Horimetro
        '
        Me.LBL_Horimetro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_Horimetro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Horimetro.Location = New System.Drawing.Point(100, 35)
        Me.LBL_Horimetro.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBL_Horimetro.Name = "LBL_Horimetro"
        Me.LBL_Horimetro.Size = New System.Drawing.Size(117, 30)
        Me.LBL_Horimetro.TabIndex = 10
        Me.LBL_Horimetro.Text = "HH:MM:SS"
        Me.LBL_Horimetro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(10, 35)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 30)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "HORÍMETRO"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TOOL_Teclado
        '
        Me.TOOL_Teclado.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TOOL_Teclado.Image = CType(resources.GetObject("TOOL_Teclado.Image"), System.Drawing.Image)
        Me.TOOL_Teclado.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Teclado.Name = "TOOL_Teclado"
        Me.TOOL_Teclado.Size = New System.Drawing.Size(55, 22)
        Me.TOOL_Teclado.Text = "Teclado"
        '
        'FRM_Preventiva
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(814, 736)
        Me.Controls.Add(Me.LBL_Horimetro)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_Preventiva"
        Me.Text = "Manutencao Preventiva"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TOOL_Sair As System.Windows.Forms.ToolStripButton
    Friend WithEvents TOOL_Config As System.Windows.Forms.ToolStripButton
    Friend WithEvents LBL_Horimetro As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TOOL_Historico As System.Windows.Forms.ToolStripButton
    Friend WithEvents TOOL_Teclado As System.Windows.Forms.ToolStripButton
End Class

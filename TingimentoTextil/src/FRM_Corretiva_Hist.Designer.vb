<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Corretiva_Hist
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Corretiva_Hist))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TOOL_Sair = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Teclado = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Apagar = New System.Windows.Forms.ToolStripButton()
        Me.LSTV_Hist = New System.Windows.Forms.ListView()
        Me.PNEL_Apaga = New System.Windows.Forms.Panel()
        Me.BTN_Cancela = New System.Windows.Forms.Button()
        Me.BTN_Apaga = New System.Windows.Forms.Button()
        Me.TXT_Apaga = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.PNEL_Apaga.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TOOL_Sair, Me.TOOL_Teclado, Me.TOOL_Apagar})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1018, 25)
        Me.ToolStrip1.TabIndex = 3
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
        'TOOL_Teclado
        '
        Me.TOOL_Teclado.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TOOL_Teclado.Image = CType(resources.GetObject("TOOL_Teclado.Image"), System.Drawing.Image)
        Me.TOOL_Teclado.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Teclado.Name = "TOOL_Teclado"
        Me.TOOL_Teclado.Size = New System.Drawing.Size(55, 22)
        Me.TOOL_Teclado.Text = "Teclado"
        '
        'TOOL_Apagar
        '
        Me.TOOL_Apagar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TOOL_Apagar.Image = CType(resources.GetObject("TOOL_Apagar.Image"), System.Drawing.Image)
        Me.TOOL_Apagar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Apagar.Name = "TOOL_Apagar"
        Me.TOOL_Apagar.Size = New System.Drawing.Size(50, 22)
        Me.TOOL_Apagar.Text = "Apagar"
        '
        'LSTV_Hist
        '
        Me.LSTV_Hist.BackColor = System.Drawing.Color.Silver
        Me.LSTV_Hist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LSTV_Hist.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.LSTV_Hist.HideSelection = False
        Me.LSTV_Hist.Location = New System.Drawing.Point(12, 28)
        Me.LSTV_Hist.Name = "LSTV_Hist"
        Me.LSTV_Hist.Size = New System.Drawing.Size(994, 700)
        Me.LSTV_Hist.TabIndex = 4
        Me.LSTV_Hist.UseCompatibleStateImageBehavior = False
        '
        'PNEL_Apaga
        '
        Me.PNEL_Apaga.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PNEL_Apaga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNEL_Apaga.Controls.Add(Me.BTN_Cancela)
        Me.PNEL_Apaga.Controls.Add(Me.BTN_Apaga)
        Me.PNEL_Apaga.Controls.Add(Me.TXT_Apaga)
        Me.PNEL_Apaga.Controls.Add(Me.Label1)
        Me.PNEL_Apaga.Location = New System.Drawing.Point(321, 298)
        Me.PNEL_Apaga.Name = "PNEL_Apaga"
        Me.PNEL_Apaga.Size = New System.Drawing.Size(377, 144)
        Me.PNEL_Apaga.TabIndex = 5
        '
        'BTN_Cancela
        '
        Me.BTN_Cancela.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BTN_Cancela.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Cancela.ForeColor = System.Drawing.Color.White
        Me.BTN_Cancela.Location = New System.Drawing.Point(266, 75)
        Me.BTN_Cancela.Name = "BTN_Cancela"
        Me.BTN_Cancela.Size = New System.Drawing.Size(99, 54)
        Me.BTN_Cancela.TabIndex = 3
        Me.BTN_Cancela.Text = "CANCELA"
        Me.BTN_Cancela.UseVisualStyleBackColor = False
        '
        'BTN_Apaga
        '
        Me.BTN_Apaga.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BTN_Apaga.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.BTN_Apaga.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Apaga.ForeColor = System.Drawing.Color.White
        Me.BTN_Apaga.Location = New System.Drawing.Point(16, 75)
        Me.BTN_Apaga.Name = "BTN_Apaga"
        Me.BTN_Apaga.Size = New System.Drawing.Size(99, 54)
        Me.BTN_Apaga.TabIndex = 2
        Me.BTN_Apaga.Text = "APAGA"
        Me.BTN_Apaga.UseVisualStyleBackColor = False
        '
        'TXT_Apaga
        '
        Me.TXT_Apaga.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Apaga.Location = New System.Drawing.Point(265, 22)
        Me.TXT_Apaga.Name = "TXT_Apaga"
        Me.TXT_Apaga.Size = New System.Drawing.Size(100, 26)
        Me.TXT_Apaga.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(243, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Apagar as manutenções Num <="
        '
        'FRM_Corretiva_Hist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1018, 740)
        Me.Controls.Add(Me.PNEL_Apaga)
        Me.Controls.Add(Me.LSTV_Hist)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_Corretiva_Hist"
        Me.Text = "Histórico de manutenção corretiva"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.PNEL_Apaga.ResumeLayout(False)
        Me.PNEL_Apaga.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents TOOL_Sair As ToolStripButton
    Friend WithEvents TOOL_Teclado As ToolStripButton
    Friend WithEvents TOOL_Apagar As ToolStripButton
    Friend WithEvents LSTV_Hist As ListView
    Friend WithEvents PNEL_Apaga As Panel
    Friend WithEvents BTN_Cancela As Button
    Friend WithEvents BTN_Apaga As Button
    Friend WithEvents TXT_Apaga As TextBox
    Friend WithEvents Label1 As Label
End Class

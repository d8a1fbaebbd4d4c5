<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Corretiva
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Corretiva))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TOOL_Sair = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Confirma = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Edita = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Salva_Nomes = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Historico = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Teclado = New System.Windows.Forms.ToolStripButton()
        Me.TXT_Manut_Corret_1 = New System.Windows.Forms.TextBox()
        Me.TXT_Manut_Corret_2 = New System.Windows.Forms.TextBox()
        Me.TXT_Manut_Corret_3 = New System.Windows.Forms.TextBox()
        Me.TXT_Manut_Corret_4 = New System.Windows.Forms.TextBox()
        Me.TXT_Manut_Corret_5 = New System.Windows.Forms.TextBox()
        Me.TXT_Manut_Corret_6 = New System.Windows.Forms.TextBox()
        Me.TXT_Manut_Corret_7 = New System.Windows.Forms.TextBox()
        Me.TXT_Manut_Corret_8 = New System.Windows.Forms.TextBox()
        Me.TXT_Manut_Corret_9 = New System.Windows.Forms.TextBox()
        Me.TXT_Manut_Corret_10 = New System.Windows.Forms.TextBox()
        Me.TXT_Manut_Corret_11 = New System.Windows.Forms.TextBox()
        Me.TXT_Manut_Corret_12 = New System.Windows.Forms.TextBox()
        Me.TXT_Manut_Corret_13 = New System.Windows.Forms.TextBox()
        Me.TXT_Manut_Corret_14 = New System.Windows.Forms.TextBox()
        Me.TXT_Manut_Corret_0 = New System.Windows.Forms.TextBox()
        Me.CHBOX_Manut_Corret_1 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Manut_Corret_2 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Manut_Corret_4 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Manut_Corret_3 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Manut_Corret_8 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Manut_Corret_7 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Manut_Corret_6 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Manut_Corret_5 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Manut_Corret_15 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Manut_Corret_14 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Manut_Corret_13 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Manut_Corret_12 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Manut_Corret_11 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Manut_Corret_10 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Manut_Corret_9 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_Manut_Corret_0 = New System.Windows.Forms.CheckBox()
        Me.TXT_Manut_Corret_15 = New System.Windows.Forms.TextBox()
        Me.TOOL_Preventiva = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Black
        Me.ToolStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TOOL_Sair, Me.TOOL_Confirma, Me.TOOL_Edita, Me.TOOL_Salva_Nomes, Me.TOOL_Historico, Me.TOOL_Teclado, Me.TOOL_Preventiva})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(487, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TOOL_Sair
        '
        Me.TOOL_Sair.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TOOL_Sair.ForeColor = System.Drawing.Color.White
        Me.TOOL_Sair.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Sair.Name = "TOOL_Sair"
        Me.TOOL_Sair.Size = New System.Drawing.Size(33, 22)
        Me.TOOL_Sair.Text = "Sair"
        '
        'TOOL_Confirma
        '
        Me.TOOL_Confirma.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TOOL_Confirma.ForeColor = System.Drawing.Color.White
        Me.TOOL_Confirma.Image = CType(resources.GetObject("TOOL_Confirma.Image"), System.Drawing.Image)
        Me.TOOL_Confirma.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Confirma.Name = "TOOL_Confirma"
        Me.TOOL_Confirma.Size = New System.Drawing.Size(61, 22)
        Me.TOOL_Confirma.Text = "Confirma"
        '
        'TOOL_Edita
        '
        Me.TOOL_Edita.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TOOL_Edita.ForeColor = System.Drawing.Color.White
        Me.TOOL_Edita.Image = CType(resources.GetObject("TOOL_Edita.Image"), System.Drawing.Image)
        Me.TOOL_Edita.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Edita.Name = "TOOL_Edita"
        Me.TOOL_Edita.Size = New System.Drawing.Size(82, 22)
        Me.TOOL_Edita.Text = "Edita Nomes"
        '
        'TOOL_Salva_Nomes
        '
        Me.TOOL_Salva_Nomes.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TOOL_Salva_Nomes.ForeColor = System.Drawing.Color.White
        Me.TOOL_Salva_Nomes.Image = CType(resources.GetObject("TOOL_Salva_Nomes.Image"), System.Drawing.Image)
        Me.TOOL_Salva_Nomes.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Salva_Nomes.Name = "TOOL_Salva_Nomes"
        Me.TOOL_Salva_Nomes.Size = New System.Drawing.Size(84, 22)
        Me.TOOL_Salva_Nomes.Text = "Salva Nomes"
        '
        'TOOL_Historico
        '
        Me.TOOL_Historico.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TOOL_Historico.ForeColor = System.Drawing.Color.White
        Me.TOOL_Historico.Image = CType(resources.GetObject("TOOL_Historico.Image"), System.Drawing.Image)
        Me.TOOL_Historico.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Historico.Name = "TOOL_Historico"
        Me.TOOL_Historico.Size = New System.Drawing.Size(59, 22)
        Me.TOOL_Historico.Text = "Histórico"
        '
        'TOOL_Teclado
        '
        Me.TOOL_Teclado.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TOOL_Teclado.ForeColor = System.Drawing.Color.White
        Me.TOOL_Teclado.Image = CType(resources.GetObject("TOOL_Teclado.Image"), System.Drawing.Image)
        Me.TOOL_Teclado.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Teclado.Name = "TOOL_Teclado"
        Me.TOOL_Teclado.Size = New System.Drawing.Size(55, 22)
        Me.TOOL_Teclado.Text = "Teclado"
        '
        'TXT_Manut_Corret_1
        '
        Me.TXT_Manut_Corret_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_1.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_1.Location = New System.Drawing.Point(33, 63)
        Me.TXT_Manut_Corret_1.Name = "TXT_Manut_Corret_1"
        Me.TXT_Manut_Corret_1.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_1.TabIndex = 20
        Me.TXT_Manut_Corret_1.Text = "MANUTENÇÃO 1"
        '
        'TXT_Manut_Corret_2
        '
        Me.TXT_Manut_Corret_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_2.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_2.Location = New System.Drawing.Point(33, 92)
        Me.TXT_Manut_Corret_2.Name = "TXT_Manut_Corret_2"
        Me.TXT_Manut_Corret_2.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_2.TabIndex = 21
        Me.TXT_Manut_Corret_2.Text = "MANUTENÇÃO 2"
        '
        'TXT_Manut_Corret_3
        '
        Me.TXT_Manut_Corret_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_3.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_3.Location = New System.Drawing.Point(33, 120)
        Me.TXT_Manut_Corret_3.Name = "TXT_Manut_Corret_3"
        Me.TXT_Manut_Corret_3.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_3.TabIndex = 23
        Me.TXT_Manut_Corret_3.Text = "MANUTENÇÃO 3"
        '
        'TXT_Manut_Corret_4
        '
        Me.TXT_Manut_Corret_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_4.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_4.Location = New System.Drawing.Point(33, 149)
        Me.TXT_Manut_Corret_4.Name = "TXT_Manut_Corret_4"
        Me.TXT_Manut_Corret_4.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_4.TabIndex = 24
        Me.TXT_Manut_Corret_4.Text = "MANUTENÇÃO 4"
        '
        'TXT_Manut_Corret_5
        '
        Me.TXT_Manut_Corret_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_5.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_5.Location = New System.Drawing.Point(33, 178)
        Me.TXT_Manut_Corret_5.Name = "TXT_Manut_Corret_5"
        Me.TXT_Manut_Corret_5.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_5.TabIndex = 25
        Me.TXT_Manut_Corret_5.Text = "MANUTENÇÃO 5"
        '
        'TXT_Manut_Corret_6
        '
        Me.TXT_Manut_Corret_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_6.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_6.Location = New System.Drawing.Point(33, 207)
        Me.TXT_Manut_Corret_6.Name = "TXT_Manut_Corret_6"
        Me.TXT_Manut_Corret_6.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_6.TabIndex = 26
        Me.TXT_Manut_Corret_6.Text = "MANUTENÇÃO 6"
        '
        'TXT_Manut_Corret_7
        '
        Me.TXT_Manut_Corret_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_7.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_7.Location = New System.Drawing.Point(33, 236)
        Me.TXT_Manut_Corret_7.Name = "TXT_Manut_Corret_7"
        Me.TXT_Manut_Corret_7.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_7.TabIndex = 27
        Me.TXT_Manut_Corret_7.Text = "MANUTENÇÃO 7"
        '
        'TXT_Manut_Corret_8
        '
        Me.TXT_Manut_Corret_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_8.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_8.Location = New System.Drawing.Point(33, 265)
        Me.TXT_Manut_Corret_8.Name = "TXT_Manut_Corret_8"
        Me.TXT_Manut_Corret_8.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_8.TabIndex = 28
        Me.TXT_Manut_Corret_8.Text = "MANUTENÇÃO 8"
        '
        'TXT_Manut_Corret_9
        '
        Me.TXT_Manut_Corret_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_9.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_9.Location = New System.Drawing.Point(33, 294)
        Me.TXT_Manut_Corret_9.Name = "TXT_Manut_Corret_9"
        Me.TXT_Manut_Corret_9.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_9.TabIndex = 29
        Me.TXT_Manut_Corret_9.Text = "MANUTENÇÃO 9"
        '
        'TXT_Manut_Corret_10
        '
        Me.TXT_Manut_Corret_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_10.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_10.Location = New System.Drawing.Point(33, 323)
        Me.TXT_Manut_Corret_10.Name = "TXT_Manut_Corret_10"
        Me.TXT_Manut_Corret_10.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_10.TabIndex = 30
        Me.TXT_Manut_Corret_10.Text = "MANUTENÇÃO 10"
        '
        'TXT_Manut_Corret_11
        '
        Me.TXT_Manut_Corret_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_11.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_11.Location = New System.Drawing.Point(33, 352)
        Me.TXT_Manut_Corret_11.Name = "TXT_Manut_Corret_11"
        Me.TXT_Manut_Corret_11.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_11.TabIndex = 31
        Me.TXT_Manut_Corret_11.Text = "MANUTENÇÃO 11"
        '
        'TXT_Manut_Corret_12
        '
        Me.TXT_Manut_Corret_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_12.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_12.Location = New System.Drawing.Point(33, 381)
        Me.TXT_Manut_Corret_12.Name = "TXT_Manut_Corret_12"
        Me.TXT_Manut_Corret_12.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_12.TabIndex = 32
        Me.TXT_Manut_Corret_12.Text = "MANUTENÇÃO 12"
        '
        'TXT_Manut_Corret_13
        '
        Me.TXT_Manut_Corret_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_13.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_13.Location = New System.Drawing.Point(33, 410)
        Me.TXT_Manut_Corret_13.Name = "TXT_Manut_Corret_13"
        Me.TXT_Manut_Corret_13.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_13.TabIndex = 33
        Me.TXT_Manut_Corret_13.Text = "MANUTENÇÃO 13"
        '
        'TXT_Manut_Corret_14
        '
        Me.TXT_Manut_Corret_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_14.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_14.Location = New System.Drawing.Point(33, 439)
        Me.TXT_Manut_Corret_14.Name = "TXT_Manut_Corret_14"
        Me.TXT_Manut_Corret_14.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_14.TabIndex = 34
        Me.TXT_Manut_Corret_14.Text = "MANUTENÇÃO 14"
        '
        'TXT_Manut_Corret_0
        '
        Me.TXT_Manut_Corret_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_0.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_0.Location = New System.Drawing.Point(33, 34)
        Me.TXT_Manut_Corret_0.Name = "TXT_Manut_Corret_0"
        Me.TXT_Manut_Corret_0.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_0.TabIndex = 36
        Me.TXT_Manut_Corret_0.Text = "MANUTENÇÃO 0"
        '
        'CHBOX_Manut_Corret_1
        '
        Me.CHBOX_Manut_Corret_1.AutoSize = True
        Me.CHBOX_Manut_Corret_1.Location = New System.Drawing.Point(12, 67)
        Me.CHBOX_Manut_Corret_1.Name = "CHBOX_Manut_Corret_1"
        Me.CHBOX_Manut_Corret_1.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_1.TabIndex = 41
        Me.CHBOX_Manut_Corret_1.UseVisualStyleBackColor = True
        '
        'CHBOX_Manut_Corret_2
        '
        Me.CHBOX_Manut_Corret_2.AutoSize = True
        Me.CHBOX_Manut_Corret_2.Location = New System.Drawing.Point(12, 96)
        Me.CHBOX_Manut_Corret_2.Name = "CHBOX_Manut_Corret_2"
        Me.CHBOX_Manut_Corret_2.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_2.TabIndex = 42
        Me.CHBOX_Manut_Corret_2.UseVisualStyleBackColor = True
        '
        'CHBOX_Manut_Corret_4
        '
        Me.CHBOX_Manut_Corret_4.AutoSize = True
        Me.CHBOX_Manut_Corret_4.Location = New System.Drawing.Point(12, 153)
        Me.CHBOX_Manut_Corret_4.Name = "CHBOX_Manut_Corret_4"
        Me.CHBOX_Manut_Corret_4.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_4.TabIndex = 44
        Me.CHBOX_Manut_Corret_4.UseVisualStyleBackColor = True
        '
        'CHBOX_Manut_Corret_3
        '
        Me.CHBOX_Manut_Corret_3.AutoSize = True
        Me.CHBOX_Manut_Corret_3.Location = New System.Drawing.Point(12, 124)
        Me.CHBOX_Manut_Corret_3.Name = "CHBOX_Manut_Corret_3"
        Me.CHBOX_Manut_Corret_3.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_3.TabIndex = 43
        Me.CHBOX_Manut_Corret_3.UseVisualStyleBackColor = True
        '
        'CHBOX_Manut_Corret_8
        '
        Me.CHBOX_Manut_Corret_8.AutoSize = True
        Me.CHBOX_Manut_Corret_8.Location = New System.Drawing.Point(12, 269)
        Me.CHBOX_Manut_Corret_8.Name = "CHBOX_Manut_Corret_8"
        Me.CHBOX_Manut_Corret_8.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_8.TabIndex = 48
        Me.CHBOX_Manut_Corret_8.UseVisualStyleBackColor = True
        '
        'CHBOX_Manut_Corret_7
        '
        Me.CHBOX_Manut_Corret_7.AutoSize = True
        Me.CHBOX_Manut_Corret_7.Location = New System.Drawing.Point(12, 240)
        Me.CHBOX_Manut_Corret_7.Name = "CHBOX_Manut_Corret_7"
        Me.CHBOX_Manut_Corret_7.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_7.TabIndex = 47
        Me.CHBOX_Manut_Corret_7.UseVisualStyleBackColor = True
        '
        'CHBOX_Manut_Corret_6
        '
        Me.CHBOX_Manut_Corret_6.AutoSize = True
        Me.CHBOX_Manut_Corret_6.Location = New System.Drawing.Point(12, 211)
        Me.CHBOX_Manut_Corret_6.Name = "CHBOX_Manut_Corret_6"
        Me.CHBOX_Manut_Corret_6.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_6.TabIndex = 46
        Me.CHBOX_Manut_Corret_6.UseVisualStyleBackColor = True
        '
        'CHBOX_Manut_Corret_5
        '
        Me.CHBOX_Manut_Corret_5.AutoSize = True
        Me.CHBOX_Manut_Corret_5.Location = New System.Drawing.Point(12, 182)
        Me.CHBOX_Manut_Corret_5.Name = "CHBOX_Manut_Corret_5"
        Me.CHBOX_Manut_Corret_5.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_5.TabIndex = 45
        Me.CHBOX_Manut_Corret_5.UseVisualStyleBackColor = True
        '
        'CHBOX_Manut_Corret_15
        '
        Me.CHBOX_Manut_Corret_15.AutoSize = True
        Me.CHBOX_Manut_Corret_15.Location = New System.Drawing.Point(12, 472)
        Me.CHBOX_Manut_Corret_15.Name = "CHBOX_Manut_Corret_15"
        Me.CHBOX_Manut_Corret_15.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_15.TabIndex = 55
        Me.CHBOX_Manut_Corret_15.UseVisualStyleBackColor = True
        '
        'CHBOX_Manut_Corret_14
        '
        Me.CHBOX_Manut_Corret_14.AutoSize = True
        Me.CHBOX_Manut_Corret_14.Location = New System.Drawing.Point(12, 443)
        Me.CHBOX_Manut_Corret_14.Name = "CHBOX_Manut_Corret_14"
        Me.CHBOX_Manut_Corret_14.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_14.TabIndex = 54
        Me.CHBOX_Manut_Corret_14.UseVisualStyleBackColor = True
        '
        'CHBOX_Manut_Corret_13
        '
        Me.CHBOX_Manut_Corret_13.AutoSize = True
        Me.CHBOX_Manut_Corret_13.Location = New System.Drawing.Point(12, 414)
        Me.CHBOX_Manut_Corret_13.Name = "CHBOX_Manut_Corret_13"
        Me.CHBOX_Manut_Corret_13.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_13.TabIndex = 53
        Me.CHBOX_Manut_Corret_13.UseVisualStyleBackColor = True
        '
        'CHBOX_Manut_Corret_12
        '
        Me.CHBOX_Manut_Corret_12.AutoSize = True
        Me.CHBOX_Manut_Corret_12.Location = New System.Drawing.Point(12, 385)
        Me.CHBOX_Manut_Corret_12.Name = "CHBOX_Manut_Corret_12"
        Me.CHBOX_Manut_Corret_12.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_12.TabIndex = 52
        Me.CHBOX_Manut_Corret_12.UseVisualStyleBackColor = True
        '
        'CHBOX_Manut_Corret_11
        '
        Me.CHBOX_Manut_Corret_11.AutoSize = True
        Me.CHBOX_Manut_Corret_11.Location = New System.Drawing.Point(12, 356)
        Me.CHBOX_Manut_Corret_11.Name = "CHBOX_Manut_Corret_11"
        Me.CHBOX_Manut_Corret_11.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_11.TabIndex = 51
        Me.CHBOX_Manut_Corret_11.UseVisualStyleBackColor = True
        '
        'CHBOX_Manut_Corret_10
        '
        Me.CHBOX_Manut_Corret_10.AutoSize = True
        Me.CHBOX_Manut_Corret_10.Location = New System.Drawing.Point(12, 327)
        Me.CHBOX_Manut_Corret_10.Name = "CHBOX_Manut_Corret_10"
        Me.CHBOX_Manut_Corret_10.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_10.TabIndex = 50
        Me.CHBOX_Manut_Corret_10.UseVisualStyleBackColor = True
        '
        'CHBOX_Manut_Corret_9
        '
        Me.CHBOX_Manut_Corret_9.AutoSize = True
        Me.CHBOX_Manut_Corret_9.Location = New System.Drawing.Point(12, 298)
        Me.CHBOX_Manut_Corret_9.Name = "CHBOX_Manut_Corret_9"
        Me.CHBOX_Manut_Corret_9.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_9.TabIndex = 49
        Me.CHBOX_Manut_Corret_9.UseVisualStyleBackColor = True
        '
        'CHBOX_Manut_Corret_0
        '
        Me.CHBOX_Manut_Corret_0.AutoSize = True
        Me.CHBOX_Manut_Corret_0.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_Manut_Corret_0.Location = New System.Drawing.Point(12, 38)
        Me.CHBOX_Manut_Corret_0.Name = "CHBOX_Manut_Corret_0"
        Me.CHBOX_Manut_Corret_0.Size = New System.Drawing.Size(15, 14)
        Me.CHBOX_Manut_Corret_0.TabIndex = 56
        Me.CHBOX_Manut_Corret_0.UseVisualStyleBackColor = False
        '
        'TXT_Manut_Corret_15
        '
        Me.TXT_Manut_Corret_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Manut_Corret_15.ForeColor = System.Drawing.Color.Black
        Me.TXT_Manut_Corret_15.Location = New System.Drawing.Point(33, 468)
        Me.TXT_Manut_Corret_15.Name = "TXT_Manut_Corret_15"
        Me.TXT_Manut_Corret_15.Size = New System.Drawing.Size(438, 22)
        Me.TXT_Manut_Corret_15.TabIndex = 57
        Me.TXT_Manut_Corret_15.Text = "MANUTENÇÃO 15"
        '
        'TOOL_Preventiva
        '
        Me.TOOL_Preventiva.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TOOL_Preventiva.ForeColor = System.Drawing.Color.White
        Me.TOOL_Preventiva.Image = CType(resources.GetObject("TOOL_Preventiva.Image"), System.Drawing.Image)
        Me.TOOL_Preventiva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Preventiva.Name = "TOOL_Preventiva"
        Me.TOOL_Preventiva.Size = New System.Drawing.Size(67, 22)
        Me.TOOL_Preventiva.Text = "Preventiva"
        '
        'FRM_Corretiva
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(487, 504)
        Me.Controls.Add(Me.TXT_Manut_Corret_15)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_0)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_15)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_14)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_13)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_12)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_11)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_10)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_9)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_8)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_7)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_6)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_5)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_4)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_3)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_2)
        Me.Controls.Add(Me.CHBOX_Manut_Corret_1)
        Me.Controls.Add(Me.TXT_Manut_Corret_0)
        Me.Controls.Add(Me.TXT_Manut_Corret_14)
        Me.Controls.Add(Me.TXT_Manut_Corret_13)
        Me.Controls.Add(Me.TXT_Manut_Corret_12)
        Me.Controls.Add(Me.TXT_Manut_Corret_11)
        Me.Controls.Add(Me.TXT_Manut_Corret_10)
        Me.Controls.Add(Me.TXT_Manut_Corret_9)
        Me.Controls.Add(Me.TXT_Manut_Corret_8)
        Me.Controls.Add(Me.TXT_Manut_Corret_7)
        Me.Controls.Add(Me.TXT_Manut_Corret_6)
        Me.Controls.Add(Me.TXT_Manut_Corret_5)
        Me.Controls.Add(Me.TXT_Manut_Corret_4)
        Me.Controls.Add(Me.TXT_Manut_Corret_3)
        Me.Controls.Add(Me.TXT_Manut_Corret_2)
        Me.Controls.Add(Me.TXT_Manut_Corret_1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_Corretiva"
        Me.Text = "Seleciona Manutenção"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents TOOL_Sair As ToolStripButton
    Friend WithEvents TOOL_Confirma As ToolStripButton
    Friend WithEvents TXT_Manut_Corret_1 As TextBox
    Friend WithEvents TXT_Manut_Corret_2 As TextBox
    Friend WithEvents TXT_Manut_Corret_3 As TextBox
    Friend WithEvents TXT_Manut_Corret_4 As TextBox
    Friend WithEvents TXT_Manut_Corret_5 As TextBox
    Friend WithEvents TXT_Manut_Corret_6 As TextBox
    Friend WithEvents TXT_Manut_Corret_7 As TextBox
    Friend WithEvents TXT_Manut_Corret_8 As TextBox
    Friend WithEvents TXT_Manut_Corret_9 As TextBox
    Friend WithEvents TXT_Manut_Corret_10 As TextBox
    Friend WithEvents TXT_Manut_Corret_11 As TextBox
    Friend WithEvents TXT_Manut_Corret_12 As TextBox
    Friend WithEvents TXT_Manut_Corret_13 As TextBox
    Friend WithEvents TXT_Manut_Corret_14 As TextBox
    Friend WithEvents TOOL_Edita As ToolStripButton
    Friend WithEvents TOOL_Salva_Nomes As ToolStripButton
    Friend WithEvents TXT_Manut_Corret_0 As TextBox
    Friend WithEvents CHBOX_Manut_Corret_1 As CheckBox
    Friend WithEvents CHBOX_Manut_Corret_2 As CheckBox
    Friend WithEvents CHBOX_Manut_Corret_4 As CheckBox
    Friend WithEvents CHBOX_Manut_Corret_3 As CheckBox
    Friend WithEvents CHBOX_Manut_Corret_8 As CheckBox
    Friend WithEvents CHBOX_Manut_Corret_7 As CheckBox
    Friend WithEvents CHBOX_Manut_Corret_6 As CheckBox
    Friend WithEvents CHBOX_Manut_Corret_5 As CheckBox
    Friend WithEvents CHBOX_Manut_Corret_15 As CheckBox
    Friend WithEvents CHBOX_Manut_Corret_14 As CheckBox
    Friend WithEvents CHBOX_Manut_Corret_13 As CheckBox
    Friend WithEvents CHBOX_Manut_Corret_12 As CheckBox
    Friend WithEvents CHBOX_Manut_Corret_11 As CheckBox
    Friend WithEvents CHBOX_Manut_Corret_10 As CheckBox
    Friend WithEvents CHBOX_Manut_Corret_9 As CheckBox
    Friend WithEvents CHBOX_Manut_Corret_0 As CheckBox
    Friend WithEvents TXT_Manut_Corret_15 As TextBox
    Friend WithEvents TOOL_Historico As ToolStripButton
    Friend WithEvents TOOL_Teclado As ToolStripButton
    Friend WithEvents TOOL_Preventiva As ToolStripButton
End Class

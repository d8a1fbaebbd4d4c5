Partial Class FRM_Programar
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ImageList1 As System.Windows.Forms.ImageList
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Programar))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node1")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node3")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node2", New System.Windows.Forms.TreeNode() {TreeNode2})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node0", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode3})
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node0")
        Me.GRBOX__Operacoes = New System.Windows.Forms.GroupBox()
        Me.Lbl_Agua_Saida = New System.Windows.Forms.Label()
        Me.Cmbbox_Agua_De_Saida = New System.Windows.Forms.ComboBox()
        Me.Lbl_Agua_Entrada = New System.Windows.Forms.Label()
        Me.Cmbbox_Agua_De_Entrada = New System.Windows.Forms.ComboBox()
        Me.Txt_Graus_Dosador2 = New System.Windows.Forms.TextBox()
        Me.Txt_Graus_Dosador1 = New System.Windows.Forms.TextBox()
        Me.Txt_Graus_Transbordo = New System.Windows.Forms.TextBox()
        Me.Txt_Operacao_Campo5 = New System.Windows.Forms.TextBox()
        Me.Txt_Operacao_Campo4 = New System.Windows.Forms.TextBox()
        Me.Txt_Operacao_Campo2 = New System.Windows.Forms.TextBox()
        Me.CHKBOX_2 = New System.Windows.Forms.CheckBox()
        Me.CHKBOX_Dosador2_Para_Dosador1 = New System.Windows.Forms.CheckBox()
        Me.Txt_Operacao_Campo1 = New System.Windows.Forms.TextBox()
        Me.Cmb_Operacao_Campo1 = New System.Windows.Forms.ComboBox()
        Me.Lbl_Operacao_Campo5 = New System.Windows.Forms.Label()
        Me.CMBBOX_Operacao_Campo5 = New System.Windows.Forms.ComboBox()
        Me.Lbl_Operacao_Campo4 = New System.Windows.Forms.Label()
        Me.Lbl_Operacao_Campo1 = New System.Windows.Forms.Label()
        Me.Lbl_Operacao_Campo3 = New System.Windows.Forms.Label()
        Me.Cmb_Operacao_Campo3 = New System.Windows.Forms.ComboBox()
        Me.Lbl_Operacao_Campo2 = New System.Windows.Forms.Label()
        Me.Lbl_Graus_Resfriamento_com_Transbordo = New System.Windows.Forms.Label()
        Me.Lbl_Graus_Dosador2 = New System.Windows.Forms.Label()
        Me.Txt_Tarefa_Recirculo = New System.Windows.Forms.TextBox()
        Me.Lbl_Tarefa_Recirculo = New System.Windows.Forms.Label()
        Me.CHKBOX_1 = New System.Windows.Forms.CheckBox()
        Me.Txt_Dosador2_Tarefa = New System.Windows.Forms.TextBox()
        Me.Lbl_Dosador2_Tarefa = New System.Windows.Forms.Label()
        Me.Txt_Dosador1_Tarefa = New System.Windows.Forms.TextBox()
        Me.Lbl_Dosador1_Tarefa = New System.Windows.Forms.Label()
        Me.Lbl_Graus_Dosador1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Cmb_Operacoes_Grupo = New System.Windows.Forms.ComboBox()
        Me.CHKBOX__FinalizaPasso = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Cmb_Operacao_Descricao = New System.Windows.Forms.ComboBox()
        Me.ToolStrip_Operacoes = New System.Windows.Forms.ToolStrip()
        Me.TOOL_Operacao_Nova = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Operacao_Salva = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Operacao_Exclui = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Operacao_Curvas = New System.Windows.Forms.ToolStripButton()
        Me.GRBOX_PRG = New System.Windows.Forms.GroupBox()
        Me.TXT_Numero_Programa = New System.Windows.Forms.TextBox()
        Me.Lbl_Programa_Nome = New System.Windows.Forms.Label()
        Me.Lbl_Numero_Programa = New System.Windows.Forms.Label()
        Me.TXT_Programa_Nome = New System.Windows.Forms.TextBox()
        Me.ToolStrip_Programa = New System.Windows.Forms.ToolStrip()
        Me.TOOL_Prog_Carrega = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Prog_Novo = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Prog_Salva = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Prog_Exclui = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Prog_Edita = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Exclui_Partida = New System.Windows.Forms.ToolStripButton()
        Me.GRBOX__Passo = New System.Windows.Forms.GroupBox()
        Me.ToolStrip_Passos = New System.Windows.Forms.ToolStrip()
        Me.TOOL_Passo_Insere = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Passo_Novo = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Passo_Salva = New System.Windows.Forms.ToolStripButton()
        Me.TOOL_Passo_Exclui = New System.Windows.Forms.ToolStripButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXT_Interv_Tarefa = New System.Windows.Forms.TextBox()
        Me.LBL_Interv_Tarefa = New System.Windows.Forms.Label()
        Me.Txt_Passo_Nome = New System.Windows.Forms.TextBox()
        Me.CHKBOX_Intervencao = New System.Windows.Forms.CheckBox()
        Me.Trvw_Edita_Programa = New System.Windows.Forms.TreeView()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TOOL_SAIR = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_TECLADO = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Config_Operacoes = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TAB_P_Processo = New System.Windows.Forms.TabPage()
        Me.DTGVW_PPROC = New System.Windows.Forms.DataGridView()
        Me.TAB_Arvore_PRG = New System.Windows.Forms.TabPage()
        Me.DTGVW_PRG = New System.Windows.Forms.DataGridView()
        Me.TAB_Arvore_P_Residendes = New System.Windows.Forms.TabPage()
        Me.DTGVW_PRESID = New System.Windows.Forms.DataGridView()
        ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.GRBOX__Operacoes.SuspendLayout()
        Me.ToolStrip_Operacoes.SuspendLayout()
        Me.GRBOX_PRG.SuspendLayout()
        Me.ToolStrip_Programa.SuspendLayout()
        Me.GRBOX__Passo.SuspendLayout()
        Me.ToolStrip_Passos.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TAB_P_Processo.SuspendLayout()
        CType(Me.DTGVW_PPROC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TAB_Arvore_PRG.SuspendLayout()
        CType(Me.DTGVW_PRG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TAB_Arvore_P_Residendes.SuspendLayout()
        CType(Me.DTGVW_PRESID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        ImageList1.TransparentColor = System.Drawing.Color.Transparent
        ImageList1.Images.SetKeyName(0, "Chemistry.ico")
        ImageList1.Images.SetKeyName(1, "GRAPHP.ICO")
        ImageList1.Images.SetKeyName(2, "WRITIN37.ICO")
        ImageList1.Images.SetKeyName(3, "laywlkVD.bmp")
        ImageList1.Images.SetKeyName(4, "info_06.bmp")
        ImageList1.Images.SetKeyName(5, "settings_05.bmp")
        ImageList1.Images.SetKeyName(6, "OK_Cancel_08.bmp")
        ImageList1.Images.SetKeyName(7, "WRITIN62.ICO")
        ImageList1.Images.SetKeyName(8, "Folder.png")
        ImageList1.Images.SetKeyName(9, "Pasta_Fechada.png")
        ImageList1.Images.SetKeyName(10, "161218065216_32.png")
        '
        'GRBOX__Operacoes
        '
        Me.GRBOX__Operacoes.Controls.Add(Me.Lbl_Agua_Saida)
        Me.GRBOX__Operacoes.Controls.Add(Me.Cmbbox_Agua_De_Saida)
        Me.GRBOX__Operacoes.Controls.Add(Me.Lbl_Agua_Entrada)
        Me.GRBOX__Operacoes.Controls.Add(Me.Cmbbox_Agua_De_Entrada)
        Me.GRBOX__Operacoes.Controls.Add(Me.Txt_Graus_Dosador2)
        Me.GRBOX__Operacoes.Controls.Add(Me.Txt_Graus_Dosador1)
        Me.GRBOX__Operacoes.Controls.Add(Me.Txt_Graus_Transbordo)
        Me.GRBOX__Operacoes.Controls.Add(Me.Txt_Operacao_Campo5)
        Me.GRBOX__Operacoes.Controls.Add(Me.Txt_Operacao_Campo4)
        Me.GRBOX__Operacoes.Controls.Add(Me.Txt_Operacao_Campo2)
        Me.GRBOX__Operacoes.Controls.Add(Me.CHKBOX_2)
        Me.GRBOX__Operacoes.Controls.Add(Me.CHKBOX_Dosador2_Para_Dosador1)
        Me.GRBOX__Operacoes.Controls.Add(Me.Txt_Operacao_Campo1)
        Me.GRBOX__Operacoes.Controls.Add(Me.Cmb_Operacao_Campo1)
        Me.GRBOX__Operacoes.Controls.Add(Me.Lbl_Operacao_Campo5)
        Me.GRBOX__Operacoes.Controls.Add(Me.CMBBOX_Operacao_Campo5)
        Me.GRBOX__Operacoes.Controls.Add(Me.Lbl_Operacao_Campo4)
        Me.GRBOX__Operacoes.Controls.Add(Me.Lbl_Operacao_Campo1)
        Me.GRBOX__Operacoes.Controls.Add(Me.Lbl_Operacao_Campo3)
        Me.GRBOX__Operacoes.Controls.Add(Me.Cmb_Operacao_Campo3)
        Me.GRBOX__Operacoes.Controls.Add(Me.Lbl_Operacao_Campo2)
        Me.GRBOX__Operacoes.Controls.Add(Me.Lbl_Graus_Resfriamento_com_Transbordo)
        Me.GRBOX__Operacoes.Controls.Add(Me.Lbl_Graus_Dosador2)
        Me.GRBOX__Operacoes.Controls.Add(Me.Txt_Tarefa_Recirculo)
        Me.GRBOX__Operacoes.Controls.Add(Me.Lbl_Tarefa_Recirculo)
        Me.GRBOX__Operacoes.Controls.Add(Me.CHKBOX_1)
        Me.GRBOX__Operacoes.Controls.Add(Me.Txt_Dosador2_Tarefa)
        Me.GRBOX__Operacoes.Controls.Add(Me.Lbl_Dosador2_Tarefa)
        Me.GRBOX__Operacoes.Controls.Add(Me.Txt_Dosador1_Tarefa)
        Me.GRBOX__Operacoes.Controls.Add(Me.Lbl_Dosador1_Tarefa)
        Me.GRBOX__Operacoes.Controls.Add(Me.Lbl_Graus_Dosador1)
        Me.GRBOX__Operacoes.Controls.Add(Me.Label10)
        Me.GRBOX__Operacoes.Controls.Add(Me.Cmb_Operacoes_Grupo)
        Me.GRBOX__Operacoes.Controls.Add(Me.CHKBOX__FinalizaPasso)
        Me.GRBOX__Operacoes.Controls.Add(Me.Label2)
        Me.GRBOX__Operacoes.Controls.Add(Me.Cmb_Operacao_Descricao)
        Me.GRBOX__Operacoes.Controls.Add(Me.ToolStrip_Operacoes)
        Me.GRBOX__Operacoes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GRBOX__Operacoes.ForeColor = System.Drawing.Color.Red
        Me.GRBOX__Operacoes.Location = New System.Drawing.Point(601, 304)
        Me.GRBOX__Operacoes.Name = "GRBOX__Operacoes"
        Me.GRBOX__Operacoes.Size = New System.Drawing.Size(414, 434)
        Me.GRBOX__Operacoes.TabIndex = 302
        Me.GRBOX__Operacoes.TabStop = False
        Me.GRBOX__Operacoes.Text = "Operações"
        '
        'Lbl_Agua_Saida
        '
        Me.Lbl_Agua_Saida.AutoSize = True
        Me.Lbl_Agua_Saida.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Agua_Saida.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Agua_Saida.Location = New System.Drawing.Point(285, 238)
        Me.Lbl_Agua_Saida.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Agua_Saida.Name = "Lbl_Agua_Saida"
        Me.Lbl_Agua_Saida.Size = New System.Drawing.Size(79, 13)
        Me.Lbl_Agua_Saida.TabIndex = 1092
        Me.Lbl_Agua_Saida.Text = "Água de Saída"
        Me.Lbl_Agua_Saida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cmbbox_Agua_De_Saida
        '
        Me.Cmbbox_Agua_De_Saida.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmbbox_Agua_De_Saida.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmbbox_Agua_De_Saida.ForeColor = System.Drawing.Color.Black
        Me.Cmbbox_Agua_De_Saida.FormattingEnabled = True
        Me.Cmbbox_Agua_De_Saida.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.Cmbbox_Agua_De_Saida.Location = New System.Drawing.Point(239, 233)
        Me.Cmbbox_Agua_De_Saida.Name = "Cmbbox_Agua_De_Saida"
        Me.Cmbbox_Agua_De_Saida.Size = New System.Drawing.Size(42, 24)
        Me.Cmbbox_Agua_De_Saida.TabIndex = 1091
        '
        'Lbl_Agua_Entrada
        '
        Me.Lbl_Agua_Entrada.AutoSize = True
        Me.Lbl_Agua_Entrada.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Agua_Entrada.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Agua_Entrada.Location = New System.Drawing.Point(51, 238)
        Me.Lbl_Agua_Entrada.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Agua_Entrada.Name = "Lbl_Agua_Entrada"
        Me.Lbl_Agua_Entrada.Size = New System.Drawing.Size(87, 13)
        Me.Lbl_Agua_Entrada.TabIndex = 1090
        Me.Lbl_Agua_Entrada.Text = "Água de Entrada"
        Me.Lbl_Agua_Entrada.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cmbbox_Agua_De_Entrada
        '
        Me.Cmbbox_Agua_De_Entrada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmbbox_Agua_De_Entrada.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmbbox_Agua_De_Entrada.ForeColor = System.Drawing.Color.Black
        Me.Cmbbox_Agua_De_Entrada.FormattingEnabled = True
        Me.Cmbbox_Agua_De_Entrada.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.Cmbbox_Agua_De_Entrada.Location = New System.Drawing.Point(5, 233)
        Me.Cmbbox_Agua_De_Entrada.Name = "Cmbbox_Agua_De_Entrada"
        Me.Cmbbox_Agua_De_Entrada.Size = New System.Drawing.Size(42, 24)
        Me.Cmbbox_Agua_De_Entrada.TabIndex = 1089
        '
        'Txt_Graus_Dosador2
        '
        Me.Txt_Graus_Dosador2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Graus_Dosador2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Graus_Dosador2.Location = New System.Drawing.Point(224, 408)
        Me.Txt_Graus_Dosador2.Name = "Txt_Graus_Dosador2"
        Me.Txt_Graus_Dosador2.Size = New System.Drawing.Size(43, 20)
        Me.Txt_Graus_Dosador2.TabIndex = 1088
        Me.Txt_Graus_Dosador2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Graus_Dosador1
        '
        Me.Txt_Graus_Dosador1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Graus_Dosador1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Graus_Dosador1.Location = New System.Drawing.Point(88, 408)
        Me.Txt_Graus_Dosador1.Name = "Txt_Graus_Dosador1"
        Me.Txt_Graus_Dosador1.Size = New System.Drawing.Size(43, 20)
        Me.Txt_Graus_Dosador1.TabIndex = 1087
        Me.Txt_Graus_Dosador1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Graus_Transbordo
        '
        Me.Txt_Graus_Transbordo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Graus_Transbordo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Graus_Transbordo.Location = New System.Drawing.Point(130, 261)
        Me.Txt_Graus_Transbordo.Name = "Txt_Graus_Transbordo"
        Me.Txt_Graus_Transbordo.Size = New System.Drawing.Size(43, 22)
        Me.Txt_Graus_Transbordo.TabIndex = 1086
        Me.Txt_Graus_Transbordo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Operacao_Campo5
        '
        Me.Txt_Operacao_Campo5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Operacao_Campo5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Operacao_Campo5.Location = New System.Drawing.Point(294, 204)
        Me.Txt_Operacao_Campo5.Name = "Txt_Operacao_Campo5"
        Me.Txt_Operacao_Campo5.Size = New System.Drawing.Size(80, 20)
        Me.Txt_Operacao_Campo5.TabIndex = 1085
        Me.Txt_Operacao_Campo5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Operacao_Campo4
        '
        Me.Txt_Operacao_Campo4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Operacao_Campo4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Operacao_Campo4.Location = New System.Drawing.Point(160, 204)
        Me.Txt_Operacao_Campo4.Name = "Txt_Operacao_Campo4"
        Me.Txt_Operacao_Campo4.Size = New System.Drawing.Size(80, 20)
        Me.Txt_Operacao_Campo4.TabIndex = 1084
        Me.Txt_Operacao_Campo4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Txt_Operacao_Campo2
        '
        Me.Txt_Operacao_Campo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Operacao_Campo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Operacao_Campo2.Location = New System.Drawing.Point(160, 157)
        Me.Txt_Operacao_Campo2.Name = "Txt_Operacao_Campo2"
        Me.Txt_Operacao_Campo2.Size = New System.Drawing.Size(80, 20)
        Me.Txt_Operacao_Campo2.TabIndex = 1083
        Me.Txt_Operacao_Campo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CHKBOX_2
        '
        Me.CHKBOX_2.AutoSize = True
        Me.CHKBOX_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CHKBOX_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHKBOX_2.ForeColor = System.Drawing.Color.Black
        Me.CHKBOX_2.Location = New System.Drawing.Point(5, 210)
        Me.CHKBOX_2.Name = "CHKBOX_2"
        Me.CHKBOX_2.Size = New System.Drawing.Size(82, 17)
        Me.CHKBOX_2.TabIndex = 1082
        Me.CHKBOX_2.Text = "CHKBOX_2"
        Me.CHKBOX_2.UseVisualStyleBackColor = True
        '
        'CHKBOX_Dosador2_Para_Dosador1
        '
        Me.CHKBOX_Dosador2_Para_Dosador1.AutoSize = True
        Me.CHKBOX_Dosador2_Para_Dosador1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CHKBOX_Dosador2_Para_Dosador1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHKBOX_Dosador2_Para_Dosador1.ForeColor = System.Drawing.Color.Black
        Me.CHKBOX_Dosador2_Para_Dosador1.Location = New System.Drawing.Point(176, 237)
        Me.CHKBOX_Dosador2_Para_Dosador1.Name = "CHKBOX_Dosador2_Para_Dosador1"
        Me.CHKBOX_Dosador2_Para_Dosador1.Size = New System.Drawing.Size(193, 17)
        Me.CHKBOX_Dosador2_Para_Dosador1.TabIndex = 1081
        Me.CHKBOX_Dosador2_Para_Dosador1.Text = "Dosagem Dosador2 para Dosador1"
        Me.CHKBOX_Dosador2_Para_Dosador1.UseVisualStyleBackColor = True
        '
        'Txt_Operacao_Campo1
        '
        Me.Txt_Operacao_Campo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Operacao_Campo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Operacao_Campo1.Location = New System.Drawing.Point(27, 159)
        Me.Txt_Operacao_Campo1.Name = "Txt_Operacao_Campo1"
        Me.Txt_Operacao_Campo1.Size = New System.Drawing.Size(84, 20)
        Me.Txt_Operacao_Campo1.TabIndex = 1078
        Me.Txt_Operacao_Campo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cmb_Operacao_Campo1
        '
        Me.Cmb_Operacao_Campo1.BackColor = System.Drawing.Color.White
        Me.Cmb_Operacao_Campo1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cmb_Operacao_Campo1.DropDownHeight = 200
        Me.Cmb_Operacao_Campo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Operacao_Campo1.DropDownWidth = 200
        Me.Cmb_Operacao_Campo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Operacao_Campo1.FormattingEnabled = True
        Me.Cmb_Operacao_Campo1.IntegralHeight = False
        Me.Cmb_Operacao_Campo1.Location = New System.Drawing.Point(5, 157)
        Me.Cmb_Operacao_Campo1.Name = "Cmb_Operacao_Campo1"
        Me.Cmb_Operacao_Campo1.Size = New System.Drawing.Size(103, 21)
        Me.Cmb_Operacao_Campo1.TabIndex = 1077
        '
        'Lbl_Operacao_Campo5
        '
        Me.Lbl_Operacao_Campo5.AutoSize = True
        Me.Lbl_Operacao_Campo5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Operacao_Campo5.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Operacao_Campo5.Location = New System.Drawing.Point(294, 186)
        Me.Lbl_Operacao_Campo5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Operacao_Campo5.Name = "Lbl_Operacao_Campo5"
        Me.Lbl_Operacao_Campo5.Size = New System.Drawing.Size(49, 13)
        Me.Lbl_Operacao_Campo5.TabIndex = 1076
        Me.Lbl_Operacao_Campo5.Text = "Campo 5"
        '
        'CMBBOX_Operacao_Campo5
        '
        Me.CMBBOX_Operacao_Campo5.BackColor = System.Drawing.Color.White
        Me.CMBBOX_Operacao_Campo5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CMBBOX_Operacao_Campo5.DropDownHeight = 200
        Me.CMBBOX_Operacao_Campo5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBBOX_Operacao_Campo5.DropDownWidth = 200
        Me.CMBBOX_Operacao_Campo5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMBBOX_Operacao_Campo5.FormattingEnabled = True
        Me.CMBBOX_Operacao_Campo5.IntegralHeight = False
        Me.CMBBOX_Operacao_Campo5.Location = New System.Drawing.Point(294, 204)
        Me.CMBBOX_Operacao_Campo5.Name = "CMBBOX_Operacao_Campo5"
        Me.CMBBOX_Operacao_Campo5.Size = New System.Drawing.Size(117, 21)
        Me.CMBBOX_Operacao_Campo5.TabIndex = 1075
        '
        'Lbl_Operacao_Campo4
        '
        Me.Lbl_Operacao_Campo4.AutoSize = True
        Me.Lbl_Operacao_Campo4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Operacao_Campo4.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Operacao_Campo4.Location = New System.Drawing.Point(160, 186)
        Me.Lbl_Operacao_Campo4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Operacao_Campo4.Name = "Lbl_Operacao_Campo4"
        Me.Lbl_Operacao_Campo4.Size = New System.Drawing.Size(49, 13)
        Me.Lbl_Operacao_Campo4.TabIndex = 1073
        Me.Lbl_Operacao_Campo4.Text = "Campo 4"
        '
        'Lbl_Operacao_Campo1
        '
        Me.Lbl_Operacao_Campo1.AutoSize = True
        Me.Lbl_Operacao_Campo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Operacao_Campo1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Operacao_Campo1.Location = New System.Drawing.Point(3, 138)
        Me.Lbl_Operacao_Campo1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Operacao_Campo1.Name = "Lbl_Operacao_Campo1"
        Me.Lbl_Operacao_Campo1.Size = New System.Drawing.Size(49, 13)
        Me.Lbl_Operacao_Campo1.TabIndex = 1067
        Me.Lbl_Operacao_Campo1.Text = "Campo 1"
        '
        'Lbl_Operacao_Campo3
        '
        Me.Lbl_Operacao_Campo3.AutoSize = True
        Me.Lbl_Operacao_Campo3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Operacao_Campo3.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Operacao_Campo3.Location = New System.Drawing.Point(294, 138)
        Me.Lbl_Operacao_Campo3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Operacao_Campo3.Name = "Lbl_Operacao_Campo3"
        Me.Lbl_Operacao_Campo3.Size = New System.Drawing.Size(49, 13)
        Me.Lbl_Operacao_Campo3.TabIndex = 1071
        Me.Lbl_Operacao_Campo3.Text = "Campo 3"
        '
        'Cmb_Operacao_Campo3
        '
        Me.Cmb_Operacao_Campo3.BackColor = System.Drawing.Color.White
        Me.Cmb_Operacao_Campo3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cmb_Operacao_Campo3.DropDownHeight = 200
        Me.Cmb_Operacao_Campo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Operacao_Campo3.DropDownWidth = 200
        Me.Cmb_Operacao_Campo3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Operacao_Campo3.IntegralHeight = False
        Me.Cmb_Operacao_Campo3.Location = New System.Drawing.Point(294, 157)
        Me.Cmb_Operacao_Campo3.Name = "Cmb_Operacao_Campo3"
        Me.Cmb_Operacao_Campo3.Size = New System.Drawing.Size(117, 21)
        Me.Cmb_Operacao_Campo3.TabIndex = 1066
        '
        'Lbl_Operacao_Campo2
        '
        Me.Lbl_Operacao_Campo2.AutoSize = True
        Me.Lbl_Operacao_Campo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Operacao_Campo2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Operacao_Campo2.Location = New System.Drawing.Point(160, 138)
        Me.Lbl_Operacao_Campo2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Operacao_Campo2.Name = "Lbl_Operacao_Campo2"
        Me.Lbl_Operacao_Campo2.Size = New System.Drawing.Size(49, 13)
        Me.Lbl_Operacao_Campo2.TabIndex = 1068
        Me.Lbl_Operacao_Campo2.Text = "Campo 2"
        '
        'Lbl_Graus_Resfriamento_com_Transbordo
        '
        Me.Lbl_Graus_Resfriamento_com_Transbordo.AutoSize = True
        Me.Lbl_Graus_Resfriamento_com_Transbordo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Graus_Resfriamento_com_Transbordo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Graus_Resfriamento_com_Transbordo.Location = New System.Drawing.Point(172, 263)
        Me.Lbl_Graus_Resfriamento_com_Transbordo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Graus_Resfriamento_com_Transbordo.Name = "Lbl_Graus_Resfriamento_com_Transbordo"
        Me.Lbl_Graus_Resfriamento_com_Transbordo.Size = New System.Drawing.Size(153, 13)
        Me.Lbl_Graus_Resfriamento_com_Transbordo.TabIndex = 1062
        Me.Lbl_Graus_Resfriamento_com_Transbordo.Text = "°C Transbordo (Zero desabilita)"
        '
        'Lbl_Graus_Dosador2
        '
        Me.Lbl_Graus_Dosador2.AutoSize = True
        Me.Lbl_Graus_Dosador2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Graus_Dosador2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Graus_Dosador2.Location = New System.Drawing.Point(140, 412)
        Me.Lbl_Graus_Dosador2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Graus_Dosador2.Name = "Lbl_Graus_Dosador2"
        Me.Lbl_Graus_Dosador2.Size = New System.Drawing.Size(70, 13)
        Me.Lbl_Graus_Dosador2.TabIndex = 1060
        Me.Lbl_Graus_Dosador2.Text = "°C Dosador 2"
        '
        'Txt_Tarefa_Recirculo
        '
        Me.Txt_Tarefa_Recirculo.BackColor = System.Drawing.Color.White
        Me.Txt_Tarefa_Recirculo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Tarefa_Recirculo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tarefa_Recirculo.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tarefa_Recirculo.Location = New System.Drawing.Point(4, 290)
        Me.Txt_Tarefa_Recirculo.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_Tarefa_Recirculo.MaxLength = 200
        Me.Txt_Tarefa_Recirculo.Name = "Txt_Tarefa_Recirculo"
        Me.Txt_Tarefa_Recirculo.Size = New System.Drawing.Size(406, 20)
        Me.Txt_Tarefa_Recirculo.TabIndex = 1057
        '
        'Lbl_Tarefa_Recirculo
        '
        Me.Lbl_Tarefa_Recirculo.AutoSize = True
        Me.Lbl_Tarefa_Recirculo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tarefa_Recirculo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tarefa_Recirculo.Location = New System.Drawing.Point(4, 271)
        Me.Lbl_Tarefa_Recirculo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Tarefa_Recirculo.Name = "Lbl_Tarefa_Recirculo"
        Me.Lbl_Tarefa_Recirculo.Size = New System.Drawing.Size(38, 13)
        Me.Lbl_Tarefa_Recirculo.TabIndex = 1058
        Me.Lbl_Tarefa_Recirculo.Text = "Tarefa"
        '
        'CHKBOX_1
        '
        Me.CHKBOX_1.AutoSize = True
        Me.CHKBOX_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CHKBOX_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHKBOX_1.ForeColor = System.Drawing.Color.Black
        Me.CHKBOX_1.Location = New System.Drawing.Point(5, 187)
        Me.CHKBOX_1.Name = "CHKBOX_1"
        Me.CHKBOX_1.Size = New System.Drawing.Size(82, 17)
        Me.CHKBOX_1.TabIndex = 1055
        Me.CHKBOX_1.Text = "CHKBOX_1"
        Me.CHKBOX_1.UseVisualStyleBackColor = True
        '
        'Txt_Dosador2_Tarefa
        '
        Me.Txt_Dosador2_Tarefa.BackColor = System.Drawing.Color.White
        Me.Txt_Dosador2_Tarefa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Dosador2_Tarefa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dosador2_Tarefa.ForeColor = System.Drawing.Color.Black
        Me.Txt_Dosador2_Tarefa.Location = New System.Drawing.Point(4, 379)
        Me.Txt_Dosador2_Tarefa.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_Dosador2_Tarefa.MaxLength = 200
        Me.Txt_Dosador2_Tarefa.Name = "Txt_Dosador2_Tarefa"
        Me.Txt_Dosador2_Tarefa.Size = New System.Drawing.Size(406, 20)
        Me.Txt_Dosador2_Tarefa.TabIndex = 1052
        '
        'Lbl_Dosador2_Tarefa
        '
        Me.Lbl_Dosador2_Tarefa.AutoSize = True
        Me.Lbl_Dosador2_Tarefa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dosador2_Tarefa.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Dosador2_Tarefa.Location = New System.Drawing.Point(4, 360)
        Me.Lbl_Dosador2_Tarefa.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Dosador2_Tarefa.Name = "Lbl_Dosador2_Tarefa"
        Me.Lbl_Dosador2_Tarefa.Size = New System.Drawing.Size(103, 13)
        Me.Lbl_Dosador2_Tarefa.TabIndex = 1053
        Me.Lbl_Dosador2_Tarefa.Text = "Tarefa do dosador 2"
        '
        'Txt_Dosador1_Tarefa
        '
        Me.Txt_Dosador1_Tarefa.BackColor = System.Drawing.Color.White
        Me.Txt_Dosador1_Tarefa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Dosador1_Tarefa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Dosador1_Tarefa.ForeColor = System.Drawing.Color.Black
        Me.Txt_Dosador1_Tarefa.Location = New System.Drawing.Point(4, 334)
        Me.Txt_Dosador1_Tarefa.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_Dosador1_Tarefa.MaxLength = 200
        Me.Txt_Dosador1_Tarefa.Name = "Txt_Dosador1_Tarefa"
        Me.Txt_Dosador1_Tarefa.Size = New System.Drawing.Size(406, 20)
        Me.Txt_Dosador1_Tarefa.TabIndex = 1043
        '
        'Lbl_Dosador1_Tarefa
        '
        Me.Lbl_Dosador1_Tarefa.AutoSize = True
        Me.Lbl_Dosador1_Tarefa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dosador1_Tarefa.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Dosador1_Tarefa.Location = New System.Drawing.Point(4, 315)
        Me.Lbl_Dosador1_Tarefa.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Dosador1_Tarefa.Name = "Lbl_Dosador1_Tarefa"
        Me.Lbl_Dosador1_Tarefa.Size = New System.Drawing.Size(103, 13)
        Me.Lbl_Dosador1_Tarefa.TabIndex = 1044
        Me.Lbl_Dosador1_Tarefa.Text = "Tarefa do dosador 1"
        '
        'Lbl_Graus_Dosador1
        '
        Me.Lbl_Graus_Dosador1.AutoSize = True
        Me.Lbl_Graus_Dosador1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Graus_Dosador1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Graus_Dosador1.Location = New System.Drawing.Point(4, 412)
        Me.Lbl_Graus_Dosador1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Graus_Dosador1.Name = "Lbl_Graus_Dosador1"
        Me.Lbl_Graus_Dosador1.Size = New System.Drawing.Size(70, 13)
        Me.Lbl_Graus_Dosador1.TabIndex = 1033
        Me.Lbl_Graus_Dosador1.Text = "°C Dosador 1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(139, 72)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 1017
        Me.Label10.Text = "Grupo"
        '
        'Cmb_Operacoes_Grupo
        '
        Me.Cmb_Operacoes_Grupo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Cmb_Operacoes_Grupo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Cmb_Operacoes_Grupo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cmb_Operacoes_Grupo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Operacoes_Grupo.FormattingEnabled = True
        Me.Cmb_Operacoes_Grupo.Items.AddRange(New Object() {"MAQUINA", "TEMPERATURA", "TANQUE 1", "TANQUE 2"})
        Me.Cmb_Operacoes_Grupo.Location = New System.Drawing.Point(185, 68)
        Me.Cmb_Operacoes_Grupo.Name = "Cmb_Operacoes_Grupo"
        Me.Cmb_Operacoes_Grupo.Size = New System.Drawing.Size(226, 21)
        Me.Cmb_Operacoes_Grupo.TabIndex = 1016
        '
        'CHKBOX__FinalizaPasso
        '
        Me.CHKBOX__FinalizaPasso.AutoSize = True
        Me.CHKBOX__FinalizaPasso.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CHKBOX__FinalizaPasso.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHKBOX__FinalizaPasso.ForeColor = System.Drawing.Color.Black
        Me.CHKBOX__FinalizaPasso.Location = New System.Drawing.Point(3, 68)
        Me.CHKBOX__FinalizaPasso.Name = "CHKBOX__FinalizaPasso"
        Me.CHKBOX__FinalizaPasso.Size = New System.Drawing.Size(93, 17)
        Me.CHKBOX__FinalizaPasso.TabIndex = 0
        Me.CHKBOX__FinalizaPasso.Text = "Finaliza Passo"
        Me.CHKBOX__FinalizaPasso.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label2.Location = New System.Drawing.Point(3, 91)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 321
        Me.Label2.Text = "Operação"
        '
        'Cmb_Operacao_Descricao
        '
        Me.Cmb_Operacao_Descricao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Cmb_Operacao_Descricao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Cmb_Operacao_Descricao.BackColor = System.Drawing.Color.White
        Me.Cmb_Operacao_Descricao.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cmb_Operacao_Descricao.DropDownHeight = 350
        Me.Cmb_Operacao_Descricao.DropDownWidth = 400
        Me.Cmb_Operacao_Descricao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Operacao_Descricao.FormattingEnabled = True
        Me.Cmb_Operacao_Descricao.IntegralHeight = False
        Me.Cmb_Operacao_Descricao.Items.AddRange(New Object() {"Pública", "Programa", "Pública e Programa"})
        Me.Cmb_Operacao_Descricao.Location = New System.Drawing.Point(3, 111)
        Me.Cmb_Operacao_Descricao.Name = "Cmb_Operacao_Descricao"
        Me.Cmb_Operacao_Descricao.Size = New System.Drawing.Size(408, 21)
        Me.Cmb_Operacao_Descricao.TabIndex = 1
        '
        'ToolStrip_Operacoes
        '
        Me.ToolStrip_Operacoes.BackColor = System.Drawing.Color.Silver
        Me.ToolStrip_Operacoes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip_Operacoes.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip_Operacoes.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip_Operacoes.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TOOL_Operacao_Nova, Me.TOOL_Operacao_Salva, Me.TOOL_Operacao_Exclui, Me.TOOL_Operacao_Curvas})
        Me.ToolStrip_Operacoes.Location = New System.Drawing.Point(3, 18)
        Me.ToolStrip_Operacoes.Name = "ToolStrip_Operacoes"
        Me.ToolStrip_Operacoes.Size = New System.Drawing.Size(408, 25)
        Me.ToolStrip_Operacoes.TabIndex = 1019
        '
        'TOOL_Operacao_Nova
        '
        Me.TOOL_Operacao_Nova.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOOL_Operacao_Nova.ForeColor = System.Drawing.Color.Black
        Me.TOOL_Operacao_Nova.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Operacao_Nova.Name = "TOOL_Operacao_Nova"
        Me.TOOL_Operacao_Nova.Size = New System.Drawing.Size(37, 22)
        Me.TOOL_Operacao_Nova.Text = "Nova"
        '
        'TOOL_Operacao_Salva
        '
        Me.TOOL_Operacao_Salva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOOL_Operacao_Salva.ForeColor = System.Drawing.Color.Black
        Me.TOOL_Operacao_Salva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Operacao_Salva.Name = "TOOL_Operacao_Salva"
        Me.TOOL_Operacao_Salva.Size = New System.Drawing.Size(41, 22)
        Me.TOOL_Operacao_Salva.Text = "Salvar"
        '
        'TOOL_Operacao_Exclui
        '
        Me.TOOL_Operacao_Exclui.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOOL_Operacao_Exclui.ForeColor = System.Drawing.Color.Black
        Me.TOOL_Operacao_Exclui.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Operacao_Exclui.Name = "TOOL_Operacao_Exclui"
        Me.TOOL_Operacao_Exclui.Size = New System.Drawing.Size(42, 22)
        Me.TOOL_Operacao_Exclui.Text = "Excluir"
        '
        'TOOL_Operacao_Curvas
        '
        Me.TOOL_Operacao_Curvas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOOL_Operacao_Curvas.ForeColor = System.Drawing.Color.Black
        Me.TOOL_Operacao_Curvas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Operacao_Curvas.Name = "TOOL_Operacao_Curvas"
        Me.TOOL_Operacao_Curvas.Size = New System.Drawing.Size(44, 22)
        Me.TOOL_Operacao_Curvas.Text = "Curvas"
        '
        'GRBOX_PRG
        '
        Me.GRBOX_PRG.Controls.Add(Me.TXT_Numero_Programa)
        Me.GRBOX_PRG.Controls.Add(Me.Lbl_Programa_Nome)
        Me.GRBOX_PRG.Controls.Add(Me.Lbl_Numero_Programa)
        Me.GRBOX_PRG.Controls.Add(Me.TXT_Programa_Nome)
        Me.GRBOX_PRG.Controls.Add(Me.ToolStrip_Programa)
        Me.GRBOX_PRG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GRBOX_PRG.ForeColor = System.Drawing.Color.Red
        Me.GRBOX_PRG.Location = New System.Drawing.Point(601, 49)
        Me.GRBOX_PRG.Name = "GRBOX_PRG"
        Me.GRBOX_PRG.Size = New System.Drawing.Size(414, 102)
        Me.GRBOX_PRG.TabIndex = 303
        Me.GRBOX_PRG.TabStop = False
        Me.GRBOX_PRG.Text = "Programas / Partidas"
        '
        'TXT_Numero_Programa
        '
        Me.TXT_Numero_Programa.BackColor = System.Drawing.Color.White
        Me.TXT_Numero_Programa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_Numero_Programa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TXT_Numero_Programa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Numero_Programa.ForeColor = System.Drawing.Color.Black
        Me.TXT_Numero_Programa.Location = New System.Drawing.Point(30, 71)
        Me.TXT_Numero_Programa.Margin = New System.Windows.Forms.Padding(4)
        Me.TXT_Numero_Programa.MaxLength = 60
        Me.TXT_Numero_Programa.Name = "TXT_Numero_Programa"
        Me.TXT_Numero_Programa.Size = New System.Drawing.Size(43, 20)
        Me.TXT_Numero_Programa.TabIndex = 306
        Me.TXT_Numero_Programa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Programa_Nome
        '
        Me.Lbl_Programa_Nome.AutoSize = True
        Me.Lbl_Programa_Nome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Programa_Nome.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Programa_Nome.Location = New System.Drawing.Point(84, 74)
        Me.Lbl_Programa_Nome.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Programa_Nome.Name = "Lbl_Programa_Nome"
        Me.Lbl_Programa_Nome.Size = New System.Drawing.Size(35, 13)
        Me.Lbl_Programa_Nome.TabIndex = 305
        Me.Lbl_Programa_Nome.Text = "Nome"
        '
        'Lbl_Numero_Programa
        '
        Me.Lbl_Numero_Programa.AutoSize = True
        Me.Lbl_Numero_Programa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Numero_Programa.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Numero_Programa.Location = New System.Drawing.Point(8, 74)
        Me.Lbl_Numero_Programa.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Numero_Programa.Name = "Lbl_Numero_Programa"
        Me.Lbl_Numero_Programa.Size = New System.Drawing.Size(19, 13)
        Me.Lbl_Numero_Programa.TabIndex = 302
        Me.Lbl_Numero_Programa.Text = "N°"
        '
        'TXT_Programa_Nome
        '
        Me.TXT_Programa_Nome.BackColor = System.Drawing.Color.White
        Me.TXT_Programa_Nome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_Programa_Nome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TXT_Programa_Nome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Programa_Nome.ForeColor = System.Drawing.Color.Black
        Me.TXT_Programa_Nome.Location = New System.Drawing.Point(126, 71)
        Me.TXT_Programa_Nome.Margin = New System.Windows.Forms.Padding(4)
        Me.TXT_Programa_Nome.MaxLength = 60
        Me.TXT_Programa_Nome.Name = "TXT_Programa_Nome"
        Me.TXT_Programa_Nome.Size = New System.Drawing.Size(285, 20)
        Me.TXT_Programa_Nome.TabIndex = 299
        '
        'ToolStrip_Programa
        '
        Me.ToolStrip_Programa.BackColor = System.Drawing.Color.Silver
        Me.ToolStrip_Programa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip_Programa.GripMargin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.ToolStrip_Programa.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip_Programa.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip_Programa.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TOOL_Prog_Carrega, Me.TOOL_Prog_Novo, Me.TOOL_Prog_Salva, Me.TOOL_Prog_Exclui, Me.TOOL_Prog_Edita, Me.TOOL_Exclui_Partida})
        Me.ToolStrip_Programa.Location = New System.Drawing.Point(3, 18)
        Me.ToolStrip_Programa.Name = "ToolStrip_Programa"
        Me.ToolStrip_Programa.Size = New System.Drawing.Size(408, 25)
        Me.ToolStrip_Programa.TabIndex = 297
        '
        'TOOL_Prog_Carrega
        '
        Me.TOOL_Prog_Carrega.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOOL_Prog_Carrega.ForeColor = System.Drawing.Color.Black
        Me.TOOL_Prog_Carrega.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Prog_Carrega.Name = "TOOL_Prog_Carrega"
        Me.TOOL_Prog_Carrega.Size = New System.Drawing.Size(51, 22)
        Me.TOOL_Prog_Carrega.Text = "Carregar"
        '
        'TOOL_Prog_Novo
        '
        Me.TOOL_Prog_Novo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOOL_Prog_Novo.ForeColor = System.Drawing.Color.Black
        Me.TOOL_Prog_Novo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Prog_Novo.Name = "TOOL_Prog_Novo"
        Me.TOOL_Prog_Novo.Size = New System.Drawing.Size(37, 22)
        Me.TOOL_Prog_Novo.Text = "Novo"
        '
        'TOOL_Prog_Salva
        '
        Me.TOOL_Prog_Salva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOOL_Prog_Salva.ForeColor = System.Drawing.Color.Black
        Me.TOOL_Prog_Salva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Prog_Salva.Name = "TOOL_Prog_Salva"
        Me.TOOL_Prog_Salva.Size = New System.Drawing.Size(41, 22)
        Me.TOOL_Prog_Salva.Text = "Salvar"
        '
        'TOOL_Prog_Exclui
        '
        Me.TOOL_Prog_Exclui.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOOL_Prog_Exclui.ForeColor = System.Drawing.Color.Black
        Me.TOOL_Prog_Exclui.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Prog_Exclui.Name = "TOOL_Prog_Exclui"
        Me.TOOL_Prog_Exclui.Size = New System.Drawing.Size(87, 22)
        Me.TOOL_Prog_Exclui.Text = "Exclui Programa"
        '
        'TOOL_Prog_Edita
        '
        Me.TOOL_Prog_Edita.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOOL_Prog_Edita.ForeColor = System.Drawing.Color.Black
        Me.TOOL_Prog_Edita.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Prog_Edita.Name = "TOOL_Prog_Edita"
        Me.TOOL_Prog_Edita.Size = New System.Drawing.Size(38, 22)
        Me.TOOL_Prog_Edita.Text = "Editar"
        '
        'TOOL_Exclui_Partida
        '
        Me.TOOL_Exclui_Partida.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TOOL_Exclui_Partida.ForeColor = System.Drawing.Color.Black
        Me.TOOL_Exclui_Partida.Image = CType(resources.GetObject("TOOL_Exclui_Partida.Image"), System.Drawing.Image)
        Me.TOOL_Exclui_Partida.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Exclui_Partida.Name = "TOOL_Exclui_Partida"
        Me.TOOL_Exclui_Partida.Size = New System.Drawing.Size(75, 22)
        Me.TOOL_Exclui_Partida.Text = "Exclui Partida"
        '
        'GRBOX__Passo
        '
        Me.GRBOX__Passo.Controls.Add(Me.ToolStrip_Passos)
        Me.GRBOX__Passo.Controls.Add(Me.Label4)
        Me.GRBOX__Passo.Controls.Add(Me.TXT_Interv_Tarefa)
        Me.GRBOX__Passo.Controls.Add(Me.LBL_Interv_Tarefa)
        Me.GRBOX__Passo.Controls.Add(Me.Txt_Passo_Nome)
        Me.GRBOX__Passo.Controls.Add(Me.CHKBOX_Intervencao)
        Me.GRBOX__Passo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GRBOX__Passo.ForeColor = System.Drawing.Color.Red
        Me.GRBOX__Passo.Location = New System.Drawing.Point(601, 150)
        Me.GRBOX__Passo.Name = "GRBOX__Passo"
        Me.GRBOX__Passo.Size = New System.Drawing.Size(414, 155)
        Me.GRBOX__Passo.TabIndex = 304
        Me.GRBOX__Passo.TabStop = False
        Me.GRBOX__Passo.Text = "Passo"
        '
        'ToolStrip_Passos
        '
        Me.ToolStrip_Passos.BackColor = System.Drawing.Color.Silver
        Me.ToolStrip_Passos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip_Passos.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip_Passos.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip_Passos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TOOL_Passo_Insere, Me.TOOL_Passo_Novo, Me.TOOL_Passo_Salva, Me.TOOL_Passo_Exclui})
        Me.ToolStrip_Passos.Location = New System.Drawing.Point(3, 18)
        Me.ToolStrip_Passos.Name = "ToolStrip_Passos"
        Me.ToolStrip_Passos.Size = New System.Drawing.Size(408, 25)
        Me.ToolStrip_Passos.TabIndex = 1002
        '
        'TOOL_Passo_Insere
        '
        Me.TOOL_Passo_Insere.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOOL_Passo_Insere.ForeColor = System.Drawing.Color.Black
        Me.TOOL_Passo_Insere.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Passo_Insere.Name = "TOOL_Passo_Insere"
        Me.TOOL_Passo_Insere.Size = New System.Drawing.Size(39, 22)
        Me.TOOL_Passo_Insere.Text = "Inserir"
        '
        'TOOL_Passo_Novo
        '
        Me.TOOL_Passo_Novo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOOL_Passo_Novo.ForeColor = System.Drawing.Color.Black
        Me.TOOL_Passo_Novo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Passo_Novo.Name = "TOOL_Passo_Novo"
        Me.TOOL_Passo_Novo.Size = New System.Drawing.Size(37, 22)
        Me.TOOL_Passo_Novo.Text = "Novo"
        '
        'TOOL_Passo_Salva
        '
        Me.TOOL_Passo_Salva.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOOL_Passo_Salva.ForeColor = System.Drawing.Color.Black
        Me.TOOL_Passo_Salva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Passo_Salva.Name = "TOOL_Passo_Salva"
        Me.TOOL_Passo_Salva.Size = New System.Drawing.Size(41, 22)
        Me.TOOL_Passo_Salva.Text = "Salvar"
        '
        'TOOL_Passo_Exclui
        '
        Me.TOOL_Passo_Exclui.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOOL_Passo_Exclui.ForeColor = System.Drawing.Color.Black
        Me.TOOL_Passo_Exclui.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TOOL_Passo_Exclui.Name = "TOOL_Passo_Exclui"
        Me.TOOL_Passo_Exclui.Size = New System.Drawing.Size(42, 22)
        Me.TOOL_Passo_Exclui.Text = "Excluir"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(3, 74)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 1003
        Me.Label4.Text = "Nome"
        '
        'TXT_Interv_Tarefa
        '
        Me.TXT_Interv_Tarefa.BackColor = System.Drawing.Color.White
        Me.TXT_Interv_Tarefa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_Interv_Tarefa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Interv_Tarefa.ForeColor = System.Drawing.Color.Black
        Me.TXT_Interv_Tarefa.Location = New System.Drawing.Point(45, 101)
        Me.TXT_Interv_Tarefa.Margin = New System.Windows.Forms.Padding(4)
        Me.TXT_Interv_Tarefa.MaxLength = 200
        Me.TXT_Interv_Tarefa.Name = "TXT_Interv_Tarefa"
        Me.TXT_Interv_Tarefa.Size = New System.Drawing.Size(364, 20)
        Me.TXT_Interv_Tarefa.TabIndex = 1
        '
        'LBL_Interv_Tarefa
        '
        Me.LBL_Interv_Tarefa.AutoSize = True
        Me.LBL_Interv_Tarefa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Interv_Tarefa.ForeColor = System.Drawing.Color.Black
        Me.LBL_Interv_Tarefa.Location = New System.Drawing.Point(3, 104)
        Me.LBL_Interv_Tarefa.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBL_Interv_Tarefa.Name = "LBL_Interv_Tarefa"
        Me.LBL_Interv_Tarefa.Size = New System.Drawing.Size(38, 13)
        Me.LBL_Interv_Tarefa.TabIndex = 297
        Me.LBL_Interv_Tarefa.Text = "Tarefa"
        '
        'Txt_Passo_Nome
        '
        Me.Txt_Passo_Nome.BackColor = System.Drawing.Color.White
        Me.Txt_Passo_Nome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Passo_Nome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Passo_Nome.ForeColor = System.Drawing.Color.Black
        Me.Txt_Passo_Nome.Location = New System.Drawing.Point(45, 71)
        Me.Txt_Passo_Nome.Margin = New System.Windows.Forms.Padding(4)
        Me.Txt_Passo_Nome.MaxLength = 200
        Me.Txt_Passo_Nome.Name = "Txt_Passo_Nome"
        Me.Txt_Passo_Nome.Size = New System.Drawing.Size(364, 20)
        Me.Txt_Passo_Nome.TabIndex = 0
        '
        'CHKBOX_Intervencao
        '
        Me.CHKBOX_Intervencao.AutoSize = True
        Me.CHKBOX_Intervencao.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CHKBOX_Intervencao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHKBOX_Intervencao.ForeColor = System.Drawing.Color.Black
        Me.CHKBOX_Intervencao.Location = New System.Drawing.Point(45, 127)
        Me.CHKBOX_Intervencao.Name = "CHKBOX_Intervencao"
        Me.CHKBOX_Intervencao.Size = New System.Drawing.Size(83, 17)
        Me.CHKBOX_Intervencao.TabIndex = 2
        Me.CHKBOX_Intervencao.Text = "Intervenção"
        Me.CHKBOX_Intervencao.UseVisualStyleBackColor = True
        '
        'Trvw_Edita_Programa
        '
        Me.Trvw_Edita_Programa.AllowDrop = True
        Me.Trvw_Edita_Programa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Trvw_Edita_Programa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trvw_Edita_Programa.ForeColor = System.Drawing.Color.Black
        Me.Trvw_Edita_Programa.FullRowSelect = True
        Me.Trvw_Edita_Programa.HotTracking = True
        Me.Trvw_Edita_Programa.ImageKey = "graph_01.bmp"
        Me.Trvw_Edita_Programa.ImageList = ImageList1
        Me.Trvw_Edita_Programa.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Trvw_Edita_Programa.Location = New System.Drawing.Point(304, 49)
        Me.Trvw_Edita_Programa.Name = "Trvw_Edita_Programa"
        TreeNode1.Name = "Node1"
        TreeNode1.SelectedImageIndex = 1
        TreeNode1.Text = "Node1"
        TreeNode2.Name = "Node3"
        TreeNode2.Text = "Node3"
        TreeNode3.ImageIndex = 3
        TreeNode3.Name = "Node2"
        TreeNode3.Text = "Node2"
        TreeNode4.BackColor = System.Drawing.Color.White
        TreeNode4.ForeColor = System.Drawing.Color.White
        TreeNode4.ImageIndex = 1
        TreeNode4.Name = "Node0"
        TreeNode4.Text = "Node0"
        TreeNode5.ImageIndex = 8
        TreeNode5.Name = "Node0"
        TreeNode5.Text = "Node0"
        Me.Trvw_Edita_Programa.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5})
        Me.Trvw_Edita_Programa.RightToLeftLayout = True
        Me.Trvw_Edita_Programa.SelectedImageIndex = 0
        Me.Trvw_Edita_Programa.ShowNodeToolTips = True
        Me.Trvw_Edita_Programa.Size = New System.Drawing.Size(291, 683)
        Me.Trvw_Edita_Programa.TabIndex = 1824
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.Silver
        Me.MenuStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TOOL_SAIR, Me.TOOL_TECLADO, Me.TOOL_Config_Operacoes})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1018, 47)
        Me.MenuStrip1.Stretch = False
        Me.MenuStrip1.TabIndex = 1825
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TOOL_SAIR
        '
        Me.TOOL_SAIR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOOL_SAIR.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_SAIR.Name = "TOOL_SAIR"
        Me.TOOL_SAIR.Size = New System.Drawing.Size(37, 43)
        Me.TOOL_SAIR.Text = "Sair"
        '
        'TOOL_TECLADO
        '
        Me.TOOL_TECLADO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TOOL_TECLADO.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_TECLADO.Name = "TOOL_TECLADO"
        Me.TOOL_TECLADO.Size = New System.Drawing.Size(58, 43)
        Me.TOOL_TECLADO.Text = "Teclado"
        '
        'TOOL_Config_Operacoes
        '
        Me.TOOL_Config_Operacoes.Name = "TOOL_Config_Operacoes"
        Me.TOOL_Config_Operacoes.Size = New System.Drawing.Size(104, 43)
        Me.TOOL_Config_Operacoes.Text = "Config Operacoes"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TAB_P_Processo)
        Me.TabControl1.Controls.Add(Me.TAB_Arvore_PRG)
        Me.TabControl1.Controls.Add(Me.TAB_Arvore_P_Residendes)
        Me.TabControl1.Location = New System.Drawing.Point(3, 50)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(295, 682)
        Me.TabControl1.TabIndex = 1826
        '
        'TAB_P_Processo
        '
        Me.TAB_P_Processo.BackColor = System.Drawing.Color.Silver
        Me.TAB_P_Processo.Controls.Add(Me.DTGVW_PPROC)
        Me.TAB_P_Processo.Location = New System.Drawing.Point(4, 22)
        Me.TAB_P_Processo.Name = "TAB_P_Processo"
        Me.TAB_P_Processo.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_P_Processo.Size = New System.Drawing.Size(287, 656)
        Me.TAB_P_Processo.TabIndex = 2
        Me.TAB_P_Processo.Text = "Partidas Processo"
        '
        'DTGVW_PPROC
        '
        Me.DTGVW_PPROC.BackgroundColor = System.Drawing.Color.Silver
        Me.DTGVW_PPROC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DTGVW_PPROC.Location = New System.Drawing.Point(5, 5)
        Me.DTGVW_PPROC.Name = "DTGVW_PPROC"
        Me.DTGVW_PPROC.RowHeadersWidth = 51
        Me.DTGVW_PPROC.Size = New System.Drawing.Size(276, 633)
        Me.DTGVW_PPROC.TabIndex = 1144
        '
        'TAB_Arvore_PRG
        '
        Me.TAB_Arvore_PRG.BackColor = System.Drawing.Color.Silver
        Me.TAB_Arvore_PRG.Controls.Add(Me.DTGVW_PRG)
        Me.TAB_Arvore_PRG.Location = New System.Drawing.Point(4, 22)
        Me.TAB_Arvore_PRG.Name = "TAB_Arvore_PRG"
        Me.TAB_Arvore_PRG.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_Arvore_PRG.Size = New System.Drawing.Size(287, 656)
        Me.TAB_Arvore_PRG.TabIndex = 0
        Me.TAB_Arvore_PRG.Text = "Programas"
        '
        'DTGVW_PRG
        '
        Me.DTGVW_PRG.BackgroundColor = System.Drawing.Color.Silver
        Me.DTGVW_PRG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DTGVW_PRG.Location = New System.Drawing.Point(6, 6)
        Me.DTGVW_PRG.Name = "DTGVW_PRG"
        Me.DTGVW_PRG.RowHeadersWidth = 51
        Me.DTGVW_PRG.Size = New System.Drawing.Size(276, 644)
        Me.DTGVW_PRG.TabIndex = 1142
        '
        'TAB_Arvore_P_Residendes
        '
        Me.TAB_Arvore_P_Residendes.BackColor = System.Drawing.Color.Silver
        Me.TAB_Arvore_P_Residendes.Controls.Add(Me.DTGVW_PRESID)
        Me.TAB_Arvore_P_Residendes.Location = New System.Drawing.Point(4, 22)
        Me.TAB_Arvore_P_Residendes.Name = "TAB_Arvore_P_Residendes"
        Me.TAB_Arvore_P_Residendes.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_Arvore_P_Residendes.Size = New System.Drawing.Size(287, 656)
        Me.TAB_Arvore_P_Residendes.TabIndex = 1
        Me.TAB_Arvore_P_Residendes.Text = "Partidas Residentes"
        '
        'DTGVW_PRESID
        '
        Me.DTGVW_PRESID.BackgroundColor = System.Drawing.Color.Silver
        Me.DTGVW_PRESID.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DTGVW_PRESID.Location = New System.Drawing.Point(5, 5)
        Me.DTGVW_PRESID.Name = "DTGVW_PRESID"
        Me.DTGVW_PRESID.RowHeadersWidth = 51
        Me.DTGVW_PRESID.Size = New System.Drawing.Size(276, 633)
        Me.DTGVW_PRESID.TabIndex = 1143
        '
        'FRM_Programar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1018, 740)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GRBOX_PRG)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Trvw_Edita_Programa)
        Me.Controls.Add(Me.GRBOX__Passo)
        Me.Controls.Add(Me.GRBOX__Operacoes)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_Programar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Programação"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GRBOX__Operacoes.ResumeLayout(False)
        Me.GRBOX__Operacoes.PerformLayout()
        Me.ToolStrip_Operacoes.ResumeLayout(False)
        Me.ToolStrip_Operacoes.PerformLayout()
        Me.GRBOX_PRG.ResumeLayout(False)
        Me.GRBOX_PRG.PerformLayout()
        Me.ToolStrip_Programa.ResumeLayout(False)
        Me.ToolStrip_Programa.PerformLayout()
        Me.GRBOX__Passo.ResumeLayout(False)
        Me.GRBOX__Passo.PerformLayout()
        Me.ToolStrip_Passos.ResumeLayout(False)
        Me.ToolStrip_Passos.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TAB_P_Processo.ResumeLayout(False)
        CType(Me.DTGVW_PPROC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB_Arvore_PRG.ResumeLayout(False)
        CType(Me.DTGVW_PRG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB_Arvore_P_Residendes.ResumeLayout(False)
        CType(Me.DTGVW_PRESID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

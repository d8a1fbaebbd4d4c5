Partial Class FRM_S_Analogicas
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado utilizando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_S_Analogicas))
        Me.BTN_SA31 = New System.Windows.Forms.Button()
        Me.BTN_SA30 = New System.Windows.Forms.Button()
        Me.BTN_SA29 = New System.Windows.Forms.Button()
        Me.BTN_SA28 = New System.Windows.Forms.Button()
        Me.BTN_SA27 = New System.Windows.Forms.Button()
        Me.BTN_SA26 = New System.Windows.Forms.Button()
        Me.BTN_SA25 = New System.Windows.Forms.Button()
        Me.BTN_SA24 = New System.Windows.Forms.Button()
        Me.BTN_SA15 = New System.Windows.Forms.Button()
        Me.BTN_SA14 = New System.Windows.Forms.Button()
        Me.BTN_SA13 = New System.Windows.Forms.Button()
        Me.BTN_SA12 = New System.Windows.Forms.Button()
        Me.BTN_SA11 = New System.Windows.Forms.Button()
        Me.BTN_SA10 = New System.Windows.Forms.Button()
        Me.BTN_SA9 = New System.Windows.Forms.Button()
        Me.BTN_SA8 = New System.Windows.Forms.Button()
        Me.BTN_SA7 = New System.Windows.Forms.Button()
        Me.BTN_SA6 = New System.Windows.Forms.Button()
        Me.BTN_SA5 = New System.Windows.Forms.Button()
        Me.BTN_SA4 = New System.Windows.Forms.Button()
        Me.BTN_SA3 = New System.Windows.Forms.Button()
        Me.BTN_SA2 = New System.Windows.Forms.Button()
        Me.BTN_SA1 = New System.Windows.Forms.Button()
        Me.BTN_SA0 = New System.Windows.Forms.Button()
        Me.LBL_SA1 = New System.Windows.Forms.Label()
        Me.LBL_SA7 = New System.Windows.Forms.Label()
        Me.COMBO_SA7 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA8 = New System.Windows.Forms.Label()
        Me.COMBO_SA8 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA9 = New System.Windows.Forms.Label()
        Me.COMBO_SA9 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA10 = New System.Windows.Forms.Label()
        Me.COMBO_SA10 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA11 = New System.Windows.Forms.Label()
        Me.COMBO_SA11 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA12 = New System.Windows.Forms.Label()
        Me.COMBO_SA12 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA13 = New System.Windows.Forms.Label()
        Me.COMBO_SA13 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA14 = New System.Windows.Forms.Label()
        Me.COMBO_SA14 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA15 = New System.Windows.Forms.Label()
        Me.COMBO_SA15 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA31 = New System.Windows.Forms.Label()
        Me.COMBO_SA31 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA30 = New System.Windows.Forms.Label()
        Me.COMBO_SA30 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA29 = New System.Windows.Forms.Label()
        Me.COMBO_SA29 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA28 = New System.Windows.Forms.Label()
        Me.COMBO_SA28 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA27 = New System.Windows.Forms.Label()
        Me.COMBO_SA27 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA26 = New System.Windows.Forms.Label()
        Me.COMBO_SA26 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA25 = New System.Windows.Forms.Label()
        Me.COMBO_SA25 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA24 = New System.Windows.Forms.Label()
        Me.COMBO_SA24 = New System.Windows.Forms.ComboBox()
        Me.BTN_SA100 = New System.Windows.Forms.Button()
        Me.BTN_SA98 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BTN_SA99 = New System.Windows.Forms.Button()
        Me.BTN_SA97 = New System.Windows.Forms.Button()
        Me.BTN_SA96 = New System.Windows.Forms.Button()
        Me.LBL_SA96 = New System.Windows.Forms.Label()
        Me.COMBO_SA96 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SA97 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA97 = New System.Windows.Forms.Label()
        Me.LBL_SA98 = New System.Windows.Forms.Label()
        Me.COMBO_SA98 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA99 = New System.Windows.Forms.Label()
        Me.COMBO_SA99 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA100 = New System.Windows.Forms.Label()
        Me.COMBO_SA100 = New System.Windows.Forms.ComboBox()
        Me.SA3 = New System.Windows.Forms.TabPage()
        Me.BTN_SA95 = New System.Windows.Forms.Button()
        Me.BTN_SA94 = New System.Windows.Forms.Button()
        Me.BTN_SA93 = New System.Windows.Forms.Button()
        Me.BTN_SA92 = New System.Windows.Forms.Button()
        Me.BTN_SA91 = New System.Windows.Forms.Button()
        Me.BTN_SA90 = New System.Windows.Forms.Button()
        Me.BTN_SA89 = New System.Windows.Forms.Button()
        Me.BTN_SA88 = New System.Windows.Forms.Button()
        Me.BTN_SA87 = New System.Windows.Forms.Button()
        Me.LBL_SA95 = New System.Windows.Forms.Label()
        Me.COMBO_SA95 = New System.Windows.Forms.ComboBox()
        Me.BTN_SA86 = New System.Windows.Forms.Button()
        Me.LBL_SA94 = New System.Windows.Forms.Label()
        Me.COMBO_SA94 = New System.Windows.Forms.ComboBox()
        Me.BTN_SA85 = New System.Windows.Forms.Button()
        Me.LBL_SA93 = New System.Windows.Forms.Label()
        Me.COMBO_SA93 = New System.Windows.Forms.ComboBox()
        Me.BTN_SA84 = New System.Windows.Forms.Button()
        Me.LBL_SA92 = New System.Windows.Forms.Label()
        Me.COMBO_SA92 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA91 = New System.Windows.Forms.Label()
        Me.COMBO_SA91 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA90 = New System.Windows.Forms.Label()
        Me.COMBO_SA84 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SA90 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA89 = New System.Windows.Forms.Label()
        Me.LBL_SA84 = New System.Windows.Forms.Label()
        Me.COMBO_SA89 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA88 = New System.Windows.Forms.Label()
        Me.COMBO_SA88 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA87 = New System.Windows.Forms.Label()
        Me.COMBO_SA87 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SA85 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA86 = New System.Windows.Forms.Label()
        Me.LBL_SA85 = New System.Windows.Forms.Label()
        Me.COMBO_SA86 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SA80 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SA82 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA82 = New System.Windows.Forms.Label()
        Me.COMBO_SA83 = New System.Windows.Forms.ComboBox()
        Me.BTN_SA83 = New System.Windows.Forms.Button()
        Me.LBL_SA83 = New System.Windows.Forms.Label()
        Me.BTN_SA82 = New System.Windows.Forms.Button()
        Me.BTN_SA81 = New System.Windows.Forms.Button()
        Me.BTN_SA80 = New System.Windows.Forms.Button()
        Me.LBL_SA80 = New System.Windows.Forms.Label()
        Me.COMBO_SA81 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA81 = New System.Windows.Forms.Label()
        Me.BTN_SA79 = New System.Windows.Forms.Button()
        Me.BTN_SA78 = New System.Windows.Forms.Button()
        Me.BTN_SA77 = New System.Windows.Forms.Button()
        Me.BTN_SA76 = New System.Windows.Forms.Button()
        Me.BTN_SA75 = New System.Windows.Forms.Button()
        Me.BTN_SA74 = New System.Windows.Forms.Button()
        Me.BTN_SA73 = New System.Windows.Forms.Button()
        Me.BTN_SA72 = New System.Windows.Forms.Button()
        Me.LBL_SA79 = New System.Windows.Forms.Label()
        Me.COMBO_SA79 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA78 = New System.Windows.Forms.Label()
        Me.COMBO_SA78 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA77 = New System.Windows.Forms.Label()
        Me.COMBO_SA77 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA76 = New System.Windows.Forms.Label()
        Me.COMBO_SA76 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA75 = New System.Windows.Forms.Label()
        Me.COMBO_SA75 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA74 = New System.Windows.Forms.Label()
        Me.COMBO_SA74 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA73 = New System.Windows.Forms.Label()
        Me.COMBO_SA73 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA72 = New System.Windows.Forms.Label()
        Me.COMBO_SA72 = New System.Windows.Forms.ComboBox()
        Me.LBL_Salvando_SA = New System.Windows.Forms.Label()
        Me.COMBO_SA2 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA3 = New System.Windows.Forms.Label()
        Me.COMBO_SA3 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA4 = New System.Windows.Forms.Label()
        Me.COMBO_SA4 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA5 = New System.Windows.Forms.Label()
        Me.LBL_SA6 = New System.Windows.Forms.Label()
        Me.COMBO_SA6 = New System.Windows.Forms.ComboBox()
        Me.TABCONF_S_Analog = New System.Windows.Forms.TabControl()
        Me.SA0 = New System.Windows.Forms.TabPage()
        Me.COMBO_SA16 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA16 = New System.Windows.Forms.Label()
        Me.LBL_SA17 = New System.Windows.Forms.Label()
        Me.COMBO_SA17 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA18 = New System.Windows.Forms.Label()
        Me.COMBO_SA18 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SA19 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA19 = New System.Windows.Forms.Label()
        Me.BTN_SA16 = New System.Windows.Forms.Button()
        Me.COMBO_SA20 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA20 = New System.Windows.Forms.Label()
        Me.BTN_SA17 = New System.Windows.Forms.Button()
        Me.COMBO_SA21 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA21 = New System.Windows.Forms.Label()
        Me.BTN_SA18 = New System.Windows.Forms.Button()
        Me.COMBO_SA22 = New System.Windows.Forms.ComboBox()
        Me.BTN_SA19 = New System.Windows.Forms.Button()
        Me.LBL_SA22 = New System.Windows.Forms.Label()
        Me.BTN_SA20 = New System.Windows.Forms.Button()
        Me.COMBO_SA23 = New System.Windows.Forms.ComboBox()
        Me.BTN_SA21 = New System.Windows.Forms.Button()
        Me.LBL_SA23 = New System.Windows.Forms.Label()
        Me.BTN_SA22 = New System.Windows.Forms.Button()
        Me.BTN_SA23 = New System.Windows.Forms.Button()
        Me.LBL_SA0 = New System.Windows.Forms.Label()
        Me.COMBO_SA0 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SA1 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA2 = New System.Windows.Forms.Label()
        Me.COMBO_SA5 = New System.Windows.Forms.ComboBox()
        Me.SA1 = New System.Windows.Forms.TabPage()
        Me.BTN_SA47 = New System.Windows.Forms.Button()
        Me.COMBO_SA46 = New System.Windows.Forms.ComboBox()
        Me.BTN_SA46 = New System.Windows.Forms.Button()
        Me.LBL_SA46 = New System.Windows.Forms.Label()
        Me.LBL_SA45 = New System.Windows.Forms.Label()
        Me.BTN_SA45 = New System.Windows.Forms.Button()
        Me.COMBO_SA47 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SA45 = New System.Windows.Forms.ComboBox()
        Me.BTN_SA44 = New System.Windows.Forms.Button()
        Me.LBL_SA44 = New System.Windows.Forms.Label()
        Me.LBL_SA47 = New System.Windows.Forms.Label()
        Me.BTN_SA43 = New System.Windows.Forms.Button()
        Me.COMBO_SA44 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA43 = New System.Windows.Forms.Label()
        Me.BTN_SA42 = New System.Windows.Forms.Button()
        Me.COMBO_SA43 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA42 = New System.Windows.Forms.Label()
        Me.BTN_SA41 = New System.Windows.Forms.Button()
        Me.COMBO_SA42 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA41 = New System.Windows.Forms.Label()
        Me.BTN_SA40 = New System.Windows.Forms.Button()
        Me.COMBO_SA41 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA40 = New System.Windows.Forms.Label()
        Me.BTN_SA39 = New System.Windows.Forms.Button()
        Me.COMBO_SA40 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA39 = New System.Windows.Forms.Label()
        Me.BTN_SA38 = New System.Windows.Forms.Button()
        Me.COMBO_SA39 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA38 = New System.Windows.Forms.Label()
        Me.BTN_SA37 = New System.Windows.Forms.Button()
        Me.COMBO_SA38 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA37 = New System.Windows.Forms.Label()
        Me.BTN_SA36 = New System.Windows.Forms.Button()
        Me.COMBO_SA37 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SA36 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA36 = New System.Windows.Forms.Label()
        Me.COMBO_SA32 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SA34 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA34 = New System.Windows.Forms.Label()
        Me.COMBO_SA35 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA33 = New System.Windows.Forms.Label()
        Me.BTN_SA35 = New System.Windows.Forms.Button()
        Me.COMBO_SA33 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA35 = New System.Windows.Forms.Label()
        Me.LBL_SA32 = New System.Windows.Forms.Label()
        Me.BTN_SA34 = New System.Windows.Forms.Button()
        Me.BTN_SA32 = New System.Windows.Forms.Button()
        Me.BTN_SA33 = New System.Windows.Forms.Button()
        Me.SA2 = New System.Windows.Forms.TabPage()
        Me.BTN_SA71 = New System.Windows.Forms.Button()
        Me.BTN_SA70 = New System.Windows.Forms.Button()
        Me.BTN_SA69 = New System.Windows.Forms.Button()
        Me.BTN_SA68 = New System.Windows.Forms.Button()
        Me.BTN_SA67 = New System.Windows.Forms.Button()
        Me.BTN_SA66 = New System.Windows.Forms.Button()
        Me.BTN_SA65 = New System.Windows.Forms.Button()
        Me.BTN_SA64 = New System.Windows.Forms.Button()
        Me.LBL_SA64 = New System.Windows.Forms.Label()
        Me.COMBO_SA64 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA65 = New System.Windows.Forms.Label()
        Me.COMBO_SA65 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA66 = New System.Windows.Forms.Label()
        Me.COMBO_SA66 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA71 = New System.Windows.Forms.Label()
        Me.COMBO_SA71 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA70 = New System.Windows.Forms.Label()
        Me.COMBO_SA70 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA69 = New System.Windows.Forms.Label()
        Me.COMBO_SA69 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA68 = New System.Windows.Forms.Label()
        Me.COMBO_SA68 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA67 = New System.Windows.Forms.Label()
        Me.COMBO_SA67 = New System.Windows.Forms.ComboBox()
        Me.BTN_SA63 = New System.Windows.Forms.Button()
        Me.BTN_SA62 = New System.Windows.Forms.Button()
        Me.BTN_SA61 = New System.Windows.Forms.Button()
        Me.BTN_SA60 = New System.Windows.Forms.Button()
        Me.LBL_SA60 = New System.Windows.Forms.Label()
        Me.COMBO_SA60 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA61 = New System.Windows.Forms.Label()
        Me.COMBO_SA61 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA62 = New System.Windows.Forms.Label()
        Me.COMBO_SA62 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA63 = New System.Windows.Forms.Label()
        Me.COMBO_SA63 = New System.Windows.Forms.ComboBox()
        Me.BTN_SA59 = New System.Windows.Forms.Button()
        Me.BTN_SA58 = New System.Windows.Forms.Button()
        Me.BTN_SA57 = New System.Windows.Forms.Button()
        Me.BTN_SA56 = New System.Windows.Forms.Button()
        Me.BTN_SA55 = New System.Windows.Forms.Button()
        Me.BTN_SA54 = New System.Windows.Forms.Button()
        Me.BTN_SA53 = New System.Windows.Forms.Button()
        Me.BTN_SA52 = New System.Windows.Forms.Button()
        Me.BTN_SA51 = New System.Windows.Forms.Button()
        Me.BTN_SA50 = New System.Windows.Forms.Button()
        Me.BTN_SA49 = New System.Windows.Forms.Button()
        Me.BTN_SA48 = New System.Windows.Forms.Button()
        Me.LBL_SA48 = New System.Windows.Forms.Label()
        Me.COMBO_SA48 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SA49 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA49 = New System.Windows.Forms.Label()
        Me.LBL_SA50 = New System.Windows.Forms.Label()
        Me.COMBO_SA50 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA51 = New System.Windows.Forms.Label()
        Me.COMBO_SA51 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA52 = New System.Windows.Forms.Label()
        Me.COMBO_SA52 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA53 = New System.Windows.Forms.Label()
        Me.COMBO_SA53 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA54 = New System.Windows.Forms.Label()
        Me.COMBO_SA54 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA55 = New System.Windows.Forms.Label()
        Me.COMBO_SA55 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA56 = New System.Windows.Forms.Label()
        Me.COMBO_SA56 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA57 = New System.Windows.Forms.Label()
        Me.COMBO_SA57 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA58 = New System.Windows.Forms.Label()
        Me.COMBO_SA58 = New System.Windows.Forms.ComboBox()
        Me.LBL_SA59 = New System.Windows.Forms.Label()
        Me.COMBO_SA59 = New System.Windows.Forms.ComboBox()
        Me.SA4 = New System.Windows.Forms.TabPage()
        Me.LBL_Comando_Saidas_Analogicas = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TOOL_SAIR = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Teclado = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_DESAB_TODAS = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Atualiza = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Comando = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Salva = New System.Windows.Forms.ToolStripMenuItem()
        Me.TIMER_IHM_SA = New System.Windows.Forms.Timer(Me.components)
        Me.SA3.SuspendLayout()
        Me.TABCONF_S_Analog.SuspendLayout()
        Me.SA0.SuspendLayout()
        Me.SA1.SuspendLayout()
        Me.SA2.SuspendLayout()
        Me.SA4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BTN_SA31
        '
        Me.BTN_SA31.BackColor = System.Drawing.Color.Red
        Me.BTN_SA31.ForeColor = System.Drawing.Color.White
        Me.BTN_SA31.Location = New System.Drawing.Point(68, 299)
        Me.BTN_SA31.Name = "BTN_SA31"
        Me.BTN_SA31.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA31.TabIndex = 1311
        Me.BTN_SA31.Text = "31"
        Me.BTN_SA31.UseVisualStyleBackColor = False
        '
        'BTN_SA30
        '
        Me.BTN_SA30.BackColor = System.Drawing.Color.Red
        Me.BTN_SA30.ForeColor = System.Drawing.Color.White
        Me.BTN_SA30.Location = New System.Drawing.Point(68, 258)
        Me.BTN_SA30.Name = "BTN_SA30"
        Me.BTN_SA30.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA30.TabIndex = 1310
        Me.BTN_SA30.Text = "30"
        Me.BTN_SA30.UseVisualStyleBackColor = False
        '
        'BTN_SA29
        '
        Me.BTN_SA29.BackColor = System.Drawing.Color.Red
        Me.BTN_SA29.ForeColor = System.Drawing.Color.White
        Me.BTN_SA29.Location = New System.Drawing.Point(68, 217)
        Me.BTN_SA29.Name = "BTN_SA29"
        Me.BTN_SA29.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA29.TabIndex = 1309
        Me.BTN_SA29.Text = "29"
        Me.BTN_SA29.UseVisualStyleBackColor = False
        '
        'BTN_SA28
        '
        Me.BTN_SA28.BackColor = System.Drawing.Color.Red
        Me.BTN_SA28.ForeColor = System.Drawing.Color.White
        Me.BTN_SA28.Location = New System.Drawing.Point(68, 176)
        Me.BTN_SA28.Name = "BTN_SA28"
        Me.BTN_SA28.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA28.TabIndex = 1308
        Me.BTN_SA28.Text = "28"
        Me.BTN_SA28.UseVisualStyleBackColor = False
        '
        'BTN_SA27
        '
        Me.BTN_SA27.BackColor = System.Drawing.Color.Red
        Me.BTN_SA27.ForeColor = System.Drawing.Color.White
        Me.BTN_SA27.Location = New System.Drawing.Point(68, 135)
        Me.BTN_SA27.Name = "BTN_SA27"
        Me.BTN_SA27.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA27.TabIndex = 1307
        Me.BTN_SA27.Text = "27"
        Me.BTN_SA27.UseVisualStyleBackColor = False
        '
        'BTN_SA26
        '
        Me.BTN_SA26.BackColor = System.Drawing.Color.Red
        Me.BTN_SA26.ForeColor = System.Drawing.Color.White
        Me.BTN_SA26.Location = New System.Drawing.Point(68, 94)
        Me.BTN_SA26.Name = "BTN_SA26"
        Me.BTN_SA26.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA26.TabIndex = 1306
        Me.BTN_SA26.Text = "26"
        Me.BTN_SA26.UseVisualStyleBackColor = False
        '
        'BTN_SA25
        '
        Me.BTN_SA25.BackColor = System.Drawing.Color.Red
        Me.BTN_SA25.ForeColor = System.Drawing.Color.White
        Me.BTN_SA25.Location = New System.Drawing.Point(68, 53)
        Me.BTN_SA25.Name = "BTN_SA25"
        Me.BTN_SA25.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA25.TabIndex = 1305
        Me.BTN_SA25.Text = "25"
        Me.BTN_SA25.UseVisualStyleBackColor = False
        '
        'BTN_SA24
        '
        Me.BTN_SA24.BackColor = System.Drawing.Color.Red
        Me.BTN_SA24.ForeColor = System.Drawing.Color.White
        Me.BTN_SA24.Location = New System.Drawing.Point(68, 12)
        Me.BTN_SA24.Name = "BTN_SA24"
        Me.BTN_SA24.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA24.TabIndex = 1304
        Me.BTN_SA24.Text = "24"
        Me.BTN_SA24.UseVisualStyleBackColor = False
        '
        'BTN_SA15
        '
        Me.BTN_SA15.BackColor = System.Drawing.Color.Red
        Me.BTN_SA15.ForeColor = System.Drawing.Color.White
        Me.BTN_SA15.Location = New System.Drawing.Point(557, 129)
        Me.BTN_SA15.Name = "BTN_SA15"
        Me.BTN_SA15.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA15.TabIndex = 1295
        Me.BTN_SA15.Text = "15"
        Me.BTN_SA15.UseVisualStyleBackColor = False
        '
        'BTN_SA14
        '
        Me.BTN_SA14.BackColor = System.Drawing.Color.Red
        Me.BTN_SA14.ForeColor = System.Drawing.Color.White
        Me.BTN_SA14.Location = New System.Drawing.Point(557, 87)
        Me.BTN_SA14.Name = "BTN_SA14"
        Me.BTN_SA14.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA14.TabIndex = 1294
        Me.BTN_SA14.Text = "14"
        Me.BTN_SA14.UseVisualStyleBackColor = False
        '
        'BTN_SA13
        '
        Me.BTN_SA13.BackColor = System.Drawing.Color.Red
        Me.BTN_SA13.ForeColor = System.Drawing.Color.White
        Me.BTN_SA13.Location = New System.Drawing.Point(557, 45)
        Me.BTN_SA13.Name = "BTN_SA13"
        Me.BTN_SA13.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA13.TabIndex = 1293
        Me.BTN_SA13.Text = "13"
        Me.BTN_SA13.UseVisualStyleBackColor = False
        '
        'BTN_SA12
        '
        Me.BTN_SA12.BackColor = System.Drawing.Color.Red
        Me.BTN_SA12.ForeColor = System.Drawing.Color.White
        Me.BTN_SA12.Location = New System.Drawing.Point(557, 3)
        Me.BTN_SA12.Name = "BTN_SA12"
        Me.BTN_SA12.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA12.TabIndex = 1292
        Me.BTN_SA12.Text = "12"
        Me.BTN_SA12.UseVisualStyleBackColor = False
        '
        'BTN_SA11
        '
        Me.BTN_SA11.BackColor = System.Drawing.Color.Red
        Me.BTN_SA11.ForeColor = System.Drawing.Color.White
        Me.BTN_SA11.Location = New System.Drawing.Point(67, 465)
        Me.BTN_SA11.Name = "BTN_SA11"
        Me.BTN_SA11.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA11.TabIndex = 1291
        Me.BTN_SA11.Text = "11"
        Me.BTN_SA11.UseVisualStyleBackColor = False
        '
        'BTN_SA10
        '
        Me.BTN_SA10.BackColor = System.Drawing.Color.Red
        Me.BTN_SA10.ForeColor = System.Drawing.Color.White
        Me.BTN_SA10.Location = New System.Drawing.Point(67, 423)
        Me.BTN_SA10.Name = "BTN_SA10"
        Me.BTN_SA10.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA10.TabIndex = 1290
        Me.BTN_SA10.Text = "10"
        Me.BTN_SA10.UseVisualStyleBackColor = False
        '
        'BTN_SA9
        '
        Me.BTN_SA9.BackColor = System.Drawing.Color.Red
        Me.BTN_SA9.ForeColor = System.Drawing.Color.White
        Me.BTN_SA9.Location = New System.Drawing.Point(67, 381)
        Me.BTN_SA9.Name = "BTN_SA9"
        Me.BTN_SA9.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA9.TabIndex = 1289
        Me.BTN_SA9.Text = "9"
        Me.BTN_SA9.UseVisualStyleBackColor = False
        '
        'BTN_SA8
        '
        Me.BTN_SA8.BackColor = System.Drawing.Color.Red
        Me.BTN_SA8.ForeColor = System.Drawing.Color.White
        Me.BTN_SA8.Location = New System.Drawing.Point(67, 339)
        Me.BTN_SA8.Name = "BTN_SA8"
        Me.BTN_SA8.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA8.TabIndex = 1288
        Me.BTN_SA8.Text = "8"
        Me.BTN_SA8.UseVisualStyleBackColor = False
        '
        'BTN_SA7
        '
        Me.BTN_SA7.BackColor = System.Drawing.Color.Red
        Me.BTN_SA7.ForeColor = System.Drawing.Color.White
        Me.BTN_SA7.Location = New System.Drawing.Point(67, 297)
        Me.BTN_SA7.Name = "BTN_SA7"
        Me.BTN_SA7.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA7.TabIndex = 1287
        Me.BTN_SA7.Text = "7"
        Me.BTN_SA7.UseVisualStyleBackColor = False
        '
        'BTN_SA6
        '
        Me.BTN_SA6.BackColor = System.Drawing.Color.Red
        Me.BTN_SA6.ForeColor = System.Drawing.Color.White
        Me.BTN_SA6.Location = New System.Drawing.Point(67, 255)
        Me.BTN_SA6.Name = "BTN_SA6"
        Me.BTN_SA6.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA6.TabIndex = 1286
        Me.BTN_SA6.Text = "6"
        Me.BTN_SA6.UseVisualStyleBackColor = False
        '
        'BTN_SA5
        '
        Me.BTN_SA5.BackColor = System.Drawing.Color.Red
        Me.BTN_SA5.ForeColor = System.Drawing.Color.White
        Me.BTN_SA5.Location = New System.Drawing.Point(67, 213)
        Me.BTN_SA5.Name = "BTN_SA5"
        Me.BTN_SA5.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA5.TabIndex = 1285
        Me.BTN_SA5.Text = "5"
        Me.BTN_SA5.UseVisualStyleBackColor = False
        '
        'BTN_SA4
        '
        Me.BTN_SA4.BackColor = System.Drawing.Color.Red
        Me.BTN_SA4.ForeColor = System.Drawing.Color.White
        Me.BTN_SA4.Location = New System.Drawing.Point(67, 171)
        Me.BTN_SA4.Name = "BTN_SA4"
        Me.BTN_SA4.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA4.TabIndex = 1284
        Me.BTN_SA4.Text = "4"
        Me.BTN_SA4.UseVisualStyleBackColor = False
        '
        'BTN_SA3
        '
        Me.BTN_SA3.BackColor = System.Drawing.Color.Red
        Me.BTN_SA3.ForeColor = System.Drawing.Color.White
        Me.BTN_SA3.Location = New System.Drawing.Point(67, 129)
        Me.BTN_SA3.Name = "BTN_SA3"
        Me.BTN_SA3.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA3.TabIndex = 1283
        Me.BTN_SA3.Text = "3"
        Me.BTN_SA3.UseVisualStyleBackColor = False
        '
        'BTN_SA2
        '
        Me.BTN_SA2.BackColor = System.Drawing.Color.Red
        Me.BTN_SA2.ForeColor = System.Drawing.Color.White
        Me.BTN_SA2.Location = New System.Drawing.Point(67, 87)
        Me.BTN_SA2.Name = "BTN_SA2"
        Me.BTN_SA2.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA2.TabIndex = 1282
        Me.BTN_SA2.Text = "2"
        Me.BTN_SA2.UseVisualStyleBackColor = False
        '
        'BTN_SA1
        '
        Me.BTN_SA1.BackColor = System.Drawing.Color.Lime
        Me.BTN_SA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SA1.ForeColor = System.Drawing.Color.Black
        Me.BTN_SA1.Location = New System.Drawing.Point(67, 45)
        Me.BTN_SA1.Name = "BTN_SA1"
        Me.BTN_SA1.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA1.TabIndex = 1281
        Me.BTN_SA1.Text = "1"
        Me.BTN_SA1.UseVisualStyleBackColor = False
        '
        'BTN_SA0
        '
        Me.BTN_SA0.BackColor = System.Drawing.Color.Red
        Me.BTN_SA0.ForeColor = System.Drawing.Color.White
        Me.BTN_SA0.Location = New System.Drawing.Point(67, 3)
        Me.BTN_SA0.Name = "BTN_SA0"
        Me.BTN_SA0.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA0.TabIndex = 1280
        Me.BTN_SA0.Text = "0-20000"
        Me.BTN_SA0.UseVisualStyleBackColor = False
        '
        'LBL_SA1
        '
        Me.LBL_SA1.AutoSize = True
        Me.LBL_SA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA1.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA1.Location = New System.Drawing.Point(150, 52)
        Me.LBL_SA1.Name = "LBL_SA1"
        Me.LBL_SA1.Size = New System.Drawing.Size(59, 16)
        Me.LBL_SA1.TabIndex = 1096
        Me.LBL_SA1.Text = "LBL SA1"
        Me.LBL_SA1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SA7
        '
        Me.LBL_SA7.AutoSize = True
        Me.LBL_SA7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA7.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA7.Location = New System.Drawing.Point(150, 304)
        Me.LBL_SA7.Name = "LBL_SA7"
        Me.LBL_SA7.Size = New System.Drawing.Size(59, 16)
        Me.LBL_SA7.TabIndex = 1109
        Me.LBL_SA7.Text = "LBL SA7"
        Me.LBL_SA7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA7
        '
        Me.COMBO_SA7.FormattingEnabled = True
        Me.COMBO_SA7.Location = New System.Drawing.Point(2, 300)
        Me.COMBO_SA7.Name = "COMBO_SA7"
        Me.COMBO_SA7.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA7.TabIndex = 1110
        Me.COMBO_SA7.Text = "7"
        '
        'LBL_SA8
        '
        Me.LBL_SA8.AutoSize = True
        Me.LBL_SA8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA8.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA8.Location = New System.Drawing.Point(150, 346)
        Me.LBL_SA8.Name = "LBL_SA8"
        Me.LBL_SA8.Size = New System.Drawing.Size(59, 16)
        Me.LBL_SA8.TabIndex = 1111
        Me.LBL_SA8.Text = "LBL SA8"
        Me.LBL_SA8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA8
        '
        Me.COMBO_SA8.FormattingEnabled = True
        Me.COMBO_SA8.Location = New System.Drawing.Point(2, 342)
        Me.COMBO_SA8.Name = "COMBO_SA8"
        Me.COMBO_SA8.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA8.TabIndex = 1112
        Me.COMBO_SA8.Text = "8"
        '
        'LBL_SA9
        '
        Me.LBL_SA9.AutoSize = True
        Me.LBL_SA9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA9.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA9.Location = New System.Drawing.Point(150, 388)
        Me.LBL_SA9.Name = "LBL_SA9"
        Me.LBL_SA9.Size = New System.Drawing.Size(59, 16)
        Me.LBL_SA9.TabIndex = 1113
        Me.LBL_SA9.Text = "LBL SA9"
        Me.LBL_SA9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA9
        '
        Me.COMBO_SA9.FormattingEnabled = True
        Me.COMBO_SA9.Location = New System.Drawing.Point(2, 384)
        Me.COMBO_SA9.Name = "COMBO_SA9"
        Me.COMBO_SA9.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA9.TabIndex = 1114
        Me.COMBO_SA9.Text = "9"
        '
        'LBL_SA10
        '
        Me.LBL_SA10.AutoSize = True
        Me.LBL_SA10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA10.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA10.Location = New System.Drawing.Point(150, 430)
        Me.LBL_SA10.Name = "LBL_SA10"
        Me.LBL_SA10.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA10.TabIndex = 1115
        Me.LBL_SA10.Text = "LBL SA10"
        Me.LBL_SA10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA10
        '
        Me.COMBO_SA10.FormattingEnabled = True
        Me.COMBO_SA10.Location = New System.Drawing.Point(2, 426)
        Me.COMBO_SA10.Name = "COMBO_SA10"
        Me.COMBO_SA10.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA10.TabIndex = 1116
        Me.COMBO_SA10.Text = "10"
        '
        'LBL_SA11
        '
        Me.LBL_SA11.AutoSize = True
        Me.LBL_SA11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA11.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA11.Location = New System.Drawing.Point(150, 472)
        Me.LBL_SA11.Name = "LBL_SA11"
        Me.LBL_SA11.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA11.TabIndex = 1117
        Me.LBL_SA11.Text = "LBL SA11"
        Me.LBL_SA11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA11
        '
        Me.COMBO_SA11.FormattingEnabled = True
        Me.COMBO_SA11.Location = New System.Drawing.Point(2, 468)
        Me.COMBO_SA11.Name = "COMBO_SA11"
        Me.COMBO_SA11.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA11.TabIndex = 1118
        Me.COMBO_SA11.Text = "11"
        '
        'LBL_SA12
        '
        Me.LBL_SA12.AutoSize = True
        Me.LBL_SA12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA12.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA12.Location = New System.Drawing.Point(640, 9)
        Me.LBL_SA12.Name = "LBL_SA12"
        Me.LBL_SA12.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA12.TabIndex = 1119
        Me.LBL_SA12.Text = "LBL SA12"
        Me.LBL_SA12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA12
        '
        Me.COMBO_SA12.FormattingEnabled = True
        Me.COMBO_SA12.Location = New System.Drawing.Point(492, 6)
        Me.COMBO_SA12.Name = "COMBO_SA12"
        Me.COMBO_SA12.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA12.TabIndex = 1120
        Me.COMBO_SA12.Text = "12"
        '
        'LBL_SA13
        '
        Me.LBL_SA13.AutoSize = True
        Me.LBL_SA13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA13.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA13.Location = New System.Drawing.Point(640, 51)
        Me.LBL_SA13.Name = "LBL_SA13"
        Me.LBL_SA13.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA13.TabIndex = 1121
        Me.LBL_SA13.Text = "LBL SA13"
        Me.LBL_SA13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA13
        '
        Me.COMBO_SA13.FormattingEnabled = True
        Me.COMBO_SA13.Location = New System.Drawing.Point(492, 48)
        Me.COMBO_SA13.Name = "COMBO_SA13"
        Me.COMBO_SA13.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA13.TabIndex = 1122
        Me.COMBO_SA13.Text = "13"
        '
        'LBL_SA14
        '
        Me.LBL_SA14.AutoSize = True
        Me.LBL_SA14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA14.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA14.Location = New System.Drawing.Point(640, 93)
        Me.LBL_SA14.Name = "LBL_SA14"
        Me.LBL_SA14.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA14.TabIndex = 1123
        Me.LBL_SA14.Text = "LBL SA14"
        Me.LBL_SA14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA14
        '
        Me.COMBO_SA14.FormattingEnabled = True
        Me.COMBO_SA14.Location = New System.Drawing.Point(492, 90)
        Me.COMBO_SA14.Name = "COMBO_SA14"
        Me.COMBO_SA14.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA14.TabIndex = 1124
        Me.COMBO_SA14.Text = "14"
        '
        'LBL_SA15
        '
        Me.LBL_SA15.AutoSize = True
        Me.LBL_SA15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA15.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA15.Location = New System.Drawing.Point(640, 135)
        Me.LBL_SA15.Name = "LBL_SA15"
        Me.LBL_SA15.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA15.TabIndex = 1125
        Me.LBL_SA15.Text = "LBL SA15"
        Me.LBL_SA15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA15
        '
        Me.COMBO_SA15.FormattingEnabled = True
        Me.COMBO_SA15.Location = New System.Drawing.Point(492, 132)
        Me.COMBO_SA15.Name = "COMBO_SA15"
        Me.COMBO_SA15.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA15.TabIndex = 1126
        Me.COMBO_SA15.Text = "15"
        '
        'LBL_SA31
        '
        Me.LBL_SA31.AutoSize = True
        Me.LBL_SA31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA31.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA31.Location = New System.Drawing.Point(151, 306)
        Me.LBL_SA31.Name = "LBL_SA31"
        Me.LBL_SA31.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA31.TabIndex = 1137
        Me.LBL_SA31.Text = "LBL SA31"
        Me.LBL_SA31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA31
        '
        Me.COMBO_SA31.FormattingEnabled = True
        Me.COMBO_SA31.Location = New System.Drawing.Point(3, 302)
        Me.COMBO_SA31.Name = "COMBO_SA31"
        Me.COMBO_SA31.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA31.TabIndex = 1138
        Me.COMBO_SA31.Text = "31"
        '
        'LBL_SA30
        '
        Me.LBL_SA30.AutoSize = True
        Me.LBL_SA30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA30.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA30.Location = New System.Drawing.Point(151, 265)
        Me.LBL_SA30.Name = "LBL_SA30"
        Me.LBL_SA30.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA30.TabIndex = 1139
        Me.LBL_SA30.Text = "LBL SA30"
        Me.LBL_SA30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA30
        '
        Me.COMBO_SA30.FormattingEnabled = True
        Me.COMBO_SA30.Location = New System.Drawing.Point(3, 261)
        Me.COMBO_SA30.Name = "COMBO_SA30"
        Me.COMBO_SA30.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA30.TabIndex = 1140
        Me.COMBO_SA30.Text = "30"
        '
        'LBL_SA29
        '
        Me.LBL_SA29.AutoSize = True
        Me.LBL_SA29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA29.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA29.Location = New System.Drawing.Point(151, 224)
        Me.LBL_SA29.Name = "LBL_SA29"
        Me.LBL_SA29.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA29.TabIndex = 1141
        Me.LBL_SA29.Text = "LBL SA29"
        Me.LBL_SA29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA29
        '
        Me.COMBO_SA29.FormattingEnabled = True
        Me.COMBO_SA29.Location = New System.Drawing.Point(3, 220)
        Me.COMBO_SA29.Name = "COMBO_SA29"
        Me.COMBO_SA29.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA29.TabIndex = 1142
        Me.COMBO_SA29.Text = "29"
        '
        'LBL_SA28
        '
        Me.LBL_SA28.AutoSize = True
        Me.LBL_SA28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA28.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA28.Location = New System.Drawing.Point(151, 183)
        Me.LBL_SA28.Name = "LBL_SA28"
        Me.LBL_SA28.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA28.TabIndex = 1143
        Me.LBL_SA28.Text = "LBL SA28"
        Me.LBL_SA28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA28
        '
        Me.COMBO_SA28.FormattingEnabled = True
        Me.COMBO_SA28.Location = New System.Drawing.Point(3, 179)
        Me.COMBO_SA28.Name = "COMBO_SA28"
        Me.COMBO_SA28.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA28.TabIndex = 1144
        Me.COMBO_SA28.Text = "28"
        '
        'LBL_SA27
        '
        Me.LBL_SA27.AutoSize = True
        Me.LBL_SA27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA27.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA27.Location = New System.Drawing.Point(151, 142)
        Me.LBL_SA27.Name = "LBL_SA27"
        Me.LBL_SA27.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA27.TabIndex = 1145
        Me.LBL_SA27.Text = "LBL SA27"
        Me.LBL_SA27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA27
        '
        Me.COMBO_SA27.FormattingEnabled = True
        Me.COMBO_SA27.Location = New System.Drawing.Point(3, 138)
        Me.COMBO_SA27.Name = "COMBO_SA27"
        Me.COMBO_SA27.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA27.TabIndex = 1146
        Me.COMBO_SA27.Text = "27"
        '
        'LBL_SA26
        '
        Me.LBL_SA26.AutoSize = True
        Me.LBL_SA26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA26.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA26.Location = New System.Drawing.Point(151, 101)
        Me.LBL_SA26.Name = "LBL_SA26"
        Me.LBL_SA26.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA26.TabIndex = 1147
        Me.LBL_SA26.Text = "LBL SA26"
        Me.LBL_SA26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA26
        '
        Me.COMBO_SA26.FormattingEnabled = True
        Me.COMBO_SA26.Location = New System.Drawing.Point(3, 97)
        Me.COMBO_SA26.Name = "COMBO_SA26"
        Me.COMBO_SA26.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA26.TabIndex = 1148
        Me.COMBO_SA26.Text = "26"
        '
        'LBL_SA25
        '
        Me.LBL_SA25.AutoSize = True
        Me.LBL_SA25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA25.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA25.Location = New System.Drawing.Point(151, 60)
        Me.LBL_SA25.Name = "LBL_SA25"
        Me.LBL_SA25.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA25.TabIndex = 1149
        Me.LBL_SA25.Text = "LBL SA25"
        Me.LBL_SA25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA25
        '
        Me.COMBO_SA25.FormattingEnabled = True
        Me.COMBO_SA25.Location = New System.Drawing.Point(3, 56)
        Me.COMBO_SA25.Name = "COMBO_SA25"
        Me.COMBO_SA25.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA25.TabIndex = 1150
        Me.COMBO_SA25.Text = "25"
        '
        'LBL_SA24
        '
        Me.LBL_SA24.AutoSize = True
        Me.LBL_SA24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA24.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA24.Location = New System.Drawing.Point(151, 19)
        Me.LBL_SA24.Name = "LBL_SA24"
        Me.LBL_SA24.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA24.TabIndex = 1151
        Me.LBL_SA24.Text = "LBL SA24"
        Me.LBL_SA24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA24
        '
        Me.COMBO_SA24.FormattingEnabled = True
        Me.COMBO_SA24.Location = New System.Drawing.Point(3, 15)
        Me.COMBO_SA24.Name = "COMBO_SA24"
        Me.COMBO_SA24.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA24.TabIndex = 1152
        Me.COMBO_SA24.Text = "24"
        '
        'BTN_SA100
        '
        Me.BTN_SA100.BackColor = System.Drawing.Color.Red
        Me.BTN_SA100.ForeColor = System.Drawing.Color.White
        Me.BTN_SA100.Location = New System.Drawing.Point(68, 173)
        Me.BTN_SA100.Name = "BTN_SA100"
        Me.BTN_SA100.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA100.TabIndex = 1380
        Me.BTN_SA100.Text = "100"
        Me.BTN_SA100.UseVisualStyleBackColor = False
        '
        'BTN_SA98
        '
        Me.BTN_SA98.BackColor = System.Drawing.Color.Red
        Me.BTN_SA98.ForeColor = System.Drawing.Color.White
        Me.BTN_SA98.Location = New System.Drawing.Point(68, 91)
        Me.BTN_SA98.Name = "BTN_SA98"
        Me.BTN_SA98.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA98.TabIndex = 1378
        Me.BTN_SA98.Text = "98"
        Me.BTN_SA98.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(790, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 23)
        Me.Label1.TabIndex = 1287
        Me.Label1.Text = "Desabilitar Saída Analógica: 100"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA99
        '
        Me.BTN_SA99.BackColor = System.Drawing.Color.Red
        Me.BTN_SA99.ForeColor = System.Drawing.Color.White
        Me.BTN_SA99.Location = New System.Drawing.Point(68, 132)
        Me.BTN_SA99.Name = "BTN_SA99"
        Me.BTN_SA99.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA99.TabIndex = 1379
        Me.BTN_SA99.Text = "99"
        Me.BTN_SA99.UseVisualStyleBackColor = False
        '
        'BTN_SA97
        '
        Me.BTN_SA97.BackColor = System.Drawing.Color.Lime
        Me.BTN_SA97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SA97.ForeColor = System.Drawing.Color.Black
        Me.BTN_SA97.Location = New System.Drawing.Point(68, 50)
        Me.BTN_SA97.Name = "BTN_SA97"
        Me.BTN_SA97.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA97.TabIndex = 1377
        Me.BTN_SA97.Text = "97"
        Me.BTN_SA97.UseVisualStyleBackColor = False
        '
        'BTN_SA96
        '
        Me.BTN_SA96.BackColor = System.Drawing.Color.Red
        Me.BTN_SA96.ForeColor = System.Drawing.Color.White
        Me.BTN_SA96.Location = New System.Drawing.Point(68, 9)
        Me.BTN_SA96.Name = "BTN_SA96"
        Me.BTN_SA96.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA96.TabIndex = 1376
        Me.BTN_SA96.Text = "96"
        Me.BTN_SA96.UseVisualStyleBackColor = False
        '
        'LBL_SA96
        '
        Me.LBL_SA96.AutoSize = True
        Me.LBL_SA96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA96.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA96.Location = New System.Drawing.Point(151, 15)
        Me.LBL_SA96.Name = "LBL_SA96"
        Me.LBL_SA96.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA96.TabIndex = 1289
        Me.LBL_SA96.Tag = ""
        Me.LBL_SA96.Text = "LBL SA96"
        Me.LBL_SA96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA96
        '
        Me.COMBO_SA96.FormattingEnabled = True
        Me.COMBO_SA96.Location = New System.Drawing.Point(3, 12)
        Me.COMBO_SA96.Name = "COMBO_SA96"
        Me.COMBO_SA96.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA96.TabIndex = 1290
        Me.COMBO_SA96.Text = "96"
        '
        'COMBO_SA97
        '
        Me.COMBO_SA97.FormattingEnabled = True
        Me.COMBO_SA97.Location = New System.Drawing.Point(3, 53)
        Me.COMBO_SA97.Name = "COMBO_SA97"
        Me.COMBO_SA97.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA97.TabIndex = 1194
        Me.COMBO_SA97.Text = "97"
        '
        'LBL_SA97
        '
        Me.LBL_SA97.AutoSize = True
        Me.LBL_SA97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA97.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA97.Location = New System.Drawing.Point(151, 56)
        Me.LBL_SA97.Name = "LBL_SA97"
        Me.LBL_SA97.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA97.TabIndex = 1193
        Me.LBL_SA97.Tag = ""
        Me.LBL_SA97.Text = "LBL SA97"
        Me.LBL_SA97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SA98
        '
        Me.LBL_SA98.AutoSize = True
        Me.LBL_SA98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA98.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA98.Location = New System.Drawing.Point(151, 97)
        Me.LBL_SA98.Name = "LBL_SA98"
        Me.LBL_SA98.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA98.TabIndex = 1195
        Me.LBL_SA98.Tag = ""
        Me.LBL_SA98.Text = "LBL SA98"
        Me.LBL_SA98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA98
        '
        Me.COMBO_SA98.FormattingEnabled = True
        Me.COMBO_SA98.Location = New System.Drawing.Point(3, 94)
        Me.COMBO_SA98.Name = "COMBO_SA98"
        Me.COMBO_SA98.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA98.TabIndex = 1196
        Me.COMBO_SA98.Text = "98"
        '
        'LBL_SA99
        '
        Me.LBL_SA99.AutoSize = True
        Me.LBL_SA99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA99.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA99.Location = New System.Drawing.Point(151, 138)
        Me.LBL_SA99.Name = "LBL_SA99"
        Me.LBL_SA99.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA99.TabIndex = 1197
        Me.LBL_SA99.Tag = ""
        Me.LBL_SA99.Text = "LBL SA99"
        Me.LBL_SA99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA99
        '
        Me.COMBO_SA99.FormattingEnabled = True
        Me.COMBO_SA99.Location = New System.Drawing.Point(3, 135)
        Me.COMBO_SA99.Name = "COMBO_SA99"
        Me.COMBO_SA99.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA99.TabIndex = 1198
        Me.COMBO_SA99.Text = "99"
        '
        'LBL_SA100
        '
        Me.LBL_SA100.AutoSize = True
        Me.LBL_SA100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA100.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA100.Location = New System.Drawing.Point(151, 179)
        Me.LBL_SA100.Name = "LBL_SA100"
        Me.LBL_SA100.Size = New System.Drawing.Size(73, 16)
        Me.LBL_SA100.TabIndex = 1199
        Me.LBL_SA100.Tag = ""
        Me.LBL_SA100.Text = "LBL SA100"
        Me.LBL_SA100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA100
        '
        Me.COMBO_SA100.FormattingEnabled = True
        Me.COMBO_SA100.Location = New System.Drawing.Point(3, 176)
        Me.COMBO_SA100.Name = "COMBO_SA100"
        Me.COMBO_SA100.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA100.TabIndex = 1200
        Me.COMBO_SA100.Text = "100"
        '
        'SA3
        '
        Me.SA3.BackColor = System.Drawing.Color.Silver
        Me.SA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA3.Controls.Add(Me.BTN_SA95)
        Me.SA3.Controls.Add(Me.BTN_SA94)
        Me.SA3.Controls.Add(Me.BTN_SA93)
        Me.SA3.Controls.Add(Me.BTN_SA92)
        Me.SA3.Controls.Add(Me.BTN_SA91)
        Me.SA3.Controls.Add(Me.BTN_SA90)
        Me.SA3.Controls.Add(Me.BTN_SA89)
        Me.SA3.Controls.Add(Me.BTN_SA88)
        Me.SA3.Controls.Add(Me.BTN_SA87)
        Me.SA3.Controls.Add(Me.LBL_SA95)
        Me.SA3.Controls.Add(Me.COMBO_SA95)
        Me.SA3.Controls.Add(Me.BTN_SA86)
        Me.SA3.Controls.Add(Me.LBL_SA94)
        Me.SA3.Controls.Add(Me.COMBO_SA94)
        Me.SA3.Controls.Add(Me.BTN_SA85)
        Me.SA3.Controls.Add(Me.LBL_SA93)
        Me.SA3.Controls.Add(Me.COMBO_SA93)
        Me.SA3.Controls.Add(Me.BTN_SA84)
        Me.SA3.Controls.Add(Me.LBL_SA92)
        Me.SA3.Controls.Add(Me.COMBO_SA92)
        Me.SA3.Controls.Add(Me.LBL_SA91)
        Me.SA3.Controls.Add(Me.COMBO_SA91)
        Me.SA3.Controls.Add(Me.LBL_SA90)
        Me.SA3.Controls.Add(Me.COMBO_SA84)
        Me.SA3.Controls.Add(Me.COMBO_SA90)
        Me.SA3.Controls.Add(Me.LBL_SA89)
        Me.SA3.Controls.Add(Me.LBL_SA84)
        Me.SA3.Controls.Add(Me.COMBO_SA89)
        Me.SA3.Controls.Add(Me.LBL_SA88)
        Me.SA3.Controls.Add(Me.COMBO_SA88)
        Me.SA3.Controls.Add(Me.LBL_SA87)
        Me.SA3.Controls.Add(Me.COMBO_SA87)
        Me.SA3.Controls.Add(Me.COMBO_SA85)
        Me.SA3.Controls.Add(Me.LBL_SA86)
        Me.SA3.Controls.Add(Me.LBL_SA85)
        Me.SA3.Controls.Add(Me.COMBO_SA86)
        Me.SA3.Controls.Add(Me.COMBO_SA80)
        Me.SA3.Controls.Add(Me.COMBO_SA82)
        Me.SA3.Controls.Add(Me.LBL_SA82)
        Me.SA3.Controls.Add(Me.COMBO_SA83)
        Me.SA3.Controls.Add(Me.BTN_SA83)
        Me.SA3.Controls.Add(Me.LBL_SA83)
        Me.SA3.Controls.Add(Me.BTN_SA82)
        Me.SA3.Controls.Add(Me.BTN_SA81)
        Me.SA3.Controls.Add(Me.BTN_SA80)
        Me.SA3.Controls.Add(Me.LBL_SA80)
        Me.SA3.Controls.Add(Me.COMBO_SA81)
        Me.SA3.Controls.Add(Me.LBL_SA81)
        Me.SA3.Controls.Add(Me.BTN_SA79)
        Me.SA3.Controls.Add(Me.BTN_SA78)
        Me.SA3.Controls.Add(Me.BTN_SA77)
        Me.SA3.Controls.Add(Me.BTN_SA76)
        Me.SA3.Controls.Add(Me.BTN_SA75)
        Me.SA3.Controls.Add(Me.BTN_SA74)
        Me.SA3.Controls.Add(Me.BTN_SA73)
        Me.SA3.Controls.Add(Me.BTN_SA72)
        Me.SA3.Controls.Add(Me.LBL_SA79)
        Me.SA3.Controls.Add(Me.COMBO_SA79)
        Me.SA3.Controls.Add(Me.LBL_SA78)
        Me.SA3.Controls.Add(Me.COMBO_SA78)
        Me.SA3.Controls.Add(Me.LBL_SA77)
        Me.SA3.Controls.Add(Me.COMBO_SA77)
        Me.SA3.Controls.Add(Me.LBL_SA76)
        Me.SA3.Controls.Add(Me.COMBO_SA76)
        Me.SA3.Controls.Add(Me.LBL_SA75)
        Me.SA3.Controls.Add(Me.COMBO_SA75)
        Me.SA3.Controls.Add(Me.LBL_SA74)
        Me.SA3.Controls.Add(Me.COMBO_SA74)
        Me.SA3.Controls.Add(Me.LBL_SA73)
        Me.SA3.Controls.Add(Me.COMBO_SA73)
        Me.SA3.Controls.Add(Me.LBL_SA72)
        Me.SA3.Controls.Add(Me.COMBO_SA72)
        Me.SA3.Location = New System.Drawing.Point(4, 25)
        Me.SA3.Name = "SA3"
        Me.SA3.Padding = New System.Windows.Forms.Padding(3)
        Me.SA3.Size = New System.Drawing.Size(986, 512)
        Me.SA3.TabIndex = 1
        Me.SA3.Text = "SA3"
        '
        'BTN_SA95
        '
        Me.BTN_SA95.BackColor = System.Drawing.Color.Red
        Me.BTN_SA95.ForeColor = System.Drawing.Color.White
        Me.BTN_SA95.Location = New System.Drawing.Point(570, 461)
        Me.BTN_SA95.Name = "BTN_SA95"
        Me.BTN_SA95.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA95.TabIndex = 1411
        Me.BTN_SA95.Text = "95"
        Me.BTN_SA95.UseVisualStyleBackColor = False
        '
        'BTN_SA94
        '
        Me.BTN_SA94.BackColor = System.Drawing.Color.Red
        Me.BTN_SA94.ForeColor = System.Drawing.Color.White
        Me.BTN_SA94.Location = New System.Drawing.Point(570, 420)
        Me.BTN_SA94.Name = "BTN_SA94"
        Me.BTN_SA94.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA94.TabIndex = 1410
        Me.BTN_SA94.Text = "94"
        Me.BTN_SA94.UseVisualStyleBackColor = False
        '
        'BTN_SA93
        '
        Me.BTN_SA93.BackColor = System.Drawing.Color.Red
        Me.BTN_SA93.ForeColor = System.Drawing.Color.White
        Me.BTN_SA93.Location = New System.Drawing.Point(570, 379)
        Me.BTN_SA93.Name = "BTN_SA93"
        Me.BTN_SA93.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA93.TabIndex = 1409
        Me.BTN_SA93.Text = "93"
        Me.BTN_SA93.UseVisualStyleBackColor = False
        '
        'BTN_SA92
        '
        Me.BTN_SA92.BackColor = System.Drawing.Color.Red
        Me.BTN_SA92.ForeColor = System.Drawing.Color.White
        Me.BTN_SA92.Location = New System.Drawing.Point(570, 338)
        Me.BTN_SA92.Name = "BTN_SA92"
        Me.BTN_SA92.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA92.TabIndex = 1408
        Me.BTN_SA92.Text = "92"
        Me.BTN_SA92.UseVisualStyleBackColor = False
        '
        'BTN_SA91
        '
        Me.BTN_SA91.BackColor = System.Drawing.Color.Red
        Me.BTN_SA91.ForeColor = System.Drawing.Color.White
        Me.BTN_SA91.Location = New System.Drawing.Point(570, 297)
        Me.BTN_SA91.Name = "BTN_SA91"
        Me.BTN_SA91.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA91.TabIndex = 1407
        Me.BTN_SA91.Text = "91"
        Me.BTN_SA91.UseVisualStyleBackColor = False
        '
        'BTN_SA90
        '
        Me.BTN_SA90.BackColor = System.Drawing.Color.Red
        Me.BTN_SA90.ForeColor = System.Drawing.Color.White
        Me.BTN_SA90.Location = New System.Drawing.Point(570, 256)
        Me.BTN_SA90.Name = "BTN_SA90"
        Me.BTN_SA90.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA90.TabIndex = 1406
        Me.BTN_SA90.Text = "90"
        Me.BTN_SA90.UseVisualStyleBackColor = False
        '
        'BTN_SA89
        '
        Me.BTN_SA89.BackColor = System.Drawing.Color.Red
        Me.BTN_SA89.ForeColor = System.Drawing.Color.White
        Me.BTN_SA89.Location = New System.Drawing.Point(570, 215)
        Me.BTN_SA89.Name = "BTN_SA89"
        Me.BTN_SA89.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA89.TabIndex = 1405
        Me.BTN_SA89.Text = "89"
        Me.BTN_SA89.UseVisualStyleBackColor = False
        '
        'BTN_SA88
        '
        Me.BTN_SA88.BackColor = System.Drawing.Color.Red
        Me.BTN_SA88.ForeColor = System.Drawing.Color.White
        Me.BTN_SA88.Location = New System.Drawing.Point(570, 174)
        Me.BTN_SA88.Name = "BTN_SA88"
        Me.BTN_SA88.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA88.TabIndex = 1404
        Me.BTN_SA88.Text = "88"
        Me.BTN_SA88.UseVisualStyleBackColor = False
        '
        'BTN_SA87
        '
        Me.BTN_SA87.BackColor = System.Drawing.Color.Red
        Me.BTN_SA87.ForeColor = System.Drawing.Color.White
        Me.BTN_SA87.Location = New System.Drawing.Point(570, 133)
        Me.BTN_SA87.Name = "BTN_SA87"
        Me.BTN_SA87.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA87.TabIndex = 1403
        Me.BTN_SA87.Text = "87"
        Me.BTN_SA87.UseVisualStyleBackColor = False
        '
        'LBL_SA95
        '
        Me.LBL_SA95.AutoSize = True
        Me.LBL_SA95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA95.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA95.Location = New System.Drawing.Point(653, 467)
        Me.LBL_SA95.Name = "LBL_SA95"
        Me.LBL_SA95.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA95.TabIndex = 1378
        Me.LBL_SA95.Text = "LBL SA95"
        Me.LBL_SA95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA95
        '
        Me.COMBO_SA95.FormattingEnabled = True
        Me.COMBO_SA95.Location = New System.Drawing.Point(505, 464)
        Me.COMBO_SA95.Name = "COMBO_SA95"
        Me.COMBO_SA95.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA95.TabIndex = 1379
        Me.COMBO_SA95.Text = "95"
        '
        'BTN_SA86
        '
        Me.BTN_SA86.BackColor = System.Drawing.Color.Red
        Me.BTN_SA86.ForeColor = System.Drawing.Color.White
        Me.BTN_SA86.Location = New System.Drawing.Point(570, 92)
        Me.BTN_SA86.Name = "BTN_SA86"
        Me.BTN_SA86.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA86.TabIndex = 1402
        Me.BTN_SA86.Text = "86"
        Me.BTN_SA86.UseVisualStyleBackColor = False
        '
        'LBL_SA94
        '
        Me.LBL_SA94.AutoSize = True
        Me.LBL_SA94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA94.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA94.Location = New System.Drawing.Point(653, 426)
        Me.LBL_SA94.Name = "LBL_SA94"
        Me.LBL_SA94.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA94.TabIndex = 1380
        Me.LBL_SA94.Text = "LBL SA94"
        Me.LBL_SA94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA94
        '
        Me.COMBO_SA94.FormattingEnabled = True
        Me.COMBO_SA94.Location = New System.Drawing.Point(505, 423)
        Me.COMBO_SA94.Name = "COMBO_SA94"
        Me.COMBO_SA94.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA94.TabIndex = 1381
        Me.COMBO_SA94.Text = "94"
        '
        'BTN_SA85
        '
        Me.BTN_SA85.BackColor = System.Drawing.Color.Red
        Me.BTN_SA85.ForeColor = System.Drawing.Color.White
        Me.BTN_SA85.Location = New System.Drawing.Point(570, 51)
        Me.BTN_SA85.Name = "BTN_SA85"
        Me.BTN_SA85.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA85.TabIndex = 1401
        Me.BTN_SA85.Text = "85"
        Me.BTN_SA85.UseVisualStyleBackColor = False
        '
        'LBL_SA93
        '
        Me.LBL_SA93.AutoSize = True
        Me.LBL_SA93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA93.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA93.Location = New System.Drawing.Point(653, 385)
        Me.LBL_SA93.Name = "LBL_SA93"
        Me.LBL_SA93.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA93.TabIndex = 1382
        Me.LBL_SA93.Text = "LBL SA93"
        Me.LBL_SA93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA93
        '
        Me.COMBO_SA93.FormattingEnabled = True
        Me.COMBO_SA93.Location = New System.Drawing.Point(505, 382)
        Me.COMBO_SA93.Name = "COMBO_SA93"
        Me.COMBO_SA93.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA93.TabIndex = 1383
        Me.COMBO_SA93.Text = "93"
        '
        'BTN_SA84
        '
        Me.BTN_SA84.BackColor = System.Drawing.Color.Red
        Me.BTN_SA84.ForeColor = System.Drawing.Color.White
        Me.BTN_SA84.Location = New System.Drawing.Point(570, 10)
        Me.BTN_SA84.Name = "BTN_SA84"
        Me.BTN_SA84.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA84.TabIndex = 1400
        Me.BTN_SA84.Text = "84"
        Me.BTN_SA84.UseVisualStyleBackColor = False
        '
        'LBL_SA92
        '
        Me.LBL_SA92.AutoSize = True
        Me.LBL_SA92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA92.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA92.Location = New System.Drawing.Point(653, 344)
        Me.LBL_SA92.Name = "LBL_SA92"
        Me.LBL_SA92.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA92.TabIndex = 1384
        Me.LBL_SA92.Text = "LBL SA92"
        Me.LBL_SA92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA92
        '
        Me.COMBO_SA92.FormattingEnabled = True
        Me.COMBO_SA92.Location = New System.Drawing.Point(505, 341)
        Me.COMBO_SA92.Name = "COMBO_SA92"
        Me.COMBO_SA92.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA92.TabIndex = 1385
        Me.COMBO_SA92.Text = "92"
        '
        'LBL_SA91
        '
        Me.LBL_SA91.AutoSize = True
        Me.LBL_SA91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA91.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA91.Location = New System.Drawing.Point(653, 303)
        Me.LBL_SA91.Name = "LBL_SA91"
        Me.LBL_SA91.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA91.TabIndex = 1386
        Me.LBL_SA91.Text = "LBL SA91"
        Me.LBL_SA91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA91
        '
        Me.COMBO_SA91.FormattingEnabled = True
        Me.COMBO_SA91.Location = New System.Drawing.Point(505, 300)
        Me.COMBO_SA91.Name = "COMBO_SA91"
        Me.COMBO_SA91.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA91.TabIndex = 1387
        Me.COMBO_SA91.Text = "91"
        '
        'LBL_SA90
        '
        Me.LBL_SA90.AutoSize = True
        Me.LBL_SA90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA90.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA90.Location = New System.Drawing.Point(653, 262)
        Me.LBL_SA90.Name = "LBL_SA90"
        Me.LBL_SA90.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA90.TabIndex = 1388
        Me.LBL_SA90.Text = "LBL SA90"
        Me.LBL_SA90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA84
        '
        Me.COMBO_SA84.FormattingEnabled = True
        Me.COMBO_SA84.Location = New System.Drawing.Point(505, 13)
        Me.COMBO_SA84.Name = "COMBO_SA84"
        Me.COMBO_SA84.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA84.TabIndex = 1377
        Me.COMBO_SA84.Text = "84"
        '
        'COMBO_SA90
        '
        Me.COMBO_SA90.FormattingEnabled = True
        Me.COMBO_SA90.Location = New System.Drawing.Point(505, 259)
        Me.COMBO_SA90.Name = "COMBO_SA90"
        Me.COMBO_SA90.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA90.TabIndex = 1389
        Me.COMBO_SA90.Text = "90"
        '
        'LBL_SA89
        '
        Me.LBL_SA89.AutoSize = True
        Me.LBL_SA89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA89.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA89.Location = New System.Drawing.Point(653, 221)
        Me.LBL_SA89.Name = "LBL_SA89"
        Me.LBL_SA89.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA89.TabIndex = 1390
        Me.LBL_SA89.Text = "LBL SA89"
        Me.LBL_SA89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SA84
        '
        Me.LBL_SA84.AutoSize = True
        Me.LBL_SA84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA84.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA84.Location = New System.Drawing.Point(653, 16)
        Me.LBL_SA84.Name = "LBL_SA84"
        Me.LBL_SA84.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA84.TabIndex = 1376
        Me.LBL_SA84.Text = "LBL SA84"
        Me.LBL_SA84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA89
        '
        Me.COMBO_SA89.FormattingEnabled = True
        Me.COMBO_SA89.Location = New System.Drawing.Point(505, 218)
        Me.COMBO_SA89.Name = "COMBO_SA89"
        Me.COMBO_SA89.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA89.TabIndex = 1391
        Me.COMBO_SA89.Text = "89"
        '
        'LBL_SA88
        '
        Me.LBL_SA88.AutoSize = True
        Me.LBL_SA88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA88.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA88.Location = New System.Drawing.Point(653, 180)
        Me.LBL_SA88.Name = "LBL_SA88"
        Me.LBL_SA88.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA88.TabIndex = 1392
        Me.LBL_SA88.Text = "LBL SA88"
        Me.LBL_SA88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA88
        '
        Me.COMBO_SA88.FormattingEnabled = True
        Me.COMBO_SA88.Location = New System.Drawing.Point(505, 177)
        Me.COMBO_SA88.Name = "COMBO_SA88"
        Me.COMBO_SA88.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA88.TabIndex = 1393
        Me.COMBO_SA88.Text = "88"
        '
        'LBL_SA87
        '
        Me.LBL_SA87.AutoSize = True
        Me.LBL_SA87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA87.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA87.Location = New System.Drawing.Point(653, 139)
        Me.LBL_SA87.Name = "LBL_SA87"
        Me.LBL_SA87.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA87.TabIndex = 1394
        Me.LBL_SA87.Text = "LBL SA87"
        Me.LBL_SA87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA87
        '
        Me.COMBO_SA87.FormattingEnabled = True
        Me.COMBO_SA87.Location = New System.Drawing.Point(505, 136)
        Me.COMBO_SA87.Name = "COMBO_SA87"
        Me.COMBO_SA87.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA87.TabIndex = 1395
        Me.COMBO_SA87.Text = "87"
        '
        'COMBO_SA85
        '
        Me.COMBO_SA85.FormattingEnabled = True
        Me.COMBO_SA85.Location = New System.Drawing.Point(505, 54)
        Me.COMBO_SA85.Name = "COMBO_SA85"
        Me.COMBO_SA85.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA85.TabIndex = 1399
        Me.COMBO_SA85.Text = "85"
        '
        'LBL_SA86
        '
        Me.LBL_SA86.AutoSize = True
        Me.LBL_SA86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA86.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA86.Location = New System.Drawing.Point(653, 98)
        Me.LBL_SA86.Name = "LBL_SA86"
        Me.LBL_SA86.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA86.TabIndex = 1396
        Me.LBL_SA86.Text = "LBL SA86"
        Me.LBL_SA86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SA85
        '
        Me.LBL_SA85.AutoSize = True
        Me.LBL_SA85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA85.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA85.Location = New System.Drawing.Point(653, 57)
        Me.LBL_SA85.Name = "LBL_SA85"
        Me.LBL_SA85.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA85.TabIndex = 1398
        Me.LBL_SA85.Text = "LBL SA85"
        Me.LBL_SA85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA86
        '
        Me.COMBO_SA86.FormattingEnabled = True
        Me.COMBO_SA86.Location = New System.Drawing.Point(505, 95)
        Me.COMBO_SA86.Name = "COMBO_SA86"
        Me.COMBO_SA86.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA86.TabIndex = 1397
        Me.COMBO_SA86.Text = "86"
        '
        'COMBO_SA80
        '
        Me.COMBO_SA80.FormattingEnabled = True
        Me.COMBO_SA80.Location = New System.Drawing.Point(2, 341)
        Me.COMBO_SA80.Name = "COMBO_SA80"
        Me.COMBO_SA80.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA80.TabIndex = 1367
        Me.COMBO_SA80.Text = "80"
        '
        'COMBO_SA82
        '
        Me.COMBO_SA82.FormattingEnabled = True
        Me.COMBO_SA82.Location = New System.Drawing.Point(2, 423)
        Me.COMBO_SA82.Name = "COMBO_SA82"
        Me.COMBO_SA82.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA82.TabIndex = 1371
        Me.COMBO_SA82.Text = "82"
        '
        'LBL_SA82
        '
        Me.LBL_SA82.AutoSize = True
        Me.LBL_SA82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA82.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA82.Location = New System.Drawing.Point(150, 427)
        Me.LBL_SA82.Name = "LBL_SA82"
        Me.LBL_SA82.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA82.TabIndex = 1370
        Me.LBL_SA82.Text = "LBL SA82"
        Me.LBL_SA82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA83
        '
        Me.COMBO_SA83.FormattingEnabled = True
        Me.COMBO_SA83.Location = New System.Drawing.Point(2, 464)
        Me.COMBO_SA83.Name = "COMBO_SA83"
        Me.COMBO_SA83.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA83.TabIndex = 1369
        Me.COMBO_SA83.Text = "83"
        '
        'BTN_SA83
        '
        Me.BTN_SA83.BackColor = System.Drawing.Color.Red
        Me.BTN_SA83.ForeColor = System.Drawing.Color.White
        Me.BTN_SA83.Location = New System.Drawing.Point(67, 461)
        Me.BTN_SA83.Name = "BTN_SA83"
        Me.BTN_SA83.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA83.TabIndex = 1375
        Me.BTN_SA83.Text = "83"
        Me.BTN_SA83.UseVisualStyleBackColor = False
        '
        'LBL_SA83
        '
        Me.LBL_SA83.AutoSize = True
        Me.LBL_SA83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA83.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA83.Location = New System.Drawing.Point(150, 468)
        Me.LBL_SA83.Name = "LBL_SA83"
        Me.LBL_SA83.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA83.TabIndex = 1368
        Me.LBL_SA83.Text = "LBL SA83"
        Me.LBL_SA83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA82
        '
        Me.BTN_SA82.BackColor = System.Drawing.Color.Red
        Me.BTN_SA82.ForeColor = System.Drawing.Color.White
        Me.BTN_SA82.Location = New System.Drawing.Point(67, 420)
        Me.BTN_SA82.Name = "BTN_SA82"
        Me.BTN_SA82.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA82.TabIndex = 1374
        Me.BTN_SA82.Text = "82"
        Me.BTN_SA82.UseVisualStyleBackColor = False
        '
        'BTN_SA81
        '
        Me.BTN_SA81.BackColor = System.Drawing.Color.Lime
        Me.BTN_SA81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SA81.ForeColor = System.Drawing.Color.Black
        Me.BTN_SA81.Location = New System.Drawing.Point(67, 379)
        Me.BTN_SA81.Name = "BTN_SA81"
        Me.BTN_SA81.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA81.TabIndex = 1373
        Me.BTN_SA81.Text = "81"
        Me.BTN_SA81.UseVisualStyleBackColor = False
        '
        'BTN_SA80
        '
        Me.BTN_SA80.BackColor = System.Drawing.Color.Red
        Me.BTN_SA80.ForeColor = System.Drawing.Color.White
        Me.BTN_SA80.Location = New System.Drawing.Point(67, 338)
        Me.BTN_SA80.Name = "BTN_SA80"
        Me.BTN_SA80.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA80.TabIndex = 1372
        Me.BTN_SA80.Text = "80"
        Me.BTN_SA80.UseVisualStyleBackColor = False
        '
        'LBL_SA80
        '
        Me.LBL_SA80.AutoSize = True
        Me.LBL_SA80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA80.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA80.Location = New System.Drawing.Point(150, 345)
        Me.LBL_SA80.Name = "LBL_SA80"
        Me.LBL_SA80.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA80.TabIndex = 1366
        Me.LBL_SA80.Text = "LBL SA80"
        Me.LBL_SA80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA81
        '
        Me.COMBO_SA81.FormattingEnabled = True
        Me.COMBO_SA81.Location = New System.Drawing.Point(2, 382)
        Me.COMBO_SA81.Name = "COMBO_SA81"
        Me.COMBO_SA81.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA81.TabIndex = 1365
        Me.COMBO_SA81.Text = "81"
        '
        'LBL_SA81
        '
        Me.LBL_SA81.AutoSize = True
        Me.LBL_SA81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA81.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA81.Location = New System.Drawing.Point(150, 386)
        Me.LBL_SA81.Name = "LBL_SA81"
        Me.LBL_SA81.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA81.TabIndex = 1364
        Me.LBL_SA81.Text = "LBL SA81"
        Me.LBL_SA81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA79
        '
        Me.BTN_SA79.BackColor = System.Drawing.Color.Red
        Me.BTN_SA79.ForeColor = System.Drawing.Color.White
        Me.BTN_SA79.Location = New System.Drawing.Point(67, 297)
        Me.BTN_SA79.Name = "BTN_SA79"
        Me.BTN_SA79.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA79.TabIndex = 1359
        Me.BTN_SA79.Text = "79"
        Me.BTN_SA79.UseVisualStyleBackColor = False
        '
        'BTN_SA78
        '
        Me.BTN_SA78.BackColor = System.Drawing.Color.Red
        Me.BTN_SA78.ForeColor = System.Drawing.Color.White
        Me.BTN_SA78.Location = New System.Drawing.Point(67, 256)
        Me.BTN_SA78.Name = "BTN_SA78"
        Me.BTN_SA78.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA78.TabIndex = 1358
        Me.BTN_SA78.Text = "78"
        Me.BTN_SA78.UseVisualStyleBackColor = False
        '
        'BTN_SA77
        '
        Me.BTN_SA77.BackColor = System.Drawing.Color.Red
        Me.BTN_SA77.ForeColor = System.Drawing.Color.White
        Me.BTN_SA77.Location = New System.Drawing.Point(67, 215)
        Me.BTN_SA77.Name = "BTN_SA77"
        Me.BTN_SA77.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA77.TabIndex = 1357
        Me.BTN_SA77.Text = "77"
        Me.BTN_SA77.UseVisualStyleBackColor = False
        '
        'BTN_SA76
        '
        Me.BTN_SA76.BackColor = System.Drawing.Color.Red
        Me.BTN_SA76.ForeColor = System.Drawing.Color.White
        Me.BTN_SA76.Location = New System.Drawing.Point(67, 174)
        Me.BTN_SA76.Name = "BTN_SA76"
        Me.BTN_SA76.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA76.TabIndex = 1356
        Me.BTN_SA76.Text = "76"
        Me.BTN_SA76.UseVisualStyleBackColor = False
        '
        'BTN_SA75
        '
        Me.BTN_SA75.BackColor = System.Drawing.Color.Red
        Me.BTN_SA75.ForeColor = System.Drawing.Color.White
        Me.BTN_SA75.Location = New System.Drawing.Point(67, 133)
        Me.BTN_SA75.Name = "BTN_SA75"
        Me.BTN_SA75.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA75.TabIndex = 1355
        Me.BTN_SA75.Text = "75"
        Me.BTN_SA75.UseVisualStyleBackColor = False
        '
        'BTN_SA74
        '
        Me.BTN_SA74.BackColor = System.Drawing.Color.Red
        Me.BTN_SA74.ForeColor = System.Drawing.Color.White
        Me.BTN_SA74.Location = New System.Drawing.Point(67, 92)
        Me.BTN_SA74.Name = "BTN_SA74"
        Me.BTN_SA74.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA74.TabIndex = 1354
        Me.BTN_SA74.Text = "74"
        Me.BTN_SA74.UseVisualStyleBackColor = False
        '
        'BTN_SA73
        '
        Me.BTN_SA73.BackColor = System.Drawing.Color.Red
        Me.BTN_SA73.ForeColor = System.Drawing.Color.White
        Me.BTN_SA73.Location = New System.Drawing.Point(67, 51)
        Me.BTN_SA73.Name = "BTN_SA73"
        Me.BTN_SA73.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA73.TabIndex = 1353
        Me.BTN_SA73.Text = "73"
        Me.BTN_SA73.UseVisualStyleBackColor = False
        '
        'BTN_SA72
        '
        Me.BTN_SA72.BackColor = System.Drawing.Color.Red
        Me.BTN_SA72.ForeColor = System.Drawing.Color.White
        Me.BTN_SA72.Location = New System.Drawing.Point(67, 10)
        Me.BTN_SA72.Name = "BTN_SA72"
        Me.BTN_SA72.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA72.TabIndex = 1352
        Me.BTN_SA72.Text = "72"
        Me.BTN_SA72.UseVisualStyleBackColor = False
        '
        'LBL_SA79
        '
        Me.LBL_SA79.AutoSize = True
        Me.LBL_SA79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA79.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA79.Location = New System.Drawing.Point(150, 304)
        Me.LBL_SA79.Name = "LBL_SA79"
        Me.LBL_SA79.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA79.TabIndex = 1233
        Me.LBL_SA79.Text = "LBL SA79"
        Me.LBL_SA79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA79
        '
        Me.COMBO_SA79.FormattingEnabled = True
        Me.COMBO_SA79.Location = New System.Drawing.Point(2, 300)
        Me.COMBO_SA79.Name = "COMBO_SA79"
        Me.COMBO_SA79.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA79.TabIndex = 1234
        Me.COMBO_SA79.Text = "79"
        '
        'LBL_SA78
        '
        Me.LBL_SA78.AutoSize = True
        Me.LBL_SA78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA78.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA78.Location = New System.Drawing.Point(150, 263)
        Me.LBL_SA78.Name = "LBL_SA78"
        Me.LBL_SA78.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA78.TabIndex = 1235
        Me.LBL_SA78.Text = "LBL SA78"
        Me.LBL_SA78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA78
        '
        Me.COMBO_SA78.FormattingEnabled = True
        Me.COMBO_SA78.Location = New System.Drawing.Point(2, 259)
        Me.COMBO_SA78.Name = "COMBO_SA78"
        Me.COMBO_SA78.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA78.TabIndex = 1236
        Me.COMBO_SA78.Text = "78"
        '
        'LBL_SA77
        '
        Me.LBL_SA77.AutoSize = True
        Me.LBL_SA77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA77.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA77.Location = New System.Drawing.Point(150, 222)
        Me.LBL_SA77.Name = "LBL_SA77"
        Me.LBL_SA77.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA77.TabIndex = 1237
        Me.LBL_SA77.Text = "LBL SA77"
        Me.LBL_SA77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA77
        '
        Me.COMBO_SA77.FormattingEnabled = True
        Me.COMBO_SA77.Location = New System.Drawing.Point(2, 218)
        Me.COMBO_SA77.Name = "COMBO_SA77"
        Me.COMBO_SA77.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA77.TabIndex = 1238
        Me.COMBO_SA77.Text = "77"
        '
        'LBL_SA76
        '
        Me.LBL_SA76.AutoSize = True
        Me.LBL_SA76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA76.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA76.Location = New System.Drawing.Point(150, 181)
        Me.LBL_SA76.Name = "LBL_SA76"
        Me.LBL_SA76.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA76.TabIndex = 1239
        Me.LBL_SA76.Text = "LBL SA76"
        Me.LBL_SA76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA76
        '
        Me.COMBO_SA76.FormattingEnabled = True
        Me.COMBO_SA76.Location = New System.Drawing.Point(2, 177)
        Me.COMBO_SA76.Name = "COMBO_SA76"
        Me.COMBO_SA76.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA76.TabIndex = 1240
        Me.COMBO_SA76.Text = "76"
        '
        'LBL_SA75
        '
        Me.LBL_SA75.AutoSize = True
        Me.LBL_SA75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA75.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA75.Location = New System.Drawing.Point(150, 140)
        Me.LBL_SA75.Name = "LBL_SA75"
        Me.LBL_SA75.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA75.TabIndex = 1241
        Me.LBL_SA75.Text = "LBL SA75"
        Me.LBL_SA75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA75
        '
        Me.COMBO_SA75.FormattingEnabled = True
        Me.COMBO_SA75.Location = New System.Drawing.Point(2, 136)
        Me.COMBO_SA75.Name = "COMBO_SA75"
        Me.COMBO_SA75.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA75.TabIndex = 1242
        Me.COMBO_SA75.Text = "75"
        '
        'LBL_SA74
        '
        Me.LBL_SA74.AutoSize = True
        Me.LBL_SA74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA74.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA74.Location = New System.Drawing.Point(150, 99)
        Me.LBL_SA74.Name = "LBL_SA74"
        Me.LBL_SA74.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA74.TabIndex = 1243
        Me.LBL_SA74.Text = "LBL SA74"
        Me.LBL_SA74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA74
        '
        Me.COMBO_SA74.FormattingEnabled = True
        Me.COMBO_SA74.Location = New System.Drawing.Point(2, 95)
        Me.COMBO_SA74.Name = "COMBO_SA74"
        Me.COMBO_SA74.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA74.TabIndex = 1244
        Me.COMBO_SA74.Text = "74"
        '
        'LBL_SA73
        '
        Me.LBL_SA73.AutoSize = True
        Me.LBL_SA73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA73.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA73.Location = New System.Drawing.Point(150, 58)
        Me.LBL_SA73.Name = "LBL_SA73"
        Me.LBL_SA73.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA73.TabIndex = 1245
        Me.LBL_SA73.Text = "LBL SA73"
        Me.LBL_SA73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA73
        '
        Me.COMBO_SA73.FormattingEnabled = True
        Me.COMBO_SA73.Location = New System.Drawing.Point(2, 54)
        Me.COMBO_SA73.Name = "COMBO_SA73"
        Me.COMBO_SA73.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA73.TabIndex = 1246
        Me.COMBO_SA73.Text = "73"
        '
        'LBL_SA72
        '
        Me.LBL_SA72.AutoSize = True
        Me.LBL_SA72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA72.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA72.Location = New System.Drawing.Point(150, 17)
        Me.LBL_SA72.Name = "LBL_SA72"
        Me.LBL_SA72.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA72.TabIndex = 1247
        Me.LBL_SA72.Text = "LBL SA72"
        Me.LBL_SA72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA72
        '
        Me.COMBO_SA72.FormattingEnabled = True
        Me.COMBO_SA72.Location = New System.Drawing.Point(2, 13)
        Me.COMBO_SA72.Name = "COMBO_SA72"
        Me.COMBO_SA72.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA72.TabIndex = 1248
        Me.COMBO_SA72.Text = "72"
        '
        'LBL_Salvando_SA
        '
        Me.LBL_Salvando_SA.AutoSize = True
        Me.LBL_Salvando_SA.BackColor = System.Drawing.Color.Yellow
        Me.LBL_Salvando_SA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_Salvando_SA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Salvando_SA.ForeColor = System.Drawing.Color.Black
        Me.LBL_Salvando_SA.Location = New System.Drawing.Point(640, 59)
        Me.LBL_Salvando_SA.Name = "LBL_Salvando_SA"
        Me.LBL_Salvando_SA.Size = New System.Drawing.Size(83, 18)
        Me.LBL_Salvando_SA.TabIndex = 1290
        Me.LBL_Salvando_SA.Text = "SALVANDO"
        Me.LBL_Salvando_SA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_SA2
        '
        Me.COMBO_SA2.FormattingEnabled = True
        Me.COMBO_SA2.Location = New System.Drawing.Point(2, 90)
        Me.COMBO_SA2.Name = "COMBO_SA2"
        Me.COMBO_SA2.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA2.TabIndex = 1099
        Me.COMBO_SA2.Text = "2"
        '
        'LBL_SA3
        '
        Me.LBL_SA3.AutoSize = True
        Me.LBL_SA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA3.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA3.Location = New System.Drawing.Point(150, 136)
        Me.LBL_SA3.Name = "LBL_SA3"
        Me.LBL_SA3.Size = New System.Drawing.Size(59, 16)
        Me.LBL_SA3.TabIndex = 1100
        Me.LBL_SA3.Text = "LBL SA3"
        Me.LBL_SA3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA3
        '
        Me.COMBO_SA3.FormattingEnabled = True
        Me.COMBO_SA3.Location = New System.Drawing.Point(2, 132)
        Me.COMBO_SA3.Name = "COMBO_SA3"
        Me.COMBO_SA3.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA3.TabIndex = 1101
        Me.COMBO_SA3.Text = "3"
        '
        'LBL_SA4
        '
        Me.LBL_SA4.AutoSize = True
        Me.LBL_SA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA4.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA4.Location = New System.Drawing.Point(150, 178)
        Me.LBL_SA4.Name = "LBL_SA4"
        Me.LBL_SA4.Size = New System.Drawing.Size(59, 16)
        Me.LBL_SA4.TabIndex = 1102
        Me.LBL_SA4.Text = "LBL SA4"
        Me.LBL_SA4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA4
        '
        Me.COMBO_SA4.FormattingEnabled = True
        Me.COMBO_SA4.Location = New System.Drawing.Point(2, 174)
        Me.COMBO_SA4.Name = "COMBO_SA4"
        Me.COMBO_SA4.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA4.TabIndex = 1103
        Me.COMBO_SA4.Text = "4"
        '
        'LBL_SA5
        '
        Me.LBL_SA5.AutoSize = True
        Me.LBL_SA5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA5.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA5.Location = New System.Drawing.Point(150, 220)
        Me.LBL_SA5.Name = "LBL_SA5"
        Me.LBL_SA5.Size = New System.Drawing.Size(59, 16)
        Me.LBL_SA5.TabIndex = 1104
        Me.LBL_SA5.Text = "LBL SA5"
        Me.LBL_SA5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SA6
        '
        Me.LBL_SA6.AutoSize = True
        Me.LBL_SA6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA6.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA6.Location = New System.Drawing.Point(150, 262)
        Me.LBL_SA6.Name = "LBL_SA6"
        Me.LBL_SA6.Size = New System.Drawing.Size(59, 16)
        Me.LBL_SA6.TabIndex = 1107
        Me.LBL_SA6.Text = "LBL SA6"
        Me.LBL_SA6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA6
        '
        Me.COMBO_SA6.FormattingEnabled = True
        Me.COMBO_SA6.Location = New System.Drawing.Point(2, 258)
        Me.COMBO_SA6.Name = "COMBO_SA6"
        Me.COMBO_SA6.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA6.TabIndex = 1108
        Me.COMBO_SA6.Text = "6"
        '
        'TABCONF_S_Analog
        '
        Me.TABCONF_S_Analog.Controls.Add(Me.SA0)
        Me.TABCONF_S_Analog.Controls.Add(Me.SA1)
        Me.TABCONF_S_Analog.Controls.Add(Me.SA2)
        Me.TABCONF_S_Analog.Controls.Add(Me.SA3)
        Me.TABCONF_S_Analog.Controls.Add(Me.SA4)
        Me.TABCONF_S_Analog.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TABCONF_S_Analog.Location = New System.Drawing.Point(12, 123)
        Me.TABCONF_S_Analog.Name = "TABCONF_S_Analog"
        Me.TABCONF_S_Analog.SelectedIndex = 0
        Me.TABCONF_S_Analog.Size = New System.Drawing.Size(994, 541)
        Me.TABCONF_S_Analog.TabIndex = 1289
        '
        'SA0
        '
        Me.SA0.BackColor = System.Drawing.Color.Silver
        Me.SA0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA0.Controls.Add(Me.COMBO_SA16)
        Me.SA0.Controls.Add(Me.LBL_SA16)
        Me.SA0.Controls.Add(Me.LBL_SA17)
        Me.SA0.Controls.Add(Me.COMBO_SA17)
        Me.SA0.Controls.Add(Me.LBL_SA18)
        Me.SA0.Controls.Add(Me.COMBO_SA18)
        Me.SA0.Controls.Add(Me.COMBO_SA19)
        Me.SA0.Controls.Add(Me.LBL_SA19)
        Me.SA0.Controls.Add(Me.BTN_SA16)
        Me.SA0.Controls.Add(Me.COMBO_SA20)
        Me.SA0.Controls.Add(Me.LBL_SA20)
        Me.SA0.Controls.Add(Me.BTN_SA17)
        Me.SA0.Controls.Add(Me.COMBO_SA21)
        Me.SA0.Controls.Add(Me.LBL_SA21)
        Me.SA0.Controls.Add(Me.BTN_SA18)
        Me.SA0.Controls.Add(Me.COMBO_SA22)
        Me.SA0.Controls.Add(Me.BTN_SA19)
        Me.SA0.Controls.Add(Me.LBL_SA22)
        Me.SA0.Controls.Add(Me.BTN_SA20)
        Me.SA0.Controls.Add(Me.COMBO_SA23)
        Me.SA0.Controls.Add(Me.BTN_SA21)
        Me.SA0.Controls.Add(Me.LBL_SA23)
        Me.SA0.Controls.Add(Me.BTN_SA22)
        Me.SA0.Controls.Add(Me.BTN_SA23)
        Me.SA0.Controls.Add(Me.BTN_SA15)
        Me.SA0.Controls.Add(Me.BTN_SA14)
        Me.SA0.Controls.Add(Me.BTN_SA13)
        Me.SA0.Controls.Add(Me.BTN_SA12)
        Me.SA0.Controls.Add(Me.BTN_SA11)
        Me.SA0.Controls.Add(Me.BTN_SA10)
        Me.SA0.Controls.Add(Me.BTN_SA9)
        Me.SA0.Controls.Add(Me.BTN_SA8)
        Me.SA0.Controls.Add(Me.BTN_SA7)
        Me.SA0.Controls.Add(Me.BTN_SA6)
        Me.SA0.Controls.Add(Me.BTN_SA5)
        Me.SA0.Controls.Add(Me.BTN_SA4)
        Me.SA0.Controls.Add(Me.BTN_SA3)
        Me.SA0.Controls.Add(Me.BTN_SA2)
        Me.SA0.Controls.Add(Me.BTN_SA1)
        Me.SA0.Controls.Add(Me.BTN_SA0)
        Me.SA0.Controls.Add(Me.LBL_SA0)
        Me.SA0.Controls.Add(Me.COMBO_SA0)
        Me.SA0.Controls.Add(Me.COMBO_SA1)
        Me.SA0.Controls.Add(Me.LBL_SA1)
        Me.SA0.Controls.Add(Me.LBL_SA2)
        Me.SA0.Controls.Add(Me.COMBO_SA2)
        Me.SA0.Controls.Add(Me.LBL_SA3)
        Me.SA0.Controls.Add(Me.COMBO_SA3)
        Me.SA0.Controls.Add(Me.LBL_SA4)
        Me.SA0.Controls.Add(Me.COMBO_SA4)
        Me.SA0.Controls.Add(Me.LBL_SA5)
        Me.SA0.Controls.Add(Me.COMBO_SA5)
        Me.SA0.Controls.Add(Me.LBL_SA6)
        Me.SA0.Controls.Add(Me.COMBO_SA6)
        Me.SA0.Controls.Add(Me.LBL_SA7)
        Me.SA0.Controls.Add(Me.COMBO_SA7)
        Me.SA0.Controls.Add(Me.LBL_SA8)
        Me.SA0.Controls.Add(Me.COMBO_SA8)
        Me.SA0.Controls.Add(Me.LBL_SA9)
        Me.SA0.Controls.Add(Me.COMBO_SA9)
        Me.SA0.Controls.Add(Me.LBL_SA10)
        Me.SA0.Controls.Add(Me.COMBO_SA10)
        Me.SA0.Controls.Add(Me.LBL_SA11)
        Me.SA0.Controls.Add(Me.COMBO_SA11)
        Me.SA0.Controls.Add(Me.LBL_SA12)
        Me.SA0.Controls.Add(Me.COMBO_SA12)
        Me.SA0.Controls.Add(Me.LBL_SA13)
        Me.SA0.Controls.Add(Me.COMBO_SA13)
        Me.SA0.Controls.Add(Me.LBL_SA14)
        Me.SA0.Controls.Add(Me.COMBO_SA14)
        Me.SA0.Controls.Add(Me.LBL_SA15)
        Me.SA0.Controls.Add(Me.COMBO_SA15)
        Me.SA0.Location = New System.Drawing.Point(4, 25)
        Me.SA0.Name = "SA0"
        Me.SA0.Padding = New System.Windows.Forms.Padding(3)
        Me.SA0.Size = New System.Drawing.Size(986, 512)
        Me.SA0.TabIndex = 0
        Me.SA0.Text = "SA0"
        '
        'COMBO_SA16
        '
        Me.COMBO_SA16.FormattingEnabled = True
        Me.COMBO_SA16.Location = New System.Drawing.Point(492, 174)
        Me.COMBO_SA16.Name = "COMBO_SA16"
        Me.COMBO_SA16.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA16.TabIndex = 1305
        Me.COMBO_SA16.Text = "16"
        '
        'LBL_SA16
        '
        Me.LBL_SA16.AutoSize = True
        Me.LBL_SA16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA16.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA16.Location = New System.Drawing.Point(640, 177)
        Me.LBL_SA16.Name = "LBL_SA16"
        Me.LBL_SA16.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA16.TabIndex = 1304
        Me.LBL_SA16.Text = "LBL SA16"
        Me.LBL_SA16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SA17
        '
        Me.LBL_SA17.AutoSize = True
        Me.LBL_SA17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA17.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA17.Location = New System.Drawing.Point(640, 219)
        Me.LBL_SA17.Name = "LBL_SA17"
        Me.LBL_SA17.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA17.TabIndex = 1306
        Me.LBL_SA17.Text = "LBL SA17"
        Me.LBL_SA17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA17
        '
        Me.COMBO_SA17.FormattingEnabled = True
        Me.COMBO_SA17.Location = New System.Drawing.Point(492, 216)
        Me.COMBO_SA17.Name = "COMBO_SA17"
        Me.COMBO_SA17.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA17.TabIndex = 1307
        Me.COMBO_SA17.Text = "17"
        '
        'LBL_SA18
        '
        Me.LBL_SA18.AutoSize = True
        Me.LBL_SA18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA18.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA18.Location = New System.Drawing.Point(640, 261)
        Me.LBL_SA18.Name = "LBL_SA18"
        Me.LBL_SA18.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA18.TabIndex = 1308
        Me.LBL_SA18.Text = "LBL SA18"
        Me.LBL_SA18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA18
        '
        Me.COMBO_SA18.FormattingEnabled = True
        Me.COMBO_SA18.Location = New System.Drawing.Point(492, 258)
        Me.COMBO_SA18.Name = "COMBO_SA18"
        Me.COMBO_SA18.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA18.TabIndex = 1309
        Me.COMBO_SA18.Text = "18"
        '
        'COMBO_SA19
        '
        Me.COMBO_SA19.FormattingEnabled = True
        Me.COMBO_SA19.Location = New System.Drawing.Point(492, 300)
        Me.COMBO_SA19.Name = "COMBO_SA19"
        Me.COMBO_SA19.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA19.TabIndex = 1319
        Me.COMBO_SA19.Text = "19"
        '
        'LBL_SA19
        '
        Me.LBL_SA19.AutoSize = True
        Me.LBL_SA19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA19.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA19.Location = New System.Drawing.Point(640, 303)
        Me.LBL_SA19.Name = "LBL_SA19"
        Me.LBL_SA19.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA19.TabIndex = 1318
        Me.LBL_SA19.Text = "LBL SA19"
        Me.LBL_SA19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA16
        '
        Me.BTN_SA16.BackColor = System.Drawing.Color.Red
        Me.BTN_SA16.ForeColor = System.Drawing.Color.White
        Me.BTN_SA16.Location = New System.Drawing.Point(557, 171)
        Me.BTN_SA16.Name = "BTN_SA16"
        Me.BTN_SA16.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA16.TabIndex = 1320
        Me.BTN_SA16.Text = "16"
        Me.BTN_SA16.UseVisualStyleBackColor = False
        '
        'COMBO_SA20
        '
        Me.COMBO_SA20.FormattingEnabled = True
        Me.COMBO_SA20.Location = New System.Drawing.Point(492, 342)
        Me.COMBO_SA20.Name = "COMBO_SA20"
        Me.COMBO_SA20.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA20.TabIndex = 1317
        Me.COMBO_SA20.Text = "20"
        '
        'LBL_SA20
        '
        Me.LBL_SA20.AutoSize = True
        Me.LBL_SA20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA20.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA20.Location = New System.Drawing.Point(640, 345)
        Me.LBL_SA20.Name = "LBL_SA20"
        Me.LBL_SA20.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA20.TabIndex = 1316
        Me.LBL_SA20.Text = "LBL SA20"
        Me.LBL_SA20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA17
        '
        Me.BTN_SA17.BackColor = System.Drawing.Color.Lime
        Me.BTN_SA17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SA17.ForeColor = System.Drawing.Color.Black
        Me.BTN_SA17.Location = New System.Drawing.Point(557, 213)
        Me.BTN_SA17.Name = "BTN_SA17"
        Me.BTN_SA17.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA17.TabIndex = 1321
        Me.BTN_SA17.Text = "17"
        Me.BTN_SA17.UseVisualStyleBackColor = False
        '
        'COMBO_SA21
        '
        Me.COMBO_SA21.FormattingEnabled = True
        Me.COMBO_SA21.Location = New System.Drawing.Point(492, 384)
        Me.COMBO_SA21.Name = "COMBO_SA21"
        Me.COMBO_SA21.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA21.TabIndex = 1315
        Me.COMBO_SA21.Text = "21"
        '
        'LBL_SA21
        '
        Me.LBL_SA21.AutoSize = True
        Me.LBL_SA21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA21.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA21.Location = New System.Drawing.Point(640, 387)
        Me.LBL_SA21.Name = "LBL_SA21"
        Me.LBL_SA21.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA21.TabIndex = 1314
        Me.LBL_SA21.Text = "LBL SA21"
        Me.LBL_SA21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA18
        '
        Me.BTN_SA18.BackColor = System.Drawing.Color.Red
        Me.BTN_SA18.ForeColor = System.Drawing.Color.White
        Me.BTN_SA18.Location = New System.Drawing.Point(557, 255)
        Me.BTN_SA18.Name = "BTN_SA18"
        Me.BTN_SA18.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA18.TabIndex = 1322
        Me.BTN_SA18.Text = "18"
        Me.BTN_SA18.UseVisualStyleBackColor = False
        '
        'COMBO_SA22
        '
        Me.COMBO_SA22.FormattingEnabled = True
        Me.COMBO_SA22.Location = New System.Drawing.Point(492, 426)
        Me.COMBO_SA22.Name = "COMBO_SA22"
        Me.COMBO_SA22.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA22.TabIndex = 1313
        Me.COMBO_SA22.Text = "22"
        '
        'BTN_SA19
        '
        Me.BTN_SA19.BackColor = System.Drawing.Color.Red
        Me.BTN_SA19.ForeColor = System.Drawing.Color.White
        Me.BTN_SA19.Location = New System.Drawing.Point(557, 297)
        Me.BTN_SA19.Name = "BTN_SA19"
        Me.BTN_SA19.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA19.TabIndex = 1323
        Me.BTN_SA19.Text = "19"
        Me.BTN_SA19.UseVisualStyleBackColor = False
        '
        'LBL_SA22
        '
        Me.LBL_SA22.AutoSize = True
        Me.LBL_SA22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA22.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA22.Location = New System.Drawing.Point(640, 429)
        Me.LBL_SA22.Name = "LBL_SA22"
        Me.LBL_SA22.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA22.TabIndex = 1312
        Me.LBL_SA22.Text = "LBL SA22"
        Me.LBL_SA22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA20
        '
        Me.BTN_SA20.BackColor = System.Drawing.Color.Red
        Me.BTN_SA20.ForeColor = System.Drawing.Color.White
        Me.BTN_SA20.Location = New System.Drawing.Point(557, 339)
        Me.BTN_SA20.Name = "BTN_SA20"
        Me.BTN_SA20.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA20.TabIndex = 1324
        Me.BTN_SA20.Text = "20"
        Me.BTN_SA20.UseVisualStyleBackColor = False
        '
        'COMBO_SA23
        '
        Me.COMBO_SA23.FormattingEnabled = True
        Me.COMBO_SA23.Location = New System.Drawing.Point(492, 468)
        Me.COMBO_SA23.Name = "COMBO_SA23"
        Me.COMBO_SA23.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA23.TabIndex = 1311
        Me.COMBO_SA23.Text = "23"
        '
        'BTN_SA21
        '
        Me.BTN_SA21.BackColor = System.Drawing.Color.Red
        Me.BTN_SA21.ForeColor = System.Drawing.Color.White
        Me.BTN_SA21.Location = New System.Drawing.Point(557, 381)
        Me.BTN_SA21.Name = "BTN_SA21"
        Me.BTN_SA21.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA21.TabIndex = 1325
        Me.BTN_SA21.Text = "21"
        Me.BTN_SA21.UseVisualStyleBackColor = False
        '
        'LBL_SA23
        '
        Me.LBL_SA23.AutoSize = True
        Me.LBL_SA23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA23.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA23.Location = New System.Drawing.Point(640, 471)
        Me.LBL_SA23.Name = "LBL_SA23"
        Me.LBL_SA23.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA23.TabIndex = 1310
        Me.LBL_SA23.Text = "LBL SA23"
        Me.LBL_SA23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA22
        '
        Me.BTN_SA22.BackColor = System.Drawing.Color.Red
        Me.BTN_SA22.ForeColor = System.Drawing.Color.White
        Me.BTN_SA22.Location = New System.Drawing.Point(557, 423)
        Me.BTN_SA22.Name = "BTN_SA22"
        Me.BTN_SA22.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA22.TabIndex = 1326
        Me.BTN_SA22.Text = "22"
        Me.BTN_SA22.UseVisualStyleBackColor = False
        '
        'BTN_SA23
        '
        Me.BTN_SA23.BackColor = System.Drawing.Color.Red
        Me.BTN_SA23.ForeColor = System.Drawing.Color.White
        Me.BTN_SA23.Location = New System.Drawing.Point(557, 465)
        Me.BTN_SA23.Name = "BTN_SA23"
        Me.BTN_SA23.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA23.TabIndex = 1327
        Me.BTN_SA23.Text = "23"
        Me.BTN_SA23.UseVisualStyleBackColor = False
        '
        'LBL_SA0
        '
        Me.LBL_SA0.AutoSize = True
        Me.LBL_SA0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA0.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA0.Location = New System.Drawing.Point(150, 10)
        Me.LBL_SA0.Name = "LBL_SA0"
        Me.LBL_SA0.Size = New System.Drawing.Size(59, 16)
        Me.LBL_SA0.TabIndex = 1278
        Me.LBL_SA0.Text = "LBL SA0"
        Me.LBL_SA0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA0
        '
        Me.COMBO_SA0.FormattingEnabled = True
        Me.COMBO_SA0.Location = New System.Drawing.Point(2, 6)
        Me.COMBO_SA0.Name = "COMBO_SA0"
        Me.COMBO_SA0.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA0.TabIndex = 1279
        Me.COMBO_SA0.Text = "0"
        '
        'COMBO_SA1
        '
        Me.COMBO_SA1.FormattingEnabled = True
        Me.COMBO_SA1.Location = New System.Drawing.Point(2, 48)
        Me.COMBO_SA1.Name = "COMBO_SA1"
        Me.COMBO_SA1.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA1.TabIndex = 1097
        Me.COMBO_SA1.Text = "1"
        '
        'LBL_SA2
        '
        Me.LBL_SA2.AutoSize = True
        Me.LBL_SA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA2.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA2.Location = New System.Drawing.Point(150, 94)
        Me.LBL_SA2.Name = "LBL_SA2"
        Me.LBL_SA2.Size = New System.Drawing.Size(59, 16)
        Me.LBL_SA2.TabIndex = 1098
        Me.LBL_SA2.Text = "LBL SA2"
        Me.LBL_SA2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA5
        '
        Me.COMBO_SA5.FormattingEnabled = True
        Me.COMBO_SA5.Location = New System.Drawing.Point(2, 216)
        Me.COMBO_SA5.Name = "COMBO_SA5"
        Me.COMBO_SA5.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA5.TabIndex = 1106
        Me.COMBO_SA5.Text = "5"
        '
        'SA1
        '
        Me.SA1.BackColor = System.Drawing.Color.Silver
        Me.SA1.Controls.Add(Me.BTN_SA47)
        Me.SA1.Controls.Add(Me.COMBO_SA46)
        Me.SA1.Controls.Add(Me.BTN_SA46)
        Me.SA1.Controls.Add(Me.LBL_SA46)
        Me.SA1.Controls.Add(Me.LBL_SA45)
        Me.SA1.Controls.Add(Me.BTN_SA45)
        Me.SA1.Controls.Add(Me.COMBO_SA47)
        Me.SA1.Controls.Add(Me.COMBO_SA45)
        Me.SA1.Controls.Add(Me.BTN_SA44)
        Me.SA1.Controls.Add(Me.LBL_SA44)
        Me.SA1.Controls.Add(Me.LBL_SA47)
        Me.SA1.Controls.Add(Me.BTN_SA43)
        Me.SA1.Controls.Add(Me.COMBO_SA44)
        Me.SA1.Controls.Add(Me.LBL_SA43)
        Me.SA1.Controls.Add(Me.BTN_SA42)
        Me.SA1.Controls.Add(Me.COMBO_SA43)
        Me.SA1.Controls.Add(Me.LBL_SA42)
        Me.SA1.Controls.Add(Me.BTN_SA41)
        Me.SA1.Controls.Add(Me.COMBO_SA42)
        Me.SA1.Controls.Add(Me.LBL_SA41)
        Me.SA1.Controls.Add(Me.BTN_SA40)
        Me.SA1.Controls.Add(Me.COMBO_SA41)
        Me.SA1.Controls.Add(Me.LBL_SA40)
        Me.SA1.Controls.Add(Me.BTN_SA39)
        Me.SA1.Controls.Add(Me.COMBO_SA40)
        Me.SA1.Controls.Add(Me.LBL_SA39)
        Me.SA1.Controls.Add(Me.BTN_SA38)
        Me.SA1.Controls.Add(Me.COMBO_SA39)
        Me.SA1.Controls.Add(Me.LBL_SA38)
        Me.SA1.Controls.Add(Me.BTN_SA37)
        Me.SA1.Controls.Add(Me.COMBO_SA38)
        Me.SA1.Controls.Add(Me.LBL_SA37)
        Me.SA1.Controls.Add(Me.BTN_SA36)
        Me.SA1.Controls.Add(Me.COMBO_SA37)
        Me.SA1.Controls.Add(Me.COMBO_SA36)
        Me.SA1.Controls.Add(Me.LBL_SA36)
        Me.SA1.Controls.Add(Me.COMBO_SA32)
        Me.SA1.Controls.Add(Me.COMBO_SA34)
        Me.SA1.Controls.Add(Me.LBL_SA34)
        Me.SA1.Controls.Add(Me.COMBO_SA35)
        Me.SA1.Controls.Add(Me.LBL_SA33)
        Me.SA1.Controls.Add(Me.BTN_SA35)
        Me.SA1.Controls.Add(Me.COMBO_SA33)
        Me.SA1.Controls.Add(Me.LBL_SA35)
        Me.SA1.Controls.Add(Me.LBL_SA32)
        Me.SA1.Controls.Add(Me.BTN_SA34)
        Me.SA1.Controls.Add(Me.BTN_SA32)
        Me.SA1.Controls.Add(Me.BTN_SA33)
        Me.SA1.Controls.Add(Me.LBL_SA31)
        Me.SA1.Controls.Add(Me.COMBO_SA31)
        Me.SA1.Controls.Add(Me.LBL_SA30)
        Me.SA1.Controls.Add(Me.COMBO_SA30)
        Me.SA1.Controls.Add(Me.LBL_SA29)
        Me.SA1.Controls.Add(Me.COMBO_SA29)
        Me.SA1.Controls.Add(Me.LBL_SA28)
        Me.SA1.Controls.Add(Me.BTN_SA31)
        Me.SA1.Controls.Add(Me.COMBO_SA28)
        Me.SA1.Controls.Add(Me.BTN_SA30)
        Me.SA1.Controls.Add(Me.LBL_SA27)
        Me.SA1.Controls.Add(Me.BTN_SA29)
        Me.SA1.Controls.Add(Me.COMBO_SA27)
        Me.SA1.Controls.Add(Me.BTN_SA28)
        Me.SA1.Controls.Add(Me.COMBO_SA24)
        Me.SA1.Controls.Add(Me.LBL_SA26)
        Me.SA1.Controls.Add(Me.BTN_SA27)
        Me.SA1.Controls.Add(Me.LBL_SA24)
        Me.SA1.Controls.Add(Me.COMBO_SA26)
        Me.SA1.Controls.Add(Me.BTN_SA26)
        Me.SA1.Controls.Add(Me.BTN_SA24)
        Me.SA1.Controls.Add(Me.COMBO_SA25)
        Me.SA1.Controls.Add(Me.LBL_SA25)
        Me.SA1.Controls.Add(Me.BTN_SA25)
        Me.SA1.Location = New System.Drawing.Point(4, 25)
        Me.SA1.Name = "SA1"
        Me.SA1.Size = New System.Drawing.Size(986, 512)
        Me.SA1.TabIndex = 3
        Me.SA1.Text = "SA1"
        '
        'BTN_SA47
        '
        Me.BTN_SA47.BackColor = System.Drawing.Color.Red
        Me.BTN_SA47.ForeColor = System.Drawing.Color.White
        Me.BTN_SA47.Location = New System.Drawing.Point(548, 463)
        Me.BTN_SA47.Name = "BTN_SA47"
        Me.BTN_SA47.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA47.TabIndex = 1363
        Me.BTN_SA47.Text = "47"
        Me.BTN_SA47.UseVisualStyleBackColor = False
        '
        'COMBO_SA46
        '
        Me.COMBO_SA46.FormattingEnabled = True
        Me.COMBO_SA46.Location = New System.Drawing.Point(483, 425)
        Me.COMBO_SA46.Name = "COMBO_SA46"
        Me.COMBO_SA46.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA46.TabIndex = 1333
        Me.COMBO_SA46.Text = "46"
        '
        'BTN_SA46
        '
        Me.BTN_SA46.BackColor = System.Drawing.Color.Red
        Me.BTN_SA46.ForeColor = System.Drawing.Color.White
        Me.BTN_SA46.Location = New System.Drawing.Point(548, 422)
        Me.BTN_SA46.Name = "BTN_SA46"
        Me.BTN_SA46.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA46.TabIndex = 1362
        Me.BTN_SA46.Text = "46"
        Me.BTN_SA46.UseVisualStyleBackColor = False
        '
        'LBL_SA46
        '
        Me.LBL_SA46.AutoSize = True
        Me.LBL_SA46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA46.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA46.Location = New System.Drawing.Point(631, 428)
        Me.LBL_SA46.Name = "LBL_SA46"
        Me.LBL_SA46.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA46.TabIndex = 1332
        Me.LBL_SA46.Text = "LBL SA46"
        Me.LBL_SA46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SA45
        '
        Me.LBL_SA45.AutoSize = True
        Me.LBL_SA45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA45.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA45.Location = New System.Drawing.Point(631, 387)
        Me.LBL_SA45.Name = "LBL_SA45"
        Me.LBL_SA45.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA45.TabIndex = 1334
        Me.LBL_SA45.Text = "LBL SA45"
        Me.LBL_SA45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA45
        '
        Me.BTN_SA45.BackColor = System.Drawing.Color.Red
        Me.BTN_SA45.ForeColor = System.Drawing.Color.White
        Me.BTN_SA45.Location = New System.Drawing.Point(548, 381)
        Me.BTN_SA45.Name = "BTN_SA45"
        Me.BTN_SA45.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA45.TabIndex = 1361
        Me.BTN_SA45.Text = "45"
        Me.BTN_SA45.UseVisualStyleBackColor = False
        '
        'COMBO_SA47
        '
        Me.COMBO_SA47.FormattingEnabled = True
        Me.COMBO_SA47.Location = New System.Drawing.Point(483, 466)
        Me.COMBO_SA47.Name = "COMBO_SA47"
        Me.COMBO_SA47.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA47.TabIndex = 1331
        Me.COMBO_SA47.Text = "47"
        '
        'COMBO_SA45
        '
        Me.COMBO_SA45.FormattingEnabled = True
        Me.COMBO_SA45.Location = New System.Drawing.Point(483, 384)
        Me.COMBO_SA45.Name = "COMBO_SA45"
        Me.COMBO_SA45.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA45.TabIndex = 1335
        Me.COMBO_SA45.Text = "45"
        '
        'BTN_SA44
        '
        Me.BTN_SA44.BackColor = System.Drawing.Color.Red
        Me.BTN_SA44.ForeColor = System.Drawing.Color.White
        Me.BTN_SA44.Location = New System.Drawing.Point(548, 340)
        Me.BTN_SA44.Name = "BTN_SA44"
        Me.BTN_SA44.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA44.TabIndex = 1360
        Me.BTN_SA44.Text = "44"
        Me.BTN_SA44.UseVisualStyleBackColor = False
        '
        'LBL_SA44
        '
        Me.LBL_SA44.AutoSize = True
        Me.LBL_SA44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA44.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA44.Location = New System.Drawing.Point(631, 346)
        Me.LBL_SA44.Name = "LBL_SA44"
        Me.LBL_SA44.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA44.TabIndex = 1336
        Me.LBL_SA44.Text = "LBL SA44"
        Me.LBL_SA44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SA47
        '
        Me.LBL_SA47.AutoSize = True
        Me.LBL_SA47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA47.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA47.Location = New System.Drawing.Point(631, 469)
        Me.LBL_SA47.Name = "LBL_SA47"
        Me.LBL_SA47.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA47.TabIndex = 1330
        Me.LBL_SA47.Text = "LBL SA47"
        Me.LBL_SA47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA43
        '
        Me.BTN_SA43.BackColor = System.Drawing.Color.Red
        Me.BTN_SA43.ForeColor = System.Drawing.Color.White
        Me.BTN_SA43.Location = New System.Drawing.Point(548, 299)
        Me.BTN_SA43.Name = "BTN_SA43"
        Me.BTN_SA43.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA43.TabIndex = 1359
        Me.BTN_SA43.Text = "43"
        Me.BTN_SA43.UseVisualStyleBackColor = False
        '
        'COMBO_SA44
        '
        Me.COMBO_SA44.FormattingEnabled = True
        Me.COMBO_SA44.Location = New System.Drawing.Point(483, 343)
        Me.COMBO_SA44.Name = "COMBO_SA44"
        Me.COMBO_SA44.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA44.TabIndex = 1337
        Me.COMBO_SA44.Text = "44"
        '
        'LBL_SA43
        '
        Me.LBL_SA43.AutoSize = True
        Me.LBL_SA43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA43.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA43.Location = New System.Drawing.Point(631, 305)
        Me.LBL_SA43.Name = "LBL_SA43"
        Me.LBL_SA43.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA43.TabIndex = 1338
        Me.LBL_SA43.Text = "LBL SA43"
        Me.LBL_SA43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA42
        '
        Me.BTN_SA42.BackColor = System.Drawing.Color.Red
        Me.BTN_SA42.ForeColor = System.Drawing.Color.White
        Me.BTN_SA42.Location = New System.Drawing.Point(548, 258)
        Me.BTN_SA42.Name = "BTN_SA42"
        Me.BTN_SA42.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA42.TabIndex = 1358
        Me.BTN_SA42.Text = "42"
        Me.BTN_SA42.UseVisualStyleBackColor = False
        '
        'COMBO_SA43
        '
        Me.COMBO_SA43.FormattingEnabled = True
        Me.COMBO_SA43.Location = New System.Drawing.Point(483, 302)
        Me.COMBO_SA43.Name = "COMBO_SA43"
        Me.COMBO_SA43.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA43.TabIndex = 1339
        Me.COMBO_SA43.Text = "43"
        '
        'LBL_SA42
        '
        Me.LBL_SA42.AutoSize = True
        Me.LBL_SA42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA42.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA42.Location = New System.Drawing.Point(631, 264)
        Me.LBL_SA42.Name = "LBL_SA42"
        Me.LBL_SA42.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA42.TabIndex = 1340
        Me.LBL_SA42.Text = "LBL SA42"
        Me.LBL_SA42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA41
        '
        Me.BTN_SA41.BackColor = System.Drawing.Color.Red
        Me.BTN_SA41.ForeColor = System.Drawing.Color.White
        Me.BTN_SA41.Location = New System.Drawing.Point(548, 217)
        Me.BTN_SA41.Name = "BTN_SA41"
        Me.BTN_SA41.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA41.TabIndex = 1357
        Me.BTN_SA41.Text = "41"
        Me.BTN_SA41.UseVisualStyleBackColor = False
        '
        'COMBO_SA42
        '
        Me.COMBO_SA42.FormattingEnabled = True
        Me.COMBO_SA42.Location = New System.Drawing.Point(483, 261)
        Me.COMBO_SA42.Name = "COMBO_SA42"
        Me.COMBO_SA42.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA42.TabIndex = 1341
        Me.COMBO_SA42.Text = "42"
        '
        'LBL_SA41
        '
        Me.LBL_SA41.AutoSize = True
        Me.LBL_SA41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA41.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA41.Location = New System.Drawing.Point(631, 223)
        Me.LBL_SA41.Name = "LBL_SA41"
        Me.LBL_SA41.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA41.TabIndex = 1342
        Me.LBL_SA41.Text = "LBL SA41"
        Me.LBL_SA41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA40
        '
        Me.BTN_SA40.BackColor = System.Drawing.Color.Red
        Me.BTN_SA40.ForeColor = System.Drawing.Color.White
        Me.BTN_SA40.Location = New System.Drawing.Point(548, 176)
        Me.BTN_SA40.Name = "BTN_SA40"
        Me.BTN_SA40.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA40.TabIndex = 1356
        Me.BTN_SA40.Text = "40"
        Me.BTN_SA40.UseVisualStyleBackColor = False
        '
        'COMBO_SA41
        '
        Me.COMBO_SA41.FormattingEnabled = True
        Me.COMBO_SA41.Location = New System.Drawing.Point(483, 220)
        Me.COMBO_SA41.Name = "COMBO_SA41"
        Me.COMBO_SA41.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA41.TabIndex = 1343
        Me.COMBO_SA41.Text = "41"
        '
        'LBL_SA40
        '
        Me.LBL_SA40.AutoSize = True
        Me.LBL_SA40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA40.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA40.Location = New System.Drawing.Point(631, 182)
        Me.LBL_SA40.Name = "LBL_SA40"
        Me.LBL_SA40.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA40.TabIndex = 1344
        Me.LBL_SA40.Text = "LBL SA40"
        Me.LBL_SA40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA39
        '
        Me.BTN_SA39.BackColor = System.Drawing.Color.Red
        Me.BTN_SA39.ForeColor = System.Drawing.Color.White
        Me.BTN_SA39.Location = New System.Drawing.Point(548, 135)
        Me.BTN_SA39.Name = "BTN_SA39"
        Me.BTN_SA39.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA39.TabIndex = 1355
        Me.BTN_SA39.Text = "39"
        Me.BTN_SA39.UseVisualStyleBackColor = False
        '
        'COMBO_SA40
        '
        Me.COMBO_SA40.FormattingEnabled = True
        Me.COMBO_SA40.Location = New System.Drawing.Point(483, 179)
        Me.COMBO_SA40.Name = "COMBO_SA40"
        Me.COMBO_SA40.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA40.TabIndex = 1345
        Me.COMBO_SA40.Text = "40"
        '
        'LBL_SA39
        '
        Me.LBL_SA39.AutoSize = True
        Me.LBL_SA39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA39.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA39.Location = New System.Drawing.Point(631, 141)
        Me.LBL_SA39.Name = "LBL_SA39"
        Me.LBL_SA39.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA39.TabIndex = 1346
        Me.LBL_SA39.Text = "LBL SA39"
        Me.LBL_SA39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA38
        '
        Me.BTN_SA38.BackColor = System.Drawing.Color.Red
        Me.BTN_SA38.ForeColor = System.Drawing.Color.White
        Me.BTN_SA38.Location = New System.Drawing.Point(548, 94)
        Me.BTN_SA38.Name = "BTN_SA38"
        Me.BTN_SA38.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA38.TabIndex = 1354
        Me.BTN_SA38.Text = "38"
        Me.BTN_SA38.UseVisualStyleBackColor = False
        '
        'COMBO_SA39
        '
        Me.COMBO_SA39.FormattingEnabled = True
        Me.COMBO_SA39.Location = New System.Drawing.Point(483, 138)
        Me.COMBO_SA39.Name = "COMBO_SA39"
        Me.COMBO_SA39.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA39.TabIndex = 1347
        Me.COMBO_SA39.Text = "39"
        '
        'LBL_SA38
        '
        Me.LBL_SA38.AutoSize = True
        Me.LBL_SA38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA38.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA38.Location = New System.Drawing.Point(631, 100)
        Me.LBL_SA38.Name = "LBL_SA38"
        Me.LBL_SA38.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA38.TabIndex = 1348
        Me.LBL_SA38.Text = "LBL SA38"
        Me.LBL_SA38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA37
        '
        Me.BTN_SA37.BackColor = System.Drawing.Color.Red
        Me.BTN_SA37.ForeColor = System.Drawing.Color.White
        Me.BTN_SA37.Location = New System.Drawing.Point(548, 53)
        Me.BTN_SA37.Name = "BTN_SA37"
        Me.BTN_SA37.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA37.TabIndex = 1353
        Me.BTN_SA37.Text = "37"
        Me.BTN_SA37.UseVisualStyleBackColor = False
        '
        'COMBO_SA38
        '
        Me.COMBO_SA38.FormattingEnabled = True
        Me.COMBO_SA38.Location = New System.Drawing.Point(483, 97)
        Me.COMBO_SA38.Name = "COMBO_SA38"
        Me.COMBO_SA38.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA38.TabIndex = 1349
        Me.COMBO_SA38.Text = "38"
        '
        'LBL_SA37
        '
        Me.LBL_SA37.AutoSize = True
        Me.LBL_SA37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA37.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA37.Location = New System.Drawing.Point(631, 59)
        Me.LBL_SA37.Name = "LBL_SA37"
        Me.LBL_SA37.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA37.TabIndex = 1350
        Me.LBL_SA37.Text = "LBL SA37"
        Me.LBL_SA37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA36
        '
        Me.BTN_SA36.BackColor = System.Drawing.Color.Red
        Me.BTN_SA36.ForeColor = System.Drawing.Color.White
        Me.BTN_SA36.Location = New System.Drawing.Point(548, 12)
        Me.BTN_SA36.Name = "BTN_SA36"
        Me.BTN_SA36.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA36.TabIndex = 1352
        Me.BTN_SA36.Text = "36"
        Me.BTN_SA36.UseVisualStyleBackColor = False
        '
        'COMBO_SA37
        '
        Me.COMBO_SA37.FormattingEnabled = True
        Me.COMBO_SA37.Location = New System.Drawing.Point(483, 56)
        Me.COMBO_SA37.Name = "COMBO_SA37"
        Me.COMBO_SA37.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA37.TabIndex = 1351
        Me.COMBO_SA37.Text = "37"
        '
        'COMBO_SA36
        '
        Me.COMBO_SA36.FormattingEnabled = True
        Me.COMBO_SA36.Location = New System.Drawing.Point(483, 15)
        Me.COMBO_SA36.Name = "COMBO_SA36"
        Me.COMBO_SA36.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA36.TabIndex = 1329
        Me.COMBO_SA36.Text = "36"
        '
        'LBL_SA36
        '
        Me.LBL_SA36.AutoSize = True
        Me.LBL_SA36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA36.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA36.Location = New System.Drawing.Point(631, 18)
        Me.LBL_SA36.Name = "LBL_SA36"
        Me.LBL_SA36.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA36.TabIndex = 1328
        Me.LBL_SA36.Text = "LBL SA36"
        Me.LBL_SA36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA32
        '
        Me.COMBO_SA32.FormattingEnabled = True
        Me.COMBO_SA32.Location = New System.Drawing.Point(3, 343)
        Me.COMBO_SA32.Name = "COMBO_SA32"
        Me.COMBO_SA32.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA32.TabIndex = 1319
        Me.COMBO_SA32.Text = "32"
        '
        'COMBO_SA34
        '
        Me.COMBO_SA34.FormattingEnabled = True
        Me.COMBO_SA34.Location = New System.Drawing.Point(3, 425)
        Me.COMBO_SA34.Name = "COMBO_SA34"
        Me.COMBO_SA34.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA34.TabIndex = 1323
        Me.COMBO_SA34.Text = "34"
        '
        'LBL_SA34
        '
        Me.LBL_SA34.AutoSize = True
        Me.LBL_SA34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA34.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA34.Location = New System.Drawing.Point(151, 429)
        Me.LBL_SA34.Name = "LBL_SA34"
        Me.LBL_SA34.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA34.TabIndex = 1322
        Me.LBL_SA34.Text = "LBL SA34"
        Me.LBL_SA34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA35
        '
        Me.COMBO_SA35.FormattingEnabled = True
        Me.COMBO_SA35.Location = New System.Drawing.Point(3, 466)
        Me.COMBO_SA35.Name = "COMBO_SA35"
        Me.COMBO_SA35.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA35.TabIndex = 1321
        Me.COMBO_SA35.Text = "35"
        '
        'LBL_SA33
        '
        Me.LBL_SA33.AutoSize = True
        Me.LBL_SA33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA33.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA33.Location = New System.Drawing.Point(151, 388)
        Me.LBL_SA33.Name = "LBL_SA33"
        Me.LBL_SA33.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA33.TabIndex = 1316
        Me.LBL_SA33.Text = "LBL SA33"
        Me.LBL_SA33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA35
        '
        Me.BTN_SA35.BackColor = System.Drawing.Color.Red
        Me.BTN_SA35.ForeColor = System.Drawing.Color.White
        Me.BTN_SA35.Location = New System.Drawing.Point(68, 463)
        Me.BTN_SA35.Name = "BTN_SA35"
        Me.BTN_SA35.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA35.TabIndex = 1327
        Me.BTN_SA35.Text = "35"
        Me.BTN_SA35.UseVisualStyleBackColor = False
        '
        'COMBO_SA33
        '
        Me.COMBO_SA33.FormattingEnabled = True
        Me.COMBO_SA33.Location = New System.Drawing.Point(3, 384)
        Me.COMBO_SA33.Name = "COMBO_SA33"
        Me.COMBO_SA33.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA33.TabIndex = 1317
        Me.COMBO_SA33.Text = "33"
        '
        'LBL_SA35
        '
        Me.LBL_SA35.AutoSize = True
        Me.LBL_SA35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA35.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA35.Location = New System.Drawing.Point(151, 470)
        Me.LBL_SA35.Name = "LBL_SA35"
        Me.LBL_SA35.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA35.TabIndex = 1320
        Me.LBL_SA35.Text = "LBL SA35"
        Me.LBL_SA35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SA32
        '
        Me.LBL_SA32.AutoSize = True
        Me.LBL_SA32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA32.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA32.Location = New System.Drawing.Point(151, 347)
        Me.LBL_SA32.Name = "LBL_SA32"
        Me.LBL_SA32.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA32.TabIndex = 1318
        Me.LBL_SA32.Text = "LBL SA32"
        Me.LBL_SA32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_SA34
        '
        Me.BTN_SA34.BackColor = System.Drawing.Color.Red
        Me.BTN_SA34.ForeColor = System.Drawing.Color.White
        Me.BTN_SA34.Location = New System.Drawing.Point(68, 422)
        Me.BTN_SA34.Name = "BTN_SA34"
        Me.BTN_SA34.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA34.TabIndex = 1326
        Me.BTN_SA34.Text = "34"
        Me.BTN_SA34.UseVisualStyleBackColor = False
        '
        'BTN_SA32
        '
        Me.BTN_SA32.BackColor = System.Drawing.Color.Red
        Me.BTN_SA32.ForeColor = System.Drawing.Color.White
        Me.BTN_SA32.Location = New System.Drawing.Point(68, 340)
        Me.BTN_SA32.Name = "BTN_SA32"
        Me.BTN_SA32.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA32.TabIndex = 1324
        Me.BTN_SA32.Text = "32"
        Me.BTN_SA32.UseVisualStyleBackColor = False
        '
        'BTN_SA33
        '
        Me.BTN_SA33.BackColor = System.Drawing.Color.Lime
        Me.BTN_SA33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SA33.ForeColor = System.Drawing.Color.Black
        Me.BTN_SA33.Location = New System.Drawing.Point(68, 381)
        Me.BTN_SA33.Name = "BTN_SA33"
        Me.BTN_SA33.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA33.TabIndex = 1325
        Me.BTN_SA33.Text = "33"
        Me.BTN_SA33.UseVisualStyleBackColor = False
        '
        'SA2
        '
        Me.SA2.BackColor = System.Drawing.Color.Silver
        Me.SA2.Controls.Add(Me.BTN_SA71)
        Me.SA2.Controls.Add(Me.BTN_SA70)
        Me.SA2.Controls.Add(Me.BTN_SA69)
        Me.SA2.Controls.Add(Me.BTN_SA68)
        Me.SA2.Controls.Add(Me.BTN_SA67)
        Me.SA2.Controls.Add(Me.BTN_SA66)
        Me.SA2.Controls.Add(Me.BTN_SA65)
        Me.SA2.Controls.Add(Me.BTN_SA64)
        Me.SA2.Controls.Add(Me.LBL_SA64)
        Me.SA2.Controls.Add(Me.COMBO_SA64)
        Me.SA2.Controls.Add(Me.LBL_SA65)
        Me.SA2.Controls.Add(Me.COMBO_SA65)
        Me.SA2.Controls.Add(Me.LBL_SA66)
        Me.SA2.Controls.Add(Me.COMBO_SA66)
        Me.SA2.Controls.Add(Me.LBL_SA71)
        Me.SA2.Controls.Add(Me.COMBO_SA71)
        Me.SA2.Controls.Add(Me.LBL_SA70)
        Me.SA2.Controls.Add(Me.COMBO_SA70)
        Me.SA2.Controls.Add(Me.LBL_SA69)
        Me.SA2.Controls.Add(Me.COMBO_SA69)
        Me.SA2.Controls.Add(Me.LBL_SA68)
        Me.SA2.Controls.Add(Me.COMBO_SA68)
        Me.SA2.Controls.Add(Me.LBL_SA67)
        Me.SA2.Controls.Add(Me.COMBO_SA67)
        Me.SA2.Controls.Add(Me.BTN_SA63)
        Me.SA2.Controls.Add(Me.BTN_SA62)
        Me.SA2.Controls.Add(Me.BTN_SA61)
        Me.SA2.Controls.Add(Me.BTN_SA60)
        Me.SA2.Controls.Add(Me.LBL_SA60)
        Me.SA2.Controls.Add(Me.COMBO_SA60)
        Me.SA2.Controls.Add(Me.LBL_SA61)
        Me.SA2.Controls.Add(Me.COMBO_SA61)
        Me.SA2.Controls.Add(Me.LBL_SA62)
        Me.SA2.Controls.Add(Me.COMBO_SA62)
        Me.SA2.Controls.Add(Me.LBL_SA63)
        Me.SA2.Controls.Add(Me.COMBO_SA63)
        Me.SA2.Controls.Add(Me.BTN_SA59)
        Me.SA2.Controls.Add(Me.BTN_SA58)
        Me.SA2.Controls.Add(Me.BTN_SA57)
        Me.SA2.Controls.Add(Me.BTN_SA56)
        Me.SA2.Controls.Add(Me.BTN_SA55)
        Me.SA2.Controls.Add(Me.BTN_SA54)
        Me.SA2.Controls.Add(Me.BTN_SA53)
        Me.SA2.Controls.Add(Me.BTN_SA52)
        Me.SA2.Controls.Add(Me.BTN_SA51)
        Me.SA2.Controls.Add(Me.BTN_SA50)
        Me.SA2.Controls.Add(Me.BTN_SA49)
        Me.SA2.Controls.Add(Me.BTN_SA48)
        Me.SA2.Controls.Add(Me.LBL_SA48)
        Me.SA2.Controls.Add(Me.COMBO_SA48)
        Me.SA2.Controls.Add(Me.COMBO_SA49)
        Me.SA2.Controls.Add(Me.LBL_SA49)
        Me.SA2.Controls.Add(Me.LBL_SA50)
        Me.SA2.Controls.Add(Me.COMBO_SA50)
        Me.SA2.Controls.Add(Me.LBL_SA51)
        Me.SA2.Controls.Add(Me.COMBO_SA51)
        Me.SA2.Controls.Add(Me.LBL_SA52)
        Me.SA2.Controls.Add(Me.COMBO_SA52)
        Me.SA2.Controls.Add(Me.LBL_SA53)
        Me.SA2.Controls.Add(Me.COMBO_SA53)
        Me.SA2.Controls.Add(Me.LBL_SA54)
        Me.SA2.Controls.Add(Me.COMBO_SA54)
        Me.SA2.Controls.Add(Me.LBL_SA55)
        Me.SA2.Controls.Add(Me.COMBO_SA55)
        Me.SA2.Controls.Add(Me.LBL_SA56)
        Me.SA2.Controls.Add(Me.COMBO_SA56)
        Me.SA2.Controls.Add(Me.LBL_SA57)
        Me.SA2.Controls.Add(Me.COMBO_SA57)
        Me.SA2.Controls.Add(Me.LBL_SA58)
        Me.SA2.Controls.Add(Me.COMBO_SA58)
        Me.SA2.Controls.Add(Me.LBL_SA59)
        Me.SA2.Controls.Add(Me.COMBO_SA59)
        Me.SA2.Location = New System.Drawing.Point(4, 25)
        Me.SA2.Name = "SA2"
        Me.SA2.Size = New System.Drawing.Size(986, 512)
        Me.SA2.TabIndex = 4
        Me.SA2.Text = "SA2"
        '
        'BTN_SA71
        '
        Me.BTN_SA71.BackColor = System.Drawing.Color.Red
        Me.BTN_SA71.ForeColor = System.Drawing.Color.White
        Me.BTN_SA71.Location = New System.Drawing.Point(560, 462)
        Me.BTN_SA71.Name = "BTN_SA71"
        Me.BTN_SA71.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA71.TabIndex = 1411
        Me.BTN_SA71.Text = "71"
        Me.BTN_SA71.UseVisualStyleBackColor = False
        '
        'BTN_SA70
        '
        Me.BTN_SA70.BackColor = System.Drawing.Color.Red
        Me.BTN_SA70.ForeColor = System.Drawing.Color.White
        Me.BTN_SA70.Location = New System.Drawing.Point(560, 421)
        Me.BTN_SA70.Name = "BTN_SA70"
        Me.BTN_SA70.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA70.TabIndex = 1410
        Me.BTN_SA70.Text = "70"
        Me.BTN_SA70.UseVisualStyleBackColor = False
        '
        'BTN_SA69
        '
        Me.BTN_SA69.BackColor = System.Drawing.Color.Red
        Me.BTN_SA69.ForeColor = System.Drawing.Color.White
        Me.BTN_SA69.Location = New System.Drawing.Point(560, 380)
        Me.BTN_SA69.Name = "BTN_SA69"
        Me.BTN_SA69.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA69.TabIndex = 1409
        Me.BTN_SA69.Text = "69"
        Me.BTN_SA69.UseVisualStyleBackColor = False
        '
        'BTN_SA68
        '
        Me.BTN_SA68.BackColor = System.Drawing.Color.Red
        Me.BTN_SA68.ForeColor = System.Drawing.Color.White
        Me.BTN_SA68.Location = New System.Drawing.Point(560, 339)
        Me.BTN_SA68.Name = "BTN_SA68"
        Me.BTN_SA68.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA68.TabIndex = 1408
        Me.BTN_SA68.Text = "68"
        Me.BTN_SA68.UseVisualStyleBackColor = False
        '
        'BTN_SA67
        '
        Me.BTN_SA67.BackColor = System.Drawing.Color.Red
        Me.BTN_SA67.ForeColor = System.Drawing.Color.White
        Me.BTN_SA67.Location = New System.Drawing.Point(560, 298)
        Me.BTN_SA67.Name = "BTN_SA67"
        Me.BTN_SA67.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA67.TabIndex = 1407
        Me.BTN_SA67.Text = "67"
        Me.BTN_SA67.UseVisualStyleBackColor = False
        '
        'BTN_SA66
        '
        Me.BTN_SA66.BackColor = System.Drawing.Color.Red
        Me.BTN_SA66.ForeColor = System.Drawing.Color.White
        Me.BTN_SA66.Location = New System.Drawing.Point(560, 257)
        Me.BTN_SA66.Name = "BTN_SA66"
        Me.BTN_SA66.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA66.TabIndex = 1406
        Me.BTN_SA66.Text = "66"
        Me.BTN_SA66.UseVisualStyleBackColor = False
        '
        'BTN_SA65
        '
        Me.BTN_SA65.BackColor = System.Drawing.Color.Lime
        Me.BTN_SA65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SA65.ForeColor = System.Drawing.Color.Black
        Me.BTN_SA65.Location = New System.Drawing.Point(560, 216)
        Me.BTN_SA65.Name = "BTN_SA65"
        Me.BTN_SA65.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA65.TabIndex = 1405
        Me.BTN_SA65.Text = "65"
        Me.BTN_SA65.UseVisualStyleBackColor = False
        '
        'BTN_SA64
        '
        Me.BTN_SA64.BackColor = System.Drawing.Color.Red
        Me.BTN_SA64.ForeColor = System.Drawing.Color.White
        Me.BTN_SA64.Location = New System.Drawing.Point(560, 175)
        Me.BTN_SA64.Name = "BTN_SA64"
        Me.BTN_SA64.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA64.TabIndex = 1404
        Me.BTN_SA64.Text = "64"
        Me.BTN_SA64.UseVisualStyleBackColor = False
        '
        'LBL_SA64
        '
        Me.LBL_SA64.AutoSize = True
        Me.LBL_SA64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA64.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA64.Location = New System.Drawing.Point(643, 182)
        Me.LBL_SA64.Name = "LBL_SA64"
        Me.LBL_SA64.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA64.TabIndex = 1388
        Me.LBL_SA64.Text = "LBL SA64"
        Me.LBL_SA64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA64
        '
        Me.COMBO_SA64.FormattingEnabled = True
        Me.COMBO_SA64.Location = New System.Drawing.Point(495, 178)
        Me.COMBO_SA64.Name = "COMBO_SA64"
        Me.COMBO_SA64.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA64.TabIndex = 1389
        Me.COMBO_SA64.Text = "64"
        '
        'LBL_SA65
        '
        Me.LBL_SA65.AutoSize = True
        Me.LBL_SA65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA65.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA65.Location = New System.Drawing.Point(643, 223)
        Me.LBL_SA65.Name = "LBL_SA65"
        Me.LBL_SA65.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA65.TabIndex = 1390
        Me.LBL_SA65.Text = "LBL SA65"
        Me.LBL_SA65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA65
        '
        Me.COMBO_SA65.FormattingEnabled = True
        Me.COMBO_SA65.Location = New System.Drawing.Point(495, 219)
        Me.COMBO_SA65.Name = "COMBO_SA65"
        Me.COMBO_SA65.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA65.TabIndex = 1391
        Me.COMBO_SA65.Text = "65"
        '
        'LBL_SA66
        '
        Me.LBL_SA66.AutoSize = True
        Me.LBL_SA66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA66.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA66.Location = New System.Drawing.Point(643, 264)
        Me.LBL_SA66.Name = "LBL_SA66"
        Me.LBL_SA66.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA66.TabIndex = 1392
        Me.LBL_SA66.Text = "LBL SA66"
        Me.LBL_SA66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA66
        '
        Me.COMBO_SA66.FormattingEnabled = True
        Me.COMBO_SA66.Location = New System.Drawing.Point(495, 260)
        Me.COMBO_SA66.Name = "COMBO_SA66"
        Me.COMBO_SA66.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA66.TabIndex = 1393
        Me.COMBO_SA66.Text = "66"
        '
        'LBL_SA71
        '
        Me.LBL_SA71.AutoSize = True
        Me.LBL_SA71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA71.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA71.Location = New System.Drawing.Point(643, 469)
        Me.LBL_SA71.Name = "LBL_SA71"
        Me.LBL_SA71.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA71.TabIndex = 1394
        Me.LBL_SA71.Text = "LBL SA71"
        Me.LBL_SA71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA71
        '
        Me.COMBO_SA71.FormattingEnabled = True
        Me.COMBO_SA71.Location = New System.Drawing.Point(495, 465)
        Me.COMBO_SA71.Name = "COMBO_SA71"
        Me.COMBO_SA71.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA71.TabIndex = 1395
        Me.COMBO_SA71.Text = "71"
        '
        'LBL_SA70
        '
        Me.LBL_SA70.AutoSize = True
        Me.LBL_SA70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA70.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA70.Location = New System.Drawing.Point(643, 428)
        Me.LBL_SA70.Name = "LBL_SA70"
        Me.LBL_SA70.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA70.TabIndex = 1396
        Me.LBL_SA70.Text = "LBL SA70"
        Me.LBL_SA70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA70
        '
        Me.COMBO_SA70.FormattingEnabled = True
        Me.COMBO_SA70.Location = New System.Drawing.Point(495, 424)
        Me.COMBO_SA70.Name = "COMBO_SA70"
        Me.COMBO_SA70.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA70.TabIndex = 1397
        Me.COMBO_SA70.Text = "70"
        '
        'LBL_SA69
        '
        Me.LBL_SA69.AutoSize = True
        Me.LBL_SA69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA69.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA69.Location = New System.Drawing.Point(643, 387)
        Me.LBL_SA69.Name = "LBL_SA69"
        Me.LBL_SA69.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA69.TabIndex = 1398
        Me.LBL_SA69.Text = "LBL SA69"
        Me.LBL_SA69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA69
        '
        Me.COMBO_SA69.FormattingEnabled = True
        Me.COMBO_SA69.Location = New System.Drawing.Point(495, 383)
        Me.COMBO_SA69.Name = "COMBO_SA69"
        Me.COMBO_SA69.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA69.TabIndex = 1399
        Me.COMBO_SA69.Text = "69"
        '
        'LBL_SA68
        '
        Me.LBL_SA68.AutoSize = True
        Me.LBL_SA68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA68.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA68.Location = New System.Drawing.Point(643, 346)
        Me.LBL_SA68.Name = "LBL_SA68"
        Me.LBL_SA68.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA68.TabIndex = 1400
        Me.LBL_SA68.Text = "LBL SA68"
        Me.LBL_SA68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA68
        '
        Me.COMBO_SA68.FormattingEnabled = True
        Me.COMBO_SA68.Location = New System.Drawing.Point(495, 342)
        Me.COMBO_SA68.Name = "COMBO_SA68"
        Me.COMBO_SA68.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA68.TabIndex = 1401
        Me.COMBO_SA68.Text = "68"
        '
        'LBL_SA67
        '
        Me.LBL_SA67.AutoSize = True
        Me.LBL_SA67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA67.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA67.Location = New System.Drawing.Point(643, 305)
        Me.LBL_SA67.Name = "LBL_SA67"
        Me.LBL_SA67.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA67.TabIndex = 1402
        Me.LBL_SA67.Text = "LBL SA67"
        Me.LBL_SA67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA67
        '
        Me.COMBO_SA67.FormattingEnabled = True
        Me.COMBO_SA67.Location = New System.Drawing.Point(495, 301)
        Me.COMBO_SA67.Name = "COMBO_SA67"
        Me.COMBO_SA67.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA67.TabIndex = 1403
        Me.COMBO_SA67.Text = "67"
        '
        'BTN_SA63
        '
        Me.BTN_SA63.BackColor = System.Drawing.Color.Red
        Me.BTN_SA63.ForeColor = System.Drawing.Color.White
        Me.BTN_SA63.Location = New System.Drawing.Point(560, 134)
        Me.BTN_SA63.Name = "BTN_SA63"
        Me.BTN_SA63.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA63.TabIndex = 1387
        Me.BTN_SA63.Text = "63"
        Me.BTN_SA63.UseVisualStyleBackColor = False
        '
        'BTN_SA62
        '
        Me.BTN_SA62.BackColor = System.Drawing.Color.Red
        Me.BTN_SA62.ForeColor = System.Drawing.Color.White
        Me.BTN_SA62.Location = New System.Drawing.Point(560, 93)
        Me.BTN_SA62.Name = "BTN_SA62"
        Me.BTN_SA62.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA62.TabIndex = 1386
        Me.BTN_SA62.Text = "62"
        Me.BTN_SA62.UseVisualStyleBackColor = False
        '
        'BTN_SA61
        '
        Me.BTN_SA61.BackColor = System.Drawing.Color.Red
        Me.BTN_SA61.ForeColor = System.Drawing.Color.White
        Me.BTN_SA61.Location = New System.Drawing.Point(560, 52)
        Me.BTN_SA61.Name = "BTN_SA61"
        Me.BTN_SA61.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA61.TabIndex = 1385
        Me.BTN_SA61.Text = "61"
        Me.BTN_SA61.UseVisualStyleBackColor = False
        '
        'BTN_SA60
        '
        Me.BTN_SA60.BackColor = System.Drawing.Color.Red
        Me.BTN_SA60.ForeColor = System.Drawing.Color.White
        Me.BTN_SA60.Location = New System.Drawing.Point(560, 11)
        Me.BTN_SA60.Name = "BTN_SA60"
        Me.BTN_SA60.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA60.TabIndex = 1384
        Me.BTN_SA60.Text = "60"
        Me.BTN_SA60.UseVisualStyleBackColor = False
        '
        'LBL_SA60
        '
        Me.LBL_SA60.AutoSize = True
        Me.LBL_SA60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA60.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA60.Location = New System.Drawing.Point(643, 18)
        Me.LBL_SA60.Name = "LBL_SA60"
        Me.LBL_SA60.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA60.TabIndex = 1376
        Me.LBL_SA60.Text = "LBL SA60"
        Me.LBL_SA60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA60
        '
        Me.COMBO_SA60.FormattingEnabled = True
        Me.COMBO_SA60.Location = New System.Drawing.Point(495, 14)
        Me.COMBO_SA60.Name = "COMBO_SA60"
        Me.COMBO_SA60.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA60.TabIndex = 1377
        Me.COMBO_SA60.Text = "60"
        '
        'LBL_SA61
        '
        Me.LBL_SA61.AutoSize = True
        Me.LBL_SA61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA61.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA61.Location = New System.Drawing.Point(643, 59)
        Me.LBL_SA61.Name = "LBL_SA61"
        Me.LBL_SA61.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA61.TabIndex = 1378
        Me.LBL_SA61.Text = "LBL SA61"
        Me.LBL_SA61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA61
        '
        Me.COMBO_SA61.FormattingEnabled = True
        Me.COMBO_SA61.Location = New System.Drawing.Point(495, 55)
        Me.COMBO_SA61.Name = "COMBO_SA61"
        Me.COMBO_SA61.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA61.TabIndex = 1379
        Me.COMBO_SA61.Text = "61"
        '
        'LBL_SA62
        '
        Me.LBL_SA62.AutoSize = True
        Me.LBL_SA62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA62.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA62.Location = New System.Drawing.Point(643, 100)
        Me.LBL_SA62.Name = "LBL_SA62"
        Me.LBL_SA62.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA62.TabIndex = 1380
        Me.LBL_SA62.Text = "LBL SA62"
        Me.LBL_SA62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA62
        '
        Me.COMBO_SA62.FormattingEnabled = True
        Me.COMBO_SA62.Location = New System.Drawing.Point(495, 96)
        Me.COMBO_SA62.Name = "COMBO_SA62"
        Me.COMBO_SA62.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA62.TabIndex = 1381
        Me.COMBO_SA62.Text = "62"
        '
        'LBL_SA63
        '
        Me.LBL_SA63.AutoSize = True
        Me.LBL_SA63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA63.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA63.Location = New System.Drawing.Point(643, 141)
        Me.LBL_SA63.Name = "LBL_SA63"
        Me.LBL_SA63.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA63.TabIndex = 1382
        Me.LBL_SA63.Text = "LBL SA63"
        Me.LBL_SA63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA63
        '
        Me.COMBO_SA63.FormattingEnabled = True
        Me.COMBO_SA63.Location = New System.Drawing.Point(495, 137)
        Me.COMBO_SA63.Name = "COMBO_SA63"
        Me.COMBO_SA63.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA63.TabIndex = 1383
        Me.COMBO_SA63.Text = "63"
        '
        'BTN_SA59
        '
        Me.BTN_SA59.BackColor = System.Drawing.Color.Red
        Me.BTN_SA59.ForeColor = System.Drawing.Color.White
        Me.BTN_SA59.Location = New System.Drawing.Point(69, 462)
        Me.BTN_SA59.Name = "BTN_SA59"
        Me.BTN_SA59.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA59.TabIndex = 1375
        Me.BTN_SA59.Text = "59"
        Me.BTN_SA59.UseVisualStyleBackColor = False
        '
        'BTN_SA58
        '
        Me.BTN_SA58.BackColor = System.Drawing.Color.Red
        Me.BTN_SA58.ForeColor = System.Drawing.Color.White
        Me.BTN_SA58.Location = New System.Drawing.Point(69, 421)
        Me.BTN_SA58.Name = "BTN_SA58"
        Me.BTN_SA58.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA58.TabIndex = 1374
        Me.BTN_SA58.Text = "58"
        Me.BTN_SA58.UseVisualStyleBackColor = False
        '
        'BTN_SA57
        '
        Me.BTN_SA57.BackColor = System.Drawing.Color.Red
        Me.BTN_SA57.ForeColor = System.Drawing.Color.White
        Me.BTN_SA57.Location = New System.Drawing.Point(69, 380)
        Me.BTN_SA57.Name = "BTN_SA57"
        Me.BTN_SA57.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA57.TabIndex = 1373
        Me.BTN_SA57.Text = "57"
        Me.BTN_SA57.UseVisualStyleBackColor = False
        '
        'BTN_SA56
        '
        Me.BTN_SA56.BackColor = System.Drawing.Color.Red
        Me.BTN_SA56.ForeColor = System.Drawing.Color.White
        Me.BTN_SA56.Location = New System.Drawing.Point(69, 339)
        Me.BTN_SA56.Name = "BTN_SA56"
        Me.BTN_SA56.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA56.TabIndex = 1372
        Me.BTN_SA56.Text = "56"
        Me.BTN_SA56.UseVisualStyleBackColor = False
        '
        'BTN_SA55
        '
        Me.BTN_SA55.BackColor = System.Drawing.Color.Red
        Me.BTN_SA55.ForeColor = System.Drawing.Color.White
        Me.BTN_SA55.Location = New System.Drawing.Point(69, 298)
        Me.BTN_SA55.Name = "BTN_SA55"
        Me.BTN_SA55.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA55.TabIndex = 1371
        Me.BTN_SA55.Text = "55"
        Me.BTN_SA55.UseVisualStyleBackColor = False
        '
        'BTN_SA54
        '
        Me.BTN_SA54.BackColor = System.Drawing.Color.Red
        Me.BTN_SA54.ForeColor = System.Drawing.Color.White
        Me.BTN_SA54.Location = New System.Drawing.Point(69, 257)
        Me.BTN_SA54.Name = "BTN_SA54"
        Me.BTN_SA54.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA54.TabIndex = 1370
        Me.BTN_SA54.Text = "54"
        Me.BTN_SA54.UseVisualStyleBackColor = False
        '
        'BTN_SA53
        '
        Me.BTN_SA53.BackColor = System.Drawing.Color.Red
        Me.BTN_SA53.ForeColor = System.Drawing.Color.White
        Me.BTN_SA53.Location = New System.Drawing.Point(69, 216)
        Me.BTN_SA53.Name = "BTN_SA53"
        Me.BTN_SA53.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA53.TabIndex = 1369
        Me.BTN_SA53.Text = "53"
        Me.BTN_SA53.UseVisualStyleBackColor = False
        '
        'BTN_SA52
        '
        Me.BTN_SA52.BackColor = System.Drawing.Color.Red
        Me.BTN_SA52.ForeColor = System.Drawing.Color.White
        Me.BTN_SA52.Location = New System.Drawing.Point(69, 175)
        Me.BTN_SA52.Name = "BTN_SA52"
        Me.BTN_SA52.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA52.TabIndex = 1368
        Me.BTN_SA52.Text = "52"
        Me.BTN_SA52.UseVisualStyleBackColor = False
        '
        'BTN_SA51
        '
        Me.BTN_SA51.BackColor = System.Drawing.Color.Red
        Me.BTN_SA51.ForeColor = System.Drawing.Color.White
        Me.BTN_SA51.Location = New System.Drawing.Point(69, 134)
        Me.BTN_SA51.Name = "BTN_SA51"
        Me.BTN_SA51.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA51.TabIndex = 1367
        Me.BTN_SA51.Text = "51"
        Me.BTN_SA51.UseVisualStyleBackColor = False
        '
        'BTN_SA50
        '
        Me.BTN_SA50.BackColor = System.Drawing.Color.Red
        Me.BTN_SA50.ForeColor = System.Drawing.Color.White
        Me.BTN_SA50.Location = New System.Drawing.Point(69, 93)
        Me.BTN_SA50.Name = "BTN_SA50"
        Me.BTN_SA50.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA50.TabIndex = 1366
        Me.BTN_SA50.Text = "50"
        Me.BTN_SA50.UseVisualStyleBackColor = False
        '
        'BTN_SA49
        '
        Me.BTN_SA49.BackColor = System.Drawing.Color.Lime
        Me.BTN_SA49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SA49.ForeColor = System.Drawing.Color.Black
        Me.BTN_SA49.Location = New System.Drawing.Point(69, 52)
        Me.BTN_SA49.Name = "BTN_SA49"
        Me.BTN_SA49.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA49.TabIndex = 1365
        Me.BTN_SA49.Text = "49"
        Me.BTN_SA49.UseVisualStyleBackColor = False
        '
        'BTN_SA48
        '
        Me.BTN_SA48.BackColor = System.Drawing.Color.Red
        Me.BTN_SA48.ForeColor = System.Drawing.Color.White
        Me.BTN_SA48.Location = New System.Drawing.Point(69, 11)
        Me.BTN_SA48.Name = "BTN_SA48"
        Me.BTN_SA48.Size = New System.Drawing.Size(77, 30)
        Me.BTN_SA48.TabIndex = 1364
        Me.BTN_SA48.Text = "48"
        Me.BTN_SA48.UseVisualStyleBackColor = False
        '
        'LBL_SA48
        '
        Me.LBL_SA48.AutoSize = True
        Me.LBL_SA48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA48.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA48.Location = New System.Drawing.Point(152, 18)
        Me.LBL_SA48.Name = "LBL_SA48"
        Me.LBL_SA48.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA48.TabIndex = 1362
        Me.LBL_SA48.Text = "LBL SA48"
        Me.LBL_SA48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA48
        '
        Me.COMBO_SA48.FormattingEnabled = True
        Me.COMBO_SA48.Location = New System.Drawing.Point(4, 14)
        Me.COMBO_SA48.Name = "COMBO_SA48"
        Me.COMBO_SA48.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA48.TabIndex = 1363
        Me.COMBO_SA48.Text = "48"
        '
        'COMBO_SA49
        '
        Me.COMBO_SA49.FormattingEnabled = True
        Me.COMBO_SA49.Location = New System.Drawing.Point(4, 55)
        Me.COMBO_SA49.Name = "COMBO_SA49"
        Me.COMBO_SA49.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA49.TabIndex = 1341
        Me.COMBO_SA49.Text = "49"
        '
        'LBL_SA49
        '
        Me.LBL_SA49.AutoSize = True
        Me.LBL_SA49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA49.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA49.Location = New System.Drawing.Point(152, 59)
        Me.LBL_SA49.Name = "LBL_SA49"
        Me.LBL_SA49.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA49.TabIndex = 1340
        Me.LBL_SA49.Text = "LBL SA49"
        Me.LBL_SA49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SA50
        '
        Me.LBL_SA50.AutoSize = True
        Me.LBL_SA50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA50.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA50.Location = New System.Drawing.Point(152, 100)
        Me.LBL_SA50.Name = "LBL_SA50"
        Me.LBL_SA50.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA50.TabIndex = 1342
        Me.LBL_SA50.Text = "LBL SA50"
        Me.LBL_SA50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA50
        '
        Me.COMBO_SA50.FormattingEnabled = True
        Me.COMBO_SA50.Location = New System.Drawing.Point(4, 96)
        Me.COMBO_SA50.Name = "COMBO_SA50"
        Me.COMBO_SA50.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA50.TabIndex = 1343
        Me.COMBO_SA50.Text = "50"
        '
        'LBL_SA51
        '
        Me.LBL_SA51.AutoSize = True
        Me.LBL_SA51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA51.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA51.Location = New System.Drawing.Point(152, 141)
        Me.LBL_SA51.Name = "LBL_SA51"
        Me.LBL_SA51.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA51.TabIndex = 1344
        Me.LBL_SA51.Text = "LBL SA51"
        Me.LBL_SA51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA51
        '
        Me.COMBO_SA51.FormattingEnabled = True
        Me.COMBO_SA51.Location = New System.Drawing.Point(4, 137)
        Me.COMBO_SA51.Name = "COMBO_SA51"
        Me.COMBO_SA51.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA51.TabIndex = 1345
        Me.COMBO_SA51.Text = "51"
        '
        'LBL_SA52
        '
        Me.LBL_SA52.AutoSize = True
        Me.LBL_SA52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA52.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA52.Location = New System.Drawing.Point(152, 182)
        Me.LBL_SA52.Name = "LBL_SA52"
        Me.LBL_SA52.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA52.TabIndex = 1346
        Me.LBL_SA52.Text = "LBL SA52"
        Me.LBL_SA52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA52
        '
        Me.COMBO_SA52.FormattingEnabled = True
        Me.COMBO_SA52.Location = New System.Drawing.Point(4, 178)
        Me.COMBO_SA52.Name = "COMBO_SA52"
        Me.COMBO_SA52.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA52.TabIndex = 1347
        Me.COMBO_SA52.Text = "52"
        '
        'LBL_SA53
        '
        Me.LBL_SA53.AutoSize = True
        Me.LBL_SA53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA53.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA53.Location = New System.Drawing.Point(152, 223)
        Me.LBL_SA53.Name = "LBL_SA53"
        Me.LBL_SA53.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA53.TabIndex = 1348
        Me.LBL_SA53.Text = "LBL SA53"
        Me.LBL_SA53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA53
        '
        Me.COMBO_SA53.FormattingEnabled = True
        Me.COMBO_SA53.Location = New System.Drawing.Point(4, 219)
        Me.COMBO_SA53.Name = "COMBO_SA53"
        Me.COMBO_SA53.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA53.TabIndex = 1349
        Me.COMBO_SA53.Text = "53"
        '
        'LBL_SA54
        '
        Me.LBL_SA54.AutoSize = True
        Me.LBL_SA54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA54.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA54.Location = New System.Drawing.Point(152, 264)
        Me.LBL_SA54.Name = "LBL_SA54"
        Me.LBL_SA54.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA54.TabIndex = 1350
        Me.LBL_SA54.Text = "LBL SA54"
        Me.LBL_SA54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA54
        '
        Me.COMBO_SA54.FormattingEnabled = True
        Me.COMBO_SA54.Location = New System.Drawing.Point(4, 260)
        Me.COMBO_SA54.Name = "COMBO_SA54"
        Me.COMBO_SA54.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA54.TabIndex = 1351
        Me.COMBO_SA54.Text = "54"
        '
        'LBL_SA55
        '
        Me.LBL_SA55.AutoSize = True
        Me.LBL_SA55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA55.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA55.Location = New System.Drawing.Point(152, 305)
        Me.LBL_SA55.Name = "LBL_SA55"
        Me.LBL_SA55.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA55.TabIndex = 1352
        Me.LBL_SA55.Text = "LBL SA55"
        Me.LBL_SA55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA55
        '
        Me.COMBO_SA55.FormattingEnabled = True
        Me.COMBO_SA55.Location = New System.Drawing.Point(4, 301)
        Me.COMBO_SA55.Name = "COMBO_SA55"
        Me.COMBO_SA55.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA55.TabIndex = 1353
        Me.COMBO_SA55.Text = "55"
        '
        'LBL_SA56
        '
        Me.LBL_SA56.AutoSize = True
        Me.LBL_SA56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA56.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA56.Location = New System.Drawing.Point(152, 346)
        Me.LBL_SA56.Name = "LBL_SA56"
        Me.LBL_SA56.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA56.TabIndex = 1354
        Me.LBL_SA56.Text = "LBL SA56"
        Me.LBL_SA56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA56
        '
        Me.COMBO_SA56.FormattingEnabled = True
        Me.COMBO_SA56.Location = New System.Drawing.Point(4, 342)
        Me.COMBO_SA56.Name = "COMBO_SA56"
        Me.COMBO_SA56.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA56.TabIndex = 1355
        Me.COMBO_SA56.Text = "56"
        '
        'LBL_SA57
        '
        Me.LBL_SA57.AutoSize = True
        Me.LBL_SA57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA57.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA57.Location = New System.Drawing.Point(152, 387)
        Me.LBL_SA57.Name = "LBL_SA57"
        Me.LBL_SA57.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA57.TabIndex = 1356
        Me.LBL_SA57.Text = "LBL SA57"
        Me.LBL_SA57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA57
        '
        Me.COMBO_SA57.FormattingEnabled = True
        Me.COMBO_SA57.Location = New System.Drawing.Point(4, 383)
        Me.COMBO_SA57.Name = "COMBO_SA57"
        Me.COMBO_SA57.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA57.TabIndex = 1357
        Me.COMBO_SA57.Text = "57"
        '
        'LBL_SA58
        '
        Me.LBL_SA58.AutoSize = True
        Me.LBL_SA58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA58.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA58.Location = New System.Drawing.Point(152, 428)
        Me.LBL_SA58.Name = "LBL_SA58"
        Me.LBL_SA58.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA58.TabIndex = 1358
        Me.LBL_SA58.Text = "LBL SA58"
        Me.LBL_SA58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA58
        '
        Me.COMBO_SA58.FormattingEnabled = True
        Me.COMBO_SA58.Location = New System.Drawing.Point(4, 424)
        Me.COMBO_SA58.Name = "COMBO_SA58"
        Me.COMBO_SA58.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA58.TabIndex = 1359
        Me.COMBO_SA58.Text = "58"
        '
        'LBL_SA59
        '
        Me.LBL_SA59.AutoSize = True
        Me.LBL_SA59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SA59.ForeColor = System.Drawing.Color.Black
        Me.LBL_SA59.Location = New System.Drawing.Point(152, 469)
        Me.LBL_SA59.Name = "LBL_SA59"
        Me.LBL_SA59.Size = New System.Drawing.Size(66, 16)
        Me.LBL_SA59.TabIndex = 1360
        Me.LBL_SA59.Text = "LBL SA59"
        Me.LBL_SA59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SA59
        '
        Me.COMBO_SA59.FormattingEnabled = True
        Me.COMBO_SA59.Location = New System.Drawing.Point(3, 465)
        Me.COMBO_SA59.Name = "COMBO_SA59"
        Me.COMBO_SA59.Size = New System.Drawing.Size(59, 24)
        Me.COMBO_SA59.TabIndex = 1361
        Me.COMBO_SA59.Text = "59"
        '
        'SA4
        '
        Me.SA4.BackColor = System.Drawing.Color.Silver
        Me.SA4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SA4.Controls.Add(Me.BTN_SA100)
        Me.SA4.Controls.Add(Me.BTN_SA99)
        Me.SA4.Controls.Add(Me.BTN_SA98)
        Me.SA4.Controls.Add(Me.BTN_SA97)
        Me.SA4.Controls.Add(Me.BTN_SA96)
        Me.SA4.Controls.Add(Me.LBL_SA96)
        Me.SA4.Controls.Add(Me.COMBO_SA96)
        Me.SA4.Controls.Add(Me.COMBO_SA97)
        Me.SA4.Controls.Add(Me.LBL_SA97)
        Me.SA4.Controls.Add(Me.LBL_SA98)
        Me.SA4.Controls.Add(Me.COMBO_SA98)
        Me.SA4.Controls.Add(Me.LBL_SA99)
        Me.SA4.Controls.Add(Me.COMBO_SA99)
        Me.SA4.Controls.Add(Me.LBL_SA100)
        Me.SA4.Controls.Add(Me.COMBO_SA100)
        Me.SA4.Location = New System.Drawing.Point(4, 25)
        Me.SA4.Name = "SA4"
        Me.SA4.Size = New System.Drawing.Size(986, 512)
        Me.SA4.TabIndex = 2
        Me.SA4.Text = "SA4"
        '
        'LBL_Comando_Saidas_Analogicas
        '
        Me.LBL_Comando_Saidas_Analogicas.AutoSize = True
        Me.LBL_Comando_Saidas_Analogicas.BackColor = System.Drawing.Color.Yellow
        Me.LBL_Comando_Saidas_Analogicas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_Comando_Saidas_Analogicas.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Comando_Saidas_Analogicas.ForeColor = System.Drawing.Color.Red
        Me.LBL_Comando_Saidas_Analogicas.Location = New System.Drawing.Point(229, 40)
        Me.LBL_Comando_Saidas_Analogicas.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBL_Comando_Saidas_Analogicas.Name = "LBL_Comando_Saidas_Analogicas"
        Me.LBL_Comando_Saidas_Analogicas.Size = New System.Drawing.Size(202, 22)
        Me.LBL_Comando_Saidas_Analogicas.TabIndex = 1297
        Me.LBL_Comando_Saidas_Analogicas.Text = " COMANDANDO MANUAL"
        Me.LBL_Comando_Saidas_Analogicas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Silver
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TOOL_SAIR, Me.TOOL_Teclado, Me.TOOL_DESAB_TODAS, Me.TOOL_Atualiza, Me.TOOL_Comando, Me.TOOL_Salva})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1014, 24)
        Me.MenuStrip1.TabIndex = 1926
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TOOL_SAIR
        '
        Me.TOOL_SAIR.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_SAIR.Name = "TOOL_SAIR"
        Me.TOOL_SAIR.Size = New System.Drawing.Size(38, 20)
        Me.TOOL_SAIR.Text = "Sair"
        '
        'TOOL_Teclado
        '
        Me.TOOL_Teclado.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_Teclado.Name = "TOOL_Teclado"
        Me.TOOL_Teclado.Size = New System.Drawing.Size(59, 20)
        Me.TOOL_Teclado.Text = "Teclado"
        '
        'TOOL_DESAB_TODAS
        '
        Me.TOOL_DESAB_TODAS.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_DESAB_TODAS.Name = "TOOL_DESAB_TODAS"
        Me.TOOL_DESAB_TODAS.Size = New System.Drawing.Size(103, 20)
        Me.TOOL_DESAB_TODAS.Text = "Desabilita Todas"
        '
        'TOOL_Atualiza
        '
        Me.TOOL_Atualiza.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_Atualiza.Name = "TOOL_Atualiza"
        Me.TOOL_Atualiza.Size = New System.Drawing.Size(61, 20)
        Me.TOOL_Atualiza.Text = "Atualiza"
        '
        'TOOL_Comando
        '
        Me.TOOL_Comando.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_Comando.Name = "TOOL_Comando"
        Me.TOOL_Comando.Size = New System.Drawing.Size(115, 20)
        Me.TOOL_Comando.Text = "Comando Manual"
        '
        'TOOL_Salva
        '
        Me.TOOL_Salva.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TOOL_Salva.Name = "TOOL_Salva"
        Me.TOOL_Salva.Size = New System.Drawing.Size(46, 20)
        Me.TOOL_Salva.Text = "Salva"
        '
        'TIMER_IHM_SA
        '
        Me.TIMER_IHM_SA.Interval = 1000
        '
        'FRM_S_Analogicas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1014, 671)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TABCONF_S_Analog)
        Me.Controls.Add(Me.LBL_Comando_Saidas_Analogicas)
        Me.Controls.Add(Me.LBL_Salvando_SA)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FRM_S_Analogicas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SAÍDAS ANALÓGICAS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SA3.ResumeLayout(False)
        Me.SA3.PerformLayout()
        Me.TABCONF_S_Analog.ResumeLayout(False)
        Me.SA0.ResumeLayout(False)
        Me.SA0.PerformLayout()
        Me.SA1.ResumeLayout(False)
        Me.SA1.PerformLayout()
        Me.SA2.ResumeLayout(False)
        Me.SA2.PerformLayout()
        Me.SA4.ResumeLayout(False)
        Me.SA4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

Partial Class FRM_E_Analogicas
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LBL_Salvando_EA = New System.Windows.Forms.Label()
        Me.TABCONF_E_Analog = New System.Windows.Forms.TabControl()
        Me.EA0 = New System.Windows.Forms.TabPage()
        Me.COMBO_EA16 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA16 = New System.Windows.Forms.Label()
        Me.LBL_VEA17 = New System.Windows.Forms.Label()
        Me.LBL_EA17 = New System.Windows.Forms.Label()
        Me.COMBO_EA17 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA18 = New System.Windows.Forms.Label()
        Me.LBL_EA18 = New System.Windows.Forms.Label()
        Me.COMBO_EA18 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA19 = New System.Windows.Forms.Label()
        Me.LBL_VEA20 = New System.Windows.Forms.Label()
        Me.LBL_VEA21 = New System.Windows.Forms.Label()
        Me.LBL_VEA22 = New System.Windows.Forms.Label()
        Me.LBL_VEA23 = New System.Windows.Forms.Label()
        Me.COMBO_EA19 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA19 = New System.Windows.Forms.Label()
        Me.COMBO_EA20 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA23 = New System.Windows.Forms.Label()
        Me.LBL_EA20 = New System.Windows.Forms.Label()
        Me.COMBO_EA23 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA22 = New System.Windows.Forms.Label()
        Me.COMBO_EA21 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA16 = New System.Windows.Forms.Label()
        Me.COMBO_EA22 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA21 = New System.Windows.Forms.Label()
        Me.LBL_VEA1 = New System.Windows.Forms.Label()
        Me.LBL_VEA2 = New System.Windows.Forms.Label()
        Me.LBL_VEA3 = New System.Windows.Forms.Label()
        Me.LBL_VEA4 = New System.Windows.Forms.Label()
        Me.LBL_VEA5 = New System.Windows.Forms.Label()
        Me.LBL_VEA6 = New System.Windows.Forms.Label()
        Me.LBL_VEA7 = New System.Windows.Forms.Label()
        Me.LBL_VEA8 = New System.Windows.Forms.Label()
        Me.LBL_VEA9 = New System.Windows.Forms.Label()
        Me.LBL_VEA10 = New System.Windows.Forms.Label()
        Me.LBL_VEA11 = New System.Windows.Forms.Label()
        Me.LBL_VEA12 = New System.Windows.Forms.Label()
        Me.LBL_VEA13 = New System.Windows.Forms.Label()
        Me.LBL_VEA14 = New System.Windows.Forms.Label()
        Me.LBL_VEA15 = New System.Windows.Forms.Label()
        Me.LBL_VEA0 = New System.Windows.Forms.Label()
        Me.LBL_EA0 = New System.Windows.Forms.Label()
        Me.COMBO_EA0 = New System.Windows.Forms.ComboBox()
        Me.COMBO_EA1 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA1 = New System.Windows.Forms.Label()
        Me.LBL_EA2 = New System.Windows.Forms.Label()
        Me.COMBO_EA2 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA3 = New System.Windows.Forms.Label()
        Me.COMBO_EA3 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA4 = New System.Windows.Forms.Label()
        Me.COMBO_EA4 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA5 = New System.Windows.Forms.Label()
        Me.COMBO_EA5 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA6 = New System.Windows.Forms.Label()
        Me.COMBO_EA6 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA7 = New System.Windows.Forms.Label()
        Me.COMBO_EA7 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA8 = New System.Windows.Forms.Label()
        Me.COMBO_EA8 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA9 = New System.Windows.Forms.Label()
        Me.COMBO_EA9 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA10 = New System.Windows.Forms.Label()
        Me.COMBO_EA10 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA11 = New System.Windows.Forms.Label()
        Me.COMBO_EA11 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA12 = New System.Windows.Forms.Label()
        Me.COMBO_EA12 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA13 = New System.Windows.Forms.Label()
        Me.COMBO_EA13 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA14 = New System.Windows.Forms.Label()
        Me.COMBO_EA14 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA15 = New System.Windows.Forms.Label()
        Me.COMBO_EA15 = New System.Windows.Forms.ComboBox()
        Me.EA1 = New System.Windows.Forms.TabPage()
        Me.LBL_EA47 = New System.Windows.Forms.Label()
        Me.COMBO_EA47 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA46 = New System.Windows.Forms.Label()
        Me.COMBO_EA46 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA40 = New System.Windows.Forms.Label()
        Me.LBL_EA45 = New System.Windows.Forms.Label()
        Me.LBL_VEA39 = New System.Windows.Forms.Label()
        Me.LBL_VEA40 = New System.Windows.Forms.Label()
        Me.COMBO_EA40 = New System.Windows.Forms.ComboBox()
        Me.COMBO_EA41 = New System.Windows.Forms.ComboBox()
        Me.COMBO_EA45 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA38 = New System.Windows.Forms.Label()
        Me.LBL_VEA41 = New System.Windows.Forms.Label()
        Me.LBL_EA39 = New System.Windows.Forms.Label()
        Me.LBL_EA41 = New System.Windows.Forms.Label()
        Me.LBL_EA44 = New System.Windows.Forms.Label()
        Me.LBL_VEA37 = New System.Windows.Forms.Label()
        Me.LBL_VEA42 = New System.Windows.Forms.Label()
        Me.LBL_VEA47 = New System.Windows.Forms.Label()
        Me.COMBO_EA39 = New System.Windows.Forms.ComboBox()
        Me.COMBO_EA42 = New System.Windows.Forms.ComboBox()
        Me.COMBO_EA44 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA43 = New System.Windows.Forms.Label()
        Me.LBL_VEA46 = New System.Windows.Forms.Label()
        Me.LBL_EA38 = New System.Windows.Forms.Label()
        Me.COMBO_EA37 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA42 = New System.Windows.Forms.Label()
        Me.LBL_EA43 = New System.Windows.Forms.Label()
        Me.COMBO_EA43 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA37 = New System.Windows.Forms.Label()
        Me.LBL_VEA44 = New System.Windows.Forms.Label()
        Me.COMBO_EA38 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA45 = New System.Windows.Forms.Label()
        Me.COMBO_EA33 = New System.Windows.Forms.ComboBox()
        Me.COMBO_EA34 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA33 = New System.Windows.Forms.Label()
        Me.LBL_EA34 = New System.Windows.Forms.Label()
        Me.COMBO_EA35 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA35 = New System.Windows.Forms.Label()
        Me.COMBO_EA36 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA36 = New System.Windows.Forms.Label()
        Me.LBL_VEA36 = New System.Windows.Forms.Label()
        Me.LBL_EA33 = New System.Windows.Forms.Label()
        Me.LBL_VEA35 = New System.Windows.Forms.Label()
        Me.LBL_VEA34 = New System.Windows.Forms.Label()
        Me.LBL_VEA32 = New System.Windows.Forms.Label()
        Me.COMBO_EA29 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA29 = New System.Windows.Forms.Label()
        Me.LBL_VEA31 = New System.Windows.Forms.Label()
        Me.LBL_EA32 = New System.Windows.Forms.Label()
        Me.LBL_VEA30 = New System.Windows.Forms.Label()
        Me.COMBO_EA30 = New System.Windows.Forms.ComboBox()
        Me.COMBO_EA32 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA29 = New System.Windows.Forms.Label()
        Me.LBL_EA30 = New System.Windows.Forms.Label()
        Me.LBL_EA31 = New System.Windows.Forms.Label()
        Me.COMBO_EA31 = New System.Windows.Forms.ComboBox()
        Me.COMBO_EA24 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA24 = New System.Windows.Forms.Label()
        Me.LBL_EA24 = New System.Windows.Forms.Label()
        Me.COMBO_EA28 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA27 = New System.Windows.Forms.Label()
        Me.LBL_EA28 = New System.Windows.Forms.Label()
        Me.COMBO_EA27 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA25 = New System.Windows.Forms.Label()
        Me.LBL_EA26 = New System.Windows.Forms.Label()
        Me.COMBO_EA26 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA26 = New System.Windows.Forms.Label()
        Me.LBL_EA25 = New System.Windows.Forms.Label()
        Me.LBL_VEA28 = New System.Windows.Forms.Label()
        Me.COMBO_EA25 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA27 = New System.Windows.Forms.Label()
        Me.EA2 = New System.Windows.Forms.TabPage()
        Me.LBL_VEA68 = New System.Windows.Forms.Label()
        Me.LBL_VEA69 = New System.Windows.Forms.Label()
        Me.LBL_VEA70 = New System.Windows.Forms.Label()
        Me.LBL_VEA71 = New System.Windows.Forms.Label()
        Me.LBL_VEA67 = New System.Windows.Forms.Label()
        Me.LBL_EA71 = New System.Windows.Forms.Label()
        Me.COMBO_EA71 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA70 = New System.Windows.Forms.Label()
        Me.COMBO_EA70 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA69 = New System.Windows.Forms.Label()
        Me.COMBO_EA69 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA68 = New System.Windows.Forms.Label()
        Me.COMBO_EA68 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA67 = New System.Windows.Forms.Label()
        Me.COMBO_EA67 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA66 = New System.Windows.Forms.Label()
        Me.LBL_VEA60 = New System.Windows.Forms.Label()
        Me.LBL_VEA61 = New System.Windows.Forms.Label()
        Me.LBL_VEA62 = New System.Windows.Forms.Label()
        Me.LBL_VEA63 = New System.Windows.Forms.Label()
        Me.LBL_VEA64 = New System.Windows.Forms.Label()
        Me.LBL_VEA65 = New System.Windows.Forms.Label()
        Me.LBL_EA60 = New System.Windows.Forms.Label()
        Me.COMBO_EA60 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA61 = New System.Windows.Forms.Label()
        Me.COMBO_EA61 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA62 = New System.Windows.Forms.Label()
        Me.COMBO_EA62 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA63 = New System.Windows.Forms.Label()
        Me.COMBO_EA63 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA64 = New System.Windows.Forms.Label()
        Me.COMBO_EA64 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA65 = New System.Windows.Forms.Label()
        Me.COMBO_EA65 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA66 = New System.Windows.Forms.Label()
        Me.COMBO_EA66 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA51 = New System.Windows.Forms.Label()
        Me.LBL_VEA52 = New System.Windows.Forms.Label()
        Me.LBL_VEA53 = New System.Windows.Forms.Label()
        Me.LBL_VEA54 = New System.Windows.Forms.Label()
        Me.LBL_VEA55 = New System.Windows.Forms.Label()
        Me.LBL_VEA56 = New System.Windows.Forms.Label()
        Me.LBL_VEA57 = New System.Windows.Forms.Label()
        Me.LBL_VEA58 = New System.Windows.Forms.Label()
        Me.LBL_VEA59 = New System.Windows.Forms.Label()
        Me.LBL_VEA50 = New System.Windows.Forms.Label()
        Me.LBL_EA50 = New System.Windows.Forms.Label()
        Me.COMBO_EA50 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA51 = New System.Windows.Forms.Label()
        Me.COMBO_EA51 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA52 = New System.Windows.Forms.Label()
        Me.COMBO_EA52 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA53 = New System.Windows.Forms.Label()
        Me.COMBO_EA53 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA54 = New System.Windows.Forms.Label()
        Me.COMBO_EA54 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA55 = New System.Windows.Forms.Label()
        Me.COMBO_EA55 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA56 = New System.Windows.Forms.Label()
        Me.COMBO_EA56 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA57 = New System.Windows.Forms.Label()
        Me.COMBO_EA57 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA58 = New System.Windows.Forms.Label()
        Me.COMBO_EA58 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA59 = New System.Windows.Forms.Label()
        Me.COMBO_EA59 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA49 = New System.Windows.Forms.Label()
        Me.LBL_EA49 = New System.Windows.Forms.Label()
        Me.COMBO_EA49 = New System.Windows.Forms.ComboBox()
        Me.COMBO_EA48 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA48 = New System.Windows.Forms.Label()
        Me.LBL_VEA48 = New System.Windows.Forms.Label()
        Me.EA3 = New System.Windows.Forms.TabPage()
        Me.LBL_VEA85 = New System.Windows.Forms.Label()
        Me.LBL_VEA86 = New System.Windows.Forms.Label()
        Me.LBL_VEA87 = New System.Windows.Forms.Label()
        Me.LBL_VEA88 = New System.Windows.Forms.Label()
        Me.LBL_VEA89 = New System.Windows.Forms.Label()
        Me.LBL_VEA90 = New System.Windows.Forms.Label()
        Me.LBL_VEA91 = New System.Windows.Forms.Label()
        Me.LBL_VEA92 = New System.Windows.Forms.Label()
        Me.LBL_VEA93 = New System.Windows.Forms.Label()
        Me.LBL_VEA94 = New System.Windows.Forms.Label()
        Me.LBL_VEA95 = New System.Windows.Forms.Label()
        Me.LBL_VEA84 = New System.Windows.Forms.Label()
        Me.LBL_EA95 = New System.Windows.Forms.Label()
        Me.COMBO_EA95 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA94 = New System.Windows.Forms.Label()
        Me.COMBO_EA94 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA93 = New System.Windows.Forms.Label()
        Me.COMBO_EA93 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA92 = New System.Windows.Forms.Label()
        Me.COMBO_EA92 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA91 = New System.Windows.Forms.Label()
        Me.COMBO_EA91 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA90 = New System.Windows.Forms.Label()
        Me.COMBO_EA90 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA89 = New System.Windows.Forms.Label()
        Me.COMBO_EA89 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA88 = New System.Windows.Forms.Label()
        Me.COMBO_EA88 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA87 = New System.Windows.Forms.Label()
        Me.COMBO_EA87 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA86 = New System.Windows.Forms.Label()
        Me.COMBO_EA86 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA85 = New System.Windows.Forms.Label()
        Me.COMBO_EA85 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA84 = New System.Windows.Forms.Label()
        Me.COMBO_EA84 = New System.Windows.Forms.ComboBox()
        Me.LBL_VEA83 = New System.Windows.Forms.Label()
        Me.LBL_VEA72 = New System.Windows.Forms.Label()
        Me.LBL_VEA73 = New System.Windows.Forms.Label()
        Me.LBL_VEA74 = New System.Windows.Forms.Label()
        Me.LBL_VEA75 = New System.Windows.Forms.Label()
        Me.LBL_VEA76 = New System.Windows.Forms.Label()
        Me.LBL_VEA77 = New System.Windows.Forms.Label()
        Me.LBL_VEA78 = New System.Windows.Forms.Label()
        Me.LBL_VEA79 = New System.Windows.Forms.Label()
        Me.LBL_VEA80 = New System.Windows.Forms.Label()
        Me.LBL_VEA81 = New System.Windows.Forms.Label()
        Me.LBL_VEA82 = New System.Windows.Forms.Label()
        Me.LBL_EA81 = New System.Windows.Forms.Label()
        Me.COMBO_EA81 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA80 = New System.Windows.Forms.Label()
        Me.COMBO_EA80 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA79 = New System.Windows.Forms.Label()
        Me.COMBO_EA79 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA78 = New System.Windows.Forms.Label()
        Me.COMBO_EA78 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA77 = New System.Windows.Forms.Label()
        Me.COMBO_EA77 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA76 = New System.Windows.Forms.Label()
        Me.COMBO_EA76 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA75 = New System.Windows.Forms.Label()
        Me.COMBO_EA75 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA74 = New System.Windows.Forms.Label()
        Me.COMBO_EA74 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA73 = New System.Windows.Forms.Label()
        Me.COMBO_EA73 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA72 = New System.Windows.Forms.Label()
        Me.COMBO_EA72 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA83 = New System.Windows.Forms.Label()
        Me.COMBO_EA83 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA82 = New System.Windows.Forms.Label()
        Me.COMBO_EA82 = New System.Windows.Forms.ComboBox()
        Me.EA4 = New System.Windows.Forms.TabPage()
        Me.LBL_VEA100 = New System.Windows.Forms.Label()
        Me.LBL_VEA96 = New System.Windows.Forms.Label()
        Me.LBL_VEA97 = New System.Windows.Forms.Label()
        Me.LBL_VEA98 = New System.Windows.Forms.Label()
        Me.LBL_VEA99 = New System.Windows.Forms.Label()
        Me.LBL_EA100 = New System.Windows.Forms.Label()
        Me.COMBO_EA100 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA99 = New System.Windows.Forms.Label()
        Me.COMBO_EA99 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA98 = New System.Windows.Forms.Label()
        Me.COMBO_EA98 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA97 = New System.Windows.Forms.Label()
        Me.COMBO_EA97 = New System.Windows.Forms.ComboBox()
        Me.LBL_EA96 = New System.Windows.Forms.Label()
        Me.COMBO_EA96 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TOOL_SAIR = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Teclado = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_DESAB_TODAS = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Atualiza = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Salva = New System.Windows.Forms.ToolStripMenuItem()
        Me.TIMER_IHM_EA = New System.Windows.Forms.Timer(Me.components)
        Me.LBL_Aviso = New System.Windows.Forms.Label()
        Me.TABCONF_E_Analog.SuspendLayout()
        Me.EA0.SuspendLayout()
        Me.EA1.SuspendLayout()
        Me.EA2.SuspendLayout()
        Me.EA3.SuspendLayout()
        Me.EA4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LBL_Salvando_EA
        '
        Me.LBL_Salvando_EA.BackColor = System.Drawing.Color.Yellow
        Me.LBL_Salvando_EA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_Salvando_EA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Salvando_EA.ForeColor = System.Drawing.Color.Black
        Me.LBL_Salvando_EA.Location = New System.Drawing.Point(237, 40)
        Me.LBL_Salvando_EA.Name = "LBL_Salvando_EA"
        Me.LBL_Salvando_EA.Size = New System.Drawing.Size(95, 22)
        Me.LBL_Salvando_EA.TabIndex = 1283
        Me.LBL_Salvando_EA.Text = "SALVANDO"
        Me.LBL_Salvando_EA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TABCONF_E_Analog
        '
        Me.TABCONF_E_Analog.Controls.Add(Me.EA0)
        Me.TABCONF_E_Analog.Controls.Add(Me.EA1)
        Me.TABCONF_E_Analog.Controls.Add(Me.EA2)
        Me.TABCONF_E_Analog.Controls.Add(Me.EA3)
        Me.TABCONF_E_Analog.Controls.Add(Me.EA4)
        Me.TABCONF_E_Analog.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TABCONF_E_Analog.Location = New System.Drawing.Point(12, 115)
        Me.TABCONF_E_Analog.Name = "TABCONF_E_Analog"
        Me.TABCONF_E_Analog.SelectedIndex = 0
        Me.TABCONF_E_Analog.Size = New System.Drawing.Size(994, 557)
        Me.TABCONF_E_Analog.TabIndex = 1282
        '
        'EA0
        '
        Me.EA0.BackColor = System.Drawing.Color.Silver
        Me.EA0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EA0.Controls.Add(Me.COMBO_EA16)
        Me.EA0.Controls.Add(Me.LBL_EA16)
        Me.EA0.Controls.Add(Me.LBL_VEA17)
        Me.EA0.Controls.Add(Me.LBL_EA17)
        Me.EA0.Controls.Add(Me.COMBO_EA17)
        Me.EA0.Controls.Add(Me.LBL_VEA18)
        Me.EA0.Controls.Add(Me.LBL_EA18)
        Me.EA0.Controls.Add(Me.COMBO_EA18)
        Me.EA0.Controls.Add(Me.LBL_VEA19)
        Me.EA0.Controls.Add(Me.LBL_VEA20)
        Me.EA0.Controls.Add(Me.LBL_VEA21)
        Me.EA0.Controls.Add(Me.LBL_VEA22)
        Me.EA0.Controls.Add(Me.LBL_VEA23)
        Me.EA0.Controls.Add(Me.COMBO_EA19)
        Me.EA0.Controls.Add(Me.LBL_EA19)
        Me.EA0.Controls.Add(Me.COMBO_EA20)
        Me.EA0.Controls.Add(Me.LBL_EA23)
        Me.EA0.Controls.Add(Me.LBL_EA20)
        Me.EA0.Controls.Add(Me.COMBO_EA23)
        Me.EA0.Controls.Add(Me.LBL_EA22)
        Me.EA0.Controls.Add(Me.COMBO_EA21)
        Me.EA0.Controls.Add(Me.LBL_VEA16)
        Me.EA0.Controls.Add(Me.COMBO_EA22)
        Me.EA0.Controls.Add(Me.LBL_EA21)
        Me.EA0.Controls.Add(Me.LBL_VEA1)
        Me.EA0.Controls.Add(Me.LBL_VEA2)
        Me.EA0.Controls.Add(Me.LBL_VEA3)
        Me.EA0.Controls.Add(Me.LBL_VEA4)
        Me.EA0.Controls.Add(Me.LBL_VEA5)
        Me.EA0.Controls.Add(Me.LBL_VEA6)
        Me.EA0.Controls.Add(Me.LBL_VEA7)
        Me.EA0.Controls.Add(Me.LBL_VEA8)
        Me.EA0.Controls.Add(Me.LBL_VEA9)
        Me.EA0.Controls.Add(Me.LBL_VEA10)
        Me.EA0.Controls.Add(Me.LBL_VEA11)
        Me.EA0.Controls.Add(Me.LBL_VEA12)
        Me.EA0.Controls.Add(Me.LBL_VEA13)
        Me.EA0.Controls.Add(Me.LBL_VEA14)
        Me.EA0.Controls.Add(Me.LBL_VEA15)
        Me.EA0.Controls.Add(Me.LBL_VEA0)
        Me.EA0.Controls.Add(Me.LBL_EA0)
        Me.EA0.Controls.Add(Me.COMBO_EA0)
        Me.EA0.Controls.Add(Me.COMBO_EA1)
        Me.EA0.Controls.Add(Me.LBL_EA1)
        Me.EA0.Controls.Add(Me.LBL_EA2)
        Me.EA0.Controls.Add(Me.COMBO_EA2)
        Me.EA0.Controls.Add(Me.LBL_EA3)
        Me.EA0.Controls.Add(Me.COMBO_EA3)
        Me.EA0.Controls.Add(Me.LBL_EA4)
        Me.EA0.Controls.Add(Me.COMBO_EA4)
        Me.EA0.Controls.Add(Me.LBL_EA5)
        Me.EA0.Controls.Add(Me.COMBO_EA5)
        Me.EA0.Controls.Add(Me.LBL_EA6)
        Me.EA0.Controls.Add(Me.COMBO_EA6)
        Me.EA0.Controls.Add(Me.LBL_EA7)
        Me.EA0.Controls.Add(Me.COMBO_EA7)
        Me.EA0.Controls.Add(Me.LBL_EA8)
        Me.EA0.Controls.Add(Me.COMBO_EA8)
        Me.EA0.Controls.Add(Me.LBL_EA9)
        Me.EA0.Controls.Add(Me.COMBO_EA9)
        Me.EA0.Controls.Add(Me.LBL_EA10)
        Me.EA0.Controls.Add(Me.COMBO_EA10)
        Me.EA0.Controls.Add(Me.LBL_EA11)
        Me.EA0.Controls.Add(Me.COMBO_EA11)
        Me.EA0.Controls.Add(Me.LBL_EA12)
        Me.EA0.Controls.Add(Me.COMBO_EA12)
        Me.EA0.Controls.Add(Me.LBL_EA13)
        Me.EA0.Controls.Add(Me.COMBO_EA13)
        Me.EA0.Controls.Add(Me.LBL_EA14)
        Me.EA0.Controls.Add(Me.COMBO_EA14)
        Me.EA0.Controls.Add(Me.LBL_EA15)
        Me.EA0.Controls.Add(Me.COMBO_EA15)
        Me.EA0.Location = New System.Drawing.Point(4, 25)
        Me.EA0.Name = "EA0"
        Me.EA0.Padding = New System.Windows.Forms.Padding(3)
        Me.EA0.Size = New System.Drawing.Size(986, 528)
        Me.EA0.TabIndex = 0
        Me.EA0.Text = "EA0"
        '
        'COMBO_EA16
        '
        Me.COMBO_EA16.FormattingEnabled = True
        Me.COMBO_EA16.Location = New System.Drawing.Point(479, 178)
        Me.COMBO_EA16.Name = "COMBO_EA16"
        Me.COMBO_EA16.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA16.TabIndex = 1321
        Me.COMBO_EA16.Text = "16"
        '
        'LBL_EA16
        '
        Me.LBL_EA16.AutoSize = True
        Me.LBL_EA16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA16.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA16.Location = New System.Drawing.Point(624, 182)
        Me.LBL_EA16.Name = "LBL_EA16"
        Me.LBL_EA16.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA16.TabIndex = 1320
        Me.LBL_EA16.Text = "LBL_EA16"
        Me.LBL_EA16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_VEA17
        '
        Me.LBL_VEA17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA17.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA17.Location = New System.Drawing.Point(555, 221)
        Me.LBL_VEA17.Name = "LBL_VEA17"
        Me.LBL_VEA17.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA17.TabIndex = 1337
        Me.LBL_VEA17.Text = "17"
        Me.LBL_VEA17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA17
        '
        Me.LBL_EA17.AutoSize = True
        Me.LBL_EA17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA17.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA17.Location = New System.Drawing.Point(624, 225)
        Me.LBL_EA17.Name = "LBL_EA17"
        Me.LBL_EA17.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA17.TabIndex = 1322
        Me.LBL_EA17.Text = "LBL_EA17"
        Me.LBL_EA17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA17
        '
        Me.COMBO_EA17.FormattingEnabled = True
        Me.COMBO_EA17.Location = New System.Drawing.Point(479, 221)
        Me.COMBO_EA17.Name = "COMBO_EA17"
        Me.COMBO_EA17.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA17.TabIndex = 1323
        Me.COMBO_EA17.Text = "17"
        '
        'LBL_VEA18
        '
        Me.LBL_VEA18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA18.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA18.Location = New System.Drawing.Point(555, 264)
        Me.LBL_VEA18.Name = "LBL_VEA18"
        Me.LBL_VEA18.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA18.TabIndex = 1338
        Me.LBL_VEA18.Text = "18"
        Me.LBL_VEA18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA18
        '
        Me.LBL_EA18.AutoSize = True
        Me.LBL_EA18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA18.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA18.Location = New System.Drawing.Point(624, 268)
        Me.LBL_EA18.Name = "LBL_EA18"
        Me.LBL_EA18.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA18.TabIndex = 1324
        Me.LBL_EA18.Text = "LBL_EA18"
        Me.LBL_EA18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA18
        '
        Me.COMBO_EA18.FormattingEnabled = True
        Me.COMBO_EA18.Location = New System.Drawing.Point(479, 264)
        Me.COMBO_EA18.Name = "COMBO_EA18"
        Me.COMBO_EA18.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA18.TabIndex = 1325
        Me.COMBO_EA18.Text = "18"
        '
        'LBL_VEA19
        '
        Me.LBL_VEA19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA19.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA19.Location = New System.Drawing.Point(555, 307)
        Me.LBL_VEA19.Name = "LBL_VEA19"
        Me.LBL_VEA19.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA19.TabIndex = 1339
        Me.LBL_VEA19.Text = "19"
        Me.LBL_VEA19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA20
        '
        Me.LBL_VEA20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA20.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA20.Location = New System.Drawing.Point(555, 350)
        Me.LBL_VEA20.Name = "LBL_VEA20"
        Me.LBL_VEA20.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA20.TabIndex = 1340
        Me.LBL_VEA20.Text = "20"
        Me.LBL_VEA20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA21
        '
        Me.LBL_VEA21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA21.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA21.Location = New System.Drawing.Point(555, 393)
        Me.LBL_VEA21.Name = "LBL_VEA21"
        Me.LBL_VEA21.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA21.TabIndex = 1341
        Me.LBL_VEA21.Text = "21"
        Me.LBL_VEA21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA22
        '
        Me.LBL_VEA22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA22.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA22.Location = New System.Drawing.Point(555, 436)
        Me.LBL_VEA22.Name = "LBL_VEA22"
        Me.LBL_VEA22.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA22.TabIndex = 1342
        Me.LBL_VEA22.Text = "22"
        Me.LBL_VEA22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA23
        '
        Me.LBL_VEA23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA23.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA23.Location = New System.Drawing.Point(555, 483)
        Me.LBL_VEA23.Name = "LBL_VEA23"
        Me.LBL_VEA23.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA23.TabIndex = 1343
        Me.LBL_VEA23.Text = "23"
        Me.LBL_VEA23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_EA19
        '
        Me.COMBO_EA19.FormattingEnabled = True
        Me.COMBO_EA19.Location = New System.Drawing.Point(479, 307)
        Me.COMBO_EA19.Name = "COMBO_EA19"
        Me.COMBO_EA19.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA19.TabIndex = 1335
        Me.COMBO_EA19.Text = "19"
        '
        'LBL_EA19
        '
        Me.LBL_EA19.AutoSize = True
        Me.LBL_EA19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA19.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA19.Location = New System.Drawing.Point(624, 311)
        Me.LBL_EA19.Name = "LBL_EA19"
        Me.LBL_EA19.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA19.TabIndex = 1334
        Me.LBL_EA19.Text = "LBL_EA19"
        Me.LBL_EA19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA20
        '
        Me.COMBO_EA20.FormattingEnabled = True
        Me.COMBO_EA20.Location = New System.Drawing.Point(479, 350)
        Me.COMBO_EA20.Name = "COMBO_EA20"
        Me.COMBO_EA20.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA20.TabIndex = 1333
        Me.COMBO_EA20.Text = "20"
        '
        'LBL_EA23
        '
        Me.LBL_EA23.AutoSize = True
        Me.LBL_EA23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA23.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA23.Location = New System.Drawing.Point(624, 487)
        Me.LBL_EA23.Name = "LBL_EA23"
        Me.LBL_EA23.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA23.TabIndex = 1326
        Me.LBL_EA23.Text = "LBL_EA23"
        Me.LBL_EA23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_EA20
        '
        Me.LBL_EA20.AutoSize = True
        Me.LBL_EA20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA20.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA20.Location = New System.Drawing.Point(624, 354)
        Me.LBL_EA20.Name = "LBL_EA20"
        Me.LBL_EA20.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA20.TabIndex = 1332
        Me.LBL_EA20.Text = "LBL_EA20"
        Me.LBL_EA20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA23
        '
        Me.COMBO_EA23.FormattingEnabled = True
        Me.COMBO_EA23.Location = New System.Drawing.Point(479, 483)
        Me.COMBO_EA23.Name = "COMBO_EA23"
        Me.COMBO_EA23.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA23.TabIndex = 1327
        Me.COMBO_EA23.Text = "23"
        '
        'LBL_EA22
        '
        Me.LBL_EA22.AutoSize = True
        Me.LBL_EA22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA22.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA22.Location = New System.Drawing.Point(624, 440)
        Me.LBL_EA22.Name = "LBL_EA22"
        Me.LBL_EA22.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA22.TabIndex = 1328
        Me.LBL_EA22.Text = "LBL_EA22"
        Me.LBL_EA22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA21
        '
        Me.COMBO_EA21.FormattingEnabled = True
        Me.COMBO_EA21.Location = New System.Drawing.Point(479, 393)
        Me.COMBO_EA21.Name = "COMBO_EA21"
        Me.COMBO_EA21.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA21.TabIndex = 1331
        Me.COMBO_EA21.Text = "21"
        '
        'LBL_VEA16
        '
        Me.LBL_VEA16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA16.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA16.Location = New System.Drawing.Point(555, 178)
        Me.LBL_VEA16.Name = "LBL_VEA16"
        Me.LBL_VEA16.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA16.TabIndex = 1336
        Me.LBL_VEA16.Tag = ""
        Me.LBL_VEA16.Text = "16"
        Me.LBL_VEA16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_EA22
        '
        Me.COMBO_EA22.FormattingEnabled = True
        Me.COMBO_EA22.Location = New System.Drawing.Point(479, 436)
        Me.COMBO_EA22.Name = "COMBO_EA22"
        Me.COMBO_EA22.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA22.TabIndex = 1329
        Me.COMBO_EA22.Text = "22"
        '
        'LBL_EA21
        '
        Me.LBL_EA21.AutoSize = True
        Me.LBL_EA21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA21.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA21.Location = New System.Drawing.Point(624, 397)
        Me.LBL_EA21.Name = "LBL_EA21"
        Me.LBL_EA21.Size = New System.Drawing.Size(70, 16)
        Me.LBL_EA21.TabIndex = 1330
        Me.LBL_EA21.Text = "LBL_EA21"
        Me.LBL_EA21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_VEA1
        '
        Me.LBL_VEA1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA1.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA1.Location = New System.Drawing.Point(82, 49)
        Me.LBL_VEA1.Name = "LBL_VEA1"
        Me.LBL_VEA1.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA1.TabIndex = 1281
        Me.LBL_VEA1.Text = "1"
        Me.LBL_VEA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA2
        '
        Me.LBL_VEA2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA2.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA2.Location = New System.Drawing.Point(82, 92)
        Me.LBL_VEA2.Name = "LBL_VEA2"
        Me.LBL_VEA2.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA2.TabIndex = 1282
        Me.LBL_VEA2.Text = "2"
        Me.LBL_VEA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA3
        '
        Me.LBL_VEA3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA3.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA3.Location = New System.Drawing.Point(82, 135)
        Me.LBL_VEA3.Name = "LBL_VEA3"
        Me.LBL_VEA3.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA3.TabIndex = 1283
        Me.LBL_VEA3.Text = "3"
        Me.LBL_VEA3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA4
        '
        Me.LBL_VEA4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA4.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA4.Location = New System.Drawing.Point(82, 178)
        Me.LBL_VEA4.Name = "LBL_VEA4"
        Me.LBL_VEA4.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA4.TabIndex = 1284
        Me.LBL_VEA4.Text = "4"
        Me.LBL_VEA4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA5
        '
        Me.LBL_VEA5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA5.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA5.Location = New System.Drawing.Point(82, 221)
        Me.LBL_VEA5.Name = "LBL_VEA5"
        Me.LBL_VEA5.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA5.TabIndex = 1285
        Me.LBL_VEA5.Text = "5"
        Me.LBL_VEA5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA6
        '
        Me.LBL_VEA6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA6.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA6.Location = New System.Drawing.Point(82, 264)
        Me.LBL_VEA6.Name = "LBL_VEA6"
        Me.LBL_VEA6.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA6.TabIndex = 1286
        Me.LBL_VEA6.Text = "6"
        Me.LBL_VEA6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA7
        '
        Me.LBL_VEA7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA7.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA7.Location = New System.Drawing.Point(82, 307)
        Me.LBL_VEA7.Name = "LBL_VEA7"
        Me.LBL_VEA7.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA7.TabIndex = 1287
        Me.LBL_VEA7.Text = "7"
        Me.LBL_VEA7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA8
        '
        Me.LBL_VEA8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA8.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA8.Location = New System.Drawing.Point(82, 350)
        Me.LBL_VEA8.Name = "LBL_VEA8"
        Me.LBL_VEA8.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA8.TabIndex = 1288
        Me.LBL_VEA8.Text = "8"
        Me.LBL_VEA8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA9
        '
        Me.LBL_VEA9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA9.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA9.Location = New System.Drawing.Point(82, 393)
        Me.LBL_VEA9.Name = "LBL_VEA9"
        Me.LBL_VEA9.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA9.TabIndex = 1289
        Me.LBL_VEA9.Text = "9"
        Me.LBL_VEA9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA10
        '
        Me.LBL_VEA10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA10.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA10.Location = New System.Drawing.Point(82, 436)
        Me.LBL_VEA10.Name = "LBL_VEA10"
        Me.LBL_VEA10.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA10.TabIndex = 1290
        Me.LBL_VEA10.Text = "10"
        Me.LBL_VEA10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA11
        '
        Me.LBL_VEA11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA11.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA11.Location = New System.Drawing.Point(82, 483)
        Me.LBL_VEA11.Name = "LBL_VEA11"
        Me.LBL_VEA11.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA11.TabIndex = 1291
        Me.LBL_VEA11.Text = "11"
        Me.LBL_VEA11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA12
        '
        Me.LBL_VEA12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA12.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA12.Location = New System.Drawing.Point(555, 6)
        Me.LBL_VEA12.Name = "LBL_VEA12"
        Me.LBL_VEA12.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA12.TabIndex = 1292
        Me.LBL_VEA12.Text = "12"
        Me.LBL_VEA12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA13
        '
        Me.LBL_VEA13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA13.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA13.Location = New System.Drawing.Point(555, 49)
        Me.LBL_VEA13.Name = "LBL_VEA13"
        Me.LBL_VEA13.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA13.TabIndex = 1293
        Me.LBL_VEA13.Text = "13"
        Me.LBL_VEA13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA14
        '
        Me.LBL_VEA14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA14.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA14.Location = New System.Drawing.Point(555, 92)
        Me.LBL_VEA14.Name = "LBL_VEA14"
        Me.LBL_VEA14.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA14.TabIndex = 1294
        Me.LBL_VEA14.Text = "14"
        Me.LBL_VEA14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA15
        '
        Me.LBL_VEA15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA15.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA15.Location = New System.Drawing.Point(555, 135)
        Me.LBL_VEA15.Name = "LBL_VEA15"
        Me.LBL_VEA15.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA15.TabIndex = 1295
        Me.LBL_VEA15.Text = "15"
        Me.LBL_VEA15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_VEA0
        '
        Me.LBL_VEA0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LBL_VEA0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_VEA0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_VEA0.ForeColor = System.Drawing.Color.Black
        Me.LBL_VEA0.Location = New System.Drawing.Point(82, 6)
        Me.LBL_VEA0.Name = "LBL_VEA0"
        Me.LBL_VEA0.Size = New System.Drawing.Size(63, 24)
        Me.LBL_VEA0.TabIndex = 1280
        Me.LBL_VEA0.Tag = ""
        Me.LBL_VEA0.Text = "0"
        Me.LBL_VEA0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_EA0
        '
        Me.LBL_EA0.AutoSize = True
        Me.LBL_EA0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA0.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA0.Location = New System.Drawing.Point(151, 10)
        Me.LBL_EA0.Name = "LBL_EA0"
        Me.LBL_EA0.Size = New System.Drawing.Size(63, 16)
        Me.LBL_EA0.TabIndex = 1278
        Me.LBL_EA0.Text = "LBL_EA0"
        Me.LBL_EA0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA0
        '
        Me.COMBO_EA0.FormattingEnabled = True
        Me.COMBO_EA0.Location = New System.Drawing.Point(6, 6)
        Me.COMBO_EA0.Name = "COMBO_EA0"
        Me.COMBO_EA0.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA0.TabIndex = 1279
        Me.COMBO_EA0.Text = "0"
        '
        'COMBO_EA1
        '
        Me.COMBO_EA1.FormattingEnabled = True
        Me.COMBO_EA1.Location = New System.Drawing.Point(6, 49)
        Me.COMBO_EA1.Name = "COMBO_EA1"
        Me.COMBO_EA1.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA1.TabIndex = 1097
        Me.COMBO_EA1.Text = "1"
        '
        'LBL_EA1
        '
        Me.LBL_EA1.AutoSize = True
        Me.LBL_EA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA1.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA1.Location = New System.Drawing.Point(151, 53)
        Me.LBL_EA1.Name = "LBL_EA1"
        Me.LBL_EA1.Size = New System.Drawing.Size(63, 16)
        Me.LBL_EA1.TabIndex = 1096
        Me.LBL_EA1.Text = "LBL_EA1"
        Me.LBL_EA1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_EA2
        '
        Me.LBL_EA2.AutoSize = True
        Me.LBL_EA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA2.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA2.Location = New System.Drawing.Point(151, 96)
        Me.LBL_EA2.Name = "LBL_EA2"
        Me.LBL_EA2.Size = New System.Drawing.Size(63, 16)
        Me.LBL_EA2.TabIndex = 1098
        Me.LBL_EA2.Text = "LBL_EA2"
        Me.LBL_EA2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA2
        '
        Me.COMBO_EA2.FormattingEnabled = True
        Me.COMBO_EA2.Location = New System.Drawing.Point(6, 92)
        Me.COMBO_EA2.Name = "COMBO_EA2"
        Me.COMBO_EA2.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA2.TabIndex = 1099
        Me.COMBO_EA2.Text = "2"
        '
        'LBL_EA3
        '
        Me.LBL_EA3.AutoSize = True
        Me.LBL_EA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA3.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA3.Location = New System.Drawing.Point(151, 139)
        Me.LBL_EA3.Name = "LBL_EA3"
        Me.LBL_EA3.Size = New System.Drawing.Size(63, 16)
        Me.LBL_EA3.TabIndex = 1100
        Me.LBL_EA3.Text = "LBL_EA3"
        Me.LBL_EA3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA3
        '
        Me.COMBO_EA3.FormattingEnabled = True
        Me.COMBO_EA3.Location = New System.Drawing.Point(6, 135)
        Me.COMBO_EA3.Name = "COMBO_EA3"
        Me.COMBO_EA3.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA3.TabIndex = 1101
        Me.COMBO_EA3.Text = "3"
        '
        'LBL_EA4
        '
        Me.LBL_EA4.AutoSize = True
        Me.LBL_EA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA4.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA4.Location = New System.Drawing.Point(151, 182)
        Me.LBL_EA4.Name = "LBL_EA4"
        Me.LBL_EA4.Size = New System.Drawing.Size(63, 16)
        Me.LBL_EA4.TabIndex = 1102
        Me.LBL_EA4.Text = "LBL_EA4"
        Me.LBL_EA4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA4
        '
        Me.COMBO_EA4.FormattingEnabled = True
        Me.COMBO_EA4.Location = New System.Drawing.Point(6, 178)
        Me.COMBO_EA4.Name = "COMBO_EA4"
        Me.COMBO_EA4.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA4.TabIndex = 1103
        Me.COMBO_EA4.Text = "4"
        '
        'LBL_EA5
        '
        Me.LBL_EA5.AutoSize = True
        Me.LBL_EA5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA5.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA5.Location = New System.Drawing.Point(151, 225)
        Me.LBL_EA5.Name = "LBL_EA5"
        Me.LBL_EA5.Size = New System.Drawing.Size(63, 16)
        Me.LBL_EA5.TabIndex = 1104
        Me.LBL_EA5.Text = "LBL_EA5"
        Me.LBL_EA5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA5
        '
        Me.COMBO_EA5.FormattingEnabled = True
        Me.COMBO_EA5.Location = New System.Drawing.Point(6, 221)
        Me.COMBO_EA5.Name = "COMBO_EA5"
        Me.COMBO_EA5.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA5.TabIndex = 1106
        Me.COMBO_EA5.Text = "5"
        '
        'LBL_EA6
        '
        Me.LBL_EA6.AutoSize = True
        Me.LBL_EA6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA6.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA6.Location = New System.Drawing.Point(151, 268)
        Me.LBL_EA6.Name = "LBL_EA6"
        Me.LBL_EA6.Size = New System.Drawing.Size(63, 16)
        Me.LBL_EA6.TabIndex = 1107
        Me.LBL_EA6.Text = "LBL_EA6"
        Me.LBL_EA6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_EA6
        '
        Me.COMBO_EA6.FormattingEnabled = True
        Me.COMBO_EA6.Location = New System.Drawing.Point(6, 264)
        Me.COMBO_EA6.Name = "COMBO_EA6"
        Me.COMBO_EA6.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_EA6.TabIndex = 1108
        Me.COMBO_EA6.Text = "6"
        '
        'LBL_EA7
        '
        Me.LBL_EA7.AutoSize = True
        Me.LBL_EA7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EA7.ForeColor = System.Drawing.Color.Black
        Me.LBL_EA7.Location = New System.Drawing.Point(151, 311)
        Me.LBL_EA7.Name = "LBL_EA7"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_PARTIDA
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

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_PARTIDA))
        Me.Txt_Min_FD_Partida = New System.Windows.Forms.TextBox()
        Me.Lbl_Min_FD_Partida = New System.Windows.Forms.Label()
        Me.Txt_Min_DF_Partida = New System.Windows.Forms.TextBox()
        Me.Lbl_Min_DF_Partida = New System.Windows.Forms.Label()
        Me.Txt_Porcent_Vent_Partida = New System.Windows.Forms.TextBox()
        Me.Lbl_Porcent_Vent_Partida = New System.Windows.Forms.Label()
        Me.Txt_Demais_Absorcao_Partida = New System.Windows.Forms.TextBox()
        Me.Lbl_Demais_Absorcao_Partida = New System.Windows.Forms.Label()
        Me.Txt_Peso_Partida = New System.Windows.Forms.TextBox()
        Me.Txt_Primeira_Absorcao_Partida = New System.Windows.Forms.TextBox()
        Me.Lbl_Primeira_Absorcao_Partida = New System.Windows.Forms.Label()
        Me.Cmb_Nivel_Enchimento = New System.Windows.Forms.ComboBox()
        Me.Lbl_Nivel_Enche_Ini_Partida = New System.Windows.Forms.Label()
        Me.Txt_RPM_Bomba = New System.Windows.Forms.TextBox()
        Me.Txt_Mpm_Molinelo = New System.Windows.Forms.TextBox()
        Me.Txt_Rel_Banho = New System.Windows.Forms.TextBox()
        Me.Cmb_Corpos = New System.Windows.Forms.ComboBox()
        Me.Cmb_Jato = New System.Windows.Forms.ComboBox()
        Me.Lbl_Vel_Bomba = New System.Windows.Forms.Label()
        Me.Lbl_Mpm_Molinelo = New System.Windows.Forms.Label()
        Me.Lbl_Rel_Banho = New System.Windows.Forms.Label()
        Me.Lbl_Peso_Partida_Inicio = New System.Windows.Forms.Label()
        Me.Txt_Partida = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BTN_Partida_Confirma = New System.Windows.Forms.Button()
        Me.BTN_Partida_Cancela = New System.Windows.Forms.Button()
        Me.LBL_Cod_Barras = New System.Windows.Forms.Label()
        Me.TXT_COD_BARRAS = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LBL_Divisao = New System.Windows.Forms.Label()
        Me.LBL_Jato = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Txt_Min_FD_Partida
        '
        Me.Txt_Min_FD_Partida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Min_FD_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Min_FD_Partida.Location = New System.Drawing.Point(303, 306)
        Me.Txt_Min_FD_Partida.Name = "Txt_Min_FD_Partida"
        Me.Txt_Min_FD_Partida.Size = New System.Drawing.Size(54, 22)
        Me.Txt_Min_FD_Partida.TabIndex = 12
        Me.Txt_Min_FD_Partida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Min_FD_Partida
        '
        Me.Lbl_Min_FD_Partida.AutoSize = True
        Me.Lbl_Min_FD_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Min_FD_Partida.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Min_FD_Partida.Location = New System.Drawing.Point(359, 309)
        Me.Lbl_Min_FD_Partida.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Min_FD_Partida.Name = "Lbl_Min_FD_Partida"
        Me.Lbl_Min_FD_Partida.Size = New System.Drawing.Size(52, 16)
        Me.Lbl_Min_FD_Partida.TabIndex = 1059
        Me.Lbl_Min_FD_Partida.Text = "min. FD"
        Me.Lbl_Min_FD_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_Min_DF_Partida
        '
        Me.Txt_Min_DF_Partida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Min_DF_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Min_DF_Partida.Location = New System.Drawing.Point(303, 278)
        Me.Txt_Min_DF_Partida.Name = "Txt_Min_DF_Partida"
        Me.Txt_Min_DF_Partida.Size = New System.Drawing.Size(54, 22)
        Me.Txt_Min_DF_Partida.TabIndex = 11
        Me.Txt_Min_DF_Partida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Min_DF_Partida
        '
        Me.Lbl_Min_DF_Partida.AutoSize = True
        Me.Lbl_Min_DF_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Min_DF_Partida.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Min_DF_Partida.Location = New System.Drawing.Point(359, 281)
        Me.Lbl_Min_DF_Partida.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Min_DF_Partida.Name = "Lbl_Min_DF_Partida"
        Me.Lbl_Min_DF_Partida.Size = New System.Drawing.Size(52, 16)
        Me.Lbl_Min_DF_Partida.TabIndex = 1057
        Me.Lbl_Min_DF_Partida.Text = "min. DF"
        Me.Lbl_Min_DF_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_Porcent_Vent_Partida
        '
        Me.Txt_Porcent_Vent_Partida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Porcent_Vent_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Porcent_Vent_Partida.Location = New System.Drawing.Point(303, 250)
        Me.Txt_Porcent_Vent_Partida.Name = "Txt_Porcent_Vent_Partida"
        Me.Txt_Porcent_Vent_Partida.Size = New System.Drawing.Size(54, 22)
        Me.Txt_Porcent_Vent_Partida.TabIndex = 10
        Me.Txt_Porcent_Vent_Partida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Porcent_Vent_Partida
        '
        Me.Lbl_Porcent_Vent_Partida.AutoSize = True
        Me.Lbl_Porcent_Vent_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Porcent_Vent_Partida.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Porcent_Vent_Partida.Location = New System.Drawing.Point(359, 253)
        Me.Lbl_Porcent_Vent_Partida.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Porcent_Vent_Partida.Name = "Lbl_Porcent_Vent_Partida"
        Me.Lbl_Porcent_Vent_Partida.Size = New System.Drawing.Size(83, 16)
        Me.Lbl_Porcent_Vent_Partida.TabIndex = 1055
        Me.Lbl_Porcent_Vent_Partida.Text = "% Ventilador"
        Me.Lbl_Porcent_Vent_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_Demais_Absorcao_Partida
        '
        Me.Txt_Demais_Absorcao_Partida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Demais_Absorcao_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Demais_Absorcao_Partida.Location = New System.Drawing.Point(12, 306)
        Me.Txt_Demais_Absorcao_Partida.Name = "Txt_Demais_Absorcao_Partida"
        Me.Txt_Demais_Absorcao_Partida.Size = New System.Drawing.Size(54, 22)
        Me.Txt_Demais_Absorcao_Partida.TabIndex = 8
        Me.Txt_Demais_Absorcao_Partida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Demais_Absorcao_Partida
        '
        Me.Lbl_Demais_Absorcao_Partida.AutoSize = True
        Me.Lbl_Demais_Absorcao_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Demais_Absorcao_Partida.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Demais_Absorcao_Partida.Location = New System.Drawing.Point(69, 309)
        Me.Lbl_Demais_Absorcao_Partida.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Demais_Absorcao_Partida.Name = "Lbl_Demais_Absorcao_Partida"
        Me.Lbl_Demais_Absorcao_Partida.Size = New System.Drawing.Size(123, 16)
        Me.Lbl_Demais_Absorcao_Partida.TabIndex = 1053
        Me.Lbl_Demais_Absorcao_Partida.Text = "Demais Absorções"
        Me.Lbl_Demais_Absorcao_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_Peso_Partida
        '
        Me.Txt_Peso_Partida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Peso_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Peso_Partida.Location = New System.Drawing.Point(12, 250)
        Me.Txt_Peso_Partida.Name = "Txt_Peso_Partida"
        Me.Txt_Peso_Partida.Size = New System.Drawing.Size(54, 22)
        Me.Txt_Peso_Partida.TabIndex = 6
        Me.Txt_Peso_Partida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Primeira_Absorcao_Partida
        '
        Me.Txt_Primeira_Absorcao_Partida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Primeira_Absorcao_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Primeira_Absorcao_Partida.Location = New System.Drawing.Point(12, 278)
        Me.Txt_Primeira_Absorcao_Partida.Name = "Txt_Primeira_Absorcao_Partida"
        Me.Txt_Primeira_Absorcao_Partida.Size = New System.Drawing.Size(54, 22)
        Me.Txt_Primeira_Absorcao_Partida.TabIndex = 7
        Me.Txt_Primeira_Absorcao_Partida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Primeira_Absorcao_Partida
        '
        Me.Lbl_Primeira_Absorcao_Partida.AutoSize = True
        Me.Lbl_Primeira_Absorcao_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Primeira_Absorcao_Partida.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Primeira_Absorcao_Partida.Location = New System.Drawing.Point(69, 281)
        Me.Lbl_Primeira_Absorcao_Partida.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Primeira_Absorcao_Partida.Name = "Lbl_Primeira_Absorcao_Partida"
        Me.Lbl_Primeira_Absorcao_Partida.Size = New System.Drawing.Size(80, 16)
        Me.Lbl_Primeira_Absorcao_Partida.TabIndex = 1050
        Me.Lbl_Primeira_Absorcao_Partida.Text = "1° Absorção"
        Me.Lbl_Primeira_Absorcao_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cmb_Nivel_Enchimento
        '
        Me.Cmb_Nivel_Enchimento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Nivel_Enchimento.FormattingEnabled = True
        Me.Cmb_Nivel_Enchimento.Location = New System.Drawing.Point(132, 185)
        Me.Cmb_Nivel_Enchimento.Name = "Cmb_Nivel_Enchimento"
        Me.Cmb_Nivel_Enchimento.Size = New System.Drawing.Size(54, 24)
        Me.Cmb_Nivel_Enchimento.TabIndex = 4
        Me.Cmb_Nivel_Enchimento.Text = "3"
        '
        'Lbl_Nivel_Enche_Ini_Partida
        '
        Me.Lbl_Nivel_Enche_Ini_Partida.AutoSize = True
        Me.Lbl_Nivel_Enche_Ini_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Nivel_Enche_Ini_Partida.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Nivel_Enche_Ini_Partida.Location = New System.Drawing.Point(187, 189)
        Me.Lbl_Nivel_Enche_Ini_Partida.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Nivel_Enche_Ini_Partida.Name = "Lbl_Nivel_Enche_Ini_Partida"
        Me.Lbl_Nivel_Enche_Ini_Partida.Size = New System.Drawing.Size(129, 16)
        Me.Lbl_Nivel_Enche_Ini_Partida.TabIndex = 1047
        Me.Lbl_Nivel_Enche_Ini_Partida.Text = "Nível de enchimento"
        Me.Lbl_Nivel_Enche_Ini_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_RPM_Bomba
        '
        Me.Txt_RPM_Bomba.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_RPM_Bomba.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_RPM_Bomba.Location = New System.Drawing.Point(131, 159)
        Me.Txt_RPM_Bomba.Name = "Txt_RPM_Bomba"
        Me.Txt_RPM_Bomba.Size = New System.Drawing.Size(54, 22)
        Me.Txt_RPM_Bomba.TabIndex = 2
        Me.Txt_RPM_Bomba.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Mpm_Molinelo
        '
        Me.Txt_Mpm_Molinelo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Mpm_Molinelo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Mpm_Molinelo.Location = New System.Drawing.Point(303, 222)
        Me.Txt_Mpm_Molinelo.Name = "Txt_Mpm_Molinelo"
        Me.Txt_Mpm_Molinelo.Size = New System.Drawing.Size(54, 22)
        Me.Txt_Mpm_Molinelo.TabIndex = 9
        Me.Txt_Mpm_Molinelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Rel_Banho
        '
        Me.Txt_Rel_Banho.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Rel_Banho.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Rel_Banho.Location = New System.Drawing.Point(12, 222)
        Me.Txt_Rel_Banho.Name = "Txt_Rel_Banho"
        Me.Txt_Rel_Banho.Size = New System.Drawing.Size(54, 22)
        Me.Txt_Rel_Banho.TabIndex = 5
        Me.Txt_Rel_Banho.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Cmb_Corpos
        '
        Me.Cmb_Corpos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Corpos.FormattingEnabled = True
        Me.Cmb_Corpos.Items.AddRange(New Object() {"1 Corpo", "2 Corpos"})
        Me.Cmb_Corpos.Location = New System.Drawing.Point(12, 158)
        Me.Cmb_Corpos.Name = "Cmb_Corpos"
        Me.Cmb_Corpos.Size = New System.Drawing.Size(96, 24)
        Me.Cmb_Corpos.TabIndex = 3
        Me.Cmb_Corpos.Text = "1 Corpo"
        '
        'Cmb_Jato
        '
        Me.Cmb_Jato.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_Jato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmb_Jato.FormattingEnabled = True
        Me.Cmb_Jato.Items.AddRange(New Object() {"Jato Curto", "Jato Longo"})
        Me.Cmb_Jato.Location = New System.Drawing.Point(392, 159)
        Me.Cmb_Jato.Name = "Cmb_Jato"
        Me.Cmb_Jato.Size = New System.Drawing.Size(96, 24)
        Me.Cmb_Jato.TabIndex = 14
        '
        'Lbl_Vel_Bomba
        '
        Me.Lbl_Vel_Bomba.AutoSize = True
        Me.Lbl_Vel_Bomba.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vel_Bomba.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Vel_Bomba.Location = New System.Drawing.Point(187, 162)
        Me.Lbl_Vel_Bomba.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Vel_Bomba.Name = "Lbl_Vel_Bomba"
        Me.Lbl_Vel_Bomba.Size = New System.Drawing.Size(88, 16)
        Me.Lbl_Vel_Bomba.TabIndex = 1037
        Me.Lbl_Vel_Bomba.Text = "RPM BOMBA"
        Me.Lbl_Vel_Bomba.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Mpm_Molinelo
        '
        Me.Lbl_Mpm_Molinelo.AutoSize = True
        Me.Lbl_Mpm_Molinelo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Mpm_Molinelo.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Mpm_Molinelo.Location = New System.Drawing.Point(359, 225)
        Me.Lbl_Mpm_Molinelo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Mpm_Molinelo.Name = "Lbl_Mpm_Molinelo"
        Me.Lbl_Mpm_Molinelo.Size = New System.Drawing.Size(98, 16)
        Me.Lbl_Mpm_Molinelo.TabIndex = 1035
        Me.Lbl_Mpm_Molinelo.Text = "mpm molinelos"
        Me.Lbl_Mpm_Molinelo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Rel_Banho
        '
        Me.Lbl_Rel_Banho.AutoSize = True
        Me.Lbl_Rel_Banho.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Rel_Banho.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Rel_Banho.Location = New System.Drawing.Point(69, 225)
        Me.Lbl_Rel_Banho.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Rel_Banho.Name = "Lbl_Rel_Banho"
        Me.Lbl_Rel_Banho.Size = New System.Drawing.Size(69, 16)
        Me.Lbl_Rel_Banho.TabIndex = 1033
        Me.Lbl_Rel_Banho.Text = "Rel.banho"
        Me.Lbl_Rel_Banho.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Peso_Partida_Inicio
        '
        Me.Lbl_Peso_Partida_Inicio.AutoSize = True
        Me.Lbl_Peso_Partida_Inicio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Peso_Partida_Inicio.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Peso_Partida_Inicio.Location = New System.Drawing.Point(69, 253)
        Me.Lbl_Peso_Partida_Inicio.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl_Peso_Partida_Inicio.Name = "Lbl_Peso_Partida_Inicio"
        Me.Lbl_Peso_Partida_Inicio.Size = New System.Drawing.Size(65, 16)
        Me.Lbl_Peso_Partida_Inicio.TabIndex = 1027
        Me.Lbl_Peso_Partida_Inicio.Text = "Peso (kg)"
        Me.Lbl_Peso_Partida_Inicio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_Partida
        '
        Me.Txt_Partida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Txt_Partida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Partida.ForeColor = System.Drawing.Color.Black
        Me.Txt_Partida.Location = New System.Drawing.Point(131, 124)
        Me.Txt_Partida.MaxLength = 50
        Me.Txt_Partida.Name = "Txt_Partida"
        Me.Txt_Partida.Size = New System.Drawing.Size(226, 22)
        Me.Txt_Partida.TabIndex = 1
        Me.Txt_Partida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(144, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(191, 18)
        Me.Label2.TabIndex = 1028
        Me.Label2.Text = """P"" e ""0""  Não Geram Histórico"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BTN_Partida_Confirma
        '
        Me.BTN_Partida_Confirma.BackColor = System.Drawing.Color.Silver
        Me.BTN_Partida_Confirma.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Partida_Confirma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Partida_Confirma.ForeColor = System.Drawing.Color.Black
        Me.BTN_Partida_Confirma.Image = CType(resources.GetObject("BTN_Partida_Confirma.Image"), System.Drawing.Image)
        Me.BTN_Partida_Confirma.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTN_Partida_Confirma.Location = New System.Drawing.Point(12, 12)
        Me.BTN_Partida_Confirma.Name = "BTN_Partida_Confirma"
        Me.BTN_Partida_Confirma.Size = New System.Drawing.Size(113, 63)
        Me.BTN_Partida_Confirma.TabIndex = 16
        Me.BTN_Partida_Confirma.Text = "Confirma"
        Me.BTN_Partida_Confirma.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTN_Partida_Confirma.UseVisualStyleBackColor = False
        '
        'BTN_Partida_Cancela
        '
        Me.BTN_Partida_Cancela.BackColor = System.Drawing.Color.Silver
        Me.BTN_Partida_Cancela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Partida_Cancela.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Partida_Cancela.ForeColor = System.Drawing.Color.Black
        Me.BTN_Partida_Cancela.Image = CType(resources.GetObject("BTN_Partida_Cancela.Image"), System.Drawing.Image)
        Me.BTN_Partida_Cancela.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTN_Partida_Cancela.Location = New System.Drawing.Point(365, 12)
        Me.BTN_Partida_Cancela.Name = "BTN_Partida_Cancela"
        Me.BTN_Partida_Cancela.Size = New System.Drawing.Size(113, 63)
        Me.BTN_Partida_Cancela.TabIndex = 15
        Me.BTN_Partida_Cancela.Text = "Cancela"
        Me.BTN_Partida_Cancela.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTN_Partida_Cancela.UseVisualStyleBackColor = False
        '
        'LBL_Cod_Barras
        '
        Me.LBL_Cod_Barras.AutoSize = True
        Me.LBL_Cod_Barras.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Cod_Barras.ForeColor = System.Drawing.Color.Black
        Me.LBL_Cod_Barras.Location = New System.Drawing.Point(131, 34)
        Me.LBL_Cod_Barras.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBL_Cod_Barras.Name = "LBL_Cod_Barras"
        Me.LBL_Cod_Barras.Size = New System.Drawing.Size(225, 16)
        Me.LBL_Cod_Barras.TabIndex = 1061
        Me.LBL_Cod_Barras.Text = "PARTIDA NO CÓDIGO DE BARRAS"
        Me.LBL_Cod_Barras.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_COD_BARRAS
        '
        Me.TXT_COD_BARRAS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_COD_BARRAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_COD_BARRAS.ForeColor = System.Drawing.Color.Black
        Me.TXT_COD_BARRAS.Location = New System.Drawing.Point(131, 55)
        Me.TXT_COD_BARRAS.MaxLength = 50
        Me.TXT_COD_BARRAS.Name = "TXT_COD_BARRAS"
        Me.TXT_COD_BARRAS.Size = New System.Drawing.Size(226, 22)
        Me.TXT_COD_BARRAS.TabIndex = 0
        Me.TXT_COD_BARRAS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(131, 105)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 16)
        Me.Label1.TabIndex = 1063
        Me.Label1.Text = "PARTIDA"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_Divisao
        '
        Me.LBL_Divisao.AutoSize = True
        Me.LBL_Divisao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Divisao.ForeColor = System.Drawing.Color.Black
        Me.LBL_Divisao.Location = New System.Drawing.Point(13, 139)
        Me.LBL_Divisao.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBL_Divisao.Name = "LBL_Divisao"
        Me.LBL_Divisao.Size = New System.Drawing.Size(53, 16)
        Me.LBL_Divisao.TabIndex = 1064
        Me.LBL_Divisao.Text = "Divisão"
        Me.LBL_Divisao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_Jato
        '
        Me.LBL_Jato.AutoSize = True
        Me.LBL_Jato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Jato.ForeColor = System.Drawing.Color.Black
        Me.LBL_Jato.Location = New System.Drawing.Point(389, 139)
        Me.LBL_Jato.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LBL_Jato.Name = "LBL_Jato"
        Me.LBL_Jato.Size = New System.Drawing.Size(33, 16)
        Me.LBL_Jato.TabIndex = 1065
        Me.LBL_Jato.Text = "Jato"
        Me.LBL_Jato.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FRM_PARTIDA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(490, 336)
        Me.Controls.Add(Me.LBL_Jato)
        Me.Controls.Add(Me.LBL_Divisao)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TXT_COD_BARRAS)
        Me.Controls.Add(Me.LBL_Cod_Barras)
        Me.Controls.Add(Me.BTN_Partida_Confirma)
        Me.Controls.Add(Me.BTN_Partida_Cancela)
        Me.Controls.Add(Me.Txt_Min_FD_Partida)
        Me.Controls.Add(Me.Lbl_Min_FD_Partida)
        Me.Controls.Add(Me.Txt_Partida)
        Me.Controls.Add(Me.Txt_Min_DF_Partida)
        Me.Controls.Add(Me.Lbl_Min_DF_Partida)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Txt_Porcent_Vent_Partida)
        Me.Controls.Add(Me.Cmb_Nivel_Enchimento)
        Me.Controls.Add(Me.Lbl_Porcent_Vent_Partida)
        Me.Controls.Add(Me.Lbl_Peso_Partida_Inicio)
        Me.Controls.Add(Me.Txt_Mpm_Molinelo)
        Me.Controls.Add(Me.Txt_Demais_Absorcao_Partida)
        Me.Controls.Add(Me.Cmb_Corpos)
        Me.Controls.Add(Me.Cmb_Jato)
        Me.Controls.Add(Me.Lbl_Rel_Banho)
        Me.Controls.Add(Me.Lbl_Mpm_Molinelo)
        Me.Controls.Add(Me.Lbl_Demais_Absorcao_Partida)
        Me.Controls.Add(Me.Lbl_Vel_Bomba)
        Me.Controls.Add(Me.Txt_Peso_Partida)
        Me.Controls.Add(Me.Txt_Rel_Banho)
        Me.Controls.Add(Me.Txt_Primeira_Absorcao_Partida)
        Me.Controls.Add(Me.Txt_RPM_Bomba)
        Me.Controls.Add(Me.Lbl_Primeira_Absorcao_Partida)
        Me.Controls.Add(Me.Lbl_Nivel_Enche_Ini_Partida)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_PARTIDA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PARTIDA"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Txt_Min_FD_Partida As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Min_FD_Partida As System.Windows.Forms.Label
    Friend WithEvents Txt_Min_DF_Partida As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Min_DF_Partida As System.Windows.Forms.Label
    Friend WithEvents Txt_Porcent_Vent_Partida As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Porcent_Vent_Partida As System.Windows.Forms.Label
    Friend WithEvents Txt_Demais_Absorcao_Partida As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Demais_Absorcao_Partida As System.Windows.Forms.Label
    Friend WithEvents Txt_Peso_Partida As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Primeira_Absorcao_Partida As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Primeira_Absorcao_Partida As System.Windows.Forms.Label
    Friend WithEvents Cmb_Nivel_Enchimento As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_Nivel_Enche_Ini_Partida As System.Windows.Forms.Label
    Friend WithEvents Txt_RPM_Bomba As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Mpm_Molinelo As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Rel_Banho As System.Windows.Forms.TextBox
    Friend WithEvents Cmb_Corpos As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Jato As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_Vel_Bomba As System.Windows.Forms.Label
    Friend WithEvents Lbl_Mpm_Molinelo As System.Windows.Forms.Label
    Friend WithEvents Lbl_Rel_Banho As System.Windows.Forms.Label
    Friend WithEvents BTN_Partida_Confirma As System.Windows.Forms.Button
    Friend WithEvents Lbl_Peso_Partida_Inicio As System.Windows.Forms.Label
    Friend WithEvents Txt_Partida As System.Windows.Forms.TextBox
    Friend WithEvents BTN_Partida_Cancela As System.Windows.Forms.Button
    Friend WithEvents Label2 As Label
    Friend WithEvents LBL_Cod_Barras As Label
    Friend WithEvents TXT_COD_BARRAS As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents LBL_Divisao As Label
    Friend WithEvents LBL_Jato As Label
End Class

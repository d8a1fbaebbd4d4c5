Partial Class FRM_Home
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PNEL_Fim_Ciclo = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.LBL_Tempo_Ciclo_Fim = New System.Windows.Forms.Label()
        Me.BTN_Confirma_Fim_Ciclo = New System.Windows.Forms.Button()
        Me.PN_Dosador1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lbl_Tarefa_Dosador1 = New System.Windows.Forms.Label()
        Me.Lbl_Produto_Dosador_1 = New System.Windows.Forms.Label()
        Me.BTN_Confirma_Dosador1 = New System.Windows.Forms.Button()
        Me.BTN_Buzina_Dosador1 = New System.Windows.Forms.Button()
        Me.BTN_Confirma_D1_Esp = New System.Windows.Forms.Button()
        Me.PN_Dosador2 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Lbl_Tarefa_Dosador2 = New System.Windows.Forms.Label()
        Me.Lbl_Produto_Dosador_2 = New System.Windows.Forms.Label()
        Me.BTN_Confirma_Dosador2 = New System.Windows.Forms.Button()
        Me.BTN_Buzina_Dosador2 = New System.Windows.Forms.Button()
        Me.BTN_Confirma_D2_Esp = New System.Windows.Forms.Button()
        Me.Pn_Recirculo = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Lbl_Recirculo_Msg = New System.Windows.Forms.Label()
        Me.Btn_Confirma_Recirculo = New System.Windows.Forms.Button()
        Me.Btn_Cala_Buzina_Recirculo = New System.Windows.Forms.Button()
        Me.BTN_Confirma_Recirc_Esp = New System.Windows.Forms.Button()
        Me.Pn_Tanque_Auxiliar = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lbl_Tanque_Auxiliar_Tarefa = New System.Windows.Forms.Label()
        Me.Btn_Confirma_Tanque_Auxiliar = New System.Windows.Forms.Button()
        Me.Btn_CalaBuzina_Tanque_Auxiliar = New System.Windows.Forms.Button()
        Me.Pn_VAI_PARA_PASSO_Carrega_Partida = New System.Windows.Forms.Panel()
        Me.Lbl_VAI_PARA_PASSO_Carrega_Partida = New System.Windows.Forms.Label()
        Me.Lbl_VAI_PARA_PASSO_Msg = New System.Windows.Forms.Label()
        Me.Btn_VAI_PARA_PASSO_Confirma = New System.Windows.Forms.Button()
        Me.Btn_VAI_PARA_PASSO_Cancela = New System.Windows.Forms.Button()
        Me.PNEL_ARP = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LBL_Minimo_ARP = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LBL_Maximo_ARP = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TXT_ARP = New System.Windows.Forms.TextBox()
        Me.BTN_Confirma_ARP = New System.Windows.Forms.Button()
        Me.BTN_Sai_ARP = New System.Windows.Forms.Button()
        Me.PNEL_Acesso_Remoto = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BTN_PNEL_Acesso_Remoto = New System.Windows.Forms.Button()
        Me.PNEL_Manutencao = New System.Windows.Forms.Panel()
        Me.LBL_Manut = New System.Windows.Forms.Label()
        Me.TXT_Manut_Corret = New System.Windows.Forms.TextBox()
        Me.PNEL_Lay_Out = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Lbl_Tempo_Lay_Out = New System.Windows.Forms.Label()
        Me.Btn_Reset_Tempo_Lay_Out = New System.Windows.Forms.Button()
        Me.GrBox_RESERVA = New System.Windows.Forms.GroupBox()
        Me.BTN_RESERVA = New System.Windows.Forms.Button()
        Me.LBL_RESERVA = New System.Windows.Forms.Label()
        Me.PNEL_PRG = New System.Windows.Forms.Panel()
        Me.Lbl_Programa = New System.Windows.Forms.Label()
        Me.Lbl_Tempo_Ciclo = New System.Windows.Forms.Label()
        Me.Lbl_Passo = New System.Windows.Forms.Label()
        Me.Lbl_Tempo_Patamar = New System.Windows.Forms.Label()
        Me.trvw_Prog_Carregado = New System.Windows.Forms.TreeView()
        Me.Grbox_Dados_Partida = New System.Windows.Forms.GroupBox()
        Me.Lbl_Peso_Ind_Partida = New System.Windows.Forms.Label()
        Me.Lbl_Peso_Partida = New System.Windows.Forms.Label()
        Me.Lbl_Rel_Banho_Ind_Partida = New System.Windows.Forms.Label()
        Me.Lbl_Rel_Banho_Partida = New System.Windows.Forms.Label()
        Me.Lbl_Bomba_Ind_Partida = New System.Windows.Forms.Label()
        Me.Lbl_RPM_Bomba_Partida = New System.Windows.Forms.Label()
        Me.Lbl_Molinelo_Mpm_Ind_Parida = New System.Windows.Forms.Label()
        Me.Lbl_MPM_Molin_Partida = New System.Windows.Forms.Label()
        Me.Lbl_Primeira_Absorcao_Ind_Partida = New System.Windows.Forms.Label()
        Me.Lbl_Valor_Primeira_Absorcao_Ind_Partida = New System.Windows.Forms.Label()
        Me.Lbl_Demais_Absorcao_Ind_Partida = New System.Windows.Forms.Label()
        Me.Lbl_Valor_Demais_Absorcao_Ind_Partida = New System.Windows.Forms.Label()
        Me.Lbl_Nivel_Enche_Fio = New System.Windows.Forms.Label()
        Me.Lbl_Jato_Partida = New System.Windows.Forms.Label()
        Me.Grpbox_Graus_Maquina = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Lbl_Graus_Real = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Lbl_SP_Graus_Maquina = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblTemperatura_FinalPasso = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblAquecimento_Gradiente = New System.Windows.Forms.Label()
        Me.Grbox_Alarmes = New System.Windows.Forms.GroupBox()
        Me.Txt_Alarmes = New System.Windows.Forms.TextBox()
        Me.BTN_Alarme = New System.Windows.Forms.Button()
        Me.Lbl_Relogio = New System.Windows.Forms.Label()
        Me.GrBox_Volume_Maquina = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl_Maquina_Agua_Atual = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Lbl_Volume_A_Encher = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Lbl_Maquina_Agua_Total = New System.Windows.Forms.Label()
        Me.GrBox_Niveis = New System.Windows.Forms.GroupBox()
        Me.Lbl_Nivel_Maq_Cm = New System.Windows.Forms.Label()
        Me.Lbl_Nivel_Tq_Aux_Cm = New System.Windows.Forms.Label()
        Me.Lbl_Nivel_Maquina_Fio = New System.Windows.Forms.Label()
        Me.Lbl_Tanque_Auxiliar_Nivel_Fio = New System.Windows.Forms.Label()
        Me.GrBox_DF_FD = New System.Windows.Forms.GroupBox()
        Me.Lbl_Fluxo_FD_DF = New System.Windows.Forms.Label()
        Me.Lbl_DF = New System.Windows.Forms.Label()
        Me.Lbl_FD = New System.Windows.Forms.Label()
        Me.GrBox_Ventilador = New System.Windows.Forms.GroupBox()
        Me.Btn_Ventilador = New System.Windows.Forms.Button()
        Me.Btn_Ventilador_Menos_Vel = New System.Windows.Forms.Button()
        Me.Btn_Ventilador_Mais_Vel = New System.Windows.Forms.Button()
        Me.Lbl_Ventilador_Vel = New System.Windows.Forms.Label()
        Me.Txt_Porcent_Ventilador = New System.Windows.Forms.TextBox()
        Me.GrBox_Corda_1 = New System.Windows.Forms.GroupBox()
        Me.Lbl_Mpm_Corda_1 = New System.Windows.Forms.Label()
        Me.Lbl_N_Voltas_Corda_1 = New System.Windows.Forms.Label()
        Me.Lbl_T_Volta_Corda_1 = New System.Windows.Forms.Label()
        Me.GrBox_Corda_2 = New System.Windows.Forms.GroupBox()
        Me.Lbl_Mpm_Corda_2 = New System.Windows.Forms.Label()
        Me.Lbl_N_Voltas_Corda_2 = New System.Windows.Forms.Label()
        Me.Lbl_T_Volta_Corda_2 = New System.Windows.Forms.Label()
        Me.GrBox_Corda_3 = New System.Windows.Forms.GroupBox()
        Me.Lbl_Mpm_Corda_3 = New System.Windows.Forms.Label()
        Me.Lbl_N_Voltas_Corda_3 = New System.Windows.Forms.Label()
        Me.Lbl_T_Volta_Corda_3 = New System.Windows.Forms.Label()
        Me.GrBox_Corda_4 = New System.Windows.Forms.GroupBox()
        Me.Lbl_Mpm_Corda_4 = New System.Windows.Forms.Label()
        Me.Lbl_N_Voltas_Corda_4 = New System.Windows.Forms.Label()
        Me.Lbl_T_Volta_Corda_4 = New System.Windows.Forms.Label()
        Me.GrBox_Dados_Pressao_SP_Real = New System.Windows.Forms.GroupBox()
        Me.Lbl_Press_Atual_Maquina = New System.Windows.Forms.Label()
        Me.Lbl_SP_Pres_Maquina = New System.Windows.Forms.Label()
        Me.GrBox_Pressoes = New System.Windows.Forms.GroupBox()
        Me.Lbl_Press_Atual_Maquina_Fio = New System.Windows.Forms.Label()
        Me.Lbl_SP_Pres_Maquina_Fio = New System.Windows.Forms.Label()
        Me.Lbl_Pressao_Dentro = New System.Windows.Forms.Label()
        Me.Lbl_Pressao_Fora = New System.Windows.Forms.Label()
        Me.Lbl_Pres_Diferencial = New System.Windows.Forms.Label()
        Me.Lbl_SP_Dif = New System.Windows.Forms.Label()
        Me.GrBox_Dados_Tq_Auxiliar = New System.Windows.Forms.GroupBox()
        Me.Lbl_Graus_Tq_Auxiliar = New System.Windows.Forms.Label()
        Me.Lbl_SP_Graus_Tq_Auxiliar = New System.Windows.Forms.Label()
        Me.Lbl_Agua_Tq_Auxiliar = New System.Windows.Forms.Label()
        Me.GrBox_Secador_Fio = New System.Windows.Forms.GroupBox()
        Me.Btn_Secador = New System.Windows.Forms.Button()
        Me.Lbl_DF_FD_Secador = New System.Windows.Forms.Label()
        Me.Lbl_Secador_Graus = New System.Windows.Forms.Label()
        Me.Lbl_Graus_Dif_Secador = New System.Windows.Forms.Label()
        Me.Btn_Bomba_Menos_Vel_Secador = New System.Windows.Forms.Button()
        Me.Lbl_Secador_RPM = New System.Windows.Forms.Label()
        Me.Btn_Bomba_Mais_Vel_Secador = New System.Windows.Forms.Button()
        Me.Lbl_T_Decorrido_Secador = New System.Windows.Forms.Label()
        Me.Txt_Min_Extracao_Secador_Partida = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Txt_Graus_Dif_Secador_Partida = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Txt_Graus_Max_Secador_Partida = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GrBox_Volume_Dosador_1 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Lbl_Dosador1_Volume = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Lbl_Dosador1_SP = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Lbl_Tempo_Dosagem_Dosador1 = New System.Windows.Forms.Label()
        Me.BTN_Dosador1_Retoma_SP = New System.Windows.Forms.Button()
        Me.GrBox_Volume_Dosador_2 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Lbl_Dosador2_Volume = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Lbl_Dosador2_SP = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Lbl_Tempo_Dosagem_Dosador2 = New System.Windows.Forms.Label()
        Me.BTN_Dosador2_Retoma_SP = New System.Windows.Forms.Button()
        Me.GrBox_Graus_Dosador_1 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Lbl_Graus_Real_Dosador1 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Lbl_SPGraus_Dosador1 = New System.Windows.Forms.Label()
        Me.GrBox_Graus_Dosador_2 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Lbl_Graus_Real_Dosador2 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Lbl_SPGraus_Dosador2 = New System.Windows.Forms.Label()
        Me.BTN_Altura_Dosa1 = New System.Windows.Forms.Button()
        Me.BTN_Largura_Dosa1 = New System.Windows.Forms.Button()
        Me.BTN_Altura_Dosa2 = New System.Windows.Forms.Button()
        Me.BTN_Largura_Dosa2 = New System.Windows.Forms.Button()
        Me.LBL_Respiro = New System.Windows.Forms.Label()
        Me.Lbl_Porcent_Enfraldador_1 = New System.Windows.Forms.Label()
        Me.Lbl_Porcent_Enfraldador_2 = New System.Windows.Forms.Label()
        Me.LBL_Gerenciada = New System.Windows.Forms.Label()
        Me.LBL_Fila_Aquecimento = New System.Windows.Forms.Label()
        Me.LBL_Fila_Descarga = New System.Windows.Forms.Label()
        Me.LBL_Fila_Enche_Maquina = New System.Windows.Forms.Label()
        Me.LBL_Fila_Resfriamento = New System.Windows.Forms.Label()
        Me.Btn_Sair = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TOOL_SAIR = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_LogIn = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_LogOut = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_PROG = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_HISTORICO = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_AJUSTES = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Manutencao = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_LAYOUT = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_AVISOS = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Acesso_Remoto = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_TECLADO = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_INFO = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_PLC_Com = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer_PLC = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Gerenciador = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PNEL_Fim_Ciclo.SuspendLayout()
        Me.PN_Dosador1.SuspendLayout()
        Me.PN_Dosador2.SuspendLayout()
        Me.Pn_Recirculo.SuspendLayout()
        Me.Pn_Tanque_Auxiliar.SuspendLayout()
        Me.Pn_VAI_PARA_PASSO_Carrega_Partida.SuspendLayout()
        Me.PNEL_ARP.SuspendLayout()
        Me.PNEL_Acesso_Remoto.SuspendLayout()
        Me.PNEL_Manutencao.SuspendLayout()
        Me.PNEL_Lay_Out.SuspendLayout()
        Me.GrBox_RESERVA.SuspendLayout()
        Me.PNEL_PRG.SuspendLayout()
        Me.Grbox_Dados_Partida.SuspendLayout()
        Me.Grpbox_Graus_Maquina.SuspendLayout()
        Me.Grbox_Alarmes.SuspendLayout()
        Me.GrBox_Volume_Maquina.SuspendLayout()
        Me.GrBox_Niveis.SuspendLayout()
        Me.GrBox_DF_FD.SuspendLayout()
        Me.GrBox_Ventilador.SuspendLayout()
        Me.GrBox_Corda_1.SuspendLayout()
        Me.GrBox_Corda_2.SuspendLayout()
        Me.GrBox_Corda_3.SuspendLayout()
        Me.GrBox_Corda_4.SuspendLayout()
        Me.GrBox_Dados_Pressao_SP_Real.SuspendLayout()
        Me.GrBox_Pressoes.SuspendLayout()
        Me.GrBox_Dados_Tq_Auxiliar.SuspendLayout()
        Me.GrBox_Secador_Fio.SuspendLayout()
        Me.GrBox_Volume_Dosador_1.SuspendLayout()
        Me.GrBox_Volume_Dosador_2.SuspendLayout()
        Me.GrBox_Graus_Dosador_1.SuspendLayout()
        Me.GrBox_Graus_Dosador_2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PNEL_Fim_Ciclo
        '
        Me.PNEL_Fim_Ciclo.Controls.Add(Me.Label31)
        Me.PNEL_Fim_Ciclo.Controls.Add(Me.LBL_Tempo_Ciclo_Fim)
        Me.PNEL_Fim_Ciclo.Controls.Add(Me.BTN_Confirma_Fim_Ciclo)
        Me.PNEL_Fim_Ciclo.BackColor = System.Drawing.Color.Yellow
        Me.PNEL_Fim_Ciclo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNEL_Fim_Ciclo.Location = New System.Drawing.Point(167, 159)
        Me.PNEL_Fim_Ciclo.Name = "PNEL_Fim_Ciclo"
        Me.PNEL_Fim_Ciclo.Size = New System.Drawing.Size(680, 330)
        Me.PNEL_Fim_Ciclo.TabIndex = 1
        Me.PNEL_Fim_Ciclo.Visible = False
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        Me.Label31.Location = New System.Drawing.Point(10, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(658, 60)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "FIM DE CICLO"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Tempo_Ciclo_Fim
        '
        Me.LBL_Tempo_Ciclo_Fim.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Tempo_Ciclo_Fim.Location = New System.Drawing.Point(10, 100)
        Me.LBL_Tempo_Ciclo_Fim.Name = "LBL_Tempo_Ciclo_Fim"
        Me.LBL_Tempo_Ciclo_Fim.Size = New System.Drawing.Size(658, 50)
        Me.LBL_Tempo_Ciclo_Fim.TabIndex = 3
        Me.LBL_Tempo_Ciclo_Fim.Text = "00H:00M:00S"
        Me.LBL_Tempo_Ciclo_Fim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_Confirma_Fim_Ciclo
        '
        Me.BTN_Confirma_Fim_Ciclo.BackColor = System.Drawing.Color.Silver
        Me.BTN_Confirma_Fim_Ciclo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Confirma_Fim_Ciclo.Location = New System.Drawing.Point(240, 200)
        Me.BTN_Confirma_Fim_Ciclo.Name = "BTN_Confirma_Fim_Ciclo"
        Me.BTN_Confirma_Fim_Ciclo.Size = New System.Drawing.Size(200, 90)
        Me.BTN_Confirma_Fim_Ciclo.TabIndex = 4
        Me.BTN_Confirma_Fim_Ciclo.Text = "Confirma"
        Me.BTN_Confirma_Fim_Ciclo.UseVisualStyleBackColor = False
        '
        'PN_Dosador1
        '
        Me.PN_Dosador1.Controls.Add(Me.Label4)
        Me.PN_Dosador1.Controls.Add(Me.Lbl_Tarefa_Dosador1)
        Me.PN_Dosador1.Controls.Add(Me.Lbl_Produto_Dosador_1)
        Me.PN_Dosador1.Controls.Add(Me.BTN_Confirma_Dosador1)
        Me.PN_Dosador1.Controls.Add(Me.BTN_Buzina_Dosador1)
        Me.PN_Dosador1.Controls.Add(Me.BTN_Confirma_D1_Esp)
        Me.PN_Dosador1.BackColor = System.Drawing.Color.Yellow
        Me.PN_Dosador1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PN_Dosador1.Location = New System.Drawing.Point(568, 200)
        Me.PN_Dosador1.Name = "PN_Dosador1"
        Me.PN_Dosador1.Size = New System.Drawing.Size(430, 225)
        Me.PN_Dosador1.TabIndex = 5
        Me.PN_Dosador1.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(5, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(418, 30)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "DOSADOR 1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Tarefa_Dosador1
        '
        Me.Lbl_Tarefa_Dosador1.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tarefa_Dosador1.Location = New System.Drawing.Point(5, 40)
        Me.Lbl_Tarefa_Dosador1.Name = "Lbl_Tarefa_Dosador1"
        Me.Lbl_Tarefa_Dosador1.Size = New System.Drawing.Size(418, 70)
        Me.Lbl_Tarefa_Dosador1.TabIndex = 7
        Me.Lbl_Tarefa_Dosador1.Text = "Tarefa"
        Me.Lbl_Tarefa_Dosador1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Produto_Dosador_1
        '
        Me.Lbl_Produto_Dosador_1.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Produto_Dosador_1.Location = New System.Drawing.Point(5, 115)
        Me.Lbl_Produto_Dosador_1.Name = "Lbl_Produto_Dosador_1"
        Me.Lbl_Produto_Dosador_1.Size = New System.Drawing.Size(418, 25)
        Me.Lbl_Produto_Dosador_1.TabIndex = 8
        Me.Lbl_Produto_Dosador_1.Text = "Grupo"
        Me.Lbl_Produto_Dosador_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_Confirma_Dosador1
        '
        Me.BTN_Confirma_Dosador1.BackColor = System.Drawing.Color.Silver
        Me.BTN_Confirma_Dosador1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Confirma_Dosador1.Location = New System.Drawing.Point(5, 150)
        Me.BTN_Confirma_Dosador1.Name = "BTN_Confirma_Dosador1"
        Me.BTN_Confirma_Dosador1.Size = New System.Drawing.Size(135, 65)
        Me.BTN_Confirma_Dosador1.TabIndex = 9
        Me.BTN_Confirma_Dosador1.Text = "Confirma"
        Me.BTN_Confirma_Dosador1.UseVisualStyleBackColor = False
        '
        'BTN_Buzina_Dosador1
        '
        Me.BTN_Buzina_Dosador1.BackColor = System.Drawing.Color.Silver
        Me.BTN_Buzina_Dosador1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Buzina_Dosador1.Location = New System.Drawing.Point(147, 150)
        Me.BTN_Buzina_Dosador1.Name = "BTN_Buzina_Dosador1"
        Me.BTN_Buzina_Dosador1.Size = New System.Drawing.Size(135, 65)
        Me.BTN_Buzina_Dosador1.TabIndex = 10
        Me.BTN_Buzina_Dosador1.Text = "Cala" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buzina"
        Me.BTN_Buzina_Dosador1.UseVisualStyleBackColor = False
        '
        'BTN_Confirma_D1_Esp
        '
        Me.BTN_Confirma_D1_Esp.BackColor = System.Drawing.Color.Silver
        Me.BTN_Confirma_D1_Esp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Confirma_D1_Esp.Location = New System.Drawing.Point(289, 150)
        Me.BTN_Confirma_D1_Esp.Name = "BTN_Confirma_D1_Esp"
        Me.BTN_Confirma_D1_Esp.Size = New System.Drawing.Size(135, 65)
        Me.BTN_Confirma_D1_Esp.TabIndex = 11
        Me.BTN_Confirma_D1_Esp.Text = "Confirma"
        Me.BTN_Confirma_D1_Esp.UseVisualStyleBackColor = False
        Me.BTN_Confirma_D1_Esp.Visible = False
        '
        'PN_Dosador2
        '
        Me.PN_Dosador2.Controls.Add(Me.Label10)
        Me.PN_Dosador2.Controls.Add(Me.Lbl_Tarefa_Dosador2)
        Me.PN_Dosador2.Controls.Add(Me.Lbl_Produto_Dosador_2)
        Me.PN_Dosador2.Controls.Add(Me.BTN_Confirma_Dosador2)
        Me.PN_Dosador2.Controls.Add(Me.BTN_Buzina_Dosador2)
        Me.PN_Dosador2.Controls.Add(Me.BTN_Confirma_D2_Esp)
        Me.PN_Dosador2.BackColor = System.Drawing.Color.Yellow
        Me.PN_Dosador2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PN_Dosador2.Location = New System.Drawing.Point(568, 450)
        Me.PN_Dosador2.Name = "PN_Dosador2"
        Me.PN_Dosador2.Size = New System.Drawing.Size(430, 225)
        Me.PN_Dosador2.TabIndex = 12
        Me.PN_Dosador2.Visible = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(5, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(418, 30)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "DOSADOR 2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Tarefa_Dosador2
        '
        Me.Lbl_Tarefa_Dosador2.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tarefa_Dosador2.Location = New System.Drawing.Point(5, 40)
        Me.Lbl_Tarefa_Dosador2.Name = "Lbl_Tarefa_Dosador2"
        Me.Lbl_Tarefa_Dosador2.Size = New System.Drawing.Size(418, 70)
        Me.Lbl_Tarefa_Dosador2.TabIndex = 14
        Me.Lbl_Tarefa_Dosador2.Text = "Tarefa"
        Me.Lbl_Tarefa_Dosador2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Produto_Dosador_2
        '
        Me.Lbl_Produto_Dosador_2.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Produto_Dosador_2.Location = New System.Drawing.Point(5, 115)
        Me.Lbl_Produto_Dosador_2.Name = "Lbl_Produto_Dosador_2"
        Me.Lbl_Produto_Dosador_2.Size = New System.Drawing.Size(418, 25)
        Me.Lbl_Produto_Dosador_2.TabIndex = 15
        Me.Lbl_Produto_Dosador_2.Text = "Grupo"
        Me.Lbl_Produto_Dosador_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_Confirma_Dosador2
        '
        Me.BTN_Confirma_Dosador2.BackColor = System.Drawing.Color.Silver
        Me.BTN_Confirma_Dosador2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Confirma_Dosador2.Location = New System.Drawing.Point(5, 150)
        Me.BTN_Confirma_Dosador2.Name = "BTN_Confirma_Dosador2"
        Me.BTN_Confirma_Dosador2.Size = New System.Drawing.Size(135, 65)
        Me.BTN_Confirma_Dosador2.TabIndex = 16
        Me.BTN_Confirma_Dosador2.Text = "Confirma"
        Me.BTN_Confirma_Dosador2.UseVisualStyleBackColor = False
        '
        'BTN_Buzina_Dosador2
        '
        Me.BTN_Buzina_Dosador2.BackColor = System.Drawing.Color.Silver
        Me.BTN_Buzina_Dosador2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Buzina_Dosador2.Location = New System.Drawing.Point(147, 150)
        Me.BTN_Buzina_Dosador2.Name = "BTN_Buzina_Dosador2"
        Me.BTN_Buzina_Dosador2.Size = New System.Drawing.Size(135, 65)
        Me.BTN_Buzina_Dosador2.TabIndex = 17
        Me.BTN_Buzina_Dosador2.Text = "Cala" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buzina"
        Me.BTN_Buzina_Dosador2.UseVisualStyleBackColor = False
        '
        'BTN_Confirma_D2_Esp
        '
        Me.BTN_Confirma_D2_Esp.BackColor = System.Drawing.Color.Silver
        Me.BTN_Confirma_D2_Esp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Confirma_D2_Esp.Location = New System.Drawing.Point(289, 150)
        Me.BTN_Confirma_D2_Esp.Name = "BTN_Confirma_D2_Esp"
        Me.BTN_Confirma_D2_Esp.Size = New System.Drawing.Size(135, 65)
        Me.BTN_Confirma_D2_Esp.TabIndex = 18
        Me.BTN_Confirma_D2_Esp.Text = "Confirma"
        Me.BTN_Confirma_D2_Esp.UseVisualStyleBackColor = False
        Me.BTN_Confirma_D2_Esp.Visible = False
        '
        'Pn_Recirculo
        '
        Me.Pn_Recirculo.Controls.Add(Me.Label3)
        Me.Pn_Recirculo.Controls.Add(Me.Lbl_Recirculo_Msg)
        Me.Pn_Recirculo.Controls.Add(Me.Btn_Confirma_Recirculo)
        Me.Pn_Recirculo.Controls.Add(Me.Btn_Cala_Buzina_Recirculo)
        Me.Pn_Recirculo.Controls.Add(Me.BTN_Confirma_Recirc_Esp)
        Me.Pn_Recirculo.BackColor = System.Drawing.Color.Yellow
        Me.Pn_Recirculo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pn_Recirculo.Location = New System.Drawing.Point(578, 442)
        Me.Pn_Recirculo.Name = "Pn_Recirculo"
        Me.Pn_Recirculo.Size = New System.Drawing.Size(430, 200)
        Me.Pn_Recirculo.TabIndex = 19
        Me.Pn_Recirculo.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(5, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(418, 30)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "RECIRCULAÇÃO"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Recirculo_Msg
        '
        Me.Lbl_Recirculo_Msg.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Recirculo_Msg.Location = New System.Drawing.Point(5, 40)
        Me.Lbl_Recirculo_Msg.Name = "Lbl_Recirculo_Msg"
        Me.Lbl_Recirculo_Msg.Size = New System.Drawing.Size(418, 80)
        Me.Lbl_Recirculo_Msg.TabIndex = 21
        Me.Lbl_Recirculo_Msg.Text = ""
        Me.Lbl_Recirculo_Msg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Confirma_Recirculo
        '
        Me.Btn_Confirma_Recirculo.BackColor = System.Drawing.Color.Silver
        Me.Btn_Confirma_Recirculo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Confirma_Recirculo.Location = New System.Drawing.Point(5, 130)
        Me.Btn_Confirma_Recirculo.Name = "Btn_Confirma_Recirculo"
        Me.Btn_Confirma_Recirculo.Size = New System.Drawing.Size(135, 60)
        Me.Btn_Confirma_Recirculo.TabIndex = 22
        Me.Btn_Confirma_Recirculo.Text = "CONFIRMA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LOCAL"
        Me.Btn_Confirma_Recirculo.UseVisualStyleBackColor = False
        '
        'Btn_Cala_Buzina_Recirculo
        '
        Me.Btn_Cala_Buzina_Recirculo.BackColor = System.Drawing.Color.Silver
        Me.Btn_Cala_Buzina_Recirculo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Cala_Buzina_Recirculo.Location = New System.Drawing.Point(147, 130)
        Me.Btn_Cala_Buzina_Recirculo.Name = "Btn_Cala_Buzina_Recirculo"
        Me.Btn_Cala_Buzina_Recirculo.Size = New System.Drawing.Size(135, 60)
        Me.Btn_Cala_Buzina_Recirculo.TabIndex = 23
        Me.Btn_Cala_Buzina_Recirculo.Text = "Cala" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buzina"
        Me.Btn_Cala_Buzina_Recirculo.UseVisualStyleBackColor = False
        '
        'BTN_Confirma_Recirc_Esp
        '
        Me.BTN_Confirma_Recirc_Esp.BackColor = System.Drawing.Color.Silver
        Me.BTN_Confirma_Recirc_Esp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Confirma_Recirc_Esp.Location = New System.Drawing.Point(289, 130)
        Me.BTN_Confirma_Recirc_Esp.Name = "BTN_Confirma_Recirc_Esp"
        Me.BTN_Confirma_Recirc_Esp.Size = New System.Drawing.Size(135, 60)
        Me.BTN_Confirma_Recirc_Esp.TabIndex = 24
        Me.BTN_Confirma_Recirc_Esp.Text = "Confirma"
        Me.BTN_Confirma_Recirc_Esp.UseVisualStyleBackColor = False
        Me.BTN_Confirma_Recirc_Esp.Visible = False
        '
        'Pn_Tanque_Auxiliar
        '
        Me.Pn_Tanque_Auxiliar.Controls.Add(Me.Label1)
        Me.Pn_Tanque_Auxiliar.Controls.Add(Me.Lbl_Tanque_Auxiliar_Tarefa)
        Me.Pn_Tanque_Auxiliar.Controls.Add(Me.Btn_Confirma_Tanque_Auxiliar)
        Me.Pn_Tanque_Auxiliar.Controls.Add(Me.Btn_CalaBuzina_Tanque_Auxiliar)
        Me.Pn_Tanque_Auxiliar.BackColor = System.Drawing.Color.Yellow
        Me.Pn_Tanque_Auxiliar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pn_Tanque_Auxiliar.Location = New System.Drawing.Point(578, 200)
        Me.Pn_Tanque_Auxiliar.Name = "Pn_Tanque_Auxiliar"
        Me.Pn_Tanque_Auxiliar.Size = New System.Drawing.Size(430, 200)
        Me.Pn_Tanque_Auxiliar.TabIndex = 25
        Me.Pn_Tanque_Auxiliar.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(5, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(418, 30)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "TANQUE AUXILIAR"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Tanque_Auxiliar_Tarefa
        '
        Me.Lbl_Tanque_Auxiliar_Tarefa.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tanque_Auxiliar_Tarefa.Location = New System.Drawing.Point(5, 40)
        Me.Lbl_Tanque_Auxiliar_Tarefa.Name = "Lbl_Tanque_Auxiliar_Tarefa"
        Me.Lbl_Tanque_Auxiliar_Tarefa.Size = New System.Drawing.Size(418, 80)
        Me.Lbl_Tanque_Auxiliar_Tarefa.TabIndex = 27
        Me.Lbl_Tanque_Auxiliar_Tarefa.Text = "Tanque Auxiliar pronto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para transferir"
        Me.Lbl_Tanque_Auxiliar_Tarefa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Confirma_Tanque_Auxiliar
        '
        Me.Btn_Confirma_Tanque_Auxiliar.BackColor = System.Drawing.Color.Silver
        Me.Btn_Confirma_Tanque_Auxiliar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Confirma_Tanque_Auxiliar.Location = New System.Drawing.Point(5, 130)
        Me.Btn_Confirma_Tanque_Auxiliar.Name = "Btn_Confirma_Tanque_Auxiliar"
        Me.Btn_Confirma_Tanque_Auxiliar.Size = New System.Drawing.Size(206, 60)
        Me.Btn_Confirma_Tanque_Auxiliar.TabIndex = 28
        Me.Btn_Confirma_Tanque_Auxiliar.Text = "Confirma" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Transferência"
        Me.Btn_Confirma_Tanque_Auxiliar.UseVisualStyleBackColor = False
        '
        'Btn_CalaBuzina_Tanque_Auxiliar
        '
        Me.Btn_CalaBuzina_Tanque_Auxiliar.BackColor = System.Drawing.Color.Silver
        Me.Btn_CalaBuzina_Tanque_Auxiliar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_CalaBuzina_Tanque_Auxiliar.Location = New System.Drawing.Point(217, 130)
        Me.Btn_CalaBuzina_Tanque_Auxiliar.Name = "Btn_CalaBuzina_Tanque_Auxiliar"
        Me.Btn_CalaBuzina_Tanque_Auxiliar.Size = New System.Drawing.Size(206, 60)
        Me.Btn_CalaBuzina_Tanque_Auxiliar.TabIndex = 29
        Me.Btn_CalaBuzina_Tanque_Auxiliar.Text = "Cala" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buzina"
        Me.Btn_CalaBuzina_Tanque_Auxiliar.UseVisualStyleBackColor = False
        '
        'Pn_VAI_PARA_PASSO_Carrega_Partida
        '
        Me.Pn_VAI_PARA_PASSO_Carrega_Partida.Controls.Add(Me.Lbl_VAI_PARA_PASSO_Carrega_Partida)
        Me.Pn_VAI_PARA_PASSO_Carrega_Partida.Controls.Add(Me.Lbl_VAI_PARA_PASSO_Msg)
        Me.Pn_VAI_PARA_PASSO_Carrega_Partida.Controls.Add(Me.Btn_VAI_PARA_PASSO_Confirma)
        Me.Pn_VAI_PARA_PASSO_Carrega_Partida.Controls.Add(Me.Btn_VAI_PARA_PASSO_Cancela)
        Me.Pn_VAI_PARA_PASSO_Carrega_Partida.BackColor = System.Drawing.Color.Yellow
        Me.Pn_VAI_PARA_PASSO_Carrega_Partida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pn_VAI_PARA_PASSO_Carrega_Partida.Location = New System.Drawing.Point(578, 200)
        Me.Pn_VAI_PARA_PASSO_Carrega_Partida.Name = "Pn_VAI_PARA_PASSO_Carrega_Partida"
        Me.Pn_VAI_PARA_PASSO_Carrega_Partida.Size = New System.Drawing.Size(430, 200)
        Me.Pn_VAI_PARA_PASSO_Carrega_Partida.TabIndex = 30
        Me.Pn_VAI_PARA_PASSO_Carrega_Partida.Visible = False
        '
        'Lbl_VAI_PARA_PASSO_Carrega_Partida
        '
        Me.Lbl_VAI_PARA_PASSO_Carrega_Partida.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_VAI_PARA_PASSO_Carrega_Partida.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_VAI_PARA_PASSO_Carrega_Partida.Location = New System.Drawing.Point(5, 5)
        Me.Lbl_VAI_PARA_PASSO_Carrega_Partida.Name = "Lbl_VAI_PARA_PASSO_Carrega_Partida"
        Me.Lbl_VAI_PARA_PASSO_Carrega_Partida.Size = New System.Drawing.Size(418, 30)
        Me.Lbl_VAI_PARA_PASSO_Carrega_Partida.TabIndex = 31
        Me.Lbl_VAI_PARA_PASSO_Carrega_Partida.Text = "VAI_PARA_PASSO"
        Me.Lbl_VAI_PARA_PASSO_Carrega_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_VAI_PARA_PASSO_Msg
        '
        Me.Lbl_VAI_PARA_PASSO_Msg.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_VAI_PARA_PASSO_Msg.Location = New System.Drawing.Point(5, 40)
        Me.Lbl_VAI_PARA_PASSO_Msg.Name = "Lbl_VAI_PARA_PASSO_Msg"
        Me.Lbl_VAI_PARA_PASSO_Msg.Size = New System.Drawing.Size(418, 80)
        Me.Lbl_VAI_PARA_PASSO_Msg.TabIndex = 32
        Me.Lbl_VAI_PARA_PASSO_Msg.Text = ""
        Me.Lbl_VAI_PARA_PASSO_Msg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_VAI_PARA_PASSO_Confirma
        '
        Me.Btn_VAI_PARA_PASSO_Confirma.BackColor = System.Drawing.Color.Silver
        Me.Btn_VAI_PARA_PASSO_Confirma.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_VAI_PARA_PASSO_Confirma.Location = New System.Drawing.Point(5, 130)
        Me.Btn_VAI_PARA_PASSO_Confirma.Name = "Btn_VAI_PARA_PASSO_Confirma"
        Me.Btn_VAI_PARA_PASSO_Confirma.Size = New System.Drawing.Size(206, 60)
        Me.Btn_VAI_PARA_PASSO_Confirma.TabIndex = 33
        Me.Btn_VAI_PARA_PASSO_Confirma.Text = "Confirma"
        Me.Btn_VAI_PARA_PASSO_Confirma.UseVisualStyleBackColor = False
        '
        'Btn_VAI_PARA_PASSO_Cancela
        '
        Me.Btn_VAI_PARA_PASSO_Cancela.BackColor = System.Drawing.Color.Silver
        Me.Btn_VAI_PARA_PASSO_Cancela.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_VAI_PARA_PASSO_Cancela.Location = New System.Drawing.Point(217, 130)
        Me.Btn_VAI_PARA_PASSO_Cancela.Name = "Btn_VAI_PARA_PASSO_Cancela"
        Me.Btn_VAI_PARA_PASSO_Cancela.Size = New System.Drawing.Size(206, 60)
        Me.Btn_VAI_PARA_PASSO_Cancela.TabIndex = 34
        Me.Btn_VAI_PARA_PASSO_Cancela.Text = "Cancela"
        Me.Btn_VAI_PARA_PASSO_Cancela.UseVisualStyleBackColor = False
        '
        'PNEL_ARP
        '
        Me.PNEL_ARP.Controls.Add(Me.Label13)
        Me.PNEL_ARP.Controls.Add(Me.Label16)
        Me.PNEL_ARP.Controls.Add(Me.LBL_Minimo_ARP)
        Me.PNEL_ARP.Controls.Add(Me.Label17)
        Me.PNEL_ARP.Controls.Add(Me.LBL_Maximo_ARP)
        Me.PNEL_ARP.Controls.Add(Me.Label9)
        Me.PNEL_ARP.Controls.Add(Me.TXT_ARP)
        Me.PNEL_ARP.Controls.Add(Me.BTN_Confirma_ARP)
        Me.PNEL_ARP.Controls.Add(Me.BTN_Sai_ARP)
        Me.PNEL_ARP.BackColor = System.Drawing.Color.Yellow
        Me.PNEL_ARP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNEL_ARP.Location = New System.Drawing.Point(681, 233)
        Me.PNEL_ARP.Name = "PNEL_ARP"
        Me.PNEL_ARP.Size = New System.Drawing.Size(171, 137)
        Me.PNEL_ARP.TabIndex = 35
        Me.PNEL_ARP.Visible = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(163, 20)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "ARP (minutos)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(3, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 18)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "Mín.:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_Minimo_ARP
        '
        Me.LBL_Minimo_ARP.Location = New System.Drawing.Point(43, 26)
        Me.LBL_Minimo_ARP.Name = "LBL_Minimo_ARP"
        Me.LBL_Minimo_ARP.Size = New System.Drawing.Size(40, 18)
        Me.LBL_Minimo_ARP.TabIndex = 38
        Me.LBL_Minimo_ARP.Text = "0"
        Me.LBL_Minimo_ARP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(85, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 18)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "Máx.:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_Maximo_ARP
        '
        Me.LBL_Maximo_ARP.Location = New System.Drawing.Point(125, 26)
        Me.LBL_Maximo_ARP.Name = "LBL_Maximo_ARP"
        Me.LBL_Maximo_ARP.Size = New System.Drawing.Size(40, 18)
        Me.LBL_Maximo_ARP.TabIndex = 40
        Me.LBL_Maximo_ARP.Text = "0"
        Me.LBL_Maximo_ARP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(3, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 20)
        Me.Label9.TabIndex = 41
        Me.Label9.Text = "Avanço:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_ARP
        '
        Me.TXT_ARP.Location = New System.Drawing.Point(65, 50)
        Me.TXT_ARP.Name = "TXT_ARP"
        Me.TXT_ARP.Size = New System.Drawing.Size(100, 22)
        Me.TXT_ARP.TabIndex = 42
        Me.TXT_ARP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BTN_Confirma_ARP
        '
        Me.BTN_Confirma_ARP.BackColor = System.Drawing.Color.Silver
        Me.BTN_Confirma_ARP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Confirma_ARP.Location = New System.Drawing.Point(3, 80)
        Me.BTN_Confirma_ARP.Name = "BTN_Confirma_ARP"
        Me.BTN_Confirma_ARP.Size = New System.Drawing.Size(80, 50)
        Me.BTN_Confirma_ARP.TabIndex = 43
        Me.BTN_Confirma_ARP.Text = "Confirma"
        Me.BTN_Confirma_ARP.UseVisualStyleBackColor = False
        '
        'BTN_Sai_ARP
        '
        Me.BTN_Sai_ARP.BackColor = System.Drawing.Color.Silver
        Me.BTN_Sai_ARP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Sai_ARP.Location = New System.Drawing.Point(87, 80)
        Me.BTN_Sai_ARP.Name = "BTN_Sai_ARP"
        Me.BTN_Sai_ARP.Size = New System.Drawing.Size(79, 50)
        Me.BTN_Sai_ARP.TabIndex = 44
        Me.BTN_Sai_ARP.Text = "Sair"
        Me.BTN_Sai_ARP.UseVisualStyleBackColor = False
        '
        'PNEL_Acesso_Remoto
        '
        Me.PNEL_Acesso_Remoto.Controls.Add(Me.Label2)
        Me.PNEL_Acesso_Remoto.Controls.Add(Me.BTN_PNEL_Acesso_Remoto)
        Me.PNEL_Acesso_Remoto.BackColor = System.Drawing.Color.Yellow
        Me.PNEL_Acesso_Remoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNEL_Acesso_Remoto.Location = New System.Drawing.Point(186, 640)
        Me.PNEL_Acesso_Remoto.Name = "PNEL_Acesso_Remoto"
        Me.PNEL_Acesso_Remoto.Size = New System.Drawing.Size(280, 112)
        Me.PNEL_Acesso_Remoto.TabIndex = 45
        Me.PNEL_Acesso_Remoto.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(5, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(268, 50)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "AVISO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "COMANDO REMOTO"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_PNEL_Acesso_Remoto
        '
        Me.BTN_PNEL_Acesso_Remoto.BackColor = System.Drawing.Color.Silver
        Me.BTN_PNEL_Acesso_Remoto.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_PNEL_Acesso_Remoto.Location = New System.Drawing.Point(70, 60)
        Me.BTN_PNEL_Acesso_Remoto.Name = "BTN_PNEL_Acesso_Remoto"
        Me.BTN_PNEL_Acesso_Remoto.Size = New System.Drawing.Size(140, 44)
        Me.BTN_PNEL_Acesso_Remoto.TabIndex = 47
        Me.BTN_PNEL_Acesso_Remoto.Text = "OK"
        Me.BTN_PNEL_Acesso_Remoto.UseVisualStyleBackColor = False
        '
        'PNEL_Manutencao
        '
        Me.PNEL_Manutencao.Controls.Add(Me.LBL_Manut)
        Me.PNEL_Manutencao.Controls.Add(Me.TXT_Manut_Corret)
        Me.PNEL_Manutencao.BackColor = System.Drawing.Color.Yellow
        Me.PNEL_Manutencao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNEL_Manutencao.Location = New System.Drawing.Point(852, 554)
        Me.PNEL_Manutencao.Name = "PNEL_Manutencao"
        Me.PNEL_Manutencao.Size = New System.Drawing.Size(187, 122)
        Me.PNEL_Manutencao.TabIndex = 48
        Me.PNEL_Manutencao.Visible = False
        '
        'LBL_Manut
        '
        Me.LBL_Manut.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Manut.ForeColor = System.Drawing.Color.Blue
        Me.LBL_Manut.Location = New System.Drawing.Point(3, 3)
        Me.LBL_Manut.Name = "LBL_Manut"
        Me.LBL_Manut.Size = New System.Drawing.Size(179, 20)
        Me.LBL_Manut.TabIndex = 49
        Me.LBL_Manut.Text = "EM MANUTENÇÃO"
        Me.LBL_Manut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_Manut_Corret
        '
        Me.TXT_Manut_Corret.Location = New System.Drawing.Point(3, 26)
        Me.TXT_Manut_Corret.Multiline = True
        Me.TXT_Manut_Corret.Name = "TXT_Manut_Corret"
        Me.TXT_Manut_Corret.ReadOnly = True
        Me.TXT_Manut_Corret.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_Manut_Corret.Size = New System.Drawing.Size(179, 90)
        Me.TXT_Manut_Corret.TabIndex = 50
        '
        'PNEL_Lay_Out
        '
        Me.PNEL_Lay_Out.Controls.Add(Me.Label11)
        Me.PNEL_Lay_Out.Controls.Add(Me.Lbl_Tempo_Lay_Out)
        Me.PNEL_Lay_Out.Controls.Add(Me.Btn_Reset_Tempo_Lay_Out)
        Me.PNEL_Lay_Out.BackColor = System.Drawing.Color.Yellow
        Me.PNEL_Lay_Out.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNEL_Lay_Out.Location = New System.Drawing.Point(928, 70)
        Me.PNEL_Lay_Out.Name = "PNEL_Lay_Out"
        Me.PNEL_Lay_Out.Size = New System.Drawing.Size(112, 51)
        Me.PNEL_Lay_Out.TabIndex = 51
        Me.PNEL_Lay_Out.Visible = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(2, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 20)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "Lay-Out:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Tempo_Lay_Out
        '
        Me.Lbl_Tempo_Lay_Out.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tempo_Lay_Out.Location = New System.Drawing.Point(68, 2)
        Me.Lbl_Tempo_Lay_Out.Name = "Lbl_Tempo_Lay_Out"
        Me.Lbl_Tempo_Lay_Out.Size = New System.Drawing.Size(40, 20)
        Me.Lbl_Tempo_Lay_Out.TabIndex = 53
        Me.Lbl_Tempo_Lay_Out.Text = "60"
        Me.Lbl_Tempo_Lay_Out.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Reset_Tempo_Lay_Out
        '
        Me.Btn_Reset_Tempo_Lay_Out.BackColor = System.Drawing.Color.Silver
        Me.Btn_Reset_Tempo_Lay_Out.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reset_Tempo_Lay_Out.Location = New System.Drawing.Point(2, 24)
        Me.Btn_Reset_Tempo_Lay_Out.Name = "Btn_Reset_Tempo_Lay_Out"
        Me.Btn_Reset_Tempo_Lay_Out.Size = New System.Drawing.Size(106, 24)
        Me.Btn_Reset_Tempo_Lay_Out.TabIndex = 54
        Me.Btn_Reset_Tempo_Lay_Out.Text = "Reset Tempo"
        Me.Btn_Reset_Tempo_Lay_Out.UseVisualStyleBackColor = False
        '
        'GrBox_RESERVA
        '
        Me.GrBox_RESERVA.Controls.Add(Me.BTN_RESERVA)
        Me.GrBox_RESERVA.Controls.Add(Me.LBL_RESERVA)
        Me.GrBox_RESERVA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_RESERVA.ForeColor = System.Drawing.Color.Black
        Me.GrBox_RESERVA.Location = New System.Drawing.Point(186, 176)
        Me.GrBox_RESERVA.Name = "GrBox_RESERVA"
        Me.GrBox_RESERVA.Size = New System.Drawing.Size(120, 70)
        Me.GrBox_RESERVA.TabIndex = 55
        Me.GrBox_RESERVA.TabStop = False
        Me.GrBox_RESERVA.Text = "Reserva"
        Me.GrBox_RESERVA.Visible = False
        '
        'BTN_RESERVA
        '
        Me.BTN_RESERVA.BackColor = System.Drawing.Color.Silver
        Me.BTN_RESERVA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_RESERVA.Location = New System.Drawing.Point(6, 18)
        Me.BTN_RESERVA.Name = "BTN_RESERVA"
        Me.BTN_RESERVA.Size = New System.Drawing.Size(60, 45)
        Me.BTN_RESERVA.TabIndex = 56
        Me.BTN_RESERVA.Text = "Reserva"
        Me.BTN_RESERVA.UseVisualStyleBackColor = False
        '
        'LBL_RESERVA
        '
        Me.LBL_RESERVA.Location = New System.Drawing.Point(70, 30)
        Me.LBL_RESERVA.Name = "LBL_RESERVA"
        Me.LBL_RESERVA.Size = New System.Drawing.Size(46, 18)
        Me.LBL_RESERVA.TabIndex = 57
        Me.LBL_RESERVA.Text = "Reserva"
        Me.LBL_RESERVA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PNEL_PRG
        '
        Me.PNEL_PRG.Controls.Add(Me.Lbl_Programa)
        Me.PNEL_PRG.Controls.Add(Me.Lbl_Tempo_Ciclo)
        Me.PNEL_PRG.Controls.Add(Me.Lbl_Passo)
        Me.PNEL_PRG.Controls.Add(Me.Lbl_Tempo_Patamar)
        Me.PNEL_PRG.Controls.Add(Me.trvw_Prog_Carregado)
        Me.PNEL_PRG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PNEL_PRG.Location = New System.Drawing.Point(4, 44)
        Me.PNEL_PRG.Name = "PNEL_PRG"
        Me.PNEL_PRG.Size = New System.Drawing.Size(178, 500)
        Me.PNEL_PRG.TabIndex = 58
        '
        'Lbl_Programa
        '
        Me.Lbl_Programa.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Programa.Location = New System.Drawing.Point(3, 3)
        Me.Lbl_Programa.Name = "Lbl_Programa"
        Me.Lbl_Programa.Size = New System.Drawing.Size(170, 20)
        Me.Lbl_Programa.TabIndex = 59
        Me.Lbl_Programa.Text = "Programa"
        Me.Lbl_Programa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Tempo_Ciclo
        '
        Me.Lbl_Tempo_Ciclo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tempo_Ciclo.Location = New System.Drawing.Point(3, 25)
        Me.Lbl_Tempo_Ciclo.Name = "Lbl_Tempo_Ciclo"
        Me.Lbl_Tempo_Ciclo.Size = New System.Drawing.Size(170, 18)
        Me.Lbl_Tempo_Ciclo.TabIndex = 60
        Me.Lbl_Tempo_Ciclo.Text = "Ciclo 00H:00M:00S"
        Me.Lbl_Tempo_Ciclo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Passo
        '
        Me.Lbl_Passo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Passo.Location = New System.Drawing.Point(3, 45)
        Me.Lbl_Passo.Name = "Lbl_Passo"
        Me.Lbl_Passo.Size = New System.Drawing.Size(170, 18)
        Me.Lbl_Passo.TabIndex = 61
        Me.Lbl_Passo.Text = "Passo 0 de 0"
        Me.Lbl_Passo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Tempo_Patamar
        '
        Me.Lbl_Tempo_Patamar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tempo_Patamar.Location = New System.Drawing.Point(3, 65)
        Me.Lbl_Tempo_Patamar.Name = "Lbl_Tempo_Patamar"
        Me.Lbl_Tempo_Patamar.Size = New System.Drawing.Size(170, 18)
        Me.Lbl_Tempo_Patamar.TabIndex = 62
        Me.Lbl_Tempo_Patamar.Text = "00H:00M:00S"
        Me.Lbl_Tempo_Patamar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'trvw_Prog_Carregado
        '
        Me.trvw_Prog_Carregado.BackColor = System.Drawing.Color.Lavender
        Me.trvw_Prog_Carregado.HideSelection = False
        Me.trvw_Prog_Carregado.Location = New System.Drawing.Point(3, 87)
        Me.trvw_Prog_Carregado.Name = "trvw_Prog_Carregado"
        Me.trvw_Prog_Carregado.Size = New System.Drawing.Size(170, 408)
        Me.trvw_Prog_Carregado.TabIndex = 63
        '
        'Grbox_Dados_Partida
        '
        Me.Grbox_Dados_Partida.Controls.Add(Me.Lbl_Peso_Ind_Partida)
        Me.Grbox_Dados_Partida.Controls.Add(Me.Lbl_Peso_Partida)
        Me.Grbox_Dados_Partida.Controls.Add(Me.Lbl_Rel_Banho_Ind_Partida)
        Me.Grbox_Dados_Partida.Controls.Add(Me.Lbl_Rel_Banho_Partida)
        Me.Grbox_Dados_Partida.Controls.Add(Me.Lbl_Bomba_Ind_Partida)
        Me.Grbox_Dados_Partida.Controls.Add(Me.Lbl_RPM_Bomba_Partida)
        Me.Grbox_Dados_Partida.Controls.Add(Me.Lbl_Molinelo_Mpm_Ind_Parida)
        Me.Grbox_Dados_Partida.Controls.Add(Me.Lbl_MPM_Molin_Partida)
        Me.Grbox_Dados_Partida.Controls.Add(Me.Lbl_Primeira_Absorcao_Ind_Partida)
        Me.Grbox_Dados_Partida.Controls.Add(Me.Lbl_Valor_Primeira_Absorcao_Ind_Partida)
        Me.Grbox_Dados_Partida.Controls.Add(Me.Lbl_Demais_Absorcao_Ind_Partida)
        Me.Grbox_Dados_Partida.Controls.Add(Me.Lbl_Valor_Demais_Absorcao_Ind_Partida)
        Me.Grbox_Dados_Partida.Controls.Add(Me.Lbl_Nivel_Enche_Fio)
        Me.Grbox_Dados_Partida.Controls.Add(Me.Lbl_Jato_Partida)
        Me.Grbox_Dados_Partida.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grbox_Dados_Partida.ForeColor = System.Drawing.Color.Black
        Me.Grbox_Dados_Partida.Location = New System.Drawing.Point(4, 548)
        Me.Grbox_Dados_Partida.Name = "Grbox_Dados_Partida"
        Me.Grbox_Dados_Partida.Size = New System.Drawing.Size(178, 204)
        Me.Grbox_Dados_Partida.TabIndex = 64
        Me.Grbox_Dados_Partida.TabStop = False
        Me.Grbox_Dados_Partida.Text = "Partida"
        '
        'Lbl_Peso_Ind_Partida
        '
        Me.Lbl_Peso_Ind_Partida.Location = New System.Drawing.Point(5, 18)
        Me.Lbl_Peso_Ind_Partida.Name = "Lbl_Peso_Ind_Partida"
        Me.Lbl_Peso_Ind_Partida.Size = New System.Drawing.Size(100, 20)
        Me.Lbl_Peso_Ind_Partida.TabIndex = 65
        Me.Lbl_Peso_Ind_Partida.Text = "Peso (kg):"
        Me.Lbl_Peso_Ind_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Peso_Partida
        '
        Me.Lbl_Peso_Partida.BackColor = System.Drawing.Color.White
        Me.Lbl_Peso_Partida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Peso_Partida.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Peso_Partida.Location = New System.Drawing.Point(106, 18)
        Me.Lbl_Peso_Partida.Name = "Lbl_Peso_Partida"
        Me.Lbl_Peso_Partida.Size = New System.Drawing.Size(66, 20)
        Me.Lbl_Peso_Partida.TabIndex = 66
        Me.Lbl_Peso_Partida.Text = "0"
        Me.Lbl_Peso_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Rel_Banho_Ind_Partida
        '
        Me.Lbl_Rel_Banho_Ind_Partida.Location = New System.Drawing.Point(5, 40)
        Me.Lbl_Rel_Banho_Ind_Partida.Name = "Lbl_Rel_Banho_Ind_Partida"
        Me.Lbl_Rel_Banho_Ind_Partida.Size = New System.Drawing.Size(100, 20)
        Me.Lbl_Rel_Banho_Ind_Partida.TabIndex = 67
        Me.Lbl_Rel_Banho_Ind_Partida.Text = "Rel. Banho:"
        Me.Lbl_Rel_Banho_Ind_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Rel_Banho_Partida
        '
        Me.Lbl_Rel_Banho_Partida.BackColor = System.Drawing.Color.White
        Me.Lbl_Rel_Banho_Partida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Rel_Banho_Partida.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Rel_Banho_Partida.Location = New System.Drawing.Point(106, 40)
        Me.Lbl_Rel_Banho_Partida.Name = "Lbl_Rel_Banho_Partida"
        Me.Lbl_Rel_Banho_Partida.Size = New System.Drawing.Size(66, 20)
        Me.Lbl_Rel_Banho_Partida.TabIndex = 68
        Me.Lbl_Rel_Banho_Partida.Text = "0"
        Me.Lbl_Rel_Banho_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Bomba_Ind_Partida
        '
        Me.Lbl_Bomba_Ind_Partida.Location = New System.Drawing.Point(5, 62)
        Me.Lbl_Bomba_Ind_Partida.Name = "Lbl_Bomba_Ind_Partida"
        Me.Lbl_Bomba_Ind_Partida.Size = New System.Drawing.Size(100, 20)
        Me.Lbl_Bomba_Ind_Partida.TabIndex = 69
        Me.Lbl_Bomba_Ind_Partida.Text = "Bomba (rpm):"
        Me.Lbl_Bomba_Ind_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_RPM_Bomba_Partida
        '
        Me.Lbl_RPM_Bomba_Partida.BackColor = System.Drawing.Color.White
        Me.Lbl_RPM_Bomba_Partida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_RPM_Bomba_Partida.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_RPM_Bomba_Partida.Location = New System.Drawing.Point(106, 62)
        Me.Lbl_RPM_Bomba_Partida.Name = "Lbl_RPM_Bomba_Partida"
        Me.Lbl_RPM_Bomba_Partida.Size = New System.Drawing.Size(66, 20)
        Me.Lbl_RPM_Bomba_Partida.TabIndex = 70
        Me.Lbl_RPM_Bomba_Partida.Text = "0"
        Me.Lbl_RPM_Bomba_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Molinelo_Mpm_Ind_Parida
        '
        Me.Lbl_Molinelo_Mpm_Ind_Parida.Location = New System.Drawing.Point(5, 84)
        Me.Lbl_Molinelo_Mpm_Ind_Parida.Name = "Lbl_Molinelo_Mpm_Ind_Parida"
        Me.Lbl_Molinelo_Mpm_Ind_Parida.Size = New System.Drawing.Size(100, 20)
        Me.Lbl_Molinelo_Mpm_Ind_Parida.TabIndex = 71
        Me.Lbl_Molinelo_Mpm_Ind_Parida.Text = "Molinelo (mpm):"
        Me.Lbl_Molinelo_Mpm_Ind_Parida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_MPM_Molin_Partida
        '
        Me.Lbl_MPM_Molin_Partida.BackColor = System.Drawing.Color.White
        Me.Lbl_MPM_Molin_Partida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_MPM_Molin_Partida.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MPM_Molin_Partida.Location = New System.Drawing.Point(106, 84)
        Me.Lbl_MPM_Molin_Partida.Name = "Lbl_MPM_Molin_Partida"
        Me.Lbl_MPM_Molin_Partida.Size = New System.Drawing.Size(66, 20)
        Me.Lbl_MPM_Molin_Partida.TabIndex = 72
        Me.Lbl_MPM_Molin_Partida.Text = "0"
        Me.Lbl_MPM_Molin_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Primeira_Absorcao_Ind_Partida
        '
        Me.Lbl_Primeira_Absorcao_Ind_Partida.Location = New System.Drawing.Point(5, 106)
        Me.Lbl_Primeira_Absorcao_Ind_Partida.Name = "Lbl_Primeira_Absorcao_Ind_Partida"
        Me.Lbl_Primeira_Absorcao_Ind_Partida.Size = New System.Drawing.Size(100, 20)
        Me.Lbl_Primeira_Absorcao_Ind_Partida.TabIndex = 73
        Me.Lbl_Primeira_Absorcao_Ind_Partida.Text = "1ª Absorção:"
        Me.Lbl_Primeira_Absorcao_Ind_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Valor_Primeira_Absorcao_Ind_Partida
        '
        Me.Lbl_Valor_Primeira_Absorcao_Ind_Partida.BackColor = System.Drawing.Color.White
        Me.Lbl_Valor_Primeira_Absorcao_Ind_Partida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Valor_Primeira_Absorcao_Ind_Partida.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Valor_Primeira_Absorcao_Ind_Partida.Location = New System.Drawing.Point(106, 106)
        Me.Lbl_Valor_Primeira_Absorcao_Ind_Partida.Name = "Lbl_Valor_Primeira_Absorcao_Ind_Partida"
        Me.Lbl_Valor_Primeira_Absorcao_Ind_Partida.Size = New System.Drawing.Size(66, 20)
        Me.Lbl_Valor_Primeira_Absorcao_Ind_Partida.TabIndex = 74
        Me.Lbl_Valor_Primeira_Absorcao_Ind_Partida.Text = "0"
        Me.Lbl_Valor_Primeira_Absorcao_Ind_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Demais_Absorcao_Ind_Partida
        '
        Me.Lbl_Demais_Absorcao_Ind_Partida.Location = New System.Drawing.Point(5, 128)
        Me.Lbl_Demais_Absorcao_Ind_Partida.Name = "Lbl_Demais_Absorcao_Ind_Partida"
        Me.Lbl_Demais_Absorcao_Ind_Partida.Size = New System.Drawing.Size(100, 20)
        Me.Lbl_Demais_Absorcao_Ind_Partida.TabIndex = 75
        Me.Lbl_Demais_Absorcao_Ind_Partida.Text = "Demais Absorç.:"
        Me.Lbl_Demais_Absorcao_Ind_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Valor_Demais_Absorcao_Ind_Partida
        '
        Me.Lbl_Valor_Demais_Absorcao_Ind_Partida.BackColor = System.Drawing.Color.White
        Me.Lbl_Valor_Demais_Absorcao_Ind_Partida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Valor_Demais_Absorcao_Ind_Partida.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Valor_Demais_Absorcao_Ind_Partida.Location = New System.Drawing.Point(106, 128)
        Me.Lbl_Valor_Demais_Absorcao_Ind_Partida.Name = "Lbl_Valor_Demais_Absorcao_Ind_Partida"
        Me.Lbl_Valor_Demais_Absorcao_Ind_Partida.Size = New System.Drawing.Size(66, 20)
        Me.Lbl_Valor_Demais_Absorcao_Ind_Partida.TabIndex = 76
        Me.Lbl_Valor_Demais_Absorcao_Ind_Partida.Text = "0"
        Me.Lbl_Valor_Demais_Absorcao_Ind_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Nivel_Enche_Fio
        '
        Me.Lbl_Nivel_Enche_Fio.Location = New System.Drawing.Point(5, 150)
        Me.Lbl_Nivel_Enche_Fio.Name = "Lbl_Nivel_Enche_Fio"
        Me.Lbl_Nivel_Enche_Fio.Size = New System.Drawing.Size(167, 20)
        Me.Lbl_Nivel_Enche_Fio.TabIndex = 77
        Me.Lbl_Nivel_Enche_Fio.Text = "Nível: "
        Me.Lbl_Nivel_Enche_Fio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Jato_Partida
        '
        Me.Lbl_Jato_Partida.Location = New System.Drawing.Point(5, 172)
        Me.Lbl_Jato_Partida.Name = "Lbl_Jato_Partida"
        Me.Lbl_Jato_Partida.Size = New System.Drawing.Size(167, 20)
        Me.Lbl_Jato_Partida.TabIndex = 78
        Me.Lbl_Jato_Partida.Text = "Jato"
        Me.Lbl_Jato_Partida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grpbox_Graus_Maquina
        '
        Me.Grpbox_Graus_Maquina.Controls.Add(Me.Label5)
        Me.Grpbox_Graus_Maquina.Controls.Add(Me.Lbl_Graus_Real)
        Me.Grpbox_Graus_Maquina.Controls.Add(Me.Label7)
        Me.Grpbox_Graus_Maquina.Controls.Add(Me.Lbl_SP_Graus_Maquina)
        Me.Grpbox_Graus_Maquina.Controls.Add(Me.Label19)
        Me.Grpbox_Graus_Maquina.Controls.Add(Me.lblTemperatura_FinalPasso)
        Me.Grpbox_Graus_Maquina.Controls.Add(Me.Label20)
        Me.Grpbox_Graus_Maquina.Controls.Add(Me.lblAquecimento_Gradiente)
        Me.Grpbox_Graus_Maquina.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grpbox_Graus_Maquina.ForeColor = System.Drawing.Color.Black
        Me.Grpbox_Graus_Maquina.Location = New System.Drawing.Point(186, 44)
        Me.Grpbox_Graus_Maquina.Name = "Grpbox_Graus_Maquina"
        Me.Grpbox_Graus_Maquina.Size = New System.Drawing.Size(280, 128)
        Me.Grpbox_Graus_Maquina.TabIndex = 79
        Me.Grpbox_Graus_Maquina.TabStop = False
        Me.Grpbox_Graus_Maquina.Text = "Temperatura Máquina"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(6, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 22)
        Me.Label5.TabIndex = 80
        Me.Label5.Text = "Real (°C):"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Graus_Real
        '
        Me.Lbl_Graus_Real.BackColor = System.Drawing.Color.White
        Me.Lbl_Graus_Real.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Graus_Real.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Graus_Real.Location = New System.Drawing.Point(132, 20)
        Me.Lbl_Graus_Real.Name = "Lbl_Graus_Real"
        Me.Lbl_Graus_Real.Size = New System.Drawing.Size(140, 22)
        Me.Lbl_Graus_Real.TabIndex = 81
        Me.Lbl_Graus_Real.Text = "0"
        Me.Lbl_Graus_Real.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(6, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(124, 22)
        Me.Label7.TabIndex = 82
        Me.Label7.Text = "SP (°C):"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_SP_Graus_Maquina
        '
        Me.Lbl_SP_Graus_Maquina.BackColor = System.Drawing.Color.White
        Me.Lbl_SP_Graus_Maquina.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_SP_Graus_Maquina.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_SP_Graus_Maquina.Location = New System.Drawing.Point(132, 46)
        Me.Lbl_SP_Graus_Maquina.Name = "Lbl_SP_Graus_Maquina"
        Me.Lbl_SP_Graus_Maquina.Size = New System.Drawing.Size(140, 22)
        Me.Lbl_SP_Graus_Maquina.TabIndex = 83
        Me.Lbl_SP_Graus_Maquina.Text = "0"
        Me.Lbl_SP_Graus_Maquina.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(6, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(124, 22)
        Me.Label19.TabIndex = 84
        Me.Label19.Text = "Final Passo (°C):"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTemperatura_FinalPasso
        '
        Me.lblTemperatura_FinalPasso.BackColor = System.Drawing.Color.White
        Me.lblTemperatura_FinalPasso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTemperatura_FinalPasso.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperatura_FinalPasso.Location = New System.Drawing.Point(132, 72)
        Me.lblTemperatura_FinalPasso.Name = "lblTemperatura_FinalPasso"
        Me.lblTemperatura_FinalPasso.Size = New System.Drawing.Size(140, 22)
        Me.lblTemperatura_FinalPasso.TabIndex = 85
        Me.lblTemperatura_FinalPasso.Text = ""
        Me.lblTemperatura_FinalPasso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(6, 98)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(124, 22)
        Me.Label20.TabIndex = 86
        Me.Label20.Text = "Tempo / Gradiente:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAquecimento_Gradiente
        '
        Me.lblAquecimento_Gradiente.BackColor = System.Drawing.Color.White
        Me.lblAquecimento_Gradiente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAquecimento_Gradiente.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAquecimento_Gradiente.Location = New System.Drawing.Point(132, 98)
        Me.lblAquecimento_Gradiente.Name = "lblAquecimento_Gradiente"
        Me.lblAquecimento_Gradiente.Size = New System.Drawing.Size(140, 22)
        Me.lblAquecimento_Gradiente.TabIndex = 87
        Me.lblAquecimento_Gradiente.Text = ""
        Me.lblAquecimento_Gradiente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Grbox_Alarmes
        '
        Me.Grbox_Alarmes.Controls.Add(Me.Txt_Alarmes)
        Me.Grbox_Alarmes.Controls.Add(Me.BTN_Alarme)
        Me.Grbox_Alarmes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grbox_Alarmes.ForeColor = System.Drawing.Color.Black
        Me.Grbox_Alarmes.Location = New System.Drawing.Point(470, 44)
        Me.Grbox_Alarmes.Name = "Grbox_Alarmes"
        Me.Grbox_Alarmes.Size = New System.Drawing.Size(454, 77)
        Me.Grbox_Alarmes.TabIndex = 1021
        Me.Grbox_Alarmes.TabStop = False
        Me.Grbox_Alarmes.Text = "Alarmes"
        '
        'Txt_Alarmes
        '
        Me.Txt_Alarmes.BackColor = System.Drawing.Color.White
        Me.Txt_Alarmes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Alarmes.ForeColor = System.Drawing.Color.Red
        Me.Txt_Alarmes.Location = New System.Drawing.Point(66, 16)
        Me.Txt_Alarmes.Multiline = True
        Me.Txt_Alarmes.Name = "Txt_Alarmes"
        Me.Txt_Alarmes.ReadOnly = True
        Me.Txt_Alarmes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Alarmes.Size = New System.Drawing.Size(382, 56)
        Me.Txt_Alarmes.TabIndex = 1031
        '
        'BTN_Alarme
        '
        Me.BTN_Alarme.BackColor = System.Drawing.Color.Silver
        Me.BTN_Alarme.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Alarme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Alarme.ForeColor = System.Drawing.Color.Black
        Me.BTN_Alarme.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_Alarme.Location = New System.Drawing.Point(2, 16)
        Me.BTN_Alarme.Name = "BTN_Alarme"
        Me.BTN_Alarme.Size = New System.Drawing.Size(64, 56)
        Me.BTN_Alarme.TabIndex = 41
        Me.BTN_Alarme.Text = "Alarme / Cala Buzina"
        Me.BTN_Alarme.UseVisualStyleBackColor = False
        '
        'Lbl_Relogio
        '
        Me.Lbl_Relogio.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Relogio.Location = New System.Drawing.Point(928, 48)
        Me.Lbl_Relogio.Name = "Lbl_Relogio"
        Me.Lbl_Relogio.Size = New System.Drawing.Size(112, 20)
        Me.Lbl_Relogio.TabIndex = 88
        Me.Lbl_Relogio.Text = "00:00:00"
        Me.Lbl_Relogio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GrBox_Volume_Maquina
        '
        Me.GrBox_Volume_Maquina.Controls.Add(Me.Label18)
        Me.GrBox_Volume_Maquina.Controls.Add(Me.lbl_Maquina_Agua_Atual)
        Me.GrBox_Volume_Maquina.Controls.Add(Me.Label8)
        Me.GrBox_Volume_Maquina.Controls.Add(Me.Lbl_Volume_A_Encher)
        Me.GrBox_Volume_Maquina.Controls.Add(Me.Label6)
        Me.GrBox_Volume_Maquina.Controls.Add(Me.Lbl_Maquina_Agua_Total)
        Me.GrBox_Volume_Maquina.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_Volume_Maquina.ForeColor = System.Drawing.Color.Black
        Me.GrBox_Volume_Maquina.Location = New System.Drawing.Point(470, 124)
        Me.GrBox_Volume_Maquina.Name = "GrBox_Volume_Maquina"
        Me.GrBox_Volume_Maquina.Size = New System.Drawing.Size(187, 100)
        Me.GrBox_Volume_Maquina.TabIndex = 89
        Me.GrBox_Volume_Maquina.TabStop = False
        Me.GrBox_Volume_Maquina.Text = "Volume Máquina (L)"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(6, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 22)
        Me.Label18.TabIndex = 90
        Me.Label18.Text = "Atual:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Maquina_Agua_Atual
        '
        Me.lbl_Maquina_Agua_Atual.BackColor = System.Drawing.Color.White
        Me.lbl_Maquina_Agua_Atual.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Maquina_Agua_Atual.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Maquina_Agua_Atual.Location = New System.Drawing.Point(88, 20)
        Me.lbl_Maquina_Agua_Atual.Name = "lbl_Maquina_Agua_Atual"
        Me.lbl_Maquina_Agua_Atual.Size = New System.Drawing.Size(92, 22)
        Me.lbl_Maquina_Agua_Atual.TabIndex = 91
        Me.lbl_Maquina_Agua_Atual.Text = "0"
        Me.lbl_Maquina_Agua_Atual.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(6, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 22)
        Me.Label8.TabIndex = 92
        Me.Label8.Text = "A Encher:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Volume_A_Encher
        '
        Me.Lbl_Volume_A_Encher.BackColor = System.Drawing.Color.White
        Me.Lbl_Volume_A_Encher.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Volume_A_Encher.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Volume_A_Encher.Location = New System.Drawing.Point(88, 46)
        Me.Lbl_Volume_A_Encher.Name = "Lbl_Volume_A_Encher"
        Me.Lbl_Volume_A_Encher.Size = New System.Drawing.Size(92, 22)
        Me.Lbl_Volume_A_Encher.TabIndex = 93
        Me.Lbl_Volume_A_Encher.Text = "0"
        Me.Lbl_Volume_A_Encher.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 22)
        Me.Label6.TabIndex = 94
        Me.Label6.Text = "Total:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Maquina_Agua_Total
        '
        Me.Lbl_Maquina_Agua_Total.BackColor = System.Drawing.Color.White
        Me.Lbl_Maquina_Agua_Total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Maquina_Agua_Total.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Maquina_Agua_Total.Location = New System.Drawing.Point(88, 72)
        Me.Lbl_Maquina_Agua_Total.Name = "Lbl_Maquina_Agua_Total"
        Me.Lbl_Maquina_Agua_Total.Size = New System.Drawing.Size(92, 22)
        Me.Lbl_Maquina_Agua_Total.TabIndex = 95
        Me.Lbl_Maquina_Agua_Total.Text = "0"
        Me.Lbl_Maquina_Agua_Total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GrBox_Niveis
        '
        Me.GrBox_Niveis.Controls.Add(Me.Lbl_Nivel_Maq_Cm)
        Me.GrBox_Niveis.Controls.Add(Me.Lbl_Nivel_Tq_Aux_Cm)
        Me.GrBox_Niveis.Controls.Add(Me.Lbl_Nivel_Maquina_Fio)
        Me.GrBox_Niveis.Controls.Add(Me.Lbl_Tanque_Auxiliar_Nivel_Fio)
        Me.GrBox_Niveis.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_Niveis.ForeColor = System.Drawing.Color.Black
        Me.GrBox_Niveis.Location = New System.Drawing.Point(470, 228)
        Me.GrBox_Niveis.Name = "GrBox_Niveis"
        Me.GrBox_Niveis.Size = New System.Drawing.Size(187, 100)
        Me.GrBox_Niveis.TabIndex = 96
        Me.GrBox_Niveis.TabStop = False
        Me.GrBox_Niveis.Text = "Níveis"
        '
        'Lbl_Nivel_Maq_Cm
        '
        Me.Lbl_Nivel_Maq_Cm.Location = New System.Drawing.Point(6, 18)
        Me.Lbl_Nivel_Maq_Cm.Name = "Lbl_Nivel_Maq_Cm"
        Me.Lbl_Nivel_Maq_Cm.Size = New System.Drawing.Size(175, 18)
        Me.Lbl_Nivel_Maq_Cm.TabIndex = 97
        Me.Lbl_Nivel_Maq_Cm.Text = "Máquina: 0 cm"
        Me.Lbl_Nivel_Maq_Cm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Nivel_Tq_Aux_Cm
        '
        Me.Lbl_Nivel_Tq_Aux_Cm.Location = New System.Drawing.Point(6, 38)
        Me.Lbl_Nivel_Tq_Aux_Cm.Name = "Lbl_Nivel_Tq_Aux_Cm"
        Me.Lbl_Nivel_Tq_Aux_Cm.Size = New System.Drawing.Size(175, 18)
        Me.Lbl_Nivel_Tq_Aux_Cm.TabIndex = 98
        Me.Lbl_Nivel_Tq_Aux_Cm.Text = "Tq.Auxiliar: 0 cm"
        Me.Lbl_Nivel_Tq_Aux_Cm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Nivel_Maquina_Fio
        '
        Me.Lbl_Nivel_Maquina_Fio.Location = New System.Drawing.Point(6, 58)
        Me.Lbl_Nivel_Maquina_Fio.Name = "Lbl_Nivel_Maquina_Fio"
        Me.Lbl_Nivel_Maquina_Fio.Size = New System.Drawing.Size(175, 18)
        Me.Lbl_Nivel_Maquina_Fio.TabIndex = 99
        Me.Lbl_Nivel_Maquina_Fio.Text = "Máquina: Nível baixo"
        Me.Lbl_Nivel_Maquina_Fio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Tanque_Auxiliar_Nivel_Fio
        '
        Me.Lbl_Tanque_Auxiliar_Nivel_Fio.Location = New System.Drawing.Point(6, 78)
        Me.Lbl_Tanque_Auxiliar_Nivel_Fio.Name = "Lbl_Tanque_Auxiliar_Nivel_Fio"
        Me.Lbl_Tanque_Auxiliar_Nivel_Fio.Size = New System.Drawing.Size(175, 18)
        Me.Lbl_Tanque_Auxiliar_Nivel_Fio.TabIndex = 100
        Me.Lbl_Tanque_Auxiliar_Nivel_Fio.Text = "Tq.Auxiliar: Nível baixo"
        Me.Lbl_Tanque_Auxiliar_Nivel_Fio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrBox_DF_FD
        '
        Me.GrBox_DF_FD.Controls.Add(Me.Lbl_Fluxo_FD_DF)
        Me.GrBox_DF_FD.Controls.Add(Me.Lbl_DF)
        Me.GrBox_DF_FD.Controls.Add(Me.Lbl_FD)
        Me.GrBox_DF_FD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_DF_FD.ForeColor = System.Drawing.Color.Black
        Me.GrBox_DF_FD.Location = New System.Drawing.Point(470, 332)
        Me.GrBox_DF_FD.Name = "GrBox_DF_FD"
        Me.GrBox_DF_FD.Size = New System.Drawing.Size(187, 82)
        Me.GrBox_DF_FD.TabIndex = 101
        Me.GrBox_DF_FD.TabStop = False
        Me.GrBox_DF_FD.Text = "DF / FD"
        '
        'Lbl_Fluxo_FD_DF
        '
        Me.Lbl_Fluxo_FD_DF.BackColor = System.Drawing.Color.White
        Me.Lbl_Fluxo_FD_DF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Fluxo_FD_DF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Fluxo_FD_DF.Location = New System.Drawing.Point(6, 18)
        Me.Lbl_Fluxo_FD_DF.Name = "Lbl_Fluxo_FD_DF"
        Me.Lbl_Fluxo_FD_DF.Size = New System.Drawing.Size(175, 20)
        Me.Lbl_Fluxo_FD_DF.TabIndex = 102
        Me.Lbl_Fluxo_FD_DF.Text = "DF / FD"
        Me.Lbl_Fluxo_FD_DF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_DF
        '
        Me.Lbl_DF.Location = New System.Drawing.Point(6, 40)
        Me.Lbl_DF.Name = "Lbl_DF"
        Me.Lbl_DF.Size = New System.Drawing.Size(175, 18)
        Me.Lbl_DF.TabIndex = 103
        Me.Lbl_DF.Text = "DF: 0 m"
        Me.Lbl_DF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_FD
        '
        Me.Lbl_FD.Location = New System.Drawing.Point(6, 60)
        Me.Lbl_FD.Name = "Lbl_FD"
        Me.Lbl_FD.Size = New System.Drawing.Size(175, 18)
        Me.Lbl_FD.TabIndex = 104
        Me.Lbl_FD.Text = "FD: 0 m"
        Me.Lbl_FD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrBox_Ventilador
        '
        Me.GrBox_Ventilador.Controls.Add(Me.Btn_Ventilador)
        Me.GrBox_Ventilador.Controls.Add(Me.Btn_Ventilador_Menos_Vel)
        Me.GrBox_Ventilador.Controls.Add(Me.Btn_Ventilador_Mais_Vel)
        Me.GrBox_Ventilador.Controls.Add(Me.Lbl_Ventilador_Vel)
        Me.GrBox_Ventilador.Controls.Add(Me.Txt_Porcent_Ventilador)
        Me.GrBox_Ventilador.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_Ventilador.ForeColor = System.Drawing.Color.Black
        Me.GrBox_Ventilador.Location = New System.Drawing.Point(470, 418)
        Me.GrBox_Ventilador.Name = "GrBox_Ventilador"
        Me.GrBox_Ventilador.Size = New System.Drawing.Size(187, 100)
        Me.GrBox_Ventilador.TabIndex = 105
        Me.GrBox_Ventilador.TabStop = False
        Me.GrBox_Ventilador.Text = "Ventilador"
        '
        'Btn_Ventilador
        '
        Me.Btn_Ventilador.BackColor = System.Drawing.Color.Green
        Me.Btn_Ventilador.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ventilador.ForeColor = System.Drawing.Color.White
        Me.Btn_Ventilador.Location = New System.Drawing.Point(6, 20)
        Me.Btn_Ventilador.Name = "Btn_Ventilador"
        Me.Btn_Ventilador.Size = New System.Drawing.Size(110, 45)
        Me.Btn_Ventilador.TabIndex = 106
        Me.Btn_Ventilador.Text = "Ventilador"
        Me.Btn_Ventilador.UseVisualStyleBackColor = False
        '
        'Btn_Ventilador_Menos_Vel
        '
        Me.Btn_Ventilador_Menos_Vel.BackColor = System.Drawing.Color.Silver
        Me.Btn_Ventilador_Menos_Vel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ventilador_Menos_Vel.Location = New System.Drawing.Point(120, 20)
        Me.Btn_Ventilador_Menos_Vel.Name = "Btn_Ventilador_Menos_Vel"
        Me.Btn_Ventilador_Menos_Vel.Size = New System.Drawing.Size(29, 45)
        Me.Btn_Ventilador_Menos_Vel.TabIndex = 107
        Me.Btn_Ventilador_Menos_Vel.Text = "-"
        Me.Btn_Ventilador_Menos_Vel.UseVisualStyleBackColor = False
        '
        'Btn_Ventilador_Mais_Vel
        '
        Me.Btn_Ventilador_Mais_Vel.BackColor = System.Drawing.Color.Silver
        Me.Btn_Ventilador_Mais_Vel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ventilador_Mais_Vel.Location = New System.Drawing.Point(152, 20)
        Me.Btn_Ventilador_Mais_Vel.Name = "Btn_Ventilador_Mais_Vel"
        Me.Btn_Ventilador_Mais_Vel.Size = New System.Drawing.Size(29, 45)
        Me.Btn_Ventilador_Mais_Vel.TabIndex = 108
        Me.Btn_Ventilador_Mais_Vel.Text = "+"
        Me.Btn_Ventilador_Mais_Vel.UseVisualStyleBackColor = False
        '
        'Lbl_Ventilador_Vel
        '
        Me.Lbl_Ventilador_Vel.BackColor = System.Drawing.Color.White
        Me.Lbl_Ventilador_Vel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Ventilador_Vel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ventilador_Vel.Location = New System.Drawing.Point(6, 70)
        Me.Lbl_Ventilador_Vel.Name = "Lbl_Ventilador_Vel"
        Me.Lbl_Ventilador_Vel.Size = New System.Drawing.Size(110, 22)
        Me.Lbl_Ventilador_Vel.TabIndex = 109
        Me.Lbl_Ventilador_Vel.Text = "0 %"
        Me.Lbl_Ventilador_Vel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_Porcent_Ventilador
        '
        Me.Txt_Porcent_Ventilador.Location = New System.Drawing.Point(120, 70)
        Me.Txt_Porcent_Ventilador.Name = "Txt_Porcent_Ventilador"
        Me.Txt_Porcent_Ventilador.Size = New System.Drawing.Size(61, 22)
        Me.Txt_Porcent_Ventilador.TabIndex = 110
        Me.Txt_Porcent_Ventilador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GrBox_Corda_1
        '
        Me.GrBox_Corda_1.Controls.Add(Me.Lbl_Mpm_Corda_1)
        Me.GrBox_Corda_1.Controls.Add(Me.Lbl_N_Voltas_Corda_1)
        Me.GrBox_Corda_1.Controls.Add(Me.Lbl_T_Volta_Corda_1)
        Me.GrBox_Corda_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_Corda_1.ForeColor = System.Drawing.Color.Black
        Me.GrBox_Corda_1.Location = New System.Drawing.Point(470, 522)
        Me.GrBox_Corda_1.Name = "GrBox_Corda_1"
        Me.GrBox_Corda_1.Size = New System.Drawing.Size(92, 76)
        Me.GrBox_Corda_1.TabIndex = 111
        Me.GrBox_Corda_1.TabStop = False
        Me.GrBox_Corda_1.Text = "Corda 1"
        '
        'Lbl_Mpm_Corda_1
        '
        Me.Lbl_Mpm_Corda_1.Location = New System.Drawing.Point(4, 16)
        Me.Lbl_Mpm_Corda_1.Name = "Lbl_Mpm_Corda_1"
        Me.Lbl_Mpm_Corda_1.Size = New System.Drawing.Size(84, 18)
        Me.Lbl_Mpm_Corda_1.TabIndex = 112
        Me.Lbl_Mpm_Corda_1.Text = "0 mpm"
        Me.Lbl_Mpm_Corda_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_N_Voltas_Corda_1
        '
        Me.Lbl_N_Voltas_Corda_1.Location = New System.Drawing.Point(4, 35)
        Me.Lbl_N_Voltas_Corda_1.Name = "Lbl_N_Voltas_Corda_1"
        Me.Lbl_N_Voltas_Corda_1.Size = New System.Drawing.Size(84, 18)
        Me.Lbl_N_Voltas_Corda_1.TabIndex = 113
        Me.Lbl_N_Voltas_Corda_1.Text = "0"
        Me.Lbl_N_Voltas_Corda_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_T_Volta_Corda_1
        '
        Me.Lbl_T_Volta_Corda_1.Location = New System.Drawing.Point(4, 54)
        Me.Lbl_T_Volta_Corda_1.Name = "Lbl_T_Volta_Corda_1"
        Me.Lbl_T_Volta_Corda_1.Size = New System.Drawing.Size(84, 18)
        Me.Lbl_T_Volta_Corda_1.TabIndex = 114
        Me.Lbl_T_Volta_Corda_1.Text = "T: 0"
        Me.Lbl_T_Volta_Corda_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrBox_Corda_2
        '
        Me.GrBox_Corda_2.Controls.Add(Me.Lbl_Mpm_Corda_2)
        Me.GrBox_Corda_2.Controls.Add(Me.Lbl_N_Voltas_Corda_2)
        Me.GrBox_Corda_2.Controls.Add(Me.Lbl_T_Volta_Corda_2)
        Me.GrBox_Corda_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_Corda_2.ForeColor = System.Drawing.Color.Black
        Me.GrBox_Corda_2.Location = New System.Drawing.Point(565, 522)
        Me.GrBox_Corda_2.Name = "GrBox_Corda_2"
        Me.GrBox_Corda_2.Size = New System.Drawing.Size(92, 76)
        Me.GrBox_Corda_2.TabIndex = 115
        Me.GrBox_Corda_2.TabStop = False
        Me.GrBox_Corda_2.Text = "Corda 2"
        '
        'Lbl_Mpm_Corda_2
        '
        Me.Lbl_Mpm_Corda_2.Location = New System.Drawing.Point(4, 16)
        Me.Lbl_Mpm_Corda_2.Name = "Lbl_Mpm_Corda_2"
        Me.Lbl_Mpm_Corda_2.Size = New System.Drawing.Size(84, 18)
        Me.Lbl_Mpm_Corda_2.TabIndex = 116
        Me.Lbl_Mpm_Corda_2.Text = "0 mpm"
        Me.Lbl_Mpm_Corda_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_N_Voltas_Corda_2
        '
        Me.Lbl_N_Voltas_Corda_2.Location = New System.Drawing.Point(4, 35)
        Me.Lbl_N_Voltas_Corda_2.Name = "Lbl_N_Voltas_Corda_2"
        Me.Lbl_N_Voltas_Corda_2.Size = New System.Drawing.Size(84, 18)
        Me.Lbl_N_Voltas_Corda_2.TabIndex = 117
        Me.Lbl_N_Voltas_Corda_2.Text = "0"
        Me.Lbl_N_Voltas_Corda_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_T_Volta_Corda_2
        '
        Me.Lbl_T_Volta_Corda_2.Location = New System.Drawing.Point(4, 54)
        Me.Lbl_T_Volta_Corda_2.Name = "Lbl_T_Volta_Corda_2"
        Me.Lbl_T_Volta_Corda_2.Size = New System.Drawing.Size(84, 18)
        Me.Lbl_T_Volta_Corda_2.TabIndex = 118
        Me.Lbl_T_Volta_Corda_2.Text = "T: 0"
        Me.Lbl_T_Volta_Corda_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrBox_Corda_3
        '
        Me.GrBox_Corda_3.Controls.Add(Me.Lbl_Mpm_Corda_3)
        Me.GrBox_Corda_3.Controls.Add(Me.Lbl_N_Voltas_Corda_3)
        Me.GrBox_Corda_3.Controls.Add(Me.Lbl_T_Volta_Corda_3)
        Me.GrBox_Corda_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_Corda_3.ForeColor = System.Drawing.Color.Black
        Me.GrBox_Corda_3.Location = New System.Drawing.Point(470, 600)
        Me.GrBox_Corda_3.Name = "GrBox_Corda_3"
        Me.GrBox_Corda_3.Size = New System.Drawing.Size(92, 76)
        Me.GrBox_Corda_3.TabIndex = 119
        Me.GrBox_Corda_3.TabStop = False
        Me.GrBox_Corda_3.Text = "Corda 3"
        '
        'Lbl_Mpm_Corda_3
        '
        Me.Lbl_Mpm_Corda_3.Location = New System.Drawing.Point(4, 16)
        Me.Lbl_Mpm_Corda_3.Name = "Lbl_Mpm_Corda_3"
        Me.Lbl_Mpm_Corda_3.Size = New System.Drawing.Size(84, 18)
        Me.Lbl_Mpm_Corda_3.TabIndex = 120
        Me.Lbl_Mpm_Corda_3.Text = "0 mpm"
        Me.Lbl_Mpm_Corda_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_N_Voltas_Corda_3
        '
        Me.Lbl_N_Voltas_Corda_3.Location = New System.Drawing.Point(4, 35)
        Me.Lbl_N_Voltas_Corda_3.Name = "Lbl_N_Voltas_Corda_3"
        Me.Lbl_N_Voltas_Corda_3.Size = New System.Drawing.Size(84, 18)
        Me.Lbl_N_Voltas_Corda_3.TabIndex = 121
        Me.Lbl_N_Voltas_Corda_3.Text = "0"
        Me.Lbl_N_Voltas_Corda_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_T_Volta_Corda_3
        '
        Me.Lbl_T_Volta_Corda_3.Location = New System.Drawing.Point(4, 54)
        Me.Lbl_T_Volta_Corda_3.Name = "Lbl_T_Volta_Corda_3"
        Me.Lbl_T_Volta_Corda_3.Size = New System.Drawing.Size(84, 18)
        Me.Lbl_T_Volta_Corda_3.TabIndex = 122
        Me.Lbl_T_Volta_Corda_3.Text = "T: 0"
        Me.Lbl_T_Volta_Corda_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrBox_Corda_4
        '
        Me.GrBox_Corda_4.Controls.Add(Me.Lbl_Mpm_Corda_4)
        Me.GrBox_Corda_4.Controls.Add(Me.Lbl_N_Voltas_Corda_4)
        Me.GrBox_Corda_4.Controls.Add(Me.Lbl_T_Volta_Corda_4)
        Me.GrBox_Corda_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_Corda_4.ForeColor = System.Drawing.Color.Black
        Me.GrBox_Corda_4.Location = New System.Drawing.Point(565, 600)
        Me.GrBox_Corda_4.Name = "GrBox_Corda_4"
        Me.GrBox_Corda_4.Size = New System.Drawing.Size(92, 76)
        Me.GrBox_Corda_4.TabIndex = 123
        Me.GrBox_Corda_4.TabStop = False
        Me.GrBox_Corda_4.Text = "Corda 4"
        '
        'Lbl_Mpm_Corda_4
        '
        Me.Lbl_Mpm_Corda_4.Location = New System.Drawing.Point(4, 16)
        Me.Lbl_Mpm_Corda_4.Name = "Lbl_Mpm_Corda_4"
        Me.Lbl_Mpm_Corda_4.Size = New System.Drawing.Size(84, 18)
        Me.Lbl_Mpm_Corda_4.TabIndex = 124
        Me.Lbl_Mpm_Corda_4.Text = "0 mpm"
        Me.Lbl_Mpm_Corda_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_N_Voltas_Corda_4
        '
        Me.Lbl_N_Voltas_Corda_4.Location = New System.Drawing.Point(4, 35)
        Me.Lbl_N_Voltas_Corda_4.Name = "Lbl_N_Voltas_Corda_4"
        Me.Lbl_N_Voltas_Corda_4.Size = New System.Drawing.Size(84, 18)
        Me.Lbl_N_Voltas_Corda_4.TabIndex = 125
        Me.Lbl_N_Voltas_Corda_4.Text = "0"
        Me.Lbl_N_Voltas_Corda_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_T_Volta_Corda_4
        '
        Me.Lbl_T_Volta_Corda_4.Location = New System.Drawing.Point(4, 54)
        Me.Lbl_T_Volta_Corda_4.Name = "Lbl_T_Volta_Corda_4"
        Me.Lbl_T_Volta_Corda_4.Size = New System.Drawing.Size(84, 18)
        Me.Lbl_T_Volta_Corda_4.TabIndex = 126
        Me.Lbl_T_Volta_Corda_4.Text = "T: 0"
        Me.Lbl_T_Volta_Corda_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrBox_Dados_Pressao_SP_Real
        '
        Me.GrBox_Dados_Pressao_SP_Real.Controls.Add(Me.Lbl_Press_Atual_Maquina)
        Me.GrBox_Dados_Pressao_SP_Real.Controls.Add(Me.Lbl_SP_Pres_Maquina)
        Me.GrBox_Dados_Pressao_SP_Real.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_Dados_Pressao_SP_Real.ForeColor = System.Drawing.Color.Black
        Me.GrBox_Dados_Pressao_SP_Real.Location = New System.Drawing.Point(661, 124)
        Me.GrBox_Dados_Pressao_SP_Real.Name = "GrBox_Dados_Pressao_SP_Real"
        Me.GrBox_Dados_Pressao_SP_Real.Size = New System.Drawing.Size(187, 64)
        Me.GrBox_Dados_Pressao_SP_Real.TabIndex = 127
        Me.GrBox_Dados_Pressao_SP_Real.TabStop = False
        Me.GrBox_Dados_Pressao_SP_Real.Text = "Pressão Máquina"
        '
        'Lbl_Press_Atual_Maquina
        '
        Me.Lbl_Press_Atual_Maquina.BackColor = System.Drawing.Color.White
        Me.Lbl_Press_Atual_Maquina.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Press_Atual_Maquina.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Press_Atual_Maquina.Location = New System.Drawing.Point(6, 18)
        Me.Lbl_Press_Atual_Maquina.Name = "Lbl_Press_Atual_Maquina"
        Me.Lbl_Press_Atual_Maquina.Size = New System.Drawing.Size(85, 40)
        Me.Lbl_Press_Atual_Maquina.TabIndex = 128
        Me.Lbl_Press_Atual_Maquina.Text = "0"
        Me.Lbl_Press_Atual_Maquina.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_SP_Pres_Maquina
        '
        Me.Lbl_SP_Pres_Maquina.Location = New System.Drawing.Point(95, 18)
        Me.Lbl_SP_Pres_Maquina.Name = "Lbl_SP_Pres_Maquina"
        Me.Lbl_SP_Pres_Maquina.Size = New System.Drawing.Size(86, 40)
        Me.Lbl_SP_Pres_Maquina.TabIndex = 129
        Me.Lbl_SP_Pres_Maquina.Text = "SP: 0"
        Me.Lbl_SP_Pres_Maquina.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GrBox_Pressoes
        '
        Me.GrBox_Pressoes.Controls.Add(Me.Lbl_Press_Atual_Maquina_Fio)
        Me.GrBox_Pressoes.Controls.Add(Me.Lbl_SP_Pres_Maquina_Fio)
        Me.GrBox_Pressoes.Controls.Add(Me.Lbl_Pressao_Dentro)
        Me.GrBox_Pressoes.Controls.Add(Me.Lbl_Pressao_Fora)
        Me.GrBox_Pressoes.Controls.Add(Me.Lbl_Pres_Diferencial)
        Me.GrBox_Pressoes.Controls.Add(Me.Lbl_SP_Dif)
        Me.GrBox_Pressoes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_Pressoes.ForeColor = System.Drawing.Color.Black
        Me.GrBox_Pressoes.Location = New System.Drawing.Point(661, 192)
        Me.GrBox_Pressoes.Name = "GrBox_Pressoes"
        Me.GrBox_Pressoes.Size = New System.Drawing.Size(187, 136)
        Me.GrBox_Pressoes.TabIndex = 130
        Me.GrBox_Pressoes.TabStop = False
        Me.GrBox_Pressoes.Text = "Pressões"
        '
        'Lbl_Press_Atual_Maquina_Fio
        '
        Me.Lbl_Press_Atual_Maquina_Fio.BackColor = System.Drawing.Color.White
        Me.Lbl_Press_Atual_Maquina_Fio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Press_Atual_Maquina_Fio.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Press_Atual_Maquina_Fio.Location = New System.Drawing.Point(6, 18)
        Me.Lbl_Press_Atual_Maquina_Fio.Name = "Lbl_Press_Atual_Maquina_Fio"
        Me.Lbl_Press_Atual_Maquina_Fio.Size = New System.Drawing.Size(85, 22)
        Me.Lbl_Press_Atual_Maquina_Fio.TabIndex = 131
        Me.Lbl_Press_Atual_Maquina_Fio.Text = "0"
        Me.Lbl_Press_Atual_Maquina_Fio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_SP_Pres_Maquina_Fio
        '
        Me.Lbl_SP_Pres_Maquina_Fio.Location = New System.Drawing.Point(95, 18)
        Me.Lbl_SP_Pres_Maquina_Fio.Name = "Lbl_SP_Pres_Maquina_Fio"
        Me.Lbl_SP_Pres_Maquina_Fio.Size = New System.Drawing.Size(86, 22)
        Me.Lbl_SP_Pres_Maquina_Fio.TabIndex = 132
        Me.Lbl_SP_Pres_Maquina_Fio.Text = "SP: 0"
        Me.Lbl_SP_Pres_Maquina_Fio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Pressao_Dentro
        '
        Me.Lbl_Pressao_Dentro.Location = New System.Drawing.Point(6, 44)
        Me.Lbl_Pressao_Dentro.Name = "Lbl_Pressao_Dentro"
        Me.Lbl_Pressao_Dentro.Size = New System.Drawing.Size(175, 20)
        Me.Lbl_Pressao_Dentro.TabIndex = 133
        Me.Lbl_Pressao_Dentro.Text = "Dentro: 0"
        Me.Lbl_Pressao_Dentro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Pressao_Fora
        '
        Me.Lbl_Pressao_Fora.Location = New System.Drawing.Point(6, 66)
        Me.Lbl_Pressao_Fora.Name = "Lbl_Pressao_Fora"
        Me.Lbl_Pressao_Fora.Size = New System.Drawing.Size(175, 20)
        Me.Lbl_Pressao_Fora.TabIndex = 134
        Me.Lbl_Pressao_Fora.Text = "Fora: 0"
        Me.Lbl_Pressao_Fora.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Pres_Diferencial
        '
        Me.Lbl_Pres_Diferencial.Location = New System.Drawing.Point(6, 88)
        Me.Lbl_Pres_Diferencial.Name = "Lbl_Pres_Diferencial"
        Me.Lbl_Pres_Diferencial.Size = New System.Drawing.Size(175, 20)
        Me.Lbl_Pres_Diferencial.TabIndex = 135
        Me.Lbl_Pres_Diferencial.Text = "Difer. : 0"
        Me.Lbl_Pres_Diferencial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_SP_Dif
        '
        Me.Lbl_SP_Dif.Location = New System.Drawing.Point(6, 110)
        Me.Lbl_SP_Dif.Name = "Lbl_SP_Dif"
        Me.Lbl_SP_Dif.Size = New System.Drawing.Size(175, 20)
        Me.Lbl_SP_Dif.TabIndex = 136
        Me.Lbl_SP_Dif.Text = "SP Dif. : 0.0"
        Me.Lbl_SP_Dif.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrBox_Dados_Tq_Auxiliar
        '
        Me.GrBox_Dados_Tq_Auxiliar.Controls.Add(Me.Lbl_Graus_Tq_Auxiliar)
        Me.GrBox_Dados_Tq_Auxiliar.Controls.Add(Me.Lbl_SP_Graus_Tq_Auxiliar)
        Me.GrBox_Dados_Tq_Auxiliar.Controls.Add(Me.Lbl_Agua_Tq_Auxiliar)
        Me.GrBox_Dados_Tq_Auxiliar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_Dados_Tq_Auxiliar.ForeColor = System.Drawing.Color.Black
        Me.GrBox_Dados_Tq_Auxiliar.Location = New System.Drawing.Point(661, 332)
        Me.GrBox_Dados_Tq_Auxiliar.Name = "GrBox_Dados_Tq_Auxiliar"
        Me.GrBox_Dados_Tq_Auxiliar.Size = New System.Drawing.Size(187, 82)
        Me.GrBox_Dados_Tq_Auxiliar.TabIndex = 137
        Me.GrBox_Dados_Tq_Auxiliar.TabStop = False
        Me.GrBox_Dados_Tq_Auxiliar.Text = "Tanque Auxiliar"
        '
        'Lbl_Graus_Tq_Auxiliar
        '
        Me.Lbl_Graus_Tq_Auxiliar.BackColor = System.Drawing.Color.White
        Me.Lbl_Graus_Tq_Auxiliar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Graus_Tq_Auxiliar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Graus_Tq_Auxiliar.Location = New System.Drawing.Point(6, 18)
        Me.Lbl_Graus_Tq_Auxiliar.Name = "Lbl_Graus_Tq_Auxiliar"
        Me.Lbl_Graus_Tq_Auxiliar.Size = New System.Drawing.Size(85, 26)
        Me.Lbl_Graus_Tq_Auxiliar.TabIndex = 138
        Me.Lbl_Graus_Tq_Auxiliar.Text = "0 °C"
        Me.Lbl_Graus_Tq_Auxiliar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_SP_Graus_Tq_Auxiliar
        '
        Me.Lbl_SP_Graus_Tq_Auxiliar.Location = New System.Drawing.Point(95, 18)
        Me.Lbl_SP_Graus_Tq_Auxiliar.Name = "Lbl_SP_Graus_Tq_Auxiliar"
        Me.Lbl_SP_Graus_Tq_Auxiliar.Size = New System.Drawing.Size(86, 26)
        Me.Lbl_SP_Graus_Tq_Auxiliar.TabIndex = 139
        Me.Lbl_SP_Graus_Tq_Auxiliar.Text = "SP: 0 °C"
        Me.Lbl_SP_Graus_Tq_Auxiliar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Agua_Tq_Auxiliar
        '
        Me.Lbl_Agua_Tq_Auxiliar.BackColor = System.Drawing.Color.White
        Me.Lbl_Agua_Tq_Auxiliar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Agua_Tq_Auxiliar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Agua_Tq_Auxiliar.Location = New System.Drawing.Point(6, 50)
        Me.Lbl_Agua_Tq_Auxiliar.Name = "Lbl_Agua_Tq_Auxiliar"
        Me.Lbl_Agua_Tq_Auxiliar.Size = New System.Drawing.Size(85, 26)
        Me.Lbl_Agua_Tq_Auxiliar.TabIndex = 140
        Me.Lbl_Agua_Tq_Auxiliar.Text = "0 cm"
        Me.Lbl_Agua_Tq_Auxiliar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GrBox_Secador_Fio
        '
        Me.GrBox_Secador_Fio.Controls.Add(Me.Btn_Secador)
        Me.GrBox_Secador_Fio.Controls.Add(Me.Lbl_DF_FD_Secador)
        Me.GrBox_Secador_Fio.Controls.Add(Me.Lbl_Secador_Graus)
        Me.GrBox_Secador_Fio.Controls.Add(Me.Lbl_Graus_Dif_Secador)
        Me.GrBox_Secador_Fio.Controls.Add(Me.Btn_Bomba_Menos_Vel_Secador)
        Me.GrBox_Secador_Fio.Controls.Add(Me.Lbl_Secador_RPM)
        Me.GrBox_Secador_Fio.Controls.Add(Me.Btn_Bomba_Mais_Vel_Secador)
        Me.GrBox_Secador_Fio.Controls.Add(Me.Lbl_T_Decorrido_Secador)
        Me.GrBox_Secador_Fio.Controls.Add(Me.Txt_Min_Extracao_Secador_Partida)
        Me.GrBox_Secador_Fio.Controls.Add(Me.Label15)
        Me.GrBox_Secador_Fio.Controls.Add(Me.Txt_Graus_Dif_Secador_Partida)
        Me.GrBox_Secador_Fio.Controls.Add(Me.Label14)
        Me.GrBox_Secador_Fio.Controls.Add(Me.Txt_Graus_Max_Secador_Partida)
        Me.GrBox_Secador_Fio.Controls.Add(Me.Label12)
        Me.GrBox_Secador_Fio.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_Secador_Fio.ForeColor = System.Drawing.Color.Black
        Me.GrBox_Secador_Fio.Location = New System.Drawing.Point(661, 418)
        Me.GrBox_Secador_Fio.Name = "GrBox_Secador_Fio"
        Me.GrBox_Secador_Fio.Size = New System.Drawing.Size(187, 258)
        Me.GrBox_Secador_Fio.TabIndex = 141
        Me.GrBox_Secador_Fio.TabStop = False
        Me.GrBox_Secador_Fio.Text = "Secador"
        '
        'Btn_Secador
        '
        Me.Btn_Secador.BackColor = System.Drawing.Color.Green
        Me.Btn_Secador.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Secador.ForeColor = System.Drawing.Color.White
        Me.Btn_Secador.Location = New System.Drawing.Point(6, 20)
        Me.Btn_Secador.Name = "Btn_Secador"
        Me.Btn_Secador.Size = New System.Drawing.Size(175, 40)
        Me.Btn_Secador.TabIndex = 142
        Me.Btn_Secador.Text = "Secador"
        Me.Btn_Secador.UseVisualStyleBackColor = False
        '
        'Lbl_DF_FD_Secador
        '
        Me.Lbl_DF_FD_Secador.BackColor = System.Drawing.Color.Red
        Me.Lbl_DF_FD_Secador.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DF_FD_Secador.ForeColor = System.Drawing.Color.Yellow
        Me.Lbl_DF_FD_Secador.Location = New System.Drawing.Point(6, 64)
        Me.Lbl_DF_FD_Secador.Name = "Lbl_DF_FD_Secador"
        Me.Lbl_DF_FD_Secador.Size = New System.Drawing.Size(175, 20)
        Me.Lbl_DF_FD_Secador.TabIndex = 143
        Me.Lbl_DF_FD_Secador.Text = "DESLIGADO"
        Me.Lbl_DF_FD_Secador.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Secador_Graus
        '
        Me.Lbl_Secador_Graus.BackColor = System.Drawing.Color.White
        Me.Lbl_Secador_Graus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Secador_Graus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Secador_Graus.Location = New System.Drawing.Point(6, 88)
        Me.Lbl_Secador_Graus.Name = "Lbl_Secador_Graus"
        Me.Lbl_Secador_Graus.Size = New System.Drawing.Size(85, 20)
        Me.Lbl_Secador_Graus.TabIndex = 144
        Me.Lbl_Secador_Graus.Text = "0 °C"
        Me.Lbl_Secador_Graus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Graus_Dif_Secador
        '
        Me.Lbl_Graus_Dif_Secador.Location = New System.Drawing.Point(95, 88)
        Me.Lbl_Graus_Dif_Secador.Name = "Lbl_Graus_Dif_Secador"
        Me.Lbl_Graus_Dif_Secador.Size = New System.Drawing.Size(86, 20)
        Me.Lbl_Graus_Dif_Secador.TabIndex = 145
        Me.Lbl_Graus_Dif_Secador.Text = "0 °C Dif."
        Me.Lbl_Graus_Dif_Secador.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Bomba_Menos_Vel_Secador
        '
        Me.Btn_Bomba_Menos_Vel_Secador.BackColor = System.Drawing.Color.Silver
        Me.Btn_Bomba_Menos_Vel_Secador.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Bomba_Menos_Vel_Secador.Location = New System.Drawing.Point(6, 112)
        Me.Btn_Bomba_Menos_Vel_Secador.Name = "Btn_Bomba_Menos_Vel_Secador"
        Me.Btn_Bomba_Menos_Vel_Secador.Size = New System.Drawing.Size(40, 30)
        Me.Btn_Bomba_Menos_Vel_Secador.TabIndex = 146
        Me.Btn_Bomba_Menos_Vel_Secador.Text = "-"
        Me.Btn_Bomba_Menos_Vel_Secador.UseVisualStyleBackColor = False
        '
        'Lbl_Secador_RPM
        '
        Me.Lbl_Secador_RPM.BackColor = System.Drawing.Color.White
        Me.Lbl_Secador_RPM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Secador_RPM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Secador_RPM.Location = New System.Drawing.Point(50, 112)
        Me.Lbl_Secador_RPM.Name = "Lbl_Secador_RPM"
        Me.Lbl_Secador_RPM.Size = New System.Drawing.Size(87, 30)
        Me.Lbl_Secador_RPM.TabIndex = 147
        Me.Lbl_Secador_RPM.Text = "0 rpm"
        Me.Lbl_Secador_RPM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Bomba_Mais_Vel_Secador
        '
        Me.Btn_Bomba_Mais_Vel_Secador.BackColor = System.Drawing.Color.Silver
        Me.Btn_Bomba_Mais_Vel_Secador.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Bomba_Mais_Vel_Secador.Location = New System.Drawing.Point(141, 112)
        Me.Btn_Bomba_Mais_Vel_Secador.Name = "Btn_Bomba_Mais_Vel_Secador"
        Me.Btn_Bomba_Mais_Vel_Secador.Size = New System.Drawing.Size(40, 30)
        Me.Btn_Bomba_Mais_Vel_Secador.TabIndex = 148
        Me.Btn_Bomba_Mais_Vel_Secador.Text = "+"
        Me.Btn_Bomba_Mais_Vel_Secador.UseVisualStyleBackColor = False
        '
        'Lbl_T_Decorrido_Secador
        '
        Me.Lbl_T_Decorrido_Secador.Location = New System.Drawing.Point(6, 146)
        Me.Lbl_T_Decorrido_Secador.Name = "Lbl_T_Decorrido_Secador"
        Me.Lbl_T_Decorrido_Secador.Size = New System.Drawing.Size(175, 20)
        Me.Lbl_T_Decorrido_Secador.TabIndex = 149
        Me.Lbl_T_Decorrido_Secador.Text = "00H:00M:00S"
        Me.Lbl_T_Decorrido_Secador.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_Min_Extracao_Secador_Partida
        '
        Me.Txt_Min_Extracao_Secador_Partida.Location = New System.Drawing.Point(6, 170)
        Me.Txt_Min_Extracao_Secador_Partida.Name = "Txt_Min_Extracao_Secador_Partida"
        Me.Txt_Min_Extracao_Secador_Partida.Size = New System.Drawing.Size(50, 22)
        Me.Txt_Min_Extracao_Secador_Partida.TabIndex = 150
        Me.Txt_Min_Extracao_Secador_Partida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(60, 172)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(121, 18)
        Me.Label15.TabIndex = 151
        Me.Label15.Text = "min. Extração"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_Graus_Dif_Secador_Partida
        '
        Me.Txt_Graus_Dif_Secador_Partida.Location = New System.Drawing.Point(6, 196)
        Me.Txt_Graus_Dif_Secador_Partida.Name = "Txt_Graus_Dif_Secador_Partida"
        Me.Txt_Graus_Dif_Secador_Partida.Size = New System.Drawing.Size(50, 22)
        Me.Txt_Graus_Dif_Secador_Partida.TabIndex = 152
        Me.Txt_Graus_Dif_Secador_Partida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(60, 198)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(121, 18)
        Me.Label14.TabIndex = 153
        Me.Label14.Text = "°C Diferença"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_Graus_Max_Secador_Partida
        '
        Me.Txt_Graus_Max_Secador_Partida.Location = New System.Drawing.Point(6, 222)
        Me.Txt_Graus_Max_Secador_Partida.Name = "Txt_Graus_Max_Secador_Partida"
        Me.Txt_Graus_Max_Secador_Partida.Size = New System.Drawing.Size(50, 22)
        Me.Txt_Graus_Max_Secador_Partida.TabIndex = 154
        Me.Txt_Graus_Max_Secador_Partida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(60, 224)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(121, 18)
        Me.Label12.TabIndex = 155
        Me.Label12.Text = "°C Máximo"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrBox_Volume_Dosador_1
        '
        Me.GrBox_Volume_Dosador_1.Controls.Add(Me.Label23)
        Me.GrBox_Volume_Dosador_1.Controls.Add(Me.Lbl_Dosador1_Volume)
        Me.GrBox_Volume_Dosador_1.Controls.Add(Me.Label22)
        Me.GrBox_Volume_Dosador_1.Controls.Add(Me.Lbl_Dosador1_SP)
        Me.GrBox_Volume_Dosador_1.Controls.Add(Me.Label21)
        Me.GrBox_Volume_Dosador_1.Controls.Add(Me.Lbl_Tempo_Dosagem_Dosador1)
        Me.GrBox_Volume_Dosador_1.Controls.Add(Me.BTN_Dosador1_Retoma_SP)
        Me.GrBox_Volume_Dosador_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_Volume_Dosador_1.ForeColor = System.Drawing.Color.Black
        Me.GrBox_Volume_Dosador_1.Location = New System.Drawing.Point(852, 124)
        Me.GrBox_Volume_Dosador_1.Name = "GrBox_Volume_Dosador_1"
        Me.GrBox_Volume_Dosador_1.Size = New System.Drawing.Size(187, 120)
        Me.GrBox_Volume_Dosador_1.TabIndex = 156
        Me.GrBox_Volume_Dosador_1.TabStop = False
        Me.GrBox_Volume_Dosador_1.Text = "Dosador 1 (L)"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(6, 18)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 22)
        Me.Label23.TabIndex = 157
        Me.Label23.Text = "Volume:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Dosador1_Volume
        '
        Me.Lbl_Dosador1_Volume.BackColor = System.Drawing.Color.White
        Me.Lbl_Dosador1_Volume.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Dosador1_Volume.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dosador1_Volume.Location = New System.Drawing.Point(68, 18)
        Me.Lbl_Dosador1_Volume.Name = "Lbl_Dosador1_Volume"
        Me.Lbl_Dosador1_Volume.Size = New System.Drawing.Size(112, 22)
        Me.Lbl_Dosador1_Volume.TabIndex = 158
        Me.Lbl_Dosador1_Volume.Text = "0"
        Me.Lbl_Dosador1_Volume.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(6, 42)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 22)
        Me.Label22.TabIndex = 159
        Me.Label22.Text = "SP:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Dosador1_SP
        '
        Me.Lbl_Dosador1_SP.BackColor = System.Drawing.Color.White
        Me.Lbl_Dosador1_SP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Dosador1_SP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dosador1_SP.Location = New System.Drawing.Point(68, 42)
        Me.Lbl_Dosador1_SP.Name = "Lbl_Dosador1_SP"
        Me.Lbl_Dosador1_SP.Size = New System.Drawing.Size(112, 22)
        Me.Lbl_Dosador1_SP.TabIndex = 160
        Me.Lbl_Dosador1_SP.Text = "0"
        Me.Lbl_Dosador1_SP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(6, 66)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 22)
        Me.Label21.TabIndex = 161
        Me.Label21.Text = "Tempo:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Tempo_Dosagem_Dosador1
        '
        Me.Lbl_Tempo_Dosagem_Dosador1.BackColor = System.Drawing.Color.White
        Me.Lbl_Tempo_Dosagem_Dosador1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Tempo_Dosagem_Dosador1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tempo_Dosagem_Dosador1.Location = New System.Drawing.Point(68, 66)
        Me.Lbl_Tempo_Dosagem_Dosador1.Name = "Lbl_Tempo_Dosagem_Dosador1"
        Me.Lbl_Tempo_Dosagem_Dosador1.Size = New System.Drawing.Size(112, 22)
        Me.Lbl_Tempo_Dosagem_Dosador1.TabIndex = 162
        Me.Lbl_Tempo_Dosagem_Dosador1.Text = "00H:00M:00S"
        Me.Lbl_Tempo_Dosagem_Dosador1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_Dosador1_Retoma_SP
        '
        Me.BTN_Dosador1_Retoma_SP.BackColor = System.Drawing.Color.Yellow
        Me.BTN_Dosador1_Retoma_SP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Dosador1_Retoma_SP.ForeColor = System.Drawing.Color.Blue
        Me.BTN_Dosador1_Retoma_SP.Location = New System.Drawing.Point(6, 90)
        Me.BTN_Dosador1_Retoma_SP.Name = "BTN_Dosador1_Retoma_SP"
        Me.BTN_Dosador1_Retoma_SP.Size = New System.Drawing.Size(175, 24)
        Me.BTN_Dosador1_Retoma_SP.TabIndex = 163
        Me.BTN_Dosador1_Retoma_SP.Text = "Retoma SP"
        Me.BTN_Dosador1_Retoma_SP.UseVisualStyleBackColor = False
        Me.BTN_Dosador1_Retoma_SP.Visible = False
        '
        'GrBox_Volume_Dosador_2
        '
        Me.GrBox_Volume_Dosador_2.Controls.Add(Me.Label26)
        Me.GrBox_Volume_Dosador_2.Controls.Add(Me.Lbl_Dosador2_Volume)
        Me.GrBox_Volume_Dosador_2.Controls.Add(Me.Label25)
        Me.GrBox_Volume_Dosador_2.Controls.Add(Me.Lbl_Dosador2_SP)
        Me.GrBox_Volume_Dosador_2.Controls.Add(Me.Label24)
        Me.GrBox_Volume_Dosador_2.Controls.Add(Me.Lbl_Tempo_Dosagem_Dosador2)
        Me.GrBox_Volume_Dosador_2.Controls.Add(Me.BTN_Dosador2_Retoma_SP)
        Me.GrBox_Volume_Dosador_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_Volume_Dosador_2.ForeColor = System.Drawing.Color.Black
        Me.GrBox_Volume_Dosador_2.Location = New System.Drawing.Point(852, 312)
        Me.GrBox_Volume_Dosador_2.Name = "GrBox_Volume_Dosador_2"
        Me.GrBox_Volume_Dosador_2.Size = New System.Drawing.Size(187, 120)
        Me.GrBox_Volume_Dosador_2.TabIndex = 164
        Me.GrBox_Volume_Dosador_2.TabStop = False
        Me.GrBox_Volume_Dosador_2.Text = "Dosador 2 (L)"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(6, 18)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 22)
        Me.Label26.TabIndex = 165
        Me.Label26.Text = "Volume:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Dosador2_Volume
        '
        Me.Lbl_Dosador2_Volume.BackColor = System.Drawing.Color.White
        Me.Lbl_Dosador2_Volume.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Dosador2_Volume.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dosador2_Volume.Location = New System.Drawing.Point(68, 18)
        Me.Lbl_Dosador2_Volume.Name = "Lbl_Dosador2_Volume"
        Me.Lbl_Dosador2_Volume.Size = New System.Drawing.Size(112, 22)
        Me.Lbl_Dosador2_Volume.TabIndex = 166
        Me.Lbl_Dosador2_Volume.Text = "0"
        Me.Lbl_Dosador2_Volume.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(6, 42)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 22)
        Me.Label25.TabIndex = 167
        Me.Label25.Text = "SP:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Dosador2_SP
        '
        Me.Lbl_Dosador2_SP.BackColor = System.Drawing.Color.White
        Me.Lbl_Dosador2_SP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Dosador2_SP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Dosador2_SP.Location = New System.Drawing.Point(68, 42)
        Me.Lbl_Dosador2_SP.Name = "Lbl_Dosador2_SP"
        Me.Lbl_Dosador2_SP.Size = New System.Drawing.Size(112, 22)
        Me.Lbl_Dosador2_SP.TabIndex = 168
        Me.Lbl_Dosador2_SP.Text = "0"
        Me.Lbl_Dosador2_SP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(6, 66)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 22)
        Me.Label24.TabIndex = 169
        Me.Label24.Text = "Tempo:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Tempo_Dosagem_Dosador2
        '
        Me.Lbl_Tempo_Dosagem_Dosador2.BackColor = System.Drawing.Color.White
        Me.Lbl_Tempo_Dosagem_Dosador2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Tempo_Dosagem_Dosador2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tempo_Dosagem_Dosador2.Location = New System.Drawing.Point(68, 66)
        Me.Lbl_Tempo_Dosagem_Dosador2.Name = "Lbl_Tempo_Dosagem_Dosador2"
        Me.Lbl_Tempo_Dosagem_Dosador2.Size = New System.Drawing.Size(112, 22)
        Me.Lbl_Tempo_Dosagem_Dosador2.TabIndex = 170
        Me.Lbl_Tempo_Dosagem_Dosador2.Text = "00H:00M:00S"
        Me.Lbl_Tempo_Dosagem_Dosador2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_Dosador2_Retoma_SP
        '
        Me.BTN_Dosador2_Retoma_SP.BackColor = System.Drawing.Color.Yellow
        Me.BTN_Dosador2_Retoma_SP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Dosador2_Retoma_SP.ForeColor = System.Drawing.Color.Blue
        Me.BTN_Dosador2_Retoma_SP.Location = New System.Drawing.Point(6, 90)
        Me.BTN_Dosador2_Retoma_SP.Name = "BTN_Dosador2_Retoma_SP"
        Me.BTN_Dosador2_Retoma_SP.Size = New System.Drawing.Size(175, 24)
        Me.BTN_Dosador2_Retoma_SP.TabIndex = 171
        Me.BTN_Dosador2_Retoma_SP.Text = "Retoma SP"
        Me.BTN_Dosador2_Retoma_SP.UseVisualStyleBackColor = False
        Me.BTN_Dosador2_Retoma_SP.Visible = False
        '
        'GrBox_Graus_Dosador_1
        '
        Me.GrBox_Graus_Dosador_1.Controls.Add(Me.Label27)
        Me.GrBox_Graus_Dosador_1.Controls.Add(Me.Lbl_Graus_Real_Dosador1)
        Me.GrBox_Graus_Dosador_1.Controls.Add(Me.Label28)
        Me.GrBox_Graus_Dosador_1.Controls.Add(Me.Lbl_SPGraus_Dosador1)
        Me.GrBox_Graus_Dosador_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_Graus_Dosador_1.ForeColor = System.Drawing.Color.Black
        Me.GrBox_Graus_Dosador_1.Location = New System.Drawing.Point(852, 248)
        Me.GrBox_Graus_Dosador_1.Name = "GrBox_Graus_Dosador_1"
        Me.GrBox_Graus_Dosador_1.Size = New System.Drawing.Size(187, 60)
        Me.GrBox_Graus_Dosador_1.TabIndex = 172
        Me.GrBox_Graus_Dosador_1.TabStop = False
        Me.GrBox_Graus_Dosador_1.Text = "Dosador 1 (°C)"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(6, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(42, 22)
        Me.Label27.TabIndex = 173
        Me.Label27.Text = "Real:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Graus_Real_Dosador1
        '
        Me.Lbl_Graus_Real_Dosador1.BackColor = System.Drawing.Color.White
        Me.Lbl_Graus_Real_Dosador1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Graus_Real_Dosador1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Graus_Real_Dosador1.Location = New System.Drawing.Point(48, 24)
        Me.Lbl_Graus_Real_Dosador1.Name = "Lbl_Graus_Real_Dosador1"
        Me.Lbl_Graus_Real_Dosador1.Size = New System.Drawing.Size(44, 22)
        Me.Lbl_Graus_Real_Dosador1.TabIndex = 174
        Me.Lbl_Graus_Real_Dosador1.Text = "0"
        Me.Lbl_Graus_Real_Dosador1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(96, 24)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 22)
        Me.Label28.TabIndex = 175
        Me.Label28.Text = "SP:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_SPGraus_Dosador1
        '
        Me.Lbl_SPGraus_Dosador1.BackColor = System.Drawing.Color.White
        Me.Lbl_SPGraus_Dosador1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_SPGraus_Dosador1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_SPGraus_Dosador1.Location = New System.Drawing.Point(130, 24)
        Me.Lbl_SPGraus_Dosador1.Name = "Lbl_SPGraus_Dosador1"
        Me.Lbl_SPGraus_Dosador1.Size = New System.Drawing.Size(50, 22)
        Me.Lbl_SPGraus_Dosador1.TabIndex = 176
        Me.Lbl_SPGraus_Dosador1.Text = "0"
        Me.Lbl_SPGraus_Dosador1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GrBox_Graus_Dosador_2
        '
        Me.GrBox_Graus_Dosador_2.Controls.Add(Me.Label29)
        Me.GrBox_Graus_Dosador_2.Controls.Add(Me.Lbl_Graus_Real_Dosador2)
        Me.GrBox_Graus_Dosador_2.Controls.Add(Me.Label30)
        Me.GrBox_Graus_Dosador_2.Controls.Add(Me.Lbl_SPGraus_Dosador2)
        Me.GrBox_Graus_Dosador_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrBox_Graus_Dosador_2.ForeColor = System.Drawing.Color.Black
        Me.GrBox_Graus_Dosador_2.Location = New System.Drawing.Point(852, 436)
        Me.GrBox_Graus_Dosador_2.Name = "GrBox_Graus_Dosador_2"
        Me.GrBox_Graus_Dosador_2.Size = New System.Drawing.Size(187, 60)
        Me.GrBox_Graus_Dosador_2.TabIndex = 177
        Me.GrBox_Graus_Dosador_2.TabStop = False
        Me.GrBox_Graus_Dosador_2.Text = "Dosador 2 (°C)"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(6, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(42, 22)
        Me.Label29.TabIndex = 178
        Me.Label29.Text = "Real:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_Graus_Real_Dosador2
        '
        Me.Lbl_Graus_Real_Dosador2.BackColor = System.Drawing.Color.White
        Me.Lbl_Graus_Real_Dosador2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Graus_Real_Dosador2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Graus_Real_Dosador2.Location = New System.Drawing.Point(48, 24)
        Me.Lbl_Graus_Real_Dosador2.Name = "Lbl_Graus_Real_Dosador2"
        Me.Lbl_Graus_Real_Dosador2.Size = New System.Drawing.Size(44, 22)
        Me.Lbl_Graus_Real_Dosador2.TabIndex = 179
        Me.Lbl_Graus_Real_Dosador2.Text = "0"
        Me.Lbl_Graus_Real_Dosador2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(96, 24)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(34, 22)
        Me.Label30.TabIndex = 180
        Me.Label30.Text = "SP:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl_SPGraus_Dosador2
        '
        Me.Lbl_SPGraus_Dosador2.BackColor = System.Drawing.Color.White
        Me.Lbl_SPGraus_Dosador2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_SPGraus_Dosador2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_SPGraus_Dosador2.Location = New System.Drawing.Point(130, 24)
        Me.Lbl_SPGraus_Dosador2.Name = "Lbl_SPGraus_Dosador2"
        Me.Lbl_SPGraus_Dosador2.Size = New System.Drawing.Size(50, 22)
        Me.Lbl_SPGraus_Dosador2.TabIndex = 181
        Me.Lbl_SPGraus_Dosador2.Text = "0"
        Me.Lbl_SPGraus_Dosador2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_Altura_Dosa1
        '
        Me.BTN_Altura_Dosa1.BackColor = System.Drawing.Color.Silver
        Me.BTN_Altura_Dosa1.Enabled = False
        Me.BTN_Altura_Dosa1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Altura_Dosa1.Location = New System.Drawing.Point(852, 500)
        Me.BTN_Altura_Dosa1.Name = "BTN_Altura_Dosa1"
        Me.BTN_Altura_Dosa1.Size = New System.Drawing.Size(91, 24)
        Me.BTN_Altura_Dosa1.TabIndex = 182
        Me.BTN_Altura_Dosa1.Text = "Altura Dos.1"
        Me.BTN_Altura_Dosa1.UseVisualStyleBackColor = False
        Me.BTN_Altura_Dosa1.Visible = False
        '
        'BTN_Largura_Dosa1
        '
        Me.BTN_Largura_Dosa1.BackColor = System.Drawing.Color.Silver
        Me.BTN_Largura_Dosa1.Enabled = False
        Me.BTN_Largura_Dosa1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Largura_Dosa1.Location = New System.Drawing.Point(947, 500)
        Me.BTN_Largura_Dosa1.Name = "BTN_Largura_Dosa1"
        Me.BTN_Largura_Dosa1.Size = New System.Drawing.Size(92, 24)
        Me.BTN_Largura_Dosa1.TabIndex = 183
        Me.BTN_Largura_Dosa1.Text = "Largura Dos.1"
        Me.BTN_Largura_Dosa1.UseVisualStyleBackColor = False
        Me.BTN_Largura_Dosa1.Visible = False
        '
        'BTN_Altura_Dosa2
        '
        Me.BTN_Altura_Dosa2.BackColor = System.Drawing.Color.Silver
        Me.BTN_Altura_Dosa2.Enabled = False
        Me.BTN_Altura_Dosa2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Altura_Dosa2.Location = New System.Drawing.Point(852, 526)
        Me.BTN_Altura_Dosa2.Name = "BTN_Altura_Dosa2"
        Me.BTN_Altura_Dosa2.Size = New System.Drawing.Size(91, 24)
        Me.BTN_Altura_Dosa2.TabIndex = 184
        Me.BTN_Altura_Dosa2.Text = "Altura Dos.2"
        Me.BTN_Altura_Dosa2.UseVisualStyleBackColor = False
        Me.BTN_Altura_Dosa2.Visible = False
        '
        'BTN_Largura_Dosa2
        '
        Me.BTN_Largura_Dosa2.BackColor = System.Drawing.Color.Silver
        Me.BTN_Largura_Dosa2.Enabled = False
        Me.BTN_Largura_Dosa2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Largura_Dosa2.Location = New System.Drawing.Point(947, 526)
        Me.BTN_Largura_Dosa2.Name = "BTN_Largura_Dosa2"
        Me.BTN_Largura_Dosa2.Size = New System.Drawing.Size(92, 24)
        Me.BTN_Largura_Dosa2.TabIndex = 185
        Me.BTN_Largura_Dosa2.Text = "Largura Dos.2"
        Me.BTN_Largura_Dosa2.UseVisualStyleBackColor = False
        Me.BTN_Largura_Dosa2.Visible = False
        '
        'LBL_Respiro
        '
        Me.LBL_Respiro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_Respiro.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Respiro.Location = New System.Drawing.Point(470, 682)
        Me.LBL_Respiro.Name = "LBL_Respiro"
        Me.LBL_Respiro.Size = New System.Drawing.Size(150, 30)
        Me.LBL_Respiro.TabIndex = 186
        Me.LBL_Respiro.Text = "Respiro"
        Me.LBL_Respiro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Porcent_Enfraldador_1
        '
        Me.Lbl_Porcent_Enfraldador_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Porcent_Enfraldador_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Porcent_Enfraldador_1.Location = New System.Drawing.Point(624, 682)
        Me.Lbl_Porcent_Enfraldador_1.Name = "Lbl_Porcent_Enfraldador_1"
        Me.Lbl_Porcent_Enfraldador_1.Size = New System.Drawing.Size(150, 30)
        Me.Lbl_Porcent_Enfraldador_1.TabIndex = 187
        Me.Lbl_Porcent_Enfraldador_1.Text = "Enfraldador: 0 %"
        Me.Lbl_Porcent_Enfraldador_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl_Porcent_Enfraldador_2
        '
        Me.Lbl_Porcent_Enfraldador_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Porcent_Enfraldador_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Porcent_Enfraldador_2.Location = New System.Drawing.Point(778, 682)
        Me.Lbl_Porcent_Enfraldador_2.Name = "Lbl_Porcent_Enfraldador_2"
        Me.Lbl_Porcent_Enfraldador_2.Size = New System.Drawing.Size(150, 30)
        Me.Lbl_Porcent_Enfraldador_2.TabIndex = 188
        Me.Lbl_Porcent_Enfraldador_2.Text = "Enfraldador: 0 %"
        Me.Lbl_Porcent_Enfraldador_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Gerenciada
        '
        Me.LBL_Gerenciada.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Gerenciada.Location = New System.Drawing.Point(470, 716)
        Me.LBL_Gerenciada.Name = "LBL_Gerenciada"
        Me.LBL_Gerenciada.Size = New System.Drawing.Size(86, 30)
        Me.LBL_Gerenciada.TabIndex = 189
        Me.LBL_Gerenciada.Text = "Fila GEF:"
        Me.LBL_Gerenciada.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_Fila_Aquecimento
        '
        Me.LBL_Fila_Aquecimento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_Fila_Aquecimento.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Fila_Aquecimento.Location = New System.Drawing.Point(558, 716)
        Me.LBL_Fila_Aquecimento.Name = "LBL_Fila_Aquecimento"
        Me.LBL_Fila_Aquecimento.Size = New System.Drawing.Size(90, 30)
        Me.LBL_Fila_Aquecimento.TabIndex = 190
        Me.LBL_Fila_Aquecimento.Text = "Aquecimento"
        Me.LBL_Fila_Aquecimento.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Fila_Descarga
        '
        Me.LBL_Fila_Descarga.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_Fila_Descarga.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Fila_Descarga.Location = New System.Drawing.Point(652, 716)
        Me.LBL_Fila_Descarga.Name = "LBL_Fila_Descarga"
        Me.LBL_Fila_Descarga.Size = New System.Drawing.Size(90, 30)
        Me.LBL_Fila_Descarga.TabIndex = 191
        Me.LBL_Fila_Descarga.Text = "Descarga"
        Me.LBL_Fila_Descarga.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Fila_Enche_Maquina
        '
        Me.LBL_Fila_Enche_Maquina.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_Fila_Enche_Maquina.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Fila_Enche_Maquina.Location = New System.Drawing.Point(746, 716)
        Me.LBL_Fila_Enche_Maquina.Name = "LBL_Fila_Enche_Maquina"
        Me.LBL_Fila_Enche_Maquina.Size = New System.Drawing.Size(90, 30)
        Me.LBL_Fila_Enche_Maquina.TabIndex = 192
        Me.LBL_Fila_Enche_Maquina.Text = "Enche"
        Me.LBL_Fila_Enche_Maquina.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBL_Fila_Resfriamento
        '
        Me.LBL_Fila_Resfriamento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBL_Fila_Resfriamento.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Fila_Resfriamento.Location = New System.Drawing.Point(840, 716)
        Me.LBL_Fila_Resfriamento.Name = "LBL_Fila_Resfriamento"
        Me.LBL_Fila_Resfriamento.Size = New System.Drawing.Size(90, 30)
        Me.LBL_Fila_Resfriamento.TabIndex = 193
        Me.LBL_Fila_Resfriamento.Text = "Resfria"
        Me.LBL_Fila_Resfriamento.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Sair
        '
        Me.Btn_Sair.BackColor = System.Drawing.Color.Silver
        Me.Btn_Sair.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Sair.Location = New System.Drawing.Point(932, 682)
        Me.Btn_Sair.Name = "Btn_Sair"
        Me.Btn_Sair.Size = New System.Drawing.Size(108, 64)
        Me.Btn_Sair.TabIndex = 194
        Me.Btn_Sair.Text = "Sair"
        Me.Btn_Sair.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.Silver
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TOOL_SAIR, Me.TOOL_LogIn, Me.TOOL_LogOut, Me.TOOL_PROG, Me.TOOL_HISTORICO, Me.TOOL_AJUSTES, Me.TOOL_Manutencao, Me.TOOL_LAYOUT, Me.TOOL_AVISOS, Me.TOOL_Acesso_Remoto, Me.TOOL_TECLADO, Me.TOOL_INFO, Me.TOOL_PLC_Com})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1045, 40)
        Me.MenuStrip1.TabIndex = 195
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TOOL_SAIR
        '
        Me.TOOL_SAIR.Name = "TOOL_SAIR"
        Me.TOOL_SAIR.Size = New System.Drawing.Size(52, 36)
        Me.TOOL_SAIR.Text = "Sair"
        '
        'TOOL_LogIn
        '
        Me.TOOL_LogIn.Name = "TOOL_LogIn"
        Me.TOOL_LogIn.Size = New System.Drawing.Size(61, 36)
        Me.TOOL_LogIn.Text = "LogIn"
        '
        'TOOL_LogOut
        '
        Me.TOOL_LogOut.Name = "TOOL_LogOut"
        Me.TOOL_LogOut.Size = New System.Drawing.Size(70, 36)
        Me.TOOL_LogOut.Text = "LogOut"
        '
        'TOOL_PROG
        '
        Me.TOOL_PROG.Name = "TOOL_PROG"
        Me.TOOL_PROG.Size = New System.Drawing.Size(97, 36)
        Me.TOOL_PROG.Text = "Programar"
        '
        'TOOL_HISTORICO
        '
        Me.TOOL_HISTORICO.Name = "TOOL_HISTORICO"
        Me.TOOL_HISTORICO.Size = New System.Drawing.Size(97, 36)
        Me.TOOL_HISTORICO.Text = "Histórico"
        '
        'TOOL_AJUSTES
        '
        Me.TOOL_AJUSTES.Name = "TOOL_AJUSTES"
        Me.TOOL_AJUSTES.Size = New System.Drawing.Size(79, 36)
        Me.TOOL_AJUSTES.Text = "Ajustes"
        '
        'TOOL_Manutencao
        '
        Me.TOOL_Manutencao.Name = "TOOL_Manutencao"
        Me.TOOL_Manutencao.Size = New System.Drawing.Size(106, 36)
        Me.TOOL_Manutencao.Text = "Manutenção"
        '
        'TOOL_LAYOUT
        '
        Me.TOOL_LAYOUT.Name = "TOOL_LAYOUT"
        Me.TOOL_LAYOUT.Size = New System.Drawing.Size(79, 36)
        Me.TOOL_LAYOUT.Text = "Lay-Out"
        '
        'TOOL_AVISOS
        '
        Me.TOOL_AVISOS.Name = "TOOL_AVISOS"
        Me.TOOL_AVISOS.Size = New System.Drawing.Size(70, 36)
        Me.TOOL_AVISOS.Text = "Avisos"
        '
        'TOOL_Acesso_Remoto
        '
        Me.TOOL_Acesso_Remoto.Name = "TOOL_Acesso_Remoto"
        Me.TOOL_Acesso_Remoto.Size = New System.Drawing.Size(133, 36)
        Me.TOOL_Acesso_Remoto.Text = "Acesso Remoto"
        '
        'TOOL_TECLADO
        '
        Me.TOOL_TECLADO.Name = "TOOL_TECLADO"
        Me.TOOL_TECLADO.Size = New System.Drawing.Size(79, 36)
        Me.TOOL_TECLADO.Text = "Teclado"
        '
        'TOOL_INFO
        '
        Me.TOOL_INFO.Name = "TOOL_INFO"
        Me.TOOL_INFO.Size = New System.Drawing.Size(52, 36)
        Me.TOOL_INFO.Text = "Info"
        '
        'TOOL_PLC_Com
        '
        Me.TOOL_PLC_Com.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TOOL_PLC_Com.BackColor = System.Drawing.Color.Black
        Me.TOOL_PLC_Com.ForeColor = System.Drawing.Color.White
        Me.TOOL_PLC_Com.Name = "TOOL_PLC_Com"
        Me.TOOL_PLC_Com.Size = New System.Drawing.Size(43, 36)
        Me.TOOL_PLC_Com.Text = "PLC"
        '
        'Timer_PLC
        '
        Me.Timer_PLC.Interval = 100
        '
        'Timer_Gerenciador
        '
        Me.Timer_Gerenciador.Interval = 1000
        '
        'FRM_Home
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1045, 756)
        Me.Controls.Add(Me.PNEL_Fim_Ciclo)
        Me.Controls.Add(Me.PN_Dosador1)
        Me.Controls.Add(Me.PN_Dosador2)
        Me.Controls.Add(Me.Pn_Recirculo)
        Me.Controls.Add(Me.Pn_Tanque_Auxiliar)
        Me.Controls.Add(Me.Pn_VAI_PARA_PASSO_Carrega_Partida)
        Me.Controls.Add(Me.PNEL_ARP)
        Me.Controls.Add(Me.PNEL_Acesso_Remoto)
        Me.Controls.Add(Me.PNEL_Manutencao)
        Me.Controls.Add(Me.PNEL_Lay_Out)
        Me.Controls.Add(Me.GrBox_RESERVA)
        Me.Controls.Add(Me.PNEL_PRG)
        Me.Controls.Add(Me.Grbox_Dados_Partida)
        Me.Controls.Add(Me.Grpbox_Graus_Maquina)
        Me.Controls.Add(Me.Grbox_Alarmes)
        Me.Controls.Add(Me.Lbl_Relogio)
        Me.Controls.Add(Me.GrBox_Volume_Maquina)
        Me.Controls.Add(Me.GrBox_Niveis)
        Me.Controls.Add(Me.GrBox_DF_FD)
        Me.Controls.Add(Me.GrBox_Ventilador)
        Me.Controls.Add(Me.GrBox_Corda_1)
        Me.Controls.Add(Me.GrBox_Corda_2)
        Me.Controls.Add(Me.GrBox_Corda_3)
        Me.Controls.Add(Me.GrBox_Corda_4)
        Me.Controls.Add(Me.GrBox_Dados_Pressao_SP_Real)
        Me.Controls.Add(Me.GrBox_Pressoes)
        Me.Controls.Add(Me.GrBox_Dados_Tq_Auxiliar)
        Me.Controls.Add(Me.GrBox_Secador_Fio)
        Me.Controls.Add(Me.GrBox_Volume_Dosador_1)
        Me.Controls.Add(Me.GrBox_Volume_Dosador_2)
        Me.Controls.Add(Me.GrBox_Graus_Dosador_1)
        Me.Controls.Add(Me.GrBox_Graus_Dosador_2)
        Me.Controls.Add(Me.BTN_Altura_Dosa1)
        Me.Controls.Add(Me.BTN_Largura_Dosa1)
        Me.Controls.Add(Me.BTN_Altura_Dosa2)
        Me.Controls.Add(Me.BTN_Largura_Dosa2)
        Me.Controls.Add(Me.LBL_Respiro)
        Me.Controls.Add(Me.Lbl_Porcent_Enfraldador_1)
        Me.Controls.Add(Me.Lbl_Porcent_Enfraldador_2)
        Me.Controls.Add(Me.LBL_Gerenciada)
        Me.Controls.Add(Me.LBL_Fila_Aquecimento)
        Me.Controls.Add(Me.LBL_Fila_Descarga)
        Me.Controls.Add(Me.LBL_Fila_Enche_Maquina)
        Me.Controls.Add(Me.LBL_Fila_Resfriamento)
        Me.Controls.Add(Me.Btn_Sair)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FRM_Home"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HOME"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PNEL_Fim_Ciclo.ResumeLayout(False)
        Me.PNEL_Fim_Ciclo.PerformLayout()
        Me.PN_Dosador1.ResumeLayout(False)
        Me.PN_Dosador1.PerformLayout()
        Me.PN_Dosador2.ResumeLayout(False)
        Me.PN_Dosador2.PerformLayout()
        Me.Pn_Recirculo.ResumeLayout(False)
        Me.Pn_Recirculo.PerformLayout()
        Me.Pn_Tanque_Auxiliar.ResumeLayout(False)
        Me.Pn_Tanque_Auxiliar.PerformLayout()
        Me.Pn_VAI_PARA_PASSO_Carrega_Partida.ResumeLayout(False)
        Me.Pn_VAI_PARA_PASSO_Carrega_Partida.PerformLayout()
        Me.PNEL_ARP.ResumeLayout(False)
        Me.PNEL_ARP.PerformLayout()
        Me.PNEL_Acesso_Remoto.ResumeLayout(False)
        Me.PNEL_Acesso_Remoto.PerformLayout()
        Me.PNEL_Manutencao.ResumeLayout(False)
        Me.PNEL_Manutencao.PerformLayout()
        Me.PNEL_Lay_Out.ResumeLayout(False)
        Me.PNEL_Lay_Out.PerformLayout()
        Me.GrBox_RESERVA.ResumeLayout(False)
        Me.GrBox_RESERVA.PerformLayout()
        Me.PNEL_PRG.ResumeLayout(False)
        Me.PNEL_PRG.PerformLayout()
        Me.Grbox_Dados_Partida.ResumeLayout(False)
        Me.Grbox_Dados_Partida.PerformLayout()
        Me.Grpbox_Graus_Maquina.ResumeLayout(False)
        Me.Grpbox_Graus_Maquina.PerformLayout()
        Me.Grbox_Alarmes.ResumeLayout(False)
        Me.Grbox_Alarmes.PerformLayout()
        Me.GrBox_Volume_Maquina.ResumeLayout(False)
        Me.GrBox_Volume_Maquina.PerformLayout()
        Me.GrBox_Niveis.ResumeLayout(False)
        Me.GrBox_Niveis.PerformLayout()
        Me.GrBox_DF_FD.ResumeLayout(False)
        Me.GrBox_DF_FD.PerformLayout()
        Me.GrBox_Ventilador.ResumeLayout(False)
        Me.GrBox_Ventilador.PerformLayout()
        Me.GrBox_Corda_1.ResumeLayout(False)
        Me.GrBox_Corda_1.PerformLayout()
        Me.GrBox_Corda_2.ResumeLayout(False)
        Me.GrBox_Corda_2.PerformLayout()
        Me.GrBox_Corda_3.ResumeLayout(False)
        Me.GrBox_Corda_3.PerformLayout()
        Me.GrBox_Corda_4.ResumeLayout(False)
        Me.GrBox_Corda_4.PerformLayout()
        Me.GrBox_Dados_Pressao_SP_Real.ResumeLayout(False)
        Me.GrBox_Dados_Pressao_SP_Real.PerformLayout()
        Me.GrBox_Pressoes.ResumeLayout(False)
        Me.GrBox_Pressoes.PerformLayout()
        Me.GrBox_Dados_Tq_Auxiliar.ResumeLayout(False)
        Me.GrBox_Dados_Tq_Auxiliar.PerformLayout()
        Me.GrBox_Secador_Fio.ResumeLayout(False)
        Me.GrBox_Secador_Fio.PerformLayout()
        Me.GrBox_Volume_Dosador_1.ResumeLayout(False)
        Me.GrBox_Volume_Dosador_1.PerformLayout()
        Me.GrBox_Volume_Dosador_2.ResumeLayout(False)
        Me.GrBox_Volume_Dosador_2.PerformLayout()
        Me.GrBox_Graus_Dosador_1.ResumeLayout(False)
        Me.GrBox_Graus_Dosador_1.PerformLayout()
        Me.GrBox_Graus_Dosador_2.ResumeLayout(False)
        Me.GrBox_Graus_Dosador_2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LBL_Respiro As Label
    Friend WithEvents Grbox_Alarmes As GroupBox
    Friend WithEvents Txt_Alarmes As TextBox
    Public WithEvents BTN_Alarme As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents TOOL_PROG As ToolStripMenuItem
    Friend WithEvents TOOL_AJUSTES As ToolStripMenuItem
    Friend WithEvents TOOL_HISTORICO As ToolStripMenuItem
    Friend WithEvents TOOL_INFO As ToolStripMenuItem
    Friend WithEvents TOOL_SAIR As ToolStripMenuItem
    Friend WithEvents Timer_PLC As Timer
    Friend WithEvents Pn_Recirculo As Panel
    Friend WithEvents Lbl_Recirculo_Msg As Label
    Friend WithEvents Btn_Confirma_Recirculo As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Pn_VAI_PARA_PASSO_Carrega_Partida As Panel
    Friend WithEvents Lbl_VAI_PARA_PASSO_Carrega_Partida As Label
    Friend WithEvents Btn_VAI_PARA_PASSO_Cancela As Button
    Friend WithEvents Btn_VAI_PARA_PASSO_Confirma As Button
    Friend WithEvents Lbl_VAI_PARA_PASSO_Msg As Label
    Friend WithEvents Pn_Tanque_Auxiliar As Panel
    Friend WithEvents Btn_CalaBuzina_Tanque_Auxiliar As Button
    Friend WithEvents Btn_Confirma_Tanque_Auxiliar As Button
    Friend WithEvents Lbl_Tanque_Auxiliar_Tarefa As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PN_Dosador1 As Panel
    Friend WithEvents BTN_Buzina_Dosador1 As Button
    Friend WithEvents BTN_Confirma_Dosador1 As Button
    Friend WithEvents Lbl_Tarefa_Dosador1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents PN_Dosador2 As Panel
    Friend WithEvents BTN_Buzina_Dosador2 As Button
    Friend WithEvents BTN_Confirma_Dosador2 As Button
    Friend WithEvents Lbl_Tarefa_Dosador2 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents TOOL_AVISOS As ToolStripMenuItem
    Friend WithEvents GrBox_Dados_Tq_Auxiliar As GroupBox
    Friend WithEvents Lbl_Graus_Tq_Auxiliar As Label
    Friend WithEvents Lbl_SP_Graus_Tq_Auxiliar As Label
    Friend WithEvents Lbl_Agua_Tq_Auxiliar As Label
    Friend WithEvents GrBox_Dados_Pressao_SP_Real As GroupBox
    Friend WithEvents Lbl_SP_Pres_Maquina As Label
    Friend WithEvents Lbl_Press_Atual_Maquina As Label
    Friend WithEvents Lbl_Porcent_Enfraldador_1 As Label
    Friend WithEvents GrBox_Ventilador As GroupBox
    Friend WithEvents Lbl_Ventilador_Vel As Label
    Friend WithEvents Btn_Ventilador_Mais_Vel As Button
    Friend WithEvents Btn_Ventilador As Button

End Class

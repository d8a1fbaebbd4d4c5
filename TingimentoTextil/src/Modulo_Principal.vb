''' <summary>
''' Holds the program-wide state the classes share: fields holding Color values for on, off,
''' operation, disabled, form and alert styling; arrays of buttons, group boxes, labels and text
''' boxes for pumps, rollers, dosers and intervention with their speed and direction flags; and one
''' instance of each controller class, created on first use of the module. Classes reach each other
''' through these fields, as C_CICLO reads PUBLICA, IHM and Molinelos and writes BTN_Fixo_Home. An
''' array declared with (n) has elements 0 to n. In a list such as Bomba_DF, Bomba_FD As Boolean,
''' the As clause types every name before it.
''' </summary>
Module Modulo_Principal
    Public Cor_Fundo_Ligado = Color.Red,
        Cor_Letra_Ligado = Color.White,
        Cor_Fundo_Desligado = Color.Green,
        Cor_Letra_Desligado = Color.White,
        Cor_Fundo_Operacao = Color.Blue,
        Cor_Letra_Operacao = Color.White,
        Cor_Fundo_Desabilitado = Color.Orange,
        Cor_Letra_Desabilitado = Color.Black,
        Cor_Fundo_Forms = Color.Silver,
        Cor_Letra_Forms = Color.Black,
        Cor_Fundo_Alerta = Color.Yellow,
        Cor_Letra_Alerta = Color.Blue

    Public Cozinhas_CDS As New C_Cozinhas_CDS,
        BTN_Fixo_Home(10) As Button,
        BTN_Geral(11) As Button,
        BTN_Tq_Aux(7) As Button,
        BTN_Dosa1(8) As Button,
        BTN_Dosa2(8) As Button,
        GRBOX_Bomba(2) As GroupBox,
        LBL_Bomba(2) As Label,
        TXT_Bomba(2) As TextBox,
        BTN_Bomba(8) As Button,
        Bomba_Set_RPM(2) As Integer,
        Bomba_Preset_Potel_Frm(2) As Boolean,
        Bomba_Menos_Vel(2),
        Bomba_Mais_Vel(2),
        Bomba_Liga(2) As Boolean,
        Bomba_RPM_Saida As Integer,
        Bomba_DF,
        Bomba_FD As Boolean,
        GRBOX_Molinelo(4) As GroupBox,
        LBL_Molinelo(4) As Label,
        TXT_Molinelo(4) As TextBox,
        BTN_Molinelo(16) As Button,
        Molinelo_Frm_Txt_Set_MPM(4) As Integer,
        Molinelo_Preset_Potel_Frm(4) As Boolean,
        Molinelo_MPM_Saida(4) As Integer,
        Molinelo_BTN_Frm_Frente(4) As Boolean,
        Molinelo_BTN_Frm_Reverso(4) As Boolean,
        Molinelo_Menos_Vel(4),
        Molinelo_Mais_Vel(4) As Boolean,
        GRBOX_Cordas(4) As GroupBox,
        GRBOX_Dosadores(4) As GroupBox,
        LBL_Intervencao(2) As Label,
        BTN_Intervencao(2) As Button,
        PNEL_Intervencao As Panel,
        ARP As New C_ARP,
        Alarmes As New C_Alarmes,
        Arvores As New C_Arvores,
        Bomba_De_Circulacao As New C_Bomba_De_Circulacao,
        Bomba_Agua As New C_Bomba_Agua,
        Busca_Costura As New C_Busca_Costura,
        Configura_Tela_Principal As New C_Configura_Frm_Principal,
        CICLO As New C_CICLO,
        Conta_Litros As New C_Conta_Litros,
        Divisao As New C_Divisao,
        Dosador_2 As New C_Dosador2,
        Dosador_1 As New C_Dosador1,
        Dosador_EMEC As New C_Dosador_EMEC,
        Descarga As New C_Descarga,
        Enche_Maquina As New C_Enche_Maquina,
        Enche_Fio_SNA As New C_Enche_Fio_SNA,
        Enfraldador As New C_Enfraldador,
        Extracao As New C_Extracao,
        GEF As New C_GEF,
        Gradiente As New C_Gradiente,
        Graus_Por_Tempo_Aquece As New C_Graus_Por_Tempo_Aquece,
        Graus_Por_Tempo_Resfria As New C_Graus_Por_Tempo_Resfria,
        Idiomas As New C_Idiomas,
        IHM As New C_IHM,
        Intervencao As New C_Intervencao,
        BridaDor As New C_BridaDor,
        Jato As New C_Jato,
        Lavagem_Continua As New C_Lava_Continua,
        Lava_Teto As New C_Lava_Teto,
        Lay_out_frm_principal As New C_Lay_Out_FRMs,
        Molinelo_Externo As New C_Molinelo_Externo,
        Molinelos As New C_Molinelos,
        Nome_das_Operacoes As New C_Nome_das_Operacoes,
        Passos As New C_Passos,
        Patamar As New C_Patamar,
        PLC_Virtual As New C_PLC_Virtual,
        Porta_Amostra As New C_Porta_Amostra,
        Pressoes As New C_Pressoes,
        PUBLICA As New C_Variaveis_Publicas,
        Programar As New C_Programar,
        Paineis_De_Avisos As New C_Paineis,
        PWM As New C_PWM,
        VAI_PARA_PASSO_Carrega_Partida As New C_VAI_PARA_PASSO_Carrega_Partida,
        RETENTIVOS As New C_Retentivos,
        Historico As New C_Historico,
        Secador As New C_Secador,
        Saidas As New C_Saidas,
        Tanque_Auxiliar As New C_Tanque_Auxiliar,
        Tampas_Filtro As New C_Tampas_Filtro,
        Temperatura As New C_Temperatura,
        Ventilador As New C_Ventilador,
        Status_Ciclo As New C_Status_Ciclo


    Dim Sql As String,
        Erro As String


End Module

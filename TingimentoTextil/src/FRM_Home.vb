' Main form that prepares the application once at load and then runs its cyclic work from two
' timers. Load opens the databases, prepares configuration, I/O, login and language, builds the
' operations table and buttons, restores retentives, runs the trial check and fills the program
' tree; only then are the timers enabled. Timer_PLC starts a scan on a new background thread
' whenever the previous scan has cleared PLC_Virtual.Executando, and refreshes the screen on the
' form's own thread. Timer_Gerenciador starts the BridaDor routine on a background thread when
' configured and no earlier one is still alive.
Imports Padrao

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FRM_Home
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GrBox_Corda_3 As GroupBox
    Friend WithEvents Lbl_Mpm_Corda_3 As Label
    Friend WithEvents Lbl_N_Voltas_Corda_3 As Label
    Friend WithEvents Lbl_T_Volta_Corda_3 As Label
    Friend WithEvents GrBox_Corda_2 As GroupBox
    Friend WithEvents Lbl_Mpm_Corda_2 As Label
    Friend WithEvents Lbl_N_Voltas_Corda_2 As Label
    Friend WithEvents Lbl_T_Volta_Corda_2 As Label
    Friend WithEvents GrBox_Corda_1 As GroupBox
    Friend WithEvents Lbl_Mpm_Corda_1 As Label
    Friend WithEvents Lbl_N_Voltas_Corda_1 As Label
    Friend WithEvents Lbl_T_Volta_Corda_1 As Label
    Friend WithEvents PNEL_PRG As Panel
    Friend WithEvents Lbl_Passo As Label
    Friend WithEvents Lbl_Tempo_Patamar As Label
    Friend WithEvents Grbox_Dados_Partida As GroupBox
    Friend WithEvents Lbl_RPM_Bomba_Partida As Label
    Friend WithEvents Lbl_MPM_Molin_Partida As Label
    Friend WithEvents Lbl_Nivel_Enche_Fio As Label
    Friend WithEvents Lbl_Peso_Partida As Label
    Friend WithEvents Lbl_Peso_Ind_Partida As Label
    Friend WithEvents Lbl_Rel_Banho_Partida As Label
    Friend WithEvents Lbl_Bomba_Ind_Partida As Label
    Friend WithEvents Lbl_Valor_Demais_Absorcao_Ind_Partida As Label
    Friend WithEvents Lbl_Molinelo_Mpm_Ind_Parida As Label
    Friend WithEvents Lbl_Jato_Partida As Label
    Friend WithEvents Lbl_Rel_Banho_Ind_Partida As Label
    Friend WithEvents Lbl_Demais_Absorcao_Ind_Partida As Label
    Friend WithEvents Lbl_Valor_Primeira_Absorcao_Ind_Partida As Label
    Friend WithEvents Lbl_Primeira_Absorcao_Ind_Partida As Label
    Friend WithEvents Lbl_Tempo_Ciclo As Label
    Friend WithEvents trvw_Prog_Carregado As TreeView
    Friend WithEvents Lbl_Programa As Label
    Friend WithEvents BTN_Altura_Dosa1 As Button
    Friend WithEvents BTN_Altura_Dosa2 As Button
    Friend WithEvents TOOL_Manutencao As ToolStripMenuItem
    Friend WithEvents LBL_Manut As Label
    Friend WithEvents BTN_Largura_Dosa1 As Button
    Friend WithEvents BTN_Largura_Dosa2 As Button
    Friend WithEvents PNEL_Fim_Ciclo As Panel
    Friend WithEvents BTN_Confirma_Fim_Ciclo As Button
    Friend WithEvents Label31 As Label
    Friend WithEvents LBL_Tempo_Ciclo_Fim As Label
    Friend WithEvents PNEL_Manutencao As Panel
    Friend WithEvents TXT_Manut_Corret As TextBox
    Friend WithEvents TOOL_PLC_Com As ToolStripMenuItem
    Friend WithEvents BTN_Confirma_D2_Esp As Button

    ''' <summary>
    ''' Created and checked once during Load.
    ''' </summary>
    Private Tabela_Operacoes As C_Tabela_Operacoes
    Private Thread_PLC_Virtual As Threading.Thread
    Private Thread_Atualiza_Gerenciador As Threading.Thread
    Private Thread_CDS As Threading.Thread
    Private lcont_time As FB_Contador
    Private Tryal As C_Tryal
    ''' <summary>
    ''' Win32 values: 161 is the WM_NCLBUTTONDOWN message (0xA1) and 2 is the HTCAPTION hit-test
    ''' code.
    ''' </summary>
    Public Const WM_NCLBUTTONDOWN = 161
    Public Const HTCAPTION = 2
    Private Sql As String
    Private Erro As String

    ''' <summary>
    ''' Start-up: databases, configuration, I/O maps, login names, language, operations table,
    ''' run-time buttons, retentives, the trial check, the loaded program, then the timers.
    ''' </summary>
    Private Sub FRM_Home_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Frm_Inicio_Banco.Show()
        ' Refresh paints the splash now, because the rest of Load keeps this thread busy and would
        ' otherwise delay its drawing.
        Frm_Inicio_Banco.Refresh()

        ' All four databases are opened before any of the preparation steps below run.
        SConexao_BD_Tint_Abre()
        SBD_Hist_Abre()
        SBD_Config_Abre()
        SManut_BD_Abre()

        SPrepara_Configuracoes()
        SPrepara_ES()
        SPrepara_LogIn()
        Idiomas.Acerta_Idioma()

        Tabela_Operacoes = New C_Tabela_Operacoes
        ' Runs right after the table is created, before the buttons and main screen are
        ' configured.
        Tabela_Operacoes.Verifica_Operacoes_Validas()

        SBotoes_Dosador2()
        SBotoes_Tq_Auxiliar()
        SBotoes_Gerais()
        Configura_Tela_Principal.SConfigura_Tela_Principal()

        RETENTIVOS.SResgata_Retentivos()
        ' The trial check runs only after the retentives have been restored, and its result is
        ' stored back into them.
        Tryal = New C_Tryal
        RETENTIVOS.Versao_Tryal = Tryal.FTryal()

        SPreenche_Trvw_Prog_Carregado()

        ' The CDS thread starts only when that option is configured, and only once; as a
        ' background thread it does not keep the process alive after the form closes.
        If Config_Boole(Cozinha_CDS) Then
            Thread_CDS = New Threading.Thread(AddressOf Cozinhas_CDS.SCozinhas_CDS)
            Thread_CDS.IsBackground = True
            Thread_CDS.Start()
        End If

        ' Enabled last, so no tick can run before every step above has completed.
        Timer_PLC.Enabled = True
        Timer_Gerenciador.Enabled = True
    End Sub

    ''' <summary>
    ''' The scan runs on Thread_PLC_Virtual and the screen refresh on this form's thread; each flag
    ''' is cleared by its own routine when it ends.
    ''' </summary>
    Private Sub Timer_PLC_Tick(sender As Object, e As EventArgs) Handles Timer_PLC.Tick
        If Not PLC_Virtual.Executando Then
            ' The flag is set before the thread starts, so a tick that arrives while a scan is
            ' still running skips rather than starting a second one.
            PLC_Virtual.Executando = True
            Thread_PLC_Virtual = New Threading.Thread(AddressOf SScan)
            Thread_PLC_Virtual.IsBackground = True
            Thread_PLC_Virtual.Start()
        End If

        If Not IHM.IHM_Atualizando Then
            ' Same guard for the screen refresh, which runs synchronously inside this tick.
            IHM.IHM_Atualizando = True
            IHM.SIHM()
        End If
    End Sub

    Private Sub SScan()
        ' Default instances are per thread: the scan must reach this form, not a new hidden one.
        My.Forms.m_FRM_Home = Me
        PLC_Virtual.SPLC_Virtual()
    End Sub

    Private Sub Timer_Gerenciador_Tick(sender As Object, e As EventArgs) Handles Timer_Gerenciador.Tick
        ' Both conditions are evaluated because And does not short-circuit. A new thread is
        ' started only when none exists yet or the last one has ended, so this handler runs at
        ' most one at a time. The connection is reopened before each new thread.
        If Config_Boole(Tem_Bridador) And (Thread_Atualiza_Gerenciador Is Nothing OrElse Not Thread_Atualiza_Gerenciador.IsAlive) Then
            SConexao_BD_Bridador_Abre()
            Thread_Atualiza_Gerenciador = New Threading.Thread(AddressOf BridaDor.SBridaDor)
            Thread_Atualiza_Gerenciador.IsBackground = True
            Thread_Atualiza_Gerenciador.Start()
        End If
    End Sub
End Class

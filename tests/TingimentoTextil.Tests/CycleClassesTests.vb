' The rules of the cycle classes, on the program's own objects, called as the scan (C_PLC_Virtual)
' and the screen refresh (C_IHM) call them. Each test works on step and machine 9501: its rows in
' tbplc_programa and tbcozinha are deleted afterwards, and Estado puts back what they change.
Public Class CycleClassesTests
    Implements IDisposable

    Const Passo As Integer = 9501
    Private ReadOnly Tela As Tingimento_Textil.FRM_Home = Tela_Principal() ' before Estado, which keeps its buttons
    Private ReadOnly Guardado As New Estado

    Sub New()
        SConexao_BD_Tint_Abre()
        ' A machine with every option off; each test turns on what its rule needs.
        Array.Clear(Config_Boole, 0, Config_Boole.Length)
        Array.Clear(Config_Int, 0, Config_Int.Length)
        Array.Clear(Config_Varchar, 0, Config_Varchar.Length)
        Config_Int(0) = Passo           ' machine number
        Config_Varchar(3) = "127.0.0.1" ' server of the kitchen database
        Config_Int(93) = 2              ' degrees short of the target that count as reached
        Config_Int(146) = 0             ' seconds the temperature holds there before the end
        PUBLICA.Passo_Atual = Passo
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FExecuta(BD_Tint.oConn, "DELETE FROM tbplc_programa WHERE Int_4 = ?", Passo)
        FExecuta(BD_Tint.oConn, "DELETE FROM supervisorio_textil_v32.tbcozinha WHERE Int_0 = ?", Passo)
        Guardado.Dispose()
    End Sub

    <Fact>
    Public Sub Intervencao_pausa_o_ciclo_ate_ser_confirmada()
        Insere("AQUECIMENTO DIRETO", "60", Tarefa:="Adicionar sal")
        PUBLICA.CICLO_STATUS_LIGADO = True
        PUBLICA.Primeiro_Scan = True
        Try
            Intervencao.SIntervencao() : CICLO.SCiclo()
            Assert.True(PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA)
            Assert.True(Alarme(Alarme_Intervencao))

            PUBLICA.Intervencao = False ' BTN_Intervencao(1), "Confirma"
            Intervencao.SIntervencao() : CICLO.SCiclo()
            Assert.False(PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA)
        Finally
            ' A scan with the cycle off clears what both keep of this cycle.
            PUBLICA.CICLO_STATUS_LIGADO = False
            Intervencao.SIntervencao() : CICLO.SCiclo()
        End Try
    End Sub

    <Fact>
    Public Sub Paineis_aparecem_no_pedido_somem_no_fim_da_operacao_e_Avisos_os_tira_da_tela()
        ' Auxiliary tank: asked for on the scan, shown on the refresh.
        PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True
        Paineis_De_Avisos.SExibe_Painel_Tanque_Auxiliar()
        Assert.True(Paineis_De_Avisos.Pn_Tanque_Auxiliar_Visivel)
        Paineis_De_Avisos.SEsconde_Avisos()
        Assert.True(Tela.Pn_Tanque_Auxiliar.Visible)

        ' Go to step: shown while the step waits for the answer.
        PUBLICA.Passo_Atual = Passo + 1
        PUBLICA.OPERACAO_VAI_PARA_PASSO = True : PUBLICA.OPERACAO_VAI_PARA_PASSO_Passo = Passo
        VAI_PARA_PASSO_Carrega_Partida.SVAI_PARA_PASSO_Carrega_Partida() : VAI_PARA_PASSO_Carrega_Partida.SVAI_PARA_PASSO_IHM()
        Assert.True(Tela.Pn_VAI_PARA_PASSO_Carrega_Partida.Visible)

        ' Avisos takes both off the screen and leaves them waiting; a second press brings them back.
        Dim Area = Tela.ClientRectangle
        Tela.TOOL_AVISOS.PerformClick()
        Paineis_De_Avisos.SEsconde_Avisos()
        Assert.False(Area.IntersectsWith(Tela.Pn_Tanque_Auxiliar.Bounds) Or Area.IntersectsWith(Tela.Pn_VAI_PARA_PASSO_Carrega_Partida.Bounds))
        Assert.True(Paineis_De_Avisos.Pn_Tanque_Auxiliar_Visivel)
        VAI_PARA_PASSO_Carrega_Partida.SVAI_PARA_PASSO_IHM()
        Assert.True(IHM.Painel_Reproceso_Visivel)
        Tela.TOOL_AVISOS.PerformClick()
        Paineis_De_Avisos.SEsconde_Avisos()
        Assert.True(Area.Contains(Tela.Pn_Tanque_Auxiliar.Bounds) And Area.Contains(Tela.Pn_VAI_PARA_PASSO_Carrega_Partida.Bounds))

        ' Each goes when its operation is answered or over.
        VAI_PARA_PASSO_Carrega_Partida.Opcao = 1 ' Btn_VAI_PARA_PASSO_Confirma
        VAI_PARA_PASSO_Carrega_Partida.SVAI_PARA_PASSO_Carrega_Partida() : VAI_PARA_PASSO_Carrega_Partida.SVAI_PARA_PASSO_IHM()
        Assert.False(Tela.Pn_VAI_PARA_PASSO_Carrega_Partida.Visible)
        PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = False
        Paineis_De_Avisos.SEsconde_Avisos()
        Assert.False(Tela.Pn_Tanque_Auxiliar.Visible)
        Assert.False(Paineis_De_Avisos.Pn_Tanque_Auxiliar_Visivel)
    End Sub

    <Fact>
    Public Sub Confirmacao_da_cozinha_CDS_chega_ao_dosador_e_limpa_a_coluna()
        FExecuta(BD_Tint.oConn, "INSERT INTO supervisorio_textil_v32.tbcozinha (Int_0, Boole_1) VALUES (?, 1)", Passo)
        Config_Boole(32) = True
        PUBLICA.CICLO_STATUS_LIGADO = True
        Dim Laco As New Threading.Thread(AddressOf Cozinhas_CDS.SCozinhas_CDS) ' as FRM_Home's Load starts it with option 32
        Laco.Start()
        Try
            Assert.True(Espera(Function() Cozinhas_CDS.Confirma_Dosagem_CDS(1), 5000))
            Assert.False(Cozinhas_CDS.Confirma_Dosagem_CDS(2))
            Assert.Equal(0, CInt(FExecuta(BD_Tint.oConn, "SELECT Boole_1 FROM supervisorio_textil_v32.tbcozinha WHERE Int_0 = ?", Passo).Fields("Boole_1").Value))
        Finally
            PUBLICA.Sair = True
            Laco.Join()
            Cozinhas_CDS.Confirma_Dosagem_CDS(1) = False
        End Try
    End Sub

    <Fact>
    Public Sub Tampa_do_porta_amostra_aberta_fecha_a_descarga_da_amostra()
        Config_Boole(28) = True
        PUBLICA.Valvula_Respiro = True
        ED_PROJETO(66) = False ' lid sensor: open
        Porta_Amostra.Tira_Amostra = True
        Try
            Porta_Amostra.SPorta_Amostra()
            Assert.True(Alarme(85))
            Assert.False(Porta_Amostra.Valvula_Descarga)
            Assert.True(Porta_Amostra.Valvula_DF_FD)
        Finally
            Porta_Amostra.Tira_Amostra = False
        End Try
    End Sub

    <Fact>
    Public Sub Enchimento_sem_nivel_escolhido_vale_o_nivel_de_trabalho()
        Dim Nivel = Enche_Maquina.Nivel_Enche_Maquina_Passo
        Enche_Maquina.Nivel_Enche_Maquina_Passo = 9 ' no fill level selected
        ED_PROJETO(55) = False : PUBLICA.Liga_Descarga_Maquina = False
        PUBLICA.CICLO_STATUS_LIGADO = True
        Try
            Enche_Fio_SNA.SEF_SNA()
            Assert.True(PUBLICA.Maquina_Nivel_De_Trabalho)
        Finally
            ' A call with the cycle off clears the latch.
            PUBLICA.CICLO_STATUS_LIGADO = False
            Enche_Fio_SNA.SEF_SNA()
            Enche_Maquina.Nivel_Enche_Maquina_Passo = Nivel
        End Try
    End Sub

    <Fact>
    Public Sub Vai_para_passo_marca_feito_o_passo_da_instrucao()
        Insere("VAI_PARA_PASSO", "0")
        PUBLICA.OPERACAO_VAI_PARA_PASSO = True : PUBLICA.OPERACAO_VAI_PARA_PASSO_Passo = Passo + 2
        VAI_PARA_PASSO_Carrega_Partida.Opcao = 1 ' Btn_VAI_PARA_PASSO_Confirma
        VAI_PARA_PASSO_Carrega_Partida.SVAI_PARA_PASSO_Carrega_Partida()
        Assert.Equal(Passo + 2, PUBLICA.Passo_Atual)
        Assert.Equal(1, CInt(FExecuta(BD_Tint.oConn, "SELECT Boole_7 FROM tbplc_programa WHERE Int_4 = ?", Passo).Fields("Boole_7").Value))
    End Sub

    ' A row of the loaded program for the test step; a Tarefa makes it an intervention step.
    Private Sub Insere(Operacao As String, Graus As String, Optional Minutos As String = "0", Optional Tarefa As String = "")
        FExecuta(BD_Tint.oConn, "INSERT INTO tbplc_programa (Int_4, Varchar_17, Varchar_8, Varchar_9, Boole_1, Varchar_7) VALUES (?, ?, ?, ?, ?, ?)",
           Passo, Operacao, Graus, Minutos, If(Tarefa = "", 0, 1), Tarefa)
    End Sub
End Class

Imports System.Reflection

' The rules of the cycle classes written for issue 5, called as the scan (C_PLC_Virtual,
' C_Temperatura) and the screen refresh (C_IHM) call them. Each test works on step and machine 9501:
' its rows in tbplc_programa, tb_ciclo and tbcozinha are deleted afterwards, and Estado puts back
' PUBLICA, the screen flags, the configuration and the alarms.
Public Class CycleClassesTests
    Implements IDisposable

    Const Passo As Integer = 9501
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
        Bd("DELETE FROM tbplc_programa WHERE Int_4 = ?", Passo)
        Bd("DELETE FROM tb_ciclo WHERE Maquina = ?", Passo)
        Bd("DELETE FROM supervisorio_textil_v32.tbcozinha WHERE Int_0 = ?", Passo)
        Guardado.Restaura()
    End Sub

    <Fact>
    Public Sub Rampa_de_aquecimento_sobe_o_set_point_e_termina_no_alvo()
        Insere("GRAUS POR TEMPO AQUECE", "80", "10")
        Nome_das_Operacoes.SInicializa_Passos()
        PUBLICA.Maquina_Graus_Atual = 20 : PUBLICA.Maquina_Graus_Atual_Sem_Media_Controle = 20
        Dim Rampa As New C_Graus_Por_Tempo_Aquece

        ' 60 degrees in 10 minutes at one move every 3 s: 0.3 a move, and no second move at once.
        Rampa.SGraus_Por_Tempo_Aquece()
        Rampa.SGraus_Por_Tempo_Aquece()
        Assert.Equal(20.3, PUBLICA.Operacao_Graus_Por_Tempo_Aquece_SP, 6)
        Assert.True(PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece)

        PUBLICA.Maquina_Graus_Atual = 78
        Rampa.SGraus_Por_Tempo_Aquece()
        Assert.False(PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece)
        Assert.Equal(80.0, PUBLICA.Maquina_Graus_Set_Point)
        Assert.True(Feito())
        Rampa.SGraus_Por_Tempo_Aquece() ' the next scan stops its timers
    End Sub

    <Fact>
    Public Sub Aquecimento_direto_termina_quando_a_temperatura_chega_ao_alvo()
        Insere("AQUECIMENTO DIRETO", "60")
        Nome_das_Operacoes.SInicializa_Passos()
        Dim Aquece As New C_Aquece_Direto

        PUBLICA.Maquina_Graus_Atual = 40
        Aquece.SAquece_Direto()
        Assert.True(PUBLICA.OPERACAO_Aquecer)

        PUBLICA.Maquina_Graus_Atual = 58.5
        Aquece.SAquece_Direto()
        Assert.False(PUBLICA.OPERACAO_Aquecer)
        Assert.Equal(60.0, PUBLICA.Maquina_Graus_Set_Point)
        Assert.True(Feito())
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
    Public Sub Paineis_aparecem_no_pedido_e_somem_no_fim_da_operacao()
        Using Tela As New Tela_Principal
            ' Auxiliary tank: asked for on the scan, shown on the refresh, gone with the transfer.
            PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True
            Paineis_De_Avisos.SExibe_Painel_Tanque_Auxiliar()
            Assert.True(Paineis_De_Avisos.Pn_Tanque_Auxiliar_Visivel)
            Paineis_De_Avisos.SEsconde_Avisos()
            Assert.True(Tela.F.Pn_Tanque_Auxiliar.Visible)
            PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = False
            Paineis_De_Avisos.SEsconde_Avisos()
            Assert.False(Tela.F.Pn_Tanque_Auxiliar.Visible)
            Assert.False(Paineis_De_Avisos.Pn_Tanque_Auxiliar_Visivel)

            ' Go to step: shown while the step waits for the answer, gone once it is answered.
            Dim Vai As New C_VAI_PARA_PASSO_Carrega_Partida
            PUBLICA.Passo_Atual = Passo + 1
            PUBLICA.OPERACAO_VAI_PARA_PASSO = True : PUBLICA.OPERACAO_VAI_PARA_PASSO_Passo = Passo
            Vai.SVAI_PARA_PASSO_Carrega_Partida() : Vai.SVAI_PARA_PASSO_IHM()
            Assert.True(Tela.F.Pn_VAI_PARA_PASSO_Carrega_Partida.Visible)
            Vai.Opcao = 1 ' Btn_VAI_PARA_PASSO_Confirma
            Vai.SVAI_PARA_PASSO_Carrega_Partida() : Vai.SVAI_PARA_PASSO_IHM()
            Assert.False(Tela.F.Pn_VAI_PARA_PASSO_Carrega_Partida.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Inicio_e_fim_da_partida_vao_para_tb_ciclo_com_a_opcao_44()
        Dim Status As New C_Status_Ciclo With {.Partida = "T5", .Escreve_Ciclo_Inicio = True}
        PUBLICA.CICLO_STATUS_LIGADO = True
        Status.SRegistra_Ciclo()
        Assert.True(Bd("SELECT ID FROM tb_ciclo WHERE Maquina = ?", Passo).EOF)

        Config_Boole(44) = True
        Status.Escreve_Ciclo_Inicio = True ' as FRM_PARTIDA asks on the start
        Status.SRegistra_Ciclo()
        Dim Rs = Bd("SELECT Partida, Inicio, Fim FROM tb_ciclo WHERE Maquina = ?", Passo)
        Assert.Equal("T5", Rs.Fields("Partida").Value)
        Assert.IsType(Of Date)(Rs.Fields("Inicio").Value)
        Assert.True(IsDBNull(Rs.Fields("Fim").Value))

        PUBLICA.CICLO_STATUS_LIGADO = False
        Status.SRegistra_Ciclo()
        Assert.IsType(Of Date)(Bd("SELECT Fim FROM tb_ciclo WHERE Maquina = ?", Passo).Fields("Fim").Value)
        Assert.Equal(1, Bd("SELECT ID FROM tb_ciclo WHERE Maquina = ?", Passo).RecordCount)
    End Sub

    <Fact>
    Public Sub Confirmacao_da_cozinha_CDS_chega_ao_dosador_e_limpa_a_coluna()
        Bd("INSERT INTO supervisorio_textil_v32.tbcozinha (Int_0, Boole_1) VALUES (?, 1)", Passo)
        Config_Boole(32) = True
        PUBLICA.CICLO_STATUS_LIGADO = True
        Dim CDS As New C_Cozinhas_CDS
        Dim Laco As New Threading.Thread(AddressOf CDS.SCozinhas_CDS) ' FRM_Home's Thread_CDS
        Laco.Start()
        Dim Limite = Now.AddSeconds(5)
        Do Until CDS.Confirma_Dosagem_CDS(1) OrElse Now > Limite
            Threading.Thread.Sleep(50)
        Loop
        PUBLICA.Sair = True
        Laco.Join()

        Assert.True(CDS.Confirma_Dosagem_CDS(1))
        Assert.False(CDS.Confirma_Dosagem_CDS(2))
        Assert.Equal(0, CInt(Bd("SELECT Boole_1 FROM supervisorio_textil_v32.tbcozinha WHERE Int_0 = ?", Passo).Fields("Boole_1").Value))
    End Sub

    ' A row of the loaded program for the test step; a Tarefa makes it an intervention step.
    Private Sub Insere(Operacao As String, Graus As String, Optional Minutos As String = "0", Optional Tarefa As String = "")
        Bd("INSERT INTO tbplc_programa (Int_4, Varchar_17, Varchar_8, Varchar_9, Boole_1, Varchar_7) VALUES (?, ?, ?, ?, ?, ?)",
           Passo, Operacao, Graus, Minutos, If(Tarefa = "", 0, 1), Tarefa)
    End Sub

    ' The step's row is marked done.
    Private Function Feito() As Boolean
        Return CInt(Bd("SELECT Boole_7 FROM tbplc_programa WHERE Int_4 = ?", Passo).Fields("Boole_7").Value) = 1
    End Function

    Private Function Bd(Texto As String, ParamArray Valores() As Object) As ADODB.Recordset
        Dim Cmd As New ADODB.Command With {.ActiveConnection = BD_Tint.oConn, .CommandText = Texto}
        For Each Valor In Valores
            Cmd.Parameters.Append(Cmd.CreateParameter(Value:=Valor))
        Next
        Return Cmd.Execute()
    End Function

    ' Keeps the public fields of PUBLICA, IHM, the panels and the intervention, the configuration
    ' and the alarms; Restaura puts them back (arrays in place, so every holder sees them).
    Private Class Estado
        Private ReadOnly Campos As New List(Of Tuple(Of Object, FieldInfo, Object))
        Private ReadOnly Vetores As New List(Of Tuple(Of Array, Array))

        Sub New()
            For Each O In New Object() {PUBLICA, IHM, Paineis_De_Avisos, Intervencao}
                For Each C In O.GetType().GetFields(BindingFlags.Public Or BindingFlags.Instance)
                    Campos.Add(Tuple.Create(O, C, C.GetValue(O)))
                    If TypeOf C.GetValue(O) Is Array Then Guarda(C.GetValue(O))
                Next
            Next
            For Each V In New Array() {Config_Boole, Config_Int, Config_Varchar, Alarme, Alarme_Selo}
                Guarda(V)
            Next
        End Sub

        Private Sub Guarda(V As Array)
            Vetores.Add(Tuple.Create(V, CType(V.Clone(), Array)))
        End Sub

        Sub Restaura()
            For Each C In Campos
                C.Item2.SetValue(C.Item1, C.Item3)
            Next
            For Each V In Vetores
                Array.Copy(V.Item2, V.Item1, V.Item1.Length)
            Next
        End Sub
    End Class

    ' FRM_Home on screen as this thread's default instance (what FRM_Home.X in the classes reaches),
    ' without its start-up: its Load opens the databases, builds the run-time buttons and starts the
    ' scan timers, which these rules don't need.
    Private Class Tela_Principal
        Implements IDisposable
        Public ReadOnly F As New Tingimento_Textil.FRM_Home
        Private ReadOnly Anterior As Tingimento_Textil.FRM_Home = Global.Tingimento_Textil.My.MyProject.Forms.m_FRM_Home

        Sub New()
            Dim Carga = GetType(Tingimento_Textil.FRM_Home).GetMethod("FRM_Home_Load", BindingFlags.NonPublic Or BindingFlags.Instance)
            GetType(Form).GetEvent("Load").RemoveEventHandler(F, [Delegate].CreateDelegate(GetType(EventHandler), F, Carga))
            Global.Tingimento_Textil.My.MyProject.Forms.m_FRM_Home = F
            F.Show()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            PUBLICA.Sair = True ' the form refuses to close otherwise; Estado puts it back
            F.Close()
            F.Dispose()
            Global.Tingimento_Textil.My.MyProject.Forms.m_FRM_Home = Anterior
        End Sub
    End Class
End Class

Imports System.Reflection

' Tingimento Textil's start as the program runs it: a new FRM_Home as the program's form, shown, so
' its Load runs (databases, tb_config, run-time buttons, retentives, trial check, timers); then the
' timers are stopped and each test scans (PLC_Virtual.SPLC_Virtual, the M241 driver on the PLC
' stand-in at 127.0.0.1:502) and refreshes (IHM.SIHM) by itself. Estado puts back what they change.
Public Class StartTests
    Implements IDisposable

    Private ReadOnly Guardado As New Estado
    Private ReadOnly Anterior As Tingimento_Textil.FRM_Home = Global.Tingimento_Textil.My.MyProject.Forms.m_FRM_Home
    Private ReadOnly H As New Tingimento_Textil.FRM_Home
    Private ReadOnly PLC As New WSMBT.WSMBTControl
    Private ReadOnly Saidas(49) As Short

    Sub New()
        ' Nothing left from an earlier start: the Load has to load and build it all again.
        For Each V In New Array() {Config_Boole, Config_Int, Config_Varchar, BTN_Fixo_Home, BTN_Dosa1, BTN_Dosa2, BTN_Tq_Aux, BTN_Geral, GRBOX_Bomba, GRBOX_Molinelo}
            Array.Clear(V, 0, V.Length)
        Next
        PUBLICA.Sair = False
        Global.Tingimento_Textil.My.MyProject.Forms.m_FRM_Home = H
        H.Show()
        H.Timer_PLC.Enabled = False
        H.Timer_Gerenciador.Enabled = False
        Do While PLC_Virtual.Executando : Threading.Thread.Sleep(50) : Loop
        PUBLICA.CICLO_STATUS_LIGADO = False
        PLC.Connect("127.0.0.1", 502)
        PLC.ReadHoldingRegisters(1, 500, 50, Saidas)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Application.OpenForms("Frm_Inicio_Banco")?.Close() ' SIHM closes it on the program's first refresh
        PUBLICA.Sair = True ' the form refuses to close otherwise
        H.Close()
        H.Dispose()
        Global.Tingimento_Textil.My.MyProject.Forms.m_FRM_Home = Anterior
        Guardado.Dispose()
        PLC.WriteMultipleRegisters(1, 500, 50, Saidas) ' the outputs the scans wrote
    End Sub

    <Fact>
    Public Sub Partida_traz_a_configuracao_e_cria_os_botoes_da_tela()
        Assert.Equal("127.0.0.1", Config_Varchar(1))
        Assert.Equal("M241", Config_Varchar(2))
        Assert.True(Config_Boole(50))
        For Each B In {BTN_Fixo_Home, BTN_Dosa1, BTN_Dosa2, BTN_Tq_Aux, BTN_Geral}
            Assert.All(B.Skip(1), Sub(x) Assert.Same(H, x.Parent))
        Next
        Assert.Equal("Iniciar Ciclo", BTN_Fixo_Home(1).Text)
        Assert.Same(H, GRBOX_Bomba(2).Parent)
    End Sub

    <Fact>
    Public Sub Uma_varredura_le_as_entradas_e_escreve_as_saidas()
        Dim Registro = Le(312)
        Try
            Escreve(312, 12345)
            Varredura()
            Assert.Equal(12345, Tingimento_Textil.Modulo_ES.EA_PLC(0))
            Assert.Equal(12345, Tingimento_Textil.Modulo_ES.EA_PROJETO(0))

            ' The lighting output (SD_PROJETO 56) is bit 8 of the fourth output word, register 503.
            PUBLICA.Saida_Iluminacao = True
            Varredura()
            Assert.Equal(256, Le(503) And 256)
            PUBLICA.Saida_Iluminacao = False
            Varredura()
            Assert.Equal(0, Le(503) And 256)
        Finally
            Escreve(312, Registro)
        End Try
    End Sub

    <Fact>
    Public Sub Depois_da_partida_o_programa_corre_em_modo_de_teste_e_a_atualizacao_conta_o_tempo()
        ' The processor serial can't be read here, so the trial check keeps trial mode on.
        Assert.True(RETENTIVOS.Versao_Tryal)
        Assert.True(RETENTIVOS.Horas_Tryal < 100) ' 100 hours ends the program
        Dim Contador = CType(GetType(C_IHM).GetField("lcont_Versao_Tryal", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(IHM), FB_Contador)
        Dim Antes = Contador.Segundos
        IHM.SIHM()
        Assert.True(Espera(Function() Contador.Segundos > Antes))
    End Sub

    ' One scan, as Timer_PLC starts it; with the PLC link off it would stop on its question.
    Private Sub Varredura()
        Assert.True(Config_Boole(50))
        PLC_Virtual.SPLC_Virtual()
    End Sub

    Private Function Le(Registro As Integer) As Short
        Dim V(0) As Short
        Assert.Equal(WSMBT.Result.SUCCESS, PLC.ReadHoldingRegisters(1, Registro, 1, V))
        Return V(0)
    End Function

    Private Sub Escreve(Registro As Integer, Valor As Short)
        Assert.Equal(WSMBT.Result.SUCCESS, PLC.WriteMultipleRegisters(1, Registro, 1, {Valor}))
    End Sub
End Class

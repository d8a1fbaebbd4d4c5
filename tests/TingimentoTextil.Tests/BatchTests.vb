''' <summary>
''' Batches run by the scan as Timer_PLC.Tick runs it (SPLC_Virtual, then SIHM) against MariaDB and
''' the PLC stand-in; the inputs go into its registers over Modbus, as the sensors would set them
''' (300 litres, 302 and 304 digital inputs, 312 the PT100, raw 4000..20000 = 0..150 °C). Each test
''' loads its own program into tbplc_programa and starts it from FRM_PARTIDA; the table, the
''' registers, the batch's history rows and (through Estado) the state the scan leaves are put back.
''' </summary>
Public Class BatchTests
    Implements IDisposable

    Private Const Lote As String = "TESTE-LOTE-10"
    Private ReadOnly Home As Tingimento_Textil.FRM_Home = Tela_Principal()
    Private ReadOnly Plc As New WSMBT.WSMBTControl
    Private ReadOnly Registros(20) As Short, Saidas(49) As Short
    Private ReadOnly Bd As New Padrao.C_MySql
    Private ReadOnly Publica_Antes As C_Variaveis_Publicas = PUBLICA
    Private ReadOnly Guardado As New Estado
    Private ReadOnly Usuario As String = C_Log.Usuario_Logado

    Public Sub New()
        SConexao_BD_Tint_Abre() : SBD_Hist_Abre() : SBD_Config_Abre() : SManut_BD_Abre()
        SPrepara_Configuracoes()
        SPrepara_ES()
        Config_Int(146) = 1 ' seconds a finished temperature step holds before it ends
        Assert.True(C_Log.FLogIn("MASTER", "1234")) ' the operator who starts the batches
        Bd.SConectar(IP_BANCO, Nome_BD_Tint, False)
        Bd.oConn.Execute("CREATE TEMPORARY TABLE copia_plc SELECT * FROM tbplc_programa")
        Plc.Connect("127.0.0.1", 502)
        Plc.ReadHoldingRegisters(1, 300, 21, Registros)
        Plc.ReadHoldingRegisters(1, 500, 50, Saidas)
        Reg(300, 0) : Reg(302, 4087) : Reg(303, 0) : Reg(304, 1280) : Reg(312, Cru(25))
        Tick(3)
        ' The temperature is an average of the last scans: an earlier run's reading must be out of it.
        Assert.True(Ate(Function() Math.Abs(PUBLICA.Maquina_Graus_Atual - 25) < 0.5, 10))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        PUBLICA = Publica_Antes
        IHM.Exibe_Frm_Fim_Ciclo = True : Tick(1) ' the end of cycle turns everything off
        IHM.Exibe_Frm_Fim_Ciclo = False : Tick(1)
        Plc.WriteMultipleRegisters(1, 300, 21, Registros)
        Plc.WriteMultipleRegisters(1, 500, 50, Saidas) ' the outputs the scans wrote
        Bd.oConn.Execute("DELETE FROM tbplc_programa")
        Bd.oConn.Execute("INSERT INTO tbplc_programa SELECT * FROM copia_plc")
        FExecuta(Bd.oConn, "DELETE FROM tint_hist.tbhistorico WHERE Varchar_3 = ?", Lote)
        Home.SPreenche_Trvw_Prog_Carregado()
        Bd.SFechar()
        Guardado.Dispose()
        If Usuario = "" Then C_Log.SLogOut() : C_Log.Fecha_Form_LogOut = False
    End Sub

    Private Sub Reg(Registro As Integer, Valor As Integer)
        Plc.WriteMultipleRegisters(1, CUShort(Registro), 1, {CShort(Valor)})
    End Sub

    Private Shared Function Cru(Graus As Integer) As Integer
        Return 4000 + Graus * 16000 \ 150
    End Function

    ''' <summary>One Timer_PLC tick: the scan, the screen refresh, 100 ms.</summary>
    Private Sub Tick(Vezes As Integer)
        For i = 1 To Vezes
            PLC_Virtual.SPLC_Virtual()
            IHM.SIHM()
            Threading.Thread.Sleep(100)
        Next
    End Sub

    Private Function Ate(Condicao As Func(Of Boolean), Segundos As Integer) As Boolean
        For i = 1 To Segundos * 10
            If Condicao() Then Return True
            Tick(1)
        Next
        Return Condicao()
    End Function

    ''' <summary>Loads a program as the editor's load does: one row per step, "step|operation|field 8|field 9|field 10".</summary>
    Private Sub Carrega(ParamArray Passos() As String)
        Bd.oConn.Execute("DELETE FROM tbplc_programa")
        For Each Passo In Passos
            Dim C = Passo.Split("|"c)
            FExecuta(Bd.oConn, "INSERT INTO tbplc_programa (Int_3, Int_4, Int_5, Varchar_1, Varchar_6, Varchar_8, Varchar_9, Varchar_10, Varchar_13, Varchar_17, Varchar_23, Boole_5, Boole_7)" &
                    " VALUES (99, ?, 1, 'P', ?, ?, ?, ?, 'TESTE', ?, 'Malha', 1, 0)", C(0), C(1), C(2), C(3), C(4), C(1))
        Next
        Home.SPreenche_Trvw_Prog_Carregado()
    End Sub

    ''' <summary>Starts the batch from FRM_PARTIDA, then takes it out of the pause it starts in ("Ciclo Pausado").</summary>
    Private Sub Inicia()
        Partida(Lote).BTN_Partida_Confirma.PerformClick()
        Assert.True(PUBLICA.CICLO_STATUS_LIGADO)
        PUBLICA.Frm_Botao_Ciclo_Pausa = False
    End Sub

    Private Function Linhas_Historico(Condicao As String) As Integer
        Return CInt(FExecuta(Bd.oConn, "SELECT COUNT(*) AS N FROM tint_hist.tbhistorico WHERE Varchar_3 = ? AND " & Condicao, Lote).Fields("N").Value)
    End Function

    <Fact>
    Public Sub Lote_de_dois_passos_corre_do_inicio_ao_fim()
        Carrega("1|ENCHE MAQUINA|100|0|Volume", "2|AQUECIMENTO DIRETO|40|0|")
        Assert.Equal(2, PUBLICA.Total_De_Passos)
        Inicia()
        Assert.True(Ate(Function() PUBLICA.OPERACAO_Enche_Maquina And PUBLICA.Maquina_Graus_Atual >= 24, 8))
        For i = 1 To 2 ' the alarm button twice: silence, then clear the start-up alarms
            PUBLICA.Frm_Botao_Alarme = True : Tick(1)
        Next
        ' The fill opens water inlet 1 (output 5: bit 5 of register 500) and waits for its litres.
        Assert.True(Ate(Function() (Tingimento_Textil.Modulo_ES.SD_PLC_MW(0) And 32) <> 0, 3))
        Reg(300, 60) : Tick(10)
        Assert.Equal(1, PUBLICA.Passo_Atual)
        Reg(300, 100)
        Assert.True(Ate(Function() PUBLICA.Passo_Atual = 2 And PUBLICA.OPERACAO_Aquecer, 3))
        Assert.Equal(0, Tingimento_Textil.Modulo_ES.SD_PLC_MW(0) And 32)
        ' The heating waits for its temperature.
        Tick(15)
        Assert.Equal(2, PUBLICA.Passo_Atual)
        Reg(312, Cru(40))
        Assert.True(Ate(Function() Not PUBLICA.CICLO_STATUS_LIGADO, 10))
        Assert.True(IHM.Exibe_Frm_Fim_Ciclo)
        Assert.True(PUBLICA.Saida_Buzina)
        Assert.Equal(1, Linhas_Historico("INICIO <> '2020-01-01 01:01:01'"))
        Assert.Equal(1, Linhas_Historico("FIM <> '2020-01-01 01:01:03'"))
    End Sub

    <Fact>
    Public Sub Pausa_segura_o_tempo_do_patamar()
        Carrega("1|PATAMAR|25|1|")
        Inicia()
        Assert.True(Ate(Function() PUBLICA.OPERACAO_Patamar And Patamar.PT_Decorrido_Segundos >= 1, 5))
        PUBLICA.Frm_Botao_Ciclo_Pausa = True ' BTN_Fixo_Home(4)
        Tick(2)
        Dim Parado = Patamar.PT_Decorrido_Segundos
        Tick(20)
        Assert.True(PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA)
        Assert.Equal(Parado, Patamar.PT_Decorrido_Segundos)
        ' The hold's minute put past by ARP does not end the step while paused.
        ARP.V_Avanco = 1 : ARP.Passo_ARP_Confirma = True
        Tick(5)
        Assert.True(PUBLICA.OPERACAO_Patamar)
        PUBLICA.Frm_Botao_Ciclo_Pausa = False
        Assert.True(Ate(Function() IHM.Exibe_Frm_Fim_Ciclo, 3))
        Assert.Equal(1, Linhas_Historico("Varchar_6 <> '2020-01-01 01:01:01'"))
        Assert.Equal(1, Linhas_Historico("Varchar_7 <> '2020-01-01 01:01:03'"))
    End Sub

    <Fact>
    Public Sub Rampa_de_aquecimento_chega_ao_set_point()
        Carrega("1|GRAUS POR TEMPO AQUECE|60|10|")
        Inicia()
        Assert.True(Ate(Function() PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece, 3))
        Dim Inicio = PUBLICA.Operacao_Graus_Por_Tempo_Aquece_SP
        Assert.True(Ate(Function() PUBLICA.Maquina_Graus_Set_Point > Inicio, 8))
        Assert.True(PUBLICA.Maquina_Graus_Set_Point < 60)
        ' ARP moves the ramp's minutes to its end: the set point is the target, then the step ends.
        ARP.V_Avanco = 10 : ARP.Passo_ARP_Confirma = True
        Assert.True(Ate(Function() PUBLICA.Maquina_Graus_Set_Point = 60, 3))
        Assert.True(Ate(Function() IHM.Exibe_Frm_Fim_Ciclo, 3))
    End Sub

    <Fact>
    Public Sub Reinicio_restaura_o_ciclo_pausado()
        Carrega("1|PATAMAR|25|5|", "2|PATAMAR|25|5|")
        Inicia()
        Assert.True(Ate(Function() PUBLICA.OPERACAO_Patamar, 3))
        Tick(2)
        ' A new start: the state a new process has, then the start-up restore of FRM_Home's Load.
        PUBLICA = New C_Variaveis_Publicas
        RETENTIVOS.SResgata_Retentivos()
        Assert.True(PUBLICA.CICLO_STATUS_LIGADO)
        Assert.Equal(Lote, PUBLICA.Partida)
        Tick(3)
        Assert.True(PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA)
        Assert.Equal(1, PUBLICA.Passo_Atual)
        Assert.True(PUBLICA.OPERACAO_Patamar)
    End Sub
    <Fact>
    Public Sub Com_dois_dosadores_o_recirculo_do_dosador_1_mostra_o_painel_e_a_confirmacao_termina_o_passo()
        Config_Int(335) = 1 ' a second doser, whose scan runs after the first one's
        Carrega("1|RECIRCULO DOSADOR 1|100|200|")
        Inicia()
        Assert.True(Ate(Function() Home.Pn_Recirculo.Visible, 3))
        Config_Int(51) = 1 : Config_Int(52) = 0 : Config_Int(55) = 1 : Config_Int(56) = 1 : Config_Int(58) = 1 ' the rinse after the confirm, in seconds
        Home.Btn_Confirma_Recirculo.PerformClick()
        Assert.True(Ate(Function() IHM.Exibe_Frm_Fim_Ciclo, 20))
    End Sub

    <Fact>
    Public Sub Transferencia_do_tanque_auxiliar_espera_a_confirmacao_do_painel()
        ' An auxiliary tank with an analog level (raw 0..1000 = 0..100 cm on analog input 8, register 320), full at 50 cm.
        Config_Int(370) = 1000 : Config_Int(372) = 0 : Config_Int(373) = 100 : Config_Int(374) = 0 : Config_Int(111) = 50
        Reg(320, 800)
        Config_Int(355) = 1 : Enche_Maquina.Nivel_Enche_Maquina_Passo = 2 ' field 10 holds the type; the fill's level stays
        Carrega("1|TANQUE AUXILIAR PARA A MAQUINA|0|0|Normal")
        Inicia()
        PUBLICA.OPERA_Tem_Tq_Auxiliar = True
        PUBLICA.Partida_Nivel_Enchimento = 4
        Assert.True(Ate(Function() Home.Pn_Tanque_Auxiliar.Visible, 5))
        Assert.Equal(2, Enche_Maquina.Nivel_Enche_Maquina_Passo)
        Tick(5)
        Assert.False(PUBLICA.Tq_Auxiliar_Valvula_Transf_Maquina)
        Home.Btn_Confirma_Tanque_Auxiliar.PerformClick()
        Assert.True(Ate(Function() PUBLICA.Tq_Auxiliar_Valvula_Transf_Maquina, 3))
    End Sub

    <Fact>
    Public Sub Espera_pela_temperatura_vai_ao_historico_com_cada_valor_sob_a_sua_coluna()
        Config_Int(89) = 1 ' seconds the temperature may lag before the alarm
        Carrega("1|PATAMAR|40|1|")
        Inicia()
        Assert.True(Ate(Function() PUBLICA.Alarme_Temperatura, 5))
        Reg(312, Cru(40))
        Assert.True(Ate(Function() Not PUBLICA.Alarme_Temperatura, 20))
        Tick(1)
        Dim Historico = Historico_Da_Partida(Home, Lote)
        Historico.TOOL_Aguarda_Graus.PerformClick()
        Dim Lista = Global.Tingimento_Textil.My.MyProject.Forms.FRM_Aguarda_Graus.LTV_Aguarda_Graus
        Dim Valores = Lista.Items.Cast(Of ListViewItem).Single().SubItems
        Assert.Equal(Lista.Columns.Count, Valores.Count)
        Assert.Equal("MASTER", Valores(Lista.Columns.Cast(Of ColumnHeader).Single(Function(c) c.Text = "USUÁRIO LOGADO").Index).Text)
        For Each F In {"FRM_Aguarda_Graus", "FRM_Historico"}
            Application.OpenForms(F)?.Close()
        Next
    End Sub
End Class

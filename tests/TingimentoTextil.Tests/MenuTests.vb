Imports System.Reflection

' The main screen's menu as the operator uses it, on the form the program starts (its default
' instance, Load included) with the scan timers stopped. The batches TESTE_MENU_* and the tb_manut
' rows a test writes are deleted afterwards; settings, login, the cycle flag and Sair are put back.
Public Class MenuTests
    Implements IDisposable

    ''' <summary>
    ''' Typed reference to the main form whose menu items the tests click.
    ''' </summary>
    Private ReadOnly H As Tingimento_Textil.FRM_Home
    ''' <summary>
    ''' Read before New logs in as MASTER. Dispose logs out only if nobody was logged in then.
    ''' </summary>
    Private ReadOnly Usuario As String = C_Log.Usuario_Logado
    ''' <summary>
    ''' A second connection, to the tint_hist database. It is used for the history rows the tests
    ''' insert, count and delete, and for the tb_manut rows. New opens it and Dispose closes it.
    ''' </summary>
    Private ReadOnly Bd As New C_MySql

    Sub New()
        H = Tela_Principal()
        Bd.SConectar("127.0.0.1", "tint_hist")
        ' The login is asserted because, as the last test shows, the menu items open nothing
        ' without access.
        Assert.True(C_Log.FLogIn("MASTER", "1234"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes every form except the main one. ToList takes a copy first, because closing a form
        ' removes it from OpenForms, which would break a loop over the live collection. DoEvents
        ' lets the closes finish.
        For Each F In Application.OpenForms.Cast(Of Form).Where(Function(x) x IsNot H).ToList()
            F.Close()
        Next
        Application.DoEvents()
        ' Varchar_3 holds the batch name (see Historico), so only the TESTE_MENU_ rows are
        ' removed.
        Bd.oConn.Execute("DELETE FROM tbhistorico WHERE Varchar_3 LIKE 'TESTE_MENU_%'")
        Bd.SFechar()
        PUBLICA.Sair = False
        If Usuario = "" Then C_Log.SLogOut() : C_Log.Fecha_Form_LogOut = False
    End Sub

    ''' <summary>
    ''' The program's My.Forms default instances, so a form the menu opened can be reached through
    ''' its typed fields, for example Telas.FRM_Pausas.LTV_Pausas. Reading one creates it if none
    ''' exists.
    ''' </summary>
    Private Shared ReadOnly Property Telas As Tingimento_Textil.My.MyProject.MyForms
        Get
            Return Global.Tingimento_Textil.My.MyProject.Forms
        End Get
    End Property

    Private Shared Function Tela(Nome As String) As Form
        ' DoEvents runs first, so forms opened or closed by queued messages are counted. The
        ' result is Nothing when no open form has that Name.
        Application.DoEvents()
        Return Application.OpenForms(Nome)
    End Function

    Private Shared Sub Clica(Item As ToolStripItem)
        ' DoEvents after the click lets the screen a menu item opens finish loading before the
        ' test looks for it.
        Item.PerformClick()
        Application.DoEvents()
    End Sub

    ' A menu item of a Padrao screen, whose fields this assembly can't see.
    Private Shared Function Item(F As Form, Nome As String) As ToolStripItem
        ' Searches every ToolStrip placed directly on the form; Find with True also searches the
        ' drop-down items. First throws if no item has that name.
        Return F.Controls.OfType(Of ToolStrip).SelectMany(Function(t) t.Items.Find(Nome, True)).First()
    End Function

    ' A history row of a batch at today's time hh:mm (tint_hist keeps two days), with the
    ' "not set" markers C_Historico writes, a pause start/end and a step entered by hand.
    Private Sub Historico(Partida As String, Hora As String, Optional Pausa_Inicio As Boolean = False, Optional Pausa_Fim As Boolean = False, Optional Pulou As Boolean = False, Optional Fim As Boolean = False)
        ' For example, Hora "09:01" gives today's date followed by "09:01:00 AM", the same text
        ' the history screens are expected to show.
        Dim Data = Now.ToString("yyyy-MM-dd ") & Hora & ":00 AM"
        ' Parameters in order: DATA and Varchar_2 take the time, Varchar_3 the batch, Varchar_6
        ' and Varchar_7 the pause start and end, Varchar_19 the end, and Boole_13 the hand-entered
        ' step. Operator MASTER, duration 00H:01M:00S and 3 in Int_21 are fixed, and they reappear
        ' in the skipped-step list.
        FExecuta(Bd.oConn,
            "INSERT INTO tbhistorico (DATA, Varchar_2, Varchar_3, Varchar_6, Varchar_7, Varchar_4, Varchar_5, Varchar_8, Varchar_9, Varchar_10, Varchar_11, Varchar_18, Varchar_19, Varchar_14, Varchar_17, Int_21, Boole_13) VALUES (?, ?, ?, ?, ?, '2020-01-01 01:01:01', '2020-01-01 01:01:03', '2020-01-01 01:01:01', '2020-01-01 01:01:03', '2020-01-01 01:01:01', '2020-01-01 01:01:03', '2020-01-01 01:01:01', ?, 'MASTER', '00H:01M:00S', 3, ?)",
            Data, Data, Partida, If(Pausa_Inicio, Data, "2020-01-01 01:01:01"), If(Pausa_Fim, Data, "2020-01-01 01:01:03"), If(Fim, Data, "2020-01-01 01:01:03"), If(Pulou, "1", "0"))
    End Sub

    Private Function Linhas(Partida As String) As Integer
        ' Number of history rows of one batch, used to check what a delete removed.
        Return CInt(FExecuta(Bd.oConn, "SELECT COUNT(*) FROM tbhistorico WHERE Varchar_3 = ?", Partida).Fields(0).Value)
    End Function

    <Fact>
    Public Sub Login_e_logout_pelo_menu_mudam_o_titulo_e_fecham_ajustes_e_manutencao()
        ' The login screen only has to open; FLogIn stands in for its Entrar. SLog refreshes the
        ' title, which must then name MASTER and the logout time.
        C_Log.SLogOut()
        Clica(H.TOOL_LogIn)
        Assert.NotNull(Tela("FRM_Log_LogIn"))
        Assert.True(C_Log.FLogIn("MASTER", "1234"))   ' its Entrar
        SLog()
        Assert.StartsWith("HOME - TingimentoTextil - Padrão 11 - Usuario MASTER - LogOut em ", H.Text)

        ' Settings and maintenance are opened while logged in. After the menu logout, none of the
        ' listed screens may stay open and the title must say that nobody is logged in.
        Clica(H.TOOL_AJUSTES)
        Clica(H.TOOL_Manutencao)
        Clica(H.TOOL_LogOut)
        SLog()
        Assert.Equal("HOME - TingimentoTextil - Padrão 11 - Nenhum Usuário Logado", H.Text)
        For Each Nome In {"FRM_Config", "FRM_E_Digitais", "FRM_E_Analogicas", "FRM_S_Digitais", "FRM_S_Analogicas", "FRM_Corretiva"}
            Assert.Null(Tela(Nome))
        Next
    End Sub

    <Fact>
    Public Sub LogOut_automatico_no_fim_da_contagem_fecha_a_manutencao()
        Clica(H.TOOL_Manutencao)
        Assert.NotNull(Tela("FRM_Corretiva"))
        ' The private static logout counter is read by reflection. Setting its seconds far past
        ' any wait lets the next SLog run the automatic logout at once.
        Dim Contador = CType(GetType(C_Log).GetField("lcont_LogOut", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), FB_Contador)
        Contador.Segundos = 100000   ' MASTER's minutes are not waited for
        SLog()
        Assert.Equal("", C_Log.Usuario_Logado)
        Assert.EndsWith("Nenhum Usuário Logado", H.Text)
        Assert.Null(Tela("FRM_Corretiva"))
    End Sub

    <Fact>
    Public Sub Ajuste_salvo_chega_ao_programa_e_a_tela_e_as_telas_de_ES_mostram_o_scan()
        Clica(H.TOOL_AJUSTES)
        Dim Config = Tela("FRM_Config")
        Dim Antes = Config_Int(125)   ' fan: its group shows on the main screen when > 0
        ' Novo flips the value across zero, so 3 becomes 0 and 0 becomes 1. The fan group's
        ' visibility therefore changes whichever way it started.
        Dim Novo = If(Antes > 0, 0, 1)
        Try
            ' The value goes through the settings screen's text box, its Salva item and then the
            ' screen refresh, the same path an operator takes. Finally puts the old value back the
            ' same way, and the old value is checked after.
            C_Configura.Array_Int_TXT_Config(125).Text = CStr(Novo)
            Clica(Item(Config, "TOOL_Salva"))
            IHM.SIHM()
            Assert.Equal(Novo, Config_Int(125))
            Assert.Equal(Novo > 0, H.GrBox_Ventilador.Visible)
        Finally
            C_Configura.Array_Int_TXT_Config(125).Text = CStr(Antes)
            Clica(Item(Config, "TOOL_Salva"))
            IHM.SIHM()
        End Try
        Assert.Equal(Antes, Config_Int(125))

        ' The driver's reading reaches the analog input screen; a running cycle locks the maps.
        Dim Lido = Tingimento_Textil.Modulo_ES.EA_PLC(0)
        Try
            ' 12345 stands as the driver's reading of input 0, and SSD and SEA carry it to the
            ' analog screen's label. With the cycle on, the input's map combo must be disabled;
            ' after restoring and turning the cycle off, SEA must enable it again.
            Tingimento_Textil.Modulo_ES.EA_PLC(0) = 12345
            PUBLICA.CICLO_STATUS_LIGADO = True
            Tingimento_Textil.Modulo_ES.SSD()
            Padrao.Modulo_ES.IHM_ES.SEA()
            Assert.Equal("12345", C_E_Analog.EA_VAL_LBL(0).Text)
            Assert.False(C_E_Analog.EA_COMBO(0).Enabled)
        Finally
            Tingimento_Textil.Modulo_ES.EA_PLC(0) = Lido
            PUBLICA.CICLO_STATUS_LIGADO = False
            Tingimento_Textil.Modulo_ES.SSD()
        End Try
        Padrao.Modulo_ES.IHM_ES.SEA()
        Assert.True(C_E_Analog.EA_COMBO(0).Enabled)
    End Sub

    <Fact>
    Public Sub Historico_lista_a_partida_e_suas_pausas_e_passos_pulados()
        ' Three rows of one batch: a pause start at 09:00, a pause end with a hand-entered step at
        ' 09:01, and the end at 09:02. The batch label takes the end from the 09:02 row and the
        ' total from the duration column.
        Historico("TESTE_MENU_A", "09:00", Pausa_Inicio:=True)
        Historico("TESTE_MENU_A", "09:01", Pausa_Fim:=True, Pulou:=True)
        Historico("TESTE_MENU_A", "09:02", Fim:=True)
        Dim F = Historico_Da_Partida(H, "TESTE_MENU_A")
        Assert.Equal(3, F.LTV_Historico.Items.Count)
        Assert.Equal("Partida TESTE_MENU_A. Início . Fim " & Now.ToString("yyyy-MM-dd ") & "09:02:00 AM. Total 00H:01M:00S", F.LBL_Partida.Text)

        ' The one start/end pair must form one pause, and the 09:01 row must be the single skipped
        ' step.
        Clica(F.TOOL_Pausas)
        Assert.Equal(1, Telas.FRM_Pausas.LTV_Pausas.Items.Count)
        Clica(F.TOOL_Pula_Passos)
        Assert.Equal({"1", Now.ToString("yyyy-MM-dd ") & "09:01:00 AM", "3", "MASTER", "00H:01M:00S"},
                     Telas.FRM_Pula_Passo.LTV_Pula_Passo.Items.Cast(Of ListViewItem).Single().SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
    End Sub

    <Fact>
    Public Sub Pausas_uma_pausa_sem_fim_nao_empurra_as_colunas_da_seguinte()
        ' Two pause starts come before one end. Only the later start (09:01) pairs with the 09:02
        ' end, which gives one pause of 00:01:00 with the start in column 1 and the end in column
        ' 3.
        Historico("TESTE_MENU_A", "09:00", Pausa_Inicio:=True)
        Historico("TESTE_MENU_A", "09:01", Pausa_Inicio:=True)
        Historico("TESTE_MENU_A", "09:02", Pausa_Fim:=True)
        Clica(Historico_Da_Partida(H, "TESTE_MENU_A").TOOL_Pausas)
        Dim Pausa = Telas.FRM_Pausas.LTV_Pausas.Items.Cast(Of ListViewItem).Single()
        Assert.Equal(Now.ToString("yyyy-MM-dd ") & "09:01:00 AM", Pausa.SubItems(1).Text)
        Assert.Equal(Now.ToString("yyyy-MM-dd ") & "09:02:00 AM", Pausa.SubItems(3).Text)
        Assert.Equal("00:01:00", Pausa.SubItems(5).Text)
    End Sub

    <Fact>
    Public Sub Excluir_do_historico_apaga_so_a_partida_escolhida_e_so_com_as_duas_confirmacoes()
        ' Two rows for batch A and one for batch B. Answering No must leave A's rows in place.
        ' Answering Yes must go through three dialogs and delete only A's rows.
        Historico("TESTE_MENU_A", "09:00")
        Historico("TESTE_MENU_A", "09:01")
        Historico("TESTE_MENU_B", "09:00")
        Dim F = Historico_Da_Partida(H, "TESTE_MENU_A")
        Using D As New Dialogos("No")
            Clica(F.TOOL_Excluir)
        End Using
        Assert.Equal(2, Linhas("TESTE_MENU_A"))
        Using D As New Dialogos("Yes")
            Clica(F.TOOL_Excluir)
            Assert.Equal(3, D.Textos.Count)
        End Using
        Assert.Equal(0, Linhas("TESTE_MENU_A"))
        Assert.Equal(1, Linhas("TESTE_MENU_B"))
    End Sub

    <Fact>
    Public Sub Manutencao_corretiva_marca_a_maquina_e_abre_historico_e_preventivas()
        ' The highest tb_manut ID before the test; Finally deletes the rows above it. The table is
        ' named with its schema because Bd is connected to tint_hist.
        Dim Ultimo = Bd.oConn.Execute("SELECT MAX(ID) FROM lorroza.tb_manut").Fields(0).Value
        Clica(H.TOOL_Manutencao)
        Dim C = Telas.FRM_Corretiva
        Try
            ' Ticking corrective box 0, confirming and running the maintenance scan must show the
            ' main screen's maintenance panel. The corrective history must then list the machine
            ' as under corrective maintenance.
            C.CHBOX_Manut_Corret_0.Checked = True
            Clica(C.TOOL_Confirma)
            Manutencao.SManutencao()
            Assert.True(H.PNEL_Manutencao.Visible)
            Clica(C.TOOL_Historico)
            Assert.Contains("MAQUINA EM MANUTENCAO CORRETIVA", Telas.FRM_Corretiva_Hist.LSTV_Hist.Items.Cast(Of ListViewItem).Select(Function(x) x.SubItems(4).Text))
        Finally
            ' The box is unticked and confirmed again so the machine leaves maintenance; the panel
            ' check comes after the Finally.
            C.CHBOX_Manut_Corret_0.Checked = False
            Clica(C.TOOL_Confirma)
            Manutencao.SManutencao()
            FExecuta(Bd.oConn, "DELETE FROM lorroza.tb_manut WHERE ID > ?", CInt(Ultimo))
        End Try
        Assert.False(H.PNEL_Manutencao.Visible)

        ' The corrective screen stays open after its confirms, so its preventive item can open the
        ' preventive screen, whose items then open the preventive config and history screens.
        Clica(C.TOOL_Preventiva)
        Clica(Telas.FRM_Preventiva.TOOL_Config)
        Clica(Telas.FRM_Preventiva.TOOL_Historico)
        Assert.NotNull(Tela("FRM_Manut_Prevent_Config"))
        Assert.NotNull(Tela("FRM_Preventiva_Hist"))
    End Sub

    <Fact>
    Public Sub Programar_abre_o_editor()
        Clica(H.TOOL_PROG)
        Assert.NotNull(Tela("FRM_Programar"))
    End Sub

    <Fact>
    Public Sub PLC_volta_a_perguntar_pela_comunicacao_recusada()
        Using Guardado As New Estado ' each scan saves the retentives
            ' With option 50 off and the question already answered No, a scan must ask nothing.
            ' After the PLC communication menu item, the next scan must ask again.
            Config_Boole(50) = False
            PLC_Virtual.Perguntou_Com_PLC = True   ' the operator answered No
            Using D As New Dialogos("No")
                PLC_Virtual.SPLC_Virtual()
                Assert.Empty(D.Textos)
                Clica(H.TOOL_PLC_Com)
                PLC_Virtual.SPLC_Virtual()
                Assert.StartsWith("Deseja estabelecer a comunicação com o PLC agora?", D.Textos.Single())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Acesso_remoto_mostra_o_aviso_ate_o_OK()
        Clica(H.TOOL_Acesso_Remoto)
        Assert.True(H.PNEL_Acesso_Remoto.Visible)
        ' The notice panel stays until its OK button hides it.
        H.BTN_PNEL_Acesso_Remoto.PerformClick()
        Assert.False(H.PNEL_Acesso_Remoto.Visible)
    End Sub

    <Fact>
    Public Sub Info_e_teclado_abrem_e_Sair_fecha_so_pelo_menu()
        Clica(H.TOOL_INFO)
        Clica(H.TOOL_TECLADO)
        Assert.NotNull(Tela("Frm_Info"))
        Assert.NotNull(Tela("FRM_Teclado"))

        Using D As New Dialogos
            ' Closing the main form directly is refused with this message while Sair is not set,
            ' so the form stays open.
            H.Close()
            Assert.Equal({"Utilize o Botão Sair Para Fechar o Multitarefas"}, D.Textos)
        End Using
        ' The form stays for the other tests: the close that Sair lets through is stopped here.
        Dim Fechou As Boolean
        ' Handlers run in the order they were added, so this one, added after the form's own, sees
        ' that handler's decision: Fechou is True when nothing before it cancelled. It then
        ' cancels, so the main form outlives the test.
        Dim Segura As FormClosingEventHandler = Sub(s, e)
                                                    Fechou = Not e.Cancel
                                                    e.Cancel = True
                                                End Sub
        AddHandler H.FormClosing, Segura
        Try
            ' Sair must set the flag and let the close through to the handler.
            Clica(H.TOOL_SAIR)
            Assert.True(PUBLICA.Sair)
            Assert.True(Fechou)
        Finally
            RemoveHandler H.FormClosing, Segura
            PUBLICA.Sair = False
        End Try
    End Sub

    <Fact>
    Public Sub Idiomas_oferecidos_nos_ajustes_escolhem_cada_um_a_sua_lista()
        Dim Antes = Config_Varchar(20)
        Dim Listas As New List(Of String())
        Try
            ' Each language offered in the settings combo (its items split on ";") is chosen in
            ' turn, and ToArray keeps a copy of the word list for each. The lists must match
            ' Portuguese, Spanish and English in the combo's order.
            For Each Nome In C_Configura.String_Combo_Itens(Modulo_Config.Idioma).Split(";"c)
                Config_Varchar(20) = Nome
                Idiomas.Acerta_Idioma()
                Listas.Add(Idiomas.Palavra.ToArray())
            Next
        Finally
            Config_Varchar(20) = Antes
            Idiomas.Acerta_Idioma()
        End Try
        Assert.Equal({Idiomas.Portugues, Idiomas.Espanhol, Idiomas.Ingles}, Listas)
    End Sub

    <Fact>
    Public Sub Sem_acesso_o_menu_nao_abre_nada_nem_fecha_o_programa()
        ' Without a login, none of the six items may open its screen, show the remote panel, set
        ' Sair or close the main form.
        C_Log.SLogOut()
        For Each Opcao In {H.TOOL_PROG, H.TOOL_HISTORICO, H.TOOL_AJUSTES, H.TOOL_Manutencao, H.TOOL_Acesso_Remoto, H.TOOL_SAIR}
            Clica(Opcao)
        Next
        For Each Nome In {"FRM_Programar", "FRM_Historico", "FRM_Config", "FRM_E_Digitais", "FRM_Corretiva"}
            Assert.Null(Tela(Nome))
        Next
        Assert.False(H.PNEL_Acesso_Remoto.Visible)
        Assert.False(PUBLICA.Sair)
        Assert.False(H.IsDisposed)
    End Sub
End Class

Imports System.Reflection

' The main screen's buttons and panels, run on the form the program starts (its default instance,
' Load included) with the scan timers stopped, so each test sees the requests the scan would read.
Public Class MainScreenTests
    Implements IDisposable

    ''' <summary>
    ''' Typed reference to the main form, so tests can set and read its panels and buttons directly.
    ''' The fixed button arrays, such as BTN_Fixo_Home, are used beside it.
    ''' </summary>
    Private ReadOnly H As Tingimento_Textil.FRM_Home
    ''' <summary>
    ''' The field initializer runs before New logs in as MASTER, so this holds whoever was logged in
    ''' before the test. Dispose logs out only when that was nobody, so an earlier session is left
    ''' as it was.
    ''' </summary>
    Private ReadOnly Usuario As String = C_Log.Usuario_Logado

    ''' <summary>
    ''' The idle cycle state is set before the login, so the test starts with no running cycle and
    ''' no pending button request. The login is asserted because the buttons do nothing without
    ''' access, as Sem_acesso_os_botoes_nao_agem shows.
    ''' </summary>
    Sub New()
        H = Tela_Principal()
        Ciclo_Desligado()
        Assert.True(C_Log.FLogIn("MASTER", "1234"))
    End Sub

    ''' <summary>
    ''' Clears the cycle state again, so a test that left the cycle running, paused or waiting does
    ''' not hand that state to the next one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ciclo_Desligado()
        If Usuario = "" Then C_Log.SLogOut() : C_Log.Fecha_Form_LogOut = False
    End Sub

    ''' <summary>
    ''' Puts every cycle status, cycle button request, end-of-cycle flag, start-panel flag and
    ''' layout-edit flag back to False. This is how an idle machine with no press pending looks to
    ''' the scan.
    ''' </summary>
    Private Shared Sub Ciclo_Desligado()
        PUBLICA.CICLO_STATUS_LIGADO = False
        PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False
        PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False
        PUBLICA.Frm_Botao_Ciclo_Pausa = False
        PUBLICA.Frm_Botao_Ciclo_Em_Espera = False
        PUBLICA.Frm_Botao_Ciclo_Continua = False
        PUBLICA.Frm_Botao_Ciclo_Desliga = False
        PUBLICA.Frm_Botao_Ciclo_Inicia = False
        IHM.Exibe_Frm_Fim_Ciclo = False
        IHM.Painel_Partida_Visivel = False
        PUBLICA.Permite_Alterar_Lay_Out_Principal = False
        PUBLICA.Reset_Tempo_Lay_Out = False
    End Sub

    ''' <summary>
    ''' Button.PerformClick raises Click only when the button and its parents are visible and
    ''' enabled. So the button is shown first, and a button inside a hidden panel also needs that
    ''' panel made visible, as several tests do. The cast throws for a control that is not a Button.
    ''' </summary>
    Private Shared Sub Clica(B As Control)
        B.Visible = True
        CType(B, Button).PerformClick()
    End Sub

    Private Shared Sub Mouse(C As Control, Evento As String, Optional Botao As MouseButtons = MouseButtons.Left)
        ' OnMouseDown and OnMouseUp are protected, so they are found and invoked by reflection.
        ' The event carries one click at (0, 0) with the given button. A name that is not a
        ' Control method taking MouseEventArgs makes GetMethod return Nothing, and Invoke then
        ' fails.
        GetType(Control).GetMethod(Evento, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C, {New MouseEventArgs(Botao, 1, 0, 0, 0)})
    End Sub

    ' The cycle's scan and the refresh of its buttons (which enables or disables them), as Timer_PLC runs them.
    Private Shared Sub Varredura()
        ' Tests call this after each press, so the scan takes up the request and the buttons are
        ' refreshed before the next assertion or press.
        CICLO.SCiclo()
        CICLO.SCiclo_IHM()
    End Sub

    ' The running cycle, as FRM_PARTIDA's confirmation leaves it.
    Private Shared Sub Ciclo_Ligado()
        PUBLICA.CICLO_STATUS_LIGADO = True
        ' One scan right after the flag refreshes the buttons for a running cycle before a test
        ' presses pause, wait or off.
        Varredura()
    End Sub

    <Fact>
    Public Sub Iniciar_Ciclo_pela_partida_liga_o_ciclo_e_registra_inicio_e_fim_em_tb_ciclo()
        ' IDs of the loaded program's rows with Boole_7 = 1, as a comma list; the Finally sets
        ' Boole_7 back on for exactly these rows. Appending "" turns the NULL that GROUP_CONCAT
        ' gives for no rows into "", and the restore is then skipped.
        Dim Feitos = FExecuta(BD_Tint.oConn, "SELECT GROUP_CONCAT(ID) FROM tbplc_programa WHERE Boole_7 = 1").Fields(0).Value & ""
        Dim Opcao = Config_Boole(44)
        Config_Boole(44) = True   ' the batch's start and end go to tb_ciclo
        Try
            ' Partida opens the start screen for batch TESTE-7. Its confirm must start the cycle,
            ' store the batch name and close the screen.
            Partida("TESTE-7").BTN_Partida_Confirma.PerformClick()
            Assert.True(PUBLICA.CICLO_STATUS_LIGADO)
            Assert.Equal("TESTE-7", PUBLICA.Partida)
            Assert.Null(Application.OpenForms("FRM_PARTIDA"))
            ' With option 44 on, the screen refresh must write the batch's tb_ciclo row, with
            ' Config_Int(0) as the machine and Fim still NULL while the cycle runs.
            IHM.SIHM()
            Dim Rs = FExecuta(BD_Tint.oConn, "SELECT Maquina, Inicio, Fim FROM tb_ciclo WHERE Partida = ?", "TESTE-7")
            Assert.Equal(Config_Int(0), CInt(Rs.Fields("Maquina").Value))
            Assert.True(IsDBNull(Rs.Fields("Fim").Value))
            ' Turning the cycle off and refreshing again must fill Fim with a date in the same
            ' row. RecordCount 1 shows that no second row was added for the batch.
            PUBLICA.CICLO_STATUS_LIGADO = False
            IHM.SIHM()
            Rs = FExecuta(BD_Tint.oConn, "SELECT Inicio, Fim FROM tb_ciclo WHERE Partida = ?", "TESTE-7")
            Assert.IsType(Of Date)(Rs.Fields("Fim").Value)
            Assert.Equal(1, Rs.RecordCount)
        Finally
            ' Puts back everything the run changed: the option, the tb_ciclo rows of TESTE-7, the
            ' Boole_7 marks, the pending start flag in Status_Ciclo and both batch names.
            Config_Boole(44) = Opcao
            FExecuta(BD_Tint.oConn, "DELETE FROM tb_ciclo WHERE Partida = ?", "TESTE-7")
            If Feitos <> "" Then FExecuta(BD_Tint.oConn, "UPDATE tbplc_programa SET Boole_7 = 1 WHERE FIND_IN_SET(ID, ?)", Feitos)
            Status_Ciclo.Escreve_Ciclo_Inicio = False
            Status_Ciclo.Partida = ""
            PUBLICA.Partida = ""
        End Try
    End Sub

    <Fact>
    Public Sub Partida_recusa_peso_fora_da_faixa()
        Dim P = Partida("TESTE-7")
        ' One above Config_Int(18), which the refusal shows is the highest weight accepted; with a
        ' limit of 500 the text becomes "501". The Integer goes into Text by implicit conversion.
        P.Txt_Peso_Partida.Text = Config_Int(18) + 1
        Using D As New Dialogos
            P.BTN_Partida_Confirma.PerformClick()
            Application.DoEvents()
            ' Single requires exactly one dialog text during the confirm, and that text must
            ' mention Peso.
            Assert.Contains("Peso", D.Textos.Single())
        End Using
        ' After the refusal the cycle stays off and the start screen stays open, so the test
        ' closes it itself.
        Assert.False(PUBLICA.CICLO_STATUS_LIGADO)
        Assert.True(P.Visible)
        P.Close()
    End Sub

    <Fact>
    Public Sub Pausa_fica_travada_enquanto_a_partida_esta_aberta()
        ' Both pause flags start False because the constructor cleared them. After one scan with
        ' the start panel open and one with it closed, both the pause request and the paused
        ' status must still be set, so closing the panel alone does not release the pause.
        Ciclo_Ligado()
        IHM.Painel_Partida_Visivel = True
        CICLO.SCiclo()
        IHM.Painel_Partida_Visivel = False
        CICLO.SCiclo()
        Assert.True(PUBLICA.Frm_Botao_Ciclo_Pausa And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA)
    End Sub

    <Fact>
    Public Sub Pausar_e_retomar()
        Ciclo_Ligado()
        ' BTN_Fixo_Home(4) works as pause and resume: the first press and scan pause the cycle,
        ' and the second press and scan resume it.
        Clica(BTN_Fixo_Home(4))
        Varredura()
        Assert.True(PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA)
        Clica(BTN_Fixo_Home(4))
        Varredura()
        Assert.False(PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA)
    End Sub

    <Fact>
    Public Sub Espera_continua_desliga_e_confirma_o_fim()
        Ciclo_Ligado()
        ' BTN_Fixo_Home(2) puts the cycle in wait ("ESPERA") and BTN_Fixo_Home(1) continues it
        ' ("LIGADO"). The off button 3 is then pressed from a second wait.
        Clica(BTN_Fixo_Home(2))
        Varredura()
        Assert.Equal("ESPERA", CICLO.Ciclo_Status)
        Clica(BTN_Fixo_Home(1))
        Varredura()
        Assert.Equal("LIGADO", CICLO.Ciclo_Status)
        Clica(BTN_Fixo_Home(2))
        Varredura()
        Clica(BTN_Fixo_Home(3))
        Varredura()
        Assert.False(PUBLICA.CICLO_STATUS_LIGADO)
        ' Turning off must raise the end-of-cycle flag. The panel is shown by hand because no
        ' screen refresh runs here, and its confirm must clear both the flag and the panel.
        Assert.True(IHM.Exibe_Frm_Fim_Ciclo)
        H.PNEL_Fim_Ciclo.Visible = True
        Clica(H.BTN_Confirma_Fim_Ciclo)
        Assert.False(IHM.Exibe_Frm_Fim_Ciclo Or H.PNEL_Fim_Ciclo.Visible)
    End Sub

    <Fact>
    Public Sub ARP_e_comandos_manuais()
        ' BTN_Fixo_Home(6) opens the ARP panel, and confirming with 5 typed must set the confirm
        ' step and V_Avanco to 5. The confirm flag is cleared right after, so later steps do not
        ' see it.
        Clica(BTN_Fixo_Home(6))
        Assert.True(H.PNEL_ARP.Visible)
        H.TXT_ARP.Text = "5"
        Clica(H.BTN_Confirma_ARP)
        Assert.True(ARP.Passo_ARP_Confirma And ARP.V_Avanco = 5)
        ARP.Passo_ARP_Confirma = False
        ' Steam (7) and cooling (8) exclude each other: turning cooling on must turn steam off.
        Clica(BTN_Fixo_Home(7))
        Assert.True(PUBLICA.Frm_Botao_Vapor_Ligado)
        Clica(BTN_Fixo_Home(8))
        Assert.True(PUBLICA.Frm_Botao_Resfriamento_Ligado And Not PUBLICA.Frm_Botao_Vapor_Ligado)
        PUBLICA.Frm_Botao_Resfriamento_Ligado = False
    End Sub

    <Fact>
    Public Sub Botoes_de_bomba_molinelo_dosador_e_gerais()
        ' The current pump 2 and molinelo 1 front states are kept, so each click can be checked as
        ' a change whatever the state was, and put back at the end. The button indexes differ from
        ' the state indexes they change; for example, BTN_Bomba(6) changes Bomba_Liga(2).
        Dim Bomba = Bomba_Liga(2), Frente = Molinelo_BTN_Frm_Frente(1)
        Clica(BTN_Bomba(6))
        Clica(BTN_Molinelo(2))
        Clica(BTN_Dosa1(1))
        Clica(BTN_Geral(7))
        Assert.NotEqual(Bomba, Bomba_Liga(2))
        Assert.NotEqual(Frente, Molinelo_BTN_Frm_Frente(1))
        Assert.True(PUBLICA.Frm_Botao_Dosador1_Lava And PUBLICA.Frm_Botao_Respiro)
        Bomba_Liga(2) = Bomba : Molinelo_BTN_Frm_Frente(1) = Frente
        PUBLICA.Frm_Botao_Dosador1_Lava = False : PUBLICA.Frm_Botao_Respiro = False
    End Sub

    <Fact>
    Public Sub Ventilador_e_secador()
        ' The group boxes' visibility and enabled state are kept and restored. The buttons inside
        ' them respond to PerformClick and to the mouse only while their group is visible and
        ' enabled.
        Dim Vent = H.GrBox_Ventilador.Visible, Sec = H.GrBox_Secador_Fio.Visible, Sec_Ativo = H.GrBox_Secador_Fio.Enabled
        H.GrBox_Ventilador.Visible = True
        H.GrBox_Secador_Fio.Visible = True
        H.GrBox_Secador_Fio.Enabled = True ' the refresh disables it on a machine without dryer
        Try
            Clica(H.Btn_Ventilador)
            Assert.True(PUBLICA.Frm_Botao_Ventilador)
            ' The speed buttons act while held: mouse down sets the speed-up request and mouse up
            ' clears it.
            Mouse(H.Btn_Ventilador_Mais_Vel, "OnMouseDown")
            Assert.True(PUBLICA.Frm_Botao_Ventilador_RPM_Mais)
            Mouse(H.Btn_Ventilador_Mais_Vel, "OnMouseUp")
            Assert.False(PUBLICA.Frm_Botao_Ventilador_RPM_Mais)
            H.Txt_Porcent_Ventilador.Text = "40"
            ' A Label has no PerformClick, so its protected OnClick is invoked instead. The click
            ' must take the 40 typed in the text box as the fan's percentage.
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(H.Lbl_Ventilador_Vel, {EventArgs.Empty})
            Assert.Equal(40, PUBLICA.Porcent_Potel_Ventilador)
            Clica(H.Btn_Secador)
            Assert.True(Secador.Frm_Botao_Secador)
            Mouse(H.Btn_Bomba_Menos_Vel_Secador, "OnMouseDown")
            Assert.True(Secador.Frm_Botao_Menos_Vel_Secador)
        Finally
            ' The mouse-up is sent in Finally, so the dryer's speed-down request started by the
            ' mouse-down ends even when an assertion fails.
            Mouse(H.Btn_Bomba_Menos_Vel_Secador, "OnMouseUp")
            PUBLICA.Frm_Botao_Ventilador = False : Secador.Frm_Botao_Secador = False : PUBLICA.Porcent_Potel_Ventilador = 0
            H.GrBox_Ventilador.Visible = Vent
            H.GrBox_Secador_Fio.Visible = Sec
            H.GrBox_Secador_Fio.Enabled = Sec_Ativo
        End Try
    End Sub

    <Fact>
    Public Sub Paineis_dos_dosadores_e_recirculacao()
        ' The panels are made visible so their buttons can be clicked. The doser 1 recirculation
        ' operation flag must route the recirculation confirm to doser 1 only.
        H.PN_Dosador1.Visible = True
        H.PN_Dosador2.Visible = True
        H.Pn_Recirculo.Visible = True
        H.BTN_Confirma_Dosador1.Enabled = True ' as the refresh leaves it once the doser is ready
        PUBLICA.OPERACAO_Dosador_1_Recirculo = True
        Try
            ' Confirming doser 1 must also show its waiting-confirm button, and clicking that
            ' button then sets Subst_Confirma_Remoto_Indef.
            Clica(H.BTN_Confirma_Dosador1)
            Assert.True(PUBLICA.Frm_Botao_Dosador_1_Confirma)
            Assert.True(H.BTN_Confirma_D1_Esp.Visible)
            Clica(H.BTN_Confirma_D1_Esp)
            Assert.True(Dosador_1.Subst_Confirma_Remoto_Indef)
            Clica(H.BTN_Dosador1_Retoma_SP)
            Assert.True(Dosador_1.Dosador_1_Retoma_SP)
            Clica(H.Btn_Confirma_Recirculo)
            Assert.True(PUBLICA.Frm_Botao_Dosador_1_Recirculo_Confirma And Not PUBLICA.Frm_Botao_Dosador_2_Recirculo_Confirma)
            Clica(H.Btn_Cala_Buzina_Recirculo)
            Assert.True(PUBLICA.Frm_Botao_Cala_Buzina_Recirculo)
            ' Doser 2's horn press must outlast doser 2's own scan.
            PUBLICA.Dosador_1_Cala_Buzina = False
            Clica(H.BTN_Buzina_Dosador2)
            ' Doser 2's scan runs between the click and the check, so the horn request must still
            ' stand after that scan.
            Dosador_2.SDosador2()
            Assert.True(PUBLICA.Dosador_2_Cala_Buzina)
        Finally
            ' Clears every flag the clicks set and hides the panels and waiting buttons, so the
            ' dosers are idle again.
            PUBLICA.Frm_Botao_Dosador_1_Confirma = False : Dosador_1.Subst_Confirma_Remoto_Indef = False
            Dosador_1.Dosador_1_Retoma_SP = False : PUBLICA.OPERACAO_Dosador_1_Recirculo = False
            PUBLICA.Frm_Botao_Dosador_1_Recirculo_Confirma = False : PUBLICA.Frm_Botao_Cala_Buzina_Recirculo = False
            PUBLICA.Dosador_2_Cala_Buzina = False
            H.PN_Dosador1.Visible = False : H.PN_Dosador2.Visible = False : H.Pn_Recirculo.Visible = False
            H.BTN_Confirma_D1_Esp.Visible = False : H.BTN_Confirma_Recirc_Esp.Visible = False
        End Try
    End Sub

    <Fact>
    Public Sub Paineis_tanque_auxiliar_vai_para_passo_e_acesso_remoto()
        ' The three panels are shown so their buttons can be clicked, and each confirm must hide
        ' its own panel.
        H.Pn_Tanque_Auxiliar.Visible = True
        H.Pn_VAI_PARA_PASSO_Carrega_Partida.Visible = True
        H.PNEL_Acesso_Remoto.Visible = True
        Clica(H.Btn_CalaBuzina_Tanque_Auxiliar)
        Assert.True(PUBLICA.Tq_Auxiliar_Cala_Buzina)
        PUBLICA.Tq_Auxiliar_Cala_Buzina = False
        Clica(H.Btn_Confirma_Tanque_Auxiliar)
        Assert.False(H.Pn_Tanque_Auxiliar.Visible)
        ' The go-to-step confirm must set Opcao to 1; Opcao is reset to 0 right after.
        Clica(H.Btn_VAI_PARA_PASSO_Confirma)
        Assert.Equal(1, CInt(VAI_PARA_PASSO_Carrega_Partida.Opcao))
        Assert.False(H.Pn_VAI_PARA_PASSO_Carrega_Partida.Visible)
        VAI_PARA_PASSO_Carrega_Partida.Opcao = 0
        Clica(H.BTN_PNEL_Acesso_Remoto)
        Assert.False(H.PNEL_Acesso_Remoto.Visible)
    End Sub

    <Fact>
    Public Sub Alarme_cala_a_buzina_e_depois_limpa_os_selos()
        ' Clone copies the seal values. Finally copies them back into the same array instead of
        ' replacing it, so any code holding Alarme_Selo sees the restored values.
        Dim Selos = CType(Alarme_Selo.Clone(), Boolean())
        ' The private acknowledge counter of the Alarmes instance is set to 0, so the first press
        ' below counts as the first of the sequence.
        GetType(C_Alarmes).GetField("Contador_Reconhece_Alarme", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(Alarmes, CByte(0))
        Try
            ' Only seal 10 is set, so the horn follows that one alarm. The horn sounds, the first
            ' press silences it while the seal stays, and the second press clears the seal.
            Array.Clear(Alarme_Selo, 0, Alarme_Selo.Length)
            Alarme_Selo(10) = True
            Alarmes.Buzina()
            Assert.True(PUBLICA.Saida_Buzina)
            Clica(H.BTN_Alarme)
            Alarmes.Buzina()
            Assert.False(PUBLICA.Saida_Buzina)
            Assert.True(Alarme_Selo(10))
            Clica(H.BTN_Alarme)
            Alarmes.Buzina()
            Assert.False(Alarme_Selo(10))
        Finally
            Alarmes.Buzina()
            Array.Copy(Selos, Alarme_Selo, Selos.Length)
        End Try
    End Sub

    <Fact>
    Public Sub Lay_out_move_e_grava_a_posicao()
        ' xy20 of the first tbxy_frm_home row, stored as "x,y". Finally writes it back together
        ' with the group box's location.
        Dim Antes = BD_Tint.oConn.Execute("SELECT xy20 FROM tbxy_frm_home").Fields(0).Value & ""
        Dim Local = H.GrBox_Niveis.Location
        Try
            ' The menu item asks for layout editing, and Autoriza_Mudar_Lay_Out_Frm_Principal
            ' applies the request, which shows the layout panel.
            H.TOOL_LAYOUT.PerformClick()
            Lay_out_frm_principal.Autoriza_Mudar_Lay_Out_Frm_Principal()
            Assert.True(H.PNEL_Lay_Out.Visible)
            H.GrBox_Niveis.Location = New Point(123, 45)
            ' In layout mode a right mouse-down saves the control's current location to xy20:
            ' Location (123, 45) becomes "123,45".
            Mouse(H.GrBox_Niveis, "OnMouseDown", MouseButtons.Right)
            Assert.Equal("123,45", BD_Tint.oConn.Execute("SELECT xy20 FROM tbxy_frm_home").Fields(0).Value & "")
            Clica(H.Btn_Reset_Tempo_Lay_Out)
            Assert.True(PUBLICA.Reset_Tempo_Lay_Out)
        Finally
            FExecuta(BD_Tint.oConn, "UPDATE tbxy_frm_home SET xy20 = ?", Antes)
            H.GrBox_Niveis.Location = Local
            ' The edit permission is cleared and applied again, so the layout panel follows the
            ' cleared permission.
            PUBLICA.Permite_Alterar_Lay_Out_Principal = False
            Lay_out_frm_principal.Autoriza_Mudar_Lay_Out_Frm_Principal()
        End Try
    End Sub

    <Fact>
    Public Sub Sem_acesso_os_botoes_nao_agem()
        ' Logs out, then starts a running cycle. Clica makes each button visible, so a press that
        ' does nothing is not caused by a hidden button. Fecha_Form_LogOut is cleared after the
        ' logout, as Dispose does.
        C_Log.SLogOut()
        C_Log.Fecha_Form_LogOut = False
        Ciclo_Ligado()
        Clica(BTN_Fixo_Home(4))
        Clica(H.BTN_Alarme)
        H.TOOL_LAYOUT.PerformClick()
        Assert.False(PUBLICA.Frm_Botao_Ciclo_Pausa Or PUBLICA.Frm_Botao_Alarme Or PUBLICA.Permite_Alterar_Lay_Out_Principal)
    End Sub
End Class

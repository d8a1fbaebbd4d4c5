' Refreshes the operator's home screen and some shared outputs on each pass through a fixed
' sequence of update routines started by SIHM. The sequence first updates the blink flag,
' publishes real-time data, records the cycle and paints the PLC indicator. It then runs either
' the "Malha" routines or the other routines, chosen by configuration, followed by alarms,
' pressures, dosers, retentive values and other panels. Pisca_Pisca is set at the start of each
' pass and read by the blinking indicators after it. Preenche_Trw_Carregado and
' Retentivos_Resgatados are public one-shot flags that this code clears after acting on them.
Option Explicit On
Imports System.Net.Sockets
Imports ADODB
Imports System.Math
Imports Padrao
Imports Padrao.Modulo_Padrao

Partial Public Class C_IHM

    '***********************************************
    '*Timers
    '***********************************************
    Dim lcont_Esconde_TXT_PN_Dosador_1 As New FB_Contador(False)
    ''' <summary>
    ''' Throttles STempo_Real so it publishes at most about once every 60 seconds.
    ''' </summary>
    Dim lcont_Info_Tempo_Real As New FB_Contador(False)
    Dim lcont_Esconde_TXT_PN_Recirculo As New FB_Contador(False)
    Dim lcont_ARP As New FB_Contador(False)
    Dim lcont_Versao_Tryal As New FB_Contador(False)
    Dim lcont_Salva_Operacoes As New FB_Contador(False)
    Dim lcont_Desbloq_GEF As New FB_Contador(False)


    ''' <summary>
    ''' Set to False at the end of every SIHM pass, including passes cut short by an exception.
    ''' </summary>
    Public IHM_Atualizando As Boolean
    Dim FORMATA_TEMPO As New FB_Formata_HMS
    ''' <summary>
    ''' Drives Pisca_Pisca, the shared on/off blink used by the PLC indicator and the alarm button.
    ''' </summary>
    Dim Astavel_Pisca_Pisca As New FB_Astavel
    Dim Memoria_Alarmes_Reconhecidos(200) As Boolean
    Dim Memoria_Deletou_Partida As Boolean
    Public Memoria_T_Ciclo_Fim As String
    ''' <summary>
    ''' One-shot request: when True, the next pass clears it and refills the loaded-program tree on
    ''' FRM_Home.
    ''' </summary>
    Public Preenche_Trw_Carregado As Boolean
    Public Pn_Dosador1_Visivel As Boolean
    Public Pn_Dosador2_Visivel As Boolean
    Public Exibe_Painel_Aviso_Recirculo As Boolean
    Public Exibe_Frm_Fim_Ciclo As Boolean
    Public Alarme_Dosador1_Modo_Indefinido As Boolean
    Public Alarme_Dosador2_Modo_Indefinido As Boolean
    Public Painel_Reproceso_Visivel As Boolean
    Public Painel_TQ_Auxiliar_Visivel As Boolean
    Public Painel_Partida_Visivel As Boolean
    Public Pisca_Pisca As Boolean
    ''' <summary>
    ''' One-shot request: when True, the next pass copies the retentive batch values into the
    ''' FRM_Home labels once.
    ''' </summary>
    Public Retentivos_Resgatados As Boolean
   
    ''' <summary>
    ''' Shared by STempo_Real for both its SELECT and its UPDATE text.
    ''' </summary>
    Dim Sql As String
    ''' <summary>
    ''' Holds only the latest caught exception message, because every routine here overwrites it in
    ''' its own Catch.
    ''' </summary>
    Dim Erro As String

    ''' <summary>
    ''' Runs one full screen-refresh pass, and the order of the calls matters.
    ''' </summary>
    Public Sub SIHM()
        Try
            ' Runs first so every routine later in this pass reads the same Pisca_Pisca value.
            Astavel_Pisca_Pisca.SAstavel_Mili_Seg(Pisca_Pisca, True, 500, 500, False, 10)

            ' STempo_Real is also called near the end, but a publishing call zeroes its counter,
            ' so the second call in the same pass returns early.
            STempo_Real()
            Status_Ciclo.SRegistra_Ciclo()
            SPLC_Com()

            If FRM_PARTIDA.Visible = True Then
                Painel_Partida_Visivel = True
            Else
                Painel_Partida_Visivel = False

            End If

            ' Parts are not zero-padded, so 9 h 5 min 3 s shows as "9:5:3".
            FRM_Home.Lbl_Relogio.Text = Now.Hour & ":" & Now.Minute & ":" & Now.Second

            SVersao_Tryal()

            ' A setting saved on the settings or calibration screen reaches the program and this screen.
            If C_Configura.Salvou_Config Then STraz_Config_Do_Padrao()

            SLog()

            Manutencao.SManutencao()

            SGEF()

            Lay_out_frm_principal.SLay_Out_Frm_Principal()

            Paineis_De_Avisos.SEsconde_Avisos()

            CICLO.SCiclo_IHM()
            Passos.SPassos_IHM()

            ' Exact, case-sensitive match: only the text "Malha" selects the routines in this
            ' branch. Any other value falls through to the Else branch.
            If Config_Varchar(0) = "Malha" Then

                SBomba_Circulacao_Malha()

                SBusca_Costura()

                SEnche_Maquina_Malha()

                SDescarga_Malha()

                SMolinelo_1()

                SMolinelo_2()

                SMolinelo_3()

                SMolinelo_4()

                Molinelo_Externo.SMolinelo_Externo()

                Jato.SJato()

                Ventilador.SSinalizacao()
                Enfraldador.SSinalizacao()

            Else

                ' A positive Config_Int(355) runs the differential-control pump only when
                ' Config_Boole(2) is also True. With 355 = 5 and the flag False, neither pump
                ' routine nor the reversal runs. Zero or negative values take Case Else.
                Select Case Config_Int(355)
                    Case Is > 0
                        If Config_Boole(2) = True Then
                            SBomba_Turbo_Com_Controle_Diferencial()
                        End If
                    Case Else
                        SBomba_Fio_Sem_Controle_Diferencial()
                        SDF_FD_Reversao()
                End Select

                ' A positive Config_Int(368) uses the CNA fill routine; zero or negative values
                ' only refresh the SNA fill signalling.
                If Config_Int(368) > 0 Then
                    SEnche_Maquina_Fio_CNA()
                Else
                    Enche_Fio_SNA.SSinalizacao()
                End If

                SDescarga_Fio()

            End If

            ' From here on the routines run for both machine types.
            SAlarmes()
            SExibe_Avisos()
            STemperatura()

            SPressoes()

            Divisao.SDivisao()

            SDosador_1()

            SDosador_2()

            STempo_Rampa_Patamar()
            SARP()

            Intervencao.SIntervencao_IHM()

            VAI_PARA_PASSO_Carrega_Partida.SVAI_PARA_PASSO_IHM()

            STanque_Auxiliar()

            SOperacoes()

            SLava_Teto()
            Secador.SSinalizacao()

            Lavagem_Continua.SSinalizacao()

            Lava_Teto.SLava_Teto()

            SPorta_Amostra()

            SRetentivos()
            STempo_Real()

            If Preenche_Trw_Carregado = True Then
                ' Cleared before the fill, so if the fill throws, the fill is not retried on the
                ' next pass.
                Preenche_Trw_Carregado = False
                FRM_Home.SPreenche_Trvw_Prog_Carregado()
            End If

            If Frm_Inicio_Banco.Validate = True Then
                Frm_Inicio_Banco.Close()
            End If



        Catch ex As Exception
            ' An exception anywhere above skips every later routine for this pass. The message is
            ' only kept in Erro, and the next pass starts again from the top.
            Erro = ex.Message
        End Try

        ' Outside the Try, so it runs whether or not the pass finished.
        IHM_Atualizando = False

    End Sub

    ''' <summary>
    ''' When Config_Boole(50) is True the PLC indicator stays black. Otherwise it alternates black
    ''' and red with Pisca_Pisca.
    ''' </summary>
    Private Sub SPLC_Com()

        Try

            If Config_Boole(50) = True Then
                FRM_Home.TOOL_PLC_Com.BackColor = Color.Black
            Else

                If Pisca_Pisca = True Then
                    FRM_Home.TOOL_PLC_Com.BackColor = Color.Black
                Else
                    FRM_Home.TOOL_PLC_Com.BackColor = Color.Red
                End If
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

    Private Sub STempo_Real()

        Dim Passo_TXT As String = ""
        Dim Maquina As String = ""
        Dim MSG_Tempo_Real As String = ""

        Try

            ' Publishing is switched off entirely unless Config_Boole(9) is True.
            If Config_Boole(9) = False Then
                Exit Sub
            End If

            ' Called on every pass. Once the counter reaches 60 seconds it is zeroed and
            ' publishing proceeds; any earlier reading exits without touching the database.
            lcont_Info_Tempo_Real.Iniciar()

            If lcont_Info_Tempo_Real.Segundos >= 60 Then
                lcont_Info_Tempo_Real.Zerar()
            Else
                Exit Sub
            End If

            ' An empty step name is reported as "Operação".
            If Passos.Passo_Nome = "" Then
                Passo_TXT = "Operação"
            Else
                Passo_TXT = Passos.Passo_Nome
            End If

            ' Only the first row is read, and its Varchar_5 value becomes field 6 of the message.
            Sql = "SELECT Varchar_5 FROM tbplc_programa LIMIT 1;"
            Dim Rs As ADODB.Recordset = BD_Tint.oConn.Execute(Sql)
            Try
                Maquina = Rs.Fields("Varchar_5").Value.ToString
            Finally
                ' Closes the recordset even when reading the field throws.
                Rs.Close()
            End Try

            ' Builds index:value pairs joined by semicolons, for example
            ' "0:<batch>;1:<status>;2:Operação;3:<step>;...;8:<maintenance>", with indices 0 to 8
            ' in fixed order.
            MSG_Tempo_Real = "0:" & PUBLICA.Partida & ";1:" & CICLO.Ciclo_Status & ";2:" & Passo_TXT & ";3:" & PUBLICA.Passo_Atual & ";4:" & PUBLICA.Maquina_Graus_Atual & ";5:" & PUBLICA.Total_De_Passos & ";6:" & Maquina & ";7:" & CICLO.Ciclo_HMS & ";8:" & Manutencao.Maquina_Em_Manutencao

            ' Has no WHERE clause, so every row of tbconvidados receives the message.
            Sql = "UPDATE tbconvidados SET Varchar_0 = ?;"
            Dim Cmd As New ADODB.Command
            Cmd.ActiveConnection = BD_Tint.oConn
            Cmd.CommandText = Sql
            ' Declared size is at least 1, so an empty message gives Len = 0, is sent with size 1,
            ' and still forms a valid parameter.
            Cmd.Parameters.Append(Cmd.CreateParameter("Varchar_0", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, Math.Max(1, Len(MSG_Tempo_Real)), MSG_Tempo_Real))
            Cmd.Execute()

        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

    '***********************************************
    '*Alarmes
    '***********************************************
    Private Sub SAlarmes()

        ' Updates the alarm text box and the alarm button, whose colours and LED output depend on
        ' the buzzer and alarm states.
        Try

            ' Compared case-insensitively, so the text box is rewritten only when the message
            ' changes in more than letter case.
            If Alarmes.MSG.ToUpper <> Alarmes.MSG_Anterior.ToUpper Then

                FRM_Home.Txt_Alarmes.Text = Alarmes.MSG
                Alarmes.MSG_Anterior = Alarmes.MSG

            End If

            ' Called before Saida_Buzina is read, so the button reflects this pass's buzzer state.
            Alarmes.Buzina()

            If PUBLICA.Saida_Buzina = True Then

                ' CR+LF pairs split the caption into three lines while the buzzer sounds. The
                ' button and its LED then blink with Pisca_Pisca.
                FRM_Home.BTN_Alarme.Text = "Alarme" & Chr(13) & Chr(10) & _
                    "Cala" & Chr(13) & Chr(10) & _
                    "Buzina"

                If Pisca_Pisca = True Then
                    FRM_Home.BTN_Alarme.BackColor = Cor_Fundo_Ligado
                    FRM_Home.BTN_Alarme.ForeColor = Cor_Letra_Ligado
                    PUBLICA.Saida_Led_Botao_Reconhece_Alarme = True
                Else
                    FRM_Home.BTN_Alarme.BackColor = Cor_Fundo_Forms
                    FRM_Home.BTN_Alarme.ForeColor = Cor_Letra_Forms
                    PUBLICA.Saida_Led_Botao_Reconhece_Alarme = False
                End If

            Else

                ' Without the buzzer, the button stays lit only when an alarm is active and
                ' PUBLICA.Alarmes is not empty. Otherwise it shows "Sem Alarmes".
                If Alarmes.Alarme_Ativado = True And PUBLICA.Alarmes <> "" Then
                    FRM_Home.BTN_Alarme.Text = "Alarme"
                    FRM_Home.BTN_Alarme.BackColor = Cor_Fundo_Ligado
                    FRM_Home.BTN_Alarme.ForeColor = Cor_Letra_Ligado
                    PUBLICA.Saida_Led_Botao_Reconhece_Alarme = True
                Else
                    FRM_Home.BTN_Alarme.BackColor = Cor_Fundo_Forms
                    FRM_Home.BTN_Alarme.ForeColor = Cor_Letra_Forms
                    FRM_Home.BTN_Alarme.Text = "Sem Alarmes"
                    PUBLICA.Saida_Led_Botao_Reconhece_Alarme = False

                End If

            End If

            
        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

    '*********************************************
    '*Preenche Retentivos apos a Vs logar 
    '*********************************************
    Private Sub SRetentivos()

        If Retentivos_Resgatados = True Then

            Retentivos_Resgatados = False

            With FRM_Home

                .Grbox_Dados_Partida.Text = "Partida: " & PUBLICA.Partida
                .Lbl_Peso_Partida.Text = PUBLICA.Peso_Partida
                .Lbl_Rel_Banho_Partida.Text = RETENTIVOS.Enche_Rel_Banho_Partida
                .Lbl_RPM_Bomba_Partida.Text = PUBLICA.Bomba_Circulacao_Rpm_Partida
                .Lbl_MPM_Molin_Partida.Text = PUBLICA.Molinelos_MPM_Partida
                .Lbl_Nivel_Enche_Fio.Text = "Nível: " & PUBLICA.Partida_Nivel_Enchimento
                .Lbl_Jato_Partida.Text = PUBLICA.Jato_Partida
                .Lbl_Valor_Primeira_Absorcao_Ind_Partida.Text = RETENTIVOS.Absorcao_Primeira
                .Lbl_Valor_Demais_Absorcao_Ind_Partida.Text = RETENTIVOS.Absorcao_Demais
                .Txt_Min_Extracao_Secador_Partida.Text = Secador.Min_Extracao_Secador
                .Txt_Graus_Max_Secador_Partida.Text = Secador.Graus_Max_Secador
                .Txt_Graus_Dif_Secador_Partida.Text = Secador.Graus_Dif_Secador


            End With

        End If

    End Sub

    '*********************************************
    '*Porta Amostra
    '*********************************************
    Private Sub SPorta_Amostra()

        ' Only resets button 8 to its off colours when no sample is being taken; nothing in this
        ' routine paints it on.
        If Porta_Amostra.Tira_Amostra = False Then
            BTN_Geral(8).BackColor = Cor_Fundo_Desligado
            BTN_Geral(8).ForeColor = Cor_Letra_Desligado
        End If

    End Sub

    '*********************************************
    '*Pressões
    '*********************************************
    Private Sub SPressoes()

        Try

            With FRM_Home

                .Lbl_Press_Atual_Maquina.Text = PUBLICA.Pressao_Atual_Maquina
                ' The machine pressure is written to both the plain screen label and the Fio
                ' screen label.
                .Lbl_Press_Atual_Maquina_Fio.Text = PUBLICA.Pressao_Atual_Maquina
                .Lbl_Pressao_Dentro.Text = "Dentro: " & PUBLICA.Pressao_Atual_Dentro
                .Lbl_Pressao_Fora.Text = "Fora: " & PUBLICA.Pressao_Atual_Fora
                .Lbl_Pres_Diferencial.Text = "Difer. : " & PUBLICA.Pressao_Diferencial_Absoluta

            End With

            ' With Config_Int(340) <= 0 and Config_Int(91) below 110, only the vent label is shown
            ' and the button updates below are skipped. For example, 340 = 0 and 91 = 100 shows
            ' the label only, while 91 = 120 hides the label and updates the buttons.
            If Config_Int(340) <= 0 And Config_Int(91) < 110 Then

                With FRM_Home

                    .LBL_Respiro.Visible = True

                    ' The PT100 block takes precedence over the vent valve state when choosing the
                    ' label.
                    If Temperatura.PT100_Bloqueio = True Then

                        .LBL_Respiro.BackColor = Color.Yellow
                        .LBL_Respiro.ForeColor = Color.Black
                        .LBL_Respiro.Text = "Respiro Bloqueado"

                    Else

                        If PUBLICA.Valvula_Respiro = True Then
                            .LBL_Respiro.BackColor = Cor_Fundo_Desligado
                            .LBL_Respiro.ForeColor = Cor_Letra_Desligado
                            .LBL_Respiro.Text = "Respiro aberto"
                        Else
                            .LBL_Respiro.BackColor = Cor_Fundo_Ligado
                            .LBL_Respiro.ForeColor = Cor_Letra_Ligado
                            .LBL_Respiro.Text = "Respiro fechado"
                        End If

                    End If

                End With

                ' Jumps to FIM, leaving buttons 5 to 7 and the set-point labels untouched this
                ' pass.
                GoTo FIM

            Else
                FRM_Home.LBL_Respiro.Visible = False
            End If

            With FRM_Home

                .Lbl_Press_Atual_Maquina.Text = PUBLICA.Pressao_Atual_Maquina
                .Lbl_SP_Pres_Maquina.Text = "SP: " & PUBLICA.SP_Pressao_Maquina_KgfCm2

                .Lbl_SP_Pres_Maquina_Fio.Text = "SP: " & PUBLICA.SP_Pressao_Maquina_KgfCm2

                If PUBLICA.Valvula_Pressuriza = True Then
                    BTN_Geral(5).BackColor = Cor_Fundo_Ligado
                    BTN_Geral(5).ForeColor = Cor_Letra_Ligado
                Else
                    BTN_Geral(5).BackColor = Cor_Fundo_Desligado
                    BTN_Geral(5).ForeColor = Cor_Letra_Desligado
                End If

                If PUBLICA.Valvula_Despressuriza = True Then
                    BTN_Geral(6).BackColor = Cor_Fundo_Ligado
                    BTN_Geral(6).ForeColor = Cor_Letra_Ligado
                    BTN_Geral(6).Text = "Despress."
                Else
                    BTN_Geral(6).BackColor = Cor_Fundo_Desligado
                    BTN_Geral(6).ForeColor = Cor_Letra_Desligado
                    BTN_Geral(6).Text = "Despress."
                End If


                ' This block runs after the depressurise block, so an open vent overrides button 6
                ' with on colours and a two-line caption even when the depressurise valve is off.
                If PUBLICA.Valvula_Respiro = False Then

                    BTN_Geral(7).BackColor = Cor_Fundo_Ligado
                    BTN_Geral(7).ForeColor = Cor_Letra_Ligado
                    BTN_Geral(7).Text = "Respiro Fechado"

                Else

                    BTN_Geral(7).BackColor = Cor_Fundo_Desligado
                    BTN_Geral(7).ForeColor = Cor_Letra_Desligado

                    BTN_Geral(6).BackColor = Cor_Fundo_Ligado
                    BTN_Geral(6).ForeColor = Cor_Letra_Ligado

                    BTN_Geral(7).Text = "Respiro Aberto"
                    BTN_Geral(6).Text = "Despress." & Chr(13) & Chr(10) & "Respiro"
                End If


            End With

' Target of the early exit above; it sits inside the Try, so the Catch still covers the code that
' jumps here.
FIM:
        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

End Class

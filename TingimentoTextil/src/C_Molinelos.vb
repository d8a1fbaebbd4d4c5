''' <summary>
''' Runs the scan logic for up to four molinelo channels. SMolinelos is the single public entry and
''' is called repeatedly. On each call it first derives tangle states from roller counts or inputs.
''' It then applies one-shot speed presets and the automatic start and stop rules, drives each
''' channel through its C_CMolinelo and C_Rolete objects, and finally calls SAlarmes to fill the
''' Alarme table. State carries across scans in the FB_Contador timers, the latch fields near the
''' end of the class and the per-channel objects. Config_Varchar(8) sets how many corda flags are
''' used, Config_Varchar(9) how many molinelos they are spread over, and molinelos above
''' Config_Varchar(9) follow molinelo 1.
''' </summary>
Public Class C_Molinelos

#Region "BIBLIOTECA DE FUNÇÕES PADRÕES"


    ''' <summary>
    ''' Runs only while the circulation pump output is on. SMolinelos compares its Segundos with
    ''' Config_Int(23) to raise Atingiu_Tempo_Bomba.
    ''' </summary>
    Private lCont_Liga_Apos_Bomba As New Padrao.FB_Contador(False)
    ''' <summary>
    ''' One timer per corda for the count-watch mode of SSensores_Enrosco, used when
    ''' Config_Boole(41) is set. The timers for cordas 1 and 2 are gated by molinelo 1's outputs and
    ''' speed, and those for cordas 3 and 4 by molinelo 2's.
    ''' </summary>
    Private lCont_Sens_Enrosco_Rolete_1 As New Padrao.FB_Contador(False)
    Private lCont_Sens_Enrosco_Rolete_2 As New Padrao.FB_Contador(False)
    Private lCont_Sens_Enrosco_Rolete_3 As New Padrao.FB_Contador(False)
    Private lCont_Sens_Enrosco_Rolete_4 As New Padrao.FB_Contador(False)

    ''' <summary>
    ''' Delay timers for the tangle alarms in SAlarmes, one per corda. Each is stopped but not
    ''' zeroed when it fires, so its alarm holds until the sensor reads True again.
    ''' </summary>
    Private lCont_Al_Enrosco_Corda_1 As New Padrao.FB_Contador(False)
    Private lCont_Al_Enrosco_Corda_2 As New Padrao.FB_Contador(False)
    Private lCont_Al_Enrosco_Corda_3 As New Padrao.FB_Contador(False)
    Private lCont_Al_Enrosco_Corda_4 As New Padrao.FB_Contador(False)


#End Region

    ''' <summary>
    ''' One roller object per channel, created with the class and reused on every scan. Rolete_n is
    ''' paired with Contador(n-1), Contador_Mili_Seg(n-1), Config_Int(39+n) and
    ''' ESCRITA_Reset_Rolete_n.
    ''' </summary>
    Private Rolete_1 As New C_Rolete
    Private Rolete_2 As New C_Rolete
    Private Rolete_3 As New C_Rolete
    Private Rolete_4 As New C_Rolete

    ''' <summary>
    ''' C_CMolinelo n is called with ED_PROJETO(7+n) and the pair ED_PROJETO(10+2n) and
    ''' ED_PROJETO(11+2n). Channel 1 uses inputs 8, 12 and 13, and channel 4 uses 11, 18 and 19.
    ''' </summary>
    Private CMolinelo_1 As New C_CMolinelo
    Private CMolinelo_2 As New C_CMolinelo
    Private CMolinelo_3 As New C_CMolinelo
    Private CMolinelo_4 As New C_CMolinelo

#Region "SENSORES"


    ''' <summary>
    ''' Tangle state per molinelo, at indices 1 to 4; index 0 is not used. SSensores_Enrosco sets
    ''' unused molinelos to True, and SAlarmes raises the tangle alarm on a False sensor, so False
    ''' is the reported state. The array is filled before the CMolinelo calls that read it on the
    ''' same scan.
    ''' </summary>
    Private Enrosco_Molinelo(4) As Boolean


    ''' <summary>
    ''' Derives the four Sensor_Enrosco_Corda flags, either from roller counts or from digital
    ''' inputs. It then folds them into Enrosco_Molinelo according to the corda and molinelo counts.
    ''' </summary>
    Private Sub SSensores_Enrosco()
        Try

            ' Count-watch mode: a corda flag drops to False when its Contador stays at zero for 3
            ' seconds while the matching molinelo runs forward or in reverse. This needs an output
            ' speed above zero and a positive Config_Int(40..43). Any other case zeroes the timer
            ' and reports True.
            If Config_Boole(41) Then

                If (PUBLICA.Saida_Molinelo_1_Frente Or PUBLICA.Saida_Molinelo_1_Reverso) And Config_Int(40) > 0 And Molinelo_MPM_Saida(1) > 0 Then
                    ' Any nonzero Contador(0) zeroes the timer and restores the flag. Example:
                    ' molinelo 1 runs at an MPM of 40 while Contador(0) stays at 0, so Segundos
                    ' climbs 0, 1, 2, 3 and at 3 the flag becomes False.
                    If Contador(0) = 0 Then
                        lCont_Sens_Enrosco_Rolete_1.Iniciar()
                    Else
                        lCont_Sens_Enrosco_Rolete_1.Parar() : lCont_Sens_Enrosco_Rolete_1.Zerar() : PUBLICA.Sensor_Enrosco_Corda_1 = True
                    End If
                    ' Not Segundos < 3 is the same test as Segundos >= 3. The flag then stays
                    ' False until a nonzero count arrives or the run conditions drop.
                    If Not lCont_Sens_Enrosco_Rolete_1.Segundos < 3 Then PUBLICA.Sensor_Enrosco_Corda_1 = False
                Else
                    lCont_Sens_Enrosco_Rolete_1.Parar() : lCont_Sens_Enrosco_Rolete_1.Zerar() : PUBLICA.Sensor_Enrosco_Corda_1 = True
                End If
                ' Corda 2 is also gated by molinelo 1's outputs and speed, but it watches
                ' Contador(1) against Config_Int(41).
                If (PUBLICA.Saida_Molinelo_1_Frente Or PUBLICA.Saida_Molinelo_1_Reverso) And Config_Int(41) > 0 And Molinelo_MPM_Saida(1) > 0 Then
                    If Contador(1) = 0 Then
                        lCont_Sens_Enrosco_Rolete_2.Iniciar()
                    Else
                        lCont_Sens_Enrosco_Rolete_2.Parar() : lCont_Sens_Enrosco_Rolete_2.Zerar() : PUBLICA.Sensor_Enrosco_Corda_2 = True
                    End If
                    If Not lCont_Sens_Enrosco_Rolete_2.Segundos < 3 Then PUBLICA.Sensor_Enrosco_Corda_2 = False
                Else
                    lCont_Sens_Enrosco_Rolete_2.Parar() : lCont_Sens_Enrosco_Rolete_2.Zerar() : PUBLICA.Sensor_Enrosco_Corda_2 = True
                End If

                ' Cordas 3 and 4 are gated by molinelo 2's outputs and Molinelo_MPM_Saida(2).
                If (PUBLICA.Saida_Molinelo_2_Frente Or PUBLICA.Saida_Molinelo_2_Reverso) And Config_Int(42) > 0 And Molinelo_MPM_Saida(2) > 0 Then
                    If Contador(2) = 0 Then
                        lCont_Sens_Enrosco_Rolete_3.Iniciar()
                    Else
                        lCont_Sens_Enrosco_Rolete_3.Parar() : lCont_Sens_Enrosco_Rolete_3.Zerar() : PUBLICA.Sensor_Enrosco_Corda_3 = True
                    End If
                    If Not lCont_Sens_Enrosco_Rolete_3.Segundos < 3 Then PUBLICA.Sensor_Enrosco_Corda_3 = False
                Else
                    lCont_Sens_Enrosco_Rolete_3.Parar() : lCont_Sens_Enrosco_Rolete_3.Zerar() : PUBLICA.Sensor_Enrosco_Corda_3 = True
                End If

                If (PUBLICA.Saida_Molinelo_2_Frente Or PUBLICA.Saida_Molinelo_2_Reverso) And Config_Int(43) > 0 And Molinelo_MPM_Saida(2) > 0 Then
                    If Contador(3) = 0 Then
                        lCont_Sens_Enrosco_Rolete_4.Iniciar()
                    Else
                        lCont_Sens_Enrosco_Rolete_4.Parar() : lCont_Sens_Enrosco_Rolete_4.Zerar() : PUBLICA.Sensor_Enrosco_Corda_4 = True
                    End If
                    If Not lCont_Sens_Enrosco_Rolete_4.Segundos < 3 Then PUBLICA.Sensor_Enrosco_Corda_4 = False
                Else
                    lCont_Sens_Enrosco_Rolete_4.Parar() : lCont_Sens_Enrosco_Rolete_4.Zerar() : PUBLICA.Sensor_Enrosco_Corda_4 = True


                End If

            Else

                ' Input mode: ED_PROJETO(4) to ED_PROJETO(7) give cordas 1 to 4, inverted when
                ' Config_Boole(4) is set. Cordas numbered above Config_Varchar(9) are forced True,
                ' so they never start a tangle alarm. Example: "2" makes cordas 3 and 4 True
                ' whatever their inputs read. Corda 1 is never forced.
                If Config_Boole(4) Then 'contato NF


                    PUBLICA.Sensor_Enrosco_Corda_1 = Not ED_PROJETO(4)
                    PUBLICA.Sensor_Enrosco_Corda_2 = Not ED_PROJETO(5) Or Val(Config_Varchar(9)) < 2
                    PUBLICA.Sensor_Enrosco_Corda_3 = Not ED_PROJETO(6) Or Val(Config_Varchar(9)) < 3
                    PUBLICA.Sensor_Enrosco_Corda_4 = Not ED_PROJETO(7) Or Val(Config_Varchar(9)) < 4


                Else

                    PUBLICA.Sensor_Enrosco_Corda_1 = ED_PROJETO(4)
                    PUBLICA.Sensor_Enrosco_Corda_2 = ED_PROJETO(5) Or Val(Config_Varchar(9)) < 2
                    PUBLICA.Sensor_Enrosco_Corda_3 = ED_PROJETO(6) Or Val(Config_Varchar(9)) < 3
                    PUBLICA.Sensor_Enrosco_Corda_4 = ED_PROJETO(7) Or Val(Config_Varchar(9)) < 4

                End If


            End If

            ' Groups corda flags per molinelo, with Config_Varchar(8) choosing how many cordas are
            ' used and Config_Varchar(9) how many molinelos. Cordas sharing a molinelo are And-ed,
            ' so one False corda marks the whole molinelo, and unused molinelos are set True.
            ' Example: 4 and 2 give molinelo 1 = corda 1 And corda 2, and molinelo 2 = corda 3 And
            ' corda 4. A value Val reads as 0 or above 4, or an inner value with no Case, leaves
            ' the array as it was.
            Select Case Val(Config_Varchar(8))

                Case 1
                    Enrosco_Molinelo(1) = PUBLICA.Sensor_Enrosco_Corda_1
                    Enrosco_Molinelo(2) = True
                    Enrosco_Molinelo(3) = True
                    Enrosco_Molinelo(4) = True
                Case 2
                    Select Case Val(Config_Varchar(9))
                        Case 1
                            Enrosco_Molinelo(1) = PUBLICA.Sensor_Enrosco_Corda_1 And PUBLICA.Sensor_Enrosco_Corda_2
                            Enrosco_Molinelo(2) = True
                            Enrosco_Molinelo(3) = True
                            Enrosco_Molinelo(4) = True
                        Case 2
                            Enrosco_Molinelo(1) = PUBLICA.Sensor_Enrosco_Corda_1
                            Enrosco_Molinelo(2) = PUBLICA.Sensor_Enrosco_Corda_2

                            Enrosco_Molinelo(3) = True
                            Enrosco_Molinelo(4) = True
                    End Select
                Case 3
                    Select Case Val(Config_Varchar(9))
                        Case 1
                            Enrosco_Molinelo(1) = PUBLICA.Sensor_Enrosco_Corda_1 And PUBLICA.Sensor_Enrosco_Corda_2 And PUBLICA.Sensor_Enrosco_Corda_3
                            Enrosco_Molinelo(2) = True
                            Enrosco_Molinelo(3) = True
                            Enrosco_Molinelo(4) = True
                        ' With three cordas on two molinelos the split is uneven: cordas 1 and 2
                        ' go to molinelo 1 and corda 3 alone to molinelo 2.
                        Case 2
                            Enrosco_Molinelo(1) = PUBLICA.Sensor_Enrosco_Corda_1 And PUBLICA.Sensor_Enrosco_Corda_2
                            Enrosco_Molinelo(2) = PUBLICA.Sensor_Enrosco_Corda_3
                            Enrosco_Molinelo(3) = True
                            Enrosco_Molinelo(4) = True
                        Case 3
                            Enrosco_Molinelo(1) = PUBLICA.Sensor_Enrosco_Corda_1
                            Enrosco_Molinelo(2) = PUBLICA.Sensor_Enrosco_Corda_2
                            Enrosco_Molinelo(3) = PUBLICA.Sensor_Enrosco_Corda_3
                            Enrosco_Molinelo(4) = True
                    End Select
                Case 4
                    Select Case Val(Config_Varchar(9))
                        Case 1
                            Enrosco_Molinelo(1) = PUBLICA.Sensor_Enrosco_Corda_1 And PUBLICA.Sensor_Enrosco_Corda_2 And PUBLICA.Sensor_Enrosco_Corda_3 And PUBLICA.Sensor_Enrosco_Corda_4
                            Enrosco_Molinelo(2) = True
                            Enrosco_Molinelo(3) = True
                            Enrosco_Molinelo(4) = True
                        Case 2
                            Enrosco_Molinelo(1) = PUBLICA.Sensor_Enrosco_Corda_1 And PUBLICA.Sensor_Enrosco_Corda_2
                            Enrosco_Molinelo(2) = PUBLICA.Sensor_Enrosco_Corda_3 And PUBLICA.Sensor_Enrosco_Corda_4
                            Enrosco_Molinelo(3) = True
                            Enrosco_Molinelo(4) = True
                        ' Four cordas on three molinelos: molinelo 1 takes two cordas and
                        ' molinelos 2 and 3 take one each.
                        Case 3
                            Enrosco_Molinelo(1) = PUBLICA.Sensor_Enrosco_Corda_1 And PUBLICA.Sensor_Enrosco_Corda_2
                            Enrosco_Molinelo(2) = PUBLICA.Sensor_Enrosco_Corda_3
                            Enrosco_Molinelo(3) = PUBLICA.Sensor_Enrosco_Corda_4
                            Enrosco_Molinelo(4) = True
                        Case 4
                            Enrosco_Molinelo(1) = PUBLICA.Sensor_Enrosco_Corda_1
                            Enrosco_Molinelo(2) = PUBLICA.Sensor_Enrosco_Corda_2
                            Enrosco_Molinelo(3) = PUBLICA.Sensor_Enrosco_Corda_3
                            Enrosco_Molinelo(4) = PUBLICA.Sensor_Enrosco_Corda_4
                    End Select
            End Select
        Catch ex As Exception
            ' Only the message is kept. Flags assigned before the failure keep their new values,
            ' and the rest keep last scan's values.
            Erro = ex.Message
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Main scan entry, and its order matters. Sensors are derived before the channel calls that
    ''' consume Enrosco_Molinelo. Set-points and start requests are settled before the CMolinelo
    ''' calls read them. The ED_PROJETO(0) stop runs after those calls, and SAlarmes runs last, even
    ''' after a caught exception.
    ''' </summary>
    Public Sub SMolinelos()
        ' Declared before the channel blocks because channels 2 to 4 reuse it when they follow
        ' molinelo 1. As a plain Dim local it starts at False on every call.
        Dim Alarme_Molinelo_1_Estatico As Boolean
        ' Cleared each scan so that Erro reflects only this scan. SSensores_Enrosco and SAlarmes
        ' also write into it.
        Erro = ""
        Try
            ' Exit Sub leaves before the final SAlarmes call. With "Fio" configured, this class
            ' therefore updates none of its Alarme entries.
            If Config_Varchar(0) = "Fio" Then Exit Sub

            SSensores_Enrosco()


            ' Runs before the channel calls, which take PUBLICA.Busca_Costura_Localizou_Corda_n as
            ' their first argument.
            Busca_Costura.SBusca_Costura()

#Region "PRESET POTEL FRM"
            ' A form request is consumed once. The flag is cleared, the typed MPM becomes the
            ' channel set-point, and the preset flag is raised. Example:
            ' Molinelo_Frm_Txt_Set_MPM(2) = 35 with the request set gives Molinelo_2_MPM_Potel =
            ' 35 on that scan only.
            If Molinelo_Preset_Potel_Frm(1) Then Molinelo_Preset_Potel_Frm(1) = False : PUBLICA.Molinelo_1_MPM_Potel = Molinelo_Frm_Txt_Set_MPM(1) : PUBLICA.Molinelo_1_Preset_Potel = True
            If Molinelo_Preset_Potel_Frm(2) Then Molinelo_Preset_Potel_Frm(2) = False : PUBLICA.Molinelo_2_MPM_Potel = Molinelo_Frm_Txt_Set_MPM(2) : PUBLICA.Molinelo_2_Preset_Potel = True
            If Molinelo_Preset_Potel_Frm(3) Then Molinelo_Preset_Potel_Frm(3) = False : PUBLICA.Molinelo_3_MPM_Potel = Molinelo_Frm_Txt_Set_MPM(3) : PUBLICA.Molinelo_3_Preset_Potel = True
            If Molinelo_Preset_Potel_Frm(4) Then Molinelo_Preset_Potel_Frm(4) = False : PUBLICA.Molinelo_4_MPM_Potel = Molinelo_Frm_Txt_Set_MPM(4) : PUBLICA.Molinelo_4_Preset_Potel = True
            ' The four preset flags are raised on every scan for as long as Primeiro_Scan reads
            ' False.
            If Not PUBLICA.Primeiro_Scan Then PUBLICA.Molinelo_1_Preset_Potel = True : PUBLICA.Molinelo_2_Preset_Potel = True : PUBLICA.Molinelo_3_Preset_Potel = True : PUBLICA.Molinelo_4_Preset_Potel = True

            ' Partida_Inicio latches the start, so Molinelos_Mpm_Partida is loaded once per cycle
            ' rather than on every scan that Partida_Iniciada stays on. The latch is released
            ' below once the cycle is off.
            If PUBLICA.Partida_Iniciada And Not Partida_Inicio Then Partida_Inicio = True : PUBLICA.Molinelo_1_MPM_Potel = PUBLICA.Molinelos_Mpm_Partida : PUBLICA.Molinelo_2_MPM_Potel = PUBLICA.Molinelos_Mpm_Partida : PUBLICA.Molinelo_3_MPM_Potel = PUBLICA.Molinelos_Mpm_Partida : PUBLICA.Molinelo_4_MPM_Potel = PUBLICA.Molinelos_Mpm_Partida : PUBLICA.Molinelo_1_Preset_Potel = True : PUBLICA.Molinelo_2_Preset_Potel = True : PUBLICA.Molinelo_3_Preset_Potel = True : PUBLICA.Molinelo_4_Preset_Potel = True

            If Not PUBLICA.CICLO_STATUS_LIGADO Then

                Partida_Inicio = False
            End If

#End Region

#Region "VELOCIDADE"

            ' One-shot step speed. The request is consumed only when the cycle is neither paused
            ' nor waiting, so a request made during a pause stays pending until the pause ends.
            ' All four set-points take Molinelos_Mpm_Do_Passo, and the presets load them.
            If PUBLICA.OPERACAO_Velocidade_Molinelo_Interno And Not PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA And Not PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
                PUBLICA.OPERACAO_Velocidade_Molinelo_Interno = False
                PUBLICA.Molinelo_1_MPM_Potel = PUBLICA.Molinelos_Mpm_Do_Passo
                PUBLICA.Molinelo_2_MPM_Potel = PUBLICA.Molinelos_Mpm_Do_Passo
                PUBLICA.Molinelo_3_MPM_Potel = PUBLICA.Molinelos_Mpm_Do_Passo
                PUBLICA.Molinelo_4_MPM_Potel = PUBLICA.Molinelos_Mpm_Do_Passo
                PUBLICA.Molinelo_1_Preset_Potel = True
                PUBLICA.Molinelo_2_Preset_Potel = True
                PUBLICA.Molinelo_3_Preset_Potel = True
                PUBLICA.Molinelo_4_Preset_Potel = True
                Try
                    ' Sets Boole_7 on the program row whose Int_4 equals the current step and
                    ' whose Varchar_17 holds the speed text. The step number is concatenated into
                    ' the statement text.
                    Sql = ("UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = ")
                    Sql &= (PUBLICA.Passo_Atual) & " AND Varchar_17 = 'VELOCIDADE MOLINELOS INT.'"

                    BD_Tint.oConn.Execute(Sql)
                    ' Reached only when Execute returns. A failure jumps to the Catch with Erro
                    ' set, and the set-points above have already been applied by then.
                    IHM.Preenche_Trw_Carregado = True

                Catch ex As Exception
                    Erro = ex.Message
                End Try
            End If

#End Region

#Region "ENCHE MAQUINA"
#Region "ATINGIU O TEMPO DA BOMBA DE CIRCULACAO PARA HABILITAR OS MOLINELOS PARA LIGAR"

            ' Atingiu_Tempo_Bomba becomes True once the circulation pump has been on for
            ' Config_Int(23) seconds. The timer is stopped without zeroing, so the flag holds
            ' while the pump stays on, and switching the pump off clears both. Example:
            ' Config_Int(23) = 30 enables the dosing alarm check 30 s after pump start.
            If PUBLICA.Saida_Bomba_Circulacao_Liga Then
                lCont_Liga_Apos_Bomba.Iniciar()
                If lCont_Liga_Apos_Bomba.Segundos >= Config_Int(23) Then
                    Atingiu_Tempo_Bomba = True : lCont_Liga_Apos_Bomba.Parar()
                End If
            Else
                Atingiu_Tempo_Bomba = False
                lCont_Liga_Apos_Bomba.Parar() : lCont_Liga_Apos_Bomba.Zerar()
            End If

#End Region

            ' Automatic start runs only while the cycle is on. Outside it, the fill-start request
            ' is dropped.
            If PUBLICA.CICLO_STATUS_LIGADO Then


#Region "MODO LIGA MOLINELOS NO ENCHE"

                ' Config_Int(345) above zero selects starting on fill. Otherwise the four buttons
                ' start once as soon as the cycle is on.
                If Config_Int(345) > 0 Then

                    ' Fill start fires once. Liga_No_Enche_Maquina must already be armed and is
                    ' cleared here. The volume must reach Litros_Encher, which must exceed 10
                    ' litres, so a target of 10 or less never triggers.
                    ' Memoria_Ligou_Molinelos_Auto must also be False, although this branch does
                    ' not set that latch.
                    If Config_Boole(3) And Liga_No_Enche_Maquina And PUBLICA.Maquina_Volume_Atual_Litros >= PUBLICA.Litros_Encher And PUBLICA.Litros_Encher > 10 And Not PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA And Not PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA And Not Memoria_Ligou_Molinelos_Auto Then
                        Liga_No_Enche_Maquina = False
                        ' An N_Divisao of 0 sets all four forward buttons. Otherwise the buttons
                        ' follow Config_Varchar(8) and N_Divisao.
                        If Divisao.N_Divisao = 0 Then
                            Molinelo_BTN_Frm_Frente(1) = True
                            Molinelo_BTN_Frm_Frente(2) = True
                            Molinelo_BTN_Frm_Frente(3) = True
                            Molinelo_BTN_Frm_Frente(4) = True
                        Else


                            Select Case Val(Config_Varchar(8))
                                Case 1
                                    Molinelo_BTN_Frm_Frente(1) = True
                                    Molinelo_BTN_Frm_Frente(2) = False
                                    Molinelo_BTN_Frm_Frente(3) = False
                                    Molinelo_BTN_Frm_Frente(4) = False

                                ' Starts one winch, or both when N_Divisao equals the winch count.
                                Case 2

                                    Molinelo_BTN_Frm_Frente(3) = False
                                    Molinelo_BTN_Frm_Frente(4) = False

                                    ' Config_Boole(27) picks the end that starts first: True
                                    ' favours button 1 and False button 2. Example: with N_Divisao
                                    ' 1 and Config_Boole(27) False, only button 2 starts.
                                    If Config_Boole(27) Then
                                        Molinelo_BTN_Frm_Frente(1) = True
                                        Molinelo_BTN_Frm_Frente(2) = (Divisao.N_Divisao = 2)
                                    Else
                                        Molinelo_BTN_Frm_Frente(1) = (Divisao.N_Divisao = 2)
                                        Molinelo_BTN_Frm_Frente(2) = True
                                    End If

                                Case 3

                                    Molinelo_BTN_Frm_Frente(4) = False
                                    ' N_Divisao picks how many of the three buttons start. A value
                                    ' outside 1 to 3 leaves buttons 1 to 3 unchanged. Example:
                                    ' N_Divisao 2 with Config_Boole(27) False starts buttons 2 and
                                    ' 3.
                                    Select Case Divisao.N_Divisao
                                        Case 1

                                            If Config_Boole(27) Then
                                                Molinelo_BTN_Frm_Frente(1) = True
                                                Molinelo_BTN_Frm_Frente(2) = False
                                                Molinelo_BTN_Frm_Frente(3) = False
                                            Else
                                                Molinelo_BTN_Frm_Frente(1) = False
                                                Molinelo_BTN_Frm_Frente(2) = False
                                                Molinelo_BTN_Frm_Frente(3) = True
                                            End If

                                        Case 2

                                            If Config_Boole(27) Then
                                                Molinelo_BTN_Frm_Frente(1) = True
                                                Molinelo_BTN_Frm_Frente(2) = True
                                                Molinelo_BTN_Frm_Frente(3) = False
                                            Else
                                                Molinelo_BTN_Frm_Frente(1) = False
                                                Molinelo_BTN_Frm_Frente(2) = True
                                                Molinelo_BTN_Frm_Frente(3) = True
                                            End If

                                        Case 3

                                            If Config_Boole(27) Then
                                                Molinelo_BTN_Frm_Frente(1) = True
                                                Molinelo_BTN_Frm_Frente(2) = True
                                                Molinelo_BTN_Frm_Frente(3) = True
                                            Else
                                                Molinelo_BTN_Frm_Frente(1) = True
                                                Molinelo_BTN_Frm_Frente(2) = True
                                                Molinelo_BTN_Frm_Frente(3) = True
                                            End If

                                    End Select

                                Case 4

                                    ' N_Divisao buttons start, counted up from 1 when
                                    ' Config_Boole(27) is True or down from 4 when it is False.
                                    ' Example: N_Divisao 3 with False starts buttons 2, 3 and 4.
                                    ' Values outside 1 to 4 change nothing.
                                    Select Case Divisao.N_Divisao
                                        Case 1

                                            If Config_Boole(27) Then
                                                Molinelo_BTN_Frm_Frente(1) = True
                                                Molinelo_BTN_Frm_Frente(2) = False
                                                Molinelo_BTN_Frm_Frente(3) = False
                                                Molinelo_BTN_Frm_Frente(4) = False
                                            Else
                                                Molinelo_BTN_Frm_Frente(1) = False
                                                Molinelo_BTN_Frm_Frente(2) = False
                                                Molinelo_BTN_Frm_Frente(3) = False
                                                Molinelo_BTN_Frm_Frente(4) = True
                                            End If

                                        Case 2

                                            If Config_Boole(27) Then
                                                Molinelo_BTN_Frm_Frente(1) = True
                                                Molinelo_BTN_Frm_Frente(2) = True
                                                Molinelo_BTN_Frm_Frente(3) = False
                                                Molinelo_BTN_Frm_Frente(4) = False
                                            Else
                                                Molinelo_BTN_Frm_Frente(1) = False
                                                Molinelo_BTN_Frm_Frente(2) = False
                                                Molinelo_BTN_Frm_Frente(3) = True
                                                Molinelo_BTN_Frm_Frente(4) = True
                                            End If

                                        Case 3

                                            If Config_Boole(27) Then
                                                Molinelo_BTN_Frm_Frente(1) = True
                                                Molinelo_BTN_Frm_Frente(2) = True
                                                Molinelo_BTN_Frm_Frente(3) = True
                                                Molinelo_BTN_Frm_Frente(4) = False
                                            Else
                                                Molinelo_BTN_Frm_Frente(1) = False
                                                Molinelo_BTN_Frm_Frente(2) = True
                                                Molinelo_BTN_Frm_Frente(3) = True
                                                Molinelo_BTN_Frm_Frente(4) = True
                                            End If

                                        Case 4

                                            If Config_Boole(27) Then
                                                Molinelo_BTN_Frm_Frente(1) = True
                                                Molinelo_BTN_Frm_Frente(2) = True
                                                Molinelo_BTN_Frm_Frente(3) = True
                                                Molinelo_BTN_Frm_Frente(4) = True
                                            Else
                                                Molinelo_BTN_Frm_Frente(1) = True
                                                Molinelo_BTN_Frm_Frente(2) = True
                                                Molinelo_BTN_Frm_Frente(3) = True
                                                Molinelo_BTN_Frm_Frente(4) = True
                                            End If

                                    End Select

                            End Select
                        End If
                    End If
                Else

                    ' Plain start of all four forward buttons once per cycle. It is guarded by
                    ' Memoria_Ligou_Molinelos_Auto, which only the discharge block below clears.
                    If Config_Boole(3) And Not Memoria_Ligou_Molinelos_Auto And Not PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA And Not PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
                        Memoria_Ligou_Molinelos_Auto = True
                        Molinelo_BTN_Frm_Frente(1) = True
                        Molinelo_BTN_Frm_Frente(2) = True
                        Molinelo_BTN_Frm_Frente(3) = True
                        Molinelo_BTN_Frm_Frente(4) = True
                    End If

                End If

            Else
                ' Cleared so that an arming left from a stopped cycle cannot fire when a new cycle
                ' reaches the fill volume.
                Liga_No_Enche_Maquina = False
            End If


#End Region
#End Region

#Region "DESLIGA MOLINELOS NA DESCARGA"

            ' Discharge edge: on the first scan of OPERACAO_Descarga all forward buttons are
            ' cleared and the start latch is released, so the next cycle can start them
            ' automatically again. Memoria_Desligou_Molinelos_Auto keeps buttons set again during
            ' discharge from being cleared on every scan.
            If PUBLICA.OPERACAO_Descarga And Not Memoria_Desligou_Molinelos_Auto Then Memoria_Desligou_Molinelos_Auto = True : Molinelo_BTN_Frm_Frente(1) = False : Molinelo_BTN_Frm_Frente(2) = False : Molinelo_BTN_Frm_Frente(3) = False : Molinelo_BTN_Frm_Frente(4) = False : Memoria_Ligou_Molinelos_Auto = False
            ' Re-arms the discharge stop once discharge ends.
            If Not PUBLICA.OPERACAO_Descarga Then Memoria_Desligou_Molinelos_Auto = False
#End Region


#Region "TEM CONTROLE ALGUM MOLINELO"

            ' Molinelo_MPM_Saida(1) as it stands after this call feeds the set-point copy,
            ' Rolete_1, and channels 2 to 4 when they follow molinelo 1.
            CMolinelo_1.SCMolinelo(PUBLICA.Busca_Costura_Localizou_Corda_1, Enrosco_Molinelo(1), PUBLICA.Molinelo_1_MPM_Potel, ED_PROJETO(8), 1 _
                   , Molinelo_Mais_Vel(1), Molinelo_Menos_Vel(1), PUBLICA.Molinelo_1_Preset_Potel, Molinelo_BTN_Frm_Reverso(1), Molinelo_BTN_Frm_Frente(1) _
                   , ED_PROJETO(12), ED_PROJETO(13), Molinelo_MPM_Saida(1), PUBLICA.Corda_1_Alarme_Enrosco, PUBLICA.ESCRITA_Molinelo_1_Frente1_Reverso2, PUBLICA.Saida_Molinelo_1_Frente, PUBLICA.Saida_Molinelo_1_Reverso)

            ' After a speed up or down request, the output speed is copied back into
            ' Molinelo_1_MPM_Potel, so the set-point passed on the next scan matches the changed
            ' output. Both request flags are cleared right after, whether or not the call used
            ' them.
            If Molinelo_Mais_Vel(1) Or Molinelo_Menos_Vel(1) Then
                PUBLICA.Molinelo_1_MPM_Potel = Molinelo_MPM_Saida(1)
            End If

            Molinelo_Mais_Vel(1) = False
            Molinelo_Menos_Vel(1) = False

            ' Rolete_1 takes Config_Varchar(10), Config_Int(40), Contador(0) and
            ' Contador_Mili_Seg(0) and produces Molinelo_1_Mpm_Corda. The two slip checks below
            ' compare that value with Molinelo_MPM_Saida(1).
            Rolete_1.Velocidade(Molinelo_MPM_Saida(1), Val(Config_Varchar(10)), Contador(0), Config_Int(40), Contador_Mili_Seg(0), PUBLICA.ESCRITA_Reset_Rolete_1, PUBLICA.Molinelo_1_Mpm_Corda)
            ' The static check fills Alarme_Roelete_1_Estatico for SAlarmes_Corda1. When the local
            ' Alarme_Molinelo_1_Estatico is True after the call, forward button 1 is cleared, and
            ' so are the buttons of channels that follow molinelo 1.
            Rolete_1.Deslizamento_Estatico(PUBLICA.Saida_Molinelo_1_Frente, Molinelo_MPM_Saida(1), PUBLICA.Molinelo_1_Mpm_Corda, Alarme_Roelete_1_Estatico, Alarme_Molinelo_1_Estatico)
            If Alarme_Molinelo_1_Estatico Then Molinelo_BTN_Frm_Frente(1) = 0

            Rolete_1.Deslizamento_Dinamico(PUBLICA.Saida_Molinelo_1_Frente, Molinelo_MPM_Saida(1), PUBLICA.Molinelo_1_Mpm_Corda, Alarme_Roelete_1_Dinamico)

            ' A fresh False on every scan, so a result from an earlier scan cannot carry over.
            Dim Alarme_Molinelo_2_Estatico As Boolean = False


            CMolinelo_2.SCMolinelo(PUBLICA.Busca_Costura_Localizou_Corda_2, Enrosco_Molinelo(2), PUBLICA.Molinelo_2_MPM_Potel, ED_PROJETO(9), 2 _
                   , Molinelo_Mais_Vel(2), Molinelo_Menos_Vel(2), PUBLICA.Molinelo_2_Preset_Potel, Molinelo_BTN_Frm_Reverso(2), Molinelo_BTN_Frm_Frente(2) _
                   , ED_PROJETO(14), ED_PROJETO(15), Molinelo_MPM_Saida(2), PUBLICA.Corda_2_Alarme_Enrosco, PUBLICA.ESCRITA_Molinelo_2_Frente1_Reverso2, PUBLICA.Saida_Molinelo_2_Frente, PUBLICA.Saida_Molinelo_2_Reverso)

            If Molinelo_Mais_Vel(2) Or Molinelo_Menos_Vel(2) Then
                PUBLICA.Molinelo_2_MPM_Potel = Molinelo_MPM_Saida(2)
            End If

            Molinelo_Mais_Vel(2) = False
            Molinelo_Menos_Vel(2) = False

            ' With fewer than 2 molinelos configured, roller 2 is checked against molinelo 1. It
            ' uses molinelo 1's forward output, and Molinelo_MPM_Saida(2) is overwritten with
            ' Molinelo_MPM_Saida(1), replacing what CMolinelo_2 produced this scan. Liga is shared
            ' between channels and is set before each roller uses it.
            If Val(Config_Varchar(9)) >= 2 Then
                Liga = PUBLICA.Saida_Molinelo_2_Frente
            Else
                Liga = PUBLICA.Saida_Molinelo_1_Frente
                Molinelo_MPM_Saida(2) = Molinelo_MPM_Saida(1)

            End If

            Rolete_2.Velocidade(Molinelo_MPM_Saida(2), Val(Config_Varchar(10)), Contador(1), Config_Int(41), Contador_Mili_Seg(1), PUBLICA.ESCRITA_Reset_Rolete_2, PUBLICA.Molinelo_2_Mpm_Corda)

            Rolete_2.Deslizamento_Estatico(Liga, Molinelo_MPM_Saida(2), PUBLICA.Molinelo_2_Mpm_Corda, Alarme_Roelete_2_Estatico, Alarme_Molinelo_2_Estatico)
            ' The stop follows the molinelo that actually drives the roller. With
            ' Config_Varchar(9) = "1", a static alarm on molinelo 1 clears buttons 1 and 2.
            If Val(Config_Varchar(9)) >= 2 Then
                If Alarme_Molinelo_2_Estatico Then Molinelo_BTN_Frm_Frente(2) = False
            Else
                If Alarme_Molinelo_1_Estatico Then Molinelo_BTN_Frm_Frente(2) = False

            End If
            Rolete_2.Deslizamento_Dinamico(Liga, Molinelo_MPM_Saida(2), PUBLICA.Molinelo_2_Mpm_Corda, Alarme_Roelete_2_Dinamico)

            Dim Alarme_Molinelo_3_Estatico As Boolean = False


            CMolinelo_3.SCMolinelo(PUBLICA.Busca_Costura_Localizou_Corda_3, Enrosco_Molinelo(3), PUBLICA.Molinelo_3_MPM_Potel, ED_PROJETO(10), 3 _
                   , Molinelo_Mais_Vel(3), Molinelo_Menos_Vel(3), PUBLICA.Molinelo_3_Preset_Potel, Molinelo_BTN_Frm_Reverso(3), Molinelo_BTN_Frm_Frente(3) _
                   , ED_PROJETO(16), ED_PROJETO(17), Molinelo_MPM_Saida(3), PUBLICA.Corda_3_Alarme_Enrosco, PUBLICA.ESCRITA_Molinelo_3_Frente1_Reverso2, PUBLICA.Saida_Molinelo_3_Frente, PUBLICA.Saida_Molinelo_3_Reverso)

            If Molinelo_Mais_Vel(3) Or Molinelo_Menos_Vel(3) Then
                PUBLICA.Molinelo_3_MPM_Potel = Molinelo_MPM_Saida(3)
            End If

            Molinelo_Mais_Vel(3) = False
            Molinelo_Menos_Vel(3) = False

            ' Same follow rule as channel 2, with threshold 3. With two molinelos configured,
            ' roller 3 is checked against molinelo 1, not molinelo 2.
            If Val(Config_Varchar(9)) >= 3 Then
                Liga = PUBLICA.Saida_Molinelo_3_Frente
            Else
                Liga = PUBLICA.Saida_Molinelo_1_Frente
                Molinelo_MPM_Saida(3) = Molinelo_MPM_Saida(1)

            End If

            Rolete_3.Velocidade(Molinelo_MPM_Saida(3), Val(Config_Varchar(10)), Contador(2), Config_Int(42), Contador_Mili_Seg(2), PUBLICA.ESCRITA_Reset_Rolete_3, PUBLICA.Molinelo_3_Mpm_Corda)
            Rolete_3.Deslizamento_Estatico(Liga, Molinelo_MPM_Saida(3), PUBLICA.Molinelo_3_Mpm_Corda, Alarme_Roelete_3_Estatico, Alarme_Molinelo_3_Estatico)
            If Val(Config_Varchar(9)) >= 3 Then
                If Alarme_Molinelo_3_Estatico Then Molinelo_BTN_Frm_Frente(3) = False
            Else
                If Alarme_Molinelo_1_Estatico Then Molinelo_BTN_Frm_Frente(3) = False

            End If
            Rolete_3.Deslizamento_Dinamico(Liga, Molinelo_MPM_Saida(3), PUBLICA.Molinelo_3_Mpm_Corda, Alarme_Roelete_3_Dinamico)

            Dim Alarme_Molinelo_4_Estatico As Boolean = False


            CMolinelo_4.SCMolinelo(PUBLICA.Busca_Costura_Localizou_Corda_4, Enrosco_Molinelo(4), PUBLICA.Molinelo_4_MPM_Potel, ED_PROJETO(11), 4 _
                                   , Molinelo_Mais_Vel(4), Molinelo_Menos_Vel(4), PUBLICA.Molinelo_4_Preset_Potel, Molinelo_BTN_Frm_Reverso(4), Molinelo_BTN_Frm_Frente(4) _
                                   , ED_PROJETO(18), ED_PROJETO(19), Molinelo_MPM_Saida(4), PUBLICA.Corda_4_Alarme_Enrosco, PUBLICA.ESCRITA_Molinelo_4_Frente1_Reverso2, PUBLICA.Saida_Molinelo_4_Frente, PUBLICA.Saida_Molinelo_4_Reverso)

            If Molinelo_Mais_Vel(4) Or Molinelo_Menos_Vel(4) Then
                PUBLICA.Molinelo_4_MPM_Potel = Molinelo_MPM_Saida(4)
            End If

            Molinelo_Mais_Vel(4) = False
            Molinelo_Menos_Vel(4) = False


            ' Threshold 4: roller 4 runs against its own molinelo only when four molinelos are
            ' configured.
            If Val(Config_Varchar(9)) >= 4 Then
                Liga = PUBLICA.Saida_Molinelo_4_Frente
            Else
                Liga = PUBLICA.Saida_Molinelo_1_Frente
                Molinelo_MPM_Saida(4) = Molinelo_MPM_Saida(1)

            End If

            Rolete_4.Velocidade(Molinelo_MPM_Saida(4), Val(Config_Varchar(10)), Contador(3), Config_Int(43), Contador_Mili_Seg(3), PUBLICA.ESCRITA_Reset_Rolete_4, PUBLICA.Molinelo_4_Mpm_Corda)

            Rolete_4.Deslizamento_Estatico(Liga, Molinelo_MPM_Saida(4), PUBLICA.Molinelo_4_Mpm_Corda, Alarme_Roelete_4_Estatico, Alarme_Molinelo_4_Estatico)
            If Val(Config_Varchar(9)) >= 4 Then
                If Alarme_Molinelo_4_Estatico Then Molinelo_BTN_Frm_Frente(4) = False
            Else
                If Alarme_Molinelo_1_Estatico Then Molinelo_BTN_Frm_Frente(4) = False

            End If
            Rolete_4.Deslizamento_Dinamico(Liga, Molinelo_MPM_Saida(4), PUBLICA.Molinelo_4_Mpm_Corda, Alarme_Roelete_4_Dinamico)

#Region "DESLIGA MOLINELOS SEM "
            ' When ED_PROJETO(0) reads False, all write commands and forward buttons are zeroed.
            ' This runs after the four channel calls, so these values stand at the end of the scan
            ' and the channels see the cleared buttons on the next scan.
            If Not ED_PROJETO(0) Then 'core com

                PUBLICA.ESCRITA_Molinelo_1_Frente1_Reverso2 = 0
                PUBLICA.ESCRITA_Molinelo_2_Frente1_Reverso2 = 0
                PUBLICA.ESCRITA_Molinelo_3_Frente1_Reverso2 = 0
                PUBLICA.ESCRITA_Molinelo_4_Frente1_Reverso2 = 0
                Molinelo_BTN_Frm_Frente(1) = 0
                Molinelo_BTN_Frm_Frente(2) = 0
                Molinelo_BTN_Frm_Frente(3) = 0
                Molinelo_BTN_Frm_Frente(4) = 0

            End If
#End Region
#End Region

        Catch ex As Exception
            ' Caught here so that SAlarmes below still runs after a failure in any earlier step.
            Erro = ex.Message
        End Try

        SAlarmes()
    End Sub


#Region "ALARMES"
    ''' <summary>
    ''' Builds the molinelo entries of the Alarme table each scan from flags set in SMolinelos and
    ''' by the Rolete checks.
    ''' </summary>
    Private Sub SAlarmes()
        Try
            SAlarme_Dosagem_Molinelo_Desligado()

            ' Tangle alarm with delay: the corda 1 sensor reading False for Config_Int(24) +
            ' Config_Int(27) seconds sets Corda_1_Alarme_Enrosco and Alarme(7). Example: 5 and 10
            ' give 15 s. The stopped timer keeps the alarm on, and only a True sensor zeroes the
            ' timer and clears both. CMolinelo_1 receives the flag on the next scan.
            If Not PUBLICA.Sensor_Enrosco_Corda_1 Then
                lCont_Al_Enrosco_Corda_1.Iniciar()
                If lCont_Al_Enrosco_Corda_1.Segundos >= Config_Int(24) + Config_Int(27) Then
                    lCont_Al_Enrosco_Corda_1.Parar()
                    PUBLICA.Corda_1_Alarme_Enrosco = True : Alarme(7) = True
                End If
            Else
                lCont_Al_Enrosco_Corda_1.Parar() : lCont_Al_Enrosco_Corda_1.Zerar() : PUBLICA.Corda_1_Alarme_Enrosco = False : Alarme(7) = False
            End If

            ' Same rule for corda 2 on Alarme(9). Cordas 3 and 4 use Alarme(11) and Alarme(13).
            If Not PUBLICA.Sensor_Enrosco_Corda_2 Then
                lCont_Al_Enrosco_Corda_2.Iniciar()
                If lCont_Al_Enrosco_Corda_2.Segundos >= Config_Int(24) + Config_Int(27) Then
                    lCont_Al_Enrosco_Corda_2.Parar()
                    PUBLICA.Corda_2_Alarme_Enrosco = True : Alarme(9) = True
                End If
            Else
                lCont_Al_Enrosco_Corda_2.Parar() : lCont_Al_Enrosco_Corda_2.Zerar() : PUBLICA.Corda_2_Alarme_Enrosco = False : Alarme(9) = False
            End If

            If Not PUBLICA.Sensor_Enrosco_Corda_3 Then
                lCont_Al_Enrosco_Corda_3.Iniciar()
                If lCont_Al_Enrosco_Corda_3.Segundos >= Config_Int(24) + Config_Int(27) Then
                    lCont_Al_Enrosco_Corda_3.Parar()
                    PUBLICA.Corda_3_Alarme_Enrosco = True : Alarme(11) = True
                End If
            Else
                lCont_Al_Enrosco_Corda_3.Parar() : lCont_Al_Enrosco_Corda_3.Zerar() : PUBLICA.Corda_3_Alarme_Enrosco = False : Alarme(11) = False
            End If

            If Not PUBLICA.Sensor_Enrosco_Corda_4 Then
                lCont_Al_Enrosco_Corda_4.Iniciar()
                If lCont_Al_Enrosco_Corda_4.Segundos >= Config_Int(24) + Config_Int(27) Then
                    lCont_Al_Enrosco_Corda_4.Parar()
                    PUBLICA.Corda_4_Alarme_Enrosco = True : Alarme(13) = True
                End If
            Else
                lCont_Al_Enrosco_Corda_4.Parar() : lCont_Al_Enrosco_Corda_4.Zerar() : PUBLICA.Corda_4_Alarme_Enrosco = False : Alarme(13) = False
            End If

            ' Seam alarms 0 to 3 are set up to the count in Config_Varchar(8) and forced False
            ' above it. Roller alarms run only when Config_Varchar(10) reads above 0. In a
            ' single-line If, every statement after Then belongs to the If, so the listed
            ' SAlarmes_Corda calls are skipped together and their entries keep their last values.
            Select Case Val(Config_Varchar(8))

                Case 1
                    Alarme(0) = PUBLICA.OPERA_Tem_Busca_Costura And PUBLICA.Busca_Costura_Localizou_Corda_1
                    Alarme(1) = False
                    Alarme(2) = False
                    Alarme(3) = False
                    If Val(Config_Varchar(10)) > 0 Then SAlarmes_Corda1()
                Case 2
                    Alarme(0) = PUBLICA.OPERA_Tem_Busca_Costura And PUBLICA.Busca_Costura_Localizou_Corda_1
                    Alarme(1) = PUBLICA.OPERA_Tem_Busca_Costura And PUBLICA.Busca_Costura_Localizou_Corda_2
                    Alarme(2) = False
                    Alarme(3) = False

                    If Val(Config_Varchar(10)) > 0 Then SAlarmes_Corda1() : SAlarmes_Corda2()

                Case 3
                    Alarme(0) = PUBLICA.OPERA_Tem_Busca_Costura And PUBLICA.Busca_Costura_Localizou_Corda_1
                    Alarme(1) = PUBLICA.OPERA_Tem_Busca_Costura And PUBLICA.Busca_Costura_Localizou_Corda_2
                    Alarme(2) = PUBLICA.OPERA_Tem_Busca_Costura And PUBLICA.Busca_Costura_Localizou_Corda_3
                    Alarme(3) = False

                    If Val(Config_Varchar(10)) > 0 Then SAlarmes_Corda1() : SAlarmes_Corda2() : SAlarmes_Corda3()


                Case 4
                    Alarme(0) = PUBLICA.OPERA_Tem_Busca_Costura And PUBLICA.Busca_Costura_Localizou_Corda_1
                    Alarme(1) = PUBLICA.OPERA_Tem_Busca_Costura And PUBLICA.Busca_Costura_Localizou_Corda_2
                    Alarme(2) = PUBLICA.OPERA_Tem_Busca_Costura And PUBLICA.Busca_Costura_Localizou_Corda_3
                    Alarme(3) = PUBLICA.OPERA_Tem_Busca_Costura And PUBLICA.Busca_Costura_Localizou_Corda_4

                    If Val(Config_Varchar(10)) > 0 Then SAlarmes_Corda1() : SAlarmes_Corda2() : SAlarmes_Corda3() : SAlarmes_Corda4()

            End Select

            ' Alarms 8, 10, 12 and 14 are the inverted ED_PROJETO(8) to ED_PROJETO(11), the same
            ' inputs passed to the CMolinelo calls. Entries above the molinelo count are forced
            ' False, and a count outside 1 to 4 leaves them all unchanged.
            Select Case Val(Config_Varchar(9))
                Case 1

                    Alarme(10) = False
                    Alarme(12) = False
                    Alarme(14) = False
                    Alarme(8) = Not ED_PROJETO(8)
                Case 2

                    Alarme(12) = False
                    Alarme(14) = False
                    Alarme(8) = Not ED_PROJETO(8)
                    Alarme(10) = Not ED_PROJETO(9)
                Case 3
                    Alarme(14) = False
                    Alarme(8) = Not ED_PROJETO(8)
                    Alarme(10) = Not ED_PROJETO(9)
                    Alarme(12) = Not ED_PROJETO(10)
                Case 4
                    Alarme(8) = Not ED_PROJETO(8)
                    Alarme(10) = Not ED_PROJETO(9)
                    Alarme(12) = Not ED_PROJETO(10)
                    Alarme(14) = Not ED_PROJETO(11)

            End Select

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Sets Alarme(4) when dosing or injection is active while a molinelo that the division rules
    ''' expect to run is off.
    ''' </summary>
    Private Sub SAlarme_Dosagem_Molinelo_Desligado()
        ' Alarme A045 "Dosador ligado com o molinelo desligado"
        '-----------------------------------------------------------------------------------------
        'Regra dispara alarme quando o dosador està dosando e o molinelo est  desligado
        '-----------------------------------------------------------------------------------------
        'Soluá∆o Ligue o molinelo se ele teoricamente estiver ligado ver tela dosador

        Dim Molinelos_Estao_Desligados As Boolean
        Try

            ' For two molinelos, molinelo 1 always counts and molinelo 2 counts only when
            ' N_Divisao is 0 or at least 2. For three or four, the highest always counts and the
            ' lower ones only when N_Divisao is 0 or at least the count. Example: three molinelos,
            ' N_Divisao 1, molinelos 1 and 2 off and 3 on gives False, while N_Divisao 0 gives
            ' True. A count outside 1 to 4 leaves the local False.
            Select Case Val(Config_Varchar(9))
                Case 1
                    Molinelos_Estao_Desligados = Not PUBLICA.Saida_Molinelo_1_Frente
                Case 2
                    Molinelos_Estao_Desligados = Not PUBLICA.Saida_Molinelo_1_Frente Or (Not PUBLICA.Saida_Molinelo_2_Frente And (Divisao.N_Divisao = 0 Or Divisao.N_Divisao >= 2))
                Case 3
                    Molinelos_Estao_Desligados = Not PUBLICA.Saida_Molinelo_3_Frente Or ((Not PUBLICA.Saida_Molinelo_1_Frente Or Not PUBLICA.Saida_Molinelo_2_Frente) And (Divisao.N_Divisao = 0 Or Divisao.N_Divisao >= 3))
                Case 4
                    Molinelos_Estao_Desligados = Not PUBLICA.Saida_Molinelo_4_Frente Or ((Not PUBLICA.Saida_Molinelo_1_Frente Or Not PUBLICA.Saida_Molinelo_2_Frente Or Not PUBLICA.Saida_Molinelo_3_Frente) And (Divisao.N_Divisao = 0 Or Divisao.N_Divisao >= 4))

            End Select

            ' The alarm also needs the cycle not paused and Atingiu_Tempo_Bomba set, so it stays
            ' off during the pump delay of Config_Int(23) seconds.
            Alarme(4) = (Molinelos_Estao_Desligados And Not PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA And Molinelos.Atingiu_Tempo_Bomba) And (PUBLICA.OPERACAO_Dosador_1_Dosagem Or PUBLICA.OPERACAO_Dosador_2_Dosagem Or PUBLICA.OPERACAO_Dosador_1_Injecao Or PUBLICA.OPERACAO_Dosador_2_Injecao)
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub


    ''' <summary>
    ''' Alarme(15) is set when Config_Int(32) or Config_Int(38) is above 0 and the static code is at
    ''' least 50 or the dynamic code is 1. It is also set whenever Alarme_T_Ciclo_Corda_1 is on.
    ''' Alarme(78) is set for static code 15 or dynamic code 2. Example: static 15 sets only
    ''' Alarme(78), and static 60 sets only Alarme(15).
    ''' </summary>
    Private Sub SAlarmes_Corda1()
        Try

            If (Config_Int(32) > 0 Or Config_Int(38) > 0) And (Molinelos.Alarme_Roelete_1_Estatico >= 50 Or Molinelos.Alarme_Roelete_1_Dinamico = 1) Then
                Alarme(15) = True
            ElseIf PUBLICA.Alarme_T_Ciclo_Corda_1 Then
                Alarme(15) = True
            Else
                Alarme(15) = False
            End If
            Alarme(78) = (Config_Int(32) > 0 Or Config_Int(38) > 0) And (Molinelos.Alarme_Roelete_1_Estatico = 15 Or Molinelos.Alarme_Roelete_1_Dinamico = 2)

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub


    ''' <summary>
    ''' Same rule for corda 2, writing Alarme(16) and Alarme(80).
    ''' </summary>
    Private Sub SAlarmes_Corda2()
        Try

            If (Config_Int(32) > 0 Or Config_Int(38) > 0) And (Molinelos.Alarme_Roelete_2_Estatico >= 50 Or Molinelos.Alarme_Roelete_2_Dinamico = 1) Then
                Alarme(16) = True
            ElseIf PUBLICA.Alarme_T_Ciclo_Corda_2 Then
                Alarme(16) = True
            Else
                Alarme(16) = False
            End If
            Alarme(80) = (Config_Int(32) > 0 Or Config_Int(38) > 0) And (Molinelos.Alarme_Roelete_2_Estatico = 15 Or Molinelos.Alarme_Roelete_2_Dinamico = 2)

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for corda 3, writing Alarme(17) and Alarme(82).
    ''' </summary>
    Private Sub SAlarmes_Corda3()
        Try

            If (Config_Int(32) > 0 Or Config_Int(38) > 0) And (Molinelos.Alarme_Roelete_3_Estatico >= 50 Or Molinelos.Alarme_Roelete_3_Dinamico = 1) Then
                Alarme(17) = True
            ElseIf PUBLICA.Alarme_T_Ciclo_Corda_3 Then
                Alarme(17) = True
            Else
                Alarme(17) = False
            End If
            Alarme(82) = (Config_Int(32) > 0 Or Config_Int(38) > 0) And (Molinelos.Alarme_Roelete_3_Estatico = 15 Or Molinelos.Alarme_Roelete_3_Dinamico = 2)

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for corda 4, writing Alarme(18) and Alarme(84).
    ''' </summary>
    Private Sub SAlarmes_Corda4()
        Try

            If (Config_Int(32) > 0 Or Config_Int(38) > 0) And (Molinelos.Alarme_Roelete_4_Estatico >= 50 Or Molinelos.Alarme_Roelete_4_Dinamico = 1) Then
                Alarme(18) = True
            ElseIf PUBLICA.Alarme_T_Ciclo_Corda_4 Then
                Alarme(18) = True
            Else
                Alarme(18) = False
            End If
            Alarme(84) = (Config_Int(32) > 0 Or Config_Int(38) > 0) And (Molinelos.Alarme_Roelete_4_Estatico = 15 Or Molinelos.Alarme_Roelete_4_Dinamico = 2)

        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub



#End Region

    ''' <summary>
    ''' Memoria_Ligou_Molinelos_Auto blocks a second plain automatic start until discharge clears
    ''' it. Memoria_Desligou_Molinelos_Auto makes the discharge stop act once per discharge.
    ''' </summary>
    Private Memoria_Desligou_Molinelos_Auto As Boolean
    Private Memoria_Ligou_Molinelos_Auto As Boolean

    ''' <summary>
    ''' The forward output each roller's slip checks use; it is recomputed per channel before use.
    ''' </summary>
    Private Liga As Boolean

    ''' <summary>
    ''' Codes written by the Rolete slip checks and read by SAlarmes_Corda1 to SAlarmes_Corda4.
    ''' Static 15, static 50 or more, and dynamic 1 and 2 select the alarms.
    ''' </summary>
    Public Alarme_Roelete_1_Estatico As Byte
    Public Alarme_Roelete_1_Dinamico As Byte
    Public Alarme_Roelete_2_Estatico As Byte
    Public Alarme_Roelete_2_Dinamico As Byte
    Public Alarme_Roelete_3_Estatico As Byte
    Public Alarme_Roelete_3_Dinamico As Byte
    Public Alarme_Roelete_4_Estatico As Byte
    Public Alarme_Roelete_4_Dinamico As Byte
    Public Rolete1_Nada0_Alarme1_Desliga2 As Integer

    ''' <summary>
    ''' Atingiu_Tempo_Bomba gates Alarme(4). Partida_Inicio latches the start-speed preset once per
    ''' cycle. Liga_No_Enche_Maquina arms the start on fill and is cleared once used or when the
    ''' cycle is off.
    ''' </summary>
    Public Atingiu_Tempo_Bomba As Boolean
    Public Partida_Inicio As Boolean
    Public Liga_No_Enche_Maquina As Boolean
    Public Alarme_Enrosco_Unificado As Boolean

#Region "COMANDOS"

    ''' <summary>
    ''' Erro keeps the last caught exception message. Sql holds the step update text built in
    ''' SMolinelos.
    ''' </summary>
    Private Sql, Erro As String

#End Region

End Class

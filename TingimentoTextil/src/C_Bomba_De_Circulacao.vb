' Runs the circulation pump once per scan. A dispatcher picks one of three control paths from
' configuration. Each path decides on/off, speed and flow direction from cycle state, operation
' flags, digital inputs and program rows in tbplc_programa, then writes shared output and Modbus
' flags in PUBLICA. Class fields carry edge memories and counters between scans, so the public
' entry must be called repeatedly, and the order of steps inside each path matters. The
' fixed-speed yarn path runs before the DF/FD reversal routine, which uses the Liga_Bomba it
' leaves, and latched alarms 49, 36 and 42 are applied last over every path.
Imports Padrao
''' <summary>
''' Each instance keeps its own scan memories, so one instance must stay alive across scans for the
''' edge detections and counters to work.
''' </summary>
Public Class C_Bomba_De_Circulacao

    ''' <summary>
    ''' Speed ramp block shared by all paths; each path passes its own RPM variable and up/down
    ''' requests to SPOTEL on every scan.
    ''' </summary>
    Dim Potel As New FB_Potel
    ''' <summary>
    ''' Debounce counters for the minimum-level input ED_PROJETO(56): one times the input staying
    ''' false, the other the input staying true, both against Config_Int(9) seconds.
    ''' </summary>
    Dim lCont_Retardo_Sensor_Minimo As New FB_Contador
    Dim lCont_Retardo_Ativa_Sensor_Minimo As New FB_Contador

    ''' <summary>
    ''' Ten-second feedback timers for the FD and DF direction inputs, used only by SFD_DF_Alarmes.
    ''' </summary>
    Dim lCont_Alarme_DF As New FB_Contador
    Dim lCont_Alarme_FD As New FB_Contador

    ''' <summary>
    ''' Sql is rebuilt before each query or update; Erro only receives exception messages from the
    ''' reversal and alarm routines and is not read in this class.
    ''' </summary>
    Dim Sql As String, Erro As String

    ''' <summary>
    ''' Mais_Vel and Menos_Vel are the per-scan up/down requests handed to SPOTEL;
    ''' Memoria_Ligou_Automatico makes automatic start a one-shot, so the operator can still switch
    ''' the pump off afterwards, and it is shared by the fabric and yarn routines.
    ''' </summary>
    Dim Mais_Vel As Boolean, Menos_Vel As Boolean, Memoria_Ligou_Automatico As Boolean
    ''' <summary>
    ''' Memoria_Passo1 applies the step-1 start speed once; Botao_Externo_Apertado holds the
    ''' previous state of external button ED_PROJETO(3) for rising-edge toggling; the Costura flags
    ''' are per-rope edge memories for seam search.
    ''' </summary>
    Dim Memoria_Passo1 As Boolean, Botao_Externo_Apertado As Boolean, Memoria_Costura_Corda_1 As Boolean, Memoria_Costura_Corda_2 As Boolean
    Dim Memoria_Costura_Corda_3 As Boolean, Memoria_Costura_Corda_4 As Boolean
    ''' <summary>
    ''' Entry point for each scan, and only one control path runs. 'Malha' selects the fabric
    ''' routine. Otherwise Config_Int(355) &gt; 0 runs the differential-control routine, but only
    ''' when Config_Boole(2) is set, and Config_Int(355) &lt;= 0 runs the yarn routine followed by
    ''' the reversal routine.
    ''' </summary>
    Public Sub SBomba_De_Circulacao()
        If Config_Varchar(0) = "Malha" Then
            SBomba_Malha()
        Else
            ' With Config_Int(355) > 0 but Config_Boole(2) cleared, no pump routine runs at all,
            ' so the outputs are written only by the alarm block below.
            If Config_Int(355) > 0 Then
                If Config_Boole(2) = True Then
                    SBomba_Turbo_Com_Controle_Diferencial()

                End If
            Else
                ' The yarn routine must run first, because it sets Liga_Bomba, which
                ' SDF_FD_Reversao passes to the astable and splits into forward and reverse
                ' outputs in the same scan.
                SBomba_Fio_Sem_Controle_Diferencial()
                SDF_FD_Reversao()
            End If
        End If

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        Alarme(42) = Not ED_PROJETO(2)

        ' Runs after whichever path was chosen, so latched alarms 49, 36 and 42 (raised just above
        ' when ED_PROJETO(2) is low) override any on command from that path for this scan.
        If Alarme_Selo(49) = True Or Alarme_Selo(36) = True Or Alarme_Selo(42) = True Then
            PUBLICA.Saida_Bomba_Circulacao_Liga = False
            PUBLICA.Saida_Bomba_Circulacao_Reverso = False
            PUBLICA.Saida_Led_Botao_Bomba_Circulacao = False
            PUBLICA.ESCRITA_Bomba_Circulacao_Liga = 0

        End If

    End Sub
    ''' <summary>
    ''' Debounces the minimum-level input into PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado, which
    ''' gates the pump output in all three paths. A change is accepted only after the input holds
    ''' its new state for Config_Int(9) seconds; a return to the old state zeroes the pending
    ''' counter. Example: with Config_Int(9) = 3, the input goes true at t=0, false at t=2 and true
    ''' again at t=2.5, and the flag rises only at t=5.5. The fabric path overwrites the input from
    ''' an analog level before calling this.
    ''' </summary>
    Private Sub Retardo_Sensor_Nivel_Minimo()

        If ED_PROJETO(56) = True Then
            lCont_Retardo_Sensor_Minimo.Parar()
            lCont_Retardo_Sensor_Minimo.Zerar()
            lCont_Retardo_Ativa_Sensor_Minimo.Iniciar()
            If lCont_Retardo_Ativa_Sensor_Minimo.Segundos >= Config_Int(9) Then
                lCont_Retardo_Ativa_Sensor_Minimo.Parar()
                PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado = True
            End If
        End If

        If ED_PROJETO(56) = False Then
            lCont_Retardo_Sensor_Minimo.Iniciar()
            lCont_Retardo_Ativa_Sensor_Minimo.Parar()
            lCont_Retardo_Ativa_Sensor_Minimo.Zerar()
            If lCont_Retardo_Sensor_Minimo.Segundos >= Config_Int(9) Then
                PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado = False
                lCont_Retardo_Sensor_Minimo.Parar()
            End If
        End If


    End Sub
#Region "BOMBA MALHA"
    ''' <summary>
    ''' Fabric-machine routine using slot 2 of the shared button and RPM arrays. It toggles the pump
    ''' from the external button and applies the ED faults. It auto-starts the pump during filling
    ''' and stops it at each seam-search rope hit and on discharge. Then it ramps Bomba_RPM_Saida
    ''' through SPOTEL and drives the outputs only while the debounced minimum level is present.
    ''' </summary>
    Private Sub SBomba_Malha()
        ' Rising edge of ED_PROJETO(3) toggles the run command once per press, because
        ' Botao_Externo_Apertado is updated only after this test.
        If ED_PROJETO(3) = True And Botao_Externo_Apertado = False Then
            Bomba_Liga(2) = Not Bomba_Liga(2)

        End If
        Botao_Externo_Apertado = ED_PROJETO(3)

        ' Forced off every scan while ED_PROJETO(0) or ED_PROJETO(2) is low, so the button cannot
        ' hold the pump on in that state.
        If ED_PROJETO(0) = False Or ED_PROJETO(2) = False Then
            Bomba_Liga(2) = False
        End If


        ''''  Coloquei aqui pois nao existe bomba turbo, nivel so existe na opcao Fio 
        If Config_Int(353) > 0 Then
            ' With an analog level configured (Config_Int(353) > 0), the minimum-level input is
            ' overwritten from EA_PROJETO(7) against the threshold Config_Int(354); otherwise the
            ' physical input is used as it is.
            If EA_PROJETO(7) >= Config_Int(354) Then
                ED_PROJETO(56) = True
            Else
                ED_PROJETO(56) = False
            End If
        End If
        ' Must follow the analog override above, so that the debounce sees this scan's level.
        Retardo_Sensor_Nivel_Minimo()

        ' Auto-start by volume during the fill operation, enabled only when Config_Int(345) > 0.
        If PUBLICA.CICLO_STATUS_LIGADO = True And Config_Int(345) > 0 Then


            If PUBLICA.OPERACAO_Enche_Maquina = True Then
                If Config_Boole(0) = True Then

                    ' With Config_Boole(0) the start point is 50 L below the fill target, so
                    ' Litros_Encher = 1000 starts the pump at 950 L. The memory makes this a
                    ' one-shot per fill, so a manual stop is respected.
                    If PUBLICA.Maquina_Volume_Atual_Litros >= PUBLICA.Litros_Encher - 50 And Memoria_Ligou_Automatico = False Then
                        Bomba_Liga(2) = True
                        Memoria_Ligou_Automatico = True
                    End If
                Else
                    ' Otherwise the fixed volume Config_Int(2) is used, and a zero or negative
                    ' value disables this start.
                    If PUBLICA.Maquina_Volume_Atual_Litros >= Config_Int(2) And Config_Int(2) > 0 And Memoria_Ligou_Automatico = False Then
                        Bomba_Liga(2) = True
                        Memoria_Ligou_Automatico = True

                    End If

                End If

            End If

        End If

        If PUBLICA.OPERACAO_Enche_Maquina = True Then Memoria_Operacao_Enche_Maquina = True

        ' Without a volume setting (Config_Int(345) <= 0), the start comes from input
        ' ED_PROJETO(59) during filling, again as a one-shot and only with Config_Boole(0).
        If PUBLICA.CICLO_STATUS_LIGADO = True And Config_Int(345) <= 0 Then
            If Memoria_Operacao_Enche_Maquina = True And Config_Boole(0) = True Then
                If ED_PROJETO(59) = True And Memoria_Ligou_Automatico = False Then
                    Bomba_Liga(2) = True
                    Memoria_Ligou_Automatico = True
                End If
            End If

        End If

        ' Both memories reset as soon as filling ends or the cycle stops, so the next fill can
        ' auto-start again.
        If PUBLICA.CICLO_STATUS_LIGADO = False Or PUBLICA.OPERACAO_Enche_Maquina = False Then
            Memoria_Ligou_Automatico = False
            Memoria_Operacao_Enche_Maquina = False

        End If

        ' During seam search, each rope's found flag stops the pump only on its rising edge. The
        ' pump can be restarted while that flag stays true, and a later find on another rope stops
        ' it again.
        If PUBLICA.OPERA_Tem_Busca_Costura = True Then

            If PUBLICA.Busca_Costura_Localizou_Corda_1 = True And Memoria_Costura_Corda_1 = False Then
                Memoria_Costura_Corda_1 = True
                Bomba_Liga(2) = False
            End If
            If PUBLICA.Busca_Costura_Localizou_Corda_1 = False Then
                Memoria_Costura_Corda_1 = False
            End If

            If PUBLICA.Busca_Costura_Localizou_Corda_2 = True And Memoria_Costura_Corda_2 = False Then
                Memoria_Costura_Corda_2 = True
                Bomba_Liga(2) = False
            End If
            If PUBLICA.Busca_Costura_Localizou_Corda_2 = False Then
                Memoria_Costura_Corda_2 = False
            End If


            If PUBLICA.Busca_Costura_Localizou_Corda_3 = True And Memoria_Costura_Corda_3 = False Then
                Memoria_Costura_Corda_3 = True
                Bomba_Liga(2) = False
            End If
            If PUBLICA.Busca_Costura_Localizou_Corda_3 = False Then
                Memoria_Costura_Corda_3 = False
            End If

            If PUBLICA.Busca_Costura_Localizou_Corda_4 = True And Memoria_Costura_Corda_4 = False Then
                Memoria_Costura_Corda_4 = True
                Bomba_Liga(2) = False
            End If
            If PUBLICA.Busca_Costura_Localizou_Corda_4 = False Then
                Memoria_Costura_Corda_4 = False
            End If
        Else
            ' Clearing the memories outside seam search makes the first find of the next search
            ' count as an edge, even if the found flag is already true.
            Memoria_Costura_Corda_1 = False
            Memoria_Costura_Corda_2 = False
            Memoria_Costura_Corda_3 = False
            Memoria_Costura_Corda_4 = False

        End If

        ' Discharge stops the pump unless Config_Boole(43) allows running during discharge; this
        ' is not applied while paused.
        If PUBLICA.OPERACAO_Descarga = True And Config_Boole(43) = False And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then
            Bomba_Liga(2) = False
        End If

        ' On entering step 1 without a pause, the start speed is loaded once, and later manual
        ' changes during step 1 are kept.
        If PUBLICA.Passo_Atual = 1 And Memoria_Passo1 = False And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then
            Memoria_Passo1 = True
            Bomba_RPM_Saida = PUBLICA.Bomba_Circulacao_Rpm_Partida
        End If

        If PUBLICA.CICLO_STATUS_LIGADO = False Or PUBLICA.Passo_Atual <> 1 Then
            Memoria_Passo1 = False
        End If

        ' While the step-speed operation is pending, its RPM is reapplied every scan, overriding
        ' the ramp and the manual buttons until the flag is cleared below.
        If PUBLICA.OPERACAO_Rpm_Bomba_Circulacao = True Then Bomba_RPM_Saida = PUBLICA.Bomba_Circulacao_Rpm_Passo

        ' The manual +/- buttons act during a cycle only with Config_Boole(1) or while waiting;
        ' outside a cycle they always act.
        If PUBLICA.CICLO_STATUS_LIGADO = True Then
            If Config_Boole(1) = True Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Then
                Mais_Vel = Bomba_Mais_Vel(2)
                Menos_Vel = Bomba_Menos_Vel(2)
            Else

                Mais_Vel = False
                Menos_Vel = False
            End If
            'Se Bomba estiver DESLIGADA  e os Botoes MAIS e MENOS Clicados
        Else
            Mais_Vel = Bomba_Mais_Vel(2)
            Menos_Vel = Bomba_Menos_Vel(2)
        End If

        ' A preset sent from the form is consumed once: the flag is cleared and its RPM replaces
        ' the current output value.
        If Bomba_Preset_Potel_Frm(2) = True Then
            Bomba_Preset_Potel_Frm(2) = False
            Bomba_RPM_Saida = Bomba_Set_RPM(2)
        End If

        ' SPOTEL receives the output RPM with the up/down requests and Config_Int(10) and
        ' Config_Int(8), which serve elsewhere in this class as the maximum and minimum speed;
        ' Config_Int(5) and Config_Int(6) are passed through unchanged.
        Potel.SPOTEL(Bomba_RPM_Saida, Mais_Vel, Menos_Vel, Config_Int(10), Config_Int(8), Config_Int(5), Config_Int(6))

        ' Button requests are cleared after every scan, so each click acts as a single pulse, and
        ' the button colors are reset to match.
        Bomba_Mais_Vel(2) = False
        BTN_Bomba(8).BackColor = Cor_Fundo_Desligado

        Bomba_Menos_Vel(2) = False
        BTN_Bomba(7).BackColor = Cor_Fundo_Desligado

        ' Completes the step-speed operation once the cycle is neither paused nor waiting. The
        ' flag is cleared first, then the program row for the current step is marked with Boole_7
        ' = 1 and the loaded-program view is asked to refresh. A database error is swallowed, and
        ' because the flag is already cleared the update is not attempted again.
        If PUBLICA.OPERACAO_Rpm_Bomba_Circulacao = True And (PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False) Then
            PUBLICA.OPERACAO_Rpm_Bomba_Circulacao = False

            Try

                Sql = "UPDATE tbplc_programa SET Boole_7 = 1 WHERE Int_4 = "
                Sql += PUBLICA.Passo_Atual & " AND Varchar_17 = 'VELOCIDADE BOMBA CIRCULACAO'"
                BD_Tint.oConn.Execute(Sql)
                Modulo_Principal.IHM.Preenche_Trw_Carregado = True
            Catch
            End Try
        End If
        '' Modbus 
        If Bomba_Liga(2) = True And PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado = True Then
            ' The output and the Modbus write follow the run command only while the debounced
            ' minimum level is present. Otherwise all three are cleared while Bomba_Liga(2) keeps
            ' its state, so the pump resumes when the level returns.
            PUBLICA.ESCRITA_Bomba_Circulacao_Liga = 1
            PUBLICA.Saida_Bomba_Circulacao_Liga = True
            PUBLICA.Saida_Led_Botao_Bomba_Circulacao = True
        Else
            PUBLICA.Saida_Led_Botao_Bomba_Circulacao = False
            PUBLICA.ESCRITA_Bomba_Circulacao_Liga = 0
            PUBLICA.Saida_Bomba_Circulacao_Liga = False
        End If

    End Sub
#End Region

#Region "BOMBA FIO COM COTROLE DIFERENCIAL"

    ''' <summary>
    ''' Step seen before a pause, compared after the pause to detect that the step changed
    ''' meanwhile. It is shared by the differential and yarn routines, and only one of them runs for
    ''' a given configuration.
    ''' </summary>
    Dim Passo_Anterior As Integer
    Dim Liga_Bomba As Boolean
    ''' <summary>
    ''' T_TON and T_TOFF are the FD and DF phase lengths in milliseconds for the astable; Ini_TON
    ''' and Ini_TOFF are flags passed to the same astable call.
    ''' </summary>
    Dim T_TON As Integer, T_TOFF As Integer, Ini_TON As Boolean, Ini_TOFF As Boolean
    ''' <summary>
    ''' Memoria_Vel_DF and Memoria_Vel_FD make the per-direction speed load a one-shot per reversal;
    ''' Memoria_Pausa marks that a pause happened; Saida and SR2 are passed only to the reversal
    ''' astable.
    ''' </summary>
    Dim Memoria_Vel_DF As Boolean, Memoria_Vel_FD As Boolean, Memoria_Pausa As Boolean, Saida As Boolean, SR2 As Boolean

    Dim Memoria_Operacao_Enche_Maquina As Boolean  ''   Nova  Operacao Enche Maquina   Apenas Bomba Ajustada Com Rpm De Leitura Se Nao For 0
    ''' <summary>
    ''' Routine for the machine with differential-pressure control, using slot 1. It reloads step
    ''' settings after a paused step change and decides the run command. It runs the astable for
    ''' DF/FD alternation and sets direction and speed by the step's mode: fixed RPM, alternating
    ''' RPM or pressure regulation. It then ramps Bomba_Set_RPM(1), applies direction overrides and
    ''' interlocks, derives Bomba_RPM_Saida and checks the pump-off alarm.
    ''' </summary>
    Private Sub SBomba_Turbo_Com_Controle_Diferencial()
        Retardo_Sensor_Nivel_Minimo()

        'SACERTA RPM ANTES DE LIGAR VALVULA DA BOMBA
        If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False And Memoria_Pausa = False Then
            ' While the cycle runs without a pause, the current step is tracked; once a pause
            ' begins, the memory freezes Passo_Anterior at the step in effect before the pause.
            Passo_Anterior = PUBLICA.Passo_Atual
        ElseIf PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True Then
            Memoria_Pausa = True
        End If

        ' A pending step-speed operation or a stopped cycle discards the pause memory, since in
        ' those cases the speed is set by other means.
        If PUBLICA.OPERACAO_Rpm_Bomba_Circulacao = True Or PUBLICA.CICLO_STATUS_LIGADO = False Then
            Memoria_Pausa = False
        End If

        ' After the pause ends, a different step means its speed settings were skipped. Example:
        ' paused in step 5 and resumed in step 7, so SAcerta_RPM_Bomba_Fio reloads from the latest
        ' speed row at or before step 7.
        If Memoria_Pausa = True And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then
            If Passo_Anterior <> PUBLICA.Passo_Atual Then
                SAcerta_RPM_Bomba_Fio()
                Memoria_Pausa = False
            End If
        End If

        '''''''''''''  LIGA ''''''''''''''''''''MANUAL /AUTOMATICO'''''''''''''''''''''''''''''''''''''''''''''''''''
        If PUBLICA.CICLO_STATUS_LIGADO = True And Memoria_Liga_Bomba_Automatico = False Then
            ' Auto-start is a one-shot per cycle. Because the memory is cleared while discharge or
            ' extraction runs, the pump switches back on by itself in the first scan after those
            ' operations end.
            Bomba_Liga(1) = True
            Memoria_Liga_Bomba_Automatico = True
        End If

        If PUBLICA.CICLO_STATUS_LIGADO = False Or PUBLICA.OPERACAO_Descarga = True Or PUBLICA.OPERACAO_Extracao = True Then
            Memoria_Liga_Bomba_Automatico = False
        End If

        If PUBLICA.OPERACAO_Descarga = True Or PUBLICA.OPERACAO_Extracao = True Or ED_PROJETO(2) = False Or (PUBLICA.Tq_Auxiliar_Manual_Retorno_Banho = True And PUBLICA.Centimetros_Atual_Maquina <= 0) Then
            ' Forced off during discharge, extraction, ED_PROJETO(2) low, or a manual bath return
            ' with the machine level at or below 0 cm; this is checked every scan after the
            ' auto-start.
            Bomba_Liga(1) = False
        End If

        If PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual = True Then
            ' Remembers that a manual dump transfer took place, so its end (falling edge) can stop
            ' the pump once, below.
            Memoria_Desliga_Bomba_Na_Transferencia_Manual = True
        End If
        If PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual = False And Memoria_Desliga_Bomba_Na_Transferencia_Manual = True Then
            Bomba_Liga(1) = False
            Memoria_Desliga_Bomba_Na_Transferencia_Manual = False
        End If
        If Memoria_Liga_Bomba_Na_Transferencia_Manual = False And (PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual = True Or PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = True) Then
            ' The start of either manual transfer switches the pump on once; the memory clears
            ' only when both transfers are off.
            Memoria_Liga_Bomba_Na_Transferencia_Manual = True
            Bomba_Liga(1) = True
        End If
        If PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual = False And PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = False Then
            Memoria_Liga_Bomba_Na_Transferencia_Manual = False
        End If

        '''''''''''''''''''''''''''''''''   TIMERS    ''''''''''''''''''''
        If PUBLICA.CICLO_STATUS_LIGADO = True Then
            ' Step times are in seconds (loaded as minutes × 60) and are converted here to ms: a
            ' 2-minute FD phase gives 120 s and T_TON = 120000.
            T_TON = PUBLICA.Passo_Tempo_FD * 1000
            T_TOFF = PUBLICA.Passo_Tempo_DF * 1000
        Else ''''''''''''''''''''''''''' SE BOMBA DESLIGADA E APERTOU OS BOTOES FD / DF  
            ' Outside a cycle the manual reversal times are used instead, Config_Int(15) for FD
            ' and Config_Int(14) for DF, also in seconds.
            T_TON = Config_Int(15) * 1000
            T_TOFF = Config_Int(14) * 1000
        End If
        ' A zero or negative phase falls back to 60000 ms, so the astable never gets a zero
        ' period.
        If T_TON <= 0 Then T_TON = 60000
        If T_TOFF <= 0 Then T_TOFF = 60000

        ' Astavel_FD_True_DF_False is passed as the direction state, and Saida_Liga as the run
        ' input; at this point Saida_Liga still holds its value from the previous scan.
        ' Config_Int(4) is converted to ms like the phase times.
        DF_FD.SAstavel_Mili_Seg(Astavel_FD_True_DF_False, Saida_Liga, T_TON, T_TOFF, False, Config_Int(4) * 1000, Ini_TON, Ini_TOFF)

        ' Pressure regulation in mode 5 is allowed only once either Ini flag is set, or when a
        ' step time is zero.
        If Ini_TON = True Or Ini_TOFF = True Or PUBLICA.Passo_Tempo_FD = 0 Or PUBLICA.Passo_Tempo_DF = 0 Then
            Pronto_Para_Controlar = True
        Else
            Pronto_Para_Controlar = False
        End If
        '''''''''''''DF FD   MANUAL   ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If Bomba_FD = True Then
            ' The manual FD/DF buttons set the direction, but during a cycle modes 0, 1, 3 and 4
            ' overwrite it again below, and the overrides near the end can clear the buttons.
            Astavel_FD_True_DF_False = True

        ElseIf Bomba_DF = True Then
            Astavel_FD_True_DF_False = False
        End If

        '''''''''''''  OPCAO DE VELOCIDADE RPM  ''''''''''''''''''''''''' OU Kgf/cm²''''''''''''''''''''''''''''''''''''''

        If PUBLICA.CICLO_STATUS_LIGADO = True Then

            ' The step mode is evaluated only while no transfer runs and all four water inlet
            ' valves are closed; otherwise direction and speed are left to the transfer handling
            ' and the overrides below.
            If PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = False And PUBLICA.Valvula_Maquina_Agua_Entrada_1 = False And PUBLICA.Valvula_Maquina_Agua_Entrada_2 = False And PUBLICA.Valvula_Maquina_Agua_Entrada_3 = False And PUBLICA.Valvula_Maquina_Agua_Entrada_4 = False Then

                ' Each case clears the other modes' one-shot memories, so switching back to a mode
                ' reloads its starting speed once.
                Select Case PUBLICA.Passo_RPM_Bomba_Opcao

                    Case 0  '''''''''''''DF FD'' RPM ''''

                        Memoria_1 = False
                        Memoria_2_DF = False
                        Memoria_2_FD = False
                        Memoria_3 = False
                        Memoria_4 = False
                        Memoria_5 = False

                        ' Fixed DF at the step RPM, loaded once on entering the mode so the value
                        ' can be ramped afterwards; no pressure setpoint.
                        If Memoria_0 = False Then
                            Memoria_0 = True
                            Bomba_Set_RPM(1) = PUBLICA.Passo_Bomba_RPM_KGFCM2 ''  x 10 = tem ponto
                        End If

                        PUBLICA.SP_Diferencial = 0
                        Astavel_FD_True_DF_False = False


                    Case 1  '''''''''''''FD DF''' RPM  ''''''''''''''''''''''''''''''

                        Memoria_0 = False
                        Memoria_2_DF = False
                        Memoria_2_FD = False
                        Memoria_3 = False
                        Memoria_4 = False
                        Memoria_5 = False


                        ' Fixed FD at the step RPM, loaded once on entering the mode.
                        If Memoria_1 = False Then
                            Memoria_1 = True
                            Bomba_Set_RPM(1) = PUBLICA.Passo_Bomba_RPM_KGFCM2 ''  x 10 = tem ponto
                        End If

                        PUBLICA.SP_Diferencial = 0
                        Astavel_FD_True_DF_False = True


                    Case 2  '''''''''''''DF/FD RPM '''''''''''''''''''''''''''''''

                        Memoria_0 = False
                        Memoria_1 = False
                        Memoria_3 = False
                        Memoria_4 = False
                        Memoria_5 = False

                        PUBLICA.SP_Diferencial = 0

                        ' Alternating RPM: the astable picks the direction, and each reversal
                        ' loads that direction's retained RPM once through the paired memories.
                        If Astavel_FD_True_DF_False = True Then
                            Memoria_2_DF = False
                            If Memoria_2_FD = False Then
                                Memoria_2_FD = True
                                Bomba_Set_RPM(1) = RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD ''  x 10 = tem ponto
                            End If
                        Else
                            Memoria_2_FD = False

                            If Memoria_2_DF = False Then
                                Memoria_2_DF = True
                                Bomba_Set_RPM(1) = RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF ' x  10 = tem ponto
                            End If
                        End If

                    Case 3 ' DF    PRESSAO
                        Memoria_0 = False
                        Memoria_1 = False
                        Memoria_2_DF = False
                        Memoria_2_FD = False
                        Memoria_4 = False
                        Memoria_5 = False

                        ' Fixed DF under pressure control: the ramp starts from Config_Int(8), and
                        ' the step value becomes the pressure setpoint, published rounded to one
                        ' decimal.
                        If Memoria_3 = False Then
                            Memoria_3 = True
                            Bomba_Set_RPM(1) = Config_Int(8)  ''  x 10 = tem ponto
                        End If

                        PUBLICA.SP_Diferencial = Math.Round(PUBLICA.Passo_Bomba_RPM_KGFCM2, 1)
                        Astavel_FD_True_DF_False = False


                        ' Dead band of Config_Int(250)/10 around the setpoint. Example:
                        ' Config_Int(250) = 2 and setpoint 1.5 give a band of 0.2. A pressure of
                        ' 1.8 requests slower (1.6 > 1.5), 1.2 requests faster (1.4 < 1.5), and
                        ' anything from 1.4 to 1.6 holds. Requests are made only while the pump
                        ' was on in the previous scan.
                        If PUBLICA.Pressao_Diferencial_Absoluta - (Config_Int(250) / 10) > PUBLICA.Passo_Bomba_RPM_KGFCM2 And Saida_Liga = True Then
                            xDesce = True
                            xSobe = False
                        ElseIf PUBLICA.Pressao_Diferencial_Absoluta + (Config_Int(250) / 10) < PUBLICA.Passo_Bomba_RPM_KGFCM2 And Saida_Liga = True Then
                            xSobe = True
                            xDesce = False
                        Else
                            xSobe = False
                            xDesce = False
                        End If


                    Case 4 ' FD     PRESSAO
                        Memoria_0 = False
                        Memoria_1 = False
                        Memoria_2_DF = False
                        Memoria_2_FD = False
                        Memoria_3 = False
                        Memoria_5 = False

                        If Memoria_4 = False Then
                            Memoria_4 = True
                            Bomba_Set_RPM(1) = Config_Int(8)  ' x 10 = tem ponto
                        End If
                        PUBLICA.SP_Diferencial = Math.Round(PUBLICA.Passo_Bomba_RPM_KGFCM2, 1)
                        Astavel_FD_True_DF_False = True

                        ' Same dead-band regulation as mode 3, with the direction fixed to FD.
                        If PUBLICA.Pressao_Diferencial_Absoluta - (Config_Int(250) / 10) > PUBLICA.Passo_Bomba_RPM_KGFCM2 And Saida_Liga = True Then
                            xDesce = True
                            xSobe = False
                        ElseIf PUBLICA.Pressao_Diferencial_Absoluta + (Config_Int(250) / 10) < PUBLICA.Passo_Bomba_RPM_KGFCM2 And Saida_Liga = True Then
                            xSobe = True
                            xDesce = False
                        Else
                            xSobe = False
                            xDesce = False
                        End If

                    Case 5  ' Alternado A Base Do Sensor De Pressao Inserido no Programa
                        Memoria_0 = False
                        Memoria_1 = False
                        Memoria_2_DF = False
                        Memoria_2_FD = False
                        Memoria_3 = False
                        Memoria_4 = False

                        ' Alternating pressure mode: the ramp starts from Config_Int(8) and is
                        ' held there every scan until Pronto_Para_Controlar becomes true.
                        If Memoria_5 = False Then
                            Memoria_5 = True
                            Bomba_Set_RPM(1) = Config_Int(8)  ' x 10 = tem ponto
                        End If

                        If Pronto_Para_Controlar = False Then
                            Bomba_Set_RPM(1) = Config_Int(8)  ' x 10 = tem ponto
                        End If



                        ' The setpoint follows the current direction: DF uses the retained DF
                        ' value and FD the retained FD value. Each uses the same dead band and
                        ' also requires Pronto_Para_Controlar.
                        If Astavel_FD_True_DF_False = False Then

                            PUBLICA.SP_Diferencial = Math.Round(RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF, 1)

                            If PUBLICA.Pressao_Diferencial_Absoluta - (Config_Int(250) / 10) > RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF And Saida_Liga = True And Pronto_Para_Controlar = True Then
                                xDesce = True
                                xSobe = False
                            ElseIf PUBLICA.Pressao_Diferencial_Absoluta + (Config_Int(250) / 10) < RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF And Saida_Liga = True And Pronto_Para_Controlar = True Then
                                xSobe = True
                                xDesce = False
                            Else
                                xSobe = False
                                xDesce = False
                            End If
                        Else

                            PUBLICA.SP_Diferencial = Math.Round(RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD, 1)

                            If PUBLICA.Pressao_Diferencial_Absoluta - (Config_Int(250) / 10) > RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD And Saida_Liga = True And Pronto_Para_Controlar = True Then
                                xDesce = True
                                xSobe = False
                            ElseIf PUBLICA.Pressao_Diferencial_Absoluta + (Config_Int(250) / 10) < RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD And Saida_Liga = True And Pronto_Para_Controlar = True Then
                                xSobe = True
                                xDesce = False
                            Else
                                xSobe = False
                                xDesce = False
                            End If
                        End If


                End Select

            End If

            '                     VELOCIDADE DA BOMBA ENQUANTO ABASTECE QUANDO  True PRESSAO Fala False RPM RPM

            If PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True And PUBLICA.Passo_Tq_Auxiliar_Transferencia_RPM_True_Diferencial_False = False Then
                ' During a tank transfer set to pressure (flag False), the step value is regulated
                ' as a pressure setpoint, whatever the step mode.
                PUBLICA.SP_Diferencial = Math.Round(PUBLICA.Passo_Bomba_RPM_KGFCM2, 1)

                If PUBLICA.Pressao_Diferencial_Absoluta - (Config_Int(250) / 10) > PUBLICA.Passo_Bomba_RPM_KGFCM2 And Saida_Liga = True Then
                    xDesce = True
                    xSobe = False
                ElseIf PUBLICA.Pressao_Diferencial_Absoluta + (Config_Int(250) / 10) < PUBLICA.Passo_Bomba_RPM_KGFCM2 And Saida_Liga = True Then
                    xSobe = True
                    xDesce = False
                Else
                    xSobe = False
                    xDesce = False
                End If
            End If

        Else ''''''''''''''''''''VOLTO OS PASSOS,INICIALIZO MEMORIAS''''''''''''''''''''

            ' With the cycle off, all mode memories and regulator requests are cleared, so the
            ' next cycle reloads its speeds and the manual buttons take over.
            Memoria_0 = False
            Memoria_1 = False
            Memoria_2_DF = False
            Memoria_2_FD = False
            Memoria_3 = False
            Memoria_4 = False
            Memoria_5 = False

            xSobe = False
            xDesce = False
        End If

        If PUBLICA.CICLO_STATUS_LIGADO = True Then
            ' During a cycle only the regulator moves the speed; the manual buttons are ignored
            ' here but are still cleared after SPOTEL.
            Mais_Vel = xSobe
            Menos_Vel = xDesce
        Else
            Mais_Vel = Bomba_Mais_Vel(1)
            Menos_Vel = Bomba_Menos_Vel(1)
        End If

        ' Ramps Bomba_Set_RPM(1) itself; Bomba_RPM_Saida is derived from it further down.
        Potel.SPOTEL(Bomba_Set_RPM(1), Mais_Vel, Menos_Vel, Config_Int(10), Config_Int(8), Config_Int(5), Config_Int(6))

        Bomba_Mais_Vel(1) = False
        BTN_Bomba(3).BackColor = Cor_Fundo_Desligado
        Bomba_Menos_Vel(1) = False
        BTN_Bomba(2).BackColor = Cor_Fundo_Desligado

        ' Same step-speed completion as in the fabric routine: the flag is cleared first, the row
        ' is marked, a view refresh is requested, and errors are swallowed.
        If PUBLICA.OPERACAO_Rpm_Bomba_Circulacao = True And (PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False) Then
            PUBLICA.OPERACAO_Rpm_Bomba_Circulacao = False
            Try

                Sql = "UPDATE tbplc_programa SET Boole_7 = 1 WHERE Int_4 = "
                Sql += PUBLICA.Passo_Atual & " AND Varchar_17 = 'VELOCIDADE BOMBA CIRCULACAO'"
                BD_Tint.oConn.Execute(Sql)
                Modulo_Principal.IHM.Preenche_Trw_Carregado = True
            Catch
            End Try
        End If

        ' Direction overrides, applied after the mode logic: any transfer, an open water inlet, a
        ' stopped pump or a manual transfer forces DF (the reverse output) and clears the manual
        ' buttons.
        If PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True Or PUBLICA.Valvula_Maquina_Agua_Entrada_1 = True Or PUBLICA.Valvula_Maquina_Agua_Entrada_2 = True Or PUBLICA.Valvula_Maquina_Agua_Entrada_3 = True Or PUBLICA.Valvula_Maquina_Agua_Entrada_4 = True Or Bomba_Liga(1) = False Or PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual = True Or PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = True Then

            Astavel_FD_True_DF_False = False
            Bomba_DF = False
            Bomba_FD = False

        ElseIf PUBLICA.Tq_Auxiliar_Manual_Retorno_Banho = True And PUBLICA.Tq_Auxiliar_Retorno_Banho_BBA_DF = False Then

            ' Manual bath return picks the direction from Tq_Auxiliar_Retorno_Banho_BBA_DF: False
            ' gives FD and True gives DF.
            Astavel_FD_True_DF_False = True
            Bomba_DF = False
            Bomba_FD = False

        ElseIf PUBLICA.Tq_Auxiliar_Manual_Retorno_Banho = True And PUBLICA.Tq_Auxiliar_Retorno_Banho_BBA_DF = True Then

            Astavel_FD_True_DF_False = False
            Bomba_DF = False
            Bomba_FD = False
        End If

        ' Saida_Liga is the actual run state; it feeds the astable and the pressure regulator on
        ' the next scan and the pump-off alarm below.
        Saida_Liga = Bomba_Liga(1)

        ''''''''''''''''''''  SE TANQUE AUXILIAR ABERTO 
        If PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado = False Or Paineis_De_Avisos.Pn_Tanque_Auxiliar_Visivel = True Or PUBLICA.OPERACAO_Extracao = True Or ED_PROJETO(2) = False Or ED_PROJETO(0) = False Then
            ' Interlocks: a missing debounced minimum level, the auxiliary tank panel being
            ' visible, extraction, or ED_PROJETO(2) or ED_PROJETO(0) low keeps the pump off
            ' without changing Bomba_Liga(1).
            Saida_Liga = False
        End If

        If Saida_Liga = True Then
            ' FD drives the forward output and DF the reverse output, so in this routine the two
            ' are never true together.
            If Astavel_FD_True_DF_False = True Then
                PUBLICA.Saida_Bomba_Circulacao_Liga = True
                PUBLICA.Saida_Bomba_Circulacao_Reverso = False
            Else
                PUBLICA.Saida_Bomba_Circulacao_Liga = False
                PUBLICA.Saida_Bomba_Circulacao_Reverso = True
            End If
        Else
            PUBLICA.Saida_Bomba_Circulacao_Liga = False
            PUBLICA.Saida_Bomba_Circulacao_Reverso = False
        End If

        ' velocidade minima
        If PUBLICA.Passo_Bomba_RPM_KGFCM2 < Config_Int(8) Then
            ' Clamps the step value into Config_Int(8)..Config_Int(10) after it has already been
            ' used this scan, so the clamp takes effect from the next scan. Example: with min 300
            ' and max 1500, a step value of 200 becomes 300.
            PUBLICA.Passo_Bomba_RPM_KGFCM2 = Config_Int(8)
        End If
        '' velocidade maxima 
        If PUBLICA.Passo_Bomba_RPM_KGFCM2 > Config_Int(10) Then
            PUBLICA.Passo_Bomba_RPM_KGFCM2 = Config_Int(10)
        End If


        'velocidade Preset minimo
        If Config_Int(7) < Config_Int(8) Then
            ' Same clamp for the manual-transfer preset Config_Int(7).
            Config_Int(7) = Config_Int(8)
        End If

        'velocidade Preset Maxima

        If Config_Int(7) > Config_Int(10) Then
            Config_Int(7) = Config_Int(10)
        End If

        ' bomba na MAquina velocidade maxima permitida
        If PUBLICA.OPERACAO_Enche_Maquina = True Or PUBLICA.Tq_Auxiliar_Transferencia_Enche_Maquina_Rede = True Then

            ' During filling, whether from the fill operation or from the network, the output is
            ' half of Config_Int(10): a maximum of 1500 gives 750.
            Bomba_RPM_Saida = Config_Int(10) / 2
        Else

            If PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True And PUBLICA.Passo_Tq_Auxiliar_Transferencia_RPM_True_Diferencial_False = True Then
                ' A transfer set to RPM uses the step value directly, manual transfers use the
                ' preset Config_Int(7), and otherwise the ramped set point is sent.
                Bomba_RPM_Saida = PUBLICA.Passo_Bomba_RPM_KGFCM2
            ElseIf PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual = True Or PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = True Then

                Bomba_RPM_Saida = Config_Int(7)
            Else
                Bomba_RPM_Saida = Bomba_Set_RPM(1)

            End If
        End If



        '''    ALARME FALHA LIGAR INVERSOR
        If PUBLICA.CICLO_STATUS_LIGADO = True And Saida_Liga = False And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False And PUBLICA.OPERACAO_Descarga = False And PUBLICA.Centimetros_Atual_Maquina >= Config_Int(116) And PUBLICA.OPERACAO_Extracao = False Then
            ' Pump-off alarm. In a running cycle that is not waiting, discharging or extracting,
            ' with the level at or above Config_Int(116) cm, the output must not stay off for 5 s.
            ' Any other state stops and zeroes the timer and clears Alarme(20).
            lcont_Retardo_Alarme_Bomba_Desligada.Iniciar()
            If lcont_Retardo_Alarme_Bomba_Desligada.Segundos >= 5 Then
                lcont_Retardo_Alarme_Bomba_Desligada.Parar()
                Alarme(20) = True
            End If
        Else
            lcont_Retardo_Alarme_Bomba_Desligada.Parar()
            lcont_Retardo_Alarme_Bomba_Desligada.Zerar()
            Alarme(20) = False
        End If

    End Sub

    ''' <summary>
    ''' Reloads the circulation-speed settings for the current step from tbplc_programa. It takes
    ''' the nearest 'VELOCIDADE BOMBA CIRCULACAO' row at or before the step (highest Int_4 first,
    ''' and only the first record is read). It is skipped at step 1 or below and during transfer,
    ''' fill or discharge. Any failure, including no matching row, is swallowed and leaves the
    ''' previous values, and Finally closes the recordset if it is open.
    ''' </summary>
    Public Sub SAcerta_RPM_Bomba_Fio()
        Dim Rst_Tabela As New ADODB.RecordsetClass()

        If PUBLICA.Passo_Atual <= 1 Or PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True Or PUBLICA.OPERACAO_Enche_Maquina = True Or PUBLICA.OPERACAO_Descarga = True Or PUBLICA.OPERACAO_Descarga_Pressurizada = True Then Exit Sub
        Dim Tipo_Rpm As String
        Try
            ' With differential control, the row's Varchar_10 text selects mode 0 to 5, and
            ' unknown text falls back to mode 0.
            If Config_Boole(2) = True Then

                Sql = "SELECT * FROM tbplc_programa WHERE Varchar_17 = 'VELOCIDADE BOMBA CIRCULACAO' "
                Sql += "And Int_4 <= " & PUBLICA.Passo_Atual & " ORDER BY Int_4 DESC "

                With Rst_Tabela
                    .Open(Sql, BD_Tint.oConn)

                    Tipo_Rpm = Rst_Tabela.Fields("Varchar_10").Value

                    If Tipo_Rpm = "D-F / RPM" Then
                        PUBLICA.Passo_RPM_Bomba_Opcao = 0
                    ElseIf Tipo_Rpm = "F-D / RPM" Then
                        PUBLICA.Passo_RPM_Bomba_Opcao = 1
                    ElseIf Tipo_Rpm = "D-F/F-D / RPM" Then
                        PUBLICA.Passo_RPM_Bomba_Opcao = 2
                    ElseIf Tipo_Rpm = "D-F / Kgf/cm²" Then
                        PUBLICA.Passo_RPM_Bomba_Opcao = 3
                    ElseIf Tipo_Rpm = "F-D / Kgf/cm²" Then
                        PUBLICA.Passo_RPM_Bomba_Opcao = 4
                    ElseIf Tipo_Rpm = "D-F/F-D / Kgf/cm²" Then
                        PUBLICA.Passo_RPM_Bomba_Opcao = 5   ''   Controle Automatico A Base Da Pressao Secundaria
                    Else
                        PUBLICA.Passo_RPM_Bomba_Opcao = 0
                    End If
                    '--------------------- RPM -----------------------------------------------------
                    If PUBLICA.Passo_RPM_Bomba_Opcao = 0 Or PUBLICA.Passo_RPM_Bomba_Opcao = 1 Or PUBLICA.Passo_RPM_Bomba_Opcao = 3 Or PUBLICA.Passo_RPM_Bomba_Opcao = 4 Then

                        ''    nao  usado   mandado para as memorias RETENTIVAS
                        PUBLICA.Passo_Bomba_RPM_KGFCM2 = CType(Rst_Tabela.Fields("Varchar_11").Value.ToString().Replace(".", ","), Double) ''   x10 ponto
                        ' Single-value modes: Varchar_11 feeds the step value and both retained
                        ' directions, and the alternation times are zeroed. '.' is replaced with
                        ' ',' before conversion, which parses as a decimal under a comma-decimal
                        ' culture: '1.5' becomes '1,5' and then 1.5.
                        PUBLICA.Passo_Tempo_DF = 0
                        PUBLICA.Passo_Tempo_FD = 0
                        '----SET POINT  RPM-
                        RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF = CType(Rst_Tabela.Fields("Varchar_11").Value.ToString().Replace(".", ","), Double) ''   x10 ponto
                        RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD = CType(Rst_Tabela.Fields("Varchar_11").Value.ToString().Replace(".", ","), Double)

                    ElseIf PUBLICA.Passo_RPM_Bomba_Opcao = 2 Or PUBLICA.Passo_RPM_Bomba_Opcao = 5 Then
                        ' Alternating modes: the step value is set to 0, the DF speed or pressure
                        ' comes from Varchar_11 and FD from Varchar_12. The DF/FD times come from
                        ' Varchar_8 and Varchar_9 in minutes and are stored as seconds, so 3
                        ' becomes 180.
                        PUBLICA.Passo_Bomba_RPM_KGFCM2 = 0

                        '----SET POINT  RPM-
                        RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF = CType(Rst_Tabela.Fields("Varchar_11").Value.ToString().Replace(".", ","), Double)
                        RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD = CType(Rst_Tabela.Fields("Varchar_12").Value.ToString().Replace(".", ","), Double)

                        PUBLICA.Passo_Tempo_DF = Rst_Tabela.Fields("Varchar_8").Value * 60
                        PUBLICA.Passo_Tempo_FD = Rst_Tabela.Fields("Varchar_9").Value * 60

                    Else
                        PUBLICA.Passo_Bomba_RPM_KGFCM2 = 0

                        '----SET POINT  RPM-
                        RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF = 0
                        RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD = 0

                        PUBLICA.Passo_Tempo_DF = 0
                        PUBLICA.Passo_Tempo_FD = 0
                    End If

                End With

            Else

                Sql = "SELECT * FROM tbplc_programa WHERE Varchar_17 = 'VELOCIDADE BOMBA CIRCULACAO' "
                Sql += "And Int_4 <= " & PUBLICA.Passo_Atual & " ORDER BY Int_4 DESC "

                With Rst_Tabela
                    .Open(Sql, BD_Tint.oConn)

                    ' Without differential control, only the two retained direction speeds are
                    ' reloaded, and the mode and times are left untouched.
                    RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF = CType(Rst_Tabela.Fields("Varchar_11").Value.ToString().Replace(".", ","), Double)
                    RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD = CType(Rst_Tabela.Fields("Varchar_12").Value.ToString().Replace(".", ","), Double)

                End With

            End If
        Catch
        Finally
            If Rst_Tabela.State = ADODB.ObjectStateEnum.adStateOpen Then Rst_Tabela.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Reloads the DF/FD phase times from the nearest 'DENTRO-FORA/FORA-DENTRO' row at or before
    ''' the current step, as minutes × 60 seconds. It acts only when Config_Boole(2) is off and the
    ''' step is above 1, and errors leave the previous times.
    ''' </summary>
    Public Sub Acerta_Tempos_DF_FD_Curva_Inversora()
        ' Se Controle Diferencial Desligado
        If (Config_Boole(2) = True) Or PUBLICA.Passo_Atual <= 1 Then Exit Sub
        Dim Rst_Tabela As New ADODB.RecordsetClass()
        Try
            Sql = "SELECT * FROM tbplc_programa WHERE Varchar_17 = 'DENTRO-FORA/FORA-DENTRO' "
            Sql += "And Int_4 <= " & PUBLICA.Passo_Atual & " ORDER BY Int_4 DESC "
            With Rst_Tabela
                .Open(Sql, BD_Tint.oConn)
                PUBLICA.Passo_Tempo_DF = Rst_Tabela.Fields("Varchar_8").Value * 60
                PUBLICA.Passo_Tempo_FD = Rst_Tabela.Fields("Varchar_9").Value * 60
            End With
        Catch
        Finally
            If Rst_Tabela.State = ADODB.ObjectStateEnum.adStateOpen Then Rst_Tabela.Close()
        End Try

    End Sub

#End Region

#Region "MEMORIAS DF X FD "
    ''' <summary>
    ''' Tempo_DF and Tempo_FD hold the reversal phase lengths in ms. Memoria_0 to Memoria_5, with
    ''' the DF/FD pair for mode 2, are the per-mode one-shot load flags. Astavel_FD_True_DF_False is
    ''' the differential routine's direction, where True means FD.
    ''' </summary>
    Public Tempo_DF As Integer, Tempo_FD As Integer, Memoria_0 As Boolean, Memoria_1 As Boolean, Memoria_2_FD As Boolean, Memoria_2_DF As Boolean
    ''' <summary>
    ''' Memoria_Vel_Bba_Transicao is passed to the reversal astable; in the yarn routine, together
    ''' with a nonzero Config_Int(13), it forces the transition speed.
    ''' </summary>
    Public Memoria_3 As Boolean, Memoria_4 As Boolean, Memoria_5 As Boolean, Astavel_FD_True_DF_False As Boolean, Memoria_Vel_Bba_Transicao As Boolean


#End Region

#Region " FIO SEM BOMBA TURBO SEM QUALQUER TIPO DE CONTROLE RPM-PRESSAO"

    ''' <summary>
    ''' xSobe and xDesce are the pressure regulator's up/down requests; the Transferencia memories
    ''' detect the start and end of manual transfers; Pronto_Para_Controlar gates mode 5 regulation.
    ''' </summary>
    Dim xDesce As Boolean, xSobe As Boolean, Memoria_Liga_Bomba_Automatico As Boolean, Memoria_Liga_Bomba_Na_Transferencia_Manual As Boolean, Memoria_Desliga_Bomba_Na_Transferencia_Manual As Boolean, Pronto_Para_Controlar As Boolean
    ''' <summary>
    ''' Yarn-machine routine using slot 1, without pressure control. It tracks paused step changes,
    ''' toggles and auto-starts the run command, and keeps the retained per-direction speeds in
    ''' range. It loads the speed for the direction in PUBLICA.Valvula_FD_True_DF_False, which
    ''' SDF_FD_Reversao set on the previous scan, ramps it, and writes Liga_Bomba and the Modbus
    ''' flag for the reversal routine.
    ''' </summary>
    Private Sub SBomba_Fio_Sem_Controle_Diferencial()

        ''  nova acertando passo anterior
        If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False And Memoria_Pausa = False Then
            ' Same pause tracking as the differential routine, sharing its memory; a different
            ' step after the pause reloads the speed rows.
            Passo_Anterior = PUBLICA.Passo_Atual
        ElseIf PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True Then
            Memoria_Pausa = True
        End If

        If PUBLICA.OPERACAO_Rpm_Bomba_Circulacao = True Or PUBLICA.CICLO_STATUS_LIGADO = False Then
            Memoria_Pausa = False
        End If

        If Memoria_Pausa = True And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then
            If Passo_Anterior <> PUBLICA.Passo_Atual Then
                SAcerta_RPM_Bomba_Fio()
                Memoria_Pausa = False
            End If
        End If
        ' liga / Desliga
        If ED_PROJETO(3) = True And Botao_Externo_Apertado = False Then
            ' The external button toggles the run command on its rising edge, as in the fabric
            ' routine.
            Bomba_Liga(1) = Not Bomba_Liga(1)
        End If
        Botao_Externo_Apertado = ED_PROJETO(3)

        'Falta De Agua 
        If ED_PROJETO(0) = False Or ED_PROJETO(2) = False Then
            Bomba_Liga(1) = False
        End If
        Retardo_Sensor_Nivel_Minimo()

        ' Auto-start once per cycle when the machine reaches working level or uses the auxiliary
        ' tank, but not while paused. The memory clears when the cycle stops or during discharge,
        ' so the pump can start again once discharge ends.
        If PUBLICA.CICLO_STATUS_LIGADO = True And (PUBLICA.Maquina_Nivel_De_Trabalho = True Or PUBLICA.OPERA_Tem_Tq_Auxiliar = True) And Memoria_Ligou_Automatico = False And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then
            Bomba_Liga(1) = True
            Memoria_Ligou_Automatico = True
        End If


        If PUBLICA.CICLO_STATUS_LIGADO = False Then
            Memoria_Ligou_Automatico = False
        End If

        If PUBLICA.OPERACAO_Descarga = True Then Memoria_Ligou_Automatico = False


        ' Speed handling runs only with a configured maximum (Config_Int(10) > 0); otherwise only
        ' on/off is handled.
        If Config_Int(10) > 0 Then


            ' The retained FD/DF speeds and the preset are clamped into
            ' Config_Int(8)..Config_Int(10) before they are used.
            If RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD < Config_Int(8) Then
                RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD = Config_Int(8)
            End If

            If RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD > Config_Int(10) Then
                RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD = Config_Int(10)
            End If

            If RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF < Config_Int(8) Then
                RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF = Config_Int(8)
            End If

            If RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF > Config_Int(10) Then
                RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF = Config_Int(10)
            End If

            If Config_Int(7) < Config_Int(8) Then
                Config_Int(7) = Config_Int(8)
            End If

            If Config_Int(7) > Config_Int(10) Then
                Config_Int(7) = Config_Int(10)
            End If

            ' Step 1 loads the start speed into both directions once, unless a pending step-speed
            ' operation sets them itself.
            If PUBLICA.Passo_Atual = 1 And Memoria_Passo1 = False And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then
                Memoria_Passo1 = True
                If PUBLICA.OPERACAO_Rpm_Bomba_Circulacao = False Then
                    RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD = PUBLICA.Bomba_Circulacao_Rpm_Partida
                    RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF = PUBLICA.Bomba_Circulacao_Rpm_Partida
                End If
            End If

            If PUBLICA.CICLO_STATUS_LIGADO = False Or PUBLICA.Passo_Atual <> 1 Then
                Memoria_Passo1 = False
            End If

            If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then

                ' On each reversal, the new direction's retained speed is loaded once, and manual
                ' adjustments then hold until the next reversal. Example: with FD 800 and DF 600,
                ' switching to FD sets 800, a bump to 850 holds, and the switch to DF resets it to
                ' 600.
                If PUBLICA.Valvula_FD_True_DF_False = True And Memoria_Vel_FD = False Then
                    Bomba_Set_RPM(1) = RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD
                    Memoria_Vel_FD = True
                    Memoria_Vel_DF = False

                ElseIf PUBLICA.Valvula_FD_True_DF_False = False And Memoria_Vel_DF = False Then
                    Bomba_Set_RPM(1) = RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF
                    Memoria_Vel_DF = True
                    Memoria_Vel_FD = False
                End If

            End If

            If PUBLICA.CICLO_STATUS_LIGADO = True Then
                ' The manual +/- buttons act during a cycle only with Config_Boole(1) or while
                ' waiting; outside a cycle they always act.
                If Config_Boole(1) = True Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Then
                    Mais_Vel = Bomba_Mais_Vel(1)
                    Menos_Vel = Bomba_Menos_Vel(1)
                Else
                    Mais_Vel = False
                    Menos_Vel = False
                End If
            Else
                Mais_Vel = Bomba_Mais_Vel(1)
                Menos_Vel = Bomba_Menos_Vel(1)
            End If

            Potel.SPOTEL(Bomba_Set_RPM(1), Mais_Vel, Menos_Vel, Config_Int(10), Config_Int(8), Config_Int(5), Config_Int(6))

            Bomba_Mais_Vel(1) = False
            BTN_Bomba(3).BackColor = Cor_Fundo_Desligado
            Bomba_Menos_Vel(1) = False
            BTN_Bomba(2).BackColor = Cor_Fundo_Desligado

            ' A manual dump or an open transfer valve to the machine sends the preset
            ' Config_Int(7) instead of the ramped set point.
            If PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual = True Then
                Bomba_RPM_Saida = Config_Int(7)
            Else
                If PUBLICA.Tq_Auxiliar_Valvula_Transf_Maquina = True Then
                    Bomba_RPM_Saida = Config_Int(7)
                Else
                    Bomba_RPM_Saida = Bomba_Set_RPM(1)

                End If
            End If


            ' While Memoria_Vel_Bba_Transicao is set, a nonzero Config_Int(13) replaces the output
            ' speed.
            If Memoria_Vel_Bba_Transicao = True And Config_Int(13) <> 0 Then
                Bomba_RPM_Saida = Config_Int(13)
            End If

            '''''''''''''''''''''''
            If PUBLICA.OPERACAO_Rpm_Bomba_Circulacao = True And (PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False) Then
                ' Clearing both direction memories makes the next scan reload the retained speed
                ' for the current direction, using the values the step has just set.
                PUBLICA.OPERACAO_Rpm_Bomba_Circulacao = False
                Memoria_Vel_FD = False
                Memoria_Vel_DF = False
                Try

                    Sql = "UPDATE tbplc_programa SET Boole_7 = 1 WHERE Int_4 = "
                    Sql += PUBLICA.Passo_Atual & " AND Varchar_17 = 'VELOCIDADE BOMBA CIRCULACAO'"
                    BD_Tint.oConn.Execute(Sql)
                    Modulo_Principal.IHM.Preenche_Trw_Carregado = True
                Catch
                End Try
            End If

        End If

        ' Discharge stops the pump unless Config_Boole(43) is set; this is not applied while
        ' paused.
        If PUBLICA.OPERACAO_Descarga = True And Config_Boole(43) = False And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then
            Bomba_Liga(1) = False
        End If

        ' XWRITE ABAIXO DA ALARMES INVERTENDO LIGA DO INVERSOR COM O XREAD

        If Bomba_Liga(1) = True And PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado = True Then
            ' Liga_Bomba is true only with the run command and the debounced minimum level, and
            ' SDF_FD_Reversao reads it later in this scan.
            PUBLICA.ESCRITA_Bomba_Circulacao_Liga = 1
            Liga_Bomba = True
            PUBLICA.Saida_Led_Botao_Bomba_Circulacao = True
        Else
            PUBLICA.Saida_Led_Botao_Bomba_Circulacao = False
            PUBLICA.ESCRITA_Bomba_Circulacao_Liga = 0
            Liga_Bomba = False
        End If

        '  APENAS DF 
        If Config_Boole(2) = False Then
            ' Without Config_Boole(2), the forward output follows Liga_Bomba directly; with it,
            ' SDF_FD_Reversao splits Liga_Bomba into forward and reverse.
            PUBLICA.Saida_Bomba_Circulacao_Liga = Liga_Bomba
        End If

        '''''''  ALARME LIGA INVERSOR BOMBA LOOPING

        If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.OPERACAO_Enche_Maquina = False And PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = False And PUBLICA.OPERACAO_Descarga = False And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then

            ' Pump-off alarm for running production steps. Once 5 s have passed in this state,
            ' Alarme(102) is set to Not Liga_Bomba; leaving the state clears the alarm and zeroes
            ' the timer.
            lcont_Fio_Al_Bba_Desl.Iniciar()

            If lcont_Fio_Al_Bba_Desl.Segundos >= 5 Then
                lcont_Fio_Al_Bba_Desl.Parar()
                Alarme(102) = Not Liga_Bomba

            End If
        Else
            Alarme(102) = False
            lcont_Fio_Al_Bba_Desl.Parar()
            lcont_Fio_Al_Bba_Desl.Zerar()
        End If

    End Sub
    ''' <summary>
    ''' Separate pause memory and step for the reversal routine, kept apart from the speed
    ''' routine's. Saida_Liga is shared with the differential routine.
    ''' </summary>
    Dim Memoria_Pausa_DF_FD As Boolean, Saida_Liga As Boolean, Passo_Anterior_DF_FD As Integer
    ''' <summary>
    ''' Runs after the yarn routine and chooses the DF/FD phase lengths. It runs the reversal
    ''' astable on Liga_Bomba with PUBLICA.Valvula_FD_True_DF_False as the direction, and lets
    ''' buttons set the direction when idle or waiting. It applies fixed-direction overrides for
    ''' transfers, filling and discharge, and splits the outputs. It completes the DF/FD-times step
    ''' operation and checks direction feedback. Any exception is stored in Erro and ends the
    ''' remaining work for this scan.
    ''' </summary>
    Private Sub SDF_FD_Reversao()
        Try


            'SACERTA RPM ANTES DE LIGAR VALVULA DA BOMBA
            If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False And Memoria_Pausa_DF_FD = False Then
                Passo_Anterior_DF_FD = PUBLICA.Passo_Atual
            ElseIf PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True Then
                Memoria_Pausa_DF_FD = True
            End If
            ' A pending DF/FD-times operation or a stopped cycle discards the pause memory.
            If PUBLICA.OPERACAO_DF_FD_Tempos = True Or PUBLICA.CICLO_STATUS_LIGADO = False Then
                Memoria_Pausa_DF_FD = False
            End If
            If Memoria_Pausa_DF_FD = True And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then
                If Passo_Anterior_DF_FD <> PUBLICA.Passo_Atual Then
                    Acerta_Tempos_DF_FD_Curva_Inversora()
                    Memoria_Pausa_DF_FD = False
                End If
            End If

            ' Step times apply during a cycle unless the auxiliary tank panel is visible; in that
            ' case the manual times Config_Int(14) and Config_Int(15), in seconds, are used.
            If PUBLICA.CICLO_STATUS_LIGADO = True And Paineis_De_Avisos.Pn_Tanque_Auxiliar_Visivel = False Then
                Tempo_DF = PUBLICA.Passo_Tempo_DF * 1000
                Tempo_FD = PUBLICA.Passo_Tempo_FD * 1000
            Else
                Tempo_DF = Config_Int(14) * 1000
                Tempo_FD = Config_Int(15) * 1000
            End If

            ' Only when both times are zero do they fall back to 60 s each; a single zero is kept,
            ' and the direction is fixed below.
            If Tempo_DF <= 0 And Tempo_FD <= 0 Then
                Tempo_DF = 60000
                Tempo_FD = 60000
            End If

            ' Config_Int(11) and Config_Int(12) are passed through as given, and
            ' Memoria_Vel_Bba_Transicao in this call is the flag the yarn routine reads for its
            ' transition speed.
            DF_FD.SAstavel_Mili_Seg(Saida, Liga_Bomba, Tempo_FD, Tempo_DF, False, Config_Int(4) * 1000, Ini_TON, Ini_TOFF, Config_Int(11), PUBLICA.Valvula_FD_True_DF_False, Config_Int(12), SR2, Memoria_Vel_Bba_Transicao)

            ' While the cycle runs and is not waiting, manual buttons are discarded. While
            ' waiting, or outside a cycle, the DF button or the bath-return DF flag selects DF,
            ' and otherwise the FD button selects FD.
            If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
                Bomba_DF = False
                Bomba_FD = False
            ElseIf PUBLICA.CICLO_STATUS_LIGADO = True Then
                If PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Then
                    If Bomba_DF = True Or PUBLICA.Tq_Auxiliar_Retorno_Banho_BBA_DF = True Then
                        PUBLICA.Valvula_FD_True_DF_False = False
                    ElseIf Bomba_FD = True Then
                        PUBLICA.Valvula_FD_True_DF_False = True
                    End If
                Else
                    Bomba_DF = False
                    Bomba_FD = False
                End If
            Else
                If Bomba_DF = True Or PUBLICA.Tq_Auxiliar_Retorno_Banho_BBA_DF = True Then
                    PUBLICA.Valvula_FD_True_DF_False = False
                ElseIf Bomba_FD = True Then
                    PUBLICA.Valvula_FD_True_DF_False = True
                End If
            End If

            ' One-sided times: a DF time of 0 keeps FD, and otherwise an FD time of 0 keeps DF.
            ' Example: DF 2 min and FD 0 give Tempo_FD = 0, so the direction stays DF.
            If Tempo_DF = 0 Then
                PUBLICA.Valvula_FD_True_DF_False = True
            ElseIf Tempo_FD = 0 Then
                PUBLICA.Valvula_FD_True_DF_False = False
            End If

            ' These fixed-direction overrides win over the astable and the buttons. With
            ' Config_Boole(24) cleared, transfers and filling run FD; with it set, they run DF.
            ' Bath return follows its BBA_DF flag, and discharge is always FD.
            If (PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True And Config_Boole(24) = False) _
                Or (PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual = True And Config_Boole(24) = False) _
                Or (PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = True And Config_Boole(24) = False) _
                Or (PUBLICA.Tq_Auxiliar_Manual_Retorno_Banho = True And PUBLICA.Tq_Auxiliar_Retorno_Banho_BBA_DF = False) _
                Or (PUBLICA.Liga_Enche_Maquina = True And Config_Boole(24) = False) _
                Or (PUBLICA.Liga_Descarga_Maquina = True) Then

                PUBLICA.Valvula_FD_True_DF_False = True
                Bomba_DF = False
                Bomba_FD = False

            ElseIf (PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True And Config_Boole(24) = True) _
                Or (PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual = True And Config_Boole(24) = True) _
                Or (PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = True And Config_Boole(24) = True) _
                Or (PUBLICA.Tq_Auxiliar_Manual_Retorno_Banho = True And PUBLICA.Tq_Auxiliar_Retorno_Banho_BBA_DF = True) _
                Or (PUBLICA.Liga_Enche_Maquina = True And Config_Boole(24) = True) Then

                PUBLICA.Valvula_FD_True_DF_False = False
                Bomba_DF = False
                Bomba_FD = False

            End If

            ' With Config_Boole(2), FD drives the forward output and DF the reverse, both gated by
            ' Liga_Bomba.
            If Config_Boole(2) = True Then

                PUBLICA.Saida_Bomba_Circulacao_Liga = Liga_Bomba And PUBLICA.Valvula_FD_True_DF_False
                PUBLICA.Saida_Bomba_Circulacao_Reverso = Liga_Bomba And Not PUBLICA.Valvula_FD_True_DF_False

            End If

            ' Completes the DF/FD-times step operation: the flag is cleared, a view refresh is
            ' requested, and then the row is marked. A database error here falls into the outer
            ' Catch, which also skips the feedback check for that scan.
            If PUBLICA.OPERACAO_DF_FD_Tempos = True Then
                PUBLICA.OPERACAO_DF_FD_Tempos = False
                Modulo_Principal.IHM.Preenche_Trw_Carregado = True
                Sql = "UPDATE tbplc_programa SET Boole_7 = 1 WHERE Int_4 = "
                Sql += PUBLICA.Passo_Atual & " AND Varchar_17 = 'DENTRO-FORA/FORA-DENTRO'"
                BD_Tint.oConn.Execute(Sql)
            End If

            SFD_DF_Alarmes()
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Checks the direction feedback inputs. In FD, ED_PROJETO(70) must be on within 10 s or
    ''' Alarme(99) is raised; in DF, ED_PROJETO(69) does the same for Alarme(100). The check runs
    ''' only when the matching C_E_Digitais.ED_PRG entry is below 200; otherwise the alarm and timer
    ''' are cleared. The opposite direction's alarm and timer are reset in every branch, so each
    ''' reversal restarts the wait.
    ''' </summary>
    Private Sub SFD_DF_Alarmes()
        Try
            If PUBLICA.Valvula_FD_True_DF_False = True Then
                lCont_Alarme_DF.Parar()
                lCont_Alarme_DF.Zerar()
                Alarme(100) = False
                If C_E_Digitais.ED_PRG(70) < 200 Then
                    If ED_PROJETO(70) = True Then
                        lCont_Alarme_FD.Parar()
                        lCont_Alarme_FD.Zerar()
                        Alarme(99) = False
                    Else
                        lCont_Alarme_FD.Iniciar()
                        If lCont_Alarme_FD.Segundos >= 10 Then
                            lCont_Alarme_FD.Parar()
                            Alarme(99) = True
                        End If
                    End If
                Else
                    lCont_Alarme_FD.Parar()
                    lCont_Alarme_FD.Zerar()
                    Alarme(99) = False
                End If

            Else
                lCont_Alarme_FD.Parar()
                lCont_Alarme_FD.Zerar()
                Alarme(99) = False
                If C_E_Digitais.ED_PRG(69) < 200 Then
                    If ED_PROJETO(69) = True Then
                        lCont_Alarme_DF.Parar()
                        lCont_Alarme_DF.Zerar()
                        Alarme(100) = False
                    Else
                        lCont_Alarme_DF.Iniciar()
                        If lCont_Alarme_DF.Segundos >= 10 Then
                            lCont_Alarme_DF.Parar()
                            Alarme(100) = True
                        End If
                    End If
                Else
                    lCont_Alarme_DF.Parar()
                    lCont_Alarme_DF.Zerar()
                    Alarme(100) = False
                End If
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Timer for Alarme(102) in the yarn routine.
    ''' </summary>
    Dim lcont_Fio_Al_Bba_Desl As New FB_Contador

    ''' <summary>
    ''' Timer for Alarme(20) in the differential routine, plus the single astable instance shared by
    ''' the differential and reversal routines; only one of them runs for a given configuration.
    ''' </summary>
    Dim lcont_Retardo_Alarme_Bomba_Desligada As New FB_Contador, DF_FD As New FB_Astavel
End Class

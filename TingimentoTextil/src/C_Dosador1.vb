''' <summary>
''' Acts as the per-scan link between the shared machine state (PUBLICA, RETENTIVOS, ED_PROJETO,
''' EA_PROJETO and the Config tables) and a private C_Dosador instance set up as tank number 1.
''' SDosador1 is the only public entry point. It evaluates two alarms and the button caption, loads
''' parameters and state into the instance through SEntradas and SES_Entrada, and runs its SDosador.
''' It then copies results back through SES_Saida and SSaidas, publishes readings and finishes with
''' SAlarmes. The SES pair moves the same fields in both directions, so the instance can latch or
''' clear buttons, operation flags and retentive values that persist to the next call, and the two
''' FB_Contador fields keep their timing between calls.
''' </summary>
Public Class C_Dosador1

    ''' <summary>
    ''' Instance that holds the dosing logic; it is fed and read only through the four copy routines
    ''' below, so a new input or output must be added to the matching routine.
    ''' </summary>
    Dim Dosador1 As New C_Dosador
    ''' <summary>
    ''' Measures how long the dosing panel has stayed visible without a pending prepare alarm; used
    ''' by SAlarmes to re-raise that alarm.
    ''' </summary>
    Dim lcont_Reativa_Prepara_Dosador_1 As New Padrao.FB_Contador(False)
    ''' <summary>
    ''' Measures how long SD_PROJETO(53) has been 0 while the cycle runs normally; drives
    ''' Alarme(103).
    ''' </summary>
    Dim lcont_Al_Bba_Press_Desl As New Padrao.FB_Contador(False)

    Public Texto_Botao_Confirma As String = String.Empty
    Public Texto_Botao_Recirculo As String = String.Empty
    Public Texto_Botoes_Dosador As String = String.Empty
    Public Dosagem_HMS As String = String.Empty

    Public Parou_Dosador_Causa_Molinelo As Boolean
    Public Subst_Confirma_Remoto_Indef As Boolean
    Public Subst_Confirma_Remoto_Recirculo As Boolean
    Public FRM_BTN_Vapor_1 As Boolean
    Public Botao_Externo_Agitador As Boolean
    Public Recirculo_Finalizando As Boolean
    Public Dosador_Pronto As Boolean
    Public Dosador_1_Retoma_SP As Boolean
    Public Indice_Curvas As Double
    Public Seq_Lavagem_SInjecao As Boolean
    Public Dispensa_Confirmacao As Boolean
    Public Dosador1_Pede_Recirculo As Boolean
    ''' <summary>
    ''' Erro receives the message of any exception caught in SAlarmes.
    ''' </summary>
    Dim Sql, Erro As String
    Public Sub SDosador1()
        ' With Config_Boole(10) set, Alarme(41) is the inverse of digital input 41; otherwise it
        ' is forced off.
        If Config_Boole(10) Then Alarme(41) = Not ED_PROJETO(41) Else Alarme(41) = False

        'Ckeca necessidade de Alarme de falha no Press Stato (sensor de agua) para o Tanque de Expansao
        If Config_Boole(17) Then
            ' The timer only runs during a normal running cycle. Filling, draining, waiting or
            ' pausing clears Alarme(103) and resets the count, so each of those states restarts
            ' the 10-second window.
            If PUBLICA.CICLO_STATUS_LIGADO And Not PUBLICA.OPERACAO_Enche_Maquina And Not PUBLICA.OPERACAO_Descarga And Not PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA And Not PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Then
                lcont_Al_Bba_Press_Desl.Iniciar()
                ' Example: SD_PROJETO(53) stays 0; at 9 s the alarm is still off and at 10 s
                ' Alarme(103) turns on. Any nonzero reading clears the alarm and zeroes the count.
                If SD_PROJETO(53) = 0 And lcont_Al_Bba_Press_Desl.Segundos >= 10 Then
                    lcont_Al_Bba_Press_Desl.Parar()
                    Alarme(103) = True
                Else
                    Alarme(103) = False
                    If SD_PROJETO(53) <> 0 Then
                        lcont_Al_Bba_Press_Desl.Parar()
                        lcont_Al_Bba_Press_Desl.Zerar()
                    End If
                End If
            Else
                Alarme(103) = False
                lcont_Al_Bba_Press_Desl.Parar()
                lcont_Al_Bba_Press_Desl.Zerar()
            End If
        Else
            lcont_Al_Bba_Press_Desl.Parar()
            lcont_Al_Bba_Press_Desl.Zerar()
        End If

        ' Caption precedence: Config_Boole(17) gives "Tanquinho", else Config_Int(330) greater
        ' than 0 gives "Dosador 1", else "Dosador"; Config_Int(330) is also the full-tank
        ' transmitter value and the switch for SAlarmes.
        If Config_Boole(17) Then
            Texto_Botoes_Dosador = "Tanquinho"
        Else
            If Config_Int(330) > 0 Then
                Texto_Botoes_Dosador = "Dosador 1"
            Else
                Texto_Botoes_Dosador = "Dosador"
            End If
        End If

        ' Order matters: inputs must be loaded before SDosador runs, and outputs copied back only
        ' after, or the instance would work on, and publish, values from the previous call.
        SEntradas()
        SES_Entrada()
        Dosador1.SDosador()
        SES_Saida()
        SSaidas()

        ' Publishes the raw level and temperature inputs with their converted values in slots 6
        ' and 1, using the values SSaidas has just written.
        Numero_Atual(6) = EA_PROJETO(5)
        Valor_Atual(6) = PUBLICA.Dosador_1_Litros_Atual
        Numero_Atual(1) = EA_PROJETO(1)
        Valor_Atual(1) = PUBLICA.Dosador_1_Graus_Atual

        ' The shared confirm LED lights when either dosing panel is visible; panel 1 visibility
        ' was refreshed by SSaidas just above.
        If IHM.Pn_Dosador1_Visivel Or IHM.Pn_Dosador2_Visivel Then
            PUBLICA.Saida_Led_Botao_Confirma_Dosadores = True
        Else
            PUBLICA.Saida_Led_Botao_Confirma_Dosadores = False
        End If
        SAlarmes()

    End Sub

    ''' <summary>
    ''' Copies parameters (configuration, step recipe values and sensor readings) into the instance;
    ''' nothing here is written back.
    ''' </summary>
    Private Sub SEntradas()
        '-->Parametros
        Dosador1.NDosador = 1
        Dosador1.Litros_Maximo = Config_Int(49)
        Dosador1.Litros_Encher = PUBLICA.Passo_Dosador_1_Enche_Volume
        Dosador1.Tempo_Maximo_Enche = Config_Int(57)

        Dosador1.Zero_Litros = Config_Int(54)
        Dosador1.Transmissor_Nivel = EA_PROJETO(5)

        ' Tank dimensions are stored as integers scaled by 100; "/" is floating division in VB, so
        ' for example 150 becomes 1.5 rather than 1.
        Dosador1.Altura_Cilindro = Config_Int(64) / 100
        Dosador1.Diametro_Cilindro = Config_Int(65) / 100
        Dosador1.Altura_Cone = Config_Int(66) / 100
        Dosador1.Diametro_Menor_Cone = Config_Int(67) / 100

        Dosador1.Transmissor_Tanque_Cheio = Config_Int(330)
        Dosador1.Transmissor_Cone_Cheio = Config_Int(331)
        Dosador1.Transmissor_Tanque_Vazio = Config_Int(332)


        Dosador1.Litros_Minimo_Recirculo = PUBLICA.OPERACAO_Dosador_1_Recirculo_Litros_Fecha_Injecao_Abre_Retorno
        Dosador1.Litros_Maximo_Recirculo = PUBLICA.OPERACAO_Dosador_1_Recirculo_Litros_Fecha_Retorno_Abre_Injecao

        Dosador1.Litros_Liga_Agitador = Config_Int(63)

        Dosador1.Graus_Numero_Maior = Config_Int(305)
        Dosador1.Graus_Numero_Menor = Config_Int(307)

        Dosador1.Graus_Maior = Config_Int(308)
        Dosador1.Graus_Menor = Config_Int(309)

        Dosador1.PT100 = EA_PROJETO(1)

        Dosador1.OPERACAO_Graus = PUBLICA.OPERACAO_Dosador_1_Graus

        ' Config_Boole(33) takes precedence over Config_Boole(32), and neither gives an empty
        ' string; SES_Entrada and SES_Saida use the same precedence.
        If Config_Boole(33) Then
            Dosador1.Convidado = "BRIDADOR"
        ElseIf Config_Boole(32) Then
            Dosador1.Convidado = "CDS"
        Else
            Dosador1.Convidado = ""
        End If
        Dosador1.TQ_Expansao = Config_Boole(17)
        Dosador1.Sensor_Nivel_Trabalho = ED_PROJETO(34)
        Dosador1.Sensor_Nivel_Minimo = ED_PROJETO(32)
        ' When ED_PRG(67) equals 200 the lid sensor is reported as True regardless of
        ' ED_PROJETO(67).
        If Padrao.C_E_Digitais.ED_PRG(67) = 200 Then
            Dosador1.Sensor_Tampa = True
        Else
            Dosador1.Sensor_Tampa = ED_PROJETO(67)
        End If
        Dosador1.Retardo_Fecha_Injecao = Config_Int(58)

        Dosador1.Tempo_Dosagem_Passo = PUBLICA.Passo_Dosador_1_Dosagem_Tempo
        Dosador1.Porcentagem_Dosar = PUBLICA.Passo_Dosador_1_Dosagem_Porcent
        Dosador1.Curva_Dosagem = PUBLICA.Passo_Dosador_1_Dosagem_Curva
        Dosador1.Tempo_Falha_Dosagem = Config_Int(60)
        Dosador1.Indice_Curvas = Indice_Curvas

        Dosador1.Seq_Lava_SInjecao = Seq_Lavagem_SInjecao
        Dosador1.Dispensa_Confirmacao = Dosador_1.Dispensa_Confirmacao

    End Sub
    ''' <summary>
    ''' Publishes the instance's results: valve, pump, agitator and steam outputs, panel visibility,
    ''' captions and alarm flags.
    ''' </summary>
    Private Sub SSaidas()
        Parou_Dosador_Causa_Molinelo = Dosador1.Parou_Dosador_Pelo_Molinelo
        PUBLICA.Dosador_1_Litros_Atual = Dosador1.Litros_Atual
        PUBLICA.Dosador_1_Liga_Circulacao = Dosador1.Valvula_Circulacao
        PUBLICA.Saida_Agitador_Dosador1 = Dosador1.Saida_Agitador
        PUBLICA.Dosador_1_Graus_Atual = Dosador1.Graus_Atual
        PUBLICA.Valvula_Vapor_Dosador1 = Dosador1.Valvula_Vapor
        IHM.Pn_Dosador1_Visivel = Dosador1.Pn_Dosador_Visivel
        PUBLICA.Saida_Bomba_Dosadora_Liga1 = Dosador1.Liga_Bomba
        Dosador_Pronto = Dosador1.Dosador_Pronto
        Texto_Botao_Confirma = Dosador1.Texto_Botao_Confirma
        Texto_Botao_Recirculo = Dosador1.Texto_Botao_Recirculo
        PUBLICA.Dosador_1_Liga_Agua_Fria = Dosador1.Valvula_Agua_Limpa
        PUBLICA.Dosador_1_Liga_Retorno = Dosador1.Valvula_Retorno
        PUBLICA.Dosador_1_Liga_Injecao = Dosador1.Valvula_Injeta
        PUBLICA.Dosador_1_Liga_Dosagem = Dosador1.Valvula_Dosagem
        PUBLICA.ALARME_Dosador1_Falha_Dosagem = Dosador1.Alarme_Dosagem
        Dosagem_HMS = Dosador1.Dosagem_HMS
        ' Only sets the flags, never clears them. SAlarmes runs later in the same SDosador1 call
        ' and turns ALARME_Prepara_Dosador_1 into Alarme(89), then resets the flag when
        ' Config_Int(330) is above 0.
        If Dosador1.Alarme_Autoriza_Injecao Or Dosador1.Alarme_Autoriza_Dosagem Then
            PUBLICA.ALARME_Prepara_Dosador_1 = True
            Alarme(90) = True
        End If
        PUBLICA.ALARME_Dosador1_Tempo_Recirculo = Dosador1.Alarme_Recirculo
        Dosador1_Pede_Recirculo = Dosador1.Pn_Recirculo_Visivel
        IHM.Exibe_Painel_Aviso_Recirculo = Dosador1.Pn_Recirculo_Visivel
        Recirculo_Finalizando = Dosador1.Recirculo_Finalizando
        PUBLICA.Dosador_1_Liga_Descarga = Dosador1.Valvula_Descarga

    End Sub
    ''' <summary>
    ''' Loads state the instance may change: operation flags, screen and external buttons, failure
    ''' flags and retentive counters; SES_Saida copies each back after SDosador.
    ''' </summary>
    Private Sub SES_Entrada()
        Dosador1.OPERACAO_Agua_Limpa = PUBLICA.OPERACAO_Dosador_1_Enche_Agua_Fria
        Dosador1.OPERACAO_Agua_Limpa_Iniciada = RETENTIVOS.Dosador1_OPERACAO_Agua_Limpa_Iniciada
        Dosador1.Botao_FRM_Agua_Limpa = PUBLICA.Frm_Botao_Dosador1_Lava
        Dosador1.Botao_Externo_Agua_Limpa = ED_PROJETO(27)
        Dosador1.Falha_Agua_Limpa = PUBLICA.ALARME_Dosador1_Falha_Enche_Agua_Fria

        Dosador1.OPERACAO_Retorno = PUBLICA.OPERACAO_Dosador_1_Enche_Retorno
        Dosador1.OPERACAO_Retorno_Iniciada = RETENTIVOS.Dosador1_OPERACAO_Retorno_Iniciada
        Dosador1.Botao_FRM_Retorno = PUBLICA.Frm_Botao_Dosador1_Retorno_Banho
        Dosador1.Botao_Externo_Retorno = ED_PROJETO(28)
        Dosador1.Falha_Retorno = PUBLICA.ALARME_Dosador1_Falha_Enche_Retorno

        Dosador1.OPERACAO_Injecao = PUBLICA.OPERACAO_Dosador_1_Injecao
        Dosador1.Botao_FRM_Injeta = PUBLICA.Frm_Botao_Dosador1_Injecao
        Dosador1.Botao_Externo_Injeta = ED_PROJETO(29)
        Dosador1.Falha_Injecao = PUBLICA.ALARME_Dosador1_Falha_Injecao

        Dosador1.OPERACAO_Dosagem = PUBLICA.OPERACAO_Dosador_1_Dosagem
        Dosador1.T_Decorrido = RETENTIVOS.Dosador1_Tempo_Decorrido_Dosagem
        Dosador1.Falha_Dosagem = PUBLICA.ALARME_Dosador1_Falha_Dosagem
        Dosador1.SP_Litros = RETENTIVOS.Dosador1_SP_Litros

        Dosador1.OPERACAO_Recirculo = PUBLICA.OPERACAO_Dosador_1_Recirculo
        Dosador1.Confirma_Recirculo_Com_Senha = Subst_Confirma_Remoto_Recirculo
        Dosador1.Botao_Confirma_Recirculo = PUBLICA.Frm_Botao_Dosador_1_Recirculo_Confirma

        Dosador1.Botao_FRM_Descarga = PUBLICA.Frm_Botao_Dosador1_Descarga
        Dosador1.Botao_Externo_Descarga = ED_PROJETO(30)

        ' The remote-confirm source follows the same precedence as Convidado; with neither option,
        ' the mode is fixed at 1 and remote confirmation is off.
        If Config_Boole(33) Then
            Dosador1.Modo_Confirma = BridaDor.Modo_Confirma(1)
            Dosador1.Confirma_Remoto = BridaDor.Confirma_Envio(1)
        ElseIf Config_Boole(32) Then
            Dosador1.Modo_Confirma = PUBLICA.Modo_Confirma_Dosador
            Dosador1.Confirma_Remoto = Cozinhas_CDS.Confirma_Dosagem_CDS(1)
        Else
            Dosador1.Modo_Confirma = 1
            Dosador1.Confirma_Remoto = False
        End If

        Dosador1.Litros_Inicial = RETENTIVOS.Dosador1_Litros_Inicial

        Dosador1.Confirma_Enche_Com_Senha = Subst_Confirma_Remoto_Indef
        Dosador1.Cala_Buzina = PUBLICA.Dosador_1_Cala_Buzina

        Dosador1.Botao_FRM_Confirma_Enche = PUBLICA.Frm_Botao_Dosador_1_Confirma
        Dosador1.Botao_FRM_Circulacao = PUBLICA.Frm_Botao_Dosador_1_Circulacao
        Dosador1.Botao_Externo_Circulacao = ED_PROJETO(31)
        Dosador1.Botao_FRM_Agitador = PUBLICA.Frm_Botao_Agitador_Dosador1
        Dosador1.Botao_Externo_Agitador = Botao_Externo_Agitador
        Dosador1.Botao_FRM_Vapor = FRM_BTN_Vapor_1

        Dosador1.Retoma_SP = Dosador_1_Retoma_SP

    End Sub
    ''' <summary>
    ''' Writes back everything SES_Entrada loaded, so a button or operation flag the instance resets
    ''' is also cleared in the shared state, and retentive values survive a restart.
    ''' </summary>
    Private Sub SES_Saida()
        PUBLICA.OPERACAO_Dosador_1_Enche_Agua_Fria = Dosador1.OPERACAO_Agua_Limpa
        RETENTIVOS.Dosador1_OPERACAO_Agua_Limpa_Iniciada = Dosador1.OPERACAO_Agua_Limpa_Iniciada
        PUBLICA.Frm_Botao_Dosador1_Lava = Dosador1.Botao_FRM_Agua_Limpa
        ED_PROJETO(27) = Dosador1.Botao_Externo_Agua_Limpa
        PUBLICA.ALARME_Dosador1_Falha_Enche_Agua_Fria = Dosador1.Falha_Agua_Limpa

        PUBLICA.OPERACAO_Dosador_1_Enche_Retorno = Dosador1.OPERACAO_Retorno
        RETENTIVOS.Dosador1_OPERACAO_Retorno_Iniciada = Dosador1.OPERACAO_Retorno_Iniciada
        PUBLICA.Frm_Botao_Dosador1_Retorno_Banho = Dosador1.Botao_FRM_Retorno
        ED_PROJETO(28) = Dosador1.Botao_Externo_Retorno
        PUBLICA.ALARME_Dosador1_Falha_Enche_Retorno = Dosador1.Falha_Retorno


        PUBLICA.OPERACAO_Dosador_1_Injecao = Dosador1.OPERACAO_Injecao
        PUBLICA.Frm_Botao_Dosador1_Injecao = Dosador1.Botao_FRM_Injeta
        ED_PROJETO(29) = Dosador1.Botao_Externo_Injeta
        PUBLICA.ALARME_Dosador1_Falha_Injecao = Dosador1.Falha_Injecao

        PUBLICA.OPERACAO_Dosador_1_Dosagem = Dosador1.OPERACAO_Dosagem
        RETENTIVOS.Dosador1_Tempo_Decorrido_Dosagem = Dosador1.T_Decorrido
        PUBLICA.ALARME_Dosador1_Falha_Dosagem = Dosador1.Falha_Dosagem

        PUBLICA.OPERACAO_Dosador_1_Recirculo = Dosador1.OPERACAO_Recirculo
        Subst_Confirma_Remoto_Recirculo = Dosador1.Confirma_Recirculo_Com_Senha
        PUBLICA.Frm_Botao_Dosador_1_Recirculo_Confirma = Dosador1.Botao_Confirma_Recirculo
        RETENTIVOS.Dosador1_SP_Litros = Dosador1.SP_Litros

        PUBLICA.Frm_Botao_Dosador1_Descarga = Dosador1.Botao_FRM_Descarga
        ED_PROJETO(30) = Dosador1.Botao_Externo_Descarga

        ' Only the active remote source receives the confirm flag; with neither option both are
        ' forced False on every call.
        If Config_Boole(33) Then
            BridaDor.Confirma_Envio(1) = Dosador1.Confirma_Remoto
        ElseIf Config_Boole(32) Then
            Cozinhas_CDS.Confirma_Dosagem_CDS(1) = Dosador1.Confirma_Remoto
        Else
            BridaDor.Confirma_Envio(1) = False
            Cozinhas_CDS.Confirma_Dosagem_CDS(1) = False
        End If

        RETENTIVOS.Dosador1_Litros_Inicial = Dosador1.Litros_Inicial

        Subst_Confirma_Remoto_Indef = Dosador1.Confirma_Enche_Com_Senha
        PUBLICA.Dosador_1_Cala_Buzina = Dosador1.Cala_Buzina

        PUBLICA.Frm_Botao_Dosador_1_Confirma = Dosador1.Botao_FRM_Confirma_Enche
        PUBLICA.Frm_Botao_Dosador_1_Circulacao = Dosador1.Botao_FRM_Circulacao
        ED_PROJETO(31) = Dosador1.Botao_Externo_Circulacao
        PUBLICA.Frm_Botao_Agitador_Dosador1 = Dosador1.Botao_FRM_Agitador
        Botao_Externo_Agitador = Dosador1.Botao_Externo_Agitador
        FRM_BTN_Vapor_1 = Dosador1.Botao_FRM_Vapor

        Dosador_1_Retoma_SP = Dosador1.Retoma_SP

    End Sub
    ''' <summary>
    ''' Any exception is caught and its message kept in Erro, so alarms assigned after the failing
    ''' line keep their previous values for that call.
    ''' </summary>
    Private Sub SAlarmes()
        Try
            ' All the dosing alarms below depend on Config_Int(330) being positive; otherwise the
            ' else branch clears them.
            If Config_Int(330) > 0 Then
                ' Alarme(83) needs the recirculation flag, Config_Boole(8) off, and either the
                ' button caption reading "CONFIRMA" plus a new line plus "LOCAL" or
                ' Config_Boole(33) off. Clearing the flag makes this a one-call pulse unless the
                ' flag is set again.
                If PUBLICA.ALARME_Recirculo And Not Config_Boole(8) And (FRM_Home.Btn_Confirma_Recirculo.Text = "CONFIRMA" & vbNewLine & "LOCAL" Or Not Config_Boole(33)) Then
                    Alarme(83) = True
                    PUBLICA.ALARME_Recirculo = False
                Else
                    Alarme(83) = False
                End If


                If PUBLICA.OPERACAO_Dosador_1_Recirculo Or PUBLICA.OPERACAO_Dosador_2_Recirculo Then
                    ' Limit choice: Config_Int(147) at 0 or at least 93 uses 93 with ">=";
                    ' otherwise the configured value with ">". Example: 80 alarms at 81, while 120
                    ' alarms at 93.
                    If Config_Int(147) = 0 Or Config_Int(147) >= 93 Then
                        Alarme(38) = (PUBLICA.Maquina_Graus_Atual >= 93)
                    Else
                        Alarme(38) = PUBLICA.Maquina_Graus_Atual > Config_Int(147)
                    End If
                Else
                    Alarme(38) = False
                End If

                ' Alarme(79) covers dosing or injection on either tank when the machine
                ' temperature is at or above Config_Int(94), except while paused.
                Alarme(79) = (PUBLICA.Maquina_Graus_Atual >= Config_Int(94)) And (PUBLICA.OPERACAO_Dosador_1_Dosagem Or PUBLICA.OPERACAO_Dosador_2_Dosagem Or PUBLICA.OPERACAO_Dosador_1_Injecao Or PUBLICA.OPERACAO_Dosador_2_Injecao) And Not PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA

                ' Alarme(50) covers dosing or injection on either tank while the circulation pump
                ' is on neither forward nor reverse.
                Alarme(50) = (PUBLICA.OPERACAO_Dosador_1_Dosagem Or PUBLICA.OPERACAO_Dosador_2_Dosagem Or PUBLICA.OPERACAO_Dosador_1_Injecao Or PUBLICA.OPERACAO_Dosador_2_Injecao) And Not (PUBLICA.Saida_Bomba_Circulacao_Liga Or PUBLICA.Saida_Bomba_Circulacao_Reverso)
                Alarme(97) = False

                ' While panel 1 is visible and no prepare alarm is pending, the counter runs.
                ' Example: with Config_Int(137) at 60, the flag is set at 60 s and the count
                ' restarts, so the alarm repeats every 60 s while the panel stays open.
                If Config_Int(137) > 0 And IHM.Pn_Dosador1_Visivel And Not PUBLICA.ALARME_Prepara_Dosador_1 Then
                    lcont_Reativa_Prepara_Dosador_1.Iniciar()
                    If lcont_Reativa_Prepara_Dosador_1.Segundos >= Config_Int(137) Then
                        lcont_Reativa_Prepara_Dosador_1.Zerar()
                        PUBLICA.ALARME_Prepara_Dosador_1 = True
                    End If
                Else
                    lcont_Reativa_Prepara_Dosador_1.Parar()
                    lcont_Reativa_Prepara_Dosador_1.Zerar()
                End If
                ' The flag is consumed here, so Alarme(89) is on only for the call in which the
                ' flag was set.
                If PUBLICA.ALARME_Prepara_Dosador_1 Then
                    Alarme(89) = True
                    PUBLICA.ALARME_Prepara_Dosador_1 = False
                Else
                    Alarme(89) = False
                End If

                If PUBLICA.Frm_Botao_Dosador1_Retorno_Banho Or PUBLICA.OPERACAO_Dosador_1_Enche_Retorno Then
                    ' Same limit rule as Alarme(38), applied while returning bath to tank 1.
                    If Config_Int(147) = 0 Or Config_Int(147) >= 93 Then
                        Alarme(61) = (PUBLICA.Maquina_Graus_Atual >= 93)
                    Else
                        Alarme(61) = PUBLICA.Maquina_Graus_Atual > Config_Int(147)
                    End If
                Else
                    Alarme(61) = False
                End If

                Alarme(56) = False
                Alarme(57) = PUBLICA.ALARME_Dosador1_Falha_Enche_Agua_Fria Or PUBLICA.ALARME_Dosador1_Falha_Enche_Retorno

                Alarme(58) = PUBLICA.ALARME_Dosador1_Falha_Dosagem Or PUBLICA.ALARME_Dosador1_Dosagem
                Alarme(59) = PUBLICA.ALARME_Dosador1_Falha_Injecao
                Alarme(60) = PUBLICA.ALARME_Dosador1_Falha_Sequencia_Lavagem

                ' Raw level input outside 3000 to 19500 raises Alarme(62); for example 2999 or
                ' 19501 alarms, while 3000 does not.
                Alarme(62) = EA_PROJETO(5) < 3000 Or EA_PROJETO(5) > 19500

                Alarme(63) = PUBLICA.ALARME_Dosador1_Dosagem_Sem_Nivel
                Alarme(64) = PUBLICA.ALARME_Dosador1_Injecao_Sem_Nivel
                Alarme(86) = IHM.Alarme_Dosador1_Modo_Indefinido
                ' Alarme(88) needs the bath return active, no delayed minimum level at the
                ' circulation pump, and Config_Boole(16) set.
                Alarme(88) = (PUBLICA.Frm_Botao_Dosador1_Retorno_Banho Or PUBLICA.OPERACAO_Dosador_1_Enche_Retorno) And Not PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado And Config_Boole(16)

            Else
                Alarme(38) = False
                Alarme(50) = False
                Alarme(56) = False
                Alarme(57) = False
                Alarme(58) = False
                Alarme(59) = False
                Alarme(60) = False
                Alarme(61) = False
                Alarme(62) = False
                Alarme(63) = False
                Alarme(64) = False
                Alarme(86) = False
                Alarme(88) = False
                Alarme(79) = False
                Alarme(83) = False
                PUBLICA.ALARME_Recirculo = False
                ' Alarme(97) can be true only in this branch, mirroring panel 1 visibility when
                ' Config_Int(330) is not positive.
                Alarme(97) = IHM.Pn_Dosador1_Visivel
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
End Class

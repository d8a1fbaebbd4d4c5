' Computes the machine's output states each time SSaidas is called. First, private routines turn
' requests and readings held in PUBLICA, the Config_* settings and the digital inputs in
' ED_PROJETO into valve, pump and lamp flags. Then the SDC_ routines copy those flags into
' SD_PROJETO as 1 or 0, and SAnalog_Configuradas_PLC scales speeds into SA_PROJETO. The call order
' in SSaidas matters: later routines read flags that earlier ones set in the same call, while a
' few read values refreshed only later, so they see the previous call's result. The FB_Contador
' timers are fields that are started, stopped and zeroed across calls, so their time-based logic
' advances only while SSaidas keeps being called. Interlocks such as Temperatura.PT100_Bloqueio,
' Alarme_Selo(49) and the GEF blocking flags come last in each routine, so they override the
' normal decision.
Imports Padrao

Public Class C_Saidas
    ''' <summary>
    ''' Function blocks driven at the end of STrocador_Calor. Their results,
    ''' PUBLICA.Liga_Sangria_Resfr_Transbordo and Sangria_TOFF, feed back into the transbordo
    ''' cooling logic of that method on the next call.
    ''' </summary>
    Dim Monoestavel_Sangria As New FB_Mono_Estavel
    Dim TOFF_Sangria As New FB_TOFF
    ''' <summary>
    ''' Each timer is started while its condition holds and is zeroed in the branch where the
    ''' condition no longer holds. A condition that drops out and comes back therefore counts its
    ''' seconds again from zero.
    ''' </summary>
    Dim lcont_Dosador1_Vazio_injecao As New FB_Contador(False)
    Dim lcont_Dosador1_Vazio_dosagem As New FB_Contador(False)
    Dim lcont_Dosador2_Vazio_injecao As New FB_Contador(False)
    Dim lcont_Dosador1_Descarga As New FB_Contador(False)
    Dim lcont_Dosador2_Descarga As New FB_Contador(False)
    Dim lcont_T_Descarga_Com_Bomba_Dosadora As New FB_Contador(False)
    Dim lcont_T_Pisca_Led_Vermelho_Coluna_Sinalizadora As New FB_Contador(False)
    Dim lcont_Dosador_1_Retardo_Desliga_Circulacao_Injecao As New FB_Contador(False)
    Dim lcont_Dosador_2_Retardo_Desliga_Circulacao_Injecao As New FB_Contador(False)
    Dim lcont_Retira_Ar_Da_Bomba As New FB_Contador(False)
    Dim lcont_T_Valv_Niv_Maquina As New FB_Contador(False)
    Dim lcont_Ret_Bomba_Dosagem As New FB_Contador(False)
    ''' <summary>
    ''' Recomputed on every call inside SDC_Dosador_1 and SDC_Dosador_2; true only while the program
    ''' asks for circulation during dosing.
    ''' </summary>
    Dim Dosador_1_Circula_Durante_Dosagem As Boolean
    Dim Dosador_2_Circula_Durante_Dosagem As Boolean
    ''' <summary>
    ''' Set at the top of SSaidas_Digitais_Configuradas_PLC, before the SDC_ calls, because
    ''' SDC_Dosador_1 reads it to keep the dosador 1 circulation output on.
    ''' </summary>
    Dim Dosador2_Dosando_Para_Dosador1 As Boolean
    ''' <summary>
    ''' The injection and dosing flags below are per-call results of SDosador_1 and SDosador_2; they
    ''' are combined into the PUBLICA outlet valves at the end of those methods.
    ''' </summary>
    Dim Valvula_Saida_Dosador1_Injecao As Boolean
    Dim Bomba_Dosadora_Liga1_Injecao As Boolean
    Dim Valvula_Dosador1_injeção As Boolean
    Dim Valvula_Saida_Dosador1_Dosagem As Boolean
    Dim Bomba_Dosadora_Liga1_Dosagem As Boolean
    ''' <summary>
    ''' Latch for the timed discharge at pump start. Once the configured seconds have run, it keeps
    ''' the discharge valve closed until the pump stops or a dosing alarm appears.
    ''' </summary>
    Dim Descarregou_Na_Dosagem_Injecao As Boolean
    ''' <summary>
    ''' True only during the start delay of dosador 1 dosing; SDC_Injeta_Dosa ORs it into output 25
    ''' so that valve opens before the pump flag is set.
    ''' </summary>
    Dim Abre_Valvula_Inicio_Dosagem As Boolean
    Dim Valvula_Dosador2_injeção As Boolean
    Dim Valvula_Saida_Dosador2_Dosagem As Boolean
    Dim Valvula_Saida_Dosador2_Injecao As Boolean
    ''' <summary>
    ''' Latched request to hold continuous-wash valve 1 open during overflow cooling. Only
    ''' SLavagem_Continua sets and clears it.
    ''' </summary>
    Dim Memoria_Abre_Lavagem_Continua_Resfr_Transbordo As Boolean
    ''' <summary>
    ''' Written by TOFF_Sangria at the end of STrocador_Calor, so the read inside that method sees
    ''' the previous call's value.
    ''' </summary>
    Dim Sangria_TOFF As Boolean
    Dim Liga_Sangria As Boolean
    ''' <summary>
    ''' Passed to Monoestavel_Sangria as its last argument; it is set when the transbordo condition
    ''' is not active.
    ''' </summary>
    Dim Reset_Sangria As Boolean
    ''' <summary>
    ''' Latches for the water 1 shortage alarm in filling and in continuous wash; each keeps inlet
    ''' valve 1 forced open until its operation ends or the cycle stops.
    ''' </summary>
    Dim Memoria_Liga_Agua1_Alarme As Boolean
    Dim Memoria_Lava_Cont_Agua1_Alarme As Boolean

    Dim Sql As String
    ''' <summary>
    ''' Holds the message of the last exception caught in the digital or analog output stages.
    ''' </summary>
    Dim Erro As String

    ''' <summary>
    ''' Order matters. SDosador_1 and SDosador_2 set the discharge valves that SBomba_Dosadora
    ''' reads. SEnche_Maquina sets the inlet valves that SValvula_Nivel_Maquina reads. All flag
    ''' routines run before the SDC_ routines copy the flags into SD_PROJETO.
    ''' </summary>
    Sub SSaidas()
        ' The throttle logic runs only when the first text setting equals "Fio"; otherwise
        ' PUBLICA.Tq_Auxiliar_Valvula_Estrangulador keeps whatever value it last had.
        If Config_Varchar(0) = "Fio" Then SEstrangulador()
        SDosador_1()
        SDosador_2()
        SBomba_Dosadora()
        STrocador_Calor()
        SEnche_Maquina()
        SDescarga_Maquina()
        SValvula_Nivel_Maquina()
        SLavagem_Continua()
        SColuna_Sinalizadora()
        SSaidas_Digitais_Configuradas_PLC()
        SAnalog_Configuradas_PLC()
    End Sub

    ''' <summary>
    ''' Decides whether the auxiliary tank throttle valve is closed in. Any transfer, an extraction
    ''' request, pressurized discharge or machine filling with Config_Int(368) at or below zero sets
    ''' it.
    ''' </summary>
    Private Sub SEstrangulador()

        ' VB's And binds tighter than Or, so this reads as the transfer and extraction flags, OR
        ' (OPERACAO_Descarga And OPERACAO_Descarga_Pressurizada), OR (Config_Int(368) <= 0 And
        ' Liga_Enche_Maquina). For example, filling with Config_Int(368) = 5 does not set the
        ' valve on its own.
        If PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual = True Or PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Automatico = True Or PUBLICA.Tq_Auxiliar_Transferencia_Normal_Automatico = True Or PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = True Or PUBLICA.Extracao_Fecha_Estrangulador = True Or PUBLICA.OPERACAO_Descarga And PUBLICA.OPERACAO_Descarga_Pressurizada = True Or Config_Int(368) <= 0 And PUBLICA.Liga_Enche_Maquina Then
            PUBLICA.Tq_Auxiliar_Valvula_Estrangulador = True
        Else
            PUBLICA.Tq_Auxiliar_Valvula_Estrangulador = False
        End If

    End Sub


    ''' <summary>
    ''' Drives dosador 1's wash, bath return, discharge, injection and dosing. It keeps several
    ''' private flags that are ORed into PUBLICA.Valvula_Dosador_1_Saida and
    ''' PUBLICA.Valvula_Dosador1_injeção at the end.
    ''' </summary>
    Private Sub SDosador_1()

        'Aguas da Lavagem
        PUBLICA.Valvula_Dosador1_Lava = PUBLICA.Dosador_1_Liga_Agua_Fria Or PUBLICA.Tq_Auxiliar_Dosador1_Enche_Frio

        'Retorno de Banho Dosador 1
        If PUBLICA.Dosador_1_Liga_Retorno = True Then
            ' A limit of zero, or one at or above 93, falls back to "below 93". For example,
            ' Config_Int(147) = 0 opens the return only while the temperature is under 93.
            ' Config_Int(147) = 70 opens it while the temperature is 70 or less.
            If Config_Int(147) = 0 Or Config_Int(147) >= 93 Then
                PUBLICA.Valvula_Dosador1_Retorno = PUBLICA.Maquina_Graus_Atual < 93
            Else
                PUBLICA.Valvula_Dosador1_Retorno = PUBLICA.Maquina_Graus_Atual <= Config_Int(147)
            End If
        Else
            PUBLICA.Valvula_Dosador1_Retorno = False
        End If

        ' The pressurized return valve simply mirrors the first pump request.
        PUBLICA.Valvula_Retorno_Pressurizado = PUBLICA.Saida_Bomba_Dosadora_Liga1

        'Descarga do Tanque de Químicos 1
        If Config_Boole(11) = True Then
            ' The timed discharge applies only when Config_Int(46) is positive and no manual
            ' discharge of either dosador is requested; in the else branch the manual requests
            ' drive the valve directly.
            If Config_Int(46) > 0 And Not (PUBLICA.Dosador_1_Liga_Descarga Or PUBLICA.Dosador_2_Liga_Descarga) Then
                ' PUBLICA.Saida_Bomba_Dosadora is computed later in SBomba_Dosadora, so this test
                ' uses the pump state from the previous call. Any dosing alarm on either dosador
                ' cancels the timed discharge and resets its latch.
                If PUBLICA.Saida_Bomba_Dosadora = True And PUBLICA.ALARME_Dosador1_Falha_Dosagem = False And PUBLICA.ALARME_Dosador1_Dosagem = False And PUBLICA.ALARME_Dosador2_Falha_Dosagem = False And PUBLICA.ALARME_Dosador2_Dosagem = False Then
                    ' The timer is restarted only while the latch is clear. After the latch sets,
                    ' the timer stays stopped above the limit, so the next test keeps taking the
                    ' closing branch. For example, with Config_Int(46) = 10, the valve is open for
                    ' the first 10 s of each pump run and then stays closed until the pump stops.
                    If Descarregou_Na_Dosagem_Injecao = False Then lcont_T_Descarga_Com_Bomba_Dosadora.Iniciar()
                    If lcont_T_Descarga_Com_Bomba_Dosadora.Segundos >= Config_Int(46) Then
                        lcont_T_Descarga_Com_Bomba_Dosadora.Parar()
                        PUBLICA.Valvula_Dosador1_Descarga = False
                        Descarregou_Na_Dosagem_Injecao = True
                    Else
                        PUBLICA.Valvula_Dosador1_Descarga = True
                    End If
                Else
                    lcont_T_Descarga_Com_Bomba_Dosadora.Parar()
                    lcont_T_Descarga_Com_Bomba_Dosadora.Zerar()
                    Descarregou_Na_Dosagem_Injecao = False
                End If
            Else
                lcont_T_Descarga_Com_Bomba_Dosadora.Parar()
                lcont_T_Descarga_Com_Bomba_Dosadora.Zerar()
                Descarregou_Na_Dosagem_Injecao = False
                ' With the timed discharge unused, a discharge request from either dosador opens
                ' dosador 1's discharge valve.
                PUBLICA.Valvula_Dosador1_Descarga = PUBLICA.Dosador_1_Liga_Descarga Or PUBLICA.Dosador_2_Liga_Descarga
            End If
        Else
            lcont_T_Descarga_Com_Bomba_Dosadora.Parar()
            lcont_T_Descarga_Com_Bomba_Dosadora.Zerar()
            Descarregou_Na_Dosagem_Injecao = False
            ' When Config_Boole(11) is off, the auxiliary tank's discharge request can also open
            ' this valve.
            PUBLICA.Valvula_Dosador1_Descarga = PUBLICA.Dosador_1_Liga_Descarga Or PUBLICA.Tq_Auxiliar_Dosador1_Descarga
        End If

        'Alarme nao passa da valvula
        If Config_Int(330) <= 0 Then

            'Injecao Dosador 1
            If PUBLICA.Dosador_1_Liga_Injecao = True Then
                Valvula_Saida_Dosador1_Injecao = True
                Valvula_Dosador1_injeção = True

                ' While ED_PROJETO(32) is false, the empty timer runs. Once it exceeds
                ' Config_Int(58) seconds, the injection button is released, which ends the request
                ' on later calls.
                If ED_PROJETO(32) = False Then
                    lcont_Dosador1_Vazio_injecao.Iniciar()

                    ' The test is strictly greater. With Config_Int(58) = 5 the button is released
                    ' only once the timer reports more than 5 s, so a reading of exactly 5 s does
                    ' not release it.
                    If lcont_Dosador1_Vazio_injecao.Segundos > Config_Int(58) Then
                        lcont_Dosador1_Vazio_injecao.Parar()
                        PUBLICA.Frm_Botao_Dosador1_Injecao = False
                        Bomba_Dosadora_Liga1_Injecao = False
                    End If
                Else
                    lcont_Dosador1_Vazio_injecao.Parar()
                    lcont_Dosador1_Vazio_injecao.Zerar()
                    Bomba_Dosadora_Liga1_Injecao = True
                End If
            Else
                Bomba_Dosadora_Liga1_Injecao = False
                Valvula_Saida_Dosador1_Injecao = False
                Valvula_Dosador1_injeção = False
                lcont_Dosador1_Vazio_injecao.Parar()
                lcont_Dosador1_Vazio_injecao.Zerar()
            End If

        Else

            'Nova logica de contagem de medidor no nivel
            If PUBLICA.Dosador_1_Liga_Injecao = True Then
                Valvula_Saida_Dosador1_Injecao = True
                Valvula_Dosador1_injeção = True

                ' Same timing as the input-based branch, but "empty" means the litres are below
                ' Config_Int(54). For example, 12 L against a limit of 15 starts the timer, and 15
                ' L stops and zeroes it.
                If PUBLICA.Dosador_1_Litros_Atual < Config_Int(54) Then
                    lcont_Dosador1_Vazio_injecao.Iniciar()

                    If lcont_Dosador1_Vazio_injecao.Segundos > Config_Int(58) Then
                        lcont_Dosador1_Vazio_injecao.Parar()
                        PUBLICA.Frm_Botao_Dosador1_Injecao = False
                        Bomba_Dosadora_Liga1_Injecao = False
                    End If
                Else
                    lcont_Dosador1_Vazio_injecao.Parar()
                    lcont_Dosador1_Vazio_injecao.Zerar()
                    Bomba_Dosadora_Liga1_Injecao = True
                End If
            Else
                Valvula_Saida_Dosador1_Injecao = False
                Valvula_Dosador1_injeção = False
                Bomba_Dosadora_Liga1_Injecao = False
                lcont_Dosador1_Vazio_injecao.Parar()
                lcont_Dosador1_Vazio_injecao.Zerar()
            End If

        End If

        'Dosagem Dosador 1
        If PUBLICA.ALARME_Dosador1_Dosagem = False And PUBLICA.OPERACAO_Dosador_1_Dosagem = True And PUBLICA.Dosador_1_Sequencia_Lavagem_Executando = False Then
            Valvula_Saida_Dosador1_Dosagem = True

            ' Below the minimum litres, the empty timer runs and, after Config_Int(58) seconds,
            ' drops the pump flag. The delay timer is not touched here, so it keeps its count.
            If PUBLICA.Dosador_1_Litros_Atual < Config_Int(54) Then
                lcont_Dosador1_Vazio_dosagem.Iniciar()

                If lcont_Dosador1_Vazio_dosagem.Segundos > Config_Int(58) Then
                    lcont_Dosador1_Vazio_dosagem.Parar()
                    Bomba_Dosadora_Liga1_Dosagem = False
                End If
            Else
                lcont_Dosador1_Vazio_dosagem.Parar()
                lcont_Dosador1_Vazio_dosagem.Zerar()

                ' Pump start delay: for the first Config_Int(142) seconds
                ' Abre_Valvula_Inicio_Dosagem is true, then the pump flag sets and the valve flag
                ' clears. For example, with 3 s, the valve opens at once and the pump flag sets
                ' when the timer reaches 3.
                lcont_Ret_Bomba_Dosagem.Iniciar()
                If lcont_Ret_Bomba_Dosagem.Segundos >= Config_Int(142) Then
                    lcont_Ret_Bomba_Dosagem.Parar()
                    Bomba_Dosadora_Liga1_Dosagem = True
                    Abre_Valvula_Inicio_Dosagem = False
                Else
                    Abre_Valvula_Inicio_Dosagem = True
                End If
            End If

        Else
            Valvula_Saida_Dosador1_Dosagem = False
            Bomba_Dosadora_Liga1_Dosagem = False
            Abre_Valvula_Inicio_Dosagem = False
            lcont_Ret_Bomba_Dosagem.Parar()
            lcont_Ret_Bomba_Dosagem.Zerar()
            lcont_Dosador1_Vazio_dosagem.Parar()
            lcont_Dosador1_Vazio_dosagem.Zerar()
        End If

        ' And binds tighter than Or, so Config_Boole(11) gates only the discharge request;
        ' circulation, manual or automatic auxiliary transfer and the expansion tank level request
        ' each open the outlet on their own.
        PUBLICA.Valvula_Dosador_1_Saida = Valvula_Saida_Dosador1_Injecao Or Valvula_Saida_Dosador1_Dosagem Or Config_Boole(11) And PUBLICA.Dosador_1_Liga_Descarga Or PUBLICA.Dosador_1_Liga_Circulacao Or PUBLICA.Tq_Auxiliar_Transfere_Dosador1_Manual Or PUBLICA.Tq_Auxiliar_Transfere_Dosador1_Automatico Or PUBLICA.Bba_Dosa_Tq_Expansao_Nivel_Trabalho
        ' Publishes the injection valve flag after the outlet is combined; SDC_Dosador_1 and
        ' SDC_Injeta_Dosa read it.
        PUBLICA.Valvula_Dosador1_injeção = Valvula_Dosador1_injeção


    End Sub


    ''' <summary>
    ''' Mirrors dosador 1 for dosador 2. The discharge valve follows the requests directly, and
    ''' dosing follows PUBLICA.Dosador_2_Liga_Dosagem only while no dosing alarm is active.
    ''' </summary>
    Private Sub SDosador_2()

        'Aguas da Lavagem
        PUBLICA.Valvula_Dosador2_Lava = PUBLICA.Liga_AguaFria2 Or PUBLICA.Tq_Auxiliar_Dosador2_Enche_Frio

        'Retorno de Banho Dosador 2
        If PUBLICA.Liga_Retorno2 = True Then
            ' Uses the same return temperature limit Config_Int(147) as dosador 1, with the same
            ' fallback to "below 93".
            If Config_Int(147) = 0 Or Config_Int(147) >= 93 Then
                PUBLICA.Valvula_Dosador2_Retorno = PUBLICA.Maquina_Graus_Atual < 93
            Else
                PUBLICA.Valvula_Dosador2_Retorno = PUBLICA.Maquina_Graus_Atual <= Config_Int(147)
            End If
        Else
            PUBLICA.Valvula_Dosador2_Retorno = False
        End If

        'Descarga do Tanque de Químicos 2
        PUBLICA.Valvula_Dosador2_Descarga = PUBLICA.Dosador_2_Liga_Descarga Or PUBLICA.Tq_Auxiliar_Dosador2_Descarga

        'Injecao Dosador 2
        If PUBLICA.Dosador_2_Liga_Injecao = True Then
            Valvula_Saida_Dosador2_Injecao = True
            Valvula_Dosador2_injeção = True

            ' Empty detection uses dosador 2's own settings: litres below Config_Int(73) for more
            ' than Config_Int(77) seconds releases the injection button.
            If PUBLICA.Litros_Atual_Dosador2 < Config_Int(73) Then
                lcont_Dosador2_Vazio_injecao.Iniciar()

                If lcont_Dosador2_Vazio_injecao.Segundos > Config_Int(77) Then
                    lcont_Dosador2_Vazio_injecao.Parar()
                    PUBLICA.Frm_Botao_Dosador2_Injecao = False
                End If
            Else
                lcont_Dosador2_Vazio_injecao.Parar()
                lcont_Dosador2_Vazio_injecao.Zerar()
            End If
        Else
            Valvula_Saida_Dosador2_Injecao = False
            Valvula_Dosador2_injeção = False
            lcont_Dosador2_Vazio_injecao.Parar()
            lcont_Dosador2_Vazio_injecao.Zerar()
        End If

        'Dosagem Dosador 2
        If PUBLICA.ALARME_Dosador2_Dosagem = False Then
            ' The PUBLICA dosing valve and the private outlet flag are set together, so
            ' SDC_Injeta_Dosa and the outlet below agree.
            PUBLICA.Valvula_Dosador2_Dosagem = PUBLICA.Dosador_2_Liga_Dosagem
            Valvula_Saida_Dosador2_Dosagem = PUBLICA.Dosador_2_Liga_Dosagem
        Else
            Valvula_Saida_Dosador2_Dosagem = False
            PUBLICA.Valvula_Dosador2_Dosagem = False
        End If

        ' Unlike dosador 1, the outlet here ORs the private injection valve flag, the dosing flag
        ' and circulation request 2.
        PUBLICA.Valvula_Dosador_2_Saida = Valvula_Dosador2_injeção Or Valvula_Saida_Dosador2_Dosagem Or PUBLICA.Liga_Circulacao2
        PUBLICA.Valvula_Dosador2_injeção = Valvula_Dosador2_injeção

        ' Runs after the outlet and the PUBLICA injection flag are written, so it clears the
        ' PUBLICA dosing valve for the output stage; the private injection flag is recomputed on
        ' the next call.
        If Temperatura.PT100_Bloqueio = True Then
            PUBLICA.Valvula_Dosador2_Dosagem = False
            Valvula_Dosador2_injeção = False
        End If

    End Sub


    ''' <summary>
    ''' Drives the heat exchanger: steam, bleed, condensate and cooling valves, including the
    ''' overflow (transbordo) cooling mode. It then updates the bleed function blocks and clears the
    ''' transbordo state when the cycle is off.
    ''' </summary>
    Private Sub STrocador_Calor()

        'ENTRADA VAPOR PARA AQUECER
        If PUBLICA.Saida_Bomba_Circulacao_Liga Or PUBLICA.Saida_Bomba_Circulacao_Reverso Then
            ' Steam is allowed only while the circulation pump runs in either direction. The And
            ' groups Config_Boole(20) with Saida_Sangria, so the bleed request can also open steam
            ' when that setting is on.
            PUBLICA.Valvula_Vapor = PUBLICA.Saida_Vapor Or Config_Boole(20) And PUBLICA.Saida_Sangria
        Else
            PUBLICA.Valvula_Vapor = False
        End If

        'DEFINE SAIDA SANGRIA REFERENTE SANGRIA NA REFRIGERACAO
        PUBLICA.Valvula_Sangria = PUBLICA.Saida_Sangria

        'FECHA VALVULA SAIDA CONDENSADO REFRIGERACAO SE TROCADOR DE CALOR ESTIVER PRESSURIZADO
        PUBLICA.Valvula_Condensado = PUBLICA.Saida_Condensado

        If PUBLICA.Saida_Bomba_Circulacao_Liga Or PUBLICA.Saida_Bomba_Circulacao_Reverso Then
            ' Overflow cooling applies when Config_Boole(18) is on and either a transbordo target
            ' temperature above zero or time-based cooling is programmed.
            If Config_Boole(18) And (PUBLICA.Operacao_Graus_Resfria_Com_Transbordo > 0 Or PUBLICA.OPERACAO_Resfria_Tempo_Bool) Then
                ' Without Config_Boole(19), the bleed is forced off and the cooling outlet
                ' switches to transbordo once the temperature reaches the target. The memory keeps
                ' it there. For example, with a target of 60, cooling from 75 uses the normal
                ' outlet; at 60 it switches to transbordo and stays there even if the bath rises
                ' to 62.
                If Config_Boole(19) = False Then
                    Liga_Sangria = False
                    PUBLICA.Saida_Sangria = False
                    PUBLICA.Valvula_Entrada_Resfriamento = PUBLICA.Agua_Resfriamento
                    If PUBLICA.Saida_Resfriamento = True Then
                        If (PUBLICA.Maquina_Graus_Atual <= PUBLICA.Operacao_Graus_Resfria_Com_Transbordo) Or PUBLICA.Memoria_Resfriamento_Com_Transbordo = True Then
                            PUBLICA.Valvula_Resfriamento_Transbordo = True
                            PUBLICA.Resfriamento_Com_Transbordo = True
                            PUBLICA.Valvula_Saida_Resfriamento = False
                            PUBLICA.Memoria_Resfriamento_Com_Transbordo = True
                        Else
                            PUBLICA.Valvula_Resfriamento_Transbordo = False
                            PUBLICA.Resfriamento_Com_Transbordo = False
                            PUBLICA.Valvula_Saida_Resfriamento = True
                        End If
                    Else
                        PUBLICA.Valvula_Resfriamento_Transbordo = False
                        PUBLICA.Resfriamento_Com_Transbordo = False
                        PUBLICA.Valvula_Saida_Resfriamento = False
                    End If

                Else
                    ' With Config_Boole(19) on, at or below the target, both cooling inlet and
                    ' outlet close, the transbordo valve follows the cooling water request and
                    ' Liga_Sangria triggers the bleed block.
                    If (PUBLICA.Maquina_Graus_Atual <= PUBLICA.Operacao_Graus_Resfria_Com_Transbordo) Or PUBLICA.Memoria_Resfriamento_Com_Transbordo = True Then
                        PUBLICA.Memoria_Resfriamento_Com_Transbordo = True
                        PUBLICA.Valvula_Entrada_Resfriamento = False
                        PUBLICA.Valvula_Saida_Resfriamento = False
                        PUBLICA.Valvula_Resfriamento_Transbordo = PUBLICA.Agua_Resfriamento
                        PUBLICA.Resfriamento_Com_Transbordo = True
                        Liga_Sangria = True
                    Else
                        ' Above the target, normal cooling valves are restored only when the bleed
                        ' delay from the previous call has ended and no bleed trigger is pending;
                        ' otherwise the valves keep their previous state.
                        If Sangria_TOFF = False And Liga_Sangria = False Then
                            PUBLICA.Valvula_Entrada_Resfriamento = PUBLICA.Agua_Resfriamento
                            PUBLICA.Valvula_Saida_Resfriamento = PUBLICA.Saida_Resfriamento
                            PUBLICA.Valvula_Resfriamento_Transbordo = False
                            PUBLICA.Resfriamento_Com_Transbordo = False
                        End If
                    End If
                End If
            Else
                ' Leaving overflow cooling clears the memory and the trigger and restores the
                ' normal inlet and outlet.
                Liga_Sangria = False
                Reset_Sangria = True
                PUBLICA.Valvula_Entrada_Resfriamento = PUBLICA.Agua_Resfriamento
                PUBLICA.Valvula_Saida_Resfriamento = PUBLICA.Saida_Resfriamento
                PUBLICA.Valvula_Resfriamento_Transbordo = False
                PUBLICA.Resfriamento_Com_Transbordo = False
                PUBLICA.Memoria_Resfriamento_Com_Transbordo = False
            End If
        Else
            'VALVULA RESFRIAMENTO
            PUBLICA.Valvula_Entrada_Resfriamento = False
            ' With the circulation pump stopped, the cooling inlet is closed but the outlet still
            ' follows the cooling request; the transbordo valve keeps its last value.
            PUBLICA.Valvula_Saida_Resfriamento = PUBLICA.Saida_Resfriamento
        End If


        ' The duration argument is Config_Int(90) scaled to milliseconds, so a setting of 30 gives
        ' 30000.
        Monoestavel_Sangria.SMono_Estavel_Mili_Seg(PUBLICA.Liga_Sangria_Resfr_Transbordo, Liga_Sangria, Config_Int(90) * 1000, Reset_Sangria)
        ' Off-delay of 2000 ms on PUBLICA.Saida_Sangria, written into Sangria_TOFF, which the else
        ' branch above reads on the next call.
        TOFF_Sangria.STOFF_Miliseg(Sangria_TOFF, PUBLICA.Saida_Sangria, 2000)

        ' Ending the cycle clears the transbordo memory, trigger and target, so a new cycle starts
        ' from normal cooling.
        If PUBLICA.CICLO_STATUS_LIGADO = False Then
            PUBLICA.Liga_Sangria_Resfr_Transbordo = False
            PUBLICA.Memoria_Resfriamento_Com_Transbordo = False
            PUBLICA.Operacao_Graus_Resfria_Com_Transbordo = 0
            Liga_Sangria = False
        End If


    End Sub


    ''' <summary>
    ''' Sets the four continuous-wash outlet valves from the program step. It then applies overrides
    ''' in a fixed order: machine discharge and the transbordo memory force valve 1 open, and the
    ''' temperature and alarm blocks close everything last.
    ''' </summary>
    Private Sub SLavagem_Continua()

        If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
            ' With both Config_Boole(18) and Config_Boole(19), the memory latches while transbordo
            ' is active. It sets when ED_PROJETO(55) is seen true during transbordo, stays set
            ' after that input drops, and clears when transbordo ends.
            If Config_Boole(18) = True And Config_Boole(19) = True Then
                If ED_PROJETO(55) = True Then Memoria_Abre_Lavagem_Continua_Resfr_Transbordo = False
                If PUBLICA.Resfriamento_Com_Transbordo = True And ED_PROJETO(55) = True And Memoria_Abre_Lavagem_Continua_Resfr_Transbordo = False Then Memoria_Abre_Lavagem_Continua_Resfr_Transbordo = True
                If PUBLICA.Resfriamento_Com_Transbordo = False Then Memoria_Abre_Lavagem_Continua_Resfr_Transbordo = False
            Else
                ' With only Config_Boole(18), the memory simply follows
                ' PUBLICA.Resfriamento_Com_Transbordo. With neither setting, or outside a running
                ' cycle, it stays cleared.
                If Config_Boole(18) = True And Config_Boole(19) = False Then
                    If PUBLICA.Resfriamento_Com_Transbordo = True Then
                        Memoria_Abre_Lavagem_Continua_Resfr_Transbordo = True
                    Else
                        Memoria_Abre_Lavagem_Continua_Resfr_Transbordo = False
                    End If
                Else
                    Memoria_Abre_Lavagem_Continua_Resfr_Transbordo = False
                End If
            End If
        Else
            Memoria_Abre_Lavagem_Continua_Resfr_Transbordo = False
        End If

        ' Stepped valve choice applies only while washing is requested and the memory is clear. A
        ' step of 0 or below selects valve 1; a step above 4 matches no case, so the valves keep
        ' the values from the previous call.
        If Lavagem_Continua.Lava_Continua_Liga = True And Memoria_Abre_Lavagem_Continua_Resfr_Transbordo = False Then 'LIGA LAVAGEM CONTINUA
            If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
                Select Case PUBLICA.PASSO_Aguas_De_Lavagem_Continua_Saída
                    Case Is <= 1
                        PUBLICA.Valvula_Lavagem_Continua_1 = True
                        PUBLICA.Valvula_Lavagem_Continua_2 = False
                        PUBLICA.Valvula_Lavagem_Continua_3 = False
                        PUBLICA.Valvula_Lavagem_Continua_4 = False
                    Case 2
                        PUBLICA.Valvula_Lavagem_Continua_1 = False
                        PUBLICA.Valvula_Lavagem_Continua_2 = True
                        PUBLICA.Valvula_Lavagem_Continua_3 = False
                        PUBLICA.Valvula_Lavagem_Continua_4 = False
                    Case 3
                        PUBLICA.Valvula_Lavagem_Continua_1 = False
                        PUBLICA.Valvula_Lavagem_Continua_2 = False
                        PUBLICA.Valvula_Lavagem_Continua_3 = True
                        PUBLICA.Valvula_Lavagem_Continua_4 = False
                    Case 4
                        PUBLICA.Valvula_Lavagem_Continua_1 = False
                        PUBLICA.Valvula_Lavagem_Continua_2 = False
                        PUBLICA.Valvula_Lavagem_Continua_3 = False
                        PUBLICA.Valvula_Lavagem_Continua_4 = True
                End Select
            Else
                ' Outside a running, non-waiting cycle, only valve 1 is used.
                PUBLICA.Valvula_Lavagem_Continua_1 = True
                PUBLICA.Valvula_Lavagem_Continua_2 = False
                PUBLICA.Valvula_Lavagem_Continua_3 = False
                PUBLICA.Valvula_Lavagem_Continua_4 = False
            End If
        Else
            PUBLICA.Valvula_Lavagem_Continua_1 = False
            PUBLICA.Valvula_Lavagem_Continua_2 = False
            PUBLICA.Valvula_Lavagem_Continua_3 = False
            PUBLICA.Valvula_Lavagem_Continua_4 = False
        End If

        If PUBLICA.Liga_Descarga_Maquina = True Then
            PUBLICA.Valvula_Lavagem_Continua_1 = True
        End If

        If Memoria_Abre_Lavagem_Continua_Resfr_Transbordo = True Then
            PUBLICA.Valvula_Lavagem_Continua_1 = True
        End If

        ' Checked last, so the temperature sensor block or Alarme_Selo(49) closes all four valves
        ' even when discharge or the transbordo memory opened valve 1.
        If Temperatura.PT100_Bloqueio = True Or Alarme_Selo(49) Then
            PUBLICA.Valvula_Lavagem_Continua_1 = False
            PUBLICA.Valvula_Lavagem_Continua_2 = False
            PUBLICA.Valvula_Lavagem_Continua_3 = False
            PUBLICA.Valvula_Lavagem_Continua_4 = False
        End If

    End Sub


    ''' <summary>
    ''' Sets the four machine inlet valves for filling and then for continuous wash, with the later
    ''' block replacing the earlier. The high temperature or sensor block drops the fill request
    ''' itself and closes all inlets.
    ''' </summary>
    Private Sub SEnche_Maquina()
        'Enche Máquina Água 1
        If PUBLICA.Liga_Enche_Maquina = True Then
            If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
                ' Step 0 or below selects inlet 1 and any step of 4 or more selects inlet 4, so
                ' every step value opens exactly one inlet before the alarm override.
                Select Case PUBLICA.PASSO_Aguas_De_Entrada
                    Case Is <= 1
                        PUBLICA.Valvula_Maquina_Agua_Entrada_1 = True
                        PUBLICA.Valvula_Maquina_Agua_Entrada_2 = False
                        PUBLICA.Valvula_Maquina_Agua_Entrada_3 = False
                        PUBLICA.Valvula_Maquina_Agua_Entrada_4 = False
                    Case 2
                        PUBLICA.Valvula_Maquina_Agua_Entrada_1 = False
                        PUBLICA.Valvula_Maquina_Agua_Entrada_2 = True
                        PUBLICA.Valvula_Maquina_Agua_Entrada_3 = False
                        PUBLICA.Valvula_Maquina_Agua_Entrada_4 = False
                    Case 3
                        PUBLICA.Valvula_Maquina_Agua_Entrada_1 = False
                        PUBLICA.Valvula_Maquina_Agua_Entrada_2 = False
                        PUBLICA.Valvula_Maquina_Agua_Entrada_3 = True
                        PUBLICA.Valvula_Maquina_Agua_Entrada_4 = False
                    Case Is >= 4
                        PUBLICA.Valvula_Maquina_Agua_Entrada_1 = False
                        PUBLICA.Valvula_Maquina_Agua_Entrada_2 = False
                        PUBLICA.Valvula_Maquina_Agua_Entrada_3 = False
                        PUBLICA.Valvula_Maquina_Agua_Entrada_4 = True
                End Select

                ' Config_Boole(39) And Alarme_Selo(47) is grouped first, then ORed with the latch.
                ' Once set, inlet 1 is forced open on top of the stepped inlet, so two inlets can
                ' be open together.
                If Config_Boole(39) And Alarme_Selo(47) Or Memoria_Liga_Agua1_Alarme = True Then 'Alarme Falta de Agua Fria 1 Em Tq 1
                    Memoria_Liga_Agua1_Alarme = True
                    PUBLICA.Valvula_Maquina_Agua_Entrada_1 = True
                End If
            Else
                'ETAPA EM ESPERA ABRE APENAS VALVULA AGUA MACIA
                '###########################################################################
                PUBLICA.Valvula_Maquina_Agua_Entrada_1 = True
                PUBLICA.Valvula_Maquina_Agua_Entrada_2 = False
                PUBLICA.Valvula_Maquina_Agua_Entrada_3 = False
                PUBLICA.Valvula_Maquina_Agua_Entrada_4 = False
            End If
        Else
            PUBLICA.Valvula_Maquina_Agua_Entrada_1 = False
            PUBLICA.Valvula_Maquina_Agua_Entrada_2 = False
            PUBLICA.Valvula_Maquina_Agua_Entrada_3 = False
            PUBLICA.Valvula_Maquina_Agua_Entrada_4 = False
        End If
        ' The fill alarm latch clears only when the fill operation ends or the cycle stops, not
        ' when the alarm goes away.
        If PUBLICA.OPERACAO_Enche_Maquina = False Or PUBLICA.CICLO_STATUS_LIGADO = False Then
            Memoria_Liga_Agua1_Alarme = False
        End If
        'FINAL -Enche Máquina Água 1

        'Lavagem Continua Água 1
        If Lavagem_Continua.Lava_Continua_Liga = True Then
            ' When continuous wash is on, its decision replaces the fill decision above. A full
            ' level closes every inlet, even if filling had opened one.
            If Lavagem_Continua.Lava_Continua_Nivel = True Then 'Nivel cheio maquina
                PUBLICA.Valvula_Maquina_Agua_Entrada_1 = False
                PUBLICA.Valvula_Maquina_Agua_Entrada_2 = False
                PUBLICA.Valvula_Maquina_Agua_Entrada_3 = False
                PUBLICA.Valvula_Maquina_Agua_Entrada_4 = False
            Else
                If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
                    Select Case PUBLICA.PASSO_Aguas_De_Lavagem_Continua_Entrada
                        Case Is <= 1
                            PUBLICA.Valvula_Maquina_Agua_Entrada_1 = True
                            PUBLICA.Valvula_Maquina_Agua_Entrada_2 = False
                            PUBLICA.Valvula_Maquina_Agua_Entrada_3 = False
                            PUBLICA.Valvula_Maquina_Agua_Entrada_4 = False
                        Case 2
                            PUBLICA.Valvula_Maquina_Agua_Entrada_1 = False
                            PUBLICA.Valvula_Maquina_Agua_Entrada_2 = True
                            PUBLICA.Valvula_Maquina_Agua_Entrada_3 = False
                            PUBLICA.Valvula_Maquina_Agua_Entrada_4 = False
                        Case 3
                            PUBLICA.Valvula_Maquina_Agua_Entrada_1 = False
                            PUBLICA.Valvula_Maquina_Agua_Entrada_2 = False
                            PUBLICA.Valvula_Maquina_Agua_Entrada_3 = True
                            PUBLICA.Valvula_Maquina_Agua_Entrada_4 = False
                        Case Is >= 4
                            PUBLICA.Valvula_Maquina_Agua_Entrada_1 = False
                            PUBLICA.Valvula_Maquina_Agua_Entrada_2 = False
                            PUBLICA.Valvula_Maquina_Agua_Entrada_3 = False
                            PUBLICA.Valvula_Maquina_Agua_Entrada_4 = True
                    End Select

                    ' Same latch pattern as the fill alarm, using Alarme_Selo(51) and
                    ' Memoria_Lava_Cont_Agua1_Alarme. It is cleared when the wash-by-litres
                    ' operation ends or the cycle stops.
                    If Config_Boole(39) And Alarme_Selo(51) Or Memoria_Lava_Cont_Agua1_Alarme = True Then 'Alarme Falta de Agua Fria 1 Em Tq 1
                        Memoria_Lava_Cont_Agua1_Alarme = True
                        PUBLICA.Valvula_Maquina_Agua_Entrada_1 = True
                    End If

                Else
                    PUBLICA.Valvula_Maquina_Agua_Entrada_1 = True
                    PUBLICA.Valvula_Maquina_Agua_Entrada_2 = False
                    PUBLICA.Valvula_Maquina_Agua_Entrada_3 = False
                    PUBLICA.Valvula_Maquina_Agua_Entrada_4 = False
                End If
            End If
        End If
        If PUBLICA.OPERACAO_Lavagem_Continua_Por_Litros = False Or PUBLICA.CICLO_STATUS_LIGADO = False Then
            Memoria_Lava_Cont_Agua1_Alarme = False
        End If
        'FINAL - Lavagem Continua Água 1

        If PUBLICA.Maquina_Graus_Atual >= Config_Int(95) Or Temperatura.PT100_Bloqueio = True Or Alarme_Selo(49) Then
            PUBLICA.Liga_Enche_Maquina = False
            PUBLICA.Valvula_Maquina_Agua_Entrada_1 = False
            PUBLICA.Valvula_Maquina_Agua_Entrada_2 = False
            PUBLICA.Valvula_Maquina_Agua_Entrada_3 = False
            PUBLICA.Valvula_Maquina_Agua_Entrada_4 = False
        End If

    End Sub


    ''' <summary>
    ''' Sets the four machine discharge valves from the discharge step. The dryer can additionally
    ''' force valve 1 open, and high temperature or a sensor block cancels the discharge.
    ''' </summary>
    Private Sub SDescarga_Maquina()

        'Descarga Máquina
        If PUBLICA.Liga_Descarga_Maquina = True Then
            ' While the cycle is waiting, only discharge valve 1 is used; otherwise step 0 or
            ' below selects valve 1 and 4 or more selects valve 4.
            If PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Then
                PUBLICA.Valvula_Maquina_Agua_Descarga_1 = True
                PUBLICA.Valvula_Maquina_Agua_Descarga_2 = False
                PUBLICA.Valvula_Maquina_Agua_Descarga_3 = False
                PUBLICA.Valvula_Maquina_Agua_Descarga_4 = False
            Else
                Select Case PUBLICA.PASSO_Aguas_De_Descarga
                    Case Is <= 1
                        PUBLICA.Valvula_Maquina_Agua_Descarga_1 = True
                        PUBLICA.Valvula_Maquina_Agua_Descarga_2 = False
                        PUBLICA.Valvula_Maquina_Agua_Descarga_3 = False
                        PUBLICA.Valvula_Maquina_Agua_Descarga_4 = False
                    Case 2
                        PUBLICA.Valvula_Maquina_Agua_Descarga_1 = False
                        PUBLICA.Valvula_Maquina_Agua_Descarga_2 = True
                        PUBLICA.Valvula_Maquina_Agua_Descarga_3 = False
                        PUBLICA.Valvula_Maquina_Agua_Descarga_4 = False
                    Case 3
                        PUBLICA.Valvula_Maquina_Agua_Descarga_1 = False
                        PUBLICA.Valvula_Maquina_Agua_Descarga_2 = False
                        PUBLICA.Valvula_Maquina_Agua_Descarga_3 = True
                        PUBLICA.Valvula_Maquina_Agua_Descarga_4 = False
                    Case Is >= 4
                        PUBLICA.Valvula_Maquina_Agua_Descarga_1 = False
                        PUBLICA.Valvula_Maquina_Agua_Descarga_2 = False
                        PUBLICA.Valvula_Maquina_Agua_Descarga_3 = False
                        PUBLICA.Valvula_Maquina_Agua_Descarga_4 = True
                End Select
            End If
        Else
            PUBLICA.Valvula_Maquina_Agua_Descarga_1 = False
            PUBLICA.Valvula_Maquina_Agua_Descarga_2 = False
            PUBLICA.Valvula_Maquina_Agua_Descarga_3 = False
            PUBLICA.Valvula_Maquina_Agua_Descarga_4 = False
        End If

        ' The dryer's discharge request opens valve 1 only when Config_Int(130) is positive, even
        ' with no machine discharge requested.
        If (Config_Int(130) > 0) And (Secador.M_Abre_Descarga_Secagem = True) Then
            PUBLICA.Valvula_Maquina_Agua_Descarga_1 = True
        End If

        ' At or above Config_Int(95) degrees, a discharge flagged in Alarmes.Pediu_Descarga_Graus
        ' is cancelled and Alarme(45) is raised. Below that temperature, the flag and the alarm
        ' are both cleared, so the alarm persists only while the bath stays hot.
        If PUBLICA.Maquina_Graus_Atual >= Config_Int(95) Then
            If Alarmes.Pediu_Descarga_Graus = True Then
                PUBLICA.Liga_Descarga_Maquina = False
                PUBLICA.Valvula_Maquina_Agua_Descarga_1 = False
                PUBLICA.Valvula_Maquina_Agua_Descarga_2 = False
                PUBLICA.Valvula_Maquina_Agua_Descarga_3 = False
                PUBLICA.Valvula_Maquina_Agua_Descarga_4 = False
                Alarme(45) = True
            Else
                Alarme(45) = False
            End If
        Else
            Alarmes.Pediu_Descarga_Graus = False
            Alarme(45) = False
        End If

        ' Applied last, so a sensor block cancels the discharge even after the dryer opened valve
        ' 1.
        If Temperatura.PT100_Bloqueio = True Then
            PUBLICA.Liga_Descarga_Maquina = False
            PUBLICA.Valvula_Maquina_Agua_Descarga_1 = False
            PUBLICA.Valvula_Maquina_Agua_Descarga_2 = False
            PUBLICA.Valvula_Maquina_Agua_Descarga_3 = False
            PUBLICA.Valvula_Maquina_Agua_Descarga_4 = False
        End If

    End Sub


    ''' <summary>
    ''' Pulses the level valve for Config_Int(136) seconds whenever filling or transfer starts; a
    ''' setting of zero keeps it closed and the timer idle.
    ''' </summary>
    Private Sub SValvula_Nivel_Maquina()
        If Config_Int(136) = 0 Then
            PUBLICA.Valvula_Nivel_Maquina = False
            lcont_T_Valv_Niv_Maquina.Parar()
            lcont_T_Valv_Niv_Maquina.Zerar()
        Else
            ' In a running, non-waiting cycle the pulse follows the fill or transfer operations;
            ' otherwise it follows the actual inlet and transfer valves, which SEnche_Maquina has
            ' already set in this call.
            If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
                If PUBLICA.OPERACAO_Enche_Maquina = True Or PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True Then
                    lcont_T_Valv_Niv_Maquina.Iniciar()
                    ' Strict less-than. With Config_Int(136) = 5, the valve is open while the
                    ' timer reads 0 to just under 5 s, then stays closed until the condition drops
                    ' and zeroes the timer.
                    If lcont_T_Valv_Niv_Maquina.Segundos < Config_Int(136) Then
                        PUBLICA.Valvula_Nivel_Maquina = True
                    Else
                        PUBLICA.Valvula_Nivel_Maquina = False
                    End If
                Else
                    PUBLICA.Valvula_Nivel_Maquina = False
                    lcont_T_Valv_Niv_Maquina.Parar()
                    lcont_T_Valv_Niv_Maquina.Zerar()
                End If
            Else
                If PUBLICA.Valvula_Maquina_Agua_Entrada_1 = True Or PUBLICA.Valvula_Maquina_Agua_Entrada_2 = True Or PUBLICA.Valvula_Maquina_Agua_Entrada_3 = True Or PUBLICA.Valvula_Maquina_Agua_Entrada_4 = True Or PUBLICA.Tq_Auxiliar_Valvula_Transf_Maquina = True Then
                    lcont_T_Valv_Niv_Maquina.Iniciar()
                    If lcont_T_Valv_Niv_Maquina.Segundos < Config_Int(136) Then
                        PUBLICA.Valvula_Nivel_Maquina = True
                    Else
                        PUBLICA.Valvula_Nivel_Maquina = False
                    End If
                Else
                    PUBLICA.Valvula_Nivel_Maquina = False
                    lcont_T_Valv_Niv_Maquina.Parar()
                    lcont_T_Valv_Niv_Maquina.Zerar()
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Drives the signal column: red for alarms, with a timed off period; yellow while an operator
    ''' panel or dosador screen is shown; green while a cycle runs.
    ''' </summary>
    Private Sub SColuna_Sinalizadora()

        ' A blink request forces red off for 2 s, then clears itself and zeroes its timer, so red
        ' returns on the next call if an alarm is still present.
        If PUBLICA.Pisca_Led_Vermelho_Coluna_Sinalizadora = True Then
            lcont_T_Pisca_Led_Vermelho_Coluna_Sinalizadora.Iniciar()
            PUBLICA.Saida_Led_Vermelho_Coluna_Sinaliza = False
            If lcont_T_Pisca_Led_Vermelho_Coluna_Sinalizadora.Segundos >= 2 Then
                PUBLICA.Pisca_Led_Vermelho_Coluna_Sinalizadora = False
                lcont_T_Pisca_Led_Vermelho_Coluna_Sinalizadora.Parar()
                lcont_T_Pisca_Led_Vermelho_Coluna_Sinalizadora.Zerar()
            End If
        Else
            ' Red is lit whenever the alarm text is not empty, except for the one text compared
            ' below, which leaves it off.
            If PUBLICA.Alarmes = "" Then
                PUBLICA.Saida_Led_Vermelho_Coluna_Sinaliza = False
            Else
                If PUBLICA.Alarmes = "Homogeneizando a temperatura da máquina." Then
                    PUBLICA.Saida_Led_Vermelho_Coluna_Sinaliza = False
                Else
                    PUBLICA.Saida_Led_Vermelho_Coluna_Sinaliza = True
                End If
            End If
        End If

        ' AndAlso keeps Visible from being read when PNEL_Intervencao is Nothing; the dosador
        ' panels and the recirculation warning also light yellow.
        PUBLICA.Saida_Led_Amarelo_Coluna_Sinaliza = (Not IsNothing(PNEL_Intervencao) AndAlso PNEL_Intervencao.Visible) Or IHM.Pn_Dosador1_Visivel Or IHM.Pn_Dosador2_Visivel Or IHM.Exibe_Painel_Aviso_Recirculo

        PUBLICA.Saida_Led_Verde_Coluna_Sinaliza = PUBLICA.CICLO_STATUS_LIGADO

    End Sub


    ''' <summary>
    ''' Public, unlike the other routines, and called from SSaidas. With Config_Boole(11), an open
    ''' dosador discharge valve keeps the dosing pump running until the dosador has been at or below
    ''' its minimum litres long enough. The final pump output ORs both pump requests and both
    ''' discharge holds.
    ''' </summary>
    Sub SBomba_Dosadora()

        'Descarga Bomba Dosadora
        Dim Liga_Dosador1_Descarga_BTN As Boolean
        Dim Liga_Dosador2_Descarga_BTN As Boolean

        ' Example for dosador 1: with Config_Int(54) = 15 and Config_Int(58) = 5, once the level
        ' reads 15 L or less for 5 s, the hold drops and the discharge button is released. The
        ' locals start False on each call, so the hold lasts only while the valve stays open.
        If Config_Boole(11) = True And PUBLICA.Valvula_Dosador1_Descarga = True Then
            Liga_Dosador1_Descarga_BTN = True
            If PUBLICA.Dosador_1_Litros_Atual <= Config_Int(54) Then 'Litros Nível Minimo dosador 1
                lcont_Dosador1_Descarga.Iniciar()
                If lcont_Dosador1_Descarga.Segundos >= Config_Int(58) Then
                    Liga_Dosador1_Descarga_BTN = False
                    PUBLICA.Frm_Botao_Dosador1_Descarga = False
                    lcont_Dosador1_Descarga.Parar()
                End If
            Else
                lcont_Dosador1_Descarga.Parar()
                lcont_Dosador1_Descarga.Zerar()
            End If
        Else
            lcont_Dosador1_Descarga.Parar()
            lcont_Dosador1_Descarga.Zerar()
            Liga_Dosador1_Descarga_BTN = False
        End If

        ' Dosador 2 uses its own settings Config_Int(73) and Config_Int(77), with the same
        ' at-or-below comparison.
        If Config_Boole(11) = True And PUBLICA.Valvula_Dosador2_Descarga = True Then
            Liga_Dosador2_Descarga_BTN = True
            If PUBLICA.Litros_Atual_Dosador2 <= Config_Int(73) Then
                lcont_Dosador2_Descarga.Iniciar()
                If lcont_Dosador2_Descarga.Segundos >= Config_Int(77) Then
                    Liga_Dosador2_Descarga_BTN = False
                    PUBLICA.Frm_Botao_Dosador2_Descarga = False
                    lcont_Dosador2_Descarga.Parar()
                End If
            Else
                lcont_Dosador2_Descarga.Parar()
                lcont_Dosador2_Descarga.Zerar()
            End If
        Else
            lcont_Dosador2_Descarga.Parar()
            lcont_Dosador2_Descarga.Zerar()
            Liga_Dosador2_Descarga_BTN = False
        End If

        ' Written here after SDosador_1 has already read it, so the timed discharge there acts on
        ' this value one call later.
        PUBLICA.Saida_Bomba_Dosadora = PUBLICA.Saida_Bomba_Dosadora_Liga1 Or PUBLICA.Saidas_Bomba_Dosadora_Liga2 Or Liga_Dosador1_Descarga_BTN Or Liga_Dosador2_Descarga_BTN

    End Sub

    ''' <summary>
    ''' Copies the computed flags into SD_PROJETO. Every SDC_ call runs inside one Try, so an
    ''' exception in any of them skips the calls after it for this pass; the message is kept in Erro
    ''' and a message box is shown.
    ''' </summary>
    Private Sub SSaidas_Digitais_Configuradas_PLC()

        ' Requires Config_Boole(12), the dosador 2 to dosador 1 dosing step and an open dosador 2
        ' dosing valve. It is computed before SDC_Dosador_1, which reads it.
        Dosador2_Dosando_Para_Dosador1 = Config_Boole(12) And PUBLICA.passo_Dosagem_Dosador2_Para_Dosador1 And PUBLICA.Valvula_Dosador2_Dosagem

        Try

            SDC_Info_Ciclo()
            SDC_Bomba_Dosadora()
            SDC_Buzina()
            SDC_Camisa_Do_Resfriador()
            SDC_Coluna_Sinalizadora()
            SDC_Descarga_Maquina()
            SDC_Descarga_Maquina_Dentro_Fio()
            SDC_Dosador_1()
            SDC_Dosador_2()
            SDC_Dentro_Fora_Fora_Dentro()
            SDC_Enfraldador()
            SDC_Entrada_De_Agua()
            SDC_Estrangulador()
            SDC_Iluminacao()
            SDC_Injeta_Dosa()
            SDC_Jato()
            SDC_Lavagem_Continua()
            SDC_Lava_Teto()
            SDC_Led_Botao_Reconhece_Alarme()
            SDC_Led_Botao_Busca_Costura()
            SDC_Reset_Alarmes_Externo()
            SDC_Bomba_Circulacao()
            SDC_Molinelos()
            SDC_Pressoes_Respiro()
            SDC_Trava_Da_Tampa()
            SDC_Tanque_Auxiliar()
            SDC_Ventilador()
            SDC_Valvula_do_Nivel()
            SDC_Trocador_De_Calor()
            SDC_Secador()
            SDC_Tampa_Hidraulica()
            SDC_Porta_Amostra()

        Catch ex As Exception
            Erro = ex.Message
            MsgBox("Sub SSaidas_Digitais_Configuradas_PLC")
        End Try

    End Sub

    ''' <summary>
    ''' Status outputs 115 to 121 report cycle running, paused and waiting, filling of each dosador,
    ''' and dosing of each dosador, as 1 or 0.
    ''' </summary>
    Private Sub SDC_Info_Ciclo()

        If PUBLICA.CICLO_STATUS_LIGADO = True Then SD_PROJETO(115) = 1 Else SD_PROJETO(115) = 0
        If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True Then SD_PROJETO(116) = 1 Else SD_PROJETO(116) = 0
        If PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Then SD_PROJETO(117) = 1 Else SD_PROJETO(117) = 0
        If PUBLICA.OPERACAO_Dosador_1_Enche_Agua_Fria = True Or PUBLICA.OPERACAO_Dosador_1_Enche_Retorno = True Then SD_PROJETO(118) = 1 Else SD_PROJETO(118) = 0
        If PUBLICA.OPERACAO_Enche_Dosador2_Agua_Fria = True Or PUBLICA.OPERACAO_Enche_Dosador2_Retorno = True Then SD_PROJETO(119) = 1 Else SD_PROJETO(119) = 0
        If PUBLICA.OPERACAO_Dosador_1_Dosagem = True Then SD_PROJETO(120) = 1 Else SD_PROJETO(120) = 0
        If PUBLICA.OPERACAO_Dosador_2_Dosagem = True Then SD_PROJETO(121) = 1 Else SD_PROJETO(121) = 0

    End Sub

    Private Sub SDC_Buzina()

        If PUBLICA.Saida_Buzina = True Then SD_PROJETO(197) = 1 Else SD_PROJETO(197) = 0

    End Sub

    ''' <summary>
    ''' Jacket valve with a 2-degree hysteresis. With Config_Int(92) = 80, it opens at 80 or above,
    ''' closes at 78 or below, and keeps its previous state at 79.
    ''' </summary>
    Private Sub SDC_Camisa_Do_Resfriador()

        If PUBLICA.Maquina_Graus_Atual >= Config_Int(92) Then
            PUBLICA.Valvula_Camisa_Resfriador = True
        End If
        If PUBLICA.Maquina_Graus_Atual <= Config_Int(92) - 2 Then
            PUBLICA.Valvula_Camisa_Resfriador = False
        End If

        If PUBLICA.Valvula_Camisa_Resfriador = True Then SD_PROJETO(38) = 1 Else SD_PROJETO(38) = 0
        ' With the dryer configured (Config_Int(130) positive) and running, output 38 is forced to
        ' 0 while the PUBLICA flag itself keeps its value.
        If (Config_Int(130) > 0) And (Secador.Saida_Liga_Secador = True) Then SD_PROJETO(38) = 0

    End Sub

    Private Sub SDC_Coluna_Sinalizadora()

        If PUBLICA.Saida_Led_Vermelho_Coluna_Sinaliza = True Then SD_PROJETO(66) = 1 Else SD_PROJETO(66) = 0
        If PUBLICA.Saida_Led_Amarelo_Coluna_Sinaliza = True Then SD_PROJETO(67) = 1 Else SD_PROJETO(67) = 0
        If PUBLICA.Saida_Led_Verde_Coluna_Sinaliza = True Then SD_PROJETO(68) = 1 Else SD_PROJETO(68) = 0

    End Sub

    Private Sub SDC_Descarga_Maquina()

        If PUBLICA.Valvula_Maquina_Agua_Descarga_1 = True Then SD_PROJETO(9) = 1 Else SD_PROJETO(9) = 0
        If PUBLICA.Valvula_Maquina_Agua_Descarga_2 = True Then SD_PROJETO(10) = 1 Else SD_PROJETO(10) = 0
        If PUBLICA.Valvula_Maquina_Agua_Descarga_3 = True Then SD_PROJETO(11) = 1 Else SD_PROJETO(11) = 0
        If PUBLICA.Valvula_Maquina_Agua_Descarga_4 = True Then SD_PROJETO(12) = 1 Else SD_PROJETO(12) = 0

        ' The GEF discharge block, enabled by Config_Boole(35), zeroes all four discharge outputs
        ' after they are written, so it overrides any open valve.
        If GEF.Descarga_Bloqueia = True And Config_Boole(35) Then
            SD_PROJETO(9) = 0
            SD_PROJETO(10) = 0
            SD_PROJETO(11) = 0
            SD_PROJETO(12) = 0
        End If

    End Sub

    Private Sub SDC_Descarga_Maquina_Dentro_Fio()

        If PUBLICA.Valvula_Fio_Descarga_Maquina_Dentro = True Then SD_PROJETO(107) = 1 Else SD_PROJETO(107) = 0

        If GEF.Descarga_Bloqueia = True And Config_Boole(35) Then
            SD_PROJETO(107) = 0
        End If

    End Sub

    ''' <summary>
    ''' Builds dosador 1's circulation, steam, agitator, valve and button lamp outputs. Circulation
    ''' also covers the first seconds of injection or transfer into dosador 1, and dosing while the
    ''' level is above Config_Int(50).
    ''' </summary>
    Private Sub SDC_Dosador_1()

        'Bomba Dosadora Circula Durante Dosagem
        If PUBLICA.Dosador_1_Liga_Dosagem_Sem_Pulsar = False And PUBLICA.OPERACAO_Dosador_1_Dosagem = True And PUBLICA.Cirulacao_Na_Dosagem_Prog = True And Config_Boole(15) = True And PUBLICA.Dosador_1_Sequencia_Lavagem_Executando = False Then
            Dosador_1_Circula_Durante_Dosagem = True
        Else
            Dosador_1_Circula_Durante_Dosagem = False
        End If
        '---------------------------------------------------------------------------------------

        'Circula Durante Dosagem Na Injecao
        Dim Retardo_Desliga_Circulacao_Injecao As Boolean

        ' The transfer counts for dosador 1 only while the transfer step flag is true. Circulation
        ' is kept on for the first 5 s: at 6 s the timer stops and the flag stays false until the
        ' condition drops and zeroes the timer.
        If PUBLICA.Dosador_1_Liga_Injecao = True Or (PUBLICA.Tq_Auxiliar_Valvula_Transf_Dosadores And PUBLICA.Passo_Tq_Auxiliar_Transfere_Dosador_1_True_2_False = True) Then
            lcont_Dosador_1_Retardo_Desliga_Circulacao_Injecao.Iniciar()
            If lcont_Dosador_1_Retardo_Desliga_Circulacao_Injecao.Segundos <= 5 Then
                Retardo_Desliga_Circulacao_Injecao = True
            Else
                Retardo_Desliga_Circulacao_Injecao = False
                lcont_Dosador_1_Retardo_Desliga_Circulacao_Injecao.Parar()
            End If
        Else
            Retardo_Desliga_Circulacao_Injecao = False
            lcont_Dosador_1_Retardo_Desliga_Circulacao_Injecao.Parar()
            lcont_Dosador_1_Retardo_Desliga_Circulacao_Injecao.Zerar()
        End If

        ' Any of these requests turns the circulation output on; the injection timing is ignored
        ' while the wash sequence runs, and dosing circulation needs more than Config_Int(50)
        ' litres.
        If PUBLICA.Dosador_1_Liga_Circulacao = True Or Dosador2_Dosando_Para_Dosador1 = True Or PUBLICA.Valvula_Dosador1_Retorno = True Or PUBLICA.Valvula_Dosador1_Lava = True Or (Retardo_Desliga_Circulacao_Injecao And PUBLICA.Dosador_1_Sequencia_Lavagem_Executando = False) Or (Dosador_1_Circula_Durante_Dosagem And PUBLICA.Dosador_1_Litros_Atual > Config_Int(50)) Then
            SD_PROJETO(22) = 1
        Else
            SD_PROJETO(22) = 0
        End If

        If PUBLICA.Valvula_Vapor_Dosador1 = True Then SD_PROJETO(23) = 1 Else SD_PROJETO(23) = 0
        If PUBLICA.Saida_Agitador_Dosador1 = True Then SD_PROJETO(24) = 1 Else SD_PROJETO(24) = 0
        If PUBLICA.Valvula_Dosador1_Lava = True Then SD_PROJETO(18) = 1 Else SD_PROJETO(18) = 0
        ' Dosador 1's outlet output is held off while dosador 2 is injecting or dosing, so both
        ' outlets are not driven together from this output stage.
        If PUBLICA.Valvula_Dosador_1_Saida = True And Not PUBLICA.Valvula_Dosador2_injeção = True And Not PUBLICA.Valvula_Dosador2_Dosagem = True Then SD_PROJETO(19) = 1 Else SD_PROJETO(19) = 0
        If PUBLICA.Valvula_Dosador1_Descarga = True Then SD_PROJETO(20) = 1 Else SD_PROJETO(20) = 0
        If PUBLICA.Valvula_Dosador1_Retorno = True Then SD_PROJETO(21) = 1 Else SD_PROJETO(21) = 0
        If PUBLICA.Valvula_Retorno_Pressurizado = True Then SD_PROJETO(108) = 1 Else SD_PROJETO(108) = 0

        ' Each button lamp lights when its own button flag is set or while any dosador 1 operation
        ' or the wash sequence is running.
        If PUBLICA.Saida_Led_Botao_Confirma_Dosadores = True Or PUBLICA.Dosador_1_Sequencia_Lavagem_Executando = True Or PUBLICA.OPERACAO_Dosador_1_Dosagem = True Or PUBLICA.OPERACAO_Dosador_1_Injecao = True Or PUBLICA.OPERACAO_Dosador_1_Recirculo = True Then SD_PROJETO(58) = 1 Else SD_PROJETO(58) = 0
        If PUBLICA.Frm_Botao_Dosador1_Retorno_Banho = True Or PUBLICA.Dosador_1_Sequencia_Lavagem_Executando = True Or PUBLICA.OPERACAO_Dosador_1_Dosagem = True Or PUBLICA.OPERACAO_Dosador_1_Injecao = True Or PUBLICA.OPERACAO_Dosador_1_Recirculo = True Then SD_PROJETO(77) = 1 Else SD_PROJETO(77) = 0
        If PUBLICA.Frm_Botao_Dosador1_Injecao = True Or PUBLICA.Dosador_1_Sequencia_Lavagem_Executando = True Or PUBLICA.OPERACAO_Dosador_1_Dosagem = True Or PUBLICA.OPERACAO_Dosador_1_Injecao = True Or PUBLICA.OPERACAO_Dosador_1_Recirculo = True Then SD_PROJETO(78) = 1 Else SD_PROJETO(78) = 0
        If PUBLICA.Frm_Botao_Dosador_1_Circulacao = True Or PUBLICA.Dosador_1_Sequencia_Lavagem_Executando = True Or PUBLICA.OPERACAO_Dosador_1_Dosagem = True Or PUBLICA.OPERACAO_Dosador_1_Injecao = True Or PUBLICA.OPERACAO_Dosador_1_Recirculo = True Then SD_PROJETO(79) = 1 Else SD_PROJETO(79) = 0
        If PUBLICA.Frm_Botao_Dosador1_Lava = True Or PUBLICA.Dosador_1_Sequencia_Lavagem_Executando = True Or PUBLICA.OPERACAO_Dosador_1_Dosagem = True Or PUBLICA.OPERACAO_Dosador_1_Injecao = True Or PUBLICA.OPERACAO_Dosador_1_Recirculo = True Then SD_PROJETO(80) = 1 Else SD_PROJETO(80) = 0
        If PUBLICA.Frm_Botao_Dosador1_Descarga = True Or PUBLICA.Dosador_1_Sequencia_Lavagem_Executando = True Or PUBLICA.OPERACAO_Dosador_1_Dosagem = True Or PUBLICA.OPERACAO_Dosador_1_Injecao = True Or PUBLICA.OPERACAO_Dosador_1_Recirculo = True Then SD_PROJETO(81) = 1 Else SD_PROJETO(81) = 0


    End Sub

    ''' <summary>
    ''' Dosador 2's outputs, including circulation during injection or transfer to dosador 2 for the
    ''' first 20 s, and during dosing above Config_Int(50) litres.
    ''' </summary>
    Private Sub SDC_Dosador_2()

        If PUBLICA.Saida_Agitador_Dosador2 = True Then SD_PROJETO(32) = 1 Else SD_PROJETO(32) = 0
        If PUBLICA.Valvula_Dosador2_Lava = True Then SD_PROJETO(26) = 1 Else SD_PROJETO(26) = 0
        If PUBLICA.Valvula_Dosador_2_Saida = True Then SD_PROJETO(27) = 1 Else SD_PROJETO(27) = 0
        If PUBLICA.Valvula_Dosador2_Descarga = True Then SD_PROJETO(28) = 1 Else SD_PROJETO(28) = 0
        If PUBLICA.Valvula_Dosador2_Retorno = True Then SD_PROJETO(29) = 1 Else SD_PROJETO(29) = 0

        'Bomba Dosadora Circula Durante Dosagem
        If PUBLICA.Dosador_2_Liga_Dosagem_Sem_Pulsar = True And PUBLICA.Cirulacao_Na_Dosagem_Prog = True And Config_Boole(15) = True And PUBLICA.Dosador_2_Sequencia_Lavagem_Executando = False Then
            Dosador_2_Circula_Durante_Dosagem = True
        Else
            Dosador_2_Circula_Durante_Dosagem = False
        End If
        '---------------------------------------------------------------------------------------

        'Circula Durante Dosagem Na Injecao
        Dim Retardo_Desliga_Circulacao_Injecao As Boolean

        ' A transfer counts for dosador 2 when the step flag is false. With 20 s, circulation
        ' stays on while the timer reads 20 or less and drops at 21.
        If PUBLICA.Dosador_2_Liga_Injecao = True Or (PUBLICA.Tq_Auxiliar_Valvula_Transf_Dosadores And PUBLICA.Passo_Tq_Auxiliar_Transfere_Dosador_1_True_2_False = False) Then
            lcont_Dosador_2_Retardo_Desliga_Circulacao_Injecao.Iniciar()
            If lcont_Dosador_2_Retardo_Desliga_Circulacao_Injecao.Segundos <= 20 Then
                Retardo_Desliga_Circulacao_Injecao = True
            Else
                Retardo_Desliga_Circulacao_Injecao = False
                lcont_Dosador_2_Retardo_Desliga_Circulacao_Injecao.Parar()
            End If
        Else
            Retardo_Desliga_Circulacao_Injecao = False
            lcont_Dosador_2_Retardo_Desliga_Circulacao_Injecao.Parar()
            lcont_Dosador_2_Retardo_Desliga_Circulacao_Injecao.Zerar()
        End If

        If PUBLICA.Liga_Circulacao2 = True Or PUBLICA.Valvula_Dosador2_Retorno = True Or PUBLICA.Valvula_Dosador2_Lava = True Or Retardo_Desliga_Circulacao_Injecao Or (Dosador_2_Circula_Durante_Dosagem And PUBLICA.Litros_Atual_Dosador2 > Config_Int(50)) Then
            SD_PROJETO(30) = 1
        Else
            SD_PROJETO(30) = 0
        End If

        If PUBLICA.Valvula_Vapor_Dosador2 = True Then SD_PROJETO(31) = 1 Else SD_PROJETO(31) = 0

    End Sub

    ''' <summary>
    ''' Pump output 53 comes on only after Config_Int(142) seconds of demand. Demand is the pump
    ''' request, or, with Config_Boole(16), an open return valve with the retarded minimum level
    ''' present.
    ''' </summary>
    Private Sub SDC_Bomba_Dosadora()

        If PUBLICA.Saida_Bomba_Dosadora = True Or (Config_Boole(16) = True And PUBLICA.Valvula_Dosador1_Retorno = True And PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado = True) Then
            lcont_Retira_Ar_Da_Bomba.Iniciar()
            ' Once the delay is reached, the timer is stopped but not zeroed, so the output stays
            ' 1 on later calls until demand drops and the else branch zeroes the timer.
            If lcont_Retira_Ar_Da_Bomba.Segundos >= Config_Int(142) Then
                lcont_Retira_Ar_Da_Bomba.Parar()
                SD_PROJETO(53) = 1
            Else
                SD_PROJETO(53) = 0
            End If
        Else
            SD_PROJETO(53) = 0
            lcont_Retira_Ar_Da_Bomba.Parar()
            lcont_Retira_Ar_Da_Bomba.Zerar()
        End If

        ' ED_PROJETO(41) false forces the pump output off regardless of the delay.
        If ED_PROJETO(41) = False Then SD_PROJETO(53) = 0

    End Sub

    Private Sub SDC_Dentro_Fora_Fora_Dentro()
        If PUBLICA.Valvula_FD_True_DF_False = True Then SD_PROJETO(33) = 1 Else SD_PROJETO(33) = 0
    End Sub

    Private Sub SDC_Enfraldador()

        If Enfraldador.Saida_Enfraldador_Pneumatico = True Then SD_PROJETO(124) = 1 Else SD_PROJETO(124) = 0

        If PUBLICA.Saida_Enfraldador_1_Liga = True Then SD_PROJETO(64) = 1 Else SD_PROJETO(64) = 0
        If PUBLICA.Saida_Enfraldador_2_Liga = True Then SD_PROJETO(65) = 1 Else SD_PROJETO(65) = 0

    End Sub

    Private Sub SDC_Entrada_De_Agua()

        If PUBLICA.Valvula_Maquina_Agua_Entrada_1 = True Then SD_PROJETO(5) = 1 Else SD_PROJETO(5) = 0
        If PUBLICA.Valvula_Maquina_Agua_Entrada_2 = True Then SD_PROJETO(6) = 1 Else SD_PROJETO(6) = 0
        If PUBLICA.Valvula_Maquina_Agua_Entrada_3 = True Then SD_PROJETO(7) = 1 Else SD_PROJETO(7) = 0
        If PUBLICA.Valvula_Maquina_Agua_Entrada_4 = True Then SD_PROJETO(8) = 1 Else SD_PROJETO(8) = 0


        ' The GEF fill block, with Config_Boole(36), zeroes the inlet outputs only in a running
        ' cycle that is neither waiting nor paused.
        If GEF.Enche_Maquina_Bloqueia = True And Config_Boole(36) Then
            If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then
                SD_PROJETO(5) = 0
                SD_PROJETO(6) = 0
                SD_PROJETO(7) = 0
                SD_PROJETO(8) = 0
            End If
        End If

    End Sub

    Private Sub SDC_Estrangulador()

        If (PUBLICA.Tq_Auxiliar_Valvula_Estrangulador = True) Then
            SD_PROJETO(60) = 1
        Else
            SD_PROJETO(60) = 0
        End If


    End Sub

    Private Sub SDC_Iluminacao()

        If PUBLICA.Saida_Iluminacao = True Then SD_PROJETO(56) = 1 Else SD_PROJETO(56) = 0

    End Sub

    Private Sub SDC_Injeta_Dosa()

        ' And binds tighter than Or: either injection valve turns output 54 on by itself. Dosing
        ' of either dosador turns it on only when C_S_Digitais.SD_PRG(25) equals 200.
        If PUBLICA.Valvula_Dosador1_injeção = True Or PUBLICA.Valvula_Dosador2_injeção = True Or (PUBLICA.Valvula_Dosador2_Dosagem = True Or PUBLICA.Dosador_1_Liga_Dosagem = True) And C_S_Digitais.SD_PRG(25) = 200 Then
            SD_PROJETO(54) = 1
        Else
            SD_PROJETO(54) = 0
        End If

        ' Output 25 also includes Abre_Valvula_Inicio_Dosagem, so it opens during the pump start
        ' delay of dosador 1 dosing.
        If PUBLICA.Dosador_1_Liga_Dosagem = True Or PUBLICA.Valvula_Dosador2_Dosagem = True Or Abre_Valvula_Inicio_Dosagem Or PUBLICA.Valvula_Dosador1_injeção = True Or PUBLICA.Valvula_Dosador2_injeção = True Then
            SD_PROJETO(25) = 1
        Else
            SD_PROJETO(25) = 0
        End If

        ' The sensor block overrides both outputs after they are computed.
        If Temperatura.PT100_Bloqueio = True Then
            SD_PROJETO(54) = 0
            SD_PROJETO(25) = 0
        End If
    End Sub

    Private Sub SDC_Jato()

        If PUBLICA.Jato_Longo_True_Curto_False = True Then SD_PROJETO(84) = 1 Else SD_PROJETO(84) = 0

    End Sub

    ''' <summary>
    ''' Continuous-wash outputs 13 to 16 are zeroed by either the GEF fill block or the GEF
    ''' discharge block, each gated by its own setting.
    ''' </summary>
    Private Sub SDC_Lavagem_Continua()

        If PUBLICA.Valvula_Lavagem_Continua_1 = True Then SD_PROJETO(13) = 1 Else SD_PROJETO(13) = 0
        If PUBLICA.Valvula_Lavagem_Continua_2 = True Then SD_PROJETO(14) = 1 Else SD_PROJETO(14) = 0
        If PUBLICA.Valvula_Lavagem_Continua_3 = True Then SD_PROJETO(15) = 1 Else SD_PROJETO(15) = 0
        If PUBLICA.Valvula_Lavagem_Continua_4 = True Then SD_PROJETO(16) = 1 Else SD_PROJETO(16) = 0

        If GEF.Enche_Maquina_Bloqueia = True And Config_Boole(36) Then
            SD_PROJETO(13) = 0
            SD_PROJETO(14) = 0
            SD_PROJETO(15) = 0
            SD_PROJETO(16) = 0
        End If

        If GEF.Descarga_Bloqueia = True And Config_Boole(35) Then
            SD_PROJETO(13) = 0
            SD_PROJETO(14) = 0
            SD_PROJETO(15) = 0
            SD_PROJETO(16) = 0
        End If

    End Sub

    Private Sub SDC_Lava_Teto()

        If PUBLICA.Valvula_Lava_Teto = True Then SD_PROJETO(37) = 1 Else SD_PROJETO(37) = 0

    End Sub

    Private Sub SDC_Led_Botao_Reconhece_Alarme()

        If PUBLICA.Saida_Led_Botao_Reconhece_Alarme = True Then SD_PROJETO(82) = 1 Else SD_PROJETO(82) = 0

    End Sub

    Private Sub SDC_Led_Botao_Busca_Costura()

        If PUBLICA.Saida_Led_Botao_Busca_Costura = True Then SD_PROJETO(83) = 1 Else SD_PROJETO(83) = 0

    End Sub

    Private Sub SDC_Reset_Alarmes_Externo()

        If Alarmes.Reset_Alarmes_Externo = True Then SD_PROJETO(105) = 1 Else SD_PROJETO(105) = 0

    End Sub

    Private Sub SDC_Porta_Amostra()

        If Porta_Amostra.Valvula_Descarga = True Then SD_PROJETO(55) = 1 Else SD_PROJETO(55) = 0
        If Porta_Amostra.Valvula_DF_FD = True Then SD_PROJETO(109) = 1 Else SD_PROJETO(109) = 0

    End Sub

    Private Sub SDC_Bomba_Circulacao()

        If PUBLICA.Saida_Bomba_Circulacao_Liga = True Then SD_PROJETO(51) = 1 Else SD_PROJETO(51) = 0
        If PUBLICA.Saida_Bomba_Circulacao_Reverso = True Then SD_PROJETO(52) = 1 Else SD_PROJETO(52) = 0
        If PUBLICA.Saida_Led_Botao_Bomba_Circulacao = True Then SD_PROJETO(59) = 1 Else SD_PROJETO(59) = 0

    End Sub

    ''' <summary>
    ''' Molinelo lamp outputs 69 to 76, external molinelo outputs 61 and 62, and the four molinelo
    ''' motors in 43 to 50.
    ''' </summary>
    Private Sub SDC_Molinelos()

        If Molinelo_BTN_Frm_Frente(1) = True Then SD_PROJETO(69) = 1 Else SD_PROJETO(69) = 0
        If Molinelo_BTN_Frm_Reverso(1) = True Then SD_PROJETO(70) = 1 Else SD_PROJETO(70) = 0
        If Molinelo_BTN_Frm_Frente(2) = True Then SD_PROJETO(71) = 1 Else SD_PROJETO(71) = 0
        If Molinelo_BTN_Frm_Reverso(2) = True Then SD_PROJETO(72) = 1 Else SD_PROJETO(72) = 0
        If Molinelo_BTN_Frm_Frente(3) = True Then SD_PROJETO(73) = 1 Else SD_PROJETO(73) = 0
        If Molinelo_BTN_Frm_Reverso(3) = True Then SD_PROJETO(74) = 1 Else SD_PROJETO(74) = 0
        If Molinelo_BTN_Frm_Frente(4) = True Then SD_PROJETO(75) = 1 Else SD_PROJETO(75) = 0
        If Molinelo_BTN_Frm_Reverso(4) = True Then SD_PROJETO(76) = 1 Else SD_PROJETO(76) = 0

        If PUBLICA.Saida_Molinelo_Externo_Liga = True Then SD_PROJETO(61) = 1 Else SD_PROJETO(61) = 0
        If PUBLICA.Saida_Molinelo_Externo_Reverso = True Then SD_PROJETO(62) = 1 Else SD_PROJETO(62) = 0

        ' With Config_Boole(7), each forward output also needs ED_PROJETO(63); reverse outputs are
        ' never gated by it.
        If Config_Boole(7) = True Then
            If PUBLICA.Saida_Molinelo_1_Frente = True And ED_PROJETO(63) = True Then SD_PROJETO(43) = 1 Else SD_PROJETO(43) = 0
        Else
            If PUBLICA.Saida_Molinelo_1_Frente = True Then SD_PROJETO(43) = 1 Else SD_PROJETO(43) = 0
        End If

        If PUBLICA.Saida_Molinelo_1_Reverso = True Then SD_PROJETO(44) = 1 Else SD_PROJETO(44) = 0

        If Config_Boole(7) = True Then
            If PUBLICA.Saida_Molinelo_2_Frente = True And ED_PROJETO(63) = True Then SD_PROJETO(45) = 1 Else SD_PROJETO(45) = 0
        Else
            If PUBLICA.Saida_Molinelo_2_Frente = True Then SD_PROJETO(45) = 1 Else SD_PROJETO(45) = 0
        End If

        If PUBLICA.Saida_Molinelo_2_Reverso = True Then SD_PROJETO(46) = 1 Else SD_PROJETO(46) = 0

        If Config_Boole(7) = True Then
            If PUBLICA.Saida_Molinelo_3_Frente = True And ED_PROJETO(63) = True Then SD_PROJETO(47) = 1 Else SD_PROJETO(47) = 0
        Else
            If PUBLICA.Saida_Molinelo_3_Frente = True Then SD_PROJETO(47) = 1 Else SD_PROJETO(47) = 0
        End If

        If PUBLICA.Saida_Molinelo_3_Reverso = True Then SD_PROJETO(48) = 1 Else SD_PROJETO(48) = 0

        If Config_Boole(7) = True Then
            If PUBLICA.Saida_Molinelo_4_Frente = True And ED_PROJETO(63) = True Then SD_PROJETO(49) = 1 Else SD_PROJETO(49) = 0
        Else
            If PUBLICA.Saida_Molinelo_4_Frente = True Then SD_PROJETO(49) = 1 Else SD_PROJETO(49) = 0
        End If

        If PUBLICA.Saida_Molinelo_4_Reverso = True Then SD_PROJETO(50) = 1 Else SD_PROJETO(50) = 0

    End Sub

    Private Sub SDC_Pressoes_Respiro()

        ' The despressurize output 35 also follows the vent valve. The sensor block zeroes
        ' pressurize and vent, but not 35.
        If PUBLICA.Valvula_Respiro = True Then SD_PROJETO(17) = 1 Else SD_PROJETO(17) = 0
        If PUBLICA.Valvula_Pressuriza = True Then SD_PROJETO(34) = 1 Else SD_PROJETO(34) = 0
        If PUBLICA.Valvula_Despressuriza = True Or PUBLICA.Valvula_Respiro = True Then SD_PROJETO(35) = 1 Else SD_PROJETO(35) = 0

        If Temperatura.PT100_Bloqueio = True Then
            SD_PROJETO(34) = 0 'VALVULA PRESSURIZA
            SD_PROJETO(17) = 0 'VALVULA RESPIRO
        End If
    End Sub

    Private Sub SDC_Trava_Da_Tampa()

        ' Only the first lock output is driven; 40 to 42 are written as 0 on every call.
        If PUBLICA.Valvula_Trava_Porta_1 = True Then SD_PROJETO(39) = 1 Else SD_PROJETO(39) = 0
        SD_PROJETO(40) = 0
        SD_PROJETO(41) = 0
        SD_PROJETO(42) = 0

    End Sub

    Private Sub SDC_Tanque_Auxiliar()

        If PUBLICA.Tq_Auxiliar_Agitador = True Then SD_PROJETO(57) = 1 Else SD_PROJETO(57) = 0
        If PUBLICA.Tq_Auxiliar_Valvula_Enche = True Then SD_PROJETO(100) = 1 Else SD_PROJETO(100) = 0
        If PUBLICA.Tq_Auxiliar_Valvula_Descarga = True Then SD_PROJETO(101) = 1 Else SD_PROJETO(101) = 0
        If PUBLICA.Tq_Auxiliar_Valvula_Vapor = True Then SD_PROJETO(102) = 1 Else SD_PROJETO(102) = 0
        If PUBLICA.Tq_Auxiliar_Valvula_Transf_Dosadores = True Then SD_PROJETO(103) = 1 Else SD_PROJETO(103) = 0
        If PUBLICA.Tq_Auxiliar_Valvula_Transf_Maquina = True Then SD_PROJETO(104) = 1 Else SD_PROJETO(104) = 0

    End Sub

    Private Sub SDC_Ventilador()

        If PUBLICA.Saida_Ventilador_Liga = True Then SD_PROJETO(106) = 1 Else SD_PROJETO(106) = 0

    End Sub

    Private Sub SDC_Valvula_do_Nivel()

        If PUBLICA.Valvula_Nivel_Maquina = True Then SD_PROJETO(97) = 1 Else SD_PROJETO(97) = 0

    End Sub

    Private Sub SDC_Trocador_De_Calor()

        'Boleanas
        If PUBLICA.Valvula_Vapor = True Then SD_PROJETO(0) = 1 Else SD_PROJETO(0) = 0
        ' The GEF heating block, with Config_Boole(34), cuts steam only outside a plateau
        ' operation and only in a running cycle that is neither waiting nor paused.
        If GEF.Aquece_Bloqueia = True And Config_Boole(34) = True And PUBLICA.OPERACAO_Patamar = False Then
            If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then
                SD_PROJETO(0) = 0
            End If
        End If
        If PUBLICA.Valvula_Condensado = True Then SD_PROJETO(1) = 1 Else SD_PROJETO(1) = 0
        If PUBLICA.Valvula_Sangria = True Then SD_PROJETO(4) = 1 Else SD_PROJETO(4) = 0
        If PUBLICA.Valvula_Entrada_Resfriamento = True Then SD_PROJETO(2) = 1 Else SD_PROJETO(2) = 0
        ' The GEF cooling block, with Config_Boole(37), zeroes both the cooling inlet and the
        ' transbordo outputs under the same cycle condition, leaving the cooling outlet 3 alone.
        If GEF.Resfria_Bloqueia = True And Config_Boole(37) = True Then
            If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then
                SD_PROJETO(2) = 0 'VALVULA RESFRIAMENTO
            End If
        End If
        If PUBLICA.Valvula_Saida_Resfriamento = True Then SD_PROJETO(3) = 1 Else SD_PROJETO(3) = 0
        If PUBLICA.Valvula_Resfriamento_Transbordo = True Then SD_PROJETO(36) = 1 Else SD_PROJETO(36) = 0
        If GEF.Resfria_Bloqueia = True And Config_Boole(37) = True Then
            If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then
                SD_PROJETO(36) = 0 'VALVULA RESFRIAMENTO VIRADA PARA O TRANSBORDO
            End If
        End If

        ' Alarme_Selo(49) cuts steam, bleed and cooling inlet last; condensate, cooling outlet and
        ' transbordo outputs keep their values.
        If Alarme_Selo(49) = True Then
            SD_PROJETO(0) = 0  'VALVULA VAPOR PARA SULFA
            SD_PROJETO(4) = 0  'VALVULA SANGRIA TROCADOR DE CALOR
            SD_PROJETO(2) = 0  'VALVULA RESFRIAMENTO
        End If

    End Sub

    ''' <summary>
    ''' Copies the dryer's flags into outputs 85 to 96, one output per flag with no interlocks.
    ''' </summary>
    Private Sub SDC_Secador()

        If Secador.Saida_Liga_Secador = True Then SD_PROJETO(85) = 1 Else SD_PROJETO(85) = 0
        If Secador.Saida_Vapor_Secador = True Then SD_PROJETO(86) = 1 Else SD_PROJETO(86) = 0
        If Secador.Saida_Resfria_Secador = True Then SD_PROJETO(87) = 1 Else SD_PROJETO(87) = 0
        If Secador.Saida_Sangria_Secador = True Then SD_PROJETO(88) = 1 Else SD_PROJETO(88) = 0
        If Secador.Saida_Condensado_Secador = True Then SD_PROJETO(89) = 1 Else SD_PROJETO(89) = 0
        If Secador.Saida_Saida_Agua_Resfria_Secador = True Then SD_PROJETO(90) = 1 Else SD_PROJETO(90) = 0
        If Secador.Saida_Valvula_Secador = True Then SD_PROJETO(91) = 1 Else SD_PROJETO(91) = 0
        If Secador.Saida_Valvula_Descarga_Secador = True Then SD_PROJETO(92) = 1 Else SD_PROJETO(92) = 0
        If Secador.Saida_Valvula_Seca_FD = True Then SD_PROJETO(93) = 1 Else SD_PROJETO(93) = 0
        If Secador.Saida_Valvula_Seca_DF = True Then SD_PROJETO(94) = 1 Else SD_PROJETO(94) = 0
        If Secador.Saida_Valvula_Saida_Secagem_DF = True Then SD_PROJETO(95) = 1 Else SD_PROJETO(95) = 0
        If Secador.Saida_Valvula_Secagem = True Then SD_PROJETO(96) = 1 Else SD_PROJETO(96) = 0

    End Sub

    Private Sub SDC_Tampa_Hidraulica()

        If PUBLICA.Saida_Abre_Tampa_Maquina = True Then SD_PROJETO(98) = 1 Else SD_PROJETO(98) = 0
        If PUBLICA.Saida_Fecha_Tampa_Maquina = True Then SD_PROJETO(99) = 1 Else SD_PROJETO(99) = 0
        If PUBLICA.Saida_Bomba_Hidraulica = True Then SD_PROJETO(110) = 1 Else SD_PROJETO(110) = 0

    End Sub

    ''' <summary>
    ''' Scales speeds into SA_PROJETO on a 0 to 10000 range and derives the molinelo RPM values
    ''' shown back from those outputs.
    ''' </summary>
    Private Sub SAnalog_Configuradas_PLC()

        'Frequência Analógica Saidas--------------------------------------------------------------------------------------------------------------------------------------

        Try

            ' Scale is 10000 times the speed divided by Config_Int(10) + 1; the +1 keeps a zero
            ' setting from dividing by zero. For example, 1500 with a setting of 2999 gives 10000
            ' * 1500 / 3000 = 5000. CInt rounds to the nearest integer.
            SA_PROJETO(0) = CInt((10000 * Bomba_RPM_Saida) / (Config_Int(10) + 1))
            SA_PROJETO(1) = CInt((10000 * Molinelo_MPM_Saida(1)) / (Config_Int(25) + 1))

            ' Converts the scaled output back to RPM with Config_Int(29) as full scale. For
            ' example, 5000 with Config_Int(29) = 1200 gives 5000 * 1200 / 10000 = 600.
            PUBLICA.ESCRITA_Molinelo_1_RPM = CInt(SA_PROJETO(1) * Config_Int(29) / 10000)

            SA_PROJETO(2) = CInt((10000 * Molinelo_MPM_Saida(2)) / (Config_Int(25) + 1))

            PUBLICA.ESCRITA_Molinelo_2_RPM = CInt(SA_PROJETO(2) * Config_Int(29) / 10000)

            SA_PROJETO(3) = CInt((10000 * Molinelo_MPM_Saida(3)) / (Config_Int(25) + 1))

            PUBLICA.ESCRITA_Molinelo_3_RPM = CInt(SA_PROJETO(3) * Config_Int(29) / 10000)

            SA_PROJETO(4) = CInt((10000 * Molinelo_MPM_Saida(4)) / (Config_Int(25) + 1))

            PUBLICA.ESCRITA_Molinelo_4_RPM = CInt(SA_PROJETO(4) * Config_Int(29) / 10000)

            ' The remaining analog outputs are copied without scaling.
            SA_PROJETO(5) = PUBLICA.Saida_Analog_Enfraldador_1
            SA_PROJETO(6) = PUBLICA.Saida_Analog_Enfraldador_2
            SA_PROJETO(7) = PUBLICA.Valvula_Resfriamento_Transbordo_Analogica
            SA_PROJETO(8) = PUBLICA.Saida_Analog_Ventilador
            SA_PROJETO(9) = Secador.Saida_Vel_Secador

        Catch ex As Exception
            ' An exception, such as a CInt overflow, is only recorded in Erro with no message box,
            ' and the assignments after the failing line are skipped for this call.
            Erro = ex.Message
        End Try

    End Sub

End Class

' Runs one scan of the machine's pressure control: it converts analog pressure readings, picks a
' pressure setpoint, and drives the pressurize, depressurize, vent and door-lock outputs held in
' PUBLICA. SControle_Pressao is the entry point. It first sets the vent and door lock. When
' Config_Int(340) is above zero, it then turns operator buttons into manual or standby requests,
' lets SControle_Pressao_Malha or SPressoes_Fio compute automatic requests according to
' Config_Varchar(0), ORs all requests into the valves and applies safety overrides last. Flags and
' FB_Contador counters kept between calls provide hysteresis, edge detection and timed alarms, so
' the method is meant to be called repeatedly.
Imports Padrao

Public Class C_Pressoes

    'Váriaveis Malha
    Dim Pressuriza_Automatico_Malha As Boolean
    Dim Despressuriza_Automatico_Malha As Boolean
    Dim Respiro_Malha As Boolean

    ''' <summary>
    ''' Timer for the Fio pressurization request. It runs while SPressoes_Fio requests pressure and
    ''' feeds Alarme_Pressuriza_Tempo_Maximo_Fio; the Malha path only stops and clears it.
    ''' </summary>
    Dim lCont_Pressuriza_Tempo_Maximo As New FB_Contador(False)
    ''' <summary>
    ''' Times how long the differential pressure stays low; Alarme(27) rises after 60 continuous
    ''' seconds.
    ''' </summary>
    Dim lcont_Alarme_Press_Dif_Baixa As New FB_Contador(False)
    ''' <summary>
    ''' Times how long the machine stays under the minimum pressure while running; Alarme(30) rises
    ''' after Config_Int(131) seconds.
    ''' </summary>
    Dim lCont_Press_Min_Ciclo_Ligado As New FB_Contador(False)

    'Variaveis Fio
    Dim Pressuriza_Automatico_Fio As Boolean
    Dim Despressuriza_Automatico_Fio As Boolean
    Dim Respiro_Fio As Boolean

    ''' <summary>
    ''' Latched request inside SPressoes_Fio. It is set below the setpoint and cleared only at the
    ''' upper band edge, so it holds its value between scans.
    ''' </summary>
    Dim Pressuriza As Boolean
    ''' <summary>
    ''' Pressurize request of the pressurized-drain band. It reaches the valve even when Pressuriza
    ''' is false.
    ''' </summary>
    Dim Descarga_Pressurizada_Pressuriza As Boolean
    ''' <summary>
    ''' Latched depressurize request for Fio. It is set above an upper limit and cleared at or below
    ''' the setpoint.
    ''' </summary>
    Dim Despressuriza As Boolean
    ''' <summary>
    ''' True only from one call to the next, after a cycle-off call has forced the vent button on.
    ''' The first cycle-on call uses it to release that button.
    ''' </summary>
    Dim Memoria_Abre_Respiro As Boolean
    Dim Rel_Prop As New FUN_Rel_Prop

    'Variaveis gerais
    Dim lCont_Pressurizacao_TempoMaximo As New FB_Contador(False)

    Dim Pressuriza_Em_Espera As Boolean
    Dim Pressuriza_Manual As Boolean
    Dim Despressuriza_Manual As Boolean
    Dim Despressuriza_Em_Espera As Boolean
    Dim Respiro_Manual As Boolean
    Dim Respiro_Em_Espera As Boolean

    ''' <summary>
    ''' Temperature-dependent part of the Malha setpoint. It is (graus/100)^4 - 1, so it is 0 at 100
    ''' degrees.
    ''' </summary>
    Dim Potencia_Graus_Kgf As Double

    ''' <summary>
    ''' Edge memory for the pressurize valve. It lets the despressurize button be cleared once when
    ''' pressurization starts, not on every scan.
    ''' </summary>
    Dim Memoria_Iniciou_Pressurizacao As Boolean
    ''' <summary>
    ''' Remembers that standby was already active, so the three buttons are cleared only on entry
    ''' into standby.
    ''' </summary>
    Dim Memoria_Foi_Para_Espera As Boolean = False

    ''' <summary>
    ''' When true, keeps SAbre_Fecha_Respiro from reopening the vent on falling temperature.
    ''' </summary>
    Public Respiro_Por_Operacao As Boolean

    Dim Sql As String
    ''' <summary>
    ''' Holds the message of the last exception caught in this class; nothing here reads it.
    ''' </summary>
    Dim Erro As String
    Public Sub SControle_Pressao()
        ' Vent and door lock are handled before the early exit, so they also work when no pressure
        ' measurement is configured. STrava_Tampa_Máquina therefore sees the pressure and vent
        ' state as they are before this call recomputes them.
        SAbre_Fecha_Respiro()
        STrava_Tampa_Máquina()
        If [Config_Int](340) <= 0 Then
            ' Maquina Sem Pressao 
            lCont_Pressurizacao_TempoMaximo.Parar()
            lCont_Pressurizacao_TempoMaximo.Zerar()
            ' Alarmes
            Alarme(40) = False
            Alarme(39) = False
            [PUBLICA].Alarme_Pressurizacao_Tempo_Maximo_Malha = False
            [PUBLICA].Alarme_Pressuriza_Tempo_Maximo_Fio = False
            [PUBLICA].SP_Pressao_Maquina_KgfCm2 = 0
            [PUBLICA].Valvula_Pressuriza = False
            [PUBLICA].Valvula_Despressuriza = False
            Exit Sub
        End If
        ' Calcula Pressão atual da maquina
        [PUBLICA].Pressao_Atual_Maquina = Math.Round(Rel_Prop.FRP([Config_Int](342), [Config_Int](340), [Config_Int](344), [Config_Int](343), [EA_PROJETO](9), False), 1)
        If [PUBLICA].Pressao_Atual_Maquina < 0 Then [PUBLICA].Pressao_Atual_Maquina = 0
        Numero_Atual(8) = EA_PROJETO(9)
        ' Publishes the pressure in tenths as an integer, for example 1.6 becomes 16, with the raw
        ' input beside it.
        Valor_Atual(8) = CInt([PUBLICA].Pressao_Atual_Maquina * 10)
        ' Memorias de Pulso 
        ' Pressuriza 
        If [PUBLICA].CICLO_STATUS_LIGADO = True And [PUBLICA].CICLO_STATUS_LIGADO_EM_ESPERA = False Then
            [PUBLICA].Frm_Botao_Pressuriza = False
            [PUBLICA].Frm_Botao_Despressuriza = False
        End If
        ' Em Espera 
        If [PUBLICA].CICLO_STATUS_LIGADO = False Then
            ' Pressuriza Manual
            If [PUBLICA].Frm_Botao_Pressuriza = True Then
                Pressuriza_Manual = True
            Else
                Pressuriza_Manual = False
            End If
            ' Despressuriza Manual
            If [PUBLICA].Frm_Botao_Despressuriza = True Then
                Despressuriza_Manual = True
            Else
                Despressuriza_Manual = False
            End If
            ' Respiro Manual  
            If [PUBLICA].Frm_Botao_Respiro = True Then
                Respiro_Manual = True
            Else
                Respiro_Manual = False
            End If
        Else
            Pressuriza_Manual = False
            Despressuriza_Manual = False
            Respiro_Manual = False
        End If
        ' In standby the buttons become standby requests. They are cleared once on entry so no
        ' earlier press carries over, and later presses are kept.
        If [PUBLICA].CICLO_STATUS_LIGADO_EM_ESPERA = True Then
            If Not Memoria_Foi_Para_Espera Then
                [PUBLICA].Frm_Botao_Pressuriza = False
                [PUBLICA].Frm_Botao_Despressuriza = False
                [PUBLICA].Frm_Botao_Respiro = False
            End If

            If [PUBLICA].Frm_Botao_Pressuriza = True Then
                Pressuriza_Em_Espera = True
            Else
                Pressuriza_Em_Espera = False
            End If
            ' Despressuriza 
            If [PUBLICA].Frm_Botao_Despressuriza = True Then
                Despressuriza_Em_Espera = True
            Else
                Despressuriza_Em_Espera = False
            End If
            ' resp
            If [PUBLICA].Frm_Botao_Respiro = True Then
                Respiro_Em_Espera = True
            Else
                Respiro_Em_Espera = False
            End If
            Memoria_Foi_Para_Espera = True
        Else
            Memoria_Foi_Para_Espera = False
            Pressuriza_Em_Espera = False
            Despressuriza_Em_Espera = False
            Respiro_Em_Espera = False
        End If
        ' Controles de pressao 
        If [Config_Varchar](0) = "Malha" Then
            SControle_Pressao_Malha()
            Pressuriza_Automatico_Fio = False
            Despressuriza_Automatico_Fio = False
            Respiro_Fio = False
            [PUBLICA].Alarme_Pressuriza_Tempo_Maximo_Fio = False
        Else
            SPressoes_Fio()
            Pressuriza_Automatico_Malha = False
            Despressuriza_Automatico_Malha = False
            Respiro_Malha = False
            [PUBLICA].Alarme_Pressurizacao_Tempo_Maximo_Malha = False
        End If
        ' Rising edge of the pressurize valve clears the despressurize button. Because the valve
        ' is recomputed further down, the edge is seen on the scan after pressurization starts.
        If [PUBLICA].Valvula_Pressuriza And Not Memoria_Iniciou_Pressurizacao Then
            [PUBLICA].Frm_Botao_Despressuriza = False
            Memoria_Iniciou_Pressurizacao = True
        End If
        If Not [PUBLICA].Valvula_Pressuriza Then
            Memoria_Iniciou_Pressurizacao = False
        End If
        ' Standby drops every automatic request, including both vents, so only standby buttons act
        ' while paused.
        If [PUBLICA].CICLO_STATUS_LIGADO_EM_ESPERA = True Then
            Pressuriza_Automatico_Fio = False
            Despressuriza_Automatico_Fio = False
            Respiro_Fio = False
            Pressuriza_Automatico_Malha = False
            Despressuriza_Automatico_Malha = False
            Respiro_Malha = False
        End If
        ' With the cycle off, the automatic and standby pressure requests are dropped. Respiro_Fio
        ' and Respiro_Malha are left as their controllers set them.
        If [PUBLICA].CICLO_STATUS_LIGADO = False Then
            Pressuriza_Automatico_Malha = False
            Pressuriza_Automatico_Fio = False
            Pressuriza_Em_Espera = False
            Despressuriza_Em_Espera = False
            Despressuriza_Automatico_Malha = False
            Despressuriza_Automatico_Fio = False
        End If

        ' Pressurization is blocked while Config_Boole(13) is set and an injection during machine
        ' filling is requested. It is also blocked while Alarme_Selo(40) is set. That is the
        ' latched value, not the Alarme(40) computed later in this scan.
        If ([Config_Boole](13) And [Intervencao].Pedindo_Injecao_No_Enche_Maquina) Or Alarme_Selo(40) Then
            [PUBLICA].Valvula_Pressuriza = False
        Else
            [PUBLICA].Valvula_Pressuriza = Pressuriza_Automatico_Malha Or Pressuriza_Automatico_Fio Or Pressuriza_Em_Espera Or Pressuriza_Manual
        End If
        ' Despressuriza 
        [PUBLICA].Valvula_Despressuriza = Despressuriza_Automatico_Malha Or Despressuriza_Automatico_Fio Or Despressuriza_Em_Espera Or Despressuriza_Manual
        ' respiro  
        If [PUBLICA].OPERACAO_Descarga_Pressurizada Then
            [PUBLICA].Valvula_Respiro = False
        Else
            [PUBLICA].Valvula_Respiro = Respiro_Malha Or Respiro_Fio Or Respiro_Manual Or Respiro_Em_Espera
        End If
        ' Alarms are computed after the valves are combined and before the overrides, so the
        ' overrides use this scan's alarm inputs.
        SAlarmes_Pressoes_Geral()
        ' alarme de pressao máxima 
        If [PUBLICA].Pressao_Atual_Maquina > [Config_Int](132) Or [ED_PROJETO](1) = False Or [ED_PROJETO](0) = False Then
            [PUBLICA].Valvula_Respiro = True
            [PUBLICA].Valvula_Despressuriza = True
            [PUBLICA].Valvula_Pressuriza = False
            [PUBLICA].Frm_Botao_Despressuriza = True
            [PUBLICA].Frm_Botao_Pressuriza = False
            [PUBLICA].Frm_Botao_Respiro = True
        End If
        ' Overrides run last so they win over every request combined above.
        If Alarme_Selo(39) = True Then
            [PUBLICA].Valvula_Despressuriza = True
            [PUBLICA].Valvula_Pressuriza = False
        End If
        If Alarme_Selo(37) Then ' trava pressuriza
            [PUBLICA].Valvula_Pressuriza = False
        End If

    End Sub

    Private Sub STrava_Tampa_Máquina()
        If [Config_Int](340) > 0 Then
            ' With pressure measured, the lock output goes on only at 0.1 or below, with no
            ' Alarme_Selo(39) and the vent open. Bomba_Circ_Tem_Nivel_Minimo_Retardado must also
            ' be false, unless the mode is Malha.
            If [PUBLICA].Pressao_Atual_Maquina <= 0.1 And Alarme_Selo(39) = False And [PUBLICA].Valvula_Respiro = True Then
                If [PUBLICA].Bomba_Circ_Tem_Nivel_Minimo_Retardado = False Or [Config_Varchar](0) = "Malha" Then
                    [PUBLICA].Valvula_Trava_Porta_1 = True
                Else
                    [PUBLICA].Valvula_Trava_Porta_1 = False
                End If
            Else
                [PUBLICA].Valvula_Trava_Porta_1 = False
            End If
        Else
            ' Without pressure measurement, only the vent state and the same level or Malha rule
            ' decide.
            If [PUBLICA].Valvula_Respiro = True Then
                If [PUBLICA].Bomba_Circ_Tem_Nivel_Minimo_Retardado = False Or [Config_Varchar](0) = "Malha" Then
                    [PUBLICA].Valvula_Trava_Porta_1 = True
                Else
                    [PUBLICA].Valvula_Trava_Porta_1 = False
                End If
            Else
                [PUBLICA].Valvula_Trava_Porta_1 = False
            End If

        End If

        ' ED_PROJETO(71) forces the lock output on after every other rule.
        If [ED_PROJETO](71) = True Then [PUBLICA].Valvula_Trava_Porta_1 = True
    End Sub

    Private Sub SControle_Pressao_Malha()
        ' Example: at 120 degrees, 1.2^4 - 1 = 1.0736. At exactly 100 degrees the term is 0, so
        ' both setpoint branches give the same value there.
        Potencia_Graus_Kgf = ([PUBLICA].Maquina_Graus_Atual / 100) ^ 4 - 1
        If [PUBLICA].CICLO_STATUS_LIGADO And Not [PUBLICA].CICLO_STATUS_LIGADO_EM_ESPERA Then
            If [PUBLICA].OPERACAO_Aquecer Or [PUBLICA].OPERACAO_Graus_Por_Tempo_Aquece Or [PUBLICA].OPERACAO_Gradiente Or [PUBLICA].OPERACAO_Resfriar Or [PUBLICA].OPERACAO_Graus_Por_Tempo_Resfria Or [PUBLICA].OPERACAO_Patamar Then
                ' Setpoint is 0 below 80 degrees and Config_Int(253)/100 from 80 to 100. Above 100
                ' the temperature term is added. Example: 120 degrees with Config_Int(253) = 50
                ' gives round(1.0736 + 0.5, 1) = 1.6.
                If [PUBLICA].Maquina_Graus_Atual < 80 Then
                    [PUBLICA].SP_Pressao_Maquina_KgfCm2 = 0
                ElseIf [PUBLICA].Maquina_Graus_Atual > 100 Then

                    [PUBLICA].SP_Pressao_Maquina_KgfCm2 = Math.Round(Potencia_Graus_Kgf + ([Config_Int](253) / 100), 1)
                Else
                    [PUBLICA].SP_Pressao_Maquina_KgfCm2 = [Config_Int](253) / 100
                End If
            Else
                ' Operations without a temperature step get no setpoint, and the timer at
                ' lCont_Pressuriza_Tempo_Maximo is cleared.
                [PUBLICA].SP_Pressao_Maquina_KgfCm2 = 0
                [PUBLICA].Alarme_Pressurizacao_Tempo_Maximo_Malha = False
                lCont_Pressuriza_Tempo_Maximo.Parar()
                lCont_Pressuriza_Tempo_Maximo.Zerar()
            End If
        Else
            [PUBLICA].SP_Pressao_Maquina_KgfCm2 = 0
            [PUBLICA].Alarme_Pressurizacao_Tempo_Maximo_Malha = False
                lCont_Pressuriza_Tempo_Maximo.Parar()
                lCont_Pressuriza_Tempo_Maximo.Zerar()
        End If
        ' Pressuriza e Despressuriza 
        If [PUBLICA].CICLO_STATUS_LIGADO = True And [PUBLICA].CICLO_STATUS_LIGADO_EM_ESPERA = False Then

            ' Hysteresis with setpoint 1.6: below 1.6 pressurize, from 1.8 depressurize, from 1.7
            ' to below 1.8 both off. From 1.6 to below 1.7 no branch matches, so both flags keep
            ' the previous scan's values.
            If [PUBLICA].SP_Pressao_Maquina_KgfCm2 > 0 And [PUBLICA].Pressao_Atual_Maquina < [PUBLICA].SP_Pressao_Maquina_KgfCm2 Then

                'pressuriza 
                Pressuriza_Automatico_Malha = True
                Despressuriza_Automatico_Malha = False
            ElseIf [PUBLICA].Pressao_Atual_Maquina >= [PUBLICA].SP_Pressao_Maquina_KgfCm2 + 0.2 Then
                Pressuriza_Automatico_Malha = False
                Despressuriza_Automatico_Malha = True
            ElseIf [PUBLICA].Pressao_Atual_Maquina >= [PUBLICA].SP_Pressao_Maquina_KgfCm2 + 0.1 Then
                Pressuriza_Automatico_Malha = False
                Despressuriza_Automatico_Malha = False
            ElseIf [PUBLICA].SP_Pressao_Maquina_KgfCm2 <= 0 Then
                Pressuriza_Automatico_Malha = False
                Despressuriza_Automatico_Malha = True
            End If
        Else
            Pressuriza_Automatico_Malha = False
            Despressuriza_Automatico_Malha = False
        End If
        'Pressuriza Tempo maximo
        If Pressuriza_Automatico_Malha = True And [PUBLICA].SP_Pressao_Maquina_KgfCm2 > 0 Then
            lCont_Pressurizacao_TempoMaximo.Iniciar()
            If lCont_Pressurizacao_TempoMaximo.Segundos >= [Config_Int](133) Then
                lCont_Pressurizacao_TempoMaximo.Parar()
                [PUBLICA].Alarme_Pressurizacao_Tempo_Maximo_Malha = True
            Else
                [PUBLICA].Alarme_Pressurizacao_Tempo_Maximo_Malha = False
            End If
        Else
            lCont_Pressurizacao_TempoMaximo.Parar()
            lCont_Pressurizacao_TempoMaximo.Zerar()
            [PUBLICA].Alarme_Pressurizacao_Tempo_Maximo_Malha = False
        End If
        ' respiro
        If [Config_Int](340) > 0 And [PUBLICA].CICLO_STATUS_LIGADO Then
            If [PUBLICA].Maquina_Graus_Atual >= 80 Then
                Respiro_Malha = False
            ElseIf [PUBLICA].Maquina_Graus_Atual < 79 Then
                Respiro_Malha = True
            End If
        Else
            Respiro_Malha = False
        End If
    End Sub

    Private Sub SPressoes_Fio()
        Try
            ' Inner (Dentro) and outer (Fora) pressures are scaled like the machine pressure:
            ' rounded to one decimal, clamped at zero and published in tenths.
            [PUBLICA].Pressao_Atual_Dentro = Math.Round(Rel_Prop.FRP([Config_Int](357), [Config_Int](355), [Config_Int](359), [Config_Int](358), [EA_PROJETO](10), False), 1)
            If [PUBLICA].Pressao_Atual_Dentro < 0 Then [PUBLICA].Pressao_Atual_Dentro = 0
            Numero_Atual(11) = EA_PROJETO(10)
            Valor_Atual(11) = CInt([PUBLICA].Pressao_Atual_Dentro * 10)
            [PUBLICA].Pressao_Atual_Fora = Math.Round(Rel_Prop.FRP([Config_Int](362), [Config_Int](360), [Config_Int](364), [Config_Int](363), [EA_PROJETO](11), False), 1)
            If [PUBLICA].Pressao_Atual_Fora < 0 Then [PUBLICA].Pressao_Atual_Fora = 0
            Numero_Atual(12) = EA_PROJETO(11)
            Valor_Atual(12) = CInt([PUBLICA].Pressao_Atual_Fora * 10)
            ' Absolute difference between inner and outer pressure. Alarms 21 and 27 use it.
            [PUBLICA].Pressao_Diferencial_Absoluta = Math.Round(System.Math.Abs([PUBLICA].Pressao_Atual_Dentro - [PUBLICA].Pressao_Atual_Fora), 1)
            ' Setpoint da pressao 
            If [Config_Int](252) / 10 > 0 And ([PUBLICA].OPERACAO_Dosador_1_Dosagem Or [PUBLICA].OPERACAO_Dosador_1_Injecao Or [PUBLICA].OPERACAO_Dosador_2_Dosagem Or [PUBLICA].OPERACAO_Dosador_2_Injecao) Then
                [PUBLICA].SP_Pressao_Maquina_KgfCm2 = [Config_Int](252) / 10
            Else
                [PUBLICA].SP_Pressao_Maquina_KgfCm2 = [Config_Int](250) / 10
            End If
            If [PUBLICA].CICLO_STATUS_LIGADO = False Or [PUBLICA].CICLO_STATUS_LIGADO_EM_ESPERA = True Then
                [PUBLICA].Alarme_Pressuriza_Tempo_Maximo_Fio = False
                [PUBLICA].SP_Pressao_Maquina_KgfCm2 = 0
            End If

            ' Pressuriza is latched with a band of Config_Int(259)/10. With setpoint 2.0 and 259 =
            ' 3, it turns on below 2.0 and off at 2.3, on machine or outer pressure. Between those
            ' values it holds.
            If [PUBLICA].Maquina_Nivel_De_Trabalho = True Then
                If [PUBLICA].Pressao_Atual_Maquina < [PUBLICA].SP_Pressao_Maquina_KgfCm2 Then Pressuriza = True
                If [PUBLICA].Pressao_Atual_Maquina >= [PUBLICA].SP_Pressao_Maquina_KgfCm2 + ([Config_Int](259) / 10) Or [PUBLICA].Pressao_Atual_Fora >= [PUBLICA].SP_Pressao_Maquina_KgfCm2 + ([Config_Int](259) / 10) Then Pressuriza = False
                If [PUBLICA].SP_Pressao_Maquina_KgfCm2 = 0 Then Pressuriza = False
            Else
                'Não pode pressurizar caso esteja com o nivel baixo da maquina 
                Pressuriza = False
            End If
            ' como acima 
            Dim Aux As Double = ([Config_Int](259) / 10) + ([Config_Int](262) / 10)
            If [PUBLICA].Pressao_Atual_Maquina >= [Config_Int](260) / 10 Or [PUBLICA].Pressao_Atual_Maquina >= [PUBLICA].SP_Pressao_Maquina_KgfCm2 + Aux Then Despressuriza = True
            If [PUBLICA].Pressao_Atual_Maquina <= [PUBLICA].SP_Pressao_Maquina_KgfCm2 Then Despressuriza = False
            ' Pressuriza durante a descarga
            If [PUBLICA].OPERACAO_Descarga And [PUBLICA].OPERACAO_Descarga_Pressurizada Then
                Pressuriza = False
                Despressuriza = False
                If [PUBLICA].Pressao_Atual_Maquina > ([Config_Int](257) / 10) + 0.1 Then ' If para não abrir e fechar as validacoes em loop 
                    Descarga_Pressurizada_Pressuriza = False
                    Despressuriza = True
                ElseIf [PUBLICA].Pressao_Atual_Maquina < ([Config_Int](257) / 10) - 0.1 Then
                    Descarga_Pressurizada_Pressuriza = True
                    Despressuriza = False
                Else
                    Descarga_Pressurizada_Pressuriza = False
                    Despressuriza = False
                    [PUBLICA].Pressao_Descarga_Pressurizada_OK = True
                End If
                ' Without ED_PROJETO(56), the drain band may depressurize but never pressurize.
                If [ED_PROJETO](56) = False Then Descarga_Pressurizada_Pressuriza = False
            Else
                [PUBLICA].Pressao_Descarga_Pressurizada_OK = False
                Descarga_Pressurizada_Pressuriza = False
            End If
            ' Para pressurizar é necessario que algumas valvulas nao estejam ligadas 
            If [PUBLICA].Frm_Botao_Descarga_Maquina = True Or ([PUBLICA].OPERACAO_Descarga = True And [PUBLICA].OPERACAO_Descarga_Pressurizada = False) Or [PUBLICA].Frm_Botao_Enche_Maquina = True Or [PUBLICA].OPERACAO_Enche_Maquina = True Or [PUBLICA].Frm_Botao_Tq_Auxiliar_Transfere_Jogando_Fora = True Or [PUBLICA].Frm_Botao_Tq_Auxiliar_Transfere_Normal = True Or [PUBLICA].OPERACAO_Tq_Auxiliar_Transferencia = True Then
                Pressuriza = False
                Despressuriza = True
            End If

            ' Extraction and drain requests reach the valve even when the Pressuriza latch is off.
            ' Any request keeps the timer running.
            If Pressuriza Or [PUBLICA].Extracao_Pressuriza Or Descarga_Pressurizada_Pressuriza Then
                Pressuriza_Automatico_Fio = True
                lCont_Pressuriza_Tempo_Maximo.Iniciar()
            Else
                Pressuriza_Automatico_Fio = False
                lCont_Pressuriza_Tempo_Maximo.Parar()
                lCont_Pressuriza_Tempo_Maximo.Zerar()
            End If
            ' Alarm is on while the timer has Config_Int(133) seconds or more. When no request
            ' exists, the counter has just been cleared, so the alarm drops.
            If Not lCont_Pressuriza_Tempo_Maximo.Segundos < [Config_Int](133) Then
                [PUBLICA].Alarme_Pressuriza_Tempo_Maximo_Fio = True
            Else
                [PUBLICA].Alarme_Pressuriza_Tempo_Maximo_Fio = False
            End If
            If Despressuriza Then
                Despressuriza_Automatico_Fio = True
            Else
                Despressuriza_Automatico_Fio = False
            End If
            ' Applied last, this cap closes the valve at setpoint + band even for extraction or
            ' drain requests. The timer started above keeps counting.
            If [PUBLICA].Pressao_Atual_Maquina >= [PUBLICA].SP_Pressao_Maquina_KgfCm2 + [Config_Int](259) / 10 Then Pressuriza_Automatico_Fio = False
            ' Respiro Contigencia 
            ' The button that the cycle-off scans keep on is cleared on the first scan of a cycle;
            ' after that a press holds the vent open until the button is pressed again.
            If Memoria_Abre_Respiro And [PUBLICA].CICLO_STATUS_LIGADO Then [PUBLICA].Frm_Botao_Respiro = False
            Memoria_Abre_Respiro = False
            ' And binds tighter than Or here. The drain signal counts only outside pressurized
            ' drain, and the drain operation counts only at or below Config_Int(251)/10. The vent
            ' button counts only outside pressurized drain.
            If [PUBLICA].Alarme_Pressao_Abre_Respiro Or [PUBLICA].Liga_Descarga_Maquina = True And [PUBLICA].OPERACAO_Descarga_Pressurizada = False Or [PUBLICA].Tq_Auxiliar_Transferencia_Enche_Maquina_Rede = True Or [PUBLICA].Tq_Auxiliar_Retorno_Banho_Despressuriza_Maquina = True Or [PUBLICA].OPERACAO_Tq_Auxiliar_Transferencia = True Or [PUBLICA].Valvula_Maquina_Agua_Entrada_1 Or [PUBLICA].Valvula_Maquina_Agua_Entrada_2 Or [PUBLICA].Valvula_Maquina_Agua_Entrada_3 Or [PUBLICA].Valvula_Maquina_Agua_Entrada_4 Or [PUBLICA].OPERACAO_Enche_Maquina Or [PUBLICA].OPERACAO_Descarga And [PUBLICA].Pressao_Atual_Maquina <= [Config_Int](251) / 10 Or ([PUBLICA].Frm_Botao_Respiro And [PUBLICA].OPERACAO_Descarga_Pressurizada = False) Then
                Respiro_Fio = True
            Else
                Respiro_Fio = False
            End If
            'Para Abrir respiro na extracao 
            If [PUBLICA].Extracao_Fecha_Respiro And [PUBLICA].Pressao_Atual_Maquina < [Config_Int](250) / 10 Then Respiro_Fio = False

            ' Each cycle-off call turns the vent button on. SControle_Pressao reads that button as
            ' Respiro_Manual, so the vent stays open while idle in Fio mode.
            If [PUBLICA].CICLO_STATUS_LIGADO = False And Not Memoria_Abre_Respiro Then
                [PUBLICA].Frm_Botao_Respiro = True
                Memoria_Abre_Respiro = True
            End If
            ' Alarmes 
            SAlarmes_Fio_Pressoes()
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub SAlarmes_Pressoes_Geral()
        Try
            ' Alarme(39) is on whenever the raw EA_PROJETO(9) is not above 3000. Through
            ' Alarme_Selo(39) it forces depressurization and blocks the door lock.
            If Not ([EA_PROJETO](9) > 3000) Then
                Alarme(39) = True
            Else
                Alarme(39) = False
            End If
            ' Either time-max alarm raises Alarme(40). Through Alarme_Selo(40) this blocks
            ' pressurization in SControle_Pressao.
            If [PUBLICA].Alarme_Pressuriza_Tempo_Maximo_Fio = True Or [PUBLICA].Alarme_Pressurizacao_Tempo_Maximo_Malha = True Then
                Alarme(40) = True
            Else
                Alarme(40) = False

            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub SAlarmes_Fio_Pressoes()
        Try
            ' Alarme que a maquina pressurizou  e  ao longo do processamento 
            If [PUBLICA].Pressao_Atual_Maquina < ([Config_Int](250) / 10) - ([Config_Int](259) / 10) And Not [PUBLICA].Valvula_Respiro And [PUBLICA].CICLO_STATUS_LIGADO And [PUBLICA].Bomba_Circ_Tem_Nivel_Minimo_Retardado And Not ([PUBLICA].OPERACAO_Enche_Maquina Or [PUBLICA].Tq_Auxiliar_Transferencia_Enche_Maquina_Rede) And [PUBLICA].Maquina_Nivel_De_Trabalho And Not [PUBLICA].OPERACAO_Descarga And Not [PUBLICA].OPERACAO_Dosador_1_Dosagem And Not [PUBLICA].OPERACAO_Dosador_2_Dosagem And [Config_Int](340) > 0 Then
                lCont_Press_Min_Ciclo_Ligado.Iniciar()
                If lCont_Press_Min_Ciclo_Ligado.Segundos > Config_Int(131) Then
                    Alarme(30) = True
                    lCont_Press_Min_Ciclo_Ligado.Parar()
                Else
                    Alarme(30) = False
                End If
            Else
                Alarme(30) = False
                lCont_Press_Min_Ciclo_Ligado.Parar()
                lCont_Press_Min_Ciclo_Ligado.Zerar()
            End If
            ' Validação de pressão da tampa 2 da máquina 
            If [Config_Int](360) > 0 Then
                If [PUBLICA].Pressao_Atual_Fora > [Config_Int](256) / 10 Then
                    Alarme(28) = True
                Else
                    Alarme(28) = False
                End If
            Else
                Alarme(28) = False
            End If
            ' Pressao maxima
            If Math.Round([PUBLICA].Pressao_Atual_Maquina, 1) > [Config_Int](132) Or Math.Round([PUBLICA].Pressao_Atual_Dentro, 1) > [Config_Int](132) Or Math.Round([PUBLICA].Pressao_Atual_Fora, 1) > [Config_Int](132) Then
                Alarme(29) = True
            Else
                Alarme(29) = False
            End If
            ' Pressao diferencial baixa 
            If [Config_Int](355) > 0 Then
                ' Tela de pressao difenrcial Status no display de pressao
                Alarme(21) = [PUBLICA].Pressao_Diferencial_Absoluta > 1.5
                ' Tela de pressao Diferencial Status no display de pressao
                Alarme(26) = [PUBLICA].Pressao_Atual_Dentro > [Config_Int](255) / 10
                Alarme(74) = (Math.Abs([PUBLICA].Pressao_Atual_Maquina - [PUBLICA].Pressao_Atual_Fora) >= 1)
                ' Expected minimum differential is Config_Int(134) percent of SP_Diferencial.
                ' Example: 2.0 and 50 give 1.0.
                Dim Pressao_Diferencial_calculada As Double = Math.Round([PUBLICA].SP_Diferencial * [Config_Int](134) / 100, 1)
                ' Only setpoints below 5 are checked. Alarme(27) sets after 60 continuous seconds
                ' and stays on until a condition fails.
                If [PUBLICA].CICLO_STATUS_LIGADO = True And [PUBLICA].CICLO_STATUS_LIGADO_EM_ESPERA = False And [PUBLICA].Pressao_Diferencial_Absoluta < Pressao_Diferencial_calculada And [PUBLICA].SP_Diferencial < 5 And Not [PUBLICA].OPERACAO_Tq_Auxiliar_Transferencia And Not [PUBLICA].OPERACAO_Descarga And Not [PUBLICA].OPERACAO_Extracao Then
                    lcont_Alarme_Press_Dif_Baixa.Iniciar()
                    If lcont_Alarme_Press_Dif_Baixa.Segundos >= 60 Then
                        lcont_Alarme_Press_Dif_Baixa.Parar()
                        Alarme(27) = True
                    End If
                Else
                    lcont_Alarme_Press_Dif_Baixa.Parar()
                    lcont_Alarme_Press_Dif_Baixa.Zerar()
                    Alarme(27) = False
                End If
            Else
                Alarme(27) = False
                Alarme(21) = False
                Alarme(26) = False
                Alarme(74) = False

            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub SAbre_Fecha_Respiro()
        ' Without pressure measurement, the vent is driven here. It opens while draining or taking
        ' water. Otherwise it closes at Config_Int(91) degrees and reopens at Config_Int(91) - 2,
        ' and holds in between. Example: 90 closes and 88 reopens.
        If [Config_Int](340) <= 0 Then
            If [PUBLICA].Liga_Descarga_Maquina = True Or [PUBLICA].Valvula_Maquina_Agua_Entrada_1 Or [PUBLICA].Valvula_Maquina_Agua_Entrada_2 Or [PUBLICA].Valvula_Maquina_Agua_Entrada_3 Or [PUBLICA].Valvula_Maquina_Agua_Entrada_4 Then
                [PUBLICA].Valvula_Respiro = True
            Else
                If [PUBLICA].Maquina_Graus_Atual >= [Config_Int](91) Then
                    [PUBLICA].Valvula_Respiro = False
                ElseIf Not Respiro_Por_Operacao And [PUBLICA].Maquina_Graus_Atual <= [Config_Int](91) - 2 Then
                    ' NAO ALTERAR AQUI, PQ TAMBEM É CHAMADO NO CONTROLE DE PASSO. SE ALTERAR AQUI TEM QUE ALTERAR LA TAMBEM
                    [PUBLICA].Valvula_Respiro = True
                End If
            End If
        End If

        'ABRIR RESPIRO LIBERAR PASSO
        If [PUBLICA].OPERACAO_Abre_Respiro = True Then
            [PUBLICA].OPERACAO_Abre_Respiro = False
            Try
                BD_Tint.oConn.Execute("UPDATE tbplc_programa SET Boole_7 = 1 Where Int_4 = " & [PUBLICA].Passo_Atual & " and Varchar_17 = 'ABRE RESPIRO'")
                [IHM].Preenche_Trw_Carregado = True
            Catch
            End Try
            ' Only without pressure measurement and below Config_Int(91) does the command open the
            ' vent directly.
            If [Config_Int](340) <= 0 And [PUBLICA].Maquina_Graus_Atual < [Config_Int](91) Then [PUBLICA].Valvula_Respiro = True
        End If

        ' Same one-shot pattern as the open command. Here the exception message is kept in Erro.
        If [PUBLICA].OPERACAO_Fecha_Respiro = True Then
            [PUBLICA].OPERACAO_Fecha_Respiro = False
            Try
                Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = "
                Sql &= [PUBLICA].Passo_Atual & " AND Varchar_17 = 'FECHA RESPIRO'"
                BD_Tint.oConn.Execute(Sql)
                [IHM].Preenche_Trw_Carregado = True
            Catch ex As Exception
                Erro = ex.Message
            End Try
            If [Config_Int](340) <= 0 Then [PUBLICA].Valvula_Respiro = False
        End If

        ' Dryer running closes the vent. With pressure configured, SControle_Pressao assigns
        ' Valvula_Respiro again later in the same call.
        If [Config_Int](130) > 0 Then
            If [Secador].Saida_Liga_Secador = True Then
                [PUBLICA].Valvula_Respiro = False
            End If
        End If
    End Sub
End Class

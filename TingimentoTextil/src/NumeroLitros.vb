''' <summary>
''' C_Conta_Litros produces a reset pulse for the liter counter. A drain request is latched while
''' ED_PROJETO(56) is off and any of SD_PROJETO(9) to (12) is 1, and a wash request is latched once
''' when continuous washing starts. Either latch enables an astable block whose output becomes
''' Conta_Litros_Reset. C_Descarga handles the machine drain, with SDescarga choosing the knit
''' ("Malha") routine or the yarn routine from Config_Varchar(0). Both routines time the drain
''' against Config_Int(100) and Config_Int(101), mark the program step done in tbplc_programa, and
''' drive PUBLICA.Liga_Descarga_Maquina. Edge memories and timers live in fields, so the methods
''' only work when called repeatedly.
''' </summary>
Public Class C_Conta_Litros
    ''' <summary>
    ''' Pulse generator for the counter reset; it keeps its own timing state between calls, so one
    ''' instance must persist.
    ''' </summary>
    Dim Astavel_Reset_Conta_Litros As New Padrao.FB_Astavel
    Dim Sql As String
    Dim Erro As String
    Public Conta_Litros_Valor As Integer
    Public Conta_Litros_resetado As Boolean
    Public Reseta_Descarga As Boolean
    Public Reseta_Lava_Cont As Boolean
    Public Conta_Litros_Reset As Integer
    ''' <summary>
    ''' Edge memory, so the wash request latches only on the change into continuous washing, not on
    ''' every call while washing lasts.
    ''' </summary>
    Dim Memoria_Lavagem_Continua As Boolean
    Dim Astavel_Saida As Boolean
    Dim Astavel_Liga As Boolean
    Sub SReset_Conta_Litros()
        Try
            'Reseta acumulador do numero de litros 

            'DESCARGA 
            'se a descarga for acionada continua, aciona o pulso para resetar o numero de litros
            If Not ED_PROJETO(56) And (SD_PROJETO(9) = 1 Or SD_PROJETO(10) = 1 Or SD_PROJETO(11) = 1 Or SD_PROJETO(12) = 1) Then
                ' Latched: it stays true after the drain outputs drop and is cleared only when the
                ' measured volume reaches zero.
                Reseta_Descarga = True
            End If

            'produz um pulso no momento da mudanca de passo no incremento do programa
            'se a lavagem continua for acionada por litros ou por tempo
            If PUBLICA.OPERACAO_Lavagem_Continua_Por_Litros Or PUBLICA.OPERACAO_Lavagem_Continua_Por_Tempo Or PUBLICA.Frm_Botao_Lavagem_Continua Then
                'se a memoria estiver sinalizando que nao esta em modo de lavagem continua
                If Not Memoria_Lavagem_Continua Then
                    'aciona o pulso para resetar o numero de litros
                    Reseta_Lava_Cont = True
                    'informa que esta em modo de lavagem continua
                    Memoria_Lavagem_Continua = True
                End If
            Else
                'informa que nao esta em modo de lavagem
                Memoria_Lavagem_Continua = False
                Conta_Litros_resetado = False
            End If

            ' Computed before the latches may be cleared below, so the call that sees zero volume
            ' still passes the current request to the astable.
            Astavel_Liga = Reseta_Lava_Cont Or Reseta_Descarga

            Astavel_Reset_Conta_Litros.SAstavel_Mili_Seg(Astavel_Saida, Astavel_Liga, 1500, 1500, True, 10, False, False, 10, False, 10, False, False)

            ' Conta_Litros_Reset mirrors the astable output as 1 or 0 for consumers that read an
            ' integer.
            If Astavel_Saida Then
                Conta_Litros_Reset = 1
            Else
                Conta_Litros_Reset = 0
            End If

            ' The latches end only when the counter reports empty, so pulsing repeats until the
            ' reset takes effect. Example: volume 120 keeps both latches; volume 0 clears them and
            ' sets Conta_Litros_resetado. A still-active drain output re-sets Reseta_Descarga at
            ' the top of the next call.
            If PUBLICA.Maquina_Volume_Atual_Litros <= 0 Then
                Reseta_Lava_Cont = False
                Reseta_Descarga = False
                Conta_Litros_resetado = True
            End If

        Catch ex As Exception : Erro = ex.Message
        End Try
    End Sub
End Class

Public Class C_Descarga
    ''' <summary>
    ''' Remaining drain time as text, rebuilt from Config_Int(101) minus the drain counter.
    ''' </summary>
    Public Esgota_HMS As String = String.Empty

    Private FORMATA_TEMPO As New Padrao.FB_Formata_HMS
    Private H As Integer
    Private M As Integer
    Private S As Integer

    'Malha
    Private lcont_T_Falha_Descarga_Malha As New Padrao.FB_Contador(False)
    Private lcont_T_Esgotamento_Malha As New Padrao.FB_Contador(False)
    Private Descarga_Automatica_Malha As Boolean
    Private Memoria_Ciclo_Ligado_Malha As Boolean
    Public Inicio_Esgotamento_Malha As Boolean

    'Fio
    Private lcont_T_Esgotamento_Fio As New Padrao.FB_Contador(False)
    Private lcont_T_Falha_Descarga_Fio As New Padrao.FB_Contador(False)
    Private Maquina_Pressurizada As Boolean
    Private Maquina_Em_Alta_Temperatura As Boolean
    Private Pressao_descarga_alta As Boolean
    Private Liga_descarga_manual As Boolean
    Private Liga_descarga_automatico As Boolean
    Private Liga_descarga_Pressurizada As Boolean
    Public Inicio_Esgotamento_Fio As Boolean

    Private Sql As String
    Private Erro As String

    Sub SDescarga()
        ' The button state is captured before dispatch because the knit routine may clear it.
        ' Alarm 44 then uses this copy for knit machines, so a press that was just cleared still
        ' raises the alarm when the vent valve is closed and the cycle is not running.
        Dim Botao_Descarga_Antes As Boolean = PUBLICA.Frm_Botao_Descarga_Maquina


        'DESCARGA
        '------------------------------------------------------------------------------------------
        If Config_Varchar(0) = "Malha" Then


            SDescarga_Malha()
        Else

            SDescarga_Fio()
        End If
        'ALARME DESCARGA
        '------------------------------------------------------------------------------------------
        '------------------------------------------------------------------------------------------
        Alarme(44) = (PUBLICA.Frm_Botao_Descarga_Maquina Or (Config_Varchar(0) = "Malha" And Botao_Descarga_Antes)) And Not PUBLICA.Valvula_Respiro And Not (PUBLICA.CICLO_STATUS_LIGADO And Not PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA)
    End Sub


    ''' <summary>
    ''' The valve opens from the screen button or from the automatic drain step, subject to the vent
    ''' and seal interlock at the end.
    ''' </summary>
    Private Sub SDescarga_Malha()
        If PUBLICA.CICLO_STATUS_LIGADO And Not PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
            PUBLICA.Frm_Botao_Descarga_Maquina = False
        End If

        ' On the rising edge of the cycle, any manual drain left on from the screen is switched
        ' off once.
        If PUBLICA.CICLO_STATUS_LIGADO And Not Memoria_Ciclo_Ligado_Malha Then
            PUBLICA.Frm_Botao_Descarga_Maquina = False

            Memoria_Ciclo_Ligado_Malha = True
        End If

        If Not PUBLICA.CICLO_STATUS_LIGADO Then
            Memoria_Ciclo_Ligado_Malha = False
        End If

        If PUBLICA.OPERACAO_Descarga And Not PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
            lcont_T_Falha_Descarga_Malha.Iniciar()
            ' Forces at least one second. With 0, the check below (0 < 0) fails on the first call
            ' and the step would end without draining.
            If Config_Int(101) <= 0 Then
                Config_Int(101) = 1
            End If
            ' The drain counter only starts once the circulation pump loses its minimum level.
            ' Example with Config_Int(101) = 30: the valve stays open until the counter reaches 30
            ' s after the level drops, then the else branch ends the step.
            If lcont_T_Esgotamento_Malha.Segundos < Config_Int(101) Then
                If PUBLICA.OPERACAO_Descarga_Pressurizada Then
                    ' In pressurized mode the valve opens only while pressure is reported OK.
                    If PUBLICA.Pressao_Descarga_Pressurizada_OK Then
                        Descarga_Automatica_Malha = True
                    Else
                        Descarga_Automatica_Malha = False
                    End If
                Else
                    Descarga_Automatica_Malha = True
                End If

                If Not PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado Then
                    PUBLICA.OPERACAO_Descarga_Pressurizada = False

                    lcont_T_Esgotamento_Malha.Iniciar()

                    Inicio_Esgotamento_Malha = True
                End If
            Else
                ' Ends the step: the valve flag is cleared and OPERACAO_Descarga is reset, so this
                ' branch is not re-entered next call unless the flag is set again.
                Descarga_Automatica_Malha = False

                lcont_T_Esgotamento_Malha.Parar()

                Inicio_Esgotamento_Malha = False

                PUBLICA.OPERACAO_Descarga = False

                Try
                    ' Marks the current step's DESCARGA MAQUINA row with Boole_7 = 1 and asks the
                    ' HMI to reload its tree. Database errors are discarded, so the step still
                    ' ends without the mark.
                    Sql = "UPDATE tbplc_programa SET Boole_7 = 1 WHERE Int_4 = "
                    Sql &= PUBLICA.Passo_Atual & " AND Varchar_17 = 'DESCARGA MAQUINA'"
                    BD_Tint.oConn.Execute(Sql)

                    IHM.Preenche_Trw_Carregado = True
                Catch
                End Try
            End If

            ' Pause or wait restarts the failure timing from zero.
            If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
                lcont_T_Falha_Descarga_Malha.Parar()
                lcont_T_Falha_Descarga_Malha.Zerar()

                Descarga_Automatica_Malha = False
            Else
                lcont_T_Falha_Descarga_Malha.Iniciar()
            End If

            ' Strictly greater than Config_Int(100) raises alarm 43 and closes the valve; the
            ' counter is stopped but not zeroed, so the alarm keeps holding.
            If lcont_T_Falha_Descarga_Malha.Segundos > Config_Int(100) Then
                Alarme(43) = True

                Descarga_Automatica_Malha = False

                lcont_T_Falha_Descarga_Malha.Parar()
            End If
        Else
            ' Outside a drain step, every drain flag, alarm and timer is returned to rest.
            Alarme(43) = False

            Descarga_Automatica_Malha = False

            Inicio_Esgotamento_Malha = False

            lcont_T_Falha_Descarga_Malha.Parar()
            lcont_T_Falha_Descarga_Malha.Zerar()

            lcont_T_Esgotamento_Malha.Parar()
            lcont_T_Esgotamento_Malha.Zerar()
        End If
        ' Alarm acknowledge works only once the buzzer is off, and it also restarts the failure
        ' timing.
        If PUBLICA.Frm_Botao_Alarme And Not PUBLICA.Saida_Buzina Then
            Alarme(43) = False
            lcont_T_Falha_Descarga_Malha.Parar()
            lcont_T_Falha_Descarga_Malha.Zerar()
        End If
        ' Clamped at zero. Example: 60 − 75 = −15 shows 00H00M00S.
        Dim tempo = Config_Int(101) - lcont_T_Esgotamento_Malha.Segundos
        If tempo < 0 Then
            tempo = 0
        End If
        FORMATA_TEMPO.SFormata_Segundos_Em_HMS(tempo, H, "00H", M, "00M", S, "00S", Me.Esgota_HMS)
        PUBLICA.Liga_Descarga_Maquina = PUBLICA.Frm_Botao_Descarga_Maquina Or Descarga_Automatica_Malha

        ' Final interlock. The valve may open only with the vent valve open; when Config_Int(340)
        ' > 0, seal alarm 39 also forbids it. The button is cleared too, so it does not reopen
        ' afterwards.
        If Not PUBLICA.Valvula_Respiro Or (Config_Int(340) > 0 And Alarme_Selo(39)) Then
            PUBLICA.Liga_Descarga_Maquina = False
            PUBLICA.Frm_Botao_Descarga_Maquina = False
        End If

    End Sub


    ''' <summary>
    ''' Unlike the knit routine, manual, automatic and pressurized requests are kept apart and
    ''' combined only at the valve output.
    ''' </summary>
    Sub SDescarga_Fio()
        If Not PUBLICA.CICLO_STATUS_LIGADO Or Not PUBLICA.OPERACAO_Descarga Then
            PUBLICA.OPERACAO_Descarga_Pressurizada = False
        End If

        '---------------------------------------
        If PUBLICA.Maquina_Graus_Atual > Config_Int(95) Then
            Maquina_Em_Alta_Temperatura = True
        Else
            Maquina_Em_Alta_Temperatura = False
        End If

        ' Config_Int(254) is in tenths (15 gives 1.5). "High drain pressure" uses >= on machine
        ' pressure only. "Pressurized" uses > on any of the three readings. Both stay false when
        ' Config_Int(340) <= 0.
        If PUBLICA.Pressao_Atual_Maquina >= Config_Int(254) / 10 And Config_Int(340) > 0 Then
            Pressao_descarga_alta = True
        Else
            Pressao_descarga_alta = False
        End If

        If ((PUBLICA.Pressao_Atual_Maquina > Config_Int(254) / 10 Or PUBLICA.Pressao_Atual_Dentro > Config_Int(254) / 10) _
                Or PUBLICA.Pressao_Atual_Fora > Config_Int(254) / 10) And Config_Int(340) > 0 Then
            Maquina_Pressurizada = True
        Else
            Maquina_Pressurizada = False
        End If

        'descarga manual no fio
        'liga descarga porque eh manual, nao eh operacao automatica
        '---------------------------------------------
        If Not PUBLICA.CICLO_STATUS_LIGADO Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
            ' Manual drain is allowed only when the cycle is off or waiting, and only below the
            ' pressure and temperature limits.
            If PUBLICA.Frm_Botao_Descarga_Maquina And Not Pressao_descarga_alta And Not Maquina_Em_Alta_Temperatura Then
                Liga_descarga_manual = True
            Else
                Liga_descarga_manual = False
            End If
        Else
            ' While the cycle runs, the screen button is cleared on every call.
            PUBLICA.Frm_Botao_Descarga_Maquina = False
            Liga_descarga_manual = False
        End If
        '---------------------------------------------

        'operação automatica da descarga pressurizada 
        'esta operacao se refere a posicao da valvula com base no sinal do sensor de pressao digital da maquina, nao eh uma operacao no programa
        If (Liga_descarga_manual Or PUBLICA.OPERACAO_Descarga) And Maquina_Pressurizada Then
            ' These alarms only flag a request made under unsafe conditions. The valve itself is
            ' held closed by the flags below.
            PUBLICA.Alarme_Descarga_Pressurizada = True
        Else
            PUBLICA.Alarme_Descarga_Pressurizada = False
        End If

        'operação automatica da descarga em alta temperatura
        If (PUBLICA.Frm_Botao_Descarga_Maquina Or PUBLICA.OPERACAO_Descarga) And Maquina_Em_Alta_Temperatura Then
            PUBLICA.Alarme_Descarga_Temperatura_Alta = True
        Else
            PUBLICA.Alarme_Descarga_Temperatura_Alta = False
        End If

        'descarga automatica no fio


        '---------------------------------------------

        'EXTRA_ALARME_DESCARGA
        If PUBLICA.OPERACAO_Descarga And Not PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then

            ' Entering the automatic drain cancels manual use and zeroes the temperature set
            ' point.
            PUBLICA.Frm_Botao_Descarga_Maquina = False
            PUBLICA.Maquina_Graus_Set_Point = 0

            ' Pressurized mode needs pressure OK and low temperature. Normal mode needs the
            ' machine unpressurized and below the temperature limit.
            If PUBLICA.OPERACAO_Descarga_Pressurizada Then
                If PUBLICA.Pressao_Descarga_Pressurizada_OK And Not Maquina_Em_Alta_Temperatura Then
                    Liga_descarga_Pressurizada = True
                    Liga_descarga_automatico = False
                Else
                    Liga_descarga_Pressurizada = False
                    Liga_descarga_automatico = False
                End If
            Else
                Liga_descarga_Pressurizada = False
                Liga_descarga_automatico = Not Maquina_Pressurizada And Not Maquina_Em_Alta_Temperatura
            End If

            If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Then
                Liga_descarga_automatico = False
                lcont_T_Falha_Descarga_Fio.Parar()
            Else
                lcont_T_Falha_Descarga_Fio.Iniciar()
            End If


            ' The drain counter runs only while the pump lacks minimum level. Any return of level
            ' zeroes it, so the time must be continuous.
            If Not PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado Then
                lcont_T_Esgotamento_Fio.Iniciar()
                Inicio_Esgotamento_Fio = True
            Else
                lcont_T_Esgotamento_Fio.Parar()
                lcont_T_Esgotamento_Fio.Zerar()

                Inicio_Esgotamento_Fio = False
            End If

            ' Uses >= and no minimum of one second, so with Config_Int(101) at 0 the step is
            ' marked done on the first call.
            If lcont_T_Esgotamento_Fio.Segundos >= Config_Int(101) Then
                Try
                    Sql = "UPDATE tbplc_programa SET Boole_7 = 1 WHERE Int_4 = "
                    Sql &= PUBLICA.Passo_Atual & " AND Varchar_17 = 'DESCARGA MAQUINA'"
                    BD_Tint.oConn.Execute(Sql)

                    IHM.Preenche_Trw_Carregado = True
                Catch
                End Try

                Liga_descarga_automatico = False

                lcont_T_Esgotamento_Fio.Parar()
                lcont_T_Esgotamento_Fio.Zerar()
            End If

            Dim tempo = Config_Int(101) - lcont_T_Esgotamento_Fio.Segundos
            If tempo < 0 Then
                tempo = 0
            End If
            FORMATA_TEMPO.SFormata_Segundos_Em_HMS(tempo, H, "00H", M, "00M", S, "00S", Me.Esgota_HMS)

            ' Alarm 43 follows the timer directly here and drops as soon as the time is below the
            ' limit.
            If lcont_T_Falha_Descarga_Fio.Segundos >= Config_Int(100) Then
                Alarme(43) = True
            Else
                Alarme(43) = False
            End If
        Else
            lcont_T_Esgotamento_Fio.Parar()
            lcont_T_Esgotamento_Fio.Zerar()

            lcont_T_Falha_Descarga_Fio.Parar()
            lcont_T_Falha_Descarga_Fio.Zerar()

            Alarme(43) = False

            Inicio_Esgotamento_Fio = False
            Liga_descarga_automatico = False
            Liga_descarga_Pressurizada = False
        End If


        ' During extraction, the extraction flags decide the yarn valve, and the drain requests
        ' computed above are not applied.
        If PUBLICA.OPERACAO_Extracao Then

            'durante a extracao, EXTRACAO_FECHA_DESCARGA fecha a valvula de descarga se ela foi aberta por outra causa
            'MAS nao interfere no prog. de extracao, ou seja, ao beira, se ha uma descarga ao beira em curso, esta continua ate o fim, sem receber impacto direto na operacao do programa de extracao
            If PUBLICA.Extracao_Fecha_Descarga Then
                PUBLICA.Valvula_Fio_Descarga_Maquina_Dentro = False
                PUBLICA.Liga_Descarga_Maquina = False
            End If

            'EXTRACAO_ABRE_DESCARGA comanda o led de descarga aberta
            If PUBLICA.Extracao_Abre_Descarga Then
                PUBLICA.Valvula_Fio_Descarga_Maquina_Dentro = True
            End If
        Else

            ' Outside extraction, the valve follows the three requests. The output flag also
            ' follows auxiliary-tank transfers, which open the drain without the valve flag.
            PUBLICA.Valvula_Fio_Descarga_Maquina_Dentro = Liga_descarga_automatico Or Liga_descarga_manual Or Liga_descarga_Pressurizada

            'DESCARGA DE TANQUE AUXILIAR
            'PUBLICA.Tq_Auxiliar_Transferencia_Abre_Descarga_Maquina - eh direto do menu principal, nao vem do programa
            'PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual - vem do menu principal e da tela da valvula 1
            If Liga_descarga_automatico Or Liga_descarga_manual Or Liga_descarga_Pressurizada Or PUBLICA.Tq_Auxiliar_Transferencia_Abre_Descarga_Maquina Or PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual Then
                PUBLICA.Liga_Descarga_Maquina = True
            Else
                PUBLICA.Liga_Descarga_Maquina = False
            End If
            ' Only set true here; nothing in this code clears it.
            If PUBLICA.Liga_Descarga_Maquina Or PUBLICA.OPERACAO_Descarga Then
                Alarmes.Pediu_Descarga_Graus = True
            End If
        End If
        ' Last interlock, applied even during extraction: without input ED_PROJETO(0), or with
        ' seal alarm 39 when Config_Int(340) > 0, both drain outputs are forced off.
        If Not ED_PROJETO(0) Or (Config_Int(340) > 0 And Alarme_Selo(39)) Then
            PUBLICA.Liga_Descarga_Maquina = False
            PUBLICA.Valvula_Fio_Descarga_Maquina_Dentro = False
        End If
    End Sub

End Class

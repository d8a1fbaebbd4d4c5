' Runs one scan of the machine's temperature handling. It scales and averages the analog
' temperature inputs, flags a stuck or out-of-range sensor, and decides when temperature control
' is frozen. It then calls the heating, cooling, ramp, set-point and PWM routines in turn and
' finally drives the steam, bleed, condensate and cooling outputs. SControle_Temperatura is the
' only public entry and must run once per scan, because the counters, edge memories and averaging
' blocks held here accumulate across calls. Results reach the rest of the program through PUBLICA
' fields, Alarme and the Numero_Atual/Valor_Atual arrays.
Imports Padrao
Public Class C_Temperatura
    'Objetos
    Private Rel_Prop As New FUN_Rel_Prop
    ''' <summary>
    ''' Turns the one-scan Liga_Sangria request into a Saida_Sangria pulse whose length is
    ''' Config_Int(90) seconds, passed in milliseconds.
    ''' </summary>
    Private Monoestavel_Sangria As New FB_Mono_Estavel
    Private TOFF_Sangria As New FB_TOFF
    Private TOFF_Vapor As New FB_TOFF
    Private Media_PT100_Maquina_Controle As New FB_Medias_Analogicas
    Private Media_PT100_Maquina As New FB_Medias_Analogicas
    Private Media_PT100_Resfriamento As New FB_Medias_Analogicas
    Private Controle_Set_Point As New C_Controle_Set_Point
    Private Aquece_Direto As New C_Aquece_Direto
    Private Resfria_Direto As New C_Resfria_Direto
    Private Resfria_Por_Tempo As New C_Resfria_Por_Tempo

    'Objetos Padrao
    Private lcont_Retardo_Inicia_Controle As New FB_Contador(False)     'Contador Novo
    Private lcont_RetAlarme As New FB_Contador(False)     'Contador Novo
    Private lcont_PT100_Congelado As New FB_Contador(False)     'Contador Novo
    Private lcont_Leitura_PT100 As New FB_Contador(False)     'Contador Novo
    Private lcont_Vapor_Desligado As New FB_Contador(False)     'Contador Novo

    'Variaveis
    Private Memoria_Sangria As Boolean
    Private Pulso_Enche_Maquina As Boolean
    Private Memoria_Enche_Maquina As Boolean
    Private Liga_Sangria As Boolean
    ''' <summary>
    ''' Follows Saida_Sangria through TOFF_Sangria with a 2000 ms setting. While it is true, steam
    ''' and cooling water are held off.
    ''' </summary>
    Public Sangria_TOFF As Boolean
    Private Vapor_TOFF As Boolean
    Private PT100_Congelado As Boolean
    Public PT100_Bloqueio As Boolean
    ''' <summary>
    ''' Raw EA_PROJETO(0) value sampled every 5 seconds. The freeze check compares the live input
    ''' against it.
    ''' </summary>
    Private PT100_Analogica_Anterior As Integer
    ''' <summary>
    ''' Branches in SAlarme_Temperatura that match no operation leave this unchanged, so it keeps
    ''' the previous scan's deviation.
    ''' </summary>
    Private Diferenca_Temperatura As Double
    Private Memoria_Ciclo As Boolean
    Private Sql As String
    Private Erro As String

    Public Sub SControle_Temperatura()
        'Escala
        PUBLICA.Maquina_Graus_Atual_Resfria_Com_Transbordo = Math.Round(Rel_Prop.FRP(Config_Int(317), Config_Int(315), Config_Int(319), Config_Int(318), EA_PROJETO(4), False), 1)
        'Media
        Dim Media_PT100_Resfriamento_Com_Transbordo As Double
        ' The averaged value is converted with CInt, which rounds half to even, so 72.5 is stored
        ' as 72.
        Media_PT100_Resfriamento.SMedia_Analogica(Media_PT100_Resfriamento_Com_Transbordo, PUBLICA.Maquina_Graus_Atual_Resfria_Com_Transbordo, Config_Int(1), 100)
        Numero_Atual(3) = EA_PROJETO(4)
        Valor_Atual(3) = CInt(Media_PT100_Resfriamento_Com_Transbordo)

        'Escala
        Dim Maquina_Graus_Atual_Alarme As Double
        ' This scaled value always comes from input 0, whatever the transbordo state, so the range
        ' alarm and Valor_Atual(0) ignore the cooling-overflow input.
        Maquina_Graus_Atual_Alarme = Math.Round(Rel_Prop.FRP(Config_Int(302), Config_Int(300), Config_Int(304), Config_Int(303), EA_PROJETO(0), False), 1)

        'Verifica se a PT100 congelou
        If Config_Int(140) > 0 Then
            lcont_Leitura_PT100.Iniciar()
            ' Each 5 seconds the snapshot is refreshed, so right after a refresh the comparison
            ' below is trivially equal. The freeze counter is only cleared if the input changes
            ' before the next refresh.
            If lcont_Leitura_PT100.Segundos >= 5 Then
                PT100_Analogica_Anterior = EA_PROJETO(0)
                lcont_Leitura_PT100.Zerar()
            End If
            If PT100_Analogica_Anterior = EA_PROJETO(0) Then
                lcont_PT100_Congelado.Iniciar()
                ' Example: with Config_Int(140)=30, an input that stays identical for 30 s sets
                ' PT100_Congelado. The counter is stopped but not cleared, so the flag stays set
                ' until the value moves.
                If lcont_PT100_Congelado.Segundos >= Config_Int(140) Then
                    lcont_PT100_Congelado.Parar()
                    PT100_Congelado = True
                Else
                    PT100_Congelado = False
                End If
            Else
                PT100_Congelado = False
                lcont_PT100_Congelado.Parar()
                lcont_PT100_Congelado.Zerar()
            End If
        Else
            lcont_PT100_Congelado.Parar()
            lcont_PT100_Congelado.Zerar()
            lcont_Leitura_PT100.Parar()
            lcont_Leitura_PT100.Zerar()
            PT100_Congelado = False
        End If

        'Media
        Dim Media_PT100 As Double
        Media_PT100_Maquina.SMedia_Analogica(Media_PT100, Maquina_Graus_Atual_Alarme, Config_Int(1), 100)
        Numero_Atual(0) = EA_PROJETO(0)
        Valor_Atual(0) = CInt(Media_PT100)

        'Escala
        If Config_Int(315) > 0 And (Config_Boole(18) Or Config_Boole(19)) Then
            'Resfria com transbordo
            If PUBLICA.Memoria_Resfriamento_Com_Transbordo Then
                PUBLICA.Maquina_Graus_Atual_Sem_Media_Controle = Math.Round(Rel_Prop.FRP(Config_Int(317), Config_Int(315), Config_Int(319), Config_Int(318), EA_PROJETO(4), False), 1)
            Else
                'Sem resfriamento com transbordo
                PUBLICA.Maquina_Graus_Atual_Sem_Media_Controle = Math.Round(Rel_Prop.FRP(Config_Int(302), Config_Int(300), Config_Int(304), Config_Int(303), EA_PROJETO(0), False), 1)
            End If
        Else
            'Temperatura Normal
            PUBLICA.Maquina_Graus_Atual_Sem_Media_Controle = Math.Round(Rel_Prop.FRP(Config_Int(302), Config_Int(300), Config_Int(304), Config_Int(303), EA_PROJETO(0), False), 1)
        End If

        'Media
        Dim Maquina_Graus_Atual As Double
        Media_PT100_Maquina_Controle.SMedia_Analogica(Maquina_Graus_Atual, PUBLICA.Maquina_Graus_Atual_Sem_Media_Controle, Config_Int(1), 100)
        PUBLICA.Maquina_Graus_Atual = Math.Round(Maquina_Graus_Atual, 1)

        'Alarmes
        If PUBLICA.Maquina_Graus_Atual < Config_Int(88) Or PUBLICA.Maquina_Graus_Atual > Config_Int(87) Or PT100_Congelado Then
            Alarme(37) = True
        Else
            Alarme(37) = False
        End If

        'Resfria/Vapor Desliga
        If PUBLICA.CICLO_STATUS_LIGADO And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
            PUBLICA.Frm_Botao_Resfriamento_Ligado = False
            PUBLICA.Frm_Botao_Vapor_Ligado = False
        End If

        'Enche Maquina
        If PUBLICA.OPERACAO_Enche_Maquina And Memoria_Enche_Maquina = False Then
            Memoria_Enche_Maquina = True
            Pulso_Enche_Maquina = True
        End If
        If PUBLICA.OPERACAO_Enche_Maquina = False Then
            Memoria_Enche_Maquina = False
        End If

        'Desliga Pulso Botao Enche Maquina
        If PUBLICA.CICLO_STATUS_LIGADO = False Then
            Pulso_Enche_Maquina = False
        End If

        'Congela Temperatura Controle
        If (PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia And Config_Varchar(0) = "Fio") Or Pulso_Enche_Maquina Or PUBLICA.Primeiro_Scan = False Then

            ' The fill pulse is cleared once a circulation pump runs in either direction. The
            ' current scan still freezes, and the release delay starts on the next scan.
            If PUBLICA.Saida_Bomba_Circulacao_Liga Or PUBLICA.Saida_Bomba_Circulacao_Reverso Then
                'Reset Pulso Enche Maquina
                Pulso_Enche_Maquina = False
            End If
            PUBLICA.Graus_Congela_Controle = True
            lcont_Retardo_Inicia_Controle.Parar()
            lcont_Retardo_Inicia_Controle.Zerar()
        Else
            If PUBLICA.Graus_Congela_Controle Then
                lcont_Retardo_Inicia_Controle.Iniciar()
            End If

            ' After the delay, or at once when the cycle is off or during discharge, the freeze is
            ' lifted.
            If lcont_Retardo_Inicia_Controle.Segundos >= Config_Int(141) Or PUBLICA.CICLO_STATUS_LIGADO = False Or PUBLICA.OPERACAO_Descarga Then
                PUBLICA.Graus_Congela_Controle = False

                lcont_Retardo_Inicia_Controle.Parar()
                lcont_Retardo_Inicia_Controle.Zerar()
            End If
        End If


        'Alarme temperatura
        SAlarme_Temperatura()

        'Aquece/Resfria
        Aquece_Direto.SAquece_Direto()
        Resfria_Direto.SResfria_Direto()
        Resfria_Por_Tempo.SResfria_Por_Tempo()

        'Ciclos Opções
        Graus_Por_Tempo_Aquece.SGraus_Por_Tempo_Aquece()
        Graus_Por_Tempo_Resfria.SGraus_Por_Tempo_Resfria()
        Gradiente.SGradiente()
        Patamar.SPatamar()

        'Controle/PWM
        Controle_Set_Point.SControle_Set_Point()
        ' PWM must run before SValvulas, which reads L_Vapor_Auto, L_Resfria_Auto and Sem_Operacao
        ' from this same scan.
        PWM.SPWM()

        'Temperatura
        SValvulas()

    End Sub

    Private Sub SValvulas()
        'Memoria Sangria
        If PUBLICA.CICLO_STATUS_LIGADO Then
            ' On the scan the cycle turns on, Memoria_Sangria is cleared so the first steam demand
            ' of a cycle bleeds again.
            If Memoria_Ciclo = False Then
                Memoria_Ciclo = True
                Memoria_Sangria = False
            End If
        Else
            Memoria_Ciclo = False
        End If

        'Reset Memoria Sangria
        If PUBLICA.Agua_Resfriamento = True Then
            Memoria_Sangria = False
        End If

        ' If steam, cooling water and bleed stay off for Config_Int(145) seconds, the bleed memory
        ' is cleared, so the next steam demand bleeds again. A value of 0 disables this reset.
        If PUBLICA.Saida_Vapor = False And PUBLICA.Agua_Resfriamento = False And Liga_Sangria = False And Config_Int(145) <> 0 Then
            lcont_Vapor_Desligado.Iniciar()
            If lcont_Vapor_Desligado.Segundos >= Config_Int(145) Then
                lcont_Vapor_Desligado.Parar()
                Memoria_Sangria = False
            End If
        Else
            lcont_Vapor_Desligado.Parar()
            lcont_Vapor_Desligado.Zerar()
        End If

        'Liga Sangria
        If (PUBLICA.Frm_Botao_Vapor_Ligado Or PWM.L_Vapor_Auto) And Memoria_Sangria = False Then
            Liga_Sangria = True
            Memoria_Sangria = True
            PUBLICA.Saida_Condensado = False
        Else
            Liga_Sangria = False
        End If

        'Monoestavel Sangria
        Monoestavel_Sangria.SMono_Estavel_Mili_Seg(PUBLICA.Saida_Sangria, Liga_Sangria, Config_Int(90) * 1000, False)

        'TOFF Sangria
        TOFF_Sangria.STOFF_Miliseg(Sangria_TOFF, PUBLICA.Saida_Sangria, 2000)

        'Liga Sangria Resfriamento Com Transbordo
        If PUBLICA.Liga_Sangria_Resfr_Transbordo Then
            'Liga Sangria
            PUBLICA.Saida_Sangria = True
        End If

        'Vapor
        If (PUBLICA.Frm_Botao_Vapor_Ligado Or PWM.L_Vapor_Auto) And Sangria_TOFF = False Then
            PUBLICA.Saida_Vapor = True
        Else
            PUBLICA.Saida_Vapor = False
        End If

        'TOFF Vapor
        TOFF_Vapor.STOFF_Miliseg(Vapor_TOFF, PUBLICA.Saida_Vapor, 2000)

        'Liga Sangria Resfriamento Com Transbordo
        If PUBLICA.Liga_Sangria_Resfr_Transbordo Then
            'Desliga Vapor
            PUBLICA.Saida_Vapor = False
        End If

        'Saida Condensado
        If PUBLICA.Saida_Vapor Then
            PUBLICA.Saida_Condensado = True
        End If
        If PUBLICA.Agua_Resfriamento Then
            PUBLICA.Saida_Condensado = False
        End If
        If PUBLICA.Liga_Sangria_Resfr_Transbordo Then
            PUBLICA.Saida_Condensado = False
        End If

        'Agua de Resfriamento
        If Sangria_TOFF = False And Vapor_TOFF = False And (PUBLICA.Frm_Botao_Resfriamento_Ligado Or PWM.L_Resfria_Auto Or PUBLICA.OPERACAO_Resfria_Tempo_Bool) Then
            PUBLICA.Agua_Resfriamento = True
            Memoria_Sangria = False
        Else
            PUBLICA.Agua_Resfriamento = False
        End If

        'Saida de Resfriamento
        If PUBLICA.Agua_Resfriamento Then
            PUBLICA.Saida_Resfriamento = True
        End If
        If PUBLICA.Saida_Vapor Or Sangria_TOFF Then
            PUBLICA.Saida_Resfriamento = False
        End If

        'Liga Sangria Resfriamento Com Transbordo
        If PUBLICA.Liga_Sangria_Resfr_Transbordo Then
            'Desliga Resfriamento e Agua
            PUBLICA.Saida_Resfriamento = False
            PUBLICA.Agua_Resfriamento = False
        End If

        'Sem Operacao
        If PWM.Sem_Operacao And Vapor_TOFF = False And Sangria_TOFF = False Then
            PUBLICA.Saida_Resfriamento = True
        End If

        'PT100 Bloqueio
        If Alarme_Selo(37) Then
            PT100_Bloqueio = True
            PUBLICA.Saida_Vapor = False
            PUBLICA.Saida_Sangria = False
            Memoria_Sangria = False
        Else
            PT100_Bloqueio = False
        End If

        'Alarme que bloqueia as saídas
        If Alarme_Selo(53) Or Alarme_Selo(36) Or Alarme_Selo(49) Or (PUBLICA.Saida_Bomba_Circulacao_Liga = False And PUBLICA.Saida_Bomba_Circulacao_Reverso = False) Then
            PUBLICA.Saida_Vapor = False
            PUBLICA.Saida_Sangria = False
            Memoria_Sangria = False
        End If


    End Sub
    ''' <summary>
    ''' Raises Alarme_Temperatura when the measured temperature lags the set point by 3 degrees or
    ''' more for Config_Int(89) seconds, in the direction of the active operation. The alarm is
    ''' cleared whenever the cycle is off.
    ''' </summary>
    Private Sub SAlarme_Temperatura()
        'Reset Alarme Temperatura
        If PUBLICA.CICLO_STATUS_LIGADO = False Then
            PUBLICA.Alarme_Temperatura = False
        Else

            'Temperatura de Controle
            If PUBLICA.Maquina_Graus_Set_Point = 0 Then
                Diferenca_Temperatura = 0

            ElseIf PUBLICA.OPERACAO_Gradiente Then
                'Gradiente
                If Gradiente.Aquecendo Then
                    Diferenca_Temperatura = PUBLICA.Maquina_Graus_Set_Point - PUBLICA.Maquina_Graus_Atual
                Else
                    Diferenca_Temperatura = PUBLICA.Maquina_Graus_Atual - PUBLICA.Maquina_Graus_Set_Point
                End If
            ElseIf PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece Then
                'Graus por Tempo Aquece
                Diferenca_Temperatura = PUBLICA.Maquina_Graus_Set_Point - PUBLICA.Maquina_Graus_Atual
            ElseIf PUBLICA.OPERACAO_Graus_Por_Tempo_Resfria Then
                'Graus por Tempo Resfria
                Diferenca_Temperatura = PUBLICA.Maquina_Graus_Atual - PUBLICA.Maquina_Graus_Set_Point
            ElseIf PUBLICA.OPERACAO_Patamar Then
                'Patamar
                Diferenca_Temperatura = PUBLICA.Maquina_Graus_Set_Point - PUBLICA.Maquina_Graus_Atual
            ElseIf PUBLICA.OPERACAO_Aquecer Then
                'Aquecer
                Diferenca_Temperatura = 0
            ElseIf PUBLICA.OPERACAO_Resfriar Then
                'Resfriar
                Diferenca_Temperatura = 0
            End If

            'Retardo Alarme Temperatura
            If Diferenca_Temperatura >= 3 Then
                lcont_RetAlarme.Iniciar()
            Else
                lcont_RetAlarme.Parar()
                lcont_RetAlarme.Zerar()
            End If

            If lcont_RetAlarme.Segundos >= Config_Int(89) Then
                PUBLICA.Alarme_Temperatura = True
            Else
                PUBLICA.Alarme_Temperatura = False
            End If
        End If


    End Sub

End Class

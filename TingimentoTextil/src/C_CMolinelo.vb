' Drives one reel's forward or reverse run and its speed on each call, working from the tangle
' sensor, screen and external buttons and configuration values. Results go back through the ByRef
' arguments. Fields keep the tangle state, the button edge memories and the speed between calls,
' so each reel needs its own instance. Later blocks in the method override earlier ones, and the
' final block is the strongest stop.
Imports Padrao
Public Class C_CMolinelo
    Dim lcont_Ret_Enrosco As New FB_Contador(False)
    Dim lcont_Tempo_Reversao_Automatica As New FB_Contador(False)
    Dim Potel As New FB_Potel
    Dim Enrosco As Boolean = False
    ''' <summary>
    ''' Each holds the external button's level from the previous call, so a toggle happens only on a
    ''' rising edge and a held button does not flip the flag every call.
    ''' </summary>
    Dim Memoria_Botao_Molinelo_Frente As Boolean = False
    Dim Memoria_Botao_Molinelo_Reverso As Boolean = False

    ''' <summary>
    ''' Speed kept between calls; loaded from the preset and then passed to Potel together with the
    ''' speed buttons and four configuration values.
    ''' </summary>
    Dim MPM_Potel As Integer = 0
    Dim Sql As String
    Dim Erro As String
    Public Sub SCMolinelo(Busca_Costura_Localizou_Corda As Boolean, Sensor_Enrosco As Boolean, Val_Preset_Potel As Integer, Falha_Molinelo As Boolean, N_Molinelo As Byte, Botao_Mais_Vel As Boolean, Botao_Menos_Vel As Boolean, ByRef Preset_Potel As Boolean, ByRef Botao_FRM_Reverso As Boolean, ByRef Botao_FRM_Frente As Boolean, ByRef Botao_Externo_Frente As Boolean, ByRef Botao_Externo_Reverso As Boolean, ByRef Saida_MPM As Integer, ByRef Alarme_Enrosco As Boolean, ByRef Escreve_Frente1_Reverso2 As Byte, ByRef Saida_Frente As Boolean, ByRef Saida_Reverso As Boolean)
        ' Val turns the configured count text into a number. For example, a setting of "1" with
        ' N_Molinelo 2 gives 1 < 2, so this reel is forced off and both timers are reset.
        If CInt(Val(Config_Varchar(8))) < N_Molinelo Or Config_Varchar(0) = "Fio" Then
            Saida_MPM = 0
            Enrosco = False
            Alarme_Enrosco = False
            Escreve_Frente1_Reverso2 = 0
            Botao_FRM_Frente = False
            Botao_FRM_Reverso = False
            Saida_Frente = False
            Saida_Reverso = False
            lcont_Ret_Enrosco.Parar()
            lcont_Ret_Enrosco.Zerar()
            lcont_Tempo_Reversao_Automatica.Parar()
            lcont_Tempo_Reversao_Automatica.Zerar()
        Else
            ' Sensor False means a tangle. It must persist for Config_Int(24) seconds before
            ' Enrosco is set. Then a second timer runs for Config_Int(27) seconds before the alarm
            ' is raised.
            If Sensor_Enrosco = False Then  'FUNCAO = FALSE NORMALMENTE ABERTO
                lcont_Ret_Enrosco.Iniciar()
                If lcont_Ret_Enrosco.Segundos >= Config_Int(24) Then
                    Enrosco = True
                    lcont_Ret_Enrosco.Parar()
                    lcont_Tempo_Reversao_Automatica.Iniciar()
                End If
                If lcont_Tempo_Reversao_Automatica.Segundos >= +Config_Int(27) Then    'seta o alarme 
                    Alarme_Enrosco = True
                    lcont_Tempo_Reversao_Automatica.Parar()
                End If
            Else
                Enrosco = False
                Alarme_Enrosco = False
                lcont_Ret_Enrosco.Parar()
                lcont_Ret_Enrosco.Zerar()
                lcont_Tempo_Reversao_Automatica.Parar()
                lcont_Tempo_Reversao_Automatica.Zerar()
            End If

            ' Forward and reverse exclude each other: an active reverse flag clears forward, and
            ' an active forward flag clears reverse, each before that flag's own toggle.
            If Botao_FRM_Reverso = True Then
                Botao_FRM_Frente = False
            End If
            If Botao_Externo_Frente = True And Memoria_Botao_Molinelo_Frente = False Then
                Botao_FRM_Frente = Not Botao_FRM_Frente
            End If
            Memoria_Botao_Molinelo_Frente = Botao_Externo_Frente

            If Botao_FRM_Frente = True Then
                Botao_FRM_Reverso = False
            End If
            If Botao_Externo_Reverso = True And Memoria_Botao_Molinelo_Reverso = False Then
                Botao_FRM_Reverso = Not Botao_FRM_Reverso
            End If
            Memoria_Botao_Molinelo_Reverso = Botao_Externo_Reverso

            ' Preset_Potel is a one-shot request. It is cleared here through ByRef, so the preset
            ' is loaded only once per request.
            If Preset_Potel = True Then
                Preset_Potel = False
                MPM_Potel = Val_Preset_Potel
            End If

            Call Potel.SPOTEL(MPM_Potel, Botao_Mais_Vel, Botao_Menos_Vel, Config_Int(25), Config_Int(26), Config_Int(22), Config_Int(21))

            If PUBLICA.Frm_Botao_Busca_Costura = True Then
                Saida_MPM = Config_Int(31)
            Else
                Saida_MPM = MPM_Potel
            End If


            ' Forward also needs the pump time from Molinelos. Reverse does not, and it always
            ' runs at the fixed speed Config_Int(28).
            If Botao_FRM_Frente = True And Molinelos.Atingiu_Tempo_Bomba = True Then
                Escreve_Frente1_Reverso2 = 1
                Saida_Frente = True
                Saida_Reverso = False
            ElseIf Botao_FRM_Reverso = True Then
                Escreve_Frente1_Reverso2 = 2
                Saida_MPM = Config_Int(28)
                Saida_Frente = False
                Saida_Reverso = True
            Else
                Escreve_Frente1_Reverso2 = 0
                Saida_Frente = False
                Saida_Reverso = False
            End If

            ' Automatic reversal during a running cycle overrides the manual choice until the
            ' tangle alarm is raised or the sensor clears.
            If PUBLICA.CICLO_STATUS_LIGADO = True And Enrosco = True And Alarme_Enrosco = False Then
                Escreve_Frente1_Reverso2 = 2
                Saida_Frente = False
                Saida_Reverso = True
                Saida_MPM = Config_Int(28)
            End If

            ' Only forward is stopped here, so an automatic or manual reverse still runs.
            If Busca_Costura_Localizou_Corda = True Or Alarme_Enrosco = True Then
                Botao_FRM_Frente = False
                Saida_Frente = False
                If Escreve_Frente1_Reverso2 = 1 Then Escreve_Frente1_Reverso2 = 0
            End If

            If N_Molinelo = 2 Then
                If Divisao.N_Divisao > 0 Then
                    ' And binds before Or, so this reads Config_Boole(27) Or (count = 3 And
                    ' Config_Int(30) <= 1).
                    If Config_Boole(27) = True Or Val(Config_Varchar(8)) = 3 And Config_Int(30) <= 1 Then    'BORRAR 3 PULOS DE DINAGUA LIGA FECHA VALVULA / BORRAR TAMBORES FIOS
                        Escreve_Frente1_Reverso2 = 0
                        Botao_FRM_Frente = False
                        Botao_FRM_Reverso = False
                        Saida_Frente = False
                        Saida_Reverso = False
                        Alarme_Enrosco = False
                    End If
                End If
            End If

            ' Placed last so it overrides every earlier choice, including automatic reversal.
            If Falha_Molinelo = False Or Alarme_Selo(49) = True Then
                Escreve_Frente1_Reverso2 = 0
                Botao_FRM_Frente = False
                Botao_FRM_Reverso = False
                Saida_Frente = False
                Saida_Reverso = False
            End If

        End If
    End Sub

End Class

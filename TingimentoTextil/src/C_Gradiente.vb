''' <summary>
''' Ramps PUBLICA.Operacao_Gradiente_SP from the measured temperature toward
''' Operacao_Gradiente_Graus_Final, and C_Controle_Set_Point copies it into the machine set point.
''' It is meant to be called repeatedly. Each call checks whether the temperature has stayed near
''' the final value for the Config_Int(146) hold time. When it has, it clears the gradient flags and
''' marks the current step's GRADIENTE row in tbplc_programa. Otherwise it moves the target by one
''' increment every 3 seconds, unless an alarm, pause or wait is active, and clamps the target so it
''' never passes the final value or drops below zero. Passo_Anterior and the three counters carry
''' state between calls and are reset whenever the operation is off or frozen.
''' </summary>
Public Class C_Gradiente
    Dim lCont_Evolui_SP As New Padrao.FB_Contador(False)
    Dim lcont_Retardo_finaliza_Operacao As New Padrao.FB_Contador(False)
    Dim lcont_Tempo_Decorrido As New Padrao.FB_Contador(False)
    Public Aquecendo As Boolean
    Public GT_Decorrido_Segundos As Integer
    Dim Graus_Por_Evolucao As Double
    Dim Evoluiu_SP As Boolean
    Private Passo_Anterior As Integer
    Private memoria_Resfria_Transbordo As Boolean
    Dim Sql, Erro As String

    Public Sub SGradiente()
        ' Evoluiu_SP is set true here so that no increment is applied until the evolve counter
        ' again reaches 3 seconds after the operation resumes.
        If Not PUBLICA.OPERACAO_Gradiente Or PUBLICA.Graus_Congela_Controle Then
            Evoluiu_SP = True
            Passo_Anterior = 0
            lCont_Evolui_SP.Parar()
            lCont_Evolui_SP.Zerar()
            lcont_Retardo_finaliza_Operacao.Parar()
            lcont_Retardo_finaliza_Operacao.Zerar()
            lcont_Tempo_Decorrido.Zerar()
            lcont_Tempo_Decorrido.Parar()

        Else
            lcont_Tempo_Decorrido.Iniciar()
            GT_Decorrido_Segundos = lcont_Tempo_Decorrido.Segundos
            ' A new step, or a target of zero or less (as left by the heating completion), reseeds
            ' the ramp from the unaveraged current temperature.
            If Passo_Anterior <> PUBLICA.Passo_Atual Or PUBLICA.Operacao_Gradiente_SP <= 0 Then
                PUBLICA.Operacao_Gradiente_SP = PUBLICA.Maquina_Graus_Atual_Sem_Media_Controle
            End If


            ' This is edge detection: only on the call where cooling with overflow turns on is the
            ' target reseeded, here from the averaged temperature.
            If PUBLICA.Memoria_Resfriamento_Com_Transbordo Then
                If Not memoria_Resfria_Transbordo Then
                    memoria_Resfria_Transbordo = True
                    PUBLICA.Operacao_Gradiente_SP = PUBLICA.Maquina_Graus_Atual
                End If
            End If
            If Not PUBLICA.Memoria_Resfriamento_Com_Transbordo Then
                memoria_Resfria_Transbordo = False
            End If

            Passo_Anterior = PUBLICA.Passo_Atual
            ' Twenty 3-second increments make one minute. For example, a rate of 2 gives 0.1 per
            ' increment, which is about 2 degrees per minute.
            Graus_Por_Evolucao = Math.Abs(PUBLICA.Operacao_Gradiente_Graus_Tempo) / 20
            ' The sign of the rate picks the direction, and a rate of zero counts as heating.
            Aquecendo = PUBLICA.Operacao_Gradiente_Graus_Tempo >= 0
            If Not PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA And Not PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then

                ' Heating is complete once the temperature is within the Config_Int(93) margin
                ' below the final value. It must stay there for Config_Int(146) seconds on the
                ' hold counter before the operation ends.
                If Aquecendo And PUBLICA.Maquina_Graus_Atual >= PUBLICA.Operacao_Gradiente_Graus_Final - CInt(Config_Int(93)) Then
                    lcont_Retardo_finaliza_Operacao.Iniciar()
                    If lcont_Retardo_finaliza_Operacao.Segundos >= Config_Int(146) Then

                        ' Clearing OPERACAO_Gradiente sends the next call into the reset branch.
                        ' The zeroed target then forces a reseed when a gradient starts again.
                        PUBLICA.Operacao_Gradiente_SP = 0
                        PUBLICA.Operacao_Gradiente_Graus_Final = 0
                        PUBLICA.OPERACAO_Gradiente = False
                        PUBLICA.Operacao_Graus_Resfria_Com_Transbordo = 0
                        lcont_Retardo_finaliza_Operacao.Parar()
                        lcont_Retardo_finaliza_Operacao.Zerar()

                        Try
                            ' The update is built with the current step number. A database failure
                            ' is kept only in Erro, and the operation still ends.
                            Sql = "UPDATE tbplc_programa SET Boole_7 = 1 Where Int_4 = "
                            Sql += PUBLICA.Passo_Atual & " AND Varchar_17 = 'GRADIENTE';"
                            BD_Tint.oConn.Execute(Sql)
                            IHM.Preenche_Trw_Carregado = True
                        Catch ex As Exception
                            Erro = ex.Message
                        End Try
                        Exit Sub
                    End If

                ElseIf Not Aquecendo And PUBLICA.Maquina_Graus_Atual <= PUBLICA.Operacao_Gradiente_Graus_Final + CInt(Config_Int(93)) Then
                    ' While cooling waits out the hold time, the target is pinned to the final
                    ' value instead of continuing to ramp.
                    lcont_Retardo_finaliza_Operacao.Iniciar()
                    PUBLICA.Operacao_Gradiente_SP = PUBLICA.Operacao_Gradiente_Graus_Final
                    If lcont_Retardo_finaliza_Operacao.Segundos >= Config_Int(146) Then

                        PUBLICA.OPERACAO_Gradiente = False
                        PUBLICA.Operacao_Graus_Resfria_Com_Transbordo = 0
                        lcont_Retardo_finaliza_Operacao.Parar()
                        lcont_Retardo_finaliza_Operacao.Zerar()

                        Try
                            Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = "
                            Sql += PUBLICA.Passo_Atual & " AND Varchar_17 = 'GRADIENTE';"
                            BD_Tint.oConn.Execute(Sql)
                            IHM.Preenche_Trw_Carregado = True
                        Catch ex As Exception
                            Erro = ex.Message
                        End Try
                        Exit Sub
                    End If
                Else
                    ' Leaving the completion window resets the hold counter, so the hold time must
                    ' be met without interruption.
                    lcont_Retardo_finaliza_Operacao.Parar()
                    lcont_Retardo_finaliza_Operacao.Zerar()
                End If
            End If

            ' An alarm, pause or wait stops the ramp, and the target holds at its current value.
            If PUBLICA.Alarme_Temperatura Or PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
                lCont_Evolui_SP.Parar()
                Evoluiu_SP = True
            Else
                lCont_Evolui_SP.Iniciar()
            End If

            ' One increment is applied per 3 seconds, after which the counter restarts for the
            ' next interval.
            If lCont_Evolui_SP.Segundos >= 3 Then Evoluiu_SP = False
            If Not Evoluiu_SP Then
                Evoluiu_SP = True
                If Aquecendo Then
                    PUBLICA.Operacao_Gradiente_SP += Graus_Por_Evolucao
                    lCont_Evolui_SP.Zerar()
                    lCont_Evolui_SP.Iniciar()
                Else
                    PUBLICA.Operacao_Gradiente_SP -= Graus_Por_Evolucao
                    lCont_Evolui_SP.Zerar()
                    lCont_Evolui_SP.Iniciar()
                End If
            End If

            ' Clamps overshoot. For example, with a final value of 80, a target of 79.95 plus 0.1
            ' becomes 80.
            If Aquecendo Then
                If PUBLICA.Operacao_Gradiente_SP > PUBLICA.Operacao_Gradiente_Graus_Final Then PUBLICA.Operacao_Gradiente_SP = PUBLICA.Operacao_Gradiente_Graus_Final
            ElseIf Not Aquecendo And PUBLICA.Operacao_Gradiente_SP < PUBLICA.Operacao_Gradiente_Graus_Final Then
                PUBLICA.Operacao_Gradiente_SP = PUBLICA.Operacao_Gradiente_Graus_Final
            End If
            ' A falling ramp is never allowed to leave a negative target.
            If PUBLICA.Operacao_Gradiente_SP < 0 Then
                PUBLICA.Operacao_Gradiente_SP = 0
            End If
        End If
    End Sub
End Class

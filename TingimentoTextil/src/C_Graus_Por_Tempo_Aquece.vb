''' <summary>
''' Ramps the heating set point up from the temperature at step entry to the target over the
''' programmed minutes. It is meant to be called once per scan, like C_Graus_Por_Tempo_Resfria.
''' </summary>
Public Class C_Graus_Por_Tempo_Aquece

    Dim lCont_Evolui_SP As New Padrao.FB_Contador(False)
    Dim lCont_Tempo_Da_Operacao As New Padrao.FB_Contador(False)
    Dim lCont_Retardo_Finaliza_Operacao As New Padrao.FB_Contador(False)

    Dim Graus_Por_Evolucao As Double

    Dim Evoluiu_SP As Boolean = False

    Dim Graus_Inicio_Passo As Double
    Dim Passo_Anterior As Integer

    Public ATValor_ARP As Boolean
    Public AT_Minutos_Decorridos As Integer
    Public ATT_Decorrido_Segundos As Integer

    Dim Sql As String
    Dim Erro As String

    Public Sub SGraus_Por_Tempo_Aquece()

        ' While the operation is off, the timers and step memory are cleared, so the next start
        ' captures the starting temperature again.
        If PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece = False Then

            Evoluiu_SP = False
            Passo_Anterior = 0

            lCont_Tempo_Da_Operacao.Parar()
            lCont_Tempo_Da_Operacao.Zerar()

            lCont_Evolui_SP.Parar()
            lCont_Evolui_SP.Zerar()

            lCont_Retardo_Finaliza_Operacao.Parar()
            lCont_Retardo_Finaliza_Operacao.Zerar()

            Exit Sub
        End If

        ' PEGA GRAUS AO INICIAR A OPERAÇÃO ############################################
        If Passo_Anterior <> PUBLICA.Passo_Atual Or PUBLICA.Operacao_Graus_Por_Tempo_Aquece_SP <= 0 Then
            PUBLICA.Operacao_Graus_Por_Tempo_Aquece_SP = PUBLICA.Maquina_Graus_Atual
            Graus_Inicio_Passo = PUBLICA.Maquina_Graus_Atual_Sem_Media_Controle
        End If

        Passo_Anterior = PUBLICA.Passo_Atual

        ' A pending elapsed-minutes value from ARP is written into the timer once. Otherwise the
        ' minutes are read back from the timer.
        If ATValor_ARP = True Then
            ATValor_ARP = False
            lCont_Tempo_Da_Operacao.Segundos = AT_Minutos_Decorridos * 60
        Else
            AT_Minutos_Decorridos = lCont_Tempo_Da_Operacao.Segundos \ 60
        End If
        ATT_Decorrido_Segundos = lCont_Tempo_Da_Operacao.Segundos

        If PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Tempo = 0 Then PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Tempo = 1

        Dim Diferenca_De_Graus As Double

        Diferenca_De_Graus = Math.Abs(PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Graus - Graus_Inicio_Passo)

        ' The set point moves once every 3 seconds, 20 moves per minute.
        Graus_Por_Evolucao = Diferenca_De_Graus / (PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Tempo * 20)

        If PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Graus = 0 Then PUBLICA.Operacao_Graus_Por_Tempo_Aquece_SP = 0

        ' Finishes when the time has run out or the temperature is within the Config_Int(Graus_Tolerancia_Pula_Passo)
        ' margin below the target, held for Config_Int(Retardo_Pula_Passo) seconds.
        If (PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False) And (lCont_Tempo_Da_Operacao.Segundos >= PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Tempo * 60 Or PUBLICA.Maquina_Graus_Atual >= PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Graus - Config_Int(Graus_Tolerancia_Pula_Passo)) And (PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Graus > 0) Then
            PUBLICA.Operacao_Graus_Por_Tempo_Aquece_SP = PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Graus

            lCont_Retardo_Finaliza_Operacao.Iniciar()

            If lCont_Retardo_Finaliza_Operacao.Segundos >= Config_Int(Retardo_Pula_Passo) Then
                PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece = False

                PUBLICA.Maquina_Graus_Set_Point = PUBLICA.Operacao_Graus_Por_Tempo_Aquece_SP

                PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Graus = 0
                PUBLICA.Operacao_Graus_Por_Tempo_Aquece_SP = 0

                lCont_Retardo_Finaliza_Operacao.Parar()
                lCont_Retardo_Finaliza_Operacao.Zerar()

                Try
                    Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = ? AND Varchar_17 = 'GRAUS POR TEMPO AQUECE'"
                    Dim Cmd As New ADODB.Command
                    Cmd.ActiveConnection = BD_Tint.oConn
                    Cmd.CommandText = Sql
                    Cmd.Parameters.Append(Cmd.CreateParameter("Int_4", ADODB.DataTypeEnum.adInteger, ADODB.ParameterDirectionEnum.adParamInput, 0, PUBLICA.Passo_Atual))
                    Cmd.Execute()

                    IHM.Preenche_Trw_Carregado = True

                Catch ex As Exception

                    Erro = ex.Message

                End Try
                Exit Sub

            End If
        Else
            lCont_Retardo_Finaliza_Operacao.Parar()
            lCont_Retardo_Finaliza_Operacao.Zerar()

        End If

        ' An alarm, pause or wait freezes both timers and holds the set point.
        If PUBLICA.Alarme_Temperatura = True Or PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Then
            lCont_Tempo_Da_Operacao.Parar()
            lCont_Evolui_SP.Parar()
            Evoluiu_SP = True

        Else
            lCont_Tempo_Da_Operacao.Iniciar()
            lCont_Evolui_SP.Iniciar()

        End If

        If lCont_Evolui_SP.Segundos >= 3 Then
            Evoluiu_SP = False
        End If

        If PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece = True Then

            If Evoluiu_SP = False Then
                PUBLICA.Operacao_Graus_Por_Tempo_Aquece_SP += Graus_Por_Evolucao
                Evoluiu_SP = True

                lCont_Evolui_SP.Zerar()
                lCont_Evolui_SP.Iniciar()

            End If

            ' Clamps the set point so the ramp never goes above the target.
            If PUBLICA.Operacao_Graus_Por_Tempo_Aquece_SP > PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Graus Then
                PUBLICA.Operacao_Graus_Por_Tempo_Aquece_SP = PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Graus

            End If

        End If

    End Sub

End Class

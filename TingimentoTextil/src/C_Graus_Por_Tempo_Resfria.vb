' Runs a timed cooling ramp while the operation flag is on: the shared set point
' Operacao_Graus_Por_Tempo_Resfria_SP moves from the step's starting temperature toward the target
' Operacao_Graus_Por_Tempo_Resfria_Graus in equal steps, one per 3 seconds of unhalted time. Three
' counters keep the state between calls: elapsed time, the gap between steps, and a hold before
' finishing. When time runs out or the temperature falls to the target plus Config_Int(93), and
' this holds for Config_Int(146) seconds, the target goes to Maquina_Graus_Set_Point, the
' operation is cleared and the program row is flagged done.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Padrao
Public Class C_Graus_Por_Tempo_Resfria

    Dim lCont_Evolui_SP As New Padrao.FB_Contador(False)
    Dim lCont_Tempo_Da_Operacao As New Padrao.FB_Contador(False)
    ''' <summary>
    ''' Any scan without the finish condition resets this, so the condition must hold without a
    ''' break.
    ''' </summary>
    Dim lCont_Retardo_Finaliza_Operacao As New Padrao.FB_Contador(False)

    Dim Graus_Por_Evolucao As Double

    ''' <summary>
    ''' True blocks the next step. It is set after each step and on every scan in alarm, pause or
    ''' wait, and cleared when lCont_Evolui_SP reaches 3 seconds.
    ''' </summary>
    Dim Evoluiu_SP As Boolean = False

    ''' <summary>
    ''' Unaveraged reading taken at step start. The step size comes from it, not from the averaged
    ''' value that seeds the set point.
    ''' </summary>
    Dim Graus_Inicio_Passo As Double
    Dim Passo_Anterior As Integer
    Dim memoria_Resfria_Transbordo As Boolean

    Public RTValor_ARP As Boolean
    Public RT_Minutos_Decorridos As Integer
    Public RTT_Decorrido_Segundos As Integer

    Dim Sql As String
    Dim Erro As String

    Public Sub SGraus_Por_Tempo_Resfria()

        If PUBLICA.OPERACAO_Graus_Por_Tempo_Resfria = False Then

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
        If Passo_Anterior <> PUBLICA.Passo_Atual Or PUBLICA.Operacao_Graus_Por_Tempo_Resfria_SP <= 0 Then
            PUBLICA.Operacao_Graus_Por_Tempo_Resfria_SP = PUBLICA.Maquina_Graus_Atual
            Graus_Inicio_Passo = PUBLICA.Maquina_Graus_Atual_Sem_Media_Controle
        End If

        If PUBLICA.Memoria_Resfriamento_Com_Transbordo = True Then
            If memoria_Resfria_Transbordo = False Then
                memoria_Resfria_Transbordo = True

                ' Reseeds only the set point. Graus_Inicio_Passo, and so the step size, keep their
                ' step-start values.
                PUBLICA.Operacao_Graus_Por_Tempo_Resfria_SP = PUBLICA.Maquina_Graus_Atual
            End If
        Else
            memoria_Resfria_Transbordo = False
        End If


        Passo_Anterior = PUBLICA.Passo_Atual

        ' RTValor_ARP is a one-shot request: when set, RT_Minutos_Decorridos is loaded into the
        ' elapsed counter in whole minutes (7 gives 420 seconds). Otherwise the minutes are
        ' published back, with 425 seconds giving 7 by integer division.
        If RTValor_ARP = True Then
            RTValor_ARP = False
            lCont_Tempo_Da_Operacao.Segundos = RT_Minutos_Decorridos * 60
        Else
            RT_Minutos_Decorridos = lCont_Tempo_Da_Operacao.Segundos \ 60
        End If
        RTT_Decorrido_Segundos = lCont_Tempo_Da_Operacao.Segundos


        If PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Tempo = 0 Then PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Tempo = 1

        Dim Diferenca_De_Graus As Double

        Diferenca_De_Graus = Math.Abs(Graus_Inicio_Passo - PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Graus)

        ' Tempo is in minutes and the set point steps every 3 seconds, so there are 20 steps a
        ' minute. For example, start 90, target 60 and Tempo 15 give 30 / 300 = 0.1 per step. A
        ' zero Tempo was forced to 1 above so this never divides by zero.
        Graus_Por_Evolucao = Diferenca_De_Graus / (PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Tempo * 20)

        ' With a zero target the finish branch never runs, and the clamp below leaves the set
        ' point at 0 on each scan.
        If PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Graus = 0 Then PUBLICA.Operacao_Graus_Por_Tempo_Resfria_SP = 0

        If (PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False) And (lCont_Tempo_Da_Operacao.Segundos >= PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Tempo * 60 Or PUBLICA.Maquina_Graus_Atual <= PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Graus + Config_Int(93)) And (PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Graus > 0) Then
            PUBLICA.Operacao_Graus_Por_Tempo_Resfria_SP = PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Graus

            lCont_Retardo_Finaliza_Operacao.Iniciar()

            If lCont_Retardo_Finaliza_Operacao.Segundos >= Config_Int(146) Then
                PUBLICA.OPERACAO_Graus_Por_Tempo_Resfria = False

                ' Copied before the next lines zero the operation values. The flag was cleared
                ' first, so a failed database update does not keep the ramp running.
                PUBLICA.Maquina_Graus_Set_Point = PUBLICA.Operacao_Graus_Por_Tempo_Resfria_SP
                PUBLICA.Operacao_Graus_Resfria_Com_Transbordo = 0

                PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Graus = 0
                PUBLICA.Operacao_Graus_Por_Tempo_Resfria_SP = 0

                lCont_Retardo_Finaliza_Operacao.Parar()
                lCont_Retardo_Finaliza_Operacao.Zerar()

                Try
                    Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = " : Sql &= PUBLICA.Passo_Atual & " AND Varchar_17 = 'GRAUS POR TEMPO RESFRIA'"
                    BD_Tint.oConn.Execute(Sql)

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

        If PUBLICA.OPERACAO_Graus_Por_Tempo_Resfria = True Then

            If Evoluiu_SP = False Then
                PUBLICA.Operacao_Graus_Por_Tempo_Resfria_SP -= Graus_Por_Evolucao
                Evoluiu_SP = True

                lCont_Evolui_SP.Zerar()
                lCont_Evolui_SP.Iniciar()

            End If

            ' A target above the start also gives a positive step, so the first step drops below
            ' the target and this clamp lifts the set point straight to it.
            If PUBLICA.Operacao_Graus_Por_Tempo_Resfria_SP < PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Graus Then
                PUBLICA.Operacao_Graus_Por_Tempo_Resfria_SP = PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Graus

            End If

        End If

    End Sub

End Class

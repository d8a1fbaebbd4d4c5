''' <summary>
''' Turns the shared alarm arrays into latched alarms, an operator message text and the horn output.
''' SAlarmes is the per-call entry point. It runs the external inverter fault-reset pulse and writes
''' two alarms from ED_PROJETO inputs. It then refreshes the non-latched conditions and calls
''' SMensagens, which copies each true Alarme entry into Alarme_Selo and rebuilds the text published
''' in PUBLICA.Alarmes. Buzina reads the same Alarme_Selo latches and the acknowledge flags, runs a
''' four-state acknowledgement counter and drives PUBLICA.Saida_Buzina. A latch that Buzina clears
''' while its Alarme entry is still true is set again on the next SMensagens pass.
''' </summary>
Public Class C_Alarmes

    ''' <summary>
    ''' Times how long the external reset request has been held; SAlarmes stops and zeroes it as
    ''' soon as the request drops, so each request starts timing from zero.
    ''' </summary>
    Private lcont_Reseta_Alarmes_Externo As New Padrao.FB_Contador(False)
    ''' <summary>
    ''' Measures the silence period after acknowledgement while Buzina is in state 1; once it
    ''' reaches Config_Int(137) seconds the counter returns to the armed state.
    ''' </summary>
    Private lcont_Reativa_Buzina_Alarmes As New Padrao.FB_Contador(False)
    ''' <summary>
    ''' Texts for latched alarms, indexed like Alarme and Alarme_Selo (201 entries, 0 to 200),
    ''' refilled on every SMensagens call.
    ''' </summary>
    Private Mensagens_Com_Memoria(200) As String
    ''' <summary>
    ''' Conditions shown only while true, with no latch; SSemMemoria writes entries 0 to 2 on each
    ''' call.
    ''' </summary>
    Public Alarmes_Sem_Memoria(200) As Boolean
    Private Mensagens_Sem_Memoria(200) As String
    ''' <summary>
    ''' Marks latches already heard in Buzina state 0; in state 1 a set latch without this mark
    ''' counts as a new alarm and forces the clear state.
    ''' </summary>
    Private Alarmes_Reconhecidos(200) As Boolean
    ''' <summary>
    ''' Horn request kept between calls: set in state 0, cleared on acknowledgement, in the clear
    ''' state and when the pause latch is dropped.
    ''' </summary>
    Private Memoria_Buzina As Boolean

    ''' <summary>
    ''' Acknowledgement state: 0 armed, 1 silenced, 2 clear all latches, 3 one idle call before
    ''' re-arming. A press adds one before the state is evaluated and the &gt;=3 branch resets it,
    ''' so the value stays small.
    ''' </summary>
    Private Contador_Reconhece_Alarme As Byte

    ''' <summary>
    ''' Rebuilt by SMensagens from empty: one line per latched alarm and per active non-latched
    ''' condition in index order, then the maintenance lines.
    ''' </summary>
    Public MSG As String = String.Empty
    Public MSG_Anterior As String = String.Empty
    ''' <summary>
    ''' Set from outside to request a fault reset of networked inverters; SAlarmes clears it itself
    ''' after 3 seconds.
    ''' </summary>
    Public Reset_Alarmes_Externo As Boolean
    ''' <summary>
    ''' Cleared in Buzina state 2 together with the latches.
    ''' </summary>
    Public Pediu_Descarga_Graus As Boolean

    ''' <summary>
    ''' True once a latch has sounded in state 0; if it is false when state 1 runs, the counter goes
    ''' straight to the clear state.
    ''' </summary>
    Public Alarme_Ativado As Boolean
    ''' <summary>
    ''' Keeps the message of the last exception caught in SMensagens; nothing in this class reads
    ''' it.
    ''' </summary>
    Private Erro As String = String.Empty

    Public Sub SAlarmes()

        ' While requested, the reset output is held at 1. After 3 s the request clears itself, and
        ' the next call takes the Else branch, writing 0 and zeroing the counter, so the output is
        ' a pulse of about 3 s plus one call.
        If Reset_Alarmes_Externo Then
            PUBLICA.ESCRITA_Reset_Falhas_Inversores_Rede = 1
            lcont_Reseta_Alarmes_Externo.Iniciar()
            If lcont_Reseta_Alarmes_Externo.Segundos >= 3 Then Reset_Alarmes_Externo = False
        Else
            lcont_Reseta_Alarmes_Externo.Parar()
            lcont_Reseta_Alarmes_Externo.Zerar()
            PUBLICA.ESCRITA_Reset_Falhas_Inversores_Rede = 0
        End If

        ' Each alarm is true while its ED_PROJETO input is false and is rewritten every call, so
        ' it follows the input; holding it is left to Alarme_Selo.
        Alarme(49) = Not ED_PROJETO(0)
        Alarme(53) = Not ED_PROJETO(1)

        ' The non-latched flags must be current before SMensagens builds the text from them.
        SSemMemoria()
        SMensagens()
    End Sub

    Private Sub SMensagens()
        ' An exception skips the rest of the method, so PUBLICA.Alarmes keeps its previous text
        ' and only the exception message is kept in Erro.
        Try

            ' Each index matches a constant in Modulo_Alarmes and is repeated at the start of its
            ' text so the operator sees the alarm number.
            Mensagens_Com_Memoria(0) = "0-Busca costura - localizou corda 1."
            Mensagens_Com_Memoria(1) = "1-Busca costura - localizou corda 2."
            Mensagens_Com_Memoria(2) = "2-Busca costura - localizou corda 3."
            Mensagens_Com_Memoria(3) = "3-Busca costura - localizou corda 4."

            Mensagens_Com_Memoria(4) = "4-Dosagem ou injeção com molinelo desligado."
            Mensagens_Com_Memoria(5) = "5-Falha Enfraldador 1."
            Mensagens_Com_Memoria(6) = "6-Falha Enfraldador 2."

            Mensagens_Com_Memoria(7) = "7-Enrosco molinelo 1."
            Mensagens_Com_Memoria(8) = "8-Molinelo 1 desarmou."
            Mensagens_Com_Memoria(9) = "9-Enrosco molinelo 2."
            Mensagens_Com_Memoria(10) = "10-Molinelo 2 desarmou."
            Mensagens_Com_Memoria(11) = "11-Enrosco molinelo 3."
            Mensagens_Com_Memoria(12) = "12-Molinelo 3 desarmou."
            Mensagens_Com_Memoria(13) = "13-Enrosco molinelo 4."
            Mensagens_Com_Memoria(14) = "14-Molinelo 4 desarmou."

            Mensagens_Com_Memoria(15) = "15-Corda do molinelo 1 escorregando."
            Mensagens_Com_Memoria(16) = "16-Corda do molinelo 2 escorregando."
            Mensagens_Com_Memoria(17) = "17-Corda do molinelo 3 escorregando."
            Mensagens_Com_Memoria(18) = "18-Corda do molinelo 4 escorregando."

            Mensagens_Com_Memoria(19) = "19-Ventilador Desarmou."
            Mensagens_Com_Memoria(20) = "20-Bomba desligada com ciclo ligado."

            Mensagens_Com_Memoria(21) = "21-Diferencial acima de 1,5 kgf/cm²."
            Mensagens_Com_Memoria(22) = "22-Reconheça o alarme para autorizar a extração."
            Mensagens_Com_Memoria(23) = "23-Extração impedida, verifique nível, °C e pressão."
            Mensagens_Com_Memoria(24) = "24-Extração Falhou, cuidado a máquina pode estar pressurizada."
            Mensagens_Com_Memoria(25) = "25-Nível baixo com ciclo ligado."
            Mensagens_Com_Memoria(26) = "26-Pressão dentro acima da máxima permitida."

            Mensagens_Com_Memoria(27) = "27-Pressão diferencial baixa."
            Mensagens_Com_Memoria(28) = "28-Pressão fora acima da máxima permitida."
            Mensagens_Com_Memoria(29) = "29-Pressão máxima de segurança atingida."
            Mensagens_Com_Memoria(30) = "30-Pressão abaixo da mínima."

            Mensagens_Com_Memoria(31) = "31-Falha sensor nível da máquina ou eletrodo da bomba."

            Mensagens_Com_Memoria(32) = "32-Transferência iniciada com pressão"
            Mensagens_Com_Memoria(33) = "33-Aguarde temperatura do tanque auxiliar para transferir."
            Mensagens_Com_Memoria(34) = "34-Temperatura do tanque auxiliar acima do máximo permitido."
            Mensagens_Com_Memoria(35) = "35-Esgotado o tempo máximo para transferência do tanque auxiliar"
            Mensagens_Com_Memoria(36) = "36-Trava do Filtro"

            Mensagens_Com_Memoria(37) = "37-Falha no sensor PT100 da máquina."
            Mensagens_Com_Memoria(38) = "38-Recirculo com temperatura acima de 93 °C."

            Mensagens_Com_Memoria(39) = "39-Falha no sensor de pressão da máquina."
            Mensagens_Com_Memoria(40) = "40-Esgotado tempo máximo para pressurização da máquina."

            Mensagens_Com_Memoria(41) = "41-Bomba dosadora desarmou."
            Mensagens_Com_Memoria(42) = "42-Bomba de circulação desarmou."
            Mensagens_Com_Memoria(43) = "43-Esgotado tempo máximo de descarga da máquina."
            Mensagens_Com_Memoria(44) = "44-Descarga com respiro fechado."
            Mensagens_Com_Memoria(45) = "45-Descarga com temperatura acima do permitido."
            Mensagens_Com_Memoria(46) = "46-Nível máximo da máquina atingido."
            Mensagens_Com_Memoria(47) = "47-Esgotado tempo máximo para encher a máquina."
            Mensagens_Com_Memoria(48) = "48-Enche máquina com respiro fechado."
            Mensagens_Com_Memoria(49) = "49-EMERGÊNCIA ACIONADA."

            Mensagens_Com_Memoria(50) = "50-Dosagem ou injeção com bomba de circulação desligada."
            Mensagens_Com_Memoria(51) = "51-Falha lavagem contínua por volume."
            Mensagens_Com_Memoria(52) = "52-Lavagem contínua com respiro fechado."

            Mensagens_Com_Memoria(53) = "53-Pressostato atuado."
            ' Built with the current Tampas_Filtro.N_Tampa value, so this text changes with it;
            ' refilling the table on each call keeps it up to date.
            Mensagens_Com_Memoria(54) = "54-Tampa " & Tampas_Filtro.N_Tampa & " da máquina aberta."
            Mensagens_Com_Memoria(55) = "55-Desarmou a bomba hidráulica."

            Mensagens_Com_Memoria(56) = "56-Dosador 1 Volume Zero Durante Dosagem."
            Mensagens_Com_Memoria(57) = "57-Esgotado tempo máximo para encher dosador 1."
            Mensagens_Com_Memoria(58) = "58-Falha na dosagem dosador 1. Veja o botão RETOMA SP."
            Mensagens_Com_Memoria(59) = "59-Esgotado tempo máximo de injeção dosador 1."
            Mensagens_Com_Memoria(60) = "60-Falha sequencia de lavagem dosador 1."
            Mensagens_Com_Memoria(61) = "61-Retorno dosador 1 com temperatura acima da permitida."
            Mensagens_Com_Memoria(62) = "62-Falha sensor volume dosador 1."
            Mensagens_Com_Memoria(63) = "63-Dosagem dosador 1 vazio."
            Mensagens_Com_Memoria(64) = "64-Injeção dosador 1 vazio."

            Mensagens_Com_Memoria(65) = "65-Dosador 2 Volume Zero Durante Dosagem."
            Mensagens_Com_Memoria(66) = "66-Esgotado tempo máximo para encher dosador 2."
            Mensagens_Com_Memoria(67) = "67-Falha na dosagem dosador 2. Veja o botão RETOMA SP."
            Mensagens_Com_Memoria(68) = "68-Esgotado tempo máximo de injeção dosador 2."
            Mensagens_Com_Memoria(69) = "69-Falha sequencia de lavagem dosador 2."
            Mensagens_Com_Memoria(70) = "70-Retorno dosador 2 com temperatura acima da permitida."
            Mensagens_Com_Memoria(71) = "71-Falha sensor volume dosador 2."
            Mensagens_Com_Memoria(72) = "72-Dosagem dosador 2 vazio."
            Mensagens_Com_Memoria(73) = "73-Injeção dosador 2 vazio."

            Mensagens_Com_Memoria(74) = "74-Pressão fora diferente da pressão da máquina, verifique os sensores."

            Mensagens_Com_Memoria(75) = "75-Falha no sensor PT100 do secador."
            Mensagens_Com_Memoria(76) = "76-Finalizou a secagem."
            Mensagens_Com_Memoria(77) = "77-Falha no inversor do secador."
            Mensagens_Com_Memoria(78) = "78-Corda do molinelo 1 enroscada"
            Mensagens_Com_Memoria(79) = "79-Dosagem ou injeção com temperatura acima da permitida."
            Mensagens_Com_Memoria(80) = "80-Corda do molinelo 2 enroscada."
            Mensagens_Com_Memoria(81) = "81-Tanque Auxiliar pedindo autorização."
            Mensagens_Com_Memoria(82) = "82-Corda do molinelo 3 enroscada."
            Mensagens_Com_Memoria(83) = "83-Recirculo."
            Mensagens_Com_Memoria(84) = "84-Corda do molinelo 4 enroscada."
            Mensagens_Com_Memoria(85) = "85-Tampa do porta Amostra Aberta."

            Mensagens_Com_Memoria(86) = "86-Dosador 1 modo indefinido > 5 minutos."
            Mensagens_Com_Memoria(87) = "87-Dosador 2 modo indefinido > 5 minutos."
            Mensagens_Com_Memoria(88) = "88-Retorno dosador 1 sem nível na máquina."
            Mensagens_Com_Memoria(89) = "89-Dosador 1 pedindo preparação."
            Mensagens_Com_Memoria(90) = "90-Dosador 1 pedindo autorização."
            Mensagens_Com_Memoria(91) = "91-Dosador 2 pedindo preparação."
            Mensagens_Com_Memoria(92) = "92-Dosador 2 pedindo autorização."
            Mensagens_Com_Memoria(93) = "93-Intervenção."
            Mensagens_Com_Memoria(94) = "94-VAI_PARA_PASSO pedindo confirmação."
            Mensagens_Com_Memoria(95) = "95-Faltou energia."
            Mensagens_Com_Memoria(96) = "96-Enche máquina com °C acima da permitida também para descarga."
            Mensagens_Com_Memoria(97) = "97-Dosador 1 pedindo Produto."
            Mensagens_Com_Memoria(98) = "98-Ciclo Pausado."
            Mensagens_Com_Memoria(99) = "99-Falhou DF."
            Mensagens_Com_Memoria(100) = "100-Falhou FD."
            Mensagens_Com_Memoria(101) = "101-Lavagem contínua com °C acima da permitida também para descarga."
            Mensagens_Com_Memoria(102) = "102-Ciclo ligado com bomba de circulação desligada."
            Mensagens_Com_Memoria(103) = "103-Ciclo ligado com bomba de pressão desligada."


            ' Unused indexes get empty text, so a latch set there adds only a line break to MSG.
            For i = 104 To 200
                Mensagens_Com_Memoria(i) = ""
            Next

            Mensagens_Sem_Memoria(0) = "Aguardando Temperatura."
            Mensagens_Sem_Memoria(1) = "Homogeneizando a temperatura da máquina."
            Mensagens_Sem_Memoria(2) = "Saidas Digitais/Analógicas em Comando Manual."
            Mensagens_Sem_Memoria(3) = "PLC DESABILITADO."

            ' Only indexes 0 to 3 of the non-latched table have text.
            For i = 4 To 200
                Mensagens_Sem_Memoria(i) = ""
            Next

            'Agora varro os selos e se estiver ligado seto como verdadeiro

            For i = 0 To 200
                ' This loop only sets latches, never clears them, so a one-call Alarme pulse stays
                ' visible until Buzina clears the latch.
                If Alarme(i) Then Alarme_Selo(i) = True
            Next

            ' Example: with Alarmes_Sem_Memoria(0) and Alarme_Selo(49) true, the text is the
            ' waiting-for-temperature line followed by the emergency line, because both tables are
            ' read in the same index pass.
            MSG = String.Empty
            For i = 0 To 200
                If Alarme_Selo(i) Then MSG &= Mensagens_Com_Memoria(i) & vbCrLf
                If Alarmes_Sem_Memoria(i) Then MSG &= Mensagens_Sem_Memoria(i) & vbCrLf
            Next
            ' Up to 16 maintenance entries whose Buzina_Manut flag is set are added after all
            ' alarms, each prefixed with MPREV-.
            For i = 0 To 15
                If Buzina_Manut(i) Then MSG &= "MPREV-" & Msg_Manut(i) & vbCrLf
            Next
            ' Published only after the whole text is built.
            PUBLICA.Alarmes = MSG
        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

    Private Sub SSemMemoria()

        Alarmes_Sem_Memoria(0) = PUBLICA.Alarme_Temperatura
        Alarmes_Sem_Memoria(1) = PUBLICA.Graus_Congela_Controle

        ' True when either the analogue or the digital outputs are under manual command.
        Alarmes_Sem_Memoria(2) = Padrao.C_S_Analog.SA_CMD_Manual Or Padrao.C_S_Digitais.SD_CMD_Manual

    End Sub


    Public Sub Buzina()
        'Para gerar o alarme eu vou ter q varrer todos os selos verificando se tem algum ligado.
        'Depois de aberto o alarme eu tenho q conferir se o alarme é relevante e difere dos alarmes anteriores. Se alarmes diferentes também vai tocar a buzina na variação do selo igual a zero. Para isso eu fuço no Array de selos conferindo pra ver se tem alarme diferente dos já reconhecidos.

        If PUBLICA.Frm_Botao_Alarme _
        Or PUBLICA.Frm_Botao_Cala_Buzina_Recirculo _
        Or PUBLICA.Frm_Botao_Cala_Buzina_Intervencao _
        Or PUBLICA.Dosador_1_Cala_Buzina _
        Or PUBLICA.Dosador_2_Cala_Buzina _
        Or PUBLICA.Tq_Auxiliar_Cala_Buzina Then
            ' Any acknowledge source counts as one press; several set in the same call still add
            ' only one.
            Contador_Reconhece_Alarme += 1
        End If
        ' Clearing the flags here means each setting of a flag is counted once.
        PUBLICA.Frm_Botao_Alarme = False
        PUBLICA.Frm_Botao_Cala_Buzina_Recirculo = False
        PUBLICA.Frm_Botao_Cala_Buzina_Intervencao = False
        PUBLICA.Dosador_1_Cala_Buzina = False
        PUBLICA.Dosador_2_Cala_Buzina = False
        PUBLICA.Tq_Auxiliar_Cala_Buzina = False

        If (Not IHM.Pn_Dosador2_Visivel And Alarme_Selo(91)) _
        Or (Not IHM.Exibe_Painel_Aviso_Recirculo And Alarme_Selo(83)) _
        Or (Not IHM.Pn_Dosador1_Visivel And Alarme_Selo(89)) _
        Or (Not PUBLICA.Intervencao And Alarme_Selo(93)) _
        Or (Not IHM.Painel_TQ_Auxiliar_Visivel And Alarme_Selo(81)) _
        Or (Not IHM.Painel_Reproceso_Visivel And Alarme_Selo(94)) Then
            ' A prompt latch whose panel is hidden, or the intervention latch with intervention
            ' off, jumps straight to state 2. That state clears every latch, not only the prompt.
            Contador_Reconhece_Alarme = 2
        End If

        ' The pause latch and the horn request are dropped as soon as the cycle is no longer
        ' paused, without changing the state.
        If Not PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA And Alarme_Selo(98) Then
            Alarme_Selo(98) = False
            Memoria_Buzina = False
        End If

        Select Case Contador_Reconhece_Alarme
            ' In the armed state every set latch is marked as heard and the horn sounds; with no
            ' latch set nothing changes. The silence timer is kept at zero so a later silence
            ' period starts fresh.
            Case 0
                For I = 0 To 200
                    If Alarme_Selo(I) Then
                        Alarmes_Reconhecidos(I) = True

                        Memoria_Buzina = True
                        Alarme_Ativado = True
                    End If
                Next

                lcont_Reativa_Buzina_Alarmes.Parar()
                lcont_Reativa_Buzina_Alarmes.Zerar()

            Case 1

                Memoria_Buzina = False
                ' Acknowledging when nothing has sounded leads to the clear state on the next
                ' call.
                If Not Alarme_Ativado Then Contador_Reconhece_Alarme = 2

                ' Config_Int(137) is the silence time in seconds. With 0 the horn stays silent
                ' until another press or a new alarm.
                If Config_Int(137) = 0 Then
                    'Buzina contínua, mantenho o contador parado pra não travar o maldito
                    lcont_Reativa_Buzina_Alarmes.Parar()
                    lcont_Reativa_Buzina_Alarmes.Zerar()

                Else
                    lcont_Reativa_Buzina_Alarmes.Iniciar()
                    ' Example: with a value of 30, state 0 returns 30 s after acknowledgement and
                    ' sounds the horn again if any latch is still set.
                    If lcont_Reativa_Buzina_Alarmes.Segundos >= Config_Int(137) Then
                        lcont_Reativa_Buzina_Alarmes.Parar()
                        Contador_Reconhece_Alarme = 0
                    End If

                End If


                ' A set latch not marked as heard forces the clear state, and it then sounds again
                ' in state 0 two calls later if it is latched again. A cleared latch loses its
                ' mark, so if it comes back it counts as new.
                For I = 0 To Alarme_Selo.Length - 1
                    If Alarme_Selo(I) Then
                        If Not Alarmes_Reconhecidos(I) Then Contador_Reconhece_Alarme = 2
                    Else
                        Alarmes_Reconhecidos(I) = False
                    End If
                Next

            ' Stops the timer, clears the flags and clears every latch; latches whose Alarme entry
            ' is still true are set again by the next SMensagens pass.
            Case 2
                lcont_Reativa_Buzina_Alarmes.Parar()
                lcont_Reativa_Buzina_Alarmes.Zerar()
                Memoria_Buzina = False
                Alarme_Ativado = False
                Pediu_Descarga_Graus = False

                For I = 0 To Alarme_Selo.Length - 1
                    Alarme_Selo(I) = False
                Next

                ' Passing through 3 gives one idle call before re-arming.
                Contador_Reconhece_Alarme = 3

            ' Also covers a press made in state 2 or 3, which pushes the counter to 3 or 4.
            Case Is >= 3
                Contador_Reconhece_Alarme = 0

        End Select

        ' The horn also sounds while the end-of-cycle form is shown or a maintenance horn is
        ' requested, whatever the acknowledgement state.
        PUBLICA.Saida_Buzina = Memoria_Buzina Or IHM.Exibe_Frm_Fim_Ciclo Or Buzina_Manut_Toca

    End Sub

End Class

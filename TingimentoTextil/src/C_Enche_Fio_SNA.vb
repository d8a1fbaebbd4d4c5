' Controls filling the machine with water and shows the fill state on the home screen. SEF_SNA
' runs each scan and latches whether the working level was reached, using the level inputs that
' the level step selects. It delays that latch with a counter before setting
' PUBLICA.Maquina_Nivel_De_Trabalho. It then merges the manual button and the recipe fill
' operation into PUBLICA.Liga_Enche_Maquina, and marks the recipe step done in the database once
' the level is reached. SSinalizacao keeps retentive fixed-level flags from the same inputs and
' paints the level label and fill button, reading the fill requests through Enche_Maquina.
Imports Padrao
Imports ADODB
Public Class C_Enche_Fio_SNA

    Dim Sql As String
    Dim Erro As String
    ''' <summary>
    ''' Delays publishing the working level after the latch sets; its limit is Config_Int(44)
    ''' seconds.
    ''' </summary>
    Private lcont_Ret_Nivel_Trabalho As New FB_Contador(False)
    Public Enche_Manual As Boolean
    Public Enche_Automatico As Boolean
    ''' <summary>
    ''' The level checks below only ever set this latch, and only draining or the cycle turning off
    ''' clears it, so a level input dropping out does not cancel the working level.
    ''' </summary>
    Private Nivel_Trabalho_Atingido As Boolean
    Private Memoria_Ciclo_Ligado As Boolean
    Private Memoria_Enche_Maquina As Boolean
    Private Finaliza_Operacao As Boolean
    ''' <summary>
    ''' Records that the fill began with machine pressure at or below 0.2; the fill output stays off
    ''' until this is set.
    ''' </summary>
    Private Memoria_Iniciou_Enche_Pressao_OK As Boolean
    ''' <summary>
    ''' Times an active fill or transfer operation; passing Config_Int(96) seconds raises
    ''' Alarme(47).
    ''' </summary>
    Private lcont_T_Falha_Enche As New FB_Contador(False)


    Public Sub SEF_SNA()

        '------------------------------------------------------------------. VERIFICA SE MAQUINA JA ATINGIU O NIVEL DE TRABALHO
        Select Case Enche_Maquina.Nivel_Enche_Maquina_Passo
            ' With step 0, PUBLICA.Partida_Nivel_Enchimento picks which inputs count, and higher
            ' levels accept fewer inputs; e.g. level 3 is met by input 44 or 45 but not by 43
            ' alone.
            Case 0 '. MANUAL OU INIÇIALIZANDO
                If PUBLICA.Partida_Nivel_Enchimento = 1 And (ED_PROJETO(42) = True Or ED_PROJETO(34) = True Or ED_PROJETO(43) = True Or
                    ED_PROJETO(44) = True Or ED_PROJETO(45) = True) Then

                    Nivel_Trabalho_Atingido = True

                End If
                If PUBLICA.Partida_Nivel_Enchimento = 2 And (ED_PROJETO(43) = True Or ED_PROJETO(44) = True Or ED_PROJETO(45) = True) Then

                    Nivel_Trabalho_Atingido = True

                End If
                If PUBLICA.Partida_Nivel_Enchimento = 3 And (ED_PROJETO(44) = True Or ED_PROJETO(45) = True) Then

                    Nivel_Trabalho_Atingido = True

                End If
                If PUBLICA.Partida_Nivel_Enchimento = 4 And ED_PROJETO(45) = True Then

                    Nivel_Trabalho_Atingido = True

                End If
            ' Steps 1 to 4 use the same input sets as Partida levels 1 to 4: step 1 accepts inputs
            ' 42, 34, 43, 44 or 45, and step 4 accepts only 45.
            Case 1 '. CRUA, BATCH, ABERTURA, PESAGEM
                If ED_PROJETO(42) = True Or ED_PROJETO(34) = True Or ED_PROJETO(43) = True Or
                    ED_PROJETO(44) = True Or ED_PROJETO(45) = True Then

                    Nivel_Trabalho_Atingido = True

                End If
            Case 2 '. ALVEJAMENTO
                If ED_PROJETO(43) = True Or ED_PROJETO(44) = True Or ED_PROJETO(45) = True Then

                    Nivel_Trabalho_Atingido = True

                End If
            Case 3 '. TINGIMENTO
                If ED_PROJETO(44) = True Or ED_PROJETO(45) = True Then

                    Nivel_Trabalho_Atingido = True

                End If
            Case 4 '. ESPECIAL
                If ED_PROJETO(45) = True Then

                    Nivel_Trabalho_Atingido = True

                End If
            ' Any other step value counts as reached at once and sets the public flag without the
            ' delay.
            Case Else
                Nivel_Trabalho_Atingido = True
                PUBLICA.Maquina_Nivel_De_Trabalho = True 'COLOQUEI PARA VALER NIVEL TRABALHO SE NAO TIVER SELECIONADO NENHUM NIVEL TBB-12
                lcont_Ret_Nivel_Trabalho.Parar()
                lcont_Ret_Nivel_Trabalho.Zerar()

        End Select

        ' The flag goes true only after the latch has held for Config_Int(44) seconds. The counter
        ' is then zeroed and restarts next scan, but nothing in this branch clears the flag, so it
        ' stays true while the latch holds.
        If Nivel_Trabalho_Atingido = True Then
            lcont_Ret_Nivel_Trabalho.Iniciar()
            If lcont_Ret_Nivel_Trabalho.Segundos >= Config_Int(44) Then
                lcont_Ret_Nivel_Trabalho.Parar()
                lcont_Ret_Nivel_Trabalho.Zerar()
                PUBLICA.Maquina_Nivel_De_Trabalho = True
            End If
        Else
            lcont_Ret_Nivel_Trabalho.Parar()
            lcont_Ret_Nivel_Trabalho.Zerar()
            PUBLICA.Maquina_Nivel_De_Trabalho = False
        End If

        '. RESET NIVEL DE TRABALHO DA MAQUINA
        If PUBLICA.Liga_Descarga_Maquina = True Or PUBLICA.CICLO_STATUS_LIGADO = False Then
            ' Draining or stopping the cycle drops both latch and flag, so the next fill must
            ' reach the level again.
            Nivel_Trabalho_Atingido = False
            PUBLICA.Maquina_Nivel_De_Trabalho = False
            lcont_Ret_Nivel_Trabalho.Parar()
            lcont_Ret_Nivel_Trabalho.Zerar()
        End If

        ' Placed after the reset, so input 55 forces the working level true even while draining or
        ' with the cycle off.
        If ED_PROJETO(55) = True Then '. NIVEL DE TRABALHO QUANDO CONFIGURADO E NO CICLO
            PUBLICA.Maquina_Nivel_De_Trabalho = True
        End If
        '------------------------------------------------------------------. TLADA MANUAL ENCHE MAQUINA
        If PUBLICA.CICLO_STATUS_LIGADO = False Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Then
            ' Manual fill is honoured only with the cycle off or waiting, and input 34 cancels a
            ' pending request.
            If ED_PROJETO(34) = True Then
                PUBLICA.Frm_Botao_Enche_Maquina = False
            End If
            If PUBLICA.Frm_Botao_Enche_Maquina = True Then
                Enche_Manual = True
            Else
                Enche_Manual = False
            End If
        Else
            ' While the cycle runs outside the waiting state, the manual request is dropped and
            ' only the recipe operation can fill.
            PUBLICA.Frm_Botao_Enche_Maquina = False
            Enche_Manual = False
        End If
        '------------------------------------------------------------------. RESET TLADA MANUAL DE ENCHIMENTO DA MAQUINA
        If PUBLICA.CICLO_STATUS_LIGADO = True And Memoria_Ciclo_Ligado = False Then '. COLOQUEI PARA RESETAR TLADA ENCHE MAQUINA SEA OCICLO FOR LIGADO TBB-12
            ' On the scan the cycle turns on, the button is cleared once; presses made later
            ' during a wait are kept.
            Memoria_Ciclo_Ligado = True
            PUBLICA.Frm_Botao_Enche_Maquina = False
        End If
        If PUBLICA.CICLO_STATUS_LIGADO = False Then
            Memoria_Ciclo_Ligado = False
        End If

        '------------------------------------------------------------------. ENCHE AUTOMATICO
        If PUBLICA.OPERACAO_Enche_Maquina = True Then
            ' Requests the fill on the first scan of the operation; reaching the working level
            ' ends the request and marks the operation for finishing.
            If Memoria_Enche_Maquina = False Then
                Enche_Automatico = True
                Memoria_Enche_Maquina = True
            End If
            If PUBLICA.Maquina_Nivel_De_Trabalho = True Then
                Enche_Automatico = False
                Finaliza_Operacao = True
            End If
        Else
            Memoria_Enche_Maquina = False
            Finaliza_Operacao = False
        End If

        If Finaliza_Operacao = True Then

            ' Because the operation is cleared here, the block below takes its Else branch on this
            ' same scan unless a transfer is active, and the next scan resets Finaliza_Operacao.
            PUBLICA.OPERACAO_Enche_Maquina = False
            Try
                ' Sets Boole_7 on the row for the current step whose Varchar_17 is ENCHE MAQUINA,
                ' then sets IHM.Preenche_Trw_Carregado. A database failure skips that flag and
                ' only keeps the message in Erro.
                Sql = "UPDATE tbplc_programa SET Boole_7 = 1 WHERE Int_4 = "
                Sql &= PUBLICA.Passo_Atual & " and Varchar_17 = 'ENCHE MAQUINA'"
                BD_Tint.oConn.Execute(Sql)
                IHM.Preenche_Trw_Carregado = True
            Catch ex As Exception
                Erro = ex.Message
            End Try
        End If

        If PUBLICA.OPERACAO_Enche_Maquina = True Or PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True Then
            ' A pause, a wait, or the GEF block (when Config_Boole(36) enables it) holds the fill
            ' off and zeroes the failure timer. Otherwise the fill is requested every scan,
            ' whatever the one-shot above did.
            If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Or (GEF.Enche_Maquina_Bloqueia = True And Config_Boole(36) = True) Then
                lcont_T_Falha_Enche.Parar()
                lcont_T_Falha_Enche.Zerar()
                Enche_Automatico = False
            Else
                lcont_T_Falha_Enche.Iniciar()
                Enche_Automatico = True
            End If
            ' Alarme(47) stays set until neither operation is active, because only the Else branch
            ' clears it.
            If lcont_T_Falha_Enche.Segundos > Config_Int(96) Then
                Alarme(47) = True
                lcont_T_Falha_Enche.Parar()
            End If
        Else
            Alarme(47) = False
            Enche_Automatico = False
            lcont_T_Falha_Enche.Parar()
            lcont_T_Falha_Enche.Zerar()
        End If
        '------------------------------------------------------------------. LIGA ENCHIMENTO
        If Enche_Manual = True Or Enche_Automatico = True Then
            PUBLICA.Liga_Enche_Maquina = True
        Else
            PUBLICA.Liga_Enche_Maquina = False
            Memoria_Iniciou_Enche_Pressao_OK = False
        End If
        ' The pressure latch sets only while a fill is requested at 0.2 or less. E.g. a request at
        ' 0.5 keeps the output off until pressure falls to 0.2, and a later rise does not stop it.
        If PUBLICA.Liga_Enche_Maquina = True And PUBLICA.Pressao_Atual_Maquina <= 0.2 Then
            Memoria_Iniciou_Enche_Pressao_OK = True
        End If
        ' Inputs 0 and 1 must both be on for the fill output; they gate it without clearing the
        ' pressure latch.
        If ED_PROJETO(0) = False Or ED_PROJETO(1) = False Or Memoria_Iniciou_Enche_Pressao_OK = False Then
            PUBLICA.Liga_Enche_Maquina = False
        End If
        '------------------------------------------------------------------.

    End Sub

    Public Sub SSinalizacao()

        Try
            ' Each level input latches a retentive flag that stays set after the input goes off,
            ' so the label keeps the last level seen.
            If ED_PROJETO(42) = True Then
                RETENTIVOS.Nivel_Fixo_1 = True
            End If
            If ED_PROJETO(43) = True Then
                RETENTIVOS.Nivel_Fixo_2 = True
            End If
            If ED_PROJETO(44) = True Then
                RETENTIVOS.Nivel_Fixo_3 = True
            End If
            If ED_PROJETO(45) = True Then
                RETENTIVOS.Nivel_Fixo_4 = True
            End If

            ' A lower input clears the higher flags, so the lowest active input wins. E.g. with 42
            ' and 43 both on, only Nivel_Fixo_1 stays set and the label reads Nível 1.
            If ED_PROJETO(42) = True Or ED_PROJETO(43) = True Or ED_PROJETO(44) = True Then
                RETENTIVOS.Nivel_Fixo_4 = False
            End If
            If ED_PROJETO(42) = True Or ED_PROJETO(43) = True Then
                RETENTIVOS.Nivel_Fixo_3 = False
            End If
            If ED_PROJETO(42) = True Then
                RETENTIVOS.Nivel_Fixo_2 = False
            End If

            ' Draining clears every flag unless input 56 is on.
            If PUBLICA.Liga_Descarga_Maquina = True And ED_PROJETO(56) = False Then
                RETENTIVOS.Nivel_Fixo_1 = False
                RETENTIVOS.Nivel_Fixo_2 = False
                RETENTIVOS.Nivel_Fixo_3 = False
                RETENTIVOS.Nivel_Fixo_4 = False
            End If

            If RETENTIVOS.Nivel_Fixo_4 = True Then
                FRM_Home.Lbl_Nivel_Maquina_Fio.Text = "Nível 4"
            ElseIf RETENTIVOS.Nivel_Fixo_3 = True Then
                FRM_Home.Lbl_Nivel_Maquina_Fio.Text = "Nível 3"
            ElseIf RETENTIVOS.Nivel_Fixo_2 = True Then
                FRM_Home.Lbl_Nivel_Maquina_Fio.Text = "Nível 2"
            ElseIf RETENTIVOS.Nivel_Fixo_1 = True Then
                FRM_Home.Lbl_Nivel_Maquina_Fio.Text = "Nível 1"
            Else
                FRM_Home.Lbl_Nivel_Maquina_Fio.Text = "Máquina Sem Nível"
            End If


            ' Uses the fill requests rather than Liga_Enche_Maquina. Yellow means a request
            ' waiting for pressure above 0.2 to drop; red means a request at 0.2 or below, even if
            ' inputs 0 or 1 hold the output off.
            If (Enche_Maquina.Enche_Manual = True Or Enche_Maquina.Enche_Automatico = True) And PUBLICA.Pressao_Atual_Maquina > 0.2 Then
                BTN_Fixo_Home(9).Text = "E.Máquina" & vbCrLf & "Pressão"
                BTN_Fixo_Home(9).BackColor = Color.Yellow
                BTN_Fixo_Home(9).ForeColor = Color.Blue
            ElseIf Enche_Maquina.Enche_Manual = True Or Enche_Maquina.Enche_Automatico = True Then
                BTN_Fixo_Home(9).Text = "Enche" & vbCrLf & "Máquina"
                BTN_Fixo_Home(9).BackColor = Color.Red
                BTN_Fixo_Home(9).ForeColor = Color.White
            Else
                BTN_Fixo_Home(9).Text = "Enche" & vbCrLf & "Máquina"
                BTN_Fixo_Home(9).BackColor = Cor_Fundo_Desligado
                BTN_Fixo_Home(9).ForeColor = Cor_Letra_Desligado
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try


    End Sub

End Class

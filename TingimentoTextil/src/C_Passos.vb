''' <summary>
''' Tracks the current step of a running program whose rows in tbplc_programa are matched to the
''' step by Int_4, and mirrors that step on FRM_Home. SPassos is the per-pass entry point. It first
''' runs SInicializa_Passos, which reacts to a step change by restarting the step timer and
''' restoring pump and molinelo speeds. It then runs SFinaliza_Passos, which advances
''' PUBLICA.Passo_Atual once the step's rows are flagged in Boole_7, and finally syncs the timer
''' with PUBLICA.Tempo_Decorrido_Passo and formats it into Passo_HMS. SPassos_IHM separately paints
''' the step label, the tree highlight and button 5, and lets the operator jump to a tree node while
''' paused, with coordination running through shared PUBLICA and IHM flags and the database.
''' </summary>
Public Class C_Passos

    'Temporarios
    ' LOCALs - Locais
    Private lcont_Tempo_Do_Passo As New Padrao.FB_Contador(False)

    ''' <summary>
    ''' Turns the step timer's seconds into the hour, minute and second outputs and the Passo_HMS
    ''' text in SPassos.
    ''' </summary>
    Dim FORMATA_TEMPO As New Padrao.FB_Formata_HMS

    ''' <summary>
    ''' Pump speed recovered when the step moves backwards, taken from the nearest earlier
    ''' 'VELOCIDADE BOMBA CIRCULACAO' row or, failing that, from VelBombaPrograma.
    ''' </summary>
    Dim VelBombaAnterior As Integer
    ''' <summary>
    ''' Kept between calls and never reset, so when no earlier molinelo row exists the last value
    ''' found is published again.
    ''' </summary>
    Dim VelMolineloAnterior As Integer

    ''' <summary>
    ''' Pump speed read from Int_9 at step 1, and the fallback when a backwards jump finds no
    ''' pump-speed row.
    ''' </summary>
    Dim VelBombaPrograma As Integer

    'Saidas
    Public Passo_HMS As String = String.Empty
    Dim Passo_H As Integer
    Dim Passo_M As Integer
    Dim Passo_S As Integer

    ''' <summary>
    ''' Text of the highlighted tree node, set only while the cycle runs unpaused.
    ''' </summary>
    Public Passo_Nome As String = ""
    Dim Index_Atual As Integer
    ''' <summary>
    ''' Index of the node last painted red, so its colours can be put back to Lavender and black
    ''' when another node is chosen.
    ''' </summary>
    Dim Index_Do_No_Anterior As Integer

    'Locais
    Private Sql As String = String.Empty
    'Erros
    Dim Erro As String

    '******************************************************************

    Sub SPassos()
        Try


            ' Initialisation must run before finalisation: SFinaliza_Passos may advance
            ' Passo_Atual, and the next pass's SInicializa_Passos then sees the change against
            ' Passo_Anterior_Inicio_Do_Passo.
            Call SInicializa_Passos()
            Call SFinaliza_Passos()

            If Not PUBLICA.CICLO_STATUS_LIGADO Then
                PUBLICA.Passo_Atual = 0
            End If

            ' With the cycle off, or after a jump made with the enter-step button, timing restarts
            ' from zero, and Iniciar below starts the counter again.
            If PUBLICA.CICLO_STATUS_LIGADO = False Or
               PUBLICA.Frm_Botao_Entra_No_Passo = True Then
                lcont_Tempo_Do_Passo.Parar()
                lcont_Tempo_Do_Passo.Zerar()
            End If

            lcont_Tempo_Do_Passo.Iniciar()

            ' Primeiro_Scan decides the direction of the sync. When it is true the counter is
            ' saved to PUBLICA.Tempo_Decorrido_Passo in minutes. Otherwise the counter is loaded
            ' back from it, e.g. a stored 2.5 becomes 150 seconds.
            If PUBLICA.Primeiro_Scan = True Then
                PUBLICA.Tempo_Decorrido_Passo = lcont_Tempo_Do_Passo.Segundos / 60
            Else
                lcont_Tempo_Do_Passo.Segundos = PUBLICA.Tempo_Decorrido_Passo * 60
            End If

            ' Passes the counter's seconds with the '00H', '00M' and '00S' patterns, and the
            ' results come back in Passo_H, Passo_M, Passo_S and Passo_HMS.
            With FORMATA_TEMPO
                .SFormata_Segundos_Em_HMS(lcont_Tempo_Do_Passo.Segundos,
                                          Passo_H,
                                          "00H",
                                          Passo_M,
                                          "00M",
                                          Passo_S, "00S",
                                          Passo_HMS)

            End With


        Catch ex As Exception
            ' Errors are only stored in Erro, and the rest of the pass is skipped.
            Erro = ex.Message
        End Try
    End Sub
    Sub SPassos_IHM()
        Try

            ' Reads Passo_HMS through the Passos instance rather than Me, so the label shows that
            ' object's timer.
            FRM_Home.Lbl_Passo.Text = "Passo " & PUBLICA.Passo_Atual & " de " & PUBLICA.Total_De_Passos & " - " & Passos.Passo_HMS

            If PUBLICA.CICLO_STATUS_LIGADO = True And
               PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then

                ' Tree children are zero-based, so step 3 selects Nodes(1).Nodes(2). Step 0 would
                ' give -1 and is clamped to the first child.
                Index_Atual = PUBLICA.Passo_Atual - 1

                If Index_Atual <= 0 Then
                    Index_Atual = 0
                End If

                ' Skipped once the step passes Total_De_Passos.
                If PUBLICA.Passo_Atual <= PUBLICA.Total_De_Passos Then

                    FRM_Home.trvw_Prog_Carregado.SelectedNode = FRM_Home.trvw_Prog_Carregado.Nodes(1).Nodes(Index_Atual)
                    FRM_Home.trvw_Prog_Carregado.SelectedNode.BackColor = Color.Red
                    FRM_Home.trvw_Prog_Carregado.SelectedNode.ForeColor = Color.Yellow
                    Index_Do_No_Anterior = FRM_Home.trvw_Prog_Carregado.SelectedNode.Index
                    Passo_Nome = FRM_Home.trvw_Prog_Carregado.SelectedNode.Text

                End If

            End If

            ' If the parent group node has been painted red, it is returned to the normal colours.
            If FRM_Home.trvw_Prog_Carregado.Nodes(1).BackColor = Color.Red Then
                FRM_Home.trvw_Prog_Carregado.Nodes(1).BackColor = Color.Lavender
                FRM_Home.trvw_Prog_Carregado.Nodes(1).ForeColor = Color.Black
            End If

            ' A jump is accepted only while paused. Otherwise the Else branch clears the button
            ' flag, so a press made while running is dropped.
            If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True Then

                If PUBLICA.Frm_Botao_Entra_No_Passo = True Then

                    PUBLICA.Frm_Botao_Entra_No_Passo = False

                    ' Hides and releases the intervention panel, if it is showing, before
                    ' switching step.
                    If IsNothing(Modulo_Principal.PNEL_Intervencao) = False Then
                        If Modulo_Principal.PNEL_Intervencao.Visible = True Then
                            Modulo_Principal.PNEL_Intervencao.Visible = False
                            Modulo_Principal.PNEL_Intervencao = Nothing
                        End If
                    End If

                    PUBLICA.Frm_Botao_Ciclo_Pausa = True

                    ' The selected node's Tag holds fields separated by '£', and the second field
                    ' is converted implicitly into the target step number.
                    Dim Vet_Passo() As String = FRM_Home.trvw_Prog_Carregado.SelectedNode.Tag.ToString().Split("£"c)

                    PUBLICA.Passo_Atual = Vet_Passo(1)
                    Historico.Memoria_Entra_No_Passo = True

                    ' Un-highlights the previously painted node, marks the newly selected one, and
                    ' remembers its index for the next switch.
                    FRM_Home.trvw_Prog_Carregado.Nodes(1).Nodes(Index_Do_No_Anterior).BackColor = Color.Lavender
                    FRM_Home.trvw_Prog_Carregado.Nodes(1).Nodes(Index_Do_No_Anterior).ForeColor = Color.Black

                    FRM_Home.trvw_Prog_Carregado.SelectedNode.BackColor = Color.Red
                    FRM_Home.trvw_Prog_Carregado.SelectedNode.ForeColor = Color.Yellow

                    Index_Do_No_Anterior = FRM_Home.trvw_Prog_Carregado.SelectedNode.Index

                End If

            Else
                PUBLICA.Frm_Botao_Entra_No_Passo = False
            End If

            ' Dots show when the cycle is off or waiting, yellow 'Entra no passo (Pausar)' shows
            ' while running, and plain 'Entra no passo' shows while paused.
            If PUBLICA.CICLO_STATUS_LIGADO = False Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Then
                BTN_Fixo_Home(5).Text = "........."
                BTN_Fixo_Home(5).BackColor = Cor_Fundo_Operacao
                BTN_Fixo_Home(5).ForeColor = Cor_Letra_Operacao
            Else
                If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then
                    BTN_Fixo_Home(5).Text = "Entra no passo" & Chr(13) & Chr(10) & "(Pausar)"
                    BTN_Fixo_Home(5).BackColor = Color.Yellow
                    BTN_Fixo_Home(5).ForeColor = Color.Black
                Else
                    BTN_Fixo_Home(5).Text = "Entra no passo"
                    BTN_Fixo_Home(5).BackColor = Cor_Fundo_Operacao
                    BTN_Fixo_Home(5).ForeColor = Cor_Letra_Operacao
                End If
            End If




        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub
    Private Sub SInicializa_Passos()
        Dim Recordset As New ADODB.Recordset
        Try

            ' This guard applies only when Primeiro_Scan is true: nothing is done if the step is
            ' unchanged, the cycle is off, paused or waiting, or the step is 0. With Primeiro_Scan
            ' false the full initialisation runs on every call.
            If (PUBLICA.Passo_Anterior_Inicio_Do_Passo = PUBLICA.Passo_Atual Or
              PUBLICA.CICLO_STATUS_LIGADO = False Or
              PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True Or
              PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Or
              PUBLICA.Passo_Atual = 0) And
              PUBLICA.Primeiro_Scan = True Then
                Exit Sub
            End If

            ' A new step restarts the step timer from zero.
            If PUBLICA.Passo_Anterior_Inicio_Do_Passo <> PUBLICA.Passo_Atual Then
                lcont_Tempo_Do_Passo.Parar()
                lcont_Tempo_Do_Passo.Zerar()
                lcont_Tempo_Do_Passo.Iniciar()
            End If
            ' Clears Boole_7 on the current step's rows so SFinaliza_Passos waits for them to be
            ' flagged again, and resets the tank-fill write flag.
            If PUBLICA.Primeiro_Scan = True Then
                Tanque_Auxiliar.Memoria_Escreve_No_Banco_Final_Operacao_Enche_tq = False

                BD_Tint.oConn.Execute("UPDATE tbplc_programa SET Boole_7 = 0" &
                                      " WHERE Int_4 = " & PUBLICA.Passo_Atual)
            End If

            '--------------------------------------------------------------------------------------

            If PUBLICA.Passo_Atual = 1 Then

                ' Takes Int_9 from the first row returned for the whole table, and that value
                ' becomes both the pump speed and VelBombaPrograma.
                Recordset.Open("SELECT Int_9 FROM tbplc_programa", BD_Tint.oConn)

                If Recordset.RecordCount > 0 Then

                    PUBLICA.Bomba_Circulacao_Rpm_Passo = Recordset.Fields("Int_9").Value

                    VelBombaPrograma = PUBLICA.Bomba_Circulacao_Rpm_Passo

                End If

                ' State 1 means open. Closing it lets the same Recordset be reopened by the next
                ' query.
                If Recordset.State = 1 Then
                    Recordset.Close()
                End If

            End If

            ' Only a backwards move to a step above 1 restores speeds. Example: going from step 6
            ' back to 4, with pump rows at steps 2 and 4, the pump query (Int_4 <= 4, descending)
            ' takes step 4's Varchar_8, while the molinelo query (Int_4 < 4) looks only at steps 1
            ' to 3.
            If PUBLICA.Passo_Atual < PUBLICA.Passo_Anterior_Inicio_Do_Passo And PUBLICA.Passo_Atual > 1 Then

                Sql = "SELECT Int_4, Varchar_8 FROM tbplc_programa"

                Sql += " WHERE Int_4 <= " & PUBLICA.Passo_Atual

                Sql += " AND Varchar_17 = 'VELOCIDADE BOMBA CIRCULACAO' ORDER BY Int_4 DESC;"

                Recordset.Open(Sql, BD_Tint.oConn)

                If Recordset.RecordCount > 0 Then

                    ' Val reads the leading numeric part of the text, so text with no leading
                    ' number gives 0.
                    VelBombaAnterior = Val(Recordset.Fields("Varchar_8").Value)


                Else
                    VelBombaAnterior = VelBombaPrograma
                End If

                If Recordset.State = 1 Then
                    Recordset.Close()
                End If


                Sql = "SELECT Varchar_8 FROM tbplc_programa"

                Sql += " WHERE Int_4 < " & PUBLICA.Passo_Atual

                Sql += " AND Varchar_17 = 'VELOCIDADE MOLINELOS INT.' ORDER BY Int_4 DESC;"

                Recordset.Open(Sql, BD_Tint.oConn)

                If Recordset.RecordCount > 0 Then

                    VelMolineloAnterior = Val(Recordset.Fields("Varchar_8").Value)

                End If

                If Recordset.State = 1 Then
                    Recordset.Close()
                End If

                PUBLICA.Bomba_Circulacao_Rpm_Passo = VelBombaAnterior
                PUBLICA.Molinelos_Mpm_Do_Passo = VelMolineloAnterior

            End If


            ' Runs Nome_das_Operacoes' own step initialisation once the speeds above are in
            ' PUBLICA.
            Call Nome_das_Operacoes.SInicializa_Passos()

            ' Recording the step last started gives the change tests above their comparison value
            ' on the next call.
            PUBLICA.Passo_Anterior_Inicio_Do_Passo = PUBLICA.Passo_Atual

        Catch ex As Exception
            Erro = ex.Message
            ' Unlike the other methods, failures here also show a message box.
            MsgBox("Sub Passos SInicializa_Passos - " & ex.Message)
        End Try

    End Sub
    Private Sub SFinaliza_Passos()

        ' Nothing advances while the cycle is off, paused or waiting, or while the end-of-cycle
        ' form is pending.
        If PUBLICA.CICLO_STATUS_LIGADO = False Or
           PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True Or
           PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Or
           IHM.Exibe_Frm_Fim_Ciclo = True Then
            Exit Sub
        End If

        Try
            Dim Sql2 As String
            Dim Sql3 As String

            ' Sql finds the current step's rows with both Boole_5 and Boole_7 set, Sql2 counts the
            ' rows with Boole_7 set, and Sql3 counts all of the step's rows.
            Sql = "SELECT * FROM tbplc_programa" &
                  " WHERE Int_4 = " & PUBLICA.Passo_Atual

            Sql += " AND Boole_5 = 1" &
                   " AND Boole_7 = 1;"

            Sql2 = "SELECT * FROM tbplc_programa" &
                  " WHERE Boole_7 = 1" &
                  " AND Int_4 = " & PUBLICA.Passo_Atual & ";"

            Sql3 = "SELECT * FROM tbplc_programa" &
            " WHERE Int_4 = " & PUBLICA.Passo_Atual & ";"

            Dim RsPasso As ADODB.Recordset = BD_Tint.oConn.Execute(Sql)
            Dim Passo_Concluido As Boolean = RsPasso.RecordCount > 0
            RsPasso.Close()
            ' A single row with both flags set is enough to mark every row of the step done and
            ' move on.
            If Passo_Concluido Then

                Sql = "UPDATE tbplc_programa SET Boole_7 = 1" &
                      " WHERE Int_4 = " & PUBLICA.Passo_Atual & ";"

                BD_Tint.oConn.Execute(Sql)

                PUBLICA.Passo_Atual += 1

                IHM.Preenche_Trw_Carregado = True

            Else

                Dim RsFeitos As ADODB.Recordset = BD_Tint.oConn.Execute(Sql2)
                Dim RsTodos As ADODB.Recordset = BD_Tint.oConn.Execute(Sql3)
                ' Otherwise the step advances only when every row is flagged, e.g. 3 of 3. A step
                ' with no rows gives 0 = 0 and is also passed.
                Dim Todos_Feitos As Boolean = RsFeitos.RecordCount = RsTodos.RecordCount
                RsFeitos.Close()
                RsTodos.Close()
                If Todos_Feitos Then

                    PUBLICA.Passo_Atual += 1

                    IHM.Preenche_Trw_Carregado = True

                End If
            End If

            ' Past the last step, the step returns to 0 and the end-of-cycle form is requested.
            ' That flag then makes this method exit early until it is cleared.
            If PUBLICA.Passo_Atual > PUBLICA.Total_De_Passos Then

                PUBLICA.Passo_Atual = 0

                IHM.Exibe_Frm_Fim_Ciclo = True

            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
End Class

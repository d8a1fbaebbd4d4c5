' Refreshes the home screen's recirculation warning panel and the status buttons and labels for
' the mesh circulation pump and the turbo pump with differential control. Each routine reads
' shared state from PUBLICA, Bomba_De_Circulacao and this class's Bomba_Liga, Bomba_FD and
' Bomba_DF flags, and writes to control text, colors and visibility. The only state written
' outside the controls is the pair of recirculation alarm flags in SExibe_Avisos. Captions come
' from Idiomas.Palavra, with the index picked by the language string in Config_Varchar(20):
' "English", "Español", or a default set for anything else. Each routine catches any exception
' into Erro, so a failure leaves that screen refresh only partly applied.
Partial Public Class C_IHM





    ''' <summary>
    ''' The 60-second hide of the confirm button depends on this routine being called repeatedly,
    ''' because the counter is only compared against 60 when a call reaches that check.
    ''' </summary>
    Private Sub SExibe_Avisos()
        Try


            ' Runs first on every call, before the recirculation message and panel are touched,
            ' whether or not a warning is shown.
            SFim_Ciclo()


            ' The message is copied on every call, even while the panel is hidden.
            FRM_Home.Lbl_Recirculo_Msg.Text = PUBLICA.Tarefa_Recirculo

            ' While the warning condition holds, the alarm flag is raised and the silence-button
            ' flag is cleared on each call.
            If Exibe_Painel_Aviso_Recirculo = True Then

                PUBLICA.ALARME_Recirculo = True
                PUBLICA.Frm_Botao_Cala_Buzina_Recirculo = False

                ' Position, size and z-order are applied only on the hidden-to-visible transition,
                ' so a panel that is already showing is not moved or brought forward again.
                If FRM_Home.Pn_Recirculo.Visible = False Then

                    With FRM_Home.Pn_Recirculo
                        .Visible = True
                        .Location = New System.Drawing.Point(578, 442)
                        .Size = New System.Drawing.Size(430, 200)

                        .BringToFront()
                    End With

                End If

            Else
                ' When the condition clears, the panel is hidden and the silence flag cleared, but
                ' ALARME_Recirculo is left as it was.
                FRM_Home.Pn_Recirculo.Visible = False
                PUBLICA.Frm_Botao_Cala_Buzina_Recirculo = False
            End If



            '....TEXTO DO BOTÃO  ALARME RECIRCULACAO ATIVO 
            If FRM_Home.BTN_Confirma_Recirc_Esp.Visible = True Then
                ' Iniciar runs on every refresh while the button is visible. The button is hidden
                ' on the first refresh at which Segundos has reached 60.
                lcont_Esconde_TXT_PN_Recirculo.Iniciar()

                If lcont_Esconde_TXT_PN_Recirculo.Segundos >= 60 Then

                    lcont_Esconde_TXT_PN_Recirculo.Parar()
                    FRM_Home.BTN_Confirma_Recirc_Esp.Visible = False
                End If
            Else
                ' Whenever the button is not visible, however it was hidden, the counter is
                ' stopped and Zerar is called before the button can show again.
                lcont_Esconde_TXT_PN_Recirculo.Parar()
                lcont_Esconde_TXT_PN_Recirculo.Zerar()
            End If

        Catch ex As Exception
            ' Only the message is kept. The remaining steps of this refresh are skipped.
            Erro = ex.Message
        End Try
    End Sub





    ''' <summary>
    ''' Three states for BTN_Bomba(6): running with the delayed minimum-level flag set gets the "on"
    ''' colors, running without it gets the alert colors and a different caption, and anything else
    ''' gets the "off" colors. The first and last branches build identical captions, so only the
    ''' colors tell running from stopped.
    ''' </summary>
    Private Sub SBomba_Circulacao_Malha()
        Try


            Dim EN_ES_AL As String


            ' Uses the same Bomba_RPM_Saida as LBL_Bomba(1) in the turbo routine, so both labels
            ' show the same value.
            LBL_Bomba(2).Text = Bomba_RPM_Saida & " RPM"


            If Bomba_Liga(2) = True And PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado = True Then

                ' The language is re-read inside each branch, so a change to Config_Varchar(20)
                ' shows up on the next refresh.
                EN_ES_AL = Config_Varchar(20)
                Select Case EN_ES_AL
                    Case "English"
                        BTN_Bomba(6).Text = Idiomas.Palavra(129) + vbNewLine + Idiomas.Palavra(21)
                    Case "Español"
                        BTN_Bomba(6).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(132)
                    Case Else
                        BTN_Bomba(6).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(137)
                End Select

                BTN_Bomba(6).BackColor = Cor_Fundo_Ligado
                BTN_Bomba(6).ForeColor = Cor_Letra_Ligado
            ElseIf Bomba_Liga(2) = True And PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado = False Then

                EN_ES_AL = Config_Varchar(20)
                Select Case EN_ES_AL
                    Case "English"
                        BTN_Bomba(6).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(130) + Idiomas.Palavra(131)
                    Case "Español"
                        BTN_Bomba(6).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(52) + Idiomas.Palavra(133)
                    Case Else
                        BTN_Bomba(6).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(55) + Idiomas.Palavra(138)
                End Select

                BTN_Bomba(6).BackColor = Cor_Fundo_Alerta
                BTN_Bomba(6).ForeColor = Cor_Letra_Alerta
            Else

                EN_ES_AL = Config_Varchar(20)
                Select Case EN_ES_AL
                    Case "English"
                        BTN_Bomba(6).Text = Idiomas.Palavra(129) + vbNewLine + Idiomas.Palavra(21)
                    Case "Español"
                        BTN_Bomba(6).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(132)
                    Case Else
                        BTN_Bomba(6).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(137)
                End Select

                BTN_Bomba(6).BackColor = Cor_Fundo_Desligado
                BTN_Bomba(6).ForeColor = Cor_Letra_Desligado
            End If


        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub






    ''' <summary>
    ''' Updates the differential setpoint label, pump 1's RPM label and button, the FD and DF
    ''' buttons (5 and 4), the step-time labels and the flow-direction label.
    ''' </summary>
    Private Sub SBomba_Turbo_Com_Controle_Diferencial()
        Try


            Dim EN_ES_AL As String


            ' Up to four checks write the setpoint label in sequence, and the last one that
            ' matches wins. Example: with Memoria_3 set but CICLO_STATUS_LIGADO False, the
            ' setpoint written at 142 is overwritten with "0.0" at 151. If no check matches, the
            ' label keeps its previous text.
            If Bomba_De_Circulacao.Memoria_0 = True Or Bomba_De_Circulacao.Memoria_1 = True Or Bomba_De_Circulacao.Memoria_2_DF = True Or Bomba_De_Circulacao.Memoria_2_FD = True Then
                FRM_Home.Lbl_SP_Dif.Text = "SP Dif. : 0.0"

            End If

            If Bomba_De_Circulacao.Memoria_3 = True Or Bomba_De_Circulacao.Memoria_4 = True Or Bomba_De_Circulacao.Memoria_5 = True Then
                FRM_Home.Lbl_SP_Dif.Text = "SP Dif. : " & PUBLICA.SP_Diferencial
            End If


            ' Shows the setpoint during the auxiliary-tank transfer operation only while the Passo
            ' flag is False.
            If ((PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True) And (PUBLICA.Passo_Tq_Auxiliar_Transferencia_RPM_True_Diferencial_False = False)) Then
                FRM_Home.Lbl_SP_Dif.Text = "SP Dif. : " & PUBLICA.SP_Diferencial
            End If

            If PUBLICA.CICLO_STATUS_LIGADO = False Then
                FRM_Home.Lbl_SP_Dif.Text = "SP Dif. : 0.0"
            End If


            LBL_Bomba(1).Text = Bomba_RPM_Saida & " RPM"


            ' The branches are tested in order, so the transfer operation outranks the level
            ' check, and ED_PROJETO(2) is consulted only when the level flag is set. Example: pump
            ' running, transfer active and level flag False takes the first branch. The last two
            ' branches share captions and differ only in color.
            If Bomba_Liga(1) = True And PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True Then

                EN_ES_AL = Config_Varchar(20)
                Select Case EN_ES_AL
                    Case "English"
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(132)
                    Case "Español"
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(134)
                    Case Else
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(139)
                End Select

                BTN_Bomba(1).BackColor = Cor_Fundo_Alerta
                BTN_Bomba(1).ForeColor = Cor_Letra_Alerta
            ElseIf Bomba_Liga(1) = True And PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado = False Then

                EN_ES_AL = Config_Varchar(20)
                Select Case EN_ES_AL
                    Case "English"
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(130) + Idiomas.Palavra(131)
                    Case "Español"
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(52) + Idiomas.Palavra(133)
                    Case Else
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(55) + Idiomas.Palavra(138)
                End Select

                BTN_Bomba(1).BackColor = Cor_Fundo_Alerta
                BTN_Bomba(1).ForeColor = Cor_Letra_Alerta
            ElseIf Bomba_Liga(1) = True And ED_PROJETO(2) = False Then
                EN_ES_AL = Config_Varchar(20)
                Select Case EN_ES_AL
                    Case "English"
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(133)
                    Case "Español"
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(135)
                    Case Else
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(140)
                End Select


                BTN_Bomba(1).BackColor = Cor_Fundo_Alerta
                BTN_Bomba(1).ForeColor = Cor_Letra_Alerta
            ElseIf Bomba_Liga(1) = True Then
                EN_ES_AL = Config_Varchar(20)
                Select Case EN_ES_AL
                    Case "English"
                        BTN_Bomba(1).Text = Idiomas.Palavra(129) + vbNewLine + Idiomas.Palavra(21)
                    Case "Español"
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(132)
                    Case Else
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(137)
                End Select


                BTN_Bomba(1).BackColor = Cor_Fundo_Ligado
                BTN_Bomba(1).ForeColor = Cor_Letra_Ligado
            Else

                EN_ES_AL = Config_Varchar(20)
                Select Case EN_ES_AL
                    Case "English"
                        BTN_Bomba(1).Text = Idiomas.Palavra(129) + vbNewLine + Idiomas.Palavra(21)
                    Case "Español"
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(132)
                    Case Else
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) + vbNewLine + Idiomas.Palavra(137)
                End Select


                BTN_Bomba(1).BackColor = Cor_Fundo_Desligado
                BTN_Bomba(1).ForeColor = Cor_Letra_Desligado

            End If


            ' Yellow means the direction is selected while pump 1 is off. The "on" color means it
            ' is selected with the pump running. Example: Bomba_FD True and Bomba_Liga(1) False
            ' turns BTN_Bomba(5) yellow.
            If Bomba_FD = True And Bomba_Liga(1) = False Then
                BTN_Bomba(5).BackColor = Color.Yellow
            ElseIf Bomba_FD = True Then
                BTN_Bomba(5).BackColor = Cor_Fundo_Ligado
            Else
                BTN_Bomba(5).BackColor = Cor_Fundo_Desligado

            End If


            ' Same rule as above, applied to DF and BTN_Bomba(4).
            If Bomba_DF = True And Bomba_Liga(1) = False Then
                BTN_Bomba(4).BackColor = Color.Yellow
            ElseIf Bomba_DF = True Then
                BTN_Bomba(4).BackColor = Cor_Fundo_Ligado
            Else
                BTN_Bomba(4).BackColor = Cor_Fundo_Desligado
            End If


            ' During a running cycle the step time is shown in minutes. VB's / is floating-point
            ' division, so 90 seconds displays as "1.5 m", with the decimal separator from the
            ' current culture.
            If PUBLICA.CICLO_STATUS_LIGADO = True Then

                EN_ES_AL = Config_Varchar(20)
                Select Case EN_ES_AL
                    Case "English"
                        FRM_Home.Lbl_DF.Text = Idiomas.Palavra(134) & PUBLICA.Passo_Tempo_DF / 60 & " m"

                        FRM_Home.Lbl_FD.Text = Idiomas.Palavra(135) & PUBLICA.Passo_Tempo_DF / 60 & " m"

                    Case "Español"
                        FRM_Home.Lbl_DF.Text = Idiomas.Palavra(136) & PUBLICA.Passo_Tempo_DF / 60 & " m"

                        FRM_Home.Lbl_FD.Text = Idiomas.Palavra(137) & PUBLICA.Passo_Tempo_DF / 60 & " m"

                    Case Else
                        FRM_Home.Lbl_DF.Text = Idiomas.Palavra(141) & PUBLICA.Passo_Tempo_DF / 60 & " m"


                        FRM_Home.Lbl_FD.Text = Idiomas.Palavra(142) & PUBLICA.Passo_Tempo_DF / 60 & " m"
                End Select

            Else

                ' Outside a running cycle, both labels show their word followed by " Manual"
                ' instead of a time.
                EN_ES_AL = Config_Varchar(20)
                Select Case EN_ES_AL
                    Case "English"
                        FRM_Home.Lbl_DF.Text = Idiomas.Palavra(134) & " Manual"

                        FRM_Home.Lbl_FD.Text = Idiomas.Palavra(135) & " Manual"

                    Case "Español"
                        FRM_Home.Lbl_DF.Text = Idiomas.Palavra(136) & " Manual"

                        FRM_Home.Lbl_FD.Text = Idiomas.Palavra(137) & " Manual"

                    Case Else
                        FRM_Home.Lbl_DF.Text = Idiomas.Palavra(141) & " Manual"

                        FRM_Home.Lbl_FD.Text = Idiomas.Palavra(142) & " Manual"
                End Select

            End If

            'Fluxo Barco
            If Bomba_De_Circulacao.Astavel_FD_True_DF_False = True Then
                ' Both branches build the label from the same two words around a connecting word,
                ' in opposite order. When Astavel_FD_True_DF_False is True, one order is shown on
                ' yellow with blue text. Otherwise the reverse order is shown on red with yellow
                ' text.
                EN_ES_AL = Config_Varchar(20)
                Select Case EN_ES_AL
                    Case "English"
                        FRM_Home.Lbl_Fluxo_FD_DF.Text = Idiomas.Palavra(136) & Idiomas.Palavra(53) & Idiomas.Palavra(137)
                    Case "Español"
                        FRM_Home.Lbl_Fluxo_FD_DF.Text = Idiomas.Palavra(138) & Idiomas.Palavra(63) & Idiomas.Palavra(139)
                    Case Else
                        FRM_Home.Lbl_Fluxo_FD_DF.Text = Idiomas.Palavra(143) & Idiomas.Palavra(66) & Idiomas.Palavra(144)
                End Select


                FRM_Home.Lbl_Fluxo_FD_DF.BackColor = Color.Yellow
                FRM_Home.Lbl_Fluxo_FD_DF.ForeColor = Color.Blue
            Else

                EN_ES_AL = Config_Varchar(20)
                Select Case EN_ES_AL
                    Case "English"
                        FRM_Home.Lbl_Fluxo_FD_DF.Text = Idiomas.Palavra(137) & Idiomas.Palavra(53) & Idiomas.Palavra(136)
                    Case "Español"
                        FRM_Home.Lbl_Fluxo_FD_DF.Text = Idiomas.Palavra(139) & Idiomas.Palavra(63) & Idiomas.Palavra(138)
                    Case Else
                        FRM_Home.Lbl_Fluxo_FD_DF.Text = Idiomas.Palavra(144) & Idiomas.Palavra(66) & Idiomas.Palavra(143)
                End Select


                FRM_Home.Lbl_Fluxo_FD_DF.BackColor = Color.Red
                FRM_Home.Lbl_Fluxo_FD_DF.ForeColor = Color.Yellow
            End If



        Catch ex As Exception
            ' As in the other routines, only the message is kept, and any label or button not yet
            ' updated keeps its earlier state until the next call.
            Erro = ex.Message
        End Try
    End Sub

End Class

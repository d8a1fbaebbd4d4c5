' Refreshes the first dosing-tank panel of the home form from shared process state, as one part of
' the partial C_IHM class. SDosador_1 reads flags and values from PUBLICA, RETENTIVOS, Dosador_1,
' Alarme_Selo and Config_Varchar. It then sets the visibility, enabled state, captions and colours
' of FRM_Home controls and of the BTN_Dosa1 button array. Its few writes back are
' PUBLICA.Dosador_1_Cala_Buzina, Alarme(90) and the lcont_Esconde_TXT_PN_Dosador_1 timer. Steps
' run top to bottom, and a later step may overwrite what an earlier one set on the same control.
Imports System.Media
Imports Tingimento_Textil.Modulo_Principal


Partial Public Class C_IHM


    ''' <summary>
    ''' Takes no arguments and returns nothing, so what it shows is only as current as the shared
    ''' fields it reads when it runs.
    ''' </summary>
    Private Sub SDosador_1()
        Try
            ' The height and width buttons for dosing tank 1 are shown and enabled only while the
            ' layout panel is visible, and hidden otherwise.
            If FRM_Home.PNEL_Lay_Out.Visible = True Then
                With FRM_Home
                    .BTN_Altura_Dosa1.Enabled = True
                    .BTN_Altura_Dosa1.Visible = True
                    .BTN_Largura_Dosa1.Enabled = True
                    .BTN_Largura_Dosa1.Visible = True
                End With
            Else
                With FRM_Home
                    .BTN_Altura_Dosa1.Enabled = False
                    .BTN_Altura_Dosa1.Visible = False
                    .BTN_Largura_Dosa1.Enabled = False
                    .BTN_Largura_Dosa1.Visible = False
                End With
            End If
            ' The resume-setpoint button is visible only while the dosing-failure alarm of tank 1
            ' is active.
            If PUBLICA.ALARME_Dosador1_Falha_Dosagem = True Then
                FRM_Home.BTN_Dosador1_Retoma_SP.Visible = True
            Else

                FRM_Home.BTN_Dosador1_Retoma_SP.Visible = False
            End If
            ' The panel is placed at (568, 200), sized 430 by 225 and brought to front only when
            ' it is requested but currently hidden. A later pass with the panel already open
            ' therefore does not reset its position or size.
            If Pn_Dosador1_Visivel And FRM_Home.PN_Dosador1.Visible = False Then
                With FRM_Home.PN_Dosador1
                    .Visible = True
                    .Location = New Point(568, 200)
                    .Size = New Size(430, 225)
                    .BringToFront()
                End With
            End If
            ' When the panel is not requested, hiding it also clears the horn-silence flag, alarm
            ' 90 and the confirmation button. The panel then reopens with those reset.
            If Pn_Dosador1_Visivel = False Then
                FRM_Home.PN_Dosador1.Visible = False
                PUBLICA.Dosador_1_Cala_Buzina = False
                Alarme(90) = False
                FRM_Home.BTN_Confirma_D1_Esp.Visible = False
            End If
            ' While the confirmation button shows, the timer runs, and after 60 seconds it is
            ' stopped and the button is hidden. The next pass then takes the Else branch, which
            ' stops and zeroes the timer so the button's next appearance counts from zero again.
            If FRM_Home.BTN_Confirma_D1_Esp.Visible = True Then
                lcont_Esconde_TXT_PN_Dosador_1.Iniciar()
                If lcont_Esconde_TXT_PN_Dosador_1.Segundos >= 60 Then
                    lcont_Esconde_TXT_PN_Dosador_1.Parar()
                    FRM_Home.BTN_Confirma_D1_Esp.Visible = False
                End If
            Else
                lcont_Esconde_TXT_PN_Dosador_1.Parar()
                lcont_Esconde_TXT_PN_Dosador_1.Zerar()
            End If

            ' The confirm button is enabled only when Dosador_1 reports it is ready.
            If Dosador_1.Dosador_Pronto = True Then
                FRM_Home.BTN_Confirma_Dosador1.Enabled = True
            Else
                FRM_Home.BTN_Confirma_Dosador1.Enabled = False
            End If
            FRM_Home.BTN_Confirma_Dosador1.Text = Dosador_1.Texto_Botao_Confirma
            FRM_Home.Lbl_Dosador1_Volume.Text = PUBLICA.Dosador_1_Litros_Atual
            FRM_Home.Lbl_Graus_Real_Dosador1.Text = PUBLICA.Dosador_1_Graus_Atual
            FRM_Home.Lbl_SPGraus_Dosador1.Text = PUBLICA.OPERACAO_Dosador_1_Graus
            FRM_Home.Lbl_Tempo_Dosagem_Dosador1.Text = Dosador_1.Dosagem_HMS

            ' A negative retained setpoint is shown as "0". Otherwise it is rounded to two
            ' decimals, so 12.3456 is shown as 12.35.
            If (RETENTIVOS.Dosador1_SP_Litros < 0) Then
                FRM_Home.Lbl_Dosador1_SP.Text = "0"
            Else
                FRM_Home.Lbl_Dosador1_SP.Text = Math.Round(RETENTIVOS.Dosador1_SP_Litros, 2) ' label Litros SP
            End If
            ' During a cold-water or return fill, the step's fill volume overwrites the setpoint
            ' label just set above.
            If PUBLICA.OPERACAO_Dosador_1_Enche_Agua_Fria = True Or PUBLICA.OPERACAO_Dosador_1_Enche_Retorno = True Then
                FRM_Home.Lbl_Dosador1_SP.Text = PUBLICA.Passo_Dosador_1_Enche_Volume
            End If
            ' While recirculation is finishing, the confirm button is hidden and the message is
            ' joined from four Idiomas words. The word indexes differ per language, and any value
            ' other than "English" or "Español" falls to the Case Else set.
            If Dosador_1.Recirculo_Finalizando = True Then
                FRM_Home.Btn_Confirma_Recirculo.Visible = False
                Select Case Config_Varchar(20)
                    Case "English"
                        FRM_Home.Lbl_Recirculo_Msg.Text = Idiomas.Palavra(111) + Idiomas.Palavra(140) + Idiomas.Palavra(144) + Idiomas.Palavra(123)
                    Case "Español"
                        FRM_Home.Lbl_Recirculo_Msg.Text = Idiomas.Palavra(113) + Idiomas.Palavra(143) + Idiomas.Palavra(144) + Idiomas.Palavra(126)
                    Case Else
                        FRM_Home.Lbl_Recirculo_Msg.Text = Idiomas.Palavra(117) + Idiomas.Palavra(148) + Idiomas.Palavra(149) + Idiomas.Palavra(130)
                End Select
            Else
                FRM_Home.Btn_Confirma_Recirculo.Visible = True
            End If
            ' During recirculation both captions are refreshed from Dosador_1. The confirm caption
            ' repeats the value set earlier in this pass.
            If PUBLICA.OPERACAO_Dosador_1_Recirculo = True Then
                FRM_Home.Btn_Confirma_Recirculo.Text = Dosador_1.Texto_Botao_Recirculo
                FRM_Home.BTN_Confirma_Dosador1.Text = Dosador_1.Texto_Botao_Confirma
            End If
            ' Button 7 has three states: requested with the steam valve on gets the on colours,
            ' and requested with the valve off gets yellow on blue. Any other case, including the
            ' valve on without a request, gets the off colours.
            If Dosador_1.FRM_BTN_Vapor_1 = True And PUBLICA.Valvula_Vapor_Dosador1 = True Then
                BTN_Dosa1(7).BackColor = Cor_Fundo_Ligado
                BTN_Dosa1(7).ForeColor = Cor_Letra_Ligado

            ElseIf Dosador_1.FRM_BTN_Vapor_1 = True And PUBLICA.Valvula_Vapor_Dosador1 = False Then
                BTN_Dosa1(7).BackColor = Color.Yellow
                BTN_Dosa1(7).ForeColor = Color.Blue
            Else
                BTN_Dosa1(7).BackColor = Cor_Fundo_Desligado
                BTN_Dosa1(7).ForeColor = Cor_Letra_Desligado
            End If


            ' Every button caption is the shared Texto_Botoes_Dosador prefix, a line break, and
            ' one or two words picked by the language in Config_Varchar(20).
            Select Case Config_Varchar(20)
                Case "English"
                    BTN_Dosa1(7).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(147)
                Case "Español"
                    BTN_Dosa1(7).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(150)
                Case Else
                    BTN_Dosa1(7).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(156)
            End Select
            ' Button 6 follows the same three-state scheme as button 7, using the agitator request
            ' and agitator output.
            If PUBLICA.Frm_Botao_Agitador_Dosador1 = True And PUBLICA.Saida_Agitador_Dosador1 = True Then
                BTN_Dosa1(6).BackColor = Cor_Fundo_Ligado
                BTN_Dosa1(6).ForeColor = Cor_Letra_Ligado
            ElseIf PUBLICA.Frm_Botao_Agitador_Dosador1 = True And PUBLICA.Saida_Agitador_Dosador1 = False Then
                BTN_Dosa1(6).BackColor = Color.Yellow
                BTN_Dosa1(6).ForeColor = Color.Blue
            Else
                BTN_Dosa1(6).BackColor = Cor_Fundo_Desligado
                BTN_Dosa1(6).ForeColor = Cor_Letra_Desligado
            End If

            Select Case Config_Varchar(20)
                Case "English"
                    BTN_Dosa1(6).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(150)
                Case "Español"
                    BTN_Dosa1(6).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(153)
                Case Else
                    BTN_Dosa1(6).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(159)
            End Select

            Select Case Config_Varchar(20)
                Case "English"
                    BTN_Dosa1(1).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(142) + Idiomas.Palavra(131)
                Case "Español"
                    BTN_Dosa1(1).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(133) + Idiomas.Palavra(145)
                Case Else
                    BTN_Dosa1(1).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(150) + Idiomas.Palavra(151)
            End Select
            ' Button 1 reflects only the cold-water output flag and has no yellow state.
            If PUBLICA.Dosador_1_Liga_Agua_Fria = True Then
                BTN_Dosa1(1).BackColor = Cor_Fundo_Ligado
                BTN_Dosa1(1).ForeColor = Cor_Letra_Ligado
            Else
                BTN_Dosa1(1).BackColor = Cor_Fundo_Desligado
                BTN_Dosa1(1).ForeColor = Cor_Letra_Desligado
            End If

            Select Case Config_Varchar(20)
                Case "English"
                    BTN_Dosa1(2).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(145)
                Case "Español"
                    BTN_Dosa1(2).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(148)
                Case Else
                    BTN_Dosa1(2).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(154)
            End Select
            ' Button 2 reflects only the return output flag.
            If PUBLICA.Dosador_1_Liga_Retorno = True Then
                BTN_Dosa1(2).BackColor = Cor_Fundo_Ligado
                BTN_Dosa1(2).ForeColor = Cor_Letra_Ligado
            Else
                BTN_Dosa1(2).BackColor = Cor_Fundo_Desligado
                BTN_Dosa1(2).ForeColor = Cor_Letra_Desligado
            End If


            Select Case Config_Varchar(20)
                Case "English"
                    BTN_Dosa1(4).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(146)
                Case "Español"
                    BTN_Dosa1(4).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(149)
                Case Else
                    BTN_Dosa1(4).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(155)
            End Select
            ' When sealed alarm 41 is set, button 4 shows the off colours even if injection,
            ' dosing or the expansion-tank working level is active.
            If Alarme_Selo(41) = True Then
                BTN_Dosa1(4).BackColor = Cor_Fundo_Desligado
                BTN_Dosa1(4).ForeColor = Cor_Letra_Desligado
            Else
                ' Otherwise button 4 is lit by injection, by dosing, or by the expansion-tank
                ' working-level flag, and is off only when all three are false.
                If PUBLICA.Dosador_1_Liga_Injecao = True Or PUBLICA.Dosador_1_Liga_Dosagem = True Then
                    BTN_Dosa1(4).BackColor = Cor_Fundo_Ligado
                    BTN_Dosa1(4).ForeColor = Cor_Letra_Ligado

                ElseIf PUBLICA.Bba_Dosa_Tq_Expansao_Nivel_Trabalho = True Then
                    BTN_Dosa1(4).BackColor = Cor_Fundo_Ligado
                    BTN_Dosa1(4).ForeColor = Cor_Letra_Ligado
                Else
                    BTN_Dosa1(4).BackColor = Cor_Fundo_Desligado
                    BTN_Dosa1(4).ForeColor = Cor_Letra_Desligado
                End If
            End If

            Select Case Config_Varchar(20)
                Case "English"
                    BTN_Dosa1(3).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(138)
                Case "Español"
                    BTN_Dosa1(3).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(140)
                Case Else
                    BTN_Dosa1(3).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(145)
            End Select

            ' Button 3 reflects only the discharge output flag.
            If PUBLICA.Dosador_1_Liga_Descarga = True Then
                BTN_Dosa1(3).BackColor = Cor_Fundo_Ligado
                BTN_Dosa1(3).ForeColor = Cor_letra_Ligado
            Else
                BTN_Dosa1(3).BackColor = Cor_Fundo_Desligado
                BTN_Dosa1(3).ForeColor = Cor_Letra_Desligado
            End If

            Select Case Config_Varchar(20)
                Case "English"
                    BTN_Dosa1(5).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(129)
                Case "Español"
                    BTN_Dosa1(5).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(132)
                Case Else
                    BTN_Dosa1(5).Text = Dosador_1.Texto_Botoes_Dosador + vbCrLf + Idiomas.Palavra(137)
            End Select


            ' Button 5 is lit when either the form's circulation request or the circulation output
            ' is set. Unlike buttons 6 and 7, it has no separate colour for a request whose output
            ' is off.
            If PUBLICA.Frm_Botao_Dosador_1_Circulacao = True Or PUBLICA.Dosador_1_Liga_Circulacao = True Then
                BTN_Dosa1(5).BackColor = Cor_Fundo_Ligado
                BTN_Dosa1(5).ForeColor = Cor_Letra_Ligado
            Else
                BTN_Dosa1(5).BackColor = Cor_Fundo_Desligado
                BTN_Dosa1(5).ForeColor = Cor_Letra_Desligado
            End If

        Catch ex As Exception
            ' Only the exception message is kept, and each failure overwrites Erro. Controls after
            ' the failing step keep the state set by the previous pass.
            Erro = ex.Message

        End Try
    End Sub

End Class

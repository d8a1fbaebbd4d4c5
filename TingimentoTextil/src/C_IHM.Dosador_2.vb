' Refreshes the second dosing unit's panel on FRM_Home from shared state held in PUBLICA,
' RETENTIVOS and Dosador_2. It shows or hides the layout buttons, opens or closes the panel,
' copies live readings into labels, then sets the text and colours of the BTN_Dosa2 buttons. Each
' button's caption is picked by the language in Config_Varchar(20), and its colours come from
' on/off flags. Some buttons also use a yellow-on-blue state when the operator's request is set
' but the output is not. An exception stops the pass where it happens, so earlier updates stay
' applied and later ones are skipped.
Imports System.Net.Mail
Imports System.Drawing.Printing

Partial Public Class C_IHM

    ''' <summary>
    ''' Reads only shared flags and values and writes only control properties, apart from two alarm
    ''' flags it clears when the panel is closed.
    ''' </summary>
    Private Sub SDosador_2()

        Try

            ' The height and width buttons follow the layout panel's visibility, and Enabled and
            ' Visible are set together so a hidden button cannot take clicks.
            If FRM_Home.PNEL_Lay_Out.Visible Then

                FRM_Home.BTN_Altura_Dosa2.Enabled = True
                FRM_Home.BTN_Altura_Dosa2.Visible = True
                FRM_Home.BTN_Largura_Dosa2.Enabled = True
                FRM_Home.BTN_Largura_Dosa2.Visible = True

            Else

                FRM_Home.BTN_Altura_Dosa2.Enabled = False
                FRM_Home.BTN_Altura_Dosa2.Visible = False
                FRM_Home.BTN_Largura_Dosa2.Enabled = False
                FRM_Home.BTN_Largura_Dosa2.Visible = False

            End If

            ' The resume-setpoint button appears only while the dosing-failure alarm flag is set.
            If PUBLICA.ALARME_Dosador2_Falha_Dosagem = True Then

                FRM_Home.BTN_Dosador2_Retoma_SP.Visible = True

            Else

                FRM_Home.BTN_Dosador2_Retoma_SP.Visible = False

            End If

            ' The panel is placed at 568,450 and sized 430x225 only when the visibility flag is
            ' set and the panel is still hidden, so a visible panel is not moved again on later
            ' passes.
            If (Pn_Dosador2_Visivel = True) And (FRM_Home.PN_Dosador2.Visible = False) Then

                With FRM_Home.PN_Dosador2
                    .Visible = True
                    .Location = New Point(568, 450)
                    .Size = New Size(430, 225)
                    .BringToFront()
                End With

            End If

            ' A cleared visibility flag also clears the horn-silence and alarm-authorisation
            ' flags, and this happens on every pass while the flag stays false.
            If Pn_Dosador2_Visivel = False Then

                FRM_Home.PN_Dosador2.Visible = False
                PUBLICA.Dosador_2_Cala_Buzina = False
                PUBLICA.Alarme_Autoriza_Dosador2 = False

            End If

            ' The confirm button is clickable only when the doser reports itself ready.
            If Dosador_2.Dosador_Pronto = True Then

                FRM_Home.BTN_Confirma_Dosador2.Enabled = True

            Else

                FRM_Home.BTN_Confirma_Dosador2.Enabled = False

            End If

            ' Numeric values are written straight into Text properties and rely on Visual Basic's
            ' implicit conversion to string.
            FRM_Home.BTN_Confirma_Dosador2.Text = Dosador_2.Texto_Botao_Confirma
            FRM_Home.Lbl_Dosador2_Volume.Text = PUBLICA.Litros_Atual_Dosador2
            FRM_Home.Lbl_Graus_Real_Dosador2.Text = PUBLICA.Graus_Atual_Dosador_2
            FRM_Home.Lbl_SPGraus_Dosador2.Text = PUBLICA.OPERACAO_Graus_Dosador2
            FRM_Home.Lbl_Tempo_Dosagem_Dosador2.Text = Dosador_2.Dosagem_HMS

            ' A negative setpoint is shown as "0". Otherwise it is rounded to two decimals, for
            ' example 12.3456 is displayed as 12.35.
            If RETENTIVOS.Dosador2_SP_Litros < 0 Then

                FRM_Home.Lbl_Dosador2_SP.Text = "0"

            Else

                FRM_Home.Lbl_Dosador2_SP.Text = Math.Round(RETENTIVOS.Dosador2_SP_Litros, 2)

            End If

            ' While recirculation is finishing, the confirm-recirculation button is hidden and a
            ' four-part message is built. Nothing in this method shows the button again.
            If Dosador_2.Recirculo_Finalizando = True Then

                FRM_Home.Btn_Confirma_Recirculo.Visible = False

                ' The language text selects which word indices are used. "English" and "Español"
                ' have their own index sets, and any other value, including an empty one, falls to
                ' the Case Else set.
                Select Case Config_Varchar(20)

                    Case "English"

                        FRM_Home.Lbl_Recirculo_Msg.Text = Idiomas.Palavra(111) & Idiomas.Palavra(140) & Idiomas.Palavra(144) & Idiomas.Palavra(123)

                    Case "Español"

                        FRM_Home.Lbl_Recirculo_Msg.Text = Idiomas.Palavra(113) & Idiomas.Palavra(143) & Idiomas.Palavra(144) & Idiomas.Palavra(126)

                    Case Else

                        FRM_Home.Lbl_Recirculo_Msg.Text = Idiomas.Palavra(117) & Idiomas.Palavra(148) & Idiomas.Palavra(149) & Idiomas.Palavra(130)

                End Select

            End If

            ' Both button captions are refreshed only while the recirculation operation flag is
            ' set; the confirm caption repeats the assignment made earlier in the pass.
            If PUBLICA.OPERACAO_Dosador_2_Recirculo = True Then

                FRM_Home.Btn_Confirma_Recirculo.Text = Dosador_2.Texto_Botao_Recirculo
                FRM_Home.BTN_Confirma_Dosador2.Text = Dosador_2.Texto_Botao_Confirma

            End If

            ' Steam button (index 7) has three states. Requested with the valve open shows on
            ' colours, requested with the valve closed shows yellow on blue, and not requested
            ' shows off colours even if the valve is open.
            If (Dosador_2.FRM_BTN_Vapor_2 = True) And (PUBLICA.Valvula_Vapor_Dosador2 = True) Then

                BTN_Dosa2(7).BackColor = Cor_Fundo_Ligado
                BTN_Dosa2(7).ForeColor = Cor_Letra_Ligado

            ElseIf (Dosador_2.FRM_BTN_Vapor_2 = True) And (PUBLICA.Valvula_Vapor_Dosador2 = False) Then

                BTN_Dosa2(7).BackColor = Color.Yellow
                BTN_Dosa2(7).ForeColor = Color.Blue

            Else

                BTN_Dosa2(7).BackColor = Cor_Fundo_Desligado
                BTN_Dosa2(7).ForeColor = Cor_Letra_Desligado

            End If

            ' The caption is rebuilt on every pass, so a language change shows up on the next
            ' refresh without any other call.
            Select Case Config_Varchar(20)

                Case "English"

                    BTN_Dosa2(7).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(147)

                Case "Español"

                    BTN_Dosa2(7).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(150)

                Case Else

                    BTN_Dosa2(7).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(156)

            End Select

            ' The agitator button (index 6) uses the same three-state scheme, comparing the
            ' operator's request with the agitator output.
            If (PUBLICA.Frm_Botao_Agitador_Dosador2 = True) And (PUBLICA.Saida_Agitador_Dosador2 = True) Then

                BTN_Dosa2(6).BackColor = Cor_Fundo_Ligado
                BTN_Dosa2(6).ForeColor = Cor_Letra_Ligado

            ElseIf (PUBLICA.Frm_Botao_Agitador_Dosador2 = True) And (PUBLICA.Saida_Agitador_Dosador2 = False) Then

                BTN_Dosa2(6).BackColor = Color.Yellow
                BTN_Dosa2(6).ForeColor = Color.Blue

            Else

                BTN_Dosa2(6).BackColor = Cor_Fundo_Desligado
                BTN_Dosa2(6).ForeColor = Cor_Letra_Desligado

            End If

            Select Case Config_Varchar(20)

                Case "English"

                    BTN_Dosa2(6).Text = Idiomas.Palavra(148) & Idiomas.Palavra(149) & vbNewLine & Idiomas.Palavra(150)

                Case "Español"

                    BTN_Dosa2(6).Text = Idiomas.Palavra(151) & Idiomas.Palavra(152) & vbNewLine & Idiomas.Palavra(153)

                Case Else

                    BTN_Dosa2(6).Text = Idiomas.Palavra(157) & Idiomas.Palavra(158) & vbNewLine & Idiomas.Palavra(159)

            End Select

            Select Case Config_Varchar(20)

                Case "English"

                    BTN_Dosa2(1).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(142) & Idiomas.Palavra(131)

                Case "Español"

                    BTN_Dosa2(1).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(133) & Idiomas.Palavra(145)

                Case Else

                    BTN_Dosa2(1).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(150) & Idiomas.Palavra(151)

            End Select

            ' The cold-water button (index 1) follows its output flag only and has no yellow
            ' state.
            If PUBLICA.Liga_AguaFria2 = True Then

                BTN_Dosa2(1).BackColor = Cor_Fundo_Ligado
                BTN_Dosa2(1).ForeColor = Cor_Letra_Ligado

            Else

                BTN_Dosa2(1).BackColor = Cor_Fundo_Desligado
                BTN_Dosa2(1).ForeColor = Cor_Letra_Desligado

            End If

            Select Case Config_Varchar(20)

                Case "English"

                    BTN_Dosa2(2).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(145)

                Case "Español"

                    BTN_Dosa2(2).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(148)

                Case Else

                    BTN_Dosa2(2).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(154)

            End Select

            If PUBLICA.Liga_Retorno2 = True Then

                BTN_Dosa2(2).BackColor = Cor_Fundo_Ligado
                BTN_Dosa2(2).ForeColor = Cor_Letra_Ligado

            Else

                BTN_Dosa2(2).BackColor = Cor_Fundo_Desligado
                BTN_Dosa2(2).ForeColor = Cor_Letra_Desligado

            End If

            Select Case Config_Varchar(20)

                Case "English"

                    BTN_Dosa2(4).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(146)

                Case "Español"

                    BTN_Dosa2(4).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(149)

                Case Else

                    BTN_Dosa2(4).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(155)

            End Select

            ' The dosing button (index 4) shows on colours if injection or dosing is active, or
            ' else if the expansion-tank working-level flag is set. Both true branches give the
            ' same colours.
            If (PUBLICA.Dosador_2_Liga_Injecao = True) Or (PUBLICA.Dosador_2_Liga_Dosagem = True) Then

                BTN_Dosa2(4).BackColor = Cor_Fundo_Ligado
                BTN_Dosa2(4).ForeColor = Cor_Letra_Ligado

            ElseIf PUBLICA.Bba_Dosa_Tq_Expansao_Nivel_Trabalho = True Then

                BTN_Dosa2(4).BackColor = Cor_Fundo_Ligado
                BTN_Dosa2(4).ForeColor = Cor_Letra_Ligado

            Else

                BTN_Dosa2(4).BackColor = Cor_Fundo_Desligado
                BTN_Dosa2(4).ForeColor = Cor_Letra_Desligado

            End If

            Select Case Config_Varchar(20)

                Case "English"

                    BTN_Dosa2(3).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(138)

                Case "Español"

                    BTN_Dosa2(3).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(140)

                Case Else

                    BTN_Dosa2(3).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(145)

            End Select

            ' The discharge button (index 3) follows the discharge flag alone.
            If PUBLICA.Dosador_2_Liga_Descarga = True Then

                BTN_Dosa2(3).BackColor = Cor_Fundo_Ligado
                BTN_Dosa2(3).ForeColor = Cor_Letra_Ligado

            Else

                BTN_Dosa2(3).BackColor = Cor_Fundo_Desligado
                BTN_Dosa2(3).ForeColor = Cor_Letra_Desligado

            End If


            Select Case Config_Varchar(20)

                Case "English"

                    BTN_Dosa2(5).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(129)

                Case "Español"

                    BTN_Dosa2(5).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(132)

                Case Else

                    BTN_Dosa2(5).Text = "Dosador 2" & vbNewLine & Idiomas.Palavra(137)

            End Select

            ' The circulation button (index 5) is lit if either the operator request or the
            ' circulation output is set, so unlike steam and agitator it has no mismatch colour.
            If PUBLICA.Frm_Botao_Dosador_2_Circulacao = True Or PUBLICA.Liga_Circulacao2 = True Then

                BTN_Dosa2(5).BackColor = Cor_Fundo_Ligado
                BTN_Dosa2(5).ForeColor = Cor_Letra_Ligado

            Else

                BTN_Dosa2(5).BackColor = Cor_Fundo_Desligado
                BTN_Dosa2(5).ForeColor = Cor_Letra_Desligado

            End If

        Catch ex As Exception

            ' Only the message is kept in Erro. A failure such as a missing BTN_Dosa2 entry leaves
            ' the rest of this refresh undone until the next call.
            Erro = ex.Message

        End Try

    End Sub


End Class

' Refreshes the on-screen state of reel 4: speed-button colours, the rope-speed labels, and the
' front/reverse buttons. The front/reverse buttons follow the direction code in
' PUBLICA.ESCRITA_Molinelo_4_Frente1_Reverso2. The speed buttons are disabled while
' PUBLICA.Frm_Botao_Busca_Costura is set. Everything reads shared flags and arrays, and only
' control properties are written.
Partial Public Class C_IHM

    Private Sub SMolinelo_4()
        Try
            ' Speed buttons 16 and 15 are only returned to the off colour when their flag is
            ' false; a true flag leaves whatever colour was set elsewhere.
            If Molinelo_Mais_Vel(4) = False Then
                BTN_Molinelo(16).BackColor = Cor_Fundo_Desligado
            End If

            If Molinelo_Menos_Vel(4) = False Then
                BTN_Molinelo(15).BackColor = Cor_Fundo_Desligado
            End If

            ' Config_Int(43) above zero makes the home screen show the measured rope speed.
            ' Math.Round rounds half to even, so 12.5 shows "12 mpm". Otherwise it shows the
            ' set-point text, which the reel panel label always shows.
            If Config_Int(43) > 0 Then
                FRM_Home.Lbl_Mpm_Corda_4.Text = Math.Round(PUBLICA.Molinelo_4_Mpm_Corda) & " mpm"
            Else
                FRM_Home.Lbl_Mpm_Corda_4.Text = Molinelo_Frm_Txt_Set_MPM(4) & " mpm"
            End If
            LBL_Molinelo(4).Text = Molinelo_Frm_Txt_Set_MPM(4) & " mpm"

            ' AQUI É PARA DETERMINAR NO MOLINELO QUAIS BOTÕES ESTARÃO LIGADOS
            ' 0-OFF
            ' 1-LIGADO PASSAGEM CORDA FRENTE
            ' 2-LIGADO PASSAGEM CORDA VERSO
            Select Case PUBLICA.ESCRITA_Molinelo_4_Frente1_Reverso2
                ' Code 1 lights button 14 and dims 13, and code 2 does the reverse. A code outside
                ' 0 to 2 matches no case, so colours and enabled state stay as last set.
                Case 1
                    BTN_Molinelo(14).BackColor = Cor_Fundo_Ligado
                    BTN_Molinelo(14).ForeColor = Cor_Letra_Ligado
                    BTN_Molinelo(13).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(13).ForeColor = Cor_Letra_Desligado

                    BTN_Molinelo(14).Text = "Frente"

                    ' Both speed buttons are disabled while the seam-search button is active, so
                    ' speed cannot be changed then. Each case repeats this block.
                    If PUBLICA.Frm_Botao_Busca_Costura = True Then
                        BTN_Molinelo(15).Enabled = False
                        BTN_Molinelo(16).Enabled = False
                    Else
                        BTN_Molinelo(15).Enabled = True
                        BTN_Molinelo(16).Enabled = True
                    End If

                    ' The comparison binds before And, so the alert applies when Config_Boole(7)
                    ' is true and ED_PROJETO(63) is false. It overrides the lit colours and adds a
                    ' second text line.
                    If Config_Boole(7) And ED_PROJETO(63) = False Then
                        BTN_Molinelo(14).Text = "Frente" + vbCrLf + "Sem Água"
                        BTN_Molinelo(14).BackColor = Cor_Fundo_Alerta
                        BTN_Molinelo(14).ForeColor = Cor_Letra_Alerta
                    End If

                Case 2
                    BTN_Molinelo(14).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(14).ForeColor = Cor_Letra_Desligado
                    BTN_Molinelo(13).BackColor = Cor_Fundo_Ligado
                    BTN_Molinelo(13).ForeColor = Cor_Letra_Ligado
                    ' The text is reset here so a "Sem Água" line left from code 1 does not stay
                    ' on the button.
                    BTN_Molinelo(14).Text = "Frente"

                    If PUBLICA.Frm_Botao_Busca_Costura = True Then
                        BTN_Molinelo(15).Enabled = False
                        BTN_Molinelo(16).Enabled = False
                    Else
                        BTN_Molinelo(15).Enabled = True
                        BTN_Molinelo(16).Enabled = True
                    End If
                Case 0
                    'botão frente reverso
                    BTN_Molinelo(13).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(13).ForeColor = Cor_Letra_Desligado
                    'Botão velocidade passadas
                    BTN_Molinelo(14).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(14).ForeColor = Cor_Letra_Desligado
                    BTN_Molinelo(14).Text = "Frente"

                    ' And binds tighter than Or, so this is true whenever
                    ' Molinelo_BTN_Frm_Frente(4) is true, whatever the cycle, Config_Boole(3) or
                    ' fill state.
                    If PUBLICA.CICLO_STATUS_LIGADO And Config_Boole(3) = True And PUBLICA.OPERACAO_Enche_Maquina = True And Molinelo_BTN_Frm_Frente(4) = True Or Molinelo_BTN_Frm_Frente(4) = True Then
                        BTN_Molinelo(14).BackColor = Cor_Fundo_Alerta
                        BTN_Molinelo(14).ForeColor = Cor_Letra_Alerta
                    End If

                    If PUBLICA.Frm_Botao_Busca_Costura = True Then
                        BTN_Molinelo(15).Enabled = False
                        BTN_Molinelo(16).Enabled = False
                    Else
                        BTN_Molinelo(15).Enabled = True
                        BTN_Molinelo(16).Enabled = True
                    End If
            End Select

        Catch ex As Exception
            ' The error is only stored. The refresh stops at the failing line, and changes made
            ' before it stay on screen.
            Erro = ex.Message 'aqui não é preciso msgbox
        End Try
    End Sub

End Class


' Refreshes the home-screen widgets for the circulation pump, the flow-direction reversal, the
' seam search and the machine discharge from shared state in PUBLICA, RETENTIVOS and other
' modules. Each routine picks its wording by the language in Config_Varchar(20): "English" and
' "Español" are matched exactly, and any other value takes the default branch. It then sets
' colours from the on, alert or off palette. SDF_FD_Reversao writes Bomba_RPM_Saida, and
' SBomba_Fio_Sem_Controle_Diferencial displays it, so the pump label shows the speed from
' whichever of the two ran last. Every routine swallows exceptions into Erro.
Partial Public Class C_IHM

#Region "SHMI"
    ''' <summary>
    ''' Shows the pump output speed and a three-state button: on with
    ''' PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado true, on with it false (alert colours), or
    ''' off.
    ''' </summary>
    Private Sub SBomba_Fio_Sem_Controle_Diferencial()
        Try
            LBL_Bomba(1).Text = Bomba_RPM_Saida & " RPM"


            ' The on-with-level branch and the off branch build identical text, and only the
            ' colours tell them apart, so a caption change must be made in both. The English order
            ' puts word 129 before word 21, while the other languages put word 21 first.
            If Bomba_Liga(1) = True And PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado = True Then
                Select Case Config_Varchar(20)
                    Case "English"
                        ' Chr(13) & Chr(10) is a carriage return plus line feed, which splits the
                        ' caption over two lines.
                        BTN_Bomba(1).Text = Idiomas.Palavra(129) & Chr(13) & Chr(10) & Idiomas.Palavra(21)
                    Case "Español"
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) & Chr(13) & Chr(10) & Idiomas.Palavra(132)
                    Case Else
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) & Chr(13) & Chr(10) & Idiomas.Palavra(137)
                End Select
                BTN_Bomba(1).BackColor = Cor_Fundo_Ligado
                BTN_Bomba(1).ForeColor = Cor_Letra_Ligado
            ElseIf Bomba_Liga(1) = True And PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado = False Then
                Select Case Config_Varchar(20)
                    Case "English"
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) & Chr(13) & Chr(10) & Idiomas.Palavra(130) & Idiomas.Palavra(131)
                    Case "Español"
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) & Chr(13) & Chr(10) & Idiomas.Palavra(52) & Idiomas.Palavra(133)
                    Case Else
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) & Chr(13) & Chr(10) & Idiomas.Palavra(55) & Idiomas.Palavra(138)
                End Select
                BTN_Bomba(1).BackColor = Cor_Fundo_Alerta
                BTN_Bomba(1).ForeColor = Cor_Letra_Alerta
            Else
                Select Case Config_Varchar(20)
                    Case "English"
                        BTN_Bomba(1).Text = Idiomas.Palavra(129) & Chr(13) & Chr(10) & Idiomas.Palavra(21)
                    Case "Español"
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) & Chr(13) & Chr(10) & Idiomas.Palavra(132)
                    Case Else
                        BTN_Bomba(1).Text = Idiomas.Palavra(21) & Chr(13) & Chr(10) & Idiomas.Palavra(137)
                End Select
                BTN_Bomba(1).BackColor = Cor_Fundo_Desligado
                BTN_Bomba(1).ForeColor = Cor_Letra_Desligado
            End If
        Catch ex As Exception
            ' An exception only records its message in Erro and is not rethrown. Widgets updated
            ' before the failure keep their new values.
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Colours the two direction buttons, writes the localized flow-direction label, and chooses
    ''' the pump output speed shown in the DF and FD labels.
    ''' </summary>
    Private Sub SDF_FD_Reversao()
        Try
            ' Buttons 4 and 5 follow Bomba_DF and Bomba_FD independently, so both show as on if
            ' both flags are true.
            If Bomba_DF = True Then
                BTN_Bomba(4).BackColor = Cor_Fundo_Ligado
                BTN_Bomba(4).ForeColor = Cor_Letra_Ligado
            Else
                BTN_Bomba(4).BackColor = Cor_Fundo_Desligado
                BTN_Bomba(4).ForeColor = Cor_Letra_Desligado
            End If
            If Bomba_FD = True Then
                BTN_Bomba(5).BackColor = Cor_Fundo_Ligado
                BTN_Bomba(5).ForeColor = Cor_Letra_Ligado
            Else
                BTN_Bomba(5).BackColor = Cor_Fundo_Desligado
                BTN_Bomba(5).ForeColor = Cor_Letra_Desligado
            End If
            ' Between the two valve states the label swaps its colours (yellow on red versus red
            ' on yellow) and reverses the order of its outer words, so a direction change is
            ' visible at a glance.
            If PUBLICA.Valvula_FD_True_DF_False = True Then
                Select Case Config_Varchar(20)
                    Case "English"
                        FRM_Home.Lbl_Fluxo_FD_DF.Text = Idiomas.Palavra(137) & Idiomas.Palavra(53) & Idiomas.Palavra(136)
                    Case "Español"
                        FRM_Home.Lbl_Fluxo_FD_DF.Text = Idiomas.Palavra(138) & Idiomas.Palavra(63) & Idiomas.Palavra(139)
                    Case Else
                        FRM_Home.Lbl_Fluxo_FD_DF.Text = Idiomas.Palavra(144) & Idiomas.Palavra(66) & Idiomas.Palavra(143)
                End Select
                FRM_Home.Lbl_Fluxo_FD_DF.BackColor = Color.Red
                FRM_Home.Lbl_Fluxo_FD_DF.ForeColor = Color.Yellow
            Else
                Select Case Config_Varchar(20)
                    Case "English"
                        FRM_Home.Lbl_Fluxo_FD_DF.Text = Idiomas.Palavra(136) & Idiomas.Palavra(53) & Idiomas.Palavra(137)
                    Case "Español"
                        FRM_Home.Lbl_Fluxo_FD_DF.Text = Idiomas.Palavra(139) & Idiomas.Palavra(63) & Idiomas.Palavra(138)
                    Case Else
                        FRM_Home.Lbl_Fluxo_FD_DF.Text = Idiomas.Palavra(143) & Idiomas.Palavra(66) & Idiomas.Palavra(144)
                End Select
                FRM_Home.Lbl_Fluxo_FD_DF.BackColor = Color.Yellow
                FRM_Home.Lbl_Fluxo_FD_DF.ForeColor = Color.Red
            End If
            ' Copies the caption just set, so the shared Sentido_Fluxo_DF_FD holds localized text
            ' rather than a flag. It must stay after the Select blocks above, or it would carry
            ' the previous direction.
            PUBLICA.Sentido_Fluxo_DF_FD = FRM_Home.Lbl_Fluxo_FD_DF.Text
            ' With the auxiliary-tank transfer flag set, the output speed is forced to
            ' Config_Int(7) and both labels show that value, overriding any step speed.
            If PUBLICA.Tq_Auxiliar_Valvula_Transf_Maquina = True Then
                Bomba_RPM_Saida = Config_Int(7)
                ' Tempo_DF / 60000 uses floating-point division, so a value of 90000 is shown as
                ' 1.5 rather than being truncated.
                FRM_Home.Lbl_DF.Text = "DF: " & Bomba_De_Circulacao.Tempo_DF / 60000 & " m" & " - " & Config_Int(7) & " rpm"
                FRM_Home.Lbl_FD.Text = "FD: " & Bomba_De_Circulacao.Tempo_FD / 60000 & " m" & " - " & Config_Int(7) & " rpm"
            Else
                ' Only a running cycle that is not on hold takes its speeds from the RETENTIVOS
                ' step values. The valve direction then decides which of the two becomes
                ' Bomba_RPM_Saida.
                If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
                    FRM_Home.Lbl_DF.Text = "DF: " & Bomba_De_Circulacao.Tempo_DF / 60000 & " m" & " - " & RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF & " rpm"
                    FRM_Home.Lbl_FD.Text = "FD: " & Bomba_De_Circulacao.Tempo_FD / 60000 & " m" & " - " & RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD & " rpm"

                    If PUBLICA.Valvula_FD_True_DF_False = True Then
                        ' In the FD direction the chosen speed is also copied into
                        ' Bomba_Set_RPM(2).
                        Bomba_RPM_Saida = RETENTIVOS.Passo_Bomba_RPM_KGFCM2_FD
                        Bomba_Set_RPM(2) = Bomba_RPM_Saida
                    Else
                        Bomba_RPM_Saida = RETENTIVOS.Passo_Bomba_RPM_KGFCM2_DF
                    End If
                Else
                    ' Outside an active cycle, both labels show the current Bomba_RPM_Saida, which
                    ' keeps whatever value earlier passes left in it.
                    FRM_Home.Lbl_DF.Text = "DF: " & Bomba_De_Circulacao.Tempo_DF / 60000 & " m" & " - " & Bomba_RPM_Saida & " rpm"
                    FRM_Home.Lbl_FD.Text = "FD: " & Bomba_De_Circulacao.Tempo_FD / 60000 & " m" & " - " & Bomba_RPM_Saida & " rpm"
                End If

            End If


        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Highlights button 2 in yellow while PUBLICA.Frm_Botao_Busca_Costura is set. It also copies
    ''' the turn count and the previous turn time for each of the four ropes into the home labels.
    ''' </summary>
    Private Sub SBusca_Costura()
        Try
            If PUBLICA.Frm_Botao_Busca_Costura = True Then
                BTN_Geral(2).BackColor = Color.Yellow
                BTN_Geral(2).ForeColor = Color.Black
            Else
                BTN_Geral(2).BackColor = Cor_Fundo_Desligado
                BTN_Geral(2).ForeColor = Cor_Letra_Desligado
            End If
            FRM_Home.Lbl_N_Voltas_Corda_1.Text = Busca_Costura.N_Voltas_Corda_1
            FRM_Home.Lbl_T_Volta_Corda_1.Text = "T: " & Busca_Costura.T_Volta_Anterior_1
            FRM_Home.Lbl_N_Voltas_Corda_2.Text = Busca_Costura.N_Voltas_Corda_2
            FRM_Home.Lbl_T_Volta_Corda_2.Text = "T: " & Busca_Costura.T_Volta_Anterior_2
            FRM_Home.Lbl_N_Voltas_Corda_3.Text = Busca_Costura.N_Voltas_Corda_3
            FRM_Home.Lbl_T_Volta_Corda_3.Text = "T: " & Busca_Costura.T_Volta_Anterior_3
            FRM_Home.Lbl_N_Voltas_Corda_4.Text = Busca_Costura.N_Voltas_Corda_4
            FRM_Home.Lbl_T_Volta_Corda_4.Text = "T: " & Busca_Costura.T_Volta_Anterior_4
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Sets discharge button 10 by priority. The PT100 lock is checked first; then, during an
    ''' active cycle, the states are draining, discharge on and discharge off. Outside a cycle the
    ''' button shows the plain caption, coloured by the discharge flag.
    ''' </summary>
    Private Sub SDescarga_Malha()
        Try
            If Temperatura.PT100_Bloqueio = True Then
                BTN_Fixo_Home(10).BackColor = Color.Yellow
                BTN_Fixo_Home(10).ForeColor = Color.Blue
                ' The locked caption is fixed text and does not follow the language setting.
                BTN_Fixo_Home(10).Text = "Descarga" & Chr(13) & Chr(10) & "Bloqueada"

            Else
                If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
                    ' While draining, the second line shows Descarga.Esgota_HMS instead of a fixed
                    ' word, in the same yellow-on-blue colours as the lock state.
                    If Descarga.Inicio_Esgotamento_Malha = True Then
                        Select Case Config_Varchar(20)
                            Case "English"
                                BTN_Fixo_Home(10).Text = Idiomas.Palavra(139) & Chr(13) & Chr(10) & Descarga.Esgota_HMS
                            Case "Español"
                                BTN_Fixo_Home(10).Text = Idiomas.Palavra(141) & Chr(13) & Chr(10) & Descarga.Esgota_HMS
                            Case Else
                                BTN_Fixo_Home(10).Text = Idiomas.Palavra(146) & Chr(13) & Chr(10) & Descarga.Esgota_HMS
                        End Select
                        BTN_Fixo_Home(10).BackColor = Color.Yellow
                        BTN_Fixo_Home(10).ForeColor = Color.Blue
                    ElseIf PUBLICA.Liga_Descarga_Maquina = True Then
                        Select Case Config_Varchar(20)
                            Case "English"
                                BTN_Fixo_Home(10).Text = Idiomas.Palavra(138) & Chr(13) & Chr(10) & Idiomas.Palavra(4)
                            Case "Español"
                                BTN_Fixo_Home(10).Text = Idiomas.Palavra(140) & Chr(13) & Chr(10) & Idiomas.Palavra(4)
                            Case Else
                                BTN_Fixo_Home(10).Text = Idiomas.Palavra(145) & Chr(13) & Chr(10) & Idiomas.Palavra(4)
                        End Select
                        BTN_Fixo_Home(10).BackColor = Cor_Fundo_Ligado
                        BTN_Fixo_Home(10).ForeColor = Cor_Letra_Ligado
                    Else
                        Select Case Config_Varchar(20)
                            Case "English"
                                BTN_Fixo_Home(10).Text = Idiomas.Palavra(138) & Chr(13) & Chr(10) & Idiomas.Palavra(4)
                            Case "Español"
                                BTN_Fixo_Home(10).Text = Idiomas.Palavra(140) & Chr(13) & Chr(10) & Idiomas.Palavra(4)
                            Case Else
                                BTN_Fixo_Home(10).Text = Idiomas.Palavra(145) & Chr(13) & Chr(10) & Idiomas.Palavra(4)
                        End Select
                        BTN_Fixo_Home(10).BackColor = Cor_Fundo_Desligado
                        BTN_Fixo_Home(10).ForeColor = Cor_Letra_Desligado
                    End If
                Else
                    ' Outside an active cycle the draining flag is not checked, so Esgota_HMS is
                    ' never shown from this branch.
                    Select Case Config_Varchar(20)
                        Case "English"
                            BTN_Fixo_Home(10).Text = Idiomas.Palavra(138) & Chr(13) & Chr(10) & Idiomas.Palavra(4)
                        Case "Español"
                            BTN_Fixo_Home(10).Text = Idiomas.Palavra(140) & Chr(13) & Chr(10) & Idiomas.Palavra(4)
                        Case Else
                            BTN_Fixo_Home(10).Text = Idiomas.Palavra(145) & Chr(13) & Chr(10) & Idiomas.Palavra(4)
                    End Select
                    If PUBLICA.Liga_Descarga_Maquina = True Then
                        BTN_Fixo_Home(10).BackColor = Cor_Fundo_Ligado
                        BTN_Fixo_Home(10).ForeColor = Cor_Letra_Ligado
                    Else
                        BTN_Fixo_Home(10).BackColor = Cor_Fundo_Desligado
                        BTN_Fixo_Home(10).ForeColor = Cor_Letra_Desligado
                    End If
                End If


            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
#End Region
End Class

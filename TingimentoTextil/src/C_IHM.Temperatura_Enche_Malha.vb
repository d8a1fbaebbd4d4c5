' Refreshes the home screen's fixed buttons and labels for steam, cooling and machine filling from
' shared machine state held in PUBLICA, Temperatura and related arrays. STemperatura sets the text
' and colours of the steam button (index 7) and the cooling button (index 8). It then copies the
' set point, the actual temperature and the parameters of the active temperature operation into
' labels and into GEF. SEnche_Maquina_Malha shows the water volumes and sets the fill button
' (index 9). Both methods catch any exception and keep only its message in Erro.
Imports System.Timers
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Tab

Partial Public Class C_IHM


#Region "Variaveis"

#End Region

#Region "Temperatura"

    ''' <summary>
    ''' Each button's state is chosen by priority. For steam, an alarm block comes first. After that
    ''' the code uses the real outputs while a cycle runs, and the manual button flags otherwise.
    ''' Yellow with blue text marks a blocked or warning state, and the Cor_ pairs mark on and off.
    ''' </summary>
    Private Sub STemperatura()
        Try
            'CONFERIR PARADAS DA MÁQUINA E STATUS
            If Alarme_Selo(53) Or Alarme_Selo(37) Or Alarme_Selo(49) Then
                ' Any one of the three latched alarm entries overrides every other steam state,
                ' whether a cycle is running or not.
                BTN_Fixo_Home(7).Text = "Vapor" & vbCrLf & "Bloqueado"
                BTN_Fixo_Home(7).BackColor = Color.Yellow
                BTN_Fixo_Home(7).ForeColor = Color.Blue
            Else
                ' The actual outputs are used only when a cycle is running and not in wait. A
                ' stopped cycle and a waiting cycle both fall through to the manual flags.
                If PUBLICA.CICLO_STATUS_LIGADO And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then

                    ' In the running branch, bleed is checked before the pump condition, so a
                    ' bleed state hides a missing pump.
                    If Temperatura.Sangria_TOFF Then
                        BTN_Fixo_Home(7).Text = "Vapor Sangria"
                        BTN_Fixo_Home(7).BackColor = Color.Yellow
                        BTN_Fixo_Home(7).ForeColor = Color.Blue
                    Else
                        ' For example, Saida_Vapor True with both the forward and reverse
                        ' circulation outputs False shows "Vapor / Sem Bomba".
                        If PUBLICA.Saida_Vapor And (PUBLICA.Saida_Bomba_Circulacao_Liga = False And PUBLICA.Saida_Bomba_Circulacao_Reverso = False) Then
                            BTN_Fixo_Home(7).Text = "Vapor" & vbCrLf & "Sem Bomba"
                            BTN_Fixo_Home(7).BackColor = Color.Yellow
                            BTN_Fixo_Home(7).ForeColor = Color.Blue
                        Else
                            If PUBLICA.Saida_Vapor Then
                                BTN_Fixo_Home(7).Text = "Vapor"
                                BTN_Fixo_Home(7).BackColor = Cor_Fundo_Ligado
                                BTN_Fixo_Home(7).ForeColor = Cor_Letra_Ligado
                            Else
                                BTN_Fixo_Home(7).Text = "Vapor"
                                BTN_Fixo_Home(7).BackColor = Cor_Fundo_Desligado
                                BTN_Fixo_Home(7).ForeColor = Cor_Letra_Desligado
                            End If
                        End If
                    End If
                Else
                    ' And binds tighter than Or in VB, so this reads as (Malha and Bomba_Liga(2)
                    ' off and steam button on) or (Fio and Bomba_Liga(1) off and steam button on).
                    ' Any other Config_Varchar(0) value never gives this warning.
                    If Config_Varchar(0) = "Malha" And Bomba_Liga(2) = False And PUBLICA.Frm_Botao_Vapor_Ligado Or
                        Config_Varchar(0) = "Fio" And Bomba_Liga(1) = False And PUBLICA.Frm_Botao_Vapor_Ligado Then

                        BTN_Fixo_Home(7).Text = "Vapor" & vbCrLf & "Sem Bomba"
                        BTN_Fixo_Home(7).BackColor = Color.Yellow
                        BTN_Fixo_Home(7).ForeColor = Color.Blue
                    Else
                        ' In manual mode the order is reversed from the running branch: a missing
                        ' pump is reported before bleed.
                        If PUBLICA.Frm_Botao_Vapor_Ligado And Temperatura.Sangria_TOFF Then
                            BTN_Fixo_Home(7).Text = "Vapor Sangria"
                            BTN_Fixo_Home(7).BackColor = Color.Yellow
                            BTN_Fixo_Home(7).ForeColor = Color.Blue
                        Else
                            If PUBLICA.Frm_Botao_Vapor_Ligado Then
                                BTN_Fixo_Home(7).Text = "Vapor"
                                BTN_Fixo_Home(7).BackColor = Cor_Fundo_Ligado
                                BTN_Fixo_Home(7).ForeColor = Cor_Letra_Ligado
                            Else
                                BTN_Fixo_Home(7).Text = "Vapor"
                                BTN_Fixo_Home(7).BackColor = Cor_Fundo_Desligado
                                BTN_Fixo_Home(7).ForeColor = Cor_Letra_Desligado
                            End If
                        End If
                    End If
                End If
            End If

            ' Cooling uses the same split between a running cycle and manual mode, but it has no
            ' alarm block and no bleed state.
            If PUBLICA.CICLO_STATUS_LIGADO And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
                If PUBLICA.Agua_Resfriamento And (PUBLICA.Saida_Bomba_Circulacao_Liga = False And PUBLICA.Saida_Bomba_Circulacao_Reverso = False) Then
                    BTN_Fixo_Home(8).Text = "Resfria" & vbCrLf & "Sem Bomba"
                    BTN_Fixo_Home(8).BackColor = Color.Yellow
                    BTN_Fixo_Home(8).ForeColor = Color.Blue
                Else
                    If PUBLICA.Agua_Resfriamento Then
                        BTN_Fixo_Home(8).Text = "Resfria"
                        BTN_Fixo_Home(8).BackColor = Cor_Fundo_Ligado
                        BTN_Fixo_Home(8).ForeColor = Cor_Letra_Ligado
                    Else
                        BTN_Fixo_Home(8).Text = "Resfria"
                        BTN_Fixo_Home(8).BackColor = Cor_Fundo_Desligado
                        BTN_Fixo_Home(8).ForeColor = Cor_Letra_Desligado
                    End If
                End If
            Else
                ' The precedence is the same as for the steam check: the pump index depends on the
                ' Config_Varchar(0) value, Malha or Fio.
                If Config_Varchar(0) = "Malha" And Bomba_Liga(2) = False And PUBLICA.Frm_Botao_Resfriamento_Ligado Or
                   Config_Varchar(0) = "Fio" And Bomba_Liga(1) = False And PUBLICA.Frm_Botao_Resfriamento_Ligado Then
                    BTN_Fixo_Home(8).Text = "Resfria" & vbCrLf & "Sem Bomba"
                    BTN_Fixo_Home(8).BackColor = Color.Yellow
                    BTN_Fixo_Home(8).ForeColor = Color.Blue
                Else
                    If PUBLICA.Frm_Botao_Resfriamento_Ligado Then
                        BTN_Fixo_Home(8).Text = "Resfria"
                        BTN_Fixo_Home(8).BackColor = Cor_Fundo_Ligado
                        BTN_Fixo_Home(8).ForeColor = Cor_Letra_Ligado
                    Else
                        BTN_Fixo_Home(8).Text = "Resfria"
                        BTN_Fixo_Home(8).BackColor = Cor_Fundo_Desligado
                        BTN_Fixo_Home(8).ForeColor = Cor_Letra_Desligado
                    End If
                End If
            End If

            ' The set point is rounded to one decimal, so 85.46 shows as 85.5. The actual
            ' temperature is shown as it stands, and both values are converted to text implicitly.
            FRM_Home.Lbl_SP_Graus_Maquina.Text = Math.Round(PUBLICA.Maquina_Graus_Set_Point, 1)
            FRM_Home.Lbl_Graus_Real.Text = PUBLICA.Maquina_Graus_Atual

            ' Only the first true operation flag in this ElseIf order is used. For that operation,
            ' the target temperature goes to SP_GEF, Graus_Final_GEF and the final-step label.
            If PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece Then
                ' The time-based operations show their duration in minutes.
                FRM_Home.lblAquecimento_Gradiente.Text = PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Tempo & " Min."
                GEF.SP_GEF = PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Graus
                GEF.Graus_Final_GEF = PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Graus
                FRM_Home.lblTemperatura_FinalPasso.Text = PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Graus
            ElseIf PUBLICA.OPERACAO_Graus_Por_Tempo_Resfria Then
                FRM_Home.lblAquecimento_Gradiente.Text = PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Tempo & " Min."
                GEF.SP_GEF = PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Graus
                GEF.Graus_Final_GEF = PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Graus
                FRM_Home.lblTemperatura_FinalPasso.Text = PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Graus
            ElseIf PUBLICA.OPERACAO_Gradiente Then
                ' A gradient operation shows a rate in ºC per minute instead of a duration.
                FRM_Home.lblAquecimento_Gradiente.Text = PUBLICA.Operacao_Gradiente_Graus_Tempo & " ºC/Min"
                GEF.SP_GEF = PUBLICA.Operacao_Gradiente_Graus_Final
                GEF.Graus_Final_GEF = PUBLICA.Operacao_Gradiente_Graus_Final
                FRM_Home.lblTemperatura_FinalPasso.Text = PUBLICA.Operacao_Gradiente_Graus_Final
            ElseIf PUBLICA.OPERACAO_Patamar Then
                FRM_Home.lblAquecimento_Gradiente.Text = PUBLICA.Operacao_Patamar_Tempo & " Min."
                GEF.SP_GEF = PUBLICA.Operacao_Patamar_SP
                GEF.Graus_Final_GEF = PUBLICA.Operacao_Patamar_SP
                FRM_Home.lblTemperatura_FinalPasso.Text = PUBLICA.Operacao_Patamar_SP
            ElseIf PUBLICA.OPERACAO_Aquecer Then
                ' A direct heat or cool has no duration or rate, so the label is cleared.
                FRM_Home.lblAquecimento_Gradiente.Text = ""
                GEF.SP_GEF = PUBLICA.Operacao_Aquece_Direto_Graus
                GEF.Graus_Final_GEF = PUBLICA.Operacao_Aquece_Direto_Graus
                FRM_Home.lblTemperatura_FinalPasso.Text = PUBLICA.Operacao_Aquece_Direto_Graus
            ElseIf PUBLICA.OPERACAO_Resfriar Then
                FRM_Home.lblAquecimento_Gradiente.Text = ""
                GEF.SP_GEF = PUBLICA.Operacao_Resfria_Direto_Graus
                GEF.Graus_Final_GEF = PUBLICA.Operacao_Resfria_Direto_Graus
                FRM_Home.lblTemperatura_FinalPasso.Text = PUBLICA.Operacao_Resfria_Direto_Graus
            Else
                ' With no operation active, both labels are cleared and SP_GEF is zeroed.
                ' Graus_Final_GEF is left at its last value.
                FRM_Home.lblAquecimento_Gradiente.Text = ""
                FRM_Home.lblTemperatura_FinalPasso.Text = ""
                GEF.SP_GEF = 0
            End If


        Catch ex As Exception
            ' Because the exception is swallowed, the rest of the update for this pass is skipped.
            ' Erro keeps only the latest message.
            Erro = ex.Message
        End Try
    End Sub
#End Region

#Region "Enche Máquina"

    ''' <summary>
    ''' Fill button and volume display. The three volume labels are written before any state check,
    ''' so they refresh even when filling is blocked.
    ''' </summary>
    Private Sub SEnche_Maquina_Malha()
        Try

            FRM_Home.lbl_Maquina_Agua_Atual.Text = PUBLICA.Maquina_Volume_Atual_Litros
            FRM_Home.Lbl_Maquina_Agua_Total.Text = PUBLICA.Maquina_Volume_Total_Litros
            FRM_Home.Lbl_Volume_A_Encher.Text = PUBLICA.Litros_Encher

            ' A PT100 block overrides every other fill state, with or without a running cycle.
            If Temperatura.PT100_Bloqueio Then
                BTN_Fixo_Home(9).BackColor = Color.Yellow
                BTN_Fixo_Home(9).ForeColor = Color.Blue
                BTN_Fixo_Home(9).Text = "Enche" & vbCrLf & "Bloqueado"
            Else
                ' While a cycle runs and is not waiting, continuous wash wins over discharge, and
                ' discharge wins over the fill flag.
                If PUBLICA.CICLO_STATUS_LIGADO And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
                    ' Any one of the four continuous wash valves is enough to mark the button.
                    If PUBLICA.Valvula_Lavagem_Continua_1 Or PUBLICA.Valvula_Lavagem_Continua_2 Or PUBLICA.Valvula_Lavagem_Continua_3 Or PUBLICA.Valvula_Lavagem_Continua_4 Then
                        BTN_Fixo_Home(9).Text = "Enche Máquina (Lava Cont.)"
                        BTN_Fixo_Home(9).BackColor = Color.Yellow
                        BTN_Fixo_Home(9).ForeColor = Color.Blue
                    ElseIf PUBLICA.Liga_Descarga_Maquina Then
                        BTN_Fixo_Home(9).Text = "Enche Máquina (Descarga)"
                        BTN_Fixo_Home(9).BackColor = Color.Yellow
                        BTN_Fixo_Home(9).ForeColor = Color.Blue
                    ElseIf PUBLICA.Liga_Enche_Maquina Then
                        BTN_Fixo_Home(9).BackColor = Cor_Fundo_Ligado
                        BTN_Fixo_Home(9).Text = "Enche Máquina"
                        BTN_Fixo_Home(9).ForeColor = Cor_Letra_Ligado
                    Else
                        BTN_Fixo_Home(9).BackColor = Cor_Fundo_Desligado
                        BTN_Fixo_Home(9).Text = "Enche Máquina"
                        BTN_Fixo_Home(9).ForeColor = Cor_Letra_Desligado
                    End If
                Else
                    ' Outside a running cycle, only the manual continuous wash flag and
                    ' Liga_Enche_Maquina are checked, and discharge is not shown here.
                    If PUBLICA.Frm_Botao_Lavagem_Continua Then
                        BTN_Fixo_Home(9).Text = "Enche Máquina (Lava Cont.)"
                        BTN_Fixo_Home(9).BackColor = Color.Yellow
                        BTN_Fixo_Home(9).ForeColor = Color.Blue
                    Else
                        If PUBLICA.Liga_Enche_Maquina Then
                            BTN_Fixo_Home(9).BackColor = Cor_Fundo_Ligado
                            BTN_Fixo_Home(9).Text = "Enche Máquina"
                            BTN_Fixo_Home(9).ForeColor = Cor_Letra_Ligado
                        Else
                            BTN_Fixo_Home(9).BackColor = Cor_Fundo_Desligado
                            BTN_Fixo_Home(9).Text = "Enche Máquina"
                            BTN_Fixo_Home(9).ForeColor = Cor_Letra_Desligado
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Errors are handled as in STemperatura: the message replaces Erro and the method ends
            ' early.
            Erro = ex.Message
        End Try
    End Sub
#End Region


End Class

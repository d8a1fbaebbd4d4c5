' Three private routines refresh the operator-screen state of molinelos 1, 2 and 3, each owning a
' block of four BTN_Molinelo buttons (1–4, 5–8 and 9–12) plus one LBL_Molinelo label and one
' FRM_Home label. Each routine reads shared values from PUBLICA and the configuration arrays,
' writes the speed text, then colours the two direction buttons from the direction value 0, 1 or 2
' and sets whether the two speed buttons are enabled. No state is kept between calls: every call
' rewrites the same controls from the current values, so the screen reflects only what those
' shared values hold at that moment.
Imports ADODB
Imports System.Drawing.Color

Partial Public Class C_IHM

    '********************************************************************************************************************************************************************

    '///////////////////////////////// 'Vars
    '********************************************************************************************************************************************************************

    Private Sub SMolinelo_1()
        ' Any exception is swallowed and only its message is kept in Erro, so controls already
        ' changed earlier in this call keep their new values while the rest stay as they were.
        Try


            'Molinelo - Mais Vel
            If Molinelo_Mais_Vel(1) = False Then
                ' Button 4 pairs with Molinelo_Mais_Vel and button 3 with Molinelo_Menos_Vel; only
                ' the false case is handled here, so a true flag leaves whatever back colour the
                ' button already has.
                BTN_Molinelo(4).BackColor = Cor_Fundo_Desligado
            End If

            If Molinelo_Menos_Vel(1) = False Then
                BTN_Molinelo(3).BackColor = Cor_Fundo_Desligado
            End If

            'Mostrar MPM / Saidas
            If Val(Config_Varchar(10)) > 0 Then
                ' A positive Val of this text setting selects the PUBLICA speed instead of the
                ' output value; Val returns 0 for empty or non-numeric text, so those fall to the
                ' Else branch. Math.Round uses banker's rounding, e.g. 37.6 shows "38 mpm" and
                ' 12.5 shows "12 mpm".
                FRM_Home.Lbl_Mpm_Corda_1.Text = Math.Round((PUBLICA.Molinelo_1_Mpm_Corda)) & " mpm"
            Else
                FRM_Home.Lbl_Mpm_Corda_1.Text = Molinelo_MPM_Saida(1) & " mpm"
            End If
            ' The molinelo's own label always shows the output value, whichever source the
            ' home-screen label uses.
            LBL_Molinelo(1).Text = Molinelo_MPM_Saida(1) & " mpm"

            'Indicar Frente / Reverso
            Select Case PUBLICA.ESCRITA_Molinelo_1_Frente1_Reverso2

                ' Button 2 reflects forward and button 1 reflects reverse; a direction value
                ' outside 0, 1 and 2 matches no case, leaving both colours and the enabled state
                ' of buttons 3 and 4 as they were.
                Case 1 ' Frente


                    'Motor Deligado na Frente
                    BTN_Molinelo(2).BackColor = Cor_Fundo_Ligado
                    ' Button 1 is repainted as off in the same step so only one direction button
                    ' ever looks active after a forward or reverse refresh.
                    BTN_Molinelo(2).ForeColor = Cor_Letra_Ligado

                    'Deslobar Motor Deligado na Frente 
                    BTN_Molinelo(1).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(1).ForeColor = Cor_Letra_Desligado


                    'Botao Frente
                    BTN_Molinelo(2).Text = "Frente"


                    'Inativar botao de busca cos;tura - Molinelo
                    If PUBLICA.Frm_Botao_Busca_Costura = True Then
                        ' While the PUBLICA seam-search flag is true both speed buttons are
                        ' disabled; this same block is repeated in every case, so it is applied
                        ' whenever the direction is 0, 1 or 2.
                        BTN_Molinelo(4).Enabled = False
                        BTN_Molinelo(3).Enabled = False
                    Else
                        BTN_Molinelo(4).Enabled = True
                        BTN_Molinelo(3).Enabled = True
                    End If

                    'Botao Frente 
                    If Config_Boole(7) = True And ED_PROJETO(63) = False Then
                        ' This runs after the normal forward colouring, so when the config flag is
                        ' set and ED_PROJETO(63) is false the alert colours and the two-line
                        ' caption replace the on colours just written.
                        BTN_Molinelo(2).Text = "Frente" & vbCrLf & "Sem Água"
                        BTN_Molinelo(2).BackColor = Cor_Fundo_Alerta
                        BTN_Molinelo(2).ForeColor = Cor_Letra_Alerta
                    End If

                ' In reverse the colours swap: button 1 takes the on colours and button 2 the off
                ' colours.
                Case 2 'Reverso
                    'Motor Deligado na Frente
                    BTN_Molinelo(2).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(2).ForeColor = Cor_Letra_Desligado

                    'Deslobar Motor Deligado na Frente 
                    BTN_Molinelo(1).BackColor = Cor_Fundo_Ligado
                    BTN_Molinelo(1).ForeColor = Cor_Letra_Ligado


                    'Botao Frente
                    BTN_Molinelo(2).Text = "Frente"

                    'Inativar botao de busca cos;tura - Molinelo
                    If PUBLICA.Frm_Botao_Busca_Costura = True Then
                        BTN_Molinelo(3).Enabled = False
                        BTN_Molinelo(4).Enabled = False
                    Else
                        BTN_Molinelo(3).Enabled = True
                        BTN_Molinelo(4).Enabled = True
                    End If
                ' With the motor stopped both direction buttons are first painted off, and the
                ' forward button may then be raised to alert.
                Case 0 'Motor não esta ligado

                    ' Both direction buttons are reset here because a previous call may have left
                    ' either one in the on state.
                    BTN_Molinelo(1).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(1).ForeColor = Cor_Letra_Desligado

                    BTN_Molinelo(2).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(2).ForeColor = Cor_Letra_Desligado

                    'Botao Frente
                    BTN_Molinelo(2).Text = "Frente"

                    'varre todas as corda de cliclo para saber se existe algum liberado para tracionar(Mesmo sem maquina ligada na opeacao)

                    If (PUBLICA.CICLO_STATUS_LIGADO = True And Config_Boole(3) = True And PUBLICA.OPERACAO_Enche_Maquina And Molinelo_BTN_Frm_Frente(1) = True) Or Molinelo_BTN_Frm_Frente(1) = True Then
                        ' The whole condition is true exactly when Molinelo_BTN_Frm_Frente(1) is
                        ' true, because that term also stands alone after Or; VB's And and Or
                        ' evaluate every operand, so all the PUBLICA and config values are still
                        ' read.
                        BTN_Molinelo(2).BackColor = Cor_Fundo_Alerta
                        BTN_Molinelo(2).ForeColor = Cor_Letra_Alerta
                    End If

                    'Inativar botao de busca cos;tura - Molinelo
                    If PUBLICA.Frm_Botao_Busca_Costura = True Then
                        BTN_Molinelo(3).Enabled = False
                        BTN_Molinelo(4).Enabled = False
                    Else
                        BTN_Molinelo(3).Enabled = True
                        BTN_Molinelo(4).Enabled = True
                    End If

            End Select

        Catch EX As Exception
            ' Storing only the message means a later failure overwrites an earlier one in Erro.
            Erro = EX.Message
        End Try
    End Sub

    ''' <summary>
    ''' Same refresh as molinelo 1 for the second block: direction buttons 5 (reverse) and 6
    ''' (forward), speed buttons 7 (less) and 8 (more), and array index 2 in every shared array.
    ''' </summary>
    Private Sub SMolinelo_2()
        Try


            'Molinelo - Mais Vel
            If Molinelo_Mais_Vel(2) = False Then
                BTN_Molinelo(8).BackColor = Cor_Fundo_Desligado
            End If

            If Molinelo_Menos_Vel(2) = False Then
                BTN_Molinelo(7).BackColor = Cor_Fundo_Desligado
            End If

            'Mostrar MPM / Saidas
            If Config_Int(41) > 0 Then
                ' For this molinelo the switch is the integer setting Config_Int(41) rather than a
                ' text setting, so a value of 0 or below shows the output value.
                FRM_Home.Lbl_Mpm_Corda_2.Text = Math.Round((PUBLICA.Molinelo_2_Mpm_Corda)) & " mpm"
            Else
                FRM_Home.Lbl_Mpm_Corda_2.Text = Molinelo_MPM_Saida(2) & " mpm"
            End If
            ' The molinelo label again ignores the config switch and always shows
            ' Molinelo_MPM_Saida(2).
            LBL_Molinelo(2).Text = Molinelo_MPM_Saida(2) & " mpm"

            'Indicar Frente / Reverso
            Select Case PUBLICA.ESCRITA_Molinelo_2_Frente1_Reverso2

                ' Resetting the caption to "Frente" on every path clears a "Sem Água" caption left
                ' by an earlier call.
                Case 1 ' Frente


                    'Motor Deligado na Frente
                    BTN_Molinelo(6).BackColor = Cor_Fundo_Ligado
                    BTN_Molinelo(6).ForeColor = Cor_Letra_Ligado

                    'Deslobar Motor Deligado na Frente 
                    BTN_Molinelo(5).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(5).ForeColor = Cor_Letra_Desligado

                    'Botao Frente
                    BTN_Molinelo(6).Text = "Frente"

                    'Inativar botao de busca cos;tura - Molinelo
                    If PUBLICA.Frm_Botao_Busca_Costura = True Then
                        BTN_Molinelo(7).Enabled = False
                        BTN_Molinelo(8).Enabled = False
                    Else
                        BTN_Molinelo(7).Enabled = True
                        BTN_Molinelo(8).Enabled = True
                    End If

                    ' Placed after the on colouring so the alert colours take precedence for
                    ' button 6 when the condition holds.
                    If Config_Boole(7) = True And ED_PROJETO(63) = False Then
                        BTN_Molinelo(6).Text = "Frente" & vbCrLf & "Sem Água"
                        BTN_Molinelo(6).BackColor = Cor_Fundo_Alerta
                        BTN_Molinelo(6).ForeColor = Cor_Letra_Alerta
                    End If


                Case 2 'Reverso
                    'Motor Deligado na Frente
                    BTN_Molinelo(6).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(6).ForeColor = Cor_Letra_Desligado

                    'Deslobar Motor Deligado na Frente 
                    BTN_Molinelo(5).BackColor = Cor_Fundo_Ligado
                    BTN_Molinelo(5).ForeColor = Cor_Letra_Ligado


                    'Botao Frente
                    BTN_Molinelo(6).Text = "Frente"

                    'Inativar botao de busca cos;tura - Molinelo
                    If PUBLICA.Frm_Botao_Busca_Costura = True Then
                        BTN_Molinelo(7).Enabled = False
                        BTN_Molinelo(8).Enabled = False
                    Else
                        BTN_Molinelo(7).Enabled = True
                        BTN_Molinelo(8).Enabled = True
                    End If

                ' Stopped state: buttons 5 and 6 are reset to off before the optional alert below.
                Case 0 'Motor não esta ligado

                    BTN_Molinelo(5).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(5).ForeColor = Cor_Letra_Desligado

                    BTN_Molinelo(6).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(6).ForeColor = Cor_Letra_Desligado

                    'Botao Frente
                    BTN_Molinelo(6).Text = "Frente"

                    'varre todas as corda de cliclo para saber se existe algum liberado para tracionar(Mesmo sem maquina ligada na opeacao)
                    If (PUBLICA.CICLO_STATUS_LIGADO = True And Config_Boole(3) = True And PUBLICA.OPERACAO_Enche_Maquina And Molinelo_BTN_Frm_Frente(2) = True) Or Molinelo_BTN_Frm_Frente(2) = True Then
                        ' Equivalent to testing Molinelo_BTN_Frm_Frente(2) alone, since the same
                        ' term is the right-hand side of Or.
                        BTN_Molinelo(6).BackColor = Cor_Fundo_Alerta
                        BTN_Molinelo(6).ForeColor = Cor_Letra_Alerta
                    End If


                    'Inativar botao de busca cos;tura - Molinelo
                    If PUBLICA.Frm_Botao_Busca_Costura = True Then
                        BTN_Molinelo(7).Enabled = False
                        BTN_Molinelo(8).Enabled = False
                    Else
                        BTN_Molinelo(7).Enabled = True
                        BTN_Molinelo(8).Enabled = True
                    End If

            End Select

        Catch EX As Exception
            ' Same handling as the other routines: the message goes to Erro and nothing is
            ' rethrown.
            Erro = EX.Message
        End Try
    End Sub

    ''' <summary>
    ''' Third copy of the refresh, using buttons 9 (reverse), 10 (forward), 11 (less) and 12 (more),
    ''' Config_Int(42) for the speed source and index 3 elsewhere.
    ''' </summary>
    Private Sub SMolinelo_3()
        Try
            'Molinelo - Mais Vel
            If Molinelo_Mais_Vel(3) = False Then
                BTN_Molinelo(12).BackColor = Cor_Fundo_Desligado
            End If

            If Molinelo_Menos_Vel(3) = False Then
                BTN_Molinelo(11).BackColor = Cor_Fundo_Desligado
            End If

            'Mostrar MPM / Saidas
            If Config_Int(42) > 0 Then
                ' With Config_Int(42) positive the rounded PUBLICA.Molinelo_3_Mpm_Corda is shown,
                ' e.g. 20.4 becomes "20 mpm"; otherwise the output value is used.
                FRM_Home.Lbl_Mpm_Corda_3.Text = Math.Round((PUBLICA.Molinelo_3_Mpm_Corda)) & " mpm"
            Else
                FRM_Home.Lbl_Mpm_Corda_3.Text = Molinelo_MPM_Saida(3) & " mpm"
            End If
            LBL_Molinelo(3).Text = Molinelo_MPM_Saida(3) & " mpm"

            'Indicar Frente / Reverso

            Select Case PUBLICA.ESCRITA_Molinelo_3_Frente1_Reverso2

                ' Forward: button 10 gets the on colours and button 9 the off colours, unless the
                ' water alert below overrides button 10.
                Case 1 ' Frente


                    'Motor Deligado na Frente
                    BTN_Molinelo(10).BackColor = Cor_Fundo_Ligado
                    BTN_Molinelo(10).ForeColor = Cor_Letra_Ligado

                    'Deslobar Motor Deligado na Frente 
                    BTN_Molinelo(9).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(9).ForeColor = Cor_Letra_Desligado

                    'Botao Frente
                    BTN_Molinelo(10).Text = "Frente"

                    'Inativar botao de busca cos;tura - Molinelo
                    If PUBLICA.Frm_Botao_Busca_Costura = True Then
                        BTN_Molinelo(11).Enabled = False
                        BTN_Molinelo(12).Enabled = False
                    Else
                        BTN_Molinelo(11).Enabled = True
                        BTN_Molinelo(12).Enabled = True
                    End If

                    If Config_Boole(7) = True And ED_PROJETO(63) = False Then
                        ' Config_Boole(7) and ED_PROJETO(63) are shared by all three molinelos, so
                        ' the alert appears on every molinelo running forward at the same time.
                        BTN_Molinelo(10).Text = "Frente" & vbCrLf & "Sem Água"
                        BTN_Molinelo(10).BackColor = Cor_Fundo_Alerta
                        BTN_Molinelo(10).ForeColor = Cor_Letra_Alerta
                    End If


                ' Reverse: button 9 takes the on colours; the enabled state of 11 and 12 still
                ' follows only the seam-search flag.
                Case 2 'Reverso
                    'Motor Deligado na Frente
                    BTN_Molinelo(10).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(10).ForeColor = Cor_Letra_Desligado

                    'Deslobar Motor Deligado na Frente 
                    BTN_Molinelo(9).BackColor = Cor_Fundo_Ligado
                    BTN_Molinelo(9).ForeColor = Cor_Letra_Ligado

                    'Botao Frente
                    BTN_Molinelo(10).Text = "Frente"

                    'Inativar botao de busca cos;tura - Molinelo
                    If PUBLICA.Frm_Botao_Busca_Costura = True Then
                        BTN_Molinelo(11).Enabled = False
                        BTN_Molinelo(12).Enabled = False
                    Else
                        BTN_Molinelo(11).Enabled = True
                        BTN_Molinelo(12).Enabled = True
                    End If

                Case 0 'Motor não esta ligado

                    BTN_Molinelo(9).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(9).ForeColor = Cor_Letra_Desligado

                    BTN_Molinelo(10).BackColor = Cor_Fundo_Desligado
                    BTN_Molinelo(10).ForeColor = Cor_Letra_Desligado

                    'Botao Frente
                    BTN_Molinelo(10).Text = "Frente"

                    'varre todas as corda de cliclo para saber se existe algum liberado para tracionar(Mesmo sem maquina ligada na opeacao)
                    If (PUBLICA.CICLO_STATUS_LIGADO = True And Config_Boole(3) = True And PUBLICA.OPERACAO_Enche_Maquina And Molinelo_BTN_Frm_Frente(3) = True) Or Molinelo_BTN_Frm_Frente(3) = True Then
                        ' Only Molinelo_BTN_Frm_Frente(3) decides this alert, because it appears
                        ' alone after Or.
                        BTN_Molinelo(10).BackColor = Cor_Fundo_Alerta
                        BTN_Molinelo(10).ForeColor = Cor_Letra_Alerta
                    End If

                    'Inativar botao de busca cos;tura - Molinelo
                    If PUBLICA.Frm_Botao_Busca_Costura = True Then
                        BTN_Molinelo(11).Enabled = False
                        BTN_Molinelo(12).Enabled = False
                    Else
                        BTN_Molinelo(11).Enabled = True
                        BTN_Molinelo(12).Enabled = True
                    End If

            End Select
        Catch EX As Exception

            ' Because the whole body is inside Try, a failure in the label updates stops the
            ' direction and enable updates for this call.
            Erro = EX.Message
        End Try
    End Sub


End Class

' Refreshes the auxiliary tank, ARP and end-of-cycle panels and the ramp/plateau timer label on
' FRM_Home from shared PUBLICA flags and values, and clears finished programs from the database.
' Each routine catches its own exceptions and keeps only the message in Erro, so a failing step
' does not reach the caller. SFim_Ciclo and SExecuta_Partida share the class-level Sql field, so
' Sql must hold the DELETE text before SExecuta_Partida runs. Config_Boole(33) chooses whether SQL
' goes to the Bridador connection, which is opened first, or to BD_Tint.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Net.NetworkInformation

Partial Public Class C_IHM

    ''' <summary>
    ''' Mirrors auxiliary tank state onto buttons and labels: each button gets the on or off colour
    ''' pair, and when an action has both a manual and an automatic flag, either one lights the
    ''' button.
    ''' </summary>
    Private Sub STanque_Auxiliar()
        Try

            If FRM_Home.Pn_Tanque_Auxiliar.Visible = True Then
                Painel_TQ_Auxiliar_Visivel = True
            Else
                ' While the panel is hidden, the alarm authorisation and horn-silence flags are
                ' cleared, so neither carries over to the next time the panel is shown.
                Painel_TQ_Auxiliar_Visivel = False

                PUBLICA.Tq_Auxiliar_Alarme_Autoriza = False
                PUBLICA.Tq_Auxiliar_Cala_Buzina = False

            End If

            ' The full/empty text is only a fallback: the level block below overwrites it whenever
            ' Config_Int(108) is above zero.
            If PUBLICA.Tq_Auxiliar_Nivel_Max_Retardado Then
                FRM_Home.Lbl_Tanque_Auxiliar_Nivel_Fio.Text = "Tanque Auxiliar Cheio"
            Else
                FRM_Home.Lbl_Tanque_Auxiliar_Nivel_Fio.Text = "Tanque Auxiliar Vazio"
            End If

            If PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual Or PUBLICA.Tq_Auxiliar_Transferencia_Normal_Automatico Then
                BTN_Tq_Aux(1).BackColor = Cor_Fundo_Ligado
                BTN_Tq_Aux(1).ForeColor = Cor_Letra_Ligado
            Else
                BTN_Tq_Aux(1).BackColor = Cor_Fundo_Desligado
                BTN_Tq_Aux(1).ForeColor = Cor_Letra_Desligado
            End If

            If PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual Or PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Automatico Then
                BTN_Tq_Aux(5).BackColor = Cor_Fundo_Ligado
                BTN_Tq_Aux(5).ForeColor = Cor_Letra_Ligado
            Else
                BTN_Tq_Aux(5).BackColor = Cor_Fundo_Desligado
                BTN_Tq_Aux(5).ForeColor = Cor_Letra_Desligado
            End If

            ' Button 4 shows the alert colours when pump 1 is off or a cycle is running, whatever
            ' the return-bath button state is; only otherwise does it follow that button.
            If Not Bomba_Liga(1) Or PUBLICA.CICLO_STATUS_LIGADO Then
                BTN_Tq_Aux(4).BackColor = Cor_Fundo_Alerta
                BTN_Tq_Aux(4).ForeColor = Cor_Letra_Alerta
            Else
                If PUBLICA.Frm_Botao_Tq_Auxiliar_Retorno_Banho Then
                    BTN_Tq_Aux(4).BackColor = Cor_Fundo_Ligado
                    BTN_Tq_Aux(4).ForeColor = Cor_Letra_Ligado
                Else
                    BTN_Tq_Aux(4).BackColor = Cor_Fundo_Desligado
                    BTN_Tq_Aux(4).ForeColor = Cor_Letra_Desligado
                End If
            End If

            If PUBLICA.Tq_Auxiliar_Valvula_Descarga Then
                BTN_Tq_Aux(6).BackColor = Cor_Fundo_Ligado
                BTN_Tq_Aux(6).ForeColor = Cor_Letra_Ligado
            Else
                BTN_Tq_Aux(6).BackColor = Cor_Fundo_Desligado
                BTN_Tq_Aux(6).ForeColor = Cor_Letra_Desligado
            End If

            FRM_Home.Lbl_Agua_Tq_Auxiliar.Text = PUBLICA.Tq_Auxiliar_Centimetros_Atual & " cm"
            FRM_Home.Lbl_Nivel_Tq_Aux_Cm.Text = "Tq.Auxiliar: " & PUBLICA.Tq_Auxiliar_Centimetros_Atual & " cm"

            ' Config_Int(108) to Config_Int(115) act as ascending thresholds in cm, checked from
            ' the highest down, and the first match wins; with 10, 20, …, 80 and a level of 35,
            ' the checks against 80 to 40 fail and 30 matches, giving "Nível 3". A zero in
            ' Config_Int(108) turns the block off and keeps the full/empty text.
            If Config_Int(108) > 0 Then
                If PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(115) Then
                    FRM_Home.Lbl_Tanque_Auxiliar_Nivel_Fio.Text = "Tq.Auxiliar: Nível 8"
                ElseIf PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(114) Then
                    FRM_Home.Lbl_Tanque_Auxiliar_Nivel_Fio.Text = "Tq.Auxiliar: Nível 7"
                ElseIf PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(113) Then
                    FRM_Home.Lbl_Tanque_Auxiliar_Nivel_Fio.Text = "Tq.Auxiliar: Nível 6"
                ElseIf PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(112) Then
                    FRM_Home.Lbl_Tanque_Auxiliar_Nivel_Fio.Text = "Tq.Auxiliar: Nível 5"
                ElseIf PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(111) Then
                    FRM_Home.Lbl_Tanque_Auxiliar_Nivel_Fio.Text = "Tq.Auxiliar: Nível 4"
                ElseIf PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(110) Then
                    FRM_Home.Lbl_Tanque_Auxiliar_Nivel_Fio.Text = "Tq.Auxiliar: Nível 3"
                ElseIf PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(109) Then
                    FRM_Home.Lbl_Tanque_Auxiliar_Nivel_Fio.Text = "Tq.Auxiliar: Nível 2"
                ElseIf PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(108) Then
                    FRM_Home.Lbl_Tanque_Auxiliar_Nivel_Fio.Text = "Tq.Auxiliar: Nível 1"
                Else
                    FRM_Home.Lbl_Tanque_Auxiliar_Nivel_Fio.Text = "Tq.Auxiliar: Nível baixo"
                End If
            End If

            If PUBLICA.Tq_Auxiliar_Valvula_Enche Then
                BTN_Tq_Aux(2).BackColor = Cor_Fundo_Ligado
                BTN_Tq_Aux(2).ForeColor = Cor_Letra_Ligado
            Else
                BTN_Tq_Aux(2).BackColor = Cor_Fundo_Desligado
                BTN_Tq_Aux(2).ForeColor = Cor_Letra_Desligado
            End If

            ' With no cycle running the panel is hidden here, so on the next call the visibility
            ' check at the top clears the alarm and horn flags.
            If Not PUBLICA.CICLO_STATUS_LIGADO Then
                FRM_Home.Pn_Tanque_Auxiliar.Visible = False
            End If

            FRM_Home.Lbl_SP_Graus_Tq_Auxiliar.Text = "SP: " & PUBLICA.Passo_Tq_Auxiliar_Aquecimento_Graus & " °C"
            FRM_Home.Lbl_Graus_Tq_Auxiliar.Text = PUBLICA.Tq_Auxiliar_Graus_Atual & " °C"

            If PUBLICA.Tq_Auxiliar_Valvula_Vapor Then
                BTN_Tq_Aux(3).BackColor = Cor_Fundo_Ligado
                BTN_Tq_Aux(3).ForeColor = Cor_Letra_Ligado
            Else
                BTN_Tq_Aux(3).BackColor = Cor_Fundo_Desligado
                BTN_Tq_Aux(3).ForeColor = Cor_Letra_Desligado
            End If

            ' Button 8 on each doser panel shows a transfer from the auxiliary tank to that doser.
            If PUBLICA.Tq_Auxiliar_Transfere_Dosador1_Manual Or PUBLICA.Tq_Auxiliar_Transfere_Dosador1_Automatico Then
                BTN_Dosa1(8).BackColor = Cor_Fundo_Ligado
                BTN_Dosa1(8).ForeColor = Cor_Letra_Ligado
            Else
                BTN_Dosa1(8).BackColor = Cor_Fundo_Desligado
                BTN_Dosa1(8).ForeColor = Cor_Letra_Desligado
            End If

            If PUBLICA.Tq_Auxiliar_Transfere_Dosador2_Manual Or PUBLICA.Tq_Auxiliar_Transfere_Dosador2_Automatico Then
                BTN_Dosa2(8).BackColor = Cor_Fundo_Ligado
                BTN_Dosa2(8).ForeColor = Cor_Letra_Ligado
            Else
                BTN_Dosa2(8).BackColor = Cor_Fundo_Desligado
                BTN_Dosa2(8).ForeColor = Cor_Letra_Desligado
            End If

            If PUBLICA.Frm_Botao_Tq_Auxiliar_Agitador Then
                BTN_Tq_Aux(7).BackColor = Cor_Fundo_Ligado
                BTN_Tq_Aux(7).ForeColor = Cor_Letra_Ligado
            Else
                BTN_Tq_Aux(7).BackColor = Cor_Fundo_Desligado
                BTN_Tq_Aux(7).ForeColor = Cor_Letra_Desligado
            End If


        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' While the ARP panel is visible, it shows the limits and runs the lcont_ARP counter; after 30
    ''' seconds it hides the panel, resets its position and size and sends it back. When hidden, the
    ''' counter is stopped and zeroed, so the next showing starts again from zero.
    ''' </summary>
    Private Sub SARP()

        Try

            If FRM_Home.PNEL_ARP.Visible = True Then
                FRM_Home.LBL_Minimo_ARP.Text = ARP.VMIN
                FRM_Home.LBL_Maximo_ARP.Text = ARP.VMAX
                Call lcont_ARP.Iniciar()
                If lcont_ARP.Segundos >= 30 Then
                    With FRM_Home.PNEL_ARP
                        .Visible = False
                        ' Puts the panel back to fixed coordinates and size as it closes, whatever
                        ' position it was shown at.
                        .Location = New Point(681, 233)
                        .Size = New Size(171, 137)
                        .SendToBack()
                    End With
                End If
            Else
                Call lcont_ARP.Parar()
                Call lcont_ARP.Zerar()
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Shows the elapsed time of the active step in the timer label; the operation flags are
    ''' checked in a fixed order (plateau, heating, cooling, gradient) and only the first true one
    ''' is shown.
    ''' </summary>
    Private Sub STempo_Rampa_Patamar()

        Dim TempoHMS As String = String.Empty

        Dim TempoHoraInt As Integer
        Dim TempoMinutoInteiro As Integer
        Dim TempoSegundoInteiro As Integer

        Try

            If PUBLICA.OPERACAO_Patamar = True Then
                ' The hour, minute and second integers and TempoHMS are filled by the formatter;
                ' only TempoHMS is used afterwards.
                Call FORMATA_TEMPO.SFormata_Segundos_Em_HMS(Patamar.PT_Decorrido_Segundos, TempoHoraInt, "00H", TempoMinutoInteiro, "00M", TempoSegundoInteiro, "00S", TempoHMS)
                FRM_Home.Lbl_Tempo_Patamar.Text = "Patamar " & TempoHMS
            ElseIf PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece = True Then
                Call FORMATA_TEMPO.SFormata_Segundos_Em_HMS(Graus_Por_Tempo_Aquece.ATT_Decorrido_Segundos, TempoHoraInt, "00H", TempoMinutoInteiro, "00M", TempoSegundoInteiro, "00S", TempoHMS)
                FRM_Home.Lbl_Tempo_Patamar.Text = "Aquece " & TempoHMS
            ElseIf PUBLICA.OPERACAO_Graus_Por_Tempo_Resfria = True Then
                Call FORMATA_TEMPO.SFormata_Segundos_Em_HMS(Graus_Por_Tempo_Resfria.RTT_Decorrido_Segundos, TempoHoraInt, "00H", TempoMinutoInteiro, "00M", TempoSegundoInteiro, "00S", TempoHMS)
                FRM_Home.Lbl_Tempo_Patamar.Text = "Resfria " & TempoHMS
            ElseIf PUBLICA.OPERACAO_Gradiente = True Then
                Call FORMATA_TEMPO.SFormata_Segundos_Em_HMS(Gradiente.GT_Decorrido_Segundos, TempoHoraInt, "00H", TempoMinutoInteiro, "00M", TempoSegundoInteiro, "00S", TempoHMS)
                FRM_Home.Lbl_Tempo_Patamar.Text = "Grad. " & TempoHMS
            Else
                ' With no timed operation active, the label is reset to a zero time with no
                ' prefix.
                FRM_Home.Lbl_Tempo_Patamar.Text = "00H:00M:00S"
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' While Exibe_Frm_Fim_Ciclo is false, each call re-arms the delete flag and stores the current
    ''' cycle time; once it turns true, the panel shows that last stored time and the program record
    ''' is deleted at most once.
    ''' </summary>
    Private Sub SFim_Ciclo()
        Try
            If Exibe_Frm_Fim_Ciclo = True Then

                With FRM_Home.PNEL_Fim_Ciclo
                    .Visible = True
                    .Location = New Point(167, 159)
                    .Size = New Size(680, 330)
                    .Enabled = True
                    .BringToFront()
                End With

                FRM_Home.LBL_Tempo_Ciclo_Fim.Text = Memoria_T_Ciclo_Fim

                ' Longer than three characters: the record is deleted unless the name starts with
                ' "PR-", so "PR-12" is kept and "AB123" is deleted. Three characters or fewer:
                ' deleted unless it is "P", "p" or "0", so "12" is deleted, and so is a bare
                ' "PR-".
                If PUBLICA.Partida.Length > 3 Then
                    If PUBLICA.Partida.Substring(0, 3) <> "PR-" And Memoria_Deletou_Partida = False Then
                        ' The flag is set before the DELETE runs, so a failing query is still not
                        ' retried on later passes.
                        Memoria_Deletou_Partida = True
                        Sql = "DELETE FROM tbprogramas WHERE Varchar_1 = ?;"
                        ' Config_Boole(33) sends the DELETE to the Bridador connection, opened
                        ' first; otherwise it goes to BD_Tint.
                        If Config_Boole(33) = True Then
                            Call SConexao_BD_Bridador_Abre()
                            SExecuta_Partida(BD_Bridador.oConn)
                        Else
                            SExecuta_Partida(BD_Tint.oConn)
                        End If
                    End If
                ElseIf PUBLICA.Partida <> "P" And PUBLICA.Partida <> "p" And PUBLICA.Partida <> "0" And Memoria_Deletou_Partida = False Then
                    Memoria_Deletou_Partida = True
                    Sql = "DELETE FROM tbprogramas WHERE Varchar_1 = ?;"
                    If Config_Boole(33) = True Then
                        Call SConexao_BD_Bridador_Abre()
                        SExecuta_Partida(BD_Bridador.oConn)
                    Else
                        SExecuta_Partida(BD_Tint.oConn)
                    End If
                End If

                ' Partida is emptied after the first visible pass; with the flag already set,
                ' later passes do not delete again.
                PUBLICA.Partida = ""

            Else
                Memoria_Deletou_Partida = False
                Memoria_T_Ciclo_Fim = CICLO.Ciclo_HMS
            End If

            ' Runs on every call, in both branches, and has no WHERE clause, so Varchar_30 is
            ' reset to '0' on every row of tbprogramas.
            Sql = "UPDATE tbprogramas SET Varchar_30 ='0';"
            If Config_Boole(33) = True Then
                Call SConexao_BD_Bridador_Abre()
                BD_Bridador.oConn.Execute(Sql)
            Else
                BD_Tint.oConn.Execute(Sql)
            End If


        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs the statement held in the shared Sql field, binding PUBLICA.Partida to its single ?
    ''' placeholder; errors are not caught here and go to the caller's handler.
    ''' </summary>
    Private Sub SExecuta_Partida(Conexao As ADODB.Connection)
        Dim Comando As New ADODB.Command
        Comando.ActiveConnection = Conexao
        Comando.CommandText = Sql
        ' The parameter size is the text length but at least 1, so an empty Partida still gets a
        ' non-zero size.
        Comando.Parameters.Append(Comando.CreateParameter("Partida", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(PUBLICA.Partida.Length, 1), PUBLICA.Partida))
        Comando.Execute()
    End Sub

End Class

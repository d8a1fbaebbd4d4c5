''' <summary>
''' Operator intervention programmed on a step (program field Boole_1, its text in Varchar_7).
''' SIntervencao runs in the scan: on entering such a step it sets PUBLICA.Intervencao and raises
''' alarm 93, again every Config_Int(T_Reativa_Buzina) seconds while it waits. The cycle pauses until the
''' operator confirms on PNEL_Intervencao (BTN_Intervencao(1)), except with Config_Boole(Injeta_No_Enche_Maquina) on a
''' step that fills the machine: then the fill goes on and only pressurising is held back while the
''' operator injects. SIntervencao_IHM shows and hides the panel on the screen thread.
''' </summary>
Public Class C_Intervencao

    Dim lcont_Reativa_Intervencao As New Padrao.FB_Contador(False)

    Public Pausa As Boolean
    ''' <summary>
    ''' The running intervention is the inject-during-fill kind. Kept in the retentives with
    ''' PUBLICA.Intervencao.
    ''' </summary>
    Public Memoria_Intervencao_Injeta_No_Enche_Maquina As Boolean
    Public Pedindo_Injecao_No_Enche_Maquina As Boolean

    Dim Passo_Anterior As Integer
    Dim Passo_Intervencao As Integer
    Dim Tarefa As String = ""
    Dim Painel As Panel
    Dim Erro As String

    Public Sub SIntervencao()
        Try
            If PUBLICA.CICLO_STATUS_LIGADO = False Then
                PUBLICA.Intervencao = False
                Passo_Anterior = 0
            ElseIf PUBLICA.Passo_Atual <> Passo_Anterior Then
                ' On the first scan after a start the step is only taken in: an intervention
                ' restored from the retentives is kept and gets its text back, and one already
                ' confirmed is not asked again.
                Dim Passo_Novo As Boolean = PUBLICA.Primeiro_Scan
                Passo_Anterior = PUBLICA.Passo_Atual
                If Passo_Novo Then PUBLICA.Intervencao = False
                Dim Cmd As New ADODB.Command
                Cmd.ActiveConnection = BD_Tint.oConn
                Cmd.CommandText = "SELECT Varchar_7 FROM tbplc_programa WHERE Int_4 = ? AND Boole_1 = 1 LIMIT 1;"
                Cmd.Parameters.Append(Cmd.CreateParameter("Int_4", ADODB.DataTypeEnum.adInteger, ADODB.ParameterDirectionEnum.adParamInput, 0, PUBLICA.Passo_Atual))
                Dim Rs As ADODB.Recordset = Cmd.Execute()
                If Not Rs.EOF Then
                    Tarefa = Rs.Fields("Varchar_7").Value.ToString
                    If Passo_Novo Then
                        Memoria_Intervencao_Injeta_No_Enche_Maquina = Config_Boole(Injeta_No_Enche_Maquina) And PUBLICA.OPERACAO_Enche_Maquina
                        PUBLICA.Intervencao = True
                        PUBLICA.ALARME_Intervencao = True
                    End If
                End If
            End If

            If PUBLICA.Intervencao = False Then
                Memoria_Intervencao_Injeta_No_Enche_Maquina = False
            Else
                Passo_Intervencao = PUBLICA.Passo_Atual
            End If
            Pausa = PUBLICA.Intervencao And Not Memoria_Intervencao_Injeta_No_Enche_Maquina
            Pedindo_Injecao_No_Enche_Maquina = PUBLICA.Intervencao And Memoria_Intervencao_Injeta_No_Enche_Maquina

            ' While the intervention waits, its alarm is raised again every Config_Int(T_Reativa_Buzina) seconds
            ' (0 turns the repeat off). Alarm 93 is a one-scan pulse of the request.
            If Config_Int(T_Reativa_Buzina) > 0 And PUBLICA.Intervencao And PUBLICA.ALARME_Intervencao = False Then
                lcont_Reativa_Intervencao.Iniciar()
                If lcont_Reativa_Intervencao.Segundos >= Config_Int(T_Reativa_Buzina) Then
                    lcont_Reativa_Intervencao.Zerar()
                    PUBLICA.ALARME_Intervencao = True
                End If
            Else
                lcont_Reativa_Intervencao.Parar()
                lcont_Reativa_Intervencao.Zerar()
            End If
            If PUBLICA.ALARME_Intervencao And PUBLICA.Intervencao Then
                Alarme(Alarme_Intervencao) = True
            Else
                Alarme(Alarme_Intervencao) = False
            End If
            PUBLICA.ALARME_Intervencao = False

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Builds the panel from LBL_Intervencao(1-2) and BTN_Intervencao(1-2) when an intervention
    ''' starts and takes it away when it ends. C_CICLO and C_Passos may hide it and drop
    ''' PNEL_Intervencao themselves.
    ''' </summary>
    Public Sub SIntervencao_IHM()
        Try
            If PUBLICA.Intervencao Then
                If IsNothing(PNEL_Intervencao) Then
                    If IsNothing(Painel) Then
                        Painel = New Panel
                        With Painel
                            .Name = "PNEL_Intervencao"
                            .Size = New Size(430, 200)
                            .BorderStyle = BorderStyle.FixedSingle
                            .BackColor = CType(Cor_Fundo_Alerta, Color)
                            .Controls.Add(LBL_Intervencao(1))
                            .Controls.Add(LBL_Intervencao(2))
                            .Controls.Add(BTN_Intervencao(1))
                            .Controls.Add(BTN_Intervencao(2))
                        End With
                        FRM_Home.Controls.Add(Painel)
                    End If
                    PNEL_Intervencao = Painel
                    With PNEL_Intervencao
                        .Location = New Point(300, 200)
                        .Visible = True
                        .BringToFront()
                    End With
                End If
                LBL_Intervencao(1).Text = "Intervenção - Passo " & Passo_Intervencao
                LBL_Intervencao(2).Text = Tarefa
            ElseIf Not IsNothing(PNEL_Intervencao) Then
                PNEL_Intervencao.Visible = False
                PNEL_Intervencao = Nothing
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

End Class

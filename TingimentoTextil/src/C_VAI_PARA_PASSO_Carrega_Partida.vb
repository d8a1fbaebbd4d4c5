' Handles the go-to-step and load-batch program instructions, plus a reminder alarm while their
' panel stays open. SVAI_PARA_PASSO_Carrega_Partida asks once per request for the panel to be
' shown, then waits for the public Opcao to become 1 or 2. It then acts on that choice, resets
' Opcao to 0 and marks the step row done in tbplc_programa. SVAI_PARA_PASSO_IHM consumes that
' request to show the panel and hides the panel when neither operation is pending. It also copies
' the panel's visibility into IHM.Painel_Reproceso_Visivel, which gates the reminder counter in
' the first routine.
Option Explicit On
Option Infer On

Imports System.Math
Imports System.Data.OleDb
Public Class C_VAI_PARA_PASSO_Carrega_Partida

    Dim lcont_Reativa_VAI_PARA_PASSO As New Padrao.FB_Contador(False)

    ''' <summary>
    ''' Latches that the panel was already requested for the current instruction; it is cleared only
    ''' when neither operation is pending.
    ''' </summary>
    Dim Memoria_Painel As Boolean
    ''' <summary>
    ''' One-shot request read and cleared by SVAI_PARA_PASSO_IHM.
    ''' </summary>
    Dim Exibe_Painel As Boolean
    ''' <summary>
    ''' Set from outside: 0 means waiting, and 1 and 2 are the two choices handled below.
    ''' </summary>
    Public Opcao As Byte
    Dim Sql As String
    Dim Erro As String
    '......................................................................................................................................................
    Sub SVAI_PARA_PASSO_Carrega_Partida()
        Try
            '..................................................................................................................................
            'Função Vai Para Passo
            If PUBLICA.OPERACAO_VAI_PARA_PASSO Then
                If Opcao = 0 Then
                    ' A panel request is skipped while paused and retried on each call until the
                    ' pause ends.
                    If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False And Memoria_Painel = False Then
                        Memoria_Painel = True
                        Exibe_Painel = True
                    End If
                End If
                '....
                If Opcao = 1 Then
                    '....Realiza a troca de passo
                    Dim Passo_Instrucao = PUBLICA.Passo_Atual
                    ' The old step was saved first so that the row marked done is the one holding
                    ' the instruction; e.g. at step 5 with target 2, row Int_4 = 5 is updated and
                    ' execution moves to step 2.
                    PUBLICA.Passo_Atual = PUBLICA.OPERACAO_VAI_PARA_PASSO_Passo
                    PUBLICA.OPERACAO_VAI_PARA_PASSO = False
                    Opcao = 0
                    '....Atualiza a trw. Rep sinaliza que o Passo foi feito
                    Try
                        Sql = "UPDATE tbplc_programa SET Boole_7=1"
                        Sql &= " Where Int_4 = " & Passo_Instrucao & " AND Varchar_17 = 'VAI_PARA_PASSO'"
                        BD_Tint.oConn.Execute(Sql)
                        IHM.Preenche_Trw_Carregado = True
                        '....
                    Catch ex As Exception
                        ' The request is already cleared before the UPDATE, so a failed execute is
                        ' not retried and the row stays unmarked.
                        Erro = ex.Message
                    End Try
                End If
                '....
                If Opcao = 2 Then
                    ' Option 2 ends the instruction without jumping and marks the current step row
                    ' done.
                    PUBLICA.OPERACAO_VAI_PARA_PASSO = False
                    Opcao = 0
                    '....Atualiza a trw. Rep sinaliza que o Passo foi feito
                    Try
                        Sql = "UPDATE tbplc_programa SET Boole_7=1"
                        Sql &= " Where Int_4 = " & PUBLICA.Passo_Atual & " AND Varchar_17 = 'VAI_PARA_PASSO'"
                        BD_Tint.oConn.Execute(Sql)
                        IHM.Preenche_Trw_Carregado = True
                        '....
                    Catch ex As Exception
                        Erro = ex.Message
                    End Try
                End If
            Else
                '..................................................................................................................................
                'Função Carrega Partida

                If PUBLICA.OPERACAO_Carrega_Partida Then
                    If Opcao = 0 Then
                        If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False And Memoria_Painel = False Then
                            Memoria_Painel = True
                            Exibe_Painel = True
                        End If
                    End If
                    '....
                    If Opcao = 1 Then
                        ' Both options end the load-batch instruction the same way: they clear the
                        ' request and mark the current step row done.
                        PUBLICA.OPERACAO_Carrega_Partida = False
                        Opcao = 0
                        '....Atualiza o sinal de sucesso do passo na trw
                        Try
                            Sql = "UPDATE tbplc_programa SET Boole_7=1"
                            Sql &= " Where Int_4 = " & PUBLICA.Passo_Atual & " AND Varchar_17 = 'CARREGA PARTIDA'"
                            BD_Tint.oConn.Execute(Sql)
                            IHM.Preenche_Trw_Carregado = True
                            '....
                        Catch ex As Exception
                            Erro = ex.Message
                        End Try
                    End If
                    '....
                    If Opcao = 2 Then
                        PUBLICA.OPERACAO_Carrega_Partida = False
                        Opcao = 0
                        '....Atualiza o sinal de sucesso do passo na trw
                        Try
                            Sql = "UPDATE tbplc_programa SET Boole_7=1"
                            Sql &= " Where Int_4 = " & PUBLICA.Passo_Atual & " AND Varchar_17 = 'CARREGA PARTIDA'"
                            BD_Tint.oConn.Execute(Sql)
                            IHM.Preenche_Trw_Carregado = True
                            '....
                        Catch ex As Exception
                            Erro = ex.Message
                        End Try
                    End If
                Else
                    ' With neither operation pending, Opcao and the latch reset, so the next
                    ' instruction shows the panel again.
                    Opcao = 0
                    Memoria_Painel = False
                End If
            End If
            '..................................................................................................................................
            'Alarme de reativação do VAI_PARA_PASSO
            If Config_Int(137) > 0 And IHM.Painel_Reproceso_Visivel = True And PUBLICA.ALARME_VAI_PARA_PASSO = False Then
                ' While the panel stays visible, the counter keeps running; each time it reaches
                ' Config_Int(137) seconds it is zeroed and the reminder flag is set, so 120 raises
                ' alarm 94 for one call every 120 seconds. A value of zero or less disables the
                ' reminder.
                lcont_Reativa_VAI_PARA_PASSO.Iniciar()
                If lcont_Reativa_VAI_PARA_PASSO.Segundos >= Config_Int(137) Then
                    lcont_Reativa_VAI_PARA_PASSO.Zerar()
                    PUBLICA.ALARME_VAI_PARA_PASSO = True
                End If
            Else
                lcont_Reativa_VAI_PARA_PASSO.Parar()
                lcont_Reativa_VAI_PARA_PASSO.Zerar()
            End If
            '..................................................................................................................................
            If PUBLICA.ALARME_VAI_PARA_PASSO = True Then
                ' The reactivation request raises alarm 94 once and is cleared, which restarts its
                ' count.
                Alarme(94) = True
                PUBLICA.ALARME_VAI_PARA_PASSO = False
            Else
                Alarme(94) = False
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    'Rotina Para Atualizar a IHM se o painel Vai para Passo está ou Não Visivel
    Sub SVAI_PARA_PASSO_IHM()
        Try
            ' The flag is cleared before showing, so the panel is opened only once per request.
            If Exibe_Painel Then
                Exibe_Painel = False
                Paineis_De_Avisos.SExibe_Painel_VAI_PARA_PASSO_Carrega_Partida()
            End If
            '....Se ela fechar o timer ele ira fechar o painel caso for aberto pelo usuário
            If PUBLICA.OPERACAO_VAI_PARA_PASSO = False And PUBLICA.OPERACAO_Carrega_Partida = False Then
                ' Hides the panel once both requests are cleared, which happens on the call after
                ' Opcao is handled.
                FRM_Home.Pn_VAI_PARA_PASSO_Carrega_Partida.Visible = False
            End If
            '....IHM
            If FRM_Home.Pn_VAI_PARA_PASSO_Carrega_Partida.Visible = True Then
                IHM.Painel_Reproceso_Visivel = True
            Else
                ' Closing the panel also drops any pending reminder and stops the reminder counter
                ' on the next call.
                IHM.Painel_Reproceso_Visivel = False
                PUBLICA.ALARME_VAI_PARA_PASSO = False
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

End Class

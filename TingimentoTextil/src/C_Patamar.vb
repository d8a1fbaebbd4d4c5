''' <summary>
''' Times the temperature hold of the current step. When the hold ends, it applies the hold setpoint
''' and marks that step's hold as done in tbplc_programa.
''' </summary>
Public Class C_Patamar
    '========================================================================================
    'Inicializações  ========================================================================
    Private lcont_Tempo_Patamar As New Padrao.FB_Contador(False)

    'Bits  ==================================================================================
    Public PValor_ARP As Boolean


    'Varaiveis  =============================================================================

    Public PT_Decorrido_Segundos As Integer

    'Fim das Declarações  ===================================================================
    Public Equalizacao As Boolean
    Public SP_Anterior As Integer
    Private Passo_Anterior As Integer
    Private Sql As String
    Private Erro As String

    Public Sub SPatamar()
        'limpa o passo do patamar 
        If PUBLICA.OPERACAO_Patamar = False Or PUBLICA.Graus_Congela_Controle = True Then
            ' Zeroing here makes every new hold start its time from zero.
            Passo_Anterior = 0
            lcont_Tempo_Patamar.Parar()
            lcont_Tempo_Patamar.Zerar()
            Exit Sub
        End If

        ' Skipped on the first scan, where the counter is reloaded from Tempo_Decorrido_Patamar
        ' below anyway.
        If Passo_Anterior <> PUBLICA.Passo_Atual And PUBLICA.Primeiro_Scan = True Then 'Mudou o passo com patamar então zera o contador
            lcont_Tempo_Patamar.Zerar()
        End If
        Passo_Anterior = PUBLICA.Passo_Atual

        'Habilita ou desabilita o contador
        If PUBLICA.Alarme_Temperatura = True Or PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Then
            lcont_Tempo_Patamar.Parar()
        Else
            lcont_Tempo_Patamar.Iniciar()
        End If


        'Verifica se um patamar foi executado com o passo pausado (Redução Maquina), e restaura o contador de tempo 


        If PValor_ARP = True Then
            PValor_ARP = False
            lcont_Tempo_Patamar.Segundos = PUBLICA.Tempo_Decorrido_Patamar * 60
        End If

        'Recupera o tempo decorrido de patamar para quando uma queda de energia acontecer ou outro evento cause perda de tempos
        If PUBLICA.Primeiro_Scan Then
            ' Time is kept in whole minutes with CInt rounding, so a restore can shift it by up to
            ' 30 s. 89 s saves 1 min and restores 60 s; 90 s saves 2 min and restores 120 s.
            PUBLICA.Tempo_Decorrido_Patamar = CInt((lcont_Tempo_Patamar.Segundos) / 60)
        Else
            lcont_Tempo_Patamar.Segundos = PUBLICA.Tempo_Decorrido_Patamar * 60
        End If

        PT_Decorrido_Segundos = CInt(lcont_Tempo_Patamar.Segundos) 'variavel publica para transferencia do valor antes de zerar se houver troca de passo no elapando

        'Terminou o tempo do patamar
        If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
            ' A temperature alarm stops the counter but does not block this check. For example,
            ' Operacao_Patamar_Tempo 30 ends at 1800 s.
            If lcont_Tempo_Patamar.Segundos >= PUBLICA.Operacao_Patamar_Tempo * 60 Then
                PUBLICA.OPERACAO_Patamar = False
                ' The setpoint must be copied before Operacao_Patamar_SP is cleared.
                PUBLICA.Maquina_Graus_Set_Point = PUBLICA.Operacao_Patamar_SP
                PUBLICA.Operacao_Patamar_SP = 0
                'atualizar programa para não mandar de novo o patamar pode ter reset e cai no começo do passo e ele verifica se deve ou não mandar o patamar 
                'Marca setpoint como executado
                Try
                    Sql = "UPDATE tbplc_programa SET Boole_7 = 1 WHERE Int_4 = "
                    Sql += PUBLICA.Passo_Atual & " AND Varchar_17 = 'PATAMAR';"
                    ' If this fails, the hold has already ended and only Erro records it. The row
                    ' stays unmarked and Preenche_Trw_Carregado is not set.
                    BD_Tint.oConn.Execute(Sql)
                    IHM.Preenche_Trw_Carregado = True
                Catch ex As Exception
                    Erro = ex.Message
                End Try

            End If
        End If
    End Sub
End Class

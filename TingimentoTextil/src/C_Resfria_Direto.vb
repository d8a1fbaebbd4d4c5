' Ends a direct-cooling step once the temperature has stayed at or below the target plus
' Config_Int(93) for Config_Int(146) seconds. It then marks the program row done, hands the target
' to Maquina_Graus_Set_Point and clears the operation.
Imports Padrao
Imports System.Data.SqlClient

Public Class C_Resfria_Direto

    Dim lcont_Pula_Passo As New Padrao.FB_Contador(False)

    Dim Sql As String
    Dim Erro As String

    Public Sub SResfria_Direto()
        If PUBLICA.OPERACAO_Resfriar = False Then
            lcont_Pula_Passo.Zerar()
            lcont_Pula_Passo.Parar()
            Exit Sub
        End If

        If PUBLICA.Maquina_Graus_Atual <= PUBLICA.Operacao_Resfria_Direto_Graus + Config_Int(93) Then
            lcont_Pula_Passo.Iniciar()
            If lcont_Pula_Passo.Segundos >= Config_Int(146) Then
                Try
                    Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = " : Sql &= PUBLICA.Passo_Atual & " AND Varchar_17 = 'RESFRIAMENTO DIRETO'"
                    ' The flags are cleared only after the update succeeds. If it throws, the
                    ' operation stays on and the update is retried on the next scan.
                    BD_Tint.oConn.Execute(Sql)

                    PUBLICA.OPERACAO_Resfriar = False
                    PUBLICA.Operacao_Graus_Resfria_Com_Transbordo = 0
                    PUBLICA.Maquina_Graus_Set_Point = PUBLICA.Operacao_Resfria_Direto_Graus
                    PUBLICA.Operacao_Resfria_Direto_Graus = 0

                    IHM.Preenche_Trw_Carregado = True

                Catch ex As Exception

                    Erro = ex.Message
                End Try

            End If
        Else
            lcont_Pula_Passo.Zerar()
            lcont_Pula_Passo.Parar()
            Exit Sub

        End If
    End Sub

End Class

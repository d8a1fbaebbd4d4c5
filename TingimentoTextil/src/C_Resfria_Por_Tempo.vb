' Times a cooling step. The counter runs while OPERACAO_Resfria_Tempo_Bool is on and the
' temperature is above Operacao_Graus_Resfria_Com_Transbordo. At OPERACAO_Resfria_Tempo_Tempo
' seconds, the row is marked done and the present temperature becomes the set point.
Imports Padrao
Public Class C_Resfria_Por_Tempo

    Dim lcont_Tempo_Resfriando As New Padrao.FB_Contador(False)

    Dim Sql As String
    Dim Erro As String

    Public Sub SResfria_Por_Tempo()
        ' Reaching that temperature zeroes the counter, so the time starts over once the
        ' temperature rises above it again.
        If PUBLICA.OPERACAO_Resfria_Tempo_Bool = False Or PUBLICA.Maquina_Graus_Atual <= PUBLICA.Operacao_Graus_Resfria_Com_Transbordo Then
            lcont_Tempo_Resfriando.Parar()
            lcont_Tempo_Resfriando.Zerar()
            Exit Sub
        End If

        lcont_Tempo_Resfriando.Iniciar()

        If lcont_Tempo_Resfriando.Segundos >= PUBLICA.OPERACAO_Resfria_Tempo_Tempo Then
            Try
                Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = " : Sql &= PUBLICA.Passo_Atual & " AND Varchar_17 = 'RESFRIAMENTO POR TEMPO'"

                ' The operation is cleared only after this update succeeds, so a failure retries
                ' it on the next scan.
                BD_Tint.oConn.Execute(Sql)

                PUBLICA.OPERACAO_Resfria_Tempo_Bool = False
                PUBLICA.Maquina_Graus_Set_Point = PUBLICA.Maquina_Graus_Atual
                PUBLICA.OPERACAO_Resfria_Tempo_Tempo = 0

                IHM.Preenche_Trw_Carregado = True

            Catch ex As Exception

                Erro = ex.Message

            End Try
        End If

    End Sub

End Class

''' <summary>
''' Remote dosing confirmations from the kitchen dosing system (CDS), used by the dosers while
''' Config_Boole(Cozinha_CDS) is set. SCozinhas_CDS is the loop FRM_Home's Thread_CDS runs: once a second it
''' reads this machine's row of TABELA_Cozinha (tbcozinha) in the kitchen database
''' supervisorio_textil_v32 on the server in Config_Varchar(IP_Interface_Cozinha_CDS). The row is the one whose Int_0 is
''' this machine's number, Config_Int(Numero_da_Maquina); the kitchen sets Boole_1 or Boole_2 when it has confirmed
''' doser 1 or 2. Each confirmation is handed to Confirma_Dosagem_CDS and its column cleared.
''' </summary>
Public Class C_Cozinhas_CDS

    ''' <summary>
    ''' Index 1 is doser 1 and index 2 doser 2. C_Dosador1 and C_Dosador2 read and write these on
    ''' every scan, so a confirmation stays here until the doser uses it.
    ''' </summary>
    Public Confirma_Dosagem_CDS(2) As Boolean

    Dim Sql As String
    Dim Erro As String

    Public Sub SCozinhas_CDS()
        Do Until PUBLICA.Sair
            If Config_Boole(Cozinha_CDS) And PUBLICA.CICLO_STATUS_LIGADO Then
                SLe_Confirmacoes()
            End If
            Threading.Thread.Sleep(1000)
        Loop
    End Sub

    Private Sub SLe_Confirmacoes()
        Dim Rs As ADODB.Recordset
        Try
            SConexao_BD_CDS_Abre()

            Sql = "SELECT Boole_1, Boole_2 FROM " & TABELA_Cozinha & " WHERE Int_0 = ?;"
            Rs = FExecuta(BD_CDS.oConn, Sql, Config_Int(Numero_da_Maquina))
            If Rs.EOF Then Exit Sub

            For N As Integer = 1 To 2
                If CBool(Rs.Fields("Boole_" & N).Value) Then
                    Confirma_Dosagem_CDS(N) = True
                    Sql = "UPDATE " & TABELA_Cozinha & " SET Boole_" & N & " = 0 WHERE Int_0 = ?;"
                    FExecuta(BD_CDS.oConn, Sql, Config_Int(Numero_da_Maquina))
                End If
            Next

        Catch ex As Exception
            ' A missing server or table only stops this read; the loop tries again a second later.
            Erro = ex.Message
        End Try
    End Sub


End Class

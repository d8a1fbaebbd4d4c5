''' <summary>
''' Records each batch's start and end in TABELA_Ciclo (tint.tb_ciclo) while Config_Boole(Registra_Inicio_Fim_Partida) is
''' set. FRM_PARTIDA asks for the start record; the end is written once the cycle is off. Partida
''' is kept in the retentives, so a batch interrupted by a restart still gets its end.
''' </summary>
Public Class C_Status_Ciclo

    Public Partida As String = ""
    Public Escreve_Ciclo_Inicio As Boolean

    Dim Sql As String
    Dim Erro As String

    Public Sub SRegistra_Ciclo()
        Try
            If Config_Boole(Registra_Inicio_Fim_Partida) = False Then
                Escreve_Ciclo_Inicio = False
                Exit Sub
            End If

            If Escreve_Ciclo_Inicio Then
                Escreve_Ciclo_Inicio = False
                Sql = "INSERT INTO " & TABELA_Ciclo & " (Partida, Maquina, Inicio) VALUES (?, ?, ?);"
                FExecuta(BD_Tint.oConn, Sql, Partida, Config_Int(Numero_da_Maquina).ToString, Now.ToString("yyyy-MM-dd HH:mm:ss"))
            End If

            ' The end goes into the open record of this batch, once, when the cycle is off.
            If Partida <> "" And PUBLICA.CICLO_STATUS_LIGADO = False Then
                Sql = "UPDATE " & TABELA_Ciclo & " SET Fim = ? WHERE Partida = ? AND Maquina = ? AND Fim IS NULL;"
                FExecuta(BD_Tint.oConn, Sql, Now.ToString("yyyy-MM-dd HH:mm:ss"), Partida, Config_Int(Numero_da_Maquina).ToString)
                Partida = ""
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub


End Class

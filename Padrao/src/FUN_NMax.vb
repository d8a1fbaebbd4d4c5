' Reads a column's largest value through an ADODB connection, using IFNULL to get 0 for an empty
' table; on any exception it returns 0 and stores the message in Erro.
Imports ADODB

Public Class FUN_NMax
    Dim Erro As String
    Dim Sql As String
    Public Function FNMax(ByVal Nome_Tabela As String, ByVal Coluna As String, ByVal CONEX As Connection) As Integer
        Dim NMax As Integer = Nothing
        Try

            Sql = "SELECT IFNULL(MAX(" + Coluna + "),0) 'MAX' FROM " + Nome_Tabela + ";"

            Dim Rs As Recordset = CONEX.Execute(Sql)
            NMax = Rs.Fields("MAX").Value
            Rs.Close()
            Return NMax

        Catch ex As Exception

            Erro = ex.Message
            Return NMax

        End Try
    End Function

End Class

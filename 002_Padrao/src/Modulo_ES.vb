''' <summary>
''' The connection of the I/O map table tb_es, which lives in the configuration database, and the
''' one C_IHM_ES that refreshes the four I/O screens.
''' </summary>
Public Module Modulo_ES
    Private Const Nome_BD_ES As String = "lorroza"
    Private Const IP_BD_ES As String = "localhost"

    Public Erro_ES As String = ""
    Public Sql_ES As String = ""
    Public BD_ES As New C_MySql
    Public IHM_ES As New C_IHM_ES

    ''' <summary>
    ''' Makes sure BD_ES exists, has a connection and is open (pattern of SBD_Config_Abre).
    ''' </summary>
    Public Sub SES_Conexao()
        Try
            If IsNothing(BD_ES) Then
                BD_ES = New C_MySql
                BD_ES.SConectar(IP_BD_ES, Nome_BD_ES, False)
            End If
            If IsNothing(BD_ES.oConn) Then
                BD_ES = New C_MySql
                BD_ES.SConectar(IP_BD_ES, Nome_BD_ES, False)
            End If
            If BD_ES.oConn.State = 0 Then
                BD_ES.SConectar(IP_BD_ES, Nome_BD_ES, False)
            End If
        Catch ex As Exception
            Erro_ES = ex.Message
        End Try
    End Sub
End Module

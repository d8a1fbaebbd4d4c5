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
    Private IP_Anterior As String = IP_BD_ES

    ''' <summary>
    ''' Makes sure BD_ES exists, has a connection and is open (pattern of SBD_Config_Abre).
    ''' </summary>
    Public Sub SES_Conexao()
        C_Banco.SBD_Abre(BD_ES, Nome_BD_ES, IP_BD_ES, IP_Anterior)
    End Sub
End Module

''' <summary>
''' The connection of the settings table tb_config (configuration database on this machine).
''' </summary>
Public Module Modulo_Configura
    Private Const Nome_BD_Config As String = "lorroza"
    Private Const IP_BD_Config As String = "localhost"

    Public BD_Config As New C_MySql
    Private IP_Anterior As String = IP_BD_Config

    ''' <summary>
    ''' Makes sure BD_Config exists, has a connection and is open (same shape as SBD_Config_Abre).
    ''' </summary>
    Public Sub SConexao_Config()
        C_Banco.SBD_Abre(BD_Config, Nome_BD_Config, IP_BD_Config, IP_Anterior)
    End Sub
End Module

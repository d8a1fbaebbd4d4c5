''' <summary>
''' The connection of the settings table tb_config (configuration database on this machine).
''' </summary>
Public Module Modulo_Configura
    Private Const Nome_BD_Config As String = "lorroza"
    Private Const IP_BD_Config As String = "localhost"

    Public BD_Config As New C_MySql
    Private Erro As String = ""

    ''' <summary>
    ''' Makes sure BD_Config exists, has a connection and is open (same shape as SBD_Config_Abre).
    ''' </summary>
    Public Sub SConexao_Config()
        Try
            If IsNothing(BD_Config) Then
                BD_Config = New C_MySql
                BD_Config.SConectar(IP_BD_Config, Nome_BD_Config, False)
            End If
            If IsNothing(BD_Config.oConn) Then
                BD_Config = New C_MySql
                BD_Config.SConectar(IP_BD_Config, Nome_BD_Config, False)
            End If
            If BD_Config.oConn.State = 0 Then
                BD_Config.SConectar(IP_BD_Config, Nome_BD_Config, False)
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
End Module

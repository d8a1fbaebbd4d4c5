''' <summary>
''' Connections of the login tables tb_usuarios and tb_acessos: BD_Log on this program's log server
''' (C_Log.IP_Banco_Log) and BD_Log_Remoto on another machine, for the copy between them.
''' </summary>
Public Module Modulo_Log
    Private Const Nome_BD_Log As String = "lorroza"

    Public BD_Log As New C_MySql
    Public BD_Log_Remoto As C_MySql
    Public Sql_Log As String = ""
    Public Erro_Log As String = ""
    Private IP_Anterior As String = C_Log.IP_Banco_Log

    ''' <summary>
    ''' Makes sure BD_Log exists, has a connection and is open (pattern of SBD_Config_Abre).
    ''' Falha tells whether the last connect failed.
    ''' </summary>
    Public Sub SLog_Conex_Principal_Abre(Optional ByRef Falha As Boolean = False)
        C_Banco.SBD_Abre(BD_Log, Nome_BD_Log, C_Log.IP_Banco_Log, IP_Anterior, Falha)
    End Sub

    Public Sub SLog_Conexao_Remota_Abre(ByVal IP As String, ByRef Erro As Boolean)
        Try
            Erro = False
            BD_Log_Remoto = New C_MySql
            BD_Log_Remoto.SConectar(IP, Nome_BD_Log, Erro)
        Catch ex As Exception
            Erro_Log = ex.Message
            Erro = True
        End Try
    End Sub

    Public Sub SLog_Conexao_Remota_Fecha()
        Try
            If Not IsNothing(BD_Log_Remoto) Then BD_Log_Remoto.SFechar()
        Catch ex As Exception
            Erro_Log = ex.Message
        End Try
    End Sub
End Module

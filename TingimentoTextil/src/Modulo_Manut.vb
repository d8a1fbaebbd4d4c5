' Holds module-wide maintenance state: the database and table names, a shared C_MySql connection,
' and 16-slot arrays (indexes 0 to 15) for hours, messages and their form controls. SManut_BD_Abre
' connects only when there is no connection object or no oConn. It uses localhost when
' IP_Banco_Manut is empty or "0". SManut_BD_Fecha only drops the oConn reference, so the next open
' reconnects.
Imports Padrao
Imports WSMBT

Module Modulo_Manut

    '---------------------------------------------------------------------------------------------------------. ARRAY TOPICOS
    Public Const Nome_Banco_Manut As String = "lorroza"
    Public Const Tabela_Manut As String = "tb_manut"

    Public BD_Manut As New C_MySql
    Public IP_Banco_Manut As String = ""
    Public Horas_PRG(15) As String
    Public Horas_Trab(15) As String
    Public Msg_Manut(15) As String
    Public Manut_Corret_CHBOX(15) As CheckBox
    Public Manut_Corret_TXT(15) As TextBox
    Public Manut_Corret_Nome(15) As String
    Public Manut_Corret_Bit(15) As Boolean
    Public Buzina_Manut(15) As Boolean
    Public Botao_Alarme_Manut As Boolean, Buzina_Manut_Toca As Boolean
    Dim Sql, Erro As String
    Public Manutencao As New C_Manutencao

    '---------------------------------------------------------------------------------------------------------. ABRE BANCO DA MANUTENÇÃO
    Public Sub SManut_BD_Abre(Optional ByVal Falhou As Boolean = False)

        Try
            If IP_Banco_Manut = "" Or IP_Banco_Manut = "0" Then
                IP_Banco_Manut = "localhost"
            End If

            ' Falhou is passed unchanged to SConectar on either path.
            If IsNothing(BD_Manut) = True Then
                BD_Manut = New C_MySql
                BD_Manut.SConectar(IP_Banco_Manut, Nome_Banco_Manut, Falhou)
            Else
                If IsNothing(BD_Manut.oConn) = True Then
                    BD_Manut.SConectar(IP_Banco_Manut, Nome_Banco_Manut, Falhou)
                End If
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

    '---------------------------------------------------------------------------------------------------------. FECHA BANCO DA MANUTENÇÃO
    Public Sub SManut_BD_Fecha()

        Try
            ' If BD_Manut is Nothing, the exception is caught and only its message is kept in
            ' Erro.
            If IsNothing(BD_Manut.oConn) = False Then
                BD_Manut.oConn = Nothing
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub


End Module

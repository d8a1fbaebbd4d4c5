' Opens, reuses and closes the ADODB connection held in a C_MySql object. SBD_Abre replaces the
' caller's object with a new C_MySql and calls SBD_Conecta in four cases: the object is Nothing,
' it has no connection, its connection is not open, or IP differs from IP_Anterior. SBD_Fecha
' releases only the connection and keeps the object, so a later SBD_Abre reconnects it.
Imports ADODB
Imports System.ServiceProcess

Public Class C_Banco
    Public Shared Sub SBD_Abre(ByRef BD As C_MySql, ByVal BD_Nome As String, ByVal IP As String, ByRef IP_Anterior As String, Optional ByRef Falha As Boolean = False)
        Dim Erro As String
        Try
            Falha = False
            ' An empty or "0" IP returns at once, leaving BD untouched and Falha False.
            If IP = "" Or IP = "0" Then Exit Sub
            If IsNothing(BD) Then
                BD = New C_MySql
                SBD_Conecta(BD, BD_Nome, IP)
            End If
            If IsNothing(BD.oConn) Then
                BD = New C_MySql
                SBD_Conecta(BD, BD_Nome, IP)
            Else
                If Not BD.oConn.State = ADODB.ObjectStateEnum.adStateOpen Then
                    BD = New C_MySql
                    SBD_Conecta(BD, BD_Nome, IP)
                End If
            End If
            ' A changed IP closes the current connection and opens a fresh object for the new
            ' server, even if one was opened just above.
            If Not IP_Anterior = IP Then
                IP_Anterior = IP
                If Not IsNothing(BD.oConn) AndAlso BD.oConn.State = ADODB.ObjectStateEnum.adStateOpen Then BD.oConn.Close()
                BD = New C_MySql
                SBD_Conecta(BD, BD_Nome, IP)
            End If
        Catch Ex As Exception
            Erro = Ex.Message
            Falha = True
        End Try
    End Sub

    ''' <summary>
    ''' There is no Try here, so an Open error reaches the caller; when called from SBD_Abre it
    ''' lands in that Catch and sets Falha.
    ''' </summary>
    Public Shared Sub SBD_Conecta(ByRef BD As C_MySql, ByVal BD_Nome As String, ByVal IP As String)
        Dim Conexao As String
        ' The ODBC driver name depends only on whether the operating system is 64-bit.
        If Environment.Is64BitOperatingSystem Then
            Conexao = "DRIVER=MySQL ODBC 5.1 Driver;SERVER=" & IP & ";UID=root;PWD=YOUR_PASSWORD;DATABASE=" & BD_Nome
        Else
            Conexao = "DRIVER=MySQL ODBC 3.51 Driver;SERVER=" & IP & ";UID=root;PWD=YOUR_PASSWORD;DATABASE=" & BD_Nome
        End If
        BD.oConn = New ADODB.ConnectionClass
        With BD.oConn
            .CursorLocation = CursorLocationEnum.adUseClient
            .ConnectionString = Conexao
            .Open()
        End With
    End Sub

    ''' <summary>
    ''' Closes and clears oConn. The caller's object stays, so the next SBD_Abre call sees oConn as
    ''' Nothing and reconnects.
    ''' </summary>
    Public Shared Sub SBD_Fecha(ByVal BD As C_MySql)
        Try
            If Not IsNothing(BD) Then
                If Not IsNothing(BD.oConn) Then
                    If BD.oConn.State = ADODB.ObjectStateEnum.adStateOpen Then BD.oConn.Close()
                    BD.oConn = Nothing
                End If
            End If
        Catch Ex As Exception
            Dim Erro As String = Ex.Message
        End Try
    End Sub
End Class

''' <summary>
''' The logged-in user and his accesses. Each user (tb_usuarios) holds in ACESSO one "0"/"1" per
''' access 0 to 40; tb_acessos names each access (Varchar_N) and gives the program function it
''' guards (Int_N, an index of Nome_BTN_Porg_Acessos). Access 0 allows everything, and so does the
''' user MASTER. tb_usuarios.LogOut is the minutes after login at which the user is logged out
''' (0: never).
''' </summary>
Public Class C_Log
    ''' <summary>
    ''' Server of the login tables; the program sets it.
    ''' </summary>
    Public Shared IP_Banco_Log As String = "localhost"
    ''' <summary>
    ''' Name of the logged-in user, "" when nobody is logged in.
    ''' </summary>
    Public Shared Usuario_Logado As String = ""
    ''' <summary>
    ''' Time left until the automatic logout, "MM:SS" ("" without one).
    ''' </summary>
    Public Shared Contagem_LogOut As String = ""
    ''' <summary>
    ''' Set at logout; the program closes its settings and maintenance screens and clears it.
    ''' </summary>
    Public Shared Fecha_Form_LogOut As Boolean
    ''' <summary>
    ''' Names of the program functions that an access can guard (the program fills them).
    ''' </summary>
    Public Shared Nome_BTN_Porg_Acessos(60) As String
    ''' <summary>
    ''' For each program function, the access that guards it (0 when none: access 0 only).
    ''' </summary>
    Public Shared Acessos_Programados(60) As Integer
    ''' <summary>
    ''' The logged-in user's accesses: 1 where he has the access.
    ''' </summary>
    Public Shared N_Acesso(40) As Integer

    Private Shared Segundos_LogOut As Long
    Private Shared lcont_LogOut As New FB_Contador
    Private Shared Formata_Tempo As New FB_Formata_HMS
    Private Shared Erro As String = ""

    ''' <summary>
    ''' Opens the login screen.
    ''' </summary>
    Public Shared Sub SLogar()
        With My.Forms.FRM_Log_LogIn
            .Show()
            .BringToFront()
        End With
    End Sub

    ''' <summary>
    ''' Logs the user in when the password matches his row in tb_usuarios (exact text); otherwise
    ''' returns False and leaves the current login as it is.
    ''' </summary>
    Public Shared Function FLogIn(ByVal Usuario As String, ByVal Senha As String) As Boolean
        Dim Rst As New ADODB.Recordset
        Try
            SLog_Conex_Principal_Abre()
            Dim Cmd As New ADODB.Command
            Cmd.ActiveConnection = BD_Log.oConn
            Cmd.CommandText = "SELECT * FROM tb_usuarios WHERE USUARIO = ?;"
            Cmd.Parameters.Append(Cmd.CreateParameter("USUARIO", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(Usuario)), Usuario & ""))
            Rst.Open(Cmd)
            Do While Not Rst.EOF
                If Rst.Fields("SENHA").Value & "" = Senha Then
                    Usuario_Logado = Rst.Fields("USUARIO").Value & ""
                    Dim Acessos As String = Rst.Fields("ACESSO").Value & ""
                    For i As Integer = 0 To N_Acesso.Length - 1
                        N_Acesso(i) = Val(Mid(Acessos, i + 1, 1))
                    Next
                    Segundos_LogOut = Val(Rst.Fields("LogOut").Value & "") * 60
                    lcont_LogOut.Parar()
                    lcont_LogOut.Zerar()
                    lcont_LogOut.Iniciar()
                    SLog_IHM()
                    Rst.Close()
                    Return True
                End If
                Rst.MoveNext()
            Loop
            Rst.Close()
        Catch ex As Exception
            Erro = ex.Message
        End Try
        Return False
    End Function

    Public Shared Sub SLogOut()
        Usuario_Logado = ""
        Contagem_LogOut = ""
        Array.Clear(N_Acesso, 0, N_Acesso.Length)
        lcont_LogOut.Parar()
        lcont_LogOut.Zerar()
        Fecha_Form_LogOut = True
    End Sub

    ''' <summary>
    ''' True when the logged-in user may use program function Acesso: MASTER, access 0, or the
    ''' access that guards the function. When refused, Mensagem shows the operator why.
    ''' </summary>
    Public Shared Function FValida_Usuario(ByVal Acesso As Integer, Optional ByVal Mensagem As Boolean = True) As Boolean
        If Usuario_Logado = "MASTER" Or N_Acesso(0) > 0 Or N_Acesso(Acessos_Programados(Acesso)) > 0 Then
            Return True
        End If
        If Mensagem Then MsgBox("Usuário não autorizado")
        Return False
    End Function

    ''' <summary>
    ''' Called at each screen refresh: counts down to the automatic logout and logs out at zero.
    ''' </summary>
    Public Shared Sub SLog_IHM()
        If Usuario_Logado = "" Or Segundos_LogOut <= 0 Then Exit Sub
        Dim Restante As Long = Segundos_LogOut - lcont_LogOut.Segundos
        If Restante <= 0 Then
            SLogOut()
        Else
            Contagem_LogOut = Formata_Tempo.FFormata_Segundos_Em_Minutos(Restante)
        End If
    End Sub
End Class

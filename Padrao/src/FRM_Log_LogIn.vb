''' <summary>
''' Login screen: user and password; LogOut; and, for MASTER or access 0, the screens of users,
''' access names and the copy to or from a remote machine.
''' </summary>
Public Class FRM_Log_LogIn

    Private Sub FRM_Log_LogIn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SAtualiza()
    End Sub

    ''' <summary>
    ''' Shows who is logged in and enables the users, names and copy buttons only when
    ''' FValida_Usuario(0, False) passes, so it must run again after every login or logout.
    ''' </summary>
    Private Sub SAtualiza()
        If C_Log.Usuario_Logado = "" Then
            LBL_Logado.Text = "Nenhum Usuário Logado"
        Else
            LBL_Logado.Text = "Usuário " & C_Log.Usuario_Logado
        End If
        Dim Administra As Boolean = C_Log.FValida_Usuario(0, False)
        BTN_Usuarios.Enabled = Administra
        BTN_Nomes.Enabled = Administra
        BTN_Sincro.Enabled = Administra
        ' The password box is emptied on every refresh, so no password stays on screen after a
        ' login or logout.
        TXT_Senha.Text = ""
    End Sub

    Private Sub BTN_Entrar_Click(sender As Object, e As EventArgs) Handles BTN_Entrar.Click
        If Not C_Log.FLogIn(TXT_Usuario.Text, TXT_Senha.Text) Then
            ' A failed login keeps the typed user name and clears only the password.
            TXT_Senha.Text = ""
            MsgBox("Usuário ou senha inválidos")
            Exit Sub
        End If
        SAtualiza()
        ' Only who manages users stays here, to reach the buttons below.
        If Not C_Log.FValida_Usuario(0, False) Then Me.Close()
    End Sub

    Private Sub BTN_LogOut_Click(sender As Object, e As EventArgs) Handles BTN_LogOut.Click
        C_Log.SLogOut()
        SAtualiza()
    End Sub

    Private Sub BTN_Usuarios_Click(sender As Object, e As EventArgs) Handles BTN_Usuarios.Click
        ' The access check is repeated at click time instead of relying on the Enabled state set
        ' by SAtualiza.
        If Not C_Log.FValida_Usuario(0) Then Exit Sub
        ' Show on the My.Forms instance reuses one open window, and BringToFront raises it if it
        ' is already open behind this one.
        My.Forms.FRM_Log_Usuarios.Show()
        My.Forms.FRM_Log_Usuarios.BringToFront()
    End Sub

    Private Sub BTN_Nomes_Click(sender As Object, e As EventArgs) Handles BTN_Nomes.Click
        If Not C_Log.FValida_Usuario(0) Then Exit Sub
        My.Forms.FRM_Log_Nomes.Show()
        My.Forms.FRM_Log_Nomes.BringToFront()
    End Sub

    Private Sub BTN_Sincro_Click(sender As Object, e As EventArgs) Handles BTN_Sincro.Click
        If Not C_Log.FValida_Usuario(0) Then Exit Sub
        My.Forms.FRM_Log_Sincro.Show()
        My.Forms.FRM_Log_Sincro.BringToFront()
    End Sub

    Private Sub BTN_Teclado_Click(sender As Object, e As EventArgs) Handles BTN_Teclado.Click
        C_Teclado.STeclado_Abre()
    End Sub

    Private Sub BTN_Sair_Click(sender As Object, e As EventArgs) Handles BTN_Sair.Click
        Me.Close()
    End Sub
End Class

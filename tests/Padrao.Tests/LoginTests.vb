' The login system as the program joins it: FRM_Home's BTN_LogIn -> C_Log.SLogar -> FRM_Log_LogIn,
' its users and sync screens, C_Log.FValida_Usuario and the logout countdown, on lorroza's
' tb_usuarios / tb_acessos (copied before and put back after each test).
Public Class LoginTests
    Implements IDisposable

    ''' <summary>
    ''' Banco supplies the connection used for the test inserts and the row counts.
    ''' </summary>
    Private ReadOnly Banco As New Lorroza("tb_usuarios", "tb_acessos")

    Sub New()
        ' Logging out first keeps a login left by another test from changing the screens, and the
        ' access names are reloaded from the copied tables.
        C_Log.SLogOut()
        FRM_Log_Nomes.STraz_Do_Banco()   ' as the program's SPrepara_LogIn
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The order matters: screens close, the login ends, the flag raised by automatic logout is
        ' cleared, the tables are put back, and only then are the access names reloaded, so they
        ' match the restored tb_acessos.
        Fecha_Tudo()
        C_Log.SLogOut()
        C_Log.Fecha_Form_LogOut = False
        Banco.Dispose()
        FRM_Log_Nomes.STraz_Do_Banco()
    End Sub

    Private Sub Insere(Usuario As String, Senha As String, LogOut As Integer, Optional Acesso As String = "1")
        ' Every test user gets TIPO 'TESTE'. ACESSO defaults to "1", a one-character access
        ' string.
        Dim Cmd As New ADODB.Command With {.ActiveConnection = Banco.Bd.oConn, .CommandText = "INSERT INTO tb_usuarios (USUARIO, TIPO, SENHA, LogOut, ACESSO) VALUES (?, 'TESTE', ?, ?, ?)"}
        Cmd.Parameters.Append(Cmd.CreateParameter("USUARIO", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 50, Usuario))
        Cmd.Parameters.Append(Cmd.CreateParameter("SENHA", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 50, Senha))
        Cmd.Parameters.Append(Cmd.CreateParameter("LogOut", ADODB.DataTypeEnum.adInteger, ADODB.ParameterDirectionEnum.adParamInput, 4, LogOut))
        Cmd.Parameters.Append(Cmd.CreateParameter("ACESSO", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 255, Acesso))
        Cmd.Execute()
    End Sub

    <Fact>
    Sub Tela_de_login_recusa_senha_errada_e_entra_com_a_certa()
        Clica(Home(), "BTN_LogIn")
        Dim L = Tela("FRM_Log_LogIn")
        Dim Logado = Ctl(Of Label)(L, "LBL_Logado"), Senha = Ctl(Of TextBox)(L, "TXT_Senha")
        Assert.Equal("Nenhum Usuário Logado", Logado.Text)
        Assert.False(Ctl(Of Button)(L, "BTN_Usuarios").Enabled)

        Ctl(Of TextBox)(L, "TXT_Usuario").Text = "MASTER"
        Senha.Text = "4321"
        ' Messages shown inside the Using block are read back from D.Textos. Elsewhere the string
        ' argument of Dialogos is the answer given to a question.
        Using D As New Dialogos
            Clica(L, "BTN_Entrar")
            Assert.Equal({"Usuário ou senha inválidos"}, D.Textos)
        End Using
        Assert.Equal("", C_Log.Usuario_Logado)
        ' A refused login is expected to leave no user logged in and to clear the password box.
        Assert.Equal("", Senha.Text)

        Senha.Text = "1234"
        Clica(L, "BTN_Entrar")
        Assert.Equal("MASTER", C_Log.Usuario_Logado)
        Assert.Equal("Usuário MASTER", Logado.Text)
        Assert.True(Ctl(Of Button)(L, "BTN_Usuarios").Enabled)   ' MASTER manages users: the screen stays
        Assert.Same(L, Tela("FRM_Log_LogIn"))

        ' A wrong password later leaves the current login as it is.
        Assert.False(C_Log.FLogIn("MASTER", "12345"))
        Assert.Equal("MASTER", C_Log.Usuario_Logado)

        Clica(L, "BTN_LogOut")
        Assert.Equal("", C_Log.Usuario_Logado)
        Assert.Equal("Nenhum Usuário Logado", Logado.Text)
    End Sub

    <Fact>
    Sub Usuario_cadastrado_na_tela_so_passa_nas_funcoes_dos_seus_acessos()
        ' MASTER logs in first because BTN_Usuarios is enabled only for a user who manages users.
        Assert.True(C_Log.FLogIn("MASTER", "1234"))
        Clica(Home(), "BTN_LogIn")
        Dim L = Tela("FRM_Log_LogIn")
        Clica(L, "BTN_Usuarios")
        Dim U = Tela("FRM_Log_Usuarios")
        Dim Acessos = Ctl(Of CheckedListBox)(U, "CLB_Acessos")
        ' The list is expected to hold 41 accesses, numbered 0 to 40 as "N - NAME".
        Assert.Equal(41, Acessos.Items.Count)
        Assert.Equal("14 - CONFIGURACOES", Acessos.Items(14))
        Ctl(Of TextBox)(U, "TXT_Usuario").Text = "TESTE_OPERADOR"
        Ctl(Of TextBox)(U, "TXT_Senha").Text = "4321"
        Acessos.SetItemChecked(14, True)
        Clica(U, "BTN_Salva")

        ' He logs in on the login screen, which closes for whoever doesn't manage users.
        Ctl(Of TextBox)(L, "TXT_Usuario").Text = "TESTE_OPERADOR"
        Ctl(Of TextBox)(L, "TXT_Senha").Text = "4321"
        Clica(L, "BTN_Entrar")
        Assert.Equal("TESTE_OPERADOR", C_Log.Usuario_Logado)
        Assert.Null(Tela("FRM_Log_LogIn"))
        ' The second argument False keeps the check silent; without it, a refusal shows "Usuário
        ' não autorizado".
        Assert.True(C_Log.FValida_Usuario(14, False))    ' CONFIGURACOES, guarded by access 14
        Assert.False(C_Log.FValida_Usuario(12, False))   ' PROGRAMADOR
        Using D As New Dialogos
            Assert.False(C_Log.FValida_Usuario(12))
            Assert.Equal({"Usuário não autorizado"}, D.Textos)
        End Using

        ' Access 0 (saved over the same user) allows every function.
        Dim Lista = Ctl(Of ListBox)(U, "LST_Usuarios")
        ' Selecting the user is expected to load his saved accesses into the checkboxes, so access
        ' 14 is still ticked.
        Lista.SelectedIndex = Lista.Items.IndexOf("TESTE_OPERADOR")
        Assert.True(Acessos.GetItemChecked(14))
        Acessos.SetItemChecked(0, True)
        Clica(U, "BTN_Salva")
        Assert.True(C_Log.FLogIn("TESTE_OPERADOR", "4321"))
        Assert.True(C_Log.FValida_Usuario(12, False))

        ' MASTER passes by name, with no access ticked.
        Assert.True(C_Log.FLogIn("MASTER", "1234"))
        ' MASTER has no access ticked, yet still passes function 12.
        Assert.Equal(0, C_Log.N_Acesso.Sum())
        Assert.True(C_Log.FValida_Usuario(12, False))

        ' Deleted on the screen, the user can no longer log in.
        Lista.SelectedIndex = Lista.Items.IndexOf("TESTE_OPERADOR")
        ' "Yes" answers the deletion question.
        Using D As New Dialogos("Yes")
            Clica(U, "BTN_Exclui")
        End Using
        Assert.DoesNotContain("TESTE_OPERADOR", Lista.Items.Cast(Of String))
        Assert.False(C_Log.FLogIn("TESTE_OPERADOR", "4321"))
    End Sub

    <Fact>
    Sub Nome_de_acesso_salvo_na_tela_passa_a_guardar_a_sua_funcao()
        ' The ACESSO string has 32 characters with '1' only at index 31, so the user holds access
        ' 31 alone.
        Insere("TESTE_31", "1", 0, New String("0"c, 31) & "1")
        Assert.True(C_Log.FLogIn("MASTER", "1234"))
        Clica(Home(), "BTN_LogIn")
        Clica(Tela("FRM_Log_LogIn"), "BTN_Nomes")
        Dim N = Tela("FRM_Log_Nomes")
        Dim Grade = Ctl(Of DataGridView)(N, "DTGVW_Acessos")
        Assert.Equal("CONFIGURACOES", Grade.Rows(14).Cells("COL_Nome").Value)
        Grade.Rows(31).Cells("COL_Nome").Value = "TESTE"
        ' Naming access 31 and giving it function 40 makes it the access that guards function 40.
        ' After saving, TESTE_31 passes 40 but not 14.
        Grade.Rows(31).Cells("COL_Funcao").Value = 40
        Using D As New Dialogos
            Clica(N, "BTN_Salva")
            Assert.Equal({"Acessos salvos"}, D.Textos)
        End Using
        Assert.Equal("TESTE", FRM_Log_Nomes.Nomes_Acessos(31))

        Assert.True(C_Log.FLogIn("TESTE_31", "1"))
        Assert.True(C_Log.FValida_Usuario(40, False))
        Assert.False(C_Log.FValida_Usuario(14, False))
    End Sub

    <Fact>
    Sub LogOut_automatico_conta_os_minutos_do_usuario_e_desloga_no_fim()
        Insere("TESTE_FIXO", "1", 0)
        Insere("TESTE_TURNO", "2", 1)
        ' The minutes are not waited for: the login's second counter is moved on.
        Dim Contador = CType(GetType(C_Log).GetField("lcont_LogOut", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing), FB_Contador)

        Assert.True(C_Log.FLogIn("TESTE_FIXO", "1"))   ' LogOut 0: never
        ' With LogOut 0, even 100000 s doesn't log the user out, and the countdown stays empty.
        Contador.Segundos = 100000
        C_Log.SLog_IHM()
        Assert.Equal("TESTE_FIXO", C_Log.Usuario_Logado)
        Assert.Equal("", C_Log.Contagem_LogOut)

        Assert.True(C_Log.FLogIn("TESTE_TURNO", "2"))  ' LogOut 1: one minute
        ' One minute is shown as "01:00", in minutes and seconds.
        Assert.Equal("01:00", C_Log.Contagem_LogOut)
        Threading.Thread.Sleep(1500)
        C_Log.SLog_IHM()
        ' After 1.5 s either 59 or 58 seconds may be left, depending on when the counter ticked.
        Assert.Contains(C_Log.Contagem_LogOut, {"00:59", "00:58"})
        ' 60 s reaches the one-minute limit. SLog_IHM logs the user out, clears the countdown and
        ' the accesses, and raises Fecha_Form_LogOut, which Dispose resets.
        Contador.Segundos = 60
        C_Log.SLog_IHM()
        Assert.Equal("", C_Log.Usuario_Logado)
        Assert.Equal("", C_Log.Contagem_LogOut)
        Assert.Equal(0, C_Log.N_Acesso(0))
        Assert.True(C_Log.Fecha_Form_LogOut)
    End Sub

    <Fact>
    Sub Sincronia_recusa_remoto_igual_ao_local_ou_fora_do_ar_sem_tocar_nas_tabelas()
        Assert.True(C_Log.FLogIn("MASTER", "1234"))
        Clica(Home(), "BTN_LogIn")
        Clica(Tela("FRM_Log_LogIn"), "BTN_Sincro")
        Dim S = Tela("FRM_Log_Sincro")
        Assert.Null(Tela("FRM_Log_LogIn"))   ' its Load closes the other login screens
        ' The counts are taken before the sync attempts, so the checks after them show neither
        ' refused sync touched the tables.
        Dim Usuarios = Banco.Valor("SELECT COUNT(*) FROM tb_usuarios"), Acessos = Banco.Valor("SELECT COUNT(*) FROM tb_acessos")
        Dim IP = Ctl(Of TextBox)(S, "TXT_IP_Remoto")

        ' A remote IP equal to the local log database's IP is refused. Answering "No" shows only
        ' the question; answering "Yes" shows the refusal message.
        IP.Text = C_Log.IP_Banco_Log
        Using D As New Dialogos("No")
            Clica(S, "BTN_Envia")
            Assert.Single(D.Textos)   ' the question only
        End Using
        Using D As New Dialogos("Yes")
            Clica(S, "BTN_Envia")
            Assert.Equal("IP remoto inválido", D.Textos.Last())
        End Using
        IP.Text = "127.0.0.2"   ' no database listens there
        Using D As New Dialogos("Yes")
            Clica(S, "BTN_Recebe")
            Assert.Equal("A conexão com o banco remoto falhou", D.Textos.Last())
        End Using

        Assert.Equal(Usuarios, Banco.Valor("SELECT COUNT(*) FROM tb_usuarios"))
        Assert.Equal(Acessos, Banco.Valor("SELECT COUNT(*) FROM tb_acessos"))
        ' The status label is expected to stay hidden after both failures, and the local login
        ' still works afterwards.
        Assert.False(Ctl(Of Label)(S, "LBL_STATUS").Visible)
        Assert.True(C_Log.FLogIn("MASTER", "1234"))
    End Sub
End Class

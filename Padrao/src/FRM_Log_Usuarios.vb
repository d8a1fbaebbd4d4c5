''' <summary>
''' Users of tb_usuarios: add, edit or delete a user and tick his accesses (ACESSO keeps one
''' "0"/"1" per access, from access 0 on).
''' </summary>
Public Class FRM_Log_Usuarios
    ''' <summary>
    ''' The rows of LST_Usuarios, in the same order: USUARIO, TIPO, SENHA, LogOut, ACESSO.
    ''' </summary>
    Private Usuarios As New List(Of String())

    ''' <summary>
    ''' The access names are read first so each checklist item can be labelled with its name. One
    ''' item is added per element of C_Log.N_Acesso, so item i stands for access i.
    ''' </summary>
    Private Sub FRM_Log_Usuarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FRM_Log_Nomes.STraz_Do_Banco()
        CLB_Acessos.Items.Clear()
        For i As Integer = 0 To C_Log.N_Acesso.Length - 1
            CLB_Acessos.Items.Add(i & " - " & FRM_Log_Nomes.Nomes_Acessos(i))
        Next
        ' Loading the list comes before SLimpa, which then leaves no user selected and the form
        ' ready for a new one.
        SCarrega_Usuarios()
        SLimpa()
    End Sub

    Private Sub SCarrega_Usuarios()
        Dim Rst As New ADODB.Recordset
        Try
            ' Usuarios and LST_Usuarios are cleared and filled together in the same order, so list
            ' index i is Usuarios(i), which the selection handler depends on.
            Usuarios.Clear()
            LST_Usuarios.Items.Clear()
            SLog_Conex_Principal_Abre()
            Rst.Open("SELECT * FROM tb_usuarios ORDER BY USUARIO;", BD_Log.oConn)
            Do While Not Rst.EOF
                ' Appending an empty string turns Null fields into empty text.
                Usuarios.Add({Rst.Fields("USUARIO").Value & "", Rst.Fields("TIPO").Value & "", Rst.Fields("SENHA").Value & "",
                              Rst.Fields("LogOut").Value & "", Rst.Fields("ACESSO").Value & ""})
                LST_Usuarios.Items.Add(Rst.Fields("USUARIO").Value & "")
                Rst.MoveNext()
            Loop
            Rst.Close()
        Catch ex As Exception
            Erro_Log = ex.Message
        End Try
    End Sub

    Private Sub SLimpa()
        LST_Usuarios.ClearSelected()
        TXT_Usuario.Text = ""
        TXT_Tipo.Text = ""
        TXT_Senha.Text = ""
        ' A new user starts with LogOut 0.
        TXT_LogOut.Text = "0"
        For i As Integer = 0 To CLB_Acessos.Items.Count - 1
            CLB_Acessos.SetItemChecked(i, False)
        Next
    End Sub

    Private Sub LST_Usuarios_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LST_Usuarios.SelectedIndexChanged
        ' ClearSelected in SLimpa can raise this event with index -1, which must not load a row.
        If LST_Usuarios.SelectedIndex < 0 Then Exit Sub
        Dim Usuario() As String = Usuarios(LST_Usuarios.SelectedIndex)
        TXT_Usuario.Text = Usuario(0)
        TXT_Tipo.Text = Usuario(1)
        TXT_Senha.Text = Usuario(2)
        TXT_LogOut.Text = Usuario(3)
        For i As Integer = 0 To CLB_Acessos.Items.Count - 1
            ' Mid is 1-based, so access i reads character i + 1: ACESSO "101" checks accesses 0
            ' and 2. Past the end of a shorter string Mid gives "", which leaves the access
            ' unchecked.
            CLB_Acessos.SetItemChecked(i, Mid(Usuario(4), i + 1, 1) = "1")
        Next
    End Sub

    Private Sub BTN_Novo_Click(sender As Object, e As EventArgs) Handles BTN_Novo.Click
        SLimpa()
    End Sub

    ''' <summary>
    ''' Updates the user of that name (names compare as the database does, without case), or adds
    ''' him.
    ''' </summary>
    Private Sub BTN_Salva_Click(sender As Object, e As EventArgs) Handles BTN_Salva.Click
        Dim Nome As String = Trim(TXT_Usuario.Text)
        If Nome = "" Then
            MsgBox("Informe o usuário")
            Exit Sub
        End If
        Dim Acessos As String = ""
        For i As Integer = 0 To CLB_Acessos.Items.Count - 1
            ' One character per checklist item in item order, so with three items and accesses 0
            ' and 2 ticked the result is "101".
            Acessos &= If(CLB_Acessos.GetItemChecked(i), "1", "0")
        Next
        Dim Existe As Boolean = False
        For Each Usuario As String() In Usuarios
            ' The check runs against the list as last loaded by SCarrega_Usuarios, not against the
            ' table itself.
            If StrComp(Usuario(0), Nome, CompareMethod.Text) = 0 Then Existe = True
        Next
        Try
            SLog_Conex_Principal_Abre()
            Dim Cmd As New ADODB.Command
            Cmd.ActiveConnection = BD_Log.oConn
            If Existe Then
                Cmd.CommandText = "UPDATE tb_usuarios SET TIPO = ?, SENHA = ?, LogOut = ?, ACESSO = ? WHERE USUARIO = ?;"
            Else
                ' USUARIO comes last in both statements because the ? placeholders are filled by
                ' position from the parameters appended below.
                Cmd.CommandText = "INSERT INTO tb_usuarios (TIPO, SENHA, LogOut, ACESSO, USUARIO) VALUES (?, ?, ?, ?, ?);"
            End If
            ' Math.Max keeps the declared size at least 1 when the text box is empty.
            Cmd.Parameters.Append(Cmd.CreateParameter("TIPO", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(TXT_Tipo.Text)), TXT_Tipo.Text))
            Cmd.Parameters.Append(Cmd.CreateParameter("SENHA", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(TXT_Senha.Text)), TXT_Senha.Text))
            ' Val reads non-numeric text as 0 and CInt rounds a fraction, so "2.6" is saved as 3.
            Cmd.Parameters.Append(Cmd.CreateParameter("LogOut", ADODB.DataTypeEnum.adInteger, ADODB.ParameterDirectionEnum.adParamInput, 0, CInt(Val(TXT_LogOut.Text))))
            Cmd.Parameters.Append(Cmd.CreateParameter("ACESSO", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Len(Acessos), Acessos))
            Cmd.Parameters.Append(Cmd.CreateParameter("USUARIO", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Len(Nome), Nome))
            Cmd.Execute()
        Catch ex As Exception
            Erro_Log = ex.Message
            MsgBox("Falha ao salvar o usuário")
        End Try
        ' The list is reloaded and the form cleared whether the save succeeded or failed.
        SCarrega_Usuarios()
        SLimpa()
    End Sub

    Private Sub BTN_Exclui_Click(sender As Object, e As EventArgs) Handles BTN_Exclui.Click
        Dim Nome As String = Trim(TXT_Usuario.Text)
        If Nome = "" Then Exit Sub
        If MsgBox("Excluir o usuário " & Nome & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "ATENÇÃO!") = MsgBoxResult.No Then Exit Sub
        Try
            SLog_Conex_Principal_Abre()
            Dim Cmd As New ADODB.Command
            Cmd.ActiveConnection = BD_Log.oConn
            ' Rows are deleted by the trimmed name in the text box, which need not be the selected
            ' list entry.
            Cmd.CommandText = "DELETE FROM tb_usuarios WHERE USUARIO = ?;"
            Cmd.Parameters.Append(Cmd.CreateParameter("USUARIO", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Len(Nome), Nome))
            Cmd.Execute()
        Catch ex As Exception
            Erro_Log = ex.Message
            MsgBox("Falha ao excluir o usuário")
        End Try
        SCarrega_Usuarios()
        SLimpa()
    End Sub

    Private Sub BTN_Teclado_Click(sender As Object, e As EventArgs) Handles BTN_Teclado.Click
        C_Teclado.STeclado_Abre()
    End Sub

    Private Sub BTN_Sair_Click(sender As Object, e As EventArgs) Handles BTN_Sair.Click
        Me.Close()
    End Sub
End Class

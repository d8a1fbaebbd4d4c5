' Event handlers for the program-editing form. On load it sets the title, toolbar renderers,
' lookup combos and grids. Editing controls are enabled only when C_Log.N_Acesso reports entry 12
' of Acessos_Programados or entry 0, or the user is MASTER; other users get a read-only view
' shaped by Config_Boole(25). Step and operation actions are delegated to Programar, while batch
' and operation deletion run SQL directly and then rebuild the edit tree. Operation nodes carry
' their data in a Tag string split on '£': field 1 matches Int_4, field 5 holds the description
' and field 6 matches Int_5 in tbprograma_temporaria.
Imports Padrao

Partial Public Class FRM_Programar
    Inherits System.Windows.Forms.Form

#Region "Open_Frm_Programar_Load"
    ''' <summary>
    ''' Calls C_Teclado.STeclado_Fecha on every close, the counterpart of the STeclado_Abre calls
    ''' made on load for authorized users and from TOOL_TECLADO.
    ''' </summary>
    Private Sub Frm_Programar_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing

        C_Teclado.STeclado_Fecha()
    End Sub
    Private Sub Frm_Programar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The title combines Config_Int(0), shown as the machine number, with the running
        ' assembly's name.
        Me.Text = "PROGRAMAR - MÁQUINA " & Config_Int(0) & " - " & Reflection.Assembly.GetExecutingAssembly().GetName.Name

        ToolStrip_Programa.Renderer = New C_TOOL
        ToolStrip_Passos.Renderer = New C_TOOL
        ToolStrip_Operacoes.Renderer = New C_TOOL

        ' Both selections start empty, so the batch delete handler refuses to run until a grid row
        ' sets one of them.
        NPResid = ""
        NPProc = ""

        Programar.SCarregaComboOperacao_Grupo()
        Programar.SCarregaComboOperacao("")
        SDTGVW_PRESID()
        SDTGVW_PPROC()

        ' Uses Or rather than OrElse, so both N_Acesso calls run even when the first test is
        ' already true.
        If C_Log.N_Acesso(C_Log.Acessos_Programados(12)) > 0 Or C_Log.N_Acesso(0) > 0 Or C_Log.Usuario_Logado = "MASTER" Then

            TOOL_Config_Operacoes.Enabled = True
            GRBOX__Passo.Visible = True
            GRBOX__Operacoes.Visible = True
            TOOL_Prog_Novo.Enabled = True
            TOOL_Prog_Salva.Enabled = True
            TOOL_Prog_Exclui.Enabled = True
            TOOL_Exclui_Partida.Enabled = True
            TXT_Numero_Programa.Enabled = True
            TXT_Programa_Nome.Enabled = True
            DTGVW_PRG.Visible = True
            Trvw_Edita_Programa.Visible = True
            SDTGVW_PRG()
            Programar.SNovo_Programa()
            C_Teclado.STeclado_Abre()

        Else

            TOOL_Config_Operacoes.Enabled = False
            GRBOX__Passo.Visible = False
            GRBOX__Operacoes.Visible = False
            TOOL_Prog_Novo.Enabled = False
            TOOL_Prog_Salva.Enabled = False
            TOOL_Prog_Exclui.Enabled = False
            TOOL_Exclui_Partida.Enabled = False
            TXT_Numero_Programa.Enabled = False
            TXT_Programa_Nome.Enabled = False

            ' For users without edit rights, Config_Boole(25) decides whether the program grid and
            ' edit tree are shown and whether the grid is filled.
            If Config_Boole(25) = True Then

                DTGVW_PRG.Visible = True
                Trvw_Edita_Programa.Visible = True
                SDTGVW_PRG()
            Else

                DTGVW_PRG.Visible = False
                Trvw_Edita_Programa.Visible = False
            End If

            GRBOX__Operacoes.Visible = False
            GRBOX__Operacoes.Enabled = False
            GRBOX_PRG.Enabled = True
            TOOL_Prog_Novo.Enabled = False
            TOOL_Prog_Salva.Enabled = False
            TOOL_Prog_Exclui.Enabled = False
            TOOL_Exclui_Partida.Enabled = False
            TXT_Numero_Programa.Enabled = False
            TXT_Programa_Nome.Enabled = False
            GRBOX__Passo.Enabled = False
            GRBOX__Passo.Visible = False

        End If


    End Sub
#End Region

#Region "Menu, passos e partidas"
    Private Sub TOOL_SAIR_Click(sender As Object, e As EventArgs) Handles TOOL_SAIR.Click
        Me.Close()
    End Sub
    Private Sub TOOL_TECLADO_Click(sender As Object, e As EventArgs) Handles TOOL_TECLADO.Click
        C_Teclado.STeclado_Abre()
    End Sub
    Private Sub TOOL_Config_Operacoes_Click(sender As Object, e As EventArgs) Handles TOOL_Config_Operacoes.Click
        With My.Forms.FRM_Config_Operacoes
            .Show()
            .WindowState = FormWindowState.Normal
            .BringToFront()
        End With
    End Sub
    Private Sub TOOL_Passo_Novo_Click(sender As Object, e As EventArgs) Handles TOOL_Passo_Novo.Click
        Programar.SNovoPasso()
    End Sub
    Private Sub TOOL_Passo_Salva_Click(sender As Object, e As EventArgs) Handles TOOL_Passo_Salva.Click
        Programar.SSalvaPasso()
    End Sub
    Private Sub TOOL_Passo_Insere_Click(sender As Object, e As EventArgs) Handles TOOL_Passo_Insere.Click
        Programar.SInserePasso()
    End Sub
    Private Sub TOOL_Passo_Exclui_Click(sender As Object, e As EventArgs) Handles TOOL_Passo_Exclui.Click
        Programar.SExcluiPasso()
    End Sub
    ''' <summary>
    ''' Deletes every row of the batch selected in the residents or processes grid.
    ''' </summary>
    Private Sub TOOL_Exclui_Partida_Click(sender As Object, e As EventArgs) Handles TOOL_Exclui_Partida.Click
        ' NPProc wins unless it is empty or "0". Example: NPProc "0" and NPResid "15" gives
        ' Partida "15". If both are empty, the check below stops the delete.
        Dim Partida As String = If(NPProc <> "" And NPProc <> "0", NPProc, NPResid)
        Try
            If Partida = "" Or Partida = "0" Then
                MsgBox("Selecione uma partida dentro da lista de partidas")
                Exit Sub
            End If
            If MsgBox("Deseja excluir a partida " & Partida & " ?", MsgBoxStyle.Question + vbYesNo, "ATENÇÃO!") = vbNo Then Exit Sub
            ' With Config_Boole(Tem_Bridador) set, the rows are removed through BD_Bridador after
            ' opening that connection; otherwise through BD_Tint. The ? placeholder is filled with
            ' Partida.
            If Config_Boole(Tem_Bridador) = True Then
                SConexao_BD_Bridador_Abre()
                FExecuta(BD_Bridador.oConn, "DELETE FROM tbprogramas WHERE Varchar_1 = ?;", Partida)
            Else
                FExecuta(BD_Tint.oConn, "DELETE FROM tbprogramas WHERE Varchar_1 = ?;", Partida)
            End If
            ' Clearing the selection before reloading both grids keeps a deleted batch from
            ' staying selected for a second delete.
            NPResid = ""
            NPProc = ""
            SDTGVW_PRESID()
            SDTGVW_PPROC()
        Catch ex As Exception
            MsgBox("Falha sub TOOL_Exclui_Partida_Click " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Botões da tela Operacoes"

    Private Sub TOOL_Operacao_Nova_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TOOL_Operacao_Nova.Click
        Programar.SIniciaNovaOperacao()
    End Sub
    Private Sub TOOL_Operacao_Salva_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TOOL_Operacao_Salva.Click

        Try

            Dim String1(50) As String

            ' Throws if no node is selected or the tag has fewer than seven fields; the Catch
            ' turns that into a message.
            String1 = Trvw_Edita_Programa.SelectedNode.Tag.ToString.Split("£"c)

            ' Tags with field 5 "Operacao" or "Tag", or field 0 "Arvore", mark placeholder or root
            ' nodes that are not saved operations.
            If String1(5) = "Operacao" Or String1(5) = "Tag" Or String1(0) = "Arvore" Then

                MsgBox("Selecione uma operação existente na árvore de edição ou clique no botão nova operação")
                Exit Sub

            End If

            ' "Operacao" is the text forced by the combo's key handlers, so a typed name is always
            ' rejected here.
            If Cmb_Operacao_Descricao.Text = "0" Or Cmb_Operacao_Descricao.Text = "Operacao" Then

                MsgBox("Selecione uma operação válida")
                Exit Sub

            End If

            ' An empty dosing temperature is stored as "0" before saving.
            If Txt_Graus_Dosador1.Text = "" Then

                Txt_Graus_Dosador1.Text = "0"

            End If

            Programar.SSalvaOperacao()

        Catch ex As Exception

            MsgBox("Falha na sub Btn_Operacao_Salvar_Click " & ex.Message)

        End Try

    End Sub
    Private Sub TOOL_Operacao_Exclui_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TOOL_Operacao_Exclui.Click

        Dim Inicial_Row As Integer
        Dim Inicial_Col As Integer
        Dim L_RS As New ADODB.Recordset
        Dim Msg As String = ""
        Dim Partida As Integer

        Dim String1(50) As String

        Try

            String1 = Trvw_Edita_Programa.SelectedNode.Tag.ToString.Split("£"c)

            ' Partida is the parent's index among its siblings. It is then used as an index under
            ' Nodes(1), and that node must hold more than one child to proceed.
            Partida = Trvw_Edita_Programa.SelectedNode.Parent.Index 'verifica qual partida está selecionada.

            If String1(5) = "Tag" Or String1(5) = "Operacao" Then

                MsgBox("Selecione uma operação para para ser excluida")

            ElseIf Trvw_Edita_Programa.Nodes(1).Nodes(Partida).Nodes.Count > 1 Then

                'Verifica se é a única operação do passo
                Sql = "SELECT Int_4 FROM tbprograma_temporaria WHERE Int_4 = " & String1(1) & ";"
                L_RS.Open(Sql, BD_Tint.oConn)

                ' Exactly one row with this Int_4 means the selected operation is the step's only
                ' one, so deletion is refused.
                If L_RS.RecordCount = 1 Then
                    L_RS.Close()

                    Msg = "Não é permitido excluir a única operação do passo"
                    MsgBox(Msg, MsgBoxStyle.Information, "ATENÇÃO!")

                    Exit Sub
                End If

                L_RS.Close()

                If String1(5) <> "0" Then 'APAGAR O PASSO VAZIO. PROCEDIMENTO FEITO A SEGUIR NA SUB SExcluiPassosSemOperacao()

                    Programar.SExcluiPassosSemOperacao()

                End If

                ' Deletes the operation, then shifts later operations of the same step down by one
                ' so Int_5 stays contiguous. Example: deleting operation 3 of a step with 1..5
                ' turns 4 and 5 into 3 and 4.
                Sql = "DELETE FROM tbprograma_temporaria WHERE Int_4 = " & String1(1) & " AND Int_5 = " & String1(6) & ";"
                BD_Tint.oConn.Execute(Sql)

                Sql = "UPDATE tbprograma_temporaria SET Int_5 = Int_5 - 1"
                Sql += " WHERE Int_5 > " & String1(6) & " AND Int_4 = " & String1(1) & ";"
                BD_Tint.oConn.Execute(Sql)

                ' Rebuilding the tree discards the old nodes, so selection and expansion are
                ' reapplied by index after each rebuild.
                SPreenche_trvw_Edita_Programa() 'Reconstroi o treeview

                ' Tree indexes are zero-based. The row is the step number minus 1; the column
                ' selects the operation before the deleted one, or the new first operation when
                ' operation 1 was removed. Example: deleting operation 3 gives index 1, which is
                ' operation 2.
                Inicial_Row = CDbl(String1(1)) - 1

                If String1(6) = "1" Then

                    Inicial_Col = CDbl(String1(6)) - 1

                Else

                    Inicial_Col = CDbl(String1(6)) - 2

                End If

                Trvw_Edita_Programa.Nodes(1).Nodes(Inicial_Row).Expand()
                Trvw_Edita_Programa.Nodes(1).Nodes(Inicial_Row).Nodes(Inicial_Col).Expand()
                Trvw_Edita_Programa.SelectedNode = Trvw_Edita_Programa.Nodes(1).Nodes(Inicial_Row).Nodes(Inicial_Col)

                ' SAcertaSetPointPatamar works on the reselected node, and the tree is rebuilt
                ' again afterwards so it shows the changes.
                Programar.SAcertaSetPointPatamar()

                SPreenche_trvw_Edita_Programa() 'Reconstroi o treeview

                Trvw_Edita_Programa.Nodes(1).Nodes(Inicial_Row).Expand()
                Trvw_Edita_Programa.Nodes(1).Nodes(Inicial_Row).Nodes(Inicial_Col).Expand()
                Trvw_Edita_Programa.SelectedNode = Trvw_Edita_Programa.Nodes(1).Nodes(Inicial_Row).Nodes(Inicial_Col)

                Array.Clear(String1, 0, String1.Length)
                ' The tag is re-read from the reselected node so the rename below uses the
                ' surviving operation's fields.
                String1 = Trvw_Edita_Programa.SelectedNode.Tag.ToString.Split("£"c)

                If String1(6) = "1" Then 'Se a operaçâo eliminada for a 1 operação do passo atualiza o nome do passo, pois pode ter mudado.

                    Sql = "UPDATE tbprograma_temporaria SET"
                    ' Single quotes are doubled so the description stays a valid SQL string
                    ' literal.
                    Sql += " Varchar_6 = '" & String1(5).Replace("'", "''") & "'"
                    Sql += " WHERE Int_5 = " & String1(6) & " AND Int_4 = " & String1(1) & ";"
                    BD_Tint.oConn.Execute(Sql)

                    SPreenche_trvw_Edita_Programa() 'Reconstroi o treeview

                    Trvw_Edita_Programa.Nodes(1).Nodes(Inicial_Row).Expand()
                    Trvw_Edita_Programa.Nodes(1).Nodes(Inicial_Row).Nodes(Inicial_Col).Expand()
                    Trvw_Edita_Programa.SelectedNode = Trvw_Edita_Programa.Nodes(1).Nodes(Inicial_Row).Nodes(Inicial_Col)

                End If

            Else

                MsgBox("ERRO CONTATE O SUPORTE")

            End If

        Catch ex As Exception

            MsgBox("Sub Btn_Operacao_Excluir_Click " & ex.Message)

        End Try

    End Sub
    Private Sub TOOL_Operacao_Curvas_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TOOL_Operacao_Curvas.Click
        With My.Forms.FRM_Curvas_Dosagem
            .Show()
            .WindowState = FormWindowState.Normal
            .BringToFront()
        End With
    End Sub

    Private Sub Cmb_Operacao_Campo5_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CMBBOX_Operacao_Campo5.TextChanged


        ' The range checks only apply to the auxiliary-tank operation.
        If Cmb_Operacao_Descricao.Text = "TANQUE AUXILIAR PARA A MAQUINA" Then

            If CMBBOX_Operacao_Campo5.Text = "Diferencial" Then

                Lbl_Operacao_Campo2.Text = "Kgf/cm²"

                ' Commas are turned into dots because Val only accepts a dot as the decimal mark.
                ' Example: "1,8" becomes 1.8, which is above 1.5, so the field is cleared.
                If Val(Txt_Operacao_Campo2.Text.Replace(",", ".")) > 1.5 Or Val(Txt_Operacao_Campo2.Text.Replace(",", ".")) < 0 Then

                    Txt_Operacao_Campo2.Text = ""

                End If

            Else

                Lbl_Operacao_Campo2.Text = "RPM"


                ' In RPM mode the value must lie between Config_Int(8) and Config_Int(10). No
                ' comma replacement is done, so "12,5" is read as 12.
                If Val(Txt_Operacao_Campo2.Text) > Config_Int(10) Or Val(Txt_Operacao_Campo2.Text) < Config_Int(8) Then

                    Txt_Operacao_Campo2.Text = ""

                End If


            End If

        End If

    End Sub
    Private Sub Cmb_Operacao_Descricao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Operacao_Descricao.Click
        ' Opens the list on click. The key handlers below overwrite any typed text, so operations
        ' can only be chosen from the list.
        Cmb_Operacao_Descricao.DroppedDown = True
    End Sub
    Private Sub Cmb_Operacao_Descricao_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cmb_Operacao_Descricao.KeyDown
        Cmb_Operacao_Descricao.Text = "Operacao"
    End Sub
    Private Sub Cmb_Operacao_Descricao_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cmb_Operacao_Descricao.KeyUp
        Cmb_Operacao_Descricao.Text = "Operacao"
    End Sub
    Private Sub Cmb_Operacao_Descricao_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb_Operacao_Descricao.SelectedIndexChanged


        ' Runs only when the combo has focus, so text set from code does not reconfigure the
        ' operation fields.
        If Not Cmb_Operacao_Descricao.Focused() Then

            Exit Sub

        End If

        Dim Combo As String
        Dim RecSet As New ADODB.Recordset

        Dim Mensagen(5) As String
        Dim cod_operacao(5) As Integer

        Try

            Combo = Cmb_Operacao_Descricao.Text

            ' Six message slots and operation codes are reset to "" and 0 before
            ' SConfigura_Campos_Operacao fills them for the chosen description.
            For I As Integer = 0 To 5

                Mensagen(I) = ""
                cod_operacao(I) = 0

            Next I

            'Ajusta os campos conforme selecionado das configurações
            Nome_das_Operacoes.SConfigura_Campos_Operacao(Combo, Mensagen, cod_operacao)

        Catch ex As Exception

            MsgBox("Falha na combo de operações " & ex.Message)

        End Try
    End Sub
#End Region

#Region "Sub DTGVW_Prog"


    Private Sub Cmb_Operacao_Campo3_Click1(sender As Object, e As EventArgs) Handles Cmb_Operacao_Campo3.Click
        Cmb_Operacao_Campo3.DroppedDown = True
    End Sub

    Private Sub Cmb_Operacao_Campo3_KeyDown1(sender As Object, e As KeyEventArgs) Handles Cmb_Operacao_Campo3.KeyDown

        ' Typing is replaced by a fixed value: "1" when Config_Varchar(6) reads as 1 or less (an
        ' empty string reads as 0), else "0".
        If Val(Config_Varchar(6)) <= 1 Then

            Cmb_Operacao_Campo3.Text = "1"

        Else

            Cmb_Operacao_Campo3.Text = "0"

        End If

    End Sub
    Private Sub Cmb_Operacao_Campo3_KeyUp1(sender As Object, e As KeyEventArgs) Handles Cmb_Operacao_Campo3.KeyUp

        ' Applies the same fixed value on key release, overriding whatever the key press left.
        If Val(Config_Varchar(6)) <= 1 Then

            Cmb_Operacao_Campo3.Text = "1"

        Else

            Cmb_Operacao_Campo3.Text = "0"

        End If
    End Sub

#End Region

End Class

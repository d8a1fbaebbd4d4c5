Imports System.Reflection

' The program editor (FRM_Programar) run on its default instance beside the main screen, as the
' program opens it; the tables it writes are copied aside before each test and put back after it.
Public Class ProgramEditorTests
    Implements IDisposable

    ''' <summary>
    ''' The tables the editor writes. New copies each one into tint_copia_editor, and Dispose copies
    ''' them back.
    ''' </summary>
    Private Shared ReadOnly Tabelas As String() = {"tbprogramas", "tbprograma_temporaria", "tbplc_programa", "tboperacoes", "tb_curvas"}
    Private ReadOnly Usuario As String = C_Log.Usuario_Logado
    ''' <summary>
    ''' Program/batch mode as it was before the test, restored in Dispose because
    ''' Carga_recusada_com_ciclo_ligado changes it.
    ''' </summary>
    Private ReadOnly Partidas As Boolean = PUBLICA.Programas_False_Partidas_True
    Private ReadOnly H As Tingimento_Textil.FRM_Home
    ''' <summary>
    ''' The editor instance Abre opened; each call to Abre replaces it.
    ''' </summary>
    Private F As FRM_Programar
    ''' <summary>
    ''' Made with "Yes" for the whole test, so the editor's confirmations let deletes and loads
    ''' through. Dispose ends it before closing the forms.
    ''' </summary>
    Private ReadOnly D As New Dialogos("Yes")

    Sub New()
        H = Tela_Principal()
        ' The cycle is turned off because a program load is refused while the cycle runs.
        PUBLICA.CICLO_STATUS_LIGADO = False
        ' The copy database is dropped first in case a run stopped before its Dispose; each table
        ' is then copied with its rows.
        Executa("DROP DATABASE IF EXISTS tint_copia_editor")
        Executa("CREATE DATABASE tint_copia_editor")
        For Each T In Tabelas
            Executa("CREATE TABLE tint_copia_editor." & T & " AS SELECT * FROM tint." & T)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        D.Dispose()
        For Each Nome In {"FRM_Curvas_Dosagem", "FRM_Config_Operacoes", "FRM_Programar", "FRM_Teclado"}
            If Application.OpenForms(Nome) IsNot Nothing Then Application.OpenForms(Nome).Close()
        Next
        Application.DoEvents()
        ' Each table is emptied and refilled from its copy. SELECT * lines up because each copy
        ' was made from the same table.
        For Each T In Tabelas
            Executa("DELETE FROM tint." & T)
            Executa("INSERT INTO tint." & T & " SELECT * FROM tint_copia_editor." & T)
        Next
        Executa("DROP DATABASE tint_copia_editor")
        PUBLICA.CICLO_STATUS_LIGADO = False
        PUBLICA.Programas_False_Partidas_True = Partidas
        ' Refreshes the main screen's loaded-program tree from the restored tbplc_programa.
        H.SPreenche_Trvw_Prog_Carregado()
        If Usuario = "" Then C_Log.SLogOut() : C_Log.Fecha_Form_LogOut = False
    End Sub

    ' Opens the editor as MASTER (edit rights) or with nobody logged in.
    Private Function Abre(Optional Master As Boolean = True) As FRM_Programar
        If Master Then
            Assert.True(C_Log.FLogIn("MASTER", "1234"))
        Else
            C_Log.SLogOut() : C_Log.Fecha_Form_LogOut = False
        End If
        ' The default instance. After a Close disposes it, the next read of My.Forms gives a new
        ' one, which Sem_direito_de_edicao_nao_salva relies on to reopen with MASTER's rights.
        ' Show and DoEvents let Load run.
        F = Global.Tingimento_Textil.My.MyProject.Forms.FRM_Programar
        F.Show()
        Application.DoEvents()
        Return F
    End Function

    ' Picks an operation for the selected node, as the combo's SelectedIndexChanged does, fills
    ' its fields and saves it.
    Private Sub Operacao(Nome As String, Optional Campo1 As String = "", Optional Campo2 As String = "")
        F.Cmb_Operacao_Descricao.Text = Nome
        ' Six empty texts and six zeros, at indexes 0 to 5. Finaliza passo is ticked on every
        ' operation saved here.
        Nome_das_Operacoes.SConfigura_Campos_Operacao(Nome, New String(5) {"", "", "", "", "", ""}, New Integer(5) {})
        F.Txt_Operacao_Campo1.Text = Campo1
        F.Txt_Operacao_Campo2.Text = Campo2
        F.CHKBOX__FinalizaPasso.Checked = True
        F.TOOL_Operacao_Salva.PerformClick()
    End Sub

    Private Sub Seleciona_Passo(Passo As Integer)
        ' Step nodes are the children of the tree's second root node, numbered from 1: Passo 2
        ' selects Nodes(1).Nodes(1).
        F.Trvw_Edita_Programa.SelectedNode = F.Trvw_Edita_Programa.Nodes(1).Nodes(Passo - 1)
    End Sub

    ' Clicks (OnCellClick) or double-clicks (OnCellDoubleClick) the grid row whose first cell is Texto.
    Private Shared Sub Celula(Grade As DataGridView, Texto As String, Evento As String)
        ' First throws if no row's first cell has that text. The event args name column 0 of the
        ' row found.
        Dim Linha = Grade.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = Texto).Index
        GetType(DataGridView).GetMethod(Evento, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Grade, {New DataGridViewCellEventArgs(0, Linha)})
    End Sub

    Private Shared Sub Executa(Sql As String)
        BD_Tint.oConn.Execute(Sql)
    End Sub

    Private Shared Function Valor(Sql As String, ParamArray Valores() As Object) As String
        ' First column of the first row as text; appending "" turns NULL into "".
        Return FExecuta(BD_Tint.oConn, Sql, Valores).Fields(0).Value & ""
    End Function

    ' Steps of the temporary table as "step:operation" in step order.
    Private Shared Function Passos() As String
        ' Int_5 orders the operations within a step. A step with no operation shows as "n:0", for
        ' example "1:0" for a new program.
        Return Valor("SELECT GROUP_CONCAT(CONCAT(Int_4,':',Varchar_17) ORDER BY Int_4, Int_5) FROM tbprograma_temporaria")
    End Function

    <Fact>
    Public Sub Programa_novo_salvo_editado_e_excluido()
        Abre()
        ' The number the editor proposes for the new program; the saved rows are then found in
        ' tbprogramas by this number and the name.
        Dim N = F.TXT_Numero_Programa.Text
        Operacao("ENCHE MAQUINA", "800")
        F.TOOL_Passo_Novo.PerformClick()
        Operacao("AQUECIMENTO DIRETO", "80")
        F.TXT_Programa_Nome.Text = "TESTE EDITOR"
        F.TOOL_Prog_Salva.PerformClick()
        Assert.Equal("1:ENCHE MAQUINA,2:AQUECIMENTO DIRETO", Valor("SELECT GROUP_CONCAT(CONCAT(Int_4,':',Varchar_17) ORDER BY Int_4) FROM tbprogramas WHERE Int_3 = ? AND Varchar_13 = 'TESTE EDITOR'", CInt(N)))
        ' Prog_Novo must reset the temporary table to one empty step. A click and then a
        ' double-click on N's grid row must load N back with its steps and name.
        F.TOOL_Prog_Novo.PerformClick()
        Assert.Equal("1:0", Passos())
        Celula(F.DTGVW_PRG, N, "OnCellClick")
        Celula(F.DTGVW_PRG, N, "OnCellDoubleClick")
        Assert.Equal("1:ENCHE MAQUINA,2:AQUECIMENTO DIRETO", Passos())
        Assert.Equal("TESTE EDITOR", F.TXT_Programa_Nome.Text)
        ' The delete must remove all of N's rows and its grid row.
        F.TOOL_Prog_Exclui.PerformClick()
        Assert.Equal("0", Valor("SELECT COUNT(*) FROM tbprogramas WHERE Int_3 = ?", CInt(N)))
        Assert.DoesNotContain(F.DTGVW_PRG.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells(0).Value) = N)
    End Sub

    <Fact>
    Public Sub Passos_e_operacoes_novos_salvos_e_excluidos()
        Abre()
        Operacao("ENCHE MAQUINA", "800")
        F.TOOL_Passo_Novo.PerformClick()
        Operacao("DESCARGA MAQUINA")
        F.TOOL_Passo_Novo.PerformClick()
        Operacao("AQUECIMENTO DIRETO", "80")
        ' Step 2 is renamed; the step name is stored in Varchar_6.
        Seleciona_Passo(2)
        F.Txt_Passo_Nome.Text = "ESVAZIA"
        F.TOOL_Passo_Salva.PerformClick()
        Assert.Equal("ESVAZIA", Valor("SELECT Varchar_6 FROM tbprograma_temporaria WHERE Int_4 = 2"))
        ' Nodes(0).Nodes(1) is a node under step 1, so the new operation lands in step 1 after
        ' ENCHE MAQUINA.
        F.Trvw_Edita_Programa.SelectedNode = F.Trvw_Edita_Programa.Nodes(1).Nodes(0).Nodes(1)
        F.TOOL_Operacao_Nova.PerformClick()
        Operacao("VELOCIDADE BOMBA CIRCULACAO", "900")
        Assert.Equal("1:ENCHE MAQUINA,1:VELOCIDADE BOMBA CIRCULACAO,2:DESCARGA MAQUINA,3:AQUECIMENTO DIRETO", Passos())
        ' Deleting the selected operation and then step 2 must renumber the old step 3 to 2.
        F.TOOL_Operacao_Exclui.PerformClick()
        Seleciona_Passo(2)
        F.TOOL_Passo_Exclui.PerformClick()
        Assert.Equal("1:ENCHE MAQUINA,2:AQUECIMENTO DIRETO", Passos())
        ' With the type choice on, the auxiliary tank transfer's field 3 lists only the types.
        Dim Tipo = Config_Int(355)
        ' The option is on only around the call and is put back before the assertions, which read
        ' the combo that the call filled.
        Config_Int(355) = 1
        Nome_das_Operacoes.SConfigura_Campos_Operacao("TANQUE AUXILIAR PARA A MAQUINA", New String(5) {"", "", "", "", "", ""}, New Integer(5) {})
        Config_Int(355) = Tipo
        Assert.Equal({"Normal", "Jogando fora"}, F.Cmb_Operacao_Campo3.Items.Cast(Of String)())
        Assert.Equal("Tipo", F.Lbl_Operacao_Campo3.Text)
    End Sub

    <Fact>
    Public Sub Passo_inserido_no_meio_renumera_os_seguintes()
        Abre()
        Operacao("ENCHE MAQUINA", "800")
        F.TOOL_Passo_Novo.PerformClick()
        Operacao("AQUECIMENTO DIRETO", "80")
        F.TOOL_Passo_Novo.PerformClick()
        Operacao("DESCARGA MAQUINA")
        Seleciona_Passo(2)
        ' Inserting at step 2 adds an empty step 2 and moves the old steps 2 and 3 to 3 and 4. The
        ' selection is left on the new step, whose node reads as inserted and not edited.
        F.TOOL_Passo_Insere.PerformClick()
        Assert.Equal("1:ENCHE MAQUINA,2:0,3:AQUECIMENTO DIRETO,4:DESCARGA MAQUINA", Passos())
        Assert.Equal("2 - Passo Inserido e não editado", F.Trvw_Edita_Programa.SelectedNode.Parent.Text)
        ' Saving an operation in the inserted step must write step 2 with the operation's name in
        ' Varchar_6.
        Operacao("VELOCIDADE BOMBA CIRCULACAO", "900")
        Assert.Equal("2:VELOCIDADE BOMBA CIRCULACAO", Valor("SELECT CONCAT(Int_4,':',Varchar_6) FROM tbprograma_temporaria WHERE Int_4 = 2"))
    End Sub

    <Fact>
    Public Sub Partida_excluida()
        ' Two rows of batch T-EDITOR (program 90) are inserted directly. Selecting the batch in
        ' its grid and deleting must remove both rows and its grid row.
        Executa("INSERT tbprogramas (Int_3, Int_4, Int_5, Varchar_1, Varchar_4, Varchar_17) VALUES (90, 1, 1, 'T-EDITOR', 'Residente', 'ENCHE MAQUINA'), (90, 2, 1, 'T-EDITOR', 'Residente', 'DESCARGA MAQUINA')")
        Abre()
        Celula(F.DTGVW_PRESID, "T-EDITOR", "OnCellClick")
        F.TOOL_Exclui_Partida.PerformClick()
        Assert.Equal("0", Valor("SELECT COUNT(*) FROM tbprogramas WHERE Varchar_1 = 'T-EDITOR'"))
        Assert.DoesNotContain(F.DTGVW_PRESID.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells(0).Value) = "T-EDITOR")
    End Sub

    <Fact>
    Public Sub Programa_carregado_na_maquina_aparece_na_tela_principal()
        ' tbplc_programa is emptied, so after the load the row count holds only program 1's rows.
        Executa("DELETE FROM tbplc_programa")
        Abre()
        Celula(F.DTGVW_PRG, "1", "OnCellClick")
        Celula(F.DTGVW_PRG, "1", "OnCellDoubleClick")
        F.TOOL_Prog_Carrega.PerformClick()
        Assert.Equal(Valor("SELECT COUNT(*) FROM tbprogramas WHERE Int_3 = 1"), Valor("SELECT COUNT(*) FROM tbplc_programa WHERE Int_3 = 1"))
        ' The main screen's tree must show the loaded program in its second root node, with one
        ' child per step.
        Assert.Equal("1 - TINGIMENTO BASICO", H.trvw_Prog_Carregado.Nodes(1).Text)
        Assert.Equal(PUBLICA.Total_De_Passos, H.trvw_Prog_Carregado.Nodes(1).Nodes.Count)
    End Sub

    <Fact>
    Public Sub Carga_recusada_com_ciclo_ligado()
        ' IDs loaded before the attempt, compared after the refusal to show that nothing was
        ' written.
        Dim Carregado = Valor("SELECT GROUP_CONCAT(ID) FROM tbplc_programa")
        Abre()
        Celula(F.DTGVW_PRG, "1", "OnCellClick")
        ' Program mode (False) with the cycle on; the load must be refused with that single
        ' message.
        PUBLICA.Programas_False_Partidas_True = False
        PUBLICA.CICLO_STATUS_LIGADO = True
        F.TOOL_Prog_Carrega.PerformClick()
        Assert.Equal("Não é permitido carregar programas com o ciclo ligado", D.Textos.Single())
        Assert.Equal(Carregado, Valor("SELECT GROUP_CONCAT(ID) FROM tbplc_programa"))
    End Sub

    <Fact>
    Public Sub Sem_direito_de_edicao_nao_salva()
        Abre(Master:=False)
        ' Without a login, the program toolbar items are disabled and the step and operation
        ' groups are hidden. After Close, Abre gets a new instance as MASTER.
        Assert.False(F.TOOL_Prog_Salva.Enabled Or F.TOOL_Prog_Novo.Enabled Or F.TOOL_Prog_Exclui.Enabled Or F.TOOL_Exclui_Partida.Enabled)
        Assert.False(F.GRBOX__Passo.Visible Or F.GRBOX__Operacoes.Visible)
        F.Close()
        Abre()
        Assert.True(F.TOOL_Prog_Salva.Enabled And F.GRBOX__Passo.Visible)
    End Sub

    <Fact>
    Public Sub Operacoes_habilitadas_salvas_e_seguidas_pela_tela_principal()
        Abre()
        F.TOOL_Config_Operacoes.PerformClick()
        Dim C = CType(Application.OpenForms("FRM_Config_Operacoes"), FRM_Config_Operacoes)
        Dim Antes = Valor("SELECT Ativo FROM tboperacoes WHERE Descricao = 'BUSCA COSTURA'") = "1"
        ' The option is set first to the opposite value and then back. Each save is seen changing
        ' the table, the flag and the main screen's button BTN_Geral(2), and the table ends as it
        ' began.
        For Each Ligada In {Not Antes, Antes}
            C.Chbox_Busca_Costura.Checked = Ligada
            C.TOOL_Salva.PerformClick()
            Assert.Equal(If(Ligada, "1", "0"), Valor("SELECT Ativo FROM tboperacoes WHERE Descricao = 'BUSCA COSTURA'"))
            Assert.Equal(Ligada, PUBLICA.OPERA_Tem_Busca_Costura)
            Assert.Equal(Ligada, BTN_Geral(2).Visible)
        Next
    End Sub

    <Fact>
    Public Sub Curvas_de_dosagem_recalculadas()
        Abre()
        F.TOOL_Operacao_Curvas.PerformClick()
        Dim C = CType(Application.OpenForms("FRM_Curvas_Dosagem"), FRM_Curvas_Dosagem)
        ' 120 litres over 20 minutes. The table must hold 60 at minute 10 in both SP0 and D0,
        ' which is half of 120 at half the time, and 0 at minute 25, past the dosing time. The
        ' list must have 61 rows.
        C.TXT_Litros.Text = "120"
        C.TXT_Minutos.Text = "20"
        C.BTN_Calcular.PerformClick()
        Assert.Equal("60|60|0", Valor("SELECT CONCAT((SELECT SP0 FROM tb_curvas WHERE Minutos = 10), '|', (SELECT D0 FROM tb_curvas WHERE Minutos = 10), '|', (SELECT SP0 FROM tb_curvas WHERE Minutos = 25))"))
        Assert.Equal(61, C.LTVW_Curvas.Items.Count)
    End Sub

    <Fact>
    Public Sub Teclado_e_sair()
        ' The keyboard is closed first, so the Null check reflects only this test. The keyboard
        ' item works without a login, and Sair must close both the editor and the keyboard.
        C_Teclado.STeclado_Fecha()
        Abre(Master:=False)
        Assert.Null(Application.OpenForms("FRM_Teclado"))
        F.TOOL_TECLADO.PerformClick()
        Assert.NotNull(Application.OpenForms("FRM_Teclado"))
        F.TOOL_SAIR.PerformClick()
        Application.DoEvents()
        Assert.Null(Application.OpenForms("FRM_Programar"))
        Assert.Null(Application.OpenForms("FRM_Teclado"))
    End Sub
End Class

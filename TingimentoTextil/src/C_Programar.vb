' Edits a machine program held row by row in the scratch table tbprograma_temporaria and shown in
' FRM_Programar's edit tree. Each row is one operation: Int_3 is the program number, Int_4 the
' step number, Int_5 the operation number within the step, Varchar_17 the operation description
' and Varchar_8 its first value, a setpoint for temperature operations. Most methods read the
' selected tree node's Tag, split on "£" (index 0 program, 1 step, 6 operation), run SQL on
' BD_Tint, then call SPreenche_trvw_Edita_Programa and reselect a node by position. The Sql and
' Erro fields are shared by every method.
Imports ADODB
Imports System.Windows.Forms
Imports System.Data.OleDb
Public Class C_Programar
#Region "Definiçao de Variaveis"
    ''' <summary>
    ''' Shared SQL buffer that each method overwrites. SSalvaOperacao calls SAcertaSetPointPatamar
    ''' only after its own statement has run, so the overwrite does no harm there.
    ''' </summary>
    Private Sql As String = ""
    ''' <summary>
    ''' Holds the message of the last exception that was caught without being shown. It is only
    ''' written, never read back, within this class.
    ''' </summary>
    Private Erro As String = ""
#End Region
    ''' <summary>
    ''' Prepares text for a single-quoted SQL literal. Backslashes are doubled, so they are stored
    ''' as typed rather than read as escapes, and quotes are doubled. For example, O'Neil\ becomes
    ''' O''Neil\\. Nothing returns an empty string.
    ''' </summary>
    Private Function FSql_Texto(ByVal Texto As String) As String
        If Texto Is Nothing Then Return String.Empty
        Return Texto.Replace("\", "\\").Replace("'", "''")
    End Function
    ''' <summary>
    ''' Starts a new program. The scratch table is emptied and one empty operation (step 1,
    ''' operation 1) is created under the next free program number. That operation is then selected
    ''' and highlighted so that editing can begin at once.
    ''' </summary>
    Public Sub SNovo_Programa()
        'tbprograma_temporaria
        'tbprogramas
        'tbpassos

        SLimpa_Tela_Programacao()
        ' Discards every row of the previous edit. Any step or operation that was not saved
        ' elsewhere is lost.
        BD_Tint.oConn.Execute("TRUNCATE TABLE tbprograma_temporaria;")
        FRM_Programar.CHKBOX__FinalizaPasso.Checked = False
        FRM_Programar.TXT_Numero_Programa.Text = String.Empty
        FRM_Programar.TXT_Programa_Nome.Text = String.Empty
        FRM_Programar.Txt_Passo_Nome.Text = String.Empty
        FRM_Programar.TXT_Interv_Tarefa.Text = String.Empty
        FRM_Programar.CHKBOX_Intervencao.Checked = False
        FRM_Programar.Cmb_Operacao_Descricao.Text = String.Empty
        FRM_Programar.CHKBOX__FinalizaPasso.Checked = False
        FRM_Programar.Cmb_Operacoes_Grupo.Text = "TODAS"
        FRM_Programar.Cmb_Operacao_Descricao.Text = "DESCARGA MAQUINA"
        Dim oReg As Recordset

        Try
            ' The next program number is the highest saved one plus 1, or 1 when tbprogramas is
            ' empty. When Config_Boole(33) is set, it is taken from the BD_Bridador connection
            ' instead of BD_Tint.
            Sql = "SELECT IFNULL(MAX(Int_3),0) 'MAX' FROM tbprogramas;"
            If Config_Boole(33) = True Then
                SConexao_BD_Bridador_Abre()
                ' The field's Value is added to 1 as a number before the result goes into the text
                ' box. For example, MAX 41 gives "42".
                FRM_Programar.TXT_Numero_Programa.Text = BD_Bridador.oConn.Execute(Sql).Fields("MAX").Value + 1
            Else
                FRM_Programar.TXT_Numero_Programa.Text = BD_Tint.oConn.Execute(Sql).Fields("MAX").Value + 1
            End If

            FRM_Programar.TXT_Programa_Nome.Focus()

            ' Creates the first operation of step 1. The tree rebuilt below is drawn from this
            ' table, so without this row there would be no step node to select.
            Sql = "INSERT tbprograma_temporaria SET"
            Sql += " Int_4 = 1"
            Sql += ", Int_5 = 1"
            Sql += ", Int_3 = " & FRM_Programar.TXT_Numero_Programa.Text & ";"
            BD_Tint.oConn.Execute(Sql)
            Dim Aux1 As String = String.Empty
            Dim Aux2 As String = String.Empty

            FRM_Programar.SPreenche_trvw_Edita_Programa()
            FRM_Programar.Trvw_Edita_Programa.Nodes(1).Expand()
            FRM_Programar.Trvw_Edita_Programa.Nodes(1).Nodes(0).Expand()
            ' Under a step node, child index 1 is the node that the other methods address as
            ' operation 1. Here that is step 1's only operation.
            FRM_Programar.Trvw_Edita_Programa.SelectedNode = FRM_Programar.Trvw_Edita_Programa.Nodes(1).Nodes(0).Nodes(1)
            FRM_Programar.Trvw_Edita_Programa.SelectedNode.ForeColor = Color.Yellow
            FRM_Programar.Trvw_Edita_Programa.SelectedNode.BackColor = Color.Red
        Catch ex As Exception
            MsgBox("Falha sub SNovo_Programa " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Hides, clears and disables every input of the operation panel. The caller can then show only
    ''' the fields that the chosen operation uses. The degree boxes are reset to "0" rather than
    ''' empty, so Val still reads them as 0 if they are saved while hidden.
    ''' </summary>
    Public Sub SLimpa_Tela_Programacao()
        FRM_Programar.Lbl_Operacao_Campo1.Text = String.Empty
        FRM_Programar.Lbl_Operacao_Campo1.Visible = False
        FRM_Programar.Txt_Operacao_Campo1.Text = String.Empty
        FRM_Programar.Txt_Operacao_Campo1.Visible = False
        FRM_Programar.Txt_Operacao_Campo1.Enabled = False
        FRM_Programar.Txt_Operacao_Campo1.BackColor = Color.White
        FRM_Programar.Txt_Operacao_Campo1.ReadOnly = False
        FRM_Programar.Cmb_Operacao_Campo1.Text = String.Empty
        FRM_Programar.Cmb_Operacao_Campo1.Visible = False
        FRM_Programar.Lbl_Operacao_Campo2.Visible = False
        FRM_Programar.Lbl_Operacao_Campo2.Text = String.Empty
        FRM_Programar.Txt_Operacao_Campo2.Text = String.Empty
        FRM_Programar.Txt_Operacao_Campo2.Visible = False
        FRM_Programar.Txt_Operacao_Campo2.Enabled = False
        FRM_Programar.Txt_Operacao_Campo2.ReadOnly = False
        FRM_Programar.Txt_Operacao_Campo2.BackColor = Color.White
        FRM_Programar.Lbl_Operacao_Campo3.Text = String.Empty
        FRM_Programar.Lbl_Operacao_Campo3.Visible = False
        FRM_Programar.Cmb_Operacao_Campo3.Items.Clear()
        FRM_Programar.Cmb_Operacao_Campo3.Text = String.Empty
        FRM_Programar.Cmb_Operacao_Campo3.Visible = False
        FRM_Programar.Lbl_Operacao_Campo4.Text = String.Empty
        FRM_Programar.Lbl_Operacao_Campo4.Visible = False
        FRM_Programar.Txt_Operacao_Campo4.Text = String.Empty
        FRM_Programar.Txt_Operacao_Campo4.Visible = False
        FRM_Programar.Txt_Operacao_Campo4.Enabled = False
        FRM_Programar.Txt_Operacao_Campo4.BackColor = Color.White
        FRM_Programar.Txt_Operacao_Campo4.ReadOnly = False
        FRM_Programar.Lbl_Operacao_Campo5.Text = String.Empty
        FRM_Programar.Lbl_Operacao_Campo5.Visible = False
        FRM_Programar.Lbl_Operacao_Campo5.Text = String.Empty
        FRM_Programar.Lbl_Operacao_Campo5.Visible = False
        FRM_Programar.Txt_Operacao_Campo5.Text = String.Empty
        FRM_Programar.Txt_Operacao_Campo5.Visible = False
        FRM_Programar.Txt_Operacao_Campo5.Enabled = False
        FRM_Programar.Txt_Operacao_Campo5.ReadOnly = False
        FRM_Programar.CMBBOX_Operacao_Campo5.Items.Clear()
        FRM_Programar.CMBBOX_Operacao_Campo5.Text = String.Empty
        FRM_Programar.CMBBOX_Operacao_Campo5.Visible = False
        FRM_Programar.CHKBOX_1.Checked = False
        FRM_Programar.CHKBOX_1.Visible = False
        FRM_Programar.Cmbbox_Agua_De_Entrada.Enabled = False
        FRM_Programar.Cmbbox_Agua_De_Entrada.Visible = False
        FRM_Programar.Lbl_Agua_Saida.Visible = False
        FRM_Programar.Cmbbox_Agua_De_Saida.Enabled = False
        FRM_Programar.Cmbbox_Agua_De_Saida.Visible = False
        FRM_Programar.Lbl_Agua_Entrada.Visible = False
        FRM_Programar.Txt_Tarefa_Recirculo.Text = String.Empty
        FRM_Programar.Txt_Tarefa_Recirculo.Visible = False
        FRM_Programar.Lbl_Tarefa_Recirculo.Visible = False
        FRM_Programar.Txt_Dosador1_Tarefa.Text = String.Empty
        FRM_Programar.Txt_Dosador1_Tarefa.Visible = False
        FRM_Programar.Lbl_Dosador1_Tarefa.Visible = False
        FRM_Programar.Lbl_Graus_Dosador1.Visible = False
        FRM_Programar.Txt_Graus_Dosador1.Text = "0"
        FRM_Programar.Txt_Graus_Dosador1.Visible = False
        FRM_Programar.CHKBOX_2.Visible = False
        FRM_Programar.CHKBOX_2.Checked = False
        FRM_Programar.Txt_Dosador2_Tarefa.Text = String.Empty
        FRM_Programar.Txt_Dosador2_Tarefa.Visible = False
        FRM_Programar.Lbl_Dosador2_Tarefa.Visible = False
        FRM_Programar.Lbl_Graus_Dosador2.Visible = False
        FRM_Programar.Txt_Graus_Dosador2.Text = "0"
        FRM_Programar.Txt_Graus_Dosador2.Visible = False
        FRM_Programar.CHKBOX_Dosador2_Para_Dosador1.Visible = False
        FRM_Programar.CHKBOX_Dosador2_Para_Dosador1.Enabled = False
        FRM_Programar.Txt_Graus_Transbordo.Text = "0"
        FRM_Programar.Txt_Graus_Transbordo.Visible = False
        FRM_Programar.Lbl_Graus_Resfriamento_com_Transbordo.Visible = False
    End Sub
    ''' <summary>
    ''' Fills the group combo with one entry per group of the active operations, using GROUP BY. Any
    ''' failure is swallowed and leaves the combo empty.
    ''' </summary>
    Public Sub SCarregaComboOperacao_Grupo()
        Dim oReg As Recordset
        Try
            FRM_Programar.Cmb_Operacoes_Grupo.Items.Clear()

            Sql = "SELECT * FROM tboperacoes WHERE Ativo = 1 Group by Grupo ORDER BY Grupo ASC;"
            BD_Tint.SCarrega_Combo_Sql(Sql, "Grupo", FRM_Programar.Cmb_Operacoes_Grupo)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads the operation panel into five values, validates them according to the operation
    ''' description, and writes them to the scratch row addressed by the selected node's step and
    ''' operation numbers. It then re-propagates setpoints and reselects the same node. Any early
    ''' Exit Sub leaves the row unchanged.
    ''' </summary>
    Public Sub SSalvaOperacao()
        Dim Operacao_Descricao As String = String.Empty
        Dim valor_1 As String = String.Empty '1- Temperatura ou Graus
        Dim valor_2 As String = String.Empty '2- Graus ou vazio
        Dim valor_3 As String = String.Empty '3- Tipo dosador ou sem valor
        Dim valor_4 As String = String.Empty '4- tempo ou vazio
        Dim valor_5 As String = String.Empty '5- tarefa ou vazio
        Dim Tag_Selec() As String

        Try
            Operacao_Descricao = FRM_Programar.Cmb_Operacao_Descricao.Text
            ' Dots become commas in the four text fields before they are read. Val stops at a
            ' comma, so a later Val of "85.5" sees "85,5" and gives 85.
            FRM_Programar.Txt_Operacao_Campo2.Text = FRM_Programar.Txt_Operacao_Campo2.Text.Replace(".", ",")
            FRM_Programar.Txt_Operacao_Campo1.Text = FRM_Programar.Txt_Operacao_Campo1.Text.Replace(".", ",")
            FRM_Programar.Txt_Operacao_Campo4.Text = FRM_Programar.Txt_Operacao_Campo4.Text.Replace(".", ",")
            FRM_Programar.Txt_Operacao_Campo5.Text = FRM_Programar.Txt_Operacao_Campo5.Text.Replace(".", ",")

            If Operacao_Descricao = "AQUECIMENTO DIRETO" Or Operacao_Descricao = "RESFRIAMENTO DIRETO" Or Operacao_Descricao = "GRAUS POR TEMPO AQUECE" Or Operacao_Descricao = "GRAUS POR TEMPO RESFRIA" Or Operacao_Descricao = "GRADIENTE" Then
                ' Temperature operations keep a whole-number field 1. For example, "85.5" becomes
                ' "85,5", Val gives 85, and 85 is written back to the box.
                FRM_Programar.Txt_Operacao_Campo1.Text = CInt(Val(FRM_Programar.Txt_Operacao_Campo1.Text))
            End If
            Tag_Selec = FRM_Programar.Trvw_Edita_Programa.SelectedNode.Tag.ToString.Split("£")
            ' An empty or non-numeric field 1 is saved as "0".
            If String.IsNullOrEmpty(FRM_Programar.Txt_Operacao_Campo1.Text) Or IsNumeric(FRM_Programar.Txt_Operacao_Campo1.Text) = False Then
                valor_1 = "0"
            Else
                valor_1 = FRM_Programar.Txt_Operacao_Campo1.Text
            End If
            ' The auxiliary-tank operation takes value 1 from the combo instead of the text box,
            ' whatever the box holds.
            If FRM_Programar.Cmb_Operacao_Descricao.Text = "TANQUE AUXILIAR PARA A MAQUINA" Then
                valor_1 = FRM_Programar.Cmb_Operacao_Campo1.Text
            End If
            ' Value 2 becomes "0" when the field is empty, non-numeric or hidden. The exceptions
            ' are the four dosador fill operations, which keep the text exactly as typed, even
            ' when it is empty.
            If (String.IsNullOrEmpty(FRM_Programar.Txt_Operacao_Campo2.Text) Or IsNumeric(FRM_Programar.Txt_Operacao_Campo2.Text) = False Or FRM_Programar.Txt_Operacao_Campo2.Visible = False) And (Operacao_Descricao <> "ENCHE DOSADOR 1 RETORNO" And Operacao_Descricao <> "ENCHE DOSADOR 1 AGUA FRIA" And Operacao_Descricao <> "ENCHE DOSADOR 2 AGUA FRIA" And Operacao_Descricao <> "ENCHE DOSADOR 2 RETORNO") Then
                valor_2 = "0"
            Else
                valor_2 = FRM_Programar.Txt_Operacao_Campo2.Text
            End If
            If FRM_Programar.Cmb_Operacao_Descricao.Text = "GRADIENTE" Then
                ' VB's And binds tighter than Or, so the sign flips for (RESFRIAR with a positive
                ' value) or (AQUECER with a negative value). Cooling gradients are saved as
                ' negative numbers and heating gradients as positive ones. For example, RESFRIAR
                ' with "2" saves -2.
                If FRM_Programar.Cmb_Operacao_Campo3.Text = "RESFRIAR" And valor_2 > 0 Or FRM_Programar.Cmb_Operacao_Campo3.Text = "AQUECER" And valor_2 < 0 Then
                    valor_2 = valor_2 * (-1)
                End If
            End If
            ' Only the screen is changed here, because valor_2 was already taken.
            If FRM_Programar.Txt_Operacao_Campo2.Visible = False Then
                FRM_Programar.Txt_Operacao_Campo2.Text = 0

            End If
            ' Dosing operations need a numeric curve in combo 3. Without one, the method warns and
            ' returns before anything is written.
            If Operacao_Descricao = "DOSAGEM DOSADOR 1" Or Operacao_Descricao = "DOSAGEM DOSADOR 2" Then
                If IsNumeric(FRM_Programar.Cmb_Operacao_Campo3.Text) = False Then
                    MsgBox("Selecione uma curva para a dosagem")
                    Exit Sub
                End If
                valor_3 = FRM_Programar.Cmb_Operacao_Campo3.Text
            ElseIf Config_Boole(32) = True And (Operacao_Descricao = "ENCHE DOSADOR 1 RETORNO" Or Operacao_Descricao = "RECIRCULO DOSADOR 1" Or Operacao_Descricao = "ENCHE DOSADOR 1 AGUA FRIA" Or Operacao_Descricao = "ENCHE DOSADOR 2 RETORNO" Or Operacao_Descricao = "RECIRCULO DOSADOR 2" Or Operacao_Descricao = "ENCHE DOSADOR 2 AGUA FRIA") Then
                If FRM_Programar.Cmb_Operacao_Campo3.Text <> "LOCAL" And FRM_Programar.Cmb_Operacao_Campo3.Text <> "REMOTO" And FRM_Programar.Cmb_Operacao_Campo3.Text <> "MISTO" Then
                    MsgBox("SELECIONE UM MODO DE CONFIRMAÇÃO")
                    Exit Sub
                End If
                valor_3 = FRM_Programar.Cmb_Operacao_Campo3.Text
            ElseIf Operacao_Descricao = "TANQUE AUXILIAR PARA A MAQUINA" Then
                ' The combo text is replaced by its leading number from Val, and that number
                ' becomes value 3.
                FRM_Programar.Cmb_Operacao_Campo3.Text = Val(FRM_Programar.Cmb_Operacao_Campo3.Text)
                valor_3 = FRM_Programar.Cmb_Operacao_Campo3.Text
            Else
                valor_3 = FRM_Programar.Cmb_Operacao_Campo3.Text
            End If

            ' This runs after valor_3 is read, so it changes only the screen and not what is
            ' saved.
            If FRM_Programar.Cmb_Operacao_Campo3.Visible = False Then
                FRM_Programar.Cmb_Operacao_Campo3.SelectedIndex = -1
            End If

            valor_4 = FRM_Programar.Txt_Operacao_Campo4.Text
            ' The combo takes priority when both field-5 controls are visible. When neither is
            ' visible, value 5 stays empty.
            If FRM_Programar.CMBBOX_Operacao_Campo5.Visible = True Then
                valor_5 = FRM_Programar.CMBBOX_Operacao_Campo5.Text
            ElseIf FRM_Programar.Txt_Operacao_Campo5.Visible = True Then
                valor_5 = FRM_Programar.Txt_Operacao_Campo5.Text
            End If

            ' Nothing is written unless Nome_das_Operacoes.FPode_Salvar_Operacao accepts this
            ' description.
            If Nome_das_Operacoes.FPode_Salvar_Operacao(Operacao_Descricao) Then

                If FRM_Programar.Txt_Operacao_Campo1.Visible = False Then
                    FRM_Programar.Txt_Operacao_Campo1.Text = "0"
                End If
                ' When operation 1 of a step is saved, a blank name, "0" or the placeholder text
                ' written by SInserePasso is replaced by the operation description.
                If (Tag_Selec(6) = "1") Then
                    If FRM_Programar.Txt_Passo_Nome.Text = "" Or FRM_Programar.Txt_Passo_Nome.Text = "0" Or FRM_Programar.Txt_Passo_Nome.Text = "Passo Inserido e não editado" Then
                        FRM_Programar.Txt_Passo_Nome.Text = FRM_Programar.Cmb_Operacao_Descricao.Text
                    End If
                End If

                ' Values above 90 or below 0 are reported and replaced by 0 before being saved.
                If Val(FRM_Programar.Txt_Graus_Transbordo.Text) > 90 Or Val(FRM_Programar.Txt_Graus_Transbordo.Text) < 0 Then
                    MsgBox("A temperatura de resfriamento com transbordo deve estar entre 0 °C e 70 °C")
                    FRM_Programar.Txt_Graus_Transbordo.Text = 0
                End If

                ' Booleans are concatenated as the words True or False. Decimal values are turned
                ' back from commas to dots, so "1,5" is stored as "1.5".
                Sql = "UPDATE tbprograma_temporaria SET "
                Sql += "Boole_1 = " & FRM_Programar.CHKBOX_Intervencao.Checked
                Sql += ", Boole_5 = " & FRM_Programar.CHKBOX__FinalizaPasso.Checked
                Sql += ", Boole_6 = " & FRM_Programar.CHKBOX_1.Checked
                Sql += ", Boole_8 = " & FRM_Programar.CHKBOX_Dosador2_Para_Dosador1.Checked
                Sql += ", Boole_9 = " & FRM_Programar.CHKBOX_2.Checked

                Sql += ", Varchar_6 = '" & FSql_Texto(FRM_Programar.Txt_Passo_Nome.Text) & "'"
                Sql += ", Varchar_7 = '" & FSql_Texto(FRM_Programar.TXT_Interv_Tarefa.Text) & "'"
                Sql += ", Varchar_8 = '" & FSql_Texto(valor_1.ToString.Replace(",", ".")) & "'"
                Sql += ", Varchar_9 = '" & FSql_Texto(valor_2.ToString.Replace(",", ".")) & "'"
                Sql += ", Varchar_10 = '" & FSql_Texto(valor_3.Replace(",", ".")) & "'"
                Sql += ", Varchar_11 = '" & FSql_Texto(valor_4.Replace(",", ".")) & "'"
                Sql += ", Varchar_12 = '" & FSql_Texto(valor_5.Replace(",", ".")) & "'"
                Sql += ", Varchar_14 = '" & FSql_Texto(FRM_Programar.Txt_Dosador1_Tarefa.Text) & "'"
                Sql += ", Varchar_15 = '" & FSql_Texto(FRM_Programar.Txt_Dosador2_Tarefa.Text) & "'"
                Sql += ", Varchar_16 = '" & FSql_Texto(FRM_Programar.Txt_Tarefa_Recirculo.Text) & "'"
                Sql += ", Varchar_17 = '" & FSql_Texto(Operacao_Descricao) & "'"
                Sql += ", Int_6 = " & Val(FRM_Programar.Txt_Graus_Transbordo.Text)
                Sql += ", Int_7 = '" & FSql_Texto(FRM_Programar.Txt_Graus_Dosador1.Text) & "'"
                Sql += ", Int_8 = '" & FSql_Texto(FRM_Programar.Txt_Graus_Dosador2.Text) & "'"
                Sql += ", Int_16 = " & Val(FRM_Programar.Cmbbox_Agua_De_Entrada.Text)
                Sql += ", Int_17 = " & Val(FRM_Programar.Cmbbox_Agua_De_Saida.Text)
                Sql += ", Int_18 = " & Val(FRM_Programar.Cmbbox_Agua_De_Entrada.Text)
                Sql += ", Int_19 = " & Val(FRM_Programar.Cmbbox_Agua_De_Saida.Text)
                ' Updates only the row for this step and operation. That row must already exist,
                ' created by SNovo_Programa, SNovoPasso, SInserePasso or SIniciaNovaOperacao; if
                ' it does not, the UPDATE changes nothing.
                Sql += " WHERE Int_5 = " & Tag_Selec(6) & " AND Int_4 = " & Tag_Selec(1) & ";"
                BD_Tint.oConn.Execute(Sql)

                ' A changed temperature operation alters the setpoint that later holds inherit, so
                ' SAcertaSetPointPatamar recomputes them.
                If Operacao_Descricao = "GRAUS POR TEMPO AQUECE" Or Operacao_Descricao = "GRAUS POR TEMPO RESFRIA" Or Operacao_Descricao = "GRADIENTE" Or Operacao_Descricao = "AQUECIMENTO DIRETO" Or Operacao_Descricao = "RESFRIAMENTO DIRETO" Then
                    SAcertaSetPointPatamar()
                End If

                FRM_Programar.SPreenche_trvw_Edita_Programa()
                ' Step numbers are 1-based while the tree's step nodes are 0-based. The operation
                ' number is used directly as the child index, which matches child 1 being
                ' operation 1.
                Dim Aux As Integer = Tag_Selec(1) - 1
                Dim Aux1 As Integer = Tag_Selec(6)
                FRM_Programar.Trvw_Edita_Programa.Nodes.Item(1).Nodes(Aux).Expand()
                FRM_Programar.Trvw_Edita_Programa.Nodes.Item(1).Nodes(Aux).Nodes(Aux1).Expand()
                FRM_Programar.Trvw_Edita_Programa.SelectedNode = FRM_Programar.Trvw_Edita_Programa.Nodes.Item(1).Nodes(Aux).Nodes(Aux1)
            End If

            If Nome_das_Operacoes.Pode_Salvar_Op = True Then
                MsgBox("Selecione uma operação dentro do passo para salvar.")
            End If

        Catch ex As Exception
            ' A missing selection, or a Tag with fewer than seven parts, also ends up here with
            ' the same message.
            Erro = ex.Message
            MsgBox("Selecione uma operação dentro do passo para ser salva.")
        End Try
    End Sub
    ''' <summary>
    ''' Repaints every item of the list. Selected items get fixed highlight colours and all others
    ''' get black on white, so only the current selection stands out.
    ''' </summary>
    Public Sub SMudaCor_Linha_Listview(ByVal ltv As Windows.Forms.ListView)
        For Each nItem As ListViewItem In ltv.Items
            With nItem
                If .Selected = True Then
                    .BackColor = Color.FromArgb(255, 255, 0, 64)
                    .ForeColor = Color.FromArgb(255, 255, 255, 0)
                Else
                    .BackColor = Color.White
                    .ForeColor = Color.Black
                    .Selected = False
                End If
            End With
        Next
    End Sub
    ''' <summary>
    ''' Reloads the operation combo with the active operations, sorted by description. A group
    ''' containing "TODAS" in any case, or a blank group, lists every group. The combo then shows
    ''' the text "Operacao" until the user picks an item.
    ''' </summary>
    Public Sub SCarregaComboOperacao(Optional ByVal Grupo As String = "")
        Dim sConecta As String
        Dim oReg As Recordset
        Dim Existe As Boolean
        Try
            FRM_Programar.Cmb_Operacao_Descricao.Items.Clear()
            If Grupo.ToUpper.Contains("TODAS") Then
                Grupo = String.Empty
            End If
            If String.IsNullOrEmpty(Grupo.Trim) Then
                Sql = "SELECT * FROM tboperacoes WHERE Ativo = 1 ORDER BY Descricao ASC;"
            Else
                Sql = "SELECT * FROM tboperacoes"
                Sql += " WHERE Ativo = 1 AND Grupo = '" & FSql_Texto(Grupo.ToUpper) & "' ORDER BY Descricao ASC;"

            End If
            BD_Tint.SCarrega_Combo_Sql(Sql, "Descricao", FRM_Programar.Cmb_Operacao_Descricao)
            FRM_Programar.Cmb_Operacao_Descricao.Text = "Operacao"
        Catch ex As Exception
            MsgBox("Falha sub SCarregaComboOperacao " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Walks the scratch rows in step order and writes into each later hold (PATAMAR) the setpoint
    ''' it inherits. Temperature operations pass their Varchar_8 forward, while washes and
    ''' discharges pass 0. For example, with step 1 AQUECIMENTO DIRETO 80, step 2 PATAMAR, step 3
    ''' DESCARGA MAQUINA and step 4 PATAMAR, the hold in step 2 ends at 80 and the hold in step 4 at
    ''' 0.
    ''' </summary>
    Public Sub SAcertaSetPointPatamar()
        Dim rReg As New Recordset
        Dim GrausSP As Integer
        Dim Int_Passo As Integer
        Dim Operacao As String
        Dim Salvo As Boolean

        Try
            Sql = "SELECT Int_4, Varchar_17, Varchar_8, Boole_6 FROM tbprograma_temporaria ORDER BY Int_4 ASC;"
            rReg.Open(Sql, BD_Tint.oConn)

            Do While rReg.EOF = False
                ' A hold whose Boole_6 is 1 is set to 0 in its own step. Later rows only touch
                ' holds in higher steps, so this 0 stays.
                If rReg.Fields("Varchar_17").Value = "PATAMAR" Then
                    If rReg.Fields("Boole_6").Value = 1 Then
                        Int_Passo = rReg.Fields("Int_4").Value
                        Sql = "UPDATE tbprograma_temporaria SET Varchar_8 = 0 "
                        Sql += "WHERE Varchar_17 = 'PATAMAR' and Int_4 = " & Int_Passo & ";"
                        BD_Tint.oConn.Execute(Sql)
                    End If
                ElseIf (rReg.Fields("Varchar_17").Value = "GRAUS POR TEMPO AQUECE" Or rReg.Fields("Varchar_17").Value = "GRAUS POR TEMPO RESFRIA" Or rReg.Fields("Varchar_17").Value = "GRADIENTE" Or rReg.Fields("Varchar_17").Value = "RESFRIAMENTO DIRETO" Or rReg.Fields("Varchar_17").Value = "AQUECIMENTO DIRETO") Then
                    ' Every hold in a later step gets this setpoint. A later temperature or reset
                    ' row overwrites the holds that come after it, so each hold keeps the value of
                    ' the last such row in an earlier step.
                    GrausSP = rReg.Fields("Varchar_8").Value
                    Int_Passo = rReg.Fields("Int_4").Value
                    Sql = "UPDATE tbprograma_temporaria SET Varchar_8 = " & GrausSP
                    Sql += " WHERE Varchar_17 = 'PATAMAR' AND Int_4 > " & Int_Passo & ";"
                    BD_Tint.oConn.Execute(Sql)
                    Salvo = True
                ElseIf rReg.Fields("Varchar_17").Value = "LAVAGEM CONTINUA TEMPO" Or rReg.Fields("Varchar_17").Value = "LAVAGEM CONTINUA VOLUME" Or rReg.Fields("Varchar_17").Value = "DESCARGA MAQUINA" Then
                    GrausSP = 0
                    Int_Passo = rReg.Fields("Int_4").Value
                    Sql = "UPDATE tbprograma_temporaria SET Varchar_8 = 0 "
                    Sql += "WHERE Varchar_17 = 'PATAMAR' and Int_4 > " & Int_Passo & ";"
                    BD_Tint.oConn.Execute(Sql)
                Else
                    ' Before any temperature operation has been met, any other operation zeroes
                    ' the holds after it. After the first one, Salvo stays True and these rows
                    ' change nothing.
                    If Salvo = False Then
                        Int_Passo = rReg.Fields("Int_4").Value
                        Sql = "UPDATE tbprograma_temporaria SET Varchar_8 = 0 "
                        Sql += "WHERE Varchar_17 = 'PATAMAR' AND Int_4 > " & Int_Passo & ";"
                        BD_Tint.oConn.Execute(Sql)
                    End If
                End If
                rReg.MoveNext()
            Loop
        Catch ex As Exception
            Erro = ex.Message
        Finally
            ' The recordset is closed on every path, including after an exception.
            If rReg.State = ObjectStateEnum.adStateOpen Then rReg.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns the setpoint that is in force before the selected step. This is the Varchar_8 of the
    ''' temperature operation in the nearest earlier step, or 0 when that step's matching row is a
    ''' wash or a discharge. The result is also 0 when no earlier row matches or when the query
    ''' fails. For example, with the selection in step 5, GRADIENTE 60 in step 2 and DESCARGA
    ''' MAQUINA in step 3, the result is 0.
    ''' </summary>
    Public Function FPegaGrausSetPointAnterior() As Integer
        Dim rReg As New Recordset
        Dim SetPointAnterior As Integer
        Dim Operacao As String
        Try
            Dim Tag_Selec As String() = FRM_Programar.Trvw_Edita_Programa.SelectedNode.Tag.ToString.Split("£")
            Dim Int_Passo As Integer = CInt(Val(Tag_Selec(1)))
            Sql = "SELECT * FROM tbprograma_temporaria WHERE Varchar_17 IN"
            Sql += " ('GRAUS POR TEMPO AQUECE','GRAUS POR TEMPO RESFRIA','GRADIENTE',"
            Sql += "'AQUECIMENTO DIRETO','RESFRIAMENTO DIRETO','DESCARGA MAQUINA',"
            Sql += "'LAVAGEM CONTINUA TEMPO','LAVAGEM CONTINUA VOLUME') AND Int_4 < "
            ' Only Int_4 orders the rows, so if one earlier step has several matching rows, the
            ' row that LIMIT 1 keeps is not fixed by this query.
            Sql += Int_Passo & " ORDER BY Int_4 DESC limit 1;"
            rReg.Open(Sql, BD_Tint.oConn)
            If rReg.EOF = False Then
                Operacao = rReg.Fields("Varchar_17").Value
                If Operacao = "GRAUS POR TEMPO AQUECE" Or Operacao = "GRAUS POR TEMPO RESFRIA" _
                Or Operacao = "GRADIENTE" Or Operacao = "RESFRIAMENTO DIRETO" Or Operacao = "AQUECIMENTO DIRETO" Then
                    SetPointAnterior = rReg.Fields("Varchar_8").Value
                ElseIf Operacao = "LAVAGEM CONTINUA TEMPO" Or Operacao = "DESCARGA MAQUINA" _
                Or Operacao = "LAVAGEM CONTINUA VOLUME" Then
                    SetPointAnterior = 0
                End If
            End If

            Return SetPointAnterior
        Catch ex As Exception
            Erro = ex.Message
            Return SetPointAnterior
        Finally
            If rReg.State = ObjectStateEnum.adStateOpen Then rReg.Close()
        End Try
    End Function
    ''' <summary>
    ''' Adds an empty operation at the end of the selected step and selects it. The new row is
    ''' numbered one above the step's highest Int_5, and the panel is cleared for the new entry.
    ''' </summary>
    Public Sub SIniciaNovaOperacao()
        Dim rReg_programa_temporaria As New Recordset
        Dim Proximo_Numero_Operacao As Integer

        Try

            SLimpa_Tela_Programacao()
            Dim Tag_Selec As String() = FRM_Programar.Trvw_Edita_Programa.SelectedNode.Tag.ToString.Split("£")
            ' A node whose Tag has "Tag" at index 5 belongs to no step, so the user is asked to
            ' pick one.
            If Tag_Selec(5) = "Tag" Then
                MsgBox("Selecione o passo que a operação pertence")
                Exit Sub
            End If
            ' This combination of Tag parts returns without any message.
            If Tag_Selec(6) = "1" And Tag_Selec(5) = "0" Then
                Exit Sub
            End If
            Sql = "SELECT * FROM tbprograma_temporaria WHERE Int_4 = " & Tag_Selec(1) & ";"

            rReg_programa_temporaria.Open(Sql, BD_Tint.oConn)
            ' If the selected step has no rows, nothing is added.
            If rReg_programa_temporaria.EOF = True Then
                rReg_programa_temporaria.Close()
                Exit Sub
            End If
            rReg_programa_temporaria.Close()
            ' Rows whose description is '0' are removed before the next operation number is
            ' counted.
            SExcluiPassosSemOperacao()

            FRM_Programar.Cmb_Operacao_Descricao.Text = String.Empty
            FRM_Programar.Txt_Operacao_Campo1.Text = String.Empty
            FRM_Programar.Txt_Operacao_Campo2.Text = String.Empty
            FRM_Programar.Cmb_Operacao_Campo3.Items.Clear()
            FRM_Programar.Cmb_Operacao_Campo3.Text = String.Empty
            FRM_Programar.Txt_Graus_Dosador1.Text = "0"

            Sql = "SELECT Max(Int_5)'MAX' FROM tbprograma_temporaria WHERE Int_4 = " & Tag_Selec(1) & ";"
            ' For example, a step with operations 1 to 3 gets operation 4.
            Proximo_Numero_Operacao = BD_Tint.oConn.Execute(Sql).Fields("MAX").Value + 1

            Sql = "INSERT tbprograma_temporaria SET"
            Sql += " Int_4 = " & Tag_Selec(1)
            Sql += ", Int_5 = " & Proximo_Numero_Operacao
            Sql += ", Int_3 = " & Tag_Selec(0) & ";"
            BD_Tint.oConn.Execute(Sql)
            FRM_Programar.SPreenche_trvw_Edita_Programa()
            Dim Aux As Integer = Tag_Selec(1) - 1
            Dim Aux1 As Integer = Proximo_Numero_Operacao
            FRM_Programar.Trvw_Edita_Programa.Nodes.Item(1).Nodes(Aux).Expand()
            FRM_Programar.Trvw_Edita_Programa.Nodes.Item(1).Nodes(Aux).Nodes(Aux1).Expand()
            FRM_Programar.Trvw_Edita_Programa.SelectedNode = FRM_Programar.Trvw_Edita_Programa.Nodes.Item(1).Nodes(Aux).Nodes(Aux1)

        Catch ex As Exception
            MsgBox("Falha sub SIniciaNovaOperacao " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the step-level fields onto every row of the selected step: the intervention task, the
    ''' intervention flag and, when one is typed, the step name. It then reselects the step node.
    ''' </summary>
    Public Sub SSalvaPasso()
        Dim rReg As New Recordset
        Try
            Dim Tag_Selec(30) As String

            Tag_Selec = FRM_Programar.Trvw_Edita_Programa.SelectedNode.Tag.ToString.Split("£")
            If Tag_Selec(5) = "Tag" Then
                MsgBox("Selecione um passo para poder ser salvo")
                Exit Sub

            End If
            ' The whole table, not only this step, must have at least one row whose description is
            ' not '0'.
            Sql = "SELECT * FROM tbprograma_temporaria WHERE Varchar_17 <> '0';"
            rReg.Open(Sql, BD_Tint.oConn)
            If rReg.EOF Then
                MsgBox("Selecione pelo menos uma operação válida na árvore de programa em edição")
                rReg.Close()
                Exit Sub
            End If
            rReg.Close()
            SExcluiPassosSemOperacao()


            Sql = "UPDATE tbprograma_temporaria SET"
            Sql += " Varchar_7 = '" & FSql_Texto(FRM_Programar.TXT_Interv_Tarefa.Text) & "'"
            Sql += ", Boole_1 = " & FRM_Programar.CHKBOX_Intervencao.Checked
            ' A blank name box leaves the names that are already stored unchanged.
            If FRM_Programar.Txt_Passo_Nome.Text <> "" Then
                Sql += ", Varchar_6 = '" & FSql_Texto(FRM_Programar.Txt_Passo_Nome.Text) & "'"
            End If

            Sql += " WHERE Int_4 = " & Tag_Selec(1) & ";"
            BD_Tint.oConn.Execute(Sql)

            FRM_Programar.SPreenche_trvw_Edita_Programa()
            Dim Aux As Integer = Tag_Selec(1) - 1
            FRM_Programar.Trvw_Edita_Programa.Nodes.Item(1).Nodes(Aux).Expand()
            FRM_Programar.Trvw_Edita_Programa.SelectedNode = FRM_Programar.Trvw_Edita_Programa.Nodes.Item(1).Nodes(Aux)

        Catch ex As Exception
            Erro = ex.Message
            MsgBox("Falha sub SSalvaPasso " & Erro)
        End Try

    End Sub
    ''' <summary>
    ''' Deletes every row in the scratch table whose description is '0', in all steps. Failures are
    ''' only recorded in Erro.
    ''' </summary>
    Public Sub SExcluiPassosSemOperacao()
        Dim rReg As New Recordset
        Dim Tag_Selec() As String

        Try
            Tag_Selec = FRM_Programar.Trvw_Edita_Programa.SelectedNode.Tag.ToString.Split("£")
            Sql = "DELETE FROM tbprograma_temporaria WHERE Varchar_17 = '0';"
            BD_Tint.oConn.Execute(Sql)
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Appends a step numbered one above the highest step, with a single operation 1, under the
    ''' program number from the selected node. That operation is then selected and highlighted.
    ''' </summary>
    Public Sub SNovoPasso()
        'Novo passo insere um passo com uma operação inicial para prosseguir posteriormente com o workflow
        Dim Tag_Selec(50) As String
        Dim Int_Passo As Integer

        Try
            ' Throws when the operation combo has no items, which ends in the error message below.
            FRM_Programar.Cmb_Operacao_Descricao.SelectedIndex = 0

            Tag_Selec = FRM_Programar.Trvw_Edita_Programa.SelectedNode.Tag.ToString.Split("£")

            ' IFNULL makes an empty table give step 1.
            Sql = "SELECT IFNULL(Max(Int_4),0) 'Max' FROM tbprograma_temporaria;"
            Int_Passo = BD_Tint.oConn.Execute(Sql).Fields("Max").Value + 1

            Sql = "INSERT tbprograma_temporaria SET"
            Sql += " Int_5 = 1"
            Sql += ", Int_4 = " & Int_Passo
            Sql += ", Int_3 = " & Tag_Selec(0) & ";"
            BD_Tint.oConn.Execute(Sql)

            Dim Aux As Integer = Int_Passo - 1

            FRM_Programar.SPreenche_trvw_Edita_Programa()
            FRM_Programar.Trvw_Edita_Programa.Nodes(1).Expand()
            FRM_Programar.Trvw_Edita_Programa.Nodes(1).Nodes(Aux).Expand()
            FRM_Programar.Trvw_Edita_Programa.SelectedNode = FRM_Programar.Trvw_Edita_Programa.Nodes(1).Nodes(Aux).Nodes(1)

            FRM_Programar.Trvw_Edita_Programa.SelectedNode.ForeColor = Color.Yellow
            FRM_Programar.Trvw_Edita_Programa.SelectedNode.BackColor = Color.Red

        Catch ex As Exception
            MsgBox("Falha sub SNovoPasso " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts an empty step before the selected one; it and the steps after it move up by one,
    ''' so the steps stay numbered 1..n in Int_4.
    ''' </summary>
    Public Sub SInserePasso()
        ' The steps are shifted first, so the new row can take the freed number without clashing.
        ' For example, when inserting before step 3 of steps 1 to 4, steps 3 and 4 become 4 and 5,
        ' and the new row becomes step 3.
        Try
            Dim Tag_Selec As String() = FRM_Programar.Trvw_Edita_Programa.SelectedNode.Tag.ToString.Split("£")
            If Tag_Selec(5) = "Tag" Then
                MsgBox("Selecione o passo antes do qual o novo passo será inserido")
                Exit Sub
            End If
            Dim Int_Passo As Integer = Tag_Selec(1)
            ' The ? markers are filled, in order, from the arguments that follow the SQL text.
            FExecuta(BD_Tint.oConn, "UPDATE tbprograma_temporaria SET Int_4 = Int_4 + 1 WHERE Int_4 >= ?;", Int_Passo)
            ' The placeholder name is the text that SSalvaOperacao replaces with the operation
            ' description when operation 1 is saved.
            FExecuta(BD_Tint.oConn, "INSERT tbprograma_temporaria SET Int_3 = ?, Int_4 = ?, Int_5 = 1, Varchar_6 = ?;", CInt(Tag_Selec(0)), Int_Passo, "Passo Inserido e não editado")
            SSeleciona_Passo(Int_Passo, True)
        Catch ex As Exception
            MsgBox("Falha sub SInserePasso " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the selected step with its operations; the steps after it move down by one. The
    ''' only step of the program stays.
    ''' </summary>
    Public Sub SExcluiPasso()
        Try
            Dim Tag_Selec As String() = FRM_Programar.Trvw_Edita_Programa.SelectedNode.Tag.ToString.Split("£")
            If Tag_Selec(5) = "Tag" Then
                MsgBox("Selecione um passo para ser excluído")
                Exit Sub
            End If
            Dim Int_Passo As Integer = Tag_Selec(1)
            ' The highest step number equals the step count while steps stay numbered 1 to n,
            ' which SInserePasso and this method keep.
            Dim Total As Integer = BD_Tint.oConn.Execute("SELECT IFNULL(Max(Int_4),0) 'Max' FROM tbprograma_temporaria;").Fields("Max").Value
            If Total <= 1 Then
                MsgBox("Não é permitido excluir o único passo do programa", MsgBoxStyle.Information, "ATENÇÃO!")
                Exit Sub
            End If
            If MsgBox("Deseja excluir o passo " & Int_Passo & " ?", MsgBoxStyle.Question + vbYesNo, "ATENÇÃO!") = vbNo Then Exit Sub
            ' The delete comes before the renumbering, so shifted rows never land on the deleted
            ' number. For example, deleting step 2 of steps 1 to 5 turns 3, 4 and 5 into 2, 3 and
            ' 4.
            FExecuta(BD_Tint.oConn, "DELETE FROM tbprograma_temporaria WHERE Int_4 = ?;", Int_Passo)
            FExecuta(BD_Tint.oConn, "UPDATE tbprograma_temporaria SET Int_4 = Int_4 - 1 WHERE Int_4 > ?;", Int_Passo)
            ' The holds take the setpoint of the steps before them, which may have changed.
            SAcertaSetPointPatamar()
            ' The step that now has the deleted number is selected, or the new last step when the
            ' last step was deleted. For example, deleting step 5 of 5 gives Math.Min(5, 4) = 4.
            SSeleciona_Passo(Math.Min(Int_Passo, Total - 1), False)
        Catch ex As Exception
            MsgBox("Falha sub SExcluiPasso " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the edit tree and selects step Int_Passo, or its first operation.
    ''' </summary>
    Private Sub SSeleciona_Passo(ByVal Int_Passo As Integer, ByVal Operacao As Boolean)
        FRM_Programar.SPreenche_trvw_Edita_Programa()
        ' The tree's node 1 holds the steps, with step n at index n-1. A step number that is not
        ' in the tree throws here, and each caller catches the error and shows it.
        Dim Passo As TreeNode = FRM_Programar.Trvw_Edita_Programa.Nodes(1).Nodes(Int_Passo - 1)
        Passo.Expand()
        FRM_Programar.Trvw_Edita_Programa.SelectedNode = If(Operacao, Passo.Nodes(1), Passo)
    End Sub
End Class

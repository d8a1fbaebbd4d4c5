' Runs the program-editing form's operation panel and its program-selection grids. One handler
' shows, hides and relabels the step-parameter boxes to match the chosen operation and mode. Three
' loaders fill grids from tbprogramas, and each picks its connection from Config_Boole(33),
' rebuilds its columns and closes its recordset in Finally. A single click on a grid stores the
' selection in shared variables (NPResid, NPProc, NPrg, Nome_Prg). A double click sets
' PUBLICA.Programas_False_Partidas_True, calls SEditar and selects the tree's second node. Errors
' are not raised; their message is stored in Erro.
Imports ADODB

Partial Public Class FRM_Programar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every mode change. It first settles the overflow-cooling degrees field, then lays
    ''' out the parameter boxes through one of two branches chosen by Config_Varchar(0).
    ''' </summary>
    Private Sub Cmb_Operacao_Campo3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_Operacao_Campo3.SelectedIndexChanged

        ' The degrees field appears only for GRADIENTE with RESFRIAR while Config_Boole(18) is
        ' set. VB's And does not short-circuit, so all three conditions are evaluated every time.
        If Cmb_Operacao_Descricao.Text = "GRADIENTE" And Cmb_Operacao_Campo3.Text = "RESFRIAR" And
            Config_Boole(18) Then ' carrega opçao com resfriamento com transbordamento

            Lbl_Graus_Resfriamento_com_Transbordo.Visible = True
            Txt_Graus_Transbordo.Visible = True
        Else
            Lbl_Graus_Resfriamento_com_Transbordo.Visible = False
            Txt_Graus_Transbordo.Visible = False
            ' Resetting to "0" whenever the field is hidden means it never keeps a value typed
            ' under an earlier operation or mode.
            Txt_Graus_Transbordo.Text = "0"
        End If

        ' Only the exact value "Malha" takes the ENCHE MAQUINA branch. Any other value goes to the
        ' D-F/F-D formula layouts.
        If Config_Varchar(0) = "Malha" Then

            ' The check on Focused means a change made from code while another control has focus
            ' leaves Campo1 as it was.
            If Cmb_Operacao_Descricao.Text = "ENCHE MAQUINA" And Cmb_Operacao_Campo3.Focused = True Then '07/03/16
                ' Volume and Rel. Banho both show and enable Campo1 and differ only in its
                ' caption. Partida hides it. Any other text changes nothing.
                If Cmb_Operacao_Campo3.Text = "Volume" Then
                    Txt_Operacao_Campo1.Visible = True
                    Txt_Operacao_Campo1.Enabled = True
                    Lbl_Operacao_Campo1.Visible = True
                    Lbl_Operacao_Campo1.Text = "LITROS"
                ElseIf Cmb_Operacao_Campo3.Text = "Rel. Banho" Then
                    Txt_Operacao_Campo1.Visible = True
                    Txt_Operacao_Campo1.Enabled = True
                    Lbl_Operacao_Campo1.Visible = True
                    Lbl_Operacao_Campo1.Text = "Rel.Banho (1:X)"
                ElseIf Cmb_Operacao_Campo3.Text = "Partida" Then
                    Txt_Operacao_Campo1.Visible = False
                    Lbl_Operacao_Campo1.Visible = False
                    ' The caption is still set while the box is hidden, so it reads the bath-ratio
                    ' text the next time Campo1 is shown.
                    Lbl_Operacao_Campo1.Text = "Rel.Banho (1:X)"
                End If
            End If
        Else

            ' ------------------------------------------------------------------
            ' Descrição: Seleciona a fórmula de etapas
            ' Observação: t-Tempo, v-Volume, r-Velocidade de Rotação
            ' ------------------------------------------------------------------
            If Cmb_Operacao_Campo3.Text = "D-F / RPM" Or Cmb_Operacao_Campo3.Text = "F-D / RPM" Then 'TV
                ' A single-direction RPM mode needs one value, so only Campo4 is made visible,
                ' editable and white. A mode text matching none of the four branches leaves every
                ' box as it was.
                Txt_Operacao_Campo4.Visible = True
                Lbl_Operacao_Campo4.Visible = True
                Txt_Operacao_Campo4.Enabled = True
                Txt_Operacao_Campo4.ReadOnly = False
                Txt_Operacao_Campo4.BackColor = Color.White
                Lbl_Operacao_Campo4.Text = "RPM"

                ' Hiding only clears Visible. The hidden boxes keep whatever text they already
                ' held.
                Txt_Operacao_Campo1.Visible = False 'resto fica off
                Lbl_Operacao_Campo1.Visible = False
                Txt_Operacao_Campo2.Visible = False
                Lbl_Operacao_Campo2.Visible = False
                Txt_Operacao_Campo5.Visible = False
                Lbl_Operacao_Campo5.Visible = False

            ElseIf Cmb_Operacao_Campo3.Text = "D-F/F-D / RPM" Then 'TTVVRR
                ' The two-direction mode takes four values: minutes for D-F and F-D in Campo1 and
                ' Campo2, and RPM for each in Campo4 and Campo5.
                Txt_Operacao_Campo1.Visible = True
                Lbl_Operacao_Campo1.Visible = True
                Txt_Operacao_Campo1.Enabled = True
                Txt_Operacao_Campo1.ReadOnly = False
                Txt_Operacao_Campo1.BackColor = Color.White
                Lbl_Operacao_Campo1.Text = "MIN.DF"

                Txt_Operacao_Campo2.Visible = True
                Lbl_Operacao_Campo2.Visible = True
                Txt_Operacao_Campo2.Enabled = True
                Txt_Operacao_Campo2.ReadOnly = False
                Txt_Operacao_Campo2.BackColor = Color.White
                Lbl_Operacao_Campo2.Text = "MIN.FD"

                Txt_Operacao_Campo4.Visible = True
                Lbl_Operacao_Campo4.Visible = True
                Txt_Operacao_Campo4.Enabled = True
                Txt_Operacao_Campo4.ReadOnly = False
                Txt_Operacao_Campo4.BackColor = Color.White
                Lbl_Operacao_Campo4.Text = "RPM.DF"

                Txt_Operacao_Campo5.Visible = True
                Lbl_Operacao_Campo5.Visible = True
                Txt_Operacao_Campo5.Enabled = True
                Txt_Operacao_Campo5.ReadOnly = False
                Txt_Operacao_Campo5.BackColor = Color.White
                Lbl_Operacao_Campo5.Text = "RPM.FD"
            ElseIf Cmb_Operacao_Campo3.Text = "D-F / Kgf/cm²" Or Cmb_Operacao_Campo3.Text = "F-D / Kgf/cm²" Then

                ' Same layout as the single-direction RPM case; only the caption on Campo4 changes
                ' to pressure.
                Txt_Operacao_Campo4.Visible = True
                Lbl_Operacao_Campo4.Visible = True
                Txt_Operacao_Campo4.Enabled = True
                Txt_Operacao_Campo4.ReadOnly = False
                Txt_Operacao_Campo4.BackColor = Color.White
                Lbl_Operacao_Campo4.Text = "kgf/cm²"
                Txt_Operacao_Campo1.Visible = False 'resto OFF.
                Lbl_Operacao_Campo1.Visible = False
                Txt_Operacao_Campo2.Visible = False
                Lbl_Operacao_Campo2.Visible = False
                Txt_Operacao_Campo5.Visible = False
                Lbl_Operacao_Campo5.Visible = False

            ElseIf Cmb_Operacao_Campo3.Text = "D-F/F-D / Kgf/cm²" Then

                ' Mirrors the two-direction RPM layout, with pressure captions on Campo4 and
                ' Campo5.
                Txt_Operacao_Campo1.Visible = True
                Lbl_Operacao_Campo1.Visible = True
                Txt_Operacao_Campo1.Enabled = True
                Txt_Operacao_Campo1.ReadOnly = False
                Txt_Operacao_Campo1.BackColor = Color.White
                Lbl_Operacao_Campo1.Text = "MIN.DF"

                Txt_Operacao_Campo2.Visible = True
                Lbl_Operacao_Campo2.Visible = True
                Txt_Operacao_Campo2.Enabled = True
                Txt_Operacao_Campo2.ReadOnly = False
                Txt_Operacao_Campo2.BackColor = Color.White
                Lbl_Operacao_Campo2.Text = "MIN.FD"

                Txt_Operacao_Campo4.Visible = True
                Lbl_Operacao_Campo4.Visible = True
                Txt_Operacao_Campo4.Enabled = True
                Txt_Operacao_Campo4.ReadOnly = False
                Txt_Operacao_Campo4.BackColor = Color.White
                Lbl_Operacao_Campo4.Text = "Kgf/cm² DF"

                Txt_Operacao_Campo5.Visible = True
                Lbl_Operacao_Campo5.Visible = True
                Txt_Operacao_Campo5.Enabled = True
                Txt_Operacao_Campo5.ReadOnly = False
                Txt_Operacao_Campo5.BackColor = Color.White
                Lbl_Operacao_Campo5.Text = "Kgf/cm² FD"
            End If
        End If
    End Sub

    Private Sub Cmb_Operacoes_Grupo_Click(sender As Object, e As EventArgs) Handles Cmb_Operacoes_Grupo.Click
        ' Opening the list on any click lets a group be picked without aiming at the arrow.
        Cmb_Operacoes_Grupo.DroppedDown = True
    End Sub

    Private Sub Cmb_Operacoes_Grupo_KeyDown(sender As Object, e As KeyEventArgs) Handles Cmb_Operacoes_Grupo.KeyDown
        ' KeyDown and KeyUp both overwrite the text with "Todas", so typing never leaves a custom
        ' group name. Only a list selection changes the group.
        Cmb_Operacoes_Grupo.Text = "Todas"
    End Sub

    Private Sub Cmb_Operacoes_Grupo_KeyUp(sender As Object, e As KeyEventArgs) Handles Cmb_Operacoes_Grupo.KeyUp
        Cmb_Operacoes_Grupo.Text = "Todas"
    End Sub

    Private Sub Cmb_Operacoes_Grupo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_Operacoes_Grupo.SelectedIndexChanged
        ' An index of -1 means no item is chosen, so an empty name is passed and operations are
        ' not filtered by group.
        If Cmb_Operacoes_Grupo.SelectedIndex > -1 Then
            Programar.SCarregaComboOperacao(Cmb_Operacoes_Grupo.Items(Cmb_Operacoes_Grupo.SelectedIndex)) 'carrega as operações do grupo 
        Else
            Programar.SCarregaComboOperacao("") 'carrega todas as operações  
        End If
    End Sub

    Public Sub SPreenche_trvw_Edita_Programa()
        ' Rebuilds Trvw_Edita_Programa from tbprograma_temporaria under the root caption "Programa
        ' em Edição".
        Arvores.STRVW_Completa("tbprograma_temporaria", Trvw_Edita_Programa, "Programa em Edição")
    End Sub


#Region "dtgvw_presid"

    ' ------------------------------------------------------------------------------------
    ' Cabeça dos programas de produção
    ' ------------------------------------------------------------------------------------
    Public Sub SDTGVW_PRESID()
        ' Lists one row per distinct Varchar_1 among rows whose Varchar_4 is 'Residente', showing
        ' the code and its Varchar_20.
        Dim Rst As New ADODB.Recordset
        Dim Linha As DataGridViewRow

        Try
            Sql = "SELECT Varchar_1, Varchar_20 FROM tbprogramas"
            ' The Varchar_1 values P, p and 0 are left out here and in SDTGVW_PPROC because
            ' SDTGVW_PRG lists exactly those rows.
            Sql = Sql & " WHERE Varchar_4 = 'Residente' AND Varchar_1 <> 'P' AND Varchar_1 <> 'p' AND Varchar_1 <> '0'"
            Sql = Sql & " GROUP BY Varchar_1 ORDER BY Varchar_1 ASC;"

            ' The Bridador connection is opened here first. BD_Tint is used as it stands, so it
            ' must already be open.
            If Config_Boole(33) = True Then
                SConexao_BD_Bridador_Abre()
                Rst.Open(Sql, BD_Bridador.oConn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            Else
                Rst.Open(Sql, BD_Tint.oConn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            End If

            With DTGVW_PRESID
                ' Clearing rows and columns first makes each call a full rebuild, so repeated
                ' calls do not stack duplicate columns.
                .Rows.Clear()   'limpa
                .Columns.Clear() 'limpa
                .Columns.Add("RESIDENTE", "RESIDENTE")
                .Columns("RESIDENTE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .Columns.Add("SeqPRG", "SeqPRG")
                .Columns("SeqPRG").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End With

            While Rst.EOF = False
                Linha = New DataGridViewRow
                With Linha
                    ' CreateCells makes one cell per existing grid column, so the columns must be
                    ' added before this loop. Cells(0) and Cells(1) map to RESIDENTE and SeqPRG.
                    .CreateCells(DTGVW_PRESID)

                    .DefaultCellStyle.BackColor = Color.Silver
                    .DefaultCellStyle.ForeColor = Color.Black
                    .Height = 40

                    .Cells(0).Value = Rst.Fields("Varchar_1").Value
                    .Cells(1).Value = Rst.Fields("Varchar_20").Value

                End With
                DTGVW_PRESID.Rows.Add(Linha)
                Rst.MoveNext()
            End While

            ' Widths are set after the rows are added. If the query throws, the method skips this
            ' step and leaves the grid as far as it got.
            With DTGVW_PRESID
                .RowHeadersVisible = False
                .Columns(0).Width = 300
                .Columns(1).Width = 300

            End With

        Catch ex As Exception
            ' A failure anywhere, including opening the connection, only records the message. The
            ' caller sees no exception and may find the grid empty or partly filled.
            Erro = ex.Message

        Finally
            ' Close is called only when the recordset is open, because Open may have thrown first
            ' and ADO raises an error when closing a closed recordset.
            If (Rst.State And ObjectStateEnum.adStateOpen) <> 0 Then Rst.Close()
        End Try
    End Sub


    Private Sub DTGVW_PRESID_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DTGVW_PRESID.CellClick
        Try

            ' Clearing NPProc makes a resident pick and a procedure pick mutually exclusive: after
            ' any click, at most one of the two is non-empty.
            NPProc = ""

            ' A header click arrives with RowIndex -1 and clears the selection instead of indexing
            ' a row.
            If e.RowIndex >= 0 Then
                ' A double click raises CellClick first, so NPResid already holds this row's code
                ' when the double-click handler runs SEditar.
                NPResid = DTGVW_PRESID.Rows(e.RowIndex).Cells(0).Value
            Else
                NPResid = ""
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub DTGVW_PRESID_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DTGVW_PRESID.CellDoubleClick
        Try
            If e.RowIndex >= 0 Then

                ' The question comes before any state changes, so answering No leaves both the
                ' edit and the flag untouched.
                If MsgBox("O programa que esta sendo editado será perdido, continua?", MsgBoxStyle.Question + vbYesNo, "ATENÇÃO!") = vbNo Then
                    Exit Sub
                End If

                ' Set to True for the resident and procedure grids and to False for DTGVW_PRG,
                ' always just before SEditar is called.
                PUBLICA.Programas_False_Partidas_True = True
                SEditar() 'inser cabeça do programa no trvw e deixa em modo edição.
                ' Nodes(1) is the second top-level node of the tree. If SEditar leaves fewer
                ' nodes, the exception ends up in Erro.
                Trvw_Edita_Programa.Nodes(1).Expand()
                Trvw_Edita_Programa.SelectedNode = Trvw_Edita_Programa.Nodes(1)
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

#End Region

#Region "dtgvw_pproc"
    'procedimentos 
    Public Sub SDTGVW_PPROC()
        ' Same construction as SDTGVW_PRESID, but it takes the rows whose Varchar_4 is not
        ' 'Residente' and titles the first column PARTIDA.
        Dim Rst As New ADODB.Recordset
        Dim Linha As DataGridViewRow

        Try
            Sql = "SELECT Varchar_1, Varchar_20 FROM tbprogramas"
            Sql = Sql & " WHERE Varchar_4 <> 'Residente' AND Varchar_1 <> 'P' AND Varchar_1 <> 'p' AND Varchar_1 <> '0'"
            Sql = Sql & " GROUP BY Varchar_1 ORDER BY Varchar_1 ASC;"

            If Config_Boole(33) = True Then
                SConexao_BD_Bridador_Abre()
                Rst.Open(Sql, BD_Bridador.oConn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            Else
                Rst.Open(Sql, BD_Tint.oConn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            End If

            With DTGVW_PPROC
                .Rows.Clear()   'limpa
                .Columns.Clear() 'limpa
                .Columns.Add("PARTIDA", "PARTIDA")
                .Columns("PARTIDA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .Columns.Add("SeqPRG", "SeqPRG")
                .Columns("SeqPRG").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End With

            While Rst.EOF = False
                Linha = New DataGridViewRow
                With Linha
                    .CreateCells(DTGVW_PPROC)

                    .DefaultCellStyle.BackColor = Color.Silver
                    .DefaultCellStyle.ForeColor = Color.Black
                    .Height = 40

                    .Cells(0).Value = Rst.Fields("Varchar_1").Value
                    .Cells(1).Value = Rst.Fields("Varchar_20").Value

                End With
                ' Rows are added one by one, so an exception partway through leaves the rows read
                ' so far in the grid.
                DTGVW_PPROC.Rows.Add(Linha)
                Rst.MoveNext()
            End While

            With DTGVW_PPROC
                .RowHeadersVisible = False
                .Columns(0).Width = 300
                .Columns(1).Width = 300

            End With

        Catch ex As Exception
            Erro = ex.Message

        Finally
            If (Rst.State And ObjectStateEnum.adStateOpen) <> 0 Then Rst.Close()
        End Try
    End Sub

    Private Sub DTGVW_PPROC_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DTGVW_PPROC.CellClick
        Try
            ' Clears the resident selection so only the procedure code remains set.
            NPResid = ""

            If e.RowIndex >= 0 Then
                ' The cell value is copied as returned by the query, including a null value if the
                ' column held none.
                NPProc = DTGVW_PPROC.Rows(e.RowIndex).Cells(0).Value
            Else
                NPProc = ""
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub


    Private Sub DTGVW_PPROC_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DTGVW_PPROC.CellDoubleClick
        Try
            If e.RowIndex >= 0 Then

                If MsgBox("O programa que esta sendo editado será perdido, continua?", MsgBoxStyle.Question + vbYesNo, "ATENÇÃO!") = vbNo Then
                    Exit Sub
                End If

                ' Uses the same flag value as the resident grid, so SEditar receives no different
                ' flag for a procedure.
                PUBLICA.Programas_False_Partidas_True = True
                SEditar() 'inser cabeça do programa no trvw e deixa em modo edição.
                Trvw_Edita_Programa.Nodes(1).Expand()
                Trvw_Edita_Programa.SelectedNode = Trvw_Edita_Programa.Nodes(1)
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub
#End Region

#Region "dtgvw_prg"
    Public Sub SDTGVW_PRG()
        ' Lists one row per distinct Int_3 among rows whose Varchar_1 is P, p or 0, showing the
        ' number and its Varchar_13 name.
        Dim Rst As New ADODB.Recordset
        Dim Linha As DataGridViewRow

        Try

            Sql = "SELECT Int_3, Varchar_13 FROM tbprogramas"

            ' No Varchar_4 condition applies here, so rows of both kinds appear as long as
            ' Varchar_1 matches.
            Sql = Sql & " WHERE Varchar_1 = 'P' OR Varchar_1 = 'p' or Varchar_1 = '0' GROUP BY Int_3 ORDER BY Int_3 ASC;"

            If Config_Boole(33) = True Then
                SConexao_BD_Bridador_Abre()
                Rst.Open(Sql, BD_Bridador.oConn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            Else
                Rst.Open(Sql, BD_Tint.oConn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            End If

            With DTGVW_PRG
                .Rows.Clear()   'limpa
                .Columns.Clear() 'limpa
                .Columns.Add("Numero", "N°")
                .Columns("Numero").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .Columns.Add("Nome", "Nome")
                .Columns("Nome").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End With

            While Rst.EOF = False
                Linha = New DataGridViewRow
                With Linha
                    .CreateCells(DTGVW_PRG)

                    .DefaultCellStyle.BackColor = Color.Silver
                    .DefaultCellStyle.ForeColor = Color.Black
                    .Height = 40

                    ' Int_3 goes into the narrow first column and Varchar_13 into the name column.
                    .Cells(0).Value = Rst.Fields("Int_3").Value
                    .Cells(1).Value = Rst.Fields("Varchar_13").Value

                End With
                DTGVW_PRG.Rows.Add(Linha)
                Rst.MoveNext()
            End While

            With DTGVW_PRG
                .RowHeadersVisible = False
                ' The number column is narrow at 40 and the name column wide at 400, unlike the
                ' two equal 300-wide columns of the other grids.
                .Columns(0).Width = 40
                .Columns(1).Width = 400

            End With

        Catch ex As Exception
            Erro = ex.Message

        Finally
            If (Rst.State And ObjectStateEnum.adStateOpen) <> 0 Then Rst.Close()
        End Try
    End Sub


    Private Sub DTGVW_PRG_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DTGVW_PRG.CellClick
        Try
            If e.RowIndex >= 0 Then
                ' Both the number and the name are kept, so code using NPrg has Nome_Prg to match.
                NPrg = DTGVW_PRG.Rows(e.RowIndex).Cells(0).Value
                Nome_Prg = DTGVW_PRG.Rows(e.RowIndex).Cells(1).Value
            Else
                ' A header click resets NPrg to 0 and the name to empty.
                NPrg = 0
                Nome_Prg = ""
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub


    Private Sub DTGVW_PRG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DTGVW_PRG.CellDoubleClick
        Try
            If e.RowIndex >= 0 Then

                If MsgBox("O programa que esta sendo editado será perdido, continua?", MsgBoxStyle.Question + vbYesNo, "ATENÇÃO!") = vbNo Then
                    Exit Sub
                End If

                ' False marks a pick from this grid, unlike the True set by the resident and
                ' procedure grids.
                PUBLICA.Programas_False_Partidas_True = False
                SEditar() 'inser cabeça do programa no trvw e deixa em modo edição.
                Trvw_Edita_Programa.Nodes(1).Expand()
                Trvw_Edita_Programa.SelectedNode = Trvw_Edita_Programa.Nodes(1)
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

#End Region


End Class

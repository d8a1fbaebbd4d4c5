' Fills a TreeView from one database table whose rows are operations grouped into steps by Int_4.
' A grouped query yields one row per step. For each step, a second query on the same connection
' reads that step's operations, and each operation becomes a node with detail children: the
' end-of-step flag, the field labels returned by SUnidade_do_Campo, and a few flag lines for
' particular operation names. Every node stores a £-delimited string in Tag, so the row's values
' travel with the node. The control stays in BeginUpdate until all nodes are added, and both
' recordsets are closed in Finally whatever the outcome.
Option Explicit On
Imports ADODB

Public Class C_Arvores
    ''' <summary>
    ''' Shared by both queries in STRVW_Completa; each query rebuilds it from scratch before a
    ''' recordset is opened.
    ''' </summary>
    Private Sql As String
    ''' <summary>
    ''' Receives the message of any exception caught while filling the tree; the method itself
    ''' reports nothing back to the caller.
    ''' </summary>
    Private Erro As String

    ''' <summary>
    ''' Replaces the contents of TRVW with the steps and operations in Tabela. The result is a
    ''' NomeTrvw node, then a sibling header node, under it one node per step, under each step an
    ''' intervention node followed by one node per operation, and under each operation its detail
    ''' lines.
    ''' </summary>
    Public Sub STRVW_Completa(Tabela As String, TRVW As TreeView, NomeTrvw As String)
        Dim RecArvore As New ADODB.Recordset 'Objeto da Tabela Sequencia
        Dim RecOperacoes As New ADODB.Recordset 'Objeto da Tabela de Operações
        ' Each slot holds the most recently created node at one depth; reusing a slot after Add
        ' does not affect nodes already in the tree.
        Dim Node(3) As TreeNode
        ' Only indices 1 to 5 are used. Retorno3 is filled before the SUnidade_do_Campo call, and
        ' Retorno1 and Retorno2 are passed to it and later read as label text. All three are
        ' declared once, so entries keep their last values between operations unless overwritten.
        Dim Retorno1(5) As String, Retorno2(5) As String, Retorno3(5) As String
        Dim NomeElemento As String, NomeElemento2 As String
        Try
            ' Suspends repainting while many nodes are added; every exit path below calls
            ' EndUpdate to match.
            TRVW.BeginUpdate()

            ' GROUP BY Int_4 returns one row per step, so the outer loop creates each step node
            ' once. The table name is concatenated in as given, so Tabela must be a usable table
            ' name.
            Sql = "SELECT * FROM " + Tabela + " GROUP BY Int_4"
            Sql += " ORDER BY Int_4 ASC, Int_5 ASC;"
            RecArvore.Open(Sql, Modulo_Banco.BD_Tint.oConn)
            ' When RecordCount reports zero, the existing nodes are left in place rather than
            ' cleared, and painting is resumed before returning.
            If RecArvore.RecordCount = 0 Then
                TRVW.EndUpdate()
                Exit Sub
            End If

            NomeElemento = "Arvore"
            For I = 0 To 43
                NomeElemento += "£" + "Tag"
            Next

            With TRVW
                ' After Clear, the NomeTrvw node sits at index 0, so the header node added below
                ' lands at index 1, which the end of the method expands and selects.
                .Nodes.Clear()
                .Nodes.Add(NomeTrvw)
                .ImageIndex = 1
                .SelectedImageIndex = 1
                .Nodes(0).Tag = NomeElemento
            End With

            '****************************************************************************************************
            '*** PREENCHE NODE0 ***
            '****************************************************************************************************
            If Modulo_Principal.PUBLICA.Programas_False_Partidas_True = True Then
                ' The header label comes from the first grouped row; with
                ' PUBLICA.Programas_False_Partidas_True set it is Varchar_1 alone.
                NomeElemento2 = CStr(RecArvore.Fields!Varchar_1.Value)
            Else
                ' Otherwise Int_3 and Varchar_13 are joined, e.g. 12 and "AZUL" give "12 - AZUL".
                NomeElemento2 = RecArvore.Fields!Int_3.Value & " - " & RecArvore.Fields!Varchar_13.Value
            End If
            Node(0) = New TreeNode
            With Node(0)
                .Text = NomeElemento2
                .ToolTipText = NomeElemento2
                .ImageIndex = 9
                .SelectedImageIndex = 10
                ' The header node reuses the placeholder root tag, so it too splits into 45
                ' values.
                .Tag = NomeElemento
            End With
            TRVW.Nodes.Add(Node(0))

            ' Each pass handles one step row. It adds the step node and its intervention node,
            ' then reads and adds all operations of that step before advancing.
            While RecArvore.EOF = False
                '****************************************************************************************************
                '*** PREENCHE NODE1 ***
                '****************************************************************************************************
                NomeElemento = RecArvore.Fields!Int_3.Value & "£"
                ' The step tag has 44 values in the same positions as an operation tag. Slots that
                ' only apply to an operation hold literal placeholders such as "NOME DA OPERACAO",
                ' "CAMPO1" to "CAMPO5", "FALSE" or "0".
                NomeElemento += RecArvore.Fields!Int_4.Value & "£"
                NomeElemento += RecArvore.Fields!Varchar_6.Value & "£"
                NomeElemento += RecArvore.Fields!Boole_1.Value & "£"
                NomeElemento += RecArvore.Fields!Varchar_7.Value & "£"
                NomeElemento += "NOME DA OPERACAO£"
                NomeElemento += "OPERACAO SEQUENCIA£"
                NomeElemento += "CAMPO1£"
                NomeElemento += "CAMPO2£"
                NomeElemento += "CAMPO3£"
                NomeElemento += "CAMPO4£"
                NomeElemento += "CAMPO5£"
                NomeElemento += "FALSE£"
                NomeElemento += "FALSE£"
                NomeElemento += RecArvore.Fields!Boole_4.Value & "£" 'Sequencia Desejada
                NomeElemento += "0£"
                NomeElemento += "0£"
                NomeElemento += "0£"
                NomeElemento += "0£"
                NomeElemento += RecArvore.Fields!Varchar_1.Value & "£" 'Cod Emissario
                NomeElemento += RecArvore.Fields!Int_12.Value & "£" 'Sequencia Protocolo Exportacao
                NomeElemento += "0£"
                NomeElemento += "0£"
                NomeElemento += "0£"
                NomeElemento += RecArvore.Fields!Varchar_2.Value & "£"
                NomeElemento += RecArvore.Fields!Int_1.Value & "£"
                NomeElemento += RecArvore.Fields!Int_2.Value & "£"
                NomeElemento += RecArvore.Fields!Varchar_3.Value & "£"
                NomeElemento += RecArvore.Fields!Varchar_5.Value & "£"
                NomeElemento += RecArvore.Fields!Int_13.Value & "£"
                NomeElemento += RecArvore.Fields!Int_16.Value & "£"
                NomeElemento += RecArvore.Fields!Boole_9.Value & "£" 'Liga Mistura
                NomeElemento += RecArvore.Fields!Int_11.Value & "£"
                NomeElemento += "0£"
                NomeElemento += "0£"
                NomeElemento += RecArvore.Fields!Varchar_18.Value & "£"
                NomeElemento += RecArvore.Fields!Varchar_19.Value & "£"
                NomeElemento += RecArvore.Fields!Varchar_20.Value & "£"
                NomeElemento += RecArvore.Fields!int_14.Value & "£"
                NomeElemento += RecArvore.Fields!int_15.Value & "£"
                NomeElemento += RecArvore.Fields!Int_17.Value & "£"
                NomeElemento += RecArvore.Fields!Int_18.Value & "£"
                NomeElemento += RecArvore.Fields!Int_19.Value & "£"
                ' The last value has no trailing £, so splitting on £ yields exactly 44 entries.
                NomeElemento += RecArvore.Fields!Boole_2.Value.ToString()
                Node(1) = New TreeNode
                With Node(1)
                    ' Step label pairs Int_4 with Varchar_6, e.g. 3 and "LAVAGEM" give "3 -
                    ' LAVAGEM".
                    .Text = RecArvore.Fields!Int_4.Value & " - " & RecArvore.Fields!Varchar_6.Value
                    .ToolTipText = CStr(RecArvore.Fields!Varchar_7.Value)
                    .ImageIndex = 9
                    .SelectedImageIndex = 10
                    .Tag = NomeElemento
                End With
                ' Node(0).Index is 1 because the header follows the NomeTrvw node, so the step
                ' goes under the header. Node(1).Index then gives the step's position among its
                ' siblings for the deeper lookups below.
                TRVW.Nodes.Item(Node(0).Index).Nodes.Add(Node(1))

                '****************************************************************************************************
                '*** PREENCHE NODE2 - INTERVENCAO ***
                '****************************************************************************************************
                If RecArvore.Fields!Boole_1.Value = "1" Then
                    ' The intervention label depends on Boole_1 comparing equal to "1"; any other
                    ' value gives the fixed text.
                    NomeElemento2 = "INTERVENÇÃO: " & RecArvore.Fields!Varchar_7.Value
                Else
                    NomeElemento2 = "SEM INTERVENÇÃO"
                End If
                Node(2) = New TreeNode
                With Node(2)
                    .Text = NomeElemento2
                    .ToolTipText = CStr(RecArvore.Fields!Varchar_7.Value)
                    .ImageIndex = 4
                    .SelectedImageIndex = 4
                    ' The intervention node carries the step's tag, not an operation tag.
                    .Tag = NomeElemento
                End With
                ' Added first under the step, so it comes before all operation nodes.
                TRVW.Nodes.Item(Node(0).Index).Nodes.Item(Node(1).Index).Nodes.Add(Node(2))
                '****************************************************************************************************
                Sql = "SELECT * FROM " + Tabela
                ' Picks every row of the current step, ordered by Int_5, so operations appear in
                ' that order under the step.
                Sql += " WHERE Int_4 = " & RecArvore.Fields!Int_4.Value
                Sql += " ORDER BY Int_5 ASC;"
                ' RecOperacoes is reused for every step. State 1 means it is still open from the
                ' previous step and must be closed before Open.
                If RecOperacoes.State = 1 Then RecOperacoes.Close()
                RecOperacoes.Open(Sql, Modulo_Banco.BD_Tint.oConn)
                Do While RecOperacoes.EOF = False

                    ' Varchar_8 to Varchar_12 go into Retorno3(1..5), which SUnidade_do_Campo
                    ' receives together with the operation's other settings.
                    Retorno3(1) = CStr(RecOperacoes.Fields!Varchar_8.Value)
                    Retorno3(2) = CStr(RecOperacoes.Fields!Varchar_9.Value)
                    Retorno3(3) = CStr(RecOperacoes.Fields!Varchar_10.Value)
                    Retorno3(4) = CStr(RecOperacoes.Fields!Varchar_11.Value)
                    Retorno3(5) = CStr(RecOperacoes.Fields!Varchar_12.Value)
                    ' A value that cannot be converted, for example a number above 255 for CByte,
                    ' raises an exception that ends the whole fill through Catch and leaves the
                    ' tree partly built.
                    Modulo_Principal.Nome_das_Operacoes.SUnidade_do_Campo(CStr(RecOperacoes.Fields!Varchar_17.Value),
                                          CInt(RecOperacoes.Fields!Int_6.Value),
                                          CByte(RecOperacoes.Fields!Int_16.Value),
                                          CBool(RecOperacoes.Fields!Boole_9.Value),
                                          Retorno3,
                                          CInt(RecOperacoes.Fields!Int_7.Value),
                                          CInt(RecOperacoes.Fields!Int_8.Value),
                                          CBool(RecOperacoes.Fields!Boole_6.Value),
                                          CStr(RecOperacoes.Fields!Varchar_14.Value),
                                          CStr(RecOperacoes.Fields!Varchar_15.Value),
                                          CStr(RecOperacoes.Fields!Varchar_16.Value),
                                          CByte(RecOperacoes.Fields!Int_17.Value),
                                          CByte(RecOperacoes.Fields!Int_18.Value),
                                          CByte(RecOperacoes.Fields!Int_19.Value),
                                          CBool(RecOperacoes.Fields!Boole_2.Value),
                                          Retorno1,
                                          Retorno2)

                    '... LISTA DE OPERACOES ...
                    NomeElemento = RecOperacoes.Fields!Int_3.Value & "£" 'Codigo da Sequencia
                    ' Operation tag: the same 44-position layout as the step tag, filled with this
                    ' row's values and with Retorno1(1..5) in positions 8 to 12.
                    NomeElemento += RecOperacoes.Fields!Int_4.Value & "£" 'Codigo da Etapa
                    NomeElemento += RecOperacoes.Fields!Varchar_6.Value & "£" 'Nome da Etapa
                    NomeElemento += RecOperacoes.Fields!Boole_1.Value & "£" 'Intervencao?
                    NomeElemento += RecOperacoes.Fields!Varchar_7.Value & "£" 'Nome da Intervencao
                    NomeElemento += RecOperacoes.Fields!Varchar_17.Value & "£" 'Nome da Operacao
                    NomeElemento += RecOperacoes.Fields!Int_5.Value & "£" 'Etapa da Operacao
                    NomeElemento += Retorno1(1) + "£"
                    NomeElemento += Retorno1(2) + "£"
                    NomeElemento += Retorno1(3) + "£"
                    NomeElemento += Retorno1(4) + "£"
                    NomeElemento += Retorno1(5) + "£"
                    NomeElemento += RecOperacoes.Fields!Boole_5.Value & "£" 'Fim de Passo?
                    NomeElemento += RecOperacoes.Fields!Boole_6.Value & "£" 'Parametro com Retorno?
                    NomeElemento += RecOperacoes.Fields!Boole_4.Value & "£" 'Sequencia Desejada
                    NomeElemento += RecOperacoes.Fields!Int_6.Value & "£" 'Exec. por tempo?
                    NomeElemento += RecOperacoes.Fields!Varchar_14.Value & "£" 'Temp,Pres,etc
                    NomeElemento += RecOperacoes.Fields!Varchar_15.Value & "£" 'Tempo sem Retorno
                    NomeElemento += RecOperacoes.Fields!Varchar_16.Value & "£" 'Tempo com Retorno
                    NomeElemento += RecOperacoes.Fields!Varchar_1.Value & "£" 'Cod Emissario
                    NomeElemento += RecOperacoes.Fields!Int_12.Value & "£" 'Sequencia Protocolo Exportacao
                    NomeElemento += RecOperacoes.Fields!Int_10.Value & "£" 'Tempo de Refosso
                    NomeElemento += RecOperacoes.Fields!Varchar_8.Value & "£"
                    NomeElemento += RecOperacoes.Fields!Varchar_11.Value & "£"
                    NomeElemento += RecOperacoes.Fields!Varchar_2.Value & "£"
                    NomeElemento += RecOperacoes.Fields!Int_1.Value & "£" 'Setpoint1
                    NomeElemento += RecOperacoes.Fields!Int_2.Value & "£" 'Setpoint2
                    NomeElemento += RecOperacoes.Fields!Varchar_3.Value & "£" 'Accao S1
                    NomeElemento += RecOperacoes.Fields!Varchar_5.Value & "£" 'Accao S2
                    NomeElemento += RecOperacoes.Fields!Int_13.Value & "£" 'Pressao de Vapor
                    NomeElemento += RecOperacoes.Fields!Int_16.Value & "£" '10-Flota, 20-Banho
                    NomeElemento += RecOperacoes.Fields!Boole_9.Value & "£" 'Liga Mistura
                    NomeElemento += RecOperacoes.Fields!Int_11.Value & "£" 'SP: Percentagem
                    NomeElemento += RecOperacoes.Fields!Int_7.Value & "£" 'Flota
                    NomeElemento += RecOperacoes.Fields!Int_8.Value & "£" 'Banho
                    NomeElemento += RecOperacoes.Fields!Varchar_18.Value & "£" 'CH1
                    NomeElemento += RecOperacoes.Fields!Varchar_19.Value & "£" 'CH2
                    NomeElemento += RecOperacoes.Fields!Varchar_20.Value & "£" 'CH3
                    NomeElemento += RecOperacoes.Fields!int_14.Value & "£" 'CH1 Alarme Flota
                    NomeElemento += RecOperacoes.Fields!int_15.Value & "£" 'CH1 Alarme Banho
                    NomeElemento += RecOperacoes.Fields!Int_17.Value & "£" 'SPV
                    NomeElemento += RecOperacoes.Fields!Int_18.Value & "£" 'Dosador 1
                    NomeElemento += RecOperacoes.Fields!Int_19.Value & "£" 'Dosador 2
                    NomeElemento += RecOperacoes.Fields!Boole_2.Value.ToString()

                    ' With Boole_7 set, " - OK" is appended to the operation label, e.g. "ENCHE
                    ' DOSADOR 1 RETORNO - OK".
                    If CBool(RecOperacoes.Fields!Boole_7.Value) = True Then
                        NomeElemento2 = " - OK"
                    Else
                        NomeElemento2 = ""
                    End If
                    Node(2) = New TreeNode
                    With Node(2)
                        .Text = RecOperacoes.Fields!Varchar_17.Value & NomeElemento2
                        .ToolTipText = CStr(RecOperacoes.Fields!Varchar_17.Value)
                        .ImageIndex = 9
                        .SelectedImageIndex = 10
                        .Tag = NomeElemento
                    End With
                    ' Operation nodes are siblings of the intervention node under the step node.
                    TRVW.Nodes.Item(Node(0).Index).Nodes.Item(Node(1).Index).Nodes.Add(Node(2))

                    '*** COLOCA OS CANAIS ***
                    If CBool(RecOperacoes.Fields!Boole_5.Value) = True Then
                        ' The first detail line shows Boole_5 as SIM or NÃO.
                        NomeElemento2 = "SIM"
                    Else
                        NomeElemento2 = "NÃO"
                    End If
                    Node(3) = New TreeNode
                    With Node(3)
                        .Text = "Finaliza passo: " + NomeElemento2
                        .ToolTipText = CStr(RecOperacoes.Fields!Varchar_17.Value)
                        .ImageIndex = 6
                        .SelectedImageIndex = 6
                        .Tag = NomeElemento
                    End With
                    ' Node(2).Index is the operation's position under the step, used to reach it
                    ' when adding its detail lines.
                    TRVW.Nodes.Item(Node(0).Index).Nodes.Item(Node(1).Index).Nodes.Item(Node(2).Index).Nodes.Add(Node(3))
                    ' Adds one detail line per index where either returned part is non-empty; an
                    ' operation whose ten parts are all empty gets none of these lines.
                    For K = 1 To 5
                        If Retorno1(K) <> "" Or Retorno2(K) <> "" Then
                            Node(3) = New TreeNode
                            With Node(3)
                                ' The two parts are joined with nothing between them, e.g. "A" and
                                ' "B" give "AB".
                                .Text = Retorno1(K) + Retorno2(K)
                                .ToolTipText = CStr(RecOperacoes.Fields!Varchar_17.Value)
                                .ImageIndex = 0
                                .SelectedImageIndex = 0
                                .Tag = NomeElemento
                            End With
                            TRVW.Nodes.Item(Node(0).Index).Nodes.Item(Node(1).Index).Nodes.Item(Node(2).Index).Nodes.Add(Node(3))
                        End If
                    Next
                    ' For the four dosing and injection operations, Boole_6 selects the
                    ' wash-sequence text. Names must match exactly, including accents.
                    If RecOperacoes.Fields!Varchar_17.Value = "DOSAGEM DOSADOR 1" Or RecOperacoes.Fields!Varchar_17.Value = "DOSAGEM DOSADOR 2" Or
                RecOperacoes.Fields!Varchar_17.Value = "INJEÇÃO DOSADOR 1" Or RecOperacoes.Fields!Varchar_17.Value = "INJEÇÃO DOSADOR 2" Then
                        If CBool(RecOperacoes.Fields!Boole_6.Value) = True Then
                            NomeElemento2 = "Seq.Lavagem Sem Retorno"
                        Else
                            NomeElemento2 = "Seq.Lavagem Com Retorno"
                        End If
                        Node(3) = New TreeNode
                        With Node(3)
                            .Text = NomeElemento2
                            .ToolTipText = CStr(RecOperacoes.Fields!Varchar_17.Value)
                            .ImageIndex = 0
                            .SelectedImageIndex = 0
                            .Tag = NomeElemento
                        End With
                        TRVW.Nodes.Item(Node(0).Index).Nodes.Item(Node(1).Index).Nodes.Item(Node(2).Index).Nodes.Add(Node(3))
                    End If
                    ' For the four doser-fill operations, the same Boole_6 flag is shown instead
                    ' as whether confirmation is required.
                    If RecOperacoes.Fields!Varchar_17.Value = "ENCHE DOSADOR 1 AGUA FRIA" Or
                            RecOperacoes.Fields!Varchar_17.Value = "ENCHE DOSADOR 1 RETORNO" Or
                            RecOperacoes.Fields!Varchar_17.Value = "ENCHE DOSADOR 2 AGUA FRIA" Or
                            RecOperacoes.Fields!Varchar_17.Value = "ENCHE DOSADOR 2 RETORNO" Then
                        If CBool(RecOperacoes.Fields!Boole_6.Value) = True Then
                            NomeElemento2 = "Dispensa Confirmação"
                        Else
                            NomeElemento2 = "Exige Confirmação"
                        End If
                        Node(3) = New TreeNode
                        With Node(3)
                            .Text = NomeElemento2
                            .ToolTipText = CStr(RecOperacoes.Fields!Varchar_17.Value)
                            .ImageIndex = 0
                            .SelectedImageIndex = 0
                            .Tag = NomeElemento
                        End With
                        TRVW.Nodes.Item(Node(0).Index).Nodes.Item(Node(1).Index).Nodes.Item(Node(2).Index).Nodes.Add(Node(3))
                    End If
                    ' The EMEC line is added for every operation only while SD_PRG(123) is below
                    ' 200; its text follows Boole_9.
                    If Padrao.C_S_Digitais.SD_PRG(123) < 200 Then
                        If CBool(RecOperacoes.Fields!Boole_9.Value) = True Then
                            NomeElemento2 = "Dosa EMEC"
                        Else
                            NomeElemento2 = "Não Dosa EMEC"
                        End If
                        Node(3) = New TreeNode
                        With Node(3)
                            .Text = NomeElemento2
                            .ToolTipText = CStr(RecOperacoes.Fields!Varchar_17.Value)
                            .ImageIndex = 0
                            .SelectedImageIndex = 0
                            .Tag = NomeElemento
                        End With
                        TRVW.Nodes.Item(Node(0).Index).Nodes.Item(Node(1).Index).Nodes.Item(Node(2).Index).Nodes.Add(Node(3))
                    End If

                    ' Advancing here is what lets the inner loop reach EOF; the outer loop
                    ' advances the step recordset the same way below.
                    RecOperacoes.MoveNext()
                Loop
                RecArvore.MoveNext()
            End While

            With TRVW
                ' Painting resumes before the header node is expanded and highlighted. Nodes(1) is
                ' the header node, not the NomeTrvw node at index 0.
                .EndUpdate()
                .Nodes(1).Expand()
                ' ItemHeight applies to every node in the control, not just the selected one.
                .ItemHeight = 30
                .SelectedNode = .Nodes(1)
                .SelectedNode.ForeColor = System.Drawing.Color.Yellow
                .SelectedNode.BackColor = System.Drawing.Color.Red
            End With

        Catch ex As Exception
            ' Failures are only recorded in Erro. Nodes added before the error stay in the tree,
            ' and EndUpdate is called so the control repaints.
            Erro = ex.Message
            TRVW.EndUpdate()
        Finally
            ' Closes whichever recordsets are still open, whether the method finished, returned
            ' early or failed.
            If RecOperacoes.State = 1 Then RecOperacoes.Close()
            If RecArvore.State = 1 Then RecArvore.Close()
        End Try
    End Sub
End Class

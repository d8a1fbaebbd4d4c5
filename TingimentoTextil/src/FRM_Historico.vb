''' <summary>
''' Displays the stored history rows of one partida from tbhistorico. The selection tool lists the
''' distinct partida values in a panel, and double-clicking one fills a detail ListView and a chart
''' for it. The chosen value is kept in the public Partida field. The chart checkboxes, the delete
''' tool and the tools that open the pause, wait, intervention, skipped-step, temperature-wait and
''' alarm forms all check it first, and they treat an empty string or "0" as no selection. Every
''' query that filters by partida binds it through FComando_Partida. The query routines call
''' SBD_Hist_Abre inside their Try and BD_Tint_Hist.SFechar after it, so the close call also runs
''' after a caught exception. Exception messages are stored in Erro, which nothing in this class
''' shows to the user.
''' </summary>
Public Class FRM_Historico
    ''' <summary>
    ''' Current partida, set only by a double-click in the selection list; it stays set after a
    ''' delete, so later actions keep using the deleted value.
    ''' </summary>
    Public Partida As String = String.Empty
    ''' <summary>
    ''' Holds the X value of the most recently read chart row; after SGrafico it keeps the last
    ''' row's Varchar_2.
    ''' </summary>
    Public Hora As String = String.Empty
    ''' <summary>
    ''' Shared query buffer; each routine overwrites it before running its own statement, so its
    ''' value never carries over between routines.
    ''' </summary>
    Dim Sql As String = String.Empty
    ''' <summary>
    ''' Receives the message of any caught exception; a later failure overwrites an earlier one.
    ''' </summary>
    Dim Erro As String = String.Empty

    Private Sub FRM_Historico_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The selection panel stays hidden until TOOL_Seleciona_Partida opens it, and the label
        ' prompts for a choice because no partida is loaded yet.
        Try
            PNEL_Seleciona.Visible = False

            LBL_Partida.Text = "SELECIONE UMA PARTIDA"
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Builds an ADO command on the shared connection with a single positional input parameter, so
    ''' each "?" filter query receives the partida as bound data rather than as concatenated text.
    ''' </summary>
    Private Function FComando_Partida(Texto_Sql As String, Partida As String) As ADODB.Command
        Dim cmd As ADODB.Command = New ADODB.Command
        cmd.ActiveConnection = BD_Tint_Hist.oConn
        cmd.CommandText = Texto_Sql
        ' The declared varchar size follows the value's length, for example 4 for "1234", with a
        ' floor of 1 so an empty value still gets a positive size.
        cmd.Parameters.Append(cmd.CreateParameter("Partida", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(Len(Partida), 1), Partida))
        Return cmd
    End Function

    ''' <summary>
    ''' Rebuilds the detail ListView for one partida: columns come from the query aliases, each row
    ''' becomes an item, and the label is filled from the last row. The open call comes first, and
    ''' the ListView is released and the close call made even if a step throws.
    ''' </summary>
    Private Sub SList_View(Partida As String)
        Dim rs As ADODB.Recordset = New ADODB.Recordset
        Dim Data As String = ""
        Try

            SBD_Hist_Abre()

            ' When Config_Varchar(0) is "Fio", the query omits the four MOLINELO columns;
            ' otherwise they sit between the dosing columns and CICLO STATUS. Both forms keep each
            ' INÍCIO alias before its FIM alias and the pause, wait, intervention,
            ' temperature-wait order that the colouring below depends on.
            If Config_Varchar(0) = "Fio" Then

                Sql = "SELECT" &
                    " Varchar_2 'DATA'," &
                    " Varchar_18 'CICLO INÍCIO'," &
                    " Varchar_19 'CICLO FIM'," &
                    " Int_21 'PASSO'," &
                    " Int_13 '°C SP'," &
                    " Int_14 '°C ATUAL'," &
                    " Int_7 'BOMBA RPM'," &
                    " Int_15 'NÍVEL ENCHE'," &
                    " Int_24 'DOSADOR1 LITROS SP'," &
                    " Int_25 'DOSADOR1 LITROS ATUAL'," &
                    " Varchar_16 'CICLO STATUS'," &
                    " Varchar_6 'PAUSA INÍCIO'," &
                    " Varchar_7 'PAUSA FIM'," &
                    " Varchar_4 'ESPERA INÍCIO'," &
                    " Varchar_5 'ESPERA FIM'," &
                    " Varchar_8 'INTERVENÇÃO INÍCIO'," &
                    " Varchar_9 'INTERVENÇÃO FIM'," &
                    " Varchar_10 'AGUARDA °C INÍCIO'," &
                    " Varchar_11 'AGUARDA °C FIM'," &
                    " Varchar_12 'OPERAÇÕES'," &
                    " Varchar_14 'USUÁRIO LOGADO'," &
                    " Varchar_15 'PROGRAMA'," &
                    " Varchar_17 'TEMPO DE CICLO'," &
                    " Boole_12 'TEM ENERGIA'," &
                    " Boole_13 'PULOU PASSO'," &
                    " Varchar_0 'ALARMES COM SÊLO'," &
                    " Varchar_1 'ALARMES SEM SÊLO'," &
                    " Varchar_3 'PARTIDA'" &
                    " FROM tbhistorico WHERE Varchar_3 = ? ORDER BY DATA ASC;"
            Else
                Sql = "SELECT" &
                    " Varchar_2 'DATA'," &
                    " Varchar_18 'CICLO INÍCIO'," &
                    " Varchar_19 'CICLO FIM'," &
                    " Int_21 'PASSO'," &
                    " Int_13 '°C SP'," &
                    " Int_14 '°C ATUAL'," &
                    " Int_7 'BOMBA RPM'," &
                    " Int_15 'NÍVEL ENCHE'," &
                    " Int_24 'DOSADOR1 LITROS SP'," &
                    " Int_25 'DOSADOR1 LITROS ATUAL',"

                ' Second half of the non-"Fio" query, appended to the first so that the same
                ' column order continues.
                Sql = Sql & " Int_8 'MOLINELO1 MPM'," &
                    " Int_9 'MOLINELO2 MPM'," &
                    " Int_10 'MOLINELO3 MPM'," &
                    " Int_11 'MOLINELO4 MPM'," &
                    " Varchar_16 'CICLO STATUS'," &
                    " Varchar_6 'PAUSA INÍCIO'," &
                    " Varchar_7 'PAUSA FIM'," &
                    " Varchar_4 'ESPERA INÍCIO'," &
                    " Varchar_5 'ESPERA FIM'," &
                    " Varchar_8 'INTERVENÇÃO INÍCIO'," &
                    " Varchar_9 'INTERVENÇÃO FIM'," &
                    " Varchar_10 'AGUARDA °C INÍCIO'," &
                    " Varchar_11 'AGUARDA °C FIM'," &
                    " Varchar_12 'OPERAÇÕES'," &
                    " Varchar_14 'USUÁRIO LOGADO'," &
                    " Varchar_15 'PROGRAMA'," &
                    " Varchar_17 'TEMPO DE CICLO'," &
                    " Boole_12 'TEM ENERGIA'," &
                    " Boole_13 'PULOU PASSO'," &
                    " Varchar_0 'ALARMES COM SÊLO'," &
                    " Varchar_1 'ALARMES SEM SÊLO'," &
                    " Varchar_3 'PARTIDA'" &
                    " FROM tbhistorico WHERE Varchar_3 = ? ORDER BY DATA ASC;"
            End If


            ' Rows come back in ascending DATA order, which the state counters rely on, because
            ' each row's colour depends on the rows before it.
            rs.Open(FComando_Partida(Sql, Partida))
            Dim Lista As ListViewItem
            Dim i As Integer = 0
            Dim Aux As String = ""
            Dim Aux_double As Double = 0
            ' j, k, L and m each follow one interval type across rows: 0 means none open, 1 means
            ' a start was seen, and 2 means an end was seen. The value 2 only falls back to 0 on
            ' the next row whose start holds the placeholder, so the row with the end timestamp
            ' keeps the interval colour.
            Dim j As Integer = 0 'PAUSA
            Dim k As Integer = 0 'ESPERA
            Dim L As Integer = 0 'INTERVENÇÃO
            Dim m As Integer = 0 'AGUARDA GRAUS
            ' Keep the last non-placeholder cycle start and end seen in any row, for use in the
            ' summary label.
            Dim ciclo_inicio As String = ""
            Dim ciclo_fim As String = ""
            ' Counts rows added, so the summary label is written only when the count reaches the
            ' recordset's RecordCount.
            Dim r As Integer = 0


            LTV_Historico.BeginUpdate()

            ' Clear removes the columns as well as the items, so the column headers are rebuilt
            ' from the field names each time.
            LTV_Historico.Clear()
            LTV_Historico.View = View.Details

            ' Each field alias becomes a column header in SELECT order, so item index i lines up
            ' with field i.
            For i = 0 To rs.Fields.Count - 1
                LTV_Historico.Columns.Add(rs.Fields(i).Name)
            Next

            Do While Not rs.BOF And Not rs.EOF
                Lista = New ListViewItem

                ' Silver is the default row colour; the INÍCIO cases below may replace it.
                Lista.BackColor = Color.Silver

                For i = 0 To rs.Fields.Count - 1
                    ' A null field shows as an empty cell and leaves every interval counter and
                    ' cycle variable unchanged.
                    If IsDBNull(rs.Fields(i).Value) Then
                        Aux = ""
                    Else
                        Select Case rs.Fields(i).Name
                            Case "CICLO INÍCIO"
                                ' A start equal to "2020-01-01 01:01:01" is shown as "0" and is
                                ' not recorded as the cycle start; the FIM cases do the same with
                                ' "2020-01-01 01:01:03".
                                If rs.Fields(i).Value.ToString = "2020-01-01 01:01:01" Then
                                    Aux = "0"
                                Else
                                    Aux = rs.Fields(i).Value.ToString
                                    ciclo_inicio = Aux
                                End If

                            Case "CICLO FIM"
                                If rs.Fields(i).Value.ToString = "2020-01-01 01:01:03" Then
                                    Aux = "0"
                                Else
                                    Aux = rs.Fields(i).Value.ToString
                                    ciclo_fim = Aux
                                End If

                            ' Pause has top priority: the row turns Khaki whenever j is 1. Trace:
                            ' row 1 has a real pause start, so j=1 and the row is Khaki. Row 2 has
                            ' a placeholder start, and j stays 1, so it is Khaki. Row 3 has a real
                            ' pause end, and its colour was already set while j was 1, so it is
                            ' Khaki before j becomes 2. Row 4 has a placeholder start, so j goes 2
                            ' to 0 and the row is Silver.
                            Case "PAUSA INÍCIO"
                                If rs.Fields(i).Value.ToString = "2020-01-01 01:01:01" Then
                                    Aux = "0"
                                    If j = 2 Then
                                        j = 0
                                    End If
                                Else
                                    Aux = rs.Fields(i).Value.ToString
                                    j = 1
                                End If
                                If j = 1 Then
                                    Lista.BackColor = Color.Khaki
                                Else
                                    Lista.BackColor = Color.Silver
                                End If

                            ' Runs after the PAUSA INÍCIO case of the same row, so setting j to 2
                            ' here only affects later columns and rows; that includes blocking the
                            ' wait, intervention and temperature-wait colours on this row.
                            Case "PAUSA FIM"
                                If rs.Fields(i).Value.ToString = "2020-01-01 01:01:03" Then
                                    Aux = "0"
                                Else
                                    Aux = rs.Fields(i).Value.ToString
                                    j = 2
                                End If

                            Case "ESPERA INÍCIO"
                                If rs.Fields(i).Value.ToString = "2020-01-01 01:01:01" Then
                                    Aux = "0"
                                    If k = 2 Then
                                        k = 0
                                    End If
                                Else
                                    Aux = rs.Fields(i).Value.ToString
                                    k = 1
                                End If

                                ' A wait colours the row CornflowerBlue only when no pause state
                                ' is active (j=0), so a pause that overlaps a wait keeps the row
                                ' Khaki.
                                If j = 0 Then
                                    If k = 1 Then
                                        Lista.BackColor = Color.CornflowerBlue
                                    Else
                                        Lista.BackColor = Color.Silver
                                    End If
                                End If

                            Case "ESPERA FIM"
                                If rs.Fields(i).Value.ToString = "2020-01-01 01:01:03" Then
                                    Aux = "0"
                                Else
                                    Aux = rs.Fields(i).Value.ToString
                                    k = 2
                                End If

                            Case "INTERVENÇÃO INÍCIO"
                                If rs.Fields(i).Value.ToString = "2020-01-01 01:01:01" Then
                                    Aux = "0"
                                    If L = 2 Then
                                        L = 0
                                    End If
                                Else
                                    Aux = rs.Fields(i).Value.ToString
                                    L = 1
                                End If

                                ' Intervention colours the row Salmon only when neither a pause
                                ' nor a wait state is active.
                                If j = 0 And k = 0 Then
                                    If L = 1 Then
                                        Lista.BackColor = Color.Salmon
                                    Else
                                        Lista.BackColor = Color.Silver
                                    End If
                                End If

                            Case "INTERVENÇÃO FIM"
                                If rs.Fields(i).Value.ToString = "2020-01-01 01:01:03" Then
                                    Aux = "0"
                                Else
                                    Aux = rs.Fields(i).Value.ToString
                                    L = 2
                                End If

                            Case "AGUARDA °C INÍCIO"
                                If rs.Fields(i).Value.ToString = "2020-01-01 01:01:01" Then
                                    Aux = "0"
                                    If m = 2 Then
                                        m = 0
                                    End If
                                Else
                                    Aux = rs.Fields(i).Value.ToString
                                    m = 1
                                End If

                                ' The temperature-wait colour has the lowest priority: PaleGreen
                                ' only when j, k and L are all 0.
                                If j = 0 And k = 0 And L = 0 Then
                                    If m = 1 Then
                                        Lista.BackColor = Color.PaleGreen
                                    Else
                                        Lista.BackColor = Color.Silver
                                    End If
                                End If

                            Case "AGUARDA °C FIM"
                                If rs.Fields(i).Value.ToString = "2020-01-01 01:01:03" Then
                                    Aux = "0"
                                Else
                                    Aux = rs.Fields(i).Value.ToString
                                    m = 2
                                End If

                            ' The value is divided by 10 and rounded to one decimal, with a dot
                            ' replaced by a comma. For example, 853 becomes "85,3", while 850
                            ' becomes "85" because the rounded Double has no fractional digits.
                            Case "°C SP"
                                Aux_double = Double.Parse(rs.Fields(i).Value.ToString)
                                Aux = Math.Round(Aux_double / 10, 1).ToString.Replace(".", ",")

                            Case "°C ATUAL"
                                Aux_double = Double.Parse(rs.Fields(i).Value.ToString)
                                Aux = Math.Round(Aux_double / 10, 1).ToString.Replace(".", ",")

                            ' The dosing set point and actual value use the same divide-by-10
                            ' formatting as the temperatures.
                            Case "DOSADOR1 LITROS SP"
                                Aux_double = Double.Parse(rs.Fields(i).Value.ToString)
                                Aux = Math.Round(Aux_double / 10, 1).ToString.Replace(".", ",")

                            Case "DOSADOR1 LITROS ATUAL"
                                Aux_double = Double.Parse(rs.Fields(i).Value.ToString)
                                Aux = Math.Round(Aux_double / 10, 1).ToString.Replace(".", ",")

                            ' All other fields, including the MOLINELO, pump, level and boolean
                            ' columns, appear exactly as ToString returns them.
                            Case Else
                                Aux = rs.Fields(i).Value.ToString
                        End Select
                    End If

                    ' The first field, DATA, becomes the item text; every later field is appended
                    ' as a subitem in column order.
                    If i = 0 Then
                        Lista.Text = Aux
                    Else
                        Lista.SubItems.Add(Aux)
                    End If
                Next
                LTV_Historico.Items.Add(Lista)

                r = r + 1
                ' On the last row, the label combines the partida, the last real cycle start and
                ' end collected from any row, and that final row's TEMPO DE CICLO.
                If r = rs.RecordCount Then
                    LBL_Partida.Text = "Partida " & rs.Fields("PARTIDA").Value.ToString & ". Início " & ciclo_inicio & ". Fim " & ciclo_fim & ". Total " & rs.Fields("TEMPO DE CICLO").Value.ToString
                End If
                rs.MoveNext()
            Loop

            ' List formatting is applied after filling; header-based auto resize sizes columns to
            ' the header text, not to the cell contents.
            LTV_Historico.HeaderStyle = ColumnHeaderStyle.Nonclickable
            LTV_Historico.View = View.Details
            LTV_Historico.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
            LTV_Historico.AllowColumnReorder = True
            LTV_Historico.GridLines = True
            LTV_Historico.FullRowSelect = True
            LTV_Historico.ShowItemToolTips = True
            LTV_Historico.Refresh()


        Catch ex As Exception
            Erro = ex.Message
        End Try
        ' Placed outside the Try so that BeginUpdate is always matched, even when the query or a
        ' parse step throws.
        LTV_Historico.EndUpdate()
        BD_Tint_Hist.SFechar()
    End Sub

    ''' <summary>
    ''' Reloads the six chart series for one partida from eight history columns. Then it enables
    ''' only the pairs whose checkbox is ticked, and it falls back to the temperature pair when none
    ''' is ticked.
    ''' </summary>
    Private Sub SGrafico(Partida As String)
        Dim rs As ADODB.Recordset = New ADODB.Recordset
        Try

            Sql = "SELECT Varchar_2"
            Sql &= ", Varchar_3"
            Sql &= ", Int_13"
            Sql &= ", Int_14"
            Sql &= ", Int_24"
            Sql &= ", Int_25"
            Sql &= ", Int_22"
            Sql &= ", Int_23"
            ' Filters on the same partida parameter as the detail list, so the chart and the
            ' ListView show the same rows in the same order.
            Sql &= " FROM tbhistorico WHERE Varchar_3 = ? ORDER BY DATA ASC;"

            SBD_Hist_Abre()

            rs.Open(FComando_Partida(Sql, Partida))
            ' Every series is emptied before loading, so repeated checkbox clicks redraw the data
            ' instead of adding duplicate points.
            grafico.Series("Set Point").Points.Clear()
            grafico.Series("Real").Points.Clear()
            grafico.Series("SPDosador1").Points.Clear()
            grafico.Series("RealDosador1").Points.Clear()
            grafico.Series("SP_Pr_Maquina").Points.Clear()
            grafico.Series("Pressao_Maquina").Points.Clear()

            grafico.ChartAreas("ChartArea1").AxisX.TitleFont = New Font("Arial", 10, FontStyle.Bold)
            grafico.ChartAreas("ChartArea1").AxisY.TitleFont = New Font("Arial", 10, FontStyle.Bold)
            While Not rs.EOF
                ' The X value is the row's Varchar_2 text, so points are placed in row order with
                ' that text as their label.
                Hora = rs.Fields("Varchar_2").Value

                ' Each Y value is the stored integer divided by 10, the same scaling the ListView
                ' applies, so 853 is plotted as 85.3.
                grafico.Series("Set Point").Points.AddXY(Hora, CDbl(rs.Fields("Int_13").Value) / 10)
                grafico.Series("Real").Points.AddXY(Hora, CDbl(rs.Fields("Int_14").Value) / 10)
                grafico.Series("SPDosador1").Points.AddXY(Hora, CDbl(rs.Fields("Int_24").Value) / 10)
                grafico.Series("RealDosador1").Points.AddXY(Hora, CDbl(rs.Fields("Int_25").Value) / 10)
                grafico.Series("SP_Pr_Maquina").Points.AddXY(Hora, CDbl(rs.Fields("Int_22").Value) / 10)
                grafico.Series("Pressao_Maquina").Points.AddXY(Hora, CDbl(rs.Fields("Int_23").Value) / 10)

                rs.MoveNext()
            End While

            ' All series are hidden first, and the checkbox tests below then turn the selected
            ' pairs back on; each checkbox controls one set-point and actual pair.
            grafico.Series("Set Point").Enabled = False
            grafico.Series("Real").Enabled = False
            grafico.Series("SPDosador1").Enabled = False
            grafico.Series("RealDosador1").Enabled = False
            grafico.Series("SP_Pr_Maquina").Enabled = False
            grafico.Series("Pressao_Maquina").Enabled = False

            If CHBOX_Pressao_Maquina.Checked = True Then
                grafico.Series("SP_Pr_Maquina").Enabled = True
                grafico.Series("Pressao_Maquina").Enabled = True
            End If

            If CHBOX_Graus_Real.Checked = True Then
                grafico.Series("Set Point").Enabled = True
                grafico.Series("Real").Enabled = True
            End If

            If CHBOX_Dosador.Checked = True Then
                grafico.Series("SPDosador1").Enabled = True
                grafico.Series("RealDosador1").Enabled = True
            End If

            ' If nothing is ticked, the temperature checkbox is ticked and its pair is shown, so
            ' the chart is never left empty after a load.
            If CHBOX_Graus_Real.Checked = False And CHBOX_Dosador.Checked = False And CHBOX_Pressao_Maquina.Checked = False Then
                CHBOX_Graus_Real.Checked = True
                grafico.Series("Set Point").Enabled = True
                grafico.Series("Real").Enabled = True
            End If
            Me.grafico.Update()
            Me.grafico.CreateGraphics()

        Catch ex As Exception
            Erro = ex.Message
        End Try
        BD_Tint_Hist.SFechar()
    End Sub

    ''' <summary>
    ''' Uses Click rather than CheckedChanged, so the programmatic Checked changes in SGrafico and
    ''' in this handler do not reload the chart again.
    ''' </summary>
    Private Sub CHBOX_Graus_Real_Click(sender As Object, e As EventArgs) Handles CHBOX_Graus_Real.Click
        ' With no partida loaded, the click is undone by unticking the box, because there is no
        ' data to chart.
        If Partida = "" Or Partida = "0" Then
            MsgBox("Selecione uma partida.", MsgBoxStyle.OkOnly, "Atenção!")
            CHBOX_Graus_Real.Checked = False
        Else
            SGrafico(Partida)
        End If

    End Sub

    ''' <summary>
    ''' Same guard as the temperature checkbox; otherwise it reloads the chart, which reads all
    ''' three checkbox states.
    ''' </summary>
    Private Sub CHBOX_Dosador_Click(sender As Object, e As EventArgs) Handles CHBOX_Dosador.Click
        If Partida = "" Or Partida = "0" Then
            MsgBox("Selecione uma partida.", MsgBoxStyle.OkOnly, "Atenção!")
            CHBOX_Dosador.Checked = False
        Else
            SGrafico(Partida)
        End If
    End Sub

    ''' <summary>
    ''' Same guard as the other chart checkboxes, applied to the machine-pressure pair.
    ''' </summary>
    Private Sub CHBOX_Pressao_Maquina_Click(sender As Object, e As EventArgs) Handles CHBOX_Pressao_Maquina.Click
        If Partida = "" Or Partida = "0" Then
            MsgBox("Selecione uma partida.", MsgBoxStyle.OkOnly, "Atenção!")
            CHBOX_Pressao_Maquina.Checked = False
        Else
            SGrafico(Partida)
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a listed partida makes it current, then fills the detail list and chart; the
    ''' panel stays open until its exit button is clicked.
    ''' </summary>
    Private Sub LTV_Seleciona_DoubleClick(sender As Object, e As EventArgs) Handles LTV_Seleciona.DoubleClick
        Try
            ' A double-click on empty space leaves no selection, so the handler exits without
            ' changing Partida.
            If LTV_Seleciona.SelectedItems.Count = 0 Then
                Exit Sub
            End If

            Partida = LTV_Seleciona.SelectedItems(0).Text

            SList_View(Partida)
            SGrafico(Partida)

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Hides the selection panel and puts it behind the other controls so that the list and chart
    ''' become visible again.
    ''' </summary>
    Private Sub BTN_Panel_Seleciona_Sair_Click(sender As Object, e As EventArgs) Handles BTN_Panel_Seleciona_Sair.Click
        With PNEL_Seleciona
            .Visible = False
            .SendToBack()
        End With
    End Sub

    Private Sub TOOL_Sair_Click_1(sender As Object, e As EventArgs) Handles TOOL_Sair.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens the selection panel at a fixed position and size, then fills it with the partida
    ''' values in tbhistorico.
    ''' </summary>
    Private Sub TOOL_Seleciona_Partida_Click(sender As Object, e As EventArgs) Handles TOOL_Seleciona_Partida.Click
        Dim rs As ADODB.Recordset = New ADODB.Recordset
        Dim Lista As ListViewItem = New ListViewItem
        Dim i As Integer = 0
        Dim Aux As String = ""
        Try
            PNEL_Seleciona.Visible = True
            PNEL_Seleciona.Location = New Point(220, 92)
            PNEL_Seleciona.Size = New Size(589, 660)
            PNEL_Seleciona.BringToFront()

            LTV_Seleciona.BeginUpdate()

            LTV_Seleciona.Clear()

            ' Clear also removed the columns, so the single PARTIDA column is added again on every
            ' opening.
            LTV_Seleciona.Columns.Add("PARTIDA", 400, HorizontalAlignment.Left)

            ' This query has no parameters, so it opens the recordset directly on the shared
            ' connection instead of using FComando_Partida.
            Sql = "SELECT Varchar_3 FROM tbhistorico GROUP BY Varchar_3 ORDER BY DATA DESC;"

            SBD_Hist_Abre()

            rs.Open(Sql, BD_Tint_Hist.oConn)

            Do While Not rs.BOF And Not rs.EOF
                Lista = New ListViewItem

                ' Only the item text is filled; the double-click handler reads this text back as
                ' the partida to load.
                Lista.Text = rs.Fields("Varchar_3").Value.ToString

                LTV_Seleciona.Items.Add(Lista)

                rs.MoveNext()
            Loop

            LTV_Seleciona.HeaderStyle = ColumnHeaderStyle.Nonclickable
            LTV_Seleciona.View = View.Details
            LTV_Seleciona.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
            LTV_Seleciona.AllowColumnReorder = True
            LTV_Seleciona.GridLines = True
            LTV_Seleciona.FullRowSelect = True
            LTV_Seleciona.ShowItemToolTips = True
            LTV_Seleciona.Refresh()


        Catch ex As Exception
            Erro = ex.Message
        End Try
        ' EndUpdate and the close call run after the Try, so they also run when the query or the
        ' list fill throws.
        LTV_Seleciona.EndUpdate()
        BD_Tint_Hist.SFechar()
    End Sub

    ''' <summary>
    ''' Deletes every history row of the current partida after two Yes/No confirmations; a No on
    ''' either one stops before any database call.
    ''' </summary>
    Private Sub TOOL_Excluir_Click_1(sender As Object, e As EventArgs) Handles TOOL_Excluir.Click
        Dim rs As ADODB.Recordset = New ADODB.Recordset
        Try

            If Partida = "" Or Partida = "0" Then
                Exit Sub
            End If

            ' Style 4 + 32 gives Yes and No buttons with a question icon, and only an explicit No
            ' stops the delete.
            If MsgBox("Deseja excluir a partida " & Partida & " do banco de dados?", 4 + 32, "ATENÇÃO!") = MsgBoxResult.No Then
                Exit Sub
            End If

            If MsgBox("Autoriza a exclusão?", 4 + 32, "ATENÇÃO!") = MsgBoxResult.No Then
                Exit Sub
            End If

            Sql = "DELETE FROM tbhistorico WHERE Varchar_3 = ?;"

            SBD_Hist_Abre()

            ' The returned count of affected rows is not checked, so a partida with no remaining
            ' rows gives the same success message.
            FComando_Partida(Sql, Partida).Execute()

            ' The ListView, chart and Partida are not cleared here, so the deleted data stays on
            ' screen and the other tools still act on it.
            MsgBox("A partida foi excluída do banco de dados, e permanecerá na tela até que seja carregada outra no seu lugar")


        Catch ex As Exception
            Erro = ex.Message

        End Try
        BD_Tint_Hist.SFechar()
    End Sub

    ''' <summary>
    ''' Opens the pause form only when a partida is loaded.
    ''' </summary>
    Private Sub TOOL_Pausas_Click_1(sender As Object, e As EventArgs) Handles TOOL_Pausas.Click
        Try
            If Partida = "" Or Partida = "0" Then
                MsgBox("Selecione uma partida.")
                Exit Sub
            End If

            ' Uses the form's default instance, so a second click reuses the open window; Normal
            ' restores it if it was minimized, and BringToFront raises it.
            FRM_Pausas.Show()
            FRM_Pausas.WindowState = FormWindowState.Normal
            FRM_Pausas.BringToFront()


        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Same guard as the pause tool; it opens the wait form in the same way.
    ''' </summary>
    Private Sub TOOL_Esperas_Click(sender As Object, e As EventArgs) Handles TOOL_Esperas.Click
        Try

            If Partida = "" Or Partida = "0" Then
                MsgBox("Selecione uma partida.")
                Exit Sub
            End If

            FRM_Esperas.Show()
            FRM_Esperas.WindowState = FormWindowState.Normal
            FRM_Esperas.BringToFront()


        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Same guard as the pause tool; it opens the intervention form in the same way.
    ''' </summary>
    Private Sub TOOL_Intervencoes_Click(sender As Object, e As EventArgs) Handles TOOL_Intervencoes.Click
        Try

            If Partida = "" Or Partida = "0" Then
                MsgBox("Selecione uma partida.")
                Exit Sub
            End If

            FRM_Interven.Show()
            FRM_Interven.WindowState = FormWindowState.Normal
            FRM_Interven.BringToFront()


        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Same guard as the pause tool; it opens the skipped-step form in the same way.
    ''' </summary>
    Private Sub TOOL_Pula_Passos_Click(sender As Object, e As EventArgs) Handles TOOL_Pula_Passos.Click
        Try
            If Partida = "" Or Partida = "0" Then
                MsgBox("Selecione uma partida.")
                Exit Sub
            End If
            FRM_Pula_Passo.Show()
            FRM_Pula_Passo.WindowState = FormWindowState.Normal
            FRM_Pula_Passo.BringToFront()

        Catch ex As Exception
            Erro = ex.Message
        End Try


    End Sub

    ''' <summary>
    ''' Same guard as the pause tool; it opens the temperature-wait form in the same way.
    ''' </summary>
    Private Sub TOOL_Aguarda_Graus_Click_1(sender As Object, e As EventArgs) Handles TOOL_Aguarda_Graus.Click
        Try

            If Partida = "" Or Partida = "0" Then
                MsgBox("Selecione uma partida.")
                Exit Sub
            End If

            FRM_Aguarda_Graus.Show()
            FRM_Aguarda_Graus.WindowState = FormWindowState.Normal
            FRM_Aguarda_Graus.BringToFront()

        Catch ex As Exception
            Erro = ex.Message
        End Try


    End Sub

    ''' <summary>
    ''' Same guard as the pause tool; it opens the alarm form in the same way.
    ''' </summary>
    Private Sub TOOL_Alarmes_Click_1(sender As Object, e As EventArgs) Handles TOOL_Alarmes.Click
        Try

            If Partida = "" Or Partida = "0" Then
                MsgBox("Selecione uma partida.")
                Exit Sub
            End If

            FRM_Alarmes.Show()
            FRM_Alarmes.WindowState = FormWindowState.Normal
            FRM_Alarmes.BringToFront()

        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub
End Class

' Computes eleven dosing curves for a bath volume and an end time, stores them per minute in
' tb_curvas, and shows them in a list view and a chart. On load, the volume comes from SP0 at
' minute 0, and the end time is the first minute whose SP0 is '0'. STabela then fills the list and
' calls SGR_DOSADO to draw the chart. BTN_Calcular recomputes minutes 0 to 60, updates each row
' and redraws. The fields Litros_Dosar and Minutos_Final link calculation and chart: the chart
' stops at Minutos_Final and caps its Y axis at Litros_Dosar.
Imports Tingimento_Textil.Modulo_Banco
Imports System.Windows.Forms.DataVisualization.Charting

Public Class FRM_Curvas_Dosagem
    ''' <summary>
    ''' Total litres to dose; every curve starts here at minute 0, and it is the chart's Y maximum.
    ''' </summary>
    Dim Litros_Dosar As Double
    ''' <summary>
    ''' Minute at which every curve reaches zero; rows after it hold zero and are not plotted.
    ''' </summary>
    Dim Minutos_Final As Double
    ''' <summary>
    ''' X value while plotting in SGR_DOSADO; the calculation loop declares its own local Minutos,
    ''' which hides this field there.
    ''' </summary>
    Dim Minutos As String = String.Empty
    Dim Sql As String = String.Empty
    ''' <summary>
    ''' Holds the last exception message; only BTN_Calcular also shows it to the user.
    ''' </summary>
    Dim Erro As String = String.Empty

    Private Sub FRM_Curvas_Dosagem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'CARREGAR FORMATAR CMBBOX_Indice'
            With CMBBOX_Indice
                .Items.Clear()
                ' Each index is the counter divided by 10, so 2.0 is listed too.
                For Curva As Integer = 1 To 20
                    .Items.Add(Math.Round(Curva / 10, 1))
                Next
                ' Defaults the index to 0.1, the first entry.
                .SelectedIndex = 0
            End With

            'CARREGAR CONTROLES'
            Sql = "SELECT SP0 FROM tb_curvas WHERE Minutos = 0;"
            Dim Rs As ADODB.Recordset = BD_Tint.oConn.Execute(Sql, , -1)
            ' At minute 0 each formula gives SP = Litros_Dosar, so this row's SP0 recovers the
            ' volume from the last calculation.
            TXT_Litros.Text = Rs.Fields("SP0").Value
            Rs.Close()
            Litros_Dosar = Val(TXT_Litros.Text)

            ' The base curve is zero exactly at the end minute, so its first zero row recovers the
            ' end time; SP0 is compared as text because the update writes quoted values.
            Sql = "SELECT Minutos FROM tb_curvas WHERE SP0 = '0' ORDER BY Minutos ASC LIMIT 1;"
            Rs = BD_Tint.oConn.Execute(Sql, , -1)
            TXT_Minutos.Text = Rs.Fields("Minutos").Value
            Rs.Close()
            Minutos_Final = Val(TXT_Minutos.Text)

            'CARREGAR TABELA DE CURVAS E GRAFICO DE DOSAGENS'
            STabela()
        Catch ex As Exception
            ' A failed read skips STabela, leaving the list and chart unfilled.
            Erro = ex.Message
        End Try
    End Sub

    Private Sub BTN_Calcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Calcular.Click
        Dim DB_Valor(10) As Integer
        Dim Percentual(60) As Integer
        ' Index 0 is the linear base curve; indexes 1 to 10 are the curved ones.
        Dim SP_Valor(10) As Double
        Dim Indice As Double

        Try
            'CARREGAR CONTROLES INDICE BASE, TEMPO DO BANHO E MINUTOS FINAL'
            Indice = Val(CMBBOX_Indice.Text.Replace(",", "."))
            ' An unreadable or zero index falls back to 1.
            If Indice = 0 Then Indice = 1

            ' Passing through Val and invariant formatting rewrites the box with a dot decimal, so
            ' it reads back the same way.
            TXT_Litros.Text = Val(TXT_Litros.Text).ToString(System.Globalization.CultureInfo.InvariantCulture)
            Litros_Dosar = Val(TXT_Litros.Text)

            TXT_Minutos.Text = Val(TXT_Minutos.Text)
            Minutos_Final = Val(TXT_Minutos.Text)
            ' A zero end time would divide by zero in both formulas, so at least one minute is
            ' used.
            If Minutos_Final = 0 Then Minutos_Final = 1

            'CALCULAR AS NOVAS CURVAS'
            For Minutos As Integer = 0 To 60 Step 1
                For Curva As Integer = 0 To 10 Step 1
                    If Minutos > Minutos_Final Then
                        SP_Valor(Curva) = 0
                    Else
                        If Curva = 0 Then 'CURVA BASE
                            ' Straight line from full volume to zero: with 100 litres and 30
                            ' minutes, minute 15 gives 100 - (100/30)*15 = 50.
                            SP_Valor(Curva) = Math.Round(Litros_Dosar - (Litros_Dosar / Minutos_Final) * Minutos, 1)
                        Else
                            ' Equals L - L*m / (F*(c*i*(1 - m/F) + 1)), which is L at m = 0 and 0
                            ' at m = F for any curve. With L=100, F=30, i=1, c=1, m=15, the
                            ' divisor is 30*1.5 = 45, so SP = 100 - 100/45*15 ≈ 66.7. A larger c*i
                            ' holds more volume back early.
                            SP_Valor(Curva) = Math.Round(Litros_Dosar - (Litros_Dosar / ((Minutos_Final * ((Curva * Indice) - (Curva * Indice * Minutos / Minutos_Final) + 1))) * Minutos), 1)
                        End If
                    End If
                Next

                'SALVAR NO BANCO DE DADOS'
                Sql = "UPDATE tb_curvas SET"
                Sql += " SP0 = '" & SP_Valor(0).ToString & "'"
                ' D columns store the amount already dosed, L - SP, and these are what the chart
                ' plots.
                Sql += ", D0 = '" & Math.Round(Litros_Dosar - SP_Valor(0), 1).ToString & "'"
                For Curva As Integer = 1 To 10 Step 1
                    ' Column names contain a hyphen, so they are quoted with backticks.
                    Sql += ", `SP-" & Curva & "` = '" & SP_Valor(Curva).ToString & "'"
                    Sql += ", `D-" & Curva & "` = '" & Math.Round(Litros_Dosar - SP_Valor(Curva), 1).ToString & "'"
                Next
                Sql += " WHERE Minutos = " & Minutos & ";"
                BD_Tint.oConn.Execute(Sql, , -1)
            Next

            'CARREGAR TABELA DE CURVAS E GRAFICO DE DOSAGENS'
            STabela()
        Catch ex As Exception
            Erro = ex.Message
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub STabela()
        Dim oRs As New ADODB.Recordset

        Try
            Sql = "SELECT * FROM tb_curvas ORDER BY Minutos ASC;"

            Call BD_Tint.SCarrega_List_View_Sql(Sql, LTVW_Curvas)

            With LTVW_Curvas
                .HeaderStyle = ColumnHeaderStyle.Nonclickable
                .View = View.Details
                ' Columns are sized after the list is filled, so they fit the loaded headers.
                .AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
                .AllowColumnReorder = True
                .GridLines = True
                .FullRowSelect = True
                .ShowItemToolTips = True
                .Refresh()
            End With

            ' Redraws the chart from the same table rows just shown in the list.
            Call SGR_DOSADO()
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub SGR_DOSADO()
        Dim oRs As New ADODB.Recordset

        Try
            Sql = "SELECT * FROM tb_curvas ORDER BY Minutos ASC;"
            oRs.Open(Sql, BD_Tint.oConn, -1, -1)

            With GRAF_Dosados
                ' Every redraw starts from empty series, because checkbox clicks call this again
                ' and would otherwise append duplicate points.
                .Series("C0").Points.Clear()
                .Series("C-1").Points.Clear()
                .Series("C-2").Points.Clear()
                .Series("C-3").Points.Clear()
                .Series("C-4").Points.Clear()
                .Series("C-5").Points.Clear()
                .Series("C-6").Points.Clear()
                .Series("C-7").Points.Clear()
                .Series("C-8").Points.Clear()
                .Series("C-9").Points.Clear()
                .Series("C-10").Points.Clear()

                .ChartAreas.Item("ChartArea1").AxisX.TitleFont = New Font("Arial", 10, FontStyle.Regular)
                .ChartAreas.Item("ChartArea1").AxisY.TitleFont = New Font("Arial", 10, FontStyle.Regular)
            End With

            While Not oRs.EOF
                ' Rows come in minute order, so the first row past the end time ends plotting.
                If oRs.Fields("Minutos").Value > Minutos_Final Then
                    Exit While
                Else
                    Minutos = oRs.Fields("Minutos").Value

                    With GRAF_Dosados
                        .Series("C0").Points.AddXY(Minutos, CDbl(oRs.Fields("D0").Value))
                        .Series("C-1").Points.AddXY(Minutos, CDbl(oRs.Fields("D-1").Value))
                        .Series("C-2").Points.AddXY(Minutos, CDbl(oRs.Fields("D-2").Value))
                        .Series("C-3").Points.AddXY(Minutos, CDbl(oRs.Fields("D-3").Value))
                        .Series("C-4").Points.AddXY(Minutos, CDbl(oRs.Fields("D-4").Value))
                        .Series("C-5").Points.AddXY(Minutos, CDbl(oRs.Fields("D-5").Value))
                        .Series("C-6").Points.AddXY(Minutos, CDbl(oRs.Fields("D-6").Value))
                        .Series("C-7").Points.AddXY(Minutos, CDbl(oRs.Fields("D-7").Value))
                        .Series("C-8").Points.AddXY(Minutos, CDbl(oRs.Fields("D-8").Value))
                        .Series("C-9").Points.AddXY(Minutos, CDbl(oRs.Fields("D-9").Value))
                        .Series("C-10").Points.AddXY(Minutos, CDbl(oRs.Fields("D-10").Value))
                    End With
                End If
                oRs.MoveNext()
            End While

            With GRAF_Dosados
                ' Curves 1 to 10 are hidden and then shown again only when their checkbox is
                ' ticked; C0 is never hidden here.
                .Series.Item("C-1").Enabled = False
                .Series.Item("C-2").Enabled = False
                .Series.Item("C-3").Enabled = False
                .Series.Item("C-4").Enabled = False
                .Series.Item("C-5").Enabled = False
                .Series.Item("C-6").Enabled = False
                .Series.Item("C-7").Enabled = False
                .Series.Item("C-8").Enabled = False
                .Series.Item("C-9").Enabled = False
                .Series.Item("C-10").Enabled = False
            End With

            If CHKBOX_1.Checked = True Then
                GRAF_Dosados.Series("C-1").Enabled = True
            End If
            If CHKBOX_2.Checked = True Then
                GRAF_Dosados.Series("C-2").Enabled = True
            End If
            If CHKBOX_3.Checked = True Then
                GRAF_Dosados.Series("C-3").Enabled = True
            End If
            If CHKBOX_4.Checked = True Then
                GRAF_Dosados.Series("C-4").Enabled = True
            End If
            If CHKBOX_5.Checked = True Then
                GRAF_Dosados.Series("C-5").Enabled = True
            End If
            If CHKBOX_6.Checked = True Then
                GRAF_Dosados.Series("C-6").Enabled = True
            End If
            If CHKBOX_7.Checked = True Then
                GRAF_Dosados.Series("C-7").Enabled = True
            End If
            If CHKBOX_8.Checked = True Then
                GRAF_Dosados.Series("C-8").Enabled = True
            End If
            If CHKBOX_9.Checked = True Then
                GRAF_Dosados.Series("C-9").Enabled = True
            End If
            If CHKBOX_10.Checked = True Then
                GRAF_Dosados.Series("C-10").Enabled = True
            End If

            With GRAF_Dosados
                ' The dosed amount rises from 0 to Litros_Dosar at the end minute, so that is the
                ' top of both Y axes.
                .ChartAreas.Item("ChartArea1").AxisY.Maximum = Litros_Dosar
                .ChartAreas.Item("ChartArea1").AxisY2.Maximum = Litros_Dosar

                .Update()
                .CreateGraphics().Dispose()
            End With

        Catch ex As Exception
            Erro = ex.Message
        Finally
            ' A non-zero State means the recordset is still open, so it is closed even after an
            ' error.
            If oRs.State <> 0 Then oRs.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Each checkbox click rereads the whole table and rebuilds the chart so the visible curves
    ''' match the ticked boxes.
    ''' </summary>
    Private Sub CHKBOX_1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CHKBOX_1.Click
        Call SGR_DOSADO()
    End Sub

    Private Sub CHKBOX_2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CHKBOX_2.Click
        Call SGR_DOSADO()
    End Sub

    Private Sub CHKBOX_3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CHKBOX_3.Click
        Call SGR_DOSADO()
    End Sub

    Private Sub CHKBOX_4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CHKBOX_4.Click
        Call SGR_DOSADO()
    End Sub

    Private Sub CHKBOX_5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CHKBOX_5.Click
        Call SGR_DOSADO()
    End Sub

    Private Sub CHKBOX_6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CHKBOX_6.Click
        Call SGR_DOSADO()
    End Sub

    Private Sub CHKBOX_7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CHKBOX_7.Click
        Call SGR_DOSADO()
    End Sub

    Private Sub CHKBOX_8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CHKBOX_8.Click
        Call SGR_DOSADO()
    End Sub

    Private Sub CHKBOX_9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CHKBOX_9.Click
        Call SGR_DOSADO()
    End Sub

    Private Sub CHKBOX_10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CHKBOX_10.Click
        Call SGR_DOSADO()
    End Sub

End Class

' Lists the pauses recorded in tbhistorico for one Partida, each as a row of a details ListView
' that also shows the step at both ends and the TEM ENERGIA flag. The Load handler connects,
' queries that Partida's rows in DATA order and walks them once. A row with a pause start opens a
' list item, and a row with a pause end fills in the remaining columns and adds it. The connection
' is closed when Load finishes and again when the form closes.
Imports System.ComponentModel

Public Class FRM_Pausas
    ''' <summary>
    ''' Connection helper owned by this form. It is opened in Load and closed both after loading and
    ''' on Closing.
    ''' </summary>
    Private MySql_Sup_Hist As New Padrao.C_MySql
    Dim Partida As String = ""
    Dim Sql As String = String.Empty
    Dim Erro As String = String.Empty

    Private Sub FRM_Pausas_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Call MySql_Sup_Hist.SFechar()
    End Sub

    Private Sub FRM_Pausas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim Rst_Historico As New ADODB.Recordset
        Dim Inicio_Pausada As String
        Dim Dte_Pausadas As TimeSpan
        Dim Id As Integer
        Dim Item_Lista As ListViewItem
        Dim Partida_Sql As String

        Try
            ' Partida comes from FRM_Historico when the form loads, so that value must already be
            ' set.
            Partida = FRM_Historico.Partida
            LBL_Partida.Text = "Partida " & Partida

            Call MySql_Sup_Hist.SConectar("localhost", "tint_hist", False)

            ' Escapes backslashes and single quotes so the Partida fits inside the quoted literal
            ' in the WHERE clause.
            Partida_Sql = Replace(Replace(Partida, "\", "\\"), "'", "''")

            ' Selects the pause start and end columns plus Boole_12. Ascending DATA order lets
            ' each end pair with the latest start before it.
            Sql = "SELECT Varchar_6 'INÍCIO', Int_21 'PASSO', Varchar_7 'FIM', Varchar_14 'USUÁRIO', Varchar_17 'CICLO HMS', Boole_12 'TEM ENERGIA' FROM tbhistorico " &
                   "WHERE Varchar_3 = '" & Partida_Sql & "' " &
                   "ORDER BY DATA ASC;"

            Rst_Historico.Open(Sql, MySql_Sup_Hist.oConn, , , -1)

            Inicio_Pausada = ""

            ' Id increases only when a start is read, numbering the pauses from 1.
            Id = 0
            LTV_Pausas.Clear()
            LTV_Pausas.View = View.Details
            LTV_Pausas.Columns.Add("ID", 15, HorizontalAlignment.Center)
            LTV_Pausas.Columns.Add("PAUSA INÍCIO", 15, HorizontalAlignment.Center)
            LTV_Pausas.Columns.Add("PASSO INÍCIO", 15, HorizontalAlignment.Center)
            LTV_Pausas.Columns.Add("PAUSA FIM", 15, HorizontalAlignment.Center)
            LTV_Pausas.Columns.Add("PASSO DEPOIS", 15, HorizontalAlignment.Center)
            LTV_Pausas.Columns.Add("DURAÇÃO H:M:S", 15, HorizontalAlignment.Center)
            LTV_Pausas.Columns.Add("USUÁRIO LOGADO", 15, HorizontalAlignment.Center)
            LTV_Pausas.Columns.Add("CICLO TEMPO", 15, HorizontalAlignment.Center)
            LTV_Pausas.Columns.Add("TEM ENERGIA", 15, HorizontalAlignment.Center)

            Item_Lista = New ListViewItem

            Do While Not Rst_Historico.BOF And Not Rst_Historico.EOF
                ' A start equal to this literal is not a start. Otherwise a new item is opened and
                ' its time is kept for the duration.
                If Not Rst_Historico.Fields("INÍCIO").Value.ToString = "2020-01-01 01:01:01" Then
                    Item_Lista = New ListViewItem
                    Inicio_Pausada = Rst_Historico.Fields("INÍCIO").Value.ToString
                    Id += 1
                    Item_Lista.Text = Id.ToString
                    Item_Lista.SubItems.Add(Rst_Historico.Fields("INÍCIO").Value.ToString)
                    Item_Lista.SubItems.Add(Rst_Historico.Fields("PASSO").Value.ToString)
                End If
                ' Unlike the intervention list, no subitem count is checked here. Any end other
                ' than this literal completes whatever item is current.
                If Not Rst_Historico.Fields("FIM").Value.ToString = "2020-01-01 01:01:03" Then
                    Item_Lista.SubItems.Add(Rst_Historico.Fields("FIM").Value.ToString)
                    ' PASSO is read again on the end row, so PASSO DEPOIS shows the step at the
                    ' end while PASSO INÍCIO kept the step at the start.
                    Item_Lista.SubItems.Add(Rst_Historico.Fields("PASSO").Value.ToString)
                    ' For example, a start of 08:00:00 and an end of 08:12:45 give 00:12:45. Spans
                    ' over a day print with a day count, such as 1.02:00:00.
                    Dte_Pausadas = Date.Parse(Rst_Historico.Fields("FIM").Value.ToString) - Date.Parse(Inicio_Pausada)
                    Item_Lista.SubItems.Add(Dte_Pausadas.ToString)
                    Item_Lista.SubItems.Add(Rst_Historico.Fields("USUÁRIO").Value.ToString)
                    Item_Lista.SubItems.Add(Rst_Historico.Fields("CICLO HMS").Value.ToString)
                    Item_Lista.SubItems.Add(Rst_Historico.Fields("TEM ENERGIA").Value.ToString)

                    LTV_Pausas.Items.Add(Item_Lista)
                    ' A new item is created so that the next start or end does not reuse the added
                    ' row.
                    Item_Lista = New ListViewItem
                End If
                Rst_Historico.MoveNext()
            Loop

            LTV_Pausas.HeaderStyle = ColumnHeaderStyle.Nonclickable
            LTV_Pausas.View = View.Details
            ' Resizes the 15-wide columns to the width of their header text.
            LTV_Pausas.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
            LTV_Pausas.AllowColumnReorder = True
            LTV_Pausas.GridLines = True
            LTV_Pausas.FullRowSelect = True
            LTV_Pausas.ShowItemToolTips = True
            LTV_Pausas.Refresh()
        Catch ex As Exception
            ' Any exception, such as an unparsable date, ends loading. Its message is shown under
            ' the form caption, and the rows added so far remain.
            Erro = ex.Message
            MessageBox.Show(Erro, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Placed after the Try, so the connection is closed on success and on error alike.
        Call MySql_Sup_Hist.SFechar()
    End Sub

    Private Sub BTN_Sair_Click(sender As Object, e As EventArgs) Handles BTN_Sair.Click
        Close()
    End Sub
End Class

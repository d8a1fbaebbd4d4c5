' Lists the intervals recorded in tbhistorico (database tint_hist) for one Partida, each as a row
' of a details ListView. The Load handler connects, queries that Partida's rows in DATA order and
' walks them once. A row with a start opens a list item, and a row with an end completes it and
' adds it to the list, so a start and its end may come from the same row or a later one. The
' connection is closed when Load finishes and again when the form closes.
Imports System.ComponentModel

Public Class FRM_Interven
    ''' <summary>
    ''' Connection helper owned by this form. It is opened in Load, closed at the end of Load, and
    ''' closed again on Closing.
    ''' </summary>
    Private MySql_Sup_Hist As New Padrao.C_MySql
    Dim Partida As String = ""
    Dim Sql As String = String.Empty
    Dim Erro As String = String.Empty

    Private Sub FRM_Interven_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Call MySql_Sup_Hist.SFechar()
    End Sub

    Private Sub FRM_Interven_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim Rst_Historico As New ADODB.Recordset
        Dim Inicio_ATP As String
        Dim Duracao_Intervencao As TimeSpan
        Dim Id As Integer
        Dim Item_Lista As ListViewItem
        Dim Partida_Sql As String

        Try
            ' Partida is read from FRM_Historico at load time, so it must be set there before this
            ' form is shown.
            Partida = FRM_Historico.Partida
            LBL_Partida.Text = "Partida " & Partida

            Call MySql_Sup_Hist.SConectar("localhost", "tint_hist", False)

            ' Backslashes and single quotes are escaped so the Partida can sit inside the
            ' single-quoted literal of the query below.
            Partida_Sql = Replace(Replace(Partida, "\", "\\"), "'", "''")

            ' Ascending DATA order is required, because the loop pairs each end with the most
            ' recent start before it.
            Sql = "SELECT Varchar_8 'INÍCIO', Int_21 'PASSO', Varchar_9 'FIM', Varchar_14 'USUÁRIO', Varchar_17 'CICLO HMS' FROM tbhistorico " &
                   "WHERE Varchar_3 = '" & Partida_Sql & "' " &
                   "ORDER BY DATA ASC;"

            Rst_Historico.Open(Sql, MySql_Sup_Hist.oConn, , , -1)

            Inicio_ATP = ""

            ' Id grows only on rows carrying a start, so the ID column numbers starts from 1.
            Id = 0
            LTV_Intervencao.Clear()
            LTV_Intervencao.View = View.Details
            LTV_Intervencao.Columns.Add("ID", 15, HorizontalAlignment.Center)
            LTV_Intervencao.Columns.Add("AG.TEMP.INÍCIO", 15, HorizontalAlignment.Center)
            LTV_Intervencao.Columns.Add("PASSO", 15, HorizontalAlignment.Center)
            LTV_Intervencao.Columns.Add("AG.TEMP. FIM", 15, HorizontalAlignment.Center)
            LTV_Intervencao.Columns.Add("DURAÇÃO H:M:S", 15, HorizontalAlignment.Center)
            LTV_Intervencao.Columns.Add("USUÁRIO LOGADO", 15, HorizontalAlignment.Center)
            LTV_Intervencao.Columns.Add("CICLO TEMPO", 15, HorizontalAlignment.Center)

            Item_Lista = New ListViewItem

            Do While Not Rst_Historico.BOF And Not Rst_Historico.EOF
                ' A start equal to this literal is not treated as a start. Any other value opens a
                ' new item, dropping an unfinished one, and becomes the base for the duration.
                If Not Rst_Historico.Fields("INÍCIO").Value.ToString = "2020-01-01 01:01:01" Then
                    Item_Lista = New ListViewItem
                    Inicio_ATP = Rst_Historico.Fields("INÍCIO").Value.ToString
                    Id += 1
                    Item_Lista.Text = Id.ToString
                    Item_Lista.SubItems.Add(Rst_Historico.Fields("INÍCIO").Value.ToString)
                    Item_Lista.SubItems.Add(Rst_Historico.Fields("PASSO").Value.ToString)
                End If
                ' An end equal to this literal is ignored. A fresh ListViewItem holds one subitem,
                ' its own text, so a count above 1 means a start was recorded.
                If Not Rst_Historico.Fields("FIM").Value.ToString = "2020-01-01 01:01:03" AndAlso Item_Lista.SubItems.Count > 1 Then
                    Item_Lista.SubItems.Add(Rst_Historico.Fields("FIM").Value.ToString)
                    ' Duration is the end minus the last start, e.g. 10:15:00 to 11:02:30 gives
                    ' 00:47:30. An end with no open start is skipped.
                    Duracao_Intervencao = Date.Parse(Rst_Historico.Fields("FIM").Value.ToString) - Date.Parse(Inicio_ATP)
                    Item_Lista.SubItems.Add(Duracao_Intervencao.ToString)
                    Item_Lista.SubItems.Add(Rst_Historico.Fields("USUÁRIO").Value.ToString)
                    Item_Lista.SubItems.Add(Rst_Historico.Fields("CICLO HMS").Value.ToString)

                    LTV_Intervencao.Items.Add(Item_Lista)
                    ' Resetting to a fresh item makes any further end fail the count test until a
                    ' new start appears.
                    Item_Lista = New ListViewItem
                End If
                Rst_Historico.MoveNext()
            Loop

            LTV_Intervencao.HeaderStyle = ColumnHeaderStyle.Nonclickable
            LTV_Intervencao.View = View.Details
            ' Columns were created 15 wide. This resizes them to fit their header text.
            LTV_Intervencao.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
            LTV_Intervencao.AllowColumnReorder = True
            LTV_Intervencao.GridLines = True
            LTV_Intervencao.FullRowSelect = True
            LTV_Intervencao.ShowItemToolTips = True
            LTV_Intervencao.Refresh()
        Catch ex As Exception
            ' Any failure, such as a date Date.Parse rejects, stops the loop and is shown under
            ' the form caption. Items already added stay in the list.
            Erro = ex.Message
            MessageBox.Show(Erro, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' This sits after the Try, so it runs whether loading succeeded or failed.
        Call MySql_Sup_Hist.SFechar()
    End Sub

    Private Sub BTN_Sair_Click(sender As Object, e As EventArgs) Handles BTN_Sair.Click
        Close()
    End Sub
End Class

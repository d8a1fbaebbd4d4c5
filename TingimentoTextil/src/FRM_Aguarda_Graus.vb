''' <summary>
''' Lists, for the batch chosen in FRM_Historico, timed intervals read from tbhistorico, each
''' pairing a start value with a later end value and showing the time between them. On load the form
''' takes Partida from FRM_Historico and queries that batch's rows in DATA order. It then walks the
''' rows once: a row with a start value opens a list item, and a later row with an end value
''' completes it with end, step, duration, user and cycle time before it is added to the list view.
''' SFechar is called after loading and again when the form closes.
''' </summary>
Public Class FRM_Aguarda_Graus

    Dim MySql_Sup_Hist As New Padrao.C_MySql
    Dim Partida As String = ""
    Private Sql As String = String.Empty
    Private Erro As String = String.Empty

    Private Sub FRM_Aguarda_Graus_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        MySql_Sup_Hist.SFechar()
    End Sub

    Private Sub FRM_Aguarda_Graus_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim Tab_Hist As New ADODB.Recordset
        Dim Tempo_Inicio As String
        Dim Item_Lista As ListViewItem
        Dim Duracao_Aguarda_Graus As TimeSpan
        Dim Indice As Integer
        Try
            ' Partida is read from FRM_Historico, so that form must have set it before this form
            ' loads.
            Partida = FRM_Historico.Partida
            LBL_Partida.Text = "Partida " & Partida

            MySql_Sup_Hist.SConectar("localhost", "tint_hist", False)
            ' Backslashes and single quotes in the batch value are doubled before it goes inside
            ' the quoted SQL literal. Ascending DATA order is what lets the loop pair each start
            ' with the end that follows it.
            Sql = "SELECT Varchar_10 'INÍCIO', Int_21 'PASSO', Varchar_11 'FIM', Varchar_14 'USUÁRIO', Varchar_17 'CICLO HMS'" _
            & " FROM tbhistorico WHERE Varchar_3 = '" & Replace(Replace(Partida, "\", "\\"), "'", "''") & "' ORDER BY DATA ASC;"
            Tab_Hist.Open(Sql, MySql_Sup_Hist.oConn)
            Tempo_Inicio = ""
            Indice = 0
            LTV_Aguarda_Graus.Clear()
            LTV_Aguarda_Graus.View = View.Details
            LTV_Aguarda_Graus.Columns.Add("ID", 15, HorizontalAlignment.Center)
            LTV_Aguarda_Graus.Columns.Add("AG.TEMP.INÍCIO", 15, HorizontalAlignment.Center)
            LTV_Aguarda_Graus.Columns.Add("PASSO", 15, HorizontalAlignment.Center)
            LTV_Aguarda_Graus.Columns.Add("AG.TEMP. FIM", 15, HorizontalAlignment.Center)
            LTV_Aguarda_Graus.Columns.Add("PASSO DEPOIS", 15, HorizontalAlignment.Center)
            LTV_Aguarda_Graus.Columns.Add("DURAÇÃO H:M:S", 15, HorizontalAlignment.Center)
            LTV_Aguarda_Graus.Columns.Add("USUÁRIO LOGADO", 15, HorizontalAlignment.Center)
            LTV_Aguarda_Graus.Columns.Add("CICLO TEMPO", 15, HorizontalAlignment.Center)
            ' A new ListViewItem already holds its text as subitem 0, so its SubItems.Count is 1.
            ' An end row met before any start therefore fails the Count > 1 test.
            Item_Lista = New ListViewItem
            Do While Not Tab_Hist.BOF And Not Tab_Hist.EOF
                ' Any row whose start differs from this fixed string replaces the open item, so an
                ' earlier start still waiting for its end is dropped. Tempo_Inicio always holds
                ' the latest start.
                If Tab_Hist.Fields("INÍCIO").Value.ToString <> "2020-01-01 01:01:01" Then
                    Item_Lista = New ListViewItem
                    Tempo_Inicio = Tab_Hist.Fields("INÍCIO").Value.ToString
                    Indice += 1
                    Item_Lista.Text = Indice.ToString
                    Item_Lista.SubItems.Add(Tab_Hist.Fields("INÍCIO").Value.ToString)
                    Item_Lista.SubItems.Add(Tab_Hist.Fields("PASSO").Value.ToString)
                End If
                ' Count > 1 means a start has filled the item (text plus two subitems). A row
                ' carrying both a start and an end opens and closes an interval in the same pass.
                If Tab_Hist.Fields("FIM").Value.ToString <> "2020-01-01 01:01:03" AndAlso Item_Lista.SubItems.Count > 1 Then
                    Item_Lista.SubItems.Add(Tab_Hist.Fields("FIM").Value.ToString)
                    Item_Lista.SubItems.Add(Tab_Hist.Fields("PASSO").Value.ToString)
                    ' For example, start 10:00:00 and end 10:12:30 give 00:12:30. An end with no
                    ' open start is skipped.
                    Duracao_Aguarda_Graus = DateTime.Parse(Tab_Hist.Fields("FIM").Value.ToString) - DateTime.Parse(Tempo_Inicio)
                    Item_Lista.SubItems.Add(Duracao_Aguarda_Graus.ToString)
                    Item_Lista.SubItems.Add(Tab_Hist.Fields("USUÁRIO").Value.ToString)
                    Item_Lista.SubItems.Add(Tab_Hist.Fields("CICLO HMS").Value.ToString)
                    LTV_Aguarda_Graus.Items.Add(Item_Lista)
                    ' After the reset, further end rows are ignored until a new start row appears.
                    Item_Lista = New ListViewItem
                End If
                Tab_Hist.MoveNext()
            Loop
            LTV_Aguarda_Graus.HeaderStyle = ColumnHeaderStyle.Nonclickable
            LTV_Aguarda_Graus.View = View.Details
            LTV_Aguarda_Graus.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
            LTV_Aguarda_Graus.AllowColumnReorder = True
            LTV_Aguarda_Graus.GridLines = True
            LTV_Aguarda_Graus.FullRowSelect = True
            LTV_Aguarda_Graus.ShowItemToolTips = True
            LTV_Aguarda_Graus.Refresh()
        Catch ex As Exception
            ' A failure in the connection, the query or DateTime.Parse stops the loop, and any
            ' rows already added stay in the list. SFechar still runs because it sits after the
            ' Try block.
            Erro = ex.Message
            MessageBox.Show(Erro, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        MySql_Sup_Hist.SFechar()
    End Sub

    Private Sub BTN_Sair_Click(sender As Object, e As EventArgs) Handles BTN_Sair.Click
        Me.Close()
    End Sub

End Class

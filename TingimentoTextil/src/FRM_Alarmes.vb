''' <summary>
''' Lists the alarms recorded for the batch chosen in FRM_Historico. On load it queries tbhistorico
''' for that batch in DATA order and splits each row's alarm text on periods. Only pieces that are
''' not empty or "0" are kept, joined with "; ". Rows with nothing left are skipped, so the ID
''' counts only the rows shown. SFechar is called after loading and again when the form closes.
''' </summary>
Public Class FRM_Alarmes

    Dim MySql_Sup_Hist As New Padrao.C_MySql
    Dim Partida As String = ""
    Private Sql As String = String.Empty
    Private Erro As String = String.Empty

    Private Sub FRM_Alarmes_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        MySql_Sup_Hist.SFechar()
    End Sub

    Private Sub FRM_Alarmes_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim Tab_Hist As New ADODB.Recordset
        Dim Item_Lista As ListViewItem
        Dim Indice As Integer
        Dim ItArray() As String
        Dim Dados_Alarmes As String
        Try
            Partida = FRM_Historico.Partida
            LBL_Partida.Text = "Partida " & Partida

            MySql_Sup_Hist.SConectar("localhost", "tint_hist", False)
            Sql = "SELECT  Varchar_0 'ALARMES', Int_21 'PASSO', Varchar_14 'USUÁRIO', Varchar_17 'CICLO HMS'" _
            & " FROM tbhistorico WHERE Varchar_3 = '" & Replace(Replace(Partida, "\", "\\"), "'", "''") & "' ORDER BY DATA ASC;"
            Tab_Hist.Open(Sql, MySql_Sup_Hist.oConn)
            Indice = 0
            Dados_Alarmes = ""
            LTV_Alarmes.Clear()
            LTV_Alarmes.View = View.Details
            LTV_Alarmes.Columns.Add("ID", 15, HorizontalAlignment.Center)
            LTV_Alarmes.Columns.Add("PASSO", 15, HorizontalAlignment.Center)
            LTV_Alarmes.Columns.Add("USUÁRIO LOGADO", 15, HorizontalAlignment.Center)
            LTV_Alarmes.Columns.Add("CICLO TEMPO", 15, HorizontalAlignment.Center)
            LTV_Alarmes.Columns.Add("ALARMES", 15, HorizontalAlignment.Center)
            Do While Not Tab_Hist.BOF And Not Tab_Hist.EOF
                ' A fresh item is built for every row but is added to the list only when the row
                ' has alarms.
                Item_Lista = New ListViewItem

                ' For example, "3.0..12" splits into "3", "0", "" and "12", which gives "3; 12; ".
                ItArray = Tab_Hist.Fields("ALARMES").Value.ToString.Split("."c)
                Dados_Alarmes = ""
                For Each It As String In ItArray
                    ' In VB the literal "\r\n" is the four characters backslash, r, backslash, n,
                    ' not a line break.
                    If It <> "" And It <> "0" And It <> "\r\n" Then
                        Dados_Alarmes += It & "; "
                    End If
                Next
                If Dados_Alarmes <> "" Then
                    ' Indice advances only for rows that are shown, so IDs run 1, 2, 3 without
                    ' gaps.
                    Indice += 1
                    Item_Lista.Text = Indice.ToString
                    Item_Lista.SubItems.Add(Tab_Hist.Fields("PASSO").Value.ToString)
                    Item_Lista.SubItems.Add(Tab_Hist.Fields("USUÁRIO").Value.ToString)
                    Item_Lista.SubItems.Add(Tab_Hist.Fields("CICLO HMS").Value.ToString)
                    Item_Lista.SubItems.Add(Dados_Alarmes)
                    LTV_Alarmes.Items.Add(Item_Lista)
                End If
                Tab_Hist.MoveNext()
            Loop
            LTV_Alarmes.HeaderStyle = ColumnHeaderStyle.Nonclickable
            LTV_Alarmes.View = View.Details
            LTV_Alarmes.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
            LTV_Alarmes.AllowColumnReorder = True
            LTV_Alarmes.GridLines = True
            LTV_Alarmes.FullRowSelect = True
            LTV_Alarmes.ShowItemToolTips = True
            LTV_Alarmes.Refresh()
        Catch ex As Exception
            Erro = ex.Message
            MessageBox.Show(Erro, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' This call sits outside Try, so it also runs after an error has been shown.
        MySql_Sup_Hist.SFechar()
    End Sub

    Private Sub BTN_Sair_Click(sender As Object, e As EventArgs) Handles BTN_Sair.Click
        Me.Close()
    End Sub

End Class

Imports System.ComponentModel

''' <summary>
''' Lists the steps an operator entered by hand in one batch: the history rows with Boole_13 set,
''' which C_Historico writes after a jump with "Entra no passo".
''' </summary>
Public Class FRM_Pula_Passo
    ''' <summary>
    ''' History database connection, opened and closed within Load and closed once more when the
    ''' form closes.
    ''' </summary>
    Private MySql_Sup_Hist As New Padrao.C_MySql
    Dim Partida As String = ""
    Dim Sql As String = String.Empty
    Dim Erro As String = String.Empty

    Private Sub FRM_Pula_Passo_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Call MySql_Sup_Hist.SFechar()
    End Sub

    Private Sub FRM_Pula_Passo_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim Rst_Historico As ADODB.Recordset
        Dim Id As Integer
        Dim Item_Lista As ListViewItem

        Try
            ' FRM_Historico.Partida must already hold the batch when this form loads.
            Partida = FRM_Historico.Partida
            LBL_Partida.Text = "Partida " & Partida

            Call MySql_Sup_Hist.SConectar("localhost", "tint_hist", False)

            ' Picks this batch's rows (Varchar_3) that have Boole_13 set, oldest first. The
            ' aliases are the field names the loop below reads.
            Sql = "SELECT DATA, Int_21 'PASSO', Varchar_14 'USUÁRIO', Varchar_17 'CICLO HMS' FROM tbhistorico " &
                   "WHERE Varchar_3 = ? AND Boole_13 = 1 " &
                   "ORDER BY DATA ASC;"
            Dim Cmd As New ADODB.Command
            Cmd.ActiveConnection = MySql_Sup_Hist.oConn
            Cmd.CommandText = Sql
            ' The batch goes in as a parameter, not spliced into the SQL text. Math.Max keeps the
            ' declared size at 1 when Partida is empty.
            Cmd.Parameters.Append(Cmd.CreateParameter("Partida", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(Partida)), Partida))
            Rst_Historico = Cmd.Execute()

            ' Id numbers the rows 1, 2, 3 in date order and is not a database key.
            Id = 0
            ' Clear drops the columns as well as the items, so the columns are added afresh on
            ' each load.
            LTV_Pula_Passo.Clear()
            LTV_Pula_Passo.View = View.Details
            LTV_Pula_Passo.Columns.Add("ID", 15, HorizontalAlignment.Center)
            LTV_Pula_Passo.Columns.Add("DATA", 15, HorizontalAlignment.Center)
            LTV_Pula_Passo.Columns.Add("PASSO", 15, HorizontalAlignment.Center)
            LTV_Pula_Passo.Columns.Add("USUÁRIO LOGADO", 15, HorizontalAlignment.Center)
            LTV_Pula_Passo.Columns.Add("CICLO TEMPO", 15, HorizontalAlignment.Center)

            ' An empty result has EOF set at once, so the list keeps only its headers.
            Do While Not Rst_Historico.BOF And Not Rst_Historico.EOF
                Id += 1
                Item_Lista = New ListViewItem
                Item_Lista.Text = Id.ToString
                Item_Lista.SubItems.Add(Rst_Historico.Fields("DATA").Value.ToString)
                Item_Lista.SubItems.Add(Rst_Historico.Fields("PASSO").Value.ToString)
                Item_Lista.SubItems.Add(Rst_Historico.Fields("USUÁRIO").Value.ToString)
                Item_Lista.SubItems.Add(Rst_Historico.Fields("CICLO HMS").Value.ToString)
                LTV_Pula_Passo.Items.Add(Item_Lista)
                Rst_Historico.MoveNext()
            Loop

            LTV_Pula_Passo.HeaderStyle = ColumnHeaderStyle.Nonclickable
            ' The widths of 15 given above are replaced here, sized from the headers.
            LTV_Pula_Passo.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
            LTV_Pula_Passo.AllowColumnReorder = True
            LTV_Pula_Passo.GridLines = True
            LTV_Pula_Passo.FullRowSelect = True
            LTV_Pula_Passo.ShowItemToolTips = True
            LTV_Pula_Passo.Refresh()
        Catch ex As Exception
            ' A failure is kept only in Erro with no message, and any rows read so far stay in the
            ' list.
            Erro = ex.Message
        End Try

        ' This sits outside the Try, so the connection is closed after a failure too.
        Call MySql_Sup_Hist.SFechar()
    End Sub

    Private Sub BTN_Sair_Click(sender As Object, e As EventArgs) Handles BTN_Sair.Click
        Close()
    End Sub
End Class

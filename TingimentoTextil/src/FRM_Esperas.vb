' Loads the history rows of the Partida chosen in FRM_Historico from the local tint_hist MySQL
' database. It pairs each start row with a later end row into numbered list items with computed
' durations. All of this work happens in the Load handler, which closes the connection at its end,
' and the Closing handler closes it again.
Imports System.ComponentModel
Public Class FRM_Esperas
    ''' <summary>
    ''' Connection wrapper opened in Load and closed both there and in Closing.
    ''' </summary>
    Dim MySql_Sup_Hist As New Padrao.C_MySql
    Dim Partida As String = ""
    Dim Sql As String = String.Empty
    Dim Erro As String = String.Empty
    Private Sub FRM_Esperas_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        MySql_Sup_Hist.SFechar()
    End Sub

    Private Sub FRM_Esperas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim Rst As New ADODB.Recordset
        Try
            ' FRM_Historico must have set Partida before this form loads, since it is the query's
            ' only filter.
            Partida = FRM_Historico.Partida
            Me.LBL_Partida.Text = "Partida " & Partida
            MySql_Sup_Hist.SConectar("localhost", "tint_hist", False)
            Sql = "SELECT Varchar_4 'INÍCIO', Int_21 'PASSO', Varchar_5 'FIM', Varchar_14 'USUÁRIO', Varchar_17 'CICLO HMS' FROM tbhistorico WHERE Varchar_3 = ? ORDER BY DATA ASC;"
            Dim Cmd As New ADODB.Command
            Cmd.ActiveConnection = MySql_Sup_Hist.oConn
            Cmd.CommandText = Sql
            ' The size is kept at least 1 so an empty Partida still gives a valid parameter
            ' length.
            Cmd.Parameters.Append(Cmd.CreateParameter("Partida", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(Partida)), Partida))
            Rst.Open(Cmd)
            Dim INI As String = ""
            Dim Cont As Integer = 0,
                LVI_AD As New ListViewItem
            ' Clear also removes the columns, so they are rebuilt on every load.
            LTV_Esperas.Clear()
            LTV_Esperas.View = View.Details

            LTV_Esperas.Columns.Add("ID", 15, HorizontalAlignment.Center)
            LTV_Esperas.Columns.Add("ESPERA INÍCIO", 15, HorizontalAlignment.Center)
            LTV_Esperas.Columns.Add("PASSO ATUAL", 15, HorizontalAlignment.Center)
            LTV_Esperas.Columns.Add("ESPERA FIM", 15, HorizontalAlignment.Center)
            LTV_Esperas.Columns.Add("DURAÇÃO H:M:S", 15, HorizontalAlignment.Center)
            LTV_Esperas.Columns.Add("USUÁRIO LOGADO", 15, HorizontalAlignment.Center)
            LTV_Esperas.Columns.Add("CICLO TEMPO", 15, HorizontalAlignment.Center)
            While Rst.BOF = False And Rst.EOF = False
                ' A row whose start equals this literal is not a start. Any other start replaces a
                ' pending item, so of two starts in a row only the later one is kept.
                If Rst.Fields("INÍCIO").Value.ToString() <> "2020-01-01 01:01:01" Then
                    INI = Rst.Fields("INÍCIO").Value.ToString()
                    LVI_AD = New ListViewItem()
                    LVI_AD.SubItems.Add(Rst.Fields("INÍCIO").Value.ToString())
                    LVI_AD.SubItems.Add(Rst.Fields("PASSO").Value.ToString())
                End If
                ' A fresh item holds only its own text subitem, so Count > 1 means a start was
                ' recorded. An end row with no pending start is ignored.
                If Rst.Fields("FIM").Value.ToString <> "2020-01-01 01:01:03" AndAlso LVI_AD.SubItems.Count > 1 Then
                    Cont = Cont + 1
                    LVI_AD.Text = Cont.ToString()
                    LVI_AD.SubItems.Add(Rst.Fields("FIM").Value.ToString())
                    ' Example: a start of 10:00:00 and an end of 10:05:30 give 00:05:30. A value
                    ' DateTime.Parse cannot read throws and goes to the Catch.
                    Dim Duracao As TimeSpan = DateTime.Parse(Rst.Fields("FIM").Value.ToString()) - DateTime.Parse(INI)
                    LVI_AD.SubItems.Add(Duracao.ToString)
                    LVI_AD.SubItems.Add(Rst.Fields("USUÁRIO").Value.ToString())
                    LVI_AD.SubItems.Add(Rst.Fields("CICLO HMS").Value.ToString())
                    LTV_Esperas.Items.Add(LVI_AD)
                    ' The item is reset so the next end row needs a new start.
                    LVI_AD = New ListViewItem()
                End If
                Rst.MoveNext()
            End While
            LTV_Esperas.HeaderStyle = ColumnHeaderStyle.Nonclickable
            LTV_Esperas.View = View.Details
            ' The initial width of 15 is replaced by each header's width.
            LTV_Esperas.AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
            LTV_Esperas.AllowColumnReorder = True
            LTV_Esperas.GridLines = True
            LTV_Esperas.FullRowSelect = True
            LTV_Esperas.ShowItemToolTips = True
            LTV_Esperas.Refresh()
        Catch ex As Exception
            ' On any failure, the message is shown and the list keeps the items added so far.
            Erro = ex.Message
            MessageBox.Show(Erro)
        End Try
        ' This runs after both success and a handled failure.
        MySql_Sup_Hist.SFechar()
    End Sub

    Private Sub BTN_Sair_Click(sender As Object, e As EventArgs) Handles BTN_Sair.Click
        Me.Close()
    End Sub
End Class

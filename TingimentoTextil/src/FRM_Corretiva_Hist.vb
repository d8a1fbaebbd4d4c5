''' <summary>
''' Shows the corrective maintenance history kept in tb_manut (rows with Varchar_0 = 'CORRETIVA' and
''' ID &gt; 2) in a details list, highest Num first, and lets the user delete every record up to a
''' typed Num. Loading hides the delete panel and fills the list. The toolbar delete button opens
''' the panel and the on-screen keyboard. Confirming checks the typed Num against the highest stored
''' one, deletes, and refills the list. The form-level Sql and Erro fields are reused by every query
''' and error handler.
''' </summary>
Public Class FRM_Corretiva_Hist
    Dim Sql, Erro As String

#Region "Eventos"
    Private Sub FRM_Corretiva_Hist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ToolStrip1.Renderer = New C_TOOL
        PNEL_Apaga.Visible = False
        Call SPreenche_Lista()
    End Sub

    Private Sub TOOL_Sair_Click(sender As Object, e As EventArgs) Handles TOOL_Sair.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch, so it can be called again after a delete without stacking
    ''' duplicate columns or rows.
    ''' </summary>
    Private Sub SPreenche_Lista()
        Dim Rst As New ADODB.Recordset
        Dim Valor As String = String.Empty

        Try
            ' Clear drops both items and columns, which is why the six headers are added again
            ' below.
            LSTV_Hist.Clear()

            Dim Header1 As New ColumnHeader
            With Header1
                .Text = "Num"
                .Width = 70
                .TextAlign = HorizontalAlignment.Center
            End With
            LSTV_Hist.Columns.Add(Header1)

            Dim Header2 As New ColumnHeader
            With Header2
                .Text = "DATA"
                .Width = 70
                .TextAlign = HorizontalAlignment.Center
            End With
            LSTV_Hist.Columns.Add(Header2)

            Dim Header3 As New ColumnHeader
            With Header3
                .Text = "HORA"
                .Width = 70
                .TextAlign = HorizontalAlignment.Center
            End With
            LSTV_Hist.Columns.Add(Header3)

            Dim Header4 As New ColumnHeader
            With Header4
                .Text = "USUARIO"
                .Width = 70
                .TextAlign = HorizontalAlignment.Center
            End With
            LSTV_Hist.Columns.Add(Header4)

            Dim Header5 As New ColumnHeader
            With Header5
                .Text = "AÇÃO"
                .Width = 70
                .TextAlign = HorizontalAlignment.Center
            End With
            LSTV_Hist.Columns.Add(Header5)

            Dim Header6 As New ColumnHeader
            With Header6
                .Text = "TAREFA"
                .Width = 70
                .TextAlign = HorizontalAlignment.Center
            End With
            LSTV_Hist.Columns.Add(Header6)

            ' Ten fields feed six columns. Int_1 to Int_3 are joined into one DATA cell and Int_4
            ' to Int_6 into one HORA cell. Varchar_3, Varchar_1 and Varchar_2 then fill USUARIO,
            ' AÇÃO and TAREFA in that order.
            Sql = "SELECT Int_0, Int_1, Int_2, Int_3, Int_4, Int_5, Int_6, Varchar_3, Varchar_1, Varchar_2"
            Sql += " FROM tb_manut WHERE Varchar_0 = 'CORRETIVA' AND ID > 2 ORDER BY Int_0 DESC;"
            Rst.Open(Sql, BD_Manut.oConn)
            ' With no rows the sub leaves here, so the view settings after the loop are not
            ' applied on this path. The Finally block still closes the recordset.
            If Rst.RecordCount = 0 Then Exit Sub

            Dim Preenche As Boolean
            Do Until Rst.EOF = True
                Dim LSTI As New ListViewItem
                For t = 0 To Rst.Fields.Count - 1
                    ' A null field of any name adds an empty cell.
                    If IsDBNull(Rst.Fields(t).Value) Then
                        Valor = ""
                        Preenche = True
                    Else
                        If Rst.Fields(t).Name = "Int_1" Then
                            ' Field values 4, 9 and 21 give "4/9/21".
                            Valor = Rst.Fields("Int_1").Value & "/" & Rst.Fields("Int_2").Value & "/" & Rst.Fields("Int_3").Value
                            Preenche = True
                        Else
                            If Rst.Fields(t).Name = "Int_4" Then
                                ' Values 8, 5 and 3 give "8H:5M:3S".
                                Valor = Rst.Fields("Int_4").Value & "H:" & Rst.Fields("Int_5").Value & "M:" & Rst.Fields("Int_6").Value & "S"
                                Preenche = True
                            Else
                                ' These parts were already folded into the combined cells, so they
                                ' add no cell of their own.
                                If Rst.Fields(t).Name = "Int_2" Or Rst.Fields(t).Name = "Int_3" Or Rst.Fields(t).Name = "Int_5" Or Rst.Fields(t).Name = "Int_6" Then
                                    Preenche = False
                                Else
                                    Valor = Rst.Fields(t).Value
                                    Preenche = True
                                End If
                            End If
                        End If
                    End If
                    ' Field 0 (Int_0) becomes the item text, which is the Num column. The other
                    ' kept fields become subitems.
                    If t = 0 Then
                        LSTI.Text = Valor
                    Else
                        If Preenche Then LSTI.SubItems.Add(Valor)
                    End If
                Next
                LSTV_Hist.Items.Add(LSTI)
                Rst.MoveNext()
            Loop

            With LSTV_Hist
                .View = View.Details
                .HeaderStyle = ColumnHeaderStyle.Nonclickable
                .GridLines = True
                ' HeaderSize sizes each column to fit its header and content, replacing the width
                ' of 70 set above.
                .AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
                .Refresh()
            End With
        Catch ex As Exception
            ' Errors are kept in Erro and shown to the user.
            Erro = ex.Message()
            MsgBox(Erro)
        Finally
            If Rst.State = ADODB.ObjectStateEnum.adStateOpen Then Rst.Close()
        End Try
    End Sub

    Private Sub TOOL_Teclado_Click(sender As Object, e As EventArgs) Handles TOOL_Teclado.Click
        Padrao.C_Teclado.STeclado_Abre()
    End Sub

    Private Sub TOOL_Apagar_Click(sender As Object, e As EventArgs) Handles TOOL_Apagar.Click
        PNEL_Apaga.Visible = True
        ' Starts the entry at "0" and opens the on-screen keyboard for typing the Num.
        TXT_Apaga.Text = "0"
        Padrao.C_Teclado.STeclado_Abre()
    End Sub

    Private Sub BTN_Cancela_Click(sender As Object, e As EventArgs) Handles BTN_Cancela.Click
        PNEL_Apaga.Visible = False
        TXT_Apaga.Text = 0
        Padrao.C_Teclado.STeclado_Fecha()
    End Sub

    Private Sub BTN_Apaga_Click(sender As Object, e As EventArgs) Handles BTN_Apaga.Click
        Dim Rst As New ADODB.Recordset
        Dim Max As Integer

        Try
            ' Uses the same filter as the list, so Max is the highest Num shown.
            Sql = "SELECT Max(Int_0)'MAX' FROM tb_manut WHERE Varchar_0 = 'CORRETIVA' AND ID > 2;"
            Rst = BD_Manut.oConn.Execute(Sql)
            ' If no rows match, the value is DBNull and assigning it to an Integer throws, which
            ' ends in the Catch.
            Max = Rst.Fields("MAX").Value
            Rst.Close()

            ' Val reads the leading number of the text, so text that is not numeric counts as 0.
            If Val(TXT_Apaga.Text) > Max Then
                MsgBox("Num Inválido, tente um número menor")
                Exit Sub
            End If

            ' Only a Num strictly below the highest one deletes anything. With Max 40 and 25
            ' typed, every matching row with Int_0 ≤ 25 goes, and the latest record always stays.
            If Val(TXT_Apaga.Text) < Max Then
                Sql = "DELETE FROM tb_manut WHERE Int_0 <= " & Val(TXT_Apaga.Text) & " AND ID > 2 AND Varchar_0 = 'CORRETIVA';"
                BD_Manut.oConn.Execute(Sql)
                Call SPreenche_Lista()
                Exit Sub
            Else
                MsgBox("A manutenção preventiva Num " & Val(TXT_Apaga.Text) & " é a última registrada, portanto não pode ser apagada")
                Exit Sub
            End If
        Catch ex As Exception
            Erro = ex.Message()
            MsgBox(Erro)
        Finally
            ' Rst was replaced by the Execute result and closed early. This closes it only if an
            ' exception left it open.
            If Rst.State = ADODB.ObjectStateEnum.adStateOpen Then Rst.Close()
        End Try
    End Sub

#End Region

End Class

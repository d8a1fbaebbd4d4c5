' Shows the preventive-maintenance history kept in tb_manut and lets the operator delete older
' entries. On load, SPreenche_Lista rebuilds the list view from rows with Varchar_0 = 'PREVENTIVA'
' and ID above 2, highest number first. The Apagar button shows PNEL_Apaga with TXT_Apaga reset to
' "0". From there, BTN_Apaga deletes by number and calls SPreenche_Lista again, while BTN_Cancela
' hides the panel. Both queries run on the shared connection Modulo_Manut.BD_Manut.oConn.
Imports ADODB
Imports System.Windows.Forms
Imports Padrao
Public Class FRM_Preventiva_Hist

    ''' <summary>
    ''' Query text shared by SPreenche_Lista and BTN_Apaga_Click; each overwrites it before use.
    ''' </summary>
    Dim Sql As String
    ''' <summary>
    ''' Holds the message of the last caught exception; this form only writes it.
    ''' </summary>
    Dim Erro As String

    Private Sub FRM_Manut_Hist_Load(sender As Object, e As EventArgs) Handles Me.Load
        ToolStrip1.Renderer = New C_TOOL
        ' The delete panel stays hidden until TOOL_Apagar is clicked.
        PNEL_Apaga.Visible = False
        SPreenche_Lista()
    End Sub

    Private Sub TOOL_Sair_Click(sender As Object, e As EventArgs) Handles TOOL_Sair.Click
        Close()
    End Sub

    Private Sub SPreenche_Lista()
        Dim Rst As Recordset = New Recordset
        Dim Cod As String = String.Empty
        Try
            ' Clear removes the columns as well as the items, so the six headers below can be
            ' added again on every refresh without duplicates.
            LSTV_Hist.Clear()

            Dim J As Integer
            Dim Escreve As Boolean
            Dim Novo_Item As ListViewItem

            Dim CH_Num As New ColumnHeader
            With CH_Num
                .Text = "Num"
                .Width = 70
                .TextAlign = HorizontalAlignment.Center
            End With
            LSTV_Hist.Columns.Add(CH_Num)

            Dim CH_DATA As New ColumnHeader
            With CH_DATA
                .Text = "DATA"
                .Width = 70
                .TextAlign = HorizontalAlignment.Center
            End With
            LSTV_Hist.Columns.Add(CH_DATA)

            Dim CH_HORA As New ColumnHeader
            With CH_HORA
                .Text = "HORA"
                .Width = 70
                .TextAlign = HorizontalAlignment.Center
            End With
            LSTV_Hist.Columns.Add(CH_HORA)

            Dim CH_USUARIO As New ColumnHeader
            With CH_USUARIO
                .Text = "USUARIO"
                .Width = 70
                .TextAlign = HorizontalAlignment.Center
            End With
            LSTV_Hist.Columns.Add(CH_USUARIO)

            Dim CH_Acao As New ColumnHeader
            With CH_Acao
                .Text = "AÇÃO"
                .Width = 70
                .TextAlign = HorizontalAlignment.Center
            End With
            LSTV_Hist.Columns.Add(CH_Acao)

            Dim CH_Tarefa As New ColumnHeader
            With CH_Tarefa
                .Text = "TAREFA"
                .Width = 70
                .TextAlign = HorizontalAlignment.Center
            End With
            LSTV_Hist.Columns.Add(CH_Tarefa)

            ' Ten fields come back but only six columns exist. Int_2, Int_3, Int_5 and Int_6 are
            ' folded into the date and time cells, and the last three fields fill USUARIO, AÇÃO
            ' and TAREFA in that order.
            Sql = "SELECT Int_0, Int_1, Int_2, Int_3, Int_4, Int_5, Int_6, Varchar_3, Varchar_1, Varchar_2"
            Sql += " FROM tb_manut WHERE Varchar_0 = 'PREVENTIVA' AND ID > 2 ORDER BY Int_0 DESC;"
            Rst.Open(Sql, Modulo_Manut.BD_Manut.oConn)

            ' With no rows the sub returns before the view settings below are applied; Finally
            ' still closes the recordset.
            If Rst.RecordCount = 0 Then Exit Sub

            While Not Rst.EOF
                Novo_Item = New ListViewItem
                For J = 0 To (Rst.Fields.Count - 1)
                    If IsDBNull(Rst.Fields(J).Value) Then
                        Cod = ""
                        Escreve = True
                    Else
                        'JUNTA OS DADOS DE DATA
                        If Rst.Fields(J).Name = "Int_1" Then
                            ' Joins the three parts with slashes, so values 4, 7 and 9 give
                            ' "4/7/9".
                            Cod = Rst.Fields("Int_1").Value & "/" & Rst.Fields("Int_2").Value & "/" & Rst.Fields("Int_3").Value
                            Escreve = True
                            'JUNTAR OS DADOS DE HORA
                        ElseIf Rst.Fields(J).Name = "Int_4" Then
                            ' For example, Int_4 = 14, Int_5 = 5 and Int_6 = 9 give "14H:5M:9S".
                            Cod = Rst.Fields("Int_4").Value & "H:" & Rst.Fields("Int_5").Value & "M:" & Rst.Fields("Int_6").Value & "S"
                            Escreve = True
                            'OMITE OS VALORES QUE NÃO SÃO NECESSARIO
                        ElseIf Rst.Fields(J).Name = "Int_2" Or Rst.Fields(J).Name = "Int_3" Or Rst.Fields(J).Name = "Int_5" Or Rst.Fields(J).Name = "Int_6" Then
                            ' These values were already used by the date or time cell, so no
                            ' subitem is added for them.
                            Escreve = False
                        Else
                            Cod = Rst.Fields(J).Value
                            Escreve = True
                        End If
                    End If

                    ' Field 0 (Int_0, the record number) becomes the item text under Num; later
                    ' fields become subitems.
                    If J = 0 Then
                        Novo_Item.Text = Cod
                    Else
                        If Escreve = True Then
                            Novo_Item.SubItems.Add(Cod)
                        End If
                    End If
                Next
                LSTV_Hist.Items.Add(Novo_Item)
                Rst.MoveNext()
            End While
            With LSTV_Hist
                .View = View.Details
                .HeaderStyle = ColumnHeaderStyle.Nonclickable
                .GridLines = True
                ' Sizing to the header text replaces the fixed 70-pixel widths set above.
                .AutoResizeColumns(ColumnHeaderAutoResizeStyle.HeaderSize)
                .Refresh()
            End With
        Catch ex As Exception
            ' Errors are stored in Erro and shown to the operator.
            Erro = ex.Message
            MsgBox(ex.Message)
        Finally
            ' Open may fail before the recordset opens, so it is closed only when it is open.
            If Rst.State = ObjectStateEnum.adStateOpen Then Rst.Close()
        End Try
    End Sub

    Private Sub TOOL_Apagar_Click(sender As Object, e As EventArgs) Handles TOOL_Apagar.Click
        PNEL_Apaga.Visible = True
        TXT_Apaga.Text = "0"
        C_Teclado.STeclado_Abre()
    End Sub

    Private Sub TOOL_Teclado_Click(sender As Object, e As EventArgs) Handles TOOL_Teclado.Click
        C_Teclado.STeclado_Abre()
    End Sub

    Private Sub BTN_Cancela_Click(sender As Object, e As EventArgs) Handles BTN_Cancela.Click
        PNEL_Apaga.Visible = False
        TXT_Apaga.Text = 0
        C_Teclado.STeclado_Fecha()
    End Sub

    Private Sub BTN_Apaga_Click(sender As Object, e As EventArgs) Handles BTN_Apaga.Click
        Dim Max As Integer
        Dim Rst As Recordset = New Recordset
        Try
            ' MAX is the highest preventive number; that entry is protected from deletion below.
            Sql = "SELECT Max(Int_0)'MAX' FROM tb_manut WHERE Varchar_0 = 'PREVENTIVA' AND ID > 2;"
            Rst = Modulo_Manut.BD_Manut.oConn.Execute(Sql)
            ' With no matching rows MAX is NULL, and assigning it to an Integer throws; the Catch
            ' then shows that message.
            Max = Rst.Fields("MAX").Value

            If Val(TXT_Apaga.Text) > Max Then
                MsgBox("Num Inválido, tente um número menor")
                Exit Sub
            End If

            ' Deletion is cumulative. With Max 12, entering 5 removes every preventive row
            ' numbered 5 or below, entering 12 is refused and entering 13 is rejected. Val turns
            ' non-numeric text into 0, which deletes only rows numbered 0 or below.
            If Val(TXT_Apaga.Text) < Max Then
                Sql = "DELETE FROM tb_manut WHERE Int_0 <= " & CStr(Val(TXT_Apaga.Text)) & " AND ID > 2 AND Varchar_0 = 'PREVENTIVA';"
                Modulo_Manut.BD_Manut.oConn.Execute(Sql)
                ' The panel stays open after a deletion; only the list is rebuilt.
                SPreenche_Lista()
            Else
                MsgBox("A manutenção preventiva Num " & CStr(Val(TXT_Apaga.Text)) & " é a última registrada, portanto não pode ser apagada")
                Exit Sub
            End If
        Catch ex As Exception
            Erro = ex.Message
            MsgBox(ex.Message)
        Finally
            ' Rst was replaced by the recordset returned from Execute, so that one is closed here.
            If Rst IsNot Nothing AndAlso Rst.State = ObjectStateEnum.adStateOpen Then Rst.Close()
        End Try
    End Sub
End Class

''' <summary>
''' Names of the accesses 0 to 40 (tb_acessos Varchar_N) and the program function each one guards
''' (Int_N, an index of C_Log.Nome_BTN_Porg_Acessos; 0 guards none). tb_acessos holds one row.
''' </summary>
Public Class FRM_Log_Nomes
    Public Shared Nomes_Acessos(40) As String
    ''' <summary>
    ''' The program function guarded by each access (Int_N).
    ''' </summary>
    Public Shared Funcoes_Acessos(40) As Integer
    Private Shared Tem_Linha As Boolean

    ''' <summary>
    ''' Reads tb_acessos into Nomes_Acessos and Funcoes_Acessos and points each program function at
    ''' the access that guards it (C_Log.Acessos_Programados).
    ''' </summary>
    Public Shared Sub STraz_Do_Banco()
        Dim Rst As New ADODB.Recordset
        Try
            SLog_Conex_Principal_Abre()
            Rst.Open("SELECT * FROM tb_acessos;", BD_Log.oConn)
            Array.Clear(C_Log.Acessos_Programados, 0, C_Log.Acessos_Programados.Length)
            Tem_Linha = Not Rst.EOF
            If Tem_Linha Then
                For i As Integer = 0 To Nomes_Acessos.Length - 1
                    Nomes_Acessos(i) = Rst.Fields("Varchar_" & i).Value & ""
                    Funcoes_Acessos(i) = Val(Rst.Fields("Int_" & i).Value & "")
                    If Funcoes_Acessos(i) > 0 Then C_Log.Acessos_Programados(Funcoes_Acessos(i)) = i
                Next
            End If
            Rst.Close()
        Catch ex As Exception
            Erro_Log = ex.Message
        End Try
    End Sub

    Private Sub FRM_Log_Nomes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        STraz_Do_Banco()
        DTGVW_Acessos.Rows.Clear()
        For i As Integer = 0 To Nomes_Acessos.Length - 1
            DTGVW_Acessos.Rows.Add(i, Nomes_Acessos(i), Funcoes_Acessos(i), C_Log.Nome_BTN_Porg_Acessos(Funcoes_Acessos(i)))
        Next
    End Sub

    ''' <summary>
    ''' Shows beside each function number the name the program gives it.
    ''' </summary>
    Private Sub DTGVW_Acessos_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DTGVW_Acessos.CellValueChanged
        If e.RowIndex < 0 OrElse e.ColumnIndex <> COL_Funcao.Index Then Exit Sub
        Dim Funcao As Integer = Val(DTGVW_Acessos.Rows(e.RowIndex).Cells(COL_Funcao.Index).Value & "")
        If Funcao >= 0 And Funcao < C_Log.Nome_BTN_Porg_Acessos.Length Then
            DTGVW_Acessos.Rows(e.RowIndex).Cells(COL_Nome_Funcao.Index).Value = C_Log.Nome_BTN_Porg_Acessos(Funcao)
        Else
            DTGVW_Acessos.Rows(e.RowIndex).Cells(COL_Nome_Funcao.Index).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Writes the one row of tb_acessos (adds it when the table is empty).
    ''' </summary>
    Private Sub BTN_Salva_Click(sender As Object, e As EventArgs) Handles BTN_Salva.Click
        Try
            DTGVW_Acessos.EndEdit()
            STraz_Do_Banco()
            Sql_Log = If(Tem_Linha, "UPDATE", "INSERT INTO") & " tb_acessos SET Int_0 = ?, Varchar_0 = ?"
            For i As Integer = 1 To Nomes_Acessos.Length - 1
                Sql_Log &= ", Int_" & i & " = ?, Varchar_" & i & " = ?"
            Next
            Dim Cmd As New ADODB.Command
            Cmd.ActiveConnection = BD_Log.oConn
            Cmd.CommandText = Sql_Log & ";"
            For i As Integer = 0 To Nomes_Acessos.Length - 1
                Dim Nome As String = DTGVW_Acessos.Rows(i).Cells(COL_Nome.Index).Value & ""
                Dim Funcao As Integer = Val(DTGVW_Acessos.Rows(i).Cells(COL_Funcao.Index).Value & "")
                If Funcao < 0 Or Funcao >= C_Log.Nome_BTN_Porg_Acessos.Length Then
                    MsgBox("Função inválida no acesso " & i)
                    Exit Sub
                End If
                Cmd.Parameters.Append(Cmd.CreateParameter("Int_" & i, ADODB.DataTypeEnum.adInteger, ADODB.ParameterDirectionEnum.adParamInput, 0, Funcao))
                Cmd.Parameters.Append(Cmd.CreateParameter("Varchar_" & i, ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(Nome)), Nome))
            Next
            Cmd.Execute()
            STraz_Do_Banco()
            MsgBox("Acessos salvos")
        Catch ex As Exception
            Erro_Log = ex.Message
            MsgBox("Falha ao salvar os acessos")
        End Try
    End Sub

    Private Sub BTN_Teclado_Click(sender As Object, e As EventArgs) Handles BTN_Teclado.Click
        C_Teclado.STeclado_Abre()
    End Sub

    Private Sub BTN_Sair_Click(sender As Object, e As EventArgs) Handles BTN_Sair.Click
        Me.Close()
    End Sub
End Class

' Loads a stored program's rows from tbprogramas, keyed either by a batch reference or by a
' program number, and copies them into a working table. SEditar fills tbprograma_temporaria and
' then the edit tree. The tree's BeforeSelect and AfterSelect handlers move the highlight between
' nodes and unpack a selected step's £-separated Tag into the step editor controls. The toolbar
' load handler copies the same rows into tbplc_programa and records the step count.
' PUBLICA.Programas_False_Partidas_True chooses the key and Config_Boole(33) chooses the source
' connection, while every write goes through BD_Tint.
Imports System.Drawing.Color
Partial Public Class FRM_Programar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the selected program into tbprograma_temporaria, shows its number and name, and
    ''' rebuilds the edit tree from that table, so SPreenche_trvw_Edita_Programa must run only after
    ''' the copy finishes.
    ''' </summary>
    Private Sub SEditar()
        Dim oRs As New ADODB.Recordset
        Dim Campo As String
        Dim Resid_Proc As String = ""
        Try

            If PUBLICA.Programas_False_Partidas_True = True Then
                ' In batch mode a selection counts only if NPResid or NPProc is non-empty and not
                ' "0"; otherwise the user is warned and nothing is touched.
                If (NPResid = "" Or NPResid = "0") And (NPProc = "" Or NPProc = "0") Then
                    MsgBox("Selecione uma partida dentro da lista de partidas")
                    Exit Sub
                Else
                    If NPResid <> "" And NPResid <> "0" Then
                        Resid_Proc = NPResid
                    End If
                    ' NPProc is checked second, so it wins when both are set: NPResid "A12" with
                    ' NPProc "P7" gives Resid_Proc "P7".
                    If NPProc <> "" And NPProc <> "0" Then
                        Resid_Proc = NPProc
                    End If
                End If
                If Resid_Proc = "" Then Exit Sub
                ' Single quotes in the key are doubled so the value stays inside the SQL string
                ' literal.
                Sql = "SELECT * FROM tbprogramas WHERE Varchar_1 = '" & Resid_Proc.Replace("'", "''") & "';"
                ' When Config_Boole(33) is set, the source rows are read through BD_Bridador,
                ' opened first by SConexao_BD_Bridador_Abre; otherwise they are read through
                ' BD_Tint.
                If Config_Boole(33) = True Then
                    Call SConexao_BD_Bridador_Abre()
                    oRs.Open(Sql, BD_Bridador.oConn)
                Else
                    oRs.Open(Sql, BD_Tint.oConn)
                End If
                ' The working table is emptied only after the source query has opened, so a failed
                ' open leaves its previous contents in place.
                BD_Tint.oConn.Execute("TRUNCATE TABLE tbprograma_temporaria;")
                While Not oRs.EOF
                    ' Because the source may be on a different connection from the destination,
                    ' each row is rebuilt as its own INSERT ... SET statement: Int_1, Boole_1 and
                    ' Varchar_1 plus three columns for each c from 2 to 30, giving 90 columns per
                    ' row.
                    Sql = "INSERT tbprograma_temporaria SET"
                    Sql += " Int_1 = " & oRs.Fields("Int_1").Value
                    Sql += ", Boole_1 = " & oRs.Fields("Boole_1").Value
                    Sql += ", Varchar_1 = '" & (oRs.Fields("Varchar_1").Value & "").Replace("'", "''") & "'"
                    For c As Integer = 2 To 30
                        Campo = "Int_" & c
                        ' Int and Boole values are written unquoted. Varchar values are first
                        ' appended to "" to make them text, and then their quotes are doubled.
                        Sql += ", " & Campo & " = " & oRs.Fields(Campo).Value
                        Campo = "Varchar_" & c
                        Sql += ", " & Campo & " = '" & (oRs.Fields(Campo).Value & "").Replace("'", "''") & "'"
                        Campo = "Boole_" & c
                        Sql += ", " & Campo & " = " & oRs.Fields(Campo).Value
                    Next
                    Sql += ";"
                    BD_Tint.oConn.Execute(Sql)
                    oRs.MoveNext()
                End While
            Else
                ' In program mode, NPrg 0 means no program is selected.
                If NPrg = 0 Then
                    MsgBox("Selecione uma partida dentro da lista de partidas")
                    Exit Sub
                End If
                ' Program mode matches rows on Int_3 instead of Varchar_1. It then follows the
                ' same truncate-and-copy steps as batch mode.
                Sql = "SELECT * FROM tbprogramas WHERE Int_3 = " & NPrg & ";"
                If Config_Boole(33) = True Then
                    Call SConexao_BD_Bridador_Abre()
                    oRs.Open(Sql, BD_Bridador.oConn)
                Else
                    oRs.Open(Sql, BD_Tint.oConn)
                End If
                BD_Tint.oConn.Execute("TRUNCATE TABLE tbprograma_temporaria;")
                While Not oRs.EOF
                    Sql = "INSERT tbprograma_temporaria SET"
                    Sql += " Int_1 = " & oRs.Fields("Int_1").Value
                    Sql += ", Boole_1 = " & oRs.Fields("Boole_1").Value
                    Sql += ", Varchar_1 = '" & (oRs.Fields("Varchar_1").Value & "").Replace("'", "''") & "'"
                    For c As Integer = 2 To 30
                        Campo = "Int_" & c
                        Sql += ", " & Campo & " = " & oRs.Fields(Campo).Value
                        Campo = "Varchar_" & c
                        Sql += ", " & Campo & " = '" & (oRs.Fields(Campo).Value & "").Replace("'", "''") & "'"
                        Campo = "Boole_" & c
                        Sql += ", " & Campo & " = " & oRs.Fields(Campo).Value
                    Next
                    Sql += ";"
                    BD_Tint.oConn.Execute(Sql)
                    oRs.MoveNext()
                End While
            End If
            ' The header fields come from the first row of the working table. If the copy produced
            ' no rows, reading a field at EOF throws, the error lands in Erro, and both text boxes
            ' keep their old values.
            Sql = "SELECT Int_3, Varchar_13 FROM tbprograma_temporaria;"
            oRs.Close()
            oRs.Open(Sql, BD_Tint.oConn)
            TXT_Numero_Programa.Text = oRs.Fields("Int_3").Value
            TXT_Programa_Nome.Text = oRs.Fields("Varchar_13").Value
            SPreenche_trvw_Edita_Programa()
            ' This expects the tree to have at least two root nodes after it is refilled;
            ' otherwise the exception is stored in Erro.
            Trvw_Edita_Programa.Nodes(1).Expand()
        Catch ex As Exception
            ' Errors are only stored in Erro and not shown to the user.
            Erro = ex.Message
        Finally
            ' The state is checked because an exception can occur before the recordset is opened
            ' or after it is closed at the second query.
            If (oRs.State And ADODB.ObjectStateEnum.adStateOpen) <> 0 Then oRs.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Highlights the chosen node and, for a step node, loads its stored fields into the editor
    ''' controls.
    ''' </summary>
    Private Sub Trvw_Edita_Programa_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles Trvw_Edita_Programa.AfterSelect
        Dim Campos As String()
        Dim Nome_Op(5) As String
        Dim Tam_Campos(5) As Integer
        Try
            If IsNothing(Trvw_Edita_Programa.SelectedNode.Tag) Then Exit Sub
            ' The Tag holds one step's columns joined by "£". Step nodes need at least 43 parts
            ' because index 42 is read; a shorter Tag throws and ends in Erro.
            Campos = Trvw_Edita_Programa.SelectedNode.Tag.ToString.Split("£")
            Trvw_Edita_Programa.SelectedNode.ForeColor = Yellow
            Trvw_Edita_Programa.SelectedNode.BackColor = Red
            ' Or does not short-circuit, so all three indexes are read even when an earlier test
            ' already matches. Header nodes marked "Tag", "Campo_1" or "Arvore" stay highlighted
            ' but fill nothing.
            If Campos(5) = "Tag" Or Campos(4) = "Campo_1" Or Campos(0) = "Arvore" Then Exit Sub
            ' Index 0 of both arrays is left unused, so positions 1 to 5 line up with operation
            ' fields 1 to 5.
            Nome_Op(1) = Campos(7)
            Nome_Op(2) = Campos(8)
            Nome_Op(3) = Campos(9)
            Nome_Op(4) = Campos(10)
            Nome_Op(5) = Campos(11)
            ' These assignments convert the Tag text to Integer, so a non-numeric part throws.
            ' Tam_Campos(5) is never set and stays 0.
            Tam_Campos(1) = Campos(30)
            Tam_Campos(2) = Campos(40)
            Tam_Campos(3) = Campos(41)
            Tam_Campos(4) = Campos(42)
            ' The operation fields are configured for the operation name in Campos(5) before the
            ' values are written into them.
            Call Nome_das_Operacoes.SConfigura_Campos_Operacao(Campos(5), Nome_Op, Tam_Campos)
            Txt_Passo_Nome.Text = Campos(2)
            If Campos(3) = "1" Then
                CHKBOX_Intervencao.Checked = True
            Else
                CHKBOX_Intervencao.Checked = False
            End If
            Cmb_Operacoes_Grupo.Text = ""
            TXT_Interv_Tarefa.Text = Campos(4)
            Cmb_Operacao_Descricao.Text = Campos(5)
            Txt_Operacao_Campo1.Text = Campos(7)
            Cmb_Operacao_Campo1.Text = Campos(7)
            Txt_Operacao_Campo2.Text = Campos(8)
            ' Field 3 is left untouched for GRADIENTE. With Config_Varchar(0) "Malha" the stored
            ' text is copied as is. Otherwise an empty or "0" value is shown as "1", so "0"
            ' becomes "1" and "4" stays "4".
            If Campos(5) <> "GRADIENTE" Then
                If Config_Varchar(0) = "Malha" Then
                    Cmb_Operacao_Campo3.Text = Campos(9)
                Else
                    If Campos(9) = "" Or Campos(9) = "0" Then
                        Cmb_Operacao_Campo3.Text = "1"
                    Else
                        Cmb_Operacao_Campo3.Text = Campos(9)
                    End If
                End If
            End If
            Txt_Operacao_Campo4.Text = Campos(10)
            Txt_Operacao_Campo5.Text = Campos(11)
            CMBBOX_Operacao_Campo5.Text = Campos(11)
            If Campos(12) = "1" Then
                CHKBOX__FinalizaPasso.Checked = True
            Else
                CHKBOX__FinalizaPasso.Checked = False
            End If
            If Campos(13) = "1" Then
                CHKBOX_1.Checked = True
            Else
                CHKBOX_1.Checked = False
            End If
            Txt_Graus_Transbordo.Text = Campos(15)
            Txt_Dosador1_Tarefa.Text = Campos(16)
            Txt_Dosador2_Tarefa.Text = Campos(17)
            Txt_Tarefa_Recirculo.Text = Campos(18)
            ' The text is converted to Boolean, so it must read as True/False or as a number;
            ' anything else throws into Erro.
            CHKBOX_2.Checked = Campos(31)
            Txt_Graus_Dosador1.Text = Campos(33)
            Txt_Graus_Dosador2.Text = Campos(34)

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Restores the default colours on the node that is about to lose selection, undoing the
    ''' yellow-on-red highlight set by AfterSelect. Any exception is ignored.
    ''' </summary>
    Private Sub Trvw_Edita_Programa_BeforeSelect(sender As Object, e As TreeViewCancelEventArgs) Handles Trvw_Edita_Programa.BeforeSelect
        Try
            If IsNothing(Trvw_Edita_Programa.SelectedNode) Then Exit Sub
            Trvw_Edita_Programa.SelectedNode.BackColor = White
            Trvw_Edita_Programa.SelectedNode.ForeColor = Black
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Copies the selected program into tbplc_programa after the user confirms, then stores its
    ''' step count and refreshes the loaded-program tree on FRM_Home.
    ''' </summary>
    Private Sub TOOL_Prog_Carrega_Click(sender As Object, e As EventArgs) Handles TOOL_Prog_Carrega.Click
        Dim oRs As New ADODB.Recordset
        Dim oRsMax As ADODB.Recordset = Nothing
        Dim StrS As String
        Dim Campo As String
        Dim Resid_Proc As String = ""
        Try
            ' Loading is refused while the cycle is running, so tbplc_programa is not truncated
            ' during operation.
            If PUBLICA.CICLO_STATUS_LIGADO = True Then
                MsgBox("Não é permitido carregar programas com o ciclo ligado")
                Exit Sub
            End If

            If PUBLICA.Programas_False_Partidas_True = True Then
                If (NPResid = "" Or NPResid = "0") And (NPProc = "" Or NPProc = "0") Then
                    MsgBox("Selecione uma partida dentro da lista de partidas")
                    Exit Sub
                Else
                    If NPResid <> "" And NPResid <> "0" Then
                        Resid_Proc = NPResid
                    End If
                    If NPProc <> "" And NPProc <> "0" Then
                        Resid_Proc = NPProc
                    End If
                    If Resid_Proc = "" Then Exit Sub
                    StrS = "Deseja carregar a partida " & Resid_Proc & "?"
                    ' Answering No leaves tbplc_programa unchanged.
                    If MsgBox(StrS, vbQuestion + MsgBoxStyle.YesNo, "ATENÇÃO!") = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If


                Sql = "SELECT * FROM tbprogramas WHERE Varchar_1 = '" & Resid_Proc.Replace("'", "''") & "';"
                If Config_Boole(33) = True Then
                    Call SConexao_BD_Bridador_Abre()
                    oRs.Open(Sql, BD_Bridador.oConn)
                Else
                    oRs.Open(Sql, BD_Tint.oConn)
                End If
                ' As in SEditar, the target table is cleared only after the source query opens and
                ' is then refilled row by row.
                BD_Tint.oConn.Execute("TRUNCATE TABLE tbplc_programa;")
                While Not oRs.EOF
                    Sql = "INSERT tbplc_programa SET"
                    Sql += " Int_1 = " & oRs.Fields("Int_1").Value
                    Sql += ", Boole_1 = " & oRs.Fields("Boole_1").Value
                    Sql += ", Varchar_1 = '" & (oRs.Fields("Varchar_1").Value & "").Replace("'", "''") & "'"
                    For c As Integer = 2 To 30
                        Campo = "Int_" & c
                        Sql += ", " & Campo & " = " & oRs.Fields(Campo).Value
                        Campo = "Varchar_" & c
                        Sql += ", " & Campo & " = '" & (oRs.Fields(Campo).Value & "").Replace("'", "''") & "'"
                        Campo = "Boole_" & c
                        Sql += ", " & Campo & " = " & oRs.Fields(Campo).Value
                    Next
                    Sql += ";"
                    BD_Tint.oConn.Execute(Sql)
                    oRs.MoveNext()
                End While

            Else
                If NPrg = 0 Then
                    MsgBox("Selecione um programa dentro da lista de programas")
                    Exit Sub
                End If

                StrS = "Deseja carregar o programa " & NPrg & "?"
                If MsgBox(StrS, vbQuestion + MsgBoxStyle.YesNo, "ATENÇÃO!") = MsgBoxResult.No Then
                    Exit Sub
                End If

                Sql = "SELECT * FROM tbprogramas WHERE Int_3 = " & NPrg & ";"
                If Config_Boole(33) = True Then
                    Call SConexao_BD_Bridador_Abre()
                    oRs.Open(Sql, BD_Bridador.oConn)
                Else
                    oRs.Open(Sql, BD_Tint.oConn)
                End If
                BD_Tint.oConn.Execute("TRUNCATE TABLE tbplc_programa;")  'Limpa a tabela do PLC
                While Not oRs.EOF
                    Sql = "INSERT tbplc_programa SET"
                    Sql += " Int_1 = " & oRs.Fields("Int_1").Value
                    Sql += ", Boole_1 = " & oRs.Fields("Boole_1").Value
                    Sql += ", Varchar_1 = '" & (oRs.Fields("Varchar_1").Value & "").Replace("'", "''") & "'"
                    For c As Integer = 2 To 30
                        Campo = "Int_" & c
                        Sql += ", " & Campo & " = " & oRs.Fields(Campo).Value
                        Campo = "Varchar_" & c
                        Sql += ", " & Campo & " = '" & (oRs.Fields(Campo).Value & "").Replace("'", "''") & "'"
                        Campo = "Boole_" & c
                        Sql += ", " & Campo & " = " & oRs.Fields(Campo).Value
                    Next
                    Sql += ";"
                    BD_Tint.oConn.Execute(Sql)
                    oRs.MoveNext()
                End While
            End If
            ' The largest Int_4 among the loaded rows becomes the step total; loaded rows with
            ' Int_4 values 1 to 12 give Total_De_Passos 12.
            Sql = "SELECT Max(Int_4)'MAX' FROM tbplc_programa;"
            oRsMax = BD_Tint.oConn.Execute(Sql)
            PUBLICA.Total_De_Passos = (oRsMax.Fields("MAX").Value)
            ' The home form's tree is rebuilt only after the table is filled and the total is set.
            FRM_Home.SPreenche_Trvw_Prog_Carregado()

        Catch ex As Exception
            MsgBox("Sub Btn_Programa_Carregar_Click " & ex.Message)
        Finally
            If (oRs.State And ADODB.ObjectStateEnum.adStateOpen) <> 0 Then oRs.Close()
            ' oRsMax stays Nothing when an error occurs before the MAX query, so it is checked
            ' before its state is read.
            If oRsMax IsNot Nothing AndAlso (oRsMax.State And ADODB.ObjectStateEnum.adStateOpen) <> 0 Then oRsMax.Close()
        End Try
    End Sub

End Class

' Handles the program editor's toolbar commands: new, save, delete and edit. Saving works from the
' working table tbprograma_temporaria. It checks the content and the number, stamps every working
' row with number, status 'P' and name, and estimates a duration. It then replaces all tbprogramas
' rows with that number by copies of the working rows. Every read or write of tbprogramas goes to
' BD_Bridador when Config_Boole(33) is True and to BD_Tint otherwise, while the working table is
' always read through BD_Tint. After a save or delete, SDTGVW_PRG refreshes the program list.
Partial Public Class FRM_Programar
    Inherits System.Windows.Forms.Form

    Private Sub TOOL_Prog_Novo_Click(sender As Object, e As EventArgs) Handles TOOL_Prog_Novo.Click
        Dim TextoMsg As String

        TextoMsg = "Se o programa que está na tela nesse momento ainda não foi salvo," &
                   " você irá perdê-lo, deseja continuar assim mesmo?"
        ' The unsaved program is only discarded through SNovo_Programa after the operator answers
        ' Yes.
        If MsgBox(TextoMsg, MsgBoxStyle.Question + vbYesNo, "ATENÇÃO!") = vbNo Then Exit Sub
        Call Modulo_Principal.Programar.SNovo_Programa

    End Sub
    Private Sub TOOL_Prog_Salva_Click(sender As Object, e As EventArgs) Handles TOOL_Prog_Salva.Click
        Dim rst As New ADODB.Recordset
        Try
            Dim Txt As String()
            ' The selected node's Tag holds fields separated by "£", and a node whose field 0 is
            ' "Arvore" cannot start a save. With no node selected, SelectedNode is Nothing, and
            ' the exception lands in the outer Catch message.
            Txt = Trvw_Edita_Programa.SelectedNode.Tag.ToString.Split("£")
            If Txt(0) = "Arvore" Then
                MsgBox("Selecione qualquer item abaixo para poder salvar o programa")
                Exit Sub
            End If
            ' A node whose field 19 is something other than "P" or "0" is treated as a planned
            ' batch, so it cannot be saved under its own number, taken from field 0.
            If Txt(19) <> "P" And Txt(19) <> "0" And Txt(0) = TXT_Numero_Programa.Text Then
                MsgBox("Esta é uma partida planificada, portanto somente poderá ser salva com outro número de programa")
                Exit Sub
            End If
            ' Val turns the text into a number, so "0012" becomes "12", and "abc" becomes "0",
            ' which the zero check below rejects.
            TXT_Numero_Programa.Text = Val(TXT_Numero_Programa.Text)


            'Verifica se e a prg esta vazio, se estiver não salva
            '*******************************************************************
            Sql = "SELECT * FROM tbprograma_temporaria WHERE Varchar_17 <> '0';"
            ' Only rows whose Varchar_17 (the operation name used by the timing loop) is not '0'
            ' count as content. Exiting here leaves rst open, and the Finally block closes it.
            rst.Open(Sql, BD_Tint.oConn)
            If rst.EOF Then
                MsgBox("Este programa esta vazio e portanto não pode ser salvo")
                Exit Sub
            End If
            rst.Close()

            'Exclui operações vazias ******************************************************
            Call Modulo_Principal.Programar.SExcluiPassosSemOperacao()


            'nome do programa e vazio ↓
            If String.IsNullOrEmpty(TXT_Programa_Nome.Text) Then
                MsgBox(" O nome do programa não pode ser vazio.")
                Exit Sub
            End If
            'número do programa e "zero" ↓
            If TXT_Numero_Programa.Text = "0" Then
                MsgBox(" Este número do programa não é válido.")
                Exit Sub
            End If
            'verica se o número do programa temporario ja existe em alguma partida planificada
            Sql = "SELECT Int_3 FROM tbprogramas " _
                & "WHERE Int_3 = " & TXT_Numero_Programa.Text & " AND Varchar_1 <> 'P' and Varchar_1 <> '0';"

            ' Any tbprogramas row with this number whose Varchar_1 is neither 'P' nor '0' marks
            ' the number as belonging to a planned batch, and such a number is refused outright.
            If Config_Boole(33) = True Then
                Call SConexao_BD_Bridador_Abre()
                rst.Open(Sql, BD_Bridador.oConn)
            Else
                rst.Open(Sql, BD_Tint.oConn)
            End If

            If rst.EOF = False Then
                'sugere um número para programa
                Dim NP As Integer, Msg As String
                ' The suggestion is the highest stored number plus one, so a maximum of 57
                ' suggests 58.
                Sql = "SELECT Max(Int_3) 'MAX' FROM tbprogramas;"
                If Config_Boole(33) = True Then
                    Call SConexao_BD_Bridador_Abre()
                    NP = BD_Bridador.oConn.Execute(Sql).Fields("MAX").Value + 1
                Else
                    NP = BD_Tint.oConn.Execute(Sql).Fields("MAX").Value + 1
                End If

                'envia messagem para o operador  
                Msg = "Este número de programa pertence a uma partida planificada, "
                Msg = Msg & "portanto não pode ser utilizado,"
                Msg = Msg & Chr(13)
                Msg = Msg & " escolha outro número, o número sugerido é  " & NP
                MsgBox(Msg)
                Exit Sub
            End If


            ' The recordset must be closed before it is reopened, because ADODB refuses to open a
            ' Recordset that is already open.
            rst.Close()





            'Passagem da PRG para a tabela mestre
            '***************************************************************************
            Sql = "UPDATE tbprograma_temporaria SET"
            ' This UPDATE has no WHERE clause, so every working row gets the number, status 'P',
            ' the name and Config_Varchar(0). Backslashes and single quotes are doubled to keep
            ' the SQL literals intact. The stamp stays even if the operator cancels at the
            ' overwrite question below.
            Sql = Sql & " Int_3 = " & TXT_Numero_Programa.Text
            Sql = Sql & ", Varchar_1 = 'P'"
            Sql = Sql & ", Varchar_13 = '" & Replace(Replace(TXT_Programa_Nome.Text, "\", "\\"), "'", "''") & "'"
            Sql = Sql & ", Varchar_23 = '" & Replace(Replace(Config_Varchar(0), "\", "\\"), "'", "''") & "';"
            BD_Tint.oConn.Execute(Sql)

            'verifica se já existe um programa com o mesmo número
            '*********************************************************
            Sql = "SELECT Int_3 FROM tbprogramas WHERE Int_3 = " & TXT_Numero_Programa.Text & ";"
            If Config_Boole(33) = True Then
                Call SConexao_BD_Bridador_Abre()
                rst.Open(Sql, BD_Bridador.oConn)
            Else
                rst.Open(Sql, BD_Tint.oConn)
            End If

            ' An existing number with no planned batch can be overwritten. Yes continues to the
            ' delete-and-insert below, and No cancels.
            If rst.EOF = False Then
                'sugere um número para programa
                Dim NP As Integer, Msg As String
                Sql = "SELECT Max(Int_3) 'MAX' FROM tbprogramas;"

                If Config_Boole(33) = True Then
                    Call SConexao_BD_Bridador_Abre()
                    NP = BD_Bridador.oConn.Execute(Sql).Fields("MAX").Value + 1
                Else
                    NP = BD_Tint.oConn.Execute(Sql).Fields("MAX").Value + 1
                End If
                'envia messagem para o operador  
                Msg = "Este número de programa já existe, se deseja sobreescrevê-lo clique no botaõ sim."
                Msg = Msg & Chr(13) & "Se não, clique no botão não e escolha outro número, "
                Msg = Msg & "o número sugerido é " & NP
                If MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "ATENÇÃO!") = vbNo Then Exit Sub
            End If

            'calcula o tempo da PRG '************************************************************************
            Try
                ' Seconds are summed per operation. The listed operations add a fixed 300 s each.
                ' The time-based ones take minutes from Varchar_9 (or Varchar_8 for LAVAGEM
                ' CONTINUA TEMPO) times 60. GRADIENTE adds Varchar_8 divided by Varchar_9. For
                ' example, two ENCHE MAQUINA steps plus a PATAMAR with Varchar_9 = "30" give 300 +
                ' 300 + 1800 = 2400 s.
                Sql = "SELECT Varchar_7, Varchar_8, Varchar_9, Varchar_10, Varchar_11, Varchar_12, Varchar_17 " _
                    & "FROM tbprograma_temporaria;"
                ' rst may still be open from the number check, since State 1 means open.
                If rst.State = 1 Then rst.Close()
                rst.Open(Sql, BD_Tint.oConn)
                Dim TempoS As Integer = 0
                Dim Vaz As Double = 0, Rec As Double = 0, VR As Double = 0
                Dim Operacao As String
                Do While rst.EOF = False
                    Operacao = rst.Fields("Varchar_17").Value.ToString
                    Select Case Operacao
                        Case "ENCHE MAQUINA", "DESCARGA MAQUINA", "TANQUE AUXILIAR PARA A MAQUINA", "BUSCA COSTURA",
                             "INJEÇÃO DOSADOR 1", "INJEÇÃO DOSADOR 2", "RECIRCULO DOSADOR 1", "RECIRCULO DOSADOR 2",
                             "AQUECIMENTO DIRETO", "RESFRIAMENTO DIRETO", "LAVAGEM CONTINUA VOLUME",
                             "VAI_PARA_PASSO"
                            TempoS = TempoS + 300
                        Case "GRAUS POR TEMPO AQUECE", "GRAUS POR TEMPO RESFRIA"
                            TempoS = TempoS + CInt(rst.Fields("Varchar_9").Value.ToString) * 60
                        Case "GRADIENTE"
                            ' Dots are replaced by commas before the String-to-Double conversion.
                            ' For example, 80 over 2 adds 40 s. A non-positive divisor yields 0
                            ' instead of a division.
                            Vaz = rst.Fields("Varchar_8").Value.ToString.Replace(".", ",")
                            Rec = rst.Fields("Varchar_9").Value.ToString.Replace(".", ",")
                            If Rec <= 0 Then
                                VR = 0
                            Else
                                VR = (Vaz / Rec)
                            End If
                            TempoS = TempoS + CInt(VR)
                        Case "PATAMAR", "DOSAGEM DOSADOR 1", "DOSAGEM DOSADOR 2"
                            TempoS = TempoS + CInt(rst.Fields("Varchar_9").Value.ToString) * 60
                        Case "LAVAGEM CONTINUA TEMPO"
                            TempoS = TempoS + CInt(rst.Fields("Varchar_8").Value.ToString) * 60
                    End Select
                    rst.MoveNext()
                Loop
                'Formata e salva o tempo em hora.. min..sec...
                Dim Final As String = "00H:00M:00S"
                ' Final receives the formatted total, which is then written to Varchar_5 of every
                ' working row.
                HMS.SFormata_Segundos_Em_HMS(TempoS, 0, "00H", 0, "00M", 0, "00S", Final)
                Sql = "UPDATE tbprograma_temporaria SET Varchar_5 = '" & Final & "';"
                BD_Tint.oConn.Execute(Sql)
            Catch ex As Exception
                ' A failure while timing only records Erro, and the save goes on without an
                ' updated duration.
                Erro = ex.Message
            End Try

            'atualiza o banco de dados
            '*********************************************************
            Sql = "DELETE FROM tbprogramas WHERE Int_3 = " & TXT_Numero_Programa.Text & ";"
            ' Deleting before inserting matters when overwriting. A stored program with more steps
            ' than the working copy would otherwise keep its extra rows.
            If Config_Boole(33) = True Then
                Call SConexao_BD_Bridador_Abre()
                BD_Bridador.oConn.Execute(Sql)
            Else
                BD_Tint.oConn.Execute(Sql)
            End If

            ' The timing recordset is closed so that rst can be reused to read all working rows
            ' for copying.
            rst.Close()
            Sql = "SELECT * FROM tbprograma_temporaria;"
            rst.Open(Sql, BD_Tint.oConn)

            Do While rst.EOF = False
                ' One INSERT … SET statement is built per working row. It holds Int_1, Boole_1 and
                ' Varchar_1, then Int_j, Varchar_j and Boole_j for j from 2 to 30. Int and Boole
                ' values are concatenated unquoted, and text values are escaped like above.
                Sql = "INSERT tbprogramas SET"
                Sql = Sql & " Int_1 = " & rst.Fields("Int_1").Value
                Sql = Sql & ", Boole_1 = " & rst.Fields("Boole_1").Value
                Sql = Sql & ", Varchar_1 = '" & Replace(Replace(rst.Fields("Varchar_1").Value.ToString, "\", "\\"), "'", "''") & "'"


                For j As Integer = 2 To 30
                    Dim CampoVal As String

                    CampoVal = "Int_" & j
                    Sql = Sql & ", " & CampoVal & " = " & rst.Fields(CampoVal).Value
                    CampoVal = "Varchar_" & j
                    Sql = Sql & ", " & CampoVal & " = '" & Replace(Replace(rst.Fields(CampoVal).Value.ToString, "\", "\\"), "'", "''") & "'"
                    CampoVal = "Boole_" & j
                    Sql = Sql & ", " & CampoVal & " = " & rst.Fields(CampoVal).Value
                Next
                Sql = Sql & ";"
                If Config_Boole(33) = True Then
                    Call SConexao_BD_Bridador_Abre()
                    BD_Bridador.oConn.Execute(Sql)
                Else
                    BD_Tint.oConn.Execute(Sql)
                End If
                rst.MoveNext()
            Loop
            ' The grid and tree are rebuilt from the new data, and the second root node is
            ' expanded.
            Call SDTGVW_PRG()
            Call SPreenche_trvw_Edita_Programa()
            Trvw_Edita_Programa.Nodes.Item(1).Expand()
        Catch ex As Exception
            MsgBox("Falha sub Btn_Programa_Salvar_Click " & ex.Message)
        Finally
            If rst.State = 1 Then rst.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the program numbered NPrg from tbprogramas after confirmation, keeping at least one
    ''' program.
    ''' </summary>
    Private Sub TOOL_Prog_Excluir_Click(sender As Object, e As EventArgs) Handles TOOL_Prog_Exclui.Click
        Dim rst As New ADODB.Recordset
        Try
            If Config_Boole(33) = True Then
                Call SConexao_BD_Bridador_Abre()
                rst.Open("SELECT Int_3 FROM tbprogramas GROUP BY Int_3;", BD_Bridador.oConn)
            Else
                rst.Open("SELECT Int_3 FROM tbprogramas GROUP BY Int_3;", BD_Tint.oConn)
            End If

            ' The query groups by Int_3, so RecordCount counts distinct program numbers. When only
            ' one remains, the handler quietly does nothing.
            If rst.RecordCount = 1 Then Exit Sub
            If MsgBox("Deseja excluir o programa " & NPrg & " ?", MsgBoxStyle.Question + vbYesNo, "ATENÇÃO!") = vbNo Then Exit Sub

            Sql = "DELETE FROM tbprogramas WHERE Int_3 = " & NPrg & ";"
            If Config_Boole(33) = True Then
                ' The BD_Bridador connection was already opened earlier in this handler, so it is
                ' not reopened here.
                BD_Bridador.oConn.Execute(Sql)
            Else
                BD_Tint.oConn.Execute(Sql)
            End If

            Call SDTGVW_PRG()
        Catch ex As Exception
            Erro = ex.Message
            MsgBox("Falha sub TOOL_Prog_Excluir_Click " & ex.Message)
        Finally
            If rst.State = 1 Then rst.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Editing replaces whatever is in the editor, so the operator must confirm before SEditar
    ''' runs.
    ''' </summary>
    Private Sub TOOL_Prog_Edita_Click(sender As Object, e As EventArgs) Handles TOOL_Prog_Edita.Click
        If MsgBox("O programa que esta sendo editado será perdido, continua?", MsgBoxStyle.Question + vbYesNo, "ATENÇÃO!") = vbNo Then Exit Sub
        Call SEditar()
    End Sub
End Class

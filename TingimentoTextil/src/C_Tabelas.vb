''' <summary>
''' Keeps the tboperacoes table in step with a fixed list of operation names and their groups, and
''' C_Tabelas itself has no members. Verifica_Operacoes_Validas fills the two parallel arrays,
''' deletes rows whose Descricao is outside the list, inserts listed names that are missing, then
''' refreshes the operations configuration screen. Both database passes use BD_Tint.oConn, which
''' must already be open, and each pass catches its own exceptions into Erro, so the next step still
''' runs.
''' </summary>
Public Class C_Tabelas

End Class
Public Class C_Tabela_Operacoes
    ''' <summary>
    ''' Holds the valid operation names at indices 0 to 50. The database passes read only indices 0
    ''' to N_Operacoes.
    ''' </summary>
    Dim Operacoes_Validas(50) As String
    Dim Grupos(50) As String
    ''' <summary>
    ''' This is the inclusive last index for both loops, so 34 covers indices 0 to 34, which is 35
    ''' names. A value above 50 would index past the arrays and raise an exception inside the
    ''' passes.
    ''' </summary>
    Dim N_Operacoes As Byte = 34 'indice da ultima operação valida
    Dim Existe_Operacao As Boolean = False
    Dim Sql As String = String.Empty
    ''' <summary>
    ''' Keeps the message of the last exception caught by either pass. It is never cleared, so an
    ''' old message can remain after a later success.
    ''' </summary>
    Dim Erro As String = String.Empty

    Sub Verifica_Operacoes_Validas()

        ' The arrays must be filled first, because both database passes compare against them.
        Monta_array()
        Deleta_Operacoes()
        S_Insere_Operacoes()
        'Atualiza a lista de operação para definir grupo como filtro
        Nome_das_Operacoes.SAtualiza_Tela_Config_Operacoes()
    End Sub

    ''' <summary>
    ''' Reads every description in tboperacoes and deletes each one that equals none of the listed
    ''' names.
    ''' </summary>
    Private Sub Deleta_Operacoes()
        Dim oRs As New ADODB.Recordset

        Try
            Sql = "SELECT Descricao FROM tboperacoes ORDER BY Descricao ASC;"
            oRs.Open(Sql, BD_Tint.oConn)

            ' An empty table has nothing to delete, and Finally still closes the recordset.
            If oRs.EOF Or oRs.BOF Then
                Exit Sub
            End If

            oRs.MoveFirst()
            For i = 0 To oRs.RecordCount - 1

                Existe_Operacao = False
                For y = 0 To N_Operacoes
                    If oRs.Fields(0).Value = Operacoes_Validas(y) Then
                        Existe_Operacao = True
                        Exit For
                    End If
                Next

                If Not Existe_Operacao Then
                    ' The parameterized DELETE removes every row with that description at once. A
                    ' later copy of the same name in the recordset runs the delete again and
                    ' matches no rows.
                    Sql = "DELETE FROM tboperacoes WHERE Descricao=?"
                    Dim Cmd As New ADODB.Command
                    Cmd.ActiveConnection = BD_Tint.oConn
                    Cmd.CommandText = Sql
                    Cmd.Parameters.Append(Cmd.CreateParameter("Descricao", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, oRs.Fields(0).Value))
                    Cmd.Execute()
                End If
                oRs.MoveNext()

            Next

        Catch ex As Exception
            ' The error is only stored, not shown. A failed delete leaves the table partly
            ' processed, and the insert pass still runs afterwards.
            Erro = ex.Message
        Finally
            If oRs.State = ADODB.ObjectStateEnum.adStateOpen Then oRs.Close()
        End Try
    End Sub

    ''' <summary>
    ''' For each listed name, rewinds the recordset and searches it, then inserts a name that is not
    ''' found with its group and Ativo=0. For example, if the table holds only PATAMAR, index 25
    ''' matches and the other 34 names are inserted.
    ''' </summary>
    Private Sub S_Insere_Operacoes()
        Dim oRs1 As New ADODB.Recordset

        Try

            Sql = "SELECT Descricao FROM tboperacoes ORDER BY Descricao ASC"

            oRs1.Open(Sql, BD_Tint.oConn)

            ' Computed once before the loop. On an empty table MoveFirst is skipped, the inner
            ' loop runs zero times, and every listed name is inserted.
            Dim Tabela_Vazia As Boolean = oRs1.EOF Or oRs1.BOF

            For i = 0 To N_Operacoes
                Existe_Operacao = False
                ' Rewinds because the previous inner search left the cursor where it stopped.
                If Not Tabela_Vazia Then oRs1.MoveFirst()
                For y = 0 To oRs1.RecordCount - 1


                    If Operacoes_Validas(i) = oRs1.Fields(0).Value Then
                        Existe_Operacao = True
                        Exit For
                    End If
                    oRs1.MoveNext()
                Next

                If Not Existe_Operacao Then
                    'insere um novo
                    Sql = "INSERT tboperacoes SET Descricao=?, Grupo=?, Ativo=0"
                    ' Uses MySQL's INSERT ... SET form. Its two ? marks take the parameters in
                    ' append order: name, then group.
                    Dim Cmd As New ADODB.Command
                    Cmd.ActiveConnection = BD_Tint.oConn
                    Cmd.CommandText = Sql
                    Cmd.Parameters.Append(Cmd.CreateParameter("Descricao", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, Operacoes_Validas(i)))
                    ' The group comes from the same index as the name, so the two arrays must stay
                    ' aligned.
                    Cmd.Parameters.Append(Cmd.CreateParameter("Grupo", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, Grupos(i)))
                    Cmd.Execute()
                End If

            Next

        Catch ex As Exception
            ' Unlike the delete pass, this failure is also shown in a message box.
            Erro = ex.Message
            MsgBox(Erro)
        Finally
            If oRs1.State = ADODB.ObjectStateEnum.adStateOpen Then oRs1.Close()
        End Try
    End Sub

    Private Sub Monta_array()
        'OBJETIVO = monta a Tabela de Operações Validas

        Operacoes_Validas(0) = "ABRE RESPIRO"
        Grupos(0) = "MAQUINA"
        Operacoes_Validas(1) = "AQUECE TANQUE AUXILIAR"
        Grupos(1) = "TANQUE AUXILIAR"
        Operacoes_Validas(2) = "AQUECIMENTO DIRETO"
        Grupos(2) = "TEMPERATURA"
        Operacoes_Validas(3) = "BUSCA COSTURA"
        Grupos(3) = "MAQUINA"
        Operacoes_Validas(4) = "CARREGA PARTIDA"
        Grupos(4) = "MAQUINA"
        Operacoes_Validas(5) = "DENTRO-FORA/FORA-DENTRO" 'MANTER O ERRO OU ACERTO DE "DENTRO_FORA"
        Grupos(5) = "MAQUINA"
        Operacoes_Validas(6) = "DESCARGA MAQUINA"
        Grupos(6) = "MAQUINA"
        Operacoes_Validas(7) = "DOSAGEM DOSADOR 1"
        Grupos(7) = "DOSADOR 1"
        Operacoes_Validas(8) = "DOSAGEM DOSADOR 2"
        Grupos(8) = "DOSADOR 2"
        Operacoes_Validas(9) = "ENCHE DOSADOR 1 AGUA FRIA"
        Grupos(9) = "DOSADOR 1"
        Operacoes_Validas(10) = "ENCHE DOSADOR 1 RETORNO"
        Grupos(10) = "DOSADOR 1"
        Operacoes_Validas(11) = "ENCHE DOSADOR 2 AGUA FRIA"
        Grupos(11) = "DOSADOR 2"
        Operacoes_Validas(12) = "ENCHE DOSADOR 2 RETORNO"
        Grupos(12) = "DOSADOR 2"
        Operacoes_Validas(13) = "ENCHE MAQUINA"
        Grupos(13) = "MAQUINA"
        Operacoes_Validas(14) = "ENCHE TANQUE AUXILIAR"
        Grupos(14) = "TANQUE AUXILIAR"
        Operacoes_Validas(15) = "EXTRACAO"
        Grupos(15) = "MAQUINA"
        Operacoes_Validas(16) = "FECHA RESPIRO"
        Grupos(16) = "MAQUINA"
        Operacoes_Validas(17) = "GRADIENTE"
        Grupos(17) = "TEMPERATURA"
        Operacoes_Validas(18) = "GRAUS POR TEMPO AQUECE"
        Grupos(18) = "TEMPERATURA"
        Operacoes_Validas(19) = "GRAUS POR TEMPO RESFRIA"
        Grupos(19) = "TEMPERATURA"
        ' Accented names like this one must match the stored Descricao exactly. A stored variant
        ' would be deleted by the first pass and then reinserted by the second.
        Operacoes_Validas(20) = "INJEÇÃO DOSADOR 1"
        Grupos(20) = "DOSADOR 1"
        Operacoes_Validas(21) = "INJEÇÃO DOSADOR 2"
        Grupos(21) = "DOSADOR 2"
        Operacoes_Validas(22) = "LAVAGEM CONTINUA TEMPO"
        Grupos(22) = "MAQUINA"
        Operacoes_Validas(23) = "LAVAGEM CONTINUA VOLUME"
        Grupos(23) = "MAQUINA"
        Operacoes_Validas(24) = "LIMPEZA DE TETO"
        Grupos(24) = "MAQUINA"
        Operacoes_Validas(25) = "PATAMAR"
        Grupos(25) = "TEMPERATURA"
        Operacoes_Validas(26) = "RECIRCULO DOSADOR 1"
        Grupos(26) = "DOSADOR 1"
        Operacoes_Validas(27) = "RECIRCULO DOSADOR 2"
        Grupos(27) = "DOSADOR 2"
        Operacoes_Validas(28) = "VAI_PARA_PASSO"
        Grupos(28) = "MAQUINA"
        Operacoes_Validas(29) = "RESFRIAMENTO DIRETO"
        Grupos(29) = "TEMPERATURA"
        Operacoes_Validas(30) = "TANQUE AUXILIAR PARA A MAQUINA"
        Grupos(30) = "TANQUE AUXILIAR"
        Operacoes_Validas(31) = "TRANSFERENCIA DOSADOR 1 OU 2 PARA TANQUE AUXILIAR"
        Grupos(31) = "TANQUE AUXILIAR"
        Operacoes_Validas(32) = "VELOCIDADE BOMBA CIRCULACAO"
        Grupos(32) = "MAQUINA"
        Operacoes_Validas(33) = "VELOCIDADE MOLINELOS INT."
        Grupos(33) = "MAQUINA"
        Operacoes_Validas(34) = "RESFRIAMENTO POR TEMPO"
        Grupos(34) = "TEMPERATURA"

        ' Indices 35 to 50 hold empty names with group MAQUINA. They lie beyond N_Operacoes, so
        ' neither pass reads them.
        Operacoes_Validas(35) = ""
        Grupos(35) = "MAQUINA"
        Operacoes_Validas(36) = ""
        Grupos(36) = "MAQUINA"
        Operacoes_Validas(37) = ""
        Grupos(37) = "MAQUINA"
        Operacoes_Validas(38) = ""
        Grupos(38) = "MAQUINA"
        Operacoes_Validas(39) = ""
        Grupos(39) = "MAQUINA"
        Operacoes_Validas(40) = ""
        Grupos(40) = "MAQUINA"
        Operacoes_Validas(41) = ""
        Grupos(41) = "MAQUINA"
        Operacoes_Validas(42) = ""
        Grupos(42) = "MAQUINA"
        Operacoes_Validas(43) = ""
        Grupos(43) = "MAQUINA"
        Operacoes_Validas(44) = ""
        Grupos(44) = "MAQUINA"
        Operacoes_Validas(45) = ""
        Grupos(45) = "MAQUINA"
        Operacoes_Validas(46) = ""
        Grupos(46) = "MAQUINA"
        Operacoes_Validas(47) = ""
        Grupos(47) = "MAQUINA"
        Operacoes_Validas(48) = ""
        Grupos(48) = "MAQUINA"
        Operacoes_Validas(49) = ""
        Grupos(49) = "MAQUINA"
        Operacoes_Validas(50) = ""
        Grupos(50) = "MAQUINA"

    End Sub

End Class

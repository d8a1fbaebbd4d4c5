''' <summary>
''' Saves a set of machine, cycle and dosing values to the tbretentivos table through BD_Tint.oConn
''' and reads them back later into the same places. SSalva_Retentivos collects values from this
''' class and from objects such as PUBLICA, Secador, Molinelos and IHM, and builds one UPDATE
''' statement from them. SResgata_Retentivos reads the same columns back into the same targets. The
''' two methods share a fixed column map of Int_n, Boole_n and Varchar_n, so adding or moving a
''' value means changing both methods in step. Either method catches its own errors and keeps only
''' the message in Erro.
''' </summary>
Public Class C_Retentivos

    ''' <summary>
    ''' Holds the text of the last UPDATE that ran without error. It starts empty, so the first save
    ''' always executes.
    ''' </summary>
    Private sql_Diferente As String = String.Empty
    Public Num_Anterior_Prepara_Tanque_WAPI As Integer
    Public Num_Atual_Prepara_Tanque_WAPI As Integer
    Public Confirma_Misto As Integer
    Public Confirma_Misto_Recirculo As Integer
    Public Grupo_Produtos_WAPI As String = String.Empty
    ''' <summary>
    ''' The setpoint fields in liters and the pump, absorption and bath-ratio fields keep one
    ''' decimal place through a save and restore, because they are stored as whole numbers scaled by
    ''' 10.
    ''' </summary>
    Public Dosador1_SP_Litros As Double
    Public Dosador1_OPERACAO_Agua_Limpa_Iniciada As Boolean
    Public Dosador1_OPERACAO_Retorno_Iniciada As Boolean
    Public Dosador1_Tempo_Decorrido_Dosagem As Integer
    Public Dosador1_Litros_Inicial As Integer
    Public Dosador2_SP_Litros As Double
    Public Dosador2_OPERACAO_Agua_Limpa_Iniciada As Boolean
    Public Dosador2_OPERACAO_Retorno_Iniciada As Boolean
    Public Dosador2_Tempo_Decorrido_Dosagem As Integer
    Public Dosador2_Litros_Inicial As Integer
    Public Passo_Bomba_RPM_KGFCM2_FD As Double
    Public Passo_Bomba_RPM_KGFCM2_DF As Double
    Public Absorcao_Primeira As Double
    Public Absorcao_Demais As Double
    Public Enche_Rel_Banho_Partida As Double
    Public Horas_Tryal As Integer
    Public Versao_Tryal As Boolean
    Public Nivel_Fixo_1 As Boolean
    Public Nivel_Fixo_2 As Boolean
    Public Nivel_Fixo_3 As Boolean
    Public Nivel_Fixo_4 As Boolean


    ''' <summary>
    ''' Working buffer for the statement being built; it is rebuilt from scratch on every save.
    ''' </summary>
    Private Sql As String = String.Empty
    ''' <summary>
    ''' Receives the message of the most recent exception caught by either method; the exception is
    ''' not rethrown.
    ''' </summary>
    Private Erro As String = String.Empty


    ''' <summary>
    ''' Writes every current value in one statement. No condition is added after the SET list, so
    ''' the UPDATE applies to every row the table holds.
    ''' </summary>
    Public Sub SSalva_Retentivos()
        Try
            Sql = "UPDATE tbretentivos SET"
            ' Numbers and Booleans are joined straight into the SQL text, so each value appears in
            ' its plain string form.
            Sql &= " Int_1 = " & PUBLICA.Molinelo_1_MPM_Potel
            Sql &= ", Int_2 = " & PUBLICA.Molinelo_2_MPM_Potel
            Sql &= ", Int_3 = " & Bomba_RPM_Saida
            Sql &= ", Int_4 = " & PUBLICA.Passo_Tq_Auxiliar_Aquecimento_Graus
            Sql &= ", Int_5 = " & PUBLICA.Passo_Anterior_Inicio_Do_Passo
            Sql &= ", Int_6 = " & PUBLICA.Passo_Atual
            Sql &= ", Int_7 = " & PUBLICA.lcont_Lavagem_Continua_Tempo.Segundos
            Sql &= ", Int_8 = " & Enche_Maquina.Numero_Enche_Maquina_No_Ciclo
            Sql &= ", Int_9 = " & PUBLICA.Porcent_Potel_Ventilador
            Sql &= ", Int_10 = " & PUBLICA.Peso_Partida
            Sql &= ", Int_11 = " & PUBLICA.Enche_Maquina_Volume
            Sql &= ", Int_12 = " & PUBLICA.Molinelos_MPM_Partida
            Sql &= ", Int_13 = " & PUBLICA.Bomba_Circulacao_Rpm_Partida
            '---ESSE PARÂMETRO ESTAVA SENDO USADO PARA NÂO ABRIR AS 3 VÁLVULAS DO ÁGUA QUENTE+RECIRCULO
            Sql &= " ,Int_14 = 0"
            Sql &= ", Int_15 = " & PUBLICA.Partida_Nivel_Enchimento
            Sql &= ", Int_16 = " & PUBLICA.Passo_Tempo_DF
            Sql &= ", Int_17 = " & PUBLICA.Passo_Tempo_FD
            Sql &= ", Int_18 = " & Dosador1_Tempo_Decorrido_Dosagem
            Sql &= ", Int_19 = " & Secador.RPM_Secador
            Sql &= ", Int_20 = " & PUBLICA.Tempo_Decorrido_Patamar
            Sql &= ", Int_21 = " & PUBLICA.Tempo_Decorrido_Passo
            Sql &= ", Int_22 = " & PUBLICA.Tempo_Decorrido_Ciclo
            Sql &= ", Int_23 = " & PUBLICA.Tempo_Decorrido_Dosagem
            Sql &= ", Int_24 = " & Secador.Graus_Dif_Secador
            Sql &= ", Int_25 = " & Secador.Min_Extracao_Secador
            Sql &= ", Int_26 = " & Secador.Graus_Max_Secador
            Sql &= ", Int_27 = " & PUBLICA.Molinelo_3_MPM_Potel
            Sql &= ", Int_28 = " & PUBLICA.Molinelo_4_MPM_Potel
            Sql &= ", Int_29 = " & Num_Atual_Prepara_Tanque_WAPI
            Sql &= ", Int_30 = " & Num_Anterior_Prepara_Tanque_WAPI
            Sql &= ", Int_31 = " & Confirma_Misto
            Sql &= ", Int_32 = " & PUBLICA.Modo_Confirma_Dosador
            Sql &= ", Int_33 = " & Confirma_Misto_Recirculo
            Sql &= ", Int_34 = " & Dosador1_Litros_Inicial
            Sql &= ", Int_35 = " & Dosador2_Litros_Inicial
            Sql &= ", Int_36 = " & PUBLICA.Passo_Dosador_1_Enche_Volume
            Sql &= ", Int_37 = " & PUBLICA.Passo_Operacao_Enche_Dosador2_Volume
            Sql &= ", Int_38 = " & Horas_Tryal
            Sql &= ", Int_39 = " & Divisao.N_Divisao
            ' Doubles are scaled by 10 and rounded by CInt, which rounds halves to even. For
            ' example, 7.25 becomes 72.5, then 72, and is restored as 7.2.
            Sql &= ", Int_40 = " & CInt(Dosador1_SP_Litros * 10)
            Sql &= ", Int_41 = " & CInt(Dosador2_SP_Litros * 10)
            Sql &= ", Int_42 = " & CInt(Passo_Bomba_RPM_KGFCM2_FD * 10)
            Sql &= ", Int_43 = " & CInt(Passo_Bomba_RPM_KGFCM2_DF * 10)
            Sql &= ", Int_44 = " & CInt(Absorcao_Primeira * 10)
            Sql &= ", Int_45 = " & CInt(Absorcao_Demais * 10)
            Sql &= ", Int_46 = " & CInt(Enche_Rel_Banho_Partida * 10)

            ' Concatenating a Boolean yields the text True or False in the statement. The restore
            ' relies on the database returning these columns as values that convert back to
            ' Boolean.
            Sql &= ", Boole_1 = " & Molinelo_BTN_Frm_Frente(1)
            Sql &= ", Boole_2 = " & Molinelo_BTN_Frm_Frente(2)
            Sql &= ", Boole_3 = " & PUBLICA.Frm_Botao_Busca_Costura
            Sql &= ", Boole_4 = " & Bomba_Liga(2)
            Sql &= ", Boole_5 = " & PUBLICA.Programas_False_Partidas_True
            Sql &= ", Boole_6 = " & PUBLICA.Intervencao
            Sql &= ", Boole_7 = " & PUBLICA.CICLO_STATUS_LIGADO
            Sql &= ", Boole_8 = " & IHM.Pn_Dosador1_Visivel
            Sql &= ", Boole_9 = " & IHM.Pn_Dosador2_Visivel
            Sql &= ", Boole_10 = " & Dosador2_OPERACAO_Retorno_Iniciada
            Sql &= ", Boole_11 = " & PUBLICA.Jato_Longo_True_Curto_False
            Sql &= ", Boole_12 = " & PUBLICA.Enche_Maquina_Memoria_Fio
            Sql &= ", Boole_13 = " & Intervencao.Memoria_Intervencao_Injeta_No_Enche_Maquina
            Sql &= ", Boole_14 = " & PUBLICA.Maquina_Nivel_De_Trabalho
            Sql &= ", Boole_15 = " & Dosador2_OPERACAO_Agua_Limpa_Iniciada
            Sql &= ", Boole_16 = " & Dosador1_OPERACAO_Retorno_Iniciada
            Sql &= ", Boole_17 = " & Molinelos.Partida_Inicio
            Sql &= ", Boole_18 = " & PUBLICA.Memoria_Primeiro_Enchimento
            Sql &= ", Boole_19 = " & Secador.Extraiu
            Sql &= ", Boole_20 = " & Molinelo_BTN_Frm_Frente(3)
            Sql &= ", Boole_21 = " & Molinelo_BTN_Frm_Frente(4)
            Sql &= ", Boole_22 = " & Dosador1_OPERACAO_Agua_Limpa_Iniciada
            Sql &= ", Boole_23 = " & Manutencao.Maquina_Em_Manutencao
            Sql &= ", Boole_24 = " & Nivel_Fixo_1
            Sql &= ", Boole_25 = " & Nivel_Fixo_2
            Sql &= ", Boole_26 = " & Nivel_Fixo_3
            Sql &= ", Boole_27 = " & Nivel_Fixo_4


            ' Each single quote in the text is doubled so it stays inside the SQL literal. For
            ' example, a'b is written as 'a''b'.
            Sql &= ", Varchar_1 = '" & Replace(Grupo_Produtos_WAPI, "'", "''") & "'"
            Sql &= ", Varchar_2 = '" & Replace(PUBLICA.Dosador_1_Tarefa, "'", "''") & "'"
            Sql &= ", Varchar_3 = '" & Replace(PUBLICA.Dosador_2_Tarefa, "'", "''") & "'"
            Sql &= ", Varchar_4 = '" & Replace(PUBLICA.Partida, "'", "''") & "'"
            Sql &= ", Varchar_5 = '" & Replace(PUBLICA.Jato_Partida, "'", "''") & "'"
            Sql &= ", Varchar_6 = '" & Replace(Status_Ciclo.Partida, "'", "''") & "'"
            Sql &= ";"

            ' Skips the database call when nothing has changed since the last successful save, so
            ' repeated calls with the same values cost no write.
            If sql_Diferente <> Sql Then
                BD_Tint.oConn.Execute(Sql)
            End If
            ' This line is reached only after Execute succeeds. If Execute throws, the old text is
            ' kept and the next call tries the write again even when the values are unchanged.
            sql_Diferente = Sql
        Catch ex As Exception
            ' A failed save leaves the table as it was. Only the message is kept, and the caller
            ' is not told.
            Erro = ex.Message

        End Try

    End Sub
    ''' <summary>
    ''' Restores the values written by SSalva_Retentivos in the same column order. The assignments
    ''' run one by one, so an exception partway through leaves the earlier targets restored and the
    ''' later ones untouched. In that case the closing flags, including IHM.Retentivos_Resgatados,
    ''' are not set.
    ''' </summary>
    Public Sub SResgata_Retentivos()
        Dim oRs As New ADODB.Recordset
        Try
            ' Fields are read from the current record, which is the first row returned, with no
            ' check for an empty result. If the table has no rows, the first field read fails and
            ' the catch ends the restore before any value is set.
            oRs.Open("SELECT * FROM tbretentivos;", BD_Tint.oConn)

            PUBLICA.Molinelo_1_MPM_Potel = oRs.Fields("Int_1").Value
            PUBLICA.Molinelo_2_MPM_Potel = oRs.Fields("Int_2").Value
            Bomba_RPM_Saida = oRs.Fields("Int_3").Value
            PUBLICA.Passo_Tq_Auxiliar_Aquecimento_Graus = oRs.Fields("Int_4").Value
            PUBLICA.Passo_Anterior_Inicio_Do_Passo = oRs.Fields("Int_5").Value
            PUBLICA.Passo_Atual = oRs.Fields("Int_6").Value
            PUBLICA.lcont_Lavagem_Continua_Tempo.Segundos = oRs.Fields("Int_7").Value
            Enche_Maquina.Numero_Enche_Maquina_No_Ciclo = oRs.Fields("Int_8").Value
            PUBLICA.Porcent_Potel_Ventilador = oRs.Fields("Int_9").Value
            PUBLICA.Peso_Partida = oRs.Fields("Int_10").Value
            PUBLICA.Enche_Maquina_Volume = oRs.Fields("Int_11").Value
            PUBLICA.Molinelos_MPM_Partida = oRs.Fields("Int_12").Value
            PUBLICA.Bomba_Circulacao_Rpm_Partida = oRs.Fields("Int_13").Value
            ' Int_14 is not read back; the save always writes it as 0.
            PUBLICA.Partida_Nivel_Enchimento = oRs.Fields("Int_15").Value
            PUBLICA.Passo_Tempo_DF = oRs.Fields("Int_16").Value
            PUBLICA.Passo_Tempo_FD = oRs.Fields("Int_17").Value
            Dosador1_Tempo_Decorrido_Dosagem = oRs.Fields("Int_18").Value
            Secador.RPM_Secador = oRs.Fields("Int_19").Value
            PUBLICA.Tempo_Decorrido_Patamar = oRs.Fields("Int_20").Value
            PUBLICA.Tempo_Decorrido_Passo = oRs.Fields("Int_21").Value
            PUBLICA.Tempo_Decorrido_Ciclo = oRs.Fields("Int_22").Value
            PUBLICA.Tempo_Decorrido_Dosagem = oRs.Fields("Int_23").Value
            Secador.Graus_Dif_Secador = oRs.Fields("Int_24").Value
            Secador.Min_Extracao_Secador = oRs.Fields("Int_25").Value
            Secador.Graus_Max_Secador = oRs.Fields("Int_26").Value
            PUBLICA.Molinelo_3_MPM_Potel = oRs.Fields("Int_27").Value
            PUBLICA.Molinelo_4_MPM_Potel = oRs.Fields("Int_28").Value
            Num_Atual_Prepara_Tanque_WAPI = oRs.Fields("Int_29").Value
            Num_Anterior_Prepara_Tanque_WAPI = oRs.Fields("Int_30").Value
            Confirma_Misto = oRs.Fields("Int_31").Value
            PUBLICA.Modo_Confirma_Dosador = oRs.Fields("Int_32").Value
            Confirma_Misto_Recirculo = oRs.Fields("Int_33").Value
            Dosador1_Litros_Inicial = oRs.Fields("Int_34").Value
            Dosador2_Litros_Inicial = oRs.Fields("Int_35").Value
            PUBLICA.Passo_Dosador_1_Enche_Volume = oRs.Fields("Int_36").Value
            PUBLICA.Passo_Operacao_Enche_Dosador2_Volume = oRs.Fields("Int_37").Value
            Horas_Tryal = oRs.Fields("Int_38").Value
            Divisao.N_Divisao = oRs.Fields("Int_39").Value

            ' Reverses the scaling by 10 used on save, so a stored 72 becomes 7.2.
            Dosador1_SP_Litros = CDbl(oRs.Fields("Int_40").Value) / 10
            Dosador2_SP_Litros = CDbl(oRs.Fields("Int_41").Value) / 10
            Passo_Bomba_RPM_KGFCM2_FD = CDbl(oRs.Fields("Int_42").Value) / 10
            Passo_Bomba_RPM_KGFCM2_DF = CDbl(oRs.Fields("Int_43").Value) / 10
            Absorcao_Primeira = CDbl(oRs.Fields("Int_44").Value) / 10
            Absorcao_Demais = CDbl(oRs.Fields("Int_45").Value) / 10
            Enche_Rel_Banho_Partida = CDbl(oRs.Fields("Int_46").Value) / 10

            ' These Boolean columns go back into the same array slots and flags that the save read
            ' from, including slots 3 and 4 of Molinelo_BTN_Frm_Frente, which come from Boole_20
            ' and Boole_21.
            Molinelo_BTN_Frm_Frente(1) = oRs.Fields("Boole_1").Value
            Molinelo_BTN_Frm_Frente(2) = oRs.Fields("Boole_2").Value
            PUBLICA.Frm_Botao_Busca_Costura = oRs.Fields("Boole_3").Value
            Bomba_Liga(2) = oRs.Fields("Boole_4").Value
            PUBLICA.Programas_False_Partidas_True = oRs.Fields("Boole_5").Value
            PUBLICA.Intervencao = oRs.Fields("Boole_6").Value
            PUBLICA.CICLO_STATUS_LIGADO = oRs.Fields("Boole_7").Value
            IHM.Pn_Dosador1_Visivel = oRs.Fields("Boole_8").Value
            IHM.Pn_Dosador2_Visivel = oRs.Fields("Boole_9").Value
            Dosador2_OPERACAO_Retorno_Iniciada = oRs.Fields("Boole_10").Value
            PUBLICA.Jato_Longo_True_Curto_False = oRs.Fields("Boole_11").Value
            PUBLICA.Enche_Maquina_Memoria_Fio = oRs.Fields("Boole_12").Value
            Intervencao.Memoria_Intervencao_Injeta_No_Enche_Maquina = oRs.Fields("Boole_13").Value
            PUBLICA.Maquina_Nivel_De_Trabalho = oRs.Fields("Boole_14").Value
            Dosador2_OPERACAO_Agua_Limpa_Iniciada = oRs.Fields("Boole_15").Value
            Dosador1_OPERACAO_Retorno_Iniciada = oRs.Fields("Boole_16").Value
            Molinelos.Partida_Inicio = oRs.Fields("Boole_17").Value
            PUBLICA.Memoria_Primeiro_Enchimento = oRs.Fields("Boole_18").Value
            Secador.Extraiu = oRs.Fields("Boole_19").Value
            Molinelo_BTN_Frm_Frente(3) = oRs.Fields("Boole_20").Value
            Molinelo_BTN_Frm_Frente(4) = oRs.Fields("Boole_21").Value
            Dosador1_OPERACAO_Agua_Limpa_Iniciada = oRs.Fields("Boole_22").Value
            Manutencao.Maquina_Em_Manutencao = oRs.Fields("Boole_23").Value
            Nivel_Fixo_1 = oRs.Fields("Boole_24").Value
            Nivel_Fixo_2 = oRs.Fields("Boole_25").Value
            Nivel_Fixo_3 = oRs.Fields("Boole_26").Value
            Nivel_Fixo_4 = oRs.Fields("Boole_27").Value


            ' The text columns are assigned directly. Because the quotes were doubled only in the
            ' SQL literal, the database returns the original text.
            Grupo_Produtos_WAPI = oRs.Fields("Varchar_1").Value
            PUBLICA.Dosador_1_Tarefa = oRs.Fields("Varchar_2").Value
            PUBLICA.Dosador_2_Tarefa = oRs.Fields("Varchar_3").Value
            PUBLICA.Partida = oRs.Fields("Varchar_4").Value
            PUBLICA.Jato_Partida = oRs.Fields("Varchar_5").Value
            Status_Ciclo.Partida = oRs.Fields("Varchar_6").Value


            ' After a restore, the cycle pause flag is always set to True, whatever state was
            ' saved.
            PUBLICA.Frm_Botao_Ciclo_Pausa = True
            ' Bomba_RPM_Saida was restored from Int_3 above, so this copy must stay after that
            ' read, or it would take the value from before the restore.
            PUBLICA.Bomba_Circulacao_Rpm_Passo = Bomba_RPM_Saida
            ' This copy likewise depends on Porcent_Potel_Ventilador having been read from Int_9
            ' first.
            PUBLICA.Ventilador_Porcent_Partida = PUBLICA.Porcent_Potel_Ventilador
            ' Set only when every read above has succeeded, so it signals a complete restore.
            IHM.Retentivos_Resgatados = True
        Catch ex As Exception
            ' A failed restore keeps only the message here. Values assigned before the failure
            ' keep their restored contents.
            Erro = ex.Message

        Finally
            ' Close is called only if Open succeeded. When Open itself throws, the recordset is
            ' not open, and calling Close would raise a second error inside Finally.
            If oRs.State = ADODB.ObjectStateEnum.adStateOpen Then
                oRs.Close()
            End If
        End Try

    End Sub


End Class

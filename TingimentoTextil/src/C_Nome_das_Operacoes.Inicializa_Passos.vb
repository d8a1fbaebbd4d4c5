' Loads the operations programmed for the current step from the tbplc_programa table and turns
' each row into run flags and setpoints. These land in the shared PUBLICA module, in the
' Enche_Maquina, Patamar, Dosador_1, Dosador_2, Dosador_EMEC and Retentivos objects, and in labels
' on FRM_Home. SInicializa_Passos first clears the active-operation list and calls
' SReseta_Operacoes, then walks the step's rows in Int_5 order, appending each operation name to
' PUBLICA.Operacoes_Ativas and dispatching on that name. The meaning of the generic columns
' (Varchar_8, Varchar_9, Varchar_10 and so on) depends on the operation in that row. Failures are
' reported through Erro instead of being raised.
Partial Public Class C_Nome_das_Operacoes

    ''' <summary>
    ''' Expects PUBLICA.Passo_Atual to hold the step number and BD_Tint.oConn to be an open
    ''' connection. Because rows are handled in Int_5 order, a later row overwrites shared fields
    ''' that an earlier row set, such as Operacao_Graus_Resfria_Com_Transbordo,
    ''' Modo_Confirma_Dosador, Tarefa_Recirculo and Passo_Bomba_RPM_KGFCM2. A name that matches no
    ''' Case is still listed in Operacoes_Ativas but sets no flag.
    ''' </summary>
    Public Sub SInicializa_Passos()
        Dim RST As New ADODB.Recordset
        Try
            ' The list is rebuilt from scratch on each call, so operations from the previous step
            ' never carry over into it.
            PUBLICA.Operacoes_Ativas = String.Empty
            ' The reset has to run before any flag is set below; otherwise flags raised for the
            ' previous step would stay on alongside the new step's ones.
            Nome_das_Operacoes.SReseta_Operacoes()
            Dim Operacao_Para_Inicializar As String
            ' Passo_Atual is concatenated straight into the text. For step 3 the query reads "...
            ' WHERE Int_4 = 3 AND Boole_7 = 0 ORDER BY Int_5", so rows with Boole_7 set are
            ' skipped and Int_5 fixes the processing order.
            Sql = "SELECT * FROM tbplc_programa WHERE Int_4 = " & PUBLICA.Passo_Atual & " AND Boole_7 = 0 ORDER BY Int_5"
            RST.Open(Sql, BD_Tint.oConn)
            ' When the step has no rows, the loop never runs: Operacoes_Ativas stays empty and
            ' every flag keeps the value the reset gave it.
            Do While RST.EOF = False
                ' Varchar_17 holds the operation name that the Select Case below matches exactly,
                ' including spaces and accents. A Null here cannot be converted to String, so the
                ' exception ends the loop and control goes to the Catch.
                Operacao_Para_Inicializar = RST.Fields.Item("Varchar_17").Value
                ' Both branches give the same text, since appending to an empty string equals the
                ' name alone. Rows "ENCHE MAQUINA" then "PATAMAR" yield "ENCHE MAQUINA£PATAMAR£",
                ' with "£" closing every entry, including the last.
                If PUBLICA.Operacoes_Ativas = String.Empty Then
                    PUBLICA.Operacoes_Ativas = Operacao_Para_Inicializar & "£"
                Else
                    PUBLICA.Operacoes_Ativas = PUBLICA.Operacoes_Ativas & Operacao_Para_Inicializar & "£"
                End If
                Select Case Operacao_Para_Inicializar
                    Case "ENCHE MAQUINA"
                        ' The fill type and amount are read only when Config_Varchar(0) is
                        ' "Malha"; in any other configuration only the flag, the water selection
                        ' and the level below are set.
                        If Config_Varchar(0) = "Malha" Then
                            PUBLICA.OPERACAO_Enche_Maquina_Tipo = RST.Fields.Item("Varchar_10").Value
                            ' Varchar_10 equal to "0" or "Volume" means Varchar_8 is a volume,
                            ' stored as read. Any other value treats Varchar_8 as a bath ratio and
                            ' stores it with dots turned into commas, so "8.5" becomes "8,5".
                            If PUBLICA.OPERACAO_Enche_Maquina_Tipo = "0" Or PUBLICA.OPERACAO_Enche_Maquina_Tipo = "Volume" Then
                                PUBLICA.Enche_Maquina_Volume = RST.Fields.Item("Varchar_8").Value
                            Else
                                PUBLICA.Enche_Maquina_Rel_Banho = RST.Fields.Item("Varchar_8").Value.ToString.Replace(".", ",")
                            End If
                        End If
                        PUBLICA.OPERACAO_Enche_Maquina = True
                        PUBLICA.PASSO_Aguas_De_Entrada = RST.Fields.Item("Int_16").Value
                        ' The same Varchar_10 also yields the fill level. Empty gives 1. If
                        ' Config_Varchar(6) evaluates to 1 or less (Val of an empty string is 0),
                        ' the level is also 1. Otherwise Val takes the leading number, so "3"
                        ' gives 3, and text such as "Volume" gives 0.
                        If RST.Fields.Item("Varchar_10").Value = "" Then
                            Enche_Maquina.Nivel_Enche_Maquina_Passo = 1
                        Else
                            If Val(Config_Varchar(6)) <= 1 Then
                                Enche_Maquina.Nivel_Enche_Maquina_Passo = 1
                            Else
                                Enche_Maquina.Nivel_Enche_Maquina_Passo = Val(RST.Fields.Item("Varchar_10").Value)
                            End If

                        End If
                    Case "DESCARGA MAQUINA"
                        PUBLICA.OPERACAO_Descarga = True
                        ' Boole_6 marks a pressurized discharge, and Int_17 selects the discharge
                        ' water setting for the step.
                        PUBLICA.OPERACAO_Descarga_Pressurizada = RST.Fields.Item("Boole_6").Value
                        PUBLICA.PASSO_Aguas_De_Descarga = RST.Fields.Item("Int_17").Value
                    Case "EXTRACAO"
                        PUBLICA.OPERACAO_Extracao = True
                    Case "GRAUS POR TEMPO AQUECE"
                        PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Graus = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Tempo = RST.Fields.Item("Varchar_9").Value
                        ' Heating operations zero the overflow setting, while the cooling and
                        ' gradient cases read it from Int_6. Since the field is shared, whichever
                        ' of these rows comes last in Int_5 order decides its value.
                        PUBLICA.Operacao_Graus_Resfria_Com_Transbordo = 0
                        PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece = True
                    Case "GRAUS POR TEMPO RESFRIA"
                        PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Graus = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Tempo = RST.Fields.Item("Varchar_9").Value
                        PUBLICA.Operacao_Graus_Resfria_Com_Transbordo = RST.Fields.Item("Int_6").Value
                        PUBLICA.OPERACAO_Graus_Por_Tempo_Resfria = True
                    Case "GRADIENTE"
                        PUBLICA.Operacao_Gradiente_Graus_Final = RST.Fields.Item("Varchar_8").Value
                        ' The gradient time is stored with dots replaced by commas, as the bath
                        ' ratio is; the final temperature is stored as read.
                        PUBLICA.Operacao_Gradiente_Graus_Tempo = RST.Fields.Item("Varchar_9").Value.ToString.Replace(".", ",")
                        PUBLICA.Operacao_Graus_Resfria_Com_Transbordo = RST.Fields.Item("Int_6").Value
                        PUBLICA.OPERACAO_Gradiente = True
                    Case "AQUECIMENTO DIRETO"
                        PUBLICA.Operacao_Aquece_Direto_Graus = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.Operacao_Graus_Resfria_Com_Transbordo = 0
                        PUBLICA.OPERACAO_Aquecer = True
                    Case "RESFRIAMENTO DIRETO"
                        PUBLICA.Operacao_Resfria_Direto_Graus = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.Operacao_Graus_Resfria_Com_Transbordo = RST.Fields.Item("Int_6").Value
                        PUBLICA.OPERACAO_Resfriar = True
                    Case "RESFRIAMENTO POR TEMPO"
                        ' For this operation Varchar_8 carries the time rather than a temperature,
                        ' and the direct-cooling temperature is left untouched.
                        PUBLICA.OPERACAO_Resfria_Tempo_Tempo = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.Operacao_Graus_Resfria_Com_Transbordo = RST.Fields.Item("Int_6").Value
                        PUBLICA.OPERACAO_Resfria_Tempo_Bool = True
                    Case "PATAMAR" ' PASSO PATAMAR
                        PUBLICA.Operacao_Patamar_Tempo = RST.Fields.Item("Varchar_9").Value
                        PUBLICA.Operacao_Patamar_SP = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.Operacao_Graus_Resfria_Com_Transbordo = 0
                        PUBLICA.OPERACAO_Patamar = True
                        ' Equalization comes from the checkbox on FRM_Programar, not from the row,
                        ' so the box's state at the time of the call applies to whatever step is
                        ' loading. My.Forms creates that form's default instance if it does not
                        ' exist yet.
                        Patamar.Equalizacao = My.Forms.FRM_Programar.CHKBOX_1.Checked
                    Case "LAVAGEM CONTINUA TEMPO"
                        PUBLICA.OPERACAO_Lavagem_Continua_Tempo = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.OPERACAO_Lavagem_Continua_Por_Tempo = True
                        ' Int_18 and Int_19 select the inlet and outlet water for continuous
                        ' washing; the time and volume variants fill the same two fields.
                        PUBLICA.PASSO_Aguas_De_Lavagem_Continua_Entrada = RST.Fields.Item("Int_18").Value
                        PUBLICA.PASSO_Aguas_De_Lavagem_Continua_Saída = RST.Fields.Item("Int_19").Value
                    Case "LAVAGEM CONTINUA VOLUME"
                        PUBLICA.OPERACAO_Lavagem_Continua_Litros = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.OPERACAO_Lavagem_Continua_Por_Litros = True
                        PUBLICA.PASSO_Aguas_De_Lavagem_Continua_Entrada = RST.Fields.Item("Int_18").Value
                        PUBLICA.PASSO_Aguas_De_Lavagem_Continua_Saída = RST.Fields.Item("Int_19").Value
                    Case "ENCHE TANQUE AUXILIAR"
                        ' Varchar_8 is the litre target for the auxiliary tank.
                        PUBLICA.Passo_Tq_Auxiliar_Litros = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.OPERACAO_Tq_Auxiliar_Enche = True
                    Case "AQUECE TANQUE AUXILIAR"
                        PUBLICA.OPERACAO_Tq_Auxiliar_Aquece = True
                        PUBLICA.Passo_Tq_Auxiliar_Aquecimento_Graus = RST.Fields.Item("Varchar_8").Value
                    Case "TANQUE AUXILIAR PARA A MAQUINA"
                        PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True
                        ' This shares Passo_Bomba_RPM_KGFCM2 with VELOCIDADE BOMBA CIRCULACAO, so
                        ' whichever of the two rows comes last in the step sets it.
                        PUBLICA.Passo_Bomba_RPM_KGFCM2 = RST.Fields.Item("Varchar_9").Value.ToString.Replace(".", ",")
                        ' "Normal" gives True and "Jogando fora" gives False. Any other text,
                        ' including empty, falls back to True.
                        If RST.Fields.Item("Varchar_10").Value = "Normal" Then
                            PUBLICA.Passo_Tq_Auxiliar_Transfere_Normal_True_Jogando_Fora_False = True
                        ElseIf RST.Fields.Item("Varchar_10").Value = "Jogando fora" Then
                            PUBLICA.Passo_Tq_Auxiliar_Transfere_Normal_True_Jogando_Fora_False = False
                        Else
                            PUBLICA.Passo_Tq_Auxiliar_Transfere_Normal_True_Jogando_Fora_False = True
                        End If

                        ' "RPM" gives True and "Diferencial" gives False. Anything else defaults
                        ' to True, the RPM mode.
                        If RST.Fields.Item("Varchar_12").Value = "RPM" Then
                            PUBLICA.Passo_Tq_Auxiliar_Transferencia_RPM_True_Diferencial_False = True
                        ElseIf RST.Fields.Item("Varchar_12").Value = "Diferencial" Then
                            PUBLICA.Passo_Tq_Auxiliar_Transferencia_RPM_True_Diferencial_False = False
                        Else
                            PUBLICA.Passo_Tq_Auxiliar_Transferencia_RPM_True_Diferencial_False = True
                        End If
                        ' With Config_Int(355) at 0 or below, Varchar_10 holds the fill level
                        ' instead of the type. When this row comes later in the step, that level
                        ' replaces the one set by ENCHE MAQUINA.
                        If Config_Int(355) <= 0 Then Enche_Maquina.Nivel_Enche_Maquina_Passo = Val(RST.Fields.Item("Varchar_10").Value)
                    Case "TRANSFERENCIA DOSADOR 1 OU 2 PARA TANQUE AUXILIAR"
                        PUBLICA.OPERACAO_Tq_Auxiliar_Transfere_Dosador_1_Ou_2 = True
                        ' Only the exact text "Dosador 1" selects dosing tank 1; every other
                        ' value, empty included, selects tank 2.
                        Dim Dosador_Transfere As String = RST.Fields.Item("Varchar_10").Value
                        If Dosador_Transfere = "Dosador 1" Then
                            PUBLICA.Passo_Tq_Auxiliar_Transfere_Dosador_1_True_2_False = True
                        Else
                            PUBLICA.Passo_Tq_Auxiliar_Transfere_Dosador_1_True_2_False = False
                        End If
                    Case "ENCHE DOSADOR 1 AGUA FRIA"
                        ' For dosing tank 1, Varchar_8 is the fill volume, Int_7 the temperature
                        ' and Varchar_14 the task text, and Varchar_9 holds the product group. The
                        ' task and group are also shown right away on FRM_Home.
                        PUBLICA.Passo_Dosador_1_Enche_Volume = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.OPERACAO_Dosador_1_Enche_Agua_Fria = True
                        PUBLICA.OPERACAO_Dosador_1_Graus = RST.Fields.Item("Int_7").Value
                        PUBLICA.Dosador_1_Tarefa = RST.Fields.Item("Varchar_14").Value
                        My.Forms.FRM_Home.Lbl_Tarefa_Dosador1.Text = PUBLICA.Dosador_1_Tarefa
                        PUBLICA.Dosador_1_Grupo_De_Produtos = RST.Fields.Item("Varchar_9").Value
                        My.Forms.FRM_Home.Lbl_Produto_Dosador_1.Text = "Grupo " & RST.Fields.Item("Varchar_9").Value
                        ' Boole_6 lets this fill skip operator confirmation, and Boole_9 sets
                        ' whether the EMEC doser doses.
                        Dosador_1.Dispensa_Confirmacao = RST.Fields.Item("Boole_6").Value
                        Dosador_EMEC.Dosador_EMEC_Dosar = RST.Fields.Item("Boole_9").Value
                        ' When Config_Boole(32) is off, Modo_Confirma_Dosador is not touched and
                        ' keeps its earlier value. When it is on, "LOCAL" gives 0, "REMOTO" 1,
                        ' "MISTO" 2, and unknown text also gives 0.
                        If Config_Boole(32) = True Then
                            Select Case RST.Fields.Item("Varchar_10").Value
                                Case "LOCAL"
                                    PUBLICA.Modo_Confirma_Dosador = 0
                                Case "REMOTO"
                                    PUBLICA.Modo_Confirma_Dosador = 1
                                Case "MISTO"
                                    PUBLICA.Modo_Confirma_Dosador = 2
                                Case Else
                                    PUBLICA.Modo_Confirma_Dosador = 0
                            End Select
                        End If
                    Case "ENCHE DOSADOR 1 RETORNO"
                        ' Same mapping as the cold-water fill except for the flag raised, so the
                        ' return-water fill shows the same labels and uses the same confirmation
                        ' settings.
                        PUBLICA.Passo_Dosador_1_Enche_Volume = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.OPERACAO_Dosador_1_Enche_Retorno = True
                        PUBLICA.OPERACAO_Dosador_1_Graus = RST.Fields.Item("Int_7").Value
                        PUBLICA.Dosador_1_Tarefa = RST.Fields.Item("Varchar_14").Value
                        My.Forms.FRM_Home.Lbl_Tarefa_Dosador1.Text = PUBLICA.Dosador_1_Tarefa
                        PUBLICA.Dosador_1_Grupo_De_Produtos = RST.Fields.Item("Varchar_9").Value
                        My.Forms.FRM_Home.Lbl_Produto_Dosador_1.Text = "Grupo " & RST.Fields.Item("Varchar_9").Value
                        Dosador_1.Dispensa_Confirmacao = RST.Fields.Item("Boole_6").Value
                        Dosador_EMEC.Dosador_EMEC_Dosar = RST.Fields.Item("Boole_9").Value
                        If Config_Boole(32) = True Then
                            Select Case RST.Fields.Item("Varchar_10").Value
                                Case "LOCAL"
                                    PUBLICA.Modo_Confirma_Dosador = 0
                                Case "REMOTO"
                                    PUBLICA.Modo_Confirma_Dosador = 1
                                Case "MISTO"
                                    PUBLICA.Modo_Confirma_Dosador = 2
                                Case Else
                                    PUBLICA.Modo_Confirma_Dosador = 0
                            End Select
                        End If
                    Case "DOSAGEM DOSADOR 1"
                        ' The dosing percentage is always set to 100 here, whatever the row holds.
                        PUBLICA.Passo_Dosador_1_Dosagem_Porcent = 100
                        PUBLICA.Passo_Dosador_1_Dosagem_Tempo = RST.Fields.Item("Varchar_9").Value
                        PUBLICA.Passo_Dosador_1_Dosagem_Curva = RST.Fields.Item("Varchar_10").Value
                        ' Commas become dots because Val only reads a dot as the decimal point,
                        ' and the result is rounded to one decimal. "1,25" becomes 1.25 and then
                        ' 1.2, since Math.Round rounds halves to even by default. Text that is not
                        ' numeric gives 0.
                        Dosador_1.Indice_Curvas = Math.Round(Val(RST.Fields.Item("Varchar_12").Value.ToString.Replace(",", ".")), 1)
                        PUBLICA.Cirulacao_Na_Dosagem_Prog = RST.Fields.Item("Boole_9").Value
                        PUBLICA.OPERACAO_Dosador_1_Dosagem = True
                        ' Boole_6 sets the injection wash sequence for this dosing, and Boole_9
                        ' the circulation during dosing, which is shared with dosing tank 2.
                        Dosador_1.Seq_Lavagem_SInjecao = RST.Fields.Item("Boole_6").Value
                    Case "INJEÇÃO DOSADOR 1"
                        PUBLICA.OPERACAO_Dosador_1_Injecao = True
                    Case "RECIRCULO DOSADOR 1"
                        PUBLICA.OPERACAO_Dosador_1_Recirculo = True
                        ' Varchar_8 and Varchar_9 are the two litre points at which recirculation
                        ' switches between the injection and return valves.
                        PUBLICA.OPERACAO_Dosador_1_Recirculo_Litros_Fecha_Injecao_Abre_Retorno = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.OPERACAO_Dosador_1_Recirculo_Litros_Fecha_Retorno_Abre_Injecao = RST.Fields.Item("Varchar_9").Value
                        PUBLICA.Tarefa_Recirculo = RST.Fields.Item("Varchar_16").Value
                        PUBLICA.Dosador_1_Recirculo_Grupo_De_Produtos = RST.Fields.Item("Varchar_11").Value
                        ' The recirculation group also replaces the tank's general product group,
                        ' which the fill cases set from Varchar_9. The FRM_Home label is not
                        ' refreshed here.
                        PUBLICA.Dosador_1_Grupo_De_Produtos = PUBLICA.Dosador_1_Recirculo_Grupo_De_Produtos
                        If Config_Boole(32) = True Then
                            Select Case RST.Fields.Item("Varchar_10").Value
                                Case "LOCAL"
                                    PUBLICA.Modo_Confirma_Dosador = 0
                                Case "REMOTO"
                                    PUBLICA.Modo_Confirma_Dosador = 1
                                Case "MISTO"
                                    PUBLICA.Modo_Confirma_Dosador = 2
                                Case Else
                                    PUBLICA.Modo_Confirma_Dosador = 0
                            End Select
                        End If
                    Case "ENCHE DOSADOR 2 AGUA FRIA"
                        PUBLICA.Passo_Operacao_Enche_Dosador2_Volume = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.OPERACAO_Enche_Dosador2_Agua_Fria = True
                        ' Tank 2 reads its temperature from Int_8 and its task from Varchar_15,
                        ' where tank 1 uses Int_7 and Varchar_14. The other columns match, except
                        ' that Boole_9 (EMEC) is not read for tank 2.
                        PUBLICA.OPERACAO_Graus_Dosador2 = RST.Fields.Item("Int_8").Value
                        PUBLICA.Dosador_2_Tarefa = RST.Fields.Item("Varchar_15").Value
                        My.Forms.FRM_Home.Lbl_Tarefa_Dosador2.Text = PUBLICA.Dosador_2_Tarefa
                        PUBLICA.Dosador_2_Grupo_De_Produtos = RST.Fields.Item("Varchar_9").Value
                        My.Forms.FRM_Home.Lbl_Produto_Dosador_2.Text = "Grupo " & RST.Fields.Item("Varchar_9").Value
                        Dosador_2.Dispensa_Confirmacao = RST.Fields.Item("Boole_6").Value
                        If Config_Boole(32) = True Then
                            Select Case RST.Fields.Item("Varchar_10").Value
                                Case "LOCAL"
                                    PUBLICA.Modo_Confirma_Dosador = 0
                                Case "REMOTO"
                                    PUBLICA.Modo_Confirma_Dosador = 1
                                Case "MISTO"
                                    PUBLICA.Modo_Confirma_Dosador = 2
                                Case Else
                                    PUBLICA.Modo_Confirma_Dosador = 0
                            End Select
                        End If
                    Case "ENCHE DOSADOR 2 RETORNO"
                        PUBLICA.Passo_Operacao_Enche_Dosador2_Volume = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.OPERACAO_Enche_Dosador2_Retorno = True
                        PUBLICA.OPERACAO_Graus_Dosador2 = RST.Fields.Item("Int_8").Value
                        PUBLICA.Dosador_2_Tarefa = RST.Fields.Item("Varchar_15").Value
                        My.Forms.FRM_Home.Lbl_Tarefa_Dosador2.Text = PUBLICA.Dosador_2_Tarefa
                        PUBLICA.Dosador_2_Grupo_De_Produtos = RST.Fields.Item("Varchar_9").Value
                        My.Forms.FRM_Home.Lbl_Produto_Dosador_2.Text = "Grupo " & RST.Fields.Item("Varchar_9").Value
                        Dosador_2.Dispensa_Confirmacao = RST.Fields.Item("Boole_6").Value
                        If Config_Boole(32) = True Then
                            Select Case RST.Fields.Item("Varchar_10").Value
                                Case "LOCAL"
                                    PUBLICA.Modo_Confirma_Dosador = 0
                                Case "REMOTO"
                                    PUBLICA.Modo_Confirma_Dosador = 1
                                Case "MISTO"
                                    PUBLICA.Modo_Confirma_Dosador = 2
                                Case Else
                                    PUBLICA.Modo_Confirma_Dosador = 0
                            End Select
                        End If
                    Case "DOSAGEM DOSADOR 2"
                        PUBLICA.Passo_Operacao_Dosagem2_Porcent = 100
                        PUBLICA.Passo_Operacao_Dosagem2_Tempo = RST.Fields.Item("Varchar_9").Value
                        PUBLICA.Passo_Operacao_Dosagem2_Curva = RST.Fields.Item("Varchar_10").Value
                        Dosador_2.Indice_Curvas = Math.Round(Val(RST.Fields.Item("Varchar_12").Value.ToString.Replace(",", ".")), 1)
                        ' Boole_8 is read only for tank 2 and sets whether its dosing goes into
                        ' tank 1.
                        PUBLICA.passo_Dosagem_Dosador2_Para_Dosador1 = RST.Fields.Item("Boole_8").Value
                        PUBLICA.Cirulacao_Na_Dosagem_Prog = RST.Fields.Item("Boole_9").Value
                        PUBLICA.OPERACAO_Dosador_2_Dosagem = True
                        Dosador_2.Seq_Lavagem_SInjecao = RST.Fields.Item("Boole_6").Value
                    Case "INJEÇÃO DOSADOR 2"
                        PUBLICA.OPERACAO_Dosador_2_Injecao = True
                    Case "RECIRCULO DOSADOR 2"
                        PUBLICA.OPERACAO_Dosador_2_Recirculo = True
                        PUBLICA.OPERACAO_Dosador_2_Recirculo_Litros_Fecha_Injecao_Abre_Retorno = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.OPERACAO_Dosador_2_Recirculo_Litros_Fecha_Retorno_Abre_Injecao = RST.Fields.Item("Varchar_9").Value
                        PUBLICA.Tarefa_Recirculo = RST.Fields.Item("Varchar_16").Value
                        PUBLICA.Dosador_2_Recirculo_Grupo_De_Produtos = RST.Fields.Item("Varchar_11").Value
                        PUBLICA.Dosador_2_Grupo_De_Produtos = PUBLICA.Dosador_2_Recirculo_Grupo_De_Produtos
                        If Config_Boole(32) = True Then
                            Select Case RST.Fields.Item("Varchar_10").Value
                                Case "LOCAL"
                                    PUBLICA.Modo_Confirma_Dosador = 0
                                Case "REMOTO"
                                    PUBLICA.Modo_Confirma_Dosador = 1
                                Case "MISTO"
                                    PUBLICA.Modo_Confirma_Dosador = 2
                                Case Else
                                    PUBLICA.Modo_Confirma_Dosador = 0
                            End Select
                        End If
                    Case "VELOCIDADE MOLINELOS INT."
                        PUBLICA.Molinelos_Mpm_Do_Passo = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.OPERACAO_Velocidade_Molinelo_Interno = True
                    Case "VAI_PARA_PASSO"
                        ' Varchar_8 is the target step. The FRM_Home message joins the Varchar_16
                        ' text with a question naming that step, and the second label records
                        ' which of the two prompt kinds is pending.
                        PUBLICA.OPERACAO_VAI_PARA_PASSO_Passo = RST.Fields.Item("Varchar_8").Value
                        PUBLICA.OPERACAO_VAI_PARA_PASSO = True
                        PUBLICA.Tarefa_Recirculo = RST.Fields.Item("Varchar_16").Value
                        My.Forms.FRM_Home.Lbl_VAI_PARA_PASSO_Msg.Text = PUBLICA.Tarefa_Recirculo & vbCrLf & "Pular para o Passo " & PUBLICA.OPERACAO_VAI_PARA_PASSO_Passo & "?"
                        My.Forms.FRM_Home.Lbl_VAI_PARA_PASSO_Carrega_Partida.Text = "VAI_PARA_PASSO"
                    Case "CARREGA PARTIDA"
                        PUBLICA.OPERACAO_Carrega_Partida = True
                        ' The message label is cleared and the kind label switched, so a prompt
                        ' left by an earlier VAI_PARA_PASSO row does not remain.
                        My.Forms.FRM_Home.Lbl_VAI_PARA_PASSO_Msg.Text = ""
                        My.Forms.FRM_Home.Lbl_VAI_PARA_PASSO_Carrega_Partida.Text = "CARREGA PARTIDA"
                    Case "ABRE RESPIRO"
                        PUBLICA.OPERACAO_Abre_Respiro = True
                    Case "FECHA RESPIRO"
                        PUBLICA.OPERACAO_Fecha_Respiro = True
                    Case "BUSCA COSTURA"
                        PUBLICA.OPERACAO_BuscaCostura = True
                    Case "VELOCIDADE BOMBA CIRCULACAO"
                        ' Under "Malha", Varchar_8 is a single pump speed and no direction data is
                        ' read. Otherwise Config_Boole(2) decides between the option-coded form
                        ' and plain DF/FD setpoints.
                        If Config_Varchar(0) = "Malha" Then
                            PUBLICA.Bomba_Circulacao_Rpm_Passo = RST.Fields.Item("Varchar_8").Value
                            PUBLICA.OPERACAO_Rpm_Bomba_Circulacao = True
                        Else
                            If Config_Boole(2) Then
                                PUBLICA.OPERACAO_Rpm_Bomba_Circulacao = True
                                ' The Varchar_10 text becomes an option from 0 to 5; unknown text
                                ' maps to 0. Options 0, 1, 3 and 4 use one direction; 2 and 5
                                ' alternate between inside-out (D-F) and outside-in (F-D).
                                Select Case CStr(RST.Fields.Item("Varchar_10").Value)
                                    Case "D-F / RPM"
                                        PUBLICA.Passo_RPM_Bomba_Opcao = 0
                                    Case "F-D / RPM"
                                        PUBLICA.Passo_RPM_Bomba_Opcao = 1
                                    Case "D-F/F-D / RPM"
                                        PUBLICA.Passo_RPM_Bomba_Opcao = 2
                                    Case "D-F / Kgf/cm²"
                                        PUBLICA.Passo_RPM_Bomba_Opcao = 3
                                    Case "F-D / Kgf/cm²"
                                        PUBLICA.Passo_RPM_Bomba_Opcao = 4
                                    Case "D-F/F-D / Kgf/cm²"
                                        PUBLICA.Passo_RPM_Bomba_Opcao = 5
                                    Case Else
                                        PUBLICA.Passo_RPM_Bomba_Opcao = 0
                                End Select
                                ' A one-direction option takes its single setpoint from Varchar_11
                                ' and zeroes the alternating setpoints and times, so values from
                                ' an earlier alternating step do not linger.
                                If PUBLICA.Passo_RPM_Bomba_Opcao = 0 Or PUBLICA.Passo_RPM_Bomba_Opcao = 1 Or PUBLICA.Passo_RPM_Bomba_Opcao = 3 Or PUBLICA.Passo_RPM_Bomba_Opcao = 4 Then
                                    PUBLICA.Passo_Bomba_RPM_KGFCM2 = Val(RST.Fields.Item("Varchar_11").Value.ToString.Replace(",", "."))
                                    Retentivos.Passo_Bomba_RPM_KGFCM2_DF = 0
                                    Retentivos.Passo_Bomba_RPM_KGFCM2_FD = 0
                                    PUBLICA.Passo_Tempo_DF = 0
                                    PUBLICA.Passo_Tempo_FD = 0
                                ElseIf PUBLICA.Passo_RPM_Bomba_Opcao = 2 Or PUBLICA.Passo_RPM_Bomba_Opcao = 5 Then
                                    PUBLICA.Passo_Bomba_RPM_KGFCM2 = 0
                                    ' In the alternating options, Varchar_11 and Varchar_12 are
                                    ' the D-F and F-D setpoints, and Varchar_8 and Varchar_9 are
                                    ' minutes turned into seconds. "5" and "3" give 300 and 180.
                                    Retentivos.Passo_Bomba_RPM_KGFCM2_DF = Val(RST.Fields.Item("Varchar_11").Value.ToString.Replace(",", "."))
                                    Retentivos.Passo_Bomba_RPM_KGFCM2_FD = Val(RST.Fields.Item("Varchar_12").Value.ToString.Replace(",", "."))
                                    PUBLICA.Passo_Tempo_DF = Val(RST.Fields.Item("Varchar_8").Value) * 60
                                    PUBLICA.Passo_Tempo_FD = Val(RST.Fields.Item("Varchar_9").Value) * 60
                                Else
                                    PUBLICA.Passo_Bomba_RPM_KGFCM2 = 0
                                    Retentivos.Passo_Bomba_RPM_KGFCM2_DF = 0
                                    Retentivos.Passo_Bomba_RPM_KGFCM2_FD = 0
                                    PUBLICA.Passo_Tempo_DF = 0
                                    PUBLICA.Passo_Tempo_FD = 0
                                End If
                            Else
                                ' Without Config_Boole(2), only the two directional setpoints are
                                ' loaded; the option code, single setpoint and phase times keep
                                ' their earlier values.
                                Retentivos.Passo_Bomba_RPM_KGFCM2_DF = Val(RST.Fields.Item("Varchar_11").Value.ToString.Replace(",", "."))
                                Retentivos.Passo_Bomba_RPM_KGFCM2_FD = Val(RST.Fields.Item("Varchar_12").Value.ToString.Replace(",", "."))
                                PUBLICA.OPERACAO_Rpm_Bomba_Circulacao = True
                            End If
                        End If
                    Case "DENTRO-FORA/FORA-DENTRO"
                        ' Same minute-to-second conversion as the alternating pump case and the
                        ' same two fields, so whichever of these rows comes last in the step sets
                        ' the times.
                        PUBLICA.Passo_Tempo_DF = Val(RST.Fields.Item("Varchar_8").Value) * 60
                        PUBLICA.Passo_Tempo_FD = Val(RST.Fields.Item("Varchar_9").Value) * 60
                        PUBLICA.OPERACAO_DF_FD_Tempos = True
                    Case "LIMPEZA DE TETO"
                        PUBLICA.OPERACAO_Lava_Teto = True
                End Select

                ' Advances to the next row; without it the loop would handle the same row forever.
                RST.MoveNext()
            Loop
            RST.Close()

        Catch ex As Exception
            ' Rows handled before the failure have already set their flags, so the step can be
            ' partly initialized. The caller only learns of the failure through Erro.
            Erro = ex.Message
            ' The state check is needed because Open may have failed, leaving the recordset
            ' closed, and closing it again would raise a new error inside the Catch.
            If RST.State = ADODB.ObjectStateEnum.adStateOpen Then RST.Close()
        End Try
    End Sub

End Class

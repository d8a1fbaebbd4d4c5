' Checks whether an operation may be saved into the program step selected in FRM_Programar's tree,
' using the values typed on that form, the selected node's tag and the shared configuration arrays
' Config_Int, Config_Varchar and Config_Boole. The checks run in three stages: the generic field
' checks, then range checks chosen by operation name, then queries on tbprograma_temporaria for
' where an extraction may go and which operations may share a step. Each failure shows a MsgBox
' and returns False at once. The method also writes the shared Pode_Salvar_Op, Erro and Sql and
' can rewrite or uncheck form controls before it returns.
Partial Public Class C_Nome_das_Operacoes

    ''' <summary>
    ''' Returns True only when every check passes, so a caller can save on True and keep the form
    ''' open on False. The operation argument must match one of the exact upper-case names used in
    ''' the Select Case blocks below; any other name passes the range stage untouched and only meets
    ''' the step checks through Case Else, which accepts it.
    ''' </summary>
    Public Function FPode_Salvar_Operacao(ByVal operacao As String) As Boolean

        Dim oRs As New ADODB.Recordset
        Dim vetor() As String
        Try
            ' The tag is split on "£". Index 1 is used as the step number (matched against Int_4)
            ' and index 6 as the sequence of the node being edited (matched against Int_5). A tag
            ' with fewer than seven parts makes the later vetor(6) access throw, which lands in
            ' the Catch and yields False.
            vetor = FRM_Programar.Trvw_Edita_Programa.SelectedNode.Tag.ToString.Split("£")
            'pode_salvar_OP é uma variável global que não lembro de onde veio
            Pode_Salvar_Op = False
            'CAMPO 1

            If FRM_Programar.Txt_Operacao_Campo1.Visible = True And Not IsNumeric(FRM_Programar.Txt_Operacao_Campo1.Text) Then 'FAVOR ESPECIFICAR O VALOR DO CAMPO 1
                MsgBox(" Preencha corretamente o Valor do CAMPO1.")
                Return False
            ElseIf Not (operacao = "ENCHE DOSADOR 1 RETORNO" Or operacao = "ENCHE DOSADOR 1 AGUA FRIA" Or operacao = "ENCHE DOSADOR 2 AGUA FRIA" Or
                        operacao = "ENCHE DOSADOR 2 RETORNO") Then
                If FRM_Programar.Txt_Operacao_Campo2.Visible = True And Not IsNumeric(FRM_Programar.Txt_Operacao_Campo2.Text) Then
                    MsgBox(" Preencha corretamente o Valor do CAMPO2.")
                    Return False
                End If
            End If

            ' An empty text on a visible Campo3 combo means nothing was chosen, so the save is
            ' refused before any operation-specific rule runs.
            If FRM_Programar.Cmb_Operacao_Campo3.Visible = True And FRM_Programar.Cmb_Operacao_Campo3.Text = "" Then 'Favor Selecionar uma Opção no CAMPO 3
                MsgBox(" Selecione uma opção no CAMPO3.")
                Return False
            End If
            'FRAÇÕES PARA VARIAR OS PARAMETROS DE ACORDO COM O NOME DA OPERAÇÃO
            Select Case operacao
                Case "ENCHE MAQUINA"
                    ' The fill-volume and bath-ratio limits apply only when Config_Varchar(0) is
                    ' "Malha" and Config_Int(348) is positive. With any other configuration, ENCHE
                    ' MAQUINA passes this stage with no bounds at all.
                    If Config_Varchar(0) = "Malha" And Config_Int(348) > 0 Then
                        ' Val reads leading digits with a dot as the decimal mark and returns 0
                        ' for empty text. With Config_Int(349) = 2000, an entry of "2500" is
                        ' rejected, while "2000" passes.
                        If FRM_Programar.Cmb_Operacao_Campo3.Text = "Volume" And Val(FRM_Programar.Txt_Operacao_Campo1.Text) >
                    Config_Int(349) Then
                            MsgBox(" O Volume da Máquina não pode ser maior que " & Config_Int(349) & " L.")
                            Return False
                        Else
                            ' This branch is reached when Campo3 is not "Volume", or when the
                            ' volume is within its limit. Only the "Rel. Banho" choice is then
                            ' checked.
                            If FRM_Programar.Cmb_Operacao_Campo3.Text = "Rel. Banho" Then
                                ' The text, with any dot changed to a comma, is compared with the
                                ' Integer limits, so the String is converted to a number during
                                ' the comparison. The ratio must fall within Config_Int(19) to
                                ' Config_Int(20), both ends included.
                                If FRM_Programar.Txt_Operacao_Campo1.Text.Replace(".", ",") > Config_Int(20) Or FRM_Programar.Txt_Operacao_Campo1.Text.Replace(".", ",") < Config_Int(19) Then
                                    MsgBox(" A relação de banho deve estar entre " & Config_Int(19) & " e " & Config_Int(20))
                                    Return False
                                End If
                            End If
                        End If

                    End If

                Case "LAVAGEM CONTINUA TEMPO"
                    ' CInt throws on text it cannot convert, which goes to the Catch and returns
                    ' False. Campo1 was already checked as numeric above if it was visible.
                    ' Allowed range is 0 to 120 minutes, so "121" fails and "120" passes.
                    If CInt(FRM_Programar.Txt_Operacao_Campo1.Text) > 120 Then
                        MsgBox(" Minutos (" & FRM_Programar.Txt_Operacao_Campo1.Text & ") maior que o máximo permitido 120.")
                        Return False
                    End If

                    If CInt(FRM_Programar.Txt_Operacao_Campo1.Text) < 0 Then
                        MsgBox(" Minutos (" & FRM_Programar.Txt_Operacao_Campo1.Text & ") menor que o mínimo permitido 0.")
                        Return False
                    End If

                ' All five temperature-setting operations share one range: Config_Int(88) is the
                ' lowest temperature accepted and Config_Int(87) the highest, both inclusive.
                Case "GRAUS POR TEMPO AQUECE", "GRAUS POR TEMPO RESFRIA", "GRADIENTE", "AQUECIMENTO DIRETO", "RESFRIAMENTO DIRETO"

                    If Val(FRM_Programar.Txt_Operacao_Campo1.Text) > Config_Int(87) Then
                        MsgBox(" Temperatura (" & FRM_Programar.Txt_Operacao_Campo1.Text & ") maior que o máximo permitido (" & Config_Int(87) & ").")
                        Return False
                    End If

                    If Val(FRM_Programar.Txt_Operacao_Campo1.Text) < Config_Int(88) Then
                        MsgBox(" Temperatura (" & FRM_Programar.Txt_Operacao_Campo1.Text & ") menor que o mínimo permitido (" & Config_Int(88) & ").")
                        Return False
                    End If

                Case "PATAMAR"
                    ' Val returns 0 for empty or non-numeric text, so an empty hold time is caught
                    ' here as well as a zero or negative one.
                    If Val(FRM_Programar.Txt_Operacao_Campo2.Text) <= 0 Then
                        MsgBox(" Preencha o valor do Tempo de patamar.")
                        Return False
                    End If

                Case "ENCHE DOSADOR 1 AGUA FRIA", "ENCHE DOSADOR 1 RETORNO"
                    ' Tank volume for dosador 1 must be within Config_Int(50) to Config_Int(49).
                    ' The same pair of limits is used for dosador 2 below and for RECIRCULO
                    ' DOSADOR 1.
                    If Val(FRM_Programar.Txt_Operacao_Campo1.Text) > Config_Int(49) Then
                        MsgBox(" Volume do tanque (" & FRM_Programar.Txt_Operacao_Campo1.Text & ") maior que o máximo permitido (" & Config_Int(49) & ").")
                        Return False
                    End If

                    If Val(FRM_Programar.Txt_Operacao_Campo1.Text) < Config_Int(50) Then
                        MsgBox(" Volume do tanque (" & FRM_Programar.Txt_Operacao_Campo1.Text & ") menor que o mínimo permitido (" & Config_Int(50) & ").")
                        Return False
                    End If

                    ' The form text is changed here, so the caller sees "0" in Campo2 even if a
                    ' later check in this method rejects the save.
                    If FRM_Programar.Txt_Operacao_Campo2.Text = "" Then FRM_Programar.Txt_Operacao_Campo2.Text = "0"

                    ' The dosador 1 temperature box is checked only when Config_Int(308) is
                    ' positive. Not IsNumeric rejects an empty box before Val could read it as 0.
                    ' Example: "95" fails the 90 °C limit, and "-1" fails the lower one.
                    If Config_Int(308) > 0 Then
                        If Not IsNumeric(FRM_Programar.Txt_Graus_Dosador1.Text) Or Val(FRM_Programar.Txt_Graus_Dosador1.Text) > 90 Or Val(FRM_Programar.Txt_Graus_Dosador1.Text) < 0 Then
                            MsgBox(" A temperatura do dosador deve estar entre 0 e 90 °C")
                            Return False
                        End If
                    End If

                Case "ENCHE DOSADOR 2 AGUA FRIA", "ENCHE DOSADOR 2 RETORNO"
                    If Val(FRM_Programar.Txt_Operacao_Campo1.Text) > Config_Int(49) Then
                        MsgBox(" Volume do tanque (" & FRM_Programar.Txt_Operacao_Campo1.Text & ") maior que o máximo permitido (" & Config_Int(49) & ").")
                        Return False
                    End If

                    If Val(FRM_Programar.Txt_Operacao_Campo1.Text) < Config_Int(50) Then
                        MsgBox(" Volume do tanque (" & FRM_Programar.Txt_Operacao_Campo1.Text & ") menor que o mínimo permitido (" & Config_Int(50) & ").")
                        Return False
                    End If

                    ' Unlike dosador 1, dosador 2 refuses an empty or "0" Campo2 instead of
                    ' filling in a default. The test compares text, so "00" is not treated as zero
                    ' here.
                    If FRM_Programar.Txt_Operacao_Campo2.Text = "" Or FRM_Programar.Txt_Operacao_Campo2.Text = "0" Then
                        MsgBox("O grupo de produtos não pode ser zero nem vazio")
                        Return False
                    End If

                    ' Same 0 to 90 °C rule as dosador 1, switched on by Config_Int(313) and
                    ' applied to the dosador 2 temperature box.
                    If Config_Int(313) > 0 Then
                        If Not IsNumeric(FRM_Programar.Txt_Graus_Dosador2.Text) Or Val(FRM_Programar.Txt_Graus_Dosador2.Text) > 90 Or Val(FRM_Programar.Txt_Graus_Dosador2.Text) < 0 Then
                            MsgBox(" A temperatura do dosador deve estar entre 0 e 90 °C")
                            Return False
                        End If
                    End If

                Case "DOSAGEM DOSADOR 1", "DOSAGEM DOSADOR 2"

                    ' Campo2 is taken as minutes and Config_Int(60) as seconds, as the message
                    ' shows by dividing by 60. Example: 5 minutes gives 300; with Config_Int(60) =
                    ' 240 this is rejected and the message reports a 4 Min. failure time.
                    If Val(FRM_Programar.Txt_Operacao_Campo2.Text) * 60 > Config_Int(60) Then
                        MsgBox(" O Tempo de Dosagem (" & Val(FRM_Programar.Txt_Operacao_Campo2.Text) & " Min.) é maior que o Tempo para Falha de Dosagem (" & Config_Int(60) / 60 & " Min.).")
                        Return False
                    End If


                Case "VAI_PARA_PASSO"
                    ' The intervention checkbox is cleared before the destination step is checked,
                    ' so it stays unchecked even when this validation then fails.
                    FRM_Programar.CHKBOX_Intervencao.Checked = False
                    If Val(FRM_Programar.Txt_Operacao_Campo1.Text) <= 0 Then
                        MsgBox(" Indique o número do passo de destino do VAI_PARA_PASSO.")
                        Return False
                    End If

                Case "RECIRCULO DOSADOR 1"
                    FRM_Programar.CHKBOX_Intervencao.Checked = False
                    ' Campo1 holds the lower volume and Campo2 the upper one. Both must fall
                    ' within Config_Int(50) to Config_Int(49).
                    If Val(FRM_Programar.Txt_Operacao_Campo1.Text) > Config_Int(49) Or Val(FRM_Programar.Txt_Operacao_Campo2.Text) > Config_Int(49) Then
                        MsgBox(" Um dos volumes é maior que o máximo permitido.")
                        Return False
                    End If
                    If Val(FRM_Programar.Txt_Operacao_Campo1.Text) < Config_Int(50) Or Val(FRM_Programar.Txt_Operacao_Campo2.Text) < Config_Int(50) Then
                        MsgBox(" Um dos volumes é menor que o mínimo permitido.")
                        Return False
                    End If
                    ' Example: a lower volume of 200 with an upper volume of 150 is rejected.
                    ' Equal values are accepted.
                    If Val(FRM_Programar.Txt_Operacao_Campo1.Text) > Val(FRM_Programar.Txt_Operacao_Campo2.Text) Then
                        MsgBox(" O volume mínimo não pode ser maior do que o máximo.")
                        Return False
                    End If
                    ' For recirculation, the product group is read from Campo4 rather than Campo2,
                    ' because Campo2 holds the upper volume.
                    If FRM_Programar.Txt_Operacao_Campo4.Text = "" Or FRM_Programar.Txt_Operacao_Campo4.Text = "0" Then
                        MsgBox("O grupo de produtos não pode ser zero nem vazio")
                        Return False
                    End If

                Case "RECIRCULO DOSADOR 2"
                    FRM_Programar.CHKBOX_Intervencao.Checked = False
                    ' Same rules as RECIRCULO DOSADOR 1, but the volume limits come from
                    ' Config_Int(69) for the minimum and Config_Int(68) for the maximum.
                    If Val(FRM_Programar.Txt_Operacao_Campo1.Text) > Config_Int(68) Or Val(FRM_Programar.Txt_Operacao_Campo2.Text) > Config_Int(68) Then
                        MsgBox(" Um dos volumes é maior que o máximo permitido.")
                        Return False
                    End If
                    If Val(FRM_Programar.Txt_Operacao_Campo1.Text) < Config_Int(69) Or Val(FRM_Programar.Txt_Operacao_Campo2.Text) < Config_Int(69) Then
                        MsgBox(" Um dos volumes é menor que o mínimo permitido.")
                        Return False
                    End If
                    If Val(FRM_Programar.Txt_Operacao_Campo1.Text) > Val(FRM_Programar.Txt_Operacao_Campo2.Text) Then
                        MsgBox(" O volume mínimo não pode ser maior do que o máximo.")
                        Return False
                    End If
                    If FRM_Programar.Txt_Operacao_Campo4.Text = "" Or FRM_Programar.Txt_Operacao_Campo4.Text = "0" Then
                        MsgBox("O grupo de produtos não pode ser zero nem vazio")
                        Return False
                    End If

                Case "VELOCIDADE MOLINELOS INT."
                    If Config_Varchar(0) = "Malha" Then 'erro caso 'Malha não funciona
                        If Val(FRM_Programar.Txt_Operacao_Campo1.Text) < Config_Int(26) Or Val(FRM_Programar.Txt_Operacao_Campo1.Text) > Config_Int(25) Then
                            MsgBox(" A Velocidade dos molinelos esta fora dos Parametros MIN: " & Config_Int(26) & " MAX: " & Config_Int(25) & ".")
                            Return False
                        End If
                    End If

                Case "VELOCIDADE BOMBA CIRCULACAO"
                    If Config_Varchar(0) = "Malha" Then
                        ' In the Malha configuration the speed is a single value in Campo1,
                        ' bounded by Config_Int(8) for the minimum and Config_Int(10) for the
                        ' maximum.
                        If Val(FRM_Programar.Txt_Operacao_Campo1.Text) < Config_Int(8) Or Val(FRM_Programar.Txt_Operacao_Campo1.Text) > Config_Int(10) Then
                            MsgBox(" A Velocidade da Bomba de Circulação esta fora dos Parametros MIN: " & Config_Int(8) & " MAX: " & Config_Int(10) & ".")
                            Return False
                        End If
                    Else
                        If Config_Int(355) <= 0 Then
                            ' When Config_Int(355) is not positive, the minimum is tested on
                            ' Campo4 and the maximum on Campo5, so Campo4 holds the low speed and
                            ' Campo5 the high speed.
                            If Val(FRM_Programar.Txt_Operacao_Campo4.Text) < Config_Int(8) Or Val(FRM_Programar.Txt_Operacao_Campo5.Text) > Config_Int(10) Then
                                MsgBox(" A Velocidade da Bomba de Circulação esta fora dos Parametros MIN: " & Config_Int(8) & " MAX: " & Config_Int(10) & ".")
                                Return False
                            End If
                        Else
                            ' In this mode each field is checked only if its label is shown. The
                            ' box text is first overwritten with its Val result. Example: "12abc"
                            ' becomes "12"; the 0 to 60 minute test then compares that number.
                            If FRM_Programar.Lbl_Operacao_Campo1.Visible = True Then
                                FRM_Programar.Txt_Operacao_Campo1.Text = Val(FRM_Programar.Txt_Operacao_Campo1.Text)
                                If FRM_Programar.Txt_Operacao_Campo1.Text < 0 Or FRM_Programar.Txt_Operacao_Campo1.Text > 60 Then
                                    MsgBox(" Os tempos DF e FD devem estar entre 0 e 60 minutos")
                                    Return False

                                End If
                            End If
                            If FRM_Programar.Lbl_Operacao_Campo2.Visible = True Then
                                FRM_Programar.Txt_Operacao_Campo2.Text = Val(FRM_Programar.Txt_Operacao_Campo2.Text)
                                If FRM_Programar.Txt_Operacao_Campo2.Text < 0 Or FRM_Programar.Txt_Operacao_Campo2.Text > 60 Then
                                    MsgBox(" Os tempos DF e FD devem estar entre 0 e 60 minutos")
                                    Return False

                                End If
                            End If
                            If FRM_Programar.Lbl_Operacao_Campo4.Visible = True Then
                                FRM_Programar.Txt_Operacao_Campo4.Text = Val(FRM_Programar.Txt_Operacao_Campo4.Text)
                                ' When Config_Boole(2) is set, the Campo3 choice decides what
                                ' Campo4 holds. The Kgf/cm² modes take a pressure from 0 to 1.5,
                                ' and the RPM modes take a speed from Config_Int(8) to
                                ' Config_Int(10).
                                If Config_Boole(2) = True Then
                                    If FRM_Programar.Cmb_Operacao_Campo3.Text = "D-F / Kgf/cm²" Or FRM_Programar.Cmb_Operacao_Campo3.Text = "F-D / Kgf/cm²" Or FRM_Programar.Cmb_Operacao_Campo3.Text = "D-F/F-D / Kgf/cm²" Then
                                        If FRM_Programar.Txt_Operacao_Campo4.Text < 0 Or FRM_Programar.Txt_Operacao_Campo4.Text > 1.5 Then
                                            MsgBox(" As pressões DF e FD devem estar entre 0 e 1,5 kgf/cm²")
                                            Return False

                                        End If

                                    End If

                                    If FRM_Programar.Cmb_Operacao_Campo3.Text = "D-F / RPM" Or FRM_Programar.Cmb_Operacao_Campo3.Text = "F-D / RPM" Or FRM_Programar.Cmb_Operacao_Campo3.Text = "D-F/F-D / RPM" Then
                                        If FRM_Programar.Txt_Operacao_Campo4.Text < Config_Int(8) Or FRM_Programar.Txt_Operacao_Campo4.Text > Config_Int(10) Then
                                            MsgBox(" A rotação da bomba deve estar entre " & Config_Int(8) & " rpm e " & Config_Int(10) & " rpm")
                                            Return False

                                        End If

                                    End If

                                Else
                                    ' When Config_Boole(2) is off, Campo4 is always treated as a
                                    ' pump speed, whatever Campo3 says.
                                    If FRM_Programar.Txt_Operacao_Campo4.Text < Config_Int(8) Or FRM_Programar.Txt_Operacao_Campo4.Text > Config_Int(10) Then
                                        MsgBox(" A rotação da bomba deve estar entre " & Config_Int(8) & " rpm e " & Config_Int(10) & " rpm")
                                        Return False

                                    End If
                                End If

                            End If

                            ' Campo5 is checked only for the two combined D-F/F-D choices. With a
                            ' single-direction choice it is normalised by Val but not
                            ' range-checked.
                            If FRM_Programar.Lbl_Operacao_Campo5.Visible = True Then
                                FRM_Programar.Txt_Operacao_Campo5.Text = Val(FRM_Programar.Txt_Operacao_Campo5.Text)
                                If FRM_Programar.Cmb_Operacao_Campo3.Text = "D-F/F-D / Kgf/cm²" Then
                                    If FRM_Programar.Txt_Operacao_Campo5.Text < 0 Or FRM_Programar.Txt_Operacao_Campo5.Text > 1.5 Then
                                        MsgBox(" As pressões DF e FD devem estar entre 0 e 1,5 kgf/cm²")
                                        Return False

                                    End If

                                End If

                                If FRM_Programar.Cmb_Operacao_Campo3.Text = "D-F/F-D / RPM" Then
                                    If FRM_Programar.Txt_Operacao_Campo5.Text < Config_Int(8) Or FRM_Programar.Txt_Operacao_Campo5.Text > Config_Int(10) Then
                                        MsgBox(" A rotação da bomba deve estar entre " & Config_Int(8) & " rpm e " & Config_Int(10) & " rpm")
                                        Return False

                                    End If

                                End If

                            End If
                        End If
                    End If

                Case "ENCHE TANQUE AUXILIAR"
                    ' This range is fixed in the code rather than read from the configuration: 0
                    ' to 3000 litres, both ends included.
                    If Val(FRM_Programar.Txt_Operacao_Campo1.Text) < 0 Or Val(FRM_Programar.Txt_Operacao_Campo1.Text) > 3000 Then
                        MsgBox(" O Volume do tanque auxiliar deve estar entre 0 e 3000 litros.")
                        Return False
                    End If

                Case "TANQUE AUXILIAR PARA A MAQUINA"

                    If Config_Int(355) > 0 Then
                        If FRM_Programar.CMBBOX_Operacao_Campo5.Text = "Diferencial" Then
                            ' Commas are turned into dots before Val, so "1,6" is read as 1.6 and
                            ' rejected. Without the replacement Val would stop at the comma and
                            ' read "1,6" as 1.
                            If Val(FRM_Programar.Txt_Operacao_Campo2.Text.Replace(",", ".")) > 1.5 Or Val(FRM_Programar.Txt_Operacao_Campo2.Text) < 0 Then
                                ' The bad value is cleared from Campo2 before the message, so the
                                ' user has to type it again.
                                FRM_Programar.Txt_Operacao_Campo2.Text = ""
                                MsgBox("A pressão diferencial deve estar entre 0 e  1,5 (kgf/cm²")
                                Return False
                            End If
                        Else
                            ' When the CMBBOX_Operacao_Campo5 choice is not "Diferencial", Campo2
                            ' is a pump speed, bounded by Config_Int(8) and Config_Int(10).
                            If Val(FRM_Programar.Txt_Operacao_Campo2.Text) > Config_Int(10) Or Val(FRM_Programar.Txt_Operacao_Campo2.Text) < Config_Int(8) Then
                                FRM_Programar.Txt_Operacao_Campo2.Text = ""
                                MsgBox("A rotação da bomba deve estar entre " & Config_Int(8) & " rpm e " & Config_Int(10) & " rpm")
                                Return False
                            End If
                        End If
                    End If

            End Select

            ' The same Recordset is reused for each query below, and ADODB refuses to Open a
            ' Recordset that is already open, hence this close guard before each new query.
            If oRs.State = ADODB.ObjectStateEnum.adStateOpen Then oRs.Close()

            'TEMPERATURAS NAO PODEM SER SALVAS SE A PRIMEIRA DA LISTA FOR EXTRACAO,SE NO PASSO ANTERIOR NAO TIVER OPERACAO DESCARGA MAQUINA
            If vetor(1) <> "1" And operacao = "EXTRACAO" Then
                ' The step number is joined to the SQL text as "-1", so the database does the
                ' subtraction. Example: step 5 gives "WHERE Int_4 = 5-1". The query looks for a
                ' DESCARGA MAQUINA row in that previous step.
                Sql = "SELECT Varchar_17 FROM tbprograma_temporaria"
                Sql = Sql & " WHERE Int_4 = " & Val(vetor(1)) & "-1 AND Varchar_17 = 'DESCARGA MAQUINA'"

                oRs.Open(Sql, BD_Tint.oConn,)

                ' No matching row in the previous step means an extraction there is not allowed.
                If oRs.RecordCount = 0 Then
                    MsgBox(" Para programar uma operação de extração, é necessário que no passo anterior haja uma operação de descarga.")

                    Return False
                End If
            End If

            ' Step 1 has no previous step, so the query above is skipped for it and extraction is
            ' refused here instead.
            If vetor(1) = "1" And operacao = "EXTRACAO" Then
                MsgBox(" Não é permitido operação extração no primeiro passo")
                Return False

            End If

            'PESQUISANDO NO MESMO PASSO
            If oRs.State = ADODB.ObjectStateEnum.adStateOpen Then oRs.Close()

            ' The query reads every row already stored for the current step, in sequence order.
            ' The loop below compares each of them with the operation being saved.
            Sql = "SELECT Int_5, Varchar_17 FROM tbprograma_temporaria"
            Sql = Sql & " WHERE Int_4 = " & Val(vetor(1)) & " ORDER BY Int_5 ASC"

            oRs.Open(Sql, BD_Tint.oConn,)

            ' The first row's operation name is read before the loop. When it is empty, the step
            ' counts as having no operation yet, and the save is allowed without the compatibility
            ' checks.
            If oRs.Fields("Varchar_17").Value = "" Then 'se o passo não tiver operação
                Return True
            End If

            While Not oRs.EOF

                ' The row with the same sequence as the edited node is skipped, so an operation is
                ' never rejected for clashing with its own stored version.
                If oRs.Fields("Int_5").Value <> vetor(6) Then 'PESQUISAR COM A MESMA SEQUENCIA
                    Select Case operacao 'OPERACOES INCOMPATIVEIS
                        'EXTRACAO
                        Case "EXTRACAO"
                            MsgBox(" A operação extração deve ser única no passo")
                            Return False

                        'TEMPERATURAS
                        Case "AQUECIMENTO DIRETO", "RESFRIAMENTO DIRETO", "GRAUS POR TEMPO AQUECE", "GRAUS POR TEMPO RESFRIA", "GRADIENTE", "PATAMAR", "RESFRIAMENTO POR TEMPO" 'NAO PODE TER MAIS DE UMA OPERACAO DE TEMPERATURA NO MESMO PASSO
                            ' The seven temperature operations are mutually exclusive within a
                            ' step. Continuous washing and extraction are also rejected next to
                            ' any of them.
                            If oRs.Fields("Varchar_17").Value = "AQUECIMENTO DIRETO" Or oRs.Fields("Varchar_17").Value = "RESFRIAMENTO DIRETO" Or
                                oRs.Fields("Varchar_17").Value = "GRAUS POR TEMPO AQUECE" Or oRs.Fields("Varchar_17").Value = "GRAUS POR TEMPO RESFRIA" Or
                                oRs.Fields("Varchar_17").Value = "GRADIENTE" Or oRs.Fields("Varchar_17").Value = "PATAMAR" Or
                                oRs.Fields("Varchar_17").Value = "RESFRIAMENTO POR TEMPO" Then

                                MsgBox(" Não Pode Ter Mais de Uma Operação de Temperatura no mesmo Passo.")
                                Return False
                            End If

                            'LAVAGEM CONTINUA TEMPO OU VOLUME T
                            If oRs.Fields("Varchar_17").Value = "LAVAGEM CONTINUA TEMPO" Or oRs.Fields("Varchar_17").Value = "LAVAGEM CONTINUA VOLUME" Then
                                MsgBox(" Não Pode Ter Operação de Lavagem Contínua junto com Temperatura no mesmo Passo.")
                                Return False
                            End If

                            'EXTRACAO
                            If oRs.Fields("Varchar_17").Value = "EXTRACAO" Then
                                MsgBox(" A operação extração deve ser única no passo")
                                Return False
                            End If

                        'MAQUINA
                        Case "ENCHE MAQUINA", "DESCARGA MAQUINA" 'NAO PODE TER MAIS DE UMA OPERACAO DE MAQUINA(ENCHE MAQUINA,DESCARGA MAQUINA OU LAVAGEM CONTINUA) NO MESMO PASSO
                            ' Machine fill, machine drain and both continuous-wash variants count
                            ' as one group, and only one of them may be in a step.
                            If oRs.Fields("Varchar_17").Value = "ENCHE MAQUINA" Or oRs.Fields("Varchar_17").Value = "DESCARGA MAQUINA" Or oRs.Fields("Varchar_17").Value = "LAVAGEM CONTINUA TEMPO" Or oRs.Fields("Varchar_17").Value = "LAVAGEM CONTINUA VOLUME" Then
                                MsgBox(" Não Pode Ter Mais de Uma Operação de Máquina (Enche Máquina, Descarga Máquina ou Lavagem Continua) no mesmo Passo.")
                                Return False
                            End If

                            'EXTRACAO
                            If oRs.Fields("Varchar_17").Value = "EXTRACAO" Then
                                MsgBox(" A operação extração deve ser única no passo")
                                Return False
                            End If

                        'DOSADOR 1
                        Case "ENCHE DOSADOR 1 AGUA FRIA", "ENCHE DOSADOR 1 RETORNO", "DOSAGEM DOSADOR 1", "INJEÇÃO DOSADOR 1"
                            'NAO PODE TER MAIS DE UMA OPERACAO DE TANQUE(ENCHE TANQUE FRIO,ENCHE TANQUE RETORNO,INJEÇÃO,DOSAGEM,RECIRCULO) NO MESMO PASSO

                            If oRs.Fields("Varchar_17").Value = "ENCHE DOSADOR 1 AGUA FRIA" Or oRs.Fields("Varchar_17").Value = "ENCHE DOSADOR 1 RETORNO" Or oRs.Fields("Varchar_17").Value = "DOSAGEM DOSADOR 1" Or oRs.Fields("Varchar_17").Value = "INJEÇÃO DOSADOR 1" Or oRs.Fields("Varchar_17").Value = "RECIRCULO DOSADOR 1" Then
                                MsgBox(" Não Pode Ter Mais de Uma Operação de Tanque (Enche Tanque Frio, Enche Tanque Retorno, Injeção, Dosagem, Recirculo) no mesmo Passo.")
                                Return False
                            End If

                            'EXTRACAO
                            If oRs.Fields("Varchar_17").Value = "EXTRACAO" Then
                                MsgBox(" A operação extração deve ser única no passo")
                                Return False
                            End If

                        'DOSADOR 2
                        Case "ENCHE DOSADOR 2 AGUA FRIA", "ENCHE DOSADOR 2 RETORNO", "DOSAGEM DOSADOR 2", "INJEÇÃO DOSADOR 2"
                            'NAO PODE TER MAIS DE UMA OPERACAO DE TANQUE(ENCHE TANQUE FRIO,ENCHE TANQUE RETORNO,INJEÇÃO,DOSAGEM,RECIRCULO) NO MESMO PASSO

                            If oRs.Fields("Varchar_17").Value = "ENCHE DOSADOR 2 AGUA FRIA" Or oRs.Fields("Varchar_17").Value = "ENCHE DOSADOR 2 RETORNO" Or
                                oRs.Fields("Varchar_17").Value = "DOSAGEM DOSADOR 2" Or oRs.Fields("Varchar_17").Value = "INJEÇÃO DOSADOR 2" Or
                                oRs.Fields("Varchar_17").Value = "RECIRCULO DOSADOR 2" Then
                                MsgBox(" Não Pode Ter Mais de Uma Operação de Tanque (Enche Tanque Frio, Enche Tanque Retorno, Injeção, Dosagem, Recirculo) no mesmo Passo.")
                                Return False
                            End If

                            'EXTRACAO
                            If oRs.Fields("Varchar_17").Value = "EXTRACAO" Then
                                MsgBox(" A operação extração deve ser única no passo")
                                Return False
                            End If

                        'LAVAGEM CONTINUA
                        Case "LAVAGEM CONTINUA TEMPO", "LAVAGEM CONTINUA VOLUME"
                            ' Continuous washing is refused next to any temperature operation and
                            ' next to any other operation from the machine group.
                            If oRs.Fields("Varchar_17").Value = "AQUECIMENTO DIRETO" Or oRs.Fields("Varchar_17").Value = "RESFRIAMENTO DIRETO" Or
                                oRs.Fields("Varchar_17").Value = "GRAUS POR TEMPO AQUECE" Or oRs.Fields("Varchar_17").Value = "GRAUS POR TEMPO RESFRIA" Or
                                oRs.Fields("Varchar_17").Value = "GRADIENTE" Or oRs.Fields("Varchar_17").Value = "PATAMAR" Or
                                oRs.Fields("Varchar_17").Value = "RESFRIAMENTO POR TEMPO" Then
                                MsgBox(" Não Pode Ter Operação de Lavagem Contínua junto com Temperatura no mesmo Passo.")
                                Return False
                            End If

                            If oRs.Fields("Varchar_17").Value = "LAVAGEM CONTINUA TEMPO" Or oRs.Fields("Varchar_17").Value = "LAVAGEM CONTINUA VOLUME" Or oRs.Fields("Varchar_17").Value = "ENCHE MAQUINA" Or oRs.Fields("Varchar_17").Value = "DESCARGA MAQUINA" Then
                                MsgBox(" Não Pode Ter Mais de Uma Operação de Máquina (Enche Máquina, Descarga Máquina ou Lavagem Continua) no mesmo Passo.")
                                Return False
                            End If

                            'EXTRACAO
                            If oRs.Fields("Varchar_17").Value = "EXTRACAO" Then
                                MsgBox(" A operação extração deve ser única no passo")
                                Return False
                            End If

                        'OUTRAS

                        Case "VAI_PARA_PASSO", "CARREGA PARTIDA", "LIMPEZA DE TETO", "ABRE RESPIRO", "FECHA RESPIRO", "VELOCIDADE MOLINELOS INT.", "VELOCIDADE BOMBA CIRCULACAO", "AGITADOR TANQUE 1"
                            ' Clearing the finish-step checkbox happens for every other row in the
                            ' step, before the extraction test. The box therefore stays cleared
                            ' even if the method then returns False.
                            FRM_Programar.CHKBOX__FinalizaPasso.Checked = False
                            If oRs.Fields("Varchar_17").Value = "EXTRACAO" Then
                                MsgBox(" A operação extração deve ser única no passo")
                                Return False
                            End If

                        'RECIRCULO DOSADOR 1
                        Case "RECIRCULO DOSADOR 1"
                            ' Recirculation follows the same one-tank-operation-per-step rule as
                            ' the other dosador 1 operations. The finish-step checkbox is cleared
                            ' only after that check passes.
                            If oRs.Fields("Varchar_17").Value = "ENCHE DOSADOR 1 AGUA FRIA" Or oRs.Fields("Varchar_17").Value = "ENCHE DOSADOR 1 RETORNO" Or oRs.Fields("Varchar_17").Value = "DOSAGEM DOSADOR 1" Or oRs.Fields("Varchar_17").Value = "INJEÇÃO DOSADOR 1" Or oRs.Fields("Varchar_17").Value = "RECIRCULO DOSADOR 1" Then
                                MsgBox(" Não Pode Ter Mais de Uma Operação de Tanque (Enche Tanque Frio, Enche Tanque Retorno, Injeção, Dosagem, Recirculo) no mesmo Passo.")
                                Return False
                            End If

                            FRM_Programar.CHKBOX__FinalizaPasso.Checked = False
                            'EXTRACAO
                            If oRs.Fields("Varchar_17").Value = "EXTRACAO" Then
                                MsgBox(" A operação extração deve ser única no passo")
                                Return False
                            End If

                        'RECIRCULO DOSADOR 2
                        Case "RECIRCULO DOSADOR 2"
                            ' Same rule for dosador 2 as above, applied to the dosador 2
                            ' recirculation operation.
                            If oRs.Fields("Varchar_17").Value = "ENCHE DOSADOR 2 AGUA FRIA" Or oRs.Fields("Varchar_17").Value = "ENCHE DOSADOR 2 RETORNO" Or
                                oRs.Fields("Varchar_17").Value = "DOSAGEM DOSADOR 2" Or oRs.Fields("Varchar_17").Value = "INJEÇÃO DOSADOR 2" Or
                                oRs.Fields("Varchar_17").Value = "RECIRCULO DOSADOR 2" Then
                                MsgBox(" Não Pode Ter Mais de Uma Operação de Tanque (Enche Tanque Frio, Enche Tanque Retorno, Injeção, Dosagem, Recirculo) no mesmo Passo.")
                                Return False
                            End If

                            FRM_Programar.CHKBOX__FinalizaPasso.Checked = False
                            'EXTRACAO
                            If oRs.Fields("Varchar_17").Value = "EXTRACAO" Then
                                MsgBox(" A operação extração deve ser única no passo")
                                Return False
                            End If

                        ''TANQUE AUX
                        Case "TANQUE AUXILIAR PARA A MAQUINA" 'se já existe
                            ' These two auxiliary-tank operations exclude each other. A step
                            ' holding the same one of them twice is not rejected by this check.
                            If oRs.Fields("Varchar_17").Value = "AQUECE TANQUE AUXILIAR" Then
                                MsgBox(" Não pode ter mais de uma operação de mesmo Tanque no mesmo Passo.")
                                Return False
                            End If

                        Case "AQUECE TANQUE AUXILIAR"
                            If oRs.Fields("Varchar_17").Value = "TANQUE AUXILIAR PARA A MAQUINA" Then
                                MsgBox(" Não pode ter mais de uma operação de mesmo Tanque no mesmo Passo.")
                                Return False
                            End If

                        ' Operations not listed above are not checked against the other rows in
                        ' the step.
                        Case Else
                            'nenhum parametro anterior foi invalido
                    End Select
                End If
                ' Moving to the next row is needed here; without it the While never reaches EOF.
                oRs.MoveNext()

            End While

            ' Reached only when every stored row of the step, other than the node's own, passed
            ' the compatibility checks.
            Return True
        Catch ex As Exception
            ' Any exception, such as a failed conversion, a short tag or a database error, stores
            ' its message in the shared Erro. The function then ends with no Return, so it gives
            ' Boolean's default, False.
            Erro = ex.Message
            Pode_Salvar_Op = True
        Finally
            ' Runs on every exit, including each early Return above, so the Recordset is never
            ' left open after a call.
            If oRs.State = ADODB.ObjectStateEnum.adStateOpen Then oRs.Close()
        End Try

    End Function

End Class

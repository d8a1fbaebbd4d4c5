Imports Padrao.C_S_Digitais
Imports Tingimento_Textil.Modulo_Principal


Partial Public Class C_Nome_das_Operacoes

    ''' <summary>
    ''' Sets up the step editor on FRM_Programar for the step named by Operacao, matched on its
    ''' exact text. Campo holds the step's saved field texts; indexes 2, 3 and 5 are read here. Agua
    ''' holds the saved water inlet and outlet choices at indexes 1 to 4. An array too short for the
    ''' index a step reads throws, and that exception ends up in the Catch below.
    ''' </summary>
    Public Sub SConfigura_Campos_Operacao(ByVal Operacao As String, ByVal Campo() As String, ByVal Agua() As Integer)

        ' The clearing call sits inside the Try along with everything else. If it throws, no
        ' step-specific setup runs, and Erro receives its message just as it would for a short
        ' Campo or Agua array.
        Try
            ' Clears the editor before anything is shown, so each step starts from the state that
            ' call leaves.
            Programar.SLimpa_Tela_Programacao()
            ' frm_Programar used further down is this same form, since Visual Basic identifiers
            ' ignore case.
            With FRM_Programar
                ' Each Case turns on only the controls its step needs, on top of the state the
                ' clearing call left. A name that differs from these literals in spelling, spacing
                ' or accents, such as "INJECAO DOSADOR 1" without the cedilla and tilde, falls
                ' through to Case Else.
                Select Case Operacao
                    ' The fill step has two layouts, chosen by the machine type in
                    ' Config_Varchar(0). After that If, both layouts share the inlet combo setup,
                    ' which runs for every fill step whatever the machine type.
                    Case "ENCHE MAQUINA"
                        ' The text is compared exactly. Any value other than "Malha", including
                        ' "Fio", takes the Else branch.
                        If Config_Varchar(0) = "Malha" Then
                            ' Items are appended here without a Clear, unlike the water combos
                            ' further down, so this relies on the list being empty on entry.
                            With .Cmb_Operacao_Campo3
                                .Visible = True
                                .Enabled = True
                                ' The four entries are added in a fixed order: "Opção", "Volume",
                                ' "Rel. Banho", "Partida". The saved codes "0" and "1" checked
                                ' below are compared as text against Campo(3). They are not
                                ' positions in this list.
                                .Items.Add("Opção")
                                .Items.Add("Volume")
                                .Items.Add("Rel. Banho")
                                .Items.Add("Partida")
                                ' "Opção" is the neutral starting text. It is replaced only when
                                ' Config_Int(345) is above 0 and Campo(3) holds one of the
                                ' recognized values. Otherwise the combo keeps "Opção" and field 1
                                ' stays as the clearing call left it.
                                .Text = "Opção"
                            End With
                            ' These three controls are the intervention group: the task text box,
                            ' the checkbox and its label. Most steps show all three together. The
                            ' recirculation steps hide only the checkbox, and the jump step hides
                            ' all three.
                            .TXT_Interv_Tarefa.Visible = True
                            .CHKBOX_Intervencao.Visible = True
                            .LBL_Interv_Tarefa.Visible = True
                            ' Only the fill and drain steps enable the finish-step checkbox in
                            ' this method. Every other step leaves it in whatever state the
                            ' clearing call set.
                            .CHKBOX__FinalizaPasso.Enabled = True
                            ' The inlet label is shown here for "Malha" machines only. The Else
                            ' branch below never sets it, so for other machine types its
                            ' visibility is whatever the clearing call left, even though the inlet
                            ' combo is shown in both branches.
                            .Lbl_Agua_Entrada.Visible = True
                            'Quando é relação banho tem que liberar o campo litros
                            If Config_Int(345) > 0 Then
                                'O texto do combo é relação Banho mas ele não sabe o idioma que está 1:XX
                                If Campo(3) = "1" Or Campo(3) = "Rel. Banho" Or Campo(3) = "Rel, Banho" Then
                                    ' Any of the three accepted forms normalizes the combo to the
                                    ' dotted text. A record saved as the code "1", or with a
                                    ' comma, is therefore displayed as "Rel. Banho". The label
                                    ' "Rel.Banho (1:X)" shows that field 1 holds the X of a 1:X
                                    ' ratio.
                                    .Cmb_Operacao_Campo3.Text = "Rel. Banho"
                                    .Lbl_Operacao_Campo1.Visible = True
                                    .Lbl_Operacao_Campo1.Text = "Rel.Banho (1:X)"
                                    .Txt_Operacao_Campo1.Visible = True
                                    .Txt_Operacao_Campo1.Enabled = True
                                ElseIf Campo(3) = "Partida" Then
                                    ' A "Partida" fill takes no quantity, so field 1 and its label
                                    ' are hidden and disabled.
                                    .Cmb_Operacao_Campo3.Text = "Partida"
                                    .Lbl_Operacao_Campo1.Visible = False
                                    .Txt_Operacao_Campo1.Visible = False
                                    .Txt_Operacao_Campo1.Enabled = False
                                ElseIf Campo(3) = "0" Or Campo(3) = "Volume" Then
                                    ' The code "0" and the text "Volume" both select the volume
                                    ' layout, where field 1 is entered in liters.
                                    .Cmb_Operacao_Campo3.Text = "Volume"
                                    .Lbl_Operacao_Campo1.Visible = True
                                    .Lbl_Operacao_Campo1.Text = "LITROS"
                                    .Txt_Operacao_Campo1.Visible = True
                                    ' If Campo(3) matches none of the three branches, for example
                                    ' "2" or an empty string, nothing here runs. The combo keeps
                                    ' "Opção" and field 1 is neither shown nor relabeled.
                                    .Txt_Operacao_Campo1.Enabled = True
                                End If
                            End If
                        Else
                            'Se tiver tanque auxiliar avisa que está enchendo pela rede, pois to testando nivel pela inversa inferior
                            If PUBLICA.OPERA_Tem_Tq_Auxiliar = True Then
                                ' Only the label is set to "Pela rede" here. Txt_Operacao_Campo1
                                ' is not made visible in this branch, so the label shows with no
                                ' box beside it unless the clearing call left the box visible.
                                .Lbl_Operacao_Campo1.Visible = True
                                .Lbl_Operacao_Campo1.Text = "Pela rede"
                            End If
                            .TXT_Interv_Tarefa.Visible = True
                            .CHKBOX_Intervencao.Visible = True
                            .LBL_Interv_Tarefa.Visible = True
                            .CHKBOX__FinalizaPasso.Enabled = True
                            'Verificar para preparar água sem agitador, se é necessário preparar nível
                            With .Cmb_Operacao_Campo3
                                ' Val reads only the leading numeric part of the text, so "3" and
                                ' "3 niveis" both give 3. Text that does not start with a number
                                ' gives 0, which selects the single fixed level.
                                Dim N As Double = Val(Config_Varchar(6))
                                ' 0 and 1 both give a single fixed level "1" with the combo
                                ' disabled. 2 to 4 list levels 0 up to N with no preselection. Any
                                ' other value, including 2.5 or 5, matches no branch, and the
                                ' level combo gets no items.
                                Select Case N
                                    Case Is = 0, 1
                                        frm_Programar.Lbl_Operacao_Campo3.Text = "NÍVEL"
                                        frm_Programar.Lbl_Operacao_Campo3.Visible = True
                                        .Visible = True
                                        ' With only one level configured, the combo is disabled
                                        ' and its text forced to "1", so the user cannot pick
                                        ' another level.
                                        .Enabled = False
                                        .Items.Add("1")
                                        .Text = "1"
                                    Case Is = 2
                                        frm_Programar.Lbl_Operacao_Campo3.Text = "NÍVEL"
                                        frm_Programar.Lbl_Operacao_Campo3.Visible = True
                                        .Visible = True
                                        .Enabled = True
                                        ' None of the multi-level branches reads Campo, so this
                                        ' method does not restore a saved level. The combo text
                                        ' stays whatever it was after the clearing call.
                                        .Items.Add("0")
                                        .Items.Add("1")
                                        .Items.Add("2")
                                    Case Is = 3
                                        frm_Programar.Lbl_Operacao_Campo3.Text = "NÍVEL"
                                        frm_Programar.Lbl_Operacao_Campo3.Visible = True
                                        .Visible = True
                                        .Enabled = True
                                        .Items.Add("0")
                                        .Items.Add("1")
                                        .Items.Add("2")
                                        .Items.Add("3")
                                    Case Is = 4
                                        frm_Programar.Lbl_Operacao_Campo3.Text = "NÍVEL"
                                        frm_Programar.Lbl_Operacao_Campo3.Visible = True
                                        .Visible = True
                                        .Enabled = True
                                        .Items.Add("0")
                                        .Items.Add("1")
                                        .Items.Add("2")
                                        .Items.Add("3")
                                        .Items.Add("4")
                                End Select
                            End With
                        End If
                        ' The configured number of water inlets sets how many choices are listed.
                        ' Val turns missing or non-numeric text into 0. A count of 0 or 1 gives
                        ' one fixed, disabled choice "1", and any count above 4 is capped at four
                        ' choices. For example, "6" lists 1 to 4.
                        With .Cmbbox_Agua_De_Entrada
                            ' For example, "3.0" gives 3 and takes the three-choice branch. A
                            ' fractional count such as 1.5 or 2.5 is not <= 1, = 2, = 3 or >= 4,
                            ' so no branch runs, and the inlet combo keeps its previous items and
                            ' state.
                            Dim value As Double = Val(Config_Varchar(4))
                            Select Case value
                                ' Negative counts also fall here, along with 0 and 1, and give the
                                ' single disabled choice.
                                Case Is <= 1
                                    .Visible = True
                                    .Enabled = False
                                    ' Every branch runs Clear before its adds. Repeated calls for
                                    ' this step therefore never stack duplicate inlet numbers,
                                    ' whatever the combo held before.
                                    .Items.Clear()
                                    .Items.Add("1")
                                Case Is = 2
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                Case Is = 3
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                    .Items.Add("3")
                                ' Counts of 4 and above all list the same four choices.
                                Case Is >= 4
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                    .Items.Add("3")
                                    .Items.Add("4")
                            End Select
                        End With
                        With .Cmbbox_Agua_De_Entrada
                            ' Agua(1) holds the saved inlet for the fill step. A saved 0 or
                            ' negative shows as "1", and anything above 4 shows as "4", so the
                            ' text always falls in the 1 to 4 range.
                            Select Case Agua(1)
                                ' Agua(1) is an Integer, so the four Case ranges cover every value
                                ' and one text is always assigned.
                                Case Is <= 1
                                    .Text = "1"
                                Case Is = 2
                                    .Text = "2"
                                Case Is = 3
                                    .Text = "3"
                                ' The clamp is to 1 through 4 regardless of the configured inlet
                                ' count. With two inlets configured, a saved 4 still sets the text
                                ' "4", although the list holds only "1" and "2".
                                Case Is >= 4
                                    .Text = "4"
                            End Select
                        End With
                    ' Heating by time takes a target temperature and the minutes to reach it.
                    Case "GRAUS POR TEMPO AQUECE"
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "GRAUS"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        ' Field 1 is set editable and white explicitly, because PATAMAR makes this
                        ' same box read-only and tinted. Steps that skip these two lines, such as
                        ' the continuous wash steps, depend on the clearing call for the box's
                        ' editable look.
                        .Txt_Operacao_Campo1.ReadOnly = False
                        .Txt_Operacao_Campo1.BackColor = Color.White
                        ' Field 2 carries the minutes for the heat-up. It is enabled without a
                        ' ReadOnly or BackColor reset, unlike field 1.
                        .Lbl_Operacao_Campo2.Visible = True
                        .Lbl_Operacao_Campo2.Text = "MINUTOS"
                        .Txt_Operacao_Campo2.Visible = True
                        .Txt_Operacao_Campo2.Enabled = True
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                    ' A gradient takes a target temperature, a rate and a direction. The direction
                    ' combo is filled here and its text is then chosen from the sign of the saved
                    ' rate in Campo(2).
                    Case "GRADIENTE"
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "GRAUS"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .Txt_Operacao_Campo1.ReadOnly = False
                        .Txt_Operacao_Campo1.BackColor = Color.White
                        .Lbl_Operacao_Campo2.Visible = True
                        ' The second field is the rate in degrees per minute, not a duration.
                        .Lbl_Operacao_Campo2.Text = "°C/Min."
                        .Txt_Operacao_Campo2.Visible = True
                        .Txt_Operacao_Campo2.Enabled = True
                        .Cmb_Operacao_Campo3.Visible = True
                        .Cmb_Operacao_Campo3.Enabled = True
                        ' RESFRIAR is added first and AQUECER second. This method picks the
                        ' direction by setting Text, so item positions are not relied on.
                        .Cmb_Operacao_Campo3.Items.Add("RESFRIAR")
                        .Cmb_Operacao_Campo3.Items.Add("AQUECER")
                        ' "AQUECER" is set first as the default and is then overridden from the
                        ' saved rate below.
                        .Cmb_Operacao_Campo3.Text = "AQUECER"
                        ' The sign of the saved rate sets the direction. "-2" selects RESFRIAR,
                        ' while "1.5" or an empty field (Val gives 0) selects AQUECER. Val always
                        ' reads a dot as the decimal point, whatever the culture.
                        If Val(Campo(2)) >= 0 Then
                            .Cmb_Operacao_Campo3.Text = "AQUECER"
                            .Lbl_Graus_Resfriamento_com_Transbordo.Visible = False
                            .Txt_Graus_Transbordo.Visible = False
                            ' When heating, the overflow degrees box is hidden and its text forced
                            ' to "0", so a value left over from a cooling step is not kept.
                            .Txt_Graus_Transbordo.Text = "0"
                        Else
                            .Cmb_Operacao_Campo3.Text = "RESFRIAR"
                            ' When cooling, the overflow degrees label and box are shown only when
                            ' Config_Boole(18) is set. Their text is not reset here.
                            .Lbl_Graus_Resfriamento_com_Transbordo.Visible = Config_Boole(18)
                            .Txt_Graus_Transbordo.Visible = Config_Boole(18)
                        End If
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                    ' Direct heating takes only a target temperature. Field 2 is not touched, so
                    ' it stays as the clearing call left it.
                    Case "AQUECIMENTO DIRETO"
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "GRAUS"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .Txt_Operacao_Campo1.ReadOnly = False
                        .Txt_Operacao_Campo1.BackColor = Color.White
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                    ' Filling dosing tank 1 with cold water takes liters in field 1 and a group
                    ' number in field 2. It also shows tank 1's own task field, plus optional
                    ' temperature and confirmation controls.
                    Case "ENCHE DOSADOR 1 AGUA FRIA"
                        .CHKBOX_1.Visible = True
                        ' CHKBOX_1 and CHKBOX_2 are shared boxes whose caption is set per step.
                        ' The same box reads "Dispensa Confirmação" here, "Seq.Lavagem S/ Retorno"
                        ' in the dosing and injection steps, and "EQUALIZAÇÃO" in PATAMAR, so its
                        ' meaning depends on the step.
                        .CHKBOX_1.Text = "Dispensa Confirmação"
                        ' The EMEC dosing option is offered only when SD_PRG(123) is below 200.
                        If SD_PRG(123) < 200 Then
                            .CHKBOX_2.Visible = True
                            .CHKBOX_2.Text = "Dosador EMEC"
                        End If
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "LITROS"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .Txt_Operacao_Campo1.ReadOnly = False
                        .Txt_Operacao_Campo1.BackColor = Color.White
                        .Lbl_Operacao_Campo2.Visible = True
                        .Lbl_Operacao_Campo2.Text = "GRUPO"
                        .Txt_Operacao_Campo2.Visible = True
                        .Txt_Operacao_Campo2.Enabled = True
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                        ' Tank 1 fill steps show the Dosador1 task field. The tank 2 fills show
                        ' the Dosador2 field instead.
                        .Lbl_Dosador1_Tarefa.Visible = True
                        .Txt_Dosador1_Tarefa.Visible = True
                        ' The dosing tank temperature field appears only when Config_Int(308) is
                        ' above 0.
                        If Config_Int(308) > 0 Then
                            .Txt_Graus_Dosador1.Visible = True
                            .Lbl_Graus_Dosador1.Visible = True
                        End If
                        ' For the cold water fill, the confirmation mode list appears when either
                        ' Config_Boole(31) or Config_Boole(32) is set.
                        If Config_Boole(31) Or Config_Boole(32) Then
                            .Lbl_Operacao_Campo3.Visible = True
                            .Lbl_Operacao_Campo3.Text = "CONFIRMAÇÃO"
                            .Cmb_Operacao_Campo3.Visible = True
                            .Cmb_Operacao_Campo3.Enabled = True
                            ' The modes are added as LOCAL, REMOTO, MISTO and no Text is set, so
                            ' this method preselects no confirmation mode. The combo is filled
                            ' without Clear, so it depends on the clearing call to start empty.
                            .Cmb_Operacao_Campo3.Items.Add("LOCAL")
                            .Cmb_Operacao_Campo3.Items.Add("REMOTO")
                            .Cmb_Operacao_Campo3.Items.Add("MISTO")
                        End If
                    ' The return fill of tank 1 matches the cold-water fill down to the
                    ' temperature field. Only the condition for the confirmation list differs.
                    Case "ENCHE DOSADOR 1 RETORNO"
                        .CHKBOX_1.Visible = True
                        .CHKBOX_1.Text = "Dispensa Confirmação"
                        If SD_PRG(123) < 200 Then
                            .CHKBOX_2.Visible = True
                            .CHKBOX_2.Text = "Dosador EMEC"
                        End If
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "LITROS"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .Txt_Operacao_Campo1.ReadOnly = False
                        .Txt_Operacao_Campo1.BackColor = Color.White
                        .Lbl_Operacao_Campo2.Visible = True
                        .Lbl_Operacao_Campo2.Text = "GRUPO"
                        .Txt_Operacao_Campo2.Visible = True
                        .Txt_Operacao_Campo2.Enabled = True
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                        .Lbl_Dosador1_Tarefa.Visible = True
                        .Txt_Dosador1_Tarefa.Visible = True
                        If Config_Int(308) > 0 Then
                            .Txt_Graus_Dosador1.Visible = True
                            .Lbl_Graus_Dosador1.Visible = True
                        End If
                        ' For the return fill, only Config_Boole(32) enables the confirmation mode
                        ' list.
                        If Config_Boole(32) = True Then
                            .Lbl_Operacao_Campo3.Visible = True
                            .Lbl_Operacao_Campo3.Text = "CONFIRMAÇÃO"
                            .Cmb_Operacao_Campo3.Visible = True
                            .Cmb_Operacao_Campo3.Enabled = True
                            .Cmb_Operacao_Campo3.Items.Add("LOCAL")
                            .Cmb_Operacao_Campo3.Items.Add("REMOTO")
                            .Cmb_Operacao_Campo3.Items.Add("MISTO")
                        End If
                    ' Dosing hides field 1 and takes the minutes in field 2. It also takes a curve
                    ' offset in combo 3 and a curve index in combo 5, and both combos are restored
                    ' from Campo(3) and Campo(5).
                    Case "DOSAGEM DOSADOR 1"
                        .CHKBOX_1.Visible = True
                        .CHKBOX_1.Text = "Seq.Lavagem S/ Retorno"
                        ' The circulation option is offered only when SD_PRG(22) is below 200.
                        If SD_PRG(22) < 200 Then
                            .CHKBOX_2.Visible = True
                            .CHKBOX_2.Text = "Circulação"
                        End If
                        ' Field 1 is hidden explicitly rather than left to the clearing call, so
                        ' no liters box shows for dosing.
                        .Lbl_Operacao_Campo1.Visible = False
                        .Txt_Operacao_Campo1.Visible = False
                        .Lbl_Operacao_Campo2.Visible = True
                        .Lbl_Operacao_Campo2.Text = "MINUTOS"
                        .Txt_Operacao_Campo2.Visible = True
                        .Txt_Operacao_Campo2.Enabled = True
                        .Lbl_Operacao_Campo3.Visible = True
                        .Cmb_Operacao_Campo3.Visible = True
                        .Cmb_Operacao_Campo3.Enabled = True
                        .Lbl_Operacao_Campo3.Text = "CURVA"
                        ' Curve offsets run from -10 to 0 and are added as Integers, eleven items
                        ' in all.
                        For I As Integer = -10 To 0
                            ' The items are Integers, so their display text runs "-10", "-9" …
                            ' "0". That is the same form the saved Campo(3) text is assigned in
                            ' below.
                            .Cmb_Operacao_Campo3.Items.Add(I)
                        Next
                        ' An empty saved curve defaults to "0", the last item.
                        If Campo(3) = "" Then
                            .Cmb_Operacao_Campo3.Text = "0"
                        Else
                            ' The saved curve text is applied unchanged, for example "-3". Nothing
                            ' here checks that it lies in the -10 to 0 range.
                            .Cmb_Operacao_Campo3.Text = Campo(3)
                        End If

                        .Lbl_Operacao_Campo5.Visible = True
                        .Lbl_Operacao_Campo5.Text = "INDICE CURVAS"
                        .CMBBOX_Operacao_Campo5.Visible = True
                        .CMBBOX_Operacao_Campo5.Enabled = True
                        With .CMBBOX_Operacao_Campo5
                            ' Each item is the counter divided by 10, rounded to one decimal
                            ' before it is added. The items
                            ' are Doubles, so they display with the current culture's decimal
                            ' separator.
                            For i As Integer = 1 To 20
                                ' The / operator always divides as Double in Visual Basic, so i =
                                ' 1 gives 0.1 and i = 15 gives 1.5. The last item, i = 20, is the
                                ' Double 2, which displays as "2" with no decimal part.
                                .Items.Add(Math.Round(i / 10, 1))
                            Next
                            ' Ensures a selection exists before the saved value is applied.
                            .SelectedIndex = 0
                        End With
                        ' With no saved index, the first entry, 0.1, is selected.
                        If Campo(5) = "" Then
                            .CMBBOX_Operacao_Campo5.SelectedIndex = 0
                        Else
                            ' The saved value is read with a dot. The dot is turned into a comma
                            ' so the text matches list entries shown with a comma separator. For
                            ' example, "1.5" becomes "1,5".
                            .CMBBOX_Operacao_Campo5.Text = Campo(5).Replace(".", ",")
                        End If
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                    ' Injection for tank 1 shows only the wash-sequence checkbox. No value fields
                    ' or intervention controls are turned on here.
                    Case "INJEÇÃO DOSADOR 1"
                        .CHKBOX_1.Visible = True
                        .CHKBOX_1.Text = "Seq.Lavagem S/ Retorno"
                    ' The drain step enables the finish-step checkbox and shows the outlet label.
                    ' The outlet combo is then built from the outlet count in Config_Varchar(5),
                    ' read with Val just like the inlet count.
                    Case "DESCARGA MAQUINA"
                        .CHKBOX__FinalizaPasso.Enabled = True
                        .Lbl_Agua_Saida.Visible = True
                        ' The configured number of outlets sets the choices in the same way as the
                        ' inlets. 0, 1 or non-numeric text gives one disabled choice "1", and
                        ' counts above 4 are capped at four.
                        With .Cmbbox_Agua_De_Saida
                            Dim value As Double = Val(Config_Varchar(5))
                            ' A fractional outlet count such as 2.5 matches none of the four
                            ' cases, so the outlet combo is left with its previous items.
                            Select Case value
                                Case Is <= 1
                                    .Visible = True
                                    .Enabled = False
                                    .Items.Clear()
                                    .Items.Add("1")
                                Case Is = 2
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                Case Is = 3
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                    .Items.Add("3")
                                Case Is >= 4
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                    .Items.Add("3")
                                    .Items.Add("4")
                            End Select
                        End With
                        With .Cmbbox_Agua_De_Saida
                            ' Agua(2) holds the saved outlet for the drain step, clamped to 1
                            ' through 4. A saved 0 shows as "1".
                            Select Case Agua(2)
                                Case Is <= 1
                                    .Text = "1"
                                Case Is = 2
                                    .Text = "2"
                                Case Is = 3
                                    .Text = "3"
                                Case Is >= 4
                                    .Text = "4"
                            End Select
                        End With
                        ' Pressurized discharge is offered only for "Fio" machines with
                        ' Config_Int(355) above 0.
                        If Config_Varchar(0) = "Fio" And Config_Int(355) > 0 Then
                            .CHKBOX_1.Visible = True
                            .CHKBOX_1.Text = "Descarga Pressurizada"
                        End If
                    ' Recirculation takes a minimum in field 1, a maximum in liters in field 2 and
                    ' a group in field 4. Field 3 is left free for the optional confirmation list.
                    Case "RECIRCULO DOSADOR 1"
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "LITROS MINIMO"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .Txt_Operacao_Campo1.ReadOnly = False
                        .Txt_Operacao_Campo1.BackColor = Color.White
                        .Lbl_Operacao_Campo2.Visible = True
                        .Lbl_Operacao_Campo2.Text = "LITROS MÁXIMO"
                        .Txt_Operacao_Campo2.Visible = True
                        .Txt_Operacao_Campo2.Enabled = True
                        .Lbl_Operacao_Campo4.Visible = True
                        .Lbl_Operacao_Campo4.Text = "GRUPO"
                        .Txt_Operacao_Campo4.Visible = True
                        .Txt_Operacao_Campo4.Enabled = True
                        .TXT_Interv_Tarefa.Visible = True
                        ' For recirculation, the intervention checkbox is hidden while its task
                        ' text box and label stay visible, and a separate recirculation task field
                        ' is shown.
                        .CHKBOX_Intervencao.Visible = False
                        .LBL_Interv_Tarefa.Visible = True
                        ' The recirculation task field is shown alongside the intervention task
                        ' box. The jump step uses the same pair.
                        .Lbl_Tarefa_Recirculo.Visible = True
                        .Txt_Tarefa_Recirculo.Visible = True
                        ' Tank 1 recirculation offers the confirmation list when either flag 31 or
                        ' flag 32 is set, the same rule as the tank 1 cold-water fill.
                        If Config_Boole(31) Or Config_Boole(32) Then
                            .Lbl_Operacao_Campo3.Visible = True
                            .Lbl_Operacao_Campo3.Text = "CONFIRMAÇÃO"
                            .Cmb_Operacao_Campo3.Visible = True
                            .Cmb_Operacao_Campo3.Enabled = True
                            .Cmb_Operacao_Campo3.Items.Add("LOCAL")
                            .Cmb_Operacao_Campo3.Items.Add("REMOTO")
                            .Cmb_Operacao_Campo3.Items.Add("MISTO")
                        End If
                    ' Timed cooling uses the same degree and minute fields as timed heating, plus
                    ' the optional overflow-cooling degrees.
                    Case "GRAUS POR TEMPO RESFRIA"
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "GRAUS"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .Txt_Operacao_Campo1.ReadOnly = False
                        .Txt_Operacao_Campo1.BackColor = Color.White
                        .Lbl_Operacao_Campo2.Visible = True
                        .Lbl_Operacao_Campo2.Text = "MINUTOS"
                        .Txt_Operacao_Campo2.Visible = True
                        .Txt_Operacao_Campo2.Enabled = True
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                        ' The overflow cooling temperature appears only when Config_Boole(18) is
                        ' set, the same rule used by the other cooling steps.
                        .Lbl_Graus_Resfriamento_com_Transbordo.Visible = Config_Boole(18)
                        .Txt_Graus_Transbordo.Visible = Config_Boole(18)
                    ' A hold step shows the setpoint it inherits in field 1, takes minutes in
                    ' field 2 and offers an equalization checkbox.
                    Case "PATAMAR"
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "°C SP"
                        .Lbl_Operacao_Campo2.Visible = True
                        .Lbl_Operacao_Campo2.Text = "MINUTOS"
                        .LBL_Interv_Tarefa.Visible = True
                        .Txt_Operacao_Campo1.Visible = True
                        ' The field is both disabled and read-only so the inherited setpoint
                        ' cannot be edited here.
                        .Txt_Operacao_Campo1.Enabled = False
                        .Txt_Operacao_Campo1.ReadOnly = True
                        .Txt_Operacao_Campo1.BackColor = Color.FromArgb(
                            192, 255, 255)
                        ' The hold temperature is not typed in. It is taken from the previous
                        ' step's setpoint, kept in Patamar.SP_Anterior and shown in a read-only,
                        ' tinted field.
                        Patamar.SP_Anterior = Programar.FPegaGrausSetPointAnterior()

                        ' The setpoint is stored in Patamar.SP_Anterior before it is displayed, so
                        ' the shared value and the field text come from a single call to
                        ' FPegaGrausSetPointAnterior.
                        .Txt_Operacao_Campo1.Text = Patamar.SP_Anterior
                        .Txt_Operacao_Campo2.Enabled = True
                        .Txt_Operacao_Campo2.Visible = True
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        ' In PATAMAR, CHKBOX_1 carries the equalization option instead of the
                        ' captions it shows in other steps.
                        .CHKBOX_1.Visible = True
                        .CHKBOX_1.Text = "EQUALIZAÇÃO"
                    ' Direct cooling takes only a target temperature. Like the other cooling
                    ' steps, it shows the overflow-degrees pair only when Config_Boole(18) is set.
                    Case "RESFRIAMENTO DIRETO"
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "GRAUS"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .Txt_Operacao_Campo1.ReadOnly = False
                        .Txt_Operacao_Campo1.BackColor = Color.White
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                        .Lbl_Graus_Resfriamento_com_Transbordo.Visible = Config_Boole(18)
                        .Txt_Graus_Transbordo.Visible = Config_Boole(18)
                    Case "RESFRIAMENTO POR TEMPO"
                        .Lbl_Operacao_Campo1.Visible = True
                        ' Timed cooling is entered in seconds, unlike the minute-based steps.
                        .Lbl_Operacao_Campo1.Text = "SEGUNDOS"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .Txt_Operacao_Campo1.ReadOnly = False
                        .Txt_Operacao_Campo1.BackColor = Color.White
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                        .Lbl_Graus_Resfriamento_com_Transbordo.Visible = Config_Boole(18)
                        .Txt_Graus_Transbordo.Visible = Config_Boole(18)
                    ' The timed continuous wash takes minutes in field 1 and shows both the inlet
                    ' and the outlet combos, rebuilt from the configured counts each time.
                    Case "LAVAGEM CONTINUA TEMPO"
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "MINUTOS"
                        ' Field 1 here sets neither ReadOnly nor BackColor. If the clearing call
                        ' does not reset them, a preceding PATAMAR setup could leave this box
                        ' read-only and tinted.
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                        .Lbl_Agua_Entrada.Visible = True
                        .Lbl_Agua_Saida.Visible = True
                        With .Cmbbox_Agua_De_Entrada
                            ' The inlet count is read from Config_Varchar(4), the same setting as
                            ' the fill step, so all steps with an inlet offer the same choices.
                            Dim value As Double = Val(Config_Varchar(4))
                            Select Case value
                                Case Is <= 1
                                    .Visible = True
                                    .Enabled = False
                                    .Items.Clear()
                                    .Items.Add("1")
                                Case Is = 2
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                Case Is = 3
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                    .Items.Add("3")
                                Case Is >= 4
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                    .Items.Add("3")
                                    .Items.Add("4")
                            End Select
                        End With
                        With .Cmbbox_Agua_De_Entrada
                            ' The continuous wash steps use Agua(3) for the inlet and Agua(4) for
                            ' the outlet. Both the time and the volume variants read the same
                            ' indexes.
                            Select Case Agua(3)
                                Case Is <= 1
                                    .Text = "1"
                                Case Is = 2
                                    .Text = "2"
                                Case Is = 3
                                    .Text = "3"
                                Case Is >= 4
                                    .Text = "4"
                            End Select
                        End With
                        With .Cmbbox_Agua_De_Saida
                            ' Outlet choices come from Config_Varchar(5), the same setting the
                            ' drain step uses.
                            Dim value As Double = Val(Config_Varchar(5))
                            Select Case value
                                Case Is <= 1
                                    .Visible = True
                                    .Enabled = False
                                    .Items.Clear()
                                    .Items.Add("1")
                                Case Is = 2
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                Case Is = 3
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                    .Items.Add("3")
                                Case Is >= 4
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                    .Items.Add("3")
                                    .Items.Add("4")
                            End Select
                        End With
                        With .Cmbbox_Agua_De_Saida
                            ' Agua(4) is the wash outlet, clamped to 1 through 4.
                            Select Case Agua(4)
                                Case Is <= 1
                                    .Text = "1"
                                Case Is = 2
                                    .Text = "2"
                                Case Is = 3
                                    .Text = "3"
                                Case Is >= 4
                                    .Text = "4"
                            End Select
                        End With
                    ' The volume-based continuous wash matches the timed one except that field 1
                    ' is labeled in liters instead of minutes.
                    Case "LAVAGEM CONTINUA VOLUME"
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "LITROS"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                        .Lbl_Agua_Entrada.Visible = True
                        .Lbl_Agua_Saida.Visible = True
                        With .Cmbbox_Agua_De_Entrada
                            Dim value As Double = Val(Config_Varchar(4))
                            Select Case value
                                Case Is <= 1
                                    .Visible = True
                                    .Enabled = False
                                    .Items.Clear()
                                    .Items.Add("1")
                                Case Is = 2
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                Case Is = 3
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                    .Items.Add("3")
                                Case Is >= 4
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                    .Items.Add("3")
                                    .Items.Add("4")
                            End Select
                        End With
                        With .Cmbbox_Agua_De_Entrada
                            ' Same inlet index as the time-based wash. Agua(3) is clamped to 1
                            ' through 4.
                            Select Case Agua(3)
                                Case Is <= 1
                                    .Text = "1"
                                Case Is = 2
                                    .Text = "2"
                                Case Is = 3
                                    .Text = "3"
                                Case Is >= 4
                                    .Text = "4"
                            End Select
                        End With
                        With .Cmbbox_Agua_De_Saida
                            Dim value As Double = Val(Config_Varchar(5))
                            Select Case value
                                Case Is <= 1
                                    .Visible = True
                                    .Enabled = False
                                    .Items.Clear()
                                    .Items.Add("1")
                                Case Is = 2
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                Case Is = 3
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                    .Items.Add("3")
                                Case Is >= 4
                                    .Visible = True
                                    .Enabled = True
                                    .Items.Clear()
                                    .Items.Add("1")
                                    .Items.Add("2")
                                    .Items.Add("3")
                                    .Items.Add("4")
                            End Select
                        End With
                        With .Cmbbox_Agua_De_Saida
                            ' Agua(4) is the wash outlet, clamped to 1 through 4.
                            Select Case Agua(4)
                                Case Is <= 1
                                    .Text = "1"
                                Case Is = 2
                                    .Text = "2"
                                Case Is = 3
                                    .Text = "3"
                                Case Is >= 4
                                    .Text = "4"
                            End Select
                        End With
                    ' Injection for tank 2 mirrors tank 1: only the wash-sequence checkbox is
                    ' shown.
                    Case "INJEÇÃO DOSADOR 2"
                        .CHKBOX_1.Visible = True
                        .CHKBOX_1.Text = "Seq.Lavagem S/ Retorno"
                    ' Dosing for tank 2 builds the same controls as tank 1 and reads the same
                    ' Campo(3) and Campo(5) indexes for the curve and curve index.
                    Case "DOSAGEM DOSADOR 2"
                        .CHKBOX_1.Visible = True
                        .CHKBOX_1.Text = "Seq.Lavagem S/ Retorno"
                        ' The circulation option is offered only when SD_PRG(22) is below 200.
                        If SD_PRG(22) < 200 Then
                            .CHKBOX_2.Visible = True
                            .CHKBOX_2.Text = "Circulação"
                        End If
                        .Lbl_Operacao_Campo1.Visible = False
                        .Txt_Operacao_Campo1.Visible = False
                        .Lbl_Operacao_Campo2.Visible = True
                        .Lbl_Operacao_Campo2.Text = "MINUTOS"
                        .Txt_Operacao_Campo2.Visible = True
                        .Txt_Operacao_Campo2.Enabled = True
                        .Lbl_Operacao_Campo3.Visible = True
                        .Cmb_Operacao_Campo3.Visible = True
                        .Cmb_Operacao_Campo3.Enabled = True
                        .Lbl_Operacao_Campo3.Text = "CURVA"
                        For i As Integer = -10 To 0
                            .Cmb_Operacao_Campo3.Items.Add(i)
                        Next
                        ' An empty saved curve defaults to "0", the top of the -10 to 0 range.
                        If Campo(3) = "" Then
                            .Cmb_Operacao_Campo3.Text = "0"
                        Else
                            .Cmb_Operacao_Campo3.Text = Campo(3)
                        End If

                        .Lbl_Operacao_Campo5.Visible = True
                        .Lbl_Operacao_Campo5.Text = "INDICE CURVAS"
                        .CMBBOX_Operacao_Campo5.Visible = True
                        .CMBBOX_Operacao_Campo5.Enabled = True
                        With .CMBBOX_Operacao_Campo5
                            For i As Integer = 1 To 20
                                ' The twenty entries run from 0.1 to 2 in steps of 0.1, built the
                                ' same way as tank 1's list.
                                .Items.Add(Math.Round(i / 10, 1))
                            Next
                            .SelectedIndex = 0
                        End With
                        ' With no saved index, the first entry, 0.1, is selected.
                        If Campo(5) = "" Then
                            .CMBBOX_Operacao_Campo5.SelectedIndex = 0
                        Else
                            ' The saved value is read with a dot. The dot is turned into a comma
                            ' so the text matches the one-decimal list entries when they are shown
                            ' with a comma separator.
                            .CMBBOX_Operacao_Campo5.Text = Campo(5).Replace(".", ",")
                        End If
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                    ' Recirculation for tank 2 builds the same fields as tank 1. Its confirmation
                    ' condition reduces to the same flag 31 or flag 32 test.
                    Case "RECIRCULO DOSADOR 2"
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "LITROS MINIMO"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .Txt_Operacao_Campo1.ReadOnly = False
                        .Txt_Operacao_Campo1.BackColor = Color.White
                        .Lbl_Operacao_Campo2.Visible = True
                        .Lbl_Operacao_Campo2.Text = "LITROS MÁXIMO"
                        .Txt_Operacao_Campo2.Visible = True
                        .Txt_Operacao_Campo2.Enabled = True
                        .Lbl_Operacao_Campo4.Visible = True
                        .Lbl_Operacao_Campo4.Text = "GRUPO"
                        .Txt_Operacao_Campo4.Visible = True
                        .Txt_Operacao_Campo4.Enabled = True
                        .TXT_Interv_Tarefa.Visible = True
                        ' For recirculation, the intervention checkbox is hidden while its task
                        ' text box and label stay visible.
                        .CHKBOX_Intervencao.Visible = False
                        .LBL_Interv_Tarefa.Visible = True
                        .Lbl_Tarefa_Recirculo.Visible = True
                        .Txt_Tarefa_Recirculo.Visible = True
                        ' Equality binds tighter than Or, so this reads as Config_Boole(31) Or
                        ' (Config_Boole(32) = True).
                        If Config_Boole(31) Or Config_Boole(32) = True Then
                            .Lbl_Operacao_Campo3.Visible = True
                            .Lbl_Operacao_Campo3.Text = "CONFIRMAÇÃO"
                            .Cmb_Operacao_Campo3.Visible = True
                            .Cmb_Operacao_Campo3.Enabled = True
                            .Cmb_Operacao_Campo3.Items.Add("LOCAL")
                            .Cmb_Operacao_Campo3.Items.Add("REMOTO")
                            .Cmb_Operacao_Campo3.Items.Add("MISTO")
                        End If
                    ' The tank 2 cold-water fill shows neither the EMEC checkbox nor the
                    ' confirmation list, unlike the tank 1 cold-water fill and the tank 2 return
                    ' fill.
                    Case "ENCHE DOSADOR 2 AGUA FRIA"
                        .CHKBOX_1.Visible = True
                        .CHKBOX_1.Text = "Dispensa Confirmação"
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "LITROS"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .Txt_Operacao_Campo1.ReadOnly = False
                        .Txt_Operacao_Campo1.BackColor = Color.White
                        .Lbl_Operacao_Campo2.Visible = True
                        .Lbl_Operacao_Campo2.Text = "GRUPO"
                        .Txt_Operacao_Campo2.Visible = True
                        .Txt_Operacao_Campo2.Enabled = True
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                        .Lbl_Dosador2_Tarefa.Visible = True
                        .Txt_Dosador2_Tarefa.Visible = True
                        ' For tank 2, the temperature field depends on Config_Int(313).
                        If Config_Int(313) > 0 Then
                            .Txt_Graus_Dosador2.Visible = True
                            .Lbl_Graus_Dosador2.Visible = True
                        End If
                    Case "ENCHE DOSADOR 2 RETORNO"
                        .CHKBOX_1.Visible = True
                        .CHKBOX_1.Text = "Dispensa Confirmação"
                        ' The EMEC option for tank 2 tests SD_PRG(123), the same entry used for
                        ' tank 1.
                        If SD_PRG(123) < 200 Then
                            .CHKBOX_2.Visible = True
                            .CHKBOX_2.Text = "Dosador EMEC"
                        End If
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "LITROS"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .Txt_Operacao_Campo1.ReadOnly = False
                        .Txt_Operacao_Campo1.BackColor = Color.White
                        .Lbl_Operacao_Campo2.Visible = True
                        .Lbl_Operacao_Campo2.Text = "GRUPO"
                        .Txt_Operacao_Campo2.Visible = True
                        .Txt_Operacao_Campo2.Enabled = True
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                        .Lbl_Dosador2_Tarefa.Visible = True
                        .Txt_Dosador2_Tarefa.Visible = True
                        If Config_Int(313) > 0 Then
                            .Txt_Graus_Dosador2.Visible = True
                            .Lbl_Graus_Dosador2.Visible = True
                        End If
                        ' As with tank 1, only flag 32 enables the confirmation list for a return
                        ' fill.
                        If Config_Boole(32) = True Then
                            .Lbl_Operacao_Campo3.Visible = True
                            .Lbl_Operacao_Campo3.Text = "CONFIRMAÇÃO"
                            .Cmb_Operacao_Campo3.Visible = True
                            .Cmb_Operacao_Campo3.Enabled = True
                            .Cmb_Operacao_Campo3.Items.Add("LOCAL")
                            .Cmb_Operacao_Campo3.Items.Add("REMOTO")
                            .Cmb_Operacao_Campo3.Items.Add("MISTO")
                        End If
                    ' The jump step takes the target step number in field 1. Its Case text uses
                    ' underscores, unlike the other step names.
                    Case "VAI_PARA_PASSO"
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "Passo"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        ' A jump step hides all intervention controls and shows only the target
                        ' step number and the recirculation task field.
                        .TXT_Interv_Tarefa.Visible = False
                        .CHKBOX_Intervencao.Visible = False
                        .LBL_Interv_Tarefa.Visible = False
                        .Lbl_Tarefa_Recirculo.Visible = True
                        .Txt_Tarefa_Recirculo.Visible = True
                    Case "VELOCIDADE BOMBA CIRCULACAO"
                        ' Three layouts are possible: "Malha" machines enter a single RPM; others
                        ' with Config_Int(355) above 0 choose a direction with a unit; and the
                        ' rest depend on Config_Boole(2).
                        If Config_Varchar(0) = "Malha" Then
                            .Lbl_Operacao_Campo1.Visible = True
                            .Lbl_Operacao_Campo1.Text = "RPM"
                            .Txt_Operacao_Campo1.Visible = True
                            .Txt_Operacao_Campo1.Enabled = True
                            .TXT_Interv_Tarefa.Visible = True
                            .CHKBOX_Intervencao.Visible = True
                            .LBL_Interv_Tarefa.Visible = True
                        Else
                            ' With Config_Int(355) above 0, the direction combo has no preselected
                            ' entry, and the RPM box is made visible but not explicitly enabled
                            ' here.
                            If Config_Int(355) > 0 Then
                                ' 'soft injeção de jato inteligente Agora é levada pra cá
                                .Lbl_Operacao_Campo3.Visible = True
                                .Lbl_Operacao_Campo3.Text = "Opção"
                                .Cmb_Operacao_Campo3.Visible = True
                                .Cmb_Operacao_Campo3.Enabled = True
                                ' The six options combine three flow directions with two units,
                                ' RPM and Kgf/cm². No option is preselected.
                                .Cmb_Operacao_Campo3.Items.Add("D-F / RPM")
                                .Cmb_Operacao_Campo3.Items.Add("F-D / RPM")
                                .Cmb_Operacao_Campo3.Items.Add("D-F/F-D / RPM")
                                .Cmb_Operacao_Campo3.Items.Add("D-F / Kgf/cm²")
                                .Cmb_Operacao_Campo3.Items.Add("F-D / Kgf/cm²")
                                .Cmb_Operacao_Campo3.Items.Add("D-F/F-D / Kgf/cm²")
                                .Txt_Operacao_Campo4.Visible = True
                                .Lbl_Operacao_Campo4.Visible = True
                                ' In this layout, field 4 is the RPM value paired with the option
                                ' chosen in combo 3.
                                .Lbl_Operacao_Campo4.Text = "RPM"
                            Else
                                'Soft com intervenção dada
                                If Config_Boole(2) = True Then
                                    .Lbl_Operacao_Campo3.Visible = True
                                    .Lbl_Operacao_Campo3.Text = "Opção"
                                    .Cmb_Operacao_Campo3.Visible = True
                                    .Cmb_Operacao_Campo3.Enabled = True
                                    .Cmb_Operacao_Campo3.Items.Add("Opção")
                                    .Cmb_Operacao_Campo3.Items.Add("D-F/F-D / RPM")
                                    .Cmb_Operacao_Campo3.Text = "Opção"
                                Else
                                    'soft injeção de jato inteligente não é levada pra cá
                                    .Txt_Operacao_Campo4.Visible = True
                                    .Lbl_Operacao_Campo4.Visible = True
                                    .Txt_Operacao_Campo4.Enabled = True
                                    .Txt_Operacao_Campo4.ReadOnly = False
                                    .Txt_Operacao_Campo4.BackColor = Color.White
                                    .Lbl_Operacao_Campo4.Text = "RPM.DF"
                                    .Txt_Operacao_Campo5.Visible = True
                                    .Lbl_Operacao_Campo5.Visible = True
                                    .Txt_Operacao_Campo5.Enabled = True
                                    .Txt_Operacao_Campo5.ReadOnly = False
                                    .Txt_Operacao_Campo5.BackColor = Color.White
                                    .Lbl_Operacao_Campo5.Text = "RPM.FD"
                                End If
                            End If
                        End If
                    ' Filling the auxiliary tank takes no value fields. Only the intervention
                    ' controls are shown.
                    Case "ENCHE TANQUE AUXILIAR"
                        ' Field 2 is hidden and its label text emptied for this step.
                        .Lbl_Operacao_Campo2.Visible = False
                        .Lbl_Operacao_Campo2.Text = ""
                        .Txt_Operacao_Campo2.Visible = False
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                    Case "TANQUE AUXILIAR PARA A MAQUINA"
                        ' Valve, RPM, type and option inputs are added only when Config_Int(355)
                        ' is above 0. "Rpm" is preselected as the option.
                        If Config_Int(355) > 0 Then
                            .Lbl_Operacao_Campo1.Visible = True
                            .Lbl_Operacao_Campo1.Text = "Válvula"
                            ' This layout uses Cmb_Operacao_Campo1, a combo, in place of the field
                            ' 1 text box, to choose the valve. No valve is preselected.
                            .Cmb_Operacao_Campo1.Visible = True
                            .Cmb_Operacao_Campo1.Enabled = True
                            .Cmb_Operacao_Campo1.Items.Add("Dentro")
                            .Cmb_Operacao_Campo1.Items.Add("Fora")
                            .Cmb_Operacao_Campo1.Items.Add("Dentro e Fora")
                            .Txt_Operacao_Campo2.Visible = True
                            .Lbl_Operacao_Campo2.Visible = True
                            .Txt_Operacao_Campo2.Enabled = True
                            .Txt_Operacao_Campo2.ReadOnly = False
                            .Txt_Operacao_Campo2.BackColor = Color.White
                            .Lbl_Operacao_Campo2.Text = "RPM"
                            .Lbl_Operacao_Campo3.Visible = True
                            .Lbl_Operacao_Campo3.Text = "Tipo"
                            .Cmb_Operacao_Campo3.Visible = True
                            .Cmb_Operacao_Campo3.Enabled = True
                            ' The type choice is added without a preselected text.
                            .Cmb_Operacao_Campo3.Items.Add("Normal")
                            .Cmb_Operacao_Campo3.Items.Add("Jogando fora")
                            .Lbl_Operacao_Campo5.Visible = True
                            .Lbl_Operacao_Campo5.Text = "Opção"
                            .CMBBOX_Operacao_Campo5.Visible = True
                            .CMBBOX_Operacao_Campo5.Enabled = True
                            .CMBBOX_Operacao_Campo5.Items.Add("Rpm")
                            .CMBBOX_Operacao_Campo5.Items.Add("Diferencial")
                            ' Combo 5 starts on "Rpm". This method does not restore any saved
                            ' option.
                            .CMBBOX_Operacao_Campo5.Text = "Rpm"
                        Else
                            ' Without the type choice, field 3 is the fill level.
                            Dim N As Double = Val(Config_Varchar(6))
                            ' Only 0 through 4 match. For a negative, fractional (such as 2.5) or
                            ' larger value, no branch runs and the level combo gets no items here.
                            Select Case N
                                Case Is = 0, 1
                                    .Lbl_Operacao_Campo3.Text = "NÍVEL"
                                    .Lbl_Operacao_Campo3.Visible = True
                                    .Cmb_Operacao_Campo3.Visible = True
                                    ' A single fixed level of "1" is shown in a disabled combo, as
                                    ' in the non-"Malha" fill step.
                                    .Cmb_Operacao_Campo3.Enabled = False
                                    .Cmb_Operacao_Campo3.Items.Add("1")
                                    .Cmb_Operacao_Campo3.Text = "1"
                                Case Is = 2
                                    .Lbl_Operacao_Campo3.Text = "NÍVEL"
                                    .Lbl_Operacao_Campo3.Visible = True
                                    .Cmb_Operacao_Campo3.Visible = True
                                    .Cmb_Operacao_Campo3.Enabled = True
                                    .Cmb_Operacao_Campo3.Items.Add("0")
                                    .Cmb_Operacao_Campo3.Items.Add("1")
                                    .Cmb_Operacao_Campo3.Items.Add("2")
                                Case Is = 3
                                    .Lbl_Operacao_Campo3.Text = "NÍVEL"
                                    .Lbl_Operacao_Campo3.Visible = True
                                    .Cmb_Operacao_Campo3.Visible = True
                                    .Cmb_Operacao_Campo3.Enabled = True
                                    .Cmb_Operacao_Campo3.Items.Add("0")
                                    .Cmb_Operacao_Campo3.Items.Add("1")
                                    .Cmb_Operacao_Campo3.Items.Add("2")
                                    .Cmb_Operacao_Campo3.Items.Add("3")
                                Case Is = 4
                                    .Lbl_Operacao_Campo3.Text = "NÍVEL"
                                    .Lbl_Operacao_Campo3.Visible = True
                                    .Cmb_Operacao_Campo3.Visible = True
                                    .Cmb_Operacao_Campo3.Enabled = True
                                    .Cmb_Operacao_Campo3.Items.Add("0")
                                    .Cmb_Operacao_Campo3.Items.Add("1")
                                    .Cmb_Operacao_Campo3.Items.Add("2")
                                    .Cmb_Operacao_Campo3.Items.Add("3")
                                    .Cmb_Operacao_Campo3.Items.Add("4")
                            End Select
                        End If
                    ' Heating the auxiliary tank takes only a target temperature in field 1.
                    Case "AQUECE TANQUE AUXILIAR"
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "GRAUS"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .Txt_Operacao_Campo1.ReadOnly = False
                        .Txt_Operacao_Campo1.BackColor = Color.White
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                    Case "TRANSFERENCIA DOSADOR 1 OU 2 PARA TANQUE AUXILIAR"
                        .Lbl_Operacao_Campo3.Visible = True
                        .Lbl_Operacao_Campo3.Text = "Tanque"
                        .Cmb_Operacao_Campo3.Visible = True
                        .Cmb_Operacao_Campo3.Enabled = True
                        .Cmb_Operacao_Campo3.Items.Add("Dosador 1")
                        .Cmb_Operacao_Campo3.Items.Add("Dosador 2")
                        ' "Dosador 1" is the default source tank, not a saved value.
                        .Cmb_Operacao_Campo3.Text = "Dosador 1"
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                    ' Both direction-time fields are made editable and white. This step shows no
                    ' intervention controls.
                    Case "DENTRO-FORA/FORA-DENTRO"
                        .Txt_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .Txt_Operacao_Campo1.ReadOnly = False
                        .Txt_Operacao_Campo1.BackColor = Color.White
                        ' Field 1 holds the minutes in one direction and field 2 the minutes in
                        ' the other, both editable.
                        .Lbl_Operacao_Campo1.Text = "MIN.DF"
                        .Txt_Operacao_Campo2.Visible = True
                        .Lbl_Operacao_Campo2.Visible = True
                        .Txt_Operacao_Campo2.Enabled = True
                        .Txt_Operacao_Campo2.ReadOnly = False
                        .Txt_Operacao_Campo2.BackColor = Color.White
                        .Lbl_Operacao_Campo2.Text = "MIN.FD"
                    Case "BUSCA COSTURA"

                        ' Seam search takes no value. Field 1 is hidden, disabled and its label
                        ' emptied.
                        .Lbl_Operacao_Campo1.Visible = False
                        .Lbl_Operacao_Campo1.Text = ""
                        .Txt_Operacao_Campo1.Visible = False
                        .Txt_Operacao_Campo1.Enabled = False
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                    ' The reel speed is entered in meters per minute in field 1. The ReadOnly and
                    ' BackColor state of that field is not reset here.
                    Case "VELOCIDADE MOLINELOS INT."
                        .Lbl_Operacao_Campo1.Visible = True
                        .Lbl_Operacao_Campo1.Text = "M/MINUTO"
                        .Txt_Operacao_Campo1.Visible = True
                        .Txt_Operacao_Campo1.Enabled = True
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                    ' An unrecognized step name still gets the intervention controls, so the
                    ' editor is never left with no inputs.
                    Case Else
                        .TXT_Interv_Tarefa.Visible = True
                        .CHKBOX_Intervencao.Visible = True
                        .LBL_Interv_Tarefa.Visible = True
                End Select
            End With
        Catch ex As Exception
            ' Any exception stops the setup at the point where it happened and is not rethrown.
            ' The form can be left partly configured, and only Erro records the message.
            Erro = ex.Message
        End Try
    End Sub

End Class

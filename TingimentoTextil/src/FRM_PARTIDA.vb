' Collects and checks the start data for a batch. On load it splits the loaded program's record
' into dadosprograma and shows or hides inputs by machine configuration: Config_Varchar(0) "Fio"
' versus other types, plus several Config_Int and Config_Boole switches. It then either prefills
' editable defaults or shows the program's stored values locked. SConfigura_FRM runs as the last
' step of Load and settles barcode versus typed identification. On confirm the inputs are checked
' one group at a time, with accepted values written to PUBLICA, RETENTIVOS, Divisao and FRM_Home
' labels; only when every check passes is the batch flagged as started and CICLO.SCiclo called.
Imports System.ComponentModel

Public Class FRM_PARTIDA

    Private Verifica_Texto As New Padrao.FUN_Verifica_Texto
    ''' <summary>
    ''' Fields of the loaded program record, split on "£". Index 0 is compared with the barcode's
    ''' program number, 19 holds the batch identification or "P"/"0", and 20, 21, 24–27, 29, 32, 35,
    ''' 36 and 38 prefill the inputs.
    ''' </summary>
    Private dadosprograma As String()
    Private Sql As String = String.Empty
    ''' <summary>
    ''' Receives the message of any exception raised in Load; it is not shown anywhere in this form.
    ''' </summary>
    Private Erro As String = String.Empty

    ''' <summary>
    ''' Pairs with the STeclado_Abre call at the end of Load, so the two are opened and closed with
    ''' the form.
    ''' </summary>
    Private Sub FRM_PARTIDA_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Padrao.C_Teclado.STeclado_Fecha()
    End Sub

    Private Sub FRM_PARTIDA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Reads the Tag of the second child of the second node in FRM_Home's loaded-program
            ' tree. If that node or its Tag is missing, the exception lands in the Catch below and
            ' the rest of Load is skipped.
            dadosprograma = FRM_Home.trvw_Prog_Carregado.Nodes(1).Nodes(1).Tag.ToString.Split("£")
            ' "Fio" machines show the DF/FD minute inputs and hide weight, bath ratio, absorption,
            ' jet and fan inputs; every other type takes the Else branch.
            If Config_Varchar(0) = "Fio" Then
                Txt_Min_DF_Partida.Visible = True
                Lbl_Min_DF_Partida.Visible = True
                Txt_Min_FD_Partida.Visible = True
                Lbl_Min_FD_Partida.Visible = True

                Txt_Rel_Banho.Visible = False
                Lbl_Rel_Banho.Visible = False
                Txt_Peso_Partida.Visible = False
                Lbl_Peso_Partida_Inicio.Visible = False

                Txt_Primeira_Absorcao_Partida.Visible = False
                Lbl_Primeira_Absorcao_Partida.Visible = False
                Txt_Demais_Absorcao_Partida.Visible = False
                Lbl_Demais_Absorcao_Partida.Visible = False
                Cmb_Jato.Visible = False
                Txt_Porcent_Vent_Partida.Visible = False
                Lbl_Porcent_Vent_Partida.Visible = False

                ' With Config_Int(365) above zero the fill-level combo offers eight levels and
                ' preselects the program's value from field 20.
                If Config_Int(365) > 0 Then
                    Cmb_Nivel_Enchimento.Visible = True

                    Cmb_Nivel_Enchimento.Items.Clear()
                    Cmb_Nivel_Enchimento.Items.Add("1")
                    Cmb_Nivel_Enchimento.Items.Add("2")
                    Cmb_Nivel_Enchimento.Items.Add("3")
                    Cmb_Nivel_Enchimento.Items.Add("4")
                    Cmb_Nivel_Enchimento.Items.Add("5")
                    Cmb_Nivel_Enchimento.Items.Add("6")
                    Cmb_Nivel_Enchimento.Items.Add("7")
                    Cmb_Nivel_Enchimento.Items.Add("8")
                    Cmb_Nivel_Enchimento.Text = dadosprograma(20)
                    Lbl_Nivel_Enche_Ini_Partida.Visible = True
                Else
                    ' Otherwise Config_Varchar(6) gives the number of levels and the highest is
                    ' preselected. For example, 3 lists "1" to "3" with "3" chosen. A value
                    ' outside 1–4 leaves the combo as designed.
                    Select Case Val(Config_Varchar(6))
                        Case 1
                            Cmb_Nivel_Enchimento.Visible = False
                            ' The integer 1 becomes the text "1"; the combo is hidden, but confirm
                            ' reads this text as the single level.
                            Cmb_Nivel_Enchimento.Text = 1
                            Lbl_Nivel_Enche_Ini_Partida.Visible = False
                        Case 2
                            Cmb_Nivel_Enchimento.Visible = True

                            Cmb_Nivel_Enchimento.Items.Clear()
                            Cmb_Nivel_Enchimento.Items.Add("1")
                            Cmb_Nivel_Enchimento.Items.Add("2")
                            Cmb_Nivel_Enchimento.Text = "2"
                        Case 3
                            Cmb_Nivel_Enchimento.Visible = True

                            Cmb_Nivel_Enchimento.Items.Clear()
                            Cmb_Nivel_Enchimento.Items.Add("1")
                            Cmb_Nivel_Enchimento.Items.Add("2")
                            Cmb_Nivel_Enchimento.Items.Add("3")
                            Cmb_Nivel_Enchimento.Text = "3"
                        Case 4
                            Cmb_Nivel_Enchimento.Visible = True

                            Cmb_Nivel_Enchimento.Items.Clear()
                            Cmb_Nivel_Enchimento.Items.Add("1")
                            Cmb_Nivel_Enchimento.Items.Add("2")
                            Cmb_Nivel_Enchimento.Items.Add("3")
                            Cmb_Nivel_Enchimento.Items.Add("4")
                            Cmb_Nivel_Enchimento.Text = "4"
                    End Select
                End If
            Else
                Txt_Min_DF_Partida.Visible = False
                Lbl_Min_DF_Partida.Visible = False
                Txt_Min_FD_Partida.Visible = False
                Lbl_Min_FD_Partida.Visible = False

                ' The same Config_Int(345) switch gates the weight, bath-ratio and absorption
                ' validation in the confirm handler, so these inputs are shown exactly when they
                ' are checked there.
                If Config_Int(345) > 0 Then
                    Cmb_Nivel_Enchimento.Visible = False
                    Lbl_Nivel_Enche_Ini_Partida.Visible = False

                    Txt_Rel_Banho.Visible = True
                    Lbl_Rel_Banho.Visible = True
                    Txt_Peso_Partida.Visible = True
                    Lbl_Peso_Partida_Inicio.Visible = True
                    Txt_Primeira_Absorcao_Partida.Visible = True
                    Lbl_Primeira_Absorcao_Partida.Visible = True
                    Txt_Demais_Absorcao_Partida.Visible = True
                    Lbl_Demais_Absorcao_Partida.Visible = True
                Else
                    Txt_Rel_Banho.Visible = False
                    Lbl_Rel_Banho.Visible = False
                    Txt_Peso_Partida.Visible = False
                    Lbl_Peso_Partida_Inicio.Visible = False
                    Txt_Primeira_Absorcao_Partida.Visible = False
                    Lbl_Primeira_Absorcao_Partida.Visible = False
                    Txt_Demais_Absorcao_Partida.Visible = False
                    Lbl_Demais_Absorcao_Partida.Visible = False
                End If
                ' Config_Boole(6) also decides in confirm whether a jet position is required.
                Cmb_Jato.Visible = Config_Boole(6)
                LBL_Jato.Visible = Cmb_Jato.Visible
                If Config_Int(125) > 0 Then
                    Txt_Porcent_Vent_Partida.Visible = True
                    Lbl_Porcent_Vent_Partida.Visible = True
                Else
                    Txt_Porcent_Vent_Partida.Visible = False
                    Lbl_Porcent_Vent_Partida.Visible = False
                End If
            End If
            ' Config_Int(10) both shows the pump speed input and serves as its maximum rpm in
            ' confirm.
            If Config_Int(10) > 0 Then
                Txt_RPM_Bomba.Visible = True
                Lbl_Vel_Bomba.Visible = True
            Else
                Txt_RPM_Bomba.Visible = False
                Lbl_Vel_Bomba.Visible = False
            End If

            ' Config_Varchar(11) = N offers N+1 body options and presets the one stored in field
            ' 29; unmatched field text falls to the largest option. For example, N = 2 with field
            ' 29 "7" gives "3 CORPOS". 0 hides the combo, and values above 5 leave it untouched.
            Select Case Val(Config_Varchar(11))
                Case 0
                    Cmb_Corpos.Visible = False
                    LBL_Divisao.Visible = False
                Case 1
                    With Cmb_Corpos
                        .Items.Clear()
                        .Items.Add("1 CORPO")
                        .Items.Add("2 CORPOS")
                        ' This index is immediately overwritten by the Select on field 29 below;
                        ' it only guarantees a selection if Text does not match.
                        .SelectedIndex = 0
                        .Visible = True
                    End With
                    LBL_Divisao.Visible = True

                    Select Case dadosprograma(29)
                        Case "1" : Cmb_Corpos.Text = "1 CORPO"
                        Case "2" : Cmb_Corpos.Text = "2 CORPOS"
                        Case Else : Cmb_Corpos.Text = "2 CORPOS"
                    End Select
                Case 2
                    With Cmb_Corpos
                        .Items.Clear()
                        .Items.Add("1 CORPO")
                        .Items.Add("2 CORPOS")
                        .Items.Add("3 CORPOS")
                        .SelectedIndex = 0
                        .Visible = True
                    End With
                    LBL_Divisao.Visible = True

                    Select Case dadosprograma(29)
                        Case "1" : Cmb_Corpos.Text = "1 CORPO"
                        Case "2" : Cmb_Corpos.Text = "2 CORPOS"
                        Case "3" : Cmb_Corpos.Text = "3 CORPOS"
                        Case Else : Cmb_Corpos.Text = "3 CORPOS"
                    End Select
                Case 3
                    With Cmb_Corpos
                        .Items.Clear()
                        .Items.Add("1 CORPO")
                        .Items.Add("2 CORPOS")
                        .Items.Add("3 CORPOS")
                        .Items.Add("4 CORPOS")
                        .SelectedIndex = 0
                        .Visible = True
                    End With
                    LBL_Divisao.Visible = True

                    Select Case dadosprograma(29)
                        Case "1" : Cmb_Corpos.Text = "1 CORPO"
                        Case "2" : Cmb_Corpos.Text = "2 CORPOS"
                        Case "3" : Cmb_Corpos.Text = "3 CORPOS"
                        Case "4" : Cmb_Corpos.Text = "4 CORPOS"
                        Case Else : Cmb_Corpos.Text = "4 CORPOS"
                    End Select
                Case 4
                    With Cmb_Corpos
                        .Items.Clear()
                        .Items.Add("1 CORPO")
                        .Items.Add("2 CORPOS")
                        .Items.Add("3 CORPOS")
                        .Items.Add("4 CORPOS")
                        .Items.Add("5 CORPOS")
                        .SelectedIndex = 0
                        .Visible = True
                    End With
                    LBL_Divisao.Visible = True

                    Select Case dadosprograma(29)
                        Case "1" : Cmb_Corpos.Text = "1 CORPO"
                        Case "2" : Cmb_Corpos.Text = "2 CORPOS"
                        Case "3" : Cmb_Corpos.Text = "3 CORPOS"
                        Case "4" : Cmb_Corpos.Text = "4 CORPOS"
                        Case "5" : Cmb_Corpos.Text = "5 CORPOS"
                        Case Else : Cmb_Corpos.Text = "5 CORPOS"
                    End Select
                Case 5
                    With Cmb_Corpos
                        .Items.Clear()
                        .Items.Add("1 CORPO")
                        .Items.Add("2 CORPOS")
                        .Items.Add("3 CORPOS")
                        .Items.Add("4 CORPOS")
                        .Items.Add("5 CORPOS")
                        .Items.Add("6 CORPOS")
                        .SelectedIndex = 0
                        .Visible = True
                    End With
                    LBL_Divisao.Visible = True

                    Select Case dadosprograma(29)
                        Case "1" : Cmb_Corpos.Text = "1 CORPO"
                        Case "2" : Cmb_Corpos.Text = "2 CORPOS"
                        Case "3" : Cmb_Corpos.Text = "3 CORPOS"
                        Case "4" : Cmb_Corpos.Text = "4 CORPOS"
                        Case "5" : Cmb_Corpos.Text = "5 CORPOS"
                        Case "6" : Cmb_Corpos.Text = "6 CORPOS"
                        Case Else : Cmb_Corpos.Text = "6 CORPOS"
                    End Select
            End Select
            ' A field 19 of "P" or "0" means no identification is stored yet: inputs are editable
            ' with defaults and the batch gets a timestamp. Otherwise field 19 is an existing
            ' identification and all program values are shown locked in light gray.
            If dadosprograma(19) = "P" Or dadosprograma(19) = "0" Then
                Txt_Porcent_Vent_Partida.Enabled = True
                Txt_Porcent_Vent_Partida.Text = "0"
                Txt_Porcent_Vent_Partida.BackColor = Color.White

                Txt_Peso_Partida.Enabled = True
                Txt_Peso_Partida.Text = "0"
                Txt_Peso_Partida.BackColor = Color.White

                ' The parts are not zero-padded, so a single-digit day, month, hour, minute or
                ' second appears as one digit.
                Txt_Partida.Text = Now.Day & "/" & Now.Month & "/" & Now.Year & " - " & Now.Hour & "H:" & Now.Minute & "M:" & Now.Second & "S"

                Txt_Partida.Enabled = True
                Txt_Partida.BackColor = Color.White

                Txt_Rel_Banho.Enabled = True
                Txt_Rel_Banho.Text = "0"
                Txt_Rel_Banho.BackColor = Color.White

                Txt_Primeira_Absorcao_Partida.Enabled = True
                Txt_Primeira_Absorcao_Partida.Text = "1"
                Txt_Primeira_Absorcao_Partida.BackColor = Color.White

                Txt_Demais_Absorcao_Partida.Enabled = True
                Txt_Demais_Absorcao_Partida.Text = "1"
                Txt_Demais_Absorcao_Partida.BackColor = Color.White

                Txt_RPM_Bomba.Enabled = True
                Txt_RPM_Bomba.Text = "0"
                Txt_RPM_Bomba.BackColor = Color.White

                Txt_Mpm_Molinelo.Enabled = True
                Txt_Mpm_Molinelo.Text = "0"
                Txt_Mpm_Molinelo.BackColor = Color.White

                Cmb_Corpos.Enabled = True

                Cmb_Jato.Text = "0"
                Cmb_Jato.Enabled = True

                Cmb_Nivel_Enchimento.Enabled = True
                Cmb_Nivel_Enchimento.BackColor = Color.White

                Txt_Min_DF_Partida.Enabled = True
                Txt_Min_DF_Partida.Text = "5"
                Txt_Min_DF_Partida.BackColor = Color.White

                Txt_Min_FD_Partida.Enabled = True
                Txt_Min_FD_Partida.Text = "5"
                Txt_Min_FD_Partida.BackColor = Color.White
            Else
                Txt_Porcent_Vent_Partida.Enabled = False
                Txt_Porcent_Vent_Partida.Text = dadosprograma(21)
                Txt_Porcent_Vent_Partida.BackColor = Color.LightGray

                Txt_Peso_Partida.Enabled = False
                Txt_Peso_Partida.Text = dadosprograma(32)
                Txt_Peso_Partida.BackColor = Color.LightGray

                Txt_Partida.Enabled = False
                Txt_Partida.Text = dadosprograma(19)
                Txt_Partida.BackColor = Color.LightGray

                Txt_Rel_Banho.Enabled = False
                Txt_Rel_Banho.Text = dadosprograma(24)
                Txt_Rel_Banho.BackColor = Color.LightGray

                Txt_Primeira_Absorcao_Partida.Enabled = False
                Txt_Primeira_Absorcao_Partida.Text = dadosprograma(35)
                Txt_Primeira_Absorcao_Partida.BackColor = Color.LightGray

                Txt_Demais_Absorcao_Partida.Enabled = False
                Txt_Demais_Absorcao_Partida.Text = dadosprograma(36)
                Txt_Demais_Absorcao_Partida.BackColor = Color.LightGray

                Txt_RPM_Bomba.Enabled = False
                Txt_RPM_Bomba.BackColor = Color.LightGray
                ' The field text is converted to Double for the comparison; zero or negative shows
                ' 1000. Non-numeric text raises an exception caught at the end of Load.
                If dadosprograma(26) <= 0 Then
                    Txt_RPM_Bomba.Text = 1000
                Else
                    Txt_RPM_Bomba.Text = dadosprograma(26)
                End If

                Txt_Mpm_Molinelo.Enabled = False
                Txt_Mpm_Molinelo.Text = dadosprograma(25)
                Txt_Mpm_Molinelo.BackColor = Color.LightGray

                Cmb_Jato.Text = dadosprograma(27)
                Cmb_Jato.Enabled = False

                Cmb_Nivel_Enchimento.Enabled = False
                Cmb_Nivel_Enchimento.BackColor = Color.LightGray

                Txt_Min_DF_Partida.Enabled = False
                Txt_Min_DF_Partida.Text = dadosprograma(38)
                Txt_Min_DF_Partida.BackColor = Color.LightGray

                Txt_Min_FD_Partida.Enabled = False
                Txt_Min_FD_Partida.Text = dadosprograma(38)
                Txt_Min_FD_Partida.BackColor = Color.LightGray
            End If
            ' Runs after the block above because it overrides Txt_Partida's enabled state and
            ' colour and several visibilities set here.
            SConfigura_FRM()
            Padrao.C_Teclado.STeclado_Abre()
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub BTN_Partida_Cancela_Click(sender As Object, e As EventArgs) Handles BTN_Partida_Cancela.Click
        Me.Close()
    End Sub

    Private Sub BTN_Partida_Confirma_Click(sender As Object, e As EventArgs) Handles BTN_Partida_Confirma.Click
        ' Each check exits on failure, but values accepted by earlier checks remain written to the
        ' shared modules and FRM_Home labels. The form stays open for correction.
        Try
            ' In barcode mode the code is split on the first character of Config_Varchar(18) and
            ' needs at least three parts: identification, machine number and program number. For
            ' example, with ";" the text "L12;4;17" gives batch "L12", machine 4 and program 17.
            If Config_Boole(30) = True Then
                CICLO.Dados_Partida = TXT_COD_BARRAS.Text.ToString.Split(CChar(Config_Varchar(18)))
                If CICLO.Dados_Partida.Length < 3 Then
                    MsgBox("A IDENTIFICAÇÃO DA PARTIDA ESTÁ INCORRETA!")
                    Exit Sub
                End If

                Txt_Partida.Text = CICLO.Dados_Partida(0)
                ' The machine part must equal Config_Int(0) and the program part must equal field
                ' 0 of the loaded program. Either mismatch stops the start and names the expected
                ' value.
                If CICLO.Dados_Partida(1) <> Config_Int(0) Then
                    MsgBox("ESTA PARTIDA NÃO É DESTA MÁQUINA." & vbNewLine & "ESTA PARTIDA É DA MÁQUINA " & CICLO.Dados_Partida(1))
                    Exit Sub
                ElseIf CICLO.Dados_Partida(2) <> dadosprograma(0) Then
                    MsgBox("O PROGRAMA ATUAL NÃO É PARA ESTA PARTIDA." & vbNewLine & "ESTA PARTIDA REQUER O PROGRAMA N° " & CICLO.Dados_Partida(2))
                    Exit Sub
                End If
            End If

            ' Reached in both modes; in barcode mode Txt_Partida already holds the first barcode
            ' part.
            If Txt_Partida.Text = "" Then
                MsgBox("Informe uma Identificação de Partida!")
                Exit Sub
            End If

            If Config_Int(345) > 0 Then
                ' And/Or evaluate every operand, and the range is inclusive of Config_Int(17) and
                ' Config_Int(18); the check only applies when the weight input is visible.
                If Txt_Peso_Partida.Visible = True And (Val(Txt_Peso_Partida.Text) < Config_Int(17) Or Val(Txt_Peso_Partida.Text) > Config_Int(18) Or IsNumeric(Txt_Peso_Partida.Text) = False) Then
                    MsgBox("Digite um Peso Entre " & Config_Int(17) & " kg e " & Config_Int(18) & " kg")
                    Exit Sub
                End If
                ' CInt rounds to the nearest integer, with halves going to even, so "12,5" is
                ' stored as 12. The "." to "," swap lets text typed with a period parse under a
                ' comma-decimal culture.
                PUBLICA.Peso_Partida = CInt(Replace(Txt_Peso_Partida.Text, ".", ","))
                FRM_Home.Lbl_Peso_Partida.Text = PUBLICA.Peso_Partida

                Dim Enche_Rel_Banho_Partida_Leo As Double
                ' Val reads only "." as the decimal point regardless of culture, so commas are
                ' swapped first; "8,5" becomes 8.5 for the range check against Config_Int(19) and
                ' Config_Int(20).
                Enche_Rel_Banho_Partida_Leo = Val(Replace(Txt_Rel_Banho.Text, ",", "."))
                If Txt_Rel_Banho.Visible = True And (Enche_Rel_Banho_Partida_Leo < Config_Int(19) Or Enche_Rel_Banho_Partida_Leo > Config_Int(20) Or IsNumeric(Txt_Rel_Banho.Text) = False) Then
                    MsgBox("Digite uma relação de banho Entre " & Config_Int(19) & " e " & Config_Int(20))
                    Exit Sub
                End If
                ' The stored value goes through CDbl after the opposite swap, which reads the
                ' current culture's separator.
                RETENTIVOS.Enche_Rel_Banho_Partida = CDbl(Replace(Txt_Rel_Banho.Text, ".", ","))
                FRM_Home.Lbl_Rel_Banho_Partida.Text = RETENTIVOS.Enche_Rel_Banho_Partida

                Dim Absorcao_Primeira_Leo As Double
                Dim Absorcao_Demais_Leo As Double
                Absorcao_Primeira_Leo = Val(Replace(Txt_Primeira_Absorcao_Partida.Text, ",", "."))
                Absorcao_Demais_Leo = Val(Replace(Txt_Demais_Absorcao_Partida.Text, ",", "."))
                ' Accepts values above 0 up to and including 10; the second absorption below uses
                ' the same rule.
                If Absorcao_Primeira_Leo <= 0 Or Absorcao_Primeira_Leo > 10 Or IsNumeric(Txt_Primeira_Absorcao_Partida.Text) = False Then
                    MsgBox("Primeira absorção deve estar entre 0.1 e 10.0")
                    Exit Sub
                Else
                    RETENTIVOS.Absorcao_Primeira = CDbl(Replace(Txt_Primeira_Absorcao_Partida.Text, ".", ","))
                    FRM_Home.Lbl_Valor_Primeira_Absorcao_Ind_Partida.Text = RETENTIVOS.Absorcao_Primeira
                End If
                If Absorcao_Demais_Leo <= 0 Or Absorcao_Demais_Leo > 10 Or IsNumeric(Txt_Demais_Absorcao_Partida.Text) = False Then
                    MsgBox("Demais absorções deve estar entre 0.1 e 10.0")
                    Exit Sub
                Else
                    RETENTIVOS.Absorcao_Demais = CDbl(Replace(Txt_Demais_Absorcao_Partida.Text, ".", ","))
                    FRM_Home.Lbl_Valor_Demais_Absorcao_Ind_Partida.Text = RETENTIVOS.Absorcao_Demais
                End If
            End If

            If Config_Varchar(0) = "Fio" Then
                ' A single-level machine without Config_Int(368) has its hidden combo forced to
                ' "1" so the empty/zero check below passes.
                If Val(Config_Varchar(6)) = 1 And Config_Int(368) <= 0 Then
                    Cmb_Nivel_Enchimento.Text = "1"
                End If
                If Cmb_Nivel_Enchimento.Text = "0" Or Cmb_Nivel_Enchimento.Text = "" Then
                    MsgBox("Selecione um nível de enchimento")
                    Exit Sub
                Else
                    PUBLICA.Partida_Nivel_Enchimento = CInt(Cmb_Nivel_Enchimento.Text)
                    FRM_Home.Lbl_Nivel_Enche_Fio.Text = "Nível: " + CStr(PUBLICA.Partida_Nivel_Enchimento)
                End If
            End If

            ' Val strips the texts to their leading number ("abc" gives "0"), and a zero for
            ' either time rejects the start. Minutes become seconds: "5" stores 300.
            If Config_Varchar(0) = "Fio" And Config_Int(355) <= 0 Then
                Txt_Min_DF_Partida.Text = Val(Txt_Min_DF_Partida.Text)
                Txt_Min_FD_Partida.Text = Val(Txt_Min_FD_Partida.Text)

                Txt_Min_DF_Partida.Text = Val(Txt_Min_DF_Partida.Text)
                Txt_Min_FD_Partida.Text = Val(Txt_Min_FD_Partida.Text)
                If Txt_Min_DF_Partida.Text = "0" Or Txt_Min_FD_Partida.Text = "0" Then
                    MsgBox("Verifique os tempos DF e FD, não podem estar em zero")
                    Exit Sub
                Else
                    PUBLICA.Passo_Tempo_DF = (Val(Txt_Min_DF_Partida.Text) * 60)
                    PUBLICA.Passo_Tempo_FD = (Val(Txt_Min_FD_Partida.Text) * 60)
                End If
            End If

            If Config_Int(10) > 0 Then
                ' Math.Round rounds halves to even ("1234.5" gives 1234). The text is then
                ' compared as a number with the inclusive range Config_Int(8) to Config_Int(10).
                Txt_RPM_Bomba.Text = Math.Round((Val(Txt_RPM_Bomba.Text)))
                If Txt_RPM_Bomba.Text < Config_Int(8) Or Txt_RPM_Bomba.Text > Config_Int(10) Then
                    MsgBox("A velocidade da bomba deve ser entre " & Config_Int(8) & " rpm e " & Config_Int(10) & " rpm")
                    Exit Sub
                End If
                FRM_Home.Lbl_RPM_Bomba_Partida.Text = Txt_RPM_Bomba.Text
                PUBLICA.Bomba_Circulacao_Rpm_Partida = Txt_RPM_Bomba.Text
            End If

            ' Only "Malha" machines validate the reel speed, inclusively between Config_Int(26) as
            ' minimum and Config_Int(25) as maximum.
            If Config_Varchar(0) = "Malha" Then
                Txt_Mpm_Molinelo.Text = Math.Round(Val(Txt_Mpm_Molinelo.Text))
                If Val(Txt_Mpm_Molinelo.Text) < Config_Int(26) Or Val(Txt_Mpm_Molinelo.Text) > Config_Int(25) Or IsNumeric(Txt_Mpm_Molinelo.Text) = False Then
                    MsgBox("A velocidade de molinelo deve ser entre " & Config_Int(26) & " mpm e " & Config_Int(25) & " mpm")
                    Exit Sub
                End If
                FRM_Home.Lbl_MPM_Molin_Partida.Text = Txt_Mpm_Molinelo.Text
                PUBLICA.Molinelos_MPM_Partida = Val(Txt_Mpm_Molinelo.Text)
            End If

            If Config_Boole(6) = True Then
                ' The placeholder "Jato" or an empty choice is refused. The four listed spellings
                ' count as short jet and any other text as long jet.
                If Cmb_Jato.Text = "" Or Cmb_Jato.Text = "Jato" Then
                    MsgBox("Selecione uma posição para o Jato")
                    Exit Sub
                ElseIf Cmb_Jato.Text = "Jato Curto" Or Cmb_Jato.Text = "JATO CURTO" Or Cmb_Jato.Text = "JATOCURTO" Or Cmb_Jato.Text = "JatoCurto" Then
                    PUBLICA.Jato_Longo_True_Curto_False = False
                    FRM_Home.Lbl_Jato_Partida.Text = "Jato Curto"
                Else
                    PUBLICA.Jato_Longo_True_Curto_False = True
                    FRM_Home.Lbl_Jato_Partida.Text = "Jato Longo"
                End If
                PUBLICA.Jato_Partida = FRM_Home.Lbl_Jato_Partida.Text
            End If

            If Val(Config_Varchar(11)) > 0 Then
                ' While PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado is set, the chosen division
                ' must match the text of BTN_Geral(10), so the division cannot change then.
                If PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado = True Then
                    If BTN_Geral(10).Text <> Cmb_Corpos.Text Then
                        MsgBox("TEM ÁGUA NA MÁQUINA, PORTANTO A DIVISÃO DA PARTIDA DEVE SER IGUAL A DIVISÃO SELECIONADA NO BOTÃO")
                        Exit Sub
                    End If
                End If
                ' "1 CORPO" through "5 CORPOS" store 1 to 5; "6 CORPOS" and any unmatched text
                ' both store 0.
                Select Case Cmb_Corpos.Text
                    Case "1 CORPO" : Divisao.N_Divisao = 1
                    Case "2 CORPOS" : Divisao.N_Divisao = 2
                    Case "3 CORPOS" : Divisao.N_Divisao = 3
                    Case "4 CORPOS" : Divisao.N_Divisao = 4
                    Case "5 CORPOS" : Divisao.N_Divisao = 5
                    Case "6 CORPOS" : Divisao.N_Divisao = 0
                    Case Else : Divisao.N_Divisao = 0
                End Select
            End If

            If Config_Int(125) > 0 Then
                ' After Val the text is compared numerically with the range Config_Int(126) to
                ' 100. Out-of-range input is reset to the minimum before the message, so the next
                ' confirm would pass.
                Txt_Porcent_Vent_Partida.Text = Val(Txt_Porcent_Vent_Partida.Text)
                If Txt_Porcent_Vent_Partida.Text < Config_Int(126) Or Txt_Porcent_Vent_Partida.Text > 100 Then
                    Txt_Porcent_Vent_Partida.Text = Config_Int(126)
                    MsgBox("A porcentagem do ventilador deve ser entre " & Config_Int(126) & " % e 100 %")
                    Exit Sub
                End If
                PUBLICA.Ventilador_Porcent_Partida = Val(Txt_Porcent_Vent_Partida.Text)
            End If

            ' Reached only when every enabled check has passed; the identification is published
            ' and shown in FRM_Home's group box caption.
            PUBLICA.Partida = Txt_Partida.Text
            FRM_Home.Grbox_Dados_Partida.Text = "Partida: " + PUBLICA.Partida

            ' Both flags are set before CICLO.SCiclo is called, and Status_Ciclo is filled only
            ' after that call returns.
            PUBLICA.Partida_Iniciada = True
            PUBLICA.Frm_Botao_Ciclo_Inicia = True
            CICLO.SCiclo()

            Status_Ciclo.Partida = Txt_Partida.Text
            Status_Ciclo.Escreve_Ciclo_Inicio = True

            Me.Close()
        Catch ex As Exception
            ' Any conversion or other exception shows the message and closes the form without
            ' starting the batch, though values written before the failure remain.
            MsgBox("Falha sub BTN Confirma - FRM_PARTIDA " & ex.Message)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Called only as the last step of Load. It decides whether the identification comes from the
    ''' barcode box or is typed, and reapplies visibility that can override Load's choices.
    ''' </summary>
    Private Sub SConfigura_FRM()
        ' Clearing the barcode box makes every opening of the form require a fresh scan.
        TXT_COD_BARRAS.Text = ""
        ' In barcode mode Txt_Partida is locked and receives the first barcode part on confirm;
        ' otherwise the barcode box is locked and the typed identification gets focus.
        If Config_Boole(30) = True Then
            TXT_COD_BARRAS.Enabled = True
            TXT_COD_BARRAS.BackColor = Color.White
            TXT_COD_BARRAS.Focus()

            Txt_Partida.Enabled = False
            Txt_Partida.BackColor = Color.Silver
        Else
            TXT_COD_BARRAS.Enabled = False
            TXT_COD_BARRAS.BackColor = Color.Silver

            Txt_Partida.Enabled = True
            Txt_Partida.Visible = True
            Txt_Partida.BackColor = Color.White
            Txt_Partida.Focus()
        End If

        ' For "Fio" the fill-level combo and its label are shown even where Load hid them for a
        ' single-level Config_Varchar(6). The reel-speed input is hidden, as confirm checks it
        ' only on "Malha".
        If Config_Varchar(0) = "Fio" Then
            Lbl_Nivel_Enche_Ini_Partida.Visible = True
            Cmb_Nivel_Enchimento.Visible = True

            Txt_Primeira_Absorcao_Partida.Visible = False
            Lbl_Demais_Absorcao_Partida.Visible = False
            Txt_Demais_Absorcao_Partida.Visible = False

            Lbl_Mpm_Molinelo.Visible = False
            Txt_Mpm_Molinelo.Visible = False
            Lbl_Rel_Banho.Visible = False
            Txt_Rel_Banho.Visible = False

            Cmb_Jato.Visible = False

            Lbl_Peso_Partida_Inicio.Visible = False
            Txt_Peso_Partida.Visible = False
            Lbl_Primeira_Absorcao_Partida.Visible = False
            Txt_Primeira_Absorcao_Partida.Visible = False
        Else
            Lbl_Nivel_Enche_Ini_Partida.Visible = False
            Cmb_Nivel_Enchimento.Visible = False

            Lbl_Mpm_Molinelo.Visible = True
            Txt_Mpm_Molinelo.Visible = True
        End If

        ' Repeats Load's pump-speed visibility rule; both machine-type branches give the same
        ' result.
        If Config_Int(10) > 0 Then
            If Config_Varchar(0) = "Malha" Then
                Lbl_Vel_Bomba.Visible = True
                Txt_RPM_Bomba.Visible = True
            Else
                Lbl_Vel_Bomba.Visible = True
                Txt_RPM_Bomba.Visible = True
            End If
        Else
            Lbl_Vel_Bomba.Visible = False
            Txt_RPM_Bomba.Visible = False
        End If
    End Sub

End Class

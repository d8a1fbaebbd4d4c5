' Holds the settings of 101 analog outputs in shared arrays indexed 0 to 100 and moves them
' between the database, the FRM_S_Analogicas screen and the PLC byte image. STraz_SA_Do_Banco
' fills the channel map SA_PRG from the tb_es row tagged 'SA'. SConfigura_Tela_SA binds the form's
' combos, labels and buttons and shows or hides them by name. STela_Para_Variaveis copies edited
' combos back into SA_PRG, and SSalva_SA_No_Banco writes the combos to that same row. SS_Analog
' builds SA_PLC from SA_PRG, SA_PROJETO and the manual buttons and packs it into
' C_PLC_Driver.E_Byte. The control arrays must be bound by SConfigura_Tela_SA before the
' screen-to-variable and save routines run, since both read SA_COMBO directly.
Imports ADODB

Public Class C_S_Analog

    ''' <summary>
    ''' Indexed by channel, which is the value stored in SA_PRG, not by output number; SS_Analog
    ''' rebuilds it from zero on every call.
    ''' </summary>
    Public Shared SA_PLC(100) As Integer                ' valores que sao enviadas para o clp
    ''' <summary>
    ''' Entry i is the channel that output i writes to; the screen and database loaders keep it
    ''' within 0 to 100, and channel 100 is always sent as 0.
    ''' </summary>
    Public Shared SA_PRG(100) As Integer   ' Valores que o usuario determina no programa do CLP
    ''' <summary>
    ''' Entry i is what output i sends when manual mode is off.
    ''' </summary>
    Public Shared SA_PROJETO(100) As Integer            ' Numero Default da relacao dos PARAMETROS/ Saidas Analogicas do projeto padroniuzado, é o padrao  elaborado pelo departamento de automação.
    ' Variaveis do Banco
    Public Shared SA_String(100) As String       ' String vindo do Banco de Dados
    ''' <summary>
    ''' Read only while SA_CMD_Manual is set; SS_Analog clears every entry whenever manual mode is
    ''' off.
    ''' </summary>
    Public Shared SA_BIT_BTN(100) As Boolean            ' True = Ligado | False = Desligado

    ' Configuraca de tela
    Public Shared SA_COMBO(100) As ComboBox
    Public Shared SA_LBL(100) As Label
    Public Shared SA_BTN(100) As Button


    ''' <summary>
    ''' First word address of the PLC range written by SS_Analog; it is raised to 300 there, and
    ''' word 300 maps to byte 0 of E_Byte.
    ''' </summary>
    Public Shared SA_PLC_MW_Inicial As Integer
    ''' <summary>
    ''' Last word address, inclusive; SS_Analog lifts it to SA_PLC_MW_Inicial when it is lower, so
    ''' at least one word is always sent.
    ''' </summary>
    Public Shared SA_PLC_MW_Final As Integer
    ''' <summary>
    ''' When True, SS_Analog sends 5000 or 0 per button instead of the project values; it is forced
    ''' to False while C_PLC_Driver.Ciclo_Ligado is set.
    ''' </summary>
    Public Shared SA_CMD_Manual As Boolean

    ''' <summary>
    ''' Set True after a successful UPDATE in SSalva_SA_No_Banco; nothing in this class sets it back
    ''' to False.
    ''' </summary>
    Public Shared Salvou_Conf_SA As Boolean

    ''' <summary>
    ''' Must run after SA_String is filled, because each control's visibility and each label's text
    ''' come from it. The names at 24, 48, 72 and 96 are checked in that order, and only the first
    ''' match removes pages. For example, 'RESERVA' at 48 with a real name at 24 drops SA2 to SA4
    ''' and keeps SA1. Pages with other keys are never removed.
    ''' </summary>
    Public Shared Sub SConfigura_Tela_SA()
        Dim Aux_Descricao1 As String

        SArray_Combos()
        SArray_LBL()
        SArray_Botoes()


        ' Holds the same text as the literal tested at index 24, so all four checks compare
        ' against 'RESERVA'.
        Aux_Descricao1 = "RESERVA"

        ' Verifica a palavra RESERVA para esconder as telas
        If SA_String(24) = "RESERVA" Then
            FRM_S_Analogicas.TABCONF_S_Analog.TabPages.RemoveByKey("SA1")
            FRM_S_Analogicas.TABCONF_S_Analog.TabPages.RemoveByKey("SA2")
            FRM_S_Analogicas.TABCONF_S_Analog.TabPages.RemoveByKey("SA3")
            FRM_S_Analogicas.TABCONF_S_Analog.TabPages.RemoveByKey("SA4")
        ElseIf SA_String(48) = Aux_Descricao1 Then
            FRM_S_Analogicas.TABCONF_S_Analog.TabPages.RemoveByKey("SA2")
            FRM_S_Analogicas.TABCONF_S_Analog.TabPages.RemoveByKey("SA3")
            FRM_S_Analogicas.TABCONF_S_Analog.TabPages.RemoveByKey("SA4")
        ElseIf SA_String(72) = Aux_Descricao1 Then
            FRM_S_Analogicas.TABCONF_S_Analog.TabPages.RemoveByKey("SA3")
            FRM_S_Analogicas.TABCONF_S_Analog.TabPages.RemoveByKey("SA4")
        ElseIf SA_String(96) = Aux_Descricao1 Then
            FRM_S_Analogicas.TABCONF_S_Analog.TabPages.RemoveByKey("SA4")
        End If

    End Sub

    ''' <summary>
    ''' Binds the 101 combos and gives each one the choices 0 to 100. Each combo then shows the
    ''' channel held in SA_PRG and is hidden when its output is named 'RESERVA'.
    ''' </summary>
    Private Shared Sub SArray_Combos()
        Dim Com_Add As Integer
        Dim Ana_add As Integer


        ' Atribuçao do nome dos COMBOS ao seu respectivo Saida analogica
        SA_COMBO(0) = FRM_S_Analogicas.COMBO_SA0
        SA_COMBO(1) = FRM_S_Analogicas.COMBO_SA1
        SA_COMBO(2) = FRM_S_Analogicas.COMBO_SA2
        SA_COMBO(3) = FRM_S_Analogicas.COMBO_SA3
        SA_COMBO(4) = FRM_S_Analogicas.COMBO_SA4
        SA_COMBO(5) = FRM_S_Analogicas.COMBO_SA5
        SA_COMBO(6) = FRM_S_Analogicas.COMBO_SA6
        SA_COMBO(7) = FRM_S_Analogicas.COMBO_SA7
        SA_COMBO(8) = FRM_S_Analogicas.COMBO_SA8
        SA_COMBO(9) = FRM_S_Analogicas.COMBO_SA9
        SA_COMBO(10) = FRM_S_Analogicas.COMBO_SA10
        SA_COMBO(11) = FRM_S_Analogicas.COMBO_SA11
        SA_COMBO(12) = FRM_S_Analogicas.COMBO_SA12
        SA_COMBO(13) = FRM_S_Analogicas.COMBO_SA13
        SA_COMBO(14) = FRM_S_Analogicas.COMBO_SA14
        SA_COMBO(15) = FRM_S_Analogicas.COMBO_SA15
        SA_COMBO(16) = FRM_S_Analogicas.COMBO_SA16
        SA_COMBO(17) = FRM_S_Analogicas.COMBO_SA17
        SA_COMBO(18) = FRM_S_Analogicas.COMBO_SA18
        SA_COMBO(19) = FRM_S_Analogicas.COMBO_SA19
        SA_COMBO(20) = FRM_S_Analogicas.COMBO_SA20
        SA_COMBO(21) = FRM_S_Analogicas.COMBO_SA21
        SA_COMBO(22) = FRM_S_Analogicas.COMBO_SA22
        SA_COMBO(23) = FRM_S_Analogicas.COMBO_SA23
        SA_COMBO(24) = FRM_S_Analogicas.COMBO_SA24
        SA_COMBO(25) = FRM_S_Analogicas.COMBO_SA25
        SA_COMBO(26) = FRM_S_Analogicas.COMBO_SA26
        SA_COMBO(27) = FRM_S_Analogicas.COMBO_SA27
        SA_COMBO(28) = FRM_S_Analogicas.COMBO_SA28
        SA_COMBO(29) = FRM_S_Analogicas.COMBO_SA29
        SA_COMBO(30) = FRM_S_Analogicas.COMBO_SA30
        SA_COMBO(31) = FRM_S_Analogicas.COMBO_SA31
        SA_COMBO(32) = FRM_S_Analogicas.COMBO_SA32
        SA_COMBO(33) = FRM_S_Analogicas.COMBO_SA33
        SA_COMBO(34) = FRM_S_Analogicas.COMBO_SA34
        SA_COMBO(35) = FRM_S_Analogicas.COMBO_SA35
        SA_COMBO(36) = FRM_S_Analogicas.COMBO_SA36
        SA_COMBO(37) = FRM_S_Analogicas.COMBO_SA37
        SA_COMBO(38) = FRM_S_Analogicas.COMBO_SA38
        SA_COMBO(39) = FRM_S_Analogicas.COMBO_SA39
        SA_COMBO(40) = FRM_S_Analogicas.COMBO_SA40
        SA_COMBO(41) = FRM_S_Analogicas.COMBO_SA41
        SA_COMBO(42) = FRM_S_Analogicas.COMBO_SA42
        SA_COMBO(43) = FRM_S_Analogicas.COMBO_SA43
        SA_COMBO(44) = FRM_S_Analogicas.COMBO_SA44
        SA_COMBO(45) = FRM_S_Analogicas.COMBO_SA45
        SA_COMBO(46) = FRM_S_Analogicas.COMBO_SA46
        SA_COMBO(47) = FRM_S_Analogicas.COMBO_SA47
        SA_COMBO(48) = FRM_S_Analogicas.COMBO_SA48
        SA_COMBO(49) = FRM_S_Analogicas.COMBO_SA49
        SA_COMBO(50) = FRM_S_Analogicas.COMBO_SA50
        SA_COMBO(51) = FRM_S_Analogicas.COMBO_SA51
        SA_COMBO(52) = FRM_S_Analogicas.COMBO_SA52
        SA_COMBO(53) = FRM_S_Analogicas.COMBO_SA53
        SA_COMBO(54) = FRM_S_Analogicas.COMBO_SA54
        SA_COMBO(55) = FRM_S_Analogicas.COMBO_SA55
        SA_COMBO(56) = FRM_S_Analogicas.COMBO_SA56
        SA_COMBO(57) = FRM_S_Analogicas.COMBO_SA57
        SA_COMBO(58) = FRM_S_Analogicas.COMBO_SA58
        SA_COMBO(59) = FRM_S_Analogicas.COMBO_SA59
        SA_COMBO(60) = FRM_S_Analogicas.COMBO_SA60
        SA_COMBO(61) = FRM_S_Analogicas.COMBO_SA61
        SA_COMBO(62) = FRM_S_Analogicas.COMBO_SA62
        SA_COMBO(63) = FRM_S_Analogicas.COMBO_SA63
        SA_COMBO(64) = FRM_S_Analogicas.COMBO_SA64
        SA_COMBO(65) = FRM_S_Analogicas.COMBO_SA65
        SA_COMBO(66) = FRM_S_Analogicas.COMBO_SA66
        SA_COMBO(67) = FRM_S_Analogicas.COMBO_SA67
        SA_COMBO(68) = FRM_S_Analogicas.COMBO_SA68
        SA_COMBO(69) = FRM_S_Analogicas.COMBO_SA69
        SA_COMBO(70) = FRM_S_Analogicas.COMBO_SA70
        SA_COMBO(71) = FRM_S_Analogicas.COMBO_SA71
        SA_COMBO(72) = FRM_S_Analogicas.COMBO_SA72
        SA_COMBO(73) = FRM_S_Analogicas.COMBO_SA73
        SA_COMBO(74) = FRM_S_Analogicas.COMBO_SA74
        SA_COMBO(75) = FRM_S_Analogicas.COMBO_SA75
        SA_COMBO(76) = FRM_S_Analogicas.COMBO_SA76
        SA_COMBO(77) = FRM_S_Analogicas.COMBO_SA77
        SA_COMBO(78) = FRM_S_Analogicas.COMBO_SA78
        SA_COMBO(79) = FRM_S_Analogicas.COMBO_SA79
        SA_COMBO(80) = FRM_S_Analogicas.COMBO_SA80
        SA_COMBO(81) = FRM_S_Analogicas.COMBO_SA81
        SA_COMBO(82) = FRM_S_Analogicas.COMBO_SA82
        SA_COMBO(83) = FRM_S_Analogicas.COMBO_SA83
        SA_COMBO(84) = FRM_S_Analogicas.COMBO_SA84
        SA_COMBO(85) = FRM_S_Analogicas.COMBO_SA85
        SA_COMBO(86) = FRM_S_Analogicas.COMBO_SA86
        SA_COMBO(87) = FRM_S_Analogicas.COMBO_SA87
        SA_COMBO(88) = FRM_S_Analogicas.COMBO_SA88
        SA_COMBO(89) = FRM_S_Analogicas.COMBO_SA89
        SA_COMBO(90) = FRM_S_Analogicas.COMBO_SA90
        SA_COMBO(91) = FRM_S_Analogicas.COMBO_SA91
        SA_COMBO(92) = FRM_S_Analogicas.COMBO_SA92
        SA_COMBO(93) = FRM_S_Analogicas.COMBO_SA93
        SA_COMBO(94) = FRM_S_Analogicas.COMBO_SA94
        SA_COMBO(95) = FRM_S_Analogicas.COMBO_SA95
        SA_COMBO(96) = FRM_S_Analogicas.COMBO_SA96
        SA_COMBO(97) = FRM_S_Analogicas.COMBO_SA97
        SA_COMBO(98) = FRM_S_Analogicas.COMBO_SA98
        SA_COMBO(99) = FRM_S_Analogicas.COMBO_SA99
        SA_COMBO(100) = FRM_S_Analogicas.COMBO_SA100


        ' Atribuição dos numeros no combo
        For Ana_add = 0 To 100
            ' Clearing first keeps the list at 101 items when the screen is configured again.
            SA_COMBO(Ana_add).Items.Clear()
            For Com_Add = 0 To 100
                SA_COMBO(Ana_add).Items.Add(Com_Add)
            Next
            ' This placeholder is replaced in the next loop by the SA_PRG value; for example, an
            ' output mapped to channel 7 shows '7'.
            SA_COMBO(Ana_add).Text = "100"
        Next

        For Ana_add = 0 To 100
            SA_COMBO(Ana_add).Text = CStr(SA_PRG(Ana_add))

            If SA_String(Ana_add) = "RESERVA" Then
                SA_COMBO(Ana_add).Visible = False
            Else
                SA_COMBO(Ana_add).Visible = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Binds the 101 labels and writes each one as its index and name, so output 5 shows '5 - '
    ''' followed by SA_String(5). The loop bound SA_LBL.Length - 1 is 100 for this 101-entry array.
    ''' </summary>
    Private Shared Sub SArray_LBL()


        ' Array para chamar a STRING da label
        SA_LBL(0) = FRM_S_Analogicas.LBL_SA0
        SA_LBL(1) = FRM_S_Analogicas.LBL_SA1
        SA_LBL(2) = FRM_S_Analogicas.LBL_SA2
        SA_LBL(3) = FRM_S_Analogicas.LBL_SA3
        SA_LBL(4) = FRM_S_Analogicas.LBL_SA4
        SA_LBL(5) = FRM_S_Analogicas.LBL_SA5
        SA_LBL(6) = FRM_S_Analogicas.LBL_SA6
        SA_LBL(7) = FRM_S_Analogicas.LBL_SA7
        SA_LBL(8) = FRM_S_Analogicas.LBL_SA8
        SA_LBL(9) = FRM_S_Analogicas.LBL_SA9
        SA_LBL(10) = FRM_S_Analogicas.LBL_SA10
        SA_LBL(11) = FRM_S_Analogicas.LBL_SA11
        SA_LBL(12) = FRM_S_Analogicas.LBL_SA12
        SA_LBL(13) = FRM_S_Analogicas.LBL_SA13
        SA_LBL(14) = FRM_S_Analogicas.LBL_SA14
        SA_LBL(15) = FRM_S_Analogicas.LBL_SA15
        SA_LBL(16) = FRM_S_Analogicas.LBL_SA16
        SA_LBL(17) = FRM_S_Analogicas.LBL_SA17
        SA_LBL(18) = FRM_S_Analogicas.LBL_SA18
        SA_LBL(19) = FRM_S_Analogicas.LBL_SA19
        SA_LBL(20) = FRM_S_Analogicas.LBL_SA20
        SA_LBL(21) = FRM_S_Analogicas.LBL_SA21
        SA_LBL(22) = FRM_S_Analogicas.LBL_SA22
        SA_LBL(23) = FRM_S_Analogicas.LBL_SA23
        SA_LBL(24) = FRM_S_Analogicas.LBL_SA24
        SA_LBL(25) = FRM_S_Analogicas.LBL_SA25
        SA_LBL(26) = FRM_S_Analogicas.LBL_SA26
        SA_LBL(27) = FRM_S_Analogicas.LBL_SA27
        SA_LBL(28) = FRM_S_Analogicas.LBL_SA28
        SA_LBL(29) = FRM_S_Analogicas.LBL_SA29
        SA_LBL(30) = FRM_S_Analogicas.LBL_SA30
        SA_LBL(31) = FRM_S_Analogicas.LBL_SA31
        SA_LBL(32) = FRM_S_Analogicas.LBL_SA32
        SA_LBL(33) = FRM_S_Analogicas.LBL_SA33
        SA_LBL(34) = FRM_S_Analogicas.LBL_SA34
        SA_LBL(35) = FRM_S_Analogicas.LBL_SA35
        SA_LBL(36) = FRM_S_Analogicas.LBL_SA36
        SA_LBL(37) = FRM_S_Analogicas.LBL_SA37
        SA_LBL(38) = FRM_S_Analogicas.LBL_SA38
        SA_LBL(39) = FRM_S_Analogicas.LBL_SA39
        SA_LBL(40) = FRM_S_Analogicas.LBL_SA40
        SA_LBL(41) = FRM_S_Analogicas.LBL_SA41
        SA_LBL(42) = FRM_S_Analogicas.LBL_SA42
        SA_LBL(43) = FRM_S_Analogicas.LBL_SA43
        SA_LBL(44) = FRM_S_Analogicas.LBL_SA44
        SA_LBL(45) = FRM_S_Analogicas.LBL_SA45
        SA_LBL(46) = FRM_S_Analogicas.LBL_SA46
        SA_LBL(47) = FRM_S_Analogicas.LBL_SA47
        SA_LBL(48) = FRM_S_Analogicas.LBL_SA48
        SA_LBL(49) = FRM_S_Analogicas.LBL_SA49
        SA_LBL(50) = FRM_S_Analogicas.LBL_SA50
        SA_LBL(51) = FRM_S_Analogicas.LBL_SA51
        SA_LBL(52) = FRM_S_Analogicas.LBL_SA52
        SA_LBL(53) = FRM_S_Analogicas.LBL_SA53
        SA_LBL(54) = FRM_S_Analogicas.LBL_SA54
        SA_LBL(55) = FRM_S_Analogicas.LBL_SA55
        SA_LBL(56) = FRM_S_Analogicas.LBL_SA56
        SA_LBL(57) = FRM_S_Analogicas.LBL_SA57
        SA_LBL(58) = FRM_S_Analogicas.LBL_SA58
        SA_LBL(59) = FRM_S_Analogicas.LBL_SA59
        SA_LBL(60) = FRM_S_Analogicas.LBL_SA60
        SA_LBL(61) = FRM_S_Analogicas.LBL_SA61
        SA_LBL(62) = FRM_S_Analogicas.LBL_SA62
        SA_LBL(63) = FRM_S_Analogicas.LBL_SA63
        SA_LBL(64) = FRM_S_Analogicas.LBL_SA64
        SA_LBL(65) = FRM_S_Analogicas.LBL_SA65
        SA_LBL(66) = FRM_S_Analogicas.LBL_SA66
        SA_LBL(67) = FRM_S_Analogicas.LBL_SA67
        SA_LBL(68) = FRM_S_Analogicas.LBL_SA68
        SA_LBL(69) = FRM_S_Analogicas.LBL_SA69
        SA_LBL(70) = FRM_S_Analogicas.LBL_SA70
        SA_LBL(71) = FRM_S_Analogicas.LBL_SA71
        SA_LBL(72) = FRM_S_Analogicas.LBL_SA72
        SA_LBL(73) = FRM_S_Analogicas.LBL_SA73
        SA_LBL(74) = FRM_S_Analogicas.LBL_SA74
        SA_LBL(75) = FRM_S_Analogicas.LBL_SA75
        SA_LBL(76) = FRM_S_Analogicas.LBL_SA76
        SA_LBL(77) = FRM_S_Analogicas.LBL_SA77
        SA_LBL(78) = FRM_S_Analogicas.LBL_SA78
        SA_LBL(79) = FRM_S_Analogicas.LBL_SA79
        SA_LBL(80) = FRM_S_Analogicas.LBL_SA80
        SA_LBL(81) = FRM_S_Analogicas.LBL_SA81
        SA_LBL(82) = FRM_S_Analogicas.LBL_SA82
        SA_LBL(83) = FRM_S_Analogicas.LBL_SA83
        SA_LBL(84) = FRM_S_Analogicas.LBL_SA84
        SA_LBL(85) = FRM_S_Analogicas.LBL_SA85
        SA_LBL(86) = FRM_S_Analogicas.LBL_SA86
        SA_LBL(87) = FRM_S_Analogicas.LBL_SA87
        SA_LBL(88) = FRM_S_Analogicas.LBL_SA88
        SA_LBL(89) = FRM_S_Analogicas.LBL_SA89
        SA_LBL(90) = FRM_S_Analogicas.LBL_SA90
        SA_LBL(91) = FRM_S_Analogicas.LBL_SA91
        SA_LBL(92) = FRM_S_Analogicas.LBL_SA92
        SA_LBL(93) = FRM_S_Analogicas.LBL_SA93
        SA_LBL(94) = FRM_S_Analogicas.LBL_SA94
        SA_LBL(95) = FRM_S_Analogicas.LBL_SA95
        SA_LBL(96) = FRM_S_Analogicas.LBL_SA96
        SA_LBL(97) = FRM_S_Analogicas.LBL_SA97
        SA_LBL(98) = FRM_S_Analogicas.LBL_SA98
        SA_LBL(99) = FRM_S_Analogicas.LBL_SA99
        SA_LBL(100) = FRM_S_Analogicas.LBL_SA100
        For SA_Add As Integer = 0 To SA_LBL.Length - 1
            SA_LBL(SA_Add).Text = SA_Add & " - " & SA_String(SA_Add)
            If SA_String(SA_Add) = "RESERVA" Then
                SA_LBL(SA_Add).Visible = False
            Else
                SA_LBL(SA_Add).Visible = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Binds the 101 manual-mode buttons and hides those whose output is named 'RESERVA'; a hidden
    ''' button's SA_BIT_BTN entry is still read by SS_Analog.
    ''' </summary>
    Private Shared Sub SArray_Botoes()

        ' --------------------------------------------------
        ' Botoes modo manual
        SA_BTN(0) = FRM_S_Analogicas.BTN_SA0
        SA_BTN(1) = FRM_S_Analogicas.BTN_SA1
        SA_BTN(2) = FRM_S_Analogicas.BTN_SA2
        SA_BTN(3) = FRM_S_Analogicas.BTN_SA3
        SA_BTN(4) = FRM_S_Analogicas.BTN_SA4
        SA_BTN(5) = FRM_S_Analogicas.BTN_SA5
        SA_BTN(6) = FRM_S_Analogicas.BTN_SA6
        SA_BTN(7) = FRM_S_Analogicas.BTN_SA7
        SA_BTN(8) = FRM_S_Analogicas.BTN_SA8
        SA_BTN(9) = FRM_S_Analogicas.BTN_SA9
        SA_BTN(10) = FRM_S_Analogicas.BTN_SA10
        SA_BTN(11) = FRM_S_Analogicas.BTN_SA11
        SA_BTN(12) = FRM_S_Analogicas.BTN_SA12
        SA_BTN(13) = FRM_S_Analogicas.BTN_SA13
        SA_BTN(14) = FRM_S_Analogicas.BTN_SA14
        SA_BTN(15) = FRM_S_Analogicas.BTN_SA15
        SA_BTN(16) = FRM_S_Analogicas.BTN_SA16
        SA_BTN(17) = FRM_S_Analogicas.BTN_SA17
        SA_BTN(18) = FRM_S_Analogicas.BTN_SA18
        SA_BTN(19) = FRM_S_Analogicas.BTN_SA19
        SA_BTN(20) = FRM_S_Analogicas.BTN_SA20
        SA_BTN(21) = FRM_S_Analogicas.BTN_SA21
        SA_BTN(22) = FRM_S_Analogicas.BTN_SA22
        SA_BTN(23) = FRM_S_Analogicas.BTN_SA23
        SA_BTN(24) = FRM_S_Analogicas.BTN_SA24
        SA_BTN(25) = FRM_S_Analogicas.BTN_SA25
        SA_BTN(26) = FRM_S_Analogicas.BTN_SA26
        SA_BTN(27) = FRM_S_Analogicas.BTN_SA27
        SA_BTN(28) = FRM_S_Analogicas.BTN_SA28
        SA_BTN(29) = FRM_S_Analogicas.BTN_SA29
        SA_BTN(30) = FRM_S_Analogicas.BTN_SA30
        SA_BTN(31) = FRM_S_Analogicas.BTN_SA31
        SA_BTN(32) = FRM_S_Analogicas.BTN_SA32
        SA_BTN(33) = FRM_S_Analogicas.BTN_SA33
        SA_BTN(34) = FRM_S_Analogicas.BTN_SA34
        SA_BTN(35) = FRM_S_Analogicas.BTN_SA35
        SA_BTN(36) = FRM_S_Analogicas.BTN_SA36
        SA_BTN(37) = FRM_S_Analogicas.BTN_SA37
        SA_BTN(38) = FRM_S_Analogicas.BTN_SA38
        SA_BTN(39) = FRM_S_Analogicas.BTN_SA39
        SA_BTN(40) = FRM_S_Analogicas.BTN_SA40
        SA_BTN(41) = FRM_S_Analogicas.BTN_SA41
        SA_BTN(42) = FRM_S_Analogicas.BTN_SA42
        SA_BTN(43) = FRM_S_Analogicas.BTN_SA43
        SA_BTN(44) = FRM_S_Analogicas.BTN_SA44
        SA_BTN(45) = FRM_S_Analogicas.BTN_SA45
        SA_BTN(46) = FRM_S_Analogicas.BTN_SA46
        SA_BTN(47) = FRM_S_Analogicas.BTN_SA47
        SA_BTN(48) = FRM_S_Analogicas.BTN_SA48
        SA_BTN(49) = FRM_S_Analogicas.BTN_SA49
        SA_BTN(50) = FRM_S_Analogicas.BTN_SA50
        SA_BTN(51) = FRM_S_Analogicas.BTN_SA51
        SA_BTN(52) = FRM_S_Analogicas.BTN_SA52
        SA_BTN(53) = FRM_S_Analogicas.BTN_SA53
        SA_BTN(54) = FRM_S_Analogicas.BTN_SA54
        SA_BTN(55) = FRM_S_Analogicas.BTN_SA55
        SA_BTN(56) = FRM_S_Analogicas.BTN_SA56
        SA_BTN(57) = FRM_S_Analogicas.BTN_SA57
        SA_BTN(58) = FRM_S_Analogicas.BTN_SA58
        SA_BTN(59) = FRM_S_Analogicas.BTN_SA59
        SA_BTN(60) = FRM_S_Analogicas.BTN_SA60
        SA_BTN(61) = FRM_S_Analogicas.BTN_SA61
        SA_BTN(62) = FRM_S_Analogicas.BTN_SA62
        SA_BTN(63) = FRM_S_Analogicas.BTN_SA63
        SA_BTN(64) = FRM_S_Analogicas.BTN_SA64
        SA_BTN(65) = FRM_S_Analogicas.BTN_SA65
        SA_BTN(66) = FRM_S_Analogicas.BTN_SA66
        SA_BTN(67) = FRM_S_Analogicas.BTN_SA67
        SA_BTN(68) = FRM_S_Analogicas.BTN_SA68
        SA_BTN(69) = FRM_S_Analogicas.BTN_SA69
        SA_BTN(70) = FRM_S_Analogicas.BTN_SA70
        SA_BTN(71) = FRM_S_Analogicas.BTN_SA71
        SA_BTN(72) = FRM_S_Analogicas.BTN_SA72
        SA_BTN(73) = FRM_S_Analogicas.BTN_SA73
        SA_BTN(74) = FRM_S_Analogicas.BTN_SA74
        SA_BTN(75) = FRM_S_Analogicas.BTN_SA75
        SA_BTN(76) = FRM_S_Analogicas.BTN_SA76
        SA_BTN(77) = FRM_S_Analogicas.BTN_SA77
        SA_BTN(78) = FRM_S_Analogicas.BTN_SA78
        SA_BTN(79) = FRM_S_Analogicas.BTN_SA79
        SA_BTN(80) = FRM_S_Analogicas.BTN_SA80
        SA_BTN(81) = FRM_S_Analogicas.BTN_SA81
        SA_BTN(82) = FRM_S_Analogicas.BTN_SA82
        SA_BTN(83) = FRM_S_Analogicas.BTN_SA83
        SA_BTN(84) = FRM_S_Analogicas.BTN_SA84
        SA_BTN(85) = FRM_S_Analogicas.BTN_SA85
        SA_BTN(86) = FRM_S_Analogicas.BTN_SA86
        SA_BTN(87) = FRM_S_Analogicas.BTN_SA87
        SA_BTN(88) = FRM_S_Analogicas.BTN_SA88
        SA_BTN(89) = FRM_S_Analogicas.BTN_SA89
        SA_BTN(90) = FRM_S_Analogicas.BTN_SA90
        SA_BTN(91) = FRM_S_Analogicas.BTN_SA91
        SA_BTN(92) = FRM_S_Analogicas.BTN_SA92
        SA_BTN(93) = FRM_S_Analogicas.BTN_SA93
        SA_BTN(94) = FRM_S_Analogicas.BTN_SA94
        SA_BTN(95) = FRM_S_Analogicas.BTN_SA95
        SA_BTN(96) = FRM_S_Analogicas.BTN_SA96
        SA_BTN(97) = FRM_S_Analogicas.BTN_SA97
        SA_BTN(98) = FRM_S_Analogicas.BTN_SA98
        SA_BTN(99) = FRM_S_Analogicas.BTN_SA99
        SA_BTN(100) = FRM_S_Analogicas.BTN_SA100

        For SA_Add As Integer = 0 To 100
            If SA_String(SA_Add) = "RESERVA" Then
                SA_BTN(SA_Add).Visible = False
            Else
                SA_BTN(SA_Add).Visible = True
            End If
        Next
    End Sub

    ' -------------------------------------------------------
    ' S A I D A    A N A L O G I C A
    ' -------------------------------------------------------

    Public Shared Sub SS_Analog()
        ' Byte offset into C_PLC_Driver.E_Byte of the high byte of the word being packed.
        Dim Endereco_Index As Integer   ' Index do array de char a ser enviado
        Dim Variavel_Bytes() As Byte    ' Converte INT para bytes para enviar para o PLC
        Dim Quantidade_Variavel As Integer   ' Quantas varíaveis/tags a serem enviadas para o PLC
        ' Any exception, such as an SA_PRG entry outside 0 to 100 or a word range longer than
        ' SA_PLC, stops the update where it is and leaves its message in Erro_ES. Manual mode is
        ' dropped first whenever C_PLC_Driver.Ciclo_Ligado is set, so project values apply while
        ' that flag holds.
        Try
            ' ZERA TODAS AS SAIDAS DA MEMORIA, FICA MAIS FACIL PARA RESETAR TUDO
            ' Valor default é 0

            If C_PLC_Driver.Ciclo_Ligado Then SA_CMD_Manual = False

            ' Clearing before mapping means a channel that no output points at, including one
            ' dropped from the map since the last call, goes out as 0.
            For Aux_For As Integer = 0 To 100
                SA_PLC(Aux_For) = 0
            Next Aux_For

            For Aux_For As Integer = 0 To 100
                ' Output i writes its project value into channel SA_PRG(i). When two outputs share
                ' a channel, the higher index wins because it is written last. An SA_PRG entry
                ' outside 0 to 100 raises here and ends the call through the Catch.
                SA_PLC(SA_PRG(Aux_For)) = SA_PROJETO(Aux_For)

                If SA_CMD_Manual = True Then
                    If SA_BIT_BTN(Aux_For) = True Then
                        ' In manual mode a pressed button sends 5000 and a released one sends 0,
                        ' replacing the project value for that channel.
                        SA_PLC(SA_PRG(Aux_For)) = 5000
                    Else
                        SA_PLC(SA_PRG(Aux_For)) = 0
                    End If
                Else
                    ' Outside manual mode every button state is cleared, so entering manual mode
                    ' again starts with all outputs at 0.
                    SA_BIT_BTN(Aux_For) = False
                End If


            Next Aux_For
            ' Channel 100 is always sent as 0, so an output parked there by the loaders has no
            ' effect on the PLC.
            SA_PLC(100) = 0
            ' VALIDA AS VARIAVEIS DA TELA
            If SA_PLC_MW_Inicial < 300 Then SA_PLC_MW_Inicial = 300
            ' Together with the line above, this keeps Final - Inicial at 0 or more; for example,
            ' Inicial 250 and Final 280 become 300 and 300, which sends a single word.
            If SA_PLC_MW_Final < SA_PLC_MW_Inicial Then SA_PLC_MW_Final = SA_PLC_MW_Inicial

            ' CALCULA A QUANTIDADE DE WORDS A SEREM ENVIADAS PARA O CLP
            Quantidade_Variavel = SA_PLC_MW_Final - SA_PLC_MW_Inicial

            ' ATUALIZA A VARIÁVEL DO BYTE COM O VALOR ATUAL

            For Aux_For As Integer = 0 To Quantidade_Variavel

                ' Word address 300 is byte 0 of E_Byte and each word takes two bytes, so Inicial
                ' 310 puts word 0 at bytes 20 and 21 and word 1 at 22 and 23. Words are read from
                ' SA_PLC(0) upward whatever Inicial is, so Final - Inicial of 100 sends channels 0
                ' to 100. A longer range ends in the Catch once Aux_For passes 100, after the
                ' first 101 words are written.
                Endereco_Index = 2 * (SA_PLC_MW_Inicial + Aux_For - 300)
                ' CONVERTE PARA VARIÁVEL DO TIPO WORD

                Variavel_Bytes = BitConverter.GetBytes(SA_PLC(Aux_For))

                ' ENVIA TODOS OS BITS DESTA WORD
                C_PLC_Driver.E_Byte(Endereco_Index) = Variavel_Bytes(1)
                ' BitConverter returns the Integer low byte first on a little-endian machine, so
                ' each word goes out high byte first. For example, 5000 puts &H13 at
                ' Endereco_Index and &H88 at the next byte. Only the low 16 bits reach the PLC.
                C_PLC_Driver.E_Byte(Endereco_Index + 1) = Variavel_Bytes(0)
            Next
        Catch ex As Exception
            ' Bytes already packed before the failure stay in E_Byte; the rest keep their previous
            ' values.
            Erro_ES = ex.Message
        End Try
    End Sub
    ' PASSO TODOS OS COMBOS DA TELA PARA AS VARIÁVEIS DO SISTEMA
    Public Shared Sub STela_Para_Variaveis()
        ' Must run after SArray_Combos has bound SA_COMBO; an unbound entry raises a
        ' NullReferenceException, and this routine has no Try to catch it.
        Dim Aux_S_Ana As Integer
        For Indice_SA As Integer = 0 To 100
            ' Rewriting the text through Val first means the CInt below parses a plain number; for
            ' example, '12abc' becomes '12'.
            SA_COMBO(Indice_SA).Text = CStr(Val(SA_COMBO(Indice_SA).Text))
            Aux_S_Ana = CInt(Val(SA_COMBO(Indice_SA).Text))
            ' Val reads only the leading number and gives 0 for text with none, so free typing
            ' ends up as a number. Anything below 0 or above 100 is clamped to 100, the parking
            ' channel, and the combo shows the clamped value.
            If Aux_S_Ana >= 0 And Aux_S_Ana <= 100 Then
                SA_PRG(Indice_SA) = CInt(SA_COMBO(Indice_SA).Text)
            Else
                SA_PRG(Indice_SA) = 100
                SA_COMBO(Indice_SA).Text = CStr(100)
            End If
        Next
    End Sub
    ' -- TRAZER DO BANCO DE DADOS AS CONFIGURAÇOES
    Public Shared Sub STraz_SA_Do_Banco()
        ' Reads the tb_es row tagged 'SA' and loads its columns Int_0 to Int_100 into SA_PRG. It
        ' also fills the combos when they are already bound, so it can run before the form is
        ' configured.
        Dim Aux_Rename_Int As String

        ' CRIA ARQUIVO DO TIPO RECORDSET PARA SALVAR AS INFORMAÇÕES TEMPORARIAMENTE
        Dim rs As New ADODB.Recordset

        ' TENTA LER O ARQUIVO DO BANCO DE DADOS
        Try
            SES_Conexao()
            ' ABRE O ARQUIVO PARA OS CAMPOS DA TABELA, COM A VARIÁVEL AUXILIAR
            Sql_ES = "SELECT * FROM tb_es WHERE Varchar_1 = 'SA';"
            ' Only the current, first row is read. With no matching row, the first field read
            ' fails on EOF, the error goes to Erro_ES and SA_PRG keeps its previous values.
            rs.Open(Sql_ES, BD_ES.oConn)

            For Caminhar As Integer = 0 To 100
                Aux_Rename_Int = "Int_" & Caminhar ' IDENTIFICA A VARIAVEL AUXILIAR PARA PREENCHER
                ' The combo shows the stored value as it is, so a stored 150 appears as 150 while
                ' SA_PRG becomes 100 below.
                If IsNothing(SA_COMBO(Caminhar)) = False Then SA_COMBO(Caminhar).Text = CStr(rs.Fields(Aux_Rename_Int).Value) ' RECEBE O VALOR DAS VARIÁVEIS
                SA_PRG(Caminhar) = CInt(rs.Fields(Aux_Rename_Int).Value)
                ' A stored channel outside 0 to 100 goes to the parking channel, as on the screen.
                If SA_PRG(Caminhar) < 0 Or SA_PRG(Caminhar) > 100 Then SA_PRG(Caminhar) = 100
            Next

        Catch ex As Exception
            Erro_ES = ex.Message
        Finally
            ' Closing only an open recordset keeps a failed Open from raising a second error in
            ' the Finally.
            If rs.State = ADODB.ObjectStateEnum.adStateOpen Then rs.Close()
        End Try
    End Sub


    Public Shared Sub SSalva_SA_No_Banco()
        ' Writes what the combos show, not SA_PRG, as one UPDATE on the 'SA' row. Val turns each
        ' text into a number, so an empty combo is stored as 0. Running STela_Para_Variaveis first
        ' makes the stored values match the clamped ones.
        Dim Sql_Rename_Int As String
        ' TENTA GRAVAR NO BANCO DE DADOS
        Try
            SES_Conexao()
            ' Int_0 opens the SET list so that each later column can be appended with a leading
            ' comma, giving 'SET Int_0 = a, Int_1 = b, ..., Int_100 = z'.
            Sql_ES = "UPDATE tb_es SET Int_0 = " & Val(SA_COMBO(0).Text)
            For Caminhar As Integer = 1 To 100
                Sql_Rename_Int = ", Int_" & Caminhar
                Sql_ES = Sql_ES & Sql_Rename_Int & " = " & Val(SA_COMBO(Caminhar).Text)
            Next
            Sql_ES = Sql_ES & " WHERE Varchar_1 = 'SA';"
            BD_ES.oConn.Execute(Sql_ES)
            ' Set only when Execute returns without raising; on failure the flag keeps whatever
            ' value it had.
            Salvou_Conf_SA = True
        Catch ex As Exception
            Erro_ES = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing when the form is already visible, so in that case it is not restored or raised;
    ''' otherwise it shows the form in its normal state and on top.
    ''' </summary>
    Public Shared Sub SFRM_SA_Abre()
        If FRM_S_Analogicas.Visible = True Then Exit Sub
        With FRM_S_Analogicas
            .Show()
            .WindowState = FormWindowState.Normal
            .BringToFront()
        End With
    End Sub
    ''' <summary>
    ''' Closes the form; the references in SA_COMBO, SA_LBL and SA_BTN are kept and still point at
    ''' its controls.
    ''' </summary>
    Public Shared Sub SFRM_SA_Fecha()
        With FRM_S_Analogicas
            .Close()
        End With
    End Sub


End Class

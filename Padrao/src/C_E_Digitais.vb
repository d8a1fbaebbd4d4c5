' Reads digital-input states from the PLC driver's byte buffer, splits them into bits and maps
' them onto 201 project slots. It also binds, fills and saves the setup form where each slot is
' assigned its source bit. Slot names come from ED_String, and each slot's source bit index is
' kept in ED_PRG, which STraz_ED_Do_Banco loads from the tb_es row marked 'ED' and
' SSalva_ED_No_Banco writes back from the combo boxes. At run time SE_Digitais packs PLC bytes
' into words and calls SSepara_Bits_Das_Entradas to fill ED_PLC, then resolves ED_PROJETO(i) =
' ED_PLC(ED_PRG(i)). The form must be bound by SConfigura_Tela_ED before saving, because saving
' reads every ED_COMBO entry. Every routine that catches errors stores the message in Erro_ES
' instead of raising.
Imports System.Windows.Forms

Public Class C_E_Digitais
    ''' <summary>
    ''' Slot i's combo box; entries stay Nothing until SArray_Combos binds them, so
    ''' STraz_ED_Do_Banco tests for Nothing while SSalva_ED_No_Banco requires the binding to exist.
    ''' </summary>
    Public Shared ED_COMBO(0 To 200) As ComboBox
    ''' <summary>
    ''' Slot i's caption label, bound by SArray_LBL and shown as "index - name".
    ''' </summary>
    Public Shared ED_LBL(0 To 200) As Label

    ''' <summary>
    ''' Raw input bits by PLC position; SSepara_Bits_Das_Entradas writes only positions 0 to 39, so
    ''' positions 40 to 200 keep their default False unless set elsewhere.
    ''' </summary>
    Public Shared ED_PLC(0 To 200) As Boolean
    ''' <summary>
    ''' For each slot, the ED_PLC position it reads; values are used directly as ED_PLC indexes, so
    ''' anything outside 0 to 200 raises inside SE_Digitais.
    ''' </summary>
    Public Shared ED_PRG(0 To 200) As Integer
    ''' <summary>
    ''' Resolved state per slot, rebuilt on each successful SE_Digitais pass.
    ''' </summary>
    Public Shared ED_PROJETO(0 To 200) As Boolean
    ''' <summary>
    ''' Slot names; the text "RESERVA" hides a slot's label and combo, and at slots 24, 48, ..., 192
    ''' it also trims tab pages.
    ''' </summary>
    Public Shared ED_String(0 To 200) As String

    ''' <summary>
    ''' First PLC word address to read; SE_Digitais raises it to at least 1098, the address that
    ''' maps to L_Byte(0).
    ''' </summary>
    Public Shared ED_PLC_MW_Inicial As Integer
    ''' <summary>
    ''' Last PLC word address to read; raised to ED_PLC_MW_Inicial when lower, so at least one word
    ''' is read.
    ''' </summary>
    Public Shared ED_PLC_MW_Final As Integer
    ''' <summary>
    ''' Holds at most 13 words (indexes 0 to 12), so Final minus Inicial above 12 makes SE_Digitais
    ''' fail; only words 0 to 2 are split into bits.
    ''' </summary>
    Public Shared ED_PLC_MW_Local(0 To 12) As Integer

    ''' <summary>
    ''' Set True after the UPDATE runs without error; nothing here resets it.
    ''' </summary>
    Public Shared Salvou_Conf_ED As Boolean

    ''' <summary>
    ''' Binds the form controls, loads their contents, then trims tab pages. ED_String and ED_PRG
    ''' must already hold their values, because the binding steps read both.
    ''' </summary>
    Public Shared Sub SConfigura_Tela_ED()

        SArray_Combos()

        SArray_LBL()

        ' Only the first of slots 24, 48, 72, ..., 192 marked "RESERVA" counts: 24 removes ED1
        ' through ED8, 48 removes ED2 through ED8, and so on down to 192, which removes only ED8.
        ' If none is marked, all tabs stay. Slots 0 to 23 never remove a tab, and only the first
        ' slot of each 24-slot group is tested.
        If ED_String(24) = "RESERVA" Then
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED1")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED2")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED3")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED4")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED5")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED6")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED7")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED8")
        ElseIf ED_String(48) = "RESERVA" Then
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED2")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED3")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED4")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED5")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED6")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED7")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED8")
        ElseIf ED_String(72) = "RESERVA" Then
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED3")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED4")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED5")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED6")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED7")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED8")
        ElseIf ED_String(96) = "RESERVA" Then
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED4")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED5")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED6")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED7")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED8")
        ElseIf ED_String(120) = "RESERVA" Then
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED5")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED6")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED7")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED8")
        ElseIf ED_String(144) = "RESERVA" Then
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED6")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED7")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED8")
        ElseIf ED_String(168) = "RESERVA" Then
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED7")
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED8")
        ElseIf ED_String(192) = "RESERVA" Then
            FRM_E_Digitais.TABCONF_E_Digitais.TabPages.RemoveByKey("ED8")
        End If

    End Sub

    ''' <summary>
    ''' Maps the 201 designer combo boxes into ED_COMBO by index, fills each with choices 0 to 200,
    ''' and shows the slot's current ED_PRG value. Reserved slots are hidden.
    ''' </summary>
    Private Shared Sub SArray_Combos()

        ED_COMBO(0) = FRM_E_Digitais.COMBO_ED0
        ED_COMBO(1) = FRM_E_Digitais.COMBO_ED1
        ED_COMBO(2) = FRM_E_Digitais.COMBO_ED2
        ED_COMBO(3) = FRM_E_Digitais.COMBO_ED3
        ED_COMBO(4) = FRM_E_Digitais.COMBO_ED4
        ED_COMBO(5) = FRM_E_Digitais.COMBO_ED5
        ED_COMBO(6) = FRM_E_Digitais.COMBO_ED6
        ED_COMBO(7) = FRM_E_Digitais.COMBO_ED7
        ED_COMBO(8) = FRM_E_Digitais.COMBO_ED8
        ED_COMBO(9) = FRM_E_Digitais.COMBO_ED9
        ED_COMBO(10) = FRM_E_Digitais.COMBO_ED10
        ED_COMBO(11) = FRM_E_Digitais.COMBO_ED11
        ED_COMBO(12) = FRM_E_Digitais.COMBO_ED12
        ED_COMBO(13) = FRM_E_Digitais.COMBO_ED13
        ED_COMBO(14) = FRM_E_Digitais.COMBO_ED14
        ED_COMBO(15) = FRM_E_Digitais.COMBO_ED15
        ED_COMBO(16) = FRM_E_Digitais.COMBO_ED16
        ED_COMBO(17) = FRM_E_Digitais.COMBO_ED17
        ED_COMBO(18) = FRM_E_Digitais.COMBO_ED18
        ED_COMBO(19) = FRM_E_Digitais.COMBO_ED19
        ED_COMBO(20) = FRM_E_Digitais.COMBO_ED20
        ED_COMBO(21) = FRM_E_Digitais.COMBO_ED21
        ED_COMBO(22) = FRM_E_Digitais.COMBO_ED22
        ED_COMBO(23) = FRM_E_Digitais.COMBO_ED23
        ED_COMBO(24) = FRM_E_Digitais.COMBO_ED24
        ED_COMBO(25) = FRM_E_Digitais.COMBO_ED25
        ED_COMBO(26) = FRM_E_Digitais.COMBO_ED26
        ED_COMBO(27) = FRM_E_Digitais.COMBO_ED27
        ED_COMBO(28) = FRM_E_Digitais.COMBO_ED28
        ED_COMBO(29) = FRM_E_Digitais.COMBO_ED29
        ED_COMBO(30) = FRM_E_Digitais.COMBO_ED30
        ED_COMBO(31) = FRM_E_Digitais.COMBO_ED31
        ED_COMBO(32) = FRM_E_Digitais.COMBO_ED32
        ED_COMBO(33) = FRM_E_Digitais.COMBO_ED33
        ED_COMBO(34) = FRM_E_Digitais.COMBO_ED34
        ED_COMBO(35) = FRM_E_Digitais.COMBO_ED35
        ED_COMBO(36) = FRM_E_Digitais.COMBO_ED36
        ED_COMBO(37) = FRM_E_Digitais.COMBO_ED37
        ED_COMBO(38) = FRM_E_Digitais.COMBO_ED38
        ED_COMBO(39) = FRM_E_Digitais.COMBO_ED39

        ED_COMBO(40) = FRM_E_Digitais.COMBO_ED40
        ED_COMBO(41) = FRM_E_Digitais.COMBO_ED41
        ED_COMBO(42) = FRM_E_Digitais.COMBO_ED42
        ED_COMBO(43) = FRM_E_Digitais.COMBO_ED43
        ED_COMBO(44) = FRM_E_Digitais.COMBO_ED44
        ED_COMBO(45) = FRM_E_Digitais.COMBO_ED45
        ED_COMBO(46) = FRM_E_Digitais.COMBO_ED46
        ED_COMBO(47) = FRM_E_Digitais.COMBO_ED47
        ED_COMBO(48) = FRM_E_Digitais.COMBO_ED48
        ED_COMBO(49) = FRM_E_Digitais.COMBO_ED49
        ED_COMBO(50) = FRM_E_Digitais.COMBO_ED50
        ED_COMBO(51) = FRM_E_Digitais.COMBO_ED51
        ED_COMBO(52) = FRM_E_Digitais.COMBO_ED52
        ED_COMBO(53) = FRM_E_Digitais.COMBO_ED53
        ED_COMBO(54) = FRM_E_Digitais.COMBO_ED54
        ED_COMBO(55) = FRM_E_Digitais.COMBO_ED55
        ED_COMBO(56) = FRM_E_Digitais.COMBO_ED56
        ED_COMBO(57) = FRM_E_Digitais.COMBO_ED57
        ED_COMBO(58) = FRM_E_Digitais.COMBO_ED58
        ED_COMBO(59) = FRM_E_Digitais.COMBO_ED59
        ED_COMBO(60) = FRM_E_Digitais.COMBO_ED60
        ED_COMBO(61) = FRM_E_Digitais.COMBO_ED61
        ED_COMBO(62) = FRM_E_Digitais.COMBO_ED62
        ED_COMBO(63) = FRM_E_Digitais.COMBO_ED63
        ED_COMBO(64) = FRM_E_Digitais.COMBO_ED64
        ED_COMBO(65) = FRM_E_Digitais.COMBO_ED65
        ED_COMBO(66) = FRM_E_Digitais.COMBO_ED66
        ED_COMBO(67) = FRM_E_Digitais.COMBO_ED67
        ED_COMBO(68) = FRM_E_Digitais.COMBO_ED68
        ED_COMBO(69) = FRM_E_Digitais.COMBO_ED69
        ED_COMBO(70) = FRM_E_Digitais.COMBO_ED70
        ED_COMBO(71) = FRM_E_Digitais.COMBO_ED71

        ED_COMBO(72) = FRM_E_Digitais.COMBO_ED72
        ED_COMBO(73) = FRM_E_Digitais.COMBO_ED73
        ED_COMBO(74) = FRM_E_Digitais.COMBO_ED74
        ED_COMBO(75) = FRM_E_Digitais.COMBO_ED75
        ED_COMBO(76) = FRM_E_Digitais.COMBO_ED76
        ED_COMBO(77) = FRM_E_Digitais.COMBO_ED77
        ED_COMBO(78) = FRM_E_Digitais.COMBO_ED78
        ED_COMBO(79) = FRM_E_Digitais.COMBO_ED79
        ED_COMBO(80) = FRM_E_Digitais.COMBO_ED80
        ED_COMBO(81) = FRM_E_Digitais.COMBO_ED81
        ED_COMBO(82) = FRM_E_Digitais.COMBO_ED82
        ED_COMBO(83) = FRM_E_Digitais.COMBO_ED83
        ED_COMBO(84) = FRM_E_Digitais.COMBO_ED84
        ED_COMBO(85) = FRM_E_Digitais.COMBO_ED85
        ED_COMBO(86) = FRM_E_Digitais.COMBO_ED86
        ED_COMBO(87) = FRM_E_Digitais.COMBO_ED87
        ED_COMBO(88) = FRM_E_Digitais.COMBO_ED88
        ED_COMBO(89) = FRM_E_Digitais.COMBO_ED89
        ED_COMBO(90) = FRM_E_Digitais.COMBO_ED90
        ED_COMBO(91) = FRM_E_Digitais.COMBO_ED91
        ED_COMBO(92) = FRM_E_Digitais.COMBO_ED92
        ED_COMBO(93) = FRM_E_Digitais.COMBO_ED93
        ED_COMBO(94) = FRM_E_Digitais.COMBO_ED94
        ED_COMBO(95) = FRM_E_Digitais.COMBO_ED95
        ED_COMBO(96) = FRM_E_Digitais.COMBO_ED96
        ED_COMBO(97) = FRM_E_Digitais.COMBO_ED97
        ED_COMBO(98) = FRM_E_Digitais.COMBO_ED98
        ED_COMBO(99) = FRM_E_Digitais.COMBO_ED99

        ED_COMBO(100) = FRM_E_Digitais.COMBO_ED100
        ED_COMBO(101) = FRM_E_Digitais.COMBO_ED101
        ED_COMBO(102) = FRM_E_Digitais.COMBO_ED102
        ED_COMBO(103) = FRM_E_Digitais.COMBO_ED103
        ED_COMBO(104) = FRM_E_Digitais.COMBO_ED104
        ED_COMBO(105) = FRM_E_Digitais.COMBO_ED105
        ED_COMBO(106) = FRM_E_Digitais.COMBO_ED106
        ED_COMBO(107) = FRM_E_Digitais.COMBO_ED107
        ED_COMBO(108) = FRM_E_Digitais.COMBO_ED108
        ED_COMBO(109) = FRM_E_Digitais.COMBO_ED109
        ED_COMBO(110) = FRM_E_Digitais.COMBO_ED110
        ED_COMBO(111) = FRM_E_Digitais.COMBO_ED111
        ED_COMBO(112) = FRM_E_Digitais.COMBO_ED112
        ED_COMBO(113) = FRM_E_Digitais.COMBO_ED113
        ED_COMBO(114) = FRM_E_Digitais.COMBO_ED114
        ED_COMBO(115) = FRM_E_Digitais.COMBO_ED115
        ED_COMBO(116) = FRM_E_Digitais.COMBO_ED116
        ED_COMBO(117) = FRM_E_Digitais.COMBO_ED117
        ED_COMBO(118) = FRM_E_Digitais.COMBO_ED118
        ED_COMBO(119) = FRM_E_Digitais.COMBO_ED119

        ED_COMBO(120) = FRM_E_Digitais.COMBO_ED120
        ED_COMBO(121) = FRM_E_Digitais.COMBO_ED121
        ED_COMBO(122) = FRM_E_Digitais.COMBO_ED122
        ED_COMBO(123) = FRM_E_Digitais.COMBO_ED123
        ED_COMBO(124) = FRM_E_Digitais.COMBO_ED124
        ED_COMBO(125) = FRM_E_Digitais.COMBO_ED125
        ED_COMBO(126) = FRM_E_Digitais.COMBO_ED126
        ED_COMBO(127) = FRM_E_Digitais.COMBO_ED127
        ED_COMBO(128) = FRM_E_Digitais.COMBO_ED128
        ED_COMBO(129) = FRM_E_Digitais.COMBO_ED129
        ED_COMBO(130) = FRM_E_Digitais.COMBO_ED130
        ED_COMBO(131) = FRM_E_Digitais.COMBO_ED131
        ED_COMBO(132) = FRM_E_Digitais.COMBO_ED132
        ED_COMBO(133) = FRM_E_Digitais.COMBO_ED133
        ED_COMBO(134) = FRM_E_Digitais.COMBO_ED134
        ED_COMBO(135) = FRM_E_Digitais.COMBO_ED135
        ED_COMBO(136) = FRM_E_Digitais.COMBO_ED136
        ED_COMBO(137) = FRM_E_Digitais.COMBO_ED137
        ED_COMBO(138) = FRM_E_Digitais.COMBO_ED138
        ED_COMBO(139) = FRM_E_Digitais.COMBO_ED139

        ED_COMBO(140) = FRM_E_Digitais.COMBO_ED140
        ED_COMBO(141) = FRM_E_Digitais.COMBO_ED141
        ED_COMBO(142) = FRM_E_Digitais.COMBO_ED142
        ED_COMBO(143) = FRM_E_Digitais.COMBO_ED143
        ED_COMBO(144) = FRM_E_Digitais.COMBO_ED144
        ED_COMBO(145) = FRM_E_Digitais.COMBO_ED145
        ED_COMBO(146) = FRM_E_Digitais.COMBO_ED146
        ED_COMBO(147) = FRM_E_Digitais.COMBO_ED147
        ED_COMBO(148) = FRM_E_Digitais.COMBO_ED148
        ED_COMBO(149) = FRM_E_Digitais.COMBO_ED149
        ED_COMBO(150) = FRM_E_Digitais.COMBO_ED150
        ED_COMBO(151) = FRM_E_Digitais.COMBO_ED151
        ED_COMBO(152) = FRM_E_Digitais.COMBO_ED152
        ED_COMBO(153) = FRM_E_Digitais.COMBO_ED153
        ED_COMBO(154) = FRM_E_Digitais.COMBO_ED154
        ED_COMBO(155) = FRM_E_Digitais.COMBO_ED155
        ED_COMBO(156) = FRM_E_Digitais.COMBO_ED156
        ED_COMBO(157) = FRM_E_Digitais.COMBO_ED157
        ED_COMBO(158) = FRM_E_Digitais.COMBO_ED158
        ED_COMBO(159) = FRM_E_Digitais.COMBO_ED159

        ED_COMBO(160) = FRM_E_Digitais.COMBO_ED160
        ED_COMBO(161) = FRM_E_Digitais.COMBO_ED161
        ED_COMBO(162) = FRM_E_Digitais.COMBO_ED162
        ED_COMBO(163) = FRM_E_Digitais.COMBO_ED163
        ED_COMBO(164) = FRM_E_Digitais.COMBO_ED164
        ED_COMBO(165) = FRM_E_Digitais.COMBO_ED165
        ED_COMBO(166) = FRM_E_Digitais.COMBO_ED166
        ED_COMBO(167) = FRM_E_Digitais.COMBO_ED167
        ED_COMBO(168) = FRM_E_Digitais.COMBO_ED168
        ED_COMBO(169) = FRM_E_Digitais.COMBO_ED169
        ED_COMBO(170) = FRM_E_Digitais.COMBO_ED170
        ED_COMBO(171) = FRM_E_Digitais.COMBO_ED171
        ED_COMBO(172) = FRM_E_Digitais.COMBO_ED172
        ED_COMBO(173) = FRM_E_Digitais.COMBO_ED173
        ED_COMBO(174) = FRM_E_Digitais.COMBO_ED174
        ED_COMBO(175) = FRM_E_Digitais.COMBO_ED175
        ED_COMBO(176) = FRM_E_Digitais.COMBO_ED176
        ED_COMBO(177) = FRM_E_Digitais.COMBO_ED177
        ED_COMBO(178) = FRM_E_Digitais.COMBO_ED178
        ED_COMBO(179) = FRM_E_Digitais.COMBO_ED179

        ED_COMBO(180) = FRM_E_Digitais.COMBO_ED180
        ED_COMBO(181) = FRM_E_Digitais.COMBO_ED181
        ED_COMBO(182) = FRM_E_Digitais.COMBO_ED182
        ED_COMBO(183) = FRM_E_Digitais.COMBO_ED183
        ED_COMBO(184) = FRM_E_Digitais.COMBO_ED184
        ED_COMBO(185) = FRM_E_Digitais.COMBO_ED185
        ED_COMBO(186) = FRM_E_Digitais.COMBO_ED186
        ED_COMBO(187) = FRM_E_Digitais.COMBO_ED187
        ED_COMBO(188) = FRM_E_Digitais.COMBO_ED188
        ED_COMBO(189) = FRM_E_Digitais.COMBO_ED189
        ED_COMBO(190) = FRM_E_Digitais.COMBO_ED190
        ED_COMBO(191) = FRM_E_Digitais.COMBO_ED191
        ED_COMBO(192) = FRM_E_Digitais.COMBO_ED192
        ED_COMBO(193) = FRM_E_Digitais.COMBO_ED193
        ED_COMBO(194) = FRM_E_Digitais.COMBO_ED194
        ED_COMBO(195) = FRM_E_Digitais.COMBO_ED195
        ED_COMBO(196) = FRM_E_Digitais.COMBO_ED196
        ED_COMBO(197) = FRM_E_Digitais.COMBO_ED197
        ED_COMBO(198) = FRM_E_Digitais.COMBO_ED198
        ED_COMBO(199) = FRM_E_Digitais.COMBO_ED199
        ED_COMBO(200) = FRM_E_Digitais.COMBO_ED200

        ' Clearing first means that configuring the screen again does not duplicate the list,
        ' which holds 201 items per combo.
        For I = 0 To 200
            ED_COMBO(I).Items.Clear()
            For J = 0 To 200
                ED_COMBO(I).Items.Add(J)
            Next J
            ' This placeholder is overwritten by the next loop, which runs after all combos are
            ' filled.
            ED_COMBO(I).Text = "200"
        Next I

        For I = 0 To 200
            ' ED_PRG is an Integer put into Text through implicit conversion; if nothing was
            ' loaded, slots show 0.
            ED_COMBO(I).Text = ED_PRG(I)
            ' Hiding is by exact text match, so "reserva" in another case stays visible.
            If ED_String(I) = "RESERVA" Then
                ED_COMBO(I).Visible = False
            Else
                ED_COMBO(I).Visible = True
            End If
        Next I
    End Sub
    ''' <summary>
    ''' Maps the 201 designer labels into ED_LBL and captions each as index plus name. For example,
    ''' I = 7 with name "NOME" gives "7 - NOME", and a Nothing name gives "7 - ". Reserved slots are
    ''' hidden.
    ''' </summary>
    Private Shared Sub SArray_LBL()

        ED_LBL(0) = FRM_E_Digitais.LBL_ED0
        ED_LBL(1) = FRM_E_Digitais.LBL_ED1
        ED_LBL(2) = FRM_E_Digitais.LBL_ED2
        ED_LBL(3) = FRM_E_Digitais.LBL_ED3
        ED_LBL(4) = FRM_E_Digitais.LBL_ED4
        ED_LBL(5) = FRM_E_Digitais.LBL_ED5
        ED_LBL(6) = FRM_E_Digitais.LBL_ED6
        ED_LBL(7) = FRM_E_Digitais.LBL_ED7
        ED_LBL(8) = FRM_E_Digitais.LBL_ED8
        ED_LBL(9) = FRM_E_Digitais.LBL_ED9
        ED_LBL(10) = FRM_E_Digitais.LBL_ED10
        ED_LBL(11) = FRM_E_Digitais.LBL_ED11
        ED_LBL(12) = FRM_E_Digitais.LBL_ED12
        ED_LBL(13) = FRM_E_Digitais.LBL_ED13
        ED_LBL(14) = FRM_E_Digitais.LBL_ED14
        ED_LBL(15) = FRM_E_Digitais.LBL_ED15
        ED_LBL(16) = FRM_E_Digitais.LBL_ED16
        ED_LBL(17) = FRM_E_Digitais.LBL_ED17
        ED_LBL(18) = FRM_E_Digitais.LBL_ED18
        ED_LBL(19) = FRM_E_Digitais.LBL_ED19
        ED_LBL(20) = FRM_E_Digitais.LBL_ED20
        ED_LBL(21) = FRM_E_Digitais.LBL_ED21
        ED_LBL(22) = FRM_E_Digitais.LBL_ED22
        ED_LBL(23) = FRM_E_Digitais.LBL_ED23
        ED_LBL(24) = FRM_E_Digitais.LBL_ED24
        ED_LBL(25) = FRM_E_Digitais.LBL_ED25
        ED_LBL(26) = FRM_E_Digitais.LBL_ED26
        ED_LBL(27) = FRM_E_Digitais.LBL_ED27
        ED_LBL(28) = FRM_E_Digitais.LBL_ED28
        ED_LBL(29) = FRM_E_Digitais.LBL_ED29
        ED_LBL(30) = FRM_E_Digitais.LBL_ED30
        ED_LBL(31) = FRM_E_Digitais.LBL_ED31
        ED_LBL(32) = FRM_E_Digitais.LBL_ED32
        ED_LBL(33) = FRM_E_Digitais.LBL_ED33
        ED_LBL(34) = FRM_E_Digitais.LBL_ED34
        ED_LBL(35) = FRM_E_Digitais.LBL_ED35
        ED_LBL(36) = FRM_E_Digitais.LBL_ED36
        ED_LBL(37) = FRM_E_Digitais.LBL_ED37
        ED_LBL(38) = FRM_E_Digitais.LBL_ED38
        ED_LBL(39) = FRM_E_Digitais.LBL_ED39

        ED_LBL(40) = FRM_E_Digitais.LBL_ED40
        ED_LBL(41) = FRM_E_Digitais.LBL_ED41
        ED_LBL(42) = FRM_E_Digitais.LBL_ED42
        ED_LBL(43) = FRM_E_Digitais.LBL_ED43
        ED_LBL(44) = FRM_E_Digitais.LBL_ED44
        ED_LBL(45) = FRM_E_Digitais.LBL_ED45
        ED_LBL(46) = FRM_E_Digitais.LBL_ED46
        ED_LBL(47) = FRM_E_Digitais.LBL_ED47
        ED_LBL(48) = FRM_E_Digitais.LBL_ED48
        ED_LBL(49) = FRM_E_Digitais.LBL_ED49
        ED_LBL(50) = FRM_E_Digitais.LBL_ED50
        ED_LBL(51) = FRM_E_Digitais.LBL_ED51
        ED_LBL(52) = FRM_E_Digitais.LBL_ED52
        ED_LBL(53) = FRM_E_Digitais.LBL_ED53
        ED_LBL(54) = FRM_E_Digitais.LBL_ED54
        ED_LBL(55) = FRM_E_Digitais.LBL_ED55
        ED_LBL(56) = FRM_E_Digitais.LBL_ED56
        ED_LBL(57) = FRM_E_Digitais.LBL_ED57
        ED_LBL(58) = FRM_E_Digitais.LBL_ED58
        ED_LBL(59) = FRM_E_Digitais.LBL_ED59
        ED_LBL(60) = FRM_E_Digitais.LBL_ED60
        ED_LBL(61) = FRM_E_Digitais.LBL_ED61
        ED_LBL(62) = FRM_E_Digitais.LBL_ED62
        ED_LBL(63) = FRM_E_Digitais.LBL_ED63
        ED_LBL(64) = FRM_E_Digitais.LBL_ED64
        ED_LBL(65) = FRM_E_Digitais.LBL_ED65
        ED_LBL(66) = FRM_E_Digitais.LBL_ED66
        ED_LBL(67) = FRM_E_Digitais.LBL_ED67
        ED_LBL(68) = FRM_E_Digitais.LBL_ED68
        ED_LBL(69) = FRM_E_Digitais.LBL_ED69
        ED_LBL(70) = FRM_E_Digitais.LBL_ED70
        ED_LBL(71) = FRM_E_Digitais.LBL_ED71

        ED_LBL(72) = FRM_E_Digitais.LBL_ED72
        ED_LBL(73) = FRM_E_Digitais.LBL_ED73
        ED_LBL(74) = FRM_E_Digitais.LBL_ED74
        ED_LBL(75) = FRM_E_Digitais.LBL_ED75
        ED_LBL(76) = FRM_E_Digitais.LBL_ED76
        ED_LBL(77) = FRM_E_Digitais.LBL_ED77
        ED_LBL(78) = FRM_E_Digitais.LBL_ED78
        ED_LBL(79) = FRM_E_Digitais.LBL_ED79
        ED_LBL(80) = FRM_E_Digitais.LBL_ED80
        ED_LBL(81) = FRM_E_Digitais.LBL_ED81
        ED_LBL(82) = FRM_E_Digitais.LBL_ED82
        ED_LBL(83) = FRM_E_Digitais.LBL_ED83
        ED_LBL(84) = FRM_E_Digitais.LBL_ED84
        ED_LBL(85) = FRM_E_Digitais.LBL_ED85
        ED_LBL(86) = FRM_E_Digitais.LBL_ED86
        ED_LBL(87) = FRM_E_Digitais.LBL_ED87
        ED_LBL(88) = FRM_E_Digitais.LBL_ED88
        ED_LBL(89) = FRM_E_Digitais.LBL_ED89
        ED_LBL(90) = FRM_E_Digitais.LBL_ED90
        ED_LBL(91) = FRM_E_Digitais.LBL_ED91
        ED_LBL(92) = FRM_E_Digitais.LBL_ED92
        ED_LBL(93) = FRM_E_Digitais.LBL_ED93
        ED_LBL(94) = FRM_E_Digitais.LBL_ED94
        ED_LBL(95) = FRM_E_Digitais.LBL_ED95
        ED_LBL(96) = FRM_E_Digitais.LBL_ED96
        ED_LBL(97) = FRM_E_Digitais.LBL_ED97
        ED_LBL(98) = FRM_E_Digitais.LBL_ED98
        ED_LBL(99) = FRM_E_Digitais.LBL_ED99

        ED_LBL(100) = FRM_E_Digitais.LBL_ED100
        ED_LBL(101) = FRM_E_Digitais.LBL_ED101
        ED_LBL(102) = FRM_E_Digitais.LBL_ED102
        ED_LBL(103) = FRM_E_Digitais.LBL_ED103
        ED_LBL(104) = FRM_E_Digitais.LBL_ED104
        ED_LBL(105) = FRM_E_Digitais.LBL_ED105
        ED_LBL(106) = FRM_E_Digitais.LBL_ED106
        ED_LBL(107) = FRM_E_Digitais.LBL_ED107
        ED_LBL(108) = FRM_E_Digitais.LBL_ED108
        ED_LBL(109) = FRM_E_Digitais.LBL_ED109
        ED_LBL(110) = FRM_E_Digitais.LBL_ED110
        ED_LBL(111) = FRM_E_Digitais.LBL_ED111
        ED_LBL(112) = FRM_E_Digitais.LBL_ED112
        ED_LBL(113) = FRM_E_Digitais.LBL_ED113
        ED_LBL(114) = FRM_E_Digitais.LBL_ED114
        ED_LBL(115) = FRM_E_Digitais.LBL_ED115
        ED_LBL(116) = FRM_E_Digitais.LBL_ED116
        ED_LBL(117) = FRM_E_Digitais.LBL_ED117
        ED_LBL(118) = FRM_E_Digitais.LBL_ED118
        ED_LBL(119) = FRM_E_Digitais.LBL_ED119

        ED_LBL(120) = FRM_E_Digitais.LBL_ED120
        ED_LBL(121) = FRM_E_Digitais.LBL_ED121
        ED_LBL(122) = FRM_E_Digitais.LBL_ED122
        ED_LBL(123) = FRM_E_Digitais.LBL_ED123
        ED_LBL(124) = FRM_E_Digitais.LBL_ED124
        ED_LBL(125) = FRM_E_Digitais.LBL_ED125
        ED_LBL(126) = FRM_E_Digitais.LBL_ED126
        ED_LBL(127) = FRM_E_Digitais.LBL_ED127
        ED_LBL(128) = FRM_E_Digitais.LBL_ED128
        ED_LBL(129) = FRM_E_Digitais.LBL_ED129
        ED_LBL(130) = FRM_E_Digitais.LBL_ED130
        ED_LBL(131) = FRM_E_Digitais.LBL_ED131
        ED_LBL(132) = FRM_E_Digitais.LBL_ED132
        ED_LBL(133) = FRM_E_Digitais.LBL_ED133
        ED_LBL(134) = FRM_E_Digitais.LBL_ED134
        ED_LBL(135) = FRM_E_Digitais.LBL_ED135
        ED_LBL(136) = FRM_E_Digitais.LBL_ED136
        ED_LBL(137) = FRM_E_Digitais.LBL_ED137
        ED_LBL(138) = FRM_E_Digitais.LBL_ED138
        ED_LBL(139) = FRM_E_Digitais.LBL_ED139

        ED_LBL(140) = FRM_E_Digitais.LBL_ED140
        ED_LBL(141) = FRM_E_Digitais.LBL_ED141
        ED_LBL(142) = FRM_E_Digitais.LBL_ED142
        ED_LBL(143) = FRM_E_Digitais.LBL_ED143
        ED_LBL(144) = FRM_E_Digitais.LBL_ED144
        ED_LBL(145) = FRM_E_Digitais.LBL_ED145
        ED_LBL(146) = FRM_E_Digitais.LBL_ED146
        ED_LBL(147) = FRM_E_Digitais.LBL_ED147
        ED_LBL(148) = FRM_E_Digitais.LBL_ED148
        ED_LBL(149) = FRM_E_Digitais.LBL_ED149
        ED_LBL(150) = FRM_E_Digitais.LBL_ED150
        ED_LBL(151) = FRM_E_Digitais.LBL_ED151
        ED_LBL(152) = FRM_E_Digitais.LBL_ED152
        ED_LBL(153) = FRM_E_Digitais.LBL_ED153
        ED_LBL(154) = FRM_E_Digitais.LBL_ED154
        ED_LBL(155) = FRM_E_Digitais.LBL_ED155
        ED_LBL(156) = FRM_E_Digitais.LBL_ED156
        ED_LBL(157) = FRM_E_Digitais.LBL_ED157
        ED_LBL(158) = FRM_E_Digitais.LBL_ED158
        ED_LBL(159) = FRM_E_Digitais.LBL_ED159

        ED_LBL(160) = FRM_E_Digitais.LBL_ED160
        ED_LBL(161) = FRM_E_Digitais.LBL_ED161
        ED_LBL(162) = FRM_E_Digitais.LBL_ED162
        ED_LBL(163) = FRM_E_Digitais.LBL_ED163
        ED_LBL(164) = FRM_E_Digitais.LBL_ED164
        ED_LBL(165) = FRM_E_Digitais.LBL_ED165
        ED_LBL(166) = FRM_E_Digitais.LBL_ED166
        ED_LBL(167) = FRM_E_Digitais.LBL_ED167
        ED_LBL(168) = FRM_E_Digitais.LBL_ED168
        ED_LBL(169) = FRM_E_Digitais.LBL_ED169
        ED_LBL(170) = FRM_E_Digitais.LBL_ED170
        ED_LBL(171) = FRM_E_Digitais.LBL_ED171
        ED_LBL(172) = FRM_E_Digitais.LBL_ED172
        ED_LBL(173) = FRM_E_Digitais.LBL_ED173
        ED_LBL(174) = FRM_E_Digitais.LBL_ED174
        ED_LBL(175) = FRM_E_Digitais.LBL_ED175
        ED_LBL(176) = FRM_E_Digitais.LBL_ED176
        ED_LBL(177) = FRM_E_Digitais.LBL_ED177
        ED_LBL(178) = FRM_E_Digitais.LBL_ED178
        ED_LBL(179) = FRM_E_Digitais.LBL_ED179

        ED_LBL(180) = FRM_E_Digitais.LBL_ED180
        ED_LBL(181) = FRM_E_Digitais.LBL_ED181
        ED_LBL(182) = FRM_E_Digitais.LBL_ED182
        ED_LBL(183) = FRM_E_Digitais.LBL_ED183
        ED_LBL(184) = FRM_E_Digitais.LBL_ED184
        ED_LBL(185) = FRM_E_Digitais.LBL_ED185
        ED_LBL(186) = FRM_E_Digitais.LBL_ED186
        ED_LBL(187) = FRM_E_Digitais.LBL_ED187
        ED_LBL(188) = FRM_E_Digitais.LBL_ED188
        ED_LBL(189) = FRM_E_Digitais.LBL_ED189
        ED_LBL(190) = FRM_E_Digitais.LBL_ED190
        ED_LBL(191) = FRM_E_Digitais.LBL_ED191
        ED_LBL(192) = FRM_E_Digitais.LBL_ED192
        ED_LBL(193) = FRM_E_Digitais.LBL_ED193
        ED_LBL(194) = FRM_E_Digitais.LBL_ED194
        ED_LBL(195) = FRM_E_Digitais.LBL_ED195
        ED_LBL(196) = FRM_E_Digitais.LBL_ED196
        ED_LBL(197) = FRM_E_Digitais.LBL_ED197
        ED_LBL(198) = FRM_E_Digitais.LBL_ED198
        ED_LBL(199) = FRM_E_Digitais.LBL_ED199
        ED_LBL(200) = FRM_E_Digitais.LBL_ED200

        ' ED_LBL.Length is 201 for bounds 0 To 200, so this covers the same slots as the combo
        ' loop.
        For I = 0 To ED_LBL.Length - 1
            ED_LBL(I).Text = I & " - " & ED_String(I)
            If ED_String(I) = "RESERVA" Then
                ED_LBL(I).Visible = False
            Else
                ED_LBL(I).Visible = True
            End If
        Next I
    End Sub
    ''' <summary>
    ''' Refreshes ED_PLC and ED_PROJETO from the driver buffer. Bytes are paired high byte first
    ''' into words, the words are split into bits, and the bits are mapped through ED_PRG. Any
    ''' failure stops the pass and leaves the message in Erro_ES, with ED_PROJETO possibly only
    ''' partly updated.
    ''' </summary>
    Public Shared Sub SE_Digitais()
        Try
            ' For these driver names the routine returns at once, leaving ED_PLC and ED_PROJETO as
            ' they were.
            If C_PLC_Driver.PLC_Driver = "M218" Or C_PLC_Driver.PLC_Driver = "M238" Or C_PLC_Driver.PLC_Driver = "M241" Or C_PLC_Driver.PLC_Driver = "M258" Then
                Exit Sub
            End If
            ' The clamping writes back to the shared fields, so a bad configuration is corrected
            ' for later calls too.
            If (ED_PLC_MW_Inicial < 1098) Then
                ED_PLC_MW_Inicial = 1098
            End If
            If (ED_PLC_MW_Final < ED_PLC_MW_Inicial) Then
                ED_PLC_MW_Final = ED_PLC_MW_Inicial
            End If
            Dim INICIO, QTD As Integer
            ' QTD is the count minus one: with Inicial 1100 and Final 1102, QTD = 2 and three
            ' words are read.
            QTD = ED_PLC_MW_Final - ED_PLC_MW_Inicial
            For x = 0 To QTD
                ' Each word is two bytes from address 1098 onward. For Inicial 1100, x = 0 gives
                ' INICIO = (2 * 2) + 0 = 4, so the word is L_Byte(4) * 256 + L_Byte(5); x = 1
                ' gives bytes 6 and 7.
                INICIO = ((ED_PLC_MW_Inicial - 1098) * 2) + ((x * 2))
                ED_PLC_MW_Local(x) = C_PLC_Driver.L_Byte(INICIO) * 256 + C_PLC_Driver.L_Byte(INICIO + 1)
            Next
            ' Bits are split only after all words are packed, because the split reads words 0 to 2
            ' of ED_PLC_MW_Local.
            SSepara_Bits_Das_Entradas()

            'tratamento de emergência para N3
            ED_PLC(ED_PRG(200)) = False

            ' The bit ED_PRG(200) points to was forced False just above, so slot 200, and any
            ' other slot mapped to the same bit, always resolves False. That forced value lasts in
            ' ED_PLC until a later split overwrites it, which happens only for positions below 40.
            For I As Integer = 0 To 200
                ED_PROJETO(I) = ED_PLC(ED_PRG(I))
            Next
        Catch ex As Exception
            ' Errors are kept as text rather than raised, so callers must read Erro_ES to find out
            ' that a pass failed.
            Erro_ES = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Loads each slot's source bit from columns Int_0 to Int_200 of the first tb_es row whose
    ''' Varchar_1 is 'ED'. The values go into ED_PRG and, where the form is already bound, into the
    ''' combos. If no row matches, or a column holds NULL, the read fails at that slot; earlier
    ''' slots keep the new values, later slots keep their old ones, and the message goes to Erro_ES.
    ''' </summary>
    Public Shared Sub STraz_ED_Do_Banco()
        Dim RS As New ADODB.Recordset
        Try
            SES_Conexao()

            Sql_ES = "SELECT * FROM tb_es WHERE Varchar_1 = 'ED'"

            RS.Open(Sql_ES, BD_ES.oConn)
            Dim CAMPO As String
            For I As Integer = 0 To 200
                CAMPO = "Int_" & I
                ' The Nothing test lets this run before SConfigura_Tela_ED has bound the combos,
                ' for example at startup before the form is opened.
                If Not IsNothing(ED_COMBO(I)) Then
                    ED_COMBO(I).Text = RS.Fields(CAMPO).Value
                End If
                ED_PRG(I) = RS.Fields(CAMPO).Value
            Next

        Catch ex As Exception
            Erro_ES = ex.Message
        Finally
            ' The recordset is closed whether or not the read failed; the state check covers the
            ' case where Open itself threw.
            If RS.State <> ADODB.ObjectStateEnum.adStateClosed Then RS.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Builds one UPDATE that sets all 201 Int_ columns from the combo texts, for example "UPDATE
    ''' tb_es SET Int_0 = 5, Int_1 = 3, ... WHERE Varchar_1 = 'ED'". Val turns each text into a
    ''' number: "12" gives 12, while "" or "abc" give 0, and "7x" gives 7. Every ED_COMBO entry must
    ''' be bound, or the build fails before anything is sent.
    ''' </summary>
    Public Shared Sub SSalva_ED_No_Banco()
        Try
            SES_Conexao()

            ' Int_0 opens the SET list without a leading comma, so the loop can prefix every later
            ' column with ", ".
            Sql_ES = "UPDATE tb_es SET Int_0 = " & Val(ED_COMBO(0).Text)

            Dim CAMPO As String

            For I = 1 To 200
                CAMPO = ", Int_" & I
                Sql_ES = Sql_ES & CAMPO & " = " & Val(ED_COMBO(I).Text)
            Next

            Sql_ES = Sql_ES & " WHERE Varchar_1 = 'ED'"
            BD_ES.oConn.Execute(Sql_ES)
            ' Reached only when Execute does not throw, so the flag marks a save that the
            ' connection accepted.
            Salvou_Conf_ED = True
        Catch ex As Exception
            Erro_ES = ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Shows the setup form restored and in front. If the form is already visible it returns at
    ''' once, so a minimized form is not restored by this call.
    ''' </summary>
    Public Shared Sub SFRM_ED_Abre()
        If FRM_E_Digitais.Visible Then Exit Sub
        With FRM_E_Digitais
            .Show()
            .WindowState = FormWindowState.Normal
            .BringToFront()
        End With
    End Sub
    ''' <summary>
    ''' Closing a modeless default form disposes it. ED_COMBO and ED_LBL then still point to the old
    ''' controls until SConfigura_Tela_ED binds them again.
    ''' </summary>
    Public Shared Sub SFRM_ED_Fecha()
        FRM_E_Digitais.Close()
    End Sub
    ''' <summary>
    ''' Splits the packed words into ED_PLC using the BITS array returned for each word. Word 0
    ''' fills positions 0 to 15, word 1 contributes only its first eight entries to positions 16 to
    ''' 23, and word 2 fills 24 to 39. For example, position 20 takes BITS(4) of word 1.
    ''' </summary>
    Public Shared Sub SSepara_Bits_Das_Entradas()
        Dim BITS() As Boolean
        Dim SEPARA_BITS As New FUN_Separa_Bits
        'Separa os bits
        Try
            BITS = SEPARA_BITS.FSepara_Bits(ED_PLC_MW_Local(0))
            For I As Integer = 0 To 15
                ED_PLC(I) = BITS(I)
            Next
            ' Only BITS(0) to BITS(7) of this word are used; its remaining entries are ignored.
            BITS = SEPARA_BITS.FSepara_Bits(ED_PLC_MW_Local(1))
            For I As Integer = 16 To 23
                ED_PLC(I) = BITS(I - 16)
            Next
            ' Word 2 resumes at position 24, right after the eight positions taken from word 1.
            BITS = SEPARA_BITS.FSepara_Bits(ED_PLC_MW_Local(2))
            For I As Integer = 24 To 39
                ED_PLC(I) = BITS(I - 24)
            Next
        Catch ex As Exception
            ' A failure here is caught locally, so SE_Digitais goes on to map ED_PRG using
            ' whatever ED_PLC holds.
            Erro_ES = ex.Message
        End Try
    End Sub
End Class

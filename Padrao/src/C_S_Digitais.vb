' Keeps the configuration for 201 digital output slots (indexes 0 to 200) and turns it into a
' packed bit image for the PLC driver. STraz_SD_Do_Banco loads each slot's target bit (SD_PRG)
' from the tb_es row tagged 'SD'. SConfigura_Tela_SD then binds the combo, label and button arrays
' to the form and shows or hides them by slot name. STela_Para_Variaveis copies edited combo
' values back into SD_PRG, and SSalva_SD_No_Banco writes the combo values to the same row.
' SS_Digitais routes each slot's project or manual value into SD_PLC and packs it, sixteen bits
' per word, into C_PLC_Driver.E_Byte.
Imports ADODB

''' <summary>
''' All state is Shared, so every caller works on the same slot tables and on the default
''' FRM_S_Digitais instance.
''' </summary>
Public Class C_S_Digitais
    Public Shared SD_Aviso As String = ""
    ''' <summary>
    ''' Control arrays hold 201 entries; indexes 0 to 199 map to the numbered controls and index 200
    ''' maps to the *_RESERVA controls.
    ''' </summary>
    Public Shared SD_COMBO(200) As ComboBox
    Public Shared SD_LBL(200) As Label
    Public Shared SD_BTN(200) As Button
    ''' <summary>
    ''' Per-slot manual bit, read by SS_Digitais only while SD_CMD_Manual is set and reset to False
    ''' on every pass where it is not.
    ''' </summary>
    Public Shared SD_BIT_BTN(200) As Boolean
    ''' <summary>
    ''' Bit image indexed by PLC bit position rather than by slot; it is rebuilt from zero on each
    ''' SS_Digitais call, and entry 200 is always forced to 0 before packing.
    ''' </summary>
    Public Shared SD_PLC(200) As Integer
    ''' <summary>
    ''' For each slot, the SD_PLC index it drives; it must stay within 0 to 200 because SS_Digitais
    ''' uses it directly as an array index.
    ''' </summary>
    Public Shared SD_PRG(200) As Byte
    ''' <summary>
    ''' Value copied into the slot's SD_PLC bit when manual command is off; packing weights it by
    ''' 2^J, so only 0 or 1 maps cleanly onto one bit.
    ''' </summary>
    Public Shared SD_PROJETO(200) As Integer
    ''' <summary>
    ''' Slot names; the text "RESERVA" hides that slot's controls and, at indexes 24, 48 ... 168,
    ''' decides which tab pages are removed.
    ''' </summary>
    Public Shared SD_String(200) As String
    ''' <summary>
    ''' Word address range for packing; address 300 maps to E_Byte(0), and both ends are clamped in
    ''' SS_Digitais.
    ''' </summary>
    Public Shared SD_PLC_MW_Inicial As Integer
    Public Shared SD_PLC_MW_Final As Integer
    ''' <summary>
    ''' Manual override flag; SS_Digitais clears it whenever C_PLC_Driver.Ciclo_Ligado is true, and
    ''' it stays cleared until set again elsewhere.
    ''' </summary>
    Public Shared SD_CMD_Manual As Boolean
    ''' <summary>
    ''' Set only after an UPDATE from SSalva_SD_No_Banco returns without an exception; nothing in
    ''' this class resets it.
    ''' </summary>
    Public Shared Salvou_Conf_SD As Boolean

    ''' <summary>
    ''' SD_String and SD_PRG must already be filled, because the three binding routines read them to
    ''' set combo text and visibility. Call this again after the form is closed, since closing
    ''' leaves the arrays pointing at the old controls.
    ''' </summary>
    Public Shared Sub SConfigura_Tela_SD()
        SArray_Combos()
        SArray_LBL()
        SArray_Botoes()
        ' Only the first index in the chain that reads "RESERVA" counts; that page and every later
        ' one are removed. The index checked is 24 times the number of the first removed page.
        ' Example: SD_String(24) and SD_String(48) hold names but SD_String(72) is "RESERVA", so
        ' SD3 to SD7 go and the earlier pages stay. If no boundary matches, all pages stay.
        If SD_String(24) = "RESERVA" Then
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD1")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD2")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD3")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD4")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD5")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD6")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD7")
        ElseIf SD_String(48) = "RESERVA" Then
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD2")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD3")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD4")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD5")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD6")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD7")
        ElseIf SD_String(72) = "RESERVA" Then
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD3")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD4")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD5")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD6")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD7")
        ElseIf SD_String(96) = "RESERVA" Then
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD4")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD5")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD6")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD7")
        ElseIf SD_String(120) = "RESERVA" Then
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD5")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD6")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD7")
        ElseIf SD_String(144) = "RESERVA" Then
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD6")
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD7")
        ElseIf SD_String(168) = "RESERVA" Then
            FRM_S_Digitais.TABCONF_S_Digitais.TabPages.RemoveByKey("SD7")
        End If
    End Sub

    ''' <summary>
    ''' Binds the 201 combos, loads each one with the choices 0 to 200, and then shows the slot's
    ''' current SD_PRG value.
    ''' </summary>
    Private Shared Sub SArray_Combos()
        SD_COMBO(0) = FRM_S_Digitais.COMBO_SD0
        SD_COMBO(1) = FRM_S_Digitais.COMBO_SD1
        SD_COMBO(2) = FRM_S_Digitais.COMBO_SD2
        SD_COMBO(3) = FRM_S_Digitais.COMBO_SD3
        SD_COMBO(4) = FRM_S_Digitais.COMBO_SD4
        SD_COMBO(5) = FRM_S_Digitais.COMBO_SD5
        SD_COMBO(6) = FRM_S_Digitais.COMBO_SD6
        SD_COMBO(7) = FRM_S_Digitais.COMBO_SD7
        SD_COMBO(8) = FRM_S_Digitais.COMBO_SD8
        SD_COMBO(9) = FRM_S_Digitais.COMBO_SD9
        SD_COMBO(10) = FRM_S_Digitais.COMBO_SD10
        SD_COMBO(11) = FRM_S_Digitais.COMBO_SD11
        SD_COMBO(12) = FRM_S_Digitais.COMBO_SD12
        SD_COMBO(13) = FRM_S_Digitais.COMBO_SD13
        SD_COMBO(14) = FRM_S_Digitais.COMBO_SD14
        SD_COMBO(15) = FRM_S_Digitais.COMBO_SD15
        SD_COMBO(16) = FRM_S_Digitais.COMBO_SD16
        SD_COMBO(17) = FRM_S_Digitais.COMBO_SD17
        SD_COMBO(18) = FRM_S_Digitais.COMBO_SD18
        SD_COMBO(19) = FRM_S_Digitais.COMBO_SD19
        SD_COMBO(20) = FRM_S_Digitais.COMBO_SD20
        SD_COMBO(21) = FRM_S_Digitais.COMBO_SD21
        SD_COMBO(22) = FRM_S_Digitais.COMBO_SD22
        SD_COMBO(23) = FRM_S_Digitais.COMBO_SD23
        SD_COMBO(24) = FRM_S_Digitais.COMBO_SD24
        SD_COMBO(25) = FRM_S_Digitais.COMBO_SD25
        SD_COMBO(26) = FRM_S_Digitais.COMBO_SD26
        SD_COMBO(27) = FRM_S_Digitais.COMBO_SD27
        SD_COMBO(28) = FRM_S_Digitais.COMBO_SD28
        SD_COMBO(29) = FRM_S_Digitais.COMBO_SD29
        SD_COMBO(30) = FRM_S_Digitais.COMBO_SD30
        SD_COMBO(31) = FRM_S_Digitais.COMBO_SD31
        SD_COMBO(32) = FRM_S_Digitais.COMBO_SD32
        SD_COMBO(33) = FRM_S_Digitais.COMBO_SD33
        SD_COMBO(34) = FRM_S_Digitais.COMBO_SD34
        SD_COMBO(35) = FRM_S_Digitais.COMBO_SD35
        SD_COMBO(36) = FRM_S_Digitais.COMBO_SD36
        SD_COMBO(37) = FRM_S_Digitais.COMBO_SD37
        SD_COMBO(38) = FRM_S_Digitais.COMBO_SD38
        SD_COMBO(39) = FRM_S_Digitais.COMBO_SD39
        SD_COMBO(40) = FRM_S_Digitais.COMBO_SD40
        SD_COMBO(41) = FRM_S_Digitais.COMBO_SD41
        SD_COMBO(42) = FRM_S_Digitais.COMBO_SD42
        SD_COMBO(43) = FRM_S_Digitais.COMBO_SD43
        SD_COMBO(44) = FRM_S_Digitais.COMBO_SD44
        SD_COMBO(45) = FRM_S_Digitais.COMBO_SD45
        SD_COMBO(46) = FRM_S_Digitais.COMBO_SD46
        SD_COMBO(47) = FRM_S_Digitais.COMBO_SD47
        SD_COMBO(48) = FRM_S_Digitais.COMBO_SD48
        SD_COMBO(49) = FRM_S_Digitais.COMBO_SD49
        SD_COMBO(50) = FRM_S_Digitais.COMBO_SD50
        SD_COMBO(51) = FRM_S_Digitais.COMBO_SD51
        SD_COMBO(52) = FRM_S_Digitais.COMBO_SD52
        SD_COMBO(53) = FRM_S_Digitais.COMBO_SD53
        SD_COMBO(54) = FRM_S_Digitais.COMBO_SD54
        SD_COMBO(55) = FRM_S_Digitais.COMBO_SD55
        SD_COMBO(56) = FRM_S_Digitais.COMBO_SD56
        SD_COMBO(57) = FRM_S_Digitais.COMBO_SD57
        SD_COMBO(58) = FRM_S_Digitais.COMBO_SD58
        SD_COMBO(59) = FRM_S_Digitais.COMBO_SD59
        SD_COMBO(60) = FRM_S_Digitais.COMBO_SD60
        SD_COMBO(61) = FRM_S_Digitais.COMBO_SD61
        SD_COMBO(62) = FRM_S_Digitais.COMBO_SD62
        SD_COMBO(63) = FRM_S_Digitais.COMBO_SD63
        SD_COMBO(64) = FRM_S_Digitais.COMBO_SD64
        SD_COMBO(65) = FRM_S_Digitais.COMBO_SD65
        SD_COMBO(66) = FRM_S_Digitais.COMBO_SD66
        SD_COMBO(67) = FRM_S_Digitais.COMBO_SD67
        SD_COMBO(68) = FRM_S_Digitais.COMBO_SD68
        SD_COMBO(69) = FRM_S_Digitais.COMBO_SD69
        SD_COMBO(70) = FRM_S_Digitais.COMBO_SD70
        SD_COMBO(71) = FRM_S_Digitais.COMBO_SD71
        SD_COMBO(72) = FRM_S_Digitais.COMBO_SD72
        SD_COMBO(73) = FRM_S_Digitais.COMBO_SD73
        SD_COMBO(74) = FRM_S_Digitais.COMBO_SD74
        SD_COMBO(75) = FRM_S_Digitais.COMBO_SD75
        SD_COMBO(76) = FRM_S_Digitais.COMBO_SD76
        SD_COMBO(77) = FRM_S_Digitais.COMBO_SD77
        SD_COMBO(78) = FRM_S_Digitais.COMBO_SD78
        SD_COMBO(79) = FRM_S_Digitais.COMBO_SD79
        SD_COMBO(80) = FRM_S_Digitais.COMBO_SD80
        SD_COMBO(81) = FRM_S_Digitais.COMBO_SD81
        SD_COMBO(82) = FRM_S_Digitais.COMBO_SD82
        SD_COMBO(83) = FRM_S_Digitais.COMBO_SD83
        SD_COMBO(84) = FRM_S_Digitais.COMBO_SD84
        SD_COMBO(85) = FRM_S_Digitais.COMBO_SD85
        SD_COMBO(86) = FRM_S_Digitais.COMBO_SD86
        SD_COMBO(87) = FRM_S_Digitais.COMBO_SD87
        SD_COMBO(88) = FRM_S_Digitais.COMBO_SD88
        SD_COMBO(89) = FRM_S_Digitais.COMBO_SD89
        SD_COMBO(90) = FRM_S_Digitais.COMBO_SD90
        SD_COMBO(91) = FRM_S_Digitais.COMBO_SD91
        SD_COMBO(92) = FRM_S_Digitais.COMBO_SD92
        SD_COMBO(93) = FRM_S_Digitais.COMBO_SD93
        SD_COMBO(94) = FRM_S_Digitais.COMBO_SD94
        SD_COMBO(95) = FRM_S_Digitais.COMBO_SD95
        SD_COMBO(96) = FRM_S_Digitais.COMBO_SD96
        SD_COMBO(97) = FRM_S_Digitais.COMBO_SD97
        SD_COMBO(98) = FRM_S_Digitais.COMBO_SD98
        SD_COMBO(99) = FRM_S_Digitais.COMBO_SD99
        SD_COMBO(100) = FRM_S_Digitais.COMBO_SD100
        SD_COMBO(101) = FRM_S_Digitais.COMBO_SD101
        SD_COMBO(102) = FRM_S_Digitais.COMBO_SD102
        SD_COMBO(103) = FRM_S_Digitais.COMBO_SD103
        SD_COMBO(104) = FRM_S_Digitais.COMBO_SD104
        SD_COMBO(105) = FRM_S_Digitais.COMBO_SD105
        SD_COMBO(106) = FRM_S_Digitais.COMBO_SD106
        SD_COMBO(107) = FRM_S_Digitais.COMBO_SD107
        SD_COMBO(108) = FRM_S_Digitais.COMBO_SD108
        SD_COMBO(109) = FRM_S_Digitais.COMBO_SD109
        SD_COMBO(110) = FRM_S_Digitais.COMBO_SD110
        SD_COMBO(111) = FRM_S_Digitais.COMBO_SD111
        SD_COMBO(112) = FRM_S_Digitais.COMBO_SD112
        SD_COMBO(113) = FRM_S_Digitais.COMBO_SD113
        SD_COMBO(114) = FRM_S_Digitais.COMBO_SD114
        SD_COMBO(115) = FRM_S_Digitais.COMBO_SD115
        SD_COMBO(116) = FRM_S_Digitais.COMBO_SD116
        SD_COMBO(117) = FRM_S_Digitais.COMBO_SD117
        SD_COMBO(118) = FRM_S_Digitais.COMBO_SD118
        SD_COMBO(119) = FRM_S_Digitais.COMBO_SD119
        SD_COMBO(120) = FRM_S_Digitais.COMBO_SD120
        SD_COMBO(121) = FRM_S_Digitais.COMBO_SD121
        SD_COMBO(122) = FRM_S_Digitais.COMBO_SD122
        SD_COMBO(123) = FRM_S_Digitais.COMBO_SD123
        SD_COMBO(124) = FRM_S_Digitais.COMBO_SD124
        SD_COMBO(125) = FRM_S_Digitais.COMBO_SD125
        SD_COMBO(126) = FRM_S_Digitais.COMBO_SD126
        SD_COMBO(127) = FRM_S_Digitais.COMBO_SD127
        SD_COMBO(128) = FRM_S_Digitais.COMBO_SD128
        SD_COMBO(129) = FRM_S_Digitais.COMBO_SD129
        SD_COMBO(130) = FRM_S_Digitais.COMBO_SD130
        SD_COMBO(131) = FRM_S_Digitais.COMBO_SD131
        SD_COMBO(132) = FRM_S_Digitais.COMBO_SD132
        SD_COMBO(133) = FRM_S_Digitais.COMBO_SD133
        SD_COMBO(134) = FRM_S_Digitais.COMBO_SD134
        SD_COMBO(135) = FRM_S_Digitais.COMBO_SD135
        SD_COMBO(136) = FRM_S_Digitais.COMBO_SD136
        SD_COMBO(137) = FRM_S_Digitais.COMBO_ED137
        SD_COMBO(138) = FRM_S_Digitais.COMBO_SD138
        SD_COMBO(139) = FRM_S_Digitais.COMBO_SD139
        SD_COMBO(140) = FRM_S_Digitais.COMBO_SD140
        SD_COMBO(141) = FRM_S_Digitais.COMBO_SD141
        SD_COMBO(142) = FRM_S_Digitais.COMBO_SD142
        SD_COMBO(143) = FRM_S_Digitais.COMBO_SD143
        SD_COMBO(144) = FRM_S_Digitais.COMBO_SD144
        SD_COMBO(145) = FRM_S_Digitais.COMBO_SD145
        SD_COMBO(146) = FRM_S_Digitais.COMBO_SD146
        SD_COMBO(147) = FRM_S_Digitais.COMBO_SD147
        SD_COMBO(148) = FRM_S_Digitais.COMBO_SD148
        SD_COMBO(149) = FRM_S_Digitais.COMBO_SD149
        SD_COMBO(150) = FRM_S_Digitais.COMBO_SD150
        SD_COMBO(151) = FRM_S_Digitais.COMBO_SD151
        SD_COMBO(152) = FRM_S_Digitais.COMBO_SD152
        SD_COMBO(153) = FRM_S_Digitais.COMBO_SD153
        SD_COMBO(154) = FRM_S_Digitais.COMBO_SD154
        SD_COMBO(155) = FRM_S_Digitais.COMBO_SD155
        SD_COMBO(156) = FRM_S_Digitais.COMBO_SD156
        SD_COMBO(157) = FRM_S_Digitais.COMBO_SD157
        SD_COMBO(158) = FRM_S_Digitais.COMBO_SD158
        SD_COMBO(159) = FRM_S_Digitais.COMBO_SD159
        SD_COMBO(160) = FRM_S_Digitais.COMBO_SD160
        SD_COMBO(161) = FRM_S_Digitais.COMBO_SD161
        SD_COMBO(162) = FRM_S_Digitais.COMBO_SD162
        SD_COMBO(163) = FRM_S_Digitais.COMBO_SD163
        SD_COMBO(164) = FRM_S_Digitais.COMBO_SD164
        SD_COMBO(165) = FRM_S_Digitais.COMBO_SD165
        SD_COMBO(166) = FRM_S_Digitais.COMBO_SD166
        SD_COMBO(167) = FRM_S_Digitais.COMBO_SD167
        SD_COMBO(168) = FRM_S_Digitais.COMBO_SD168
        SD_COMBO(169) = FRM_S_Digitais.COMBO_SD169
        SD_COMBO(170) = FRM_S_Digitais.COMBO_SD170
        SD_COMBO(171) = FRM_S_Digitais.COMBO_SD171
        SD_COMBO(172) = FRM_S_Digitais.COMBO_SD172
        SD_COMBO(173) = FRM_S_Digitais.COMBO_SD173
        SD_COMBO(174) = FRM_S_Digitais.COMBO_SD174
        SD_COMBO(175) = FRM_S_Digitais.COMBO_SD175
        SD_COMBO(176) = FRM_S_Digitais.COMBO_SD176
        SD_COMBO(177) = FRM_S_Digitais.COMBO_SD177
        SD_COMBO(178) = FRM_S_Digitais.COMBO_SD178
        SD_COMBO(179) = FRM_S_Digitais.COMBO_SD179
        SD_COMBO(180) = FRM_S_Digitais.COMBO_SD180
        SD_COMBO(181) = FRM_S_Digitais.COMBO_SD181
        SD_COMBO(182) = FRM_S_Digitais.COMBO_SD182
        SD_COMBO(183) = FRM_S_Digitais.COMBO_SD183
        SD_COMBO(184) = FRM_S_Digitais.COMBO_SD184
        SD_COMBO(185) = FRM_S_Digitais.COMBO_SD185
        SD_COMBO(186) = FRM_S_Digitais.COMBO_SD186
        SD_COMBO(187) = FRM_S_Digitais.COMBO_SD187
        SD_COMBO(188) = FRM_S_Digitais.COMBO_SD188
        SD_COMBO(189) = FRM_S_Digitais.COMBO_SD189
        SD_COMBO(190) = FRM_S_Digitais.COMBO_SD190
        SD_COMBO(191) = FRM_S_Digitais.COMBO_SD191
        SD_COMBO(192) = FRM_S_Digitais.COMBO_SD192
        SD_COMBO(193) = FRM_S_Digitais.COMBO_SD193
        SD_COMBO(194) = FRM_S_Digitais.COMBO_SD194
        SD_COMBO(195) = FRM_S_Digitais.COMBO_SD195
        SD_COMBO(196) = FRM_S_Digitais.COMBO_SD196
        SD_COMBO(197) = FRM_S_Digitais.COMBO_SD197
        SD_COMBO(198) = FRM_S_Digitais.COMBO_SD198
        SD_COMBO(199) = FRM_S_Digitais.COMBO_SD199
        SD_COMBO(200) = FRM_S_Digitais.COMBO_SD_RESERVA

        Dim I As Integer
        Dim J As Integer
        J = 0
        ' Items are cleared first so that repeated calls do not stack duplicate entries. The 201
        ' items cover every valid SD_PLC index, including the 200 used as the parking value.
        While J <= 200
            SD_COMBO(J).Items.Clear()
            I = 0
            While I <= 200
                SD_COMBO(J).Items.Add(I)
                I += 1
            End While
            ' This default is overwritten for every index by the second loop, which runs over the
            ' same 0 to 200 range.
            SD_COMBO(J).Text = "200"
            J += 1
        End While

        J = 0
        While J <= 200
            ' The Byte is converted implicitly to its decimal text, so an SD_PRG of 17 shows as
            ' "17".
            SD_COMBO(J).Text = SD_PRG(J)
            If SD_String(J) = "RESERVA" Then
                SD_COMBO(J).Visible = False
            Else
                SD_COMBO(J).Visible = True
            End If
            J += 1
        End While
    End Sub

    ''' <summary>
    ''' Binds the labels and captions each one with its slot number and name.
    ''' </summary>
    Private Shared Sub SArray_LBL()
        SD_LBL(0) = FRM_S_Digitais.LBL_SD0
        SD_LBL(1) = FRM_S_Digitais.LBL_SD1
        SD_LBL(2) = FRM_S_Digitais.LBL_SD2
        SD_LBL(3) = FRM_S_Digitais.LBL_SD3
        SD_LBL(4) = FRM_S_Digitais.LBL_SD4
        SD_LBL(5) = FRM_S_Digitais.LBL_SD5
        SD_LBL(6) = FRM_S_Digitais.LBL_SD6
        SD_LBL(7) = FRM_S_Digitais.LBL_SD7
        SD_LBL(8) = FRM_S_Digitais.LBL_SD8
        SD_LBL(9) = FRM_S_Digitais.LBL_SD9
        SD_LBL(10) = FRM_S_Digitais.LBL_SD10
        SD_LBL(11) = FRM_S_Digitais.LBL_SD11
        SD_LBL(12) = FRM_S_Digitais.LBL_SD12
        SD_LBL(13) = FRM_S_Digitais.LBL_SD13
        SD_LBL(14) = FRM_S_Digitais.LBL_SD14
        SD_LBL(15) = FRM_S_Digitais.LBL_SD15
        SD_LBL(16) = FRM_S_Digitais.LBL_SD16
        SD_LBL(17) = FRM_S_Digitais.LBL_SD17
        SD_LBL(18) = FRM_S_Digitais.LBL_SD18
        SD_LBL(19) = FRM_S_Digitais.LBL_SD19
        SD_LBL(20) = FRM_S_Digitais.LBL_SD20
        SD_LBL(21) = FRM_S_Digitais.LBL_SD21
        SD_LBL(22) = FRM_S_Digitais.LBL_SD22
        SD_LBL(23) = FRM_S_Digitais.LBL_SD23
        SD_LBL(24) = FRM_S_Digitais.LBL_SD24
        SD_LBL(25) = FRM_S_Digitais.LBL_SD25
        SD_LBL(26) = FRM_S_Digitais.LBL_SD26
        SD_LBL(27) = FRM_S_Digitais.LBL_SD27
        SD_LBL(28) = FRM_S_Digitais.LBL_SD28
        SD_LBL(29) = FRM_S_Digitais.LBL_SD29
        SD_LBL(30) = FRM_S_Digitais.LBL_SD30
        SD_LBL(31) = FRM_S_Digitais.LBL_SD31
        SD_LBL(32) = FRM_S_Digitais.LBL_SD32
        SD_LBL(33) = FRM_S_Digitais.LBL_SD33
        SD_LBL(34) = FRM_S_Digitais.LBL_SD34
        SD_LBL(35) = FRM_S_Digitais.LBL_SD35
        SD_LBL(36) = FRM_S_Digitais.LBL_SD36
        SD_LBL(37) = FRM_S_Digitais.LBL_SD37
        SD_LBL(38) = FRM_S_Digitais.LBL_SD38
        SD_LBL(39) = FRM_S_Digitais.LBL_SD39
        SD_LBL(40) = FRM_S_Digitais.LBL_SD40
        SD_LBL(41) = FRM_S_Digitais.LBL_SD41
        SD_LBL(42) = FRM_S_Digitais.LBL_SD42
        SD_LBL(43) = FRM_S_Digitais.LBL_SD43
        SD_LBL(44) = FRM_S_Digitais.LBL_SD44
        SD_LBL(45) = FRM_S_Digitais.LBL_SD45
        SD_LBL(46) = FRM_S_Digitais.LBL_SD46
        SD_LBL(47) = FRM_S_Digitais.LBL_SD47
        SD_LBL(48) = FRM_S_Digitais.LBL_SD48
        SD_LBL(49) = FRM_S_Digitais.LBL_SD49
        SD_LBL(50) = FRM_S_Digitais.LBL_SD50
        SD_LBL(51) = FRM_S_Digitais.LBL_SD51
        SD_LBL(52) = FRM_S_Digitais.LBL_SD52
        SD_LBL(53) = FRM_S_Digitais.LBL_SD53
        SD_LBL(54) = FRM_S_Digitais.LBL_SD54
        SD_LBL(55) = FRM_S_Digitais.LBL_SD55
        SD_LBL(56) = FRM_S_Digitais.LBL_SD56
        SD_LBL(57) = FRM_S_Digitais.LBL_SD57
        SD_LBL(58) = FRM_S_Digitais.LBL_SD58
        SD_LBL(59) = FRM_S_Digitais.LBL_SD59
        SD_LBL(60) = FRM_S_Digitais.LBL_SD60
        SD_LBL(61) = FRM_S_Digitais.LBL_SD61
        SD_LBL(62) = FRM_S_Digitais.LBL_SD62
        SD_LBL(63) = FRM_S_Digitais.LBL_SD63
        SD_LBL(64) = FRM_S_Digitais.LBL_SD64
        SD_LBL(65) = FRM_S_Digitais.LBL_SD65
        SD_LBL(66) = FRM_S_Digitais.LBL_SD66
        SD_LBL(67) = FRM_S_Digitais.LBL_SD67
        SD_LBL(68) = FRM_S_Digitais.LBL_SD68
        SD_LBL(69) = FRM_S_Digitais.LBL_SD69
        SD_LBL(70) = FRM_S_Digitais.LBL_SD70
        SD_LBL(71) = FRM_S_Digitais.LBL_SD71
        SD_LBL(72) = FRM_S_Digitais.LBL_SD72
        SD_LBL(73) = FRM_S_Digitais.LBL_SD73
        SD_LBL(74) = FRM_S_Digitais.LBL_SD74
        SD_LBL(75) = FRM_S_Digitais.LBL_SD75
        SD_LBL(76) = FRM_S_Digitais.LBL_SD76
        SD_LBL(77) = FRM_S_Digitais.LBL_SD77
        SD_LBL(78) = FRM_S_Digitais.LBL_SD78
        SD_LBL(79) = FRM_S_Digitais.LBL_SD79
        SD_LBL(80) = FRM_S_Digitais.LBL_SD80
        SD_LBL(81) = FRM_S_Digitais.LBL_SD81
        SD_LBL(82) = FRM_S_Digitais.LBL_SD82
        SD_LBL(83) = FRM_S_Digitais.LBL_SD83
        SD_LBL(84) = FRM_S_Digitais.LBL_SD84
        SD_LBL(85) = FRM_S_Digitais.LBL_SD85
        SD_LBL(86) = FRM_S_Digitais.LBL_SD86
        SD_LBL(87) = FRM_S_Digitais.LBL_SD87
        SD_LBL(88) = FRM_S_Digitais.LBL_SD88
        SD_LBL(89) = FRM_S_Digitais.LBL_SD89
        SD_LBL(90) = FRM_S_Digitais.LBL_SD90
        SD_LBL(91) = FRM_S_Digitais.LBL_SD91
        SD_LBL(92) = FRM_S_Digitais.LBL_SD92
        SD_LBL(93) = FRM_S_Digitais.LBL_SD93
        SD_LBL(94) = FRM_S_Digitais.LBL_SD94
        SD_LBL(95) = FRM_S_Digitais.LBL_SD95
        SD_LBL(96) = FRM_S_Digitais.LBL_SD96
        SD_LBL(97) = FRM_S_Digitais.LBL_SD97
        SD_LBL(98) = FRM_S_Digitais.LBL_SD98
        SD_LBL(99) = FRM_S_Digitais.LBL_SD99
        SD_LBL(100) = FRM_S_Digitais.LBL_SD100
        SD_LBL(101) = FRM_S_Digitais.LBL_SD101
        SD_LBL(102) = FRM_S_Digitais.LBL_SD102
        SD_LBL(103) = FRM_S_Digitais.LBL_SD103
        SD_LBL(104) = FRM_S_Digitais.LBL_SD104
        SD_LBL(105) = FRM_S_Digitais.LBL_SD105
        SD_LBL(106) = FRM_S_Digitais.LBL_SD106
        SD_LBL(107) = FRM_S_Digitais.LBL_SD107
        SD_LBL(108) = FRM_S_Digitais.LBL_SD108
        SD_LBL(109) = FRM_S_Digitais.LBL_SD109
        SD_LBL(110) = FRM_S_Digitais.LBL_SD110
        SD_LBL(111) = FRM_S_Digitais.LBL_SD111
        SD_LBL(112) = FRM_S_Digitais.LBL_SD112
        SD_LBL(113) = FRM_S_Digitais.LBL_SD113
        SD_LBL(114) = FRM_S_Digitais.LBL_SD114
        SD_LBL(115) = FRM_S_Digitais.LBL_SD115
        SD_LBL(116) = FRM_S_Digitais.LBL_SD116
        SD_LBL(117) = FRM_S_Digitais.LBL_SD117
        SD_LBL(118) = FRM_S_Digitais.LBL_SD118
        SD_LBL(119) = FRM_S_Digitais.LBL_SD119
        SD_LBL(120) = FRM_S_Digitais.LBL_SD120
        SD_LBL(121) = FRM_S_Digitais.LBL_SD121
        SD_LBL(122) = FRM_S_Digitais.LBL_SD122
        SD_LBL(123) = FRM_S_Digitais.LBL_SD123
        SD_LBL(124) = FRM_S_Digitais.LBL_SD124
        SD_LBL(125) = FRM_S_Digitais.LBL_SD125
        SD_LBL(126) = FRM_S_Digitais.LBL_SD126
        SD_LBL(127) = FRM_S_Digitais.LBL_SD127
        SD_LBL(128) = FRM_S_Digitais.LBL_SD128
        SD_LBL(129) = FRM_S_Digitais.LBL_SD129
        SD_LBL(130) = FRM_S_Digitais.LBL_SD130
        SD_LBL(131) = FRM_S_Digitais.LBL_SD131
        SD_LBL(132) = FRM_S_Digitais.LBL_SD132
        SD_LBL(133) = FRM_S_Digitais.LBL_SD133
        SD_LBL(134) = FRM_S_Digitais.LBL_SD134
        SD_LBL(135) = FRM_S_Digitais.LBL_SD135
        SD_LBL(136) = FRM_S_Digitais.LBL_SD136
        SD_LBL(137) = FRM_S_Digitais.LBL_SD137
        SD_LBL(138) = FRM_S_Digitais.LBL_SD138
        SD_LBL(139) = FRM_S_Digitais.LBL_SD139
        SD_LBL(140) = FRM_S_Digitais.LBL_SD140
        SD_LBL(141) = FRM_S_Digitais.LBL_SD141
        SD_LBL(142) = FRM_S_Digitais.LBL_SD142
        SD_LBL(143) = FRM_S_Digitais.LBL_SD143
        SD_LBL(144) = FRM_S_Digitais.LBL_SD144
        SD_LBL(145) = FRM_S_Digitais.LBL_SD145
        SD_LBL(146) = FRM_S_Digitais.LBL_SD146
        SD_LBL(147) = FRM_S_Digitais.LBL_SD147
        SD_LBL(148) = FRM_S_Digitais.LBL_SD148
        SD_LBL(149) = FRM_S_Digitais.LBL_SD149
        SD_LBL(150) = FRM_S_Digitais.LBL_SD150
        SD_LBL(151) = FRM_S_Digitais.LBL_SD151
        SD_LBL(152) = FRM_S_Digitais.LBL_SD152
        SD_LBL(153) = FRM_S_Digitais.LBL_SD153
        SD_LBL(154) = FRM_S_Digitais.LBL_SD154
        SD_LBL(155) = FRM_S_Digitais.LBL_SD155
        SD_LBL(156) = FRM_S_Digitais.LBL_SD156
        SD_LBL(157) = FRM_S_Digitais.LBL_SD157
        SD_LBL(158) = FRM_S_Digitais.LBL_SD158
        SD_LBL(159) = FRM_S_Digitais.LBL_SD159
        SD_LBL(160) = FRM_S_Digitais.LBL_SD160
        SD_LBL(161) = FRM_S_Digitais.LBL_SD161
        SD_LBL(162) = FRM_S_Digitais.LBL_SD162
        SD_LBL(163) = FRM_S_Digitais.LBL_SD163
        SD_LBL(164) = FRM_S_Digitais.LBL_SD164
        SD_LBL(165) = FRM_S_Digitais.LBL_SD165
        SD_LBL(166) = FRM_S_Digitais.LBL_SD166
        SD_LBL(167) = FRM_S_Digitais.LBL_SD167
        SD_LBL(168) = FRM_S_Digitais.LBL_SD168
        SD_LBL(169) = FRM_S_Digitais.LBL_SD169
        SD_LBL(170) = FRM_S_Digitais.LBL_SD170
        SD_LBL(171) = FRM_S_Digitais.LBL_SD171
        SD_LBL(172) = FRM_S_Digitais.LBL_SD172
        SD_LBL(173) = FRM_S_Digitais.LBL_SD173
        SD_LBL(174) = FRM_S_Digitais.LBL_SD174
        SD_LBL(175) = FRM_S_Digitais.LBL_SD175
        SD_LBL(176) = FRM_S_Digitais.LBL_SD176
        SD_LBL(177) = FRM_S_Digitais.LBL_SD177
        SD_LBL(178) = FRM_S_Digitais.LBL_SD178
        SD_LBL(179) = FRM_S_Digitais.LBL_SD179
        SD_LBL(180) = FRM_S_Digitais.LBL_SD180
        SD_LBL(181) = FRM_S_Digitais.LBL_SD181
        SD_LBL(182) = FRM_S_Digitais.LBL_SD182
        SD_LBL(183) = FRM_S_Digitais.LBL_SD183
        SD_LBL(184) = FRM_S_Digitais.LBL_SD184
        SD_LBL(185) = FRM_S_Digitais.LBL_SD185
        SD_LBL(186) = FRM_S_Digitais.LBL_SD186
        SD_LBL(187) = FRM_S_Digitais.LBL_SD187
        SD_LBL(188) = FRM_S_Digitais.LBL_SD188
        SD_LBL(189) = FRM_S_Digitais.LBL_SD189
        SD_LBL(190) = FRM_S_Digitais.LBL_SD190
        SD_LBL(191) = FRM_S_Digitais.LBL_SD191
        SD_LBL(192) = FRM_S_Digitais.LBL_SD192
        SD_LBL(193) = FRM_S_Digitais.LBL_SD193
        SD_LBL(194) = FRM_S_Digitais.LBL_SD194
        SD_LBL(195) = FRM_S_Digitais.LBL_SD195
        SD_LBL(196) = FRM_S_Digitais.LBL_SD196
        SD_LBL(197) = FRM_S_Digitais.LBL_SD197
        SD_LBL(198) = FRM_S_Digitais.LBL_SD198
        SD_LBL(199) = FRM_S_Digitais.LBL_SD199
        SD_LBL(200) = FRM_S_Digitais.LBL_SD_RESERVA

        Dim I As Integer
        ' SD_LBL is declared with upper bound 200, so Length - 1 is 200 and every slot is covered.
        ' Example: slot 5 named "X" shows "5 - X". A Nothing name concatenates as empty text,
        ' giving "5 - ", and does not equal "RESERVA", so that label stays visible.
        For I = 0 To SD_LBL.Length - 1
            SD_LBL(I).Text = (I & " - " & SD_String(I))
            If SD_String(I) = "RESERVA" Then
                SD_LBL(I).Visible = False
            Else
                SD_LBL(I).Visible = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Binds the buttons and hides the button of any slot named "RESERVA", so it matches the label
    ''' and combo visibility.
    ''' </summary>
    Private Shared Sub SArray_Botoes()
        SD_BTN(0) = FRM_S_Digitais.BTN_SD0
        SD_BTN(1) = FRM_S_Digitais.BTN_SD1
        SD_BTN(2) = FRM_S_Digitais.BTN_SD2
        SD_BTN(3) = FRM_S_Digitais.BTN_SD3
        SD_BTN(4) = FRM_S_Digitais.BTN_SD4
        SD_BTN(5) = FRM_S_Digitais.BTN_SD5
        SD_BTN(6) = FRM_S_Digitais.BTN_SD6
        SD_BTN(7) = FRM_S_Digitais.BTN_SD7
        SD_BTN(8) = FRM_S_Digitais.BTN_SD8
        SD_BTN(9) = FRM_S_Digitais.BTN_SD9
        SD_BTN(10) = FRM_S_Digitais.BTN_SD10
        SD_BTN(11) = FRM_S_Digitais.BTN_SD11
        SD_BTN(12) = FRM_S_Digitais.BTN_SD12
        SD_BTN(13) = FRM_S_Digitais.BTN_SD13
        SD_BTN(14) = FRM_S_Digitais.BTN_SD14
        SD_BTN(15) = FRM_S_Digitais.BTN_SD15
        SD_BTN(16) = FRM_S_Digitais.BTN_SD16
        SD_BTN(17) = FRM_S_Digitais.BTN_SD17
        SD_BTN(18) = FRM_S_Digitais.BTN_SD18
        SD_BTN(19) = FRM_S_Digitais.BTN_SD19
        SD_BTN(20) = FRM_S_Digitais.BTN_SD20
        SD_BTN(21) = FRM_S_Digitais.BTN_SD21
        SD_BTN(22) = FRM_S_Digitais.BTN_SD22
        SD_BTN(23) = FRM_S_Digitais.BTN_SD23
        SD_BTN(24) = FRM_S_Digitais.BTN_SD24
        SD_BTN(25) = FRM_S_Digitais.BTN_SD25
        SD_BTN(26) = FRM_S_Digitais.BTN_SD26
        SD_BTN(27) = FRM_S_Digitais.BTN_SD27
        SD_BTN(28) = FRM_S_Digitais.BTN_SD28
        SD_BTN(29) = FRM_S_Digitais.BTN_SD29
        SD_BTN(30) = FRM_S_Digitais.BTN_SD30
        SD_BTN(31) = FRM_S_Digitais.BTN_SD31
        SD_BTN(32) = FRM_S_Digitais.BTN_SD32
        SD_BTN(33) = FRM_S_Digitais.BTN_SD33
        SD_BTN(34) = FRM_S_Digitais.BTN_SD34
        SD_BTN(35) = FRM_S_Digitais.BTN_SD35
        SD_BTN(36) = FRM_S_Digitais.BTN_SD36
        SD_BTN(37) = FRM_S_Digitais.BTN_SD37
        SD_BTN(38) = FRM_S_Digitais.BTN_SD38
        SD_BTN(39) = FRM_S_Digitais.BTN_SD39
        SD_BTN(40) = FRM_S_Digitais.BTN_SD40
        SD_BTN(41) = FRM_S_Digitais.BTN_SD41
        SD_BTN(42) = FRM_S_Digitais.BTN_SD42
        SD_BTN(43) = FRM_S_Digitais.BTN_SD43
        SD_BTN(44) = FRM_S_Digitais.BTN_SD44
        SD_BTN(45) = FRM_S_Digitais.BTN_SD45
        SD_BTN(46) = FRM_S_Digitais.BTN_SD46
        SD_BTN(47) = FRM_S_Digitais.BTN_SD47
        SD_BTN(48) = FRM_S_Digitais.BTN_SD48
        SD_BTN(49) = FRM_S_Digitais.BTN_SD49
        SD_BTN(50) = FRM_S_Digitais.BTN_SD50
        SD_BTN(51) = FRM_S_Digitais.BTN_SD51
        SD_BTN(52) = FRM_S_Digitais.BTN_SD52
        SD_BTN(53) = FRM_S_Digitais.BTN_SD53
        SD_BTN(54) = FRM_S_Digitais.BTN_SD54
        SD_BTN(55) = FRM_S_Digitais.BTN_SD55
        SD_BTN(56) = FRM_S_Digitais.BTN_SD56
        SD_BTN(57) = FRM_S_Digitais.BTN_SD57
        SD_BTN(58) = FRM_S_Digitais.BTN_SD58
        SD_BTN(59) = FRM_S_Digitais.BTN_SD59
        SD_BTN(60) = FRM_S_Digitais.BTN_SD60
        SD_BTN(61) = FRM_S_Digitais.BTN_SD61
        SD_BTN(62) = FRM_S_Digitais.BTN_SD62
        SD_BTN(63) = FRM_S_Digitais.BTN_SD63
        SD_BTN(64) = FRM_S_Digitais.BTN_SD64
        SD_BTN(65) = FRM_S_Digitais.BTN_SD65
        SD_BTN(66) = FRM_S_Digitais.BTN_SD66
        SD_BTN(67) = FRM_S_Digitais.BTN_SD67
        SD_BTN(68) = FRM_S_Digitais.BTN_SD68
        SD_BTN(69) = FRM_S_Digitais.BTN_SD69
        SD_BTN(70) = FRM_S_Digitais.BTN_SD70
        SD_BTN(71) = FRM_S_Digitais.BTN_SD71
        SD_BTN(72) = FRM_S_Digitais.BTN_SD72
        SD_BTN(73) = FRM_S_Digitais.BTN_SD73
        SD_BTN(74) = FRM_S_Digitais.BTN_SD74
        SD_BTN(75) = FRM_S_Digitais.BTN_SD75
        SD_BTN(76) = FRM_S_Digitais.BTN_SD76
        SD_BTN(77) = FRM_S_Digitais.BTN_SD77
        SD_BTN(78) = FRM_S_Digitais.BTN_SD78
        SD_BTN(79) = FRM_S_Digitais.BTN_SD79
        SD_BTN(80) = FRM_S_Digitais.BTN_SD80
        SD_BTN(81) = FRM_S_Digitais.BTN_SD81
        SD_BTN(82) = FRM_S_Digitais.BTN_SD82
        SD_BTN(83) = FRM_S_Digitais.BTN_SD83
        SD_BTN(84) = FRM_S_Digitais.BTN_SD84
        SD_BTN(85) = FRM_S_Digitais.BTN_SD85
        SD_BTN(86) = FRM_S_Digitais.BTN_SD86
        SD_BTN(87) = FRM_S_Digitais.BTN_SD87
        SD_BTN(88) = FRM_S_Digitais.BTN_SD88
        SD_BTN(89) = FRM_S_Digitais.BTN_SD89
        SD_BTN(90) = FRM_S_Digitais.BTN_SD90
        SD_BTN(91) = FRM_S_Digitais.BTN_SD91
        SD_BTN(92) = FRM_S_Digitais.BTN_SD92
        SD_BTN(93) = FRM_S_Digitais.BTN_SD93
        SD_BTN(94) = FRM_S_Digitais.BTN_SD94
        SD_BTN(95) = FRM_S_Digitais.BTN_SD95
        SD_BTN(96) = FRM_S_Digitais.BTN_SD96
        SD_BTN(97) = FRM_S_Digitais.BTN_SD97
        SD_BTN(98) = FRM_S_Digitais.BTN_SD98
        SD_BTN(99) = FRM_S_Digitais.BTN_SD99
        SD_BTN(100) = FRM_S_Digitais.BTN_SD100
        SD_BTN(101) = FRM_S_Digitais.BTN_SD101
        SD_BTN(102) = FRM_S_Digitais.BTN_SD102
        SD_BTN(103) = FRM_S_Digitais.BTN_SD103
        SD_BTN(104) = FRM_S_Digitais.BTN_SD104
        SD_BTN(105) = FRM_S_Digitais.BTN_SD105
        SD_BTN(106) = FRM_S_Digitais.BTN_SD106
        SD_BTN(107) = FRM_S_Digitais.BTN_SD107
        SD_BTN(108) = FRM_S_Digitais.BTN_SD108
        SD_BTN(109) = FRM_S_Digitais.BTN_SD109
        SD_BTN(110) = FRM_S_Digitais.BTN_SD110
        SD_BTN(111) = FRM_S_Digitais.BTN_SD111
        SD_BTN(112) = FRM_S_Digitais.BTN_SD112
        SD_BTN(113) = FRM_S_Digitais.BTN_SD113
        SD_BTN(114) = FRM_S_Digitais.BTN_SD114
        SD_BTN(115) = FRM_S_Digitais.BTN_SD115
        SD_BTN(116) = FRM_S_Digitais.BTN_SD116
        SD_BTN(117) = FRM_S_Digitais.BTN_SD117
        SD_BTN(118) = FRM_S_Digitais.BTN_SD118
        SD_BTN(119) = FRM_S_Digitais.BTN_SD119
        SD_BTN(120) = FRM_S_Digitais.BTN_SD120
        SD_BTN(121) = FRM_S_Digitais.BTN_SD121
        SD_BTN(122) = FRM_S_Digitais.BTN_SD122
        SD_BTN(123) = FRM_S_Digitais.BTN_SD123
        SD_BTN(124) = FRM_S_Digitais.BTN_SD124
        SD_BTN(125) = FRM_S_Digitais.BTN_SD125
        SD_BTN(126) = FRM_S_Digitais.BTN_SD126
        SD_BTN(127) = FRM_S_Digitais.BTN_SD127
        SD_BTN(128) = FRM_S_Digitais.BTN_SD128
        SD_BTN(129) = FRM_S_Digitais.BTN_SD129
        SD_BTN(130) = FRM_S_Digitais.BTN_SD130
        SD_BTN(131) = FRM_S_Digitais.BTN_SD131
        SD_BTN(132) = FRM_S_Digitais.BTN_SD132
        SD_BTN(133) = FRM_S_Digitais.BTN_SD133
        SD_BTN(134) = FRM_S_Digitais.BTN_SD134
        SD_BTN(135) = FRM_S_Digitais.BTN_SD135
        SD_BTN(136) = FRM_S_Digitais.BTN_SD136
        SD_BTN(137) = FRM_S_Digitais.BTN_SD137
        SD_BTN(138) = FRM_S_Digitais.BTN_SD138
        SD_BTN(139) = FRM_S_Digitais.BTN_SD139
        SD_BTN(140) = FRM_S_Digitais.BTN_SD140
        SD_BTN(141) = FRM_S_Digitais.BTN_SD141
        SD_BTN(142) = FRM_S_Digitais.BTN_SD142
        SD_BTN(143) = FRM_S_Digitais.BTN_SD143
        SD_BTN(144) = FRM_S_Digitais.BTN_SD144
        SD_BTN(145) = FRM_S_Digitais.BTN_SD145
        SD_BTN(146) = FRM_S_Digitais.BTN_SD146
        SD_BTN(147) = FRM_S_Digitais.BTN_SD147
        SD_BTN(148) = FRM_S_Digitais.BTN_SD148
        SD_BTN(149) = FRM_S_Digitais.BTN_SD149
        SD_BTN(150) = FRM_S_Digitais.BTN_SD150
        SD_BTN(151) = FRM_S_Digitais.BTN_SD151
        SD_BTN(152) = FRM_S_Digitais.BTN_SD152
        SD_BTN(153) = FRM_S_Digitais.BTN_SD153
        SD_BTN(154) = FRM_S_Digitais.BTN_SD154
        SD_BTN(155) = FRM_S_Digitais.BTN_SD155
        SD_BTN(156) = FRM_S_Digitais.BTN_SD156
        SD_BTN(157) = FRM_S_Digitais.BTN_SD157
        SD_BTN(158) = FRM_S_Digitais.BTN_SD158
        SD_BTN(159) = FRM_S_Digitais.BTN_SD159
        SD_BTN(160) = FRM_S_Digitais.BTN_SD160
        SD_BTN(161) = FRM_S_Digitais.BTN_SD161
        SD_BTN(162) = FRM_S_Digitais.BTN_SD162
        SD_BTN(163) = FRM_S_Digitais.BTN_SD163
        SD_BTN(164) = FRM_S_Digitais.BTN_SD164
        SD_BTN(165) = FRM_S_Digitais.BTN_SD165
        SD_BTN(166) = FRM_S_Digitais.BTN_SD166
        SD_BTN(167) = FRM_S_Digitais.BTN_SD167
        SD_BTN(168) = FRM_S_Digitais.BTN_SD168
        SD_BTN(169) = FRM_S_Digitais.BTN_SD169
        SD_BTN(170) = FRM_S_Digitais.BTN_SD170
        SD_BTN(171) = FRM_S_Digitais.BTN_SD171
        SD_BTN(172) = FRM_S_Digitais.BTN_SD172
        SD_BTN(173) = FRM_S_Digitais.BTN_SD173
        SD_BTN(174) = FRM_S_Digitais.BTN_SD174
        SD_BTN(175) = FRM_S_Digitais.BTN_SD175
        SD_BTN(176) = FRM_S_Digitais.BTN_SD176
        SD_BTN(177) = FRM_S_Digitais.BTN_SD177
        SD_BTN(178) = FRM_S_Digitais.BTN_SD178
        SD_BTN(179) = FRM_S_Digitais.BTN_SD179
        SD_BTN(180) = FRM_S_Digitais.BTN_SD180
        SD_BTN(181) = FRM_S_Digitais.BTN_SD181
        SD_BTN(182) = FRM_S_Digitais.BTN_SD182
        SD_BTN(183) = FRM_S_Digitais.BTN_SD183
        SD_BTN(184) = FRM_S_Digitais.BTN_SD184
        SD_BTN(185) = FRM_S_Digitais.BTN_SD185
        SD_BTN(186) = FRM_S_Digitais.BTN_SD186
        SD_BTN(187) = FRM_S_Digitais.BTN_SD187
        SD_BTN(188) = FRM_S_Digitais.BTN_SD188
        SD_BTN(189) = FRM_S_Digitais.BTN_SD189
        SD_BTN(190) = FRM_S_Digitais.BTN_SD190
        SD_BTN(191) = FRM_S_Digitais.BTN_SD191
        SD_BTN(192) = FRM_S_Digitais.BTN_SD192
        SD_BTN(193) = FRM_S_Digitais.BTN_SD193
        SD_BTN(194) = FRM_S_Digitais.BTN_SD194
        SD_BTN(195) = FRM_S_Digitais.BTN_SD195
        SD_BTN(196) = FRM_S_Digitais.BTN_SD196
        SD_BTN(197) = FRM_S_Digitais.BTN_SD197
        SD_BTN(198) = FRM_S_Digitais.BTN_SD198
        SD_BTN(199) = FRM_S_Digitais.BTN_SD199
        SD_BTN(200) = FRM_S_Digitais.BTN_SD_RESERVA

        Dim I As Integer
        ' The bound comes from SD_LBL, which has the same fixed 201-element size as SD_BTN, so the
        ' loop covers exactly the button array.
        For I = 0 To SD_LBL.Length - 1
            If SD_String(I) = "RESERVA" Then
                SD_BTN(I).Visible = False
            Else
                SD_BTN(I).Visible = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds SD_PLC from the slot tables and packs it into big-endian 16-bit words in
    ''' C_PLC_Driver.E_Byte. Any exception, including an out-of-range index, stops the packing at
    ''' that point; it is caught and its message is stored in Erro_ES.
    ''' </summary>
    Public Shared Sub SS_Digitais()
        Dim I As Integer
        Dim Posicao As Integer
        Dim Offset As Integer
        Dim Total_Array As Integer
        Dim Auxi As Integer
        Dim Bytes() As Byte
        Dim Endereco_Byte As Integer
        Try

            'Se estiver rodando CLP então não executa ação manual
            If C_PLC_Driver.Ciclo_Ligado Then SD_CMD_Manual = False

            ' Clearing first ensures that a bit no slot points at is sent as 0 rather than keeping
            ' an old value.
            For I = 0 To 200
                SD_PLC(I) = 0
            Next I

            'Coloca na MW 
            For I = 0 To 200
                ' Slots are written in index order, so when two slots share an SD_PRG target the
                ' higher-numbered slot's value wins.
                SD_PLC(SD_PRG(I)) = SD_PROJETO(I)
                If SD_CMD_Manual Then
                    If SD_BIT_BTN(I) Then
                        SD_PLC(SD_PRG(I)) = 1
                    Else
                        SD_PLC(SD_PRG(I)) = 0
                    End If
                Else
                    ' Assigning Nothing to a Boolean stores False, so the manual bits are reset
                    ' whenever manual mode is off.
                    SD_BIT_BTN(I) = Nothing
                End If
            Next I

            ' Position 200 is the value STela_Para_Variaveis assigns to out-of-range entries.
            ' Zeroing it here means a slot parked on 200 never drives a real bit.
            SD_PLC(200) = 0


            ' Clamping keeps Posicao at 0 or above and makes the range contain at least one word.
            ' Example: 250 and 240 become 300 and 300.
            If SD_PLC_MW_Inicial < 300 Then SD_PLC_MW_Inicial = 300
            If SD_PLC_MW_Final < SD_PLC_MW_Inicial Then SD_PLC_MW_Final = SD_PLC_MW_Inicial
            ' The loop below is inclusive, so the number of words packed is Total_Array + 1.
            Total_Array = SD_PLC_MW_Final - SD_PLC_MW_Inicial

            ' Each word reads SD_PLC(Offset) through SD_PLC(Offset + 15), so only words 0 to 11
            ' stay inside the 201 entries. A 13th word reaches index 201, throws, and leaves that
            ' word and all later ones unwritten.
            For I = 0 To Total_Array
                ' Example: with SD_PLC_MW_Inicial at 302, word I = 1 gives Posicao 3 and byte
                ' address 6.
                Posicao = SD_PLC_MW_Inicial + I - 300
                Endereco_Byte = 2 * Posicao
                Auxi = 0
                For J As Integer = 0 To 15
                    ' Offset starts at 0 as a fresh local on every call. 2 ^ J is a Double, and
                    ' the sum is converted back to Integer. Example: SD_PLC(0) = 1 and SD_PLC(9) =
                    ' 1 in the first word give 1 + 512 = 513 (&H0201).
                    Auxi = Auxi + (2 ^ J) * SD_PLC(J + Offset)
                Next
                ' BitConverter puts the low-order byte first on little-endian platforms, so
                ' Bytes(1) is the high byte of the 16-bit value. It is stored at the even address,
                ' and with 513 that gives E_Byte(0) = 2 and E_Byte(1) = 1.
                Bytes = BitConverter.GetBytes(Auxi)
                C_PLC_Driver.E_Byte(Endereco_Byte) = Bytes(1)
                C_PLC_Driver.E_Byte(Endereco_Byte + 1) = Bytes(0)
                ' Moves to the next 16 entries of SD_PLC, so word N packs entries 16*N to 16*N +
                ' 15.
                Offset = Offset + 16
            Next I
        Catch ex As Exception
            ' The message is kept in Erro_ES for other code to report; nothing here rethrows or
            ' clears it.
            Erro_ES = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Copies the combo entries into SD_PRG, normalising each combo's text to the number Val read
    ''' from it. Anything above 200 is clamped to 200 in both places.
    ''' </summary>
    Public Shared Sub STela_Para_Variaveis()
        Dim I As Integer
        Dim Auxi As Integer

        For I = 0 To 200
            ' Val reads the leading number and stops at the first non-numeric character, so
            ' "12abc" becomes "12" and an empty box becomes "0".
            SD_COMBO(I).Text = Val(SD_COMBO(I).Text)
            Auxi = Val(SD_COMBO(I).Text)
            ' Example: a typed 250 fails this test, so SD_PRG becomes 200 and the combo shows 200,
            ' parking the slot on the bit SS_Digitais always zeroes.
            If Auxi <= 200 Then
                SD_PRG(I) = SD_COMBO(I).Text
            Else
                SD_PRG(I) = 200
                SD_COMBO(I).Text = 200
            End If
        Next
    End Sub

    ''' <summary>
    ''' Loads SD_PRG, and the combos once they are bound, from columns Int_0 to Int_200 of the row
    ''' whose Varchar_1 is 'SD'. An exception while reading leaves the earlier indexes updated and
    ''' the rest unchanged, and stores the message in Erro_ES.
    ''' </summary>
    Public Shared Sub STraz_SD_Do_Banco()
        'Declarando conexão com banco de dados
        Dim Rst As New Recordset
        Dim Campo As String
        Dim I As Integer
        Try
            SES_Conexao()
            ' Sql_ES is shared text, so it is rebuilt here before use. The filter is the constant
            ' 'SD', and only the row the recordset is positioned on is read.
            Sql_ES = "SELECT * FROM tb_es WHERE Varchar_1 = '" & "SD" & "'"
            ' In ADO, -1 for cursor type and lock type means unspecified, so the provider defaults
            ' apply.
            Rst.Open(Sql_ES, BD_ES.oConn, -1, -1)
            For I = 0 To 200
                Campo = "Int_" & I
                ' This check lets the load run before SConfigura_Tela_SD binds the combos; SD_PRG
                ' is filled either way.
                If Not IsNothing(SD_COMBO(I)) Then
                    SD_COMBO(I).Text = Rst.Fields(Campo).Value
                End If
                ' Values from the database are not clamped here, unlike in STela_Para_Variaveis,
                ' and SS_Digitais relies on them being 200 or less.
                SD_PRG(I) = Rst.Fields(Campo).Value
            Next
        Catch ex As Exception
            Erro_ES = ex.Message
        Finally
            ' The state is tested as a bit mask so Close runs only when Open succeeded; a failed
            ' Open therefore does not raise a second error here.
            If (Rst.State And ObjectStateEnum.adStateOpen) <> 0 Then Rst.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes all 201 combo values to the 'SD' row in a single UPDATE. The combos must be bound,
    ''' because index 0 is read before the loop.
    ''' </summary>
    Public Shared Sub SSalva_SD_No_Banco()
        Dim Campo As String
        Dim I As Integer
        Try
            SES_Conexao()
            ' Values come from the combo text through Val, not from SD_PRG, so no 200 ceiling is
            ' applied here. The statement reads "UPDATE tb_es SET Int_0 = 5, Int_1 = 200, ...
            ' WHERE Varchar_1 = 'SD';".
            Sql_ES = "UPDATE tb_es SET " & "Int_0" & " = " & Val(SD_COMBO(0).Text)
            For I = 1 To 200
                Campo = ", " & "Int_" & I
                Sql_ES = Sql_ES & Campo & " = " & Val(SD_COMBO(I).Text)
            Next
            Sql_ES = Sql_ES & " WHERE Varchar_1 = '" & "SD" & "';"
            BD_ES.oConn.Execute(Sql_ES)
            ' This runs only if Execute returned without throwing; on failure the flag keeps its
            ' previous value and Erro_ES gets the message.
            Salvou_Conf_SD = True
        Catch ex As Exception
            Erro_ES = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Shows the default FRM_S_Digitais instance in normal size at the front.
    ''' </summary>
    Public Shared Sub SFRM_SD_Abre()
        With FRM_S_Digitais
            ' Visible is also true when the window is minimized, so a visible but minimized form
            ' returns here unchanged.
            If .Visible Then
                Exit Sub
            End If
            .Show()
            .WindowState = FormWindowState.Normal
            .BringToFront()
        End With
    End Sub

    ''' <summary>
    ''' After Close disposes the default instance, the next access to FRM_S_Digitais creates a new
    ''' form, whose controls are bound only when SConfigura_Tela_SD runs again.
    ''' </summary>
    Public Shared Sub SFRM_SD_Fecha()
        With FRM_S_Digitais
            ' Close disposes a form shown with Show. The control arrays then refer to disposed
            ' controls until SConfigura_Tela_SD binds them again.
            .Close()
        End With
    End Sub
End Class

''' <summary>
''' Maps up to 101 analog input entries read from a PLC onto a Windows form, and keeps each entry's
''' chosen source slot in the tb_es table. The shared arrays are indexed 0 to 100 and act as one
''' record per entry: EA_String holds the name, EA_PRG the chosen source slot, EA_PLC the raw words
''' from the driver buffer and EA_PROJETO the resolved value. STraz_EA_Do_Banco fills EA_PRG, and
''' EA_String must be filled elsewhere. SConfigura_Tela_EA then binds the form controls to the
''' arrays and hides entries named "RESERVA". SE_Analog decodes the PLC words and resolves each
''' entry through EA_PRG. SSalva_EA_No_Banco writes the combo choices back to the table.
''' </summary>
Public Class C_E_Analog
    ''' <summary>
    ''' First PLC memory word of the analog block; SE_Analog raises any value below 1098 to 1098
    ''' before reading.
    ''' </summary>
    Public Shared EA_PLC_MW_Inicial As Integer
    ''' <summary>
    ''' Last PLC memory word of the block, inclusive; SE_Analog raises it to the start word when it
    ''' is lower, so at least one word is read.
    ''' </summary>
    Public Shared EA_PLC_MW_Final As Integer
    Public Shared EA_Aviso As String = ""
    ''' <summary>
    ''' Raw 16-bit words decoded from the driver byte buffer, indexed from the start word: slot 0 is
    ''' word EA_PLC_MW_Inicial.
    ''' </summary>
    Public Shared EA_PLC(100) As Integer
    ''' <summary>
    ''' Source slot chosen for each entry, 0 to 100, loaded from the Int_0..Int_100 columns and used
    ''' as an index into EA_PLC.
    ''' </summary>
    Public Shared EA_PRG(100) As Integer
    ''' <summary>
    ''' Resolved value per entry: EA_PROJETO(i) = EA_PLC(EA_PRG(i)), rebuilt on each SE_Analog call.
    ''' </summary>
    Public Shared EA_PROJETO(100) As Integer

    ''' <summary>
    ''' Entry names; the exact text "RESERVA" hides that entry's combo and labels and drives tab
    ''' removal.
    ''' </summary>
    Public Shared EA_String(100) As String
    Public Shared EA_COMBO(100) As System.Windows.Forms.ComboBox

    Public Shared EA_LBL(100) As System.Windows.Forms.Label
    Public Shared EA_VAL_LBL(100) As System.Windows.Forms.Label

    ''' <summary>
    ''' Set to True after a successful UPDATE; nothing in this class resets it.
    ''' </summary>
    Public Shared Salvou_Conf_EA As Boolean

    ''' <summary>
    ''' Needs EA_String and EA_PRG loaded first, because the helper loops read both while building
    ''' the controls.
    ''' </summary>
    Public Shared Sub SConfigura_Tela_EA()
        SArray_Combos()
        SArray_LBL()
        'Apaga as abas que não possuem nome
        If EA_String(24) = "RESERVA" Then
            FRM_E_Analogicas.TABCONF_E_Analog.TabPages.RemoveByKey("EA1")
            FRM_E_Analogicas.TABCONF_E_Analog.TabPages.RemoveByKey("EA2")
            FRM_E_Analogicas.TABCONF_E_Analog.TabPages.RemoveByKey("EA3")
            FRM_E_Analogicas.TABCONF_E_Analog.TabPages.RemoveByKey("EA4")
        ElseIf EA_String(48) = "RESERVA" Then
            FRM_E_Analogicas.TABCONF_E_Analog.TabPages.RemoveByKey("EA2")
            FRM_E_Analogicas.TABCONF_E_Analog.TabPages.RemoveByKey("EA3")
            FRM_E_Analogicas.TABCONF_E_Analog.TabPages.RemoveByKey("EA4")
        ElseIf EA_String(72) = "RESERVA" Then
            FRM_E_Analogicas.TABCONF_E_Analog.TabPages.RemoveByKey("EA3")
            FRM_E_Analogicas.TABCONF_E_Analog.TabPages.RemoveByKey("EA4")
        ElseIf EA_String(96) = "RESERVA" Then
            FRM_E_Analogicas.TABCONF_E_Analog.TabPages.RemoveByKey("EA4")
        End If
    End Sub
    ''' <summary>
    ''' Binds each ComboBox on the form to its slot by index, so later code can loop over EA_COMBO
    ''' instead of naming 101 controls.
    ''' </summary>
    Private Shared Sub SArray_Combos()
        EA_COMBO(0) = FRM_E_Analogicas.COMBO_EA0
        EA_COMBO(1) = FRM_E_Analogicas.COMBO_EA1
        EA_COMBO(2) = FRM_E_Analogicas.COMBO_EA2
        EA_COMBO(3) = FRM_E_Analogicas.COMBO_EA3
        EA_COMBO(4) = FRM_E_Analogicas.COMBO_EA4
        EA_COMBO(5) = FRM_E_Analogicas.COMBO_EA5
        EA_COMBO(6) = FRM_E_Analogicas.COMBO_EA6
        EA_COMBO(7) = FRM_E_Analogicas.COMBO_EA7
        EA_COMBO(8) = FRM_E_Analogicas.COMBO_EA8
        EA_COMBO(9) = FRM_E_Analogicas.COMBO_EA9
        EA_COMBO(10) = FRM_E_Analogicas.COMBO_EA10
        EA_COMBO(11) = FRM_E_Analogicas.COMBO_EA11
        EA_COMBO(12) = FRM_E_Analogicas.COMBO_EA12
        EA_COMBO(13) = FRM_E_Analogicas.COMBO_EA13
        EA_COMBO(14) = FRM_E_Analogicas.COMBO_EA14
        EA_COMBO(15) = FRM_E_Analogicas.COMBO_EA15
        EA_COMBO(16) = FRM_E_Analogicas.COMBO_EA16
        EA_COMBO(17) = FRM_E_Analogicas.COMBO_EA17
        EA_COMBO(18) = FRM_E_Analogicas.COMBO_EA18
        EA_COMBO(19) = FRM_E_Analogicas.COMBO_EA19
        EA_COMBO(20) = FRM_E_Analogicas.COMBO_EA20
        EA_COMBO(21) = FRM_E_Analogicas.COMBO_EA21
        EA_COMBO(22) = FRM_E_Analogicas.COMBO_EA22
        EA_COMBO(23) = FRM_E_Analogicas.COMBO_EA23
        EA_COMBO(24) = FRM_E_Analogicas.COMBO_EA24
        EA_COMBO(25) = FRM_E_Analogicas.COMBO_EA25
        EA_COMBO(26) = FRM_E_Analogicas.COMBO_EA26
        EA_COMBO(27) = FRM_E_Analogicas.COMBO_EA27
        EA_COMBO(28) = FRM_E_Analogicas.COMBO_EA28
        EA_COMBO(29) = FRM_E_Analogicas.COMBO_EA29
        EA_COMBO(30) = FRM_E_Analogicas.COMBO_EA30
        EA_COMBO(31) = FRM_E_Analogicas.COMBO_EA31
        EA_COMBO(32) = FRM_E_Analogicas.COMBO_EA32
        EA_COMBO(33) = FRM_E_Analogicas.COMBO_EA33
        EA_COMBO(34) = FRM_E_Analogicas.COMBO_EA34
        EA_COMBO(35) = FRM_E_Analogicas.COMBO_EA35
        EA_COMBO(36) = FRM_E_Analogicas.COMBO_EA36
        EA_COMBO(37) = FRM_E_Analogicas.COMBO_EA37
        EA_COMBO(38) = FRM_E_Analogicas.COMBO_EA38
        EA_COMBO(39) = FRM_E_Analogicas.COMBO_EA39
        EA_COMBO(40) = FRM_E_Analogicas.COMBO_EA40
        EA_COMBO(41) = FRM_E_Analogicas.COMBO_EA41
        EA_COMBO(42) = FRM_E_Analogicas.COMBO_EA42
        EA_COMBO(43) = FRM_E_Analogicas.COMBO_EA43
        EA_COMBO(44) = FRM_E_Analogicas.COMBO_EA44
        EA_COMBO(45) = FRM_E_Analogicas.COMBO_EA45
        EA_COMBO(46) = FRM_E_Analogicas.COMBO_EA46
        EA_COMBO(47) = FRM_E_Analogicas.COMBO_EA47
        EA_COMBO(48) = FRM_E_Analogicas.COMBO_EA48
        EA_COMBO(49) = FRM_E_Analogicas.COMBO_EA49
        EA_COMBO(50) = FRM_E_Analogicas.COMBO_EA50
        EA_COMBO(51) = FRM_E_Analogicas.COMBO_EA51
        EA_COMBO(52) = FRM_E_Analogicas.COMBO_EA52
        EA_COMBO(53) = FRM_E_Analogicas.COMBO_EA53
        EA_COMBO(54) = FRM_E_Analogicas.COMBO_EA54
        EA_COMBO(55) = FRM_E_Analogicas.COMBO_EA55
        EA_COMBO(56) = FRM_E_Analogicas.COMBO_EA56
        EA_COMBO(57) = FRM_E_Analogicas.COMBO_EA57
        EA_COMBO(58) = FRM_E_Analogicas.COMBO_EA58
        EA_COMBO(59) = FRM_E_Analogicas.COMBO_EA59
        EA_COMBO(60) = FRM_E_Analogicas.COMBO_EA60
        EA_COMBO(61) = FRM_E_Analogicas.COMBO_EA61
        EA_COMBO(62) = FRM_E_Analogicas.COMBO_EA62
        EA_COMBO(63) = FRM_E_Analogicas.COMBO_EA63
        EA_COMBO(64) = FRM_E_Analogicas.COMBO_EA64
        EA_COMBO(65) = FRM_E_Analogicas.COMBO_EA65
        EA_COMBO(66) = FRM_E_Analogicas.COMBO_EA66
        EA_COMBO(67) = FRM_E_Analogicas.COMBO_EA67
        EA_COMBO(68) = FRM_E_Analogicas.COMBO_EA68
        EA_COMBO(69) = FRM_E_Analogicas.COMBO_EA69
        EA_COMBO(70) = FRM_E_Analogicas.COMBO_EA70
        EA_COMBO(71) = FRM_E_Analogicas.COMBO_EA71
        EA_COMBO(72) = FRM_E_Analogicas.COMBO_EA72
        EA_COMBO(73) = FRM_E_Analogicas.COMBO_EA73
        EA_COMBO(74) = FRM_E_Analogicas.COMBO_EA74
        EA_COMBO(75) = FRM_E_Analogicas.COMBO_EA75
        EA_COMBO(76) = FRM_E_Analogicas.COMBO_EA76
        EA_COMBO(77) = FRM_E_Analogicas.COMBO_EA77
        EA_COMBO(78) = FRM_E_Analogicas.COMBO_EA78
        EA_COMBO(79) = FRM_E_Analogicas.COMBO_EA79
        EA_COMBO(80) = FRM_E_Analogicas.COMBO_EA80
        EA_COMBO(81) = FRM_E_Analogicas.COMBO_EA81
        EA_COMBO(82) = FRM_E_Analogicas.COMBO_EA82
        EA_COMBO(83) = FRM_E_Analogicas.COMBO_EA83
        EA_COMBO(84) = FRM_E_Analogicas.COMBO_EA84
        EA_COMBO(85) = FRM_E_Analogicas.COMBO_EA85
        EA_COMBO(86) = FRM_E_Analogicas.COMBO_EA86
        EA_COMBO(87) = FRM_E_Analogicas.COMBO_EA87
        EA_COMBO(88) = FRM_E_Analogicas.COMBO_EA88
        EA_COMBO(89) = FRM_E_Analogicas.COMBO_EA89
        EA_COMBO(90) = FRM_E_Analogicas.COMBO_EA90
        EA_COMBO(91) = FRM_E_Analogicas.COMBO_EA91
        EA_COMBO(92) = FRM_E_Analogicas.COMBO_EA92
        EA_COMBO(93) = FRM_E_Analogicas.COMBO_EA93
        EA_COMBO(94) = FRM_E_Analogicas.COMBO_EA94
        EA_COMBO(95) = FRM_E_Analogicas.COMBO_EA95
        EA_COMBO(96) = FRM_E_Analogicas.COMBO_EA96
        EA_COMBO(97) = FRM_E_Analogicas.COMBO_EA97
        EA_COMBO(98) = FRM_E_Analogicas.COMBO_EA98
        EA_COMBO(99) = FRM_E_Analogicas.COMBO_EA99
        EA_COMBO(100) = FRM_E_Analogicas.COMBO_EA100

        ' Each list is cleared before it is refilled with 0 to 100, so calling this again does not
        ' add duplicate items. Those are the values an entry can choose as its source slot.
        For Idx As Integer = 0 To 100
            EA_COMBO(Idx).Items.Clear()
            For ie As Integer = 0 To 100
                EA_COMBO(Idx).Items.Add(ie)
            Next
            ' This default is replaced in the next loop by the value stored in EA_PRG.
            EA_COMBO(Idx).Text = "100"
        Next

        'Liga a visualidade do combo de salvamento dos botões configurados com o nome
        For Idx As Integer = 0 To 100
            ' Shows the stored slot number, relying on implicit Integer-to-String conversion. A
            ' slot that was never loaded shows 0.
            EA_COMBO(Idx).Text = EA_PRG(Idx)
            'Liga a visualidade o combo de acordo com o nome de cada Botão
            If EA_String(Idx) = "RESERVA" Then
                EA_COMBO(Idx).Visible = False
            Else
                EA_COMBO(Idx).Visible = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' Binds the name labels and the value labels on the form by index, then sets their captions
    ''' and visibility from EA_String.
    ''' </summary>
    Private Shared Sub SArray_LBL()
        EA_LBL(0) = FRM_E_Analogicas.LBL_EA0
        EA_LBL(1) = FRM_E_Analogicas.LBL_EA1
        EA_LBL(2) = FRM_E_Analogicas.LBL_EA2
        EA_LBL(3) = FRM_E_Analogicas.LBL_EA3
        EA_LBL(4) = FRM_E_Analogicas.LBL_EA4
        EA_LBL(5) = FRM_E_Analogicas.LBL_EA5
        EA_LBL(6) = FRM_E_Analogicas.LBL_EA6
        EA_LBL(7) = FRM_E_Analogicas.LBL_EA7
        EA_LBL(8) = FRM_E_Analogicas.LBL_EA8
        EA_LBL(9) = FRM_E_Analogicas.LBL_EA9
        EA_LBL(10) = FRM_E_Analogicas.LBL_EA10
        EA_LBL(11) = FRM_E_Analogicas.LBL_EA11
        EA_LBL(12) = FRM_E_Analogicas.LBL_EA12
        EA_LBL(13) = FRM_E_Analogicas.LBL_EA13
        EA_LBL(14) = FRM_E_Analogicas.LBL_EA14
        EA_LBL(15) = FRM_E_Analogicas.LBL_EA15
        EA_LBL(16) = FRM_E_Analogicas.LBL_EA16
        EA_LBL(17) = FRM_E_Analogicas.LBL_EA17
        EA_LBL(18) = FRM_E_Analogicas.LBL_EA18
        EA_LBL(19) = FRM_E_Analogicas.LBL_EA19
        EA_LBL(20) = FRM_E_Analogicas.LBL_EA20
        EA_LBL(21) = FRM_E_Analogicas.LBL_EA21
        EA_LBL(22) = FRM_E_Analogicas.LBL_EA22
        EA_LBL(23) = FRM_E_Analogicas.LBL_EA23
        EA_LBL(24) = FRM_E_Analogicas.LBL_EA24
        EA_LBL(25) = FRM_E_Analogicas.LBL_EA25
        EA_LBL(26) = FRM_E_Analogicas.LBL_EA26
        EA_LBL(27) = FRM_E_Analogicas.LBL_EA27
        EA_LBL(28) = FRM_E_Analogicas.LBL_EA28
        EA_LBL(29) = FRM_E_Analogicas.LBL_EA29
        EA_LBL(30) = FRM_E_Analogicas.LBL_EA30
        EA_LBL(31) = FRM_E_Analogicas.LBL_EA31
        EA_LBL(32) = FRM_E_Analogicas.LBL_EA32
        EA_LBL(33) = FRM_E_Analogicas.LBL_EA33
        EA_LBL(34) = FRM_E_Analogicas.LBL_EA34
        EA_LBL(35) = FRM_E_Analogicas.LBL_EA35
        EA_LBL(36) = FRM_E_Analogicas.LBL_EA36
        EA_LBL(37) = FRM_E_Analogicas.LBL_EA37
        EA_LBL(38) = FRM_E_Analogicas.LBL_EA38
        EA_LBL(39) = FRM_E_Analogicas.LBL_EA39
        EA_LBL(40) = FRM_E_Analogicas.LBL_EA40
        EA_LBL(41) = FRM_E_Analogicas.LBL_EA41
        EA_LBL(42) = FRM_E_Analogicas.LBL_EA42
        EA_LBL(43) = FRM_E_Analogicas.LBL_EA43
        EA_LBL(44) = FRM_E_Analogicas.LBL_EA44
        EA_LBL(45) = FRM_E_Analogicas.LBL_EA45
        EA_LBL(46) = FRM_E_Analogicas.LBL_EA46
        EA_LBL(47) = FRM_E_Analogicas.LBL_EA47
        EA_LBL(48) = FRM_E_Analogicas.LBL_EA48
        EA_LBL(49) = FRM_E_Analogicas.LBL_EA49
        EA_LBL(50) = FRM_E_Analogicas.LBL_EA50
        EA_LBL(51) = FRM_E_Analogicas.LBL_EA51
        EA_LBL(52) = FRM_E_Analogicas.LBL_EA52
        EA_LBL(53) = FRM_E_Analogicas.LBL_EA53
        EA_LBL(54) = FRM_E_Analogicas.LBL_EA54
        EA_LBL(55) = FRM_E_Analogicas.LBL_EA55
        EA_LBL(56) = FRM_E_Analogicas.LBL_EA56
        EA_LBL(57) = FRM_E_Analogicas.LBL_EA57
        EA_LBL(58) = FRM_E_Analogicas.LBL_EA58
        EA_LBL(59) = FRM_E_Analogicas.LBL_EA59
        EA_LBL(60) = FRM_E_Analogicas.LBL_EA60
        EA_LBL(61) = FRM_E_Analogicas.LBL_EA61
        EA_LBL(62) = FRM_E_Analogicas.LBL_EA62
        EA_LBL(63) = FRM_E_Analogicas.LBL_EA63
        EA_LBL(64) = FRM_E_Analogicas.LBL_EA64
        EA_LBL(65) = FRM_E_Analogicas.LBL_EA65
        EA_LBL(66) = FRM_E_Analogicas.LBL_EA66
        EA_LBL(67) = FRM_E_Analogicas.LBL_EA67
        EA_LBL(68) = FRM_E_Analogicas.LBL_EA68
        EA_LBL(69) = FRM_E_Analogicas.LBL_EA69
        EA_LBL(70) = FRM_E_Analogicas.LBL_EA70
        EA_LBL(71) = FRM_E_Analogicas.LBL_EA71
        EA_LBL(72) = FRM_E_Analogicas.LBL_EA72
        EA_LBL(73) = FRM_E_Analogicas.LBL_EA73
        EA_LBL(74) = FRM_E_Analogicas.LBL_EA74
        EA_LBL(75) = FRM_E_Analogicas.LBL_EA75
        EA_LBL(76) = FRM_E_Analogicas.LBL_EA76
        EA_LBL(77) = FRM_E_Analogicas.LBL_EA77
        EA_LBL(78) = FRM_E_Analogicas.LBL_EA78
        EA_LBL(79) = FRM_E_Analogicas.LBL_EA79
        EA_LBL(80) = FRM_E_Analogicas.LBL_EA80
        EA_LBL(81) = FRM_E_Analogicas.LBL_EA81
        EA_LBL(82) = FRM_E_Analogicas.LBL_EA82
        EA_LBL(83) = FRM_E_Analogicas.LBL_EA83
        EA_LBL(84) = FRM_E_Analogicas.LBL_EA84
        EA_LBL(85) = FRM_E_Analogicas.LBL_EA85
        EA_LBL(86) = FRM_E_Analogicas.LBL_EA86
        EA_LBL(87) = FRM_E_Analogicas.LBL_EA87
        EA_LBL(88) = FRM_E_Analogicas.LBL_EA88
        EA_LBL(89) = FRM_E_Analogicas.LBL_EA89
        EA_LBL(90) = FRM_E_Analogicas.LBL_EA90
        EA_LBL(91) = FRM_E_Analogicas.LBL_EA91
        EA_LBL(92) = FRM_E_Analogicas.LBL_EA92
        EA_LBL(93) = FRM_E_Analogicas.LBL_EA93
        EA_LBL(94) = FRM_E_Analogicas.LBL_EA94
        EA_LBL(95) = FRM_E_Analogicas.LBL_EA95
        EA_LBL(96) = FRM_E_Analogicas.LBL_EA96
        EA_LBL(97) = FRM_E_Analogicas.LBL_EA97
        EA_LBL(98) = FRM_E_Analogicas.LBL_EA98
        EA_LBL(99) = FRM_E_Analogicas.LBL_EA99
        EA_LBL(100) = FRM_E_Analogicas.LBL_EA100

        EA_VAL_LBL(0) = FRM_E_Analogicas.LBL_VEA0
        EA_VAL_LBL(1) = FRM_E_Analogicas.LBL_VEA1
        EA_VAL_LBL(2) = FRM_E_Analogicas.LBL_VEA2
        EA_VAL_LBL(3) = FRM_E_Analogicas.LBL_VEA3
        EA_VAL_LBL(4) = FRM_E_Analogicas.LBL_VEA4
        EA_VAL_LBL(5) = FRM_E_Analogicas.LBL_VEA5
        EA_VAL_LBL(6) = FRM_E_Analogicas.LBL_VEA6
        EA_VAL_LBL(7) = FRM_E_Analogicas.LBL_VEA7
        EA_VAL_LBL(8) = FRM_E_Analogicas.LBL_VEA8
        EA_VAL_LBL(9) = FRM_E_Analogicas.LBL_VEA9
        EA_VAL_LBL(10) = FRM_E_Analogicas.LBL_VEA10
        EA_VAL_LBL(11) = FRM_E_Analogicas.LBL_VEA11
        EA_VAL_LBL(12) = FRM_E_Analogicas.LBL_VEA12
        EA_VAL_LBL(13) = FRM_E_Analogicas.LBL_VEA13
        EA_VAL_LBL(14) = FRM_E_Analogicas.LBL_VEA14
        EA_VAL_LBL(15) = FRM_E_Analogicas.LBL_VEA15
        EA_VAL_LBL(16) = FRM_E_Analogicas.LBL_VEA16
        EA_VAL_LBL(17) = FRM_E_Analogicas.LBL_VEA17
        EA_VAL_LBL(18) = FRM_E_Analogicas.LBL_VEA18
        EA_VAL_LBL(19) = FRM_E_Analogicas.LBL_VEA19
        EA_VAL_LBL(20) = FRM_E_Analogicas.LBL_VEA20
        EA_VAL_LBL(21) = FRM_E_Analogicas.LBL_VEA21
        EA_VAL_LBL(22) = FRM_E_Analogicas.LBL_VEA22
        EA_VAL_LBL(23) = FRM_E_Analogicas.LBL_VEA23
        EA_VAL_LBL(24) = FRM_E_Analogicas.LBL_VEA24
        EA_VAL_LBL(25) = FRM_E_Analogicas.LBL_VEA25
        EA_VAL_LBL(26) = FRM_E_Analogicas.LBL_VEA26
        EA_VAL_LBL(27) = FRM_E_Analogicas.LBL_VEA27
        EA_VAL_LBL(28) = FRM_E_Analogicas.LBL_VEA28
        EA_VAL_LBL(29) = FRM_E_Analogicas.LBL_VEA29
        EA_VAL_LBL(30) = FRM_E_Analogicas.LBL_VEA30
        EA_VAL_LBL(31) = FRM_E_Analogicas.LBL_VEA31
        EA_VAL_LBL(32) = FRM_E_Analogicas.LBL_VEA32
        EA_VAL_LBL(33) = FRM_E_Analogicas.LBL_VEA33
        EA_VAL_LBL(34) = FRM_E_Analogicas.LBL_VEA34
        EA_VAL_LBL(35) = FRM_E_Analogicas.LBL_VEA35
        EA_VAL_LBL(36) = FRM_E_Analogicas.LBL_VEA36
        EA_VAL_LBL(37) = FRM_E_Analogicas.LBL_VEA37
        EA_VAL_LBL(38) = FRM_E_Analogicas.LBL_VEA38
        EA_VAL_LBL(39) = FRM_E_Analogicas.LBL_VEA39
        EA_VAL_LBL(40) = FRM_E_Analogicas.LBL_VEA40
        EA_VAL_LBL(41) = FRM_E_Analogicas.LBL_VEA41
        EA_VAL_LBL(42) = FRM_E_Analogicas.LBL_VEA42
        EA_VAL_LBL(43) = FRM_E_Analogicas.LBL_VEA43
        EA_VAL_LBL(44) = FRM_E_Analogicas.LBL_VEA44
        EA_VAL_LBL(45) = FRM_E_Analogicas.LBL_VEA45
        EA_VAL_LBL(46) = FRM_E_Analogicas.LBL_VEA46
        EA_VAL_LBL(47) = FRM_E_Analogicas.LBL_VEA47
        EA_VAL_LBL(48) = FRM_E_Analogicas.LBL_VEA48
        EA_VAL_LBL(49) = FRM_E_Analogicas.LBL_VEA49
        EA_VAL_LBL(50) = FRM_E_Analogicas.LBL_VEA50
        EA_VAL_LBL(51) = FRM_E_Analogicas.LBL_VEA51
        EA_VAL_LBL(52) = FRM_E_Analogicas.LBL_VEA52
        EA_VAL_LBL(53) = FRM_E_Analogicas.LBL_VEA53
        EA_VAL_LBL(54) = FRM_E_Analogicas.LBL_VEA54
        EA_VAL_LBL(55) = FRM_E_Analogicas.LBL_VEA55
        EA_VAL_LBL(56) = FRM_E_Analogicas.LBL_VEA56
        EA_VAL_LBL(57) = FRM_E_Analogicas.LBL_VEA57
        EA_VAL_LBL(58) = FRM_E_Analogicas.LBL_VEA58
        EA_VAL_LBL(59) = FRM_E_Analogicas.LBL_VEA59
        EA_VAL_LBL(60) = FRM_E_Analogicas.LBL_VEA60
        EA_VAL_LBL(61) = FRM_E_Analogicas.LBL_VEA61
        EA_VAL_LBL(62) = FRM_E_Analogicas.LBL_VEA62
        EA_VAL_LBL(63) = FRM_E_Analogicas.LBL_VEA63
        EA_VAL_LBL(64) = FRM_E_Analogicas.LBL_VEA64
        EA_VAL_LBL(65) = FRM_E_Analogicas.LBL_VEA65
        EA_VAL_LBL(66) = FRM_E_Analogicas.LBL_VEA66
        EA_VAL_LBL(67) = FRM_E_Analogicas.LBL_VEA67
        EA_VAL_LBL(68) = FRM_E_Analogicas.LBL_VEA68
        EA_VAL_LBL(69) = FRM_E_Analogicas.LBL_VEA69
        EA_VAL_LBL(70) = FRM_E_Analogicas.LBL_VEA70
        EA_VAL_LBL(71) = FRM_E_Analogicas.LBL_VEA71
        EA_VAL_LBL(72) = FRM_E_Analogicas.LBL_VEA72
        EA_VAL_LBL(73) = FRM_E_Analogicas.LBL_VEA73
        EA_VAL_LBL(74) = FRM_E_Analogicas.LBL_VEA74
        EA_VAL_LBL(75) = FRM_E_Analogicas.LBL_VEA75
        EA_VAL_LBL(76) = FRM_E_Analogicas.LBL_VEA76
        EA_VAL_LBL(77) = FRM_E_Analogicas.LBL_VEA77
        EA_VAL_LBL(78) = FRM_E_Analogicas.LBL_VEA78
        EA_VAL_LBL(79) = FRM_E_Analogicas.LBL_VEA79
        EA_VAL_LBL(80) = FRM_E_Analogicas.LBL_VEA80
        EA_VAL_LBL(81) = FRM_E_Analogicas.LBL_VEA81
        EA_VAL_LBL(82) = FRM_E_Analogicas.LBL_VEA82
        EA_VAL_LBL(83) = FRM_E_Analogicas.LBL_VEA83
        EA_VAL_LBL(84) = FRM_E_Analogicas.LBL_VEA84
        EA_VAL_LBL(85) = FRM_E_Analogicas.LBL_VEA85
        EA_VAL_LBL(86) = FRM_E_Analogicas.LBL_VEA86
        EA_VAL_LBL(87) = FRM_E_Analogicas.LBL_VEA87
        EA_VAL_LBL(88) = FRM_E_Analogicas.LBL_VEA88
        EA_VAL_LBL(89) = FRM_E_Analogicas.LBL_VEA89
        EA_VAL_LBL(90) = FRM_E_Analogicas.LBL_VEA90
        EA_VAL_LBL(91) = FRM_E_Analogicas.LBL_VEA91
        EA_VAL_LBL(92) = FRM_E_Analogicas.LBL_VEA92
        EA_VAL_LBL(93) = FRM_E_Analogicas.LBL_VEA93
        EA_VAL_LBL(94) = FRM_E_Analogicas.LBL_VEA94
        EA_VAL_LBL(95) = FRM_E_Analogicas.LBL_VEA95
        EA_VAL_LBL(96) = FRM_E_Analogicas.LBL_VEA96
        EA_VAL_LBL(97) = FRM_E_Analogicas.LBL_VEA97
        EA_VAL_LBL(98) = FRM_E_Analogicas.LBL_VEA98
        EA_VAL_LBL(99) = FRM_E_Analogicas.LBL_VEA99
        EA_VAL_LBL(100) = FRM_E_Analogicas.LBL_VEA100

        'Liga e Mensagens dos LBL
        For Idx As Integer = 0 To EA_LBL.Length - 1
            EA_LBL(Idx).Text = Idx.ToString & " - " & EA_String(Idx)
            ' A value label is hidden together with its name label, so a reserved entry shows
            ' nothing on the form.
            If EA_String(Idx) = "RESERVA" Then
                EA_LBL(Idx).Visible = False
                EA_VAL_LBL(Idx).Visible = False
            Else
                EA_LBL(Idx).Visible = True
                EA_VAL_LBL(Idx).Visible = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' Decodes the PLC word block into EA_PLC and resolves each entry through EA_PRG. Any
    ''' exception, such as a range too large for the arrays or a slot number outside 0 to 100, is
    ''' caught and its message goes to Erro_ES.
    ''' </summary>
    Public Shared Sub SE_Analog()
        Try
            ' For these driver names the method returns before touching any array, so EA_PLC and
            ' EA_PROJETO keep their previous values.
            If C_PLC_Driver.PLC_Driver = "M218" Or C_PLC_Driver.PLC_Driver = "M238" Or C_PLC_Driver.PLC_Driver = "M241" Or C_PLC_Driver.PLC_Driver = "M258" Then
                Exit Sub
            End If
            ' Word 1098 is treated as the start of the driver byte buffer, so lower start words
            ' are not read.
            If EA_PLC_MW_Inicial < 1098 Then
                EA_PLC_MW_Inicial = 1098
            End If
            If EA_PLC_MW_Final < EA_PLC_MW_Inicial Then
                EA_PLC_MW_Final = EA_PLC_MW_Inicial
            End If
            ' QT_Mem is the end word minus the start word, and the loop runs 0 to QT_Mem
            ' inclusive, so QT_Mem + 1 words are read. A span above 100 runs past EA_PLC and ends
            ' in the Catch, leaving only the words decoded so far.
            Dim QT_Mem As Integer = EA_PLC_MW_Final - EA_PLC_MW_Inicial
            Dim Idx As Integer
            Dim Idy As Integer
            For Idx = 0 To QT_Mem
                ' Each word takes two bytes, offset from word 1098. Example: start word 1100 and
                ' Idx 3 give Idy = 2*2 + 3*2 = 10, so bytes 10 and 11 form slot 3.
                Idy = (2 * (EA_PLC_MW_Inicial - 1098)) + (Idx * 2)
                ' The first byte is the high byte: bytes 0x01 and 0x02 give 1*256 + 2 = 258.
                EA_PLC(Idx) = (C_PLC_Driver.L_Byte(Idy) * 256) + C_PLC_Driver.L_Byte(Idy + 1)
            Next
            ' Clears the slot that entry 100 points to, so every entry whose EA_PRG names that
            ' same slot resolves to 0 in the loop below.
            EA_PLC(EA_PRG(100)) = 0
            Dim Inv_Logica As Boolean = False
            For Idx = 0 To 100
                ' Indirect lookup: if EA_PRG(7) is 12, entry 7 gets the word decoded into
                ' EA_PLC(12). Entries that share a source slot get the same value.
                EA_PROJETO(Idx) = EA_PLC(EA_PRG(Idx))
            Next
        Catch ex As Exception
            Erro_ES = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Loads the saved source slot of each entry from the tb_es row whose Varchar_1 is 'EA' into
    ''' EA_PRG, and into the combos when they are bound.
    ''' </summary>
    Public Shared Sub STraz_EA_Do_Banco()
        Dim Rst As New ADODB.Recordset
        Try
            SES_Conexao()
            Sql_ES = "SELECT * FROM tb_es WHERE Varchar_1 = 'EA'"
            ' Fields is read from the current record, the first row returned. If no row matches,
            ' reading a field raises an exception, which is caught, and EA_PRG keeps its earlier
            ' contents.
            Rst.Open(Sql_ES, BD_ES.oConn)
            Dim Campo As String
            For Idx As Integer = 0 To 100
                ' Column names follow the index directly: entry 0 reads Int_0 and entry 100 reads
                ' Int_100.
                Campo = "Int_" & Idx
                ' The combos are bound only by SConfigura_Tela_EA, so this method can run before
                ' the form is set up and still fill EA_PRG.
                If Not IsNothing(EA_COMBO(Idx)) Then
                    EA_COMBO(Idx).Text = Rst.Fields(Campo).Value
                End If
                EA_PRG(Idx) = Rst.Fields(Campo).Value
            Next
        Catch ex As Exception
            Erro_ES = ex.Message
        Finally
            ' The recordset is closed only if Open succeeded, because Close on a closed recordset
            ' would raise a new exception from the Finally block.
            If Rst.State = ADODB.ObjectStateEnum.adStateOpen Then
                Rst.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes every combo's current value back to the same 'EA' row in one UPDATE. EA_COMBO must
    ''' already be bound by SConfigura_Tela_EA; otherwise the first access fails and the error ends
    ''' up in Erro_ES.
    ''' </summary>
    Public Shared Sub SSalva_EA_No_Banco()
        Try
            SES_Conexao()
            ' Val reads the leading number of the text and returns 0 when there is none, so
            ' "12abc" saves 12 and an empty combo saves 0.
            Sql_ES = "UPDATE tb_es SET Int_0 = " & Val(EA_COMBO(0).Text)
            Dim Campo As String
            For Idx As Integer = 1 To 100
                ' Columns Int_1 to Int_100 are appended with a leading comma, after Int_0 above,
                ' which gives a valid SET list of 101 assignments.
                Campo = ", Int_" & Idx
                Sql_ES = Sql_ES & Campo & " = " & Val(EA_COMBO(Idx).Text)
            Next
            ' Without this filter, every row in tb_es would receive the analog settings.
            Sql_ES = Sql_ES & " WHERE Varchar_1 = 'EA'"
            BD_ES.oConn.Execute(Sql_ES)
            ' Reached only after Execute returns without an exception, so the flag means the
            ' UPDATE ran. EA_PRG itself is not refreshed here; it changes only on the next load.
            Salvou_Conf_EA = True
        Catch ex As Exception
            Erro_ES = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Returns at once when the form is already visible, so Show, the window-state reset and
    ''' BringToFront run only when it is hidden.
    ''' </summary>
    Public Shared Sub SFRM_EA_Abre()
        If FRM_E_Analogicas.Visible Then Exit Sub
        With FRM_E_Analogicas
            .Show()
            .WindowState = FormWindowState.Normal
            .BringToFront()
        End With
    End Sub
    Public Shared Sub SFRM_EA_Fecha()
        ' Closes the shared default instance of the form. The control references in EA_COMBO and
        ' the label arrays stay bound until SConfigura_Tela_EA binds them again.
        FRM_E_Analogicas.Close()
    End Sub
End Class

''' <summary>
''' Keeps a program's configuration and calibration settings in shared arrays and moves them between
''' the table tb_config, two forms and those arrays. SConfigura_Tela_Config and
''' SConfigura_Tela_Calibracao bind the numbered controls of FRM_Config and FRM_Calibracao into
''' index-aligned arrays. They caption those controls from the String_ name arrays, which this class
''' never writes, and hide controls or remove tab pages whose name is "RESERVA".
''' STraz_Config_Do_Banco loads the Config_ arrays, the SAtualiza_ methods copy them onto the
''' controls, SAcerta_Valores_FRM_Config copies them back, and each save method writes, reloads and
''' refreshes. Every Catch keeps only the exception message in Erro.
''' </summary>
Public Class C_Configura

#Region "Globais"

#Region "Da configuração"
#Region "Variáveis de controle"
    ''' <summary>
    ''' VB arrays declared with (N) hold N+1 elements, so each combo, varchar and caption array
    ''' sized by this constant has 51 slots, indices 0 to 50. These match CMBBOX_0..CMBBOX_50,
    ''' TXT_V_0..TXT_V_50 and LBL_V_0..LBL_V_50 bound in SArray_CV_Config, and the columns
    ''' Varchar_0..Varchar_50 of tb_config.
    ''' </summary>
    Private Const Quant_Combo_Varchar_Config As Integer = 50
    ''' <summary>
    ''' Upper bound of the integer arrays, giving 401 slots, 0 to 400. Indices 0 to 299 belong to
    ''' FRM_Config and are bound in SArray_Int_TXT_Config. Indices 300 to 400 belong to
    ''' FRM_Calibracao and are bound in SInteger_Calibra. Within the first range, 250 to 299 are
    ''' stored as tenths. Loops written "To Quant_Int" include 400 itself.
    ''' </summary>
    Private Const Quant_Int As Integer = 400
    Public Shared Ultima_Variavel_Inteira As Integer
    Public Shared Primeira_Variavel_Decimal As Integer
    Public Shared Ultima_Variavel_Decimal As Integer
    Public Shared Primeira_Variavel_Calibracao As Integer
    Public Shared Ultima_Variavel_Calibracao As Integer
    Public Shared Ultima_Variavel_Combo_Varchar As Integer
    ''' <summary>
    ''' Gives 51 checkbox slots, 0 to 50, matched one to one with CHBOX_0..CHBOX_50 and with the
    ''' Boole_0..Boole_50 columns that are loaded and saved.
    ''' </summary>
    Private Const Quant_Boole As Integer = 50
    ''' <summary>
    ''' Gives 18 calibration slots, 0 to 17. Each slot groups one GroupBox, a current-number label
    ''' pair, a current-value label pair, an info label and three copy buttons on FRM_Calibracao.
    ''' </summary>
    Private Const Quant_Calibra As Integer = 17
    ''' <summary>
    ''' Set to True as the last step of each save method, so it is reached only when every earlier
    ''' step succeeded; an exception jumps to the Catch first. Nothing in this class sets it back to
    ''' False, so a caller that wants to detect a new save must clear it beforehand.
    ''' </summary>
    Public Shared Salvou_Config As Boolean
    ''' <summary>
    ''' Receives ex.Message from every Catch in this class instead of the exception propagating.
    ''' Each failure overwrites the previous message, and success never clears it, so a caller must
    ''' empty it before a call to tell a new failure from an old one.
    ''' </summary>
    Public Shared Erro As String
    ''' <summary>
    ''' Holds the text of the last SQL statement built by the load or either save method. Each of
    ''' those methods starts it with a plain assignment, so earlier text never leaks into a new
    ''' statement.
    ''' </summary>
    Public Shared Sql As String
#End Region

    'Arrays das combos e txt_boxes de varchar
    Public Shared Array_Combo_Config(Quant_Combo_Varchar_Config) As ComboBox
    Public Shared Array_Combo_Config_Visivel(Quant_Combo_Varchar_Config) As Boolean
    ''' <summary>
    ''' One string per combo, listing its items separated by ';'. SArray_CV_Config splits it, so
    ''' "A;B;C" becomes three items, A, B and C, in that order.
    ''' </summary>
    Public Shared String_Combo_Itens(Quant_Combo_Varchar_Config) As String

    ''' <summary>
    ''' Text box used instead of the combo of the same index when Array_Varchar_Visivel is True.
    ''' Each varchar setting therefore has one box and one combo, and at most one of the pair is
    ''' shown.
    ''' </summary>
    Public Shared Array_Varchar_TXT_Config(Quant_Combo_Varchar_Config) As TextBox
    Public Shared Array_Varchar_LBL_Config(Quant_Combo_Varchar_Config) As Label
    ''' <summary>
    ''' Caption names for the varchar settings, shown as "V&lt;i&gt; - &lt;name&gt;". The name
    ''' "RESERVA" hides the box, the combo and the label of that index, and reserved names at 0 and
    ''' 34 remove tab pages.
    ''' </summary>
    Public Shared String_Varchar_Config(Quant_Combo_Varchar_Config) As String
    ''' <summary>
    ''' Current varchar values. Index i is always paired with column Varchar_i, both when loading
    ''' from the recordset and when binding the save parameters.
    ''' </summary>
    Public Shared Config_Varchar(Quant_Combo_Varchar_Config) As String
    ''' <summary>
    ''' Chooses the editor per index: True means the text box holds the value, False means the combo
    ''' does. The same flag is read when filling the screen and when reading it back. Changing it
    ''' between those two steps would make the value come from the other control.
    ''' </summary>
    Public Shared Array_Varchar_Visivel(Quant_Combo_Varchar_Config) As Boolean
    Public Shared Array_Varchar_LBL_Visivel(Quant_Combo_Varchar_Config) As Boolean
    'Arrays dos txt_boxes de inteiros
    Public Shared Array_Int_TXT_Config(Quant_Int) As TextBox
    Public Shared Array_Int_LBL_Config(Quant_Int) As Label
    ''' <summary>
    ''' Caption names for integer settings. For indices up to 299 "RESERVA" hides the label and the
    ''' text box, and the names at certain indices also decide which tab pages stay.
    ''' </summary>
    Public Shared String_Int_Config(Quant_Int) As String
    ''' <summary>
    ''' Current integer values for all 401 slots, read from columns Int_0..Int_400. Slots 250 to 299
    ''' hold ten times the displayed number, so 12,3 on screen is stored here as 123.
    ''' </summary>
    Public Shared Config_Int(Quant_Int) As Integer
    ''' <summary>
    ''' Visibility flags read only for the calibration range 300 to 400. The configuration range, 0
    ''' to 299, takes its visibility from the caption text instead.
    ''' </summary>
    Public Shared Array_Int_Visivel(Quant_Int) As Boolean
    'Arrays dos txt_boxes de boolean
    Public Shared Array_Boole_Config(Quant_Boole) As CheckBox
    ''' <summary>
    ''' Checkbox captions. "RESERVA" hides the checkbox, and a reserved name at index 34 removes the
    ''' tab page keyed TAB_2.
    ''' </summary>
    Public Shared String_Boole_Config(Quant_Boole) As String
    ''' <summary>
    ''' Checkbox states, loaded from Boole_0..Boole_50 and copied to and from each CheckBox.Checked.
    ''' </summary>
    Public Shared Config_Boole(Quant_Boole) As Boolean
    Public Shared Array_Boole_Visivel(Quant_Boole) As Boolean

#End Region
#Region "Da calibração"
    'Arrays para as opções de calibração
    Public Shared Array_GRBOX_Calibra(Quant_Calibra) As GroupBox
    Public Shared Array_GRBOX_Calibra_Visivel(Quant_Calibra) As Boolean
    ''' <summary>
    ''' GroupBox captions for the 18 calibration slots. "RESERVA" hides the box. Slot 0 also decides
    ''' whether FRM_Config.BTN_Calibracao is shown, and slots 6 and 12 decide which tabs of the
    ''' calibration form remain.
    ''' </summary>
    Public Shared String_GRBOX_Calibra(Quant_Calibra) As String

    Public Shared Array_Numero_Atual_LBL_Calibra(Quant_Calibra) As Label
    Public Shared Array_Numero_Atual_LBL_Calibra_Texto(Quant_Calibra) As Label
    ''' <summary>
    ''' One flag per slot. The current-number value label and its caption label are always shown or
    ''' hidden together.
    ''' </summary>
    Public Shared Array_Numero_Atual_Calibra_Visivel(Quant_Calibra) As Boolean
    ''' <summary>
    ''' Caption text for the current-number labels, written as "&lt;i&gt; - &lt;text&gt;".
    ''' </summary>
    Public Shared String_Numero_Atual_Calibra(Quant_Calibra) As String
    Public Shared Numero_Atual_Projeto(Quant_Calibra) As Integer

    Public Shared Array_Valor_Atual_LBL_Calibra(Quant_Calibra) As Label
    Public Shared Array_Valor_Atual_LBL_Calibra_Texto(Quant_Calibra) As Label
    ''' <summary>
    ''' One flag per slot. The current-value label and its caption label are always shown or hidden
    ''' together.
    ''' </summary>
    Public Shared Array_Valor_Atual_Calibra_Visivel(Quant_Calibra) As Boolean
    ''' <summary>
    ''' Caption text for the current-value labels, written as "&lt;i&gt; - &lt;text&gt;".
    ''' </summary>
    Public Shared String_Valor_Atual_Calibra(Quant_Calibra) As String
    Public Shared Valor_Atual_Projeto(Quant_Calibra) As Integer

    Public Shared Array_Info_LBL_Calibra(Quant_Calibra) As Label
    ''' <summary>
    ''' Visibility flag for each info label. It is applied directly, with no "RESERVA" check.
    ''' </summary>
    Public Shared Array_Info_Calibra_Visivel(Quant_Calibra) As Boolean
    ''' <summary>
    ''' Caption text for the info labels, written as "&lt;i&gt; - &lt;text&gt;".
    ''' </summary>
    Public Shared String_Info_Calibra(Quant_Calibra) As String

    Public Shared Array_BTN_Copia_Numero_Maior_Calibra(Quant_Calibra) As Button
    ''' <summary>
    ''' Each of the three copy buttons in a slot has its own flag, so they are shown or hidden
    ''' independently of one another and of the GroupBox.
    ''' </summary>
    Public Shared Array_BTN_Copia_Numero_Maior_Calibra_Visivel(Quant_Calibra) As Boolean
    Public Shared Array_BTN_Copia_Numero_Meio_Calibra(Quant_Calibra) As Button
    Public Shared Array_BTN_Copia_Numero_Meio_Calibra_Visivel(Quant_Calibra) As Boolean
    Public Shared Array_BTN_Copia_Numero_Menor_Calibra(Quant_Calibra) As Button
    Public Shared Array_BTN_Copia_Numero_Menor_Calibra_Visivel(Quant_Calibra) As Boolean


#End Region

#End Region


#Region "Tela de Configuração"
#Region "Inicializa"
    ''' <summary>
    ''' Binds the configuration form's controls in a fixed order: integers, then checkboxes, then
    ''' varchars. Each called method has its own Try/Catch, so a failure in one does not stop the
    ''' next, and Erro ends up holding the message of the last failure. The integer step also reads
    ''' String_GRBOX_Calibra(0), so calibration names must be filled before this runs. Tab pages
    ''' removed here are never added back, so a second run on the same form cannot restore one.
    ''' </summary>
    Public Shared Sub SConfigura_Tela_Config()
        Try
            SArray_Int_TXT_Config()
            SArray_Boole_Config()
            SArray_CV_Config()
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Binds CHBOX_0..CHBOX_50 to indices 0..50, then captions each checkbox and sets its
    ''' visibility. The loop bound 50 is written literally rather than taken from Quant_Boole. Any
    ''' change to the number of checkboxes must therefore update the constant, the assignment lines
    ''' and this bound together.
    ''' </summary>
    Private Shared Sub SArray_Boole_Config()
        Try

            'Monta array de Boole
            Array_Boole_Config(0) = FRM_Config.CHBOX_0
            Array_Boole_Config(1) = FRM_Config.CHBOX_1
            Array_Boole_Config(2) = FRM_Config.CHBOX_2
            Array_Boole_Config(3) = FRM_Config.CHBOX_3
            Array_Boole_Config(4) = FRM_Config.CHBOX_4
            Array_Boole_Config(5) = FRM_Config.CHBOX_5
            Array_Boole_Config(6) = FRM_Config.CHBOX_6
            Array_Boole_Config(7) = FRM_Config.CHBOX_7
            Array_Boole_Config(8) = FRM_Config.CHBOX_8
            Array_Boole_Config(9) = FRM_Config.CHBOX_9
            Array_Boole_Config(10) = FRM_Config.CHBOX_10
            Array_Boole_Config(11) = FRM_Config.CHBOX_11
            Array_Boole_Config(12) = FRM_Config.CHBOX_12
            Array_Boole_Config(13) = FRM_Config.CHBOX_13
            Array_Boole_Config(14) = FRM_Config.CHBOX_14
            Array_Boole_Config(15) = FRM_Config.CHBOX_15
            Array_Boole_Config(16) = FRM_Config.CHBOX_16
            Array_Boole_Config(17) = FRM_Config.CHBOX_17
            Array_Boole_Config(18) = FRM_Config.CHBOX_18
            Array_Boole_Config(19) = FRM_Config.CHBOX_19
            Array_Boole_Config(20) = FRM_Config.CHBOX_20
            Array_Boole_Config(21) = FRM_Config.CHBOX_21
            Array_Boole_Config(22) = FRM_Config.CHBOX_22
            Array_Boole_Config(23) = FRM_Config.CHBOX_23
            Array_Boole_Config(24) = FRM_Config.CHBOX_24
            Array_Boole_Config(25) = FRM_Config.CHBOX_25
            Array_Boole_Config(26) = FRM_Config.CHBOX_26
            Array_Boole_Config(27) = FRM_Config.CHBOX_27
            Array_Boole_Config(28) = FRM_Config.CHBOX_28
            Array_Boole_Config(29) = FRM_Config.CHBOX_29
            Array_Boole_Config(30) = FRM_Config.CHBOX_30
            Array_Boole_Config(31) = FRM_Config.CHBOX_31
            Array_Boole_Config(32) = FRM_Config.CHBOX_32
            Array_Boole_Config(33) = FRM_Config.CHBOX_33
            Array_Boole_Config(34) = FRM_Config.CHBOX_34
            Array_Boole_Config(35) = FRM_Config.CHBOX_35
            Array_Boole_Config(36) = FRM_Config.CHBOX_36
            Array_Boole_Config(37) = FRM_Config.CHBOX_37
            Array_Boole_Config(38) = FRM_Config.CHBOX_38
            Array_Boole_Config(39) = FRM_Config.CHBOX_39
            Array_Boole_Config(40) = FRM_Config.CHBOX_40
            Array_Boole_Config(41) = FRM_Config.CHBOX_41
            Array_Boole_Config(42) = FRM_Config.CHBOX_42
            Array_Boole_Config(43) = FRM_Config.CHBOX_43
            Array_Boole_Config(44) = FRM_Config.CHBOX_44
            Array_Boole_Config(45) = FRM_Config.CHBOX_45
            Array_Boole_Config(46) = FRM_Config.CHBOX_46
            Array_Boole_Config(47) = FRM_Config.CHBOX_47
            Array_Boole_Config(48) = FRM_Config.CHBOX_48
            Array_Boole_Config(49) = FRM_Config.CHBOX_49
            Array_Boole_Config(50) = FRM_Config.CHBOX_50

            'Pega os strings no array 'String_Boole_Config'
            For i As Integer = 0 To 50
                With Array_Boole_Config(i)
                    ' The caption shows the index before the name, so index 7 named X reads "7 -
                    ' X". The number on screen is the suffix of the matching Boole_ column.
                    .Text = i & " - " & String_Boole_Config(i)
                    ' TabIndex follows the array index, so the Tab key moves through the
                    ' checkboxes of one container in index order.
                    .TabIndex = i
                    ' Visibility is set in both branches. A checkbox hidden by an earlier run is
                    ' therefore shown again if its name is no longer RESERVA when this runs again.
                    If String_Boole_Config(i) = "RESERVA" Then
                        .Visible = False
                    Else
                        .Visible = True
                    End If
                End With
            Next


            ' Only index 34 is tested here. When its name is RESERVA, the page whose Name is TAB_2
            ' is removed, whatever the other checkbox names are. RemoveByKey ignores a key that is
            ' not present, so a repeat call continues without error.
            If String_Boole_Config(34) = "RESERVA" Then
                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_2")
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Binds CMBBOX, TXT_V and LBL_V controls 0..50 and fills each combo from String_Combo_Itens.
    ''' It then captions the labels and picks which editor is visible per index.
    ''' SAcerta_Valores_FRM_Config falls back to combo item 0 for unknown text, so the items loaded
    ''' here must exist before that method runs.
    ''' </summary>
    Public Shared Sub SArray_CV_Config()
        ' The three control groups are bound in full before any loop runs, because each loop below
        ' touches the combo, the text box and the label of the same index together.
        Try

            'Arrays para os combos de strings
            Array_Combo_Config(0) = FRM_Config.CMBBOX_0
            Array_Combo_Config(1) = FRM_Config.CMBBOX_1
            Array_Combo_Config(2) = FRM_Config.CMBBOX_2
            Array_Combo_Config(3) = FRM_Config.CMBBOX_3
            Array_Combo_Config(4) = FRM_Config.CMBBOX_4
            Array_Combo_Config(5) = FRM_Config.CMBBOX_5
            Array_Combo_Config(6) = FRM_Config.CMBBOX_6
            Array_Combo_Config(7) = FRM_Config.CMBBOX_7
            Array_Combo_Config(8) = FRM_Config.CMBBOX_8
            Array_Combo_Config(9) = FRM_Config.CMBBOX_9
            Array_Combo_Config(10) = FRM_Config.CMBBOX_10
            Array_Combo_Config(11) = FRM_Config.CMBBOX_11
            Array_Combo_Config(12) = FRM_Config.CMBBOX_12
            Array_Combo_Config(13) = FRM_Config.CMBBOX_13
            Array_Combo_Config(14) = FRM_Config.CMBBOX_14
            Array_Combo_Config(15) = FRM_Config.CMBBOX_15
            Array_Combo_Config(16) = FRM_Config.CMBBOX_16
            Array_Combo_Config(17) = FRM_Config.CMBBOX_17
            Array_Combo_Config(18) = FRM_Config.CMBBOX_18
            Array_Combo_Config(19) = FRM_Config.CMBBOX_19
            Array_Combo_Config(20) = FRM_Config.CMBBOX_20
            Array_Combo_Config(21) = FRM_Config.CMBBOX_21
            Array_Combo_Config(22) = FRM_Config.CMBBOX_22
            Array_Combo_Config(23) = FRM_Config.CMBBOX_23
            Array_Combo_Config(24) = FRM_Config.CMBBOX_24
            Array_Combo_Config(25) = FRM_Config.CMBBOX_25
            Array_Combo_Config(26) = FRM_Config.CMBBOX_26
            Array_Combo_Config(27) = FRM_Config.CMBBOX_27
            Array_Combo_Config(28) = FRM_Config.CMBBOX_28
            Array_Combo_Config(29) = FRM_Config.CMBBOX_29
            Array_Combo_Config(30) = FRM_Config.CMBBOX_30
            Array_Combo_Config(31) = FRM_Config.CMBBOX_31
            Array_Combo_Config(32) = FRM_Config.CMBBOX_32
            Array_Combo_Config(33) = FRM_Config.CMBBOX_33
            Array_Combo_Config(34) = FRM_Config.CMBBOX_34
            Array_Combo_Config(35) = FRM_Config.CMBBOX_35
            Array_Combo_Config(36) = FRM_Config.CMBBOX_36
            Array_Combo_Config(37) = FRM_Config.CMBBOX_37
            Array_Combo_Config(38) = FRM_Config.CMBBOX_38
            Array_Combo_Config(39) = FRM_Config.CMBBOX_39
            Array_Combo_Config(40) = FRM_Config.CMBBOX_40
            Array_Combo_Config(41) = FRM_Config.CMBBOX_41
            Array_Combo_Config(42) = FRM_Config.CMBBOX_42
            Array_Combo_Config(43) = FRM_Config.CMBBOX_43
            Array_Combo_Config(44) = FRM_Config.CMBBOX_44
            Array_Combo_Config(45) = FRM_Config.CMBBOX_45
            Array_Combo_Config(46) = FRM_Config.CMBBOX_46
            Array_Combo_Config(47) = FRM_Config.CMBBOX_47
            Array_Combo_Config(48) = FRM_Config.CMBBOX_48
            Array_Combo_Config(49) = FRM_Config.CMBBOX_49
            Array_Combo_Config(50) = FRM_Config.CMBBOX_50


            'Monta array de char e varchar
            Array_Varchar_TXT_Config(0) = FRM_Config.TXT_V_0
            Array_Varchar_TXT_Config(1) = FRM_Config.TXT_V_1
            Array_Varchar_TXT_Config(2) = FRM_Config.TXT_V_2
            Array_Varchar_TXT_Config(3) = FRM_Config.TXT_V_3
            Array_Varchar_TXT_Config(4) = FRM_Config.TXT_V_4
            Array_Varchar_TXT_Config(5) = FRM_Config.TXT_V_5
            Array_Varchar_TXT_Config(6) = FRM_Config.TXT_V_6
            Array_Varchar_TXT_Config(7) = FRM_Config.TXT_V_7
            Array_Varchar_TXT_Config(8) = FRM_Config.TXT_V_8
            Array_Varchar_TXT_Config(9) = FRM_Config.TXT_V_9
            Array_Varchar_TXT_Config(10) = FRM_Config.TXT_V_10
            Array_Varchar_TXT_Config(11) = FRM_Config.TXT_V_11
            Array_Varchar_TXT_Config(12) = FRM_Config.TXT_V_12
            Array_Varchar_TXT_Config(13) = FRM_Config.TXT_V_13
            Array_Varchar_TXT_Config(14) = FRM_Config.TXT_V_14
            Array_Varchar_TXT_Config(15) = FRM_Config.TXT_V_15
            Array_Varchar_TXT_Config(16) = FRM_Config.TXT_V_16
            Array_Varchar_TXT_Config(17) = FRM_Config.TXT_V_17
            Array_Varchar_TXT_Config(18) = FRM_Config.TXT_V_18
            Array_Varchar_TXT_Config(19) = FRM_Config.TXT_V_19
            Array_Varchar_TXT_Config(20) = FRM_Config.TXT_V_20
            Array_Varchar_TXT_Config(21) = FRM_Config.TXT_V_21
            Array_Varchar_TXT_Config(22) = FRM_Config.TXT_V_22
            Array_Varchar_TXT_Config(23) = FRM_Config.TXT_V_23
            Array_Varchar_TXT_Config(24) = FRM_Config.TXT_V_24
            Array_Varchar_TXT_Config(25) = FRM_Config.TXT_V_25
            Array_Varchar_TXT_Config(26) = FRM_Config.TXT_V_26
            Array_Varchar_TXT_Config(27) = FRM_Config.TXT_V_27
            Array_Varchar_TXT_Config(28) = FRM_Config.TXT_V_28
            Array_Varchar_TXT_Config(29) = FRM_Config.TXT_V_29
            Array_Varchar_TXT_Config(30) = FRM_Config.TXT_V_30
            Array_Varchar_TXT_Config(31) = FRM_Config.TXT_V_31
            Array_Varchar_TXT_Config(32) = FRM_Config.TXT_V_32
            Array_Varchar_TXT_Config(33) = FRM_Config.TXT_V_33
            Array_Varchar_TXT_Config(34) = FRM_Config.TXT_V_34
            Array_Varchar_TXT_Config(35) = FRM_Config.TXT_V_35
            Array_Varchar_TXT_Config(36) = FRM_Config.TXT_V_36
            Array_Varchar_TXT_Config(37) = FRM_Config.TXT_V_37
            Array_Varchar_TXT_Config(38) = FRM_Config.TXT_V_38
            Array_Varchar_TXT_Config(39) = FRM_Config.TXT_V_39
            Array_Varchar_TXT_Config(40) = FRM_Config.TXT_V_40
            Array_Varchar_TXT_Config(41) = FRM_Config.TXT_V_41
            Array_Varchar_TXT_Config(42) = FRM_Config.TXT_V_42
            Array_Varchar_TXT_Config(43) = FRM_Config.TXT_V_43
            Array_Varchar_TXT_Config(44) = FRM_Config.TXT_V_44
            Array_Varchar_TXT_Config(45) = FRM_Config.TXT_V_45
            Array_Varchar_TXT_Config(46) = FRM_Config.TXT_V_46
            Array_Varchar_TXT_Config(47) = FRM_Config.TXT_V_47
            Array_Varchar_TXT_Config(48) = FRM_Config.TXT_V_48
            Array_Varchar_TXT_Config(49) = FRM_Config.TXT_V_49
            Array_Varchar_TXT_Config(50) = FRM_Config.TXT_V_50


            ' Label i captions both the text box and the combo of index i, whichever one is shown.
            Array_Varchar_LBL_Config(0) = FRM_Config.LBL_V_0
            Array_Varchar_LBL_Config(1) = FRM_Config.LBL_V_1
            Array_Varchar_LBL_Config(2) = FRM_Config.LBL_V_2
            Array_Varchar_LBL_Config(3) = FRM_Config.LBL_V_3
            Array_Varchar_LBL_Config(4) = FRM_Config.LBL_V_4
            Array_Varchar_LBL_Config(5) = FRM_Config.LBL_V_5
            Array_Varchar_LBL_Config(6) = FRM_Config.LBL_V_6
            Array_Varchar_LBL_Config(7) = FRM_Config.LBL_V_7
            Array_Varchar_LBL_Config(8) = FRM_Config.LBL_V_8
            Array_Varchar_LBL_Config(9) = FRM_Config.LBL_V_9
            Array_Varchar_LBL_Config(10) = FRM_Config.LBL_V_10
            Array_Varchar_LBL_Config(11) = FRM_Config.LBL_V_11
            Array_Varchar_LBL_Config(12) = FRM_Config.LBL_V_12
            Array_Varchar_LBL_Config(13) = FRM_Config.LBL_V_13
            Array_Varchar_LBL_Config(14) = FRM_Config.LBL_V_14
            Array_Varchar_LBL_Config(15) = FRM_Config.LBL_V_15
            Array_Varchar_LBL_Config(16) = FRM_Config.LBL_V_16
            Array_Varchar_LBL_Config(17) = FRM_Config.LBL_V_17
            Array_Varchar_LBL_Config(18) = FRM_Config.LBL_V_18
            Array_Varchar_LBL_Config(19) = FRM_Config.LBL_V_19
            Array_Varchar_LBL_Config(20) = FRM_Config.LBL_V_20
            Array_Varchar_LBL_Config(21) = FRM_Config.LBL_V_21
            Array_Varchar_LBL_Config(22) = FRM_Config.LBL_V_22
            Array_Varchar_LBL_Config(23) = FRM_Config.LBL_V_23
            Array_Varchar_LBL_Config(24) = FRM_Config.LBL_V_24
            Array_Varchar_LBL_Config(25) = FRM_Config.LBL_V_25
            Array_Varchar_LBL_Config(26) = FRM_Config.LBL_V_26
            Array_Varchar_LBL_Config(27) = FRM_Config.LBL_V_27
            Array_Varchar_LBL_Config(28) = FRM_Config.LBL_V_28
            Array_Varchar_LBL_Config(29) = FRM_Config.LBL_V_29
            Array_Varchar_LBL_Config(30) = FRM_Config.LBL_V_30
            Array_Varchar_LBL_Config(31) = FRM_Config.LBL_V_31
            Array_Varchar_LBL_Config(32) = FRM_Config.LBL_V_32
            Array_Varchar_LBL_Config(33) = FRM_Config.LBL_V_33
            Array_Varchar_LBL_Config(34) = FRM_Config.LBL_V_34
            Array_Varchar_LBL_Config(35) = FRM_Config.LBL_V_35
            Array_Varchar_LBL_Config(36) = FRM_Config.LBL_V_36
            Array_Varchar_LBL_Config(37) = FRM_Config.LBL_V_37
            Array_Varchar_LBL_Config(38) = FRM_Config.LBL_V_38
            Array_Varchar_LBL_Config(39) = FRM_Config.LBL_V_39
            Array_Varchar_LBL_Config(40) = FRM_Config.LBL_V_40
            Array_Varchar_LBL_Config(41) = FRM_Config.LBL_V_41
            Array_Varchar_LBL_Config(42) = FRM_Config.LBL_V_42
            Array_Varchar_LBL_Config(43) = FRM_Config.LBL_V_43
            Array_Varchar_LBL_Config(44) = FRM_Config.LBL_V_44
            Array_Varchar_LBL_Config(45) = FRM_Config.LBL_V_45
            Array_Varchar_LBL_Config(46) = FRM_Config.LBL_V_46
            Array_Varchar_LBL_Config(47) = FRM_Config.LBL_V_47
            Array_Varchar_LBL_Config(48) = FRM_Config.LBL_V_48
            Array_Varchar_LBL_Config(49) = FRM_Config.LBL_V_49
            Array_Varchar_LBL_Config(50) = FRM_Config.LBL_V_50

            'Pega os itens dos combos no array 'String_Combo_Itens'
            Dim CV_Palavra() As String

            For i As Integer = 0 To 50
                ' Split always returns at least one element, so every combo gets at least one
                ' item; a list with no ';' becomes a single item. A Nothing entry in
                ' String_Combo_Itens throws here. The Catch then ends the method, leaving later
                ' combos unfilled and no visibility applied.
                CV_Palavra = String_Combo_Itens(i).Split(";"c)
                ' Clearing first keeps items from doubling when this method runs again on the same
                ' form instance.
                Array_Combo_Config(i).Items.Clear()
                For j As Integer = 0 To CV_Palavra.Length - 1
                    Array_Combo_Config(i).Items.Add(CV_Palavra(j))
                Next
            Next

            'Pega os strings no array 'String_Varchar_Config'
            For i As Integer = 0 To 50
                ' The "V" prefix sets varchar captions apart from integer captions, so index 3
                ' named X reads "V3 - X".
                Array_Varchar_LBL_Config(i).Text = "V" & i & " - " & String_Varchar_Config(i)
                ' The combo and the text box of an index get the same TabIndex. Only one of the
                ' pair is visible, so tab order still follows the index.
                Array_Combo_Config(i).TabIndex = i
                Array_Varchar_TXT_Config(i).TabIndex = i
            Next


            ' First the editor is chosen from Array_Varchar_Visivel; then RESERVA overrides the
            ' choice and hides both editors and the label. The order matters: doing the override
            ' first would let the flag unhide reserved entries.
            For i As Integer = 0 To 50
                If Array_Varchar_Visivel(i) = True Then
                    Array_Varchar_TXT_Config(i).Visible = True
                    Array_Combo_Config(i).Visible = False
                Else
                    Array_Varchar_TXT_Config(i).Visible = False
                    Array_Combo_Config(i).Visible = True
                End If
                If String_Varchar_Config(i) = "RESERVA" Then
                    Array_Varchar_TXT_Config(i).Visible = False
                    Array_Combo_Config(i).Visible = False
                    Array_Varchar_LBL_Config(i).Visible = False
                End If
            Next

            ' A reserved name at index 0 removes both TAB_3 and TAB_4. Otherwise a reserved name
            ' at index 34 removes only TAB_4. The step of 34 is the same step the integer tab
            ' cascade uses.
            If String_Varchar_Config(0) = "RESERVA" Then
                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_3")
                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_4")
            Else
                If String_Varchar_Config(34) = "RESERVA" Then
                    FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_4")
                End If
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Binds TXT_0..TXT_299 and LBL_0..LBL_299 from FRM_Config, captions them and hides reserved
    ''' ones. It also removes integer tab pages through a cascade of reserved names and sets the
    ''' calibration button. Indices 300 to 400 stay Nothing until SInteger_Calibra binds the
    ''' calibration controls, so code touching that range needs SConfigura_Tela_Calibracao to have
    ''' run.
    ''' </summary>
    Private Shared Sub SArray_Int_TXT_Config()

        ' There is one assignment per designer field, and the number in each field name must equal
        ' its array index. Captions, the Int_<i> columns and the tenths range 250..299 are all
        ' keyed by that index.
        Try
            'Monta os arrays de LBL e TXT

            'Pega os TXT_Boxes no array 'Array_Int_TXT_Config'
            Array_Int_TXT_Config(0) = FRM_Config.TXT_0
            Array_Int_TXT_Config(1) = FRM_Config.TXT_1
            Array_Int_TXT_Config(2) = FRM_Config.TXT_2
            Array_Int_TXT_Config(3) = FRM_Config.TXT_3
            Array_Int_TXT_Config(4) = FRM_Config.TXT_4
            Array_Int_TXT_Config(5) = FRM_Config.TXT_5
            Array_Int_TXT_Config(6) = FRM_Config.TXT_6
            Array_Int_TXT_Config(7) = FRM_Config.TXT_7
            Array_Int_TXT_Config(8) = FRM_Config.TXT_8
            Array_Int_TXT_Config(9) = FRM_Config.TXT_9
            Array_Int_TXT_Config(10) = FRM_Config.TXT_10
            Array_Int_TXT_Config(11) = FRM_Config.TXT_11
            Array_Int_TXT_Config(12) = FRM_Config.TXT_12
            Array_Int_TXT_Config(13) = FRM_Config.TXT_13
            Array_Int_TXT_Config(14) = FRM_Config.TXT_14
            Array_Int_TXT_Config(15) = FRM_Config.TXT_15
            Array_Int_TXT_Config(16) = FRM_Config.TXT_16
            Array_Int_TXT_Config(17) = FRM_Config.TXT_17
            Array_Int_TXT_Config(18) = FRM_Config.TXT_18
            Array_Int_TXT_Config(19) = FRM_Config.TXT_19
            Array_Int_TXT_Config(20) = FRM_Config.TXT_20
            Array_Int_TXT_Config(21) = FRM_Config.TXT_21
            Array_Int_TXT_Config(22) = FRM_Config.TXT_22
            Array_Int_TXT_Config(23) = FRM_Config.TXT_23
            Array_Int_TXT_Config(24) = FRM_Config.TXT_24
            Array_Int_TXT_Config(25) = FRM_Config.TXT_25
            Array_Int_TXT_Config(26) = FRM_Config.TXT_26
            Array_Int_TXT_Config(27) = FRM_Config.TXT_27
            Array_Int_TXT_Config(28) = FRM_Config.TXT_28
            Array_Int_TXT_Config(29) = FRM_Config.TXT_29
            Array_Int_TXT_Config(30) = FRM_Config.TXT_30
            Array_Int_TXT_Config(31) = FRM_Config.TXT_31
            Array_Int_TXT_Config(32) = FRM_Config.TXT_32
            Array_Int_TXT_Config(33) = FRM_Config.TXT_33
            Array_Int_TXT_Config(34) = FRM_Config.TXT_34
            Array_Int_TXT_Config(35) = FRM_Config.TXT_35
            Array_Int_TXT_Config(36) = FRM_Config.TXT_36
            Array_Int_TXT_Config(37) = FRM_Config.TXT_37
            Array_Int_TXT_Config(38) = FRM_Config.TXT_38
            Array_Int_TXT_Config(39) = FRM_Config.TXT_39
            Array_Int_TXT_Config(40) = FRM_Config.TXT_40
            Array_Int_TXT_Config(41) = FRM_Config.TXT_41
            Array_Int_TXT_Config(42) = FRM_Config.TXT_42
            Array_Int_TXT_Config(43) = FRM_Config.TXT_43
            Array_Int_TXT_Config(44) = FRM_Config.TXT_44
            Array_Int_TXT_Config(45) = FRM_Config.TXT_45
            Array_Int_TXT_Config(46) = FRM_Config.TXT_46
            Array_Int_TXT_Config(47) = FRM_Config.TXT_47
            Array_Int_TXT_Config(48) = FRM_Config.TXT_48
            Array_Int_TXT_Config(49) = FRM_Config.TXT_49
            Array_Int_TXT_Config(50) = FRM_Config.TXT_50
            Array_Int_TXT_Config(51) = FRM_Config.TXT_51
            Array_Int_TXT_Config(52) = FRM_Config.TXT_52
            Array_Int_TXT_Config(53) = FRM_Config.TXT_53
            Array_Int_TXT_Config(54) = FRM_Config.TXT_54
            Array_Int_TXT_Config(55) = FRM_Config.TXT_55
            Array_Int_TXT_Config(56) = FRM_Config.TXT_56
            Array_Int_TXT_Config(57) = FRM_Config.TXT_57
            Array_Int_TXT_Config(58) = FRM_Config.TXT_58
            Array_Int_TXT_Config(59) = FRM_Config.TXT_59
            Array_Int_TXT_Config(60) = FRM_Config.TXT_60
            Array_Int_TXT_Config(61) = FRM_Config.TXT_61
            Array_Int_TXT_Config(62) = FRM_Config.TXT_62
            Array_Int_TXT_Config(63) = FRM_Config.TXT_63
            Array_Int_TXT_Config(64) = FRM_Config.TXT_64
            Array_Int_TXT_Config(65) = FRM_Config.TXT_65
            Array_Int_TXT_Config(66) = FRM_Config.TXT_66
            Array_Int_TXT_Config(67) = FRM_Config.TXT_67
            Array_Int_TXT_Config(68) = FRM_Config.TXT_68
            Array_Int_TXT_Config(69) = FRM_Config.TXT_69
            Array_Int_TXT_Config(70) = FRM_Config.TXT_70
            Array_Int_TXT_Config(71) = FRM_Config.TXT_71
            Array_Int_TXT_Config(72) = FRM_Config.TXT_72
            Array_Int_TXT_Config(73) = FRM_Config.TXT_73
            Array_Int_TXT_Config(74) = FRM_Config.TXT_74
            Array_Int_TXT_Config(75) = FRM_Config.TXT_75
            Array_Int_TXT_Config(76) = FRM_Config.TXT_76
            Array_Int_TXT_Config(77) = FRM_Config.TXT_77
            Array_Int_TXT_Config(78) = FRM_Config.TXT_78
            Array_Int_TXT_Config(79) = FRM_Config.TXT_79
            Array_Int_TXT_Config(80) = FRM_Config.TXT_80
            Array_Int_TXT_Config(81) = FRM_Config.TXT_81
            Array_Int_TXT_Config(82) = FRM_Config.TXT_82
            Array_Int_TXT_Config(83) = FRM_Config.TXT_83
            Array_Int_TXT_Config(84) = FRM_Config.TXT_84
            Array_Int_TXT_Config(85) = FRM_Config.TXT_85
            Array_Int_TXT_Config(86) = FRM_Config.TXT_86
            Array_Int_TXT_Config(87) = FRM_Config.TXT_87
            Array_Int_TXT_Config(88) = FRM_Config.TXT_88
            Array_Int_TXT_Config(89) = FRM_Config.TXT_89
            Array_Int_TXT_Config(90) = FRM_Config.TXT_90
            Array_Int_TXT_Config(91) = FRM_Config.TXT_91
            Array_Int_TXT_Config(92) = FRM_Config.TXT_92
            Array_Int_TXT_Config(93) = FRM_Config.TXT_93
            Array_Int_TXT_Config(94) = FRM_Config.TXT_94
            Array_Int_TXT_Config(95) = FRM_Config.TXT_95
            Array_Int_TXT_Config(96) = FRM_Config.TXT_96
            Array_Int_TXT_Config(97) = FRM_Config.TXT_97
            Array_Int_TXT_Config(98) = FRM_Config.TXT_98
            Array_Int_TXT_Config(99) = FRM_Config.TXT_99
            Array_Int_TXT_Config(100) = FRM_Config.TXT_100
            Array_Int_TXT_Config(101) = FRM_Config.TXT_101
            Array_Int_TXT_Config(102) = FRM_Config.TXT_102
            Array_Int_TXT_Config(103) = FRM_Config.TXT_103
            Array_Int_TXT_Config(104) = FRM_Config.TXT_104
            Array_Int_TXT_Config(105) = FRM_Config.TXT_105
            Array_Int_TXT_Config(106) = FRM_Config.TXT_106
            Array_Int_TXT_Config(107) = FRM_Config.TXT_107
            Array_Int_TXT_Config(108) = FRM_Config.TXT_108
            Array_Int_TXT_Config(109) = FRM_Config.TXT_109
            Array_Int_TXT_Config(110) = FRM_Config.TXT_110
            Array_Int_TXT_Config(111) = FRM_Config.TXT_111
            Array_Int_TXT_Config(112) = FRM_Config.TXT_112
            Array_Int_TXT_Config(113) = FRM_Config.TXT_113
            Array_Int_TXT_Config(114) = FRM_Config.TXT_114
            Array_Int_TXT_Config(115) = FRM_Config.TXT_115
            Array_Int_TXT_Config(116) = FRM_Config.TXT_116
            Array_Int_TXT_Config(117) = FRM_Config.TXT_117
            Array_Int_TXT_Config(118) = FRM_Config.TXT_118
            Array_Int_TXT_Config(119) = FRM_Config.TXT_119
            Array_Int_TXT_Config(120) = FRM_Config.TXT_120
            Array_Int_TXT_Config(121) = FRM_Config.TXT_121
            Array_Int_TXT_Config(122) = FRM_Config.TXT_122
            Array_Int_TXT_Config(123) = FRM_Config.TXT_123
            Array_Int_TXT_Config(124) = FRM_Config.TXT_124
            Array_Int_TXT_Config(125) = FRM_Config.TXT_125
            Array_Int_TXT_Config(126) = FRM_Config.TXT_126
            Array_Int_TXT_Config(127) = FRM_Config.TXT_127
            Array_Int_TXT_Config(128) = FRM_Config.TXT_128
            Array_Int_TXT_Config(129) = FRM_Config.TXT_129
            Array_Int_TXT_Config(130) = FRM_Config.TXT_130
            Array_Int_TXT_Config(131) = FRM_Config.TXT_131
            Array_Int_TXT_Config(132) = FRM_Config.TXT_132
            Array_Int_TXT_Config(133) = FRM_Config.TXT_133
            Array_Int_TXT_Config(134) = FRM_Config.TXT_134
            Array_Int_TXT_Config(135) = FRM_Config.TXT_135
            Array_Int_TXT_Config(136) = FRM_Config.TXT_136
            Array_Int_TXT_Config(137) = FRM_Config.TXT_137
            Array_Int_TXT_Config(138) = FRM_Config.TXT_138
            Array_Int_TXT_Config(139) = FRM_Config.TXT_139
            Array_Int_TXT_Config(140) = FRM_Config.TXT_140
            Array_Int_TXT_Config(141) = FRM_Config.TXT_141
            Array_Int_TXT_Config(142) = FRM_Config.TXT_142
            Array_Int_TXT_Config(143) = FRM_Config.TXT_143
            Array_Int_TXT_Config(144) = FRM_Config.TXT_144
            Array_Int_TXT_Config(145) = FRM_Config.TXT_145
            Array_Int_TXT_Config(146) = FRM_Config.TXT_146
            Array_Int_TXT_Config(147) = FRM_Config.TXT_147
            Array_Int_TXT_Config(148) = FRM_Config.TXT_148
            Array_Int_TXT_Config(149) = FRM_Config.TXT_149
            Array_Int_TXT_Config(150) = FRM_Config.TXT_150
            Array_Int_TXT_Config(151) = FRM_Config.TXT_151
            Array_Int_TXT_Config(152) = FRM_Config.TXT_152
            Array_Int_TXT_Config(153) = FRM_Config.TXT_153
            Array_Int_TXT_Config(154) = FRM_Config.TXT_154
            Array_Int_TXT_Config(155) = FRM_Config.TXT_155
            Array_Int_TXT_Config(156) = FRM_Config.TXT_156
            Array_Int_TXT_Config(157) = FRM_Config.TXT_157
            Array_Int_TXT_Config(158) = FRM_Config.TXT_158
            Array_Int_TXT_Config(159) = FRM_Config.TXT_159
            Array_Int_TXT_Config(160) = FRM_Config.TXT_160
            Array_Int_TXT_Config(161) = FRM_Config.TXT_161
            Array_Int_TXT_Config(162) = FRM_Config.TXT_162
            Array_Int_TXT_Config(163) = FRM_Config.TXT_163
            Array_Int_TXT_Config(164) = FRM_Config.TXT_164
            Array_Int_TXT_Config(165) = FRM_Config.TXT_165
            Array_Int_TXT_Config(166) = FRM_Config.TXT_166
            Array_Int_TXT_Config(167) = FRM_Config.TXT_167
            Array_Int_TXT_Config(168) = FRM_Config.TXT_168
            Array_Int_TXT_Config(169) = FRM_Config.TXT_169
            Array_Int_TXT_Config(170) = FRM_Config.TXT_170
            Array_Int_TXT_Config(171) = FRM_Config.TXT_171
            Array_Int_TXT_Config(172) = FRM_Config.TXT_172
            Array_Int_TXT_Config(173) = FRM_Config.TXT_173
            Array_Int_TXT_Config(174) = FRM_Config.TXT_174
            Array_Int_TXT_Config(175) = FRM_Config.TXT_175
            Array_Int_TXT_Config(176) = FRM_Config.TXT_176
            Array_Int_TXT_Config(177) = FRM_Config.TXT_177
            Array_Int_TXT_Config(178) = FRM_Config.TXT_178
            Array_Int_TXT_Config(179) = FRM_Config.TXT_179
            Array_Int_TXT_Config(180) = FRM_Config.TXT_180
            Array_Int_TXT_Config(181) = FRM_Config.TXT_181
            Array_Int_TXT_Config(182) = FRM_Config.TXT_182
            Array_Int_TXT_Config(183) = FRM_Config.TXT_183
            Array_Int_TXT_Config(184) = FRM_Config.TXT_184
            Array_Int_TXT_Config(185) = FRM_Config.TXT_185
            Array_Int_TXT_Config(186) = FRM_Config.TXT_186
            Array_Int_TXT_Config(187) = FRM_Config.TXT_187
            Array_Int_TXT_Config(188) = FRM_Config.TXT_188
            Array_Int_TXT_Config(189) = FRM_Config.TXT_189
            Array_Int_TXT_Config(190) = FRM_Config.TXT_190
            Array_Int_TXT_Config(191) = FRM_Config.TXT_191
            Array_Int_TXT_Config(192) = FRM_Config.TXT_192
            Array_Int_TXT_Config(193) = FRM_Config.TXT_193
            Array_Int_TXT_Config(194) = FRM_Config.TXT_194
            Array_Int_TXT_Config(195) = FRM_Config.TXT_195
            Array_Int_TXT_Config(196) = FRM_Config.TXT_196
            Array_Int_TXT_Config(197) = FRM_Config.TXT_197
            Array_Int_TXT_Config(198) = FRM_Config.TXT_198
            Array_Int_TXT_Config(199) = FRM_Config.TXT_199
            Array_Int_TXT_Config(200) = FRM_Config.TXT_200
            Array_Int_TXT_Config(201) = FRM_Config.TXT_201
            Array_Int_TXT_Config(202) = FRM_Config.TXT_202
            Array_Int_TXT_Config(203) = FRM_Config.TXT_203
            Array_Int_TXT_Config(204) = FRM_Config.TXT_204
            Array_Int_TXT_Config(205) = FRM_Config.TXT_205
            Array_Int_TXT_Config(206) = FRM_Config.TXT_206
            Array_Int_TXT_Config(207) = FRM_Config.TXT_207
            Array_Int_TXT_Config(208) = FRM_Config.TXT_208
            Array_Int_TXT_Config(209) = FRM_Config.TXT_209
            Array_Int_TXT_Config(210) = FRM_Config.TXT_210
            Array_Int_TXT_Config(211) = FRM_Config.TXT_211
            Array_Int_TXT_Config(212) = FRM_Config.TXT_212
            Array_Int_TXT_Config(213) = FRM_Config.TXT_213
            Array_Int_TXT_Config(214) = FRM_Config.TXT_214
            Array_Int_TXT_Config(215) = FRM_Config.TXT_215
            Array_Int_TXT_Config(216) = FRM_Config.TXT_216
            Array_Int_TXT_Config(217) = FRM_Config.TXT_217
            Array_Int_TXT_Config(218) = FRM_Config.TXT_218
            Array_Int_TXT_Config(219) = FRM_Config.TXT_219
            Array_Int_TXT_Config(220) = FRM_Config.TXT_220
            Array_Int_TXT_Config(221) = FRM_Config.TXT_221
            Array_Int_TXT_Config(222) = FRM_Config.TXT_222
            Array_Int_TXT_Config(223) = FRM_Config.TXT_223
            Array_Int_TXT_Config(224) = FRM_Config.TXT_224
            Array_Int_TXT_Config(225) = FRM_Config.TXT_225
            Array_Int_TXT_Config(226) = FRM_Config.TXT_226
            Array_Int_TXT_Config(227) = FRM_Config.TXT_227
            Array_Int_TXT_Config(228) = FRM_Config.TXT_228
            Array_Int_TXT_Config(229) = FRM_Config.TXT_229
            Array_Int_TXT_Config(230) = FRM_Config.TXT_230
            Array_Int_TXT_Config(231) = FRM_Config.TXT_231
            Array_Int_TXT_Config(232) = FRM_Config.TXT_232
            Array_Int_TXT_Config(233) = FRM_Config.TXT_233
            Array_Int_TXT_Config(234) = FRM_Config.TXT_234
            Array_Int_TXT_Config(235) = FRM_Config.TXT_235
            Array_Int_TXT_Config(236) = FRM_Config.TXT_236
            Array_Int_TXT_Config(237) = FRM_Config.TXT_237
            Array_Int_TXT_Config(238) = FRM_Config.TXT_238
            Array_Int_TXT_Config(239) = FRM_Config.TXT_239
            Array_Int_TXT_Config(240) = FRM_Config.TXT_240
            Array_Int_TXT_Config(241) = FRM_Config.TXT_241
            Array_Int_TXT_Config(242) = FRM_Config.TXT_242
            Array_Int_TXT_Config(243) = FRM_Config.TXT_243
            Array_Int_TXT_Config(244) = FRM_Config.TXT_244
            Array_Int_TXT_Config(245) = FRM_Config.TXT_245
            Array_Int_TXT_Config(246) = FRM_Config.TXT_246
            Array_Int_TXT_Config(247) = FRM_Config.TXT_247
            Array_Int_TXT_Config(248) = FRM_Config.TXT_248
            Array_Int_TXT_Config(249) = FRM_Config.TXT_249
            Array_Int_TXT_Config(250) = FRM_Config.TXT_250
            Array_Int_TXT_Config(251) = FRM_Config.TXT_251
            Array_Int_TXT_Config(252) = FRM_Config.TXT_252
            Array_Int_TXT_Config(253) = FRM_Config.TXT_253
            Array_Int_TXT_Config(254) = FRM_Config.TXT_254
            Array_Int_TXT_Config(255) = FRM_Config.TXT_255
            Array_Int_TXT_Config(256) = FRM_Config.TXT_256
            Array_Int_TXT_Config(257) = FRM_Config.TXT_257
            Array_Int_TXT_Config(258) = FRM_Config.TXT_258
            Array_Int_TXT_Config(259) = FRM_Config.TXT_259
            Array_Int_TXT_Config(260) = FRM_Config.TXT_260
            Array_Int_TXT_Config(261) = FRM_Config.TXT_261
            Array_Int_TXT_Config(262) = FRM_Config.TXT_262
            Array_Int_TXT_Config(263) = FRM_Config.TXT_263
            Array_Int_TXT_Config(264) = FRM_Config.TXT_264
            Array_Int_TXT_Config(265) = FRM_Config.TXT_265
            Array_Int_TXT_Config(266) = FRM_Config.TXT_266
            Array_Int_TXT_Config(267) = FRM_Config.TXT_267
            Array_Int_TXT_Config(268) = FRM_Config.TXT_268
            Array_Int_TXT_Config(269) = FRM_Config.TXT_269
            Array_Int_TXT_Config(270) = FRM_Config.TXT_270
            Array_Int_TXT_Config(271) = FRM_Config.TXT_271
            Array_Int_TXT_Config(272) = FRM_Config.TXT_272
            Array_Int_TXT_Config(273) = FRM_Config.TXT_273
            Array_Int_TXT_Config(274) = FRM_Config.TXT_274
            Array_Int_TXT_Config(275) = FRM_Config.TXT_275
            Array_Int_TXT_Config(276) = FRM_Config.TXT_276
            Array_Int_TXT_Config(277) = FRM_Config.TXT_277
            Array_Int_TXT_Config(278) = FRM_Config.TXT_278
            Array_Int_TXT_Config(279) = FRM_Config.TXT_279
            Array_Int_TXT_Config(280) = FRM_Config.TXT_280
            Array_Int_TXT_Config(281) = FRM_Config.TXT_281
            Array_Int_TXT_Config(282) = FRM_Config.TXT_282
            Array_Int_TXT_Config(283) = FRM_Config.TXT_283
            Array_Int_TXT_Config(284) = FRM_Config.TXT_284
            Array_Int_TXT_Config(285) = FRM_Config.TXT_285
            Array_Int_TXT_Config(286) = FRM_Config.TXT_286
            Array_Int_TXT_Config(287) = FRM_Config.TXT_287
            Array_Int_TXT_Config(288) = FRM_Config.TXT_288
            Array_Int_TXT_Config(289) = FRM_Config.TXT_289
            Array_Int_TXT_Config(290) = FRM_Config.TXT_290
            Array_Int_TXT_Config(291) = FRM_Config.TXT_291
            Array_Int_TXT_Config(292) = FRM_Config.TXT_292
            Array_Int_TXT_Config(293) = FRM_Config.TXT_293
            Array_Int_TXT_Config(294) = FRM_Config.TXT_294
            Array_Int_TXT_Config(295) = FRM_Config.TXT_295
            Array_Int_TXT_Config(296) = FRM_Config.TXT_296
            Array_Int_TXT_Config(297) = FRM_Config.TXT_297
            Array_Int_TXT_Config(298) = FRM_Config.TXT_298
            Array_Int_TXT_Config(299) = FRM_Config.TXT_299

            'Pega os LBLs no array 'Array_Int_LBL_Config'
            Array_Int_LBL_Config(0) = FRM_Config.LBL_0
            Array_Int_LBL_Config(1) = FRM_Config.LBL_1
            Array_Int_LBL_Config(2) = FRM_Config.LBL_2
            Array_Int_LBL_Config(3) = FRM_Config.LBL_3
            Array_Int_LBL_Config(4) = FRM_Config.LBL_4
            Array_Int_LBL_Config(5) = FRM_Config.LBL_5
            Array_Int_LBL_Config(6) = FRM_Config.LBL_6
            Array_Int_LBL_Config(7) = FRM_Config.LBL_7
            Array_Int_LBL_Config(8) = FRM_Config.LBL_8
            Array_Int_LBL_Config(9) = FRM_Config.LBL_9
            Array_Int_LBL_Config(10) = FRM_Config.LBL_10
            Array_Int_LBL_Config(11) = FRM_Config.LBL_11
            Array_Int_LBL_Config(12) = FRM_Config.LBL_12
            Array_Int_LBL_Config(13) = FRM_Config.LBL_13
            Array_Int_LBL_Config(14) = FRM_Config.LBL_14
            Array_Int_LBL_Config(15) = FRM_Config.LBL_15
            Array_Int_LBL_Config(16) = FRM_Config.LBL_16
            Array_Int_LBL_Config(17) = FRM_Config.LBL_17
            Array_Int_LBL_Config(18) = FRM_Config.LBL_18
            Array_Int_LBL_Config(19) = FRM_Config.LBL_19
            Array_Int_LBL_Config(20) = FRM_Config.LBL_20
            Array_Int_LBL_Config(21) = FRM_Config.LBL_21
            Array_Int_LBL_Config(22) = FRM_Config.LBL_22
            Array_Int_LBL_Config(23) = FRM_Config.LBL_23
            Array_Int_LBL_Config(24) = FRM_Config.LBL_24
            Array_Int_LBL_Config(25) = FRM_Config.LBL_25
            Array_Int_LBL_Config(26) = FRM_Config.LBL_26
            Array_Int_LBL_Config(27) = FRM_Config.LBL_27
            Array_Int_LBL_Config(28) = FRM_Config.LBL_28
            Array_Int_LBL_Config(29) = FRM_Config.LBL_29
            Array_Int_LBL_Config(30) = FRM_Config.LBL_30
            Array_Int_LBL_Config(31) = FRM_Config.LBL_31
            Array_Int_LBL_Config(32) = FRM_Config.LBL_32
            Array_Int_LBL_Config(33) = FRM_Config.LBL_33
            Array_Int_LBL_Config(34) = FRM_Config.LBL_34
            Array_Int_LBL_Config(35) = FRM_Config.LBL_35
            Array_Int_LBL_Config(36) = FRM_Config.LBL_36
            Array_Int_LBL_Config(37) = FRM_Config.LBL_37
            Array_Int_LBL_Config(38) = FRM_Config.LBL_38
            Array_Int_LBL_Config(39) = FRM_Config.LBL_39
            Array_Int_LBL_Config(40) = FRM_Config.LBL_40
            Array_Int_LBL_Config(41) = FRM_Config.LBL_41
            Array_Int_LBL_Config(42) = FRM_Config.LBL_42
            Array_Int_LBL_Config(43) = FRM_Config.LBL_43
            Array_Int_LBL_Config(44) = FRM_Config.LBL_44
            Array_Int_LBL_Config(45) = FRM_Config.LBL_45
            Array_Int_LBL_Config(46) = FRM_Config.LBL_46
            Array_Int_LBL_Config(47) = FRM_Config.LBL_47
            Array_Int_LBL_Config(48) = FRM_Config.LBL_48
            Array_Int_LBL_Config(49) = FRM_Config.LBL_49
            Array_Int_LBL_Config(50) = FRM_Config.LBL_50
            Array_Int_LBL_Config(51) = FRM_Config.LBL_51
            Array_Int_LBL_Config(52) = FRM_Config.LBL_52
            Array_Int_LBL_Config(53) = FRM_Config.LBL_53
            Array_Int_LBL_Config(54) = FRM_Config.LBL_54
            Array_Int_LBL_Config(55) = FRM_Config.LBL_55
            Array_Int_LBL_Config(56) = FRM_Config.LBL_56
            Array_Int_LBL_Config(57) = FRM_Config.LBL_57
            Array_Int_LBL_Config(58) = FRM_Config.LBL_58
            Array_Int_LBL_Config(59) = FRM_Config.LBL_59
            Array_Int_LBL_Config(60) = FRM_Config.LBL_60
            Array_Int_LBL_Config(61) = FRM_Config.LBL_61
            Array_Int_LBL_Config(62) = FRM_Config.LBL_62
            Array_Int_LBL_Config(63) = FRM_Config.LBL_63
            Array_Int_LBL_Config(64) = FRM_Config.LBL_64
            Array_Int_LBL_Config(65) = FRM_Config.LBL_65
            Array_Int_LBL_Config(66) = FRM_Config.LBL_66
            Array_Int_LBL_Config(67) = FRM_Config.LBL_67
            Array_Int_LBL_Config(68) = FRM_Config.LBL_68
            Array_Int_LBL_Config(69) = FRM_Config.LBL_69
            Array_Int_LBL_Config(70) = FRM_Config.LBL_70
            Array_Int_LBL_Config(71) = FRM_Config.LBL_71
            Array_Int_LBL_Config(72) = FRM_Config.LBL_72
            Array_Int_LBL_Config(73) = FRM_Config.LBL_73
            Array_Int_LBL_Config(74) = FRM_Config.LBL_74
            Array_Int_LBL_Config(75) = FRM_Config.LBL_75
            Array_Int_LBL_Config(76) = FRM_Config.LBL_76
            Array_Int_LBL_Config(77) = FRM_Config.LBL_77
            Array_Int_LBL_Config(78) = FRM_Config.LBL_78
            Array_Int_LBL_Config(79) = FRM_Config.LBL_79
            Array_Int_LBL_Config(80) = FRM_Config.LBL_80
            Array_Int_LBL_Config(81) = FRM_Config.LBL_81
            Array_Int_LBL_Config(82) = FRM_Config.LBL_82
            Array_Int_LBL_Config(83) = FRM_Config.LBL_83
            Array_Int_LBL_Config(84) = FRM_Config.LBL_84
            Array_Int_LBL_Config(85) = FRM_Config.LBL_85
            Array_Int_LBL_Config(86) = FRM_Config.LBL_86
            Array_Int_LBL_Config(87) = FRM_Config.LBL_87
            Array_Int_LBL_Config(88) = FRM_Config.LBL_88
            Array_Int_LBL_Config(89) = FRM_Config.LBL_89
            Array_Int_LBL_Config(90) = FRM_Config.LBL_90
            Array_Int_LBL_Config(91) = FRM_Config.LBL_91
            Array_Int_LBL_Config(92) = FRM_Config.LBL_92
            Array_Int_LBL_Config(93) = FRM_Config.LBL_93
            Array_Int_LBL_Config(94) = FRM_Config.LBL_94
            Array_Int_LBL_Config(95) = FRM_Config.LBL_95
            Array_Int_LBL_Config(96) = FRM_Config.LBL_96
            Array_Int_LBL_Config(97) = FRM_Config.LBL_97
            Array_Int_LBL_Config(98) = FRM_Config.LBL_98
            Array_Int_LBL_Config(99) = FRM_Config.LBL_99
            Array_Int_LBL_Config(100) = FRM_Config.LBL_100
            Array_Int_LBL_Config(101) = FRM_Config.LBL_101
            Array_Int_LBL_Config(102) = FRM_Config.LBL_102
            Array_Int_LBL_Config(103) = FRM_Config.LBL_103
            Array_Int_LBL_Config(104) = FRM_Config.LBL_104
            Array_Int_LBL_Config(105) = FRM_Config.LBL_105
            Array_Int_LBL_Config(106) = FRM_Config.LBL_106
            Array_Int_LBL_Config(107) = FRM_Config.LBL_107
            Array_Int_LBL_Config(108) = FRM_Config.LBL_108
            Array_Int_LBL_Config(109) = FRM_Config.LBL_109
            Array_Int_LBL_Config(110) = FRM_Config.LBL_110
            Array_Int_LBL_Config(111) = FRM_Config.LBL_111
            Array_Int_LBL_Config(112) = FRM_Config.LBL_112
            Array_Int_LBL_Config(113) = FRM_Config.LBL_113
            Array_Int_LBL_Config(114) = FRM_Config.LBL_114
            Array_Int_LBL_Config(115) = FRM_Config.LBL_115
            Array_Int_LBL_Config(116) = FRM_Config.LBL_116
            Array_Int_LBL_Config(117) = FRM_Config.LBL_117
            Array_Int_LBL_Config(118) = FRM_Config.LBL_118
            Array_Int_LBL_Config(119) = FRM_Config.LBL_119
            Array_Int_LBL_Config(120) = FRM_Config.LBL_120
            Array_Int_LBL_Config(121) = FRM_Config.LBL_121
            Array_Int_LBL_Config(122) = FRM_Config.LBL_122
            Array_Int_LBL_Config(123) = FRM_Config.LBL_123
            Array_Int_LBL_Config(124) = FRM_Config.LBL_124
            Array_Int_LBL_Config(125) = FRM_Config.LBL_125
            Array_Int_LBL_Config(126) = FRM_Config.LBL_126
            Array_Int_LBL_Config(127) = FRM_Config.LBL_127
            Array_Int_LBL_Config(128) = FRM_Config.LBL_128
            Array_Int_LBL_Config(129) = FRM_Config.LBL_129
            Array_Int_LBL_Config(130) = FRM_Config.LBL_130
            Array_Int_LBL_Config(131) = FRM_Config.LBL_131
            Array_Int_LBL_Config(132) = FRM_Config.LBL_132
            Array_Int_LBL_Config(133) = FRM_Config.LBL_133
            Array_Int_LBL_Config(134) = FRM_Config.LBL_134
            Array_Int_LBL_Config(135) = FRM_Config.LBL_135
            Array_Int_LBL_Config(136) = FRM_Config.LBL_136
            Array_Int_LBL_Config(137) = FRM_Config.LBL_137
            Array_Int_LBL_Config(138) = FRM_Config.LBL_138
            Array_Int_LBL_Config(139) = FRM_Config.LBL_139
            Array_Int_LBL_Config(140) = FRM_Config.LBL_140
            Array_Int_LBL_Config(141) = FRM_Config.LBL_141
            Array_Int_LBL_Config(142) = FRM_Config.LBL_142
            Array_Int_LBL_Config(143) = FRM_Config.LBL_143
            Array_Int_LBL_Config(144) = FRM_Config.LBL_144
            Array_Int_LBL_Config(145) = FRM_Config.LBL_145
            Array_Int_LBL_Config(146) = FRM_Config.LBL_146
            Array_Int_LBL_Config(147) = FRM_Config.LBL_147
            Array_Int_LBL_Config(148) = FRM_Config.LBL_148
            Array_Int_LBL_Config(149) = FRM_Config.LBL_149
            Array_Int_LBL_Config(150) = FRM_Config.LBL_150
            Array_Int_LBL_Config(151) = FRM_Config.LBL_151
            Array_Int_LBL_Config(152) = FRM_Config.LBL_152
            Array_Int_LBL_Config(153) = FRM_Config.LBL_153
            Array_Int_LBL_Config(154) = FRM_Config.LBL_154
            Array_Int_LBL_Config(155) = FRM_Config.LBL_155
            Array_Int_LBL_Config(156) = FRM_Config.LBL_156
            Array_Int_LBL_Config(157) = FRM_Config.LBL_157
            Array_Int_LBL_Config(158) = FRM_Config.LBL_158
            Array_Int_LBL_Config(159) = FRM_Config.LBL_159
            Array_Int_LBL_Config(160) = FRM_Config.LBL_160
            Array_Int_LBL_Config(161) = FRM_Config.LBL_161
            Array_Int_LBL_Config(162) = FRM_Config.LBL_162
            Array_Int_LBL_Config(163) = FRM_Config.LBL_163
            Array_Int_LBL_Config(164) = FRM_Config.LBL_164
            Array_Int_LBL_Config(165) = FRM_Config.LBL_165
            Array_Int_LBL_Config(166) = FRM_Config.LBL_166
            Array_Int_LBL_Config(167) = FRM_Config.LBL_167
            Array_Int_LBL_Config(168) = FRM_Config.LBL_168
            Array_Int_LBL_Config(169) = FRM_Config.LBL_169
            Array_Int_LBL_Config(170) = FRM_Config.LBL_170
            Array_Int_LBL_Config(171) = FRM_Config.LBL_171
            Array_Int_LBL_Config(172) = FRM_Config.LBL_172
            Array_Int_LBL_Config(173) = FRM_Config.LBL_173
            Array_Int_LBL_Config(174) = FRM_Config.LBL_174
            Array_Int_LBL_Config(175) = FRM_Config.LBL_175
            Array_Int_LBL_Config(176) = FRM_Config.LBL_176
            Array_Int_LBL_Config(177) = FRM_Config.LBL_177
            Array_Int_LBL_Config(178) = FRM_Config.LBL_178
            Array_Int_LBL_Config(179) = FRM_Config.LBL_179
            Array_Int_LBL_Config(180) = FRM_Config.LBL_180
            Array_Int_LBL_Config(181) = FRM_Config.LBL_181
            Array_Int_LBL_Config(182) = FRM_Config.LBL_182
            Array_Int_LBL_Config(183) = FRM_Config.LBL_183
            Array_Int_LBL_Config(184) = FRM_Config.LBL_184
            Array_Int_LBL_Config(185) = FRM_Config.LBL_185
            Array_Int_LBL_Config(186) = FRM_Config.LBL_186
            Array_Int_LBL_Config(187) = FRM_Config.LBL_187
            Array_Int_LBL_Config(188) = FRM_Config.LBL_188
            Array_Int_LBL_Config(189) = FRM_Config.LBL_189
            Array_Int_LBL_Config(190) = FRM_Config.LBL_190
            Array_Int_LBL_Config(191) = FRM_Config.LBL_191
            Array_Int_LBL_Config(192) = FRM_Config.LBL_192
            Array_Int_LBL_Config(193) = FRM_Config.LBL_193
            Array_Int_LBL_Config(194) = FRM_Config.LBL_194
            Array_Int_LBL_Config(195) = FRM_Config.LBL_195
            Array_Int_LBL_Config(196) = FRM_Config.LBL_196
            Array_Int_LBL_Config(197) = FRM_Config.LBL_197
            Array_Int_LBL_Config(198) = FRM_Config.LBL_198
            Array_Int_LBL_Config(199) = FRM_Config.LBL_199
            Array_Int_LBL_Config(200) = FRM_Config.LBL_200
            Array_Int_LBL_Config(201) = FRM_Config.LBL_201
            Array_Int_LBL_Config(202) = FRM_Config.LBL_202
            Array_Int_LBL_Config(203) = FRM_Config.LBL_203
            Array_Int_LBL_Config(204) = FRM_Config.LBL_204
            Array_Int_LBL_Config(205) = FRM_Config.LBL_205
            Array_Int_LBL_Config(206) = FRM_Config.LBL_206
            Array_Int_LBL_Config(207) = FRM_Config.LBL_207
            Array_Int_LBL_Config(208) = FRM_Config.LBL_208
            Array_Int_LBL_Config(209) = FRM_Config.LBL_209
            Array_Int_LBL_Config(210) = FRM_Config.LBL_210
            Array_Int_LBL_Config(211) = FRM_Config.LBL_211
            Array_Int_LBL_Config(212) = FRM_Config.LBL_212
            Array_Int_LBL_Config(213) = FRM_Config.LBL_213
            Array_Int_LBL_Config(214) = FRM_Config.LBL_214
            Array_Int_LBL_Config(215) = FRM_Config.LBL_215
            Array_Int_LBL_Config(216) = FRM_Config.LBL_216
            Array_Int_LBL_Config(217) = FRM_Config.LBL_217
            Array_Int_LBL_Config(218) = FRM_Config.LBL_218
            Array_Int_LBL_Config(219) = FRM_Config.LBL_219
            Array_Int_LBL_Config(220) = FRM_Config.LBL_220
            Array_Int_LBL_Config(221) = FRM_Config.LBL_221
            Array_Int_LBL_Config(222) = FRM_Config.LBL_222
            Array_Int_LBL_Config(223) = FRM_Config.LBL_223
            Array_Int_LBL_Config(224) = FRM_Config.LBL_224
            Array_Int_LBL_Config(225) = FRM_Config.LBL_225
            Array_Int_LBL_Config(226) = FRM_Config.LBL_226
            Array_Int_LBL_Config(227) = FRM_Config.LBL_227
            Array_Int_LBL_Config(228) = FRM_Config.LBL_228
            Array_Int_LBL_Config(229) = FRM_Config.LBL_229
            Array_Int_LBL_Config(230) = FRM_Config.LBL_230
            Array_Int_LBL_Config(231) = FRM_Config.LBL_231
            Array_Int_LBL_Config(232) = FRM_Config.LBL_232
            Array_Int_LBL_Config(233) = FRM_Config.LBL_233
            Array_Int_LBL_Config(234) = FRM_Config.LBL_234
            Array_Int_LBL_Config(235) = FRM_Config.LBL_235
            Array_Int_LBL_Config(236) = FRM_Config.LBL_236
            Array_Int_LBL_Config(237) = FRM_Config.LBL_237
            Array_Int_LBL_Config(238) = FRM_Config.LBL_238
            Array_Int_LBL_Config(239) = FRM_Config.LBL_239
            Array_Int_LBL_Config(240) = FRM_Config.LBL_240
            Array_Int_LBL_Config(241) = FRM_Config.LBL_241
            Array_Int_LBL_Config(242) = FRM_Config.LBL_242
            Array_Int_LBL_Config(243) = FRM_Config.LBL_243
            Array_Int_LBL_Config(244) = FRM_Config.LBL_244
            Array_Int_LBL_Config(245) = FRM_Config.LBL_245
            Array_Int_LBL_Config(246) = FRM_Config.LBL_246
            Array_Int_LBL_Config(247) = FRM_Config.LBL_247
            Array_Int_LBL_Config(248) = FRM_Config.LBL_248
            Array_Int_LBL_Config(249) = FRM_Config.LBL_249
            Array_Int_LBL_Config(250) = FRM_Config.LBL_250
            Array_Int_LBL_Config(251) = FRM_Config.LBL_251
            Array_Int_LBL_Config(252) = FRM_Config.LBL_252
            Array_Int_LBL_Config(253) = FRM_Config.LBL_253
            Array_Int_LBL_Config(254) = FRM_Config.LBL_254
            Array_Int_LBL_Config(255) = FRM_Config.LBL_255
            Array_Int_LBL_Config(256) = FRM_Config.LBL_256
            Array_Int_LBL_Config(257) = FRM_Config.LBL_257
            Array_Int_LBL_Config(258) = FRM_Config.LBL_258
            Array_Int_LBL_Config(259) = FRM_Config.LBL_259
            Array_Int_LBL_Config(260) = FRM_Config.LBL_260
            Array_Int_LBL_Config(261) = FRM_Config.LBL_261
            Array_Int_LBL_Config(262) = FRM_Config.LBL_262
            Array_Int_LBL_Config(263) = FRM_Config.LBL_263
            Array_Int_LBL_Config(264) = FRM_Config.LBL_264
            Array_Int_LBL_Config(265) = FRM_Config.LBL_265
            Array_Int_LBL_Config(266) = FRM_Config.LBL_266
            Array_Int_LBL_Config(267) = FRM_Config.LBL_267
            Array_Int_LBL_Config(268) = FRM_Config.LBL_268
            Array_Int_LBL_Config(269) = FRM_Config.LBL_269
            Array_Int_LBL_Config(270) = FRM_Config.LBL_270
            Array_Int_LBL_Config(271) = FRM_Config.LBL_271
            Array_Int_LBL_Config(272) = FRM_Config.LBL_272
            Array_Int_LBL_Config(273) = FRM_Config.LBL_273
            Array_Int_LBL_Config(274) = FRM_Config.LBL_274
            Array_Int_LBL_Config(275) = FRM_Config.LBL_275
            Array_Int_LBL_Config(276) = FRM_Config.LBL_276
            Array_Int_LBL_Config(277) = FRM_Config.LBL_277
            Array_Int_LBL_Config(278) = FRM_Config.LBL_278
            Array_Int_LBL_Config(279) = FRM_Config.LBL_279
            Array_Int_LBL_Config(280) = FRM_Config.LBL_280
            Array_Int_LBL_Config(281) = FRM_Config.LBL_281
            Array_Int_LBL_Config(282) = FRM_Config.LBL_282
            Array_Int_LBL_Config(283) = FRM_Config.LBL_283
            Array_Int_LBL_Config(284) = FRM_Config.LBL_284
            Array_Int_LBL_Config(285) = FRM_Config.LBL_285
            Array_Int_LBL_Config(286) = FRM_Config.LBL_286
            Array_Int_LBL_Config(287) = FRM_Config.LBL_287
            Array_Int_LBL_Config(288) = FRM_Config.LBL_288
            Array_Int_LBL_Config(289) = FRM_Config.LBL_289
            Array_Int_LBL_Config(290) = FRM_Config.LBL_290
            Array_Int_LBL_Config(291) = FRM_Config.LBL_291
            Array_Int_LBL_Config(292) = FRM_Config.LBL_292
            Array_Int_LBL_Config(293) = FRM_Config.LBL_293
            Array_Int_LBL_Config(294) = FRM_Config.LBL_294
            Array_Int_LBL_Config(295) = FRM_Config.LBL_295
            Array_Int_LBL_Config(296) = FRM_Config.LBL_296
            Array_Int_LBL_Config(297) = FRM_Config.LBL_297
            Array_Int_LBL_Config(298) = FRM_Config.LBL_298
            Array_Int_LBL_Config(299) = FRM_Config.LBL_299


            'Pega os strings no array 'String_Int_Config'
            For i As Integer = 0 To 299
                ' Captions follow the pattern "<i> - <name>", so LBL_12 for a setting named X
                ' reads "12 - X". The number on screen is the column suffix of Int_<i>.
                Array_Int_LBL_Config(i).Text = i & " - " & String_Int_Config(i)
                ' TabIndex follows the index, so tabbing moves through the integer boxes of one
                ' container in index order.
                Array_Int_TXT_Config(i).TabIndex = i
            Next

            ' Label and text box are shown or hidden as a pair. Both branches set the value, so a
            ' renamed entry reappears on the next run.
            For i As Integer = 0 To 299
                If String_Int_Config(i) = "RESERVA" Then
                    Array_Int_LBL_Config(i).Visible = False
                    Array_Int_TXT_Config(i).Visible = False
                Else
                    Array_Int_LBL_Config(i).Visible = True
                    Array_Int_TXT_Config(i).Visible = True
                End If
            Next
            ' A reserved name at 250 removes TAB_5 and TAB_6. Otherwise a reserved name at 284
            ' removes only TAB_6. 284 is 250 + 34, the same step of 34 used by the cascade below.
            If String_Int_Config(250) = "RESERVA" Then '5
                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_5")
                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_6")
            Else
                If String_Int_Config(284) = "RESERVA" Then '6
                    FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_6")
                End If
            End If
            ' Cascade for TAB_7 to TAB_14. It tests indices 0, 34, 68, 102, 136, 170, 204 and 238,
            ' each 34 apart, and the first reserved one removes its tab and every later tab. For
            ' example, if 0 and 34 have normal names but 68 is RESERVA, TAB_9 to TAB_14 go and
            ' TAB_7 and TAB_8 stay. Indices after the first reserved one are never tested.
            If String_Int_Config(0) = "RESERVA" Then '7
                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_7")
                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_8")
                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_9")
                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_10")
                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_11")
                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_12")
                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_13")
                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_14")
            Else
                If String_Int_Config(34) = "RESERVA" Then '8
                    FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_8")
                    FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_9")
                    FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_10")
                    FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_11")
                    FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_12")
                    FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_13")
                    FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_14")
                Else
                    If String_Int_Config(68) = "RESERVA" Then '9
                        FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_9")
                        FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_10")
                        FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_11")
                        FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_12")
                        FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_13")
                        FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_14")
                    Else
                        If String_Int_Config(102) = "RESERVA" Then '10
                            FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_10")
                            FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_11")
                            FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_12")
                            FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_13")
                            FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_14")
                        Else
                            If String_Int_Config(136) = "RESERVA" Then '11
                                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_11")
                                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_12")
                                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_13")
                                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_14")
                            Else
                                If String_Int_Config(170) = "RESERVA" Then '12
                                    FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_12")
                                    FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_13")
                                    FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_14")
                                Else
                                    If String_Int_Config(204) = "RESERVA" Then '13
                                        FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_13")
                                        FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_14")
                                    Else
                                        If String_Int_Config(204) = "RESERVA" Then '14
                                            FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_13")
                                            FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_14")
                                        Else
                                            ' The last step of the cascade decides only TAB_14,
                                            ' from index 238, which is 7 × 34.
                                            If String_Int_Config(238) = "RESERVA" Then '15
                                                FRM_Config.TbControl_Configuracoes.TabPages.RemoveByKey("TAB_14")
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            '===============================================================================================================================================================================
            '===============================================================================================================================================================================

            If String_GRBOX_Calibra(0) = "RESERVA" Then
                ' The calibration button on FRM_Config follows the name of calibration slot 0, and
                ' is hidden when that name is RESERVA. The calibration screen is not set up here,
                ' yet String_GRBOX_Calibra must already be filled.
                FRM_Config.BTN_Calibracao.Visible = False
            Else
                FRM_Config.BTN_Calibracao.Visible = True
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Sets up FRM_Calibracao in a fixed order: group boxes, current-number labels, current-value
    ''' labels, info labels, copy buttons, then the integer fields 300 to 400. Each step traps its
    ''' own errors, so the later steps still run. SAtualiza_FRM_Calibracao and
    ''' SSalva_Calibracao_No_Banco use the arrays bound here, so this must run before either of
    ''' them.
    ''' </summary>
    Public Shared Sub SConfigura_Tela_Calibracao()
        Try
            SArray_GRBOX_Calibra()
            SArray_Numero_Atual_LBL_Calibra()
            SArray_VALOR_Atual_LBL_Calibra()
            SArray_Info_LBL_Calibra()
            SArray_BTN_Copia_Calibra()
            SInteger_Calibra()
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Binds GRBOX_Calibra_0..GRBOX_Calibra_17, captions them as "&lt;i&gt; - &lt;name&gt;" and
    ''' hides reserved ones. It then removes tabs of TBCON_Calibracao based on slots 6 and 12.
    ''' </summary>
    Private Shared Sub SArray_GRBOX_Calibra()
        Try
            'Monta array dos GroupBoxes de calibração
            Array_GRBOX_Calibra(0) = FRM_Calibracao.GRBOX_Calibra_0
            Array_GRBOX_Calibra(1) = FRM_Calibracao.GRBOX_Calibra_1
            Array_GRBOX_Calibra(2) = FRM_Calibracao.GRBOX_Calibra_2
            Array_GRBOX_Calibra(3) = FRM_Calibracao.GRBOX_Calibra_3
            Array_GRBOX_Calibra(4) = FRM_Calibracao.GRBOX_Calibra_4
            Array_GRBOX_Calibra(5) = FRM_Calibracao.GRBOX_Calibra_5
            Array_GRBOX_Calibra(6) = FRM_Calibracao.GRBOX_Calibra_6
            Array_GRBOX_Calibra(7) = FRM_Calibracao.GRBOX_Calibra_7
            Array_GRBOX_Calibra(8) = FRM_Calibracao.GRBOX_Calibra_8
            Array_GRBOX_Calibra(9) = FRM_Calibracao.GRBOX_Calibra_9
            Array_GRBOX_Calibra(10) = FRM_Calibracao.GRBOX_Calibra_10
            Array_GRBOX_Calibra(11) = FRM_Calibracao.GRBOX_Calibra_11
            Array_GRBOX_Calibra(12) = FRM_Calibracao.GRBOX_Calibra_12
            Array_GRBOX_Calibra(13) = FRM_Calibracao.GRBOX_Calibra_13
            Array_GRBOX_Calibra(14) = FRM_Calibracao.GRBOX_Calibra_14
            Array_GRBOX_Calibra(15) = FRM_Calibracao.GRBOX_Calibra_15
            Array_GRBOX_Calibra(16) = FRM_Calibracao.GRBOX_Calibra_16
            Array_GRBOX_Calibra(17) = FRM_Calibracao.GRBOX_Calibra_17

            ' The loop bound comes from the array length, 18, so it follows Quant_Calibra. A new
            ' slot still needs its assignment line above; otherwise the loop meets Nothing and the
            ' Catch ends the method.
            For i As Integer = 0 To Array_GRBOX_Calibra.Length - 1
                Array_GRBOX_Calibra(i).Text = i & " - " & String_GRBOX_Calibra(i)
                If String_GRBOX_Calibra(i) = "RESERVA" Then
                    Array_GRBOX_Calibra(i).Visible = False
                Else
                    Array_GRBOX_Calibra(i).Visible = True
                End If
            Next

            ' A reserved slot 6 removes TAB_2 to TAB_4. Otherwise a reserved slot 12 removes TAB_3
            ' and TAB_4. The tested slots step by 6, and the first reserved one removes its tab
            ' and every later one.
            If String_GRBOX_Calibra(6) = "RESERVA" Then
                FRM_Calibracao.TBCON_Calibracao.TabPages.RemoveByKey("TAB_2")
                FRM_Calibracao.TBCON_Calibracao.TabPages.RemoveByKey("TAB_3")
                FRM_Calibracao.TBCON_Calibracao.TabPages.RemoveByKey("TAB_4")
            Else
                If String_GRBOX_Calibra(12) = "RESERVA" Then
                    FRM_Calibracao.TBCON_Calibracao.TabPages.RemoveByKey("TAB_3")
                    FRM_Calibracao.TBCON_Calibracao.TabPages.RemoveByKey("TAB_4")
                End If
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Binds the calibration form's TXT_300..TXT_400 and LBL_300..LBL_400 into the same arrays the
    ''' configuration form uses. One index scheme therefore covers both forms and the columns
    ''' Int_0..Int_400.
    ''' </summary>
    Private Shared Sub SInteger_Calibra()
        Try
            'Pega os TXT_Boxes da calibração no array 'Array_Int_TXT_Config'
            Array_Int_TXT_Config(300) = FRM_Calibracao.TXT_300
            Array_Int_TXT_Config(301) = FRM_Calibracao.TXT_301
            Array_Int_TXT_Config(302) = FRM_Calibracao.TXT_302
            Array_Int_TXT_Config(303) = FRM_Calibracao.TXT_303
            Array_Int_TXT_Config(304) = FRM_Calibracao.TXT_304
            Array_Int_TXT_Config(305) = FRM_Calibracao.TXT_305
            Array_Int_TXT_Config(306) = FRM_Calibracao.TXT_306
            Array_Int_TXT_Config(307) = FRM_Calibracao.TXT_307
            Array_Int_TXT_Config(308) = FRM_Calibracao.TXT_308
            Array_Int_TXT_Config(309) = FRM_Calibracao.TXT_309
            Array_Int_TXT_Config(310) = FRM_Calibracao.TXT_310
            Array_Int_TXT_Config(311) = FRM_Calibracao.TXT_311
            Array_Int_TXT_Config(312) = FRM_Calibracao.TXT_312
            Array_Int_TXT_Config(313) = FRM_Calibracao.TXT_313
            Array_Int_TXT_Config(314) = FRM_Calibracao.TXT_314
            Array_Int_TXT_Config(315) = FRM_Calibracao.TXT_315
            Array_Int_TXT_Config(316) = FRM_Calibracao.TXT_316
            Array_Int_TXT_Config(317) = FRM_Calibracao.TXT_317
            Array_Int_TXT_Config(318) = FRM_Calibracao.TXT_318
            Array_Int_TXT_Config(319) = FRM_Calibracao.TXT_319
            Array_Int_TXT_Config(320) = FRM_Calibracao.TXT_320
            Array_Int_TXT_Config(321) = FRM_Calibracao.TXT_321
            Array_Int_TXT_Config(322) = FRM_Calibracao.TXT_322
            Array_Int_TXT_Config(323) = FRM_Calibracao.TXT_323
            Array_Int_TXT_Config(324) = FRM_Calibracao.TXT_324
            Array_Int_TXT_Config(325) = FRM_Calibracao.TXT_325
            Array_Int_TXT_Config(326) = FRM_Calibracao.TXT_326
            Array_Int_TXT_Config(327) = FRM_Calibracao.TXT_327
            Array_Int_TXT_Config(328) = FRM_Calibracao.TXT_328
            Array_Int_TXT_Config(329) = FRM_Calibracao.TXT_329
            Array_Int_TXT_Config(330) = FRM_Calibracao.TXT_330
            Array_Int_TXT_Config(331) = FRM_Calibracao.TXT_331
            Array_Int_TXT_Config(332) = FRM_Calibracao.TXT_332
            Array_Int_TXT_Config(333) = FRM_Calibracao.TXT_333
            Array_Int_TXT_Config(334) = FRM_Calibracao.TXT_334
            Array_Int_TXT_Config(335) = FRM_Calibracao.TXT_335
            Array_Int_TXT_Config(336) = FRM_Calibracao.TXT_336
            Array_Int_TXT_Config(337) = FRM_Calibracao.TXT_337
            Array_Int_TXT_Config(338) = FRM_Calibracao.TXT_338
            Array_Int_TXT_Config(339) = FRM_Calibracao.TXT_339
            Array_Int_TXT_Config(340) = FRM_Calibracao.TXT_340
            Array_Int_TXT_Config(341) = FRM_Calibracao.TXT_341
            Array_Int_TXT_Config(342) = FRM_Calibracao.TXT_342
            Array_Int_TXT_Config(343) = FRM_Calibracao.TXT_343
            Array_Int_TXT_Config(344) = FRM_Calibracao.TXT_344
            Array_Int_TXT_Config(345) = FRM_Calibracao.TXT_345
            Array_Int_TXT_Config(346) = FRM_Calibracao.TXT_346
            Array_Int_TXT_Config(347) = FRM_Calibracao.TXT_347
            Array_Int_TXT_Config(348) = FRM_Calibracao.TXT_348
            Array_Int_TXT_Config(349) = FRM_Calibracao.TXT_349
            Array_Int_TXT_Config(350) = FRM_Calibracao.TXT_350
            Array_Int_TXT_Config(351) = FRM_Calibracao.TXT_351
            Array_Int_TXT_Config(352) = FRM_Calibracao.TXT_352
            Array_Int_TXT_Config(353) = FRM_Calibracao.TXT_353
            Array_Int_TXT_Config(354) = FRM_Calibracao.TXT_354
            Array_Int_TXT_Config(355) = FRM_Calibracao.TXT_355
            Array_Int_TXT_Config(356) = FRM_Calibracao.TXT_356
            Array_Int_TXT_Config(357) = FRM_Calibracao.TXT_357
            Array_Int_TXT_Config(358) = FRM_Calibracao.TXT_358
            Array_Int_TXT_Config(359) = FRM_Calibracao.TXT_359
            Array_Int_TXT_Config(360) = FRM_Calibracao.TXT_360
            Array_Int_TXT_Config(361) = FRM_Calibracao.TXT_361
            Array_Int_TXT_Config(362) = FRM_Calibracao.TXT_362
            Array_Int_TXT_Config(363) = FRM_Calibracao.TXT_363
            Array_Int_TXT_Config(364) = FRM_Calibracao.TXT_364
            Array_Int_TXT_Config(365) = FRM_Calibracao.TXT_365
            Array_Int_TXT_Config(366) = FRM_Calibracao.TXT_366
            Array_Int_TXT_Config(367) = FRM_Calibracao.TXT_367
            Array_Int_TXT_Config(368) = FRM_Calibracao.TXT_368
            Array_Int_TXT_Config(369) = FRM_Calibracao.TXT_369
            Array_Int_TXT_Config(370) = FRM_Calibracao.TXT_370
            Array_Int_TXT_Config(371) = FRM_Calibracao.TXT_371
            Array_Int_TXT_Config(372) = FRM_Calibracao.TXT_372
            Array_Int_TXT_Config(373) = FRM_Calibracao.TXT_373
            Array_Int_TXT_Config(374) = FRM_Calibracao.TXT_374
            Array_Int_TXT_Config(375) = FRM_Calibracao.TXT_375
            Array_Int_TXT_Config(376) = FRM_Calibracao.TXT_376
            Array_Int_TXT_Config(377) = FRM_Calibracao.TXT_377
            Array_Int_TXT_Config(378) = FRM_Calibracao.TXT_378
            Array_Int_TXT_Config(379) = FRM_Calibracao.TXT_379
            Array_Int_TXT_Config(380) = FRM_Calibracao.TXT_380
            Array_Int_TXT_Config(381) = FRM_Calibracao.TXT_381
            Array_Int_TXT_Config(382) = FRM_Calibracao.TXT_382
            Array_Int_TXT_Config(383) = FRM_Calibracao.TXT_383
            Array_Int_TXT_Config(384) = FRM_Calibracao.TXT_384
            Array_Int_TXT_Config(385) = FRM_Calibracao.TXT_385
            Array_Int_TXT_Config(386) = FRM_Calibracao.TXT_386
            Array_Int_TXT_Config(387) = FRM_Calibracao.TXT_387
            Array_Int_TXT_Config(388) = FRM_Calibracao.TXT_388
            Array_Int_TXT_Config(389) = FRM_Calibracao.TXT_389
            Array_Int_TXT_Config(390) = FRM_Calibracao.TXT_390
            Array_Int_TXT_Config(391) = FRM_Calibracao.TXT_391
            Array_Int_TXT_Config(392) = FRM_Calibracao.TXT_392
            Array_Int_TXT_Config(393) = FRM_Calibracao.TXT_393
            Array_Int_TXT_Config(394) = FRM_Calibracao.TXT_394
            Array_Int_TXT_Config(395) = FRM_Calibracao.TXT_395
            Array_Int_TXT_Config(396) = FRM_Calibracao.TXT_396
            Array_Int_TXT_Config(397) = FRM_Calibracao.TXT_397
            Array_Int_TXT_Config(398) = FRM_Calibracao.TXT_398
            Array_Int_TXT_Config(399) = FRM_Calibracao.TXT_399
            Array_Int_TXT_Config(400) = FRM_Calibracao.TXT_400

            'Pega os LBLs da calibração no array 'Array_Int_LBL_Config'
            Array_Int_LBL_Config(300) = FRM_Calibracao.LBL_300
            Array_Int_LBL_Config(301) = FRM_Calibracao.LBL_301
            Array_Int_LBL_Config(302) = FRM_Calibracao.LBL_302
            Array_Int_LBL_Config(303) = FRM_Calibracao.LBL_303
            Array_Int_LBL_Config(304) = FRM_Calibracao.LBL_304
            Array_Int_LBL_Config(305) = FRM_Calibracao.LBL_305
            Array_Int_LBL_Config(306) = FRM_Calibracao.LBL_306
            Array_Int_LBL_Config(307) = FRM_Calibracao.LBL_307
            Array_Int_LBL_Config(308) = FRM_Calibracao.LBL_308
            Array_Int_LBL_Config(309) = FRM_Calibracao.LBL_309
            Array_Int_LBL_Config(310) = FRM_Calibracao.LBL_310
            Array_Int_LBL_Config(311) = FRM_Calibracao.LBL_311
            Array_Int_LBL_Config(312) = FRM_Calibracao.LBL_312
            Array_Int_LBL_Config(313) = FRM_Calibracao.LBL_313
            Array_Int_LBL_Config(314) = FRM_Calibracao.LBL_314
            Array_Int_LBL_Config(315) = FRM_Calibracao.LBL_315
            Array_Int_LBL_Config(316) = FRM_Calibracao.LBL_316
            Array_Int_LBL_Config(317) = FRM_Calibracao.LBL_317
            Array_Int_LBL_Config(318) = FRM_Calibracao.LBL_318
            Array_Int_LBL_Config(319) = FRM_Calibracao.LBL_319
            Array_Int_LBL_Config(320) = FRM_Calibracao.LBL_320
            Array_Int_LBL_Config(321) = FRM_Calibracao.LBL_321
            Array_Int_LBL_Config(322) = FRM_Calibracao.LBL_322
            Array_Int_LBL_Config(323) = FRM_Calibracao.LBL_323
            Array_Int_LBL_Config(324) = FRM_Calibracao.LBL_324
            Array_Int_LBL_Config(325) = FRM_Calibracao.LBL_325
            Array_Int_LBL_Config(326) = FRM_Calibracao.LBL_326
            Array_Int_LBL_Config(327) = FRM_Calibracao.LBL_327
            Array_Int_LBL_Config(328) = FRM_Calibracao.LBL_328
            Array_Int_LBL_Config(329) = FRM_Calibracao.LBL_329
            Array_Int_LBL_Config(330) = FRM_Calibracao.LBL_330
            Array_Int_LBL_Config(331) = FRM_Calibracao.LBL_331
            Array_Int_LBL_Config(332) = FRM_Calibracao.LBL_332
            Array_Int_LBL_Config(333) = FRM_Calibracao.LBL_333
            Array_Int_LBL_Config(334) = FRM_Calibracao.LBL_334
            Array_Int_LBL_Config(335) = FRM_Calibracao.LBL_335
            Array_Int_LBL_Config(336) = FRM_Calibracao.LBL_336
            Array_Int_LBL_Config(337) = FRM_Calibracao.LBL_337
            Array_Int_LBL_Config(338) = FRM_Calibracao.LBL_338
            Array_Int_LBL_Config(339) = FRM_Calibracao.LBL_339
            Array_Int_LBL_Config(340) = FRM_Calibracao.LBL_340
            Array_Int_LBL_Config(341) = FRM_Calibracao.LBL_341
            Array_Int_LBL_Config(342) = FRM_Calibracao.LBL_342
            Array_Int_LBL_Config(343) = FRM_Calibracao.LBL_343
            Array_Int_LBL_Config(344) = FRM_Calibracao.LBL_344
            Array_Int_LBL_Config(345) = FRM_Calibracao.LBL_345
            Array_Int_LBL_Config(346) = FRM_Calibracao.LBL_346
            Array_Int_LBL_Config(347) = FRM_Calibracao.LBL_347
            Array_Int_LBL_Config(348) = FRM_Calibracao.LBL_348
            Array_Int_LBL_Config(349) = FRM_Calibracao.LBL_349
            Array_Int_LBL_Config(350) = FRM_Calibracao.LBL_350
            Array_Int_LBL_Config(351) = FRM_Calibracao.LBL_351
            Array_Int_LBL_Config(352) = FRM_Calibracao.LBL_352
            Array_Int_LBL_Config(353) = FRM_Calibracao.LBL_353
            Array_Int_LBL_Config(354) = FRM_Calibracao.LBL_354
            Array_Int_LBL_Config(355) = FRM_Calibracao.LBL_355
            Array_Int_LBL_Config(356) = FRM_Calibracao.LBL_356
            Array_Int_LBL_Config(357) = FRM_Calibracao.LBL_357
            Array_Int_LBL_Config(358) = FRM_Calibracao.LBL_358
            Array_Int_LBL_Config(359) = FRM_Calibracao.LBL_359
            Array_Int_LBL_Config(360) = FRM_Calibracao.LBL_360
            Array_Int_LBL_Config(361) = FRM_Calibracao.LBL_361
            Array_Int_LBL_Config(362) = FRM_Calibracao.LBL_362
            Array_Int_LBL_Config(363) = FRM_Calibracao.LBL_363
            Array_Int_LBL_Config(364) = FRM_Calibracao.LBL_364
            Array_Int_LBL_Config(365) = FRM_Calibracao.LBL_365
            Array_Int_LBL_Config(366) = FRM_Calibracao.LBL_366
            Array_Int_LBL_Config(367) = FRM_Calibracao.LBL_367
            Array_Int_LBL_Config(368) = FRM_Calibracao.LBL_368
            Array_Int_LBL_Config(369) = FRM_Calibracao.LBL_369
            Array_Int_LBL_Config(370) = FRM_Calibracao.LBL_370
            Array_Int_LBL_Config(371) = FRM_Calibracao.LBL_371
            Array_Int_LBL_Config(372) = FRM_Calibracao.LBL_372
            Array_Int_LBL_Config(373) = FRM_Calibracao.LBL_373
            Array_Int_LBL_Config(374) = FRM_Calibracao.LBL_374
            Array_Int_LBL_Config(375) = FRM_Calibracao.LBL_375
            Array_Int_LBL_Config(376) = FRM_Calibracao.LBL_376
            Array_Int_LBL_Config(377) = FRM_Calibracao.LBL_377
            Array_Int_LBL_Config(378) = FRM_Calibracao.LBL_378
            Array_Int_LBL_Config(379) = FRM_Calibracao.LBL_379
            Array_Int_LBL_Config(380) = FRM_Calibracao.LBL_380
            Array_Int_LBL_Config(381) = FRM_Calibracao.LBL_381
            Array_Int_LBL_Config(382) = FRM_Calibracao.LBL_382
            Array_Int_LBL_Config(383) = FRM_Calibracao.LBL_383
            Array_Int_LBL_Config(384) = FRM_Calibracao.LBL_384
            Array_Int_LBL_Config(385) = FRM_Calibracao.LBL_385
            Array_Int_LBL_Config(386) = FRM_Calibracao.LBL_386
            Array_Int_LBL_Config(387) = FRM_Calibracao.LBL_387
            Array_Int_LBL_Config(388) = FRM_Calibracao.LBL_388
            Array_Int_LBL_Config(389) = FRM_Calibracao.LBL_389
            Array_Int_LBL_Config(390) = FRM_Calibracao.LBL_390
            Array_Int_LBL_Config(391) = FRM_Calibracao.LBL_391
            Array_Int_LBL_Config(392) = FRM_Calibracao.LBL_392
            Array_Int_LBL_Config(393) = FRM_Calibracao.LBL_393
            Array_Int_LBL_Config(394) = FRM_Calibracao.LBL_394
            Array_Int_LBL_Config(395) = FRM_Calibracao.LBL_395
            Array_Int_LBL_Config(396) = FRM_Calibracao.LBL_396
            Array_Int_LBL_Config(397) = FRM_Calibracao.LBL_397
            Array_Int_LBL_Config(398) = FRM_Calibracao.LBL_398
            Array_Int_LBL_Config(399) = FRM_Calibracao.LBL_399
            Array_Int_LBL_Config(400) = FRM_Calibracao.LBL_400

            ' "To Quant_Int" includes 400, so 101 fields are captioned here, from "300 - <name>"
            ' to "400 - <name>".
            For i As Integer = 300 To Quant_Int
                Array_Int_LBL_Config(i).Text = i & " - " & String_Int_Config(i)
                Array_Int_TXT_Config(i).TabIndex = i
            Next

            ' Visibility in this range comes from Array_Int_Visivel, not from RESERVA names. A
            ' Nothing caption hides nothing; the label simply reads "<i> - ".
            For i As Integer = 300 To Quant_Int
                If Array_Int_Visivel(i) = True Then
                    Array_Int_TXT_Config(i).Visible = True
                    Array_Int_LBL_Config(i).Visible = True
                Else
                    Array_Int_TXT_Config(i).Visible = False
                    Array_Int_LBL_Config(i).Visible = False
                End If
            Next
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Binds the 18 current-number value labels and their caption labels. It captions the caption
    ''' labels and applies Array_Numero_Atual_Calibra_Visivel to both.
    ''' </summary>
    Private Shared Sub SArray_Numero_Atual_LBL_Calibra()
        Try
            Array_Numero_Atual_LBL_Calibra(0) = FRM_Calibracao.LBL_Numero_Atual_Calibra_0
            Array_Numero_Atual_LBL_Calibra(1) = FRM_Calibracao.LBL_Numero_Atual_Calibra_1
            Array_Numero_Atual_LBL_Calibra(2) = FRM_Calibracao.LBL_Numero_Atual_Calibra_2
            Array_Numero_Atual_LBL_Calibra(3) = FRM_Calibracao.LBL_Numero_Atual_Calibra_3
            Array_Numero_Atual_LBL_Calibra(4) = FRM_Calibracao.LBL_Numero_Atual_Calibra_4
            Array_Numero_Atual_LBL_Calibra(5) = FRM_Calibracao.LBL_Numero_Atual_Calibra_5
            Array_Numero_Atual_LBL_Calibra(6) = FRM_Calibracao.LBL_Numero_Atual_Calibra_6
            Array_Numero_Atual_LBL_Calibra(7) = FRM_Calibracao.LBL_Numero_Atual_Calibra_7
            Array_Numero_Atual_LBL_Calibra(8) = FRM_Calibracao.LBL_Numero_Atual_Calibra_8
            Array_Numero_Atual_LBL_Calibra(9) = FRM_Calibracao.LBL_Numero_Atual_Calibra_9
            Array_Numero_Atual_LBL_Calibra(10) = FRM_Calibracao.LBL_Numero_Atual_Calibra_10
            Array_Numero_Atual_LBL_Calibra(11) = FRM_Calibracao.LBL_Numero_Atual_Calibra_11
            Array_Numero_Atual_LBL_Calibra(12) = FRM_Calibracao.LBL_Numero_Atual_Calibra_12
            Array_Numero_Atual_LBL_Calibra(13) = FRM_Calibracao.LBL_Numero_Atual_Calibra_13
            Array_Numero_Atual_LBL_Calibra(14) = FRM_Calibracao.LBL_Numero_Atual_Calibra_14
            Array_Numero_Atual_LBL_Calibra(15) = FRM_Calibracao.LBL_Numero_Atual_Calibra_15
            Array_Numero_Atual_LBL_Calibra(16) = FRM_Calibracao.LBL_Numero_Atual_Calibra_16
            Array_Numero_Atual_LBL_Calibra(17) = FRM_Calibracao.LBL_Numero_Atual_Calibra_17

            ' The caption labels are bound in a second block with the same 0..17 order, so index i
            ' pairs a caption with its value label.
            Array_Numero_Atual_LBL_Calibra_Texto(0) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_0
            Array_Numero_Atual_LBL_Calibra_Texto(1) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_1
            Array_Numero_Atual_LBL_Calibra_Texto(2) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_2
            Array_Numero_Atual_LBL_Calibra_Texto(3) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_3
            Array_Numero_Atual_LBL_Calibra_Texto(4) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_4
            Array_Numero_Atual_LBL_Calibra_Texto(5) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_5
            Array_Numero_Atual_LBL_Calibra_Texto(6) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_6
            Array_Numero_Atual_LBL_Calibra_Texto(7) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_7
            Array_Numero_Atual_LBL_Calibra_Texto(8) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_8
            Array_Numero_Atual_LBL_Calibra_Texto(9) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_9
            Array_Numero_Atual_LBL_Calibra_Texto(10) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_10
            Array_Numero_Atual_LBL_Calibra_Texto(11) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_11
            Array_Numero_Atual_LBL_Calibra_Texto(12) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_12
            Array_Numero_Atual_LBL_Calibra_Texto(13) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_13
            Array_Numero_Atual_LBL_Calibra_Texto(14) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_14
            Array_Numero_Atual_LBL_Calibra_Texto(15) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_15
            Array_Numero_Atual_LBL_Calibra_Texto(16) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_16
            Array_Numero_Atual_LBL_Calibra_Texto(17) = FRM_Calibracao.LBL_Texto_Numero_Atual_Calibra_17

            ' Only the caption label receives text here; this method leaves the value label's text
            ' unchanged.
            For i As Integer = 0 To Array_Numero_Atual_LBL_Calibra_Texto.Length - 1
                Array_Numero_Atual_LBL_Calibra_Texto(i).Text = i & " - " & String_Numero_Atual_Calibra(i)
            Next

            ' Loops over the flag array, which has 18 entries like the label arrays, and shows or
            ' hides the value label and its caption as a pair.
            For i As Integer = 0 To Array_Numero_Atual_Calibra_Visivel.Length - 1
                If Array_Numero_Atual_Calibra_Visivel(i) = True Then
                    Array_Numero_Atual_LBL_Calibra_Texto(i).Visible = True
                    Array_Numero_Atual_LBL_Calibra(i).Visible = True
                Else
                    Array_Numero_Atual_LBL_Calibra_Texto(i).Visible = False
                    Array_Numero_Atual_LBL_Calibra(i).Visible = False
                End If
            Next
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Binds the 18 current-value labels and their caption labels, captions the caption labels, and
    ''' applies Array_Valor_Atual_Calibra_Visivel to both.
    ''' </summary>
    Private Shared Sub SArray_VALOR_Atual_LBL_Calibra()
        Try
            Array_Valor_Atual_LBL_Calibra(0) = FRM_Calibracao.LBL_Val_Atual_Calibra_0
            Array_Valor_Atual_LBL_Calibra(1) = FRM_Calibracao.LBL_Val_Atual_Calibra_1
            Array_Valor_Atual_LBL_Calibra(2) = FRM_Calibracao.LBL_Val_Atual_Calibra_2
            Array_Valor_Atual_LBL_Calibra(3) = FRM_Calibracao.LBL_Val_Atual_Calibra_3
            Array_Valor_Atual_LBL_Calibra(4) = FRM_Calibracao.LBL_Val_Atual_Calibra_4
            Array_Valor_Atual_LBL_Calibra(5) = FRM_Calibracao.LBL_Val_Atual_Calibra_5
            Array_Valor_Atual_LBL_Calibra(6) = FRM_Calibracao.LBL_Val_Atual_Calibra_6
            Array_Valor_Atual_LBL_Calibra(7) = FRM_Calibracao.LBL_Val_Atual_Calibra_7
            Array_Valor_Atual_LBL_Calibra(8) = FRM_Calibracao.LBL_Val_Atual_Calibra_8
            Array_Valor_Atual_LBL_Calibra(9) = FRM_Calibracao.LBL_Val_Atual_Calibra_9
            Array_Valor_Atual_LBL_Calibra(10) = FRM_Calibracao.LBL_Val_Atual_Calibra_10
            Array_Valor_Atual_LBL_Calibra(11) = FRM_Calibracao.LBL_Val_Atual_Calibra_11
            Array_Valor_Atual_LBL_Calibra(12) = FRM_Calibracao.LBL_Val_Atual_Calibra_12
            Array_Valor_Atual_LBL_Calibra(13) = FRM_Calibracao.LBL_Val_Atual_Calibra_13
            Array_Valor_Atual_LBL_Calibra(14) = FRM_Calibracao.LBL_Val_Atual_Calibra_14
            Array_Valor_Atual_LBL_Calibra(15) = FRM_Calibracao.LBL_Val_Atual_Calibra_15
            Array_Valor_Atual_LBL_Calibra(16) = FRM_Calibracao.LBL_Val_Atual_Calibra_16
            Array_Valor_Atual_LBL_Calibra(17) = FRM_Calibracao.LBL_Val_Atual_Calibra_17

            ' The caption labels are bound in the same 0..17 order as the value labels above, so
            ' index i pairs them.
            Array_Valor_Atual_LBL_Calibra_Texto(0) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_0
            Array_Valor_Atual_LBL_Calibra_Texto(1) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_1
            Array_Valor_Atual_LBL_Calibra_Texto(2) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_2
            Array_Valor_Atual_LBL_Calibra_Texto(3) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_3
            Array_Valor_Atual_LBL_Calibra_Texto(4) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_4
            Array_Valor_Atual_LBL_Calibra_Texto(5) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_5
            Array_Valor_Atual_LBL_Calibra_Texto(6) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_6
            Array_Valor_Atual_LBL_Calibra_Texto(7) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_7
            Array_Valor_Atual_LBL_Calibra_Texto(8) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_8
            Array_Valor_Atual_LBL_Calibra_Texto(9) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_9
            Array_Valor_Atual_LBL_Calibra_Texto(10) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_10
            Array_Valor_Atual_LBL_Calibra_Texto(11) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_11
            Array_Valor_Atual_LBL_Calibra_Texto(12) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_12
            Array_Valor_Atual_LBL_Calibra_Texto(13) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_13
            Array_Valor_Atual_LBL_Calibra_Texto(14) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_14
            Array_Valor_Atual_LBL_Calibra_Texto(15) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_15
            Array_Valor_Atual_LBL_Calibra_Texto(16) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_16
            Array_Valor_Atual_LBL_Calibra_Texto(17) = FRM_Calibracao.LBL_Texto_Val_Atual_Calibra_17

            ' As for the current-number labels, only the caption label gets text here, written as
            ' "<i> - <text>".
            For i As Integer = 0 To Array_Valor_Atual_LBL_Calibra_Texto.Length - 1
                Array_Valor_Atual_LBL_Calibra_Texto(i).Text = i & " - " & String_Valor_Atual_Calibra(i)
            Next

            ' Each value label and its caption label are shown or hidden together, following one
            ' flag per slot.
            For i As Integer = 0 To Array_Valor_Atual_Calibra_Visivel.Length - 1
                If Array_Valor_Atual_Calibra_Visivel(i) = True Then
                    Array_Valor_Atual_LBL_Calibra_Texto(i).Visible = True
                    Array_Valor_Atual_LBL_Calibra(i).Visible = True
                Else
                    Array_Valor_Atual_LBL_Calibra_Texto(i).Visible = False
                    Array_Valor_Atual_LBL_Calibra(i).Visible = False
                End If
            Next
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Binds the 18 info labels, captions them from String_Info_Calibra and shows each according to
    ''' its flag.
    ''' </summary>
    Private Shared Sub SArray_Info_LBL_Calibra()
        Try
            Array_Info_LBL_Calibra(0) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_0
            Array_Info_LBL_Calibra(1) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_1
            Array_Info_LBL_Calibra(2) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_2
            Array_Info_LBL_Calibra(3) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_3
            Array_Info_LBL_Calibra(4) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_4
            Array_Info_LBL_Calibra(5) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_5
            Array_Info_LBL_Calibra(6) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_6
            Array_Info_LBL_Calibra(7) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_7
            Array_Info_LBL_Calibra(8) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_8
            Array_Info_LBL_Calibra(9) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_9
            Array_Info_LBL_Calibra(10) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_10
            Array_Info_LBL_Calibra(11) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_11
            Array_Info_LBL_Calibra(12) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_12
            Array_Info_LBL_Calibra(13) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_13
            Array_Info_LBL_Calibra(14) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_14
            Array_Info_LBL_Calibra(15) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_15
            Array_Info_LBL_Calibra(16) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_16
            Array_Info_LBL_Calibra(17) = FRM_Calibracao.LBL_Info_N_Maior_Calibra_17

            ' The caption pattern "<i> - <text>" matches the other calibration labels, so a slot's
            ' number reads the same on every control.
            For i As Integer = 0 To Array_Info_LBL_Calibra.Length - 1
                Array_Info_LBL_Calibra(i).Text = i & " - " & String_Info_Calibra(i)
            Next

            ' Visibility is set in both branches, so a label hidden on a previous run reappears
            ' once its flag is True.
            For i As Integer = 0 To Array_Info_LBL_Calibra.Length - 1
                If Array_Info_Calibra_Visivel(i) = True Then
                    Array_Info_LBL_Calibra(i).Visible = True
                Else
                    Array_Info_LBL_Calibra(i).Visible = False
                End If
            Next
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Binds the three copy buttons of each of the 18 slots and shows or hides each button
    ''' according to its own flag. Button text is not set here.
    ''' </summary>
    Private Shared Sub SArray_BTN_Copia_Calibra()
        Try
            Array_BTN_Copia_Numero_Maior_Calibra(0) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_0
            Array_BTN_Copia_Numero_Maior_Calibra(1) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_1
            Array_BTN_Copia_Numero_Maior_Calibra(2) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_2
            Array_BTN_Copia_Numero_Maior_Calibra(3) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_3
            Array_BTN_Copia_Numero_Maior_Calibra(4) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_4
            Array_BTN_Copia_Numero_Maior_Calibra(5) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_5
            Array_BTN_Copia_Numero_Maior_Calibra(6) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_6
            Array_BTN_Copia_Numero_Maior_Calibra(7) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_7
            Array_BTN_Copia_Numero_Maior_Calibra(8) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_8
            Array_BTN_Copia_Numero_Maior_Calibra(9) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_9
            Array_BTN_Copia_Numero_Maior_Calibra(10) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_10
            Array_BTN_Copia_Numero_Maior_Calibra(11) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_11
            Array_BTN_Copia_Numero_Maior_Calibra(12) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_12
            Array_BTN_Copia_Numero_Maior_Calibra(13) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_13
            Array_BTN_Copia_Numero_Maior_Calibra(14) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_14
            Array_BTN_Copia_Numero_Maior_Calibra(15) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_15
            Array_BTN_Copia_Numero_Maior_Calibra(16) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_16
            Array_BTN_Copia_Numero_Maior_Calibra(17) = FRM_Calibracao.BTN_Copia_N_Maior_Calibra_17

            ' The second button of each slot, bound in the same 0..17 order so that index i refers
            ' to the same slot in all three arrays.
            Array_BTN_Copia_Numero_Meio_Calibra(0) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_0
            Array_BTN_Copia_Numero_Meio_Calibra(1) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_1
            Array_BTN_Copia_Numero_Meio_Calibra(2) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_2
            Array_BTN_Copia_Numero_Meio_Calibra(3) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_3
            Array_BTN_Copia_Numero_Meio_Calibra(4) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_4
            Array_BTN_Copia_Numero_Meio_Calibra(5) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_5
            Array_BTN_Copia_Numero_Meio_Calibra(6) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_6
            Array_BTN_Copia_Numero_Meio_Calibra(7) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_7
            Array_BTN_Copia_Numero_Meio_Calibra(8) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_8
            Array_BTN_Copia_Numero_Meio_Calibra(9) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_9
            Array_BTN_Copia_Numero_Meio_Calibra(10) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_10
            Array_BTN_Copia_Numero_Meio_Calibra(11) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_11
            Array_BTN_Copia_Numero_Meio_Calibra(12) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_12
            Array_BTN_Copia_Numero_Meio_Calibra(13) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_13
            Array_BTN_Copia_Numero_Meio_Calibra(14) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_14
            Array_BTN_Copia_Numero_Meio_Calibra(15) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_15
            Array_BTN_Copia_Numero_Meio_Calibra(16) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_16
            Array_BTN_Copia_Numero_Meio_Calibra(17) = FRM_Calibracao.BTN_Copia_Numero_Meio_Calibra_17

            ' The third button of each slot, again in 0..17 order.
            Array_BTN_Copia_Numero_Menor_Calibra(0) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_0
            Array_BTN_Copia_Numero_Menor_Calibra(1) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_1
            Array_BTN_Copia_Numero_Menor_Calibra(2) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_2
            Array_BTN_Copia_Numero_Menor_Calibra(3) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_3
            Array_BTN_Copia_Numero_Menor_Calibra(4) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_4
            Array_BTN_Copia_Numero_Menor_Calibra(5) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_5
            Array_BTN_Copia_Numero_Menor_Calibra(6) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_6
            Array_BTN_Copia_Numero_Menor_Calibra(7) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_7
            Array_BTN_Copia_Numero_Menor_Calibra(8) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_8
            Array_BTN_Copia_Numero_Menor_Calibra(9) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_9
            Array_BTN_Copia_Numero_Menor_Calibra(10) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_10
            Array_BTN_Copia_Numero_Menor_Calibra(11) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_11
            Array_BTN_Copia_Numero_Menor_Calibra(12) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_12
            Array_BTN_Copia_Numero_Menor_Calibra(13) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_13
            Array_BTN_Copia_Numero_Menor_Calibra(14) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_14
            Array_BTN_Copia_Numero_Menor_Calibra(15) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_15
            Array_BTN_Copia_Numero_Menor_Calibra(16) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_16
            Array_BTN_Copia_Numero_Menor_Calibra(17) = FRM_Calibracao.BTN_Copia_N_Menor_Calibra_17

            ' The bound comes from Array_Valor_Atual_Calibra_Visivel, which has the same 18 slots
            ' as the button arrays. Each of the three buttons in a slot follows its own flag, so
            ' any mix can be visible.
            For i As Integer = 0 To Array_Valor_Atual_Calibra_Visivel.Length - 1
                If Array_BTN_Copia_Numero_Maior_Calibra_Visivel(i) = True Then
                    Array_BTN_Copia_Numero_Maior_Calibra(i).Visible = True
                Else
                    Array_BTN_Copia_Numero_Maior_Calibra(i).Visible = False
                End If
                If Array_BTN_Copia_Numero_Meio_Calibra_Visivel(i) = True Then
                    Array_BTN_Copia_Numero_Meio_Calibra(i).Visible = True
                Else
                    Array_BTN_Copia_Numero_Meio_Calibra(i).Visible = False
                End If
                If Array_BTN_Copia_Numero_Menor_Calibra_Visivel(i) = True Then
                    Array_BTN_Copia_Numero_Menor_Calibra(i).Visible = True
                Else
                    Array_BTN_Copia_Numero_Menor_Calibra(i).Visible = False
                End If
            Next
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Loads tb_config into Config_Boole, Config_Varchar and Config_Int. It runs SELECT * and reads
    ''' columns by name from the current row, which on a freshly opened recordset is the first row;
    ''' further rows are ignored. Names are built from array indices, so the table needs 51 Boole_,
    ''' 51 Varchar_ and 401 Int_ columns.
    ''' </summary>
    Public Shared Sub STraz_Config_Do_Banco()
        ' Declared outside the Try so that the Finally block can still reach it and close it.
        Dim R As New ADODB.Recordset
        Dim CampoNome As String

        Try

            ' Called first because R.Open below uses the connection held in
            ' Modulo_Configura.BD_Config.oConn.
            Modulo_Configura.SConexao_Config()

            Sql = "SELECT * FROM tb_config;"
            R.Open(Sql, Modulo_Configura.BD_Config.oConn)

            ' Booleans are read first, then varchars, then integers. A failed conversion, such as
            ' a NULL column passed to CBool, CStr or CInt, throws and skips the rest of that loop
            ' and all later loops. Those slots keep their previous values. An empty table fails
            ' the same way at the first field read.
            For i As Integer = 0 To Config_Boole.Length - 1
                CampoNome = "Boole_" & i
                Config_Boole(i) = CBool(R.Fields(CampoNome).Value)
            Next

            For i As Integer = 0 To Config_Varchar.Length - 1
                CampoNome = "Varchar_" & i
                Config_Varchar(i) = CStr(R.Fields(CampoNome).Value)
            Next

            ' This loop reaches Int_400, so one load covers both the configuration range and the
            ' calibration range.
            For i As Integer = 0 To Config_Int.Length - 1

                CampoNome = "Int_" & i
                Config_Int(i) = CInt(R.Fields(CampoNome).Value)
            Next
        Catch ex As Exception
            Erro = ex.Message
        Finally
            ' The recordset is closed only when it is open, so a failed Open does not raise a
            ' second error from Close inside the Finally.
            If R.State = ADODB.ObjectStateEnum.adStateOpen Then R.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies what the user sees on FRM_Config back into Config_Varchar, Config_Int(0..299) and
    ''' Config_Boole, without touching the database. SSalva_FRM_Config_No_Banco writes only the
    ''' arrays, so this must run before it for screen edits to be saved. Calibration fields 300..400
    ''' are not read here.
    ''' </summary>
    Public Shared Sub SAcerta_Valores_FRM_Config()
        Try
            Dim indice As Integer

            ' The bound is the combo array length, 51, which equals the length of the varchar text
            ' box and flag arrays indexed in the same loop.
            For i As Integer = 0 To Array_Combo_Config.Length - 1
                If Array_Varchar_Visivel(i) = True Then
                    Config_Varchar(i) = Array_Varchar_TXT_Config(i).Text
                Else
                    ' FindStringExact returns -1 when the text matches no item, and item 0 is then
                    ' selected. For example, items A;B;C with typed text D give -1, so A is
                    ' selected and stored. The match ignores case, so typed "a" matches A and is
                    ' stored as typed. A combo with no items makes SelectedIndex = 0 throw, and
                    ' the Catch skips every later index.
                    indice = Array_Combo_Config(i).FindStringExact(Array_Combo_Config(i).Text)
                    If indice < 0 Then
                        Array_Combo_Config(i).SelectedIndex = 0
                    End If
                    Config_Varchar(i) = Array_Combo_Config(i).Text
                End If
            Next

            ' Val reads the leading number and stops at the first character it cannot use, so
            ' "12abc" gives 12 and "3,7" gives 3. CInt then rounds halves to even, so "2.5" gives
            ' 2 and "3.7" gives 4. A number outside Integer range throws OverflowException, and
            ' the Catch skips every later field.
            For i As Integer = 0 To 249
                Config_Int(i) = CInt(Val(Array_Int_TXT_Config(i).Text))
            Next

            Dim Valor As Double
            ' Indices 250 to 299 keep one decimal place. The box text is normalised to a comma for
            ' display, then turned back into a dot because Val only accepts '.' as the decimal
            ' point. For example, "12.3" shows as "12,3", Val gives 12.3, and 123 is stored. A
            ' second decimal is rounded away: "0.25" gives 2.5, which CInt rounds to 2.
            For i As Integer = 250 To 299
                ' Writing the comma form back into the box keeps the display in the same format
                ' SAtualiza_FRM_Config produces, whichever separator the user typed.
                Array_Int_TXT_Config(i).Text = Array_Int_TXT_Config(i).Text.Replace(".", ",")
                Valor = Val(Array_Int_TXT_Config(i).Text.Replace(",", "."))
                Config_Int(i) = CInt(Valor * 10)
            Next

            ' All 51 checkboxes are read from Checked, including hidden RESERVA ones, which keep
            ' whatever state was last loaded into them.
            For i As Integer = 0 To Config_Boole.Length - 1
                Config_Boole(i) = Array_Boole_Config(i).Checked
            Next
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Pushes the Config_ values onto the FRM_Config controls and resets their colours, the reverse
    ''' of SAcerta_Valores_FRM_Config. It needs SConfigura_Tela_Config to have bound the arrays, and
    ''' it runs again after each configuration save so the form shows stored values.
    ''' </summary>
    Public Shared Sub SAtualiza_FRM_Config()
        Try
            'Passa os valores das variáveis de config para a tela
            For i As Integer = 0 To 249
                ' Plain integers 0..249 appear as written by CStr, so 42 shows as "42".
                Array_Int_TXT_Config(i).Text = CStr(Config_Int(i))
            Next
            Dim Valor As Double
            For i As Integer = 250 To 299
                ' The "/" operator returns a Double, so stored tenths become a decimal: 123 / 10 =
                ' 12.3, which shows as "12,3" after the dot is replaced. 120 / 10 = 12 shows as
                ' "12", with no decimal part. Under a culture whose separator is already a comma,
                ' Replace finds nothing to change.
                Valor = Config_Int(i) / 10
                Array_Int_TXT_Config(i).Text = Valor.ToString.Replace(".", ",")
            Next

            ' Each value goes to the text box or to the combo's Text, matching the editor chosen
            ' by Array_Varchar_Visivel, the same flag SAcerta_Valores_FRM_Config reads back.
            For i As Integer = 0 To Config_Varchar.Length - 1
                If Array_Varchar_Visivel(i) = True Then
                    Array_Varchar_TXT_Config(i).Text = Config_Varchar(i)
                Else
                    Array_Combo_Config(i).Text = Config_Varchar(i)
                End If
            Next

            For i As Integer = 0 To Config_Boole.Length - 1
                ' All 51 checkboxes are set, reserved ones included, so a hidden box always
                ' mirrors the loaded value.
                Array_Boole_Config(i).Checked = Config_Boole(i)
            Next

            ' Colours return to the unedited look: silver for checkboxes, white for text boxes and
            ' combos, and silver with black text for TOOL_Salva. Only integer boxes 0 to 299 are
            ' recoloured here, because higher indices belong to the calibration form.
            For i As Integer = 0 To Array_Boole_Config.Length - 1
                Array_Boole_Config(i).BackColor = Color.Silver
            Next

            For i As Integer = 0 To Array_Varchar_TXT_Config.Length - 1
                Array_Varchar_TXT_Config(i).BackColor = Color.White
            Next
            For i As Integer = 0 To Array_Combo_Config.Length - 1
                Array_Combo_Config(i).BackColor = Color.White
            Next
            For i As Integer = 0 To 299
                Array_Int_TXT_Config(i).BackColor = Color.White
            Next
            FRM_Config.TOOL_Salva.BackColor = Color.Silver
            FRM_Config.TOOL_Salva.ForeColor = Color.Black
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Writes Config_Int(0..299), Config_Boole and Config_Varchar to tb_config in one UPDATE, then
    ''' reloads the table and refreshes the form. The statement has no WHERE clause, so it applies
    ''' to every row of tb_config. Int_300 to Int_400 are not written here;
    ''' SSalva_Calibracao_No_Banco saves those.
    ''' </summary>
    Public Shared Sub SSalva_FRM_Config_No_Banco()
        Dim I As Integer = 0
        Dim TEMP As String

        Try
            ' Called before the Command is built, because Cmd.ActiveConnection below uses
            ' Modulo_Configura.BD_Config.oConn.
            Modulo_Configura.SConexao_Config()


            Sql = "UPDATE tb_config SET"
            ' Int_0 starts the SET list without a leading comma, so the loop below can put ", "
            ' before every later column.
            Sql &= " Int_0 = " & Config_Int(0)

            'LÊ OS VALORES DOS GRIDS (GRIDS DE TEXT E DE MULTIPLA ESCOLHA)
            For I = 1 To 299
                TEMP = ", Int_" & I
                ' Integers are joined as literals, producing text such as ", Int_5 = 42". A
                ' negative value keeps its sign, as in "Int_5 = -3".
                Sql &= TEMP & " = " & Config_Int(I)
            Next

            'LÊ O VALOR DOS CHECKBOXES
            For I = 0 To Config_Boole.Length - 1
                TEMP = ", Boole_" & I
                ' A Boolean joined to a string becomes the word "True" or "False", giving text
                ' such as ", Boole_2 = True". The database must accept those words as boolean
                ' values.
                Sql &= TEMP & " = " & Config_Boole(I)
            Next

            'LÊ O VALOR DOS GRIDS COMBOS DE hISTERESE
            For I = 0 To Config_Varchar.Length - 1
                TEMP = ", Varchar_" & I
                ' Varchar values are not written into the text. Each gets a '?' placeholder, which
                ' the parameters appended below fill in the same 0..50 order, because ADO binds
                ' '?' placeholders by position.
                Sql &= TEMP & " = ?"
            Next

            Sql &= ";"

            ' The Command is created only after the SQL text is complete, since its parameters
            ' must line up with the placeholders already in the text.
            Dim Cmd As New ADODB.Command
            Cmd.ActiveConnection = Modulo_Configura.BD_Config.oConn
            Cmd.CommandText = Sql
            For I = 0 To Config_Varchar.Length - 1
                ' Size is the string length with a floor of 1. A Nothing entry has Len 0, so the
                ' floor keeps the size positive, and & "" passes a string instead of Nothing. For
                ' example, "ABC" gets size 3 and a Nothing entry gets size 1.
                Cmd.Parameters.Append(Cmd.CreateParameter("Varchar_" & I, ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(Len(Config_Varchar(I)), 1), Config_Varchar(I) & ""))
            Next
            ' If Execute throws, the reload, the refresh and Salvou_Config below are all skipped,
            ' and only Erro records the failure.
            Cmd.Execute()

            ' The reload reads back everything the table now holds, including Int_300..Int_400.
            ' SAtualiza_FRM_Config then shows those values, so the form reflects stored data, not
            ' the typed text.
            STraz_Config_Do_Banco()
            SAtualiza_FRM_Config()
            Salvou_Config = True

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Shows Config_Int(300..400) in the calibration boxes as plain integers, with no tenths
    ''' scaling. It also resets the field, copy-button and TOOL_Salva colours. It requires
    ''' SInteger_Calibra and SArray_BTN_Copia_Calibra to have bound those arrays.
    ''' </summary>
    Public Shared Sub SAtualiza_FRM_Calibracao()
        Try
            For i As Integer = 300 To Quant_Int
                Array_Int_TXT_Config(i).Text = CStr(Config_Int(i))
            Next
            ' Boxes 300 to 400 return to white, mirroring what SAtualiza_FRM_Config does for 0 to
            ' 299.
            For i As Integer = 300 To Quant_Int
                Array_Int_TXT_Config(i).BackColor = Color.White
            Next
            ' All copy buttons go back to silver, including hidden ones, so a later show starts
            ' from the base colour.
            For i As Integer = 0 To Array_BTN_Copia_Numero_Maior_Calibra.Length - 1
                Array_BTN_Copia_Numero_Maior_Calibra(i).BackColor = Color.Silver
            Next
            For i As Integer = 0 To Array_BTN_Copia_Numero_Meio_Calibra.Length - 1
                Array_BTN_Copia_Numero_Meio_Calibra(i).BackColor = Color.Silver
            Next
            For i As Integer = 0 To Array_BTN_Copia_Numero_Menor_Calibra.Length - 1
                Array_BTN_Copia_Numero_Menor_Calibra(i).BackColor = Color.Silver
            Next
            FRM_Calibracao.TOOL_Salva.BackColor = Color.Silver
            FRM_Calibracao.TOOL_Salva.ForeColor = Color.Black
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Reads the calibration boxes into Config_Int(300..400), writes exactly those 101 columns with
    ''' one UPDATE, then reloads and refreshes the calibration form. Int_0..Int_299, Boole_ and
    ''' Varchar_ columns are not written by this method.
    ''' </summary>
    Public Shared Sub SSalva_Calibracao_No_Banco()

        Try
            For i As Integer = 300 To Quant_Int
                ' Uses the same Val and CInt conversion as the configuration integers. "7.5" and
                ' "8.5" both give 8, because halves round to even, and trailing letters are
                ' ignored. An out-of-range number throws, and nothing is saved.
                Config_Int(i) = CInt(Val(Array_Int_TXT_Config(i).Text))
            Next

            Modulo_Configura.SConexao_Config()
            Dim TEMP As String
            Sql = "UPDATE tb_config SET"
            ' Int_300 starts the SET list without a comma, and the loop prefixes each later column
            ' with ", ". With no WHERE clause, every row of tb_config is updated.
            Sql &= " Int_300 = " & Config_Int(300)
            For I As Integer = 301 To Quant_Int
                TEMP = ", Int_" & I
                Sql &= TEMP & " = " & Config_Int(I)
            Next
            Sql &= ";"
            ' The text runs directly on the connection. No parameters are needed because every
            ' value is an integer literal.
            Modulo_Configura.BD_Config.oConn.Execute(Sql)

            ' The reload replaces all Config_ arrays from the table, including configuration
            ' values copied from the screen but not yet saved. SAtualiza_FRM_Calibracao then shows
            ' the stored calibration numbers.
            STraz_Config_Do_Banco()
            SAtualiza_FRM_Calibracao()
            Salvou_Config = True
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Shows FRM_Config, maximises it and brings it to the front. Calling this on a form that is
    ''' already open only re-maximises it and raises it.
    ''' </summary>
    Public Shared Sub SFRM_Config_Abre()
        Try
            With FRM_Config
                .Show()
                .WindowState = System.Windows.Forms.FormWindowState.Maximized
                .BringToFront()
            End With
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Closes the configuration form first and then the calibration form. Both calls share one Try,
    ''' so if the first Close throws, the calibration form stays open.
    ''' </summary>
    Public Shared Sub SFRM_Config_Fecha()
        Try
            FRM_Config.Close()
            FRM_Calibracao.Close()
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

#End Region

End Class

Imports System.ComponentModel

Partial Class FRM_E_Digitais
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.COMBO_ED34 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED34 = New System.Windows.Forms.Label()
        Me.COMBO_ED35 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED35 = New System.Windows.Forms.Label()
        Me.COMBO_ED36 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED36 = New System.Windows.Forms.Label()
        Me.COMBO_ED19 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED19 = New System.Windows.Forms.Label()
        Me.COMBO_ED20 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED20 = New System.Windows.Forms.Label()
        Me.COMBO_ED21 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED21 = New System.Windows.Forms.Label()
        Me.COMBO_ED22 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED22 = New System.Windows.Forms.Label()
        Me.COMBO_ED23 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED23 = New System.Windows.Forms.Label()
        Me.COMBO_ED24 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED24 = New System.Windows.Forms.Label()
        Me.COMBO_ED25 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED25 = New System.Windows.Forms.Label()
        Me.COMBO_ED26 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED26 = New System.Windows.Forms.Label()
        Me.COMBO_ED27 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED27 = New System.Windows.Forms.Label()
        Me.COMBO_ED28 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED28 = New System.Windows.Forms.Label()
        Me.COMBO_ED29 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED29 = New System.Windows.Forms.Label()
        Me.COMBO_ED30 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED30 = New System.Windows.Forms.Label()
        Me.COMBO_ED31 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED31 = New System.Windows.Forms.Label()
        Me.COMBO_ED32 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED32 = New System.Windows.Forms.Label()
        Me.COMBO_ED33 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED33 = New System.Windows.Forms.Label()
        Me.COMBO_ED18 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED18 = New System.Windows.Forms.Label()
        Me.COMBO_ED17 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED17 = New System.Windows.Forms.Label()
        Me.COMBO_ED16 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED16 = New System.Windows.Forms.Label()
        Me.COMBO_ED15 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED15 = New System.Windows.Forms.Label()
        Me.COMBO_ED14 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED14 = New System.Windows.Forms.Label()
        Me.COMBO_ED13 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED13 = New System.Windows.Forms.Label()
        Me.COMBO_ED12 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED12 = New System.Windows.Forms.Label()
        Me.COMBO_ED11 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED11 = New System.Windows.Forms.Label()
        Me.COMBO_ED10 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED10 = New System.Windows.Forms.Label()
        Me.COMBO_ED9 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED9 = New System.Windows.Forms.Label()
        Me.COMBO_ED8 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED8 = New System.Windows.Forms.Label()
        Me.COMBO_ED7 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED7 = New System.Windows.Forms.Label()
        Me.COMBO_ED6 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED6 = New System.Windows.Forms.Label()
        Me.COMBO_ED5 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED5 = New System.Windows.Forms.Label()
        Me.COMBO_ED4 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED4 = New System.Windows.Forms.Label()
        Me.COMBO_ED3 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED3 = New System.Windows.Forms.Label()
        Me.COMBO_ED2 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED2 = New System.Windows.Forms.Label()
        Me.COMBO_ED1 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TABCONF_E_Digitais = New System.Windows.Forms.TabControl()
        Me.ED0 = New System.Windows.Forms.TabPage()
        Me.LBL_ED0 = New System.Windows.Forms.Label()
        Me.COMBO_ED0 = New System.Windows.Forms.ComboBox()
        Me.ED1 = New System.Windows.Forms.TabPage()
        Me.LBL_ED47 = New System.Windows.Forms.Label()
        Me.COMBO_ED47 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED46 = New System.Windows.Forms.Label()
        Me.COMBO_ED46 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED45 = New System.Windows.Forms.Label()
        Me.COMBO_ED45 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED44 = New System.Windows.Forms.Label()
        Me.COMBO_ED44 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED38 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED43 = New System.Windows.Forms.Label()
        Me.LBL_ED38 = New System.Windows.Forms.Label()
        Me.LBL_ED37 = New System.Windows.Forms.Label()
        Me.COMBO_ED43 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED39 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED37 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED42 = New System.Windows.Forms.Label()
        Me.LBL_ED39 = New System.Windows.Forms.Label()
        Me.COMBO_ED42 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED40 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED41 = New System.Windows.Forms.Label()
        Me.LBL_ED40 = New System.Windows.Forms.Label()
        Me.COMBO_ED41 = New System.Windows.Forms.ComboBox()
        Me.ED2 = New System.Windows.Forms.TabPage()
        Me.LBL_ED48 = New System.Windows.Forms.Label()
        Me.COMBO_ED48 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED49 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED49 = New System.Windows.Forms.Label()
        Me.LBL_ED50 = New System.Windows.Forms.Label()
        Me.COMBO_ED50 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED51 = New System.Windows.Forms.Label()
        Me.COMBO_ED51 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED52 = New System.Windows.Forms.Label()
        Me.COMBO_ED52 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED53 = New System.Windows.Forms.Label()
        Me.COMBO_ED53 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED54 = New System.Windows.Forms.Label()
        Me.COMBO_ED54 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED55 = New System.Windows.Forms.Label()
        Me.COMBO_ED55 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED56 = New System.Windows.Forms.Label()
        Me.COMBO_ED56 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED57 = New System.Windows.Forms.Label()
        Me.COMBO_ED57 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED58 = New System.Windows.Forms.Label()
        Me.COMBO_ED58 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED59 = New System.Windows.Forms.Label()
        Me.COMBO_ED59 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED60 = New System.Windows.Forms.Label()
        Me.COMBO_ED60 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED61 = New System.Windows.Forms.Label()
        Me.COMBO_ED61 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED62 = New System.Windows.Forms.Label()
        Me.COMBO_ED62 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED63 = New System.Windows.Forms.Label()
        Me.COMBO_ED63 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED64 = New System.Windows.Forms.Label()
        Me.COMBO_ED64 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED65 = New System.Windows.Forms.Label()
        Me.COMBO_ED65 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED66 = New System.Windows.Forms.Label()
        Me.COMBO_ED66 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED71 = New System.Windows.Forms.Label()
        Me.COMBO_ED71 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED70 = New System.Windows.Forms.Label()
        Me.COMBO_ED70 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED69 = New System.Windows.Forms.Label()
        Me.COMBO_ED69 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED68 = New System.Windows.Forms.Label()
        Me.COMBO_ED68 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED67 = New System.Windows.Forms.Label()
        Me.COMBO_ED67 = New System.Windows.Forms.ComboBox()
        Me.ED3 = New System.Windows.Forms.TabPage()
        Me.COMBO_ED72 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED79 = New System.Windows.Forms.Label()
        Me.LBL_ED95 = New System.Windows.Forms.Label()
        Me.COMBO_ED79 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED78 = New System.Windows.Forms.Label()
        Me.COMBO_ED95 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED78 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED77 = New System.Windows.Forms.Label()
        Me.LBL_ED94 = New System.Windows.Forms.Label()
        Me.COMBO_ED77 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED76 = New System.Windows.Forms.Label()
        Me.COMBO_ED94 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED76 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED75 = New System.Windows.Forms.Label()
        Me.LBL_ED93 = New System.Windows.Forms.Label()
        Me.COMBO_ED75 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED74 = New System.Windows.Forms.Label()
        Me.COMBO_ED93 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED74 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED73 = New System.Windows.Forms.Label()
        Me.LBL_ED92 = New System.Windows.Forms.Label()
        Me.COMBO_ED73 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED92 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED72 = New System.Windows.Forms.Label()
        Me.LBL_ED91 = New System.Windows.Forms.Label()
        Me.COMBO_ED80 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED91 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED81 = New System.Windows.Forms.Label()
        Me.LBL_ED90 = New System.Windows.Forms.Label()
        Me.COMBO_ED81 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED90 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED80 = New System.Windows.Forms.Label()
        Me.LBL_ED89 = New System.Windows.Forms.Label()
        Me.LBL_ED83 = New System.Windows.Forms.Label()
        Me.COMBO_ED89 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED83 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED88 = New System.Windows.Forms.Label()
        Me.LBL_ED82 = New System.Windows.Forms.Label()
        Me.COMBO_ED88 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED82 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED87 = New System.Windows.Forms.Label()
        Me.COMBO_ED84 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED87 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED84 = New System.Windows.Forms.Label()
        Me.LBL_ED86 = New System.Windows.Forms.Label()
        Me.COMBO_ED85 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED86 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED85 = New System.Windows.Forms.Label()
        Me.ED4 = New System.Windows.Forms.TabPage()
        Me.LBL_ED96 = New System.Windows.Forms.Label()
        Me.COMBO_ED96 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED97 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED97 = New System.Windows.Forms.Label()
        Me.LBL_ED98 = New System.Windows.Forms.Label()
        Me.COMBO_ED98 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED99 = New System.Windows.Forms.Label()
        Me.COMBO_ED99 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED100 = New System.Windows.Forms.Label()
        Me.COMBO_ED100 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED101 = New System.Windows.Forms.Label()
        Me.COMBO_ED101 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED102 = New System.Windows.Forms.Label()
        Me.COMBO_ED102 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED103 = New System.Windows.Forms.Label()
        Me.COMBO_ED103 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED104 = New System.Windows.Forms.Label()
        Me.COMBO_ED104 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED105 = New System.Windows.Forms.Label()
        Me.COMBO_ED105 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED106 = New System.Windows.Forms.Label()
        Me.COMBO_ED106 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED107 = New System.Windows.Forms.Label()
        Me.COMBO_ED107 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED108 = New System.Windows.Forms.Label()
        Me.COMBO_ED108 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED109 = New System.Windows.Forms.Label()
        Me.COMBO_ED109 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED110 = New System.Windows.Forms.Label()
        Me.COMBO_ED110 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED111 = New System.Windows.Forms.Label()
        Me.COMBO_ED111 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED112 = New System.Windows.Forms.Label()
        Me.COMBO_ED112 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED113 = New System.Windows.Forms.Label()
        Me.COMBO_ED113 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED114 = New System.Windows.Forms.Label()
        Me.COMBO_ED114 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED119 = New System.Windows.Forms.Label()
        Me.COMBO_ED119 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED118 = New System.Windows.Forms.Label()
        Me.COMBO_ED118 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED117 = New System.Windows.Forms.Label()
        Me.COMBO_ED117 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED116 = New System.Windows.Forms.Label()
        Me.COMBO_ED116 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED115 = New System.Windows.Forms.Label()
        Me.COMBO_ED115 = New System.Windows.Forms.ComboBox()
        Me.ED5 = New System.Windows.Forms.TabPage()
        Me.LBL_ED127 = New System.Windows.Forms.Label()
        Me.COMBO_ED127 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED126 = New System.Windows.Forms.Label()
        Me.COMBO_ED126 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED125 = New System.Windows.Forms.Label()
        Me.COMBO_ED125 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED124 = New System.Windows.Forms.Label()
        Me.COMBO_ED124 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED123 = New System.Windows.Forms.Label()
        Me.COMBO_ED123 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED122 = New System.Windows.Forms.Label()
        Me.COMBO_ED122 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED121 = New System.Windows.Forms.Label()
        Me.COMBO_ED121 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED120 = New System.Windows.Forms.Label()
        Me.COMBO_ED120 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED143 = New System.Windows.Forms.Label()
        Me.COMBO_ED143 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED142 = New System.Windows.Forms.Label()
        Me.COMBO_ED142 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED141 = New System.Windows.Forms.Label()
        Me.COMBO_ED141 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED140 = New System.Windows.Forms.Label()
        Me.COMBO_ED128 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED140 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED130 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED139 = New System.Windows.Forms.Label()
        Me.LBL_ED130 = New System.Windows.Forms.Label()
        Me.COMBO_ED139 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED131 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED138 = New System.Windows.Forms.Label()
        Me.LBL_ED131 = New System.Windows.Forms.Label()
        Me.COMBO_ED138 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED132 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED137 = New System.Windows.Forms.Label()
        Me.LBL_ED132 = New System.Windows.Forms.Label()
        Me.COMBO_ED137 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED128 = New System.Windows.Forms.Label()
        Me.LBL_ED136 = New System.Windows.Forms.Label()
        Me.COMBO_ED129 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED136 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED129 = New System.Windows.Forms.Label()
        Me.COMBO_ED134 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED135 = New System.Windows.Forms.Label()
        Me.LBL_ED134 = New System.Windows.Forms.Label()
        Me.COMBO_ED133 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED133 = New System.Windows.Forms.Label()
        Me.COMBO_ED135 = New System.Windows.Forms.ComboBox()
        Me.ED6 = New System.Windows.Forms.TabPage()
        Me.LBL_ED144 = New System.Windows.Forms.Label()
        Me.COMBO_ED144 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED145 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED145 = New System.Windows.Forms.Label()
        Me.LBL_ED146 = New System.Windows.Forms.Label()
        Me.COMBO_ED146 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED147 = New System.Windows.Forms.Label()
        Me.COMBO_ED147 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED148 = New System.Windows.Forms.Label()
        Me.COMBO_ED148 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED149 = New System.Windows.Forms.Label()
        Me.COMBO_ED149 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED150 = New System.Windows.Forms.Label()
        Me.COMBO_ED150 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED151 = New System.Windows.Forms.Label()
        Me.COMBO_ED151 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED152 = New System.Windows.Forms.Label()
        Me.COMBO_ED152 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED153 = New System.Windows.Forms.Label()
        Me.COMBO_ED153 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED154 = New System.Windows.Forms.Label()
        Me.COMBO_ED154 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED155 = New System.Windows.Forms.Label()
        Me.COMBO_ED155 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED156 = New System.Windows.Forms.Label()
        Me.COMBO_ED156 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED157 = New System.Windows.Forms.Label()
        Me.COMBO_ED157 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED158 = New System.Windows.Forms.Label()
        Me.COMBO_ED158 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED159 = New System.Windows.Forms.Label()
        Me.COMBO_ED159 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED160 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED163 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED163 = New System.Windows.Forms.Label()
        Me.COMBO_ED164 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED164 = New System.Windows.Forms.Label()
        Me.COMBO_ED165 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED165 = New System.Windows.Forms.Label()
        Me.COMBO_ED166 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED166 = New System.Windows.Forms.Label()
        Me.COMBO_ED167 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED167 = New System.Windows.Forms.Label()
        Me.LBL_ED160 = New System.Windows.Forms.Label()
        Me.LBL_ED162 = New System.Windows.Forms.Label()
        Me.COMBO_ED162 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED161 = New System.Windows.Forms.Label()
        Me.COMBO_ED161 = New System.Windows.Forms.ComboBox()
        Me.ED7 = New System.Windows.Forms.TabPage()
        Me.COMBO_ED168 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED168 = New System.Windows.Forms.Label()
        Me.COMBO_ED169 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED169 = New System.Windows.Forms.Label()
        Me.COMBO_ED170 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED170 = New System.Windows.Forms.Label()
        Me.COMBO_ED171 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED171 = New System.Windows.Forms.Label()
        Me.LBL_ED191 = New System.Windows.Forms.Label()
        Me.COMBO_ED191 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED190 = New System.Windows.Forms.Label()
        Me.COMBO_ED190 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED189 = New System.Windows.Forms.Label()
        Me.COMBO_ED189 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED188 = New System.Windows.Forms.Label()
        Me.COMBO_ED176 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED188 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED178 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED187 = New System.Windows.Forms.Label()
        Me.LBL_ED178 = New System.Windows.Forms.Label()
        Me.COMBO_ED182 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED187 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED182 = New System.Windows.Forms.Label()
        Me.COMBO_ED179 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED181 = New System.Windows.Forms.Label()
        Me.LBL_ED186 = New System.Windows.Forms.Label()
        Me.COMBO_ED183 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED179 = New System.Windows.Forms.Label()
        Me.COMBO_ED181 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED186 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED183 = New System.Windows.Forms.Label()
        Me.COMBO_ED180 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED177 = New System.Windows.Forms.Label()
        Me.LBL_ED185 = New System.Windows.Forms.Label()
        Me.COMBO_ED184 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED180 = New System.Windows.Forms.Label()
        Me.COMBO_ED177 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED185 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED184 = New System.Windows.Forms.Label()
        Me.LBL_ED176 = New System.Windows.Forms.Label()
        Me.COMBO_ED172 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED172 = New System.Windows.Forms.Label()
        Me.COMBO_ED173 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED173 = New System.Windows.Forms.Label()
        Me.COMBO_ED174 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED174 = New System.Windows.Forms.Label()
        Me.COMBO_ED175 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED175 = New System.Windows.Forms.Label()
        Me.ED8 = New System.Windows.Forms.TabPage()
        Me.LBL_ED192 = New System.Windows.Forms.Label()
        Me.COMBO_ED192 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED193 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED193 = New System.Windows.Forms.Label()
        Me.LBL_ED196 = New System.Windows.Forms.Label()
        Me.LBL_ED200 = New System.Windows.Forms.Label()
        Me.COMBO_ED196 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED197 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED200 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED195 = New System.Windows.Forms.Label()
        Me.LBL_ED197 = New System.Windows.Forms.Label()
        Me.COMBO_ED195 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED199 = New System.Windows.Forms.Label()
        Me.LBL_ED194 = New System.Windows.Forms.Label()
        Me.COMBO_ED198 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED199 = New System.Windows.Forms.ComboBox()
        Me.COMBO_ED194 = New System.Windows.Forms.ComboBox()
        Me.LBL_ED198 = New System.Windows.Forms.Label()
        Me.LBL_Salvando_ED = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TOOL_SAIR = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Teclado = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_DESAB_TODAS = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Atualiza = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Salva = New System.Windows.Forms.ToolStripMenuItem()
        Me.TIMER_IHM_ED = New System.Windows.Forms.Timer(Me.components)
        Me.TABCONF_E_Digitais.SuspendLayout()
        Me.ED0.SuspendLayout()
        Me.ED1.SuspendLayout()
        Me.ED2.SuspendLayout()
        Me.ED3.SuspendLayout()
        Me.ED4.SuspendLayout()
        Me.ED5.SuspendLayout()
        Me.ED6.SuspendLayout()
        Me.ED7.SuspendLayout()
        Me.ED8.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'COMBO_ED34
        '
        Me.COMBO_ED34.FormattingEnabled = True
        Me.COMBO_ED34.Location = New System.Drawing.Point(6, 427)
        Me.COMBO_ED34.Name = "COMBO_ED34"
        Me.COMBO_ED34.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED34.TabIndex = 1168
        Me.COMBO_ED34.Text = "34"
        '
        'LBL_ED34
        '
        Me.LBL_ED34.AutoSize = True
        Me.LBL_ED34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED34.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED34.Location = New System.Drawing.Point(78, 431)
        Me.LBL_ED34.Name = "LBL_ED34"
        Me.LBL_ED34.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED34.TabIndex = 1167
        Me.LBL_ED34.Text = "LBL ED34"
        Me.LBL_ED34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED35
        '
        Me.COMBO_ED35.FormattingEnabled = True
        Me.COMBO_ED35.Location = New System.Drawing.Point(6, 469)
        Me.COMBO_ED35.Name = "COMBO_ED35"
        Me.COMBO_ED35.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED35.TabIndex = 1166
        Me.COMBO_ED35.Text = "35"
        '
        'LBL_ED35
        '
        Me.LBL_ED35.AutoSize = True
        Me.LBL_ED35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED35.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED35.Location = New System.Drawing.Point(78, 473)
        Me.LBL_ED35.Name = "LBL_ED35"
        Me.LBL_ED35.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED35.TabIndex = 1165
        Me.LBL_ED35.Text = "LBL ED35"
        Me.LBL_ED35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED36
        '
        Me.COMBO_ED36.FormattingEnabled = True
        Me.COMBO_ED36.Location = New System.Drawing.Point(500, 6)
        Me.COMBO_ED36.Name = "COMBO_ED36"
        Me.COMBO_ED36.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED36.TabIndex = 1164
        Me.COMBO_ED36.Text = "36"
        '
        'LBL_ED36
        '
        Me.LBL_ED36.AutoSize = True
        Me.LBL_ED36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED36.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED36.Location = New System.Drawing.Point(572, 10)
        Me.LBL_ED36.Name = "LBL_ED36"
        Me.LBL_ED36.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED36.TabIndex = 1163
        Me.LBL_ED36.Text = "LBL ED36"
        Me.LBL_ED36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED19
        '
        Me.COMBO_ED19.FormattingEnabled = True
        Me.COMBO_ED19.Location = New System.Drawing.Point(500, 307)
        Me.COMBO_ED19.Name = "COMBO_ED19"
        Me.COMBO_ED19.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED19.TabIndex = 1162
        Me.COMBO_ED19.Text = "19"
        '
        'LBL_ED19
        '
        Me.LBL_ED19.AutoSize = True
        Me.LBL_ED19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED19.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED19.Location = New System.Drawing.Point(572, 311)
        Me.LBL_ED19.Name = "LBL_ED19"
        Me.LBL_ED19.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED19.TabIndex = 1161
        Me.LBL_ED19.Text = "LBL ED19"
        Me.LBL_ED19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED20
        '
        Me.COMBO_ED20.FormattingEnabled = True
        Me.COMBO_ED20.Location = New System.Drawing.Point(500, 350)
        Me.COMBO_ED20.Name = "COMBO_ED20"
        Me.COMBO_ED20.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED20.TabIndex = 1160
        Me.COMBO_ED20.Text = "20"
        '
        'LBL_ED20
        '
        Me.LBL_ED20.AutoSize = True
        Me.LBL_ED20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED20.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED20.Location = New System.Drawing.Point(572, 354)
        Me.LBL_ED20.Name = "LBL_ED20"
        Me.LBL_ED20.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED20.TabIndex = 1159
        Me.LBL_ED20.Text = "LBL ED20"
        Me.LBL_ED20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED21
        '
        Me.COMBO_ED21.FormattingEnabled = True
        Me.COMBO_ED21.Location = New System.Drawing.Point(500, 393)
        Me.COMBO_ED21.Name = "COMBO_ED21"
        Me.COMBO_ED21.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED21.TabIndex = 1158
        Me.COMBO_ED21.Text = "21"
        '
        'LBL_ED21
        '
        Me.LBL_ED21.AutoSize = True
        Me.LBL_ED21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED21.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED21.Location = New System.Drawing.Point(572, 397)
        Me.LBL_ED21.Name = "LBL_ED21"
        Me.LBL_ED21.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED21.TabIndex = 1157
        Me.LBL_ED21.Text = "LBL ED21"
        Me.LBL_ED21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED22
        '
        Me.COMBO_ED22.FormattingEnabled = True
        Me.COMBO_ED22.Location = New System.Drawing.Point(500, 436)
        Me.COMBO_ED22.Name = "COMBO_ED22"
        Me.COMBO_ED22.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED22.TabIndex = 1156
        Me.COMBO_ED22.Text = "22"
        '
        'LBL_ED22
        '
        Me.LBL_ED22.AutoSize = True
        Me.LBL_ED22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED22.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED22.Location = New System.Drawing.Point(572, 440)
        Me.LBL_ED22.Name = "LBL_ED22"
        Me.LBL_ED22.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED22.TabIndex = 1155
        Me.LBL_ED22.Text = "LBL ED22"
        Me.LBL_ED22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED23
        '
        Me.COMBO_ED23.FormattingEnabled = True
        Me.COMBO_ED23.Location = New System.Drawing.Point(500, 479)
        Me.COMBO_ED23.Name = "COMBO_ED23"
        Me.COMBO_ED23.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED23.TabIndex = 1154
        Me.COMBO_ED23.Text = "23"
        '
        'LBL_ED23
        '
        Me.LBL_ED23.AutoSize = True
        Me.LBL_ED23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED23.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED23.Location = New System.Drawing.Point(572, 483)
        Me.LBL_ED23.Name = "LBL_ED23"
        Me.LBL_ED23.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED23.TabIndex = 1153
        Me.LBL_ED23.Text = "LBL ED23"
        Me.LBL_ED23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED24
        '
        Me.COMBO_ED24.FormattingEnabled = True
        Me.COMBO_ED24.Location = New System.Drawing.Point(6, 6)
        Me.COMBO_ED24.Name = "COMBO_ED24"
        Me.COMBO_ED24.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED24.TabIndex = 1152
        Me.COMBO_ED24.Text = "24"
        '
        'LBL_ED24
        '
        Me.LBL_ED24.AutoSize = True
        Me.LBL_ED24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED24.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED24.Location = New System.Drawing.Point(78, 10)
        Me.LBL_ED24.Name = "LBL_ED24"
        Me.LBL_ED24.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED24.TabIndex = 1151
        Me.LBL_ED24.Text = "LBL ED24"
        Me.LBL_ED24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED25
        '
        Me.COMBO_ED25.FormattingEnabled = True
        Me.COMBO_ED25.Location = New System.Drawing.Point(6, 49)
        Me.COMBO_ED25.Name = "COMBO_ED25"
        Me.COMBO_ED25.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED25.TabIndex = 1150
        Me.COMBO_ED25.Text = "25"
        '
        'LBL_ED25
        '
        Me.LBL_ED25.AutoSize = True
        Me.LBL_ED25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED25.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED25.Location = New System.Drawing.Point(78, 53)
        Me.LBL_ED25.Name = "LBL_ED25"
        Me.LBL_ED25.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED25.TabIndex = 1149
        Me.LBL_ED25.Text = "LBL ED25"
        Me.LBL_ED25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED26
        '
        Me.COMBO_ED26.FormattingEnabled = True
        Me.COMBO_ED26.Location = New System.Drawing.Point(6, 91)
        Me.COMBO_ED26.Name = "COMBO_ED26"
        Me.COMBO_ED26.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED26.TabIndex = 1148
        Me.COMBO_ED26.Text = "26"
        '
        'LBL_ED26
        '
        Me.LBL_ED26.AutoSize = True
        Me.LBL_ED26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED26.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED26.Location = New System.Drawing.Point(78, 95)
        Me.LBL_ED26.Name = "LBL_ED26"
        Me.LBL_ED26.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED26.TabIndex = 1147
        Me.LBL_ED26.Text = "LBL ED26"
        Me.LBL_ED26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED27
        '
        Me.COMBO_ED27.FormattingEnabled = True
        Me.COMBO_ED27.Location = New System.Drawing.Point(6, 133)
        Me.COMBO_ED27.Name = "COMBO_ED27"
        Me.COMBO_ED27.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED27.TabIndex = 1146
        Me.COMBO_ED27.Text = "27"
        '
        'LBL_ED27
        '
        Me.LBL_ED27.AutoSize = True
        Me.LBL_ED27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED27.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED27.Location = New System.Drawing.Point(78, 137)
        Me.LBL_ED27.Name = "LBL_ED27"
        Me.LBL_ED27.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED27.TabIndex = 1145
        Me.LBL_ED27.Text = "LBL ED27"
        Me.LBL_ED27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED28
        '
        Me.COMBO_ED28.FormattingEnabled = True
        Me.COMBO_ED28.Location = New System.Drawing.Point(6, 175)
        Me.COMBO_ED28.Name = "COMBO_ED28"
        Me.COMBO_ED28.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED28.TabIndex = 1144
        Me.COMBO_ED28.Text = "28"
        '
        'LBL_ED28
        '
        Me.LBL_ED28.AutoSize = True
        Me.LBL_ED28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED28.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED28.Location = New System.Drawing.Point(78, 179)
        Me.LBL_ED28.Name = "LBL_ED28"
        Me.LBL_ED28.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED28.TabIndex = 1143
        Me.LBL_ED28.Text = "LBL ED28"
        Me.LBL_ED28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED29
        '
        Me.COMBO_ED29.FormattingEnabled = True
        Me.COMBO_ED29.Location = New System.Drawing.Point(6, 217)
        Me.COMBO_ED29.Name = "COMBO_ED29"
        Me.COMBO_ED29.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED29.TabIndex = 1142
        Me.COMBO_ED29.Text = "29"
        '
        'LBL_ED29
        '
        Me.LBL_ED29.AutoSize = True
        Me.LBL_ED29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED29.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED29.Location = New System.Drawing.Point(78, 221)
        Me.LBL_ED29.Name = "LBL_ED29"
        Me.LBL_ED29.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED29.TabIndex = 1141
        Me.LBL_ED29.Text = "LBL ED29"
        Me.LBL_ED29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED30
        '
        Me.COMBO_ED30.FormattingEnabled = True
        Me.COMBO_ED30.Location = New System.Drawing.Point(6, 259)
        Me.COMBO_ED30.Name = "COMBO_ED30"
        Me.COMBO_ED30.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED30.TabIndex = 1140
        Me.COMBO_ED30.Text = "30"
        '
        'LBL_ED30
        '
        Me.LBL_ED30.AutoSize = True
        Me.LBL_ED30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED30.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED30.Location = New System.Drawing.Point(78, 263)
        Me.LBL_ED30.Name = "LBL_ED30"
        Me.LBL_ED30.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED30.TabIndex = 1139
        Me.LBL_ED30.Text = "LBL ED30"
        Me.LBL_ED30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED31
        '
        Me.COMBO_ED31.FormattingEnabled = True
        Me.COMBO_ED31.Location = New System.Drawing.Point(6, 301)
        Me.COMBO_ED31.Name = "COMBO_ED31"
        Me.COMBO_ED31.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED31.TabIndex = 1138
        Me.COMBO_ED31.Text = "31"
        '
        'LBL_ED31
        '
        Me.LBL_ED31.AutoSize = True
        Me.LBL_ED31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED31.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED31.Location = New System.Drawing.Point(78, 305)
        Me.LBL_ED31.Name = "LBL_ED31"
        Me.LBL_ED31.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED31.TabIndex = 1137
        Me.LBL_ED31.Text = "LBL ED31"
        Me.LBL_ED31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED32
        '
        Me.COMBO_ED32.FormattingEnabled = True
        Me.COMBO_ED32.Location = New System.Drawing.Point(6, 343)
        Me.COMBO_ED32.Name = "COMBO_ED32"
        Me.COMBO_ED32.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED32.TabIndex = 1136
        Me.COMBO_ED32.Text = "32"
        '
        'LBL_ED32
        '
        Me.LBL_ED32.AutoSize = True
        Me.LBL_ED32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED32.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED32.Location = New System.Drawing.Point(78, 347)
        Me.LBL_ED32.Name = "LBL_ED32"
        Me.LBL_ED32.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED32.TabIndex = 1135
        Me.LBL_ED32.Text = "LBL ED32"
        Me.LBL_ED32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED33
        '
        Me.COMBO_ED33.FormattingEnabled = True
        Me.COMBO_ED33.Location = New System.Drawing.Point(6, 385)
        Me.COMBO_ED33.Name = "COMBO_ED33"
        Me.COMBO_ED33.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED33.TabIndex = 1134
        Me.COMBO_ED33.Text = "33"
        '
        'LBL_ED33
        '
        Me.LBL_ED33.AutoSize = True
        Me.LBL_ED33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED33.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED33.Location = New System.Drawing.Point(78, 389)
        Me.LBL_ED33.Name = "LBL_ED33"
        Me.LBL_ED33.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED33.TabIndex = 1133
        Me.LBL_ED33.Text = "LBL ED33"
        Me.LBL_ED33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED18
        '
        Me.COMBO_ED18.FormattingEnabled = True
        Me.COMBO_ED18.Location = New System.Drawing.Point(500, 264)
        Me.COMBO_ED18.Name = "COMBO_ED18"
        Me.COMBO_ED18.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED18.TabIndex = 1132
        Me.COMBO_ED18.Text = "18"
        '
        'LBL_ED18
        '
        Me.LBL_ED18.AutoSize = True
        Me.LBL_ED18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED18.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED18.Location = New System.Drawing.Point(572, 268)
        Me.LBL_ED18.Name = "LBL_ED18"
        Me.LBL_ED18.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED18.TabIndex = 1131
        Me.LBL_ED18.Text = "LBL ED18"
        Me.LBL_ED18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED17
        '
        Me.COMBO_ED17.FormattingEnabled = True
        Me.COMBO_ED17.Location = New System.Drawing.Point(500, 221)
        Me.COMBO_ED17.Name = "COMBO_ED17"
        Me.COMBO_ED17.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED17.TabIndex = 1130
        Me.COMBO_ED17.Text = "17"
        '
        'LBL_ED17
        '
        Me.LBL_ED17.AutoSize = True
        Me.LBL_ED17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED17.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED17.Location = New System.Drawing.Point(572, 225)
        Me.LBL_ED17.Name = "LBL_ED17"
        Me.LBL_ED17.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED17.TabIndex = 1129
        Me.LBL_ED17.Text = "LBL ED17"
        Me.LBL_ED17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED16
        '
        Me.COMBO_ED16.FormattingEnabled = True
        Me.COMBO_ED16.Location = New System.Drawing.Point(500, 178)
        Me.COMBO_ED16.Name = "COMBO_ED16"
        Me.COMBO_ED16.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED16.TabIndex = 1128
        Me.COMBO_ED16.Text = "16"
        '
        'LBL_ED16
        '
        Me.LBL_ED16.AutoSize = True
        Me.LBL_ED16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED16.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED16.Location = New System.Drawing.Point(572, 182)
        Me.LBL_ED16.Name = "LBL_ED16"
        Me.LBL_ED16.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED16.TabIndex = 1127
        Me.LBL_ED16.Text = "LBL ED16"
        Me.LBL_ED16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED15
        '
        Me.COMBO_ED15.FormattingEnabled = True
        Me.COMBO_ED15.Location = New System.Drawing.Point(500, 135)
        Me.COMBO_ED15.Name = "COMBO_ED15"
        Me.COMBO_ED15.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED15.TabIndex = 1126
        Me.COMBO_ED15.Text = "15"
        '
        'LBL_ED15
        '
        Me.LBL_ED15.AutoSize = True
        Me.LBL_ED15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED15.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED15.Location = New System.Drawing.Point(572, 139)
        Me.LBL_ED15.Name = "LBL_ED15"
        Me.LBL_ED15.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED15.TabIndex = 1125
        Me.LBL_ED15.Text = "LBL ED15"
        Me.LBL_ED15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED14
        '
        Me.COMBO_ED14.FormattingEnabled = True
        Me.COMBO_ED14.Location = New System.Drawing.Point(500, 92)
        Me.COMBO_ED14.Name = "COMBO_ED14"
        Me.COMBO_ED14.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED14.TabIndex = 1124
        Me.COMBO_ED14.Text = "14"
        '
        'LBL_ED14
        '
        Me.LBL_ED14.AutoSize = True
        Me.LBL_ED14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED14.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED14.Location = New System.Drawing.Point(572, 96)
        Me.LBL_ED14.Name = "LBL_ED14"
        Me.LBL_ED14.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED14.TabIndex = 1123
        Me.LBL_ED14.Text = "LBL ED14"
        Me.LBL_ED14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED13
        '
        Me.COMBO_ED13.FormattingEnabled = True
        Me.COMBO_ED13.Location = New System.Drawing.Point(500, 49)
        Me.COMBO_ED13.Name = "COMBO_ED13"
        Me.COMBO_ED13.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED13.TabIndex = 1122
        Me.COMBO_ED13.Text = "13"
        '
        'LBL_ED13
        '
        Me.LBL_ED13.AutoSize = True
        Me.LBL_ED13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED13.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED13.Location = New System.Drawing.Point(572, 53)
        Me.LBL_ED13.Name = "LBL_ED13"
        Me.LBL_ED13.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED13.TabIndex = 1121
        Me.LBL_ED13.Text = "LBL ED13"
        Me.LBL_ED13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED12
        '
        Me.COMBO_ED12.FormattingEnabled = True
        Me.COMBO_ED12.Location = New System.Drawing.Point(500, 6)
        Me.COMBO_ED12.Name = "COMBO_ED12"
        Me.COMBO_ED12.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED12.TabIndex = 1120
        Me.COMBO_ED12.Text = "12"
        '
        'LBL_ED12
        '
        Me.LBL_ED12.AutoSize = True
        Me.LBL_ED12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED12.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED12.Location = New System.Drawing.Point(572, 10)
        Me.LBL_ED12.Name = "LBL_ED12"
        Me.LBL_ED12.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED12.TabIndex = 1119
        Me.LBL_ED12.Text = "LBL ED12"
        Me.LBL_ED12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED11
        '
        Me.COMBO_ED11.FormattingEnabled = True
        Me.COMBO_ED11.Location = New System.Drawing.Point(6, 479)
        Me.COMBO_ED11.Name = "COMBO_ED11"
        Me.COMBO_ED11.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED11.TabIndex = 1118
        Me.COMBO_ED11.Text = "11"
        '
        'LBL_ED11
        '
        Me.LBL_ED11.AutoSize = True
        Me.LBL_ED11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED11.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED11.Location = New System.Drawing.Point(78, 483)
        Me.LBL_ED11.Name = "LBL_ED11"
        Me.LBL_ED11.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED11.TabIndex = 1117
        Me.LBL_ED11.Text = "LBL ED11"
        Me.LBL_ED11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED10
        '
        Me.COMBO_ED10.FormattingEnabled = True
        Me.COMBO_ED10.Location = New System.Drawing.Point(6, 436)
        Me.COMBO_ED10.Name = "COMBO_ED10"
        Me.COMBO_ED10.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED10.TabIndex = 1116
        Me.COMBO_ED10.Text = "10"
        '
        'LBL_ED10
        '
        Me.LBL_ED10.AutoSize = True
        Me.LBL_ED10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED10.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED10.Location = New System.Drawing.Point(78, 440)
        Me.LBL_ED10.Name = "LBL_ED10"
        Me.LBL_ED10.Size = New System.Drawing.Size(67, 16)
        Me.LBL_ED10.TabIndex = 1115
        Me.LBL_ED10.Text = "LBL ED10"
        Me.LBL_ED10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED9
        '
        Me.COMBO_ED9.FormattingEnabled = True
        Me.COMBO_ED9.Location = New System.Drawing.Point(6, 393)
        Me.COMBO_ED9.Name = "COMBO_ED9"
        Me.COMBO_ED9.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED9.TabIndex = 1114
        Me.COMBO_ED9.Text = "9"
        '
        'LBL_ED9
        '
        Me.LBL_ED9.AutoSize = True
        Me.LBL_ED9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED9.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED9.Location = New System.Drawing.Point(78, 397)
        Me.LBL_ED9.Name = "LBL_ED9"
        Me.LBL_ED9.Size = New System.Drawing.Size(60, 16)
        Me.LBL_ED9.TabIndex = 1113
        Me.LBL_ED9.Text = "LBL ED9"
        Me.LBL_ED9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED8
        '
        Me.COMBO_ED8.FormattingEnabled = True
        Me.COMBO_ED8.Location = New System.Drawing.Point(6, 350)
        Me.COMBO_ED8.Name = "COMBO_ED8"
        Me.COMBO_ED8.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED8.TabIndex = 1112
        Me.COMBO_ED8.Text = "8"
        '
        'LBL_ED8
        '
        Me.LBL_ED8.AutoSize = True
        Me.LBL_ED8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED8.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED8.Location = New System.Drawing.Point(78, 354)
        Me.LBL_ED8.Name = "LBL_ED8"
        Me.LBL_ED8.Size = New System.Drawing.Size(60, 16)
        Me.LBL_ED8.TabIndex = 1111
        Me.LBL_ED8.Text = "LBL ED8"
        Me.LBL_ED8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED7
        '
        Me.COMBO_ED7.FormattingEnabled = True
        Me.COMBO_ED7.Location = New System.Drawing.Point(6, 307)
        Me.COMBO_ED7.Name = "COMBO_ED7"
        Me.COMBO_ED7.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED7.TabIndex = 1110
        Me.COMBO_ED7.Text = "7"
        '
        'LBL_ED7
        '
        Me.LBL_ED7.AutoSize = True
        Me.LBL_ED7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED7.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED7.Location = New System.Drawing.Point(78, 311)
        Me.LBL_ED7.Name = "LBL_ED7"
        Me.LBL_ED7.Size = New System.Drawing.Size(60, 16)
        Me.LBL_ED7.TabIndex = 1109
        Me.LBL_ED7.Text = "LBL ED7"
        Me.LBL_ED7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED6
        '
        Me.COMBO_ED6.FormattingEnabled = True
        Me.COMBO_ED6.Location = New System.Drawing.Point(6, 264)
        Me.COMBO_ED6.Name = "COMBO_ED6"
        Me.COMBO_ED6.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED6.TabIndex = 1108
        Me.COMBO_ED6.Text = "6"
        '
        'LBL_ED6
        '
        Me.LBL_ED6.AutoSize = True
        Me.LBL_ED6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED6.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED6.Location = New System.Drawing.Point(78, 268)
        Me.LBL_ED6.Name = "LBL_ED6"
        Me.LBL_ED6.Size = New System.Drawing.Size(60, 16)
        Me.LBL_ED6.TabIndex = 1107
        Me.LBL_ED6.Text = "LBL ED6"
        Me.LBL_ED6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED5
        '
        Me.COMBO_ED5.FormattingEnabled = True
        Me.COMBO_ED5.Location = New System.Drawing.Point(6, 221)
        Me.COMBO_ED5.Name = "COMBO_ED5"
        Me.COMBO_ED5.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED5.TabIndex = 1106
        Me.COMBO_ED5.Text = "5"
        '
        'LBL_ED5
        '
        Me.LBL_ED5.AutoSize = True
        Me.LBL_ED5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED5.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED5.Location = New System.Drawing.Point(78, 225)
        Me.LBL_ED5.Name = "LBL_ED5"
        Me.LBL_ED5.Size = New System.Drawing.Size(60, 16)
        Me.LBL_ED5.TabIndex = 1104
        Me.LBL_ED5.Text = "LBL ED5"
        Me.LBL_ED5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED4
        '
        Me.COMBO_ED4.FormattingEnabled = True
        Me.COMBO_ED4.Location = New System.Drawing.Point(6, 178)
        Me.COMBO_ED4.Name = "COMBO_ED4"
        Me.COMBO_ED4.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED4.TabIndex = 1103
        Me.COMBO_ED4.Text = "4"
        '
        'LBL_ED4
        '
        Me.LBL_ED4.AutoSize = True
        Me.LBL_ED4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED4.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED4.Location = New System.Drawing.Point(78, 182)
        Me.LBL_ED4.Name = "LBL_ED4"
        Me.LBL_ED4.Size = New System.Drawing.Size(60, 16)
        Me.LBL_ED4.TabIndex = 1102
        Me.LBL_ED4.Text = "LBL ED4"
        Me.LBL_ED4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED3
        '
        Me.COMBO_ED3.FormattingEnabled = True
        Me.COMBO_ED3.Location = New System.Drawing.Point(6, 135)
        Me.COMBO_ED3.Name = "COMBO_ED3"
        Me.COMBO_ED3.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED3.TabIndex = 1101
        Me.COMBO_ED3.Text = "3"
        '
        'LBL_ED3
        '
        Me.LBL_ED3.AutoSize = True
        Me.LBL_ED3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED3.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED3.Location = New System.Drawing.Point(78, 139)
        Me.LBL_ED3.Name = "LBL_ED3"
        Me.LBL_ED3.Size = New System.Drawing.Size(60, 16)
        Me.LBL_ED3.TabIndex = 1100
        Me.LBL_ED3.Text = "LBL ED3"
        Me.LBL_ED3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED2
        '
        Me.COMBO_ED2.FormattingEnabled = True
        Me.COMBO_ED2.Location = New System.Drawing.Point(6, 92)
        Me.COMBO_ED2.Name = "COMBO_ED2"
        Me.COMBO_ED2.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED2.TabIndex = 1099
        Me.COMBO_ED2.Text = "2"
        '
        'LBL_ED2
        '
        Me.LBL_ED2.AutoSize = True
        Me.LBL_ED2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED2.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED2.Location = New System.Drawing.Point(78, 96)
        Me.LBL_ED2.Name = "LBL_ED2"
        Me.LBL_ED2.Size = New System.Drawing.Size(60, 16)
        Me.LBL_ED2.TabIndex = 1098
        Me.LBL_ED2.Text = "LBL ED2"
        Me.LBL_ED2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_ED1
        '
        Me.COMBO_ED1.FormattingEnabled = True
        Me.COMBO_ED1.Location = New System.Drawing.Point(6, 49)
        Me.COMBO_ED1.Name = "COMBO_ED1"
        Me.COMBO_ED1.Size = New System.Drawing.Size(70, 24)
        Me.COMBO_ED1.TabIndex = 1097
        Me.COMBO_ED1.Text = "1"
        '
        'LBL_ED1
        '
        Me.LBL_ED1.AutoSize = True
        Me.LBL_ED1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_ED1.ForeColor = System.Drawing.Color.Black
        Me.LBL_ED1.Location = New System.Drawing.Point(78, 53)
        Me.LBL_ED1.Name = "LBL_ED1"
        Me.LBL_ED1.Size = New System.Drawing.Size(60, 16)
        Me.LBL_ED1.TabIndex = 1096
        Me.LBL_ED1.Text = "LBL ED1"
        Me.LBL_ED1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(801, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 23)
        Me.Label1.TabIndex = 1169
        Me.Label1.Text = "Desabilitar Entrada DigitaL: 200"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TABCONF_E_Digitais
        '
        Me.TABCONF_E_Digitais.Controls.Add(Me.ED0)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class

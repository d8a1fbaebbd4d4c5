Partial Class FRM_S_Digitais
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SD6 = New System.Windows.Forms.TabPage()
        Me.BTN_SD167 = New System.Windows.Forms.Button()
        Me.BTN_SD166 = New System.Windows.Forms.Button()
        Me.BTN_SD165 = New System.Windows.Forms.Button()
        Me.BTN_SD164 = New System.Windows.Forms.Button()
        Me.BTN_SD163 = New System.Windows.Forms.Button()
        Me.BTN_SD162 = New System.Windows.Forms.Button()
        Me.BTN_SD161 = New System.Windows.Forms.Button()
        Me.BTN_SD160 = New System.Windows.Forms.Button()
        Me.BTN_SD159 = New System.Windows.Forms.Button()
        Me.BTN_SD158 = New System.Windows.Forms.Button()
        Me.BTN_SD157 = New System.Windows.Forms.Button()
        Me.BTN_SD156 = New System.Windows.Forms.Button()
        Me.BTN_SD155 = New System.Windows.Forms.Button()
        Me.BTN_SD154 = New System.Windows.Forms.Button()
        Me.BTN_SD153 = New System.Windows.Forms.Button()
        Me.BTN_SD152 = New System.Windows.Forms.Button()
        Me.BTN_SD151 = New System.Windows.Forms.Button()
        Me.BTN_SD150 = New System.Windows.Forms.Button()
        Me.BTN_SD149 = New System.Windows.Forms.Button()
        Me.BTN_SD148 = New System.Windows.Forms.Button()
        Me.BTN_SD147 = New System.Windows.Forms.Button()
        Me.BTN_SD146 = New System.Windows.Forms.Button()
        Me.BTN_SD145 = New System.Windows.Forms.Button()
        Me.BTN_SD144 = New System.Windows.Forms.Button()
        Me.LBL_SD144 = New System.Windows.Forms.Label()
        Me.COMBO_SD144 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD145 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD145 = New System.Windows.Forms.Label()
        Me.LBL_SD146 = New System.Windows.Forms.Label()
        Me.COMBO_SD146 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD147 = New System.Windows.Forms.Label()
        Me.COMBO_SD147 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD148 = New System.Windows.Forms.Label()
        Me.COMBO_SD148 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD149 = New System.Windows.Forms.Label()
        Me.COMBO_SD149 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD150 = New System.Windows.Forms.Label()
        Me.COMBO_SD150 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD151 = New System.Windows.Forms.Label()
        Me.COMBO_SD151 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD152 = New System.Windows.Forms.Label()
        Me.COMBO_SD152 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD153 = New System.Windows.Forms.Label()
        Me.COMBO_SD153 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD154 = New System.Windows.Forms.Label()
        Me.COMBO_SD154 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD155 = New System.Windows.Forms.Label()
        Me.COMBO_SD155 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD156 = New System.Windows.Forms.Label()
        Me.COMBO_SD156 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD157 = New System.Windows.Forms.Label()
        Me.COMBO_SD157 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD158 = New System.Windows.Forms.Label()
        Me.COMBO_SD158 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD159 = New System.Windows.Forms.Label()
        Me.COMBO_SD159 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD160 = New System.Windows.Forms.Label()
        Me.COMBO_SD160 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD161 = New System.Windows.Forms.Label()
        Me.COMBO_SD161 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD162 = New System.Windows.Forms.Label()
        Me.COMBO_SD162 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD167 = New System.Windows.Forms.Label()
        Me.COMBO_SD167 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD166 = New System.Windows.Forms.Label()
        Me.COMBO_SD166 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD165 = New System.Windows.Forms.Label()
        Me.COMBO_SD165 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD164 = New System.Windows.Forms.Label()
        Me.COMBO_SD164 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD163 = New System.Windows.Forms.Label()
        Me.COMBO_SD163 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD191 = New System.Windows.Forms.Button()
        Me.BTN_SD190 = New System.Windows.Forms.Button()
        Me.BTN_SD189 = New System.Windows.Forms.Button()
        Me.BTN_SD188 = New System.Windows.Forms.Button()
        Me.BTN_SD187 = New System.Windows.Forms.Button()
        Me.BTN_SD186 = New System.Windows.Forms.Button()
        Me.BTN_SD185 = New System.Windows.Forms.Button()
        Me.BTN_SD184 = New System.Windows.Forms.Button()
        Me.BTN_SD183 = New System.Windows.Forms.Button()
        Me.BTN_SD182 = New System.Windows.Forms.Button()
        Me.BTN_SD181 = New System.Windows.Forms.Button()
        Me.BTN_SD180 = New System.Windows.Forms.Button()
        Me.BTN_SD179 = New System.Windows.Forms.Button()
        Me.BTN_SD178 = New System.Windows.Forms.Button()
        Me.BTN_SD177 = New System.Windows.Forms.Button()
        Me.BTN_SD176 = New System.Windows.Forms.Button()
        Me.LBL_SD191 = New System.Windows.Forms.Label()
        Me.COMBO_SD191 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD190 = New System.Windows.Forms.Label()
        Me.COMBO_SD190 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD189 = New System.Windows.Forms.Label()
        Me.COMBO_SD189 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD188 = New System.Windows.Forms.Label()
        Me.COMBO_SD188 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD187 = New System.Windows.Forms.Label()
        Me.COMBO_SD187 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD186 = New System.Windows.Forms.Label()
        Me.COMBO_SD186 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD185 = New System.Windows.Forms.Label()
        Me.COMBO_SD185 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD184 = New System.Windows.Forms.Label()
        Me.COMBO_SD184 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD183 = New System.Windows.Forms.Label()
        Me.COMBO_SD183 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD182 = New System.Windows.Forms.Label()
        Me.COMBO_SD182 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD181 = New System.Windows.Forms.Label()
        Me.COMBO_SD181 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD177 = New System.Windows.Forms.Label()
        Me.COMBO_SD177 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD176 = New System.Windows.Forms.Label()
        Me.COMBO_SD176 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD180 = New System.Windows.Forms.Label()
        Me.COMBO_SD180 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD179 = New System.Windows.Forms.Label()
        Me.COMBO_SD179 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD178 = New System.Windows.Forms.Label()
        Me.COMBO_SD178 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD96 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD143 = New System.Windows.Forms.Label()
        Me.COMBO_SD143 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD96 = New System.Windows.Forms.Label()
        Me.LBL_SD142 = New System.Windows.Forms.Label()
        Me.LBL_SD79 = New System.Windows.Forms.Label()
        Me.COMBO_SD79 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD78 = New System.Windows.Forms.Label()
        Me.COMBO_SD78 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD77 = New System.Windows.Forms.Label()
        Me.COMBO_SD77 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD76 = New System.Windows.Forms.Label()
        Me.COMBO_SD76 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD75 = New System.Windows.Forms.Label()
        Me.COMBO_SD75 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD74 = New System.Windows.Forms.Label()
        Me.COMBO_SD74 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD73 = New System.Windows.Forms.Label()
        Me.COMBO_SD73 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD72 = New System.Windows.Forms.Label()
        Me.COMBO_SD72 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD142 = New System.Windows.Forms.ComboBox()
        Me.SD3 = New System.Windows.Forms.TabPage()
        Me.BTN_SD95 = New System.Windows.Forms.Button()
        Me.BTN_SD94 = New System.Windows.Forms.Button()
        Me.BTN_SD93 = New System.Windows.Forms.Button()
        Me.BTN_SD92 = New System.Windows.Forms.Button()
        Me.BTN_SD91 = New System.Windows.Forms.Button()
        Me.BTN_SD90 = New System.Windows.Forms.Button()
        Me.BTN_SD89 = New System.Windows.Forms.Button()
        Me.BTN_SD88 = New System.Windows.Forms.Button()
        Me.BTN_SD87 = New System.Windows.Forms.Button()
        Me.BTN_SD86 = New System.Windows.Forms.Button()
        Me.BTN_SD85 = New System.Windows.Forms.Button()
        Me.BTN_SD84 = New System.Windows.Forms.Button()
        Me.COMBO_SD84 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD84 = New System.Windows.Forms.Label()
        Me.LBL_SD95 = New System.Windows.Forms.Label()
        Me.COMBO_SD85 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD95 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD85 = New System.Windows.Forms.Label()
        Me.LBL_SD94 = New System.Windows.Forms.Label()
        Me.COMBO_SD86 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD94 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD86 = New System.Windows.Forms.Label()
        Me.LBL_SD93 = New System.Windows.Forms.Label()
        Me.COMBO_SD87 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD93 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD87 = New System.Windows.Forms.Label()
        Me.LBL_SD92 = New System.Windows.Forms.Label()
        Me.COMBO_SD88 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD92 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD88 = New System.Windows.Forms.Label()
        Me.LBL_SD91 = New System.Windows.Forms.Label()
        Me.COMBO_SD89 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD91 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD89 = New System.Windows.Forms.Label()
        Me.LBL_SD90 = New System.Windows.Forms.Label()
        Me.COMBO_SD90 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD82 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD82 = New System.Windows.Forms.Label()
        Me.COMBO_SD83 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD83 = New System.Windows.Forms.Button()
        Me.LBL_SD83 = New System.Windows.Forms.Label()
        Me.BTN_SD82 = New System.Windows.Forms.Button()
        Me.BTN_SD81 = New System.Windows.Forms.Button()
        Me.BTN_SD80 = New System.Windows.Forms.Button()
        Me.COMBO_SD80 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD80 = New System.Windows.Forms.Label()
        Me.COMBO_SD81 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD81 = New System.Windows.Forms.Label()
        Me.BTN_SD79 = New System.Windows.Forms.Button()
        Me.BTN_SD72 = New System.Windows.Forms.Button()
        Me.BTN_SD78 = New System.Windows.Forms.Button()
        Me.BTN_SD73 = New System.Windows.Forms.Button()
        Me.BTN_SD77 = New System.Windows.Forms.Button()
        Me.BTN_SD74 = New System.Windows.Forms.Button()
        Me.BTN_SD76 = New System.Windows.Forms.Button()
        Me.BTN_SD75 = New System.Windows.Forms.Button()
        Me.BTN_SD143 = New System.Windows.Forms.Button()
        Me.BTN_SD142 = New System.Windows.Forms.Button()
        Me.BTN_SD141 = New System.Windows.Forms.Button()
        Me.BTN_SD140 = New System.Windows.Forms.Button()
        Me.BTN_SD139 = New System.Windows.Forms.Button()
        Me.BTN_SD138 = New System.Windows.Forms.Button()
        Me.BTN_SD137 = New System.Windows.Forms.Button()
        Me.BTN_SD136 = New System.Windows.Forms.Button()
        Me.BTN_SD135 = New System.Windows.Forms.Button()
        Me.BTN_SD134 = New System.Windows.Forms.Button()
        Me.BTN_SD133 = New System.Windows.Forms.Button()
        Me.BTN_SD132 = New System.Windows.Forms.Button()
        Me.BTN_SD131 = New System.Windows.Forms.Button()
        Me.BTN_SD130 = New System.Windows.Forms.Button()
        Me.BTN_SD129 = New System.Windows.Forms.Button()
        Me.BTN_SD128 = New System.Windows.Forms.Button()
        Me.BTN_SD127 = New System.Windows.Forms.Button()
        Me.BTN_SD126 = New System.Windows.Forms.Button()
        Me.BTN_SD125 = New System.Windows.Forms.Button()
        Me.BTN_SD124 = New System.Windows.Forms.Button()
        Me.BTN_SD123 = New System.Windows.Forms.Button()
        Me.BTN_SD122 = New System.Windows.Forms.Button()
        Me.BTN_SD121 = New System.Windows.Forms.Button()
        Me.BTN_SD120 = New System.Windows.Forms.Button()
        Me.BTN_SD111 = New System.Windows.Forms.Button()
        Me.BTN_SD110 = New System.Windows.Forms.Button()
        Me.BTN_SD109 = New System.Windows.Forms.Button()
        Me.BTN_SD108 = New System.Windows.Forms.Button()
        Me.BTN_SD107 = New System.Windows.Forms.Button()
        Me.BTN_SD106 = New System.Windows.Forms.Button()
        Me.BTN_SD105 = New System.Windows.Forms.Button()
        Me.BTN_SD104 = New System.Windows.Forms.Button()
        Me.BTN_SD103 = New System.Windows.Forms.Button()
        Me.BTN_SD102 = New System.Windows.Forms.Button()
        Me.BTN_SD101 = New System.Windows.Forms.Button()
        Me.BTN_SD100 = New System.Windows.Forms.Button()
        Me.BTN_SD99 = New System.Windows.Forms.Button()
        Me.BTN_SD98 = New System.Windows.Forms.Button()
        Me.BTN_SD97 = New System.Windows.Forms.Button()
        Me.BTN_SD96 = New System.Windows.Forms.Button()
        Me.LBL_SD141 = New System.Windows.Forms.Label()
        Me.COMBO_SD141 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD140 = New System.Windows.Forms.Label()
        Me.COMBO_SD140 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD139 = New System.Windows.Forms.Label()
        Me.COMBO_SD139 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD138 = New System.Windows.Forms.Label()
        Me.COMBO_SD138 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD137 = New System.Windows.Forms.Label()
        Me.COMBO_ED137 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD136 = New System.Windows.Forms.Label()
        Me.COMBO_SD136 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD135 = New System.Windows.Forms.Label()
        Me.COMBO_SD135 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD134 = New System.Windows.Forms.Label()
        Me.COMBO_SD134 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD133 = New System.Windows.Forms.Label()
        Me.COMBO_SD133 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD97 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD97 = New System.Windows.Forms.Label()
        Me.LBL_SD98 = New System.Windows.Forms.Label()
        Me.COMBO_SD98 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD99 = New System.Windows.Forms.Label()
        Me.COMBO_SD99 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD100 = New System.Windows.Forms.Label()
        Me.COMBO_SD100 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD101 = New System.Windows.Forms.Label()
        Me.COMBO_SD101 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD102 = New System.Windows.Forms.Label()
        Me.COMBO_SD102 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD103 = New System.Windows.Forms.Label()
        Me.COMBO_SD103 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD104 = New System.Windows.Forms.Label()
        Me.COMBO_SD104 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD105 = New System.Windows.Forms.Label()
        Me.COMBO_SD105 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD106 = New System.Windows.Forms.Label()
        Me.COMBO_SD106 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD107 = New System.Windows.Forms.Label()
        Me.COMBO_SD107 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD108 = New System.Windows.Forms.Label()
        Me.COMBO_SD108 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD109 = New System.Windows.Forms.Label()
        Me.COMBO_SD109 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD110 = New System.Windows.Forms.Label()
        Me.COMBO_SD110 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD111 = New System.Windows.Forms.Label()
        Me.COMBO_SD111 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD129 = New System.Windows.Forms.Label()
        Me.COMBO_SD129 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD128 = New System.Windows.Forms.Label()
        Me.COMBO_SD128 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD127 = New System.Windows.Forms.Label()
        Me.COMBO_SD127 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD126 = New System.Windows.Forms.Label()
        Me.COMBO_SD126 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD125 = New System.Windows.Forms.Label()
        Me.COMBO_SD125 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD124 = New System.Windows.Forms.Label()
        Me.COMBO_SD124 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD123 = New System.Windows.Forms.Label()
        Me.COMBO_SD123 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD122 = New System.Windows.Forms.Label()
        Me.COMBO_SD122 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD121 = New System.Windows.Forms.Label()
        Me.COMBO_SD121 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD120 = New System.Windows.Forms.Label()
        Me.COMBO_SD120 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD132 = New System.Windows.Forms.Label()
        Me.COMBO_SD132 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD131 = New System.Windows.Forms.Label()
        Me.COMBO_SD131 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD130 = New System.Windows.Forms.Label()
        Me.COMBO_SD130 = New System.Windows.Forms.ComboBox()
        Me.LBL_Salvando_SD = New System.Windows.Forms.Label()
        Me.SD7 = New System.Windows.Forms.TabPage()
        Me.BTN_SD175 = New System.Windows.Forms.Button()
        Me.BTN_SD174 = New System.Windows.Forms.Button()
        Me.BTN_SD173 = New System.Windows.Forms.Button()
        Me.BTN_SD172 = New System.Windows.Forms.Button()
        Me.BTN_SD171 = New System.Windows.Forms.Button()
        Me.BTN_SD170 = New System.Windows.Forms.Button()
        Me.BTN_SD169 = New System.Windows.Forms.Button()
        Me.BTN_SD168 = New System.Windows.Forms.Button()
        Me.LBL_SD175 = New System.Windows.Forms.Label()
        Me.COMBO_SD175 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD174 = New System.Windows.Forms.Label()
        Me.COMBO_SD174 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD173 = New System.Windows.Forms.Label()
        Me.COMBO_SD173 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD172 = New System.Windows.Forms.Label()
        Me.COMBO_SD172 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD171 = New System.Windows.Forms.Label()
        Me.COMBO_SD171 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD170 = New System.Windows.Forms.Label()
        Me.COMBO_SD170 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD169 = New System.Windows.Forms.Label()
        Me.COMBO_SD169 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD168 = New System.Windows.Forms.Label()
        Me.COMBO_SD168 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD0 = New System.Windows.Forms.Label()
        Me.LBL_SD47 = New System.Windows.Forms.Label()
        Me.COMBO_SD0 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD47 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD46 = New System.Windows.Forms.Label()
        Me.COMBO_SD46 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD45 = New System.Windows.Forms.Label()
        Me.COMBO_SD1 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD2 = New System.Windows.Forms.Label()
        Me.COMBO_SD2 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD3 = New System.Windows.Forms.Label()
        Me.COMBO_SD3 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD4 = New System.Windows.Forms.Label()
        Me.COMBO_SD4 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD5 = New System.Windows.Forms.Label()
        Me.COMBO_SD5 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD6 = New System.Windows.Forms.Label()
        Me.COMBO_SD6 = New System.Windows.Forms.ComboBox()
        Me.TABCONF_S_Digitais = New System.Windows.Forms.TabControl()
        Me.SD0 = New System.Windows.Forms.TabPage()
        Me.COMBO_SD16 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD16 = New System.Windows.Forms.Label()
        Me.BTN_SD15 = New System.Windows.Forms.Button()
        Me.BTN_SD14 = New System.Windows.Forms.Button()
        Me.LBL_SD17 = New System.Windows.Forms.Label()
        Me.BTN_SD13 = New System.Windows.Forms.Button()
        Me.BTN_SD12 = New System.Windows.Forms.Button()
        Me.COMBO_SD17 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD11 = New System.Windows.Forms.Button()
        Me.BTN_SD10 = New System.Windows.Forms.Button()
        Me.LBL_SD18 = New System.Windows.Forms.Label()
        Me.BTN_SD9 = New System.Windows.Forms.Button()
        Me.BTN_SD8 = New System.Windows.Forms.Button()
        Me.COMBO_SD18 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD7 = New System.Windows.Forms.Button()
        Me.BTN_SD6 = New System.Windows.Forms.Button()
        Me.BTN_SD5 = New System.Windows.Forms.Button()
        Me.BTN_SD4 = New System.Windows.Forms.Button()
        Me.BTN_SD3 = New System.Windows.Forms.Button()
        Me.BTN_SD2 = New System.Windows.Forms.Button()
        Me.BTN_SD1 = New System.Windows.Forms.Button()
        Me.BTN_SD0 = New System.Windows.Forms.Button()
        Me.COMBO_SD21 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD1 = New System.Windows.Forms.Label()
        Me.LBL_SD21 = New System.Windows.Forms.Label()
        Me.LBL_SD20 = New System.Windows.Forms.Label()
        Me.BTN_SD16 = New System.Windows.Forms.Button()
        Me.LBL_SD7 = New System.Windows.Forms.Label()
        Me.COMBO_SD22 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD7 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD8 = New System.Windows.Forms.Label()
        Me.COMBO_SD20 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD8 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD17 = New System.Windows.Forms.Button()
        Me.LBL_SD9 = New System.Windows.Forms.Label()
        Me.COMBO_SD9 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD10 = New System.Windows.Forms.Label()
        Me.COMBO_SD10 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD18 = New System.Windows.Forms.Button()
        Me.LBL_SD11 = New System.Windows.Forms.Label()
        Me.LBL_SD22 = New System.Windows.Forms.Label()
        Me.COMBO_SD11 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD12 = New System.Windows.Forms.Label()
        Me.LBL_SD19 = New System.Windows.Forms.Label()
        Me.COMBO_SD12 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD19 = New System.Windows.Forms.Button()
        Me.LBL_SD13 = New System.Windows.Forms.Label()
        Me.COMBO_SD13 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD14 = New System.Windows.Forms.Label()
        Me.COMBO_SD14 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD20 = New System.Windows.Forms.Button()
        Me.LBL_SD15 = New System.Windows.Forms.Label()
        Me.COMBO_SD23 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD15 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD22 = New System.Windows.Forms.Button()
        Me.COMBO_SD19 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD23 = New System.Windows.Forms.Label()
        Me.BTN_SD21 = New System.Windows.Forms.Button()
        Me.BTN_SD23 = New System.Windows.Forms.Button()
        Me.SD1 = New System.Windows.Forms.TabPage()
        Me.LBL_SD31 = New System.Windows.Forms.Label()
        Me.COMBO_SD31 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD30 = New System.Windows.Forms.Label()
        Me.COMBO_SD30 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD29 = New System.Windows.Forms.Label()
        Me.BTN_SD27 = New System.Windows.Forms.Button()
        Me.COMBO_SD29 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD28 = New System.Windows.Forms.Button()
        Me.LBL_SD28 = New System.Windows.Forms.Label()
        Me.COMBO_SD28 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD27 = New System.Windows.Forms.Label()
        Me.BTN_SD26 = New System.Windows.Forms.Button()
        Me.COMBO_SD27 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD29 = New System.Windows.Forms.Button()
        Me.LBL_SD26 = New System.Windows.Forms.Label()
        Me.BTN_SD25 = New System.Windows.Forms.Button()
        Me.COMBO_SD26 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD30 = New System.Windows.Forms.Button()
        Me.LBL_SD25 = New System.Windows.Forms.Label()
        Me.BTN_SD24 = New System.Windows.Forms.Button()
        Me.COMBO_SD25 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD31 = New System.Windows.Forms.Button()
        Me.LBL_SD24 = New System.Windows.Forms.Label()
        Me.COMBO_SD24 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD47 = New System.Windows.Forms.Button()
        Me.COMBO_SD32 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD34 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD42 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD38 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD37 = New System.Windows.Forms.Button()
        Me.BTN_SD46 = New System.Windows.Forms.Button()
        Me.BTN_SD38 = New System.Windows.Forms.Button()
        Me.LBL_SD37 = New System.Windows.Forms.Label()
        Me.LBL_SD42 = New System.Windows.Forms.Label()
        Me.LBL_SD34 = New System.Windows.Forms.Label()
        Me.LBL_SD41 = New System.Windows.Forms.Label()
        Me.BTN_SD39 = New System.Windows.Forms.Button()
        Me.BTN_SD45 = New System.Windows.Forms.Button()
        Me.LBL_SD38 = New System.Windows.Forms.Label()
        Me.BTN_SD36 = New System.Windows.Forms.Button()
        Me.COMBO_SD43 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD37 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD41 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD40 = New System.Windows.Forms.Button()
        Me.COMBO_SD35 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD44 = New System.Windows.Forms.Button()
        Me.COMBO_SD39 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD36 = New System.Windows.Forms.Label()
        Me.LBL_SD43 = New System.Windows.Forms.Label()
        Me.COMBO_SD45 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD33 = New System.Windows.Forms.Button()
        Me.BTN_SD35 = New System.Windows.Forms.Button()
        Me.LBL_SD40 = New System.Windows.Forms.Label()
        Me.BTN_SD41 = New System.Windows.Forms.Button()
        Me.BTN_SD32 = New System.Windows.Forms.Button()
        Me.LBL_SD33 = New System.Windows.Forms.Label()
        Me.BTN_SD43 = New System.Windows.Forms.Button()
        Me.LBL_SD39 = New System.Windows.Forms.Label()
        Me.COMBO_SD36 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD35 = New System.Windows.Forms.Label()
        Me.COMBO_SD44 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD44 = New System.Windows.Forms.Label()
        Me.LBL_SD32 = New System.Windows.Forms.Label()
        Me.COMBO_SD33 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD40 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD42 = New System.Windows.Forms.Button()
        Me.BTN_SD34 = New System.Windows.Forms.Button()
        Me.SD2 = New System.Windows.Forms.TabPage()
        Me.COMBO_SD64 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD64 = New System.Windows.Forms.Label()
        Me.LBL_SD65 = New System.Windows.Forms.Label()
        Me.COMBO_SD65 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD66 = New System.Windows.Forms.Label()
        Me.COMBO_SD66 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD64 = New System.Windows.Forms.Button()
        Me.BTN_SD65 = New System.Windows.Forms.Button()
        Me.BTN_SD66 = New System.Windows.Forms.Button()
        Me.BTN_SD67 = New System.Windows.Forms.Button()
        Me.BTN_SD68 = New System.Windows.Forms.Button()
        Me.BTN_SD69 = New System.Windows.Forms.Button()
        Me.BTN_SD70 = New System.Windows.Forms.Button()
        Me.LBL_SD71 = New System.Windows.Forms.Label()
        Me.BTN_SD71 = New System.Windows.Forms.Button()
        Me.COMBO_SD67 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD71 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD67 = New System.Windows.Forms.Label()
        Me.LBL_SD70 = New System.Windows.Forms.Label()
        Me.COMBO_SD68 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD70 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD68 = New System.Windows.Forms.Label()
        Me.LBL_SD69 = New System.Windows.Forms.Label()
        Me.COMBO_SD69 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD63 = New System.Windows.Forms.Button()
        Me.BTN_SD62 = New System.Windows.Forms.Button()
        Me.BTN_SD61 = New System.Windows.Forms.Button()
        Me.BTN_SD60 = New System.Windows.Forms.Button()
        Me.BTN_SD59 = New System.Windows.Forms.Button()
        Me.BTN_SD58 = New System.Windows.Forms.Button()
        Me.BTN_SD57 = New System.Windows.Forms.Button()
        Me.BTN_SD56 = New System.Windows.Forms.Button()
        Me.BTN_SD55 = New System.Windows.Forms.Button()
        Me.BTN_SD54 = New System.Windows.Forms.Button()
        Me.BTN_SD53 = New System.Windows.Forms.Button()
        Me.BTN_SD52 = New System.Windows.Forms.Button()
        Me.BTN_SD51 = New System.Windows.Forms.Button()
        Me.BTN_SD50 = New System.Windows.Forms.Button()
        Me.BTN_SD49 = New System.Windows.Forms.Button()
        Me.BTN_SD48 = New System.Windows.Forms.Button()
        Me.LBL_SD48 = New System.Windows.Forms.Label()
        Me.COMBO_SD48 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD49 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD49 = New System.Windows.Forms.Label()
        Me.LBL_SD50 = New System.Windows.Forms.Label()
        Me.COMBO_SD50 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD51 = New System.Windows.Forms.Label()
        Me.COMBO_SD51 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD52 = New System.Windows.Forms.Label()
        Me.COMBO_SD52 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD53 = New System.Windows.Forms.Label()
        Me.COMBO_SD53 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD54 = New System.Windows.Forms.Label()
        Me.COMBO_SD54 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD55 = New System.Windows.Forms.Label()
        Me.COMBO_SD55 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD56 = New System.Windows.Forms.Label()
        Me.COMBO_SD56 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD57 = New System.Windows.Forms.Label()
        Me.COMBO_SD57 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD58 = New System.Windows.Forms.Label()
        Me.COMBO_SD58 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD59 = New System.Windows.Forms.Label()
        Me.COMBO_SD59 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD60 = New System.Windows.Forms.Label()
        Me.COMBO_SD60 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD61 = New System.Windows.Forms.Label()
        Me.COMBO_SD61 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD62 = New System.Windows.Forms.Label()
        Me.COMBO_SD62 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD63 = New System.Windows.Forms.Label()
        Me.COMBO_SD63 = New System.Windows.Forms.ComboBox()
        Me.SD4 = New System.Windows.Forms.TabPage()
        Me.COMBO_SD119 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD119 = New System.Windows.Forms.Label()
        Me.BTN_SD119 = New System.Windows.Forms.Button()
        Me.COMBO_SD112 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD118 = New System.Windows.Forms.Label()
        Me.BTN_SD115 = New System.Windows.Forms.Button()
        Me.LBL_SD112 = New System.Windows.Forms.Label()
        Me.COMBO_SD118 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD116 = New System.Windows.Forms.Button()
        Me.BTN_SD114 = New System.Windows.Forms.Button()
        Me.LBL_SD113 = New System.Windows.Forms.Label()
        Me.LBL_SD117 = New System.Windows.Forms.Label()
        Me.COMBO_SD117 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD113 = New System.Windows.Forms.Button()
        Me.LBL_SD116 = New System.Windows.Forms.Label()
        Me.BTN_SD117 = New System.Windows.Forms.Button()
        Me.COMBO_SD114 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD116 = New System.Windows.Forms.ComboBox()
        Me.COMBO_SD113 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD112 = New System.Windows.Forms.Button()
        Me.LBL_SD115 = New System.Windows.Forms.Label()
        Me.COMBO_SD115 = New System.Windows.Forms.ComboBox()
        Me.BTN_SD118 = New System.Windows.Forms.Button()
        Me.LBL_SD114 = New System.Windows.Forms.Label()
        Me.SD5 = New System.Windows.Forms.TabPage()
        Me.SD8 = New System.Windows.Forms.TabPage()
        Me.LBL_SD_RESERVA = New System.Windows.Forms.Label()
        Me.BTN_SD_RESERVA = New System.Windows.Forms.Button()
        Me.COMBO_SD_RESERVA = New System.Windows.Forms.ComboBox()
        Me.BTN_SD199 = New System.Windows.Forms.Button()
        Me.BTN_SD198 = New System.Windows.Forms.Button()
        Me.BTN_SD197 = New System.Windows.Forms.Button()
        Me.BTN_SD196 = New System.Windows.Forms.Button()
        Me.BTN_SD195 = New System.Windows.Forms.Button()
        Me.BTN_SD194 = New System.Windows.Forms.Button()
        Me.BTN_SD193 = New System.Windows.Forms.Button()
        Me.BTN_SD192 = New System.Windows.Forms.Button()
        Me.LBL_SD192 = New System.Windows.Forms.Label()
        Me.COMBO_SD192 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD199 = New System.Windows.Forms.Label()
        Me.COMBO_SD199 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD198 = New System.Windows.Forms.Label()
        Me.COMBO_SD198 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD197 = New System.Windows.Forms.Label()
        Me.COMBO_SD197 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD193 = New System.Windows.Forms.Label()
        Me.COMBO_SD193 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD196 = New System.Windows.Forms.Label()
        Me.COMBO_SD196 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD195 = New System.Windows.Forms.Label()
        Me.COMBO_SD195 = New System.Windows.Forms.ComboBox()
        Me.LBL_SD194 = New System.Windows.Forms.Label()
        Me.COMBO_SD194 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LBL_Comando_Saidas_Digitais = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TOOL_SAIR = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Teclado = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_DESAB_TODAS = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Atualiza = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Comando = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOOL_Salva = New System.Windows.Forms.ToolStripMenuItem()
        Me.TIMER_IHM_SD = New System.Windows.Forms.Timer(Me.components)
        Me.LBL_Aviso = New System.Windows.Forms.Label()
        Me.SD6.SuspendLayout()
        Me.SD3.SuspendLayout()
        Me.SD7.SuspendLayout()
        Me.TABCONF_S_Digitais.SuspendLayout()
        Me.SD0.SuspendLayout()
        Me.SD1.SuspendLayout()
        Me.SD2.SuspendLayout()
        Me.SD4.SuspendLayout()
        Me.SD5.SuspendLayout()
        Me.SD8.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SD6
        '
        Me.SD6.BackColor = System.Drawing.Color.Silver
        Me.SD6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SD6.Controls.Add(Me.BTN_SD167)
        Me.SD6.Controls.Add(Me.BTN_SD166)
        Me.SD6.Controls.Add(Me.BTN_SD165)
        Me.SD6.Controls.Add(Me.BTN_SD164)
        Me.SD6.Controls.Add(Me.BTN_SD163)
        Me.SD6.Controls.Add(Me.BTN_SD162)
        Me.SD6.Controls.Add(Me.BTN_SD161)
        Me.SD6.Controls.Add(Me.BTN_SD160)
        Me.SD6.Controls.Add(Me.BTN_SD159)
        Me.SD6.Controls.Add(Me.BTN_SD158)
        Me.SD6.Controls.Add(Me.BTN_SD157)
        Me.SD6.Controls.Add(Me.BTN_SD156)
        Me.SD6.Controls.Add(Me.BTN_SD155)
        Me.SD6.Controls.Add(Me.BTN_SD154)
        Me.SD6.Controls.Add(Me.BTN_SD153)
        Me.SD6.Controls.Add(Me.BTN_SD152)
        Me.SD6.Controls.Add(Me.BTN_SD151)
        Me.SD6.Controls.Add(Me.BTN_SD150)
        Me.SD6.Controls.Add(Me.BTN_SD149)
        Me.SD6.Controls.Add(Me.BTN_SD148)
        Me.SD6.Controls.Add(Me.BTN_SD147)
        Me.SD6.Controls.Add(Me.BTN_SD146)
        Me.SD6.Controls.Add(Me.BTN_SD145)
        Me.SD6.Controls.Add(Me.BTN_SD144)
        Me.SD6.Controls.Add(Me.LBL_SD144)
        Me.SD6.Controls.Add(Me.COMBO_SD144)
        Me.SD6.Controls.Add(Me.COMBO_SD145)
        Me.SD6.Controls.Add(Me.LBL_SD145)
        Me.SD6.Controls.Add(Me.LBL_SD146)
        Me.SD6.Controls.Add(Me.COMBO_SD146)
        Me.SD6.Controls.Add(Me.LBL_SD147)
        Me.SD6.Controls.Add(Me.COMBO_SD147)
        Me.SD6.Controls.Add(Me.LBL_SD148)
        Me.SD6.Controls.Add(Me.COMBO_SD148)
        Me.SD6.Controls.Add(Me.LBL_SD149)
        Me.SD6.Controls.Add(Me.COMBO_SD149)
        Me.SD6.Controls.Add(Me.LBL_SD150)
        Me.SD6.Controls.Add(Me.COMBO_SD150)
        Me.SD6.Controls.Add(Me.LBL_SD151)
        Me.SD6.Controls.Add(Me.COMBO_SD151)
        Me.SD6.Controls.Add(Me.LBL_SD152)
        Me.SD6.Controls.Add(Me.COMBO_SD152)
        Me.SD6.Controls.Add(Me.LBL_SD153)
        Me.SD6.Controls.Add(Me.COMBO_SD153)
        Me.SD6.Controls.Add(Me.LBL_SD154)
        Me.SD6.Controls.Add(Me.COMBO_SD154)
        Me.SD6.Controls.Add(Me.LBL_SD155)
        Me.SD6.Controls.Add(Me.COMBO_SD155)
        Me.SD6.Controls.Add(Me.LBL_SD156)
        Me.SD6.Controls.Add(Me.COMBO_SD156)
        Me.SD6.Controls.Add(Me.LBL_SD157)
        Me.SD6.Controls.Add(Me.COMBO_SD157)
        Me.SD6.Controls.Add(Me.LBL_SD158)
        Me.SD6.Controls.Add(Me.COMBO_SD158)
        Me.SD6.Controls.Add(Me.LBL_SD159)
        Me.SD6.Controls.Add(Me.COMBO_SD159)
        Me.SD6.Controls.Add(Me.LBL_SD160)
        Me.SD6.Controls.Add(Me.COMBO_SD160)
        Me.SD6.Controls.Add(Me.LBL_SD161)
        Me.SD6.Controls.Add(Me.COMBO_SD161)
        Me.SD6.Controls.Add(Me.LBL_SD162)
        Me.SD6.Controls.Add(Me.COMBO_SD162)
        Me.SD6.Controls.Add(Me.LBL_SD167)
        Me.SD6.Controls.Add(Me.COMBO_SD167)
        Me.SD6.Controls.Add(Me.LBL_SD166)
        Me.SD6.Controls.Add(Me.COMBO_SD166)
        Me.SD6.Controls.Add(Me.LBL_SD165)
        Me.SD6.Controls.Add(Me.COMBO_SD165)
        Me.SD6.Controls.Add(Me.LBL_SD164)
        Me.SD6.Controls.Add(Me.COMBO_SD164)
        Me.SD6.Controls.Add(Me.LBL_SD163)
        Me.SD6.Controls.Add(Me.COMBO_SD163)
        Me.SD6.Location = New System.Drawing.Point(4, 25)
        Me.SD6.Name = "SD6"
        Me.SD6.Size = New System.Drawing.Size(986, 512)
        Me.SD6.TabIndex = 3
        Me.SD6.Text = "SD6"
        '
        'BTN_SD167
        '
        Me.BTN_SD167.BackColor = System.Drawing.Color.Red
        Me.BTN_SD167.ForeColor = System.Drawing.Color.White
        Me.BTN_SD167.Location = New System.Drawing.Point(526, 462)
        Me.BTN_SD167.Name = "BTN_SD167"
        Me.BTN_SD167.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD167.TabIndex = 1399
        Me.BTN_SD167.Text = "167"
        Me.BTN_SD167.UseVisualStyleBackColor = False
        '
        'BTN_SD166
        '
        Me.BTN_SD166.BackColor = System.Drawing.Color.Red
        Me.BTN_SD166.ForeColor = System.Drawing.Color.White
        Me.BTN_SD166.Location = New System.Drawing.Point(526, 421)
        Me.BTN_SD166.Name = "BTN_SD166"
        Me.BTN_SD166.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD166.TabIndex = 1398
        Me.BTN_SD166.Text = "166"
        Me.BTN_SD166.UseVisualStyleBackColor = False
        '
        'BTN_SD165
        '
        Me.BTN_SD165.BackColor = System.Drawing.Color.Red
        Me.BTN_SD165.ForeColor = System.Drawing.Color.White
        Me.BTN_SD165.Location = New System.Drawing.Point(526, 380)
        Me.BTN_SD165.Name = "BTN_SD165"
        Me.BTN_SD165.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD165.TabIndex = 1397
        Me.BTN_SD165.Text = "165"
        Me.BTN_SD165.UseVisualStyleBackColor = False
        '
        'BTN_SD164
        '
        Me.BTN_SD164.BackColor = System.Drawing.Color.Red
        Me.BTN_SD164.ForeColor = System.Drawing.Color.White
        Me.BTN_SD164.Location = New System.Drawing.Point(526, 339)
        Me.BTN_SD164.Name = "BTN_SD164"
        Me.BTN_SD164.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD164.TabIndex = 1396
        Me.BTN_SD164.Text = "164"
        Me.BTN_SD164.UseVisualStyleBackColor = False
        '
        'BTN_SD163
        '
        Me.BTN_SD163.BackColor = System.Drawing.Color.Red
        Me.BTN_SD163.ForeColor = System.Drawing.Color.White
        Me.BTN_SD163.Location = New System.Drawing.Point(526, 298)
        Me.BTN_SD163.Name = "BTN_SD163"
        Me.BTN_SD163.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD163.TabIndex = 1395
        Me.BTN_SD163.Text = "163"
        Me.BTN_SD163.UseVisualStyleBackColor = False
        '
        'BTN_SD162
        '
        Me.BTN_SD162.BackColor = System.Drawing.Color.Red
        Me.BTN_SD162.ForeColor = System.Drawing.Color.White
        Me.BTN_SD162.Location = New System.Drawing.Point(526, 257)
        Me.BTN_SD162.Name = "BTN_SD162"
        Me.BTN_SD162.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD162.TabIndex = 1394
        Me.BTN_SD162.Text = "162"
        Me.BTN_SD162.UseVisualStyleBackColor = False
        '
        'BTN_SD161
        '
        Me.BTN_SD161.BackColor = System.Drawing.Color.Lime
        Me.BTN_SD161.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SD161.ForeColor = System.Drawing.Color.Black
        Me.BTN_SD161.Location = New System.Drawing.Point(526, 216)
        Me.BTN_SD161.Name = "BTN_SD161"
        Me.BTN_SD161.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD161.TabIndex = 1393
        Me.BTN_SD161.Text = "161"
        Me.BTN_SD161.UseVisualStyleBackColor = False
        '
        'BTN_SD160
        '
        Me.BTN_SD160.BackColor = System.Drawing.Color.Red
        Me.BTN_SD160.ForeColor = System.Drawing.Color.White
        Me.BTN_SD160.Location = New System.Drawing.Point(526, 175)
        Me.BTN_SD160.Name = "BTN_SD160"
        Me.BTN_SD160.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD160.TabIndex = 1392
        Me.BTN_SD160.Text = "160"
        Me.BTN_SD160.UseVisualStyleBackColor = False
        '
        'BTN_SD159
        '
        Me.BTN_SD159.BackColor = System.Drawing.Color.Red
        Me.BTN_SD159.ForeColor = System.Drawing.Color.White
        Me.BTN_SD159.Location = New System.Drawing.Point(526, 134)
        Me.BTN_SD159.Name = "BTN_SD159"
        Me.BTN_SD159.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD159.TabIndex = 1391
        Me.BTN_SD159.Text = "159"
        Me.BTN_SD159.UseVisualStyleBackColor = False
        '
        'BTN_SD158
        '
        Me.BTN_SD158.BackColor = System.Drawing.Color.Red
        Me.BTN_SD158.ForeColor = System.Drawing.Color.White
        Me.BTN_SD158.Location = New System.Drawing.Point(526, 93)
        Me.BTN_SD158.Name = "BTN_SD158"
        Me.BTN_SD158.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD158.TabIndex = 1390
        Me.BTN_SD158.Text = "158"
        Me.BTN_SD158.UseVisualStyleBackColor = False
        '
        'BTN_SD157
        '
        Me.BTN_SD157.BackColor = System.Drawing.Color.Red
        Me.BTN_SD157.ForeColor = System.Drawing.Color.White
        Me.BTN_SD157.Location = New System.Drawing.Point(526, 52)
        Me.BTN_SD157.Name = "BTN_SD157"
        Me.BTN_SD157.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD157.TabIndex = 1389
        Me.BTN_SD157.Text = "157"
        Me.BTN_SD157.UseVisualStyleBackColor = False
        '
        'BTN_SD156
        '
        Me.BTN_SD156.BackColor = System.Drawing.Color.Red
        Me.BTN_SD156.ForeColor = System.Drawing.Color.White
        Me.BTN_SD156.Location = New System.Drawing.Point(526, 11)
        Me.BTN_SD156.Name = "BTN_SD156"
        Me.BTN_SD156.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD156.TabIndex = 1388
        Me.BTN_SD156.Text = "156"
        Me.BTN_SD156.UseVisualStyleBackColor = False
        '
        'BTN_SD155
        '
        Me.BTN_SD155.BackColor = System.Drawing.Color.Red
        Me.BTN_SD155.ForeColor = System.Drawing.Color.White
        Me.BTN_SD155.Location = New System.Drawing.Point(58, 462)
        Me.BTN_SD155.Name = "BTN_SD155"
        Me.BTN_SD155.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD155.TabIndex = 1387
        Me.BTN_SD155.Text = "155"
        Me.BTN_SD155.UseVisualStyleBackColor = False
        '
        'BTN_SD154
        '
        Me.BTN_SD154.BackColor = System.Drawing.Color.Red
        Me.BTN_SD154.ForeColor = System.Drawing.Color.White
        Me.BTN_SD154.Location = New System.Drawing.Point(58, 421)
        Me.BTN_SD154.Name = "BTN_SD154"
        Me.BTN_SD154.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD154.TabIndex = 1386
        Me.BTN_SD154.Text = "154"
        Me.BTN_SD154.UseVisualStyleBackColor = False
        '
        'BTN_SD153
        '
        Me.BTN_SD153.BackColor = System.Drawing.Color.Red
        Me.BTN_SD153.ForeColor = System.Drawing.Color.White
        Me.BTN_SD153.Location = New System.Drawing.Point(58, 380)
        Me.BTN_SD153.Name = "BTN_SD153"
        Me.BTN_SD153.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD153.TabIndex = 1385
        Me.BTN_SD153.Text = "153"
        Me.BTN_SD153.UseVisualStyleBackColor = False
        '
        'BTN_SD152
        '
        Me.BTN_SD152.BackColor = System.Drawing.Color.Red
        Me.BTN_SD152.ForeColor = System.Drawing.Color.White
        Me.BTN_SD152.Location = New System.Drawing.Point(58, 339)
        Me.BTN_SD152.Name = "BTN_SD152"
        Me.BTN_SD152.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD152.TabIndex = 1384
        Me.BTN_SD152.Text = "152"
        Me.BTN_SD152.UseVisualStyleBackColor = False
        '
        'BTN_SD151
        '
        Me.BTN_SD151.BackColor = System.Drawing.Color.Red
        Me.BTN_SD151.ForeColor = System.Drawing.Color.White
        Me.BTN_SD151.Location = New System.Drawing.Point(58, 298)
        Me.BTN_SD151.Name = "BTN_SD151"
        Me.BTN_SD151.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD151.TabIndex = 1383
        Me.BTN_SD151.Text = "151"
        Me.BTN_SD151.UseVisualStyleBackColor = False
        '
        'BTN_SD150
        '
        Me.BTN_SD150.BackColor = System.Drawing.Color.Red
        Me.BTN_SD150.ForeColor = System.Drawing.Color.White
        Me.BTN_SD150.Location = New System.Drawing.Point(58, 257)
        Me.BTN_SD150.Name = "BTN_SD150"
        Me.BTN_SD150.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD150.TabIndex = 1382
        Me.BTN_SD150.Text = "150"
        Me.BTN_SD150.UseVisualStyleBackColor = False
        '
        'BTN_SD149
        '
        Me.BTN_SD149.BackColor = System.Drawing.Color.Red
        Me.BTN_SD149.ForeColor = System.Drawing.Color.White
        Me.BTN_SD149.Location = New System.Drawing.Point(58, 216)
        Me.BTN_SD149.Name = "BTN_SD149"
        Me.BTN_SD149.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD149.TabIndex = 1381
        Me.BTN_SD149.Text = "149"
        Me.BTN_SD149.UseVisualStyleBackColor = False
        '
        'BTN_SD148
        '
        Me.BTN_SD148.BackColor = System.Drawing.Color.Red
        Me.BTN_SD148.ForeColor = System.Drawing.Color.White
        Me.BTN_SD148.Location = New System.Drawing.Point(58, 175)
        Me.BTN_SD148.Name = "BTN_SD148"
        Me.BTN_SD148.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD148.TabIndex = 1380
        Me.BTN_SD148.Text = "148"
        Me.BTN_SD148.UseVisualStyleBackColor = False
        '
        'BTN_SD147
        '
        Me.BTN_SD147.BackColor = System.Drawing.Color.Red
        Me.BTN_SD147.ForeColor = System.Drawing.Color.White
        Me.BTN_SD147.Location = New System.Drawing.Point(58, 134)
        Me.BTN_SD147.Name = "BTN_SD147"
        Me.BTN_SD147.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD147.TabIndex = 1379
        Me.BTN_SD147.Text = "147"
        Me.BTN_SD147.UseVisualStyleBackColor = False
        '
        'BTN_SD146
        '
        Me.BTN_SD146.BackColor = System.Drawing.Color.Red
        Me.BTN_SD146.ForeColor = System.Drawing.Color.White
        Me.BTN_SD146.Location = New System.Drawing.Point(58, 93)
        Me.BTN_SD146.Name = "BTN_SD146"
        Me.BTN_SD146.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD146.TabIndex = 1378
        Me.BTN_SD146.Text = "146"
        Me.BTN_SD146.UseVisualStyleBackColor = False
        '
        'BTN_SD145
        '
        Me.BTN_SD145.BackColor = System.Drawing.Color.Lime
        Me.BTN_SD145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_SD145.ForeColor = System.Drawing.Color.Black
        Me.BTN_SD145.Location = New System.Drawing.Point(58, 52)
        Me.BTN_SD145.Name = "BTN_SD145"
        Me.BTN_SD145.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD145.TabIndex = 1377
        Me.BTN_SD145.Text = "145"
        Me.BTN_SD145.UseVisualStyleBackColor = False
        '
        'BTN_SD144
        '
        Me.BTN_SD144.BackColor = System.Drawing.Color.Red
        Me.BTN_SD144.ForeColor = System.Drawing.Color.White
        Me.BTN_SD144.Location = New System.Drawing.Point(58, 11)
        Me.BTN_SD144.Name = "BTN_SD144"
        Me.BTN_SD144.Size = New System.Drawing.Size(60, 30)
        Me.BTN_SD144.TabIndex = 1376
        Me.BTN_SD144.Text = "144"
        Me.BTN_SD144.UseVisualStyleBackColor = False
        '
        'LBL_SD144
        '
        Me.LBL_SD144.AutoSize = True
        Me.LBL_SD144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD144.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD144.Location = New System.Drawing.Point(123, 18)
        Me.LBL_SD144.Name = "LBL_SD144"
        Me.LBL_SD144.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD144.TabIndex = 1289
        Me.LBL_SD144.Text = "LBL SD144"
        Me.LBL_SD144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD144
        '
        Me.COMBO_SD144.FormattingEnabled = True
        Me.COMBO_SD144.Location = New System.Drawing.Point(2, 14)
        Me.COMBO_SD144.Name = "COMBO_SD144"
        Me.COMBO_SD144.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD144.TabIndex = 1290
        Me.COMBO_SD144.Text = "144"
        '
        'COMBO_SD145
        '
        Me.COMBO_SD145.FormattingEnabled = True
        Me.COMBO_SD145.Location = New System.Drawing.Point(2, 55)
        Me.COMBO_SD145.Name = "COMBO_SD145"
        Me.COMBO_SD145.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD145.TabIndex = 1194
        Me.COMBO_SD145.Text = "145"
        '
        'LBL_SD145
        '
        Me.LBL_SD145.AutoSize = True
        Me.LBL_SD145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD145.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD145.Location = New System.Drawing.Point(123, 59)
        Me.LBL_SD145.Name = "LBL_SD145"
        Me.LBL_SD145.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD145.TabIndex = 1193
        Me.LBL_SD145.Text = "LBL SD145"
        Me.LBL_SD145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LBL_SD146
        '
        Me.LBL_SD146.AutoSize = True
        Me.LBL_SD146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD146.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD146.Location = New System.Drawing.Point(123, 100)
        Me.LBL_SD146.Name = "LBL_SD146"
        Me.LBL_SD146.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD146.TabIndex = 1195
        Me.LBL_SD146.Text = "LBL SD146"
        Me.LBL_SD146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD146
        '
        Me.COMBO_SD146.FormattingEnabled = True
        Me.COMBO_SD146.Location = New System.Drawing.Point(2, 96)
        Me.COMBO_SD146.Name = "COMBO_SD146"
        Me.COMBO_SD146.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD146.TabIndex = 1196
        Me.COMBO_SD146.Text = "146"
        '
        'LBL_SD147
        '
        Me.LBL_SD147.AutoSize = True
        Me.LBL_SD147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD147.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD147.Location = New System.Drawing.Point(123, 141)
        Me.LBL_SD147.Name = "LBL_SD147"
        Me.LBL_SD147.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD147.TabIndex = 1197
        Me.LBL_SD147.Text = "LBL SD147"
        Me.LBL_SD147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD147
        '
        Me.COMBO_SD147.FormattingEnabled = True
        Me.COMBO_SD147.Location = New System.Drawing.Point(2, 137)
        Me.COMBO_SD147.Name = "COMBO_SD147"
        Me.COMBO_SD147.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD147.TabIndex = 1198
        Me.COMBO_SD147.Text = "147"
        '
        'LBL_SD148
        '
        Me.LBL_SD148.AutoSize = True
        Me.LBL_SD148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD148.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD148.Location = New System.Drawing.Point(123, 182)
        Me.LBL_SD148.Name = "LBL_SD148"
        Me.LBL_SD148.Size = New System.Drawing.Size(74, 16)
        Me.LBL_SD148.TabIndex = 1199
        Me.LBL_SD148.Text = "LBL SD148"
        Me.LBL_SD148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'COMBO_SD148
        '
        Me.COMBO_SD148.FormattingEnabled = True
        Me.COMBO_SD148.Location = New System.Drawing.Point(2, 178)
        Me.COMBO_SD148.Name = "COMBO_SD148"
        Me.COMBO_SD148.Size = New System.Drawing.Size(50, 24)
        Me.COMBO_SD148.TabIndex = 1200
        Me.COMBO_SD148.Text = "148"
        '
        'LBL_SD149
        '
        Me.LBL_SD149.AutoSize = True
        Me.LBL_SD149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_SD149.ForeColor = System.Drawing.Color.Black
        Me.LBL_SD149.Location = New System.Drawing.Point(123, 223)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class

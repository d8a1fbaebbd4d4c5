Partial Class FRM_Home
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBL_Respiro As Label
    Friend WithEvents Grbox_Alarmes As GroupBox
    Friend WithEvents Txt_Alarmes As TextBox
    Public WithEvents BTN_Alarme As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents TOOL_PROG As ToolStripMenuItem
    Friend WithEvents TOOL_AJUSTES As ToolStripMenuItem
    Friend WithEvents TOOL_HISTORICO As ToolStripMenuItem
    Friend WithEvents TOOL_INFO As ToolStripMenuItem
    Friend WithEvents TOOL_SAIR As ToolStripMenuItem
    Friend WithEvents Timer_PLC As Timer
    Friend WithEvents Pn_Recirculo As Panel
    Friend WithEvents Lbl_Recirculo_Msg As Label
    Friend WithEvents Btn_Confirma_Recirculo As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Pn_VAI_PARA_PASSO_Carrega_Partida As Panel
    Friend WithEvents Lbl_VAI_PARA_PASSO_Carrega_Partida As Label
    Friend WithEvents Btn_VAI_PARA_PASSO_Cancela As Button
    Friend WithEvents Btn_VAI_PARA_PASSO_Confirma As Button
    Friend WithEvents Lbl_VAI_PARA_PASSO_Msg As Label
    Friend WithEvents Pn_Tanque_Auxiliar As Panel
    Friend WithEvents Btn_CalaBuzina_Tanque_Auxiliar As Button
    Friend WithEvents Btn_Confirma_Tanque_Auxiliar As Button
    Friend WithEvents Lbl_Tanque_Auxiliar_Tarefa As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PN_Dosador1 As Panel
    Friend WithEvents BTN_Buzina_Dosador1 As Button
    Friend WithEvents BTN_Confirma_Dosador1 As Button
    Friend WithEvents Lbl_Tarefa_Dosador1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents PN_Dosador2 As Panel
    Friend WithEvents BTN_Buzina_Dosador2 As Button
    Friend WithEvents BTN_Confirma_Dosador2 As Button
    Friend WithEvents Lbl_Tarefa_Dosador2 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents TOOL_AVISOS As ToolStripMenuItem
    Friend WithEvents GrBox_Dados_Tq_Auxiliar As GroupBox
    Friend WithEvents Lbl_Graus_Tq_Auxiliar As Label
    Friend WithEvents Lbl_SP_Graus_Tq_Auxiliar As Label
    Friend WithEvents Lbl_Agua_Tq_Auxiliar As Label
    Friend WithEvents GrBox_Dados_Pressao_SP_Real As GroupBox
    Friend WithEvents Lbl_SP_Pres_Maquina As Label
    Friend WithEvents Lbl_Press_Atual_Maquina As Label
    Friend WithEvents Lbl_Porcent_Enfraldador_1 As Label
    Friend WithEvents GrBox_Ventilador As GroupBox
    Friend WithEvents Lbl_Ventilador_Vel As Label
    Friend WithEvents Btn_Ventilador_Mais_Vel As Button
    Friend WithEvents Btn_Ventilador As Button

End Class

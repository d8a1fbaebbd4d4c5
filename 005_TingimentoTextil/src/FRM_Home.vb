Imports Padrao

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FRM_Home
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GrBox_Corda_3 As GroupBox
    Friend WithEvents Lbl_Mpm_Corda_3 As Label
    Friend WithEvents Lbl_N_Voltas_Corda_3 As Label
    Friend WithEvents Lbl_T_Volta_Corda_3 As Label
    Friend WithEvents GrBox_Corda_2 As GroupBox
    Friend WithEvents Lbl_Mpm_Corda_2 As Label
    Friend WithEvents Lbl_N_Voltas_Corda_2 As Label
    Friend WithEvents Lbl_T_Volta_Corda_2 As Label
    Friend WithEvents GrBox_Corda_1 As GroupBox
    Friend WithEvents Lbl_Mpm_Corda_1 As Label
    Friend WithEvents Lbl_N_Voltas_Corda_1 As Label
    Friend WithEvents Lbl_T_Volta_Corda_1 As Label
    Friend WithEvents PNEL_PRG As Panel
    Friend WithEvents Lbl_Passo As Label
    Friend WithEvents Lbl_Tempo_Patamar As Label
    Friend WithEvents Grbox_Dados_Partida As GroupBox
    Friend WithEvents Lbl_RPM_Bomba_Partida As Label
    Friend WithEvents Lbl_MPM_Molin_Partida As Label
    Friend WithEvents Lbl_Nivel_Enche_Fio As Label
    Friend WithEvents Lbl_Peso_Partida As Label
    Friend WithEvents Lbl_Peso_Ind_Partida As Label
    Friend WithEvents Lbl_Rel_Banho_Partida As Label
    Friend WithEvents Lbl_Bomba_Ind_Partida As Label
    Friend WithEvents Lbl_Valor_Demais_Absorcao_Ind_Partida As Label
    Friend WithEvents Lbl_Molinelo_Mpm_Ind_Parida As Label
    Friend WithEvents Lbl_Jato_Partida As Label
    Friend WithEvents Lbl_Rel_Banho_Ind_Partida As Label
    Friend WithEvents Lbl_Demais_Absorcao_Ind_Partida As Label
    Friend WithEvents Lbl_Valor_Primeira_Absorcao_Ind_Partida As Label
    Friend WithEvents Lbl_Primeira_Absorcao_Ind_Partida As Label
    Friend WithEvents Lbl_Tempo_Ciclo As Label
    Friend WithEvents trvw_Prog_Carregado As TreeView
    Friend WithEvents Lbl_Programa As Label
    Friend WithEvents BTN_Altura_Dosa1 As Button
    Friend WithEvents BTN_Altura_Dosa2 As Button
    Friend WithEvents TOOL_Manutencao As ToolStripMenuItem
    Friend WithEvents LBL_Manut As Label
    Friend WithEvents BTN_Largura_Dosa1 As Button
    Friend WithEvents BTN_Largura_Dosa2 As Button
    Friend WithEvents PNEL_Fim_Ciclo As Panel
    Friend WithEvents BTN_Confirma_Fim_Ciclo As Button
    Friend WithEvents Label31 As Label
    Friend WithEvents LBL_Tempo_Ciclo_Fim As Label
    Friend WithEvents PNEL_Manutencao As Panel
    Friend WithEvents TXT_Manut_Corret As TextBox
    Friend WithEvents TOOL_PLC_Com As ToolStripMenuItem
    Friend WithEvents BTN_Confirma_D2_Esp As Button

    Private Tabela_Operacoes As C_Tabela_Operacoes
    ''' <summary>
    ''' These threads are separate from the thread that created the form. Windows Forms controls may
    ''' only be read or changed on their creating thread, so work on these threads that touches any
    ''' label, panel or button must go through Invoke or BeginInvoke. Direct access raises
    ''' InvalidOperationException while a debugger is attached.
    ''' </summary>
    Private Thread_PLC_Virtual As Threading.Thread
    Private Thread_Atualiza_Gerenciador As Threading.Thread
    Private Thread_CDS As Threading.Thread
    Private lcont_time As FB_Contador
    Private Tryal As C_Tryal
    ''' <summary>
    ''' 161 (hex A1) is the Win32 WM_NCLBUTTONDOWN message, a left button press in a window's
    ''' non-client area. Sent with the hit-test code HTCAPTION (2), Windows treats the press as a
    ''' grab on the title bar and lets the window be dragged.
    ''' </summary>
    Public Const WM_NCLBUTTONDOWN = 161
    Public Const HTCAPTION = 2
    Private Sql As String
    Private Erro As String
End Class

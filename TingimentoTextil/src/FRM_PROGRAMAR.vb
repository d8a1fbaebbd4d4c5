' Declares the controls of a form for editing programs: text boxes and combo boxes for inlet and
' outlet water, a tree view, a menu strip, and a tab control whose three pages each hold a data
' grid. Alongside them it keeps form-level state such as a program number, a program name and
' query and error text. The constructor builds the controls, and Dispose releases the component
' container before the base form.
Imports Padrao
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FRM_Programar
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents Txt_Graus_Dosador1 As TextBox
    Friend WithEvents Txt_Graus_Transbordo As TextBox
    Friend WithEvents Txt_Operacao_Campo5 As TextBox
    Friend WithEvents Lbl_Agua_Entrada As Label
    Friend WithEvents Cmbbox_Agua_De_Entrada As ComboBox
    Friend WithEvents Lbl_Agua_Saida As Label
    Friend WithEvents Cmbbox_Agua_De_Saida As ComboBox
    Friend WithEvents Cmb_Operacao_Campo3 As ComboBox
    Friend WithEvents Trvw_Edita_Programa As TreeView
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents TOOL_SAIR As ToolStripMenuItem
    Friend WithEvents TOOL_TECLADO As ToolStripMenuItem
    Friend WithEvents TOOL_Config_Operacoes As ToolStripMenuItem
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TAB_Arvore_PRG As TabPage
    Friend WithEvents DTGVW_PRG As DataGridView
    Friend WithEvents TAB_Arvore_P_Residendes As TabPage
    Friend WithEvents DTGVW_PRESID As DataGridView
    Friend WithEvents TAB_P_Processo As TabPage
    Friend WithEvents DTGVW_PPROC As DataGridView
    Friend WithEvents TOOL_Exclui_Partida As ToolStripButton

    ' Referencia classe de formatação de data e hora 
    Private HMS As New FB_Formata_HMS
    'Declaração de variáveis 
    Private NPrg As Integer = 0
    Private Nome_Prg As String = ""
    Private NPResid As String = ""
    Private NPProc As String = ""
    Private Sql As String = ""
    Private Erro As String = ""

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents fields hold controls before anything
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if releasing the components
        ' throws.
        Try
            ' Components are released only on an explicit Dispose call, and the Nothing check
            ' covers a form with no component container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class

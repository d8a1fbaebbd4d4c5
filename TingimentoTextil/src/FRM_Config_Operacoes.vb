''' <summary>
''' Form whose load hides the saving label and has Modulo_Principal.Nome_das_Operacoes refresh it;
''' saving shows that label, calls SHabilita_Operacoes, refreshes this screen again and then
''' reconfigures the main screen, so both refreshes follow the enabling step.
''' </summary>
Public Class FRM_Config_Operacoes
    Private Sql As String = ""
    Private Erro As String = ""

    Private Sub FRM_Config_Operacoes_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LBL_Salvando.Visible = False

        Modulo_Principal.Nome_das_Operacoes.SAtualiza_Tela_Config_Operacoes()

    End Sub

    Private Sub TOOL_SAIR_Click(sender As Object, e As EventArgs) Handles TOOL_SAIR.Click

        Me.Close()

    End Sub

    Private Sub TOOL_Salva_Click(sender As Object, e As EventArgs) Handles TOOL_Salva.Click

        LBL_Salvando.Visible = True

        Modulo_Principal.Nome_das_Operacoes.SHabilita_Operacoes()

        Modulo_Principal.Nome_das_Operacoes.SAtualiza_Tela_Config_Operacoes()

        Modulo_Principal.Configura_Tela_Principal.SConfigura_Tela_Principal()

    End Sub
End Class

Public Class FRM_Config

    Private Sub FRM_Config_Load(sender As Object, e As EventArgs) Handles Me.Load

        'Monta os arrays da tela, traz a configuração do banco e passa para a tela
        C_Configura.SConfigura_Tela_Config()
        C_Configura.STraz_Config_Do_Banco()
        C_Configura.SAtualiza_FRM_Config()

        'Marca os campos alterados (SAtualiza_FRM_Config limpa as marcas)
        Try
            For i As Integer = 0 To 299
                AddHandler C_Configura.Array_Int_TXT_Config(i).TextChanged, AddressOf SCampo_Alterado
            Next
            For i As Integer = 0 To 50
                AddHandler C_Configura.Array_Varchar_TXT_Config(i).TextChanged, AddressOf SCampo_Alterado
                AddHandler C_Configura.Array_Combo_Config(i).TextChanged, AddressOf SCampo_Alterado
                AddHandler C_Configura.Array_Boole_Config(i).CheckedChanged, AddressOf SCampo_Alterado
            Next
        Catch ex As Exception
            C_Configura.Erro = ex.Message
        End Try
    End Sub

    Private Sub SCampo_Alterado(sender As Object, e As EventArgs)
        'Sinaliza alteração não salva
        TOOL_Salva.BackColor = Color.Red
        TOOL_Salva.ForeColor = Color.White

        'Marca que o campo foi alterado
        CType(sender, Control).BackColor = Color.Yellow
    End Sub

    Private Sub TOOL_Salva_Click(sender As Object, e As EventArgs) Handles TOOL_Salva.Click
        'Passa a tela para as variáveis e salva no banco
        C_Configura.SAcerta_Valores_FRM_Config()
        C_Configura.SSalva_FRM_Config_No_Banco()
    End Sub

    Private Sub BTN_Calibracao_Click(sender As Object, e As EventArgs) Handles BTN_Calibracao.Click
        With FRM_Calibracao
            .Show()
            .WindowState = FormWindowState.Maximized
            .BringToFront()
        End With
    End Sub
End Class

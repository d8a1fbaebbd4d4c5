Public Class FRM_Calibracao

    Private Sub FRM_Calibracao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        TIMER_IHM_Calibra.Enabled = False
    End Sub

    Private Sub FRM_Calibracao_Load(sender As Object, e As EventArgs) Handles Me.Load

        'Monta os arrays da calibração e passa os valores para a tela
        C_Configura.SConfigura_Tela_Calibracao()
        C_Configura.SAtualiza_FRM_Calibracao()

        Try
            'Marca os campos alterados (SAtualiza_FRM_Calibracao limpa as marcas)
            For i As Integer = 300 To 400
                AddHandler C_Configura.Array_Int_TXT_Config(i).TextChanged, AddressOf SCampo_Alterado
            Next

            'O grupo i ocupa os campos 300 + 5 * i em diante: número maior, do meio e menor
            For i As Integer = 0 To 17
                C_Configura.Array_BTN_Copia_Numero_Maior_Calibra(i).Tag = 300 + 5 * i
                C_Configura.Array_BTN_Copia_Numero_Meio_Calibra(i).Tag = 301 + 5 * i
                C_Configura.Array_BTN_Copia_Numero_Menor_Calibra(i).Tag = 302 + 5 * i
                AddHandler C_Configura.Array_BTN_Copia_Numero_Maior_Calibra(i).Click, AddressOf SBTN_Copia_Click
                AddHandler C_Configura.Array_BTN_Copia_Numero_Meio_Calibra(i).Click, AddressOf SBTN_Copia_Click
                AddHandler C_Configura.Array_BTN_Copia_Numero_Menor_Calibra(i).Click, AddressOf SBTN_Copia_Click
            Next
        Catch ex As Exception
            C_Configura.Erro = ex.Message
        End Try

        'Habilita o timer que mostra os números e valores atuais
        TIMER_IHM_Calibra.Enabled = True
    End Sub

    Private Sub SCampo_Alterado(sender As Object, e As EventArgs)
        'Sinaliza alteração não salva
        TOOL_Salva.BackColor = Color.Red
        TOOL_Salva.ForeColor = Color.White

        'Marca que o campo foi alterado
        CType(sender, Control).BackColor = Color.Yellow
    End Sub

    'Copia o número atual do grupo para o campo do botão
    Private Sub SBTN_Copia_Click(sender As Object, e As EventArgs)
        Dim BTN As Button = CType(sender, Button)
        Dim Indice As Integer = CInt(BTN.Tag)

        C_Configura.Array_Int_TXT_Config(Indice).Text = CStr(C_Configura.Numero_Atual_Projeto((Indice - 300) \ 5))
        BTN.BackColor = Color.Yellow
    End Sub

    Private Sub TIMER_IHM_Calibra_Tick(sender As Object, e As EventArgs) Handles TIMER_IHM_Calibra.Tick
        Try
            For i As Integer = 0 To 17
                C_Configura.Array_Numero_Atual_LBL_Calibra(i).Text = CStr(C_Configura.Numero_Atual_Projeto(i))
                C_Configura.Array_Valor_Atual_LBL_Calibra(i).Text = CStr(C_Configura.Valor_Atual_Projeto(i))
            Next
        Catch ex As Exception
            C_Configura.Erro = ex.Message
        End Try
    End Sub

    Private Sub TOOL_Salva_Click(sender As Object, e As EventArgs) Handles TOOL_Salva.Click
        'Salva a calibração no banco
        C_Configura.SSalva_Calibracao_No_Banco()
    End Sub
End Class

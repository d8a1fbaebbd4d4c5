Imports System.ComponentModel

Partial Public Class FRM_E_Digitais
    Inherits System.Windows.Forms.Form

    'Evento FECHANDO
    Private Sub FRM_E_Digitais_Closing(sender As Object, e As CancelEventArgs) Handles Me.FormClosing

        'Desabilita o time da IHM
        TIMER_IHM_ED.Enabled = False

    End Sub

    Private Sub FRM_E_Digitais_Load(sender As Object, e As EventArgs) Handles Me.Load

        'Habilita o time da IHM
        TIMER_IHM_ED.Enabled = True

        'Oculta label de salvando
        LBL_Salvando_ED.Visible = False

        'Chama a função para configurar a tela de E Digitais
        C_E_Digitais.SConfigura_Tela_ED()

        'Chama a função para trazer E Digitais do banco de dados
        C_E_Digitais.STraz_ED_Do_Banco()

        'Define TAG dos combos
        Dim i As Integer
        ' Handlers are attached only after the database load above, so filling the combos at
        ' startup does not mark them as changed. The loop assumes ED_COMBO has at least 201
        ' entries, indices 0 to 200.
        For i = 0 To 200
            C_E_Digitais.ED_COMBO(i).Tag = i
            AddHandler C_E_Digitais.ED_COMBO(i).TextChanged, AddressOf COMBOS_TextChanged
        Next
    End Sub

    ''' <summary>
    ''' Shared by all the input combos. It marks the sender as edited and flags unsaved changes on
    ''' the save button.
    ''' </summary>
    Private Sub COMBOS_TextChanged(sender As Object, e As EventArgs)
        Try
            Dim COMBO As ComboBox

            If TypeOf sender Is ComboBox Then
                COMBO = CType(sender, ComboBox)
                ' Tag holds the combo's index, set in Load. If Tag is missing or not numeric, the
                ' parse throws and the Catch below handles it.
                Dim indice As Integer = Integer.Parse(COMBO.Tag.ToString)

                'Sinaliza alteração não salva
                TOOL_Salva.BackColor = Color.Red
                TOOL_Salva.ForeColor = Color.White

                'Marca que o campo foi alterado
                C_E_Digitais.ED_COMBO(indice).BackColor = Color.Yellow
            End If

        Catch ex As Exception
            ' Errors are not shown here. Only the message is stored in Erro_ES.
            Erro_ES = ex.Message
        End Try
    End Sub
    Private Sub TIMER_IHM_ED_Tick(sender As Object, e As EventArgs) Handles TIMER_IHM_ED.Tick

        'Verifica se o maestro está executando
        If Not (IHM_ES.Executando_ED) Then
            'Trava a variável de execução
            IHM_ES.Executando_ED = True
            ' The flag is set before SED is called, so later ticks skip the call until
            ' Executando_ED is set back to False.
            IHM_ES.SED()
        End If
    End Sub
    Private Sub TOOL_SAIR_Click(sender As Object, e As EventArgs) Handles TOOL_SAIR.Click

        'Fecha o formulário
        Close()
    End Sub


    Private Sub TOOL_Teclado_Click(sender As Object, e As EventArgs) Handles TOOL_Teclado.Click
        'Mostra teclado
        If Not (My.Forms.FRM_Teclado.Visible) Then My.Forms.FRM_Teclado.Show()

    End Sub

    Private Sub TOOL_DESAB_TODAS_Click(sender As Object, e As EventArgs) Handles TOOL_DESAB_TODAS.Click

        Try
            'Desabilita todas as entradas digitais
            Dim j As Integer
            For j = 0 To 200
                ' Setting Text fires TextChanged for every combo, so all 201 combos are also
                ' highlighted yellow.
                C_E_Digitais.ED_COMBO(j).Text = "200"
            Next

            'Sinaliza alteração não salva
            TOOL_Salva.BackColor = Color.Red
            TOOL_Salva.ForeColor = Color.White

        Catch ex As Exception
            'Limpa sinalização de alteração
            TOOL_Salva.BackColor = Color.Silver
            TOOL_Salva.ForeColor = Color.Black

            'Informa erro
            Erro_ES = ex.Message
        End Try
    End Sub
    Private Sub TOOL_Atualiza_Click(sender As Object, e As EventArgs) Handles TOOL_Atualiza.Click

        'Traz E Digitais do banco
        C_E_Digitais.STraz_ED_Do_Banco()

        'Limpa sinalização de alteração
        TOOL_Salva.BackColor = Color.Silver
        TOOL_Salva.ForeColor = Color.Black

        'Limpa cor dos combos
        Dim i As Integer
        For i = 0 To C_E_Digitais.ED_COMBO.Length - 1
            C_E_Digitais.ED_COMBO(i).BackColor = Color.White
        Next
    End Sub

    'Evento CLICK no botão salva
    Private Sub TOOL_Salva_Click(sender As Object, e As EventArgs) Handles TOOL_Salva.Click

        Try
            'Habilita variável para não selecionar outras entradas
            IHM_ES.Salvando_ED = True

            Dim i, indice As Integer

            'Seta valor padrão se valor for inválido
            For i = 0 To C_E_Digitais.ED_COMBO.Length - 1
                ' FindStringExact returns -1 when the typed text matches no list item exactly, so
                ' free text is replaced by 200 before saving.
                indice = C_E_Digitais.ED_COMBO(i).FindStringExact(C_E_Digitais.ED_COMBO(i).Text)
                If indice < 0 Then
                    C_E_Digitais.ED_COMBO(i).Text = CStr(200)
                End If
            Next

            'Salva E Digitais no banco de dados
            C_E_Digitais.SSalva_ED_No_Banco()

            'Traz E Digitais no banco de dados
            C_E_Digitais.STraz_ED_Do_Banco()

            'Limpa sinalização de alteração
            TOOL_Salva.BackColor = Color.Silver
            ' This reset must come after STraz_ED_Do_Banco, because reloading changes combo text,
            ' fires TextChanged and turns the save button red and the combos yellow again.
            TOOL_Salva.ForeColor = Color.Black

            'Limpa cor dos combos
            For i = 0 To C_E_Digitais.ED_COMBO.Length - 1
                C_E_Digitais.ED_COMBO(i).BackColor = Color.White
            Next

        Catch ex As Exception
            Erro_ES = ex.Message
        End Try
    End Sub
End Class

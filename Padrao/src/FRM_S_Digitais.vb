' Lets the operator assign and test digital outputs. On load the screen is configured, data is
' read from the database, and 201 buttons and combos are wired to shared handlers that find their
' element through Tag. Editing a combo marks it yellow and the save button red. Saving replaces
' unknown entries with 200, writes, reloads and clears the marks. A UI timer drives IHM_ES.SSD
' while the form is open.
Partial Public Class FRM_S_Digitais
    Inherits System.Windows.Forms.Form

    Private Sub FRM_S_Digitais_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing ends manual command and stops the timer, so SSD is no longer started from this
        ' form.
        SD_CMD_Manual = False
        TIMER_IHM_SD.Enabled = False
    End Sub

    Private Sub FRM_S_Digitais_Load(sender As Object, e As EventArgs) Handles Me.Load
        TIMER_IHM_SD.Enabled = True
        LBL_Salvando_SD.Visible = False
        LBL_Comando_Saidas_Digitais.Visible = False
        LBL_Aviso.Text = SD_Aviso

        C_S_Digitais.SConfigura_Tela_SD()
        STraz_SD_Do_Banco()

        ' sempre que executa, procura o vb designer na barra "Solution Explorer" e marca ela com o curson..selecione todas as write names e coloca o nome aqui

#Disable Warning BC42016
        ' Both loops cover indexes 0 to 200. The Tag holds the array index, so one handler can
        ' serve every control.
        For i = 0 To 200
            SD_BTN(i).Tag() = i 'associa um valor TAG a cada botao
            AddHandler SD_BTN(i).Click, AddressOf SBTN_Click
        Next

        For i = 0 To 200
            SD_COMBO(i).Tag() = i 'associa o indice do vetor a propriedade tag
            AddHandler SD_COMBO(i).TextChanged, AddressOf SCOMBOS_TextChanged
        Next
#Enable Warning BC42016
    End Sub

    Private Sub SCOMBOS_TextChanged(sender As Object, e As EventArgs)
        Try
            If TypeOf sender Is ComboBox Then
                Dim xCombo As ComboBox = sender
                ' The Tag is parsed back to the index. Errors are kept as text in Erro_ES instead
                ' of being raised.
                Dim aux As Integer = Integer.Parse(xCombo.Tag.ToString)
                TOOL_Salva.BackColor = Color.Red
                TOOL_Salva.ForeColor = Color.White
                SD_COMBO(aux).BackColor = Color.Yellow
            End If
        Catch ex As Exception
            Erro_ES = ex.Message
        End Try
    End Sub

    Private Sub SBTN_Click(sender As Object, e As EventArgs)
        Dim xBTN As Button = sender
        Dim aux As Integer = Integer.Parse(xBTN.Tag.ToString)

        Try
            ' Each click inverts the bit for that index, and the bit holds until the same button
            ' is clicked again.
            SD_BIT_BTN(aux) = Not SD_BIT_BTN(aux)
        Catch ex As Exception
            Erro_ES = ex.Message
        End Try
    End Sub

    Private Sub TIMER_IHM_SD_Tick(sender As Object, e As EventArgs) Handles TIMER_IHM_SD.Tick
        ' The flag is set before SSD is called, so later ticks skip the call until the flag is
        ' False again.
        If IHM_ES.Executando_SD = False Then
            IHM_ES.Executando_SD = True
            IHM_ES.SSD()
        End If
    End Sub


    Private Sub TOOL_SAIR_Click(sender As Object, e As EventArgs) Handles TOOL_SAIR.Click
        Me.Close()
    End Sub

    Private Sub TOOL_Teclado_Click(sender As Object, e As EventArgs) Handles TOOL_Teclado.Click
        If FRM_Teclado.Visible = False Then FRM_Teclado.Show()
    End Sub

    Private Sub TOOL_DESAB_TODAS_Click(sender As Object, e As EventArgs) Handles TOOL_DESAB_TODAS.Click
        Try
            For i As Integer = 0 To 200
                ' Setting the Text fires SCOMBOS_TextChanged for every combo, which paints each
                ' one yellow.
                SD_COMBO(i).Text = "200"
            Next
            TOOL_Salva.BackColor = Color.Red
            TOOL_Salva.ForeColor = Color.White
        Catch ex As Exception
            ' On failure the save button goes back to neutral.
            TOOL_Salva.BackColor = Color.Silver
            TOOL_Salva.ForeColor = Color.Black
            Erro_ES = ex.Message
        End Try

    End Sub

    Private Sub TOOL_Atualiza_Click(sender As Object, e As EventArgs) Handles TOOL_Atualiza.Click
        ' Reloading discards unsaved edits, so the change marks are cleared as well.
        STraz_SD_Do_Banco()
        TOOL_Salva.BackColor = Color.Silver
        TOOL_Salva.ForeColor = Color.Black
        For i As Integer = 0 To SD_COMBO.Length - 1
            SD_COMBO(i).BackColor = Color.White
        Next
    End Sub

    Private Sub TOOL_Comando_Click(sender As Object, e As EventArgs) Handles TOOL_Comando.Click
        SD_CMD_Manual = Not SD_CMD_Manual
    End Sub

    Private Sub TOOL_Salva_Click(sender As Object, e As EventArgs) Handles TOOL_Salva.Click

        Try
            IHM_ES.Salvando_SD = True

            Dim Indice As Integer

            For h = 0 To SD_COMBO.Length - 1
                ' FindStringExact returns -1 when the text is not one of the items. Such entries
                ' become 200 before saving.
                Indice = SD_COMBO(h).FindStringExact(SD_COMBO(h).Text)
                If Indice < 0 Then SD_COMBO(h).Text = 200 '0 é a saida reservada de 24Vcc, ent verifica entrada por entrada '200 é simbolo de BIT_BTN_EQ
            Next

            ' The reload after saving makes the screen show what was actually stored.
            SSalva_SD_No_Banco()
            STraz_SD_Do_Banco()


            TOOL_Salva.BackColor = Color.Silver
            TOOL_Salva.ForeColor = Color.Black

            For i As Integer = 0 To SD_COMBO.Length - 1
                SD_COMBO(i).BackColor = Color.White
            Next


        Catch ex As Exception
            Erro_ES = ex.Message
        End Try
    End Sub
End Class

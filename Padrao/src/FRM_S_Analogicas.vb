' Form for editing 101 analog output settings held in C_S_Analog. On load it builds the screen,
' reads the stored values from the database and wires all 101 buttons and combos to shared
' handlers, passing each control's index through its Tag. Editing a combo turns it yellow and
' turns the save tool red; saving or reloading clears both marks. While the form is open, a timer
' calls Modulo_ES.IHM_ES.SSA, and closing the form stops the timer and turns off manual command
' mode.
Partial Public Class FRM_S_Analogicas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turning off manual mode and the timer here means neither stays active after the form closes.
    ''' </summary>
    Private Sub FRM_S_Analogicas_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        C_S_Analog.SA_CMD_Manual = False
        TIMER_IHM_SA.Enabled = False
    End Sub

    Private Sub FRM_S_Analogicas_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        TIMER_IHM_SA.Enabled = True

        LBL_Salvando_SA.Visible = False

        C_S_Analog.SConfigura_Tela_SA()

        C_S_Analog.STraz_SA_Do_Banco()

        ' Both loops expect SA_BTN and SA_COMBO to hold at least 101 controls. The Tag stores each
        ' control's index so one handler can serve all of them.
        For i As Integer = 0 To 100
            C_S_Analog.SA_BTN(i).Tag = i
            AddHandler C_S_Analog.SA_BTN(i).Click, AddressOf BTN_Click
        Next

        For i As Integer = 0 To 100
            C_S_Analog.SA_COMBO(i).Tag = i
            AddHandler C_S_Analog.SA_COMBO(i).TextChanged, AddressOf COMBOS_TextChanged
        Next

    End Sub

    Private Sub COMBOS_TextChanged(sender As Object, e As EventArgs)
        Try
            If TypeOf (sender) Is ComboBox Then
                Dim combo As ComboBox = CType(sender, ComboBox)

                ' Reads back the index stored in Tag at load, so the handler knows which combo to
                ' highlight.
                Dim ind As Integer = Integer.Parse(combo.Tag.ToString)

                TOOL_Salva.BackColor = Color.Red
                TOOL_Salva.ForeColor = Color.White

                C_S_Analog.SA_COMBO(ind).BackColor = Color.Yellow


            End If
        Catch ex As Exception
            Modulo_ES.Erro_ES = ex.Message
        End Try
    End Sub

    Private Sub BTN_Click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)

        Dim ind As Integer = Integer.Parse(btn.Tag.ToString)

        Try
            ' Flips the bit of the clicked output; for example, a button with Tag 5 toggles
            ' SA_BIT_BTN(5).
            C_S_Analog.SA_BIT_BTN(ind) = Not C_S_Analog.SA_BIT_BTN(ind)
        Catch ex As Exception
            Modulo_ES.Erro_ES = ex.Message
        End Try
    End Sub

    Private Sub TIMER_IHM_SA_Tick(sender As Object, e As EventArgs) Handles TIMER_IHM_SA.Tick
        ' Executando_SA is set before SSA runs, so later ticks skip the call while the flag stays
        ' true.
        If Not Modulo_ES.IHM_ES.Executando_SA Then
            Modulo_ES.IHM_ES.Executando_SA = True
            Modulo_ES.IHM_ES.SSA()
        End If
    End Sub

    Private Sub TOOL_SAIR_Click(sender As Object, e As EventArgs) Handles TOOL_SAIR.Click
        Me.Close()
    End Sub

    Private Sub TOOL_DESAB_TODAS_Click(sender As Object, e As EventArgs) Handles TOOL_DESAB_TODAS.Click
        Try
            For i As Integer = 0 To 100
                ' Changing Text raises TextChanged, so each combo whose value changes is also
                ' marked yellow.
                C_S_Analog.SA_COMBO(i).Text = "100"
            Next

            TOOL_Salva.BackColor = Color.Red
            TOOL_Salva.ForeColor = Color.White

        Catch ex As Exception
            TOOL_Salva.BackColor = Color.Silver
            TOOL_Salva.ForeColor = Color.Black

            Modulo_ES.Erro_ES = ex.Message
        End Try
    End Sub

    Private Sub TOOL_Teclado_Click(sender As Object, e As EventArgs) Handles TOOL_Teclado.Click
        If FRM_Teclado.Visible = False Then
            FRM_Teclado.Show()
        End If
    End Sub

    Private Sub TOOL_Atualiza_Click(sender As Object, e As EventArgs) Handles TOOL_Atualiza.Click
        C_S_Analog.STraz_SA_Do_Banco()
        TOOL_Salva.BackColor = Color.Silver
        TOOL_Salva.ForeColor = Color.Black
        For i As Integer = 0 To C_S_Analog.SA_COMBO.Length - 1
            C_S_Analog.SA_COMBO(i).BackColor = Color.White
        Next
    End Sub

    Private Sub TOOL_Comando_Click(sender As Object, e As EventArgs) Handles TOOL_Comando.Click
        C_S_Analog.SA_CMD_Manual = Not C_S_Analog.SA_CMD_Manual
    End Sub

    Private Sub TOOL_Salva_Click(sender As Object, e As EventArgs) Handles TOOL_Salva.Click

        Try
            Modulo_ES.IHM_ES.Salvando_SA = True

            Dim ind As Integer

            For i As Integer = 0 To C_S_Analog.SA_COMBO.Length - 1
                ' FindStringExact returns -1 when the text matches no list item, so a typed value
                ' such as "abc" is replaced with "100" before saving.
                ind = C_S_Analog.SA_COMBO(i).FindStringExact(C_S_Analog.SA_COMBO(i).Text)
                If ind < 0 Then
                    C_S_Analog.SA_COMBO(i).Text = "100"
                End If
            Next

            C_S_Analog.SSalva_SA_No_Banco()
            ' Reloading after the save shows what was actually stored.
            C_S_Analog.STraz_SA_Do_Banco()

            TOOL_Salva.BackColor = Color.Silver
            TOOL_Salva.ForeColor = Color.Black

            For i As Integer = 0 To C_S_Analog.SA_COMBO.Length - 1
                C_S_Analog.SA_COMBO(i).BackColor = Color.White
            Next

        Catch ex As Exception
            Modulo_ES.Erro_ES = ex.Message
        End Try
    End Sub

End Class

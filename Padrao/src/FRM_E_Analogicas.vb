' Edits 101 analog-input settings, each held in a combo box from EA_COMBO. On load the form
' configures the screen and loads the values from the database. It then tags each combo with its
' index and hooks TextChanged, so any edit turns the save button red and the edited combo yellow.
' A timer calls IHM_ES.SEA only while Executando_EA is false, setting it first so later ticks skip
' the call. Saving replaces any text that is not an exact list item with 100, writes all records,
' reloads them and resets the colors.
Partial Public Class FRM_E_Analogicas
    Inherits System.Windows.Forms.Form

    Private Sub FRM_E_Analogicas_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        TIMER_IHM_EA.Enabled = False
    End Sub
    Private Sub FRM_E_Analogicas_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        LBL_Aviso.Text = EA_Aviso
        'habilita timer
        TIMER_IHM_EA.Enabled = True
        LBL_Salvando_EA.Visible = False

        '---------------------------------------------------------------------------------------------

        SConfigura_Tela_EA()

        '-----------------------------------------------------------------------------------------------
        STraz_EA_Do_Banco()

        '-----------------------------------------------------------------------------------------------
        For x As Integer = 0 To 100 Step 1
            ' The Tag stores the index so the shared handler can find its combo. Handlers are
            ' attached only after the database load, so text set by that first load cannot raise
            ' COMBOS_TextChanged.
            EA_COMBO(x).Tag = x
            AddHandler EA_COMBO(x).TextChanged, AddressOf COMBOS_TextChanged
        Next

    End Sub
    Private Sub COMBOS_TextChanged(sender As System.Object, e As System.EventArgs)
        Try
            If TypeOf sender Is System.Windows.Forms.ComboBox Then
                Dim cb As ComboBox = DirectCast(sender, ComboBox)
                ' A Tag that fails to parse falls into the Catch, and the message goes to Erro_ES.
                Dim indice As Integer = Integer.Parse(cb.Tag.ToString)
                TOOL_Salva.BackColor = Color.Red
                TOOL_Salva.ForeColor = Color.White
                EA_COMBO(indice).BackColor = Color.Yellow
            End If
        Catch MAL As Exception
            Erro_ES = MAL.Message
        End Try
    End Sub

    '===================================
    Private Sub TIMER_IHM_EA_Tick(sender As System.Object, e As System.EventArgs) Handles TIMER_IHM_EA.Tick
        If Not IHM_ES.Executando_EA Then
            IHM_ES.Executando_EA = True
            IHM_ES.SEA()
        End If
    End Sub
    Private Sub TOOL_SAIR_Click(sender As System.Object, e As System.EventArgs) Handles TOOL_SAIR.Click
        Me.Close()
    End Sub
    Private Sub TOOL_Teclado_Click(sender As System.Object, e As System.EventArgs) Handles TOOL_Teclado.Click
        If FRM_Teclado.Visible = False Then
            FRM_Teclado.Show()
        End If
    End Sub

    Private Sub TOOL_DESAB_TODAS_Click(sender As System.Object, e As System.EventArgs) Handles TOOL_DESAB_TODAS.Click
        Try
            For i As Integer = 0 To 100 Step 1
                ' Handlers are already attached, so each of these 101 assignments also turns its
                ' combo yellow through COMBOS_TextChanged.
                EA_COMBO(i).Text = "100"
            Next
            TOOL_Salva.BackColor = Color.Red
            TOOL_Salva.ForeColor = Color.White
        Catch mal As Exception
            TOOL_Salva.BackColor = Color.Silver
            TOOL_Salva.ForeColor = Color.Black
            Erro_ES = mal.Message
        End Try

    End Sub

    Private Sub TOOL_Atualiza_Click(sender As System.Object, e As System.EventArgs) Handles TOOL_Atualiza.Click
        STraz_EA_Do_Banco()
        TOOL_Salva.BackColor = Color.Silver
        TOOL_Salva.ForeColor = Color.Black
        ' The reload above can raise TextChanged and turn combos yellow, so the colors are reset
        ' only after it.
        For i As Integer = 0 To EA_COMBO.Length - 1
            EA_COMBO(i).BackColor = Color.White
        Next
    End Sub
    Private Sub TOOL_Salva_Click(sender As System.Object, e As System.EventArgs) Handles TOOL_Salva.Click
        Try
            IHM_ES.Salvando_EA = True
            Dim elemento As Integer
            For b As Integer = 0 To EA_COMBO.Length - 1 Step 1
                ' FindStringExact returns -1 when the text is not an item in the list. Such
                ' entries are set to "100" before saving.
                elemento = EA_COMBO(b).FindStringExact(EA_COMBO(b).Text)
                If elemento < 0 Then EA_COMBO(b).Text = CStr(100)
            Next
            SSalva_EA_No_Banco()       'grava todos os registros 
            STraz_EA_Do_Banco()        'desfaz a mudança
            TOOL_Salva.BackColor = Color.Silver
            TOOL_Salva.ForeColor = Color.Black

            ' Reloading after the save may have marked combos yellow again, so this resets them
            ' all to white.
            For i As Integer = 0 To EA_COMBO.Length - 1 Step 1
                EA_COMBO(i).BackColor = Color.White
            Next


        Catch mal As Exception
            Erro_ES = mal.Message
        End Try
    End Sub
End Class

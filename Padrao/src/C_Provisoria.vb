' Builds a test window with one button whose click toggles its background between red and green;
' SForm shows the form, recreating it if it was closed, and adds a new button on each call.
Option Explicit On

Public Class C_Provisoria
    Public BTN_Teste As Button

    Public Frm_Teste As New Form

    Public Sub SForm()
        ' A closed form is disposed and cannot be shown again, so a new instance replaces it.
        If Frm_Teste.IsDisposed Then Frm_Teste = New Form
        Frm_Teste.Show()

        BTN_Teste = New System.Windows.Forms.Button
        With BTN_Teste
            .Location = New Point(100, 200)
            .Width = 90
            .Height = 45
            .Name = "BTN_Molinelo"
            .Tag = 1
            .Text = "BOTAO"
            .TextAlign = ContentAlignment.MiddleCenter
            .BringToFront()
            .BackColor = Cor_Fundo_Desligado
            .ForeColor = Cor_Letra_Desligado
            AddHandler .Click, AddressOf SBTN_Teste_Click
        End With
        Frm_Teste.Controls.Add(BTN_Teste)
    End Sub

    Private Sub SBTN_Teste_Click(sender As Object, e As EventArgs)
        Dim BTN As Button = sender
        ' Tag must hold integer text, or Parse throws.
        Dim numero As Integer = Integer.Parse(BTN.Tag.ToString)

        ' Red becomes green; any other color becomes red.
        If BTN.BackColor = Color.Red Then
            BTN.BackColor = Color.Green
        Else
            BTN.BackColor = Color.Red
        End If
    End Sub
End Class

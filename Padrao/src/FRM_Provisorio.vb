''' <summary>
''' A form whose button click calls SForm on the form's own C_Provisoria instance.
''' </summary>
Public Class FRM_Provisorio
    Dim Provisoria As New Padrao.C_Provisoria
    Private Sub BTN_Cria_FRM_Click(sender As Object, e As EventArgs) Handles BTN_Cria_FRM.Click
        Me.Provisoria.SForm()
    End Sub
End Class

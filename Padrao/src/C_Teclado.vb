''' <summary>
''' Opens and closes the on-screen keyboard (FRM_Teclado) for any form.
''' </summary>
Public Class C_Teclado
    Private Shared Teclado As FRM_Teclado

    ''' <summary>
    ''' Shows the keyboard on top and gives the focus back to the form that had it, so the keyboard
    ''' keeps writing into that form's field.
    ''' </summary>
    Public Shared Sub STeclado_Abre()
        Dim Ativo As Form = Form.ActiveForm
        If IsNothing(Teclado) OrElse Teclado.IsDisposed Then
            Teclado = New FRM_Teclado
        End If
        Teclado.Show()
        If Not IsNothing(Ativo) AndAlso Not Ativo Is Teclado Then Ativo.Activate()
    End Sub

    Public Shared Sub STeclado_Fecha()
        If Not IsNothing(Teclado) AndAlso Not Teclado.IsDisposed Then Teclado.Close()
    End Sub
End Class

Public Class FRM_Home

    Private Sub BTN_LogIn_Click(sender As Object, e As EventArgs) Handles BTN_LogIn.Click
        C_Log.SLogar()
    End Sub

    Private Sub BTN_ED_Click(sender As Object, e As EventArgs) Handles BTN_ED.Click
        C_E_Digitais.SFRM_ED_Abre()
    End Sub

    Private Sub BTN_EA_Click(sender As Object, e As EventArgs) Handles BTN_EA.Click
        C_E_Analog.SFRM_EA_Abre()
    End Sub

    Private Sub BTN_SD_Click(sender As Object, e As EventArgs) Handles BTN_SD.Click
        C_S_Digitais.SFRM_SD_Abre()
    End Sub

    Private Sub BTN_SA_Click(sender As Object, e As EventArgs) Handles BTN_SA.Click
        C_S_Analog.SFRM_SA_Abre()
    End Sub

    Private Sub BTN_Provisorio_Click(sender As Object, e As EventArgs) Handles BTN_Provisorio.Click
        ' FRM_Provisorio here is the Visual Basic default instance, so repeated clicks show one
        ' shared window, which is recreated after it has been closed.
        FRM_Provisorio.Show()
    End Sub
End Class

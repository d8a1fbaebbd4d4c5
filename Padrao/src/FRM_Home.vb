Public Class FRM_Home
    Private Driver As New C_M218_238_258_241

    ''' <summary>
    ''' Takes the PLC's address and driver from tb_config once and starts the scan.
    ''' </summary>
    Private Sub FRM_Home_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        C_Configura.STraz_Config_Do_Banco()
        C_PLC_Driver.PLC_IP = C_Configura.Config_Varchar(1)
        C_PLC_Driver.PLC_Driver = C_Configura.Config_Varchar(2)
        TIMER_Scan.Start()
    End Sub

    ''' <summary>
    ''' The scan: inputs from the PLC, the I/O screens' outputs to it, then the automatic logout.
    ''' </summary>
    Private Sub TIMER_Scan_Tick(sender As Object, e As EventArgs) Handles TIMER_Scan.Tick
        Driver.SLeitura()
        C_S_Digitais.SS_Digitais()
        C_S_Analog.SS_Analog()
        Driver.SEscrita()
        C_Log.SLog_IHM()
    End Sub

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

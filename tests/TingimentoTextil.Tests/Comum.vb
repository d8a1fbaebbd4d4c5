' The main screen the tests share: FRM_Home's default instance on screen (the open one, or a new
' one shown, so its Load builds the run-time buttons on it), with its scan timers stopped so each
' test runs the scan and the refresh itself.
Friend Module Comum
    Function Tela_Principal() As Tingimento_Textil.FRM_Home
        Dim H = TryCast(Application.OpenForms("FRM_Home"), Tingimento_Textil.FRM_Home)
        If H Is Nothing Then
            H = New Tingimento_Textil.FRM_Home
            Global.Tingimento_Textil.My.MyProject.Forms.m_FRM_Home = H
            H.Show()
        End If
        Global.Tingimento_Textil.My.MyProject.Forms.m_FRM_Home = H
        H.Timer_PLC.Enabled = False
        H.Timer_Gerenciador.Enabled = False
        Do While PLC_Virtual.Executando : Threading.Thread.Sleep(50) : Loop
        Return H
    End Function
End Module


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

' Answers every MsgBox while it lives (Mono's MessageBoxForm): clicks the button named Resposta or
' the first one, and keeps each message's text.
Friend Class Dialogos
    Implements IDisposable
    Public ReadOnly Textos As New List(Of String)
    Private ReadOnly Vistos As New HashSet(Of Form)
    Private ReadOnly Relogio As New Timer With {.Interval = 50}

    Sub New(Optional Resposta As String = "OK")
        AddHandler Relogio.Tick,
            Sub()
                For Each F In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm" AndAlso x.Visible).ToList()
                    If Not Vistos.Add(F) Then Continue For
                    Textos.Add(CStr(F.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(F)))
                    Dim Botoes = F.Controls.OfType(Of Button)()
                    Call If(Botoes.FirstOrDefault(Function(x) x.Text = Resposta), Botoes.First()).PerformClick()
                Next
            End Sub
        Relogio.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Relogio.Dispose()
    End Sub
End Class

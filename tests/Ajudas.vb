' Helpers linked into each VB test project. Espera calls a block until it reports True or the
' deadline passes (blocks count on the thread pool, screens refresh on their timers); Dialogos
' answers every MsgBox while it lives.
Friend Module Ajudas
    Function Espera(Bloco As Func(Of Boolean), Optional Prazo_ms As Integer = 3000) As Boolean
        Dim Fim = DateTime.Now.AddMilliseconds(Prazo_ms)
        Do
            If Bloco() Then Return True
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While DateTime.Now < Fim
        Return False
    End Function
End Module

' Mono's MsgBox is a modal MessageBoxForm: clicks the button named Resposta ("OK", "Yes", "No") or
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

Public Class C_TOFF

    Private lcont_TOFF As New FB_Contador(True)

    ''' <summary>
    ''' "Saída quando Entrada muda de Verdade para Falso
    ''' "Tempo" em MiliSegundos
    ''' </summary>
    ''' 
    ''' *** USAR *** Private Ton_Offd As New C_TOFF ***
    ''' *** Declarar *** Dim Saida As Boolean ***
    ''' *** Declarar *** Dim Entrada As Boolean ***
    ''' *** Declarar *** Dim Tempo As Integer ***
    ''' *** USO *** Ton_Offd.S_TOFF_MiliSegundos(Saida,Entrada, Tempo)

    Public Sub S_TOFF_Milisegundos(ByRef Saida As Boolean, ByVal Entrada As Boolean, ByVal Tempo As Long)

        ' While Entrada is True the counter is held at zero and Saida goes True at once.
        If Entrada = True Then
            lcont_TOFF.Parar()
            lcont_TOFF.Zerar()
            Saida = True
        Else
            '--------------------------------------    
            lcont_TOFF.Iniciar()

            ' Saida drops only after Entrada has stayed False for Tempo ms; any True call in
            ' between restarts the wait.
            If lcont_TOFF.MiliSegundos >= Tempo Then
                lcont_TOFF.Parar()
                Saida = False
            End If
        End If
    End Sub

End Class

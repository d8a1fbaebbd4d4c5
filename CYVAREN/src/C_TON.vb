Public Class C_TON

    Private lcont_TON As New FB_Contador(True)

    ''' <summary>
    ''' "TON" em mili segundos, quando Entrada muda de Falso para Verdade
    ''' "Entrada" recebe pulso Verdade, seja "Cíclica" ou variável
    ''' </summary>
    ''' 
    ''' *** USAR *** Private Ton_On As New C_TON ***
    ''' *** Declarar ***      Dim Saida As Boolean
    ''' *** Declarar ***      Dim Entrada As Boolean
    ''' *** Declarar ***      Dim Tempo As Integer
    ''' *** USO *** Ton_On.S_TON_MiliSegundos(Saida,Entrada, Tempo)


    Public Sub S_TON_Milisegundos(ByRef Saida As Boolean, ByVal Entrada As Boolean, ByVal Tempo As Long)

        ' Saida turns True only after Entrada has been True on every call for Tempo ms.
        If Entrada = True Then

            lcont_TON.Iniciar()

            If lcont_TON.MiliSegundos >= Tempo Then

                lcont_TON.Parar()
                Saida = True
            End If
        Else
            ' A single False call drops Saida and restarts the wait from zero.
            lcont_TON.Parar()
            lcont_TON.Zerar()
            Saida = False
        End If

    End Sub

End Class

Option Explicit On
Imports System

Public Class FB_TOFF    'Declarações do bloco de função delay
    Private lcont_TOFF As New FB_Contador(True)

    ''' <summary>
    ''' Output turns True at once with the input and drops to False only after the input has stayed
    ''' False for Tempo milliseconds.
    ''' </summary>
    Public Sub STOFF_Miliseg(ByRef Saida As Boolean, Entrada As Boolean, Tempo As Long)
        If Entrada = True Then
            lcont_TOFF.Parar()
            lcont_TOFF.Zerar()
            Saida = True
        Else
            lcont_TOFF.Iniciar()                'Inicia o contador
            If lcont_TOFF.MiliSegundos >= Tempo Then    'Verifica se a contagem bateu no valor do tempo pré estabelecido
                lcont_TOFF.Parar()               'Caso tenha batido, o contador é pausado
                Saida = False
            End If
        End If
    End Sub
End Class

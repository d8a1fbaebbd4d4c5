Option Explicit On
Imports System

Public Class FB_TON    'Declarações do bloco de função delay
    Private lcont_TON As New FB_Contador(True)

    ''' <summary>
    ''' Output turns True only after the input has stayed True for Tempo milliseconds; any False
    ''' input resets the count and clears the output.
    ''' </summary>
    Public Sub STON_Miliseg(ByRef Saida As Boolean, Entrada As Boolean, Tempo As Long)
        If Entrada = True Then
            lcont_TON.Iniciar()                'Inicia o contador
            If lcont_TON.MiliSegundos >= Tempo Then    'Verifica se a contagem bateu no valor do tempo pré estabelecido
                lcont_TON.Parar()
                Saida = True
            End If
        Else
            lcont_TON.Parar()
            lcont_TON.Zerar()
            Saida = False
        End If
    End Sub

End Class

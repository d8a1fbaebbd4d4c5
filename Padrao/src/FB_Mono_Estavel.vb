Public Class FB_Mono_Estavel
    Private lcont_TON As New FB_Contador(True)
    Private Memoria_Iniciou As Boolean

    ''' <summary>
    ''' One-shot: a rising edge of Entrada sets Saida for TON ms. Holding Entrada neither extends
    ''' nor retriggers the pulse. Only a release re-arms it. Reseta clears the state and skips all
    ''' other logic.
    ''' </summary>
    Public Sub SMono_Estavel_Mili_Seg(ByRef Saida As Boolean, Entrada As Boolean, TON As Long, Optional ByRef Reseta As Boolean = False)

        If Reseta Then
            lcont_TON.Parar()
            lcont_TON.Zerar()
            Saida = False
            Memoria_Iniciou = False
            Exit Sub
        End If

        If TON <= 0 Then TON = 10

        lcont_TON.Iniciar()

        If Entrada And Not Memoria_Iniciou Then
            Memoria_Iniciou = True
            '------- Inicia acao --------
            Saida = True
            ' The counter runs on every call. Zeroing it on the edge restarts the TON period from
            ' that instant.
            lcont_TON.Zerar()
            '------------------------------------
            'Lembrar que para subida de algo tem que ficar sem os outros objetos na mesma sub e ter a parte de reset do outro fora da saida. desse jeito é possivel zerar um temporizador
            'mesmo com o outro acionando.
        End If

        If Not Entrada Then
            Memoria_Iniciou = False
        End If


        If lcont_TON.MiliSegundos >= TON Then
            lcont_TON.Parar()
            Saida = False
        End If
    End Sub
End Class

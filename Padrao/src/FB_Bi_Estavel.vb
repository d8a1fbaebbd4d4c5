''' <summary>
''' Toggles Saida once each time Entrada has been held True for at least Ret_ON ms (10 if not
''' positive, counted in 100 ms steps). Memoria_Inverteu blocks further toggles until Entrada goes
''' False, which also stops and zeroes the counter for the next press.
''' </summary>
Public Class FB_Bi_Estavel
    Private lcont_Ret_ON As New FB_Contador(True)
    Private Memoria_Inverteu As Boolean

    Public Sub Bi_Estavel(ByRef Saida As Boolean, Entrada As Boolean, Optional Ret_ON As Long = 10, Optional ByRef Iniciou_Ret_ON As Boolean = False)

        If Ret_ON <= 0 Then Ret_ON = 10

        If Entrada Then
            If Not Iniciou_Ret_ON Then
                lcont_Ret_ON.Iniciar()
                Iniciou_Ret_ON = True
            End If

            If lcont_Ret_ON.MiliSegundos >= Ret_ON Then
                lcont_Ret_ON.Parar()
                If Not Memoria_Inverteu Then
                    Memoria_Inverteu = True
                    Saida = Not Saida
                End If
            End If

        Else
            lcont_Ret_ON.Parar()
            lcont_Ret_ON.Zerar()
            Iniciou_Ret_ON = False
            Memoria_Inverteu = False
        End If


    End Sub
End Class

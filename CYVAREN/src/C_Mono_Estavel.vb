''' <summary>
''' One-shot timer: a rising edge of Entrada sets Saida True for TON ms, however long Entrada then
''' stays high.
''' </summary>
Public Class C_Mono_Estavel

    Private lcont_TON As New FB_Contador(True)
    Private lcont_Ret_TON As New FB_Contador(True)

    Dim Memoria_Iniciou As Boolean

    ''' <summary>
    ''' "TON" em mili segundos, quando Entrada muda de True para False
    ''' "Entrada" recebe pulso Verdade, seja "Cíclica" ou variável
    ''' </summary>
    ''' 
    ''' *** USAR *** Private Mono_Estavel As New C_Mono_Estavel ***
    ''' *** Declarar ***          Dim Entrada As Boolean
    ''' *** Declarar ***          Dim Saida As Boolean
    ''' *** Declarar ***          Dim TON As Long
    ''' *** Declarar ***          Dim Reseta As Boolean
    ''' *** USO *** Mono_Estavel.S_Mono_Estavel_Mili_Segundos(Saida,Entrada,TON, Reseta)

    Public Sub S_Mono_Estavel_Mili_Segundos(ByRef Saida As Boolean,
                                       ByVal Entrada As Boolean,
                                       ByVal TON As Long,
                                       Optional ByRef Reseta As Boolean = False)

        ' Reseta is not cleared here; while the caller keeps it True, Saida stays False.
        If Reseta Then

            lcont_TON.Parar()
            lcont_TON.Zerar()

            Saida = False
            Memoria_Iniciou = False

        Else

            If TON <= 0 Then TON = 10

            lcont_TON.Iniciar()

            ' Memoria_Iniciou blocks retriggering until Entrada has been False on at least one
            ' call.
            If Entrada And Not Memoria_Iniciou Then
                Memoria_Iniciou = True
                Saida = True
                lcont_TON.Zerar()
            End If

            If Not Entrada Then
                Memoria_Iniciou = False
            End If

            If lcont_TON.MiliSegundos >= TON Then

                lcont_TON.Parar()
                Saida = False
            End If
        End If

    End Sub

End Class

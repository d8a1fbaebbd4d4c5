''' <summary>
''' Steps saida by passo while Sobe or Desce is held. The astable starts high, so the first step
''' happens at once and another follows each new high phase of about T_Mili_Seg. Sobe wins over
''' Desce, and saida is clamped to vlrMin..vlrMax on every call.
''' </summary>
Public Class FB_Potel
    Private Tempo_SD As New FB_Astavel
    Private Astavel As Boolean
    Private Liga_T As Boolean
    Private Variou As Boolean

    Public Sub SPOTEL(ByRef saida As Double, Sobe As Boolean, Desce As Boolean, vlrMax As Double, vlrMin As Double, passo As Double, T_Mili_Seg As Integer)

        Liga_T = Sobe Or Desce
        Tempo_SD.SAstavel_Mili_Seg(Astavel, Liga_T, T_Mili_Seg, 0, True)

        If Astavel And Not Variou Then
            Variou = True
            If Sobe Then
                saida = saida + passo
            Else
                If Desce Then
                    saida = saida - passo
                End If
            End If
        End If

        If Astavel = False Then Variou = False
        If saida > vlrMax Then
            saida = vlrMax
        Else
            If saida < vlrMin Then
                saida = vlrMin
            End If
        End If

    End Sub
End Class

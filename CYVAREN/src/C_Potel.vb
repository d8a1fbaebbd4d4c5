''' <summary>
''' Stepping ramp: while Sobe or Desce is held, saida moves by passo once per pulse, then is
''' clamped.
''' </summary>
Public Class C_Potel
    ' Mesma ideia do Astável mas com duas entradas e até 64 bits
    Private Tempo_SD As New FB_Astavel
    Private Astavel As Boolean
    Private Liga_T As Boolean
    Private Variou As Boolean

    ''' <summary>
    ''' "Saída" valor da saída a variar
    ''' "Sobe" e "Desce" desecadeiam, respectivademente incremento e descremento em Salda
    ''' "vlrMax e vlrMin" valores máximos na Saída
    ''' "Passo" Valor em que Saida varia a cada ciclo do Astavel
    ''' "T_Mili_Seg" tempo em mili segundos entre os passos a serem dados ms(HLT>0)
    ''' 
    ''' *** USAR *** Private Potel As New C_Potel ***
    ''' *** Declarar ***      Dim Saida As Double
    ''' *** Declarar ***      Dim Sobe As Boolean
    ''' *** Declarar ***      Dim Desce As Boolean
    ''' *** Declarar ***      Dim VlrMax As Double
    ''' *** Declarar ***      Dim VlrMin As Double
    ''' *** Declarar ***      Dim Passo As Double
    ''' *** Declarar ***      Dim T_Mili_Seg As Integer
    ''' *** USO *** Potel.S_POTEL(saida, sobe, desce, vlrMax, vlrMin, passo, T_Mili_Seg)

    Public Sub S_POTEL(ByRef saida As Double, ByVal Sobe As Boolean, ByVal Desce As Boolean,
                        ByVal vlrMax As Double, ByVal vlrMin As Double, ByVal passo As Double,
                        ByVal T_Mili_Seg As Integer)

        Liga_T = Sobe Or Desce

        Tempo_SD.SAstavel_Mili_Seg(Astavel, Liga_T, T_Mili_Seg, 0, True, 10, False, False, 10, False, 10, False, False)

        ' Variou allows one step per True period of Astavel, so the step rate follows T_Mili_Seg,
        ' not the scan rate.
        If Astavel And Not Variou Then
            Variou = True

            ' With both inputs held, Sobe wins.
            If Sobe Then
                saida += passo
            ElseIf Desce Then
                saida -= passo
            End If
        End If

        If Not Astavel Then
            Variou = False
        End If

        ' The clamp runs on every call, so an out-of-range saida from the caller is pulled back
        ' even with no input held.
        If saida > vlrMax Then
            saida = vlrMax
        ElseIf saida < vlrMin Then
            saida = vlrMin
        End If

    End Sub

End Class

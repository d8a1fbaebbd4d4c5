Public Class FUN_Rel_Prop

    Private Result As Double

    Private Saida As Double

    ''' <summary>
    ''' Retorna o valor da Saída proporcional à Entrada, entre os limites mínimo e máximo
    ''' "Inversa" indica se a função retorna os valores na mesma ordem da Entrada ou na ordem contrária
    ''' </summary>
    ''' 
    ''' *** USAR *** Private Rel_propotional As New C_Relacao_Proporcional
    ''' *** Declarar ***                 Dim Result As Double
    ''' *** Declarar ***         Dim Entrada_Minima As Double
    ''' *** Declarar ***         Dim Entrada_Maxima As Double
    ''' *** Declarar ***         Dim Saida_Minima As Double
    ''' *** Declarar ***         Dim Saida_Maxima As Double
    ''' *** Declarar ***         Dim Entrada As Double
    ''' *** Declarar ***         Dim Inversa As Boolean
    ''' *** USO *** Result = Rel_propotional.FRP(EntMin, EntMax, SaidaMin, SaidaMax, Entrada, Inversa)

    Public Function FRP(ByVal Entrada_Minima As Double, ByVal Entrada_Maxima As Double, ByVal Saida_Minima As Double,
                        ByVal Saida_Maxima As Double, ByVal Entrada As Double, ByVal Inversa As Boolean) As Double

        Dim Maximo_Minimo As Double

        Maximo_Minimo = 0

        Maximo_Minimo = Entrada_Maxima - Entrada_Minima
        ' A zero or inverted input span is replaced by 1 to avoid dividing by zero; the output
        ' then moves by the full output span per input unit.
        If Maximo_Minimo <= 0 Then Maximo_Minimo = 1

        ' Example: input 0..10, output 4..20, Entrada 5 gives 4 + 16/10*5 = 12. Nothing clamps, so
        ' Entrada 15 gives 28.
        Result = Saida_Minima + ((Saida_Maxima - Saida_Minima) / Maximo_Minimo * (Entrada - Entrada_Minima))

        If Inversa = False Then
            Saida = Result

        Else
            ' Mirrors within the output range: Entrada 2.5 gives Result 8, inverted 20 + 4 - 8 =
            ' 16.
            Saida = Saida_Maxima + Saida_Minima - Result
        End If

        Return Saida

    End Function

End Class

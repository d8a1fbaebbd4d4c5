''' <summary>
''' Packs a Boolean array into an Integer, with element i as bit i, so {True, False, True} gives 5.
''' </summary>
Public Class FUN_Monta_Word
    Public Function FMonta(Bits As Boolean()) As Integer
        Dim Valor As Integer = 0
        For i As Integer = 0 To Bits.Length - 1
            If Bits(i) Then Valor = Valor + (2 ^ i)
        Next
        Return Valor
    End Function
End Class

Public Class C_Monta_Word

    ''' <summary>
    ''' Passa um vetor com 16 posições (não necessáriamente em ordem)
    ''' Retorna o valor inteiro do binário montado
    ''' "Valor" recebe valor inteiro do BIN
    ''' </summary>
    ''' 
    ''' *** USAR *** Private Monta_Word As New C_Monta_Word
    ''' *** Declarar ***         Dim Bin_16(15) As Boolean              
    ''' *** Declarar ***         Dim Word_INT As Integer
    ''' *** USO *** Word_INT = Monta_Word.FMonta(Bin_16)

    Public Function FMonta(ByVal Bits() As Boolean) As Integer

        Dim i As Integer

        Dim Ret As Integer

        Ret = 0

        ' Entry i weighs 2^i, e.g. True at 0 and 3 gives 9; sixteen entries give at most 65535,
        ' and an empty array returns 0.
        For i = 0 To Bits.Length - 1

            If Bits(i) = True Then
                Ret += 2 ^ i
            End If
        Next

        Return Ret

    End Function

End Class

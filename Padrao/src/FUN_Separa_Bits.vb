Public Class FUN_Separa_Bits
    ''' <summary>
    ''' Passa um inteiro e retorna um vetor com 16 posições de um binário
    ''' "Valor" recebe valor inteiro a ser convertido em BIN
    ''' </summary>
    ''' 
    ''' *** USAR *** Private Sep_Bits As New C_Separa_Bits
    ''' *** Declarar ***         Dim Bin_16(15) As Boolean             
    ''' *** Declarar ***         Dim Word_INT As Integer
    ''' *** USO *** Bin_16 = Sep_Bits.FSepara_Bits(Word_INT)

    Public Function FSepara_Bits(ByVal Valor As Integer) As Boolean()

        ' Index equals bit number, the same order FMonta reads, so values 0..65535 round-trip.
        Dim Ret(15) As Boolean

        Dim Decrem As Integer

        Dim Filtra As Integer

        For Decrem = 15 To 0 Step -1
            ' ^ binds tighter than And, so only bit Decrem survives. Bits above 15 are ignored; -1
            ' gives all True.
            Filtra = 2 ^ Decrem And Valor

            If Filtra = 2 ^ Decrem Then
                Ret(Decrem) = True
            Else
                Ret(Decrem) = False
            End If
        Next

        Return Ret

    End Function

End Class

''' <summary>
''' Turns an Integer into a signed Short by splitting it into bits with FUN_Separa_Bits, then
''' rebuilding the value with FUN_Monta_Word, reading bit 15 as the sign.
''' </summary>
Public Class FUN_Int_Short
    Private Separa_Bits As New FUN_Separa_Bits
    Private Monta_Word As New FUN_Monta_Word

    Private Erro As String = String.Empty
    Public Function FInt_Short(Valor As Integer) As Short
        Dim Bits(15) As Boolean
        Dim Bits_inv(15) As Boolean
        Try
            Bits = Separa_Bits.FSepara_Bits(Valor)
            ' Bit 15 set means negative in two's complement: invert, add one, negate. Example
            ' 65534 gives -2. On error the result is 0.
            If Bits(15) Then
                Dim Soma_Uni As Integer
                For i As Integer = 0 To Bits.Length - 1
                    Bits_inv(i) = Not (Bits(i))
                Next
                Soma_Uni = Monta_Word.FMonta(Bits_inv)
                Soma_Uni = Soma_Uni + 1
                ' Bit pattern 32768 inverts to 32767, plus one is 32768, so the result is -32768,
                ' the Short minimum.
                FInt_Short = CShort(-Soma_Uni)
            Else
                FInt_Short = Monta_Word.FMonta(Bits)
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Function
End Class

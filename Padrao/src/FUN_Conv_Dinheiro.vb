''' <summary>
''' Formats numeric text as currency with FormatCurrency, first rewriting a '.' among the last four
''' characters as ','; any failure yields 'R$ 0,00'.
''' </summary>
Public Class FUN_Conv_Dinheiro
    Dim Novo_Texto As String = String.Empty
    Public Function F_Converte(Texto As String) As String
        Try

            If Texto = "" Then
                Texto = "0"
            End If
            Dim Value As Double
            Dim ST As String = StrReverse(Texto)
            Dim findIT As Integer = InStr(1, ST, ".")

            ' findIT is the position of the last '.' counted from the end, or 0 if there is none;
            ' '12.5' gives 2 and becomes '12,5'.
            If findIT <= 4 Then
                ST = Replace(ST, ".", ",", 1, 1)
            End If

            ST = StrReverse(ST)
            Value = ST

            Novo_Texto = FormatCurrency(Value)

            F_Converte = Novo_Texto

        Catch
            Novo_Texto = "R$ 0,00"
            F_Converte = Novo_Texto
        End Try
    End Function
End Class

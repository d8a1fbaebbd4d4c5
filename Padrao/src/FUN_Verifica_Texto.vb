Option Explicit On

Public Class FUN_Verifica_Texto
    ''' <summary>
    ''' Indices 0 to 42 hold 43 entries; adding an allowed character needs this bound raised.
    ''' </summary>
    Private Permitido(42) As String

    ''' <summary>
    ''' Empty text returns True without any check; a Nothing text throws on ToCharArray.
    ''' </summary>
    Public Function FVerifica(Texto As String) As Boolean
        CPermitidos()

        Dim Divide() As Char
        Dim Verifica() As String

        Divide = Texto.ToCharArray 'Divide o texto em letras

        ReDim Verifica(Divide.Length - 1) ' redimenciona a matriz para o tamanho de palavras existentes

        For i = 0 To Divide.Length - 1
            ' UCase lets lower-case letters and ç, ã, õ match the upper-case table; other accented
            ' letters are rejected.
            Verifica(i) = UCase(Divide(i)) 'Converte a letra para maiusculas e armazena em Verifica
            For I_Aux = 0 To Permitido.Length - 1 'varre as letras permitidas

                If Verifica(i) = Permitido(I_Aux) Then 'Verifica se a letra é permitida

                    Exit For 'se não parara a varredura

                ElseIf I_Aux = Permitido.Length - 1 Then 'chegou na ultima sem achar acusa o erro

                    ' Reached only at the last table index, so the first disallowed character
                    ' stops the check and returns False after the dialog closes.
                    MsgBox("Os únicos caracteres especiais que são permitidos são: " + "Çç" + ", " + "Ãã" + ", " + "Õõ" + ", " + "-" + " , " + "_" + " , " + "." + " ,espaço. Outros não são permitidos")
                    Return False

                End If
            Next
        Next

        Return True

    End Function
    Private Sub CPermitidos()
        'Carrega as Letras, numeros e caracteres permitidos
        Permitido(0) = "A"
        Permitido(1) = "B"
        Permitido(2) = "C"
        Permitido(3) = "D"
        Permitido(4) = "E"
        Permitido(5) = "F"
        Permitido(6) = "G"
        Permitido(7) = "H"
        Permitido(8) = "I"
        Permitido(9) = "J"
        Permitido(10) = "K"
        Permitido(11) = "L"
        Permitido(12) = "M"
        Permitido(13) = "N"
        Permitido(14) = "O"
        Permitido(15) = "P"
        Permitido(16) = "Q"
        Permitido(17) = "R"
        Permitido(18) = "S"
        Permitido(19) = "T"
        Permitido(20) = "U"
        Permitido(21) = "V"
        Permitido(22) = "W"
        Permitido(23) = "X"
        Permitido(24) = "Y"
        Permitido(25) = "Z"
        Permitido(26) = "Ç"
        Permitido(27) = "Ã"
        Permitido(28) = "Õ"
        Permitido(29) = "0"
        Permitido(30) = "1"
        Permitido(31) = "2"
        Permitido(32) = "3"
        Permitido(33) = "4"
        Permitido(34) = "5"
        Permitido(35) = "6"
        Permitido(36) = "7"
        Permitido(37) = "8"
        Permitido(38) = "9"
        Permitido(39) = "-"
        Permitido(40) = " "
        Permitido(41) = "_"
        Permitido(42) = "."
    End Sub

End Class

''' <summary>
''' Checks the setpoint curve, word-packing and text-check blocks by comparing fixed inputs with
''' their expected results.
''' </summary>
Public Class FunctionTests

    <Theory>
    <InlineData(600, 300.0, 0, 700.0)>
    <InlineData(300, 300.0, 10, 774.8)>
    <InlineData(600, 2000.0, 0, 0.0)>
    Sub SP_Dosagem_segue_a_curva(Tempo As Integer, Volume_Passo As Double, Curva As Integer, Esperado As Double)
        Assert.Equal(Esperado, New C_SP_Dosagem().F_SP_Dosagem(Tempo, Volume_Passo, Curva, 10, 1000))
    End Sub

    <Fact>
    Sub Monta_Word_pesa_cada_bit()
        Dim Bits(15) As Boolean
        Bits(0) = True : Bits(3) = True : Bits(15) = True
        ' Bits 0, 3 and 15 weigh 1, 8 and 32768, which sum to 32777.
        Assert.Equal(32777, New C_Monta_Word().FMonta(Bits))
    End Sub

    ''' <summary>
    ''' A no-break space (U+00A0) passes, while next-line U+0085, a tab and an apostrophe each fail.
    ''' </summary>
    <Theory>
    <InlineData("Ação 1-A", True)>
    <InlineData("a" & ChrW(&HA0), True)>
    <InlineData("a" & ChrW(&H85), False)>
    <InlineData("a" & vbTab, False)>
    <InlineData("d'água", False)>
    Sub Verifica_Texto(Texto As String, Esperado As Boolean)
        Assert.Equal(Esperado, New C_Verifica_Texto().F_Verifica_String(Texto))
    End Sub

End Class

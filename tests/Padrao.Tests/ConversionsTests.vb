Imports System.Globalization
Imports System.Threading

Public Class ConversionsTests

    <Fact>
    Sub Separa_Bits_e_Monta_Word_vao_e_voltam()
        ' 32777 is 32768 + 8 + 1, so bits 15, 3 and 0 are set. The test expects 16 flags indexed
        ' from the least significant bit, exactly three of them True, and FMonta to rebuild 32777
        ' from the same array.
        Dim Bits = New FUN_Separa_Bits().FSepara_Bits(32777)
        Assert.Equal(16, Bits.Length)
        Assert.True(Bits(0) And Bits(3) And Bits(15))
        Assert.Equal(3, Bits.Count(Function(b) b))
        Assert.Equal(32777, New FUN_Monta_Word().FMonta(Bits))
    End Sub

    <Theory>
    <InlineData(0.0, 10.0, 4.0, 20.0, 5.0, False, 12.0)>
    <InlineData(0.0, 10.0, 4.0, 20.0, 2.5, True, 16.0)>
    <InlineData(5.0, 5.0, 0.0, 10.0, 6.0, False, 10.0)>
    Sub Rel_Prop(E_Min As Double, E_Max As Double, S_Min As Double, S_Max As Double, Entrada As Double, Inversa As Boolean, Esperado As Double)
        Assert.Equal(Esperado, New FUN_Rel_Prop().FRP(E_Min, E_Max, S_Min, S_Max, Entrada, Inversa))
    End Sub

    <Theory>
    <InlineData(100, 100)>
    <InlineData(65534, -2)>
    Sub Int_Short(Valor As Integer, Esperado As Short)
        Assert.Equal(Esperado, New FUN_Int_Short().FInt_Short(Valor))
    End Sub

    <Theory>
    <InlineData("2023-1-5", "05/01/2023")>
    <InlineData("2023/12/25", "25/12/2023")>
    Sub Conv_Data_P_dma(Data As String, Esperado As String)
        Assert.Equal(Esperado, New FUN_Conv_Data_P_dma().F_Converte(Data))
    End Sub

    ' The program runs under the Brazilian culture: dates and money are read and written as pt-BR.
    <Theory>
    <InlineData("25/12/2023 10:30:00", "2023-12-25")>
    <InlineData("sem data nenhuma", "sem data n")>
    Sub Conv_Data_P_amd(Data As String, Esperado As String)
        ' The culture is restored in Finally, so a failing assertion doesn't leave pt-BR on the
        ' thread for later tests.
        Dim Antes = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("pt-BR")
        Try
            ' The second row expects text that isn't a date to come back as its first ten
            ' characters.
            Assert.Equal(Esperado, New FUN_Conv_Data_P_amd().F_Converte(Data))
        Finally
            Thread.CurrentThread.CurrentCulture = Antes
        End Try
    End Sub

    <Theory>
    <InlineData("1234.5", "R$ 1.234,50")>
    <InlineData("1.234567", "R$ 1.234.567,00")>
    <InlineData("abc", "R$ 0,00")>
    Sub Conv_Dinheiro(Texto As String, Esperado As String)
        Dim Antes = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("pt-BR")
        Try
            Assert.Equal(Esperado, New FUN_Conv_Dinheiro().F_Converte(Texto))
        Finally
            Thread.CurrentThread.CurrentCulture = Antes
        End Try
    End Sub

    ' A rejected character opens a MsgBox, so only the accepted text runs here.
    <Fact>
    Sub Verifica_Texto_aceita_letras_numeros_e_os_especiais()
        ' The accepted sample mixes an accented letter, spaces, a digit, a hyphen, an underscore
        ' and a dot.
        Assert.True(New FUN_Verifica_Texto().FVerifica("Ação 1-b_c.d"))
    End Sub

End Class

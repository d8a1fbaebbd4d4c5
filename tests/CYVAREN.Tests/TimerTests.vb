''' <summary>
''' Checks the time-based blocks by calling each instance over and over, since the instance keeps
''' its timing between calls. Output comes back through the first argument, and Espera polls until
''' the condition holds or three seconds pass.
''' </summary>
Public Class TimerTests

    <Fact>
    Sub TON_liga_apos_o_tempo_e_recomeca_com_entrada_falsa()
        Dim Ton As New C_TON, Saida As Boolean
        Ton.S_TON_Milisegundos(Saida, True, 200)
        Assert.False(Saida)
        Assert.True(Espera(Function()
                               Ton.S_TON_Milisegundos(Saida, True, 200)
                               Return Saida
                           End Function))
        ' Dropping the input clears the output at once, and raising it again restarts the 200 ms
        ' count instead of resuming it.
        Ton.S_TON_Milisegundos(Saida, False, 200)
        Assert.False(Saida)
        Ton.S_TON_Milisegundos(Saida, True, 200)
        Assert.False(Saida)
    End Sub

    <Fact>
    Sub TOFF_desliga_apos_o_tempo_e_recomeca_com_entrada_verdadeira()
        Dim Toff As New C_TOFF, Saida As Boolean
        Toff.S_TOFF_Milisegundos(Saida, True, 200)
        Assert.True(Saida)
        ' The output holds on the falling edge and clears only once 200 ms pass with the input
        ' still false.
        Toff.S_TOFF_Milisegundos(Saida, False, 200)
        Assert.True(Saida)
        Assert.True(Espera(Function()
                               Toff.S_TOFF_Milisegundos(Saida, False, 200)
                               Return Not Saida
                           End Function))
        Toff.S_TOFF_Milisegundos(Saida, True, 200)
        Toff.S_TOFF_Milisegundos(Saida, False, 200)
        Assert.True(Saida)
    End Sub

    <Fact>
    Sub Mono_Estavel_da_um_pulso_por_borda()
        Dim Mono As New C_Mono_Estavel, Saida As Boolean
        Mono.S_Mono_Estavel_Mili_Segundos(Saida, True, 200)
        Assert.True(Saida)
        ' The pulse ends after 200 ms even with the input held, and holding it longer gives no new
        ' pulse; only a false-then-true edge does.
        Assert.True(Espera(Function()
                               Mono.S_Mono_Estavel_Mili_Segundos(Saida, True, 200)
                               Return Not Saida
                           End Function))
        Mono.S_Mono_Estavel_Mili_Segundos(Saida, True, 200)
        Assert.False(Saida)
        Mono.S_Mono_Estavel_Mili_Segundos(Saida, False, 200)
        Mono.S_Mono_Estavel_Mili_Segundos(Saida, True, 200)
        Assert.True(Saida)
    End Sub

    <Fact>
    Sub Mono_Estavel_Reseta_derruba_a_saida()
        Dim Mono As New C_Mono_Estavel, Saida As Boolean, Reseta As Boolean
        Mono.S_Mono_Estavel_Mili_Segundos(Saida, True, 5000, Reseta)
        Assert.True(Saida)
        Reseta = True
        Mono.S_Mono_Estavel_Mili_Segundos(Saida, True, 5000, Reseta)
        Assert.False(Saida)
    End Sub

    <Fact>
    Sub Potel_sobe_um_passo_por_pulso()
        Dim Potel As New C_Potel, Valor As Double = 0
        Potel.S_POTEL(Valor, True, False, 10, 0, 1, 100)
        Assert.Equal(1.0, Valor)
        Potel.S_POTEL(Valor, True, False, 10, 0, 1, 100)
        Assert.Equal(1.0, Valor)
        ' The second immediate call adds nothing, so a step needs a fresh period; the later assert
        ' of exactly 2 shows that the wait saw only one step.
        Assert.True(Espera(Function()
                               Potel.S_POTEL(Valor, True, False, 10, 0, 1, 100)
                               Return Valor >= 2
                           End Function))
        Assert.Equal(2.0, Valor)
    End Sub

    ''' <summary>
    ''' With limits 10 and 0 and step 1, lowering 0.5 stops at 0, not -0.5, and 50 drops to 10 with
    ''' neither input set.
    ''' </summary>
    <Theory>
    <InlineData(0.5, False, True, 0.0)>
    <InlineData(50.0, False, False, 10.0)>
    Sub Potel_desce_e_limita(Inicial As Double, Sobe As Boolean, Desce As Boolean, Esperado As Double)
        Dim Potel As New C_Potel, Valor As Double = Inicial
        Potel.S_POTEL(Valor, Sobe, Desce, 10, 0, 1, 100)
        Assert.Equal(Esperado, Valor)
    End Sub

End Class

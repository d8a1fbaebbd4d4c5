''' <summary>
''' Tests timer-driven function blocks by calling them repeatedly, the way a scan loop would, and
''' reading back the outputs passed to them by reference. Most blocks only advance when they are
''' called, so the tests that wait put the call inside Espera's condition and read the updated
''' output there. Each test builds its own block, so no timing state is shared between tests. Delays
''' of 100 to 200 ms keep the waits short, while 5000 ms values check reset and enable inputs that
''' must act at once rather than after a delay.
''' </summary>
Public Class FunctionBlocksTests

    <Fact>
    Sub Contador_conta_para_e_zera()
        Dim Cont As New FB_Contador(True)
        Cont.Iniciar()
        ' The counter keeps running between calls: MiliSegundos is only read here, never driven by
        ' a call.
        Assert.True(Espera(Function() Cont.MiliSegundos >= 200))
        Cont.Parar()
        ' The first sleep lets the stop settle before the snapshot. The longer second sleep then
        ' checks that the value stays frozen.
        Threading.Thread.Sleep(50)
        Dim Parado = Cont.MiliSegundos
        Threading.Thread.Sleep(250)
        Assert.Equal(Parado, Cont.MiliSegundos)
        Assert.Equal(FB_Contador.STATUS_PAUSADO, Cont.Status())
        ' Parar is expected to leave the counter paused with its value, and only Zerar brings it
        ' to 0 and the stopped status.
        Cont.Zerar()
        Assert.Equal(0L, Cont.MiliSegundos)
        Assert.Equal(FB_Contador.STATUS_PARADO, Cont.Status())
    End Sub

    <Fact>
    Sub TON_liga_apos_o_tempo_e_recomeca_com_entrada_falsa()
        Dim Ton As New FB_TON, Saida As Boolean
        ' The first call with the input True only starts timing, so the output stays False.
        Ton.STON_Miliseg(Saida, True, 200)
        Assert.False(Saida)
        Assert.True(Espera(Function()
                               Ton.STON_Miliseg(Saida, True, 200)
                               Return Saida
                           End Function))
        ' Dropping the input resets the delay. When the input is raised again the timing starts
        ' from zero, so the output is False at once.
        Ton.STON_Miliseg(Saida, False, 200)
        Assert.False(Saida)
        Ton.STON_Miliseg(Saida, True, 200)
        Assert.False(Saida)
    End Sub

    <Fact>
    Sub TOFF_desliga_apos_o_tempo_e_recomeca_com_entrada_verdadeira()
        Dim Toff As New FB_TOFF, Saida As Boolean
        ' The off-delay output follows a True input at once and stays True right after the input
        ' falls.
        Toff.STOFF_Miliseg(Saida, True, 200)
        Assert.True(Saida)
        Toff.STOFF_Miliseg(Saida, False, 200)
        Assert.True(Saida)
        Assert.True(Espera(Function()
                               Toff.STOFF_Miliseg(Saida, False, 200)
                               Return Not Saida
                           End Function))
        ' A single True call between the False ones restarts the off-delay, so the output is still
        ' True afterwards.
        Toff.STOFF_Miliseg(Saida, True, 200)
        Toff.STOFF_Miliseg(Saida, False, 200)
        Assert.True(Saida)
    End Sub

    <Fact>
    Sub Astavel_oscila()
        Dim Ast As New FB_Astavel, Saida As Boolean
        ' With the default last argument, the output starts low; the two waits then see it go high
        ' and low again.
        Ast.SAstavel_Mili_Seg(Saida, True, 200, 200)
        Assert.False(Saida)
        Assert.True(Espera(Function()
                               Ast.SAstavel_Mili_Seg(Saida, True, 200, 200)
                               Return Saida
                           End Function))
        Assert.True(Espera(Function()
                               Ast.SAstavel_Mili_Seg(Saida, True, 200, 200)
                               Return Not Saida
                           End Function))
    End Sub

    <Fact>
    Sub Astavel_Inicia_Em_True_e_desliga_com_ELIGA_falso()
        Dim Ast As New FB_Astavel, Saida As Boolean
        ' The last argument makes the output start high. ELIGA False drops it at once, even with
        ' 5000 ms periods still running.
        Ast.SAstavel_Mili_Seg(Saida, True, 5000, 5000, True)
        Assert.True(Saida)
        Ast.SAstavel_Mili_Seg(Saida, False, 5000, 5000, True)
        Assert.False(Saida)
    End Sub

    <Fact>
    Sub Bi_Estavel_inverte_uma_vez_por_toque()
        Dim Bi As New FB_Bi_Estavel, Saida As Boolean
        ' The first touch doesn't flip the output. Held past 100 ms, the output flips to True.
        Bi.Bi_Estavel(Saida, True, 100)
        Assert.False(Saida)
        Assert.True(Espera(Function()
                               Bi.Bi_Estavel(Saida, True, 100)
                               Return Saida
                           End Function))
        ' Holding longer doesn't flip the output again: one flip per touch. Only a release and a
        ' new press bring it back to False.
        Threading.Thread.Sleep(150)
        Bi.Bi_Estavel(Saida, True, 100)
        Assert.True(Saida)
        Bi.Bi_Estavel(Saida, False, 100)
        Assert.True(Espera(Function()
                               Bi.Bi_Estavel(Saida, True, 100)
                               Return Not Saida
                           End Function))
    End Sub

    <Fact>
    Sub Mono_Estavel_da_um_pulso_por_borda()
        Dim Mono As New FB_Mono_Estavel, Saida As Boolean
        ' The output goes True on the rising edge and falls after 200 ms even while the input
        ' stays held.
        Mono.SMono_Estavel_Mili_Seg(Saida, True, 200)
        Assert.True(Saida)
        Assert.True(Espera(Function()
                               Mono.SMono_Estavel_Mili_Seg(Saida, True, 200)
                               Return Not Saida
                           End Function))
        ' While the input stays True no new pulse starts. A False call re-arms the edge, so the
        ' next True gives a new pulse.
        Mono.SMono_Estavel_Mili_Seg(Saida, True, 200)
        Assert.False(Saida)
        Mono.SMono_Estavel_Mili_Seg(Saida, False, 200)
        Mono.SMono_Estavel_Mili_Seg(Saida, True, 200)
        Assert.True(Saida)
    End Sub

    <Fact>
    Sub Mono_Estavel_Reseta_derruba_a_saida()
        Dim Mono As New FB_Mono_Estavel, Saida As Boolean, Reseta As Boolean
        Mono.SMono_Estavel_Mili_Seg(Saida, True, 5000, Reseta)
        Assert.True(Saida)
        Reseta = True
        ' Reseta True drops the output at once, although 5000 ms of the pulse remain.
        Mono.SMono_Estavel_Mili_Seg(Saida, True, 5000, Reseta)
        Assert.False(Saida)
    End Sub

    <Fact>
    Sub Horimetro_conta_segundos()
        Dim Hor As New FB_Horimetro, H, M, S As Integer, HMS As String = "", PH, PM, PS As Boolean
        Assert.True(Espera(Function()
                               ' PS is True only on the call where the seconds advance. The next
                               ' call clears it, and HMS shows H:M:S without padding.
                               Hor.SHorimetro(True, False, H, M, S, HMS, PH, PM, PS)
                               Return PS
                           End Function))
        Assert.Equal(1, S)
        Hor.SHorimetro(True, False, H, M, S, HMS, PH, PM, PS)
        Assert.False(PS)
        Assert.Equal("0:0:1", HMS)
    End Sub

    <Fact>
    Sub Horimetro_vira_a_hora_e_reseta()
        Dim Hor As New FB_Horimetro, H = 0, M = 59, S = 60, HMS As String = "", PH, PM As Boolean, Reseta As Boolean
        ' Starting from 0:59:60, one call carries the seconds into the minutes and the minutes
        ' into the hours, giving 1:0:0 with both PH and PM set.
        Hor.SHorimetro(True, Reseta, H, M, S, HMS, PH, PM)
        Assert.Equal({1, 0, 0}, {H, M, S})
        Assert.True(PH And PM)
        Reseta = True
        ' With counting False and Reseta True, the call zeroes H, M and S and clears Reseta
        ' through its by-reference argument.
        Hor.SHorimetro(False, Reseta, H, M, S, HMS, PH)
        Assert.Equal({0, 0, 0}, {H, M, S})
        Assert.False(Reseta)
        Assert.Equal("0:0:0", HMS)
    End Sub

    <Fact>
    Sub Medias_Analogicas_media_movel()
        Dim Med As New FB_Medias_Analogicas, Media As Double
        ' One sample of 8 with N_Media 4 gives 8 / 4 = 2.0. The next sample, 100 ms later, gives
        ' (8 + 8) / 4 = 4.0, which fits a four-slot window that starts at zero.
        Med.SMedia_Analogica(Media, 8, 4, 100)
        Assert.Equal(2.0, Media)
        Assert.True(Espera(Function()
                               Med.SMedia_Analogica(Media, 8, 4, 100)
                               Return Media >= 4
                           End Function))
        Assert.Equal(4.0, Media)
    End Sub

    <Theory>
    <InlineData(0, 10.0)>
    <InlineData(20, 1.0)>
    Sub Medias_Analogicas_limita_N_Media(N_Media As Integer, Esperado As Double)
        Dim Med As New FB_Medias_Analogicas, Media As Double
        Med.SMedia_Analogica(Media, 10, N_Media, 100)
        Assert.Equal(Esperado, Media)
    End Sub

    <Fact>
    Sub Potel_sobe_um_passo_por_pulso()
        Dim Potel As New FB_Potel, Valor As Double = 0
        ' The first call steps up by 1 at once. An immediate second call doesn't step, and the
        ' next step comes only after the 100 ms interval.
        Potel.SPOTEL(Valor, True, False, 10, 0, 1, 100)
        Assert.Equal(1.0, Valor)
        Potel.SPOTEL(Valor, True, False, 10, 0, 1, 100)
        Assert.Equal(1.0, Valor)
        Assert.True(Espera(Function()
                               Potel.SPOTEL(Valor, True, False, 10, 0, 1, 100)
                               Return Valor >= 2
                           End Function))
        Assert.Equal(2.0, Valor)
    End Sub

    <Theory>
    <InlineData(0.5, False, True, 0.0)>
    <InlineData(50.0, False, False, 10.0)>
    Sub Potel_desce_e_limita(Inicial As Double, Sobe As Boolean, Desce As Boolean, Esperado As Double)
        Dim Potel As New FB_Potel, Valor As Double = Inicial
        Potel.SPOTEL(Valor, Sobe, Desce, 10, 0, 1, 100)
        Assert.Equal(Esperado, Valor)
    End Sub

    ' 601 mL over a 10-minute step (601 s) is 1 mL/s; curve 2 starts at a quarter of it, curve -1 at 1.7 times.
    <Theory>
    <InlineData(0, 999.0)>
    <InlineData(2, 999.75)>
    <InlineData(-1, 998.3)>
    Sub SP_Dosagem_baixa_o_SP_a_cada_segundo(Curva As Integer, Esperado As Double)
        Dim Dosa As New FB_SP_Dosagem, SP As Double = 1000
        ' The first call leaves SP at 1000.
        Dosa.SSP_Dosa(SP, 1000, 0, 601, Curva, 10, 1000, False)
        Assert.Equal(1000.0, SP)
        ' The wait ends at the first drop, so exactly one step of about a second is measured.
        Assert.True(Espera(Function()
                               Dosa.SSP_Dosa(SP, 1000, 0, 601, Curva, 10, 1000, False)
                               Return SP < 1000
                           End Function))
        ' Six decimal places absorb floating-point error in 999.75 and 998.3.
        Assert.Equal(Esperado, SP, 6)
    End Sub

End Class

' Calls each CYVAREN block once or in a short loop and prints what it returns.
Module Exemplo

    Sub Main()
        Dim Ton As New C_TON, Toff As New C_TOFF, Mono As New C_Mono_Estavel, Potel As New C_Potel
        Dim S_Ton, S_Toff, S_Mono As Boolean, Valor As Double = 0
        Dim Relogio = Stopwatch.StartNew()
        Toff.S_TOFF_Milisegundos(S_Toff, True, 300)
        For i = 0 To 100
            ' TON 300 ms on a held input; TOFF 300 ms after its input drops; a 300 ms pulse; a ramp of 1 per ~400 ms.
            Ton.S_TON_Milisegundos(S_Ton, True, 300)
            Toff.S_TOFF_Milisegundos(S_Toff, False, 300)
            Mono.S_Mono_Estavel_Mili_Segundos(S_Mono, True, 300)
            Potel.S_POTEL(Valor, True, False, 100, 0, 1, 200)
            If i Mod 20 = 0 Then
                Console.WriteLine("{0,5} ms  TON={1}  TOFF={2}  Mono={3}  Potel={4}", Relogio.ElapsedMilliseconds, S_Ton, S_Toff, S_Mono, Valor)
            End If
            Threading.Thread.Sleep(10)
        Next

        Dim Dosagem As New C_SP_Dosagem
        For Each Segundo In {0, 300, 600}
            Console.WriteLine("SP_Dosagem 1000 mL, passo 300 mL em 10 min, curva 5, {0} s: {1}", Segundo, Dosagem.F_SP_Dosagem(Segundo, 300, 5, 10, 1000))
        Next

        Console.WriteLine("Monta_Word bits 0,3 -> {0}", New C_Monta_Word().FMonta({True, False, False, True}))
        Console.WriteLine("Verifica_Texto ""Ação 1"" -> {0}, ""d'água"" -> {1}", New C_Verifica_Texto().F_Verifica_String("Ação 1"), New C_Verifica_Texto().F_Verifica_String("d'água"))
    End Sub

End Module

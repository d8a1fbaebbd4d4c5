Public Class C_SP_Dosagem

    ' No exemplo "valor em mL" o qual a SP sobrepõe. “Vini” proveniente do CLP
    ' "resultado"

    ''' <summary>
    ''' Função destinada a ser usada como Passo de Dosagem e apresentando o resultado em 
    ''' Entrada inteiri, recebe o tempo a partir do início do passo e retorna o volume que deveria conter em mL, com uma casa decimal.
    ''' </summary>
    ''' *** USAR *** Private SP_Dosagem as New C_SP_Dosagem() ***
    ''' <param name="Tempo_Decorrido">Tempo decorrido desde o início em segundos</param>
    ''' <param name="Volume_Do_Passo">Initeiro SP_FR</param>
    ''' <param name="Curva_Do_Passo">Initeiro SP_CP</param>
    ''' <param name="Tempo_Do_Passo">Initeiro SP_EV</param>
    ''' <param name="Volume_Inicial">Double Vini</param>
    ''' <returns>Double retornando o volume em mL (uma casa decimal)</returns>

    Public Function F_SP_Dosagem(ByVal Tempo_Decorrido As Integer, ByVal Volume_Do_Passo As Double, Curva_Do_Passo As Integer, Tempo_Do_Passo As Integer, Volume_Inicial As Double) As Double

        'Repare que antes da execução de qualquer passo, é verificada, no main, se o SP_EV está maior que o SP_T.'
        'Caso SP_EV seja maior que SP_T, é ajustado que SP_T=SP_EV até o final da execução da SP.'

        Dim Total_de_Segundos_a_Percorrer As Integer

        ' Integer, so a fractional volume is rounded to a whole number here.
        Dim Volume_Entrada As Integer

        ' A step volume that is not positive or exceeds Volume_Inicial is replaced by the whole
        ' Volume_Inicial.
        If Volume_Do_Passo > 0 And Volume_Do_Passo <= Volume_Inicial Then
            Volume_Entrada = Volume_Do_Passo
        Else
            Volume_Entrada = Volume_Inicial
        End If

        ' Minutes to seconds; the +1 keeps a zero step time from dividing by zero.
        Total_de_Segundos_a_Percorrer = Tempo_Do_Passo * 60 + 1

        ' Este transf é o quanto de volume deve acrescentar por segundo Volume_Inicial de partida

        Dim transf As Double = Volume_Entrada / Total_de_Segundos_a_Percorrer

        ' Se a curva é zero faz linhas retas
        ' Pode variar de 0 (medium) ao inteiro 35 onde no fim do Passo Dosagem a alíquota dada pelo transf pode ser 0,05 o geral quando o tempo é de 10 minutos.
        ' Respectivamente pode chegar a 5% superior ao Volume_Inicial fixo na base do sin

        Dim Angulo_Seno As Double = (Math.PI / Total_de_Segundos_a_Percorrer) * (Tempo_Decorrido + 1)

        Dim Amplitude_Curva As Double = Curva_Do_Passo * Volume_Entrada * 0.025

        ' Example: 10 min, Volume_Inicial 1000, step 300, curve 0: 601 s, 0.4992 mL/s, 999.5 at
        ' second 0 and 700.0 at second 600. The sine is near zero at the start, zero at the end
        ' and peaks mid-step, where Curva_Do_Passo 10 lowers the value by a further 75. Past the
        ' step end nothing clamps the value.
        F_SP_Dosagem = Math.Round(Volume_Inicial - ((Amplitude_Curva * Math.Sin(Angulo_Seno)) + transf * (Tempo_Decorrido + 1)), 1)

        Return Math.Round(F_SP_Dosagem, 1)

    End Function

End Class

Option Explicit On

Public Class FB_SP_Dosagem
    Private lCont_Evolui_SP As New FB_Contador(False)
    Private Rel_Prop As New FUN_Rel_Prop
    Private Evolui_SP As Boolean
    Private Aux As Double
    Private Erro As String = ""

    ''' <summary>
    ''' Meant for repeated calls; SP drops by one step of the computed rate at most once per call,
    ''' and only after a full second.
    ''' </summary>
    Public Sub SSP_Dosa(ByRef SP As Double,
                        Volume_Atual As Double,
                        Tempo_Decorrido As Integer,
                        Volume_Do_Passo As Double,
                        Curva_Do_Passo As Integer,
                        Tempo_Do_Passo As Integer,
                        Volume_Inicial As Double,
                        Para_Dosagem As Boolean)

        Try
            Aux = SP


            Dim Variavel_Curva As Double
            Dim volume As Integer

            'Carrega o volume do passo caso este seja menor que o volume inicial
            'ou o volume inicial caso o passo anterior seja maior
            If Volume_Do_Passo > 0 And Volume_Do_Passo <= Volume_Inicial Then
                ' volume is Integer, so a fractional step volume is rounded to nearest, ties to
                ' even, e.g. 12.5 becomes 12.
                volume = Volume_Do_Passo
            Else
                volume = Volume_Inicial
            End If

            'Define qual a variavel de tempo usada pelo passo em questão
            Dim Tempo_do_passo_em_seg As Integer
            ' The added second keeps the divisor non-zero for a 0-minute step; 5 minutes gives 301
            ' seconds.
            Tempo_do_passo_em_seg = Tempo_Do_Passo * 60 + 1

            'calcula a taxa de vazão com base no volume do passo e 
            'no seu tempo em segundos
            Dim Vazão_Passo As Double
            Dim Variavel_Ajuste As Double
            ' Example: volume 602 over 10 minutes (601 s) gives 1.0 per second.
            Vazão_Passo = volume / Tempo_do_passo_em_seg

            'Trata si a curva do respectivo passo é: Crescente;Decrecente 
            'ou Horizontal

            Dim Variavel_Relacao As Double
            Dim Percentual_60_por_minuto As Double
            Dim Menor_que_1_min As Double
            Dim Percentual_60_por_minuto_real As Double

            If Curva_Do_Passo > 0 Then
                'Caso a curva informada para o passo seja maior que 0 então 
                'deve seguir o passo 1

                'Divide por 2 o valor da curva, pois isto ira variar de zero 
                'até um valor que nunca é mais do que dobrado
                Variavel_Ajuste = Curva_Do_Passo / 2
                'Determina as variaveis de relação e de curva
                'Ambas cariam de 0 até o valor da curva
                Variavel_Relacao = Rel_Prop.FRP(0, Tempo_do_passo_em_seg, (Curva_Do_Passo * -1), Variavel_Ajuste, Tempo_Decorrido, False)
                ' Multiplier on the base rate: a relation of 0 gives x1, 1 gives x2, -1 gives
                ' x0.5.
                Variavel_Curva = 2 ^ (Variavel_Relacao)
                'Calcula o volume a ser dosado em função do tempo
                Variavel_Curva = (Vazão_Passo) * Variavel_Curva

            ElseIf Curva_Do_Passo < 0 Then
                'Caso a curva informada para o passo seja menor que 0 então 
                'deve seguir o passo 2

                'Multiplica por 10 a curva (esse valor é usado para definir 
                'o tempo necessário para atingir 60% do tempo real de dosagem, 
                'o fato de a variavel ser de 0 até 1 equivale a variar de 0 
                'até 100%, será colocado 60% pois este é o valor que foi 
                'adotado junto à muitos clientes como tempo real de dosagem 
                'em função dessa variavel).
                Variavel_Ajuste = (Curva_Do_Passo * -1) * 10.0
                If Variavel_Ajuste < 1 Then Variavel_Ajuste = 1

                'Determina as variaveis de relação e de curva através da rela
                'ção proposta on que o tempo de dosagem efetiva(60%) será 
                'deslocado de acordo com o valor informado na biblioteca.
                'assim a biblioteca informa o quanto que o tempo real de 
                'dosagem é menor, a equação foi proposta fazendo o tempo 
                'real de dosagem aprox. 34% mais rapido para cada degrau de 
                '0,1 na curva (30% de 1-(2^-(1/log(0,7+log(10*1)-log(10*1)))))
                Menor_que_1_min = Rel_Prop.FRP(0, Tempo_do_passo_em_seg, 1, Variavel_Ajuste, Tempo_Decorrido, False)
                ' Clamped to 1 so the Log10 below is never negative or minus infinity.
                If Menor_que_1_min < 1 Then Menor_que_1_min = 1

                Variavel_Relacao = Math.Log10(Menor_que_1_min)
                Percentual_60_por_minuto = 0.7 + Math.Log10(Variavel_Ajuste)
                ' Example: adjustment 10 gives 0.7 + 1 = 1.7, and with Menor_que_1_min at 10 the
                ' multiplier falls to 0.7.
                Percentual_60_por_minuto_real = Percentual_60_por_minuto - Variavel_Relacao

                'Calcula o volume a ser dosado em função do tempo
                Variavel_Curva = (Vazão_Passo) * Percentual_60_por_minuto_real
            Else
                'Aqui é caso não haja curva para o passo em questão
                Variavel_Curva = Vazão_Passo
            End If

            ' A negative rate is clamped so the setpoint never rises while dosing.
            If Variavel_Curva < 0 Then Variavel_Curva = 0

            'Caso o estado do sistema não esteja em dosagem zera o SP
            If Para_Dosagem = True Then
                lCont_Evolui_SP.Parar()
                lCont_Evolui_SP.Zerar()
                Evolui_SP = False
            Else
                lCont_Evolui_SP.Iniciar()
                If lCont_Evolui_SP.Segundos >= 1 Then
                    Evolui_SP = True
                End If

                If Evolui_SP = True Then
                    Evolui_SP = False
                    SP = SP - Variavel_Curva
                    lCont_Evolui_SP.Zerar()
                    ' Restarting discards time beyond one second, so a long gap between calls
                    ' still applies only one step.
                    lCont_Evolui_SP.Iniciar()
                End If
            End If
        Catch ex As Exception
            Erro = ex.Message
            ' On any failure the setpoint follows the current volume, and the message is kept only
            ' in Erro.
            SP = Volume_Atual
        End Try


        If SP < 0 Then SP = 0
    End Sub
End Class

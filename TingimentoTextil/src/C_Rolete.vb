Imports Padrao
''' <summary>
''' Reel speed from pulse counts, plus dynamic and static slip checks. State between calls is kept
''' in the FB_Contador fields and the private variables.
''' </summary>
Public Class C_Rolete

    Dim lcont_Ciclo As New FB_Contador(False)
    Dim lcont_Retardo_Enrosco_Dinamico As New FB_Contador(False)
    Private VM, VL, DIF, TA, F, T_Antes, T_Atual As Integer
    Private Habilita_Dinamico As Boolean
    Private T_Denom_0 As Integer

    Dim lcont_Retardo_Enrosco_Estatico As New FB_Contador(False)
    Dim lcont_Retardo_Molinelo_Erro_Porcento As New FB_Contador(False)
    Private Porcent_Do_SP As Integer

    Dim lcont_Rolete As New FB_Contador(False)
    Dim lcont_Rolete_Travado As New FB_Contador(False)
    Private N_Voltas_Rolete As Double
    Private Milimetros_Scan_Rolete As Double

    Private Sql, Erro As String

    Sub Velocidade(ByVal SP As Integer, ByVal Quant_Sensores As Byte, ByVal Contador As Long, ByVal Perimetro As Integer,
              ByVal Periodo As Integer, ByRef Reset_Contador As Byte, ByRef MPM As Integer)
        Try


            ' Without a perimeter no speed can be derived, so both timers are reset and MPM reads
            ' 0.
            If Perimetro <= 0 Then
                MPM = 0
                Reset_Contador = 0
                lcont_Rolete.Parar()
                lcont_Rolete.Zerar()
                lcont_Rolete_Travado.Parar()
                lcont_Rolete_Travado.Zerar()
                Exit Sub
            End If

            'caso esteja zerado, reseta o controlador
            If Contador <= 0 Then
                Reset_Contador = 0
                lcont_Rolete.Parar()
                lcont_Rolete.Zerar()
                'começa a contar o tempo q o rolete está travado
                lcont_Rolete_Travado.Iniciar()
            End If

            'caso esteja diferente de zero inicia o contador de tempo (2 segundos)
            If Contador > 0 And Reset_Contador = 0 Then
                lcont_Rolete.Iniciar()
                lcont_Rolete_Travado.Parar()
                lcont_Rolete_Travado.Zerar()
            End If

            'caso já tenha passado o tempo de segurança para ler os pulsos do rolete
            'calcula o MPM
            If lcont_Rolete.Segundos >= 2 Then
                lcont_Rolete.Parar()
                lcont_Rolete.Zerar()
                ' Reset_Contador stays 1 until a call sees Contador <= 0, which sets it back to 0.
                ' No new window can start before that.
                Reset_Contador = 1
                ' Pulses counted over the 2-second window become a per-minute value by multiplying
                ' by 60 and dividing by 2. For example, 40 pulses with 4 sensors and Perimetro 500
                ' give 10 turns, then 5000, then MPM 150000. If Quant_Sensores is 0 the quotient
                ' is not finite, the Integer conversion on MPM throws, and the Catch leaves MPM at
                ' its previous value.
                N_Voltas_Rolete = Contador / Quant_Sensores
                Milimetros_Scan_Rolete = N_Voltas_Rolete * Perimetro
                MPM = (60 * Milimetros_Scan_Rolete) / 2
            End If

            'Se o rolete está travado a mais de 2 segundos zera o valor do MPM
            If lcont_Rolete_Travado.Segundos >= 2 Then
                MPM = 0
            End If

            ' This clamp runs on every call that gets this far, whichever branch set MPM.
            If MPM > SP Then
                MPM = SP
            End If

        Catch ex As Exception
            Erro = ex.message
        End Try
    End Sub

    Sub Deslizamento_Dinamico(ByVal Liga As Boolean, ByVal SP As Integer, ByVal VR As Integer, ByRef Nada0_Alarme1_Desliga2 As Byte)
        Try
            'valida se esta função deve ser executada
            If PUBLICA.Ciclo_Status_Ligado And Liga And (Config_Int(38) > 0) And Val(Config_Varchar(10)) > 0 Then
                lcont_Retardo_Enrosco_Dinamico.Iniciar()
            Else
                Habilita_Dinamico = False
                lcont_Retardo_Enrosco_Dinamico.Parar()
                lcont_Retardo_Enrosco_Dinamico.Zerar()

                lcont_Ciclo.Parar()
                lcont_Ciclo.Zerar()

                Nada0_Alarme1_Desliga2 = 0
                T_Antes = Config_Int(39)
                T_Atual = Config_Int(39)
                Exit Sub
            End If

            'calcula o limite superior
            'SP menos X% de SP
            'na velocidade acima do limite superior não tera nenhum tipo de acrescimo de tempo
            If Not Habilita_Dinamico AndAlso lcont_Retardo_Enrosco_Dinamico.Segundos > Config_Int(33) Then
                lcont_Retardo_Enrosco_Dinamico.Parar()
                T_Antes = Config_Int(39)
                T_Atual = Config_Int(39)
                Habilita_Dinamico = True
            End If

            If Habilita_Dinamico Then

                'Verifica o limite inferior de deslizamento
                'SP menos X% de SP
                VM = SP - ((SP * Config_Int(38)) / 100)

                'Verifica o limite superior de deslizamento
                'SP menos X% de SP
                'apartir dessa velocidade calcularemos o acrescimo de tempo por volta
                VL = SP - ((SP * Config_Int(37)) / 100)
                DIF = VM - VR
                'calcula o acrescimo de tempo por velocidade
                If VL >= VM Then
                    F = Config_Int(39)
                Else
                    ' F is the time step per speed unit between the two limits. It is Integer, so
                    ' the ratio is rounded. For example, SP 100 with Config_Int(38) 10 and
                    ' Config_Int(37) 30 gives VM 90 and VL 70; with Config_Int(39) 60, F = 60 / 20
                    ' = 3. When VL >= VM the division is skipped, which also avoids a zero
                    ' divisor.
                    F = Config_Int(39) / (VM - VL)
                End If

                'identifica o evento
                'menor que o limite inferior: desliga maquina e zera contador de tempo
                If VR < VL Then

                    lcont_Ciclo.Parar()
                    lcont_Ciclo.Zerar()

                    Nada0_Alarme1_Desliga2 = 2

                    'modifica o tempo antes para reiniciar a contagem
                    T_Antes = Config_Int(39)
                    T_Atual = Config_Int(39)
                Else
                    lcont_Ciclo.Iniciar()

                    ' 0 is the default for this call. The checks below raise it to 1 below VM, or
                    ' to 2 when the time is used up.
                    Nada0_Alarme1_Desliga2 = 0

                    'a cada X segundos acrescenta (ou diminuí) um tempo
                    'entre o limite superior e o limite inferior
                    If lcont_Ciclo.Segundos >= Config_Int(36) Then
                        lcont_Ciclo.Parar()
                        lcont_Ciclo.Zerar()

                        T_Denom_0 = Config_Int(39) - (DIF * F)
                        ' With the numbers above the denominator reaches 0 at VR 70, which is VL.
                        ' A zero or negative denominator uses up the remaining time instead of
                        ' dividing. At or above VM the full time is restored.
                        If VR >= VM Then
                            T_Atual = Config_Int(39)
                        ElseIf T_Denom_0 <= 0 Then
                            T_Atual = 0
                        Else
                            ' Each period of Config_Int(36) seconds takes Config_Int(39) /
                            ' (Config_Int(39) - DIF * F) * Config_Int(36) off the remaining time,
                            ' so a lower speed drains it faster. With the numbers above and
                            ' Config_Int(36) 5, VR 80 gives DIF 10 and removes 60 / 30 * 5 = 10
                            ' per period, while VR 90 removes 5.
                            T_Atual = T_Antes - ((Config_Int(39) / (Config_Int(39) - (DIF * F))) * Config_Int(36))
                        End If

                        T_Antes = T_Atual
                    End If

                    'velocidade de retorno menor que o SP: retorna o tempo
                    If VR < VM Then
                        Nada0_Alarme1_Desliga2 = 1
                        'verifica se "tempo atual" está zerado e ve se já pode desligar a maquina
                        If T_Atual <= 0 Then
                            Nada0_Alarme1_Desliga2 = 2
                        End If
                    End If

                End If
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Sub Deslizamento_Estatico(ByVal Liga As Boolean, ByVal SP As Integer, ByVal VR As Integer, ByRef Alarme_Molinelo_Porcento As Byte,
                           ByRef Desliga_Molinelo As Boolean)

        Try
            'valida estado
            If Not (PUBLICA.Ciclo_Status_Ligado And Liga And (Config_Int(32) > 0) And (Config_Int(38) <= 0)) Or Val(Config_Varchar(10)) = 0 Then
                lcont_Retardo_Molinelo_Erro_Porcento.Parar()
                lcont_Retardo_Molinelo_Erro_Porcento.Zerar()

                lcont_Retardo_Enrosco_Estatico.Parar()
                lcont_Retardo_Enrosco_Estatico.Zerar()

                Alarme_Molinelo_Porcento = 0
                Desliga_Molinelo = False
                Exit Sub
            End If

            'calcula o numero de porcentos que a maquina está da sua velocidade de setpoint

            If SP > 0 Then
                ' This is VR as a share of SP, not a deviation. SP 100 with VR 12 gives 12, which
                ' falls in the 15 branch. An SP of 0 or less counts as 100, so no division
                ' happens.
                Porcent_Do_SP = (100 * VR) / SP
            Else
                Porcent_Do_SP = 100
            End If

            'porcento de erro maior que 15% avisa que deslizamento está comprometido
            If Porcent_Do_SP <= 15 Then

                lcont_Retardo_Molinelo_Erro_Porcento.Parar()
                lcont_Retardo_Molinelo_Erro_Porcento.Zerar()

                lcont_Retardo_Enrosco_Estatico.Iniciar()
                'caso o motor continue  ligado, e o tempo 90% da maquina + retardo de 3 seg foi extrapolado
                If lcont_Retardo_Enrosco_Estatico.Segundos > Config_Int(33) Then
                    lcont_Retardo_Enrosco_Estatico.Parar()
                    Alarme_Molinelo_Porcento = 15
                    Desliga_Molinelo = True
                End If
                'se o porcento de erro ficar > 50% (diferente dos 15%)
                'se o retardo de tempo ("config_int 33") tbm for estorado 
            ElseIf Porcent_Do_SP < Config_Int(32) Then
                Desliga_Molinelo = False

                lcont_Retardo_Enrosco_Estatico.Parar()
                lcont_Retardo_Enrosco_Estatico.Zerar()

                lcont_Retardo_Molinelo_Erro_Porcento.Iniciar()
                If lcont_Retardo_Molinelo_Erro_Porcento.Segundos >= Config_Int(33) Then
                    lcont_Retardo_Molinelo_Erro_Porcento.Parar()
                    Alarme_Molinelo_Porcento = 50
                End If

            Else

                'caso esteja estavel zera o erro
                lcont_Retardo_Molinelo_Erro_Porcento.Parar()
                lcont_Retardo_Molinelo_Erro_Porcento.Zerar()

                lcont_Retardo_Enrosco_Estatico.Parar()
                lcont_Retardo_Enrosco_Estatico.Zerar()

                Alarme_Molinelo_Porcento = 0
                Desliga_Molinelo = False
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
End Class

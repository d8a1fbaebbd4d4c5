' Drives the automatic steam and cooling outputs by time-proportional pulses. SPWM picks heating
' or cooling from the PUBLICA operation flags. While the cycle runs with a positive set point, an
' astable timer triggers on every edge, and each trigger starts a pulse whose length grows with
' the temperature error. The pulse then feeds L_Vapor_Auto or L_Resfria_Auto. Edge memories and
' counters persist between calls, so SPWM works only when called repeatedly.
Imports Padrao
Imports Tingimento_Textil.Modulo_Principal

Public Class C_PWM

    Dim PWM_ASTAVEL As New FB_Astavel
    Dim lCont_Pulso As New FB_Contador(True)
    Dim Controle_Set_Point As New C_Controle_Set_Point
    ''' <summary>
    ''' Times how long no heating or cooling operation is active; after 5 seconds the mode falls
    ''' back to heating.
    ''' </summary>
    Dim lCont_Ret_Aquece_Muda_Passo As New FB_Contador(False)

    Dim Distancia As Double
    Dim Duracao_Pulso_Ini As Double
    Dim Duracao_Pulso As Double
    Dim Pwm_Astavel_Saida As Boolean
    Dim Memoria_Pwm_Astavel_True As Boolean
    Dim Memoria_Pwm_Astavel_FALSE As Boolean
    Dim Astavel_Triger As Boolean
    Dim Pulso As Boolean
    ''' <summary>
    ''' Grows by one every Config_Int(84) triggers to lengthen pulses; reset to 0 on reaching the
    ''' target or leaving the band, and to 1 when the cycle stops.
    ''' </summary>
    Dim Multiplica_Pulso As Integer
    Dim Quant_Pulsos As Integer
    Public Aquece As Boolean
    Public Sem_Operacao As Boolean
    Public L_Vapor_Auto As Boolean
    Public L_Resfria_Auto As Boolean
    Private Sql As String
    Private Erro As String

    Public Sub SPWM()

        'Checagem de operação para resfriar ou aquecer
        If PUBLICA.OPERACAO_Patamar = True Or PUBLICA.OPERACAO_Aquecer = True Or PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece = True Or (PUBLICA.OPERACAO_Gradiente = True And PUBLICA.Operacao_Gradiente_Graus_Tempo >= 0) Then
            Sem_Operacao = False
            Aquece = True
            ' During a hold (Patamar) the mode is heating but GEF.Aquecendo stays false.
            GEF.Aquecendo = Not PUBLICA.OPERACAO_Patamar
            GEF.Resfriando = False
            lCont_Ret_Aquece_Muda_Passo.Parar()
            lCont_Ret_Aquece_Muda_Passo.Zerar()
            PUBLICA.Operacao_Graus_Resfria_Com_Transbordo = 0
        ElseIf PUBLICA.OPERACAO_Resfriar = True Or PUBLICA.OPERACAO_Graus_Por_Tempo_Resfria = True Or PUBLICA.OPERACAO_Resfria_Tempo_Bool = True Or (PUBLICA.OPERACAO_Gradiente = True And PUBLICA.Operacao_Gradiente_Graus_Tempo < 0) Then
            Sem_Operacao = False
            Aquece = False
            GEF.Aquecendo = False
            GEF.Resfriando = True
            lCont_Ret_Aquece_Muda_Passo.Parar()
            lCont_Ret_Aquece_Muda_Passo.Zerar()
        Else
            Sem_Operacao = True
            GEF.Aquecendo = False
            GEF.Resfriando = False
            ' Any active operation stops and zeroes this counter, so the 5 second wait restarts;
            ' until it ends, Aquece keeps its last value.
            lCont_Ret_Aquece_Muda_Passo.Iniciar()
            If lCont_Ret_Aquece_Muda_Passo.Segundos >= 5 Then
                lCont_Ret_Aquece_Muda_Passo.Parar()
                Aquece = True
                PUBLICA.Operacao_Graus_Resfria_Com_Transbordo = 0
            End If
        End If

        ' With the cycle off or no set point, both outputs drop and pulse state restarts with
        ' multiplier 1.
        If PUBLICA.CICLO_STATUS_LIGADO = False Or PUBLICA.Maquina_Graus_Set_Point <= 0 Then
            lCont_Pulso.Parar()
            lCont_Pulso.Zerar()
            L_Vapor_Auto = False
            L_Resfria_Auto = False
            Multiplica_Pulso = 1
            Quant_Pulsos = 0
            Exit Sub
        End If

        PWM_ASTAVEL.SAstavel_Mili_Seg(Pwm_Astavel_Saida, True, Config_Int(86), Config_Int(86), False, 10, False, False, 10, False, 10, False, False)
        Astavel_Triger = False
        If Pwm_Astavel_Saida = True Then
            ' Rising and falling edges both set the trigger, so a pulse starts every
            ' Config_Int(86) ms, not once per full period.
            If Memoria_Pwm_Astavel_True = False Then Astavel_Triger = True
            Memoria_Pwm_Astavel_True = True
            Memoria_Pwm_Astavel_FALSE = False
        Else
            If Memoria_Pwm_Astavel_FALSE = False Then Astavel_Triger = True
            Memoria_Pwm_Astavel_True = False
            Memoria_Pwm_Astavel_FALSE = True
        End If

        If Astavel_Triger Then
            Astavel_Triger = False
            ' Keeps the divisor below from being zero or negative.
            If Config_Int(85) <= 0 Then Config_Int(85) = 1
            Distancia = Math.Abs(PUBLICA.Maquina_Graus_Set_Point - PUBLICA.Maquina_Graus_Atual_Sem_Media_Controle)
            ' Example: set point 80, raw reading 78, Config_Int(85)=2, Config_Int(86)=1000,
            ' Config_Int(83)=20 gives 2/2*1000*20/100 = 200 ms.
            Duracao_Pulso_Ini = (Distancia / Config_Int(85)) * Config_Int(86) * Config_Int(83) / 100
            Quant_Pulsos += 1
            If Quant_Pulsos >= Config_Int(84) Then
                Quant_Pulsos = 0
                Multiplica_Pulso += 1
            End If
            ' Length is base times (1 + multiplier), so with multiplier 1 the 200 ms example
            ' becomes 400 ms; the cap keeps it within one trigger interval.
            Duracao_Pulso = Duracao_Pulso_Ini + Duracao_Pulso_Ini * Multiplica_Pulso
            If Duracao_Pulso > Config_Int(86) Then Duracao_Pulso = Config_Int(86)
            lCont_Pulso.Iniciar()
            Pulso = True
        End If

        If lCont_Pulso.MiliSegundos >= Duracao_Pulso Then
            lCont_Pulso.Parar()
            lCont_Pulso.Zerar()
            Pulso = False
        End If

        ' Stopping uses the averaged reading but switching on uses the raw one, so when they
        ' disagree the Else branch keeps both outputs off.
        If Aquece And PUBLICA.Maquina_Graus_Atual >= PUBLICA.Maquina_Graus_Set_Point Then
            Multiplica_Pulso = 0
            L_Vapor_Auto = False
            L_Resfria_Auto = False
        ElseIf Aquece And PUBLICA.Maquina_Graus_Atual_Sem_Media_Controle < PUBLICA.Maquina_Graus_Set_Point Then
            L_Vapor_Auto = Pulso
            L_Resfria_Auto = False
        ElseIf Aquece = False And PUBLICA.Maquina_Graus_Atual <= PUBLICA.Maquina_Graus_Set_Point Then
            Multiplica_Pulso = 0
            L_Vapor_Auto = False
            L_Resfria_Auto = False
        ElseIf Aquece = False And PUBLICA.Maquina_Graus_Atual_Sem_Media_Controle > PUBLICA.Maquina_Graus_Set_Point Then
            L_Vapor_Auto = False
            L_Resfria_Auto = Pulso
        Else
            Multiplica_Pulso = 0
            L_Vapor_Auto = False
            L_Resfria_Auto = False
        End If

        ' Out-of-range band widths are rewritten to 2 in the shared configuration.
        If Config_Int(85) < 2 Or Config_Int(85) > 50 Then Config_Int(85) = 2

        If Aquece = True Then
            ' Outside the band the output stays fully on; with set point 80 and band 2, steam
            ' stays on below 78.
            If PUBLICA.Maquina_Graus_Atual_Sem_Media_Controle < PUBLICA.Maquina_Graus_Set_Point - Config_Int(85) Then
                Multiplica_Pulso = 0
                L_Vapor_Auto = True
                L_Resfria_Auto = False
            End If
        Else
            If PUBLICA.Maquina_Graus_Atual_Sem_Media_Controle > PUBLICA.Maquina_Graus_Set_Point + Config_Int(85) Then
                Multiplica_Pulso = 0
                L_Vapor_Auto = False
                L_Resfria_Auto = True
            End If
        End If

        ' Standby or a set point zero request overrides everything above and turns both outputs
        ' off.
        If PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Or Controle_Set_Point.Zera_Set_Point = True Then
            Multiplica_Pulso = 0
            L_Vapor_Auto = False
            L_Resfria_Auto = False
        End If

    End Sub

End Class

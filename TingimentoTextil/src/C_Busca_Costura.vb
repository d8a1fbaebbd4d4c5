' Runs a seam search for up to four ropes each time SBusca_Costura is called. It turns the front
' push button and the operation request into the shared Frm_Botao_Busca_Costura flag, picks the
' molinelo outputs that enable ropes 1 and 2, and hands each rope to its own C_Ciclo_Corda
' instance. That instance times laps from the rope's sensor, counts them, raises a lap-time alarm
' and reports a sensor hit while the search is on. C_Busca_Costura latches those hits and, once
' the search is switched off, marks the current program step in tbplc_programa and clears the
' operation.
Imports Padrao

Public Class C_Busca_Costura

    ''' <summary>
    ''' One instance per rope, because each keeps its own counters and edge memories between calls.
    ''' </summary>
    Dim Ciclo_Corda_1 As New C_Ciclo_Corda
    Dim Ciclo_Corda_2 As New C_Ciclo_Corda
    Dim Ciclo_Corda_3 As New C_Ciclo_Corda
    Dim Ciclo_Corda_4 As New C_Ciclo_Corda

    Dim Sql As String
    Dim Erro As String

    Public N_Voltas_Corda_1 As Integer = 0
    Public T_Volta_Anterior_1 As String = "00:00"
    Public N_Voltas_Corda_2 As Integer = 0
    Public T_Volta_Anterior_2 As String = "00:00"
    Public N_Voltas_Corda_3 As Integer = 0
    Public T_Volta_Anterior_3 As String = "00:00"
    Public N_Voltas_Corda_4 As Integer = 0
    Public T_Volta_Anterior_4 As String = "00:00"
    Dim Memoria_Botao_Externo_Apertado As Boolean
    Dim Memoria_Operacao_Busca_Costura As Boolean
    Dim Memoria_Localizou_Corda As Boolean

    Dim Liga_1 As Boolean
    Dim Liga_2 As Boolean

    Public Sub SBusca_Costura()
        'Botões Frontais
        If ED_PROJETO(26) = True And Memoria_Botao_Externo_Apertado = False Then
            ' A rising edge of input 26 toggles the button, so one press turns the search on and
            ' the next turns it off; the memory set below stops a held press from toggling on
            ' every call.
            PUBLICA.Frm_Botao_Busca_Costura = Not PUBLICA.Frm_Botao_Busca_Costura
        End If
        Memoria_Botao_Externo_Apertado = ED_PROJETO(26)

        'Ativa Operação
        If PUBLICA.OPERACAO_BuscaCostura = True And Memoria_Operacao_Busca_Costura = False Then
            ' The request forces the button on only at its rising edge, so the operator can still
            ' switch it off while OPERACAO_BuscaCostura stays true.
            Memoria_Operacao_Busca_Costura = True
            PUBLICA.Frm_Botao_Busca_Costura = True
        End If
        If PUBLICA.OPERACAO_BuscaCostura = False Then Memoria_Operacao_Busca_Costura = False

        'Tingimento RFD Dividido - Porta 1 Liga sempre liga corda da frente - Porta 2 Liga dependendo da divisão
        If Val(Config_Varchar(8)) = 2 And Val(Config_Varchar(9)) = 1 Then
            Liga_1 = PUBLICA.Saida_Molinelo_1_Frente
            Liga_2 = PUBLICA.Saida_Molinelo_1_Frente
        Else
            If Divisao.N_Divisao = 0 Then
                Liga_1 = PUBLICA.Saida_Molinelo_1_Frente
                Liga_2 = PUBLICA.Saida_Molinelo_1_Frente
            Else
                Liga_1 = Config_Boole(27) And PUBLICA.Saida_Molinelo_1_Frente
                Liga_2 = Not Config_Boole(27) And PUBLICA.Saida_Molinelo_2_Frente
            End If
        End If


        ' All ropes share the Config_Int(34) delay, each reads its own input from 22 to 25, and
        ' each writes its own alarm, found flag and lap seconds.
        Ciclo_Corda_1.Ciclo_Corda(Liga_1, Config_Int(34), ED_PROJETO(22), PUBLICA.Alarme_T_Ciclo_Corda_1, PUBLICA.Busca_Costura_Localizou_Corda_1, T_Volta_Anterior_1, N_Voltas_Corda_1, PUBLICA.T_Ciclo_Corda_1_Segundos)
        Ciclo_Corda_2.Ciclo_Corda(Liga_2, Config_Int(34), ED_PROJETO(23), PUBLICA.Alarme_T_Ciclo_Corda_2, PUBLICA.Busca_Costura_Localizou_Corda_2, T_Volta_Anterior_2, N_Voltas_Corda_2, PUBLICA.T_Ciclo_Corda_2_Segundos)
        Ciclo_Corda_3.Ciclo_Corda(PUBLICA.Saida_Molinelo_3_Frente, Config_Int(34), ED_PROJETO(24), PUBLICA.Alarme_T_Ciclo_Corda_3, PUBLICA.Busca_Costura_Localizou_Corda_3, T_Volta_Anterior_3, N_Voltas_Corda_3, PUBLICA.T_Ciclo_Corda_3_Segundos)
        Ciclo_Corda_4.Ciclo_Corda(PUBLICA.Saida_Molinelo_4_Frente, Config_Int(34), ED_PROJETO(25), PUBLICA.Alarme_T_Ciclo_Corda_4, PUBLICA.Busca_Costura_Localizou_Corda_4, T_Volta_Anterior_4, N_Voltas_Corda_4, PUBLICA.T_Ciclo_Corda_4_Segundos)

        'Gera Trigger Se necessário
        If PUBLICA.Busca_Costura_Localizou_Corda_1 Or PUBLICA.Busca_Costura_Localizou_Corda_2 Or PUBLICA.Busca_Costura_Localizou_Corda_3 Or PUBLICA.Busca_Costura_Localizou_Corda_4 Then
            ' Latched because C_Ciclo_Corda clears every found flag once the button is off, and in
            ' that same call the flags are already false, so only this memory carries the hit
            ' forward.
            Memoria_Localizou_Corda = True
        End If

        If Memoria_Localizou_Corda = True And PUBLICA.Frm_Botao_Busca_Costura = False Then
            'Avisa Que Realizou Busca Costura
            Try
                Sql = "UPDATE tbplc_programa SET Boole_7 = 1 WHERE Int_4 = " & PUBLICA.Passo_Atual
                Sql &= " AND Varchar_17 = 'BUSCA COSTURA'"
                BD_Tint.oConn.Execute(Sql)

                IHM.Preenche_Trw_Carregado = True
                ' Cleared only after the update succeeds; on an exception the latch stays set with
                ' the button off, so the update runs again on the next call.
                Memoria_Localizou_Corda = False

            Catch ex As Exception
                Erro = ex.Message
            End Try


            'Reseta Operação
            PUBLICA.OPERACAO_BuscaCostura = False

            ' The operation, the button and all four found flags are cleared whether or not the
            ' update succeeded.
            PUBLICA.Frm_Botao_Busca_Costura = False
            PUBLICA.Busca_Costura_Localizou_Corda_1 = False
            PUBLICA.Busca_Costura_Localizou_Corda_2 = False
            PUBLICA.Busca_Costura_Localizou_Corda_3 = False
            PUBLICA.Busca_Costura_Localizou_Corda_4 = False

        End If

    End Sub

End Class


''' <summary>
''' Tracks one rope from repeated calls on the same instance, keeping its counters and edge memories
''' between calls.
''' </summary>
Public Class C_Ciclo_Corda

    Dim lcont_Retardo_Alarme_Ciclo_Corda As New FB_Contador(False)
    Dim lcont_Busca_Costura_T_Volta As New FB_Contador(False)
    Dim lcont_Retardo_Busca_Costura As New FB_Contador(False)
    Dim Minutos_Segundos As New FB_Formata_HMS

    Dim Sql As String = String.Empty
    Dim Erro As String = String.Empty

    Dim Sensor_Busca_Costura As Boolean = False


    Dim Memoria_Contagem As Boolean = False
    Dim Memoria_Ligou_Ciclo As Boolean = False

    ''' <summary>
    ''' Retardo_Alarme is the lap limit in minutes and also the confirm delay in seconds; the ByRef
    ''' arguments are outputs.
    ''' </summary>
    Public Sub Ciclo_Corda(Liga As Boolean, Retardo_Alarme As Integer, Busca_Costura As Boolean, ByRef Alarme As Boolean, ByRef Localizou_Costura As Boolean, ByRef T_Volta_Anterior As String, ByRef N_Voltas_Corda As Integer, ByRef T_Ciclo_Corda As Integer)

        'Zera Contadores
        If PUBLICA.CICLO_STATUS_LIGADO = True And Memoria_Ligou_Ciclo = False Then
            Memoria_Ligou_Ciclo = True
            T_Volta_Anterior = "00:00"
            N_Voltas_Corda = 0
        End If
        If PUBLICA.CICLO_STATUS_LIGADO = False Then Memoria_Ligou_Ciclo = False


        'Busca Costura
        If PUBLICA.Frm_Botao_Busca_Costura = True And PUBLICA.OPERA_Tem_Busca_Costura = True Then
            ' A hit stays set while the button is on and is cleared once it goes off.
            If Busca_Costura = True Then Localizou_Costura = True
        Else
            Localizou_Costura = False
        End If


        ' When the rope is disabled, all three counters are stopped and zeroed, so timing starts
        ' from zero when it is enabled again.
        If PUBLICA.OPERA_Tem_Busca_Costura = False Or Liga = False Then
            Alarme = False
            Sensor_Busca_Costura = False
            Memoria_Contagem = False

            lcont_Retardo_Alarme_Ciclo_Corda.Parar()
            lcont_Retardo_Alarme_Ciclo_Corda.Zerar()
            lcont_Busca_Costura_T_Volta.Parar()
            lcont_Busca_Costura_T_Volta.Zerar()
            lcont_Retardo_Busca_Costura.Parar()
            lcont_Retardo_Busca_Costura.Zerar()

        Else

            If Busca_Costura = True And Sensor_Busca_Costura = False Then
                Sensor_Busca_Costura = True
                lcont_Retardo_Busca_Costura.Iniciar()
            End If

            ' After 10 s the window closes; a sensor still held high reopens it on the next call,
            ' so a stuck sensor counts one lap about every 10 s.
            If lcont_Retardo_Busca_Costura.Segundos >= 10 Then
                Sensor_Busca_Costura = False
                Memoria_Contagem = False
                lcont_Retardo_Busca_Costura.Parar()
                lcont_Retardo_Busca_Costura.Zerar()
            End If

            lcont_Busca_Costura_T_Volta.Iniciar()
            If lcont_Busca_Costura_T_Volta.Segundos > 600 Then lcont_Busca_Costura_T_Volta.Zerar()

            If Sensor_Busca_Costura = True And Memoria_Contagem = False Then
                Memoria_Contagem = True
                ' Only the first call of a window records the lap, for example 125 s through
                ' FFormata_Segundos_Em_Minutos, adds one to the count and restarts the lap timer.
                T_Volta_Anterior = Minutos_Segundos.FFormata_Segundos_Em_Minutos(CInt(lcont_Busca_Costura_T_Volta.Segundos))
                N_Voltas_Corda += 1
                lcont_Busca_Costura_T_Volta.Zerar()
            End If

            T_Ciclo_Corda = CInt(lcont_Busca_Costura_T_Volta.Segundos)

            ' Example: with Retardo_Alarme = 5, the delay starts once the lap passes 300 s and
            ' Alarme is set 5 s later; a setting of 0 never alarms.
            If T_Ciclo_Corda > (Retardo_Alarme * 60) And Retardo_Alarme > 0 Then
                lcont_Retardo_Alarme_Ciclo_Corda.Iniciar()
                If lcont_Retardo_Alarme_Ciclo_Corda.Segundos >= Retardo_Alarme Then
                    Alarme = True
                    ' Stopped but not zeroed, so Alarme stays true until the else branch clears
                    ' it.
                    lcont_Retardo_Alarme_Ciclo_Corda.Parar()
                End If
            Else
                Alarme = False
                lcont_Retardo_Alarme_Ciclo_Corda.Parar()
                lcont_Retardo_Alarme_Ciclo_Corda.Zerar()
            End If

        End If

    End Sub

End Class

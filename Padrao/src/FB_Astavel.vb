''' <summary>
''' Generates a square wave on SSaida for as long as ELIGA stays True, and relies on being called
''' repeatedly to poll FB_Contador timers that count in 100 ms steps. A short gap (Ret_Contagem) is
''' timed after each edge before the next phase counter starts, so the high phase lasts about
''' Ret_Contagem+ETON and the low phase about Ret_Contagem+ETOFF. Two further outputs copy SSaida
''' after their own delays, and a third is True while SSaida and the second copy differ. All timing
''' state lives in the instance, so each signal needs its own object, and clearing ELIGA resets
''' everything.
''' </summary>
Public Class FB_Astavel
    ''' <summary>
    ''' Every counter is built in millisecond mode, so MiliSegundos only grows by 100 per tick. A
    ''' 250 ms setting is therefore reached at 300.
    ''' </summary>
    Private lcont_TON As New FB_Contador(True)
    Private lcont_TOFF As New FB_Contador(True)
    Private lcont_Ret_TON As New FB_Contador(True)
    Private lcont_Ret_TOFF As New FB_Contador(True)
    ''' <summary>
    ''' These two counters time the delayed copies of SSaida. Each one is zeroed whenever SSaida
    ''' changes level.
    ''' </summary>
    Private lcont_Ret_Saida_1 As New FB_Contador(True)
    Private lcont_Ret_Saida_2 As New FB_Contador(True)

    ''' <summary>
    ''' Stays False until the first phase has timed out, and while it is False every call forces
    ''' SSaida to its starting level. Only the disable branch clears it again.
    ''' </summary>
    Private Iniciado As Boolean
    ''' <summary>
    ''' The ON/OFF pairs remember the level SSaida had on earlier calls, so a delay counter is
    ''' zeroed once per edge rather than on every call.
    ''' </summary>
    Private Memoria_Saida_Ret_1_ON As Boolean
    Private Memoria_Saida_Ret_1_OFF As Boolean
    Private Memoria_Saida_Ret_2_ON As Boolean
    Private Memoria_Saida_Ret_2_OFF As Boolean

    Public Sub SAstavel_Mili_Seg(ByRef SSaida As Boolean, ELIGA As Boolean, ETON As Long, ETOFF As Long,
                        Optional Inicia_Em_True As Boolean = False,
                        Optional Ret_Contagem As Long = 10,
                        Optional ByRef Inicio_TON As Boolean = False,
                        Optional ByRef Inicio_TOFF As Boolean = False,
                        Optional ByRef Ret_Saida_Ret_1 As Long = 10,
                        Optional ByRef Saida_Ret_1 As Boolean = False,
                        Optional ByRef Ret_Saida_Ret_2 As Long = 10,
                        Optional ByRef Saida_Ret_2 As Boolean = False,
                        Optional ByRef Saida_Xor_Saida_Ret_2 As Boolean = False)
        '-----------------------------------------------------------------------------------
        'Esta função cria uma saida online fixa, ou seja varia de acordo com a soma de 
        'Ton+Toff. como cada instancia se torna una para que isso seja possivel cria uma 
        'diferente para cada aplicação
        'Toff <-> Tempo de desliga
        'Ton  <-> Tempo de liga
        'Ton+Toff <-> Tempo total de subida para subida

        'COM ESSA MESMA ROTINA FAZ SAIDAS MTAS VEZES
        If ELIGA = False Then
            ' Disabling drops every output, including the ByRef flags, and stops and zeroes all
            ' six counters. The next enable therefore starts a fresh cycle from the Inicia_Em_True
            ' level.
            SSaida = False

            Saida_Ret_1 = False
            Saida_Ret_2 = False
            Saida_Xor_Saida_Ret_2 = False

            Inicio_TON = False
            Inicio_TOFF = False

            Iniciado = False
            lcont_TON.Parar()
            lcont_TON.Zerar()
            lcont_TOFF.Parar()
            lcont_TOFF.Zerar()

            lcont_Ret_TON.Zerar()
            lcont_Ret_TON.Parar()
            lcont_Ret_TOFF.Zerar()
            lcont_Ret_TOFF.Parar()

            lcont_Ret_Saida_1.Parar()
            lcont_Ret_Saida_1.Zerar()
            lcont_Ret_Saida_2.Parar()
            lcont_Ret_Saida_2.Zerar()
            Exit Sub
        End If

        ' Times of zero or less fall back to 10 ms, which the counters reach at their first 100 ms
        ' tick. Ret_Saida_Ret_1 and Ret_Saida_Ret_2 are not adjusted, and at 0 the delayed outputs
        ' follow SSaida on the same call.
        If ETON <= 0 Then ETON = 10
        If ETOFF <= 0 Then ETOFF = 10
        If Ret_Contagem <= 0 Then Ret_Contagem = 10


        ' Before the first phase ends, the starting level decides which phase counter runs.
        ' Iniciar does not zero the count, so repeated calls keep the same timing going.
        If Inicia_Em_True Then
            If Not Iniciado Then
                SSaida = True
                lcont_TOFF.Parar()
                lcont_TOFF.Zerar()
                lcont_TON.Iniciar()
            End If
        Else
            If Not Iniciado Then
                SSaida = False
                lcont_TON.Parar()
                lcont_TON.Zerar()
                lcont_TOFF.Iniciar()
            End If
        End If

        '--------------ESPERA TOFF PARA FAZER -----------
        If lcont_TOFF.MiliSegundos >= ETOFF Then
            ' The low phase is over: the output goes high and the gap counter starts. TON itself
            ' is not started yet.
            Iniciado = True
            '----- atualiza variaveis de estado intermedirioecifico
            Inicio_TOFF = False
            SSaida = True
            '------ ajusta controladores de tempo de cada estado
            lcont_TOFF.Parar()
            lcont_TOFF.Zerar()
            lcont_Ret_TON.Iniciar()
        End If

        ' The gap after the rising edge ends here, and Inicio_TON then marks that TON is being
        ' timed. For example, with ETON 500 and the default gap of 10, the high phase lasts about
        ' 100+500 = 600 ms.
        If lcont_Ret_TON.MiliSegundos >= Ret_Contagem Then
            Inicio_TON = True

            lcont_Ret_TON.Parar()
            lcont_Ret_TON.Zerar()
            lcont_TON.Iniciar()
        End If
        ' --------------ESPERA TON PARA FAZER ------------
        If lcont_TON.MiliSegundos >= ETON Then
            ' The high phase is over: the output goes low and the gap before TOFF is timed.
            ' Inicio_TOFF turns True once TOFF starts counting in the next block.
            Iniciado = True
            '----- atualiza variaveis de estado intermediário específico
            Inicio_TON = False
            SSaida = False

            '------ ajusta controladores de tempo de cada estado
            lcont_TON.Parar()
            lcont_TON.Zerar()
            lcont_Ret_TOFF.Iniciar()
        End If


        If lcont_Ret_TOFF.MiliSegundos >= Ret_Contagem Then
            Inicio_TOFF = True
            lcont_Ret_TOFF.Parar()
            lcont_Ret_TOFF.Zerar()
            lcont_TOFF.Iniciar()
        End If

        ' On a change of SSaida, copy 1 zeroes its counter once and takes the new level only after
        ' Ret_Saida_Ret_1 ms. A level that lasts less than that never reaches the copy.
        If SSaida Then
            Memoria_Saida_Ret_1_OFF = False
            If Not Memoria_Saida_Ret_1_ON Then
                Memoria_Saida_Ret_1_ON = True
                lcont_Ret_Saida_1.Parar()
                lcont_Ret_Saida_1.Zerar()
            End If

            ' Iniciar runs on every call, so after Parar at the limit the count resumes. Because
            ' it is already past the limit, the copy keeps its level.
            lcont_Ret_Saida_1.Iniciar()
            If lcont_Ret_Saida_1.MiliSegundos >= Ret_Saida_Ret_1 Then
                lcont_Ret_Saida_1.Parar()
                Saida_Ret_1 = True
            End If
        Else
            Memoria_Saida_Ret_1_ON = False
            If Not Memoria_Saida_Ret_1_OFF Then
                Memoria_Saida_Ret_1_OFF = True
                lcont_Ret_Saida_1.Parar()
                lcont_Ret_Saida_1.Zerar()
            End If

            lcont_Ret_Saida_1.Iniciar()
            If lcont_Ret_Saida_1.MiliSegundos >= Ret_Saida_Ret_1 Then
                lcont_Ret_Saida_1.Parar()
                Saida_Ret_1 = False
            End If
        End If


        ' Copy 2 uses the same scheme as copy 1, with its own counter, memories and delay.
        If SSaida Then
            Memoria_Saida_Ret_2_OFF = False
            If Not Memoria_Saida_Ret_2_ON Then
                Memoria_Saida_Ret_2_ON = True
                lcont_Ret_Saida_2.Parar()
                lcont_Ret_Saida_2.Zerar()
            End If

            lcont_Ret_Saida_2.Iniciar()
            If lcont_Ret_Saida_2.MiliSegundos >= Ret_Saida_Ret_2 Then
                lcont_Ret_Saida_2.Parar()
                Saida_Ret_2 = True
            End If
        Else
            Memoria_Saida_Ret_2_ON = False
            If Not Memoria_Saida_Ret_2_OFF Then
                Memoria_Saida_Ret_2_OFF = True
                lcont_Ret_Saida_2.Parar()
                lcont_Ret_Saida_2.Zerar()
            End If

            lcont_Ret_Saida_2.Iniciar()
            If lcont_Ret_Saida_2.MiliSegundos >= Ret_Saida_Ret_2 Then
                lcont_Ret_Saida_2.Parar()
                Saida_Ret_2 = False
            End If
        End If

        ' For example, with Ret_Saida_Ret_2 = 200 this is True for about the first 200 ms after
        ' each rising edge and each falling edge of SSaida.
        Saida_Xor_Saida_Ret_2 = SSaida Xor Saida_Ret_2 ' utiliza para rtente distade produtos e temperaturas quentes, tipo FUC, fornos etc
        '----------------------------------
    End Sub
End Class

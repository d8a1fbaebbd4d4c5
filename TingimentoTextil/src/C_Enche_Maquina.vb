''' <summary>
''' Drives the machine's fill valve output on every call, using one of two paths chosen by a
''' configuration string. The "Malha" path derives level flags from an analog input or digital
''' inputs, counts fill operations per cycle, computes the litres to fill and stops the fill once
''' volume or working level is reached. The other path either delegates to Enche_Fio_SNA or converts
''' the analog level to centimetres and latches a working-level flag. Both paths publish results
''' through PUBLICA and Alarme and mark the current program step done with a SQL update. Edge
''' memories and counters keep state between calls, so timing logic only works when the method is
''' called repeatedly.
''' </summary>
Public Class C_Enche_Maquina
    ''' <summary>
    ''' Counter for the fill-failure alarm; it runs while a fill is requested and not paused,
    ''' waiting or blocked, and raises Alarme(47) after Config_Int(96) seconds.
    ''' </summary>
    Dim lcont_T_Falha_Enche As New Padrao.FB_Contador(False)
    Dim lcont_Ret_Niv_Max_Maquina As New Padrao.FB_Contador(False)
    Dim lcont_Ret_Niv_Trabalho As New Padrao.FB_Contador(False)
    ''' <summary>
    ''' Edge memory so Numero_Enche_Maquina_No_Ciclo increments once per rising edge of
    ''' OPERACAO_Enche_Maquina, not on every call.
    ''' </summary>
    Dim Memoria_Enche_Maquina As Boolean
    Dim Finaliza_Operacao As Boolean
    Dim Malha_Nivel_Trabalho As Boolean
    Dim Malha_Nivel_Maximo As Boolean
    Dim Malha_Nivel_Minimo As Boolean
    ''' <summary>
    ''' Volume seen on the previous call; only increases between calls are added to
    ''' Maquina_Volume_Total_Litros.
    ''' </summary>
    Dim Volume_Anterior As Integer
    Dim lcont_completa_Primeiro_Nivel As New Padrao.FB_Contador(False)
    Dim lcont_Ret_Nivel_Trabalho As New Padrao.FB_Contador(False)
    Dim lCont_Nivel_Baixo_Ciclo_Ligado As New Padrao.FB_Contador(False)
    Public Enche_Maq_Rede_Manual As Boolean
    Public Enche_Maq_Rede_Automatico As Boolean
    Public Completa_Nivel_No_Enche_Maquina As Boolean
    Dim Nivel_Trabalho_Atingido As Boolean
    Dim Memoria_Iniciou_Enche_Pressao_OK As Boolean
    Public Nivel_Enche_Maquina_Passo As Integer
    Dim Rel_Prop As New Padrao.FUN_Rel_Prop
    Public Numero_Enche_Maquina_No_Ciclo As Integer
    Public Enche_Automatico As Boolean
    Public Enche_Manual As Boolean
    Dim Memoria_Ciclo_Ligado As Boolean
    Dim Sql As String
    Dim Erro As String
    ''' <summary>
    ''' Entry point; any exception from either path or the alarm lines is caught and kept only in
    ''' Erro, so a failure leaves outputs as last set.
    ''' </summary>
    Public Sub SEnche_Maquina()
        Try
            ' Exact, case-sensitive string match; any other value, including empty, selects the
            ' yarn path.
            If Config_Varchar(0) = "Malha" Then
                SEnche_Maquina_Malha()
            Else
                SEnche_Maquina_Fio()
            End If


            ' Alarms 48 and 96 are evaluated after the chosen path on every call, so they apply to
            ' both paths whenever filling is requested manually or by the program.
            Alarme(48) = Config_Int(340) > 0 And Not PUBLICA.Valvula_Respiro And (PUBLICA.Frm_Botao_Enche_Maquina = True Or PUBLICA.OPERACAO_Enche_Maquina = True)
            Alarme(96) = (PUBLICA.Frm_Botao_Enche_Maquina = True Or PUBLICA.OPERACAO_Enche_Maquina = True) And PUBLICA.Maquina_Graus_Atual > Config_Int(95)
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Knit-machine fill logic; must run before Alarme(48) and Alarme(96) are computed in
    ''' SEnche_Maquina.
    ''' </summary>
    Private Sub SEnche_Maquina_Malha()
        ' With no cycle running the batch weight, bath ratio and fill count are cleared and the
        ' fill type defaults to "Volume", so each cycle starts from a clean state.
        If PUBLICA.CICLO_STATUS_LIGADO = False Then
            PUBLICA.Peso_Partida = 0
            RETENTIVOS.Enche_Rel_Banho_Partida = 0
            PUBLICA.OPERACAO_Enche_Maquina_Tipo = "Volume"
            Numero_Enche_Maquina_No_Ciclo = 0
        End If

        Numero_Atual(10) = EA_PROJETO(7)
        Valor_Atual(10) = 0

        ' A positive Config_Int(350) means levels come from analog input EA_PROJETO(7) compared
        ' with thresholds 350, 351 and 352; otherwise digital inputs 55 and 59 are used.
        If Config_Int(350) > 0 Then
            If EA_PROJETO(7) >= Config_Int(350) Then Malha_Nivel_Maximo = True Else Malha_Nivel_Maximo = False
            ' The working-level flag only goes true after the input stays at or above threshold
            ' for 3 seconds, but drops immediately when it falls below.
            If EA_PROJETO(7) >= Config_Int(351) Then
                lcont_Ret_Niv_Trabalho.Iniciar()
                If lcont_Ret_Niv_Trabalho.Segundos >= 3 Then
                    lcont_Ret_Niv_Trabalho.Parar()
                    Malha_Nivel_Trabalho = True
                End If
            Else
                lcont_Ret_Niv_Trabalho.Parar()
                lcont_Ret_Niv_Trabalho.Zerar()
                Malha_Nivel_Trabalho = False
            End If
            If EA_PROJETO(7) < Config_Int(352) Then Malha_Nivel_Minimo = True Else Malha_Nivel_Minimo = False
        Else
            ' On the digital path Malha_Nivel_Minimo is never updated and keeps its last value.
            Malha_Nivel_Maximo = ED_PROJETO(55)

            If ED_PROJETO(59) Then
                lcont_Ret_Niv_Trabalho.Iniciar()
                If lcont_Ret_Niv_Trabalho.Segundos >= 3 Then
                    lcont_Ret_Niv_Trabalho.Parar()
                    Malha_Nivel_Trabalho = True
                End If
            Else
                lcont_Ret_Niv_Trabalho.Parar()
                lcont_Ret_Niv_Trabalho.Zerar()
                Malha_Nivel_Trabalho = False
            End If

        End If

        ' Counts a fill only when it starts outside wait and pause; a fill that begins while
        ' paused is counted once the pause ends, provided OPERACAO_Enche_Maquina is still true.
        If PUBLICA.OPERACAO_Enche_Maquina And Not Memoria_Enche_Maquina And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then
            Memoria_Enche_Maquina = True
            Numero_Enche_Maquina_No_Ciclo += 1
        End If

        If PUBLICA.OPERACAO_Enche_Maquina = False Then Memoria_Enche_Maquina = False


        Numero_Atual(9) = Conta_Litros.Conta_Litros_Valor


        ' Adding 1 to the divisor keeps it nonzero when Config_Int(345) is 0. Example: 348 = 1000,
        ' count 499, 345 = 99 gives 1000*499/100 = 4990 litres.
        PUBLICA.Maquina_Volume_Atual_Litros = CInt((Config_Int(348) * Numero_Atual(9)) / (Config_Int(345) + 1))

        Valor_Atual(9) = PUBLICA.Maquina_Volume_Atual_Litros

        ' Absorption factors are forced to at least 1, so a zero or negative retained value can
        ' never null out the target litres.
        If RETENTIVOS.Absorcao_Primeira <= 0 Then RETENTIVOS.Absorcao_Primeira = 1
        If RETENTIVOS.Absorcao_Demais <= 0 Then RETENTIVOS.Absorcao_Demais = 1
        ' "0" or "Volume" uses the recipe volume directly; "Partida" multiplies weight by the
        ' retained bath ratio; any other type uses the PUBLICA bath ratio.
        If PUBLICA.OPERACAO_Enche_Maquina_Tipo = "0" Or
                    PUBLICA.OPERACAO_Enche_Maquina_Tipo = "Volume" Then

            PUBLICA.Litros_Encher = PUBLICA.Enche_Maquina_Volume

        ElseIf PUBLICA.OPERACAO_Enche_Maquina_Tipo = "Partida" Then
            ' The first fill of a cycle, including a count of 0, uses Absorcao_Primeira. Example:
            ' weight 200 kg, ratio 8, absorption 1 gives 1600 litres; later fills use
            ' Absorcao_Demais.
            If Numero_Enche_Maquina_No_Ciclo <= 1 Then
                PUBLICA.Litros_Encher = PUBLICA.Peso_Partida * RETENTIVOS.Enche_Rel_Banho_Partida * RETENTIVOS.Absorcao_Primeira
            Else
                PUBLICA.Litros_Encher = PUBLICA.Peso_Partida * RETENTIVOS.Enche_Rel_Banho_Partida * RETENTIVOS.Absorcao_Demais
            End If
        Else

            If Numero_Enche_Maquina_No_Ciclo <= 1 Then
                PUBLICA.Litros_Encher = PUBLICA.Peso_Partida * PUBLICA.Enche_Maquina_Rel_Banho * RETENTIVOS.Absorcao_Primeira
            Else
                PUBLICA.Litros_Encher = PUBLICA.Peso_Partida * PUBLICA.Enche_Maquina_Rel_Banho * RETENTIVOS.Absorcao_Demais
            End If
        End If

        ' The manual fill button is cancelled while a cycle runs outside waiting, or during
        ' continuous washing.
        If (PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False) Or PUBLICA.Frm_Botao_Lavagem_Continua = True Then PUBLICA.Frm_Botao_Enche_Maquina = False

        ' Only increases are totalled, and only once the previous reading exceeds 10 litres.
        ' Example: 50 then 80 adds 30, a drop to 60 adds nothing, and 5 then 40 is skipped.
        If Volume_Anterior <> PUBLICA.Maquina_Volume_Atual_Litros And Volume_Anterior > 10 Then
            If PUBLICA.Maquina_Volume_Atual_Litros - Volume_Anterior > 0 Then
                PUBLICA.Maquina_Volume_Total_Litros += PUBLICA.Maquina_Volume_Atual_Litros - Volume_Anterior
            End If
        End If
        Volume_Anterior = PUBLICA.Maquina_Volume_Atual_Litros

        ' On the rising edge of the cycle the total is reset; this runs after the accumulation
        ' above, so the first increment of a new cycle is discarded.
        If PUBLICA.CICLO_STATUS_LIGADO = True And Memoria_Ciclo_Ligado = False Then
            PUBLICA.Frm_Botao_Enche_Maquina = False
            PUBLICA.Maquina_Volume_Total_Litros = 0
            Memoria_Ciclo_Ligado = True
        End If
        If PUBLICA.CICLO_STATUS_LIGADO = False Then Memoria_Ciclo_Ligado = False

        ' Completion is checked only while a fill is requested; otherwise alarm 47, the finish
        ' flag and the failure counter are reset.
        If PUBLICA.OPERACAO_Enche_Maquina = True Then
            ' With a positive Config_Int(345) the stop condition is litres reached; automatic
            ' filling is also held off while Maquina_Graus_Atual is at or above Config_Int(95).
            If Config_Int(345) > 0 Then
                If PUBLICA.Maquina_Volume_Atual_Litros < PUBLICA.Litros_Encher Then
                    Enche_Automatico = PUBLICA.Maquina_Graus_Atual < Config_Int(95)
                Else
                    Enche_Automatico = False
                    Finaliza_Operacao = True

                End If

            Else

                ' Without a flow count, the fill stops on the debounced working-level flag
                ' instead.
                If Malha_Nivel_Trabalho Then
                    Enche_Automatico = False
                    Finaliza_Operacao = True
                Else
                    Enche_Automatico = True
                End If

            End If


            ' Pause, wait, or a GEF block enabled by Config_Boole(36) cancels automatic filling
            ' and resets the failure counter, so waiting time is not counted as failure.
            If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True Or
            PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Or
           (GEF.Enche_Maquina_Bloqueia = True And Config_Boole(36)) Then
                lcont_T_Falha_Enche.Parar()
                lcont_T_Falha_Enche.Zerar()
                Enche_Automatico = False
            Else
                lcont_T_Falha_Enche.Iniciar()
            End If
            ' The counter is stopped but not cleared once alarm 47 fires, so the alarm holds until
            ' the operation ends.
            If lcont_T_Falha_Enche.Segundos > Config_Int(96) Then
                Alarme(47) = True
                lcont_T_Falha_Enche.Parar()
            End If
        Else
            Alarme(47) = False
            Finaliza_Operacao = False
            Enche_Automatico = False
            lcont_T_Falha_Enche.Parar()
            lcont_T_Falha_Enche.Zerar()
        End If

        ' Finishing drops OPERACAO_Enche_Maquina and flags the step done in tbplc_programa. The
        ' next call then clears Finaliza_Operacao through the else branch above, so the update
        ' runs once per completion.
        If Finaliza_Operacao Then
            '23/10/2017
            Molinelos.Liga_No_Enche_Maquina = True
            PUBLICA.OPERACAO_Enche_Maquina = False
            Try
                ' Matches the step by Passo_Atual and the literal step name; a database failure is
                ' only stored in Erro and the operation still ends.
                Sql = ("UPDATE tbplc_programa SET Boole_7 = 1 WHERE Int_4 = ") & PUBLICA.Passo_Atual & " AND Varchar_17 = 'ENCHE MAQUINA';"

                BD_Tint.oConn.Execute(Sql)
                IHM.Preenche_Trw_Carregado = True
            Catch ex As Exception
                Erro = ex.Message
            End Try
        End If


        ' Maximum level must persist for 5 seconds during a fill before alarm 46 is raised; it
        ' clears as soon as either condition drops.
        If Malha_Nivel_Maximo And PUBLICA.OPERACAO_Enche_Maquina Then
            lcont_Ret_Niv_Max_Maquina.Iniciar()
            If lcont_Ret_Niv_Max_Maquina.Segundos >= 5 Then
                lcont_Ret_Niv_Max_Maquina.Parar()
                Alarme(46) = True
            End If
        Else
            lcont_Ret_Niv_Max_Maquina.Parar()
            lcont_Ret_Niv_Max_Maquina.Zerar()
            Alarme(46) = False
        End If

        ' The output follows the manual button or automatic fill, then is forced off by sealed
        ' alarms 46 or 49, a closed respiro valve or a false ED_PROJETO(1), which also cancels the
        ' button.
        PUBLICA.Liga_Enche_Maquina = PUBLICA.Frm_Botao_Enche_Maquina Or Enche_Automatico
        If Alarme_Selo(46) Or PUBLICA.Valvula_Respiro = False Or ED_PROJETO(1) = False Or Alarme_Selo(49) Then
            PUBLICA.Liga_Enche_Maquina = False
            PUBLICA.Frm_Botao_Enche_Maquina = False
        End If

    End Sub
    ''' <summary>
    ''' A positive Config_Int(368) selects the analog-level yarn logic; otherwise control passes
    ''' entirely to Enche_Fio_SNA.
    ''' </summary>
    Private Sub SEnche_Maquina_Fio()
        If Config_Int(368) > 0 Then
            SEnche_Maquina_Fio_Com_Nivel_Analogico()
        Else

            Enche_Fio_SNA.SEF_SNA()
        End If
    End Sub
    ''' <summary>
    ''' Yarn fill using an analog level scaled to centimetres; a working-level flag is debounced and
    ''' then latched after the first fill.
    ''' </summary>
    Private Sub SEnche_Maquina_Fio_Com_Nivel_Analogico()
        Dim centimetro As Integer

        ' Scales input EA_PROJETO(7) through Rel_Prop.FRP using the four configured range values;
        ' Config_Int(366) is then subtracted as an offset.
        centimetro = Rel_Prop.FRP(Config_Int(367), Config_Int(365), Config_Int(369), Config_Int(368), EA_PROJETO(7), False)
        PUBLICA.Centimetros_Atual_Maquina = centimetro - Config_Int(366)

        Numero_Atual(13) = EA_PROJETO(7)
        Valor_Atual(13) = PUBLICA.Centimetros_Atual_Maquina
        SAlarmes_Nível()

        ' Levels 1 to 8 map to thresholds Config_Int(116) to Config_Int(123). Once
        ' Memoria_Primeiro_Enchimento is set, falling below the threshold no longer clears the
        ' flag; any other level clears it.
        Select Case PUBLICA.Partida_Nivel_Enchimento

            Case 8
                If PUBLICA.Centimetros_Atual_Maquina >= Config_Int(123) Then
                    Nivel_Trabalho_Atingido = True
                Else
                    If PUBLICA.Memoria_Primeiro_Enchimento = False Then Nivel_Trabalho_Atingido = False
                End If

            Case 7

                If PUBLICA.Centimetros_Atual_Maquina >= Config_Int(122) Then
                    Nivel_Trabalho_Atingido = True
                Else
                    If PUBLICA.Memoria_Primeiro_Enchimento = False Then Nivel_Trabalho_Atingido = False
                End If
            Case 6

                If PUBLICA.Centimetros_Atual_Maquina >= Config_Int(121) Then
                    Nivel_Trabalho_Atingido = True
                Else
                    If PUBLICA.Memoria_Primeiro_Enchimento = False Then Nivel_Trabalho_Atingido = False
                End If
            Case 5

                If PUBLICA.Centimetros_Atual_Maquina >= Config_Int(120) Then
                    Nivel_Trabalho_Atingido = True
                Else
                    If PUBLICA.Memoria_Primeiro_Enchimento = False Then Nivel_Trabalho_Atingido = False
                End If
            Case 4

                If PUBLICA.Centimetros_Atual_Maquina >= Config_Int(119) Then
                    Nivel_Trabalho_Atingido = True
                Else
                    If PUBLICA.Memoria_Primeiro_Enchimento = False Then Nivel_Trabalho_Atingido = False
                End If
            Case 3

                If PUBLICA.Centimetros_Atual_Maquina >= Config_Int(118) Then
                    Nivel_Trabalho_Atingido = True
                Else
                    If PUBLICA.Memoria_Primeiro_Enchimento = False Then Nivel_Trabalho_Atingido = False
                End If
            Case 2

                If PUBLICA.Centimetros_Atual_Maquina >= Config_Int(117) Then
                    Nivel_Trabalho_Atingido = True
                Else
                    If PUBLICA.Memoria_Primeiro_Enchimento = False Then Nivel_Trabalho_Atingido = False
                End If
            Case 1

                If PUBLICA.Centimetros_Atual_Maquina >= Config_Int(116) Then
                    Nivel_Trabalho_Atingido = True
                Else
                    If PUBLICA.Memoria_Primeiro_Enchimento = False Then Nivel_Trabalho_Atingido = False
                End If
            Case Else
                Nivel_Trabalho_Atingido = False
        End Select

        ' Cycle off or draining always clears the flag, overriding the latch above.
        If PUBLICA.CICLO_STATUS_LIGADO = False Or PUBLICA.Liga_Descarga_Maquina = True Then Nivel_Trabalho_Atingido = False

        ' PUBLICA.Maquina_Nivel_De_Trabalho becomes true only after the flag holds for
        ' Config_Int(44) seconds, and clears immediately when it drops.
        If Nivel_Trabalho_Atingido = True Then
            lcont_Ret_Nivel_Trabalho.Iniciar()
            If lcont_Ret_Nivel_Trabalho.Segundos >= Config_Int(44) Then
                PUBLICA.Maquina_Nivel_De_Trabalho = True
                lcont_Ret_Nivel_Trabalho.Parar()
            End If
        Else
                PUBLICA.Maquina_Nivel_De_Trabalho = False
                lcont_Ret_Nivel_Trabalho.Parar()
                lcont_Ret_Nivel_Trabalho.Zerar()

        End If


        ' Memoria_Fio is set once the level number reaches the recipe level and cleared while
        ' draining.
        If PUBLICA.Nivel_Atual_Maquina >= PUBLICA.Partida_Nivel_Enchimento And
            PUBLICA.Enche_Maquina_Memoria_Fio = False Then PUBLICA.Enche_Maquina_Memoria_Fio = True
        If PUBLICA.Liga_Descarga_Maquina Then PUBLICA.Enche_Maquina_Memoria_Fio = False


        If (PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False) Then PUBLICA.Frm_Botao_Enche_Maquina = False

        ' Manual filling is allowed only up to the level-8 threshold; above it the button is
        ' cancelled.
        If PUBLICA.Frm_Botao_Enche_Maquina = True And PUBLICA.Centimetros_Atual_Maquina <= Config_Int(123) Then
            Enche_Maq_Rede_Manual = True
        Else
            Enche_Maq_Rede_Manual = False
            PUBLICA.Frm_Botao_Enche_Maquina = False
        End If
        ' On first reaching working level during a fill, a 180-second completion period starts;
        ' the latch is set only if working level still holds when it ends.
        If (PUBLICA.OPERACAO_Enche_Maquina = True Or PUBLICA.Tq_Auxiliar_Transferencia_Enche_Maquina_Rede = True) And PUBLICA.Maquina_Nivel_De_Trabalho = True And PUBLICA.Memoria_Primeiro_Enchimento = False Then
            lcont_completa_Primeiro_Nivel.Iniciar()
            Completa_Nivel_No_Enche_Maquina = True

        End If
        If lcont_completa_Primeiro_Nivel.Segundos >= 180 Then
            lcont_completa_Primeiro_Nivel.Parar()
            If PUBLICA.Maquina_Nivel_De_Trabalho = True Then
                PUBLICA.Memoria_Primeiro_Enchimento = True
            End If
            lcont_completa_Primeiro_Nivel.Zerar()
        End If
        ' While latched and at working level, the step is marked done and IHM is told to refresh;
        ' the fill request itself is not cleared here.
        If PUBLICA.OPERACAO_Enche_Maquina = True And PUBLICA.Maquina_Nivel_De_Trabalho And PUBLICA.Memoria_Primeiro_Enchimento Then
            Try
                Sql = "UPDATE tbplc_programa SET Boole_7 = 1 WHERE Int_4 = " & PUBLICA.Passo_Atual & " AND Varchar_17 = 'ENCHE MAQUINA'"
                BD_Tint.oConn.Execute(Sql)
                IHM.Preenche_Trw_Carregado = True
            Catch ex As Exception
                Erro = ex.Message
            End Try
            Completa_Nivel_No_Enche_Maquina = False
        End If
        ' Stopping the cycle resets the completion counter, the latch and the completion flag, so
        ' the next cycle repeats the first-fill sequence.
        If PUBLICA.CICLO_STATUS_LIGADO = False Then
            lcont_completa_Primeiro_Nivel.Parar()
            lcont_completa_Primeiro_Nivel.Zerar()
            PUBLICA.Memoria_Primeiro_Enchimento = False
            Completa_Nivel_No_Enche_Maquina = False
        End If

        ' Automatic filling runs for a program fill or an auxiliary-tank transfer until working
        ' level is reached.
        If (PUBLICA.OPERACAO_Enche_Maquina = True Or PUBLICA.Tq_Auxiliar_Transferencia_Enche_Maquina_Rede = True) And PUBLICA.Maquina_Nivel_De_Trabalho = False Then
            Enche_Maq_Rede_Automatico = True
        Else
            Enche_Maq_Rede_Automatico = False

        End If

        If PUBLICA.OPERACAO_Enche_Maquina = False Then Completa_Nivel_No_Enche_Maquina = False

        ' Either fill request turns the valve on only with pressure at or below 0.1 and
        ' ED_PROJETO(0) true.
        If (Enche_Maq_Rede_Manual = True Or Enche_Maq_Rede_Automatico = True) And PUBLICA.Pressao_Atual_Maquina <= 0.1 And ED_PROJETO(0) = True Then
            PUBLICA.Liga_Enche_Maquina = True

        Else
            PUBLICA.Liga_Enche_Maquina = False
        End If

    End Sub
    ''' <summary>
    ''' Level alarms for the analog yarn path; exceptions are stored in Erro.
    ''' </summary>
    Private Sub SAlarmes_Nível()
        Dim lvolume_atual As Integer
        Try
            Alarme(31) = PUBLICA.Centimetros_Atual_Maquina >= 5 And PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado = False

            ' Picks the same level thresholds as the Select Case; for any level outside 1 to 8,
            ' lvolume_atual stays 0.
            If PUBLICA.Partida_Nivel_Enchimento = 1 Then
                lvolume_atual = Config_Int(116)
            ElseIf PUBLICA.Partida_Nivel_Enchimento = 2 Then
                lvolume_atual = Config_Int(117)
            ElseIf PUBLICA.Partida_Nivel_Enchimento = 3 Then
                lvolume_atual = Config_Int(118)
            ElseIf PUBLICA.Partida_Nivel_Enchimento = 4 Then
                lvolume_atual = Config_Int(119)
            ElseIf PUBLICA.Partida_Nivel_Enchimento = 5 Then
                lvolume_atual = Config_Int(120)
            ElseIf PUBLICA.Partida_Nivel_Enchimento = 6 Then
                lvolume_atual = Config_Int(121)
            ElseIf PUBLICA.Partida_Nivel_Enchimento = 7 Then
                lvolume_atual = Config_Int(122)
            ElseIf PUBLICA.Partida_Nivel_Enchimento = 8 Then
                lvolume_atual = Config_Int(123)
            End If

            ' Low-level alarm 25 needs the level to stay below target minus the Config_Int(124)
            ' margin for over 30 seconds during a running cycle. Example: target 120, margin 10
            ' means below 110.
            If PUBLICA.Centimetros_Atual_Maquina < lvolume_atual - Config_Int(124) And PUBLICA.Valvula_Respiro = False And PUBLICA.CICLO_STATUS_LIGADO And PUBLICA.Enche_Maquina_Memoria Then
                lCont_Nivel_Baixo_Ciclo_Ligado.Iniciar()
                If lCont_Nivel_Baixo_Ciclo_Ligado.Segundos > 30 Then
                    Alarme(25) = True
                    lCont_Nivel_Baixo_Ciclo_Ligado.Parar()
                Else
                    Alarme(25) = False

                End If
            Else
                Alarme(25) = False
                lCont_Nivel_Baixo_Ciclo_Ligado.Parar()
                lCont_Nivel_Baixo_Ciclo_Ligado.Zerar()
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub


End Class

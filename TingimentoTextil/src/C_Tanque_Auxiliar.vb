''' <summary>
''' Runs one scan of the auxiliary tank's control logic: filling, heating, transfer to the machine
''' or to drain, bath return, transfer from the two dosers, agitation, drain, and the related
''' alarms. STanque_Auxiliar is the only public entry point and calls the private routines in a
''' fixed order, choosing the analog level or fixed level routines by Config_Int(370). The routines
''' share state through the PUBLICA flags, the Frm_Botao operator buttons and this instance's
''' latches and counters, and each routine ends by setting one or more valve or output flags. When a
''' recipe step finishes, it is marked in tbplc_programa by setting Boole_7=1 on the row for the
''' current step and operation label, and IHM.Preenche_Trw_Carregado is raised.
''' </summary>
Public Class C_Tanque_Auxiliar
    ''' <summary>
    ''' Converts a raw analog input into engineering units through FRP, with the range taken from
    ''' four configuration values; it is used for the level in centimetres and for the temperature.
    ''' </summary>
    Dim Rel_Prop As New Padrao.FUN_Rel_Prop
    ''' <summary>
    ''' Keeps the running average for the temperature input between scans, so it must stay one
    ''' instance for the life of the class.
    ''' </summary>
    Dim Media_PT100_Tanque_Auxiliar As New Padrao.FB_Medias_Analogicas
    ''' <summary>
    ''' Each FB_Contador is a delay timer owned by a single routine: it is started while its
    ''' condition holds, its Segundos value is compared with a configured number of seconds, and it
    ''' is stopped and zeroed when the condition drops.
    ''' </summary>
    Dim lcont_Ret_Desl_Transf_Maq_Normal_Manual As New Padrao.FB_Contador(False)
    Dim lcont_Ret_Desl_Transf_Maq_JogaFora_Manual As New Padrao.FB_Contador(False)
    Dim lcont_Ret_Desl_Transf_Maq_Automatico As New Padrao.FB_Contador(False)
    Dim lcont_Ret_Descarga_Maq_Transf_JogaFora_Automatico As New Padrao.FB_Contador(False)
    Dim lcont_TMax_Transferencia As New Padrao.FB_Contador(False)
    Dim lcont_Ret_Tq_Auxiliar_Cheio_Automatico As New Padrao.FB_Contador(False)
    Dim lcont_Ret_Tq_Auxiliar_Nivel_Maximo As New Padrao.FB_Contador(False)
    Dim lcont_Reativa_Tanque_Auxilar As New Padrao.FB_Contador(False)
    Dim Astavel_Vapor As New Padrao.FB_Astavel
    Dim TanqueAuxiliar_Vapor_Manual As Boolean
    Dim TanqueAuxiliar_Enche_Manual As Boolean
    Dim TanqueAuxiliar_Enche_Automatico As Boolean
    ''' <summary>
    ''' Ensures the transfer warning panel is shown only once per cycle; it is reset when the cycle
    ''' stops.
    ''' </summary>
    Dim memoria_JaMostrou_Painel_Tanque_Auxiliar As Boolean
    Dim memoria_iniciou_transferencia_sp_graus_tqa As Boolean
    Dim memoria_alarme_tq_auxiliar As Boolean
    Dim Saida_Astavel_Vapor As Boolean
    Dim Vapor_Automatico_Liga_Direto As Boolean
    Dim Memoria_Temperatura_OK As Boolean
    Dim Memoria_Ligou_Agitador_Tq_Auxiliar As Boolean
    Dim Memoria_Ciclo_Ligado_Descarga_Tq_Auxiliar As Boolean
    Dim Memoria_Final_Transfere_Jogando_Fora As Boolean
    Dim Liga_Astavel_Vapor As Boolean
    ''' <summary>
    ''' Latch set once the machine pressure is zero or below and seal alarm 39 is clear, and held
    ''' until every transfer request is gone, so a later rise in pressure does not close a transfer
    ''' that is already running.
    ''' </summary>
    Dim Memoria_Pode_Transferir As Boolean
    Dim Tq_Auxiliar_Cheio_Automatico As Boolean
    ''' <summary>
    ''' Latched true when the tank reaches the heating setpoint, or when no setpoint is given. Only
    ''' Vapor_Tanque_Auxiliar clears it, when it takes a new heating operation, so the fixed-level
    ''' transfer waits for the temperature again.
    ''' </summary>
    Dim Memoria_Graus_OK As Boolean
    ''' <summary>
    ''' Keeps the fill step from being written to the database more than once while
    ''' OPERACAO_Tq_Auxiliar_Enche stays true.
    ''' </summary>
    Public Memoria_Escreve_No_Banco_Final_Operacao_Enche_tq As Boolean
    Public Alarme_Graus_Tq_Auxiliar_Nivel_Fixo As Boolean
    Public Transferencia_Com_Pressao As Boolean
    Dim lcont_Ret_Desl_Transf_Dos1_Manual As New Padrao.FB_Contador(False)
    Dim lcont_Ret_Desl_Transf_Dos1_Automatico_1 As New Padrao.FB_Contador(False)
    Dim lcont_Ret_Desl_Transf_Dos1_Automatico_2 As New Padrao.FB_Contador(False)
    Dim lcont_Ret_Desl_Transf_Dos1_Automatico_3 As New Padrao.FB_Contador(False)
    ''' <summary>
    ''' Stage latches for the automatic transfer from doser 1. They are set in order 1 to 4 as the
    ''' doser empties, refills, empties and refills again, and they are all cleared when the doser
    ''' operation ends.
    ''' </summary>
    Dim memoria_dos1_1 As Boolean
    Dim memoria_dos1_2 As Boolean
    Dim memoria_dos1_3 As Boolean
    Dim memoria_dos1_4 As Boolean
    Dim lcont_Ret_Desl_Transf_Dos2_Manual As New Padrao.FB_Contador(False)
    Dim lcont_Ret_Desl_Transf_Dos2_Automatico_1 As New Padrao.FB_Contador(False)
    Dim lcont_Ret_Desl_Transf_Dos2_Automatico_2 As New Padrao.FB_Contador(False)
    Dim lcont_Ret_Desl_Transf_Dos2_Automatico_3 As New Padrao.FB_Contador(False)
    Dim memoria_dos2_1 As Boolean
    Dim memoria_dos2_2 As Boolean
    Dim memoria_dos2_3 As Boolean
    Dim memoria_dos2_4 As Boolean
    ''' <summary>
    ''' Sql holds the statement being built; Erro keeps the message of the last failed database
    ''' update, and the scan continues after a failure.
    ''' </summary>
    Dim Sql As String
    Dim Erro As String
    Sub STanque_Auxiliar()
        ' A value above zero in Config_Int(370) means the tank has an analog level sensor;
        ' otherwise only the fixed maximum level input ED_PROJETO(58) is used.
        If Config_Int(370) > 0 Then
            Enche_Tanque_Auxiliar_Nivel_Analogico()
            Transfere_Tq_Para_Maquina_Nivel_Analogico()
        Else
            Enche_Tq_Auxiliar_Nivel_Fixo()
            Transfere_Tq_Para_Maquina_Nivel_Fixo()
        End If
        ' The bath return runs after the transfer routines, so they see the
        ' Tq_Auxiliar_Manual_Retorno_Banho value from the previous scan, while the return routine
        ' sees this scan's level.
        Retorno_Banho_Tanque_Auxiliar()
        If PUBLICA.OPERA_Tq_Auxiliar_Transfere_Dosadores = True Then
            Transfere_Dosadores_Para_Tq_Auxiliar()
        End If
        If Config_Boole(21) = True Then
            Agitador()
        End If
        ' The steam routine is the only place where Tq_Auxiliar_Graus_Atual is updated, so with
        ' Config_Int(328) at zero the temperature stays at its last value and the heating setpoint
        ' is not cleared here.
        Descarga_Tanque_Auxiliar()
        If Config_Int(328) > 0 Then
            Vapor_Tanque_Auxiliar()
        End If
        If PUBLICA.OPERA_Tem_Tq_Auxiliar = True Then
            ' Re-arms the tank alarm: while the panel stays visible and no alarm is pending, after
            ' Config_Int(137) seconds the alarm is authorized again. For example, with 30 the
            ' operator is reminded every 30 seconds until the panel closes.
            If Config_Int(137) > 0 And IHM.Painel_TQ_Auxiliar_Visivel = True And PUBLICA.Tq_Auxiliar_Alarme_Autoriza = False Then
                lcont_Reativa_Tanque_Auxilar.Iniciar()
                If lcont_Reativa_Tanque_Auxilar.Segundos >= Config_Int(137) Then
                    lcont_Reativa_Tanque_Auxilar.Zerar()
                    PUBLICA.Tq_Auxiliar_Alarme_Autoriza = True
                End If
            Else
                lcont_Reativa_Tanque_Auxilar.Parar()
                lcont_Reativa_Tanque_Auxilar.Zerar()
            End If
            ' Alarm 81 is a pulse of one scan: the authorization is consumed as soon as it raises
            ' the alarm, so the next scan clears the alarm unless it is authorized again.
            If PUBLICA.Tq_Auxiliar_Alarme_Autoriza = True Then
                Alarme(81) = True
                PUBLICA.Tq_Auxiliar_Alarme_Autoriza = False
            Else
                Alarme(81) = False
            End If
            ' These assignments are the last ones made in the scan, so in fixed-level mode they
            ' replace the alarm 32 value set by Transfere_Tq_Para_Maquina_Nivel_Fixo.
            Alarme(32) = Transferencia_Com_Pressao
            Alarme(33) = Tanque_Auxiliar.Alarme_Graus_Tq_Auxiliar_Nivel_Fixo
            Alarme(35) = PUBLICA.Tq_Auxiliar_Alarme_Transferencia_Tempo_Maximo
            ' Over-temperature alarm, raised only when the temperature configuration value is
            ' above 10 and the reading is above the limit Config_Int(104).
            Alarme(34) = (Config_Int(328) > 10 And PUBLICA.Tq_Auxiliar_Graus_Atual > Config_Int(104))
        Else
            Alarme(32) = False
            Alarme(33) = False
            Alarme(35) = False
            Alarme(34) = False
        End If
    End Sub
    Private Sub Enche_Tq_Auxiliar_Nivel_Fixo()
        ' Without ED_PROJETO(0) the fill valve is forced closed and the level timer is reset.
        ' Tq_Auxiliar_Nivel_Max_Retardado is left as it was.
        If ED_PROJETO(0) = False Then
            PUBLICA.Tq_Auxiliar_Valvula_Enche = False
            lcont_Ret_Tq_Auxiliar_Nivel_Maximo.Parar()
            lcont_Ret_Tq_Auxiliar_Nivel_Maximo.Zerar()
            Exit Sub
        End If
        ' The maximum level input must stay on for Config_Int(107) seconds before it counts, which
        ' filters splashes; once it drops, the flag clears at once.
        If ED_PROJETO(58) = True Then
            lcont_Ret_Tq_Auxiliar_Nivel_Maximo.Iniciar()
            If lcont_Ret_Tq_Auxiliar_Nivel_Maximo.Segundos >= Config_Int(107) Then
                PUBLICA.Tq_Auxiliar_Nivel_Max_Retardado = True
                lcont_Ret_Tq_Auxiliar_Nivel_Maximo.Parar()
            End If
        Else
            lcont_Ret_Tq_Auxiliar_Nivel_Maximo.Parar()
            lcont_Ret_Tq_Auxiliar_Nivel_Maximo.Zerar()
            PUBLICA.Tq_Auxiliar_Nivel_Max_Retardado = False
        End If
        ' In fixed-level mode the fill valve is open whenever the confirmed maximum level has not
        ' been reached, without any button or recipe operation.
        If PUBLICA.Tq_Auxiliar_Nivel_Max_Retardado = True Then
            PUBLICA.Tq_Auxiliar_Valvula_Enche = False
        Else
            PUBLICA.Tq_Auxiliar_Valvula_Enche = True
        End If
    End Sub
    Private Sub Transfere_Tq_Para_Maquina_Nivel_Fixo()
        ' The manual transfer button is cancelled while the cycle is running and not waiting, when
        ' ED_PROJETO(0) is off, or when the machine has already reached its working level.
        If (PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False) Or ED_PROJETO(0) = False Or PUBLICA.Maquina_Nivel_De_Trabalho = True Then
            PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Normal = False
        End If
        If PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Normal = True And PUBLICA.Maquina_Nivel_De_Trabalho = False Then
            PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = True
        Else
            PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = False
        End If
        ' A setpoint of zero means no heating is required. With a setpoint, alarm 33 stays on
        ' while the tank is below it, and Memoria_Graus_OK latches as soon as the setpoint is
        ' reached.
        If PUBLICA.Passo_Tq_Auxiliar_Aquecimento_Graus > 0 Then
            If PUBLICA.Tq_Auxiliar_Graus_Atual >= PUBLICA.Passo_Tq_Auxiliar_Aquecimento_Graus Then
                Memoria_Graus_OK = True
                Alarme_Graus_Tq_Auxiliar_Nivel_Fixo = False
            Else
                Alarme_Graus_Tq_Auxiliar_Nivel_Fixo = True
            End If
        Else
            Memoria_Graus_OK = True
            Alarme_Graus_Tq_Auxiliar_Nivel_Fixo = False
        End If
        ' The maximum transfer time alarm raises after Config_Int(105) seconds but does not stop
        ' the transfer. The automatic transfer runs until the machine reaches its working level,
        ' then continues for Config_Int(44) more seconds before it ends the operation.
        If PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True And Memoria_Graus_OK = True Then
            lcont_TMax_Transferencia.Iniciar()
            If lcont_TMax_Transferencia.Segundos >= Config_Int(105) Then
                PUBLICA.Tq_Auxiliar_Alarme_Transferencia_Tempo_Maximo = True
            End If
            If PUBLICA.Maquina_Nivel_De_Trabalho = False Then
                PUBLICA.Tq_Auxiliar_Transferencia_Normal_Automatico = True
            Else
                lcont_Ret_Desl_Transf_Maq_Automatico.Iniciar()
                If lcont_Ret_Desl_Transf_Maq_Automatico.Segundos >= Config_Int(44) Then
                    lcont_Ret_Desl_Transf_Maq_Automatico.Parar()
                    PUBLICA.Tq_Auxiliar_Transferencia_Normal_Automatico = False
                    PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = False
                    ' After the bath reaches the machine, the circulation pump speed and the
                    ' inverter curve times are set again before the step is marked as done.
                    Bomba_De_Circulacao.SAcerta_RPM_Bomba_Fio()
                    Bomba_De_Circulacao.Acerta_Tempos_DF_FD_Curva_Inversora()
                    Try
                        Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = "
                        Sql += PUBLICA.Passo_Atual & " AND Varchar_17 = 'TANQUE AUXILIAR PARA A MAQUINA';"
                        BD_Tint.oConn.Execute(Sql)
                        IHM.Preenche_Trw_Carregado = True
                    Catch ex As Exception
                        Erro = ex.Message
                    End Try
                End If
            End If
        Else
            PUBLICA.Tq_Auxiliar_Transferencia_Normal_Automatico = False
            PUBLICA.Tq_Auxiliar_Alarme_Transferencia_Tempo_Maximo = False
            lcont_TMax_Transferencia.Parar()
            lcont_TMax_Transferencia.Zerar()
            lcont_Ret_Desl_Transf_Maq_Automatico.Parar()
            lcont_Ret_Desl_Transf_Maq_Automatico.Zerar()
        End If
        ' A pause or a wait drops the automatic request and restarts the maximum time count, while
        ' OPERACAO_Tq_Auxiliar_Transferencia stays set, so the transfer resumes afterwards.
        If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Then
            PUBLICA.Tq_Auxiliar_Transferencia_Normal_Automatico = False
            lcont_TMax_Transferencia.Parar()
            lcont_TMax_Transferencia.Zerar()
        End If
        If PUBLICA.Pressao_Atual_Maquina <= 0 And Alarme_Selo(39) = False Then
            Memoria_Pode_Transferir = True
        End If
        ' A request made before the pressure latch is set raises alarm 32 and cancels the manual
        ' button; automatic and bath return requests remain and open the valve once the pressure
        ' permits.
        If (PUBLICA.Tq_Auxiliar_Transferencia_Normal_Automatico = True Or PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = True Or PUBLICA.Tq_Auxiliar_Manual_Retorno_Banho = True) And Memoria_Pode_Transferir = False Then
            Alarme(32) = True
            PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Normal = False
        Else
            Alarme(32) = False
        End If
        ' Clearing the latch here, once no request is left, makes every new transfer check the
        ' pressure again.
        If PUBLICA.Tq_Auxiliar_Transferencia_Normal_Automatico = False And PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = False And PUBLICA.Tq_Auxiliar_Manual_Retorno_Banho = False Then
            Memoria_Pode_Transferir = False
        End If
        If (PUBLICA.Tq_Auxiliar_Transferencia_Normal_Automatico = True Or PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = True Or PUBLICA.Tq_Auxiliar_Manual_Retorno_Banho = True) And Memoria_Pode_Transferir = True Then
            PUBLICA.Tq_Auxiliar_Valvula_Transf_Maquina = True
        Else
            PUBLICA.Tq_Auxiliar_Valvula_Transf_Maquina = False
        End If
    End Sub
    Private Sub Retorno_Banho_Tanque_Auxiliar()
        ' Tank fullness comes from the centimetre reading against the highest level,
        ' Config_Int(115), in analog mode, and from the confirmed maximum level input in fixed
        ' mode.
        Dim Pressao_Positiva As Boolean = (PUBLICA.Pressao_Atual_Maquina > 0)
        Dim Tanque_Nao_Cheio As Boolean
        If Config_Int(370) > 0 Then
            Tanque_Nao_Cheio = (PUBLICA.Tq_Auxiliar_Centimetros_Atual < Config_Int(115))
        Else
            Tanque_Nao_Cheio = (PUBLICA.Tq_Auxiliar_Nivel_Max_Retardado = False)
        End If
        ' A bath return is allowed only with the circulation pump running and no cycle in
        ' progress; otherwise the button is cleared.
        If Bomba_Liga(1) = False Or PUBLICA.CICLO_STATUS_LIGADO = True Then
            PUBLICA.Frm_Botao_Tq_Auxiliar_Retorno_Banho = False
        Else
            If PUBLICA.Frm_Botao_Tq_Auxiliar_Retorno_Banho = True And Tanque_Nao_Cheio = True Then
                PUBLICA.Tq_Auxiliar_Manual_Retorno_Banho = True
                ' With pressure in the machine, the return also asks for the machine to be
                ' depressurised, for the BBA_DF pump action and for the throttle to close; at zero
                ' pressure these requests are dropped while the return continues.
                If Pressao_Positiva = True Then
                    PUBLICA.Tq_Auxiliar_Retorno_Banho_BBA_DF = True
                    PUBLICA.Tq_Auxiliar_Retorno_Banho_Despressuriza_Maquina = True
                    PUBLICA.Tq_Auxiliar_Retorno_Banho_Fecha_Estrangulador = True
                Else
                    PUBLICA.Tq_Auxiliar_Retorno_Banho_Despressuriza_Maquina = False
                    PUBLICA.Tq_Auxiliar_Retorno_Banho_BBA_DF = False
                    PUBLICA.Tq_Auxiliar_Retorno_Banho_Fecha_Estrangulador = False
                End If
            Else
                PUBLICA.Tq_Auxiliar_Retorno_Banho_Fecha_Estrangulador = False
                PUBLICA.Tq_Auxiliar_Retorno_Banho_BBA_DF = False
                PUBLICA.Tq_Auxiliar_Retorno_Banho_Despressuriza_Maquina = False
                PUBLICA.Tq_Auxiliar_Manual_Retorno_Banho = False
                PUBLICA.Frm_Botao_Tq_Auxiliar_Retorno_Banho = False
            End If
        End If
    End Sub
    Private Sub Descarga_Tanque_Auxiliar()
        ' The drain button is cleared only on the scan where the cycle starts, through the latch.
        ' A drain pressed afterwards during the cycle is obeyed, and the latch resets when the
        ' cycle stops.
        If PUBLICA.CICLO_STATUS_LIGADO = True And Memoria_Ciclo_Ligado_Descarga_Tq_Auxiliar = False Then
            Memoria_Ciclo_Ligado_Descarga_Tq_Auxiliar = True
            PUBLICA.Frm_Botao_Tq_Auxiliar_Descarga = False
        End If
        If PUBLICA.CICLO_STATUS_LIGADO = False Then
            Memoria_Ciclo_Ligado_Descarga_Tq_Auxiliar = False
        End If
        If PUBLICA.Frm_Botao_Tq_Auxiliar_Descarga = True Then
            PUBLICA.Tq_Auxiliar_Valvula_Descarga = True
        Else
            PUBLICA.Tq_Auxiliar_Valvula_Descarga = False
        End If
    End Sub
    Private Sub Transfere_Tq_Para_Maquina_Nivel_Analogico()
        ' Tq_Auxiliar_Pausa is raised while an automatic transfer is pending and the home panel
        ' for the tank is showing.
        PUBLICA.Tq_Auxiliar_Pausa = (PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True And FRM_Home.Pn_Tanque_Auxiliar.Visible = True)
        ' The manual buttons are cancelled while the cycle runs and is not waiting, or when the
        ' machine is at 90 degrees or more, or at a pressure of 1.5 or more.
        If (PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False) Or PUBLICA.Maquina_Graus_Atual >= 90 Or PUBLICA.Pressao_Atual_Maquina >= 1.5 Then
            PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Normal = False
            PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Jogando_Fora = False
        End If
        If PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Normal = True Then
            ' The manual flag stays true during the Config_Int(44) second delay below 5 cm, so the
            ' valve keeps draining what is left before the button is released.
            If PUBLICA.Tq_Auxiliar_Centimetros_Atual >= 5 Then 'MUDADO DE 15 PARA 5 CM EM 16. 01. 2023
                PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = True
            Else
                lcont_Ret_Desl_Transf_Maq_Normal_Manual.Iniciar()
                If lcont_Ret_Desl_Transf_Maq_Normal_Manual.Segundos >= Config_Int(44) Then
                    lcont_Ret_Desl_Transf_Maq_Normal_Manual.Parar()
                    PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = False
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Normal = False
                End If
            End If
        Else
            PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = False
            lcont_Ret_Desl_Transf_Maq_Normal_Manual.Parar()
            lcont_Ret_Desl_Transf_Maq_Normal_Manual.Zerar()
        End If

        If PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Jogando_Fora = True Then
            ' Below 4 cm the end latch is set, so a level that rises back above 4 cm does not
            ' restart the dump, and the delay runs to its end before the flag and the button are
            ' released.
            If PUBLICA.Tq_Auxiliar_Centimetros_Atual >= 4 And Memoria_Final_Transfere_Jogando_Fora = False Then
                PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual = True
            Else
                Memoria_Final_Transfere_Jogando_Fora = True
                lcont_Ret_Desl_Transf_Maq_JogaFora_Manual.Iniciar()
                If lcont_Ret_Desl_Transf_Maq_JogaFora_Manual.Segundos >= Config_Int(44) Then
                    lcont_Ret_Desl_Transf_Maq_JogaFora_Manual.Parar()
                    PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual = False
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Jogando_Fora = False
                End If
            End If
        Else
            Memoria_Final_Transfere_Jogando_Fora = False
            PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual = False
            lcont_Ret_Desl_Transf_Maq_JogaFora_Manual.Parar()
            lcont_Ret_Desl_Transf_Maq_JogaFora_Manual.Zerar()
        End If
        ' Automatic transfer needs both the recipe operation and Tq_Auxiliar_Pode_Transferir,
        ' which Enche_Tanque_Auxiliar_Nivel_Analogico grants once the tank is full and hot and the
        ' operator has closed the warning panel.
        If PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True And PUBLICA.Tq_Auxiliar_Pode_Transferir = True Then
            lcont_TMax_Transferencia.Iniciar()
            If lcont_TMax_Transferencia.Segundos >= Config_Int(105) Then
                PUBLICA.Tq_Auxiliar_Alarme_Transferencia_Tempo_Maximo = True
            End If
            If PUBLICA.Tq_Auxiliar_Centimetros_Atual >= 5 And PUBLICA.Maquina_Nivel_De_Trabalho = False Then
                ' The step flag chooses the destination: True sends the bath to the machine, and
                ' False dumps it through the machine while its drain is held open.
                If PUBLICA.Passo_Tq_Auxiliar_Transfere_Normal_True_Jogando_Fora_False = True Then
                    PUBLICA.Tq_Auxiliar_Transferencia_Normal_Automatico = True
                Else
                    PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Automatico = True
                    PUBLICA.Tq_Auxiliar_Transferencia_Abre_Descarga_Maquina = True
                End If
            Else
                ' Reached when the tank is below 5 cm or the machine is at working level. The
                ' automatic flags clear only after Config_Int(44) seconds, so the remaining liquid
                ' can flow out.
                lcont_Ret_Desl_Transf_Maq_Automatico.Iniciar()
                If lcont_Ret_Desl_Transf_Maq_Automatico.Segundos >= Config_Int(44) Then
                    lcont_Ret_Desl_Transf_Maq_Automatico.Parar()
                    PUBLICA.Tq_Auxiliar_Transferencia_Normal_Automatico = False
                    PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Automatico = False
                    If PUBLICA.Passo_Tq_Auxiliar_Transfere_Normal_True_Jogando_Fora_False = True Then
                        Bomba_De_Circulacao.SAcerta_RPM_Bomba_Fio()
                        Bomba_De_Circulacao.Acerta_Tempos_DF_FD_Curva_Inversora()
                        ' The step is marked done only when the machine is at working level after
                        ' its first fill; otherwise the machine is asked to top up from the
                        ' network supply, and the operation stays active.
                        If PUBLICA.Maquina_Nivel_De_Trabalho = True And PUBLICA.Memoria_Primeiro_Enchimento = True Then
                            PUBLICA.Tq_Auxiliar_Transferencia_Enche_Maquina_Rede = False
                            Try
                                Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = "
                                Sql += PUBLICA.Passo_Atual & " AND Varchar_17 = 'TANQUE AUXILIAR PARA A MAQUINA';"
                                BD_Tint.oConn.Execute(Sql)
                                IHM.Preenche_Trw_Carregado = True
                            Catch ex As Exception
                                Erro = ex.Message
                            End Try
                            PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = False
                        Else
                            PUBLICA.Tq_Auxiliar_Transferencia_Enche_Maquina_Rede = True
                        End If
                    Else
                        ' The dump is finished only after the machine's minimum level has been off
                        ' for Config_Int(101) seconds, which shows the machine has drained. This
                        ' check sits inside the expired delay, so it runs only on scans where that
                        ' counter still reads at least Config_Int(44).
                        If PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado = False Then
                            lcont_Ret_Descarga_Maq_Transf_JogaFora_Automatico.Iniciar()
                            If lcont_Ret_Descarga_Maq_Transf_JogaFora_Automatico.Segundos >= Config_Int(101) Then
                                lcont_Ret_Descarga_Maq_Transf_JogaFora_Automatico.Parar()
                                Try
                                    Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = "
                                    Sql += PUBLICA.Passo_Atual & " AND Varchar_17 = 'TANQUE AUXILIAR PARA A MAQUINA';"
                                    BD_Tint.oConn.Execute(Sql)
                                    IHM.Preenche_Trw_Carregado = True
                                Catch ex As Exception
                                    Erro = ex.Message
                                End Try
                                PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = False
                                PUBLICA.Tq_Auxiliar_Transferencia_Abre_Descarga_Maquina = False
                            End If
                        End If
                    End If
                End If
            End If
        Else
            ' Without an active operation and permission, every automatic output is dropped and
            ' all three timers are zeroed, so the next transfer starts from zero.
            PUBLICA.Tq_Auxiliar_Transferencia_Normal_Automatico = False
            PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Automatico = False
            PUBLICA.Tq_Auxiliar_Transferencia_Enche_Maquina_Rede = False
            PUBLICA.Tq_Auxiliar_Transferencia_Abre_Descarga_Maquina = False
            PUBLICA.Tq_Auxiliar_Alarme_Transferencia_Tempo_Maximo = False
            lcont_TMax_Transferencia.Parar()
            lcont_TMax_Transferencia.Zerar()
            lcont_Ret_Desl_Transf_Maq_Automatico.Parar()
            lcont_Ret_Desl_Transf_Maq_Automatico.Zerar()
            lcont_Ret_Descarga_Maq_Transf_JogaFora_Automatico.Parar()
            lcont_Ret_Descarga_Maq_Transf_JogaFora_Automatico.Zerar()
        End If
        ' A pause or a wait drops every automatic output and the maximum time count, while the
        ' operation stays set for the resume.
        If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Then
            PUBLICA.Tq_Auxiliar_Transferencia_Normal_Automatico = False
            PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Automatico = False
            PUBLICA.Tq_Auxiliar_Transferencia_Enche_Maquina_Rede = False
            PUBLICA.Tq_Auxiliar_Transferencia_Abre_Descarga_Maquina = False
            lcont_TMax_Transferencia.Parar()
            lcont_TMax_Transferencia.Zerar()
        End If

        ' Pressao_Positiva here becomes True only when the machine pressure is zero or below, and
        ' it is forced False when no transfer or return is requested. The valve to the machine
        ' therefore opens only for a request with no pressure.
        Dim Pressao_Positiva As Boolean
        If PUBLICA.Pressao_Atual_Maquina <= 0 Then
            Pressao_Positiva = True
        End If
        If PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual = False And PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Automatico = False And PUBLICA.Tq_Auxiliar_Transferencia_Normal_Automatico = False And PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = False And PUBLICA.Tq_Auxiliar_Manual_Retorno_Banho = False Then
            Pressao_Positiva = False
        End If
        If (PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Manual = True Or PUBLICA.Tq_Auxiliar_Transferencia_Jogando_Fora_Automatico = True Or PUBLICA.Tq_Auxiliar_Transferencia_Normal_Automatico = True Or PUBLICA.Tq_Auxiliar_Transferencia_Normal_Manual = True Or PUBLICA.Tq_Auxiliar_Manual_Retorno_Banho = True) And Pressao_Positiva = True Then
            PUBLICA.Tq_Auxiliar_Valvula_Transf_Maquina = True
        Else
            PUBLICA.Tq_Auxiliar_Valvula_Transf_Maquina = False
        End If
    End Sub
    Private Sub Enche_Tanque_Auxiliar_Nivel_Analogico()
        ' The level is converted from analog input 8 and also published in slot 14 of Numero_Atual
        ' and Valor_Atual, as a raw and as a scaled value.
        PUBLICA.Tq_Auxiliar_Centimetros_Atual = Rel_Prop.FRP(Config_Int(372), Config_Int(370), Config_Int(374), Config_Int(373), EA_PROJETO(8), False)
        Numero_Atual(14) = EA_PROJETO(8)
        Valor_Atual(14) = PUBLICA.Tq_Auxiliar_Centimetros_Atual
        ' Partida_Nivel_Enchimento picks the target among eight configured levels: 1 uses
        ' Config_Int(108), up to 8 using Config_Int(115); for example, level 3 compares against
        ' Config_Int(110). Any other value, including 0, counts as full at once.
        If PUBLICA.Partida_Nivel_Enchimento = 8 Then
            If PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(115) Then
                Tq_Auxiliar_Cheio_Automatico = True
            Else
                Tq_Auxiliar_Cheio_Automatico = False
            End If
        ElseIf PUBLICA.Partida_Nivel_Enchimento = 7 Then
            If PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(114) Then
                Tq_Auxiliar_Cheio_Automatico = True
            Else
                Tq_Auxiliar_Cheio_Automatico = False
            End If
        ElseIf PUBLICA.Partida_Nivel_Enchimento = 6 Then
            If PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(113) Then
                Tq_Auxiliar_Cheio_Automatico = True
            Else
                Tq_Auxiliar_Cheio_Automatico = False
            End If
        ElseIf PUBLICA.Partida_Nivel_Enchimento = 5 Then
            If PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(112) Then
                Tq_Auxiliar_Cheio_Automatico = True
            Else
                Tq_Auxiliar_Cheio_Automatico = False
            End If
        ElseIf PUBLICA.Partida_Nivel_Enchimento = 4 Then
            If PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(111) Then
                Tq_Auxiliar_Cheio_Automatico = True
            Else
                Tq_Auxiliar_Cheio_Automatico = False
            End If
        ElseIf PUBLICA.Partida_Nivel_Enchimento = 3 Then
            If PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(110) Then
                Tq_Auxiliar_Cheio_Automatico = True
            Else
                Tq_Auxiliar_Cheio_Automatico = False
            End If
        ElseIf PUBLICA.Partida_Nivel_Enchimento = 2 Then
            If PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(109) Then
                Tq_Auxiliar_Cheio_Automatico = True
            Else
                Tq_Auxiliar_Cheio_Automatico = False
            End If
        ElseIf PUBLICA.Partida_Nivel_Enchimento = 1 Then
            If PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(108) Then
                Tq_Auxiliar_Cheio_Automatico = True
            Else
                Tq_Auxiliar_Cheio_Automatico = False
            End If
        Else
            Tq_Auxiliar_Cheio_Automatico = True
        End If
        ' The level must stay at or above the target for Config_Int(107) seconds before
        ' PUBLICA.Tq_Auxiliar_Cheio_Automatico is set; a drop below it clears the flag and the
        ' timer at once.
        If Tq_Auxiliar_Cheio_Automatico = True Then
            lcont_Ret_Tq_Auxiliar_Cheio_Automatico.Iniciar()
            If lcont_Ret_Tq_Auxiliar_Cheio_Automatico.Segundos >= Config_Int(107) Then
                PUBLICA.Tq_Auxiliar_Cheio_Automatico = True
                lcont_Ret_Tq_Auxiliar_Cheio_Automatico.Parar()
            End If
        Else
            PUBLICA.Tq_Auxiliar_Cheio_Automatico = False
            lcont_Ret_Tq_Auxiliar_Cheio_Automatico.Parar()
            lcont_Ret_Tq_Auxiliar_Cheio_Automatico.Zerar()
        End If
        If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
            BTN_Tq_Aux(2).Enabled = False
        Else
            BTN_Tq_Aux(2).Enabled = True
        End If
        ' Manual filling stops itself at Config_Int(115), the highest level, and clears the
        ' button, so it never goes past that level whatever target is selected.
        If PUBLICA.Frm_Botao_Tq_Auxiliar_Enche = True And PUBLICA.Tq_Auxiliar_Centimetros_Atual < Config_Int(115) Then
            TanqueAuxiliar_Enche_Manual = True
        Else
            TanqueAuxiliar_Enche_Manual = False
            PUBLICA.Frm_Botao_Tq_Auxiliar_Enche = False
        End If
        ' The temperature counts as reached within Config_Int(102) degrees of the setpoint. For
        ' example, with a setpoint of 80 and 2, any reading of 78 or more is accepted; with a
        ' setpoint of 0, any reading of -2 or more is accepted.
        If PUBLICA.Tq_Auxiliar_Graus_Atual >= (PUBLICA.Passo_Tq_Auxiliar_Aquecimento_Graus - Config_Int(102)) Then
            Memoria_Temperatura_OK = True
        Else
            Memoria_Temperatura_OK = False
        End If
        If PUBLICA.CICLO_STATUS_LIGADO = False Then
            PUBLICA.OPERACAO_Tq_Auxiliar_Enche = False
            PUBLICA.Tq_Auxiliar_Pode_Transferir = False
            Memoria_Temperatura_OK = False
            memoria_JaMostrou_Painel_Tanque_Auxiliar = False
        End If
        ' On the first scan of a fill operation the step is marked done in the database at once;
        ' the valve then keeps filling until the confirmed full flag ends the operation.
        If PUBLICA.OPERACAO_Tq_Auxiliar_Enche = True Then
            If Memoria_Escreve_No_Banco_Final_Operacao_Enche_tq = False Then
                Memoria_Escreve_No_Banco_Final_Operacao_Enche_tq = True
                Try
                    Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = "
                    Sql += PUBLICA.Passo_Atual & " AND Varchar_17 = 'ENCHE TANQUE AUXILIAR';"
                    BD_Tint.oConn.Execute(Sql)
                    IHM.Preenche_Trw_Carregado = True
                Catch ex As Exception
                    Erro = ex.Message
                End Try
            End If
            If PUBLICA.Tq_Auxiliar_Cheio_Automatico = True Then
                TanqueAuxiliar_Enche_Automatico = False
                PUBLICA.OPERACAO_Tq_Auxiliar_Enche = False
            Else
                TanqueAuxiliar_Enche_Automatico = True
            End If
        Else
            Memoria_Escreve_No_Banco_Final_Operacao_Enche_tq = False
            TanqueAuxiliar_Enche_Automatico = False
        End If
        ' The warning panel appears once per cycle, when a transfer is pending and the tank is
        ' both full and hot.
        If PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True And PUBLICA.Tq_Auxiliar_Cheio_Automatico = True And Memoria_Temperatura_OK = True Then
            If memoria_JaMostrou_Painel_Tanque_Auxiliar = False Then
                Paineis_De_Avisos.SExibe_Painel_Tanque_Auxiliar()
                memoria_JaMostrou_Painel_Tanque_Auxiliar = True
            End If
        End If
        ' Permission is granted only after the warning panel has closed. It stays latched until
        ' the transfer operation ends or the cycle stops, even if the level or the temperature
        ' drops meanwhile.
        If PUBLICA.Tq_Auxiliar_Cheio_Automatico = True And Memoria_Temperatura_OK = True And Paineis_De_Avisos.Pn_Tanque_Auxiliar_Visivel = False Then
            PUBLICA.Tq_Auxiliar_Pode_Transferir = True
        End If
        If PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = False Then
            PUBLICA.Tq_Auxiliar_Pode_Transferir = False
        End If
        If PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Or PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True Then
            TanqueAuxiliar_Enche_Automatico = False
        End If
        ' Raises the alarm authorization the first time the panel is seen visible;
        ' STanque_Auxiliar turns that authorization into the alarm 81 pulse.
        If IHM.Painel_TQ_Auxiliar_Visivel = True And memoria_alarme_tq_auxiliar = False Then
            PUBLICA.Tq_Auxiliar_Alarme_Autoriza = True
            memoria_alarme_tq_auxiliar = True
        End If
        If TanqueAuxiliar_Enche_Manual = True Or TanqueAuxiliar_Enche_Automatico = True Then
            PUBLICA.Tq_Auxiliar_Valvula_Enche = True
        Else
            PUBLICA.Tq_Auxiliar_Valvula_Enche = False
        End If
    End Sub
    Private Sub Vapor_Tanque_Auxiliar()
        Dim Analogico_Aux As Double
        ' The temperature is converted from analog input 3, rounded to one decimal, averaged and
        ' rounded again, then published in slot 5 of Numero_Atual and Valor_Atual.
        Analogico_Aux = Rel_Prop.FRP(Config_Int(327), Config_Int(325), Config_Int(329), Config_Int(328), EA_PROJETO(3), False)
        Analogico_Aux = Math.Round(Analogico_Aux, 1)
        Dim Auxiliar As Double
        Media_PT100_Tanque_Auxiliar.SMedia_Analogica(Auxiliar, Analogico_Aux, Config_Int(1), 100)
        PUBLICA.Tq_Auxiliar_Graus_Atual = Math.Round(Auxiliar, 1)
        Numero_Atual(5) = EA_PROJETO(3)
        Valor_Atual(5) = PUBLICA.Tq_Auxiliar_Graus_Atual
        If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
            PUBLICA.Frm_Botao_Tq_Auxiliar_Aquece = False
        End If
        If PUBLICA.Frm_Botao_Tq_Auxiliar_Aquece = True Then
            TanqueAuxiliar_Vapor_Manual = True
        Else
            TanqueAuxiliar_Vapor_Manual = False
        End If
        ' Steam stays fully on while the tank is more than Config_Int(103) degrees below the
        ' setpoint and below the limit Config_Int(104). For example, with a setpoint of 80, 103 at
        ' 10 and 102 at 2, the valve stays open below 70 degrees.
        If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False And PUBLICA.Tq_Auxiliar_Graus_Atual < (PUBLICA.Passo_Tq_Auxiliar_Aquecimento_Graus - Config_Int(103)) And (PUBLICA.Tq_Auxiliar_Centimetros_Atual >= 50 Or PUBLICA.Tq_Auxiliar_Nivel_Max_Retardado = True) And PUBLICA.Tq_Auxiliar_Graus_Atual < Config_Int(104) Then
            Vapor_Automatico_Liga_Direto = True
        Else
            Vapor_Automatico_Liga_Direto = False
        End If
        ' Between the two bands, the steam is pulsed by the astable block: with the example
        ' values, above 70 and below 78 degrees. At exactly 70 neither condition holds, and at 78
        ' or more the steam is off.
        If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False And PUBLICA.Tq_Auxiliar_Graus_Atual > PUBLICA.Passo_Tq_Auxiliar_Aquecimento_Graus - Config_Int(103) And PUBLICA.Tq_Auxiliar_Graus_Atual < PUBLICA.Passo_Tq_Auxiliar_Aquecimento_Graus - Config_Int(102) And (PUBLICA.Tq_Auxiliar_Centimetros_Atual >= 50 Or PUBLICA.Tq_Auxiliar_Nivel_Max_Retardado = True) And PUBLICA.Tq_Auxiliar_Graus_Atual < Config_Int(104) Then
            Liga_Astavel_Vapor = True
        Else
            Liga_Astavel_Vapor = False
        End If
        Astavel_Vapor.SAstavel_Mili_Seg(Saida_Astavel_Vapor, Liga_Astavel_Vapor, 5000, 5000, True, 10, False, False, 10, False, 10, False, False)
        ' A heating operation is acknowledged on the same scan: it is marked done in the database
        ' and clears Memoria_Graus_OK, while the setpoint stays for the heating bands above and
        ' for the transfer check.
        If PUBLICA.OPERACAO_Tq_Auxiliar_Aquece = True Then
            PUBLICA.OPERACAO_Tq_Auxiliar_Aquece = False
            Memoria_Graus_OK = False
            Try
                Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = "
                Sql += PUBLICA.Passo_Atual & " AND Varchar_17 = 'AQUECE TANQUE AUXILIAR';"
                BD_Tint.oConn.Execute(Sql)
                IHM.Preenche_Trw_Carregado = True
            Catch ex As Exception
                Erro = ex.Message
            End Try
        End If
        ' The setpoint is kept until the transfer that follows the heating has started and then
        ' ended, or until the cycle stops; it then returns to 0.
        If PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = True Then
            memoria_iniciou_transferencia_sp_graus_tqa = True
        End If
        If (PUBLICA.CICLO_STATUS_LIGADO = False) Or (PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = False And memoria_iniciou_transferencia_sp_graus_tqa = True) Then
            PUBLICA.Passo_Tq_Auxiliar_Aquecimento_Graus = 0
            memoria_iniciou_transferencia_sp_graus_tqa = False
        End If
        ' Every steam source, including manual steam, also needs the tank at 50 cm or more or at
        ' the confirmed maximum level, so the heater is never fed with a low tank.
        If (TanqueAuxiliar_Vapor_Manual = True Or Vapor_Automatico_Liga_Direto = True Or Saida_Astavel_Vapor = True) And (PUBLICA.Tq_Auxiliar_Centimetros_Atual >= 50 Or PUBLICA.Tq_Auxiliar_Nivel_Max_Retardado = True) Then
            PUBLICA.Tq_Auxiliar_Valvula_Vapor = True
        Else
            PUBLICA.Tq_Auxiliar_Valvula_Vapor = False
        End If
    End Sub
    Private Sub Transfere_Dosadores_Para_Tq_Auxiliar()
        If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
            PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Dosador1 = False
            PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Dosador2 = False
        End If
        ' Manual transfer from a doser runs while the tank is below Config_Int(115). Once the
        ' doser falls to its empty volume, Config_Int(54) for doser 1, the transfer goes on for
        ' Config_Int(58) more seconds before it stops.
        If PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Dosador1 = True And PUBLICA.Tq_Auxiliar_Centimetros_Atual < Config_Int(115) Then
            PUBLICA.Tq_Auxiliar_Transfere_Dosador1_Manual = True
            If PUBLICA.Dosador_1_Litros_Atual <= Config_Int(54) Then
                lcont_Ret_Desl_Transf_Dos1_Manual.Iniciar()
            End If
            If lcont_Ret_Desl_Transf_Dos1_Manual.Segundos >= Config_Int(58) Then
                PUBLICA.Tq_Auxiliar_Transfere_Dosador1_Manual = False
                PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Dosador1 = False
                lcont_Ret_Desl_Transf_Dos1_Manual.Parar()
            End If
        Else
            PUBLICA.Tq_Auxiliar_Transfere_Dosador1_Manual = False
            lcont_Ret_Desl_Transf_Dos1_Manual.Parar()
            lcont_Ret_Desl_Transf_Dos1_Manual.Zerar()
        End If
        If PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Dosador2 = True And PUBLICA.Tq_Auxiliar_Centimetros_Atual < Config_Int(115) Then
            PUBLICA.Tq_Auxiliar_Transfere_Dosador2_Manual = True
            If PUBLICA.Litros_Atual_Dosador2 <= Config_Int(73) Then
                lcont_Ret_Desl_Transf_Dos2_Manual.Iniciar()
            End If
            If lcont_Ret_Desl_Transf_Dos2_Manual.Segundos >= Config_Int(77) Then
                PUBLICA.Tq_Auxiliar_Transfere_Dosador2_Manual = False
                PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Dosador2 = False
                lcont_Ret_Desl_Transf_Dos2_Manual.Parar()
            End If
        Else
            PUBLICA.Tq_Auxiliar_Transfere_Dosador2_Manual = False
            lcont_Ret_Desl_Transf_Dos2_Manual.Parar()
            lcont_Ret_Desl_Transf_Dos2_Manual.Zerar()
        End If
        ' A full tank during an automatic doser operation marks the step done on every scan where
        ' it holds.
        If PUBLICA.Tq_Auxiliar_Centimetros_Atual >= Config_Int(115) And PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.OPERACAO_Tq_Auxiliar_Transfere_Dosador_1_Ou_2 = True Then
            Try
                Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = "
                Sql += PUBLICA.Passo_Atual & " AND Varchar_17 = 'TRANSFERENCIA TANQUE 1 OU 2 PARA TANQUE AUXILIAR';"
                BD_Tint.oConn.Execute(Sql)
                IHM.Preenche_Trw_Carregado = True
            Catch ex As Exception
                Erro = ex.Message
            End Try
        End If
        ' During an automatic doser operation, every button of both dosers is cleared, so the
        ' operator cannot interfere with the sequence.
        If PUBLICA.OPERACAO_Tq_Auxiliar_Transfere_Dosador_1_Ou_2 = True And PUBLICA.CICLO_STATUS_LIGADO = True Then
            PUBLICA.Frm_Botao_Dosador1_Lava = False
            PUBLICA.Frm_Botao_Dosador1_Retorno_Banho = False
            PUBLICA.Frm_Botao_Dosador1_Injecao = False
            PUBLICA.Frm_Botao_Dosador1_Descarga = False
            PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Dosador1 = False
            PUBLICA.Frm_Botao_Dosador2_Lava = False
            PUBLICA.Frm_Botao_Dosador2_Retorno_Banho = False
            PUBLICA.Frm_Botao_Dosador2_Injecao = False
            PUBLICA.Frm_Botao_Dosador2_Descarga = False
            PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Dosador2 = False
            If PUBLICA.Passo_Tq_Auxiliar_Transfere_Dosador_1_True_2_False = True Then
                If memoria_dos1_1 = False Then
                    PUBLICA.Tq_Auxiliar_Transfere_Dosador1_Automatico = True
                    memoria_dos1_1 = True
                End If
                ' Sequence for doser 1: transfer until it has been empty for Config_Int(58)
                ' seconds, then fill it with cold water; once it reaches Config_Int(54) litres,
                ' transfer again; when empty, wait and refill; at the final refill, open its drain
                ' for Config_Int(56) seconds and mark the step done.
                If PUBLICA.Dosador_1_Litros_Atual <= Config_Int(54) And memoria_dos1_1 = True And memoria_dos1_2 = False Then
                    lcont_Ret_Desl_Transf_Dos1_Automatico_1.Iniciar()
                    If lcont_Ret_Desl_Transf_Dos1_Automatico_1.Segundos >= Config_Int(58) Then
                        PUBLICA.Tq_Auxiliar_Transfere_Dosador1_Automatico = False
                        PUBLICA.Tq_Auxiliar_Dosador1_Enche_Frio = True
                        lcont_Ret_Desl_Transf_Dos1_Automatico_1.Parar()
                        memoria_dos1_2 = True
                    End If
                End If
                If PUBLICA.Dosador_1_Litros_Atual >= Config_Int(54) And memoria_dos1_2 = True And memoria_dos1_3 = False Then
                    PUBLICA.Tq_Auxiliar_Transfere_Dosador1_Automatico = True
                    PUBLICA.Tq_Auxiliar_Dosador1_Enche_Frio = False
                    memoria_dos1_3 = True
                End If
                If PUBLICA.Dosador_1_Litros_Atual < Config_Int(54) And memoria_dos1_3 = True And memoria_dos1_4 = False Then
                    lcont_Ret_Desl_Transf_Dos1_Automatico_2.Iniciar()
                    If lcont_Ret_Desl_Transf_Dos1_Automatico_2.Segundos >= Config_Int(58) Then
                        PUBLICA.Tq_Auxiliar_Transfere_Dosador1_Automatico = False
                        lcont_Ret_Desl_Transf_Dos1_Automatico_2.Parar()
                        PUBLICA.Tq_Auxiliar_Dosador1_Enche_Frio = True
                        memoria_dos1_4 = True
                    End If
                End If
                If PUBLICA.Dosador_1_Litros_Atual >= Config_Int(54) And memoria_dos1_4 = True Then
                    lcont_Ret_Desl_Transf_Dos1_Automatico_3.Iniciar()
                    PUBLICA.Tq_Auxiliar_Dosador1_Enche_Frio = False
                    PUBLICA.Tq_Auxiliar_Dosador1_Descarga = True
                End If
                If lcont_Ret_Desl_Transf_Dos1_Automatico_3.Segundos >= Config_Int(56) Then
                    PUBLICA.Tq_Auxiliar_Dosador1_Descarga = False
                    lcont_Ret_Desl_Transf_Dos1_Automatico_3.Parar()
                    Try
                        Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = "
                        Sql += PUBLICA.Passo_Atual & " AND Varchar_17 = 'TRANSFERENCIA TANQUE 1 OU 2 PARA TANQUE AUXILIAR';"
                        BD_Tint.oConn.Execute(Sql)
                        IHM.Preenche_Trw_Carregado = True
                    Catch ex As Exception
                        Erro = ex.Message
                    End Try
                End If
            ElseIf PUBLICA.Passo_Tq_Auxiliar_Transfere_Dosador_1_True_2_False = False Then
                ' The same four-stage sequence for doser 2, with Config_Int(73) as its empty
                ' volume, Config_Int(77) as the transfer delay and Config_Int(75) as the drain
                ' time.
                If memoria_dos2_1 = False Then
                    PUBLICA.Tq_Auxiliar_Transfere_Dosador2_Automatico = True
                    memoria_dos2_1 = True
                End If
                If PUBLICA.Litros_Atual_Dosador2 <= Config_Int(73) And memoria_dos2_1 = True And memoria_dos2_2 = False Then
                    lcont_Ret_Desl_Transf_Dos2_Automatico_1.Iniciar()
                    If lcont_Ret_Desl_Transf_Dos2_Automatico_1.Segundos >= Config_Int(77) Then
                        PUBLICA.Tq_Auxiliar_Transfere_Dosador2_Automatico = False
                        lcont_Ret_Desl_Transf_Dos2_Automatico_1.Parar()
                        PUBLICA.Tq_Auxiliar_Dosador2_Enche_Frio = True
                        memoria_dos2_2 = True
                    End If
                End If
                If PUBLICA.Litros_Atual_Dosador2 >= Config_Int(73) And memoria_dos2_2 = True And memoria_dos2_3 = False Then
                    PUBLICA.Tq_Auxiliar_Dosador2_Enche_Frio = False
                    PUBLICA.Tq_Auxiliar_Transfere_Dosador2_Automatico = True
                    memoria_dos2_3 = True
                End If
                If PUBLICA.Litros_Atual_Dosador2 < Config_Int(73) And memoria_dos2_3 = True And memoria_dos2_4 = False Then
                    lcont_Ret_Desl_Transf_Dos2_Automatico_2.Iniciar()
                    If lcont_Ret_Desl_Transf_Dos2_Automatico_2.Segundos >= Config_Int(77) Then
                        PUBLICA.Tq_Auxiliar_Transfere_Dosador2_Automatico = False
                        lcont_Ret_Desl_Transf_Dos2_Automatico_2.Parar()
                        PUBLICA.Tq_Auxiliar_Dosador2_Enche_Frio = True
                        memoria_dos2_4 = True
                    End If
                End If
                If PUBLICA.Litros_Atual_Dosador2 >= Config_Int(73) And memoria_dos2_4 = True Then
                    lcont_Ret_Desl_Transf_Dos2_Automatico_3.Iniciar()
                    PUBLICA.Tq_Auxiliar_Dosador2_Enche_Frio = False
                    PUBLICA.Tq_Auxiliar_Dosador2_Descarga = True
                End If
                If lcont_Ret_Desl_Transf_Dos2_Automatico_3.Segundos >= Config_Int(75) Then
                    PUBLICA.Tq_Auxiliar_Dosador2_Descarga = False
                    lcont_Ret_Desl_Transf_Dos2_Automatico_3.Parar()
                    Try
                        Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = "
                        Sql += PUBLICA.Passo_Atual & " AND Varchar_17 = 'TRANSFERENCIA TANQUE 1 OU 2 PARA TANQUE AUXILIAR';"
                        BD_Tint.oConn.Execute(Sql)
                        IHM.Preenche_Trw_Carregado = True
                    Catch ex As Exception
                        Erro = ex.Message
                    End Try
                End If
            End If
        Else
            ' Once the operation ends or the cycle stops, all stage latches and timers for both
            ' dosers are reset, so the next operation starts from stage 1.
            PUBLICA.Tq_Auxiliar_Dosador1_Enche_Frio = False
            PUBLICA.Tq_Auxiliar_Transfere_Dosador1_Automatico = False
            PUBLICA.Tq_Auxiliar_Dosador1_Descarga = False
            memoria_dos1_1 = False
            memoria_dos1_2 = False
            memoria_dos1_3 = False
            memoria_dos1_4 = False
            lcont_Ret_Desl_Transf_Dos1_Automatico_1.Parar()
            lcont_Ret_Desl_Transf_Dos1_Automatico_1.Zerar()
            lcont_Ret_Desl_Transf_Dos1_Automatico_2.Parar()
            lcont_Ret_Desl_Transf_Dos1_Automatico_2.Zerar()
            lcont_Ret_Desl_Transf_Dos1_Automatico_3.Parar()
            lcont_Ret_Desl_Transf_Dos1_Automatico_3.Zerar()
            PUBLICA.Tq_Auxiliar_Dosador2_Enche_Frio = False
            PUBLICA.Tq_Auxiliar_Transfere_Dosador2_Automatico = False
            PUBLICA.Tq_Auxiliar_Dosador2_Descarga = False
            memoria_dos2_1 = False
            memoria_dos2_2 = False
            memoria_dos2_3 = False
            memoria_dos2_4 = False
            lcont_Ret_Desl_Transf_Dos2_Automatico_1.Parar()
            lcont_Ret_Desl_Transf_Dos2_Automatico_1.Zerar()
            lcont_Ret_Desl_Transf_Dos2_Automatico_2.Parar()
            lcont_Ret_Desl_Transf_Dos2_Automatico_2.Zerar()
            lcont_Ret_Desl_Transf_Dos2_Automatico_3.Parar()
            lcont_Ret_Desl_Transf_Dos2_Automatico_3.Zerar()
        End If
        ' A wait drops the automatic outputs but keeps the stage latches, so the sequence resumes
        ' from the same stage afterwards.
        If PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Then
            PUBLICA.Tq_Auxiliar_Dosador1_Enche_Frio = False
            PUBLICA.Tq_Auxiliar_Transfere_Dosador1_Automatico = False
            PUBLICA.Tq_Auxiliar_Dosador1_Descarga = False
            PUBLICA.Tq_Auxiliar_Dosador2_Enche_Frio = False
            PUBLICA.Tq_Auxiliar_Transfere_Dosador2_Automatico = False
            PUBLICA.Tq_Auxiliar_Dosador2_Descarga = False
        End If
        ' A single shared valve serves both dosers, in manual and automatic mode.
        If PUBLICA.Tq_Auxiliar_Transfere_Dosador1_Automatico = True Or PUBLICA.Tq_Auxiliar_Transfere_Dosador2_Automatico = True Or PUBLICA.Tq_Auxiliar_Transfere_Dosador1_Manual = True Or PUBLICA.Tq_Auxiliar_Transfere_Dosador2_Manual = True Then
            PUBLICA.Tq_Auxiliar_Valvula_Transf_Dosadores = True
        Else
            PUBLICA.Tq_Auxiliar_Valvula_Transf_Dosadores = False
        End If
    End Sub
    Private Sub Agitador()
        If PUBLICA.CICLO_STATUS_LIGADO = True Then
            ' During a cycle the agitator is switched on once when the tank is confirmed full, and
            ' switched off while the valve to the machine is open. If the tank still reads full
            ' after the valve closes, it is switched on again.
            If PUBLICA.Tq_Auxiliar_Cheio_Automatico = True And Memoria_Ligou_Agitador_Tq_Auxiliar = False Then
                PUBLICA.Frm_Botao_Tq_Auxiliar_Agitador = True
                Memoria_Ligou_Agitador_Tq_Auxiliar = True
            End If
            If PUBLICA.Tq_Auxiliar_Valvula_Transf_Maquina = True Then
                PUBLICA.Frm_Botao_Tq_Auxiliar_Agitador = False
                Memoria_Ligou_Agitador_Tq_Auxiliar = False
            End If
        Else
            Memoria_Ligou_Agitador_Tq_Auxiliar = False
        End If
        ' Outside a cycle the agitator follows only the operator button.
        If PUBLICA.Frm_Botao_Tq_Auxiliar_Agitador = True Then
            PUBLICA.Tq_Auxiliar_Agitador = True
        Else
            PUBLICA.Tq_Auxiliar_Agitador = False
        End If
    End Sub
End Class

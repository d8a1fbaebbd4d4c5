' Runs the control logic of a dosing tank one pass per SDosador call. Each pass reads the tank
' level and temperature, sets the valve, pump, agitator and steam outputs, handles operator and
' remote confirmations, and carries out the operations the machine program requests (clean-water
' fill, return fill, injection, curve-controlled dosing, recirculation and a rinse sequence). The
' private methods share state through class fields: one raises a flag and another consumes it
' later in the same pass or in the next one, so the call order inside SDosador matters. Cycle
' status and program step come from PUBLICA, settings from Config_Int, Config_Boole and
' Config_Varchar, and a finished operation is marked in the tbplc_programa table.
Imports Padrao
Public Class C_Dosador
  ''' <summary>
  ''' Separate lid counters for steam and agitator, so that each output has its own 3-second wait
  ''' after Sensor_Tampa turns true.
  ''' </summary>
  Dim lcont_Sensor_Tampa_Vapor As New FB_Contador(False)
  Dim lcont_Sensor_Tampa_Agitador As New FB_Contador(False)
  Dim lcont_Ret_Liga_Agitador As New FB_Contador(False)
  ''' <summary>
  ''' The *_Apertado fields hold each external button's value from the previous pass. Comparing
  ''' against them turns a held button into one toggle on its rising edge.
  ''' </summary>
  Dim Botao_Externo_Circulacao_Apertado As Boolean
  ''' <summary>
  ''' Set when a remote or password confirmation is accepted. SDosador forwards it to BridaDor for
  ''' the BRIDADOR host and clears it for BRIDADOR and CDS.
  ''' </summary>
  Dim Remoto_Confirmado As Boolean
  ''' <summary>
  ''' Recomputed in SCDosador from the previous pass's Falha_Dosagem and the machine temperature,
  ''' and folded into Para_Injecao.
  ''' </summary>
  Dim Injeta_Dosa_Impedida As Boolean
  Dim Para_Injecao_Dosagem_Enrosco_Molinelo As Boolean
  Dim Para_Injecao_Dosagem_Falha_Molinelo As Boolean
  Dim Botao_Externo_Descarga_Apertado As Boolean
  ''' <summary>
  ''' Mudou_Passo is true during exactly one pass: the one in which PUBLICA.Passo_Atual differs from
  ''' the step saved here at the end of the previous pass.
  ''' </summary>
  Dim Passo_Anterior As Integer
  Dim Mudou_Passo As Boolean
  ''' <summary>
  ''' State of the mixed fill confirmation. 0 waits for either side, 1 means local is done and
  ''' remote is awaited, 2 means remote is done and local is awaited, and 3 accepts on the next
  ''' pass.
  ''' </summary>
  Dim Memoria_Confirma_Misto As Integer
  Dim lcont_Nivel_Trabalho As New FB_Contador(False)
  Dim lcont_Ret_Desliga_Bomba As New FB_Contador(False)
  ''' <summary>
  ''' Expansion-tank pump request written by STQ_Expansao and read by SBomba. It holds its value
  ''' between passes until a branch changes it.
  ''' </summary>
  Dim BBA_TQ_EXP As Boolean
  ''' <summary>
  ''' TQ_Exp_Habilita_Completar_Auto latches once the cycle runs with Sensor_Nivel_Trabalho on.
  ''' After that, TQ_Exp_Completa_Nivel_Auto can top up whenever the sensor drops.
  ''' </summary>
  Dim TQ_Exp_Completa_Nivel_Auto As Boolean
  Dim TQ_Exp_Habilita_Completar_Auto As Boolean
  ''' <summary>
  ''' Lets the waiting-state branch of STQ_Expansao press the injection button once on entry instead
  ''' of on every pass.
  ''' </summary>
  Dim TQ_Exp_Memoria_Espera As Boolean
  Dim Relacao_Proporcional As New FUN_Rel_Prop
  Dim Media_Nivel As New FB_Medias_Analogicas
  Dim Calculo_Litros_Tanque As New FUN_Calc_Litros_Tanque
  Dim lcont_Falha_Agua_Limpa As New FB_Contador(False)
  Dim Agua_Limpa_Manual As Boolean
  Dim Agua_Limpa_Automatico As Boolean
  Dim Agua_Limpa_Espera As Boolean
  ''' <summary>
  ''' Latches once the clean-water fill reaches Litros_Encher, so a later dip below that level does
  ''' not restart the fill.
  ''' </summary>
  Dim Agua_Limpa_OK As Boolean
  Dim Botao_Externo_Agua_Limpa_Apertado As Boolean
  Dim lcont_Falha_Retorno As New FB_Contador(False)
  Dim Retorno_Manual As Boolean
  Dim Retorno_Automatico As Boolean
  Dim Retorno_Espera As Boolean
  Dim Retorno_OK As Boolean
  Dim Botao_Externo_retorno_Apertado As Boolean
  Dim lcont_Injeta_Manual As New FB_Contador(False)
  Dim lcont_Injeta_Automatico As New FB_Contador(False)
  Dim lcont_Falha_Injecao As New FB_Contador(False)
  Dim Botao_Externo_Injeta_Apertado As Boolean
  Dim Para_Injecao As Boolean
  Dim Injeta_Manual As Boolean
  Dim Injeta_Automatico As Boolean
  Dim Injeta_Espera As Boolean
  Dim Injecao_Seq_Lavagem As Boolean
  ''' <summary>
  ''' The Memoria_Operacao_* fields record that an operation was already active in an earlier pass.
  ''' SFinaliza_Operacoes uses them to close that operation on a step change.
  ''' </summary>
  Dim Memoria_Operacao_Injecao As Boolean
  ''' <summary>
  ''' Set by SInjecao when Zero_Litros is 200 or more, so SFinaliza_Operacoes closes the injection
  ''' step without injecting.
  ''' </summary>
  Dim Injecao_Finaliza_Direto As Boolean
  Dim lcont_Tempo_Dosagem As New FB_Contador(False)
  Dim lcont_Finaliza_Dosagem As New FB_Contador(False)
  Dim lcont_Ret_Alarme_Dosagem As New FB_Contador(False)
  Dim Formata_Tempo As New FB_Formata_HMS
  Dim Dosagem_Astavel As New FB_Astavel
  Dim Rel_Prop As New FUN_Rel_Prop
  Dim Dosa_Pulsada As Boolean
  Dim Injeta_Zero_Litros As Boolean
  Dim Para_Dosagem As Boolean
  Dim Volume_Dosar As Double
  Dim Finaliza_OPERACAO_Dosagem As Boolean
  Dim Dosagem_Seq_Lavagem As Boolean
  Dim Bomba_Na_Dosagem As Boolean
  Dim Memoria_Operacao_Dosagem As Boolean
  ''' <summary>
  ''' Multiplier on the dosing-curve factor. SDosagem replaces it with 1 when it is not strictly
  ''' between 0 and 2.
  ''' </summary>
  Public Indice_Curvas As Double
  Dim lcont_Alarme_Recirculo As New FB_Contador(False)
  Dim Recirculo_Finaliza As Boolean
  Dim Retorna_Recirculo As Boolean
  Dim Injeta_Recirculo As Boolean
  Dim Memoria_Iniciou_Recirculo As Boolean
  Dim Recirculo_Seq_Lavagem As Boolean
  Dim Memoria_Operacao_Recirculo As Boolean
  Dim lcont_Falha_Seq_Lavagem As New FB_Contador(False)
  Dim lcont_Tempo_Circulacao As New FB_Contador(False)
  Dim lcont_Tempo_Lava As New FB_Contador(False)
  Dim lcont_Tempo_Descarga As New FB_Contador(False)
  Dim lcont_Desl_Inj1 As New FB_Contador(False)
  Dim lcont_Desl_Inj2 As New FB_Contador(False)
  Dim lcont_Tempo_Retorno As New FB_Contador(False)
  Dim lcont_Fim_Circulacao As New FB_Contador(False)
  Dim lcont_Fim_Lavagem As New FB_Contador(False)
  Dim Solicita_Seq_Lavagem As Boolean
  Dim Seq_Lavagem_Finalizada As Boolean
  Dim Seq_Lava_Retorna As Boolean
  Dim Seq_Lava_Circula As Boolean
  Dim Seq_Lava_Injeta1 As Boolean
  Dim Seq_Lava_Injeta2 As Boolean
  Dim Seq_Lava_Lava_1 As Boolean
  Dim Seq_Lava_Lava_2 As Boolean
  Dim Seq_Lava_Descarga As Boolean
  Dim Memoria_Retorno As Boolean
  Dim Memoria_Circulacao As Boolean
  Dim Memoria_Injecao_1 As Boolean
  Dim Memoria_Injecao_2 As Boolean
  Dim Memoria_Lavagem As Boolean
  Dim Memoria_Descarga As Boolean
  ''' <summary>
  ''' Two-line captions for the confirmation buttons, placed in Texto_Botao_Confirma and
  ''' Texto_Botao_Recirculo according to the mode and state.
  ''' </summary>
  Const Local As String = "CONFIRMA" & vbCrLf & "LOCAL"
  Const Remoto As String = "CONFIRMA" & vbCrLf & "REMOTO"
  Const Misto As String = "CONFIRMA" & vbCrLf & "MISTO"
  Const Indefinido As String = "CONFIRMA" & vbCrLf & "INDEFINIDO"
  Const Enchendo As String = "AGUARDE" & vbCrLf & "ENCHENDO"
  ''' <summary>
  ''' Public settings and inputs written by the caller before SDosador runs. The Transmissor_*
  ''' values and cylinder/cone dimensions feed the level calculation in SLitros.
  ''' </summary>
  Public Litros_Maximo As Integer
  Public Litros_Encher As Integer
  Public Tempo_Maximo_Enche As Integer
  ''' <summary>
  ''' Level at or below which the tank counts as empty for manual, automatic and rinse injection and
  ''' for the end of dosing.
  ''' </summary>
  Public Zero_Litros As Integer
  Public Transmissor_Nivel As Integer
  Public Altura_Cilindro As Double
  Public Diametro_Cilindro As Double
  Public Altura_Cone As Double
  Public Diametro_Menor_Cone As Double
  Public Transmissor_Tanque_Cheio As Integer
  Public Transmissor_Cone_Cheio As Integer
  Public Transmissor_Tanque_Vazio As Integer
  Public Litros_Minimo_Recirculo As Integer
  Public Litros_Maximo_Recirculo As Integer
  Public Litros_Liga_Agitador As Integer
  Public Graus_Numero_Maior As Integer
  Public Graus_Numero_Menor As Integer
  Public Graus_Maior As Integer
  Public Graus_Menor As Integer
  Public PT100 As Integer
  Public OPERACAO_Graus As Integer
  ''' <summary>
  ''' Host selector read by SDosador to choose the confirmation routines.
  ''' </summary>
  Public Convidado As String = String.Empty
  Public TQ_Expansao As Boolean
  Public Sensor_Tampa As Boolean
  Public NDosador As Integer
  Public Sensor_Nivel_Trabalho As Boolean
  Public Sensor_Nivel_Minimo As Boolean
  Public Retardo_Fecha_Injecao As Integer
  Public Tempo_Dosagem_Passo As Integer
  Public Porcentagem_Dosar As Integer
  Public Curva_Dosagem As Integer
  Public Tempo_Falha_Dosagem As Integer
  Public Seq_Lava_SInjecao As Boolean
  Public Dispensa_Confirmacao As Boolean
  Public Parou_Dosador_Pelo_Molinelo As Boolean
  Public Litros_Atual As Double
  Public Valvula_Circulacao As Boolean
  Public Saida_Agitador As Boolean
  Public Graus_Atual As Double
  Public Valvula_Vapor As Boolean
  Public Liga_Bomba As Boolean
  Public Pn_Dosador_Visivel As Boolean
  Public Dosador_Pronto As Boolean
  Public Texto_Botao_Confirma As String = String.Empty
  Public Texto_Botao_Recirculo As String = String.Empty
  Public Valvula_Agua_Limpa As Boolean
  Public Valvula_Retorno As Boolean
  Public Alarme_Autoriza_Injecao As Boolean
  Public Valvula_Injeta As Boolean
  Public Alarme_Autoriza_Dosagem As Boolean
  Public Valvula_Dosagem As Boolean
  Public Alarme_Dosagem As Boolean
  Public Dosagem_HMS As String = String.Empty
  Public Alarme_Recirculo As Boolean
  Public Pn_Recirculo_Visivel As Boolean
  Public Recirculo_Finalizando As Boolean
  Public Valvula_Descarga As Boolean
  Public OPERACAO_Agua_Limpa As Boolean
  Public OPERACAO_Agua_Limpa_Iniciada As Boolean
  Public Botao_FRM_Agua_Limpa As Boolean
  Public Botao_Externo_Agua_Limpa As Boolean
  Public Falha_Agua_Limpa As Boolean
  Public OPERACAO_Retorno As Boolean
  Public OPERACAO_Retorno_Iniciada As Boolean
  Public Botao_FRM_Retorno As Boolean
  Public Botao_Externo_Retorno As Boolean
  Public Falha_Retorno As Boolean
  Public OPERACAO_Injecao As Boolean
  Public Botao_FRM_Injeta As Boolean
  Public Botao_Externo_Injeta As Boolean
  Public Falha_Injecao As Boolean
  Public OPERACAO_Dosagem As Boolean
  ''' <summary>
  ''' SP_Litros is the dosing setpoint level, and T_Decorrido is the elapsed dosing time that the
  ''' curve uses.
  ''' </summary>
  Public SP_Litros As Double
  Public T_Decorrido As Integer
  Public Falha_Dosagem As Boolean
  Public OPERACAO_Recirculo As Boolean
  Public Confirma_Recirculo_Com_Senha As Boolean
  Public Botao_Confirma_Recirculo As Boolean
  Public Botao_FRM_Descarga As Boolean
  Public Botao_Externo_Descarga As Boolean
  ''' <summary>
  ''' Level captured when dosing starts; the curve runs from it down to zero. A value of 0 or less
  ''' makes SDosagem capture a new start level.
  ''' </summary>
  Public Litros_Inicial As Integer
  ''' <summary>
  ''' Confirmation mode. Its meaning depends on Convidado: the default and BRIDADOR hosts and the
  ''' CDS host number the modes differently.
  ''' </summary>
  Public Modo_Confirma As Integer
  Public Confirma_Remoto As Boolean
  Public Confirma_Enche_Com_Senha As Boolean
  Public Cala_Buzina As Boolean
  Public Botao_FRM_Confirma_Enche As Boolean
  Public Botao_FRM_Circulacao As Boolean
  Public Botao_Externo_Circulacao As Boolean
  Public Botao_FRM_Agitador As Boolean
  Public Botao_Externo_Agitador As Boolean
  Public Botao_FRM_Vapor As Boolean
  ''' <summary>
  ''' One-shot request consumed by SDosagem. It moves the dosing timer to the point on the curve
  ''' that matches the current level.
  ''' </summary>
  Public Retoma_SP As Boolean
  Dim H As Integer
  Dim M As Integer
  Dim S As Integer
  Dim Sql As String
  Dim Erro As String
  ''' <summary>
  ''' Single scan entry point. It refreshes the level, advances the rinse sequence, runs either the
  ''' expansion-tank logic or the normal dosing tank logic, then confirmation, closing of
  ''' operations, pump, agitator and steam, in that order.
  ''' </summary>
  Public Sub SDosador()
    ' Compares against the step saved at the end of the previous pass.
    If PUBLICA.Passo_Atual <> Passo_Anterior Then
      Mudou_Passo = True
    End If
    ' Runs first so that every later routine in the pass sees the current Litros_Atual.
    SLitros()
    ' Runs before the operation routines, so it picks up rinse requests those routines raised in
    ' the previous pass.
    SSequencia_Lavagem()
    ' Convidado selects the host. BRIDADOR forwards a remote confirmation to BridaDor, and CDS
    ' uses its own confirmation mode numbering. Any other value uses the default numbering.
    Select Case Convidado
      Case Is = "BRIDADOR"
        ' With TQ_Expansao the tank has no dosing functions; only filling, pumping and discharge
        ' are driven.
        If TQ_Expansao Then
          STQ_Expansao()
        Else
          SCDosador()
        End If
        SConfirma_ENCHE()
        SConfirma_RECIRCULO()
        ' The BRIDADOR host is told of an accepted confirmation and the flag is consumed, so it is
        ' forwarded once per confirmation.
        If Remoto_Confirmado Then
          BridaDor.Dosador_Confirmado = True
          Remoto_Confirmado = False
        End If
      Case Is = "CDS"
        If TQ_Expansao Then
          STQ_Expansao()
        Else
          SCDosador()
        End If
        SConfirma_ENCHE_CDS()
        SConfirma_RECIRCULO_CDS()
        If Remoto_Confirmado Then
          Remoto_Confirmado = False
        End If
      Case Else
        If TQ_Expansao Then
          STQ_Expansao()
        Else
          SCDosador()
        End If
        SConfirma_ENCHE()
        SConfirma_RECIRCULO()
    End Select
    ' Runs after confirmation so that a Recirculo_Finaliza or a finished rinse from this pass can
    ' close its operation.
    SFinaliza_Operacoes()
    ' Must follow the valve logic, because SBomba reads the valve and pump requests set above.
    SBomba()
    SAgitador()
    STemperatura()
    ' Saving the step and clearing Mudou_Passo last keeps the step-change flag visible to every
    ' routine in this pass.
    Passo_Anterior = PUBLICA.Passo_Atual
    Mudou_Passo = False
  End Sub
  ''' <summary>
  ''' Normal dosing tank logic. Each sub-routine sets its own request flags, and the valve outputs
  ''' are then built by OR-ing the requests from manual, automatic, waiting-state, rinse and
  ''' recirculation sources.
  ''' </summary>
  Private Sub SCDosador()
    SMolinelos()
    ' Falha_Dosagem here is the value left by the previous pass's SDosagem. Once the machine
    ' temperature reaches Config_Int(94), injection and dosing are stopped.
    Injeta_Dosa_Impedida = Falha_Dosagem Or PUBLICA.Maquina_Graus_Atual >= Config_Int(94)
    SAgua_Limpa()
    SRetorno()
    SInjecao()
    SDosagem()
    SRecirculo()
    SDescarga()
    SCirculacao()
    Valvula_Agua_Limpa = Agua_Limpa_Manual Or Agua_Limpa_Automatico Or Agua_Limpa_Espera Or Seq_Lava_Lava_1 Or Seq_Lava_Lava_2
    Valvula_Circulacao = Botao_FRM_Circulacao Or Seq_Lava_Circula
    Valvula_Descarga = Botao_FRM_Descarga Or Seq_Lava_Descarga
    Valvula_Injeta = Injeta_Automatico Or Injeta_Manual Or Injeta_Zero_Litros Or Injeta_Espera Or Seq_Lava_Injeta1 Or Seq_Lava_Injeta2 Or Injeta_Recirculo
    ' The dosing valve opens both for the dosing pulses and whenever the injection valve is open.
    Valvula_Dosagem = Dosa_Pulsada Or Valvula_Injeta
    Valvula_Retorno = Retorno_Manual Or Retorno_Automatico Or Retorno_Espera Or Seq_Lava_Retorna Or Retorna_Recirculo
    ' With ED_PROJETO(0) false, these five outputs are forced closed after they have been
    ' computed.
    If ED_PROJETO(0) = False Then
      Valvula_Agua_Limpa = False
      Valvula_Retorno = False
      Valvula_Injeta = False
      Valvula_Dosagem = False
      Valvula_Circulacao = False
    End If
  End Sub
  ''' <summary>
  ''' Converts the PT100 reading to degrees and drives the steam valve: by hand when the cycle is
  ''' off or waiting, by a setpoint when the cycle runs, and blocked by pause or by Sensor_Tampa.
  ''' </summary>
  Private Sub STemperatura()
    ' A Graus_Numero_Maior below 10 is treated as no temperature scaling: the temperature reads 0
    ' and steam stays off.
    If Graus_Numero_Maior < 10 Then
      Graus_Atual = 0
      Botao_FRM_Vapor = False
      Valvula_Vapor = False
    Else
      ' FRP receives the raw PT100 value with the raw and degree bounds, and the result is rounded
      ' to one decimal.
      Graus_Atual = Math.Round(Relacao_Proporcional.FRP(Graus_Numero_Menor, Graus_Numero_Maior, Graus_Menor, Graus_Maior, PT100, False), 1)
      If PUBLICA.CICLO_STATUS_LIGADO Then
        If PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
          Valvula_Vapor = Botao_FRM_Vapor
        Else
          Botao_FRM_Vapor = False
          ' On/off control with a 2-degree offset. For example, with OPERACAO_Graus 60 steam is on
          ' below 58 and off from 58.0 up, with no separate switch-off band.
          Valvula_Vapor = Graus_Atual < OPERACAO_Graus - 2
        End If
        ' Pause overrides both the waiting-state button and the automatic control.
        If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Then
          Valvula_Vapor = False
          Botao_FRM_Vapor = False
        End If
      Else
        Valvula_Vapor = Botao_FRM_Vapor
      End If
      ' Steam is held off until Sensor_Tampa has stayed true for 3 s. Losing the sensor zeroes the
      ' counter, so the full delay starts again. After 3 s the counter is stopped, not zeroed, so
      ' it stays past the limit.
      If Sensor_Tampa = False Then
        lcont_Sensor_Tampa_Vapor.Parar()
        lcont_Sensor_Tampa_Vapor.Zerar()
        Valvula_Vapor = False
      Else
        lcont_Sensor_Tampa_Vapor.Iniciar()
        If lcont_Sensor_Tampa_Vapor.Segundos >= 3 Then
          lcont_Sensor_Tampa_Vapor.Parar()
        Else
          Valvula_Vapor = False
        End If
      End If
    End If
  End Sub
  ''' <summary>
  ''' Drives the agitator. With no Transmissor_Tanque_Cheio calibration it uses the button and
  ''' Sensor_Nivel_Trabalho; otherwise it uses the level and a 3-second delay, with the same
  ''' 3-second Sensor_Tampa wait as the steam.
  ''' </summary>
  Private Sub SAgitador()
    ' A Litros_Liga_Agitador below 1 disables the agitator entirely.
    If Litros_Liga_Agitador < 1 Then
      Saida_Agitador = False
    Else
      If Transmissor_Tanque_Cheio < 1 Then
        If Botao_FRM_Agitador And Sensor_Nivel_Trabalho Then
          Saida_Agitador = True
        Else
          Saida_Agitador = False
        End If
      Else
        ' The level must stay at or above Litros_Liga_Agitador for 3 s. Until then this branch
        ' leaves Saida_Agitador at its previous value.
        If Litros_Atual >= Litros_Liga_Agitador Then
          lcont_Ret_Liga_Agitador.Iniciar()
          If lcont_Ret_Liga_Agitador.Segundos >= 3 Then
            lcont_Ret_Liga_Agitador.Parar()
            Saida_Agitador = Botao_FRM_Agitador
          End If
        Else
          lcont_Ret_Liga_Agitador.Parar()
          lcont_Ret_Liga_Agitador.Zerar()
          Saida_Agitador = False
        End If
        If Sensor_Tampa = False Then
          lcont_Sensor_Tampa_Agitador.Parar()
          lcont_Sensor_Tampa_Agitador.Zerar()
          Saida_Agitador = False
        Else
          lcont_Sensor_Tampa_Agitador.Iniciar()
          If lcont_Sensor_Tampa_Agitador.Segundos >= 3 Then
            lcont_Sensor_Tampa_Agitador.Parar()
          Else
            Saida_Agitador = False
          End If
        End If
      End If
    End If
  End Sub
  ''' <summary>
  ''' Toggles circulation from the external button edge, and forces it off while the cycle runs
  ''' outside the waiting state.
  ''' </summary>
  Private Sub SCirculacao()
    If Botao_Externo_Circulacao And Not Botao_Externo_Circulacao_Apertado Then
      Botao_FRM_Circulacao = Not Botao_FRM_Circulacao
    End If
    Botao_Externo_Circulacao_Apertado = Botao_Externo_Circulacao
    If PUBLICA.CICLO_STATUS_LIGADO And Not PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
      Botao_FRM_Circulacao = False
    End If
  End Sub
  ''' <summary>
  ''' Fill confirmation for the default and BRIDADOR hosts. Modo_Confirma values: 0 password only, 1
  ''' local button, 2 remote or password, 3 both local and remote in either order.
  ''' </summary>
  Private Sub SConfirma_ENCHE()
    ' While recirculating, confirmation is handled by SConfirma_RECIRCULO instead.
    If OPERACAO_Recirculo Then Exit Sub
    ' These two assignments run in order. During a clean-water or return operation the ready flag
    ' is dropped, but it comes back in the same pass once the level reaches Litros_Encher, or at
    ' once with TQ_Expansao.
    If OPERACAO_Agua_Limpa Or OPERACAO_Retorno Then
      Dosador_Pronto = False
    End If
    If TQ_Expansao Or Litros_Atual >= Litros_Encher Then
      Dosador_Pronto = True
    End If
    ' Dosador_Pronto latches true and stays true until a confirmation or one of the resets above
    ' clears it.
    If Dosador_Pronto = False Then
      Texto_Botao_Confirma = Enchendo
    Else
      Select Case Modo_Confirma
        Case Is = 0
          Texto_Botao_Confirma = Indefinido
          If Confirma_Enche_Com_Senha And Dosador_Pronto Then
            Confirma_Remoto = False
            Remoto_Confirmado = True
            Dosador_Pronto = False
            Pn_Dosador_Visivel = False
            Cala_Buzina = True
            Botao_FRM_Agitador = False
          End If
        Case Is = 1
          Texto_Botao_Confirma = Local
          If (Botao_FRM_Confirma_Enche Or Dispensa_Confirmacao) And Dosador_Pronto Then
            Dosador_Pronto = False
            Pn_Dosador_Visivel = False
            Cala_Buzina = True
            Botao_FRM_Agitador = False
          End If
        Case Is = 2
          Texto_Botao_Confirma = Remoto
          If (Confirma_Remoto Or Confirma_Enche_Com_Senha) And Dosador_Pronto Then
            Confirma_Remoto = False
            Remoto_Confirmado = True
            Dosador_Pronto = False
            Pn_Dosador_Visivel = False
            Cala_Buzina = True
            Botao_FRM_Agitador = False
          End If
        Case Is = 3
          ' Both sides must confirm, in either order. If the remote and the button arrive in the
          ' same pass, the button's assignment runs last, so the state becomes 1 and a fresh
          ' remote confirmation is needed.
          Select Case Memoria_Confirma_Misto
            Case Is = 0
              Texto_Botao_Confirma = Misto
              If Confirma_Remoto Or Confirma_Enche_Com_Senha Then
                Confirma_Remoto = False
                Memoria_Confirma_Misto = 2
              End If
              If Botao_FRM_Confirma_Enche Then
                Memoria_Confirma_Misto = 1
              End If
            Case Is = 1
              Texto_Botao_Confirma = Remoto
              If (Confirma_Remoto Or Confirma_Enche_Com_Senha) And Dosador_Pronto Then
                Confirma_Remoto = False
                Memoria_Confirma_Misto = 3
              End If
            Case Is = 2
              Texto_Botao_Confirma = Local
              If Botao_FRM_Confirma_Enche And Dosador_Pronto Then
                Memoria_Confirma_Misto = 3
              End If
            Case Is = 3
              Memoria_Confirma_Misto = 0
              Confirma_Remoto = False
              Remoto_Confirmado = True
              Dosador_Pronto = False
              Pn_Dosador_Visivel = False
              Botao_FRM_Agitador = False
          End Select
      End Select
      ' Button and password requests are cleared only after a ready pass. A press made while the
      ' tank is still filling stays latched and is acted on once Dosador_Pronto turns true.
      Botao_FRM_Confirma_Enche = False
      Confirma_Enche_Com_Senha = False
    End If
  End Sub
  ''' <summary>
  ''' Fill confirmation for the CDS host. The logic matches SConfirma_ENCHE, but 0 is local, 1 is
  ''' remote, 2 is mixed, and any other value accepts the password alone.
  ''' </summary>
  Private Sub SConfirma_ENCHE_CDS()
    If OPERACAO_Recirculo Then Exit Sub
    If OPERACAO_Agua_Limpa Or OPERACAO_Retorno Then
      Dosador_Pronto = False
    End If
    If TQ_Expansao Or Litros_Atual >= Litros_Encher Then
      Dosador_Pronto = True
    End If
    If Dosador_Pronto = False Then
      Texto_Botao_Confirma = Enchendo
    Else
      Select Case Modo_Confirma
        Case Is = 0
          Texto_Botao_Confirma = Local
          If (Botao_FRM_Confirma_Enche Or Dispensa_Confirmacao) And Dosador_Pronto Then
            Dosador_Pronto = False
            Pn_Dosador_Visivel = False
            Cala_Buzina = True
            Botao_FRM_Agitador = False
          End If
        Case Is = 1
          Texto_Botao_Confirma = Remoto
          If (Confirma_Remoto Or Confirma_Enche_Com_Senha) And Dosador_Pronto Then
            Confirma_Remoto = False
            Remoto_Confirmado = True
            Dosador_Pronto = False
            Pn_Dosador_Visivel = False
            Cala_Buzina = True
            Botao_FRM_Agitador = False
          End If
        Case Is = 2
          Select Case Memoria_Confirma_Misto
            Case Is = 0
              Texto_Botao_Confirma = Misto
              ' Unlike the default host's mixed mode, state 0 here advances to 2 on
              ' Confirma_Remoto alone; a password reaches only states 1 and 3.
              If Confirma_Remoto Then
                Confirma_Remoto = False
                Memoria_Confirma_Misto = 2
              End If
              If Botao_FRM_Confirma_Enche Then
                Memoria_Confirma_Misto = 1
              End If
            Case Is = 1
              Texto_Botao_Confirma = Remoto
              If (Confirma_Remoto Or Confirma_Enche_Com_Senha) And Dosador_Pronto Then
                Confirma_Remoto = False
                Memoria_Confirma_Misto = 3
              End If
            Case Is = 2
              Texto_Botao_Confirma = Local
              If Botao_FRM_Confirma_Enche And Dosador_Pronto Then
                Memoria_Confirma_Misto = 3
              End If
            Case Is = 3
              Memoria_Confirma_Misto = 0
              Confirma_Enche_Com_Senha = False
              Confirma_Remoto = False
              Remoto_Confirmado = True
              Dosador_Pronto = False
              Pn_Dosador_Visivel = False
              Botao_FRM_Agitador = False
          End Select
        Case Else
          Texto_Botao_Confirma = Indefinido
          If Confirma_Enche_Com_Senha And Dosador_Pronto Then
            Confirma_Enche_Com_Senha = False
            Confirma_Remoto = False
            Remoto_Confirmado = True
            Dosador_Pronto = False
            Pn_Dosador_Visivel = False
            Cala_Buzina = True
            Botao_FRM_Agitador = False
          End If
      End Select
      Botao_FRM_Confirma_Enche = False
      Confirma_Enche_Com_Senha = False
    End If
  End Sub
  ''' <summary>
  ''' Confirmation that ends recirculation, using the same mode numbers as SConfirma_ENCHE.
  ''' Acceptance sets Recirculo_Finaliza, which SRecirculo consumes on the next pass because it runs
  ''' earlier in SDosador.
  ''' </summary>
  Private Sub SConfirma_RECIRCULO()
    ' Outside recirculation a pending password confirmation is discarded, so it cannot end a later
    ' recirculation.
    If Not OPERACAO_Recirculo Then
      Confirma_Recirculo_Com_Senha = False
      Exit Sub
    End If
    Select Case Modo_Confirma
      Case Is = 0
        Texto_Botao_Recirculo = Indefinido
        If Confirma_Recirculo_Com_Senha Then
          Confirma_Remoto = False
          Remoto_Confirmado = True
          Dosador_Pronto = False
          Pn_Dosador_Visivel = False
          Cala_Buzina = True
          Botao_FRM_Agitador = False
          Recirculo_Finaliza = True
        End If
      Case Is = 1
        Texto_Botao_Recirculo = Local
        If Botao_Confirma_Recirculo Then
          Botao_Confirma_Recirculo = False
          Recirculo_Finaliza = True
          Botao_FRM_Agitador = False
        End If
      Case Is = 2
        Texto_Botao_Recirculo = Remoto
        If Confirma_Remoto Or Confirma_Recirculo_Com_Senha Then
          Recirculo_Finaliza = True
          Botao_FRM_Agitador = False
          Confirma_Remoto = False
          Remoto_Confirmado = True
        End If
      Case Is = 3
        ' The mixed-mode state lives in RETENTIVOS.Confirma_Misto_Recirculo rather than in a field
        ' of this class. If remote and button arrive in the same pass, the remote branch clears
        ' Botao_Confirma_Recirculo first, so the state becomes 2 and another button press is
        ' needed.
        Select Case RETENTIVOS.Confirma_Misto_Recirculo
          Case Is = 0
            Texto_Botao_Recirculo = Misto
            If Confirma_Remoto Or Confirma_Recirculo_Com_Senha Then
              Botao_Confirma_Recirculo = False
              Confirma_Remoto = False
              RETENTIVOS.Confirma_Misto_Recirculo = 2
            End If
            If Botao_Confirma_Recirculo Then
              Botao_Confirma_Recirculo = False
              RETENTIVOS.Confirma_Misto_Recirculo = 1
            End If
          Case Is = 1
            Texto_Botao_Recirculo = Remoto
            If Confirma_Remoto Or Confirma_Recirculo_Com_Senha Then
              Confirma_Remoto = False
              RETENTIVOS.Confirma_Misto_Recirculo = 3
            End If
          Case Is = 2
            Texto_Botao_Recirculo = Local
            If Botao_Confirma_Recirculo Then
              Botao_Confirma_Recirculo = False
              RETENTIVOS.Confirma_Misto_Recirculo = 3
            End If
          Case Is = 3
            RETENTIVOS.Confirma_Misto_Recirculo = 0
            Botao_Confirma_Recirculo = False
            Confirma_Remoto = False
            Remoto_Confirmado = True
            Recirculo_Finaliza = True
            Botao_FRM_Agitador = False
        End Select
    End Select
    ' Cleared at the end of every recirculating pass, so a password confirmation acts as a
    ' one-pass pulse.
    Confirma_Recirculo_Com_Senha = False
  End Sub
  ''' <summary>
  ''' Recirculation confirmation for the CDS host: 0 is local, 1 is remote, 2 is mixed, and any
  ''' other value accepts the password alone, matching SConfirma_ENCHE_CDS.
  ''' </summary>
  Private Sub SConfirma_RECIRCULO_CDS()
    If Not OPERACAO_Recirculo Then
      Confirma_Recirculo_Com_Senha = False
      Exit Sub
    End If
    Select Case Modo_Confirma
      Case Is = 0
        Texto_Botao_Recirculo = Local
        If Botao_Confirma_Recirculo Then
          Botao_Confirma_Recirculo = False
          Recirculo_Finaliza = True
          Botao_FRM_Agitador = False
        End If
      Case Is = 1
        Texto_Botao_Recirculo = Remoto
        If Confirma_Remoto Or Confirma_Recirculo_Com_Senha Then
          Recirculo_Finaliza = True
          Botao_FRM_Agitador = False
          Confirma_Remoto = False
          Remoto_Confirmado = True
        End If
      Case Is = 2
        Select Case RETENTIVOS.Confirma_Misto_Recirculo
          Case Is = 0
            Texto_Botao_Recirculo = Misto
            If Confirma_Remoto Or Confirma_Recirculo_Com_Senha Then
              Botao_Confirma_Recirculo = False
              Confirma_Remoto = False
              RETENTIVOS.Confirma_Misto_Recirculo = 2
            End If
            If Botao_Confirma_Recirculo Then
              Botao_Confirma_Recirculo = False
              RETENTIVOS.Confirma_Misto_Recirculo = 1
            End If
          Case Is = 1
            Texto_Botao_Recirculo = Remoto
            If Confirma_Remoto Or Confirma_Recirculo_Com_Senha Then
              Confirma_Remoto = False
              RETENTIVOS.Confirma_Misto_Recirculo = 3
            End If
          Case Is = 2
            Texto_Botao_Recirculo = Local
            If Botao_Confirma_Recirculo Then
              Botao_Confirma_Recirculo = False
              RETENTIVOS.Confirma_Misto_Recirculo = 3
            End If
          Case Is = 3
            RETENTIVOS.Confirma_Misto_Recirculo = 0
            Botao_Confirma_Recirculo = False
            Confirma_Remoto = False
            Remoto_Confirmado = True
            Recirculo_Finaliza = True
            Botao_FRM_Agitador = False
        End Select
      Case Else
        Texto_Botao_Recirculo = Indefinido
        If Confirma_Recirculo_Com_Senha Then
          Confirma_Remoto = False
          Remoto_Confirmado = True
          Dosador_Pronto = False
          Pn_Dosador_Visivel = False
          Cala_Buzina = True
          Botao_FRM_Agitador = False
          Recirculo_Finaliza = True
        End If
    End Select
    Confirma_Recirculo_Com_Senha = False
  End Sub
  ''' <summary>
  ''' Expansion-tank variant. Clean water tops up the tank, and the pump plus injection valve
  ''' transfer its content, driven by Sensor_Nivel_Trabalho and Sensor_Nivel_Minimo with 3-second
  ''' off-delays. Discharge follows the machine's discharge output while the cycle runs.
  ''' </summary>
  Private Sub STQ_Expansao()
    'TANQUE DE EXPANSÃO TEM BOMBA PARA ENCHER
    'TODA VEZ QUE O DOSADOR FOR ENCHIDO A BOMBA TAMBÉM É LIGADA
    'A BOMBA ATUALIZA O NIVEL DO DOSADOR (PRIORIDADE A EXPANSÃO)
    'A BOMBA SÓ É LIGADA SE HOUVER AGUA NO TANQUE
    'AGUA LIMPA VAI PARA O TANQUE DE EXPANSÃO
    If PUBLICA.CICLO_STATUS_LIGADO And Sensor_Nivel_Trabalho Then
      TQ_Exp_Habilita_Completar_Auto = True
    End If
    If PUBLICA.CICLO_STATUS_LIGADO = False Then
      TQ_Exp_Habilita_Completar_Auto = False
    End If
    ' Automatic top-up needs the enable latch, Config_Boole(14), no machine fill or discharge, the
    ' cycle outside the waiting state, and Sensor_Nivel_Trabalho off.
    If PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False And TQ_Exp_Habilita_Completar_Auto And
      Config_Boole(14) = True And PUBLICA.OPERACAO_Enche_Maquina = False And PUBLICA.OPERACAO_Descarga = False And Sensor_Nivel_Trabalho = False Then
      TQ_Exp_Completa_Nivel_Auto = True
    Else
      TQ_Exp_Completa_Nivel_Auto = False
    End If
    If PUBLICA.CICLO_STATUS_LIGADO And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
      Botao_FRM_Agua_Limpa = False
    End If
    Valvula_Agua_Limpa = Botao_FRM_Agua_Limpa Or TQ_Exp_Completa_Nivel_Auto
    ' These vetoes run after the valve is set, so they win. Reaching the working level also clears
    ' the manual clean-water button.
    If PUBLICA.Liga_Descarga_Maquina Or PUBLICA.Liga_Enche_Maquina Or IHM.Exibe_Frm_Fim_Ciclo Or ED_PROJETO(0) = False Or Sensor_Nivel_Trabalho = True Then
      Valvula_Agua_Limpa = False
      Botao_FRM_Agua_Limpa = False
    End If
    ' In the waiting state, injection is pressed once on entry. The pump then runs while
    ' Sensor_Nivel_Minimo is on and stops 3 s after it goes off.
    If PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
      If TQ_Exp_Memoria_Espera = False Then
        TQ_Exp_Memoria_Espera = True
        Botao_FRM_Injeta = True
      End If
      If Botao_FRM_Injeta = True Then
        If Sensor_Nivel_Minimo Then
          BBA_TQ_EXP = True
          Valvula_Injeta = True
        Else
          lcont_Ret_Desliga_Bomba.Iniciar()
          If lcont_Ret_Desliga_Bomba.Segundos >= 3 Then
            lcont_Ret_Desliga_Bomba.Parar()
            BBA_TQ_EXP = False
            Valvula_Injeta = False
          End If
        End If
      Else
        lcont_Ret_Desliga_Bomba.Parar()
        lcont_Ret_Desliga_Bomba.Zerar()
        BBA_TQ_EXP = False
        Valvula_Injeta = False
      End If
    Else
      If PUBLICA.CICLO_STATUS_LIGADO Then
        Botao_FRM_Injeta = False
        TQ_Exp_Memoria_Espera = False
        ' While running, the pump starts after Sensor_Nivel_Trabalho has been on for
        ' Config_Int(97) seconds. Any pass with the sensor on also zeroes the stop delay.
        If Sensor_Nivel_Trabalho Then
          lcont_Nivel_Trabalho.Iniciar()
          lcont_Ret_Desliga_Bomba.Parar()
          lcont_Ret_Desliga_Bomba.Zerar()
          If lcont_Nivel_Trabalho.Segundos >= Config_Int(97) Then
            lcont_Nivel_Trabalho.Parar()
            BBA_TQ_EXP = True
            Valvula_Injeta = True
          End If
        End If
        ' Losing Sensor_Nivel_Minimo, or a machine discharge, stops the pump after 3 s and
        ' restarts the working-level delay from zero.
        If Sensor_Nivel_Minimo = False Or PUBLICA.OPERACAO_Descarga = True Then
          lcont_Ret_Desliga_Bomba.Iniciar()
          lcont_Nivel_Trabalho.Parar()
          lcont_Nivel_Trabalho.Zerar()
          If lcont_Ret_Desliga_Bomba.Segundos >= 3 Then
            lcont_Ret_Desliga_Bomba.Parar()
            BBA_TQ_EXP = False
            Valvula_Injeta = False
          End If
        End If
      Else
        TQ_Exp_Memoria_Espera = False
        If Botao_FRM_Injeta = True Then
          If Sensor_Nivel_Minimo Then
            BBA_TQ_EXP = True
            Valvula_Injeta = True
          Else
            lcont_Ret_Desliga_Bomba.Iniciar()
            If lcont_Ret_Desliga_Bomba.Segundos >= 3 Then
              lcont_Ret_Desliga_Bomba.Parar()
              BBA_TQ_EXP = False
              Valvula_Injeta = False
            End If
          End If
        Else
          lcont_Ret_Desliga_Bomba.Parar()
          lcont_Ret_Desliga_Bomba.Zerar()
          BBA_TQ_EXP = False
          Valvula_Injeta = False
        End If
      End If
    End If
    If PUBLICA.CICLO_STATUS_LIGADO And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
      Botao_FRM_Descarga = PUBLICA.Liga_Descarga_Maquina
    End If
    Valvula_Descarga = Botao_FRM_Descarga
    If ED_PROJETO(0) = False Then
      Valvula_Descarga = False
      Botao_FRM_Descarga = False
    End If
  End Sub
  ''' <summary>
  ''' Clean-water fill. It works by hand up to Litros_Maximo, automatically up to Litros_Encher
  ''' while the operation is active, and by button in the waiting state, with a failure flag if
  ''' automatic filling lasts Config_Int(57) seconds.
  ''' </summary>
  Private Sub SAgua_Limpa()
    If Botao_Externo_Agua_Limpa And Not Botao_Externo_Agua_Limpa_Apertado Then
      Botao_FRM_Agua_Limpa = Not Botao_FRM_Agua_Limpa
    End If
    Botao_Externo_Agua_Limpa_Apertado = Botao_Externo_Agua_Limpa
    If PUBLICA.CICLO_STATUS_LIGADO And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
      Botao_FRM_Agua_Limpa = False
    End If
    If Litros_Atual >= Litros_Maximo Or (PUBLICA.CICLO_STATUS_LIGADO And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False) Then
      Agua_Limpa_Manual = False
    Else
      Agua_Limpa_Manual = Botao_FRM_Agua_Limpa
    End If
    ' The panel and the started flag are cleared only when Primeiro_Scan is set with the cycle
    ' off. In other passes a started operation keeps the dosing panel visible.
    If PUBLICA.CICLO_STATUS_LIGADO = False And PUBLICA.Primeiro_Scan Then
      Pn_Dosador_Visivel = False
      OPERACAO_Agua_Limpa_Iniciada = False
    End If
    If PUBLICA.Primeiro_Scan = False And OPERACAO_Agua_Limpa_Iniciada = True Then
      Pn_Dosador_Visivel = True
    End If
    ' Hiding the panel, for example through a fill confirmation, is what ends a started
    ' clean-water operation.
    If Pn_Dosador_Visivel = False Then
      OPERACAO_Agua_Limpa_Iniciada = False
    End If
    ' SFinaliza_Operacoes clears OPERACAO_Agua_Limpa in the same pass it first sees it, so from
    ' the next pass on the fill continues through OPERACAO_Agua_Limpa_Iniciada.
    If OPERACAO_Agua_Limpa Or OPERACAO_Agua_Limpa_Iniciada Then
      OPERACAO_Agua_Limpa_Iniciada = True
      ' With Litros_Encher 80, the fill runs until the level reaches 80 and then latches OK. A
      ' later drop to 78 does not reopen the valve while the operation stays active.
      If Litros_Atual < Litros_Encher And Agua_Limpa_OK = False Then
        Agua_Limpa_Automatico = True
        Agua_Limpa_OK = False
      Else
        Agua_Limpa_Automatico = False
        Agua_Limpa_OK = True
      End If
    Else
      Agua_Limpa_Automatico = False
      Agua_Limpa_OK = False
    End If
    If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
      Agua_Limpa_Automatico = False
    End If
    If PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
      Agua_Limpa_Espera = Botao_FRM_Agua_Limpa
    Else
      Agua_Limpa_Espera = False
    End If
    If Agua_Limpa_Automatico Then
      lcont_Falha_Agua_Limpa.Iniciar()
    Else
      lcont_Falha_Agua_Limpa.Parar()
      lcont_Falha_Agua_Limpa.Zerar()
      Falha_Agua_Limpa = False
    End If
    ' Falha_Agua_Limpa stays set only while automatic filling continues; the reset branch above
    ' clears it once filling stops.
    If lcont_Falha_Agua_Limpa.Segundos >= Config_Int(57) Then
      Falha_Agua_Limpa = True
    End If
  End Sub
  ''' <summary>
  ''' Return fill, built the same way as SAgua_Limpa with its own flags. The automatic-fill failure
  ''' limit is Tempo_Maximo_Enche seconds.
  ''' </summary>
  Private Sub SRetorno()
    If Botao_Externo_Retorno And Not Botao_Externo_retorno_Apertado Then
      Botao_FRM_Retorno = Not Botao_FRM_Retorno
    End If
    Botao_Externo_retorno_Apertado = Botao_Externo_Retorno
    If PUBLICA.CICLO_STATUS_LIGADO And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
      Botao_FRM_Retorno = False
    End If
    If Litros_Atual >= Litros_Maximo Or (PUBLICA.CICLO_STATUS_LIGADO And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False) Then
      Retorno_Manual = False
    Else
      Retorno_Manual = Botao_FRM_Retorno
    End If
    If PUBLICA.CICLO_STATUS_LIGADO = False And PUBLICA.Primeiro_Scan Then
      Pn_Dosador_Visivel = False
      OPERACAO_Retorno_Iniciada = False
    End If
    If PUBLICA.Primeiro_Scan = False And OPERACAO_Retorno_Iniciada = True Then
      Pn_Dosador_Visivel = True
    End If
    If Pn_Dosador_Visivel = False Then
      OPERACAO_Retorno_Iniciada = False
    End If
    If OPERACAO_Retorno Or OPERACAO_Retorno_Iniciada Then
      OPERACAO_Retorno_Iniciada = True
      If Litros_Atual < Litros_Encher And Retorno_OK = False Then
        Retorno_Automatico = True
        Retorno_OK = False
      Else
        Retorno_Automatico = False
        Retorno_OK = True
      End If
    Else
      Retorno_Automatico = False
      Retorno_OK = False
    End If
    If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
      Retorno_Automatico = False
    End If
    If PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
      Retorno_Espera = Botao_FRM_Retorno
    Else
      Retorno_Espera = False
    End If
    If Retorno_Automatico Then
      lcont_Falha_Retorno.Iniciar()
    Else
      lcont_Falha_Retorno.Parar()
      lcont_Falha_Retorno.Zerar()
      Falha_Retorno = False
    End If
    If lcont_Falha_Retorno.Segundos >= Tempo_Maximo_Enche Then
      Falha_Retorno = True
    End If
  End Sub
  ''' <summary>
  ''' Toggles the discharge button on the external button's rising edge, and forces it off while the
  ''' cycle runs outside the waiting state. SCDosador adds the rinse-sequence discharge to it.
  ''' </summary>
  Private Sub SDescarga()
    If Botao_Externo_Descarga And Not Botao_Externo_Descarga_Apertado Then
      Botao_FRM_Descarga = Not Botao_FRM_Descarga
    End If
    Botao_Externo_Descarga_Apertado = Botao_Externo_Descarga
    If PUBLICA.CICLO_STATUS_LIGADO And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
      Botao_FRM_Descarga = False
    End If
  End Sub
  ''' <summary>
  ''' Handles manual injection by button and automatic injection for the injection operation. When
  ''' the tank empties, it raises a rinse request after Retardo_Fecha_Injecao seconds and flags a
  ''' failure after 600 s of continuous automatic injection.
  ''' </summary>
  Private Sub SInjecao()
    ' Automatic injection stops on any of these: blocked by temperature or dosing failure, a
    ' molinelo stop, ED_PROJETO(2) false, the circulation pump off in both directions, pause, or
    ' the dosing panel still visible.
    Para_Injecao = Injeta_Dosa_Impedida Or Para_Injecao_Dosagem_Enrosco_Molinelo Or Para_Injecao_Dosagem_Falha_Molinelo Or ED_PROJETO(2) = False _
      Or (Not (PUBLICA.Saida_Bomba_Circulacao_Liga Or PUBLICA.Saida_Bomba_Circulacao_Reverso)) Or PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Or Pn_Dosador_Visivel = True
    If Botao_Externo_Injeta And Not Botao_Externo_Injeta_Apertado Then
      Botao_FRM_Injeta = Not Botao_FRM_Injeta
    End If
    Botao_Externo_Injeta_Apertado = Botao_Externo_Injeta
    If PUBLICA.CICLO_STATUS_LIGADO And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
      Botao_FRM_Injeta = False
    End If
    ' Manual injection continues while the level is above Zero_Litros. Once it is at or below, the
    ' button releases itself after Retardo_Fecha_Injecao seconds; Injeta_Manual stays on until
    ' that release.
    If Botao_FRM_Injeta = True Then
      If Litros_Atual > Zero_Litros Then
        Injeta_Manual = True
      Else
        lcont_Injeta_Manual.Iniciar()
        If lcont_Injeta_Manual.Segundos >= Retardo_Fecha_Injecao Then
          lcont_Injeta_Manual.Parar()
          Botao_FRM_Injeta = False
        End If
      End If
    Else
      lcont_Injeta_Manual.Parar()
      lcont_Injeta_Manual.Zerar()
      Injeta_Manual = False
    End If
    ' While the panel waits for confirmation, the authorization alarm sounds unless
    ' Dispensa_Confirmacao is set.
    If Pn_Dosador_Visivel = True And OPERACAO_Injecao Then
      Alarme_Autoriza_Injecao = Not Dispensa_Confirmacao
    Else
      Alarme_Autoriza_Injecao = False
    End If
    ' Automatic injection runs only after confirmation has hidden the panel, outside the waiting
    ' state, and with no rinse sequence in progress.
    If OPERACAO_Injecao And Pn_Dosador_Visivel = False And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False And Solicita_Seq_Lavagem = False Then
      If Zero_Litros < 200 Then
        Injecao_Finaliza_Direto = False
        If Litros_Atual > Zero_Litros Then
          Injeta_Automatico = True
        Else
          lcont_Injeta_Automatico.Iniciar()
          ' After the tank has been empty for Retardo_Fecha_Injecao seconds, a rinse is requested.
          ' SSequencia_Lavagem turns the request into Solicita_Seq_Lavagem on the next pass, which
          ' leaves this branch.
          If lcont_Injeta_Automatico.Segundos >= Retardo_Fecha_Injecao Then
            lcont_Injeta_Automatico.Parar()
            Injecao_Seq_Lavagem = True
          End If
        End If
      Else
        Injecao_Finaliza_Direto = True
      End If
      If Para_Injecao Then
        Injeta_Automatico = False
      End If
      ' Once set, Injeta_Automatico stays on until Para_Injecao or the end of the operation, so
      ' the 600-second failure counts continuous injection.
      If Injeta_Automatico Then
        lcont_Falha_Injecao.Iniciar()
        If lcont_Falha_Injecao.Segundos >= 600 Then
          lcont_Falha_Injecao.Parar()
          Falha_Injecao = True
        End If
      Else
        lcont_Falha_Injecao.Parar()
        lcont_Falha_Injecao.Zerar()
        Falha_Injecao = False
      End If
    Else
      lcont_Injeta_Automatico.Parar()
      lcont_Injeta_Automatico.Zerar()
      Injeta_Automatico = False
      lcont_Falha_Injecao.Parar()
      lcont_Falha_Injecao.Zerar()
      Falha_Injecao = False
      Injecao_Seq_Lavagem = False
    End If
    If PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
      Injeta_Espera = Botao_FRM_Injeta
    Else
      Injeta_Espera = False
    End If
  End Sub
  ''' <summary>
  ''' Public so callers can refresh the level on its own. The computed volume is rounded to one
  ''' decimal and fed into the averaging block with Litros_Atual, which is rounded again. If
  ''' anything throws, the message goes to Erro and Litros_Atual keeps its previous value.
  ''' </summary>
  Public Sub SLitros()
    Dim Litros As Double
    Try
      Litros = Math.Round(Calculo_Litros_Tanque.F_Calculo_Litros_Tanque(Transmissor_Nivel, Altura_Cilindro, Diametro_Cilindro, Altura_Cone,
     Diametro_Menor_Cone, Transmissor_Tanque_Cheio, Transmissor_Cone_Cheio, Transmissor_Tanque_Vazio), 1)
      Call Media_Nivel.SMedia_Analogica(Litros_Atual, Litros, Config_Int(1), 100)
      Litros_Atual = Math.Round(Litros_Atual, 1)
    Catch E1 As Exception
      Erro = E1.Message
    End Try
  End Sub
  ''' <summary>
  ''' Curve-controlled dosing. The setpoint falls from the start level to zero over
  ''' Tempo_Dosagem_Passo minutes. The dosing valve pulses only while the level is above the
  ''' setpoint, and low level, overrun time and deviation from the curve end dosing or raise alarms.
  ''' </summary>
  Private Sub SDosagem()
    Call Formata_Tempo.SFormata_Segundos_Em_HMS(lcont_Tempo_Dosagem.Segundos, H, "00H", M,
      "00M", S, "00S", Dosagem_HMS)
    If OPERACAO_Dosagem And Pn_Dosador_Visivel Then
      Alarme_Autoriza_Dosagem = Not Dispensa_Confirmacao
    Else
      Alarme_Autoriza_Dosagem = False
    End If
    ' When not dosing, or while waiting for the operator, all dosing outputs and timers reset.
    ' Litros_Inicial and SP_Litros are zeroed on every pass but the first, so a restart keeps the
    ' retained values.
    If OPERACAO_Dosagem = False Or Pn_Dosador_Visivel Then
      ' Litros_Inicial and SP_Litros are zeroed here only when PUBLICA.Primeiro_Scan is true.
      If PUBLICA.Primeiro_Scan Then
        Litros_Inicial = 0
        SP_Litros = 0
      End If
      Bomba_Na_Dosagem = False
      Dosa_Pulsada = False
      Injeta_Zero_Litros = False
      lcont_Finaliza_Dosagem.Parar()
      lcont_Finaliza_Dosagem.Zerar()
      lcont_Tempo_Dosagem.Parar()
      lcont_Tempo_Dosagem.Zerar()
      lcont_Ret_Alarme_Dosagem.Parar()
      lcont_Ret_Alarme_Dosagem.Zerar()
      Alarme_Dosagem = False
      Dosagem_Seq_Lavagem = False
      Exit Sub
    End If
    ' Alarme_Dosagem is the value from the previous pass, so an alarm keeps dosing stopped until
    ' its conditions clear.
    Para_Dosagem = Para_Injecao_Dosagem_Enrosco_Molinelo Or Para_Injecao_Dosagem_Falha_Molinelo Or ED_PROJETO(2) = False _
        Or Not (PUBLICA.Saida_Bomba_Circulacao_Liga Or PUBLICA.Saida_Bomba_Circulacao_Reverso) Or PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA _
        Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Or Alarme_Dosagem
    ' After the first pass T_Decorrido follows the dosing timer and is the elapsed time the curve
    ' uses; on the first pass after a start the timer is restored from it.
    If PUBLICA.Primeiro_Scan Then
      T_Decorrido = lcont_Tempo_Dosagem.Segundos
    Else
      lcont_Tempo_Dosagem.Segundos = T_Decorrido
    End If
    Bomba_Na_Dosagem = Not Solicita_Seq_Lavagem And Not Para_Dosagem
    ' The astable block drives Dosa_Pulsada from Config_Int(47) and Config_Int(59) × 1000. Later
    ' checks force it false.
    Call Dosagem_Astavel.SAstavel_Mili_Seg(Dosa_Pulsada, True, Config_Int(47), Config_Int(59) * 1000, True, 10)
    lcont_Tempo_Dosagem.Iniciar()
    Dim Volume As Integer
    Dim Tempo As Integer
    Dim Slope, Factor, SP_ As Double
    Try
      '-------REGRA DE CALCULO DA DOSAGEM DE ACORDO COM A CURVA---------
      If Litros_Inicial <= 0 And Para_Dosagem = False Then
        Litros_Inicial = Litros_Atual
        SP_Litros = Litros_Inicial
      End If
      Volume = Litros_Inicial
      ' Volume and Tempo are clamped to at least 1 so that the divisions below cannot divide by
      ' zero.
      If Volume <= 0 Then
        Volume = 1
      End If
      Tempo = Tempo_Dosagem_Passo * 60
      If Tempo <= 0 Then
        Tempo = 1
      End If
      Slope = Volume / Tempo
      If Curva_Dosagem = 0 Then
        If Retoma_SP Then
          lcont_Ret_Alarme_Dosagem.Parar()
          lcont_Ret_Alarme_Dosagem.Zerar()
          Retoma_SP = False
          ' For the linear curve, the timer is moved to the time at which the straight line
          ' crosses the current level.
          lcont_Tempo_Dosagem.Segundos = Rel_Prop.FRP(0, Volume, 0, Tempo, Litros_Atual, True)
        End If
        SP_Litros = Math.Round(Rel_Prop.FRP(0, Tempo, 0, Volume, T_Decorrido, True), 1)
      Else
        ' Curva_Dosagem negative and positive give the same curve, because only its absolute value
        ' is used.
        If Indice_Curvas <= 0 Or Indice_Curvas >= 2 Then
          Indice_Curvas = 1
        End If
        Factor = Math.Abs(Curva_Dosagem) * Indice_Curvas
        If Retoma_SP Then
          lcont_Ret_Alarme_Dosagem.Parar()
          lcont_Ret_Alarme_Dosagem.Zerar()
          Retoma_SP = False
          ' Inverts the curve formula below to find the elapsed time at which the setpoint equals
          ' the current level. With Volume 200, Tempo 600, Factor 1 and a level of 133.3, this
          ' gives 2 / (200/40000 + 1/600) = 300 s.
          lcont_Tempo_Dosagem.Segundos = (1 + Factor) / (Volume / ((Tempo * Volume) - (Tempo * Litros_Atual)) + Factor / Tempo)
        End If
        ' With Volume 200, Tempo 600 and Factor 1, the setpoint is 200 at t = 0, 200 −
        ' (200/900)·300 = 133.3 at t = 300, and 0 at t = 600. Factor 0 gives a straight line, and
        ' a larger factor keeps the level higher early on.
        SP_ = Volume - (Volume / (Tempo * (Factor - (Factor * T_Decorrido / Tempo) + 1))) * T_Decorrido
        SP_Litros = Math.Round(SP_, 1)
      End If
    Catch ex As Exception
      Erro = ex.Message
      ' On a calculation error the setpoint equals the current level, which stops the pulses
      ' below.
      SP_Litros = Litros_Atual
    End Try
    If SP_Litros < 0 Then
      SP_Litros = 0
    End If
    ' Dosing happens only while the level is above the falling setpoint.
    If SP_Litros >= Litros_Atual Or Para_Dosagem Or Solicita_Seq_Lavagem Then
      Dosa_Pulsada = False
    End If
    ' Below Zero_Litros the injection valve opens to empty the tank. After Retardo_Fecha_Injecao
    ' seconds a rinse is requested, which closes the dosing operation once the rinse finishes.
    If Litros_Atual < Zero_Litros Then
      Injeta_Zero_Litros = True
      lcont_Finaliza_Dosagem.Iniciar()
      If lcont_Finaliza_Dosagem.Segundos >= Retardo_Fecha_Injecao Then
        Injeta_Zero_Litros = False
        Dosagem_Seq_Lavagem = True
      End If
    End If
    ' Dosing longer than Tempo_Falha_Dosagem stops the timer and sets Falha_Dosagem. SCDosador
    ' then blocks injection and dosing on the next pass.
    If lcont_Tempo_Dosagem.Segundos >= Tempo_Falha_Dosagem Then
      lcont_Tempo_Dosagem.Parar()
      Falha_Dosagem = True
    Else
      Falha_Dosagem = False
    End If
    If Para_Dosagem Then
      Dosa_Pulsada = False
      Injeta_Zero_Litros = False
      lcont_Tempo_Dosagem.Parar()
    End If
    Dim Alarme_Dosagem_ As Boolean
    ' The deviation alarm applies only while the setpoint is above Zero_Litros and the level is
    ' below Config_Int(48). With SP_Litros 100 and Config_Int(61) at 10, a level outside 90..110
    ' for Config_Int(62) seconds sets it.
    If SP_Litros > Zero_Litros And Litros_Atual < Config_Int(48) Then
      If Litros_Atual > (SP_Litros + ((SP_Litros * Config_Int(61)) / 100)) Or Litros_Atual < (SP_Litros - ((SP_Litros * Config_Int(61)) / 100)) Then
        lcont_Ret_Alarme_Dosagem.Iniciar()
      Else
        lcont_Ret_Alarme_Dosagem.Parar()
        lcont_Ret_Alarme_Dosagem.Zerar()
        Alarme_Dosagem_ = False
      End If
      ' The counter is stopped rather than zeroed, so the alarm holds until the level returns to
      ' the band or Retoma_SP zeroes the counter.
      If lcont_Ret_Alarme_Dosagem.Segundos >= Config_Int(62) Then
        lcont_Ret_Alarme_Dosagem.Parar()
        Alarme_Dosagem_ = True
      End If
    Else
      lcont_Ret_Alarme_Dosagem.Parar()
      lcont_Ret_Alarme_Dosagem.Zerar()
      Alarme_Dosagem_ = False
    End If
    Alarme_Dosagem = Alarme_Dosagem_ Or Falha_Dosagem
  End Sub
  ''' <summary>
  ''' Recirculation keeps the level between Litros_Minimo_Recirculo and Litros_Maximo_Recirculo by
  ''' switching between return and injection. It stops above a temperature limit and, once
  ''' confirmed, hands over to the rinse sequence.
  ''' </summary>
  Private Sub SRecirculo()
    If OPERACAO_Recirculo = False Then
      Pn_Recirculo_Visivel = False
      Retorna_Recirculo = False
      Injeta_Recirculo = False
      lcont_Alarme_Recirculo.Parar()
      lcont_Alarme_Recirculo.Zerar()
      Alarme_Recirculo = False
      Recirculo_Finalizando = False
      Memoria_Iniciou_Recirculo = False
      Recirculo_Finaliza = False
      Recirculo_Seq_Lavagem = False
      Exit Sub
    End If
    ' Entering recirculation swaps the dosing panel for the recirculation panel, unless paused or
    ' waiting.
    If Pn_Recirculo_Visivel = False And Not (PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA) Then
      Pn_Recirculo_Visivel = True
      Pn_Dosador_Visivel = False
    End If
    ' Config_Int(147) of 0 uses the fixed limit of 93 with >=. Any other value is the limit
    ' itself, compared with >.
    If Config_Int(147) = 0 Then
      If PUBLICA.Maquina_Graus_Atual >= 93 Then
        Retorna_Recirculo = False
        Injeta_Recirculo = False
        lcont_Alarme_Recirculo.Parar()
        lcont_Alarme_Recirculo.Zerar()
        Alarme_Recirculo = False
        Exit Sub
      End If
    Else
      If PUBLICA.Maquina_Graus_Atual > Config_Int(147) Then
        Retorna_Recirculo = False
        Injeta_Recirculo = False
        lcont_Alarme_Recirculo.Parar()
        lcont_Alarme_Recirculo.Zerar()
        Alarme_Recirculo = False
        Exit Sub
      End If
    End If
    If Solicita_Seq_Lavagem = False And Not (PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Or PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA) Then
      lcont_Alarme_Recirculo.Iniciar()
      ' Alarme_Recirculo is set after 6000 in the counter's Segundos of continuous recirculation.
      If lcont_Alarme_Recirculo.Segundos >= 6000 Then
        Alarme_Recirculo = True
        lcont_Alarme_Recirculo.Parar()
      End If
      ' Hysteresis. Below the minimum, return runs; at or above the maximum, injection runs.
      ' Between the limits the outputs keep their last values once a limit has been crossed.
      ' Before that, injection runs.
      If Litros_Atual < Litros_Minimo_Recirculo Then
        Retorna_Recirculo = True
        Injeta_Recirculo = False
        Memoria_Iniciou_Recirculo = True
      ElseIf Litros_Atual >= Litros_Maximo_Recirculo Then
        Retorna_Recirculo = False
        Injeta_Recirculo = True
        Memoria_Iniciou_Recirculo = True
      ElseIf Memoria_Iniciou_Recirculo = False Then
        Retorna_Recirculo = False
        Injeta_Recirculo = True
      End If
    Else
      Retorna_Recirculo = False
      Injeta_Recirculo = False
      Memoria_Iniciou_Recirculo = False
      lcont_Alarme_Recirculo.Parar()
      lcont_Alarme_Recirculo.Zerar()
    End If
    ' A confirmed finish stops both valves and raises the rinse request. SFinaliza_Operacoes
    ' closes the recirculation when the rinse reports Seq_Lavagem_Finalizada.
    If Recirculo_Finaliza And Not Solicita_Seq_Lavagem Then
      Recirculo_Finaliza = False
      Recirculo_Seq_Lavagem = True
      Recirculo_Finalizando = True
      Retorna_Recirculo = False
      Injeta_Recirculo = False
      Memoria_Iniciou_Recirculo = False
      lcont_Alarme_Recirculo.Parar()
      lcont_Alarme_Recirculo.Zerar()
    End If
  End Sub
  ''' <summary>
  ''' Rinse sequence run after injection, dosing or recirculation. Each stage sets a Memoria_* latch
  ''' that starts the next stage: return (or clean water when Seq_Lava_SInjecao), circulation,
  ''' injection until empty, a clean-water rinse, then either a timed discharge or a second
  ''' injection. A 600 s watchdog ends the sequence.
  ''' </summary>
  Private Sub SSequencia_Lavagem()
    ' The request flags raised by the operation routines on the previous pass are merged into
    ' Solicita_Seq_Lavagem and consumed.
    If Injecao_Seq_Lavagem Or Recirculo_Seq_Lavagem Or Dosagem_Seq_Lavagem Then
      Injecao_Seq_Lavagem = False
      Recirculo_Seq_Lavagem = False
      Dosagem_Seq_Lavagem = False
      Solicita_Seq_Lavagem = True
    End If
    ' A step change or a visible dosing panel cancels any pending or running rinse.
    If Mudou_Passo Or Pn_Dosador_Visivel Then
      Injecao_Seq_Lavagem = False
      Recirculo_Seq_Lavagem = False
      Dosagem_Seq_Lavagem = False
      Solicita_Seq_Lavagem = False
    End If
    If Not PUBLICA.CICLO_STATUS_LIGADO Then
      Solicita_Seq_Lavagem = False
    End If
    If Solicita_Seq_Lavagem = False Then
      lcont_Falha_Seq_Lavagem.Parar()
      lcont_Falha_Seq_Lavagem.Zerar()
      lcont_Tempo_Circulacao.Parar()
      lcont_Tempo_Circulacao.Zerar()
      lcont_Tempo_Lava.Parar()
      lcont_Tempo_Lava.Zerar()
      lcont_Tempo_Descarga.Parar()
      lcont_Tempo_Descarga.Zerar()
      lcont_Desl_Inj1.Parar()
      lcont_Desl_Inj1.Zerar()
      lcont_Desl_Inj2.Parar()
      lcont_Desl_Inj2.Zerar()
      lcont_Tempo_Retorno.Parar()
      lcont_Tempo_Retorno.Zerar()
      Seq_Lava_Retorna = False
      Seq_Lava_Circula = False
      Seq_Lava_Injeta1 = False
      Seq_Lava_Injeta2 = False
      Seq_Lava_Lava_1 = False
      Seq_Lava_Lava_2 = False
      Seq_Lava_Descarga = False
      Memoria_Retorno = False
      Memoria_Circulacao = False
      Memoria_Injecao_1 = False
      Memoria_Injecao_2 = False
      Memoria_Lavagem = False
      Memoria_Descarga = False
      Seq_Lavagem_Finalizada = False
    Else
      If Memoria_Retorno = False Then
        lcont_Tempo_Retorno.Iniciar()
        If Seq_Lava_SInjecao Then
          Seq_Lava_Lava_1 = True
          Seq_Lava_Retorna = False
        Else
          Seq_Lava_Lava_1 = False
          Seq_Lava_Retorna = True
        End If
        ' The first stage ends after Config_Int(51) seconds or once the level reaches 50.
        If lcont_Tempo_Retorno.Segundos >= Config_Int(51) Or Litros_Atual >= 50 Then
          Memoria_Retorno = True
        End If
      Else
        lcont_Tempo_Retorno.Parar()
        Seq_Lava_Retorna = False
        Seq_Lava_Lava_1 = False
      End If
      ' A Config_Int(52) of 0 skips the circulation stage by copying the return latch.
      If Config_Int(52) <> 0 Then
        If Memoria_Retorno And Memoria_Circulacao = False Then
          Seq_Lava_Circula = True
          lcont_Tempo_Circulacao.Iniciar()
          If lcont_Tempo_Circulacao.Segundos >= Config_Int(52) Then
            Memoria_Circulacao = True
          End If
        Else
          Seq_Lava_Circula = False
          lcont_Tempo_Circulacao.Parar()
        End If
      Else
        Memoria_Circulacao = Memoria_Retorno
        Seq_Lava_Circula = False
        lcont_Tempo_Circulacao.Parar()
        lcont_Tempo_Circulacao.Zerar()
      End If
      If Memoria_Circulacao Then
        lcont_Fim_Circulacao.Iniciar()
      Else
        lcont_Fim_Circulacao.Parar()
        lcont_Fim_Circulacao.Zerar()
      End If
      ' Injection starts 3 s after circulation ends. It finishes once the level has stayed at or
      ' below Zero_Litros for Config_Int(58) seconds; a rise above Zero_Litros zeroes that count.
      If lcont_Fim_Circulacao.Segundos >= 3 And Memoria_Injecao_1 = False Then
        Seq_Lava_Injeta1 = True
        If Litros_Atual <= Zero_Litros Then
          lcont_Desl_Inj1.Iniciar()
        Else
          lcont_Desl_Inj1.Parar()
          lcont_Desl_Inj1.Zerar()
        End If
        If lcont_Desl_Inj1.Segundos >= Config_Int(58) Then
          Memoria_Injecao_1 = True
        End If
      Else
        Seq_Lava_Injeta1 = False
        lcont_Desl_Inj1.Parar()
      End If
      If Memoria_Injecao_1 = True And Memoria_Lavagem = False Then
        Seq_Lava_Lava_2 = True
        lcont_Tempo_Lava.Iniciar()
        ' The rinse stage ends after Config_Int(55) seconds or once the level reaches 50.
        If lcont_Tempo_Lava.Segundos >= Config_Int(55) Or Litros_Atual >= 50 Then
          Memoria_Lavagem = True
        End If
      Else
        Seq_Lava_Lava_2 = False
        lcont_Tempo_Lava.Parar()
      End If
      ' A positive Config_Int(56) ends the sequence with a discharge of that many seconds.
      ' Otherwise a second injection, like the first, starts 3 s after rinsing.
      If Config_Int(56) > 0 Then
        If Memoria_Lavagem And Memoria_Descarga = False Then
          lcont_Tempo_Descarga.Iniciar()
          Seq_Lava_Descarga = True
          If lcont_Tempo_Descarga.Segundos >= Config_Int(56) Then
            Solicita_Seq_Lavagem = False
            Memoria_Descarga = True
          End If
        Else
          Seq_Lava_Descarga = False
          lcont_Tempo_Descarga.Parar()
        End If
      End If
      If Memoria_Lavagem = True Then
        lcont_Fim_Lavagem.Iniciar()
      Else
        lcont_Fim_Lavagem.Parar()
        lcont_Fim_Lavagem.Zerar()
      End If
      If Config_Int(56) <= 0 Then
        If lcont_Fim_Lavagem.Segundos >= 3 And Memoria_Injecao_2 = False Then
          Seq_Lava_Injeta2 = True
          If Litros_Atual <= Zero_Litros Then
            lcont_Desl_Inj2.Iniciar()
          Else
            lcont_Desl_Inj2.Parar()
            lcont_Desl_Inj2.Zerar()
          End If
          If lcont_Desl_Inj2.Segundos >= Config_Int(58) Then
            Memoria_Injecao_2 = True
            Seq_Lava_Injeta2 = False
            lcont_Desl_Inj2.Parar()
            lcont_Desl_Inj2.Zerar()
          End If
        Else
          Seq_Lava_Injeta2 = False
          lcont_Desl_Inj2.Parar()
          lcont_Desl_Inj2.Zerar()
        End If
      End If
      ' Seq_Lavagem_Finalizada is read by SFinaliza_Operacoes later in this same pass. On the next
      ' pass the reset branch above clears it.
      If Memoria_Descarga Or Memoria_Injecao_2 Then
        Solicita_Seq_Lavagem = False
        Seq_Lavagem_Finalizada = True
      End If
      If Solicita_Seq_Lavagem Then
        lcont_Falha_Seq_Lavagem.Iniciar()
      Else
        lcont_Falha_Seq_Lavagem.Parar()
        lcont_Falha_Seq_Lavagem.Zerar()
      End If
      ' If the sequence runs more than 600 s, it is ended and reported as finished.
      If lcont_Falha_Seq_Lavagem.Segundos > 600 Then
        Solicita_Seq_Lavagem = False
        Seq_Lavagem_Finalizada = True
      End If
    End If
  End Sub
  ''' <summary>
  ''' Closes program operations by setting Boole_7 = 1 on the tbplc_programa row for the current
  ''' step and the operation label with NDosador. Return and clean water close as soon as they are
  ''' seen; recirculation, dosing and injection close when the rinse finishes or on a step change.
  ''' </summary>
  Private Sub SFinaliza_Operacoes()
    Try
      ' Return and clean water are marked done at once and the panel is shown. The fill then
      ' continues through the *_Iniciada flags in SRetorno and SAgua_Limpa.
      If OPERACAO_Retorno Then
        Pn_Dosador_Visivel = True
        Sql = "UPDATE  tbplc_programa  SET Boole_7 = 1 WHERE Int_4 = "
        Sql &= PUBLICA.Passo_Atual & " AND Varchar_17 = " & "'ENCHE DOSADOR " & NDosador & " RETORNO'"
        ' If Execute throws, the flag clearing after it and the later blocks are skipped for this
        ' pass, so the update is attempted again on the next pass.
        BD_Tint.oConn.Execute(Sql)
        OPERACAO_Retorno = False
        Seq_Lavagem_Finalizada = False
      End If

      If OPERACAO_Agua_Limpa Then
        Pn_Dosador_Visivel = True
        Sql = "UPDATE  tbplc_programa  SET Boole_7 = 1 Where Int_4 = "
        Sql &= PUBLICA.Passo_Atual & " and Varchar_17 = 'ENCHE DOSADOR " & NDosador & " AGUA FRIA'"
        BD_Tint.oConn.Execute(Sql)
        OPERACAO_Agua_Limpa = False
        Seq_Lavagem_Finalizada = False
      End If

      ' Closes on the rinse's finish, or when PUBLICA.Primeiro_Scan and Mudou_Passo coincide for
      ' an operation that was active in an earlier pass.
      If (PUBLICA.Primeiro_Scan And Mudou_Passo And Memoria_Operacao_Recirculo) Or (OPERACAO_Recirculo And Seq_Lavagem_Finalizada) Then
        Sql = "UPDATE  tbplc_programa  SET Boole_7 = 1 Where Int_4 = "
        Sql &= PUBLICA.Passo_Atual & " and Varchar_17 = " & "'RECIRCULO DOSADOR " & NDosador & "'"
        BD_Tint.oConn.Execute(Sql)
        OPERACAO_Recirculo = False
        Recirculo_Finalizando = False
        Seq_Lavagem_Finalizada = False
      End If
      ' The memory is updated after the closing check, so it reflects earlier passes when the
      ' check runs.
      If OPERACAO_Recirculo = True And Memoria_Operacao_Recirculo = False Then
        Memoria_Operacao_Recirculo = True
      End If
      If OPERACAO_Recirculo = False Then
        Memoria_Operacao_Recirculo = False
      End If

      If (PUBLICA.Primeiro_Scan And Mudou_Passo And Memoria_Operacao_Dosagem) Or (OPERACAO_Dosagem And Seq_Lavagem_Finalizada) Or Finaliza_OPERACAO_Dosagem Then
        Sql = "UPDATE  tbplc_programa  SET Boole_7 = 1 Where Int_4 = "
        Sql &= PUBLICA.Passo_Atual & " and Varchar_17 = 'DOSAGEM DOSADOR " & NDosador & "'"
        BD_Tint.oConn.Execute(Sql)
        Finaliza_OPERACAO_Dosagem = False
        OPERACAO_Dosagem = False
        Seq_Lavagem_Finalizada = False
      End If
      If OPERACAO_Dosagem = True And Memoria_Operacao_Dosagem = False Then
        Memoria_Operacao_Dosagem = True
      End If
      If OPERACAO_Dosagem = False Then
        Memoria_Operacao_Dosagem = False
      End If

      ' Injecao_Finaliza_Direto closes the injection step without a rinse.
      If (PUBLICA.Primeiro_Scan And Mudou_Passo And Memoria_Operacao_Injecao) Or (OPERACAO_Injecao And Seq_Lavagem_Finalizada) Or Injecao_Finaliza_Direto Then
        Sql = "UPDATE  tbplc_programa  SET Boole_7 = 1 Where Int_4 = "
        Sql &= PUBLICA.Passo_Atual & " and Varchar_17 = 'INJEÇÃO DOSADOR " & NDosador & "'"
        BD_Tint.oConn.Execute(Sql)
        OPERACAO_Injecao = False
        Seq_Lavagem_Finalizada = False
        Injecao_Finaliza_Direto = False
      End If
      If OPERACAO_Injecao = True And Memoria_Operacao_Injecao = False Then
        Memoria_Operacao_Injecao = True
      End If
      If OPERACAO_Injecao = False Then
        Memoria_Operacao_Injecao = False
        Injecao_Finaliza_Direto = False
      End If
    Catch e As Exception
      Erro = e.Message
    End Try
  End Sub
  ''' <summary>
  ''' Stops injection and dosing on molinelo faults. This applies only when Config_Varchar(0) is
  ''' "Malha".
  ''' </summary>
  Private Sub SMolinelos()
    If Config_Varchar(0) <> "Malha" Then
      Para_Injecao_Dosagem_Enrosco_Molinelo = False
      Para_Injecao_Dosagem_Falha_Molinelo = False
      Parou_Dosador_Pelo_Molinelo = False
    Else
      ' Config_Varchar(8) picks the highest rope number N. A stop comes from rope N's tangle
      ' alarm, or from a lower rope's alarm when Divisao.N_Divisao is 0 or at least N. Values
      ' other than 1 to 4 leave the flag unchanged.
      Select Case Val(Config_Varchar(8))
        Case 1
          Para_Injecao_Dosagem_Enrosco_Molinelo = PUBLICA.Corda_1_Alarme_Enrosco
        Case 2
          Para_Injecao_Dosagem_Enrosco_Molinelo = PUBLICA.Corda_2_Alarme_Enrosco Or (PUBLICA.Corda_1_Alarme_Enrosco And (Divisao.N_Divisao = 0 Or Divisao.N_Divisao >= 2))
        Case 3
          Para_Injecao_Dosagem_Enrosco_Molinelo = PUBLICA.Corda_3_Alarme_Enrosco Or ((PUBLICA.Corda_1_Alarme_Enrosco Or PUBLICA.Corda_2_Alarme_Enrosco) And
                  (Divisao.N_Divisao = 0 Or Divisao.N_Divisao >= 3))
        Case 4
          Para_Injecao_Dosagem_Enrosco_Molinelo = PUBLICA.Corda_4_Alarme_Enrosco Or ((PUBLICA.Corda_1_Alarme_Enrosco Or PUBLICA.Corda_2_Alarme_Enrosco Or PUBLICA.Corda_3_Alarme_Enrosco) _
                And (Divisao.N_Divisao = 0 Or Divisao.N_Divisao >= 4))
      End Select

      ' Same pattern for molinelo failures. A rope fails when its ED_PROJETO input (8 to 11) is
      ' false or its Saida_Molinelo_*_Frente output is off.
      Select Case Val(Config_Varchar(9))
        Case 1
          Para_Injecao_Dosagem_Falha_Molinelo = ED_PROJETO(8) = False Or PUBLICA.Saida_Molinelo_1_Frente = False
        Case 2
          Para_Injecao_Dosagem_Falha_Molinelo = ED_PROJETO(8) = False Or PUBLICA.Saida_Molinelo_1_Frente = False _
                 Or ((ED_PROJETO(9) = False Or PUBLICA.Saida_Molinelo_2_Frente = False) And (Divisao.N_Divisao = 0 Or Divisao.N_Divisao >= 2))
        Case 3
          Para_Injecao_Dosagem_Falha_Molinelo = ED_PROJETO(10) = False Or PUBLICA.Saida_Molinelo_3_Frente = False _
             Or ((ED_PROJETO(8) = False Or PUBLICA.Saida_Molinelo_1_Frente = False Or ED_PROJETO(9) = False Or PUBLICA.Saida_Molinelo_2_Frente = False) _
             And (Divisao.N_Divisao = 0 Or Divisao.N_Divisao >= 3))
        Case 4
          Para_Injecao_Dosagem_Falha_Molinelo = ED_PROJETO(11) = False Or PUBLICA.Saida_Molinelo_4_Frente = False _
          Or ((ED_PROJETO(8) = False Or PUBLICA.Saida_Molinelo_1_Frente = False Or ED_PROJETO(9) = False Or PUBLICA.Saida_Molinelo_2_Frente = False _
          Or ED_PROJETO(10) = False Or PUBLICA.Saida_Molinelo_3_Frente = False) And (Divisao.N_Divisao = 0 Or Divisao.N_Divisao >= 4))
      End Select

      ' Public indication that a molinelo fault stopped an active injection or dosing operation.
      Parou_Dosador_Pelo_Molinelo = (Para_Injecao_Dosagem_Enrosco_Molinelo Or Para_Injecao_Dosagem_Falha_Molinelo) And (OPERACAO_Injecao Or OPERACAO_Dosagem)

    End If
  End Sub
  ''' <summary>
  ''' Runs the pump for circulation, any open injection valve, dosing or the expansion-tank
  ''' transfer, and holds it off whenever the machine is discharging.
  ''' </summary>
  Private Sub SBomba()
    If (Valvula_Circulacao Or Valvula_Injeta Or Bomba_Na_Dosagem Or BBA_TQ_EXP) And PUBLICA.OPERACAO_Descarga = False Then
      Liga_Bomba = True
    Else
      Liga_Bomba = False
    End If
  End Sub


End Class

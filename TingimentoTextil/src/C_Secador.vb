''' <summary>
''' Controls a dryer that is switched on by a positive Config_Int(130). Each call to SSecador reads
''' the PT100 input, advances the extraction, drying and cooling phases, and writes the Saida_
''' outputs, then raises alarms through SAlarmes. SSinalizacao only mirrors the resulting state on
''' FRM_Home. The phases live in fields that persist between calls. The operator button
''' Frm_Botao_Secador starts a timed extraction, its end sets Extraiu and allows steam, a 15 minute
''' delay plus a small temperature difference latches Resfriando, and cooling to 60 °C ends the
''' cycle. Timers from Padrao hold the time-based state, and exceptions only leave their message in
''' Erro.
''' </summary>
Public Class C_Secador

    Dim Potel As New Padrao.FB_Potel
    Dim RP_Vel As New Padrao.FUN_Rel_Prop
    Dim RP_Graus As New Padrao.FUN_Rel_Prop
    Dim Media_PT100 As New Padrao.FB_Medias_Analogicas
    ''' <summary>
    ''' Edge memory that is set while the cooling output is on, so that the next return of steam
    ''' demand triggers one bleed pulse; it is cleared when that pulse is requested.
    ''' </summary>
    Private Memoria_Fez_Resfriamento As Boolean
    ''' <summary>
    ''' Marks that the bleed pulse for the current button press was already requested; it is cleared
    ''' when the button goes off, so each new press gives exactly one pulse.
    ''' </summary>
    Private Memoria_Sangria_Inicial As Boolean
    ''' <summary>
    ''' Latched once the delayed extraction is done and the temperatures are close; it stays set
    ''' until Liga_Valvulas drops or the dryer is disabled, and it blocks steam while set.
    ''' </summary>
    Private Resfriando As Boolean
    ''' <summary>
    ''' Single-call request to the bleed pulse timer; it is reset right after the timer call.
    ''' </summary>
    Private Liga_Sangria As Boolean
    Private Sangria_Ligada As Boolean
    Dim TP_Sangria As New Padrao.FB_Mono_Estavel
    Dim TP_Extracao As New Padrao.FB_Mono_Estavel
    Dim Retardo_Extraiu As New Padrao.FB_TON
    Dim Retardo_Desliga As New Padrao.FB_TOFF
    ''' <summary>
    ''' Counts seconds while Liga_Valvulas is on and is zeroed when it goes off, so T_HMS shows the
    ''' time of the current run only.
    ''' </summary>
    Dim lcont_T_Decorrido As New Padrao.FB_Contador(False)
    Dim Formata_Tempo As New Padrao.FB_Formata_HMS
    Private M_Saida_Vapor_Secador As Boolean
    Private M_Saida_Resfria_Secador As Boolean
    Private M_Saida_Sangria_Secador As Boolean
    Private Extraindo As Boolean
    Private Extraiu_Retardado As Boolean
    Private Dif_Graus As Double
    Private Tempo_Extracao As Integer
    Private T_HMS As String = String.Empty
    Private H, M, S As Integer

    ''' <summary>
    ''' Read as operator commands. Frm_Botao_Secador is also cleared here by machine conditions, by
    ''' the end of drying and by the interlocks.
    ''' </summary>
    Public Frm_Botao_Mais_Vel_Secador As Boolean
    Public Frm_Botao_Menos_Vel_Secador As Boolean
    Public Frm_Botao_Secador As Boolean

    Public Liga_Valvulas As Boolean
    Public Extraiu As Boolean
    Public Falha_PT100 As Boolean
    Public Finalizou_Secagem As Boolean
    Public M_Abre_Descarga_Secagem As Boolean

    Public RPM_Secador As Integer
    Public Min_Extracao_Secador As Integer
    Public Graus_Max_Secador As Integer
    Public Graus_Dif_Secador As Integer
    Public Graus_Atual_Sem_Media As Double
    Public Graus_Atual_Media As Double
    Public Graus_Atual As Double

    Public Saida_Liga_Secador As Boolean
    Public Saida_Vel_Secador As Integer
    Public Saida_Vapor_Secador As Boolean
    Public Saida_Resfria_Secador As Boolean
    Public Saida_Sangria_Secador As Boolean
    Public Saida_Condensado_Secador As Boolean
    Public Saida_Saida_Agua_Resfria_Secador As Boolean
    Public Saida_Valvula_Secador As Boolean
    Public Saida_Valvula_Descarga_Secador As Boolean
    Public Saida_Valvula_Seca_FD As Boolean
    Public Saida_Valvula_Seca_DF As Boolean
    Public Saida_Valvula_Saida_Secagem_DF As Boolean
    Public Saida_Valvula_Secagem As Boolean

    Private Sql, Erro As String

    Sub SSecador()
        Try
            ' A zero or negative Config_Int(130) disables the dryer. Outputs go idle, the valves
            ' take the same rest positions used when Liga_Valvulas is off, and the three dryer
            ' alarms are cleared.
            If Config_Int(130) <= 0 Then
                Saida_Liga_Secador = False
                Saida_Vel_Secador = 0
                Saida_Vapor_Secador = False
                Saida_Resfria_Secador = False
                Saida_Sangria_Secador = False
                Saida_Condensado_Secador = False
                Extraiu = False
                Resfriando = False
                RPM_Secador = 0
                Falha_PT100 = False
                Saida_Valvula_Secador = False
                Saida_Valvula_Descarga_Secador = PUBLICA.Liga_Descarga_Maquina
                Saida_Valvula_Seca_FD = True
                Saida_Valvula_Seca_DF = False
                Saida_Valvula_Saida_Secagem_DF = True
                Saida_Valvula_Secagem = True
                M_Abre_Descarga_Secagem = False
                Alarme(75) = False
                Alarme(76) = False
                Alarme(77) = False
                Exit Sub
            End If
            '--------------------------TEMPO DECORRIDO DO SECADOR---------------------------------------
            Retardo_Desliga.STOFF_Miliseg(Liga_Valvulas, Frm_Botao_Secador, 20000) 'Retardar 20 segundos a desativação das válvulas, pois ainda sai fio amarrotado do secador. 
            If Liga_Valvulas = True Then  'Para indicar o tempo que já está decorrido no Secador 
                lcont_T_Decorrido.Iniciar()
            Else
                lcont_T_Decorrido.Parar()
                lcont_T_Decorrido.Zerar()
            End If
            'Formatando o tempo que está decorrido em Horas, Minutos e Segundos
            Formata_Tempo.SFormata_Segundos_Em_HMS(lcont_T_Decorrido.Segundos, H, "00H", M, "00M", S, "00S", T_HMS)
            '--------------------------------------------------------------------------------------------------------                
            If PUBLICA.Ciclo_Status_Ligado Or PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado Or PUBLICA.Liga_Enche_Maquina Then
                ' While the machine cycle runs, the pump has minimum level or the machine is
                ' filling, the button is dropped on every call, so the dryer cannot stay on in
                ' those states.
                Frm_Botao_Secador = False
            End If

            'controle de graus Celsius
            'realiza conversão Analogica -> Graus e verifica se deve há uma falha no PT100
            Graus_Atual_Sem_Media = Math.Round(RP_Graus.FRP(Config_Int(322), Config_Int(320), Config_Int(324), Config_Int(323), EA_Projeto(12), False), 1)
            ' Averages the rounded reading into Graus_Atual_Media, passing Config_Int(1) and 100.
            ' Only this averaged and rounded value drives the limits and phases below.
            Media_PT100.SMedia_Analogica(Graus_Atual_Media, Graus_Atual_Sem_Media, Config_Int(1), 100)
            Graus_Atual = Math.Round(Graus_Atual_Media, 1)

            Numero_Atual(4) = EA_Projeto(12)
            Valor_Atual(4) = Graus_Atual

            ' An out-of-range averaged temperature counts as a sensor fault. For example, with
            ' Config_Int(88) = 0 and Config_Int(87) = 150, a reading of 150.4 sets Falha_PT100,
            ' which later forces the outputs off and raises alarm 75.
            If Graus_Atual < Config_Int(88) Or Graus_Atual > Config_Int(87) Then ' Limites de Tempertura 
                Falha_PT100 = True
            Else
                Falha_PT100 = False
            End If
            '--------------------------------------------------------------------------------------------------------                
            Dif_Graus = Math.round(Math.abs(PUBLICA.Maquina_Graus_Atual - Graus_Atual), 1) 'Pegando a diferença das temperaturas dentro e fora do secador
            ' Zero or negative minutes are raised to 1, so the extraction pulse is never shorter
            ' than 60000 ms.
            If Min_Extracao_Secador <= 0 Then
                Min_Extracao_Secador = 1
            End If
            'Tempo de extração do fio
            TP_Extracao.SMono_Estavel_Mili_Seg(Extraindo, Frm_Botao_Secador, Min_Extracao_Secador * 60000, Not Frm_Botao_Secador)
            ' Extraiu latches once the button is on and the extraction pulse has ended. Only
            ' Liga_Valvulas going off or the disabled branch clears it.
            If Frm_Botao_Secador = True And Extraindo = False Then 'Passou o tempo para extrair o fio
                Extraiu = True
            End If

            Retardo_Extraiu.STON_Miliseg(Extraiu_Retardado, Extraiu, 900000) 'Pra dar mais 15 min  
            '--------------------------------------------------------------------------------------------------------
            'Estando dentro do ponto, Aciona todas as condições abaixo 
            If Extraiu_Retardado = True And Dif_Graus <= Graus_Dif_Secador Then ''Já passou o tempo determinado e está na temperatura interna desejada
                ' Both conditions are needed. For example, machine 85.0 and dryer 82.3 give
                ' Dif_Graus 2.7, which latches Resfriando only if Graus_Dif_Secador is 3 or more
                ' and the delayed Extraiu is already true.
                Resfriando = True

            End If
            ' Either probe at or below 60 °C ends the cycle. SAlarmes reads and clears
            ' Finalizou_Secagem later in the same call.
            If Resfriando = True And (Graus_Atual <= 60 Or PUBLICA.Maquina_Graus_Atual <= 60) Then 'Liga a secagem quando resfriei o fio.
                Finalizou_Secagem = True 'Libera para a máquina apenas quando terminar a secagem 
                Frm_Botao_Secador = False
            End If
            ' Resetting here makes the next run of the valves start again from extraction.
            If Liga_Valvulas = False Then
                Extraiu = False
                Resfriando = False
            End If

            ' Adjusts RPM_Secador with the plus and minus buttons, with Config_Int(130) and 0
            ' among its bounds and Config_Int(5) and Config_Int(6) as the remaining arguments.
            Potel.SPOTEL(RPM_Secador, Frm_Botao_Mais_Vel_Secador, Frm_Botao_Menos_Vel_Secador, Config_Int(130), 0, Config_Int(5), Config_Int(6))

            '----------------------------------------- Lógica -------------------------------------------
            If Extraiu = True And Resfriando = False Then 'Quand ja passou toda a extração 
                ' Steam is cut when either probe reaches Graus_Max_Secador. With a limit of 90, a
                ' dryer reading of 90.0 closes it even if the machine is at 70, and it reopens on
                ' the first call below the limit.
                If Graus_Atual >= Graus_Max_Secador Or PUBLICA.Maquina_Graus_Atual >= Graus_Max_Secador Then ' Grau Máximo do Secador real PT100
                    M_Saida_Vapor_Secador = False
                    M_Saida_Resfria_Secador = False
                Else
                    M_Saida_Vapor_Secador = True
                    M_Saida_Resfria_Secador = False
                End If
            Else
                M_Saida_Vapor_Secador = False
            End If
            '---------------------------------------------------------------------------------------------------------------

            If Frm_Botao_Secador = True And Memoria_Sangria_Inicial = False Then
                ' The first call after the button turns on requests one bleed pulse.
                Liga_Sangria = True
                Memoria_Sangria_Inicial = True 'Sangria ao abrir pra despresuruzar a caldeira
            End If

            If Frm_Botao_Secador = False Then
                Memoria_Sangria_Inicial = False
            End If

            ' After a cooling phase, the first call with steam demand requests another bleed pulse
            ' and clears the memory, so each cooling period adds at most one pulse.
            If Memoria_Fez_Resfriamento = True And M_Saida_Vapor_Secador = True Then
                Liga_Sangria = True
                Memoria_Fez_Resfriamento = False
            End If

            ' Produces a pulse of Config_Int(90) seconds, converted to ms, on
            ' M_Saida_Sangria_Secador. Resetting Liga_Sangria after the call keeps the request a
            ' single-call trigger.
            TP_Sangria.SMono_Estavel_Mili_Seg(M_Saida_Sangria_Secador, Liga_Sangria, Config_Int(90) * 1000, False)
            Sangria_Ligada = M_Saida_Sangria_Secador
            Liga_Sangria = False
            'Mínimo que deixar   toda água do vapor ,antes de jogar a folha de pano Grande  sangria Continua

            '---------------------------------------------------------------------------------------------------------------
            If Resfriando = True And Sangria_Ligada = False Then
                ' Cooling waits while the bleed pulse runs.
                M_Saida_Resfria_Secador = True
            Else
                M_Saida_Resfria_Secador = False
            End If

            Saida_Liga_Secador = Frm_Botao_Secador

            ' Scales RPM_Secador for the speed output, with 0 to Config_Int(130) and 0 to 10000 as
            ' the range bounds.
            Saida_Vel_Secador = RP_Vel.FRP(0, Config_Int(130), 0, 10000, RPM_Secador, False)

            ' Steam is blocked during bleed and during cooling. M_Saida_Vapor_Secador needs
            ' Resfriando false and M_Saida_Resfria_Secador needs it true, so the two are never on
            ' together.
            Saida_Vapor_Secador = M_Saida_Vapor_Secador And Not Sangria_Ligada And Not M_Saida_Resfria_Secador

            ' Saida_Condensado_Secador is changed only by this test and the next one, so otherwise
            ' it keeps its last value. The clearing test comes second and wins when both match.
            If Saida_Vapor_Secador Or Not Frm_Botao_Secador Then
                Saida_Condensado_Secador = True
            End If

            If M_Saida_Resfria_Secador Then
                Saida_Condensado_Secador = False
            End If

            ' Records that cooling actually ran, which arms a bleed request for the next return of
            ' steam.
            If M_Saida_Resfria_Secador And Not Sangria_Ligada And Not M_Saida_Vapor_Secador Then
                Memoria_Fez_Resfriamento = True
                Saida_Resfria_Secador = True
            Else
                Saida_Resfria_Secador = False
            End If

            ' Follows the same set-then-clear pattern as the condensate output, so bleed or steam
            ' demand closes the cooling water exit even when the button is off.
            If Saida_Resfria_Secador Or Not Frm_Botao_Secador Then
                Saida_Saida_Agua_Resfria_Secador = True
            End If

            If Sangria_Ligada Or M_Saida_Vapor_Secador Then
                Saida_Saida_Agua_Resfria_Secador = False
            End If

            Saida_Sangria_Secador = M_Saida_Sangria_Secador

            ' Extraiu takes priority over Extraindo. When neither is set, these valves keep their
            ' previous positions until Liga_Valvulas goes off.
            If Extraiu = True Then
                Saida_Valvula_Seca_FD = False 'Fio Molhado
                Saida_Valvula_Descarga_Secador = True 'Direita pra esquerda
                Saida_Valvula_Saida_Secagem_DF = False
                Saida_Valvula_Seca_DF = True
                M_Abre_Descarga_Secagem = False
            ElseIf Extraindo = True Then
                Saida_Valvula_Seca_FD = True ' Não paramos todo o fio depois extrai o fio molhado em pano e inverte  o lado .. 
                Saida_Valvula_Descarga_Secador = False 'Pois o fio queima no Secador então invertemos  dele,pelo equipamento  aberto do outro lado
                Saida_Valvula_Seca_DF = False ' pro operador que só  precisa tirar o fio que já estáseco e puxar outro fio. 
                Saida_Valvula_Saida_Secagem_DF = True ' Esta inversão  
                M_Abre_Descarga_Secagem = True
            End If

            ' With Liga_Valvulas off, every valve output returns to its rest position, overriding
            ' the phase settings above.
            If Liga_Valvulas = True Then
                Saida_Valvula_Secador = True 'Válvulas funcionando plena
                Saida_Valvula_Secagem = False
            Else
                Saida_Valvula_Secador = False
                Saida_Valvula_Descarga_Secador = PUBLICA.Liga_Descarga_Maquina
                Saida_Valvula_Seca_FD = True
                Saida_Valvula_Seca_DF = False
                Saida_Valvula_Saida_Secagem_DF = True
                Saida_Valvula_Secagem = True
                M_Abre_Descarga_Secagem = False
            End If

            ' Placed last so that it overrides every output written above. The button is also
            ' cleared, so the dryer stays off until it is pressed again.
            If Not ED_Projeto(0) Or Alarme_Selo(37) Or Falha_PT100 Or PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado Then
                Saida_Liga_Secador = False
                Saida_Vapor_Secador = False
                Saida_Resfria_Secador = False
                Saida_Sangria_Secador = False
                Saida_Valvula_Descarga_Secador = False
                Frm_Botao_Secador = False
            End If

            ' Called only from here, after all outputs are set.
            SAlarmes()

        Catch ex As Exception
            ' An exception ends the pass with only its message kept, and outputs already written
            ' in this call stay as they are.
            Erro = ex.message
        End Try
    End Sub
    ''' <summary>
    ''' Reads its flags through Secador, not through this object's fields. Finalizou_Secagem is
    ''' cleared when read, so alarm 76 is true for a single call per finished cycle, and alarm 77
    ''' follows digital input 65 inverted.
    ''' </summary>
    Private Sub SAlarmes()
        Try
            '10.  Problema Sensor de Temperatura PT100:
            Alarme(75) = Secador.Falha_PT100

            '30.  termino da secagem:
            If Secador.Finalizou_Secagem Then
                Secador.Finalizou_Secagem = False  
                Alarme(76) = True   ' Só pra realizar  sinal sonoro 
            Else
                Alarme(76) = False  ' Só pra realizar  sinal sonoro
            End If

            '31.  Proteção Mecânica do Secador:
            Alarme(77) =Not ED_Projeto(65)
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' atua na home
    ''' </summary>
    ''' <remarks>Alarmes</remarks>
    Sub SSinalizacao()
        Try
            ' Hides the dryer panel when Config_Int(130) disables the dryer and skips the rest of
            ' the updates.
            If Config_Int(130) <= 0 Then
                FRM_Home.GrBox_Secador_Fio.Enabled = False
                FRM_Home.GrBox_Secador_Fio.Visible = False
                Exit Sub
            Else
                FRM_Home.GrBox_Secador_Fio.Enabled = True
                FRM_Home.GrBox_Secador_Fio.Visible = True
            End If

            FRM_Home.Lbl_Secador_Graus.Text = Graus_Atual & " °C"
            FRM_Home.Lbl_Secador_RPM.Text = RPM_Secador & " rpm"
            FRM_Home.Lbl_T_Decorrido_Secador.Text = T_HMS
            FRM_Home.Lbl_Graus_Dif_Secador.Text = Dif_Graus & " °C Dif."

            ' The group caption is written only when it differs, so repeated calls do not reassign
            ' the same text.
            If PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado And FRM_Home.GrBox_Secador_Fio.Text <> "Secador / Tem água" Then
                FRM_Home.GrBox_Secador_Fio.Text = "Secador / Tem água"
            End If

            If Not PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado And FRM_Home.GrBox_Secador_Fio.Text <> "Secador" Then
                FRM_Home.GrBox_Secador_Fio.Text = "Secador"
            End If

            If Saida_Liga_Secador Then
                FRM_Home.Btn_Secador.BackColor = Cor_Fundo_Ligado
                FRM_Home.Btn_Secador.ForeColor = Cor_Letra_Ligado
            Else
                FRM_Home.Btn_Secador.BackColor = Cor_Fundo_Desligado
                FRM_Home.Btn_Secador.ForeColor = Cor_Letra_Desligado
            End If

            ' Status label priority is cooling first, then extraction, then drying after
            ' extraction, otherwise off.
            If Resfriando Then
                FRM_Home.Lbl_DF_FD_Secador.Text = "RESFRIANDO"
                FRM_Home.Lbl_DF_FD_Secador.BackColor = Color.Yellow
                FRM_Home.Lbl_DF_FD_Secador.ForeColor = Color.Red
            Else
                If Extraindo Then
                    FRM_Home.Lbl_DF_FD_Secador.Text = "EXTRAINDO"
                    FRM_Home.Lbl_DF_FD_Secador.BackColor = Color.Red
                    FRM_Home.Lbl_DF_FD_Secador.ForeColor = Color.Yellow
                Else
                    If Extraiu Then
                        FRM_Home.Lbl_DF_FD_Secador.Text = "SECANDO"
                        FRM_Home.Lbl_DF_FD_Secador.BackColor = Color.Red
                        FRM_Home.Lbl_DF_FD_Secador.ForeColor = Color.Yellow
                    Else
                        FRM_Home.Lbl_DF_FD_Secador.Text = "DESLIGADO"
                        FRM_Home.Lbl_DF_FD_Secador.BackColor = Color.Red
                        FRM_Home.Lbl_DF_FD_Secador.ForeColor = Color.Yellow
                    End If

                End If
            End If

        Catch ex As Exception
            Erro = ex.message
        End Try
    End Sub

End Class

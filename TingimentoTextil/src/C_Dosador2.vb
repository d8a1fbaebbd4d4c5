Imports Padrao
''' <summary>
''' Runs the shared C_Dosador logic as dosing tank 2: each pass loads configuration and shared state
''' into the Dosador2 instance, runs it, then copies the results back to the shared areas.
''' </summary>
Public Class C_Dosador2
    Dim Dosador2 As New C_Dosador
    Dim lcont_Reativa_Prepara_Dosador_2 As New FB_Contador(False)
    Public Texto_Botao_Confirma As String = String.Empty
    Public Texto_Botao_Recirculo As String = String.Empty
    Public Dosagem_HMS As String = String.Empty
    Public Parou_Dosador_Causa_Molinelo As Boolean
    Public Subst_Confirma_Remoto_Indef As Boolean
    Public Subst_Confirma_Remoto_Recirculo As Boolean
    Public FRM_BTN_Vapor_2 As Boolean
    Public Botao_Externo_Agitador As Boolean
    Public Recirculo_Finalizando As Boolean
    Public Dosador_Pronto As Boolean
    Public Dosador_2_Retoma_SP As Boolean
    Public Indice_Curvas As Double
    Public Seq_Lavagem_SInjecao As Boolean
    Public Dispensa_Confirmacao As Boolean
    Public Dosador2_Pede_Recirculo As Boolean
    Private Sql As String
    Private Erro As String
    ''' <summary>
    ''' The order matters. SES_Entrada loads button, operation and retentive state into the
    ''' instance, and SDosador may change it. SES_Saida must then write it back, or the change is
    ''' lost on the next pass. SAlarmes runs last because it reads values that SSaidas has just
    ''' published.
    ''' </summary>
    Public Sub SDosador2()
        Call SEntradas()
        Call SES_Entrada()
        Call Dosador2.SDosador()
        Call SES_Saida()
        Call SSaidas()

        ' Published after SSaidas, so the configuration screen shows the volume and temperature
        ' computed in this same pass.
        Numero_Atual(7) = EA_PROJETO(6)    'ENVIA NO. ANALOGICO 7 PARA TELA DE CONFIGURACAO
        Valor_Atual(7) = PUBLICA.Litros_Atual_Dosador2    'ENVIA VALOR LITROS PARA TELA DE CONFIGURACAO
        Numero_Atual(2) = EA_PROJETO(2)
        Valor_Atual(2) = PUBLICA.Graus_Atual_Dosador_2

        Call SAlarmes()
    End Sub
    Private Sub SEntradas()
        Dosador2.NDosador = 2
        Dosador2.Litros_Maximo = Config_Int(68)    'Capacidade Máxima em Litros
        Dosador2.Litros_Encher = PUBLICA.Passo_Operacao_Enche_Dosador2_Volume    'Litros Passo
        Dosador2.Tempo_Maximo_Enche = Config_Int(76)    'Tempo de injecao ou dosagem
        Dosador2.Zero_Litros = Config_Int(73)    'Zero
        Dosador2.Transmissor_Nivel = EA_PROJETO(6)    'ENTRADA DA AREA DE SINAIS ANALOGICOS
        ' Config_Int holds centimetres, and "/" is floating-point division in VB, so fractions are
        ' kept: 125 becomes 1.25 m, not 1.
        Dosador2.Altura_Cilindro = Config_Int(79) / 100    'MEDIDA EM CM (TRANSFORMAR EM METROS)
        Dosador2.Diametro_Cilindro = Config_Int(80) / 100    'MEDIDA EM CM (TRANSFORMAR EM METROS)
        Dosador2.Altura_Cone = Config_Int(81) / 100    'MEDIDA EM CM (TRANSFORMAR EM METROS)
        Dosador2.Diametro_Menor_Cone = Config_Int(82) / 100    'MEDIDA EM CM (TRANSFORMAR EM METROS)
        Dosador2.Transmissor_Tanque_Cheio = Config_Int(335)    'MENSAGEM DO PROTOCOLO MODBUSTCP QUANDO O TANQUE ESTA CHEIO
        Dosador2.Transmissor_Cone_Cheio = Config_Int(336)    'MENSAGEM DO PROTOCOLO MODBUSTCP QUANDO O CONE ESTA CHEIO
        Dosador2.Transmissor_Tanque_Vazio = Config_Int(337)    'MENSAGEM DO PROTOCOLO MODBUSTCP QUANDO O TANQUE ESTA VAZIO
        Dosador2.Litros_Minimo_Recirculo = PUBLICA.OPERACAO_Dosador_2_Recirculo_Litros_Fecha_Injecao_Abre_Retorno
        Dosador2.Litros_Maximo_Recirculo = PUBLICA.OPERACAO_Dosador_2_Recirculo_Litros_Fecha_Retorno_Abre_Injecao
        Dosador2.Litros_Liga_Agitador = Config_Int(78)
        Dosador2.Graus_Numero_Maior = Config_Int(310)
        Dosador2.Graus_Numero_Menor = Config_Int(312)
        Dosador2.Graus_Maior = Config_Int(313)
        Dosador2.Graus_Menor = Config_Int(314)
        Dosador2.PT100 = EA_PROJETO(2)    'INSERI ESCALAS CORRETAS DE GRAUS NA CONFIGURACAO
        Dosador2.OPERACAO_Graus = PUBLICA.OPERACAO_Graus_Dosador2

        ' If both guest flags are set, BridaDor wins over CDS. The same precedence is repeated in
        ' SES_Entrada and SES_Saida, so all three blocks must stay in step.
        If Config_Boole(33) = True Then    'CONFIGURA CONVIDADO
            Dosador2.Convidado = "BRIDADOR"
        ElseIf Config_Boole(32) = True Then
            Dosador2.Convidado = "CDS"
        Else
            Dosador2.Convidado = ""
        End If

        Dosador2.TQ_Expansao = False    'DOSADOR NÃO PODE SER DE EXPANSÃO
        Dosador2.Sensor_Nivel_Trabalho = False    'SO HABILITADO PARA CONVIDADOS
        Dosador2.Sensor_Nivel_Minimo = False    'SO HABILITADO PARA CONVIDADOS

        ' When ED_PRG(68) holds 200, the lid sensor reads as closed whatever the physical input
        ' says.
        If C_E_Digitais.ED_PRG(68) = 200 Then
            Dosador2.Sensor_Tampa = True    'PARA SIMULACAO
        Else
            Dosador2.Sensor_Tampa = ED_PROJETO(68)
        End If

        Dosador2.Retardo_Fecha_Injecao = Config_Int(77)    'em Segundos
        Dosador2.Tempo_Dosagem_Passo = PUBLICA.Passo_Operacao_Dosagem2_Tempo
        Dosador2.Porcentagem_Dosar = PUBLICA.Passo_Operacao_Dosagem2_Porcent
        Dosador2.Curva_Dosagem = PUBLICA.Passo_Operacao_Dosagem2_Curva
        Dosador2.Tempo_Falha_Dosagem = Config_Int(60)
        Dosador2.Indice_Curvas = Indice_Curvas
        Dosador2.Seq_Lava_SInjecao = Seq_Lavagem_SInjecao
        Dosador2.Dispensa_Confirmacao = Dosador_2.Dispensa_Confirmacao
    End Sub
    Private Sub SSaidas()
        Parou_Dosador_Causa_Molinelo = Dosador2.Parou_Dosador_Pelo_Molinelo
        PUBLICA.Litros_Atual_Dosador2 = Dosador2.Litros_Atual    'VOLUMES ATUAIS EM LITROS
        PUBLICA.Liga_Circulacao2 = Dosador2.Valvula_Circulacao    'SAIDA PARA COMANDAR VALVULA CICULACAO
        PUBLICA.Saida_Agitador_Dosador2 = Dosador2.Saida_Agitador    'SAIDA PARA COMANDAR AGITADOR
        PUBLICA.Graus_Atual_Dosador_2 = Dosador2.Graus_Atual    'GRAUS DO DOSADOR 2
        PUBLICA.Valvula_Vapor_Dosador2 = Dosador2.Valvula_Vapor    'SAIDA PARA COMANDAR VALVULA VAPOR PARA DOSADOR2
        IHM.Pn_Dosador2_Visivel = Dosador2.Pn_Dosador_Visivel    'TELA PARA MOSTRAR A ABA DO DOSADOR
        PUBLICA.Saidas_Bomba_Dosadora_Liga2 = Dosador2.Liga_Bomba    'SAIDAS PARA COMANDAR BOMBAS DOSADORAS
        Dosador_Pronto = Dosador2.Dosador_Pronto
        Texto_Botao_Confirma = Dosador2.Texto_Botao_Confirma
        Texto_Botao_Recirculo = Dosador2.Texto_Botao_Recirculo

        PUBLICA.Liga_AguaFria2 = Dosador2.Valvula_Agua_Limpa
        PUBLICA.Liga_Retorno2 = Dosador2.Valvula_Retorno
        PUBLICA.Dosador_2_Liga_Injecao = Dosador2.Valvula_Injeta
        PUBLICA.Dosador_2_Liga_Dosagem = Dosador2.Valvula_Dosagem
        PUBLICA.ALARME_Dosador2_Falha_Dosagem = Dosador2.Alarme_Dosagem
        Dosagem_HMS = Dosador2.Dosagem_HMS

        ' This only ever sets the flag. SAlarmes clears it after copying it to Alarme(91), so it
        ' acts as a one-pass request.
        If Dosador2.Alarme_Autoriza_Injecao = True Or Dosador2.Alarme_Autoriza_Dosagem = True Then    'DTEC ALARME DE PREPARO PARA INJEÇÃO OU DOSAGEM
            PUBLICA.ALARME_Prepara_Dosador_2 = True
        End If

        PUBLICA.ALARME_Dosador2_Tempo_Recirculo = Dosador2.Alarme_Recirculo    'DTEC ALARME DE TEMPO DE RECIRCULO EXCEDIDO

        ' The panel is shared: doser 1's request, written earlier in the scan, keeps it up too.
        Dosador2_Pede_Recirculo = Dosador2.Pn_Recirculo_Visivel    'SAIDA PARA EXIBIR BOTAO DE CONFIRMAR RECIRCULACAO
        IHM.Exibe_Painel_Aviso_Recirculo = Dosador2.Pn_Recirculo_Visivel Or Dosador_1.Dosador1_Pede_Recirculo    'SAIDA PARA EXIBIR BOTAO DE CONFIRMAR RECIRCULACAO
        Recirculo_Finalizando = Dosador2.Recirculo_Finalizando

        PUBLICA.Dosador_2_Liga_Descarga = Dosador2.Valvula_Descarga
    End Sub
    ''' <summary>
    ''' Every field loaded here has a matching write-back in SES_Saida. A field added to one side
    ''' only would either lose the instance's changes or never reach the instance.
    ''' </summary>
    Private Sub SES_Entrada()
        '************************************************** AGUA LIMPA *********************************************
        Dosador2.OPERACAO_Agua_Limpa = PUBLICA.OPERACAO_Enche_Dosador2_Agua_Fria    'OPERACAO PARA ENCHER COM AGUA LIMPA O DOSADOR1 VINDA DO PC
        Dosador2.OPERACAO_Agua_Limpa_Iniciada = RETENTIVOS.Dosador2_OPERACAO_Agua_Limpa_Iniciada    'RETENTIVO DO INICIO DA OPERACAO (TRUE = JA INICIOU)
        Dosador2.Botao_FRM_Agua_Limpa = PUBLICA.Frm_Botao_Dosador2_Lava    'SE ENCOSTO NA TELA NO BOTAO AGUA LIMPA LIGA OPERACAO
        Dosador2.Botao_Externo_Agua_Limpa = ED_PROJETO(35)    'SE ENCOSTADO ENTRADA FISICA LIGA OPERACAO
        Dosador2.Falha_Agua_Limpa = PUBLICA.ALARME_Dosador2_Falha_Enche_Agua_Fria    'ENTRADA ALARME DE FALHA

        '*************************************************** RETORNO *********************************************
        Dosador2.OPERACAO_Retorno = PUBLICA.OPERACAO_Enche_Dosador2_Retorno    'OPERACAO PARA ENCHER COM AGUA LIMPA O DOSADOR1 VINDA DO PC
        Dosador2.OPERACAO_Retorno_Iniciada = RETENTIVOS.Dosador2_OPERACAO_Retorno_Iniciada    'RETENTIVO DO INICIO DA OPERACAO (TRUE = JA INICIOU)
        Dosador2.Botao_FRM_Retorno = PUBLICA.Frm_Botao_Dosador2_Retorno_Banho    'SE ENCOSTOU NO BOTAO RETORNO BANHO NA TELA LIGA OPERACAO
        Dosador2.Botao_Externo_Retorno = ED_PROJETO(36)    'SE ENCOSTADO ENTRADA FISICA LIGA OPERACAO
        Dosador2.Falha_Retorno = PUBLICA.ALARME_Dosador2_Falha_Enche_Retorno    'ENTRADA ALARME DE FALHA

        '*************************************************** INJECAO *********************************************
        Dosador2.OPERACAO_Injecao = PUBLICA.OPERACAO_Dosador_2_Injecao    'OPERACAO INJETA NO DOSADOR1 VINDA DO PC
        Dosador2.Botao_FRM_Injeta = PUBLICA.Frm_Botao_Dosador2_Injecao    'SE ENCOSTADO NO BOTAO DE INJETA NA TELA LIGA OPERACAO
        Dosador2.Botao_Externo_Injeta = ED_PROJETO(37)    'SE ENCOSTADO ENTRADA FISICA LIGA OPERACAO
        Dosador2.Falha_Injecao = PUBLICA.ALARME_Dosador2_Falha_Injecao    'ENTRADA ALARME DE FALHA

        '*************************************************** DOSAGEM *********************************************
        Dosador2.OPERACAO_Dosagem = PUBLICA.OPERACAO_Dosador_2_Dosagem    'OPERACAO DOSAGEM NO DOSADOR1 VINDA DO PC
        Dosador2.T_Decorrido = RETENTIVOS.Dosador2_Tempo_Decorrido_Dosagem    'RETORNA TEMPO TOTAL EXECUTADO DE DOSAGEM
        Dosador2.Falha_Dosagem = PUBLICA.ALARME_Dosador2_Falha_Dosagem    'ENTRADA DE ALARME DE FALHA
        Dosador2.SP_Litros = RETENTIVOS.Dosador2_SP_Litros


        '*************************************************** DOSAGEM *********************************************
        Dosador2.OPERACAO_Recirculo = PUBLICA.OPERACAO_Dosador_2_Recirculo    'OPERACAO DE RECIRCULO
        Dosador2.Confirma_Recirculo_Com_Senha = Subst_Confirma_Remoto_Recirculo    'AUTORIZACAO DE SUBSTITUICAO DA CONFIRMACAO COM SENHA
        Dosador2.Botao_Confirma_Recirculo = PUBLICA.Frm_Botao_Dosador_2_Recirculo_Confirma    'BOTAO DE CONFIRMA RECIRCULO DO OPERADOR

        '*************************************************** DESCARGA *********************************************
        Dosador2.Botao_FRM_Descarga = PUBLICA.Frm_Botao_Dosador2_Descarga    'BOTAO DE DESCARGA CLICADO NA TELA
        Dosador2.Botao_Externo_Descarga = ED_PROJETO(38)    'BOTAO FISICO ENCOSTADO PARA DAR OPERACAO DESCARGA

        ' With no guest software, the confirmation mode is fixed at 1 and no remote confirmation
        ' can arrive.
        If Config_Boole(33) = True Then    'CONFIGURA CONVIDADO
            Dosador2.Modo_Confirma = BridaDor.Modo_Confirma(2)
            Dosador2.Confirma_Remoto = BridaDor.Confirma_Envio(2)    'SOFTWARE DA INFO PEDINDO CONFIRMACAO - DOSAGEM1
        ElseIf Config_Boole(32) = True Then
            Dosador2.Modo_Confirma = PUBLICA.Modo_Confirma_Dosador
            Dosador2.Confirma_Remoto = Cozinhas_CDS.Confirma_Dosagem_CDS(2)    'SOFTWARE DO CDS PEDINDO CONFIRMACAO - DOSAGEM1
        Else
            Dosador2.Modo_Confirma = 1
            Dosador2.Confirma_Remoto = False
        End If

        Dosador2.Litros_Inicial = RETENTIVOS.Dosador2_Litros_Inicial
        Dosador2.Confirma_Enche_Com_Senha = Subst_Confirma_Remoto_Indef    'AUTORIZACAO DE SUBSTITUICAO DA CONFIRMACAO COM SENHA
        Dosador2.Cala_Buzina = PUBLICA.Dosador_2_Cala_Buzina    'BOTAO QUE CALA BUZINA (VARIAVEL AUXILIAR DE OUTRA CLASSE)
        Dosador2.Botao_FRM_Confirma_Enche = PUBLICA.Frm_Botao_Dosador_2_Confirma    'BOTAO QUE CONFIRMA O FIM DO ENCHIMENTO
        Dosador2.Botao_FRM_Circulacao = PUBLICA.Frm_Botao_Dosador_2_Circulacao    'BOTAO DE CIRCULACAO NA TELA
        Dosador2.Botao_Externo_Circulacao = ED_PROJETO(39)    'BOTAO DE CIRCULACAO FISICO ENCOSTADO

        '*********************comando agitador  *********************************************************************
        Dosador2.Botao_FRM_Agitador = PUBLICA.Frm_Botao_Agitador_Dosador2
        Dosador2.Botao_Externo_Agitador = Botao_Externo_Agitador

        '***********************comando vapor *******************************************************************
        Dosador2.Botao_FRM_Vapor = FRM_BTN_Vapor_2
        Dosador2.Retoma_SP = Dosador_2_Retoma_SP
    End Sub
    ''' <summary>
    ''' Writes back what SDosador may have changed: cleared buttons, finished operations, retentive
    ''' values and remote confirmation flags.
    ''' </summary>
    Private Sub SES_Saida()
        '************************************************** AGUA LIMPA *********************************************
        PUBLICA.OPERACAO_Enche_Dosador2_Agua_Fria = Dosador2.OPERACAO_Agua_Limpa    'OPERACAO PARA ENCHER COM AGUA LIMPA O DOSADOR1 VINDA DO PC
        RETENTIVOS.Dosador2_OPERACAO_Agua_Limpa_Iniciada = Dosador2.OPERACAO_Agua_Limpa_Iniciada    'RETENTIVO DO INICIO DA OPERACAO (TRUE = JA INICIOU)
        PUBLICA.Frm_Botao_Dosador2_Lava = Dosador2.Botao_FRM_Agua_Limpa    'SE ENCOSTO NA TELA NO BOTAO AGUA LIMPA LIGA OPERACAO
        ED_PROJETO(35) = Dosador2.Botao_Externo_Agua_Limpa    'SE ENCOSTADO ENTRADA FISICA LIGA OPERACAO
        PUBLICA.ALARME_Dosador2_Falha_Enche_Agua_Fria = Dosador2.Falha_Agua_Limpa    'ENTRADA ALARME DE FALHA

        '*************************************************** RETORNO *********************************************
        PUBLICA.OPERACAO_Enche_Dosador2_Retorno = Dosador2.OPERACAO_Retorno    'OPERACAO PARA ENCHER COM AGUA LIMPA O DOSADOR1 VINDA DO PC
        RETENTIVOS.Dosador2_OPERACAO_Retorno_Iniciada = Dosador2.OPERACAO_Retorno_Iniciada    'RETENTIVO DO INICIO DA OPERACAO (TRUE = JA INICIOU)
        PUBLICA.Frm_Botao_Dosador2_Retorno_Banho = Dosador2.Botao_FRM_Retorno    'SE ENCOSTOU NO BOTAO RETORNO BANHO NA TELA LIGA OPERACAO
        ED_PROJETO(36) = Dosador2.Botao_Externo_Retorno    'SE ENCOSTADO ENTRADA FISICA LIGA OPERACAO
        PUBLICA.ALARME_Dosador2_Falha_Enche_Retorno = Dosador2.Falha_Retorno    'ENTRADA ALARME DE FALHA

        '*************************************************** INJECAO *********************************************
        PUBLICA.OPERACAO_Dosador_2_Injecao = Dosador2.OPERACAO_Injecao    'OPERACAO INJETA NO DOSADOR1 VINDA DO PC
        PUBLICA.Frm_Botao_Dosador2_Injecao = Dosador2.Botao_FRM_Injeta    'SE ENCOSTADO NO BOTAO DE INJETA NA TELA LIGA OPERACAO
        ED_PROJETO(37) = Dosador2.Botao_Externo_Injeta    'SE ENCOSTADO ENTRADA FISICA LIGA OPERACAO
        PUBLICA.ALARME_Dosador2_Falha_Injecao = Dosador2.Falha_Injecao    'ENTRADA ALARME DE FALHA

        '*************************************************** DOSAGEM *********************************************
        PUBLICA.OPERACAO_Dosador_2_Dosagem = Dosador2.OPERACAO_Dosagem    'OPERACAO DOSAGEM NO DOSADOR1 VINDA DO PC
        RETENTIVOS.Dosador2_Tempo_Decorrido_Dosagem = Dosador2.T_Decorrido    'RETORNA TEMPO TOTAL EXECUTADO DE DOSAGEM
        PUBLICA.ALARME_Dosador2_Falha_Dosagem = Dosador2.Falha_Dosagem    'ENTRADA DE ALARME DE FALHA
        RETENTIVOS.Dosador2_SP_Litros = Dosador2.SP_Litros    'SALVA SETPOINT NO RETENTIVO


        '*************************************************** DOSAGEM *********************************************
        PUBLICA.OPERACAO_Dosador_2_Recirculo = Dosador2.OPERACAO_Recirculo    'OPERACAO DE RECIRCULO
        Subst_Confirma_Remoto_Recirculo = Dosador2.Confirma_Recirculo_Com_Senha    'AUTORIZACAO DE SUBSTITUICAO DA CONFIRMACAO COM SENHA
        PUBLICA.Frm_Botao_Dosador_2_Recirculo_Confirma = Dosador2.Botao_Confirma_Recirculo    'BOTAO DE CONFIRMA RECIRCULO DO OPERADOR

        '*************************************************** DESCARGA *********************************************
        PUBLICA.Frm_Botao_Dosador2_Descarga = Dosador2.Botao_FRM_Descarga    'BOTAO DE DESCARGA CLICADO NA TELA
        ED_PROJETO(38) = Dosador2.Botao_Externo_Descarga    'BOTAO FISICO ENCOSTADO PARA DAR OPERACAO DESCARGA

        ' Only the active guest's confirmation slot is written. With no guest, both slots are
        ' forced False so a leftover request cannot linger.
        If Config_Boole(33) = True Then    'CONFIGURA CONVIDADO
            BridaDor.Confirma_Envio(2) = Dosador2.Confirma_Remoto    'BRIDADOR SOFTWARE PEDINDO CONFIRMACAO DE ENCHE
        ElseIf Config_Boole(32) = True Then
            Cozinhas_CDS.Confirma_Dosagem_CDS(2) = Dosador2.Confirma_Remoto    'SOFTWARE DO CDS PEDINDO CONFIRMACAO DE ENCHE
        Else
            BridaDor.Confirma_Envio(2) = False    'SOFTWARE DA INFO PEDINDO CONFIRMACAO DE ENCHE
            Cozinhas_CDS.Confirma_Dosagem_CDS(2) = False    'SOFTWARE DO CDS PEDINDO CONFIRMACAO DE ENCHE
        End If

        RETENTIVOS.Dosador2_Litros_Inicial = Dosador2.Litros_Inicial
        Subst_Confirma_Remoto_Indef = Dosador2.Confirma_Enche_Com_Senha    'AUTORIZACAO DE SUBSTITUICAO DA CONFIRMACAO COM SENHA
        PUBLICA.Dosador_2_Cala_Buzina = Dosador2.Cala_Buzina    'RECEBE VALOR DE CALAR BUZINA
        PUBLICA.Frm_Botao_Dosador_2_Confirma = Dosador2.Botao_FRM_Confirma_Enche    'INDICA SE CONFIRMARAM NA TELA FIM DE ENCHIMENTO
        PUBLICA.Frm_Botao_Dosador_2_Circulacao = Dosador2.Botao_FRM_Circulacao    'BOTAO DE CIRCULACAO NA TELA
        ED_PROJETO(39) = Dosador2.Botao_Externo_Circulacao    'BOTAO DE CIRCULACAO FISICO ENCOSTADO

        '*********************comando agitador  ********************************************************************
        PUBLICA.Frm_Botao_Agitador_Dosador2 = Dosador2.Botao_FRM_Agitador


        '***********************comando vapor *******************************************************************
        FRM_BTN_Vapor_2 = Dosador2.Botao_FRM_Vapor
        Dosador_2_Retoma_SP = Dosador2.Retoma_SP
    End Sub
    ''' <summary>
    ''' Dosing tank 2 alarms are evaluated only while Config_Int(335) is above zero. Otherwise every
    ''' alarm this class owns is forced off.
    ''' </summary>
    Private Sub SAlarmes()
        Try
            If Config_Int(335) > 0 Then
                'preparação do dosador para dosar ou injetar
                If Config_Int(137) > 0 And IHM.Pn_Dosador2_Visivel = True And PUBLICA.ALARME_Prepara_Dosador_2 = False Then    'SE MAIOR QUE ZERO MANTER
                    Call lcont_Reativa_Prepara_Dosador_2.Iniciar()
                    ' Resetting the counter here, without stopping it, lets the next interval
                    ' start counting at once.
                    If lcont_Reativa_Prepara_Dosador_2.Segundos >= Config_Int(137) Then
                        Call lcont_Reativa_Prepara_Dosador_2.Zerar()
                        PUBLICA.ALARME_Prepara_Dosador_2 = True
                    End If
                Else
                    Call lcont_Reativa_Prepara_Dosador_2.Parar()
                    Call lcont_Reativa_Prepara_Dosador_2.Zerar()
                End If

                ' The flag is consumed here, so Alarme(91) stays on for only one pass per request
                ' unless it is raised again.
                If PUBLICA.ALARME_Prepara_Dosador_2 = True Then
                    Alarme(91) = True
                    PUBLICA.ALARME_Prepara_Dosador_2 = False
                Else
                    Alarme(91) = False
                End If

                ' Over-temperature while filling by return. A setting of 0 falls back to 93 and
                ' also trips at exactly 93. Any other setting trips only above it: with 90, the
                ' alarm trips at 91 but not at 90.
                If PUBLICA.Frm_Botao_Dosador2_Retorno_Banho = True Or PUBLICA.OPERACAO_Enche_Dosador2_Retorno = True Then
                    If Config_Int(147) = 0 Then    'CONFIGURACAO DE ZERO
                        Alarme(70) = PUBLICA.Maquina_Graus_Atual >= 93    'seta o alarme
                    Else 'CONFIGURACAO DIFERENTE DE ZERO
                        Alarme(70) = PUBLICA.Maquina_Graus_Atual > Config_Int(147)
                    End If
                Else
                    Alarme(70) = False    'seta o alarme
                End If

                Alarme(65) = False
                ' The fill alarm covers both the clean-water fill and the return fill.
                Alarme(66) = PUBLICA.ALARME_Dosador2_Falha_Enche_Agua_Fria = True Or PUBLICA.ALARME_Dosador2_Falha_Enche_Retorno = True
                Alarme(67) = PUBLICA.ALARME_Dosador2_Falha_Dosagem = True Or PUBLICA.ALARME_Dosador2_Dosagem = True
                Alarme(68) = PUBLICA.ALARME_Dosador2_Falha_Injecao = True
                Alarme(69) = PUBLICA.ALARME_Dosador2_Falha_Sequencia_Lavagem = True    'EXECUTOU UMA TRANSFERENCIA DO DOSADOR 2 E NAO INICIOU LAVAGEM
                ' The raw reading of analog input 6 is checked. Values of exactly 3000 or 19500 do
                ' not trip the alarm.
                Alarme(71) = EA_PROJETO(6) < 3000 Or EA_PROJETO(6) > 19500    'ALARME DO VOLUME
                Alarme(72) = PUBLICA.ALARME_Dosador2_Dosagem_Sem_Nivel    'ALARME DE SEM NIVEL NO DOSADOR 2 PARA DOSAR
                Alarme(73) = PUBLICA.ALARME_Dosador2_Injecao_Sem_Nivel    'ALARME DE SEM NIVEL NO DOSADOR 2 PARA INJETAR

                '**********************ALARME DE MODO INDEFINIDO NO DOSADOR*************************************************************************
                Alarme(87) = IHM.Alarme_Dosador2_Modo_Indefinido    'mensagem no dtec caso não exista modo do operador definido

                '*********************ALARME DE DOSAR REGIME MONTAGEM******************************************************
                Alarme(92) = PUBLICA.Alarme_Autoriza_Dosador2    'Orientação para realizar a dosagem manual do regime de montagem

            Else
                Alarme(65) = False
                Alarme(66) = False
                Alarme(67) = False
                Alarme(68) = False
                Alarme(69) = False
                Alarme(70) = False
                Alarme(71) = False
                Alarme(72) = False
                Alarme(73) = False
                Alarme(87) = False
                Alarme(92) = False
            End If

        Catch ex As Exception
            ' The exception is swallowed and only its message is kept. Alarms assigned before the
            ' failure keep their new values, and the rest keep the previous pass's values.
            Erro = ex.Message
        End Try
    End Sub

End Class

' Moves machine I/O between controller slots and project channels, and fills in the label text for
' every channel. SED unpacks the digital input words in ED_PLC_MW into ED_PLC and maps them to
' ED_PROJETO. SEA maps analog slots to EA_PROJETO and then copies the configuration values for the
' configuration screen. SSA and SSD go the other way: they copy each project channel to its mapped
' slot, or use the faceplate button state instead while manual mode is on, and SSD then packs the
' digital slots into 16-bit words and three bytes. Any call made while the cycle is on cancels
' manual mode, and SPrepara_ES writes the default labels before the four database loaders run.
Imports Padrao
''' <summary>
''' The PLC arrays are indexed by controller slot and the PROJETO arrays by project channel. The
''' EA_PRG, SA_PRG, ED_PRG and SD_PRG maps give each channel its slot. Each of these arrays is
''' Padrao's I/O array of the same name, so the I/O screens show the values of the running scan.
''' </summary>
Module Modulo_ES

    Private lcont_Bloq_Saidas As New FB_Contador(False)
    Public Saidas_Liberadas As Boolean
    Private Sql As String
    ''' <summary>
    ''' Every routine here writes its exception message into this one private field, so it holds
    ''' only the most recent failure. Nothing in this module clears it when a later call succeeds.
    ''' </summary>
    Private Erro As String
    Public BOMBA_AI1_Canopen As Integer
    Public BOMBA_AI3_Canopen As Integer

    'AREA DE VARIAVEIS DAS ENTRADAS ANALOGICAS
    Public Contador(3) As Integer
    Public Contador_Mili_Seg(3) As Integer
    Public Const N_MAIOR_FALHA_EA = 19500
    Public Const N_MENOR_FALHA_EA = 3000
    ''' <summary>
    ''' Holds the same array object as C_E_Analog.EA_PLC, taken when the module is first
    ''' initialized. If Padrao later assigns a new array to that field, this one still points at the
    ''' old array.
    ''' </summary>
    Public EA_PLC() As Integer = C_E_Analog.EA_PLC
    Public EA_PROJETO() As Integer = C_E_Analog.EA_PROJETO
    ''' <summary>
    ''' These are channel numbers 0 to 14, used as indexes into EA_PROJETO. STextos_EA_String labels
    ''' the same positions, so a new channel needs both a constant here and a label there.
    ''' </summary>
    Public Const EA_PT100_MAQUINA = 0
    Public Const EA_PT100_DOSADOR1 = 1
    Public Const EA_PT100_DOSADOR2 = 2
    Public Const EA_PT100_TQ_AUXILIAR = 3
    Public Const EA_PT100_RESFRIAMENTO = 4
    Public Const EA_NIVEL_DOSADOR1 = 5
    Public Const EA_NIVEL_DOSADOR2 = 6
    Public Const EA_NIVEL_ANALOG_MAQUINA = 7
    Public Const EA_NIVEL_TQ_AUXILIAR = 8
    Public Const EA_PRESSAO_MAQUINA = 9
    Public Const EA_PRESSAO_DENTRO = 10
    Public Const EA_PRESSAO_FORA = 11
    Public Const EA_PT100_ENTRADA_SECADOR = 12
    Public Const EA_1_CPU_E13_0_1000 = 13
    Public Const EA_2_CPU_E14_0_1000 = 14

    ''' <summary>
    ''' Writes the fixed name of each analog input channel and the notice text shown with them. If
    ''' EA_String has fewer than 15 entries, the out-of-range write is caught, Erro gets the
    ''' message, and the later labels stay as they were.
    ''' </summary>
    Public Sub STextos_EA_String()

        Try
            ' This is a multiline string literal, so the line breaks inside the quotes become part
            ' of the notice text.
            C_E_Analog.EA_Aviso =
                "Entradas dos inversores em rede
20: AI1-Bomba
21: AI3-Bomba
22: AI1-Molinelo 1
23: AI3-Molinelo 1"
            C_E_Analog.EA_String(0) = "PT100 MAQUINA"
            C_E_Analog.EA_String(1) = "PT100 DOSADOR 1"
            C_E_Analog.EA_String(2) = "PT100 DOSADOR 2"
            C_E_Analog.EA_String(3) = "PT100 TANQUE AUXILIAR"
            C_E_Analog.EA_String(4) = "PT100 RESFR TRANSBORDO"
            C_E_Analog.EA_String(5) = "NIVEL DOSADOR 1"
            C_E_Analog.EA_String(6) = "NIVEL DOSADOR 2"
            C_E_Analog.EA_String(7) = "NIVEL ANALOGICO MAQUINA"
            C_E_Analog.EA_String(8) = "NIVEL TANQUE AUXILIAR"
            C_E_Analog.EA_String(9) = "PRESSAO MAQUINA"
            C_E_Analog.EA_String(10) = "PRESSAO DENTRO"
            C_E_Analog.EA_String(11) = "PRESSAO FORA"
            C_E_Analog.EA_String(12) = "PT100 ENTRADA SECADOR"
            C_E_Analog.EA_String(13) = "EA 1 CPU (E13) 0-1000"
            C_E_Analog.EA_String(14) = "EA 2 CPU (E14) 0-1000"
            ' Starts at 15, one past EA_2_CPU_E14_0_1000, and runs to the end of EA_String
            ' whatever its length. A new channel at 15 or above needs this start moved up, or its
            ' label is overwritten with RESERVA.
            For i As Integer = 15 To C_E_Analog.EA_String.Length - 1
                C_E_Analog.EA_String(i) = "RESERVA"
            Next
        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

    'AREA DE VARIAVEIS DAS SAIDAS ANALOGICAS
    Public SA_PLC() As Integer = C_S_Analog.SA_PLC
    Public SA_PROJETO() As Integer = C_S_Analog.SA_PROJETO
    ''' <summary>
    ''' These are analog output channel numbers 0 to 9, used as indexes into SA_PROJETO, SA_BIT_BTN
    ''' and SA_String.
    ''' </summary>
    Public Const SA_BOMBA_CIRCULACAO = 0
    Public Const SA_MOLINELO1 = 1
    Public Const SA_MOLINELO2 = 2
    Public Const SA_MOLINELO3 = 3
    Public Const SA_MOLINELO4 = 4
    Public Const SA_ENFRALDADOR1 = 5
    Public Const SA_ENFRALDADOR2 = 6
    Public Const SA_VALV_RESF_TRANSBORDO = 7
    Public Const SA_VENTILADOR = 8
    Public Const SA_SECADOR = 9

    ''' <summary>
    ''' Follows the same pattern as the analog input labels: positions 0 to 9 are named, positions
    ''' 10 to the end of SA_String become RESERVA, and any index failure is caught and recorded in
    ''' Erro.
    ''' </summary>
    Public Sub STextos_SA_String()

        Try
            C_S_Analog.SA_String(0) = "BOMBA CIRCULACAO"
            C_S_Analog.SA_String(1) = "MOLINELO 1"
            C_S_Analog.SA_String(2) = "MOLINELO 2"
            C_S_Analog.SA_String(3) = "MOLINELO 3"
            C_S_Analog.SA_String(4) = "MOLINELO 4"
            C_S_Analog.SA_String(5) = "ENFRALDADOR 1"
            C_S_Analog.SA_String(6) = "ENFRALDADOR 2"
            C_S_Analog.SA_String(7) = "VALV_RESF_TRANSBORDO"
            C_S_Analog.SA_String(8) = "VENTILADOR"
            C_S_Analog.SA_String(9) = "SECADOR"


            For i As Integer = 10 To C_S_Analog.SA_String.Length - 1
                C_S_Analog.SA_String(i) = "RESERVA"
            Next
        Catch ex As Exception
            Erro = ex.Message
        End Try


    End Sub

    ''' <summary>
    ''' Refreshes the analog input channels from their slots, then copies the configuration arrays.
    ''' All three copies share one Try, so an index failure in the first loop also skips both
    ''' configuration copies for that call. Such a failure happens when EA_PROJETO is shorter than
    ''' 101 entries or an EA_PRG entry is outside EA_PLC.
    ''' </summary>
    Public Sub SEA()

        Try
            'ESTE VETOR EA_PLC EH ZERADO NO SP
            EA_PLC(C_E_Analog.EA_PRG(SD_TQ_AUX_ENCHE)) = 0
            'FAZ UM SINCRONISMO ENTRE OS VETORES EA_PLC E EA_PROJETO
            For i As Integer = 0 To SD_TQ_AUX_ENCHE
                'PASSA O VALOR DOS EA DO PLC PARA O CLP SUPERVISORIO
                EA_PROJETO(i) = EA_PLC(C_E_Analog.EA_PRG(i))
            Next

            'FAZ UM SINCRONISMO ENTRE OS VETORES EA_PROJETO E Numero_Atual_Projeto SOMENTE DO CONFIGURACAO
            For i As Integer = 0 To C_Configura.Numero_Atual_Projeto.Length - 1
                'PASSA O VETOR NUMERO_ATUAL DO CLP SUPERVISORIO PARA O FORM DE CONFIGURACAO
                C_Configura.Numero_Atual_Projeto(i) = Modulo_Config.Numero_Atual(i)
            Next
            'FAZ UM SINCRONISMO ENTRE OS VETORES Valor_Atual_Projeto e Valor_Atual SOMENTE DO CONFIGURACAO
            For i As Integer = 0 To C_Configura.Valor_Atual_Projeto.Length - 1
                'PASSA O VETOR VALOR_ATUAL DO CLP SUPERVISORIO PARA O FORM DE CONFIGURACAO
                C_Configura.Valor_Atual_Projeto(i) = Modulo_Config.Valor_Atual(i)
            Next

        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the analog output slots each call, from the project channels or, while manual mode
    ''' is on, from the faceplate buttons.
    ''' </summary>
    Public Sub SSA()

        Try
            ' A running cycle turns manual mode off on every call. It stays off until other code
            ' sets SA_CMD_Manual again, so button values cannot reach the slots while the cycle
            ' runs.
            If PUBLICA.CICLO_STATUS_LIGADO = True Then
                C_S_Analog.SA_CMD_Manual = False
            End If

            ' Clears by slot number, not through SA_PRG. Slots 0 to 100 start at 0, while slots
            ' above 100 keep their last value unless a channel in the loop below maps onto them.
            For i As Integer = 0 To SD_TQ_AUX_ENCHE
                SA_PLC(i) = 0
            Next

            'DA MAIS UMA PROTEÇÃO PARA OS ANALOGICOS PASSAR MAIOR QUE ZERO E UM PARA O PLC
            For i As Integer = 0 To SD_TQ_AUX_ENCHE

                'PASSA O VALOR DO CLP SUPERVISORIO PARA O PLC
                SA_PLC(C_S_Analog.SA_PRG(i)) = SA_PROJETO(i)
                'COLOCA O VALOR DO MODO MANUAL
                If C_S_Analog.SA_CMD_Manual = True Then
                    'BOTAO DO FACEPLATE
                    If C_S_Analog.SA_BIT_BTN(i) = True Then
                        ' A pressed button puts 5000 in its channel's slot whatever SA_PROJETO
                        ' holds. If two channels share a slot, the later channel overwrites the
                        ' earlier one. Example: with manual on, SA_BIT_BTN(1) True and SA_PRG(1) =
                        ' 3, the result is SA_PLC(3) = 5000.
                        SA_PLC(C_S_Analog.SA_PRG(i)) = 5000
                    Else
                        ' A released button forces 0, so in manual mode the program value never
                        ' reaches the slot.
                        SA_PLC(C_S_Analog.SA_PRG(i)) = 0
                    End If
                Else
                    ' Outside manual mode every button is released, so switching manual on starts
                    ' with all manual outputs at 0 rather than a stale button state.
                    C_S_Analog.SA_BIT_BTN(i) = False
                End If
            Next

            'AQUI FORCO OS QUE VAO PARA O INVERSOR A ZERO, ESTA VARIAVEL EH PREENCHIDA LA NO RODA VAR
            SA_PLC(SD_TQ_AUX_ENCHE) = 0
        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub


    'AREA DE VARIAVEIS DAS ENTRADAS DIGITAIS
    Private Separa_Bits As New FUN_Separa_Bits()
    Public Const N_MAIOR_FALHA_ED = 60000
    Public Const N_MENOR_FALHA_ED = 1000
    ''' <summary>
    ''' Holds thirteen packed input words (indexes 0 to 12). SED reads only words 0, 1 and 2.
    ''' </summary>
    Public ED_PLC_MW(12) As Integer
    ''' <summary>
    ''' One Boolean per slot, unlike the Integer SD_PLC. It shares the array object of
    ''' C_E_Digitais.ED_PLC in the same way EA_PLC shares its array.
    ''' </summary>
    Public ED_PLC() As Boolean = C_E_Digitais.ED_PLC
    Public ED_PROJETO() As Boolean = C_E_Digitais.ED_PROJETO
    ''' <summary>
    ''' These are digital input channel numbers 0 to 72, and STextos_ED_String labels the same
    ''' positions.
    ''' </summary>
    Public Const ED_EMERGENCIA = 0
    Public Const ED_PRESSOSTATO = 1
    Public Const ED_FALHA_BOMBA_CIRCULACAO = 2
    Public Const ED_BOTAO_BOMBA_CIRCULACAO = 3
    Public Const ED_ENROSCO_MOLINELO1 = 4
    Public Const ED_ENROSCO_MOLINELO2 = 5
    Public Const ED_ENROSCO_MOLINELO3 = 6
    Public Const ED_ENROSCO_MOLINELO4 = 7
    Public Const ED_FALHA_MOLINELO1 = 8
    Public Const ED_FALHA_MOLINELO2 = 9
    Public Const ED_FALHA_MOLINELO3 = 10
    Public Const ED_FALHA_MOLINELO4 = 11
    Public Const ED_BOTAO_MOLIN_FRENTE1 = 12
    Public Const ED_BOTAO_MOLIN_REVERSO1 = 13
    Public Const ED_BOTAO_MOLIN_FRENTE2 = 14
    Public Const ED_BOTAO_MOLIN_REVERSO2 = 15
    Public Const ED_BOTAO_MOLIN_FRENTE3 = 16
    Public Const ED_BOTAO_MOLIN_REVERSO3 = 17
    Public Const ED_BOTAO_MOLIN_FRENTE4 = 18
    Public Const ED_BOTAO_MOLIN_REVERSO4 = 19
    Public Const ED_BOTAO_MOLIN_EXTERNO_FRENTE = 20
    Public Const ED_BOTAO_MOLIN_EXTERNO_REVERSO = 21
    Public Const ED_BUSCA_COSTURA1 = 22
    Public Const ED_BUSCA_COSTURA2 = 23
    Public Const ED_BUSCA_COSTURA3 = 24
    Public Const ED_BUSCA_COSTURA4 = 25
    Public Const ED_BOTAO_BUSCA_COSTURA = 26
    Public Const ED_BOTAO_AGUA_LIMPA_DOSADOR1 = 27
    Public Const ED_BOTAO_RETORNO_DOSADOR1 = 28
    Public Const ED_BOTAO_INJECAO_DOSADOR1 = 29
    Public Const ED_BOTAO_DESCARGA_DOSADOR1 = 30
    Public Const ED_BOTAO_CIRCULACAO_DOSADOR1 = 31
    Public Const ED_NIVEL_MINIMO_DOSADOR1 = 32
    Public Const ED_NIVEL_MAXIMO_DOSADOR1 = 33
    Public Const ED_NIVEL_TRABALHO_DOSADOR1 = 34
    Public Const ED_BOTAO_AGUA_LIMPA_DOSADOR2 = 35
    Public Const ED_BOTAO_RETORNO_DOSADOR2 = 36
    Public Const ED_BOTAO_INJECAO_DOSADOR2 = 37
    Public Const ED_BOTAO_DESCARGA_DOSADOR2 = 38
    Public Const ED_BOTAO_CIRCULACAO_DOSADOR2 = 39
    Public Const ED_BOTAO_CONFIRMA_DOSADOR = 40
    Public Const ED_FALHA_DOSADORA = 41
    Public Const ED_NIVEL_FIXO1 = 42
    Public Const ED_NIVEL_FIXO2 = 43
    Public Const ED_NIVEL_FIXO3 = 44
    Public Const ED_NIVEL_FIXO4 = 45
    Public Const ED_SENSOR_TAMPA1 = 46
    Public Const ED_SENSOR_TAMPA2 = 47
    Public Const ED_SENSOR_TAMPA3 = 48
    Public Const ED_SENSOR_TAMPA4 = 49
    Public Const ED_BOTAO_ABRE_TAMPA_MAQUINA = 50
    Public Const ED_BOTAO_FECHA_TAMPA_MAQUINA = 51
    Public Const ED_SENSOR_TAMPA_MAQUINA_ABERTA = 52
    Public Const ED_SENSOR_TAMPA_MAQUINA_FECHADA = 53
    Public Const ED_FALHA_BOMA_HIDRAULICA = 54
    Public Const ED_NIVEL_MAXIMO_MAQUINA = 55
    Public Const ED_NIVEL_MINIMO_BBA_CIRCULA = 56
    Public Const ED_NIVEL_MINIMO_TQ_AUXILIAR = 57
    Public Const ED_NIVEL_MAXIMO_TQ_AUXILIAR = 58
    Public Const ED_NIVEL_TRABALHO_MAQUINA = 59
    Public Const ED_Dosador_EMEC = 60
    Public Const ED_FALHA_ENFRALDADOR1 = 61
    Public Const ED_FALHA_ENFRALDADOR2 = 62
    Public Const ED_SENSOR_AGUA_NO_JATO = 63
    Public Const ED_FALHA_VENTILADOR = 64
    Public Const ED_FALHA_INVERSOR_SECADOR = 65
    Public Const ED_SENSOR_TAMPA_PORTA_AMOSTRA = 66
    Public Const ED_SENSOR_TAMPA_DOSADOR1 = 67
    Public Const ED_SENSOR_TAMPA_DOSADOR2 = 68
    Public Const ED_SENSOR_DF = 69
    Public Const ED_SENSOR_FD = 70
    Public Const ED_PRESSAO_MINIMA = 71
    Public Const ED_TRAVA_DO_FILTRO = 72

    ''' <summary>
    ''' Labels digital input channels 0 to 72 and marks the rest of ED_String as RESERVA. An index
    ''' failure is caught and recorded in Erro, and the labels after it are left unset.
    ''' </summary>
    Public Sub STextos_ED_String()

        Try
            C_E_Digitais.ED_String(0) = "EMERGÊNCIA"
            C_E_Digitais.ED_String(1) = "PRESSOSTATO"
            C_E_Digitais.ED_String(2) = "FALHA BOMBA CIRCULACAO"
            C_E_Digitais.ED_String(3) = "BOTAO BOMBA CIRCULACAO"
            C_E_Digitais.ED_String(4) = "ENROSCO MOLINELO 1"
            C_E_Digitais.ED_String(5) = "ENROSCO MOLINELO 2"
            C_E_Digitais.ED_String(6) = "ENROSCO MOLINELO 3"
            C_E_Digitais.ED_String(7) = "ENROSCO MOLINELO 4"
            C_E_Digitais.ED_String(8) = "FALHA MOLINELO 1"
            C_E_Digitais.ED_String(9) = "FALHA MOLINELO 2"
            C_E_Digitais.ED_String(10) = "FALHA MOLINELO 3"
            C_E_Digitais.ED_String(11) = "FALHA MOLINELO 4"
            C_E_Digitais.ED_String(12) = "BOTAO MOLIN FRENTE 1"
            C_E_Digitais.ED_String(13) = "BOTAO MOLIN REVERSO 1"
            C_E_Digitais.ED_String(14) = "BOTAO MOLIN FRENTE 2"
            C_E_Digitais.ED_String(15) = "BOTAO MOLIN REVERSO 2"
            C_E_Digitais.ED_String(16) = "BOTAO MOLIN FRENTE 3"
            C_E_Digitais.ED_String(17) = "BOTAO MOLIN REVERSO 3"
            C_E_Digitais.ED_String(18) = "BOTAO MOLIN FRENTE 4"
            C_E_Digitais.ED_String(19) = "BOTAO MOLIN REVERSO 4"
            C_E_Digitais.ED_String(20) = "BOTAO MOLIN EXTERNO FRENTE"
            C_E_Digitais.ED_String(21) = "BOTAO MOLIN EXTERNO REVERSO"
            C_E_Digitais.ED_String(22) = "BUSCA COSTURA 1"
            C_E_Digitais.ED_String(23) = "BUSCA COSTURA 2"
            C_E_Digitais.ED_String(24) = "BUSCA COSTURA 3"
            C_E_Digitais.ED_String(25) = "BUSCA COSTURA 4"
            C_E_Digitais.ED_String(26) = "BOTAO BUSCA COSTURA"
            C_E_Digitais.ED_String(27) = "BOTAO AGUA LIMPA DOSADOR 1"
            C_E_Digitais.ED_String(28) = "BOTAO RETORNO DOSADOR 1"
            C_E_Digitais.ED_String(29) = "BOTAO INJECAO DOSADOR 1"
            C_E_Digitais.ED_String(30) = "BOTAO DESCARGA DOSADOR 1"
            C_E_Digitais.ED_String(31) = "BOTAO CIRCULACAO DOSADOR 1"
            C_E_Digitais.ED_String(32) = "NIVEL MINIMO DOSADOR 1"
            C_E_Digitais.ED_String(33) = "NIVEL MAXIMO DOSADOR 1"
            C_E_Digitais.ED_String(34) = "NIVEL TRABALHO DOSADOR 1"
            C_E_Digitais.ED_String(35) = "BOTAO AGUA LIMPA DOSADOR 2"
            C_E_Digitais.ED_String(36) = "BOTAO RETORNO DOSADOR 2"
            C_E_Digitais.ED_String(37) = "BOTAO INJECAO DOSADOR 2"
            C_E_Digitais.ED_String(38) = "BOTAO DESCARGA DOSADOR 2"
            C_E_Digitais.ED_String(39) = "BOTAO CIRCULACAO DOSADOR 2"
            C_E_Digitais.ED_String(40) = "BOTAO CONFIRMA DOSADOR"
            C_E_Digitais.ED_String(41) = "FALHA DOSADORA"
            C_E_Digitais.ED_String(42) = "NIVEL FIXO 1"
            C_E_Digitais.ED_String(43) = "NIVEL FIXO 2"
            C_E_Digitais.ED_String(44) = "NIVEL FIXO 3"
            C_E_Digitais.ED_String(45) = "NIVEL FIXO 4"
            C_E_Digitais.ED_String(46) = "SENSOR TAMPA 1"
            C_E_Digitais.ED_String(47) = "SENSOR TAMPA 2"
            C_E_Digitais.ED_String(48) = "SENSOR TAMPA 3"
            C_E_Digitais.ED_String(49) = "SENSOR TAMPA 4"
            C_E_Digitais.ED_String(50) = "BOTAO ABRE TAMPA MAQUINA"
            C_E_Digitais.ED_String(51) = "BOTAO FECHA TAMPA MAQUINA"
            C_E_Digitais.ED_String(52) = "SENSOR TAMPA MAQUINA ABERTA"
            C_E_Digitais.ED_String(53) = "SENSOR TAMPA MAQUINA FECHADA"
            C_E_Digitais.ED_String(54) = "FALHA BOMA HIDRAULICA"
            C_E_Digitais.ED_String(55) = "NIVEL MAXIMO MAQUINA"
            C_E_Digitais.ED_String(56) = "NIVEL MINIMO BBA CIRCULACAO"
            C_E_Digitais.ED_String(57) = "NIVEL MINIMO TQ.AUXILIAR"
            C_E_Digitais.ED_String(58) = "NIVEL MAXIMO TQ.AUXILIAR"
            C_E_Digitais.ED_String(59) = "NIVEL TRABALHO MAQUINA"
            C_E_Digitais.ED_String(60) = "DOSADOR EMEC"
            C_E_Digitais.ED_String(61) = "FALHA ENFRALDADOR 1"
            C_E_Digitais.ED_String(62) = "FALHA ENFRALDADOR 2"
            C_E_Digitais.ED_String(63) = "SENSOR AGUA NO JATO"
            C_E_Digitais.ED_String(64) = "FALHA VENTILADOR"
            C_E_Digitais.ED_String(65) = "FALHA INVERSOR SECADOR"
            C_E_Digitais.ED_String(66) = "SENSOR TAMPA PORTA AMOSTRA"
            C_E_Digitais.ED_String(67) = "SENSOR TAMPA DOSADOR 1"
            C_E_Digitais.ED_String(68) = "SENSOR TAMPA DOSADOR 2"
            C_E_Digitais.ED_String(69) = "SENSOR DENTRO FORA"
            C_E_Digitais.ED_String(70) = "SENSOR FORA DENTRO"
            C_E_Digitais.ED_String(71) = "PRESSOSTATO DE MÍNIMA"
            C_E_Digitais.ED_String(72) = "TRAVA DO FILTRO"
            ' SD_LED_MOLINELO3_FRENTE is 73, one past ED_TRAVA_DO_FILTRO (72), so the loop starts
            ' at the first unnamed input. Adding an input label at 73 or above needs this start
            ' moved, or the loop overwrites it with RESERVA.
            For i As Integer = SD_LED_MOLINELO3_FRENTE To C_E_Digitais.ED_String.Length - 1
                C_E_Digitais.ED_String(i) = "RESERVA"
            Next
        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Unpacks the first three input words into ED_PLC, then maps every digital input channel 0 to
    ''' 200 from its slot. ED_PLC needs at least 40 entries, ED_PROJETO at least 201, and every
    ''' ED_PRG entry must fall inside ED_PLC. Otherwise the copy stops at the failing index and Erro
    ''' gets the message.
    ''' </summary>
    Public Sub SED()

        Try
            Dim Array_interno() As Boolean

            ' The returned Boolean array is read at positions 0 to 15, so FSepara_Bits must return
            ' at least 16 entries.
            Array_interno = Separa_Bits.FSepara_Bits(ED_PLC_MW(0))
            For i = 0 To 15
                ED_PLC(i) = Array_interno(i)
            Next

            ' Only positions 0 to 7 of word 1 are used, filling slots 16 to 23, and positions 8 to
            ' 15 are dropped. Example: slot 20 comes from position 4 of word 1.
            Array_interno = Separa_Bits.FSepara_Bits(ED_PLC_MW(1))
            For i = 16 To 23
                ED_PLC(i) = Array_interno(i - 16)
            Next

            ' Word 2 continues at slot 24 with all 16 positions, so slot 39 comes from position
            ' 15. Slots 40 and above are not written by this routine and keep their previous
            ' value.
            Array_interno = Separa_Bits.FSepara_Bits(ED_PLC_MW(2))
            For i = 24 To 39
                ED_PLC(i) = Array_interno(i - 24)
            Next


            ' Channel 200's mapped slot is cleared before the copy, so channel 200 reads False,
            ' and so does any other channel mapped to the same slot.
            ED_PLC(C_E_Digitais.ED_PRG(200)) = False
            ' The copy goes by channel: ED_PROJETO(i) reads slot ED_PRG(i), so several channels
            ' may read one slot and some slots may be read by none.
            For i = 0 To 200
                ED_PROJETO(i) = ED_PLC(C_E_Digitais.ED_PRG(i))
            Next
        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub


    'AREA DE VARIAVEIS DAS SAIDAS DIGITAIS
    Public Valvulas1_Canopen_Byte0 As Integer
    Public Valvulas1_Canopen_Byte1 As Integer
    Public Valvulas1_Canopen_Byte2 As Integer
    Public Const N_MAIOR_FALHA_SD = 60000
    Public Const N_MENOR_FALHA_SD = 1000
    ''' <summary>
    ''' SSD writes only words 0 to 4, each packing 16 consecutive slots, and leaves words 5 to 12
    ''' untouched.
    ''' </summary>
    Public SD_PLC_MW(12) As Integer
    ''' <summary>
    ''' One Integer per slot, and the packing in SSD assumes each slot holds 0 or 1. A larger value
    ''' carries into higher bits: SD_PLC(0) = 2 adds the same 2 to word 0 as SD_PLC(1) = 1.
    ''' </summary>
    Public SD_PLC() As Integer = C_S_Digitais.SD_PLC
    Public SD_PROJETO() As Integer = C_S_Digitais.SD_PROJETO
    ''' <summary>
    ''' These are digital output channel numbers 0 to 124 and 197 to 199. STextos_SD_String labels
    ''' positions 125 to 196 and 200 as RESERVA.
    ''' </summary>
    Public Const SD_VAPOR = 0
    Public Const SD_CONDENSADO = 1
    Public Const SD_E_RESFRIAMENTO = 2
    Public Const SD_S_RESFRIAMENTO = 3
    Public Const SD_SANGRIA = 4
    Public Const SD_E_AGUA_1 = 5
    Public Const SD_E_AGUA_2 = 6
    Public Const SD_E_AGUA_3 = 7
    Public Const SD_E_AGUA_4 = 8
    Public Const SD_DESCARGA_MAQ_1 = 9
    Public Const SD_DESCARGA_MAQ_2 = 10
    Public Const SD_DESCARGA_MAQ_3 = 11
    Public Const SD_DESCARGA_MAQ_4 = 12
    Public Const SD_LAVA_CONTINUA_1 = 13
    Public Const SD_LAVA_CONTINUA_2 = 14
    Public Const SD_LAVA_CONTINUA_3 = 15
    Public Const SD_LAVA_CONTINUA_4 = 16
    Public Const SD_RESPIRO_RETORNO = 17
    Public Const SD_DOSADOR1_AGUA_LIMPA = 18
    Public Const SD_DOSADOR1_SAIDA = 19
    Public Const SD_DOSADOR1_DESCARGA = 20
    Public Const SD_DOSADOR1_RETORNO = 21
    Public Const SD_DOSADOR1_CIRCULACAO = 22
    Public Const SD_DOSADOR1_VAPOR = 23
    Public Const SD_DOSADOR1_AGITADOR = 24
    Public Const SD_DOSAGEM = 25
    Public Const SD_DOSADOR2_AGUA_LIMPA = 26
    Public Const SD_DOSADOR2_SAIDA = 27
    Public Const SD_DOSADOR2_DESCARGA = 28
    Public Const SD_DOSADOR2_RETORNO = 29
    Public Const SD_DOSADOR2_CIRCULACAO = 30
    Public Const SD_DOSADOR2_VAPOR = 31
    Public Const SD_DOSADOR2_AGITADOR = 32
    Public Const SD_DF_FD = 33
    Public Const SD_PRESSURIZA = 34
    Public Const SD_DESPRESSURIZA = 35
    Public Const SD_RESFRIA_TRANSBORDO = 36
    Public Const SD_LAVA_TETO = 37
    Public Const SD_CAMISA_RESFRIADOR = 38
    Public Const SD_TRAVA_TAMPA1 = 39
    Public Const SD_TRAVA_TAMPA2 = 40
    Public Const SD_TRAVA_TAMPA3 = 41
    Public Const SD_TRAVA_TAMPA4 = 42
    Public Const SD_MOLINELO1_FRENTE = 43
    Public Const SD_MOLINELO1_REVERSO = 44
    Public Const SD_MOLINELO2_FRENTE = 45
    Public Const SD_MOLINELO2_REVERSO = 46
    Public Const SD_MOLINELO3_FRENTE = 47
    Public Const SD_MOLINELO3_REVERSO = 48
    Public Const SD_MOLINELO4_FRENTE = 49
    Public Const SD_MOLINELO4_REVERSO = 50
    Public Const SD_BBA_CIRCULACAO = 51
    Public Const SD_BBA_CIRCULACAO_REVERSO = 52
    Public Const SD_BBA_DOSADORA = 53
    Public Const SD_INJECAO = 54
    Public Const SD_DESCARGA_AMOSTRA = 55
    Public Const SD_ILUMINACAO = 56
    Public Const SD_TQ_AUX_AGITADOR = 57
    Public Const SD_LED_BTN_CONF_DOSAGEM = 58
    Public Const SD_LED_BBA_CIRCULACAO = 59
    Public Const SD_ESTRANGULADOR = 60
    Public Const SD_MOLINELO_EXT_FRENTE = 61
    Public Const SD_MOLINELO_EXT_REVERSO = 62
    Public Const SD_DIVISAO_1 = 63
    Public Const SD_ENFRALDADOR_1 = 64
    Public Const SD_ENFRALDADOR_2 = 65
    Public Const SD_LED_VM_COLUNA_SINAL = 66
    Public Const SD_LED_AM_COLUNA_SINAL = 67
    Public Const SD_LED_VD_COLUNA_SINAL = 68
    Public Const SD_LED_MOLINELO1_FRENTE = 69
    Public Const SD_LED_MOLINELO1_REVERSO = 70
    Public Const SD_LED_MOLINELO2_FRENTE = 71
    Public Const SD_LED_MOLINELO2_REVERSO = 72
    Public Const SD_LED_MOLINELO3_FRENTE = 73
    Public Const SD_LED_MOLINELO3_REVERSO = 74
    Public Const SD_LED_MOLINELO4_FRENTE = 75
    Public Const SD_LED_MOLINELO4_REVERSO = 76
    Public Const SD_LED_DOSADOR1_RETORNO = 77
    Public Const SD_LED_DOSADOR1_INJECAO = 78
    Public Const SD_LED_DOSADOR1_CIRCULACAO = 79
    Public Const SD_LED_DOSADOR1_AG_LIMPA = 80
    Public Const SD_LED_DOSADOR1_DESCARGA = 81
    Public Const SD_LED_BTN_ALARME = 82
    Public Const SD_LED_BTN_BUSCA_COSTURA = 83
    Public Const SD_JATO = 84
    Public Const SD_SECADOR_LIGA = 85
    Public Const SD_SECADOR_VAPOR = 86
    Public Const SD_SECADOR_RESFRIA = 87
    Public Const SD_SECADOR_SANGRIA = 88
    Public Const SD_SECADOR_CONDENSADO = 89
    Public Const SD_SECADOR_S_AGUA_RESFR = 90
    Public Const SD_SECADOR_VALVULA = 91
    Public Const SD_SECADOR_DESCARGA = 92
    Public Const SD_SECADOR_FD = 93
    Public Const SD_SECADOR_DF = 94
    Public Const SD_SECADOR_S_SECAGEM_DF = 95
    Public Const SD_SECADOR_SECAGEM = 96
    Public Const SD_VALV_NIVEL = 97
    Public Const SD_TAMPA_MAQ_ABRE = 98
    Public Const SD_TAMPA_MAQ_FECHA = 99
    Public Const SD_TQ_AUX_ENCHE = 100
    Public Const SD_TQ_AUX_DESCARGA = 101
    Public Const SD_TQ_AUX_VAPOR = 102
    Public Const SD_DOSADOR_PARA_TQ_AUX = 103
    Public Const SD_TQ_AUX_PARA_MAQUINA = 104
    Public Const SD_RESET_ALARMES = 105
    Public Const SD_VENTILADOR = 106
    Public Const SD_DESCARGA_MAQ_DENTRO_FIO = 107
    Public Const SD_RETORNO_PRESSURIZADO = 108
    Public Const SD_AMOSTRA_DF_FD = 109
    Public Const SD_BOMBA_HIDRAULICA = 110
    Public Const SD_DIVISAO_2 = 111
    Public Const SD_DIVISAO_3 = 112
    Public Const SD_DIVISAO_4 = 113
    Public Const SD_DIVISAO_5 = 114
    Public Const SD_Ciclo = 115
    Public Const SD_Pausa = 116
    Public Const SD_Espera = 117
    Public Const SD_Pepara_Dosador_1 = 118
    Public Const SD_Pepara_Dosador_2 = 119
    Public Const SD_Dosando_1 = 120
    Public Const SD_Dosando_2 = 121
    Public Const SD_Bomba_Agua_Enche = 122
    Public Const SD_Dosador_EMEC = 123
    Public Const SD_ENFRALDADOR_PNEUMATICO = 124
    Public Const SD_BUZINA = 197
    Public Const SD_Tem_Alarme = 198
    Public Const SD_Sem_Alarme = 199

    ''' <summary>
    ''' Sets the notice text and labels every digital output position from 0 to 200, so SD_String
    ''' needs at least 201 entries. Positions above 200 are left unchanged, and an index failure is
    ''' caught into Erro.
    ''' </summary>
    Public Sub STextos_SD_String()
        Try
            C_S_Digitais.SD_Aviso = "Válvulas em canopen iniciam no número 100"
            C_S_Digitais.SD_String(0) = "VAPOR"
            C_S_Digitais.SD_String(1) = "CONDENSADO"
            C_S_Digitais.SD_String(2) = "V.E.RESFRIAMENTO"
            C_S_Digitais.SD_String(3) = "V.S.RESFRIAMENTO"
            C_S_Digitais.SD_String(4) = "V.SANGRIA"
            C_S_Digitais.SD_String(5) = "V.E.AGUA 1"
            C_S_Digitais.SD_String(6) = "V.E.AGUA 2"
            C_S_Digitais.SD_String(7) = "V.E.AGUA 3"
            C_S_Digitais.SD_String(8) = "V.E.AGUA 4"
            C_S_Digitais.SD_String(9) = "V.DESC.MAQ. 1"
            C_S_Digitais.SD_String(10) = "V.DESC.MAQ. 2"
            C_S_Digitais.SD_String(11) = "V.DESC.MAQ. 3"
            C_S_Digitais.SD_String(12) = "V.DESC.MAQ. 4"
            C_S_Digitais.SD_String(13) = "V.LAV.CONT. 1"
            C_S_Digitais.SD_String(14) = "V.LAV.CONT. 2"
            C_S_Digitais.SD_String(15) = "V.LAV.CONT. 3"
            C_S_Digitais.SD_String(16) = "V.LAV.CONT. 4"
            C_S_Digitais.SD_String(17) = "V.RESPIRO OU RETORNO"
            C_S_Digitais.SD_String(18) = "V.DOSADOR 1 AG.LIMPA"
            C_S_Digitais.SD_String(19) = "V.DOSADOR 1 SAIDA"
            C_S_Digitais.SD_String(20) = "V.DOSADOR 1 DESCARGA"
            C_S_Digitais.SD_String(21) = "V.DOSADOR 1 RETORNO"
            C_S_Digitais.SD_String(22) = "V.DOSADOR 1 CIRCULACAO"
            C_S_Digitais.SD_String(23) = "V.DOSADOR 1 VAPOR"
            C_S_Digitais.SD_String(24) = "DOSADOR 1 AGITADOR"
            C_S_Digitais.SD_String(25) = "V.INJEÇÃO E DOSAGEM"
            C_S_Digitais.SD_String(26) = "V.DOSADOR 2 AG.LIMPA"
            C_S_Digitais.SD_String(27) = "V.DOSADOR 2 SAIDA"
            C_S_Digitais.SD_String(28) = "V.DOSADOR 2 DESCARGA"
            C_S_Digitais.SD_String(29) = "V.DOSADOR 2 RETORNO"
            C_S_Digitais.SD_String(30) = "V.DOSADOR 2 CIRCULACAO"
            C_S_Digitais.SD_String(31) = "V.DOSADOR 2 VAPOR"
            C_S_Digitais.SD_String(32) = "DOSADOR 2 AGITADOR"
            C_S_Digitais.SD_String(33) = "V.DENT.FORA/FORA DENT."
            C_S_Digitais.SD_String(34) = "V.PRESSURIZA"
            C_S_Digitais.SD_String(35) = "V.DESPRESSURIZA"
            C_S_Digitais.SD_String(36) = "V.RESFR.TRANSBORDO"
            C_S_Digitais.SD_String(37) = "V.LAVA TETO"
            C_S_Digitais.SD_String(38) = "V.CAMISA RESFRIADOR"
            C_S_Digitais.SD_String(39) = "V.TRAVA TAMPA 1"
            C_S_Digitais.SD_String(40) = "V.TRAVA TAMPA 2"
            C_S_Digitais.SD_String(41) = "V.TRAVA TAMPA 3"
            C_S_Digitais.SD_String(42) = "V.TRAVA TAMPA 4"
            C_S_Digitais.SD_String(43) = "MOLINELO 1 FRENTE"
            C_S_Digitais.SD_String(44) = "MOLINELO 1 REVERSO"
            C_S_Digitais.SD_String(45) = "MOLINELO 2 FRENTE"
            C_S_Digitais.SD_String(46) = "MOLINELO 2 REVERSO"
            C_S_Digitais.SD_String(47) = "MOLINELO 3 FRENTE"
            C_S_Digitais.SD_String(48) = "MOLINELO 3 REVERSO"
            C_S_Digitais.SD_String(49) = "MOLINELO 4 FRENTE"
            C_S_Digitais.SD_String(50) = "MOLINELO 4 REVERSO"
            C_S_Digitais.SD_String(51) = "LIGA BOMBA CIRCULACAO"
            C_S_Digitais.SD_String(52) = "BOMBA CIRCULACAO REVERSO"
            C_S_Digitais.SD_String(53) = "BOMBA DOSADORA"
            C_S_Digitais.SD_String(54) = "V.INJEÇÃO"
            C_S_Digitais.SD_String(55) = "DESCARGA AMOSTRA"
            C_S_Digitais.SD_String(56) = "ILUMINACAO"
            C_S_Digitais.SD_String(57) = "TQ.AUX.AGITADOR"
            C_S_Digitais.SD_String(58) = "LED BOTAO CONF.DOSAGEM"
            C_S_Digitais.SD_String(59) = "LED BOMBA CIRCULACAO"
            C_S_Digitais.SD_String(60) = "V.ESTRANGULADOR"
            C_S_Digitais.SD_String(61) = "MOLINELO EXTERNO FRENTE"
            C_S_Digitais.SD_String(62) = "MOLINELO EXTERNO REVERSO"
            C_S_Digitais.SD_String(63) = "V.DIVISAO 1"
            C_S_Digitais.SD_String(64) = "ENFRALDADOR 1"
            C_S_Digitais.SD_String(65) = "ENFRALDADOR 2"
            C_S_Digitais.SD_String(66) = "LED VM COLUNA SINAL."
            C_S_Digitais.SD_String(67) = "LED AM COLUNA SINAL."
            C_S_Digitais.SD_String(68) = "LED VD COLUNA SINAL."
            C_S_Digitais.SD_String(69) = "LED MOLIN. 1 FRENTE"
            C_S_Digitais.SD_String(70) = "LED MOLIN. 1 REVERSO"
            C_S_Digitais.SD_String(71) = "LED MOLIN. 2 FRENTE"
            C_S_Digitais.SD_String(72) = "LED MOLIN. 2 REVERSO"
            ' From 73 on, the labels are indexed by constant rather than by literal number, so
            ' their positions follow the constant values declared above.
            C_S_Digitais.SD_String(SD_LED_MOLINELO3_FRENTE) = "LED MOLIN. 3 FRENTE"
            C_S_Digitais.SD_String(SD_LED_MOLINELO3_REVERSO) = "LED MOLIN. 3 REVERSO"
            C_S_Digitais.SD_String(SD_LED_MOLINELO4_FRENTE) = "LED MOLIN. 4 FRENTE"
            C_S_Digitais.SD_String(SD_LED_MOLINELO4_REVERSO) = "LED MOLIN. 4 REVERSO"
            C_S_Digitais.SD_String(SD_LED_DOSADOR1_RETORNO) = "LED DOSADOR 1  RETORNO"
            C_S_Digitais.SD_String(SD_LED_DOSADOR1_INJECAO) = "LED DOSADOR 1 INJECAO"
            C_S_Digitais.SD_String(SD_LED_DOSADOR1_CIRCULACAO) = "LED DOSADOR 1 CIRCULACAO"
            C_S_Digitais.SD_String(SD_LED_DOSADOR1_AG_LIMPA) = "LED DOSADOR 1 AG.LIMPA"
            C_S_Digitais.SD_String(SD_LED_DOSADOR1_DESCARGA) = "LED DOSADOR 1 DESCARGA"
            C_S_Digitais.SD_String(SD_LED_BTN_ALARME) = "LED BOTAO ALARME"
            C_S_Digitais.SD_String(SD_LED_BTN_BUSCA_COSTURA) = "LED BOTAO BUSCA COSTURA"
            C_S_Digitais.SD_String(SD_JATO) = "V.JATO"

            C_S_Digitais.SD_String(SD_SECADOR_LIGA) = "LIGA SECADOR"
            C_S_Digitais.SD_String(SD_SECADOR_VAPOR) = "V.VAPOR SECADOR"
            C_S_Digitais.SD_String(SD_SECADOR_RESFRIA) = "V.RESFRIA SECADOR"
            C_S_Digitais.SD_String(SD_SECADOR_SANGRIA) = "V.SANGRIA SECADOR"
            C_S_Digitais.SD_String(SD_SECADOR_CONDENSADO) = "V.CONDENSADO SECADOR"
            C_S_Digitais.SD_String(SD_SECADOR_S_AGUA_RESFR) = "V.S.AG.RESFR.SECADOR"
            C_S_Digitais.SD_String(SD_SECADOR_VALVULA) = "V.SECADOR"
            C_S_Digitais.SD_String(SD_SECADOR_DESCARGA) = "V.DESCARGA SECADOR"
            C_S_Digitais.SD_String(SD_SECADOR_FD) = "V.SECA FD"
            C_S_Digitais.SD_String(SD_SECADOR_DF) = "V.SECA DF"
            C_S_Digitais.SD_String(SD_SECADOR_S_SECAGEM_DF) = "V.S.SECAGEM DF"
            C_S_Digitais.SD_String(SD_SECADOR_SECAGEM) = "V.SECAGEM"

            C_S_Digitais.SD_String(SD_VALV_NIVEL) = "V.NIVEL MAQUINA"
            C_S_Digitais.SD_String(SD_TAMPA_MAQ_ABRE) = "ABRE TAMPA MAQUINA"
            C_S_Digitais.SD_String(SD_TAMPA_MAQ_FECHA) = "FECHA TAMPA MAQUINA"
            C_S_Digitais.SD_String(SD_TQ_AUX_ENCHE) = "V.ENCHE TQ.AUXILIAR"
            C_S_Digitais.SD_String(SD_TQ_AUX_DESCARGA) = "V.DESC.TQ.AUXILIAR"
            C_S_Digitais.SD_String(SD_TQ_AUX_VAPOR) = "V.VAPOR TQ.AUXILIAR"
            C_S_Digitais.SD_String(SD_DOSADOR_PARA_TQ_AUX) = "V.DOSADOR P/TQ.AUXILIAR "
            C_S_Digitais.SD_String(SD_TQ_AUX_PARA_MAQUINA) = "V.TQ.AUXILIAR P/MAQUINA"
            C_S_Digitais.SD_String(SD_RESET_ALARMES) = "RESET ALARMES"
            C_S_Digitais.SD_String(SD_VENTILADOR) = "VENTILADOR"
            C_S_Digitais.SD_String(SD_DESCARGA_MAQ_DENTRO_FIO) = "V.DESCARGA MAQ.DENTRO FIO"
            C_S_Digitais.SD_String(SD_RETORNO_PRESSURIZADO) = "V.RETORNO PRESSURIZADO"
            C_S_Digitais.SD_String(SD_AMOSTRA_DF_FD) = "V.DF/FD AMOSTRA"
            C_S_Digitais.SD_String(SD_BOMBA_HIDRAULICA) = "BOMBA HIDRAULICA"
            C_S_Digitais.SD_String(SD_DIVISAO_2) = "V.DIVISAO 2"
            C_S_Digitais.SD_String(SD_DIVISAO_3) = "V.DIVISAO 3"
            C_S_Digitais.SD_String(SD_DIVISAO_4) = "V.DIVISAO 4"
            C_S_Digitais.SD_String(SD_DIVISAO_5) = "V.DIVISAO 5"
            C_S_Digitais.SD_String(SD_Ciclo) = "CICLO LIGADO"
            C_S_Digitais.SD_String(SD_Pausa) = "CICLO EM PAUSA"
            C_S_Digitais.SD_String(SD_Espera) = "CICLO EM ESPERA"
            C_S_Digitais.SD_String(SD_Pepara_Dosador_1) = "DOSADOR 1 EM PREPARAÇÃO"
            C_S_Digitais.SD_String(SD_Pepara_Dosador_2) = "DOSADOR 2 EM PREPARAÇÃO"
            C_S_Digitais.SD_String(SD_Dosando_1) = "DOSADOR 1 DOSANDO"
            C_S_Digitais.SD_String(SD_Dosando_2) = "DOSADOR 2 DOSANDO"
            C_S_Digitais.SD_String(SD_Bomba_Agua_Enche) = "BOMBA ÁGUA ENCHE"
            C_S_Digitais.SD_String(SD_Dosador_EMEC) = "DOSADOR EMEC"
            C_S_Digitais.SD_String(SD_ENFRALDADOR_PNEUMATICO) = "ENFRALDADOR PNEUMÁTICO"
            ' The fixed range 125 to 196 lies between SD_ENFRALDADOR_PNEUMATICO (124) and
            ' SD_BUZINA (197). A new output in that gap needs its label written after this loop,
            ' or the loop overwrites it with RESERVA.
            For i As Integer = 125 To 196
                C_S_Digitais.SD_String(i) = "RESERVA"
            Next
            C_S_Digitais.SD_String(SD_BUZINA) = "BUZINA"
            C_S_Digitais.SD_String(SD_Tem_Alarme) = "ALARME"
            C_S_Digitais.SD_String(SD_Sem_Alarme) = "SEM ALARME"
            ' Position 200 is labelled RESERVA, and SSD forces slot 200 to 0 on every call.
            C_S_Digitais.SD_String(200) = "RESERVA"
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Packs three bytes from the slots as they stand, then rebuilds SD_PLC from the project
    ''' channels or the manual buttons. Finally it packs slots 0 to 79 into words 0 to 4.
    ''' </summary>
    Public Sub SSD()
        Try
            ' This byte is built before this call rebuilds SD_PLC, so it reflects the slots as the
            ' previous call left them. The slots are indexed directly by the constants, not
            ' through SD_PRG. Example: slots 100, 102 and 107 at 1, with the rest of 100 to 107 at
            ' 0, give 1 + 4 + 128 = 133.
            Valvulas1_Canopen_Byte0 = 1 * SD_PLC(SD_TQ_AUX_ENCHE) + 2 * SD_PLC(SD_TQ_AUX_DESCARGA) +
                                        4 * SD_PLC(SD_TQ_AUX_VAPOR) + 8 * SD_PLC(SD_DOSADOR_PARA_TQ_AUX) +
                                        16 * SD_PLC(SD_TQ_AUX_PARA_MAQUINA) + 32 * SD_PLC(SD_RESET_ALARMES) +
                                        64 * SD_PLC(SD_VENTILADOR) + 128 * SD_PLC(SD_DESCARGA_MAQ_DENTRO_FIO)

            ' Uses slots 108 to 115 in the same bit order, with slot 108 at weight 1 and slot 115
            ' (SD_Ciclo) at weight 128.
            Valvulas1_Canopen_Byte1 = 1 * SD_PLC(SD_RETORNO_PRESSURIZADO) + 2 * SD_PLC(SD_AMOSTRA_DF_FD) +
                                        4 * SD_PLC(SD_BOMBA_HIDRAULICA) + 8 * SD_PLC(SD_DIVISAO_2) +
                                        16 * SD_PLC(SD_DIVISAO_3) + 32 * SD_PLC(SD_DIVISAO_4) +
                                        64 * SD_PLC(SD_DIVISAO_5) + 128 * SD_PLC(SD_Ciclo)

            ' Uses only slots 116 to 119 at weights 1, 2, 4 and 8, so with 0 or 1 in each slot
            ' this byte is at most 15.
            Valvulas1_Canopen_Byte2 = 1 * SD_PLC(SD_Pausa) + 2 * SD_PLC(SD_Espera) +
                                        4 * SD_PLC(SD_Pepara_Dosador_1) + 8 * SD_PLC(SD_Pepara_Dosador_2)

            ' As with the analog outputs, a running cycle cancels manual mode on each call.
            If PUBLICA.CICLO_STATUS_LIGADO = True Then
                C_S_Digitais.SD_CMD_Manual = False
            End If
            ' The driver's cycle flag is copied on every call, whether the cycle is on or off.
            C_PLC_Driver.Ciclo_Ligado = PUBLICA.CICLO_STATUS_LIGADO

            ' Clearing first leaves at 0 every slot that no channel maps to. If two channels map
            ' to the same slot, the higher channel number wins. SD_PROJETO keeps the program
            ' value, not the manual override.
            For i = 0 To 200
                SD_PLC(i) = 0
            Next

            'DA MAIS UMA PROTEÇÃO PARA OS DIGITAIS PASSAR UM PARA O PLC
            For i = 0 To 200
                'PASSA O VALOR DO CLP SUPERVISORIO PARA O PLC
                SD_PLC(C_S_Digitais.SD_PRG(i)) = SD_PROJETO(i)
                'COLOCA O VALOR DO MODO MANUAL
                If C_S_Digitais.SD_CMD_Manual = True Then
                    'BOTAO DO FACEPLATE
                    If C_S_Digitais.SD_BIT_BTN(i) = True Then
                        ' In manual mode the button decides 1 or 0 and SD_PROJETO(i) is ignored.
                        ' The result still lands in slot SD_PRG(i), so a later channel sharing
                        ' that slot overrides it.
                        SD_PLC(C_S_Digitais.SD_PRG(i)) = 1
                    Else
                        SD_PLC(C_S_Digitais.SD_PRG(i)) = 0
                    End If
                Else
                    ' Releasing every button outside manual mode means a later switch to manual
                    ' starts with all manual outputs off.
                    C_S_Digitais.SD_BIT_BTN(i) = False
                End If
            Next

            'AQUI FORCO OS QUE VAO PARA O INVERSOR A ZERO, ESTA VARIAVEL EH PREENCHIDA LA NO RODA VAR
            SD_PLC(200) = 0


            ' Each word starts at 0 and adds 2^i for every slot at 1. The value 2 ^ i is a Double
            ' and converts back to Integer on assignment, exactly for these values, so the maximum
            ' is 65535. Example: slots 0 and 3 at 1 give 1 + 8 = 9.
            SD_PLC_MW(0) = 0
            For i = 0 To 15
                SD_PLC_MW(0) += (2 ^ i) * SD_PLC(i)
            Next

            ' Word 1 covers slots 16 to 31. Example: slots 16 and 18 at 1 give 1 + 4 = 5.
            SD_PLC_MW(1) = 0
            For i = 0 To 15
                SD_PLC_MW(1) += (2 ^ i) * SD_PLC(i + 16)
            Next

            ' Word 2 covers slots 32 to 47, so slot 32 is weight 1 and slot 47 is weight 32768.
            SD_PLC_MW(2) = 0
            For i = 0 To 15
                SD_PLC_MW(2) += (2 ^ i) * SD_PLC(i + 32)
            Next

            ' Word 3 covers slots 48 to 63.
            SD_PLC_MW(3) = 0
            For i = 0 To 15
                SD_PLC_MW(3) += (2 ^ i) * SD_PLC(i + 48)
            Next

            ' Word 4 covers slots 64 to 79. Slots 80 and above go into no word here, and slots 100
            ' to 119 are packed only into the three bytes built at the start of this routine.
            SD_PLC_MW(4) = 0
            For i = 0 To 15
                SD_PLC_MW(4) += (2 ^ i) * SD_PLC(i + 64)
            Next
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    'AREA DE SUBROTINAS DAS FUNCOES
    Public Sub SPrepara_ES()

        ' The default labels are written before the four database loaders run, so anything the
        ' loaders write to the same arrays replaces these defaults. Each label routine catches its
        ' own errors, but this routine has no Try. An exception from a loader therefore reaches
        ' the caller and skips the loaders after it.
        STextos_EA_String()
        STextos_SA_String()
        STextos_ED_String()
        STextos_SD_String()
        C_E_Analog.STraz_EA_Do_Banco()
        C_S_Analog.STraz_SA_Do_Banco()
        C_E_Digitais.STraz_ED_Do_Banco()
        C_S_Digitais.STraz_SD_Do_Banco()

    End Sub

End Module

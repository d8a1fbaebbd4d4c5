''' <summary>
''' Holds machine state as public instance fields, with no methods, properties or events: Booleans,
''' Bytes, Int32s, Doubles and Strings, plus one counter object and one array of Label references.
''' The fields are instance members, not Shared. Code that reads and writes them only sees the same
''' values when it uses the same C_Variaveis_Publicas object, and a second New instance starts again
''' from defaults. Nothing here checks or links values, so a field holds whatever its last writer
''' stored. On construction each field takes its initializer or its type default of False, 0 or 0.0.
''' </summary>
Public Class C_Variaveis_Publicas

    '#############################################################################################################################################
    '#############################################################################################################################################
    '#############################################################################################################################################

    Public Alarmes As String = String.Empty

    ''' <summary>
    ''' Like every Boolean in this class without an initializer, this starts False on construction
    ''' and keeps that value until a caller assigns it; the class itself never changes any field.
    ''' </summary>
    Public Saida_Buzina As Boolean

    Public Saida_Led_Botao_Confirma_Dosadores As Boolean
    Public Saida_Led_Botao_Reconhece_Alarme As Boolean

    Public ALARME_Intervencao As Boolean
    Public ALARME_Recirculo As Boolean

    Public ALARME_VAI_PARA_PASSO As Boolean
    Public Alarme_Pressao_Abre_Respiro As Boolean

    Public Frm_Botao_Cala_Buzina_Intervencao As Boolean
    Public Frm_Botao_Alarme As Boolean

    Public Alarme_Falha_Lavagem_Continua_Litros As Boolean

    ''' <summary>
    ''' The four Busca_Costura_Localizou_Corda flags are separate Booleans rather than an array, so
    ''' code working on a number from 1 to 4 must pick the field by name; the same split repeats
    ''' below for water valves, lids, enrosco sensors and Molinelo fields.
    ''' </summary>
    Public Busca_Costura_Localizou_Corda_1 As Boolean
    Public Busca_Costura_Localizou_Corda_2 As Boolean
    Public Busca_Costura_Localizou_Corda_3 As Boolean
    Public Busca_Costura_Localizou_Corda_4 As Boolean

    Public Alarme_TMax_Enche_Tq_Auxiliar As Boolean
    Public Alarme_Tq_Auxiliar_Transf_TMax As Boolean

    ''' <summary>
    ''' Separate from Saida_Led_Vermelho_Coluna_Sinaliza declared further down; this class does not
    ''' tie the two together, so setting one leaves the other unchanged.
    ''' </summary>
    Public Pisca_Led_Vermelho_Coluna_Sinalizadora As Boolean

    '#############################################################################################################################################
    '#############################################################################################################################################
    '#############################################################################################################################################
    'configuradores gerais
    Public ESCRITA_Reset_Falhas_Inversores_Rede As Byte


    '#############################################################################################################################################
    '================================================ BOMBA DE CIRCULAÇÃO =======================================================================
    Public ESCRITA_Bomba_Circulacao_Liga As Byte
    Public Saida_Bomba_Circulacao_Liga As Boolean
    Public Saida_Bomba_Circulacao_Reverso As Boolean

    Public Saida_Led_Botao_Bomba_Circulacao As Boolean
    Public Bomba_Circ_Tem_Nivel_Minimo_Retardado As Boolean


    'configuracoes de operacao
    Public Bomba_Circulacao_Rpm_Partida As Int32
    Public Bomba_Circulacao_Rpm_Passo As Int32

    ''' <summary>
    ''' A Byte, so it holds only 0 to 255 and starts at 0, while Passo_Bomba_RPM_KGFCM2 beside it is
    ''' a Double and can carry fractions such as 1.5.
    ''' </summary>
    Public Passo_RPM_Bomba_Opcao As Byte
    Public Passo_Bomba_RPM_KGFCM2 As Double

    Public OPERACAO_Rpm_Bomba_Circulacao As Boolean
    '#############################################################################################################################################

    Public Sentido_Fluxo_DF_FD As String = String.Empty
    Public Atualizando_Gerenciador As Boolean
    ''' <summary>
    ''' String fields given String.Empty start as an empty string rather than Nothing, so calling
    ''' Length or Trim on them does not throw before the first assignment.
    ''' </summary>
    Public Tarefa_Recirculo As String = String.Empty
    'qual dosador = 1 ou 2
    Public OPERACAO_Qual_Dosador_Para_Auxiliar As Byte = 0
    ''' <summary>
    ''' OPERACAO_Qual_Dosador_Para_Auxiliar just above starts at 0, which is neither of the values 1
    ''' or 2 that its comment names, so a reader before any assignment sees no dosador chosen. The
    ''' explicit False here matches the default a Boolean gets anyway, as do the other = False and =
    ''' 0 initializers in this class.
    ''' </summary>
    Public Cirulacao_Na_Dosagem_Prog As Boolean = False
    '#############################################################################################################################################
    '=================================================== DOSADOR 1 ==============================================================================
    '#############################################################################################################################################

    Public Modo_Confirma_Dosador As Int32
    '############################### SAIDAS ######################################################################

    'liga bomba dosadora de anilina
    Public Saida_Bomba_Dosadora As Boolean = False
    'liga agitador do taque de anilina  
    Public Saida_Agitador_Dosador1 As Boolean = False


    ''' <summary>
    ''' This field and Saida_Bomba_Dosadora above it are distinct fields; writing either leaves the
    ''' other as it was.
    ''' </summary>
    Public Saida_Bomba_Dosadora_Liga1 As Boolean = False

    Public Valvula_Dosador1_Retorno As Boolean = False
    Public Valvula_Retorno_Pressurizado As Boolean = False
    Public Valvula_Dosador1_Lava As Boolean = False
    Public Valvula_Vapor_Dosador1 As Boolean = False
    Public Valvula_Dosador_1_Saida As Boolean = False
    Public Valvula_Dosador1_Descarga As Boolean = False
    ''' <summary>
    ''' The identifier contains the accented letters ç and ã, which Visual Basic accepts in names;
    ''' references must use those same characters, because an unaccented spelling names a different
    ''' member.
    ''' </summary>
    Public Valvula_Dosador1_injeção As Boolean = False

    ''' <summary>
    ''' The Frm_Botao fields are plain Booleans with no event behind them, so a change is noticed
    ''' only by code that reads the field afterwards.
    ''' </summary>
    Public Frm_Botao_Dosador1_Injecao As Boolean = False
    Public Frm_Botao_Dosador1_Descarga As Boolean = False
    Public Frm_Botao_Dosador1_Lava As Boolean
    Public Frm_Botao_Dosador1_Retorno_Banho As Boolean
    Public Frm_Botao_Agitador_Dosador1 As Boolean
    Public Frm_Botao_Maquina_Recirculo As Boolean
    Public Frm_Botao_Dosador_1_Recirculo_Confirma As Boolean
    Public Frm_Botao_Cala_Buzina_Recirculo As Boolean

    Public Frm_Botao_Dosador_1_Confirma As Boolean
    Public Frm_Botao_Dosador_1_Circulacao As Boolean

    ''' <summary>
    ''' Each dosador 1 alarm is its own Boolean, so any number of them can be True at the same time;
    ''' the Alarmes string at the top is not derived from them here and changes only when assigned.
    ''' </summary>
    Public ALARME_Dosador1_Falha_Enche_Agua_Fria As Boolean
    Public ALARME_Dosador1_Falha_Enche_Retorno As Boolean
    Public ALARME_Dosador1_Falha_Injecao As Boolean
    Public ALARME_Dosador1_Falha_Dosagem As Boolean
    Public ALARME_Dosador1_Falha_Sequencia_Lavagem As Boolean
    Public ALARME_Dosador1_Tempo_Recirculo As Boolean
    Public ALARME_Dosador1_Dosagem As Boolean
    Public ALARME_Reset_Dosador1_Dosagem As Boolean
    Public ALARME_Dosador1_Dosagem_Sem_Nivel As Boolean
    Public ALARME_Dosador1_Injecao_Sem_Nivel As Boolean
    Public ALARME_Prepara_Dosador_1 As Boolean

    Public Dosador_1_Sequencia_Lavagem_Executando As Boolean
    Public Dosador_1_Tempo_Decorrido_Dosagem As Int32
    Public Dosador_1_Tarefa As String = String.Empty
    ''' <summary>
    ''' Starts as "0" while Dosador_2_Grupo_De_Produtos starts empty, so right after construction a
    ''' test with String.IsNullOrEmpty gives False for dosador 1 and True for dosador 2.
    ''' </summary>
    Public Dosador_1_Grupo_De_Produtos As String = "0"

    Public Dosador_1_Liga_Agua_Fria As Boolean
    Public Dosador_1_Liga_Retorno As Boolean
    Public Dosador_1_Liga_Injecao As Boolean
    Public Dosador_1_Liga_Circulacao As Boolean
    Public Dosador_1_Liga_Descarga As Boolean
    Public Dosador_1_Liga_Dosagem_Sem_Pulsar As Boolean
    Public Dosador_1_Liga_Dosagem As Boolean

    Public Dosador_1_Litros_Atual As Double
    Public Dosador_1_Cala_Buzina As Boolean
    Public Dosador_1_Graus_Atual As Double
    Public Dosador_1_Recirculo_Grupo_De_Produtos As String = String.Empty

    'valores lidos nas tarefas
    Public OPERACAO_Dosador_1_Recirculo_Litros_Fecha_Retorno_Abre_Injecao As Int32
    ''' <summary>
    ''' These thresholds are whole-number Int32 while Dosador_1_Litros_Atual is a Double; a
    ''' comparison widens the Int32, so a reading of 99.9 stays below a threshold of 100 with no
    ''' rounding.
    ''' </summary>
    Public OPERACAO_Dosador_1_Recirculo_Litros_Fecha_Injecao_Abre_Retorno As Int32
    Public OPERACAO_Dosador_1_Recirculo As Boolean

    Public OPERACAO_Dosador_1_Dosagem As Boolean
    Public OPERACAO_Dosador_1_Injecao As Boolean

    Public OPERACAO_Dosador_1_Enche_Agua_Fria As Boolean
    Public OPERACAO_Dosador_1_Enche_Retorno As Boolean

    ''' <summary>
    ''' An Int32, while Dosador_1_Graus_Atual is a Double; comparing them widens this value, so 60
    ''' against a reading of 59.6 compares 60.0 with 59.6 and keeps the reading's fraction.
    ''' </summary>
    Public OPERACAO_Dosador_1_Graus As Int32
    '_____PASSO com preset
    Public Passo_Dosador_1_Enche_Volume As Int32
    Public Passo_Dosador_1_Dosagem_Tempo As Int32
    ''' <summary>
    ''' Holds whole numbers only, and nothing here limits the range, so negative values or values
    ''' above 100 are stored as given.
    ''' </summary>
    Public Passo_Dosador_1_Dosagem_Porcent As Int32
    Public Passo_Dosador_1_Dosagem_Curva As Int32

    '#############################################################################################################################################
    '=================================================== DOSADOR 2 ==============================================================================
    '#############################################################################################################################################

    Public Saida_Agitador_Dosador2 As Boolean

    ''' <summary>
    ''' Unlike Saida_Bomba_Dosadora_Liga1, this name begins with Saidas; each must be referenced
    ''' with its own spelling.
    ''' </summary>
    Public Saidas_Bomba_Dosadora_Liga2 As Boolean

    Public Valvula_Dosador2_Retorno As Boolean
    Public Valvula_Dosador2_Lava As Boolean
    Public Valvula_Vapor_Dosador2 As Boolean
    Public Valvula_Dosador2_Descarga As Boolean
    Public Valvula_Dosador_2_Saida As Boolean
    Public Valvula_Dosador2_injeção As Boolean
    Public Valvula_Dosador2_Dosagem As Boolean

    Public ALARME_Dosador2_Falha_Enche_Agua_Fria As Boolean
    Public ALARME_Dosador2_Falha_Enche_Retorno As Boolean
    Public ALARME_Dosador2_Falha_Injecao As Boolean
    Public ALARME_Dosador2_Falha_Dosagem As Boolean
    Public ALARME_Dosador2_Falha_Sequencia_Lavagem As Boolean
    Public ALARME_Dosador2_Tempo_Recirculo As Boolean
    Public ALARME_Dosador2_Dosagem As Boolean
    Public ALARME_Reset_Dosador2_Dosagem As Boolean
    Public ALARME_Dosador2_Dosagem_Sem_Nivel As Boolean
    Public ALARME_Dosador2_Injecao_Sem_Nivel As Boolean
    Public ALARME_Prepara_Dosador_2 As Boolean

    Public Dosador_2_Tempo_Decorrido_Dosagem As Int32
    Public Dosador_2_Sequencia_Lavagem_Executando As Boolean
    Public Dosador_2_Grupo_De_Produtos As String = String.Empty
    Public Dosador_2_Tarefa As String = String.Empty
    Public Dosador_2_Recirculo_Grupo_De_Produtos As String = String.Empty


    ''' <summary>
    ''' Unlike Dosador_1_Liga_Agua_Fria, Dosador_1_Liga_Retorno and Dosador_1_Liga_Circulacao, these
    ''' three names end in 2 instead of starting with Dosador_2_, while the injection, discharge and
    ''' dosing flags below keep the Dosador_2_ prefix.
    ''' </summary>
    Public Liga_AguaFria2 As Boolean
    Public Liga_Retorno2 As Boolean
    Public Dosador_2_Liga_Injecao As Boolean
    Public Liga_Circulacao2 As Boolean
    Public Dosador_2_Liga_Descarga As Boolean
    Public Dosador_2_Liga_Dosagem_Sem_Pulsar As Boolean
    Public Dosador_2_Liga_Dosagem As Boolean


    ''' <summary>
    ''' The dosador 2 readings put the number at the end (Litros_Atual_Dosador2,
    ''' Graus_Atual_Dosador_2) rather than after Dosador_; both are Double, as the dosador 1
    ''' readings are.
    ''' </summary>
    Public Litros_Atual_Dosador2 As Double
    Public Dosador_2_Cala_Buzina As Boolean
    Public Alarme_Autoriza_Dosador2 As Boolean
    Public Graus_Atual_Dosador_2 As Double

    'valores lidos nas tarefas
    Public OPERACAO_Dosador_2_Recirculo_Litros_Fecha_Retorno_Abre_Injecao As Int32
    Public OPERACAO_Dosador_2_Recirculo_Litros_Fecha_Injecao_Abre_Retorno As Int32
    Public OPERACAO_Dosador_2_Recirculo As Boolean

    Public OPERACAO_Enche_Dosador2_Agua_Fria As Boolean
    Public OPERACAO_Enche_Dosador2_Retorno As Boolean

    Public OPERACAO_Dosador_2_Dosagem As Boolean
    Public OPERACAO_Dosador_2_Injecao As Boolean
    'temperatura do dosdor 2
    Public OPERACAO_Graus_Dosador2 As Int32
    '_____PASSO com preset
    Public Passo_Operacao_Enche_Dosador2_Volume As Int32
    Public Passo_Operacao_Dosagem2_Tempo As Int32
    Public Passo_Operacao_Dosagem2_Porcent As Int32
    Public Passo_Operacao_Dosagem2_Curva As Int32

    ''' <summary>
    ''' Visual Basic names are case-insensitive, so the lowercase passo only affects readability;
    ''' Passo_Dosagem_Dosador2_Para_Dosador1 reaches this same field.
    ''' </summary>
    Public passo_Dosagem_Dosador2_Para_Dosador1 As Boolean

    Public Frm_Botao_Dosador2_Injecao As Boolean
    Public Frm_Botao_Dosador2_Descarga As Boolean
    Public Frm_Botao_Dosador2_Lava As Boolean
    Public Frm_Botao_Dosador2_Retorno_Banho As Boolean
    Public Frm_Botao_Agitador_Dosador2 As Boolean
    Public Frm_Botao_Dosador_2_Confirma As Boolean
    Public Frm_Botao_Dosador_2_Circulacao As Boolean
    Public Frm_Botao_Dosador_2_Recirculo_Confirma As Boolean

    '#############################################################################################################################################
    '================================================ MARTELOS DE BATER =========================================================================
    '#############################################################################################################################################


    Public ESCRITA_Enfraldador_1_Liga As Byte

    ''' <summary>
    ''' The Byte ESCRITA_Enfraldador_1_Liga above and this Boolean are separate fields; setting this
    ''' to True leaves the Byte at 0 until it is written too.
    ''' </summary>
    Public Saida_Enfraldador_1_Liga As Boolean
    Public ESCRITA_Enfraldador_1_Rpm As Int32

    Public Saida_Enfraldador_2_Liga As Boolean
    ''' <summary>
    ''' Int32 analog values with no range limit here, so negative numbers or numbers beyond any
    ''' output range are stored unchanged.
    ''' </summary>
    Public Saida_Analog_Enfraldador_1 As Int32
    Public Saida_Analog_Enfraldador_2 As Int32
    '#############################################################################################################################################
    '####################################### COMANDOS EXTERNOS ###################################################################################
    '#############################################################################################################################################
    Public Saida_Iluminacao As Boolean
    Public Saida_Led_Botao_Busca_Costura As Boolean

    Public Valvula_Maquina_Agua_Entrada_1 As Boolean
    Public Valvula_Maquina_Agua_Entrada_2 As Boolean
    Public Valvula_Maquina_Agua_Entrada_3 As Boolean
    Public Valvula_Maquina_Agua_Entrada_4 As Boolean

    Public Valvula_Maquina_Agua_Descarga_1 As Boolean
    Public Valvula_Maquina_Agua_Descarga_2 As Boolean
    Public Valvula_Maquina_Agua_Descarga_3 As Boolean
    Public Valvula_Maquina_Agua_Descarga_4 As Boolean


    Public Valvula_Lavagem_Continua_1 As Boolean
    Public Valvula_Lavagem_Continua_2 As Boolean
    Public Valvula_Lavagem_Continua_3 As Boolean
    Public Valvula_Lavagem_Continua_4 As Boolean

    ''' <summary>
    ''' The name gives each value a meaning; with the default False the field starts in the state
    ''' the name lists second, Curto.
    ''' </summary>
    Public Jato_Longo_True_Curto_False As Boolean

    Public Valvula_Lav_Continua_Reuso As Boolean

    Public Valvula_Pressuriza As Boolean
    Public Valvula_Despressuriza As Boolean

    Public Valvula_Trava_Porta_1 As Boolean

    Public Valvula_Lava_Teto As Boolean

    Public Sensor_Nivel_Minimo_Maquina As Boolean
    Public Sensor_Tampa_Maquina_1 As Boolean
    Public Sensor_Tampa_Maquina_2 As Boolean
    Public Sensor_Tampa_Maquina_3 As Boolean
    Public Sensor_Tampa_Maquina_4 As Boolean

    Public Frm_Botao_Enche_Maquina As Boolean
    Public Frm_Botao_Descarga_Maquina As Boolean
    Public Frm_Botao_Lavagem_Continua As Boolean
    Public Frm_Botao_Busca_Costura As Boolean
    Public Frm_Botao_Ciclo_Inicia As Boolean
    Public Frm_Botao_Ciclo_Continua As Boolean
    Public Frm_Botao_Ciclo_Pausa As Boolean
    Public Frm_Botao_Ciclo_Em_Espera As Boolean
    Public Frm_Botao_Ciclo_Desliga As Boolean
    Public Frm_Botao_Lava_Teto As Boolean
    Public Frm_Botao_Pressuriza As Boolean
    Public Frm_Botao_Despressuriza As Boolean

    '#############################################################################################################################################
    '---------------------------------------------------------------------------------------------------------------------------------------------
    '#############################################################################################################################################

    Public Sensor_Nivel_Maquina_Cheia As Boolean
    Public Maquina_Volume_Atual_Litros As Int32
    Public Maquina_Volume_Total_Litros As Int32
    Public Peso_Partida As Int32
    Public Enche_Maquina_Rel_Banho As Double

    '--- enchimento automatico ---
    Public Enche_Maquina_Volume As Int32
    Public Litros_Encher As Double

    Public Nivel_Maquina_Cheia As Boolean
    Public Liga_Enche_Maquina As Boolean
    '#############################################################################################################################################

    Public CICLO_STATUS_LIGADO As Boolean
    ''' <summary>
    ''' The cycle state is held as three separate Booleans together with CICLO_STATUS_LIGADO above,
    ''' so the current state is whatever combination callers have left them in.
    ''' </summary>
    Public CICLO_STATUS_LIGADO_EM_ESPERA As Boolean
    Public CICLO_STATUS_LIGADO_EM_PAUSA As Boolean

    Public Passo_Atual As Int32

    ''' <summary>
    ''' Built by New in the field initializer with the argument 0 each time this class is
    ''' instantiated, so unlike the other reference fields it is not Nothing after construction, and
    ''' each instance owns its own counter.
    ''' </summary>
    Public lcont_Lavagem_Continua_Tempo As New Padrao.FB_Contador(0)

    '#############################################################################################################################################

    Public Partida As String = String.Empty

    Public OPERACAO_Enche_Maquina As Boolean
    Public OPERACAO_Lavagem_Continua_Por_Tempo As Boolean
    Public OPERACAO_Lavagem_Continua_Por_Litros As Boolean
    Public OPERACAO_Descarga As Boolean
    Public OPERACAO_VAI_PARA_PASSO As Boolean

    'nova operacao carrega partida
    Public OPERACAO_Carrega_Partida As Boolean
    Public OPERACAO_BuscaCostura As Boolean
    Public OPERACAO_Lava_Teto As Boolean

    Public OPERACAO_Abre_Respiro As Boolean
    Public OPERACAO_Fecha_Respiro As Boolean

    Public OPERACAO_Lavagem_Continua_Tempo As Int32
    Public OPERACAO_Lavagem_Continua_Litros As Int32
    Public OPERACAO_Enche_Maquina_Tipo As String = String.Empty
    ''' <summary>
    ''' Int32 starting at 0, the same starting value as Passo_Atual and Total_De_Passos, so before
    ''' any assignment all three are equal.
    ''' </summary>
    Public OPERACAO_VAI_PARA_PASSO_Passo As Int32

    ''' <summary>
    ''' Bytes rather than Booleans, so each can carry values from 0 to 255 instead of only on or
    ''' off; the explicit 0 matches the default.
    ''' </summary>
    Public PASSO_Aguas_De_Entrada As Byte = 0
    Public PASSO_Aguas_De_Descarga As Byte = 0

    Public PASSO_Aguas_De_Lavagem_Continua_Entrada As Byte = 0
    ''' <summary>
    ''' The name contains the accented í in Saída, and references must use that exact character.
    ''' </summary>
    Public PASSO_Aguas_De_Lavagem_Continua_Saída As Byte = 0

    Public Jato_Partida As String = String.Empty

    Public Valvula_Fio_Descarga_Maquina_Dentro As Boolean
    ''' <summary>
    ''' With the default False this field starts on the meaning the name lists second, DF; the
    ''' string Sentido_Fluxo_DF_FD is a separate field and does not follow this Boolean.
    ''' </summary>
    Public Valvula_FD_True_DF_False As Boolean
    Public Valvula_Camisa_Resfriador As Boolean

    Public Alarme_Pressurizacao_Tempo_Maximo_Malha As Boolean

    Public Alarme_Descarga_Pressurizada As Boolean
    Public Alarme_Descarga_Temperatura_Alta As Boolean

    '#############################################################################################################################################

    Public Centimetros_Atual_Maquina As Int32
    Public Enche_Maquina_Memoria As Boolean
    Public Partida_Nivel_Enchimento As Int32

    Public Maquina_Nivel_De_Trabalho As Boolean

    Public OPERACAO_Extracao As Boolean
    Public OPERACAO_DF_FD_Tempos As Boolean

    Public Extracao_Fecha_Descarga As Boolean
    Public Extracao_Abre_Descarga As Boolean
    Public Fez_Extracao As Boolean
    Public Extracao_Fecha_Respiro As Boolean
    Public Extracao_Fecha_Estrangulador As Boolean
    Public Extracao_Pressuriza As Boolean

    Public Passo_Tempo_DF As Int32
    Public Passo_Tempo_FD As Int32

    ''' <summary>
    ''' The name orders its two meanings opposite to
    ''' Passo_Tq_Auxiliar_Transferencia_RPM_True_Diferencial_False further down, so the same value
    ''' in these two fields reads as opposite choices; both start False.
    ''' </summary>
    Public Passo_Tq_Auxiliar_Transf_RPM_False_Diferencial_True As Boolean
    Public SP_Diferencial As Double

    Public Pressao_Atual_Dentro As Double
    Public Pressao_Atual_Fora As Double
    ''' <summary>
    ''' Stored, not computed: it does not change when Pressao_Atual_Dentro or Pressao_Atual_Fora
    ''' change, so it agrees with them only if whoever writes those writes this as well.
    ''' </summary>
    Public Pressao_Diferencial_Absoluta As Double

    Public Nivel_Atual_Maquina As Int32
    Public Enche_Maquina_Memoria_Fio As Boolean
    Public Memoria_Primeiro_Enchimento As Boolean
    Public Bba_Dosa_Tq_Expansao_Nivel_Trabalho As Boolean

    Public Saida_Bomba_Hidraulica As Boolean
    Public Saida_Abre_Tampa_Maquina As Boolean
    Public Saida_Fecha_Tampa_Maquina As Boolean

    Public Alarme_Pressuriza_Tempo_Maximo_Fio As Boolean

    Public Pressao_Atual_Maquina As Double
    Public SP_Pressao_Maquina_KgfCm2 As Double

    Public OPERACAO_Descarga_Pressurizada As Boolean
    Public Pressao_Descarga_Pressurizada_OK As Boolean

    '#############################################################################################################################################
    '#############################################################################################################################################
    '#############################################################################################################################################

    Public Operacoes_Ativas As String = String.Empty

    Public Valvula_Nivel_Maquina As Boolean
    Public Liga_Descarga_Maquina As Boolean

    Public OPERACAO_Velocidade_Molinelo_Interno As Boolean = False
    ''' <summary>
    ''' Int32 values, while Molinelo_1_Mpm_Corda and the other per-rope speeds are Double;
    ''' converting 40.5 with CInt gives 40 and 41.5 gives 42, because Visual Basic rounds halves to
    ''' even.
    ''' </summary>
    Public Molinelos_Mpm_Do_Passo As Int32 = 0
    Public Molinelos_MPM_Partida As Int32 = 0
    '#############################################################################################################################################
    '#############################################################################################################################################
    '#############################################################################################################################################
    Public Sensor_Enrosco_Corda_1 As Boolean

    Public Saida_Molinelo_1_Frente As Boolean
    Public Saida_Molinelo_1_Reverso As Boolean

    ''' <summary>
    ''' The name assigns meanings to 1 and 2; the field starts at 0, which the name gives no
    ''' meaning, and stays there until written.
    ''' </summary>
    Public ESCRITA_Molinelo_1_Frente1_Reverso2 As Byte
    Public ESCRITA_Molinelo_1_RPM As Int32

    Public ESCRITA_Reset_Rolete_1 As Byte

    Public Corda_1_Alarme_Enrosco As Boolean
    Public Molinelo_1_Mpm_Corda As Double
    Public Molinelo_1_MPM_Potel As Int32
    Public Alarme_T_Ciclo_Corda_1 As Boolean
    Public Molinelo_1_Preset_Potel As Boolean
    ''' <summary>
    ''' An Int32, so only whole values fit; a measured 12.7 converted with CInt is stored as 13.
    ''' </summary>
    Public T_Ciclo_Corda_1_Segundos As Int32
    Public N_Voltas_Corda_1 As Int32

    '#############################################################################################################################################


    Public Sensor_Enrosco_Corda_2 As Boolean

    ''' <summary>
    ''' The declaration order in this block differs from the Corda 1 block, which has no effect
    ''' because fields are found by name.
    ''' </summary>
    Public ESCRITA_Molinelo_2_Frente1_Reverso2 As Byte
    Public ESCRITA_Molinelo_2_RPM As Int32

    Public Saida_Molinelo_2_Frente As Boolean
    Public Saida_Molinelo_2_Reverso As Boolean


    Public ESCRITA_Reset_Rolete_2 As Byte

    Public Corda_2_Alarme_Enrosco As Boolean
    Public Molinelo_2_Mpm_Corda As Double
    Public Molinelo_2_MPM_Potel As Int32
    Public Alarme_T_Ciclo_Corda_2 As Boolean
    Public Molinelo_2_Preset_Potel As Boolean
    Public T_Ciclo_Corda_2_Segundos As Int32
    Public N_Voltas_Corda_2 As Int32


    '#############################################################################################################################################


    Public Sensor_Enrosco_Corda_3 As Boolean

    Public ESCRITA_Molinelo_3_Frente1_Reverso2 As Byte
    Public ESCRITA_Molinelo_3_RPM As Int32

    Public Saida_Molinelo_3_Frente As Boolean
    Public Saida_Molinelo_3_Reverso As Boolean

    Public ESCRITA_Reset_Rolete_3 As Byte

    ''' <summary>
    ''' Only Molinelo 3 and Molinelo 4 have a Reset_Falhas Byte in this class; Corda 1 and Corda 2
    ''' have only the Reset_Rolete Bytes.
    ''' </summary>
    Public ESCRITA_Molinelo_3_Reset_Falhas As Byte

    Public Corda_3_Alarme_Enrosco As Boolean
    Public Molinelo_3_Mpm_Corda As Double
    Public Molinelo_3_MPM_Potel As Int32
    Public Alarme_T_Ciclo_Corda_3 As Boolean
    Public Molinelo_3_Preset_Potel As Boolean
    Public T_Ciclo_Corda_3_Segundos As Int32
    Public N_Voltas_Corda_3 As Int32

    '#############################################################################################################################################


    Public Sensor_Enrosco_Corda_4 As Boolean

    Public ESCRITA_Molinelo_4_Frente1_Reverso2 As Byte
    Public ESCRITA_Molinelo_4_RPM As Int32

    Public Saida_Molinelo_4_Frente As Boolean
    Public Saida_Molinelo_4_Reverso As Boolean

    Public ESCRITA_Molinelo_4_Reset_Falhas As Byte

    Public ESCRITA_Reset_Rolete_4 As Byte


    Public Corda_4_Alarme_Enrosco As Boolean
    Public Molinelo_4_Mpm_Corda As Double
    Public Molinelo_4_MPM_Potel As Int32
    Public Alarme_T_Ciclo_Corda_4 As Boolean
    Public Molinelo_4_Preset_Potel As Boolean
    Public T_Ciclo_Corda_4_Segundos As Int32
    Public N_Voltas_Corda_4 As Int32

    Public Saida_Molinelo_Externo_Liga As Boolean
    Public Saida_Molinelo_Externo_Reverso As Boolean

    ''' <summary>
    ''' All OPERA_Tem flags start False, so code that checks them sees none of these options until
    ''' they are set.
    ''' </summary>
    Public OPERA_Tem_Busca_Costura As Boolean
    Public OPERA_Tem_Enche_Maquina As Boolean
    Public OPERA_Tem_Lava_Teto As Boolean
    Public OPERA_Tem_Lava_Continua As Boolean

    Public OPERA_Tem_Tq_Auxiliar As Boolean
    Public OPERA_Tq_Auxiliar_Transfere_Dosadores As Boolean

    Public Saida_Led_Vermelho_Coluna_Sinaliza As Boolean
    Public Saida_Led_Amarelo_Coluna_Sinaliza As Boolean
    Public Saida_Led_Verde_Coluna_Sinaliza As Boolean

    Public Tq_Auxiliar_Valvula_Enche As Boolean
    Public Tq_Auxiliar_Valvula_Descarga As Boolean
    Public Tq_Auxiliar_Valvula_Transf_Dosadores As Boolean
    Public Tq_Auxiliar_Valvula_Transf_Maquina As Boolean
    Public Tq_Auxiliar_Valvula_Vapor As Boolean


    Public Tq_Auxiliar_Valvula_Estrangulador As Boolean
    Public Tq_Auxiliar_Agitador As Boolean


    Public Frm_Botao_Tq_Auxiliar_Retorno_Banho As Boolean
    Public Frm_Botao_Tq_Auxiliar_Descarga As Boolean
    Public Frm_Botao_Tq_Auxiliar_Enche As Boolean
    Public Frm_Botao_Tq_Auxiliar_Aquece As Boolean
    Public Frm_Botao_Tq_Auxiliar_Agitador As Boolean

    Public Frm_Botao_Tq_Auxiliar_Transfere_Jogando_Fora As Boolean
    Public Frm_Botao_Tq_Auxiliar_Transfere_Normal As Boolean
    Public Frm_Botao_Tq_Auxiliar_Transfere_Dosador1 As Boolean
    Public Frm_Botao_Tq_Auxiliar_Transfere_Dosador2 As Boolean

    Public Tq_Auxiliar_Transfere_Dosador1_Manual As Boolean
    Public Tq_Auxiliar_Transfere_Dosador2_Manual As Boolean

    Public Tq_Auxiliar_Transfere_Dosador1_Automatico As Boolean
    Public Tq_Auxiliar_Transfere_Dosador2_Automatico As Boolean

    Public Tq_Auxiliar_Dosador1_Enche_Frio As Boolean
    Public Tq_Auxiliar_Dosador1_Descarga As Boolean

    Public Tq_Auxiliar_Dosador2_Descarga As Boolean
    Public Tq_Auxiliar_Dosador2_Enche_Frio As Boolean


    ''' <summary>
    ''' Tq_Auxiliar_Centimetros_Atual in this group is an Int32 while Tq_Auxiliar_Graus_Atual is a
    ''' Double, so the level holds whole centimetres and the temperature keeps fractions.
    ''' </summary>
    Public Tq_Auxiliar_Alarme_Autoriza As Boolean
    Public Tq_Auxiliar_Cala_Buzina As Boolean
    Public Tq_Auxiliar_Nivel_Max_Retardado As Boolean
    Public Tq_Auxiliar_Cheio_Automatico As Boolean
    Public Tq_Auxiliar_Centimetros_Atual As Int32

    Public Tq_Auxiliar_Manual_Retorno_Banho As Boolean
    Public Tq_Auxiliar_Retorno_Banho_BBA_DF As Boolean


    Public Tq_Auxiliar_Transferencia_Jogando_Fora_Manual As Boolean
    Public Tq_Auxiliar_Transferencia_Normal_Manual As Boolean
    Public Tq_Auxiliar_Transferencia_Jogando_Fora_Automatico As Boolean
    Public Tq_Auxiliar_Transferencia_Normal_Automatico As Boolean
    Public Tq_Auxiliar_Transferencia_Abre_Descarga_Maquina As Boolean
    Public Tq_Auxiliar_Transferencia_Enche_Maquina_Rede As Boolean


    Public Tq_Auxiliar_Retorno_Banho_Despressuriza_Maquina As Boolean
    Public Tq_Auxiliar_Retorno_Banho_Fecha_Estrangulador As Boolean


    Public Tq_Auxiliar_Pausa As Boolean
    Public Tq_Auxiliar_Alarme_Transferencia_Tempo_Maximo As Boolean

    Public Tq_Auxiliar_Graus_Atual As Double

    Public Tq_Auxiliar_Pode_Transferir As Boolean

    Public Passo_Tq_Auxiliar_Litros As Int32
    Public Passo_Tq_Auxiliar_Aquecimento_Graus As Int32
    ''' <summary>
    ''' The name puts RPM as True, the reverse of
    ''' Passo_Tq_Auxiliar_Transf_RPM_False_Diferencial_True near the middle of the class, so the two
    ''' must be read with opposite meanings.
    ''' </summary>
    Public Passo_Tq_Auxiliar_Transferencia_RPM_True_Diferencial_False As Boolean
    Public Passo_Tq_Auxiliar_Transfere_Normal_True_Jogando_Fora_False As Boolean
    ''' <summary>
    ''' Holds the choice between two dosadores in one Boolean, while
    ''' OPERACAO_Qual_Dosador_Para_Auxiliar near the top holds it as a Byte 1 or 2; this class keeps
    ''' the two unlinked.
    ''' </summary>
    Public Passo_Tq_Auxiliar_Transfere_Dosador_1_True_2_False As Boolean

    Public OPERACAO_Tq_Auxiliar_Enche As Boolean
    Public OPERACAO_Tq_Auxiliar_Transferencia As Boolean
    Public OPERACAO_Tq_Auxiliar_Aquece As Boolean
    Public OPERACAO_Tq_Auxiliar_Transfere_Dosador_1_Ou_2 As Boolean

    Public Valvula_Respiro As Boolean

    Public Valvula_Sangria As Boolean

    Public Valvula_Entrada_Resfriamento As Boolean
    Public Valvula_Saida_Resfriamento As Boolean
    Public Valvula_Resfriamento_Transbordo As Boolean
    ''' <summary>
    ''' An Int32 beside the Boolean Valvula_Resfriamento_Transbordo, so the same valve name has an
    ''' on or off field and a numeric field that are written independently.
    ''' </summary>
    Public Valvula_Resfriamento_Transbordo_Analogica As Int32

    Public Valvula_Vapor As Boolean
    Public Valvula_Condensado As Boolean

    Public Frm_Botao_Vapor_Ligado As Boolean
    Public Frm_Botao_Resfriamento_Ligado As Boolean
    Public Frm_Botao_Respiro As Boolean


    Public OPERACAO_Graus_Por_Tempo_Resfria As Boolean
    Public OPERACAO_Graus_Por_Tempo_Aquece As Boolean
    Public OPERACAO_Resfriar As Boolean
    Public OPERACAO_Aquecer As Boolean
    Public OPERACAO_Gradiente As Boolean
    Public OPERACAO_Patamar As Boolean


    Public Operacao_Aquece_Direto_Graus As Int32
    Public Operacao_Resfria_Direto_Graus As Int32

    'graus por tempo aquece
    Public Operacao_Graus_Por_Tempo_Aquece_Graus As Int32
    ''' <summary>
    ''' Graus and Tempo are Int32 but the SP below is a Double; in Visual Basic, 5 / 2 gives 2.5
    ''' while 5 \ 2 gives 2, so only the / operator keeps the fraction when dividing them.
    ''' </summary>
    Public Operacao_Graus_Por_Tempo_Aquece_Tempo As Int32
    Public Operacao_Graus_Por_Tempo_Aquece_SP As Double

    'graus por tempo resfria
    Public Operacao_Graus_Por_Tempo_Resfria_Graus As Int32
    Public Operacao_Graus_Por_Tempo_Resfria_Tempo As Int32
    Public Operacao_Graus_Por_Tempo_Resfria_SP As Double

    Public Operacao_Gradiente_Graus_Final As Int32
    Public Operacao_Gradiente_Graus_Tempo As Double
    Public Operacao_Gradiente_SP As Double

    Public Operacao_Patamar_Tempo As Int32
    ''' <summary>
    ''' An Int32 set point, while the other set points are Double; converting 72.5 with CInt stores
    ''' 72 and 73.5 stores 74, because halves round to even.
    ''' </summary>
    Public Operacao_Patamar_SP As Int32
    'Entrada de um programa de resfriamento em modo tempo ate graus

    Public Operacao_Graus_Resfria_Com_Transbordo As Int32
    Public OPERACAO_Resfria_Tempo_Tempo As Int32 = 0
    ''' <summary>
    ''' OPERACAO_Resfria_Tempo_Tempo and this flag have explicit initializers equal to their
    ''' defaults, so they start at 0 and False like the undeclared ones.
    ''' </summary>
    Public OPERACAO_Resfria_Tempo_Bool As Boolean = False

    Public Maquina_Graus_Atual As Double

    Public Maquina_Graus_Atual_Resfria_Com_Transbordo As Double
    ''' <summary>
    ''' A separate Double from Maquina_Graus_Atual; this class computes neither from the other, so
    ''' they differ whenever only one is written.
    ''' </summary>
    Public Maquina_Graus_Atual_Sem_Media_Controle As Double
    Public Maquina_Graus_Set_Point As Double
    Public Alarme_Temperatura As Boolean

    ''' <summary>
    ''' Saida_Vapor, Saida_Sangria and Saida_Condensado are separate from Valvula_Vapor,
    ''' Valvula_Sangria and Valvula_Condensado above, and writing one of a pair leaves the other
    ''' unchanged.
    ''' </summary>
    Public Saida_Vapor As Boolean
    Public Saida_Sangria As Boolean
    Public Saida_Condensado As Boolean

    Public Saida_Resfriamento As Boolean
    Public Agua_Resfriamento As Boolean
    Public Valor_De_Saida_Resfr_Transbordo As Int32

    Public Liga_Sangria_Resfr_Transbordo As Boolean
    Public Memoria_Resfriamento_Com_Transbordo As Boolean
    Public Graus_Congela_Controle As Boolean
    Public Resfriamento_Com_Transbordo As Boolean

    Public Tempo_Decorrido_Patamar As Int32
    ''' <summary>
    ''' The upper bound 50 creates 51 slots, indices 0 to 50, each Nothing until a Label is stored;
    ''' index 51 throws IndexOutOfRangeException, and using a member of an unfilled slot throws
    ''' NullReferenceException.
    ''' </summary>
    Public CONF_LBL_xy(50) As Label
    Public Permite_Alterar_Lay_Out_Principal As Boolean
    Public Reset_Tempo_Lay_Out As Boolean

    Public Sair As Boolean

    Public Total_De_Passos As Int32
    Public Passo_Anterior_Inicio_Do_Passo As Int32

    Public Intervencao As Boolean
    ''' <summary>
    ''' Starts False, and nothing in this class sets it True.
    ''' </summary>
    Public Primeiro_Scan As Boolean
    Public Esconde_Avisos As Boolean

    Public Frm_Botao_Entra_No_Passo As Boolean
    ''' <summary>
    ''' These Int32 counters start at 0 and reach at most 2,147,483,647; with integer overflow
    ''' checks on, which is the Visual Basic default, adding one more throws OverflowException
    ''' instead of wrapping.
    ''' </summary>
    Public Tempo_Decorrido_Passo As Int32
    Public Tempo_Decorrido_Ciclo As Int32
    Public Tempo_Decorrido_Dosagem As Int32
    Public Partida_Iniciada As Boolean

    ''' <summary>
    ''' With the default False this field starts on the meaning the name gives False, Programas.
    ''' </summary>
    Public Programas_False_Partidas_True As Boolean
    ''' <summary>
    ''' The "" initializer is the same empty string as String.Empty used elsewhere in the class.
    ''' </summary>
    Public Tempo_Estimado_Programa As String = ""

    ''' <summary>
    ''' A Byte kept apart from the Boolean Saida_Ventilador_Liga below; each keeps its own value.
    ''' </summary>
    Public ESCRITA_Ventilador_Liga As Byte

    Public Frm_Botao_Ventilador As Boolean

    ''' <summary>
    ''' RPM_Mais and RPM_Menos are separate Booleans, so both can be True at once unless the
    ''' assigning code prevents it.
    ''' </summary>
    Public Frm_Botao_Ventilador_RPM_Mais As Boolean

    Public Frm_Botao_Ventilador_RPM_Menos As Boolean

    Public Saida_Ventilador_Liga As Boolean

    Public Ventilador_Rpm As Int32

    Public Saida_Analog_Ventilador As Int32
    Public Ventilador_Porcent_Partida As Int32

    ''' <summary>
    ''' A whole-number Int32; converting 37.5 with CInt stores 38, while 36.5 stores 36, because
    ''' halves round to the even neighbour.
    ''' </summary>
    Public Porcent_Potel_Ventilador As Int32


End Class

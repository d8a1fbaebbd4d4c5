''' <summary>
''' Holds the machine's configuration index constants and value arrays, and fills C_Configura's
''' labels, option lists and visibility flags keyed by those indices. SPrepara_Configuracoes runs
''' the label routines, then SCampos_Visiveis, then STraz_Config_Do_Padrao. That last step has
''' C_Configura load its arrays, copies them element by element into this module's public arrays,
''' and passes the driver and address strings to C_PLC_Driver. Integers, strings and flags each have
''' their own index space starting at zero, and calibration groups have a fourth. Renumbering a
''' constant moves both its label and its stored value. Every routine except SPrepara_Configuracoes
''' catches its exceptions into Erro.
''' </summary>
Module Modulo_Config
    Dim Sql As String
    ''' <summary>
    ''' Receives the message of the last exception caught by any routine in this module, and each
    ''' catch overwrites it. Nothing here reads it, so a failure gives no other signal, and the rest
    ''' of the failing routine is simply skipped.
    ''' </summary>
    Dim Erro As String
    ''' <summary>
    ''' Index into Config_Int and String_Int_Config. The value 0 does not collide with
    ''' Tipo_De_Maquina, BBA_Circ_Liga_Apos_Enche_Maquina or Calibracao_PT100_Maquina, which also
    ''' equal 0, because those address different arrays.
    ''' </summary>
    Public Const Numero_da_Maquina = 0

    ''' <summary>
    ''' Integer parameters run contiguously from 0 up to Graus_Libera_Retorno (147).
    ''' SString_Int_Config records that end as Ultima_Variavel_Inteira, so an integer parameter
    ''' appended after 147 must also move that marker.
    ''' </summary>
    Public Const Medias_Analogicas = 1
    Public Const BBA_Circ_Litros_Liga_Enche = 2
    Public Const BBA_Circ_T_Desliga_Apos_Molin = 3
    Public Const BBA_Circ_Retardo_Reversao = 4
    Public Const BBA_Circ_Passo_Potel = 5
    Public Const BBA_Circ_Ciclo_Potel = 6
    Public Const BBA_Circ_Rpm_Transferencia = 7
    Public Const BBA_Circ_Rpm_Min = 8
    Public Const BBA_Circ_T_Retardo_Nivel_Minimo = 9
    Public Const BBA_Circ_Rpm_Nominal = 10
    Public Const BBA_Circ_ms_Ret_Saida_Ret_1 = 11
    Public Const BBA_Circ_ms_Ret_Saida_Ret_2 = 12
    Public Const BBA_Circ_rpm_Transicao_DF_FD_Circ = 13
    ''' <summary>
    ''' The labels tag DF_T_Manual with TON and FD_T_Manual with TOFF. The label of
    ''' BBA_Circ_Retardo_Reversao uses the same pair of names, which ties the three values together
    ''' in the operator text.
    ''' </summary>
    Public Const DF_T_Manual = 14
    Public Const FD_T_Manual = 15
    Public Const BBA_Circ_Retardo_Liga = 16
    Public Const Peso_Minimo = 17
    Public Const Peso_Maximo = 18
    Public Const Rel_Banho_Min = 19
    Public Const Rel_Banho_Max = 20
    Public Const Ciclo_Potel_Molinelos = 21
    Public Const Passo_Potel_Molinelos = 22
    Public Const Molinelo_T_Liga_Apos_Bomba = 23
    Public Const Molinelo_T_Sensor_Enrosco = 24
    Public Const Molinelo_Mpm_Maxima = 25
    Public Const Molinelo_Mpm_Minima = 26
    Public Const Molinelos_T_Rev_Enrosco = 27
    Public Const Molinelos_MPM_Rev_Enrosco = 28
    Public Const Molinelos_RPM_para_MPM_Max = 29
    Public Const Molinelos_Na_Divisao = 30
    Public Const Busca_Costura_MPM = 31
    Public Const Cordas_Porcent_MPM_Erro = 32
    Public Const Cordas_T_Alarme_Erro_MPM = 33
    Public Const Minutos_Ciclo_Maximo_Corda = 34
    Public Const Retardo_Alarme_Ciclo_Maximo_Corda = 35
    Public Const Roletes_Ciclo_seg = 36
    Public Const Roletes_Porcent_Desliga = 37
    Public Const Roletes_Porcent_Tolera = 38
    Public Const Roletes_TM_Max_Calculo = 39
    Public Const Rolete1_Perimetro_Milimetros = 40
    Public Const Rolete2_Perimetro_Milimetros = 41
    Public Const Rolete3_Perimetro_Milimetros = 42
    Public Const Rolete4_Perimetro_Milimetros = 43
    Public Const Nivel_Trabalho_Retardo = 44
    Public Const Dosador_Com_Gerenciador_Ret_Alarme = 45
    Public Const Dosador_T_Descarga_Antes_Injetar_Dosar = 46
    Public Const Dosagem_Pulsacao_ms = 47
    Public Const Litros_Min_Alarme_Dosagem = 48
    ''' <summary>
    ''' Dosador1 parameters occupy 49..67 and Dosador2 parameters occupy 68..82. The second block
    ''' has no counterparts of Dosador1_T_Ciclo_Dosagem through Dosador1_T_Alarme_Dosagem (59..62).
    ''' The blocks therefore differ in shape, and a fixed offset between Dosador1 and Dosador2
    ''' constants holds only up to Dosador1_T_Desl_Injecao.
    ''' </summary>
    Public Const Dosador1_Litros_Maximo = 49
    Public Const Dosador1_Litros_Circulacao = 50
    Public Const Dosador1_T_Retorno_Seq_Lava = 51
    Public Const Dosador1_T_Circula_Seq_Lava = 52
    Public Const Dosador1_T_Max_Injecao = 53
    Public Const Dosador1_Zero_Litros = 54
    Public Const Dosador1_T_Lava_Seq_Lava = 55
    Public Const Dosador1_T_Descarga_Seq_Lava = 56
    Public Const Dosador1_T_Max_Enche = 57
    Public Const Dosador1_T_Desl_Injecao = 58
    Public Const Dosador1_T_Ciclo_Dosagem = 59
    Public Const Dosador1_T_Falha_Dosagem = 60
    Public Const Dosador1_Porcent_SP_Falha_Dosagem = 61
    Public Const Dosador1_T_Alarme_Dosagem = 62
    Public Const Dosador1_Litros_Liga_Agitador = 63
    Public Const Dosador1_Altura_Cilindro_cm = 64
    Public Const Dosador1_Diametro_Cilindro_cm = 65
    Public Const Dosador1_Altura_Cone_cm = 66
    Public Const Dosador1_Diametro_Menor_Cone_cm = 67
    Public Const Dosador2_Litros_Maximo = 68
    Public Const Dosador2_Litros_Circulacao = 69
    Public Const Dosador2_T_Retorno_Seq_Lava = 70
    Public Const Dosador2_T_Circula_Seq_Lava = 71
    Public Const Dosador2_T_Max_Injecao = 72
    Public Const Dosador2_Zero_Litros = 73
    Public Const Dosador2_T_Lava_Seq_Lava = 74
    Public Const Dosador2_T_Descarga_Seq_Lava = 75
    Public Const Dosador2_T_Max_Enche = 76
    Public Const Dosador2_T_Desl_Injecao = 77
    Public Const Dosador2_Litros_Liga_Agitador = 78
    Public Const Dosador2_Altura_Cilindro_cm = 79
    Public Const Dosador2_Diametro_Cilindro_cm = 80
    Public Const Dosador2_Altura_Cone_cm = 81
    Public Const Dosador2_Diametro_Menor_Cone_cm = 82
    ''' <summary>
    ''' Machine temperature settings occupy 83..91, all labelled "Máquina Graus ..." in
    ''' SString_Int_Config. 92..95 follow with the other temperature thresholds.
    ''' </summary>
    Public Const Maquina_Graus_K = 83
    Public Const Maquina_Graus_QP_Comp = 84
    Public Const Maquina_Graus_Banda = 85
    Public Const Maquina_Graus_PWM_Mili_Seg = 86
    Public Const Maquina_Graus_Maior_Alarme = 87
    Public Const Maquina_Graus_Menor_Alarme = 88
    Public Const Maquina_Graus_Retardo_Alarme_Seg = 89
    Public Const Maquina_Graus_T_Sangria = 90
    Public Const Maquina_Graus_Fecha_Respiro = 91
    Public Const Graus_Camisa_Resfriador = 92
    Public Const Graus_Tolerancia_Pula_Passo = 93
    Public Const Graus_Libera_Dosagem = 94
    Public Const Descarga_Graus_Libera = 95
    Public Const Enche_Maquina_T_Max = 96
    Public Const Enche_Maquina_Retardo_Desliga = 97
    Public Const Lav_Continua_T_Niv_Maximo = 98
    Public Const Lav_Continua_T_Falha = 99
    Public Const Descarga_T_Max = 100
    Public Const Descarga_T_Esgota = 101
    Public Const Tq_Auxiliar_Graus_Histereze = 102
    Public Const Tq_Auxiliar_Graus_Banda = 103
    Public Const Tq_Auxiliar_Graus_Max = 104
    Public Const Tq_Auxiliar_T_Max_Transf = 105
    Public Const Tq_Auxiliar_T_Max_Enche = 106
    Public Const Tq_Auxiliar_Retardo_Desl_Enche = 107
    ''' <summary>
    ''' Eight auxiliary-tank level heights (108..115) come first, then eight machine level heights
    ''' (116..123), then the low-level alarm height at 124. Each block is contiguous, so level n is
    ''' at the first constant + n - 1. Example: auxiliary-tank level 3 is 108 + 2 = 110.
    ''' </summary>
    Public Const Tq_Auxiliar_Cm_Nivel_1 = 108
    Public Const Tq_Auxiliar_Cm_Nivel_2 = 109
    Public Const Tq_Auxiliar_Cm_Nivel_3 = 110
    Public Const Tq_Auxiliar_Cm_Nivel_4 = 111
    Public Const Tq_Auxiliar_Cm_Nivel_5 = 112
    Public Const Tq_Auxiliar_Cm_Nivel_6 = 113
    Public Const Tq_Auxiliar_Cm_Nivel_7 = 114
    Public Const Tq_Auxiliar_Cm_Nivel_8 = 115
    Public Const Maquina_Cm_Nivel1 = 116
    Public Const Maquina_Cm_Nivel2 = 117
    Public Const Maquina_Cm_Nivel3 = 118
    Public Const Maquina_Cm_Nivel4 = 119
    Public Const Maquina_Cm_Nivel5 = 120
    Public Const Maquina_Cm_Nivel6 = 121
    Public Const Maquina_Cm_Nivel7 = 122
    Public Const Maquina_Cm_Nivel8 = 123
    Public Const Maquina_Cm_Nivel_Baixo_Alarme = 124
    Public Const Ventilador_RPM_Nominal = 125
    Public Const Ventilador_Porcent_Minima = 126
    Public Const Enfrald1_Porcent_Molinelo = 127
    Public Const Enfrald1_RPM_Nominal = 128
    Public Const Enfrald2_Porcent_Molinelo = 129
    Public Const Secador_RPM_Nominal = 130
    Public Const Pressao_Baixa_Retardo_Alarme = 131
    Public Const Pressao_Max_Seguranca_Maquina = 132
    Public Const Presuriza_T_Max = 133
    Public Const Pressao_Diferencial_Porcent_Congela_Maquina = 134
    Public Const Extracao_T_Alarme = 135
    Public Const Valvula_Nivel_Maquina_Tempo = 136
    Public Const T_Reativa_Buzina = 137
    Public Const GEF_Segundos_Desbloqueia = 138
    Public Const Bloq_Saidas_Prim_Scan_Seg = 139
    Public Const PT100_Congelado_Alarme_Seg = 140
    Public Const Segundos_Homogeneizando = 141
    Public Const Segundos_Ret_Liga_Dosadora = 142
    Public Const Enfraldador_Pneumatico_Segundos_Ligado = 143
    Public Const Enfraldador_Pneumatico_Segundos_Desligado = 144
    Public Const Vapor_Desligado_Volta_Sangria_Segundos = 145
    ''' <summary>
    ''' Retardo_Pula_Passo (146) and Graus_Libera_Retorno (147) close the integer block. 148..249
    ''' have no name and keep the "RESERVA" label written by SString_Int_Config.
    ''' </summary>
    Public Const Retardo_Pula_Passo = 146
    Public Const Graus_Libera_Retorno = 147
    ''' <summary>
    ''' The decimal block starts at 250, which SString_Int_Config records as
    ''' Primeira_Variavel_Decimal. Every name in 250..262 carries the _x10 suffix. This module only
    ''' labels and copies these values and applies no factor to them.
    ''' </summary>
    Public Const Pressao_Maquina_SP_x10 = 250
    Public Const Pressao_Abre_Respiro_Descarga_x10 = 251
    Public Const Pressao_Injecao_x10 = 252
    Public Const Const_Controle_Pressao_Malha_x10 = 253
    Public Const Press_Libera_Descarga_x10 = 254
    Public Const Pressao_Dentro_Maxima_x10 = 255
    Public Const Pressao_Fora_Maxima_x10 = 256
    Public Const Pressao_Descarga_Pressurizada_x10 = 257
    Public Const Pressao_Extracao_x10 = 258
    Public Const Pressao_Hist_Desl_Pressuriza_Soma_x10 = 259
    Public Const Pressao_Despressuriza_x10 = 260

    ''' <summary>
    ''' Indices 261 and 262 still fall inside the decimal range, whose end Ultima_Variavel_Decimal
    ''' is set to 262. The "259" in the next name and in its label is the index of
    ''' Pressao_Hist_Desl_Pressuriza_Soma_x10.
    ''' </summary>
    Public Const BBA_Circ_Hist_Diferencial_x10 = 261
    Public Const P_Hist_Liga_Despr_Soma_item_259_x10 = 262

    ''' <summary>
    ''' Each Calibracao_* value is a group number k (0..14). It indexes the String_*_Calibra and
    ''' Array_*_Calibra tables, while the group's five values sit in Config_Int at 300 + 5k .. 304 +
    ''' 5k. Example: Calibracao_PT100_Dosador1 = 1 gives 305..309, the five constants right after
    ''' it.
    ''' </summary>
    Public Const Calibracao_PT100_Maquina = 0
    ''' <summary>
    ''' The slot order within each PT100 group follows its labels: high number, an unlabelled middle
    ''' slot, low number, then high degrees and low degrees. SCampos_Visiveis hides the middle slot.
    ''' </summary>
    Public Const Maquina_Graus_Numero_Maior = 300
    Public Const Maquina_Graus_Numero_Meio = 301
    Public Const Maquina_Graus_Numero_Menor = 302
    Public Const Maquina_Graus_Maior = 303
    Public Const Maquina_Graus_Menor = 304


    Public Const Calibracao_PT100_Dosador1 = 1
    Public Const Dosador1_Graus_Numero_Maior = 305
    Public Const Dosador1_Graus_Numero_Meio = 306
    Public Const Dosador1_Graus_Numero_Menor = 307
    Public Const Dosador1_Graus_Maior = 308
    Public Const Dosador1_Graus_Menor = 309

    Public Const Calibracao_PT100_Dosador2 = 2
    Public Const Dosador2_Graus_Numero_Maior = 310
    Public Const Dosador2_Graus_Numero_Meio = 311
    Public Const Dosador2_Graus_Numero_Menor = 312
    Public Const Dosador2_Graus_Maior = 313
    Public Const Dosador2_Graus_Menor = 314

    Public Const Calibracao_PT100_RESFRIAMENTO = 3
    Public Const Resfria_Graus_Numero_Maior = 315
    Public Const Resfria_Graus_Numero_Meio = 316
    Public Const Resfria_Graus_Numero_Menor = 317
    Public Const Resfria_Graus_Maior = 318
    Public Const Resfria_Graus_Menor = 319

    Public Const Calibracao_PT100_Secador = 4
    Public Const Secador_Graus_Numero_Maior = 320
    Public Const Secador_Graus_Numero_Meio = 321
    Public Const Secador_Graus_Numero_Menor = 322
    Public Const Secador_Graus_Maior = 323
    Public Const Secador_Graus_Menor = 324

    Public Const Calibracao_PT100_TQ_Auxiliar = 5
    Public Const TQ_Auxiliar_Graus_Numero_Maior = 325
    Public Const TQ_Auxiliar_Graus_Numero_Meio = 326
    Public Const TQ_Auxiliar_Graus_Numero_Menor = 327
    Public Const TQ_Auxiliar_Graus_Maior = 328
    Public Const TQ_Auxiliar_Graus_Menor = 329

    ''' <summary>
    ''' Level groups 6 and 7 label their first three slots as tank full, cone full and tank empty
    ''' numbers. Their last two slots (333/334 and 338/339) are labelled empty and hidden. Because
    ''' their middle slot carries a label, SCampos_Visiveis gives these groups the copy-middle
    ''' button.
    ''' </summary>
    Public Const Calibracao_Dosador1_Nivel = 6
    Public Const Dosador1_Nivel_Numero_Tanque_Cheio = 330
    Public Const Dosador1_Nivel_Numero_Cone_Cheio = 331
    Public Const Dosador1_Nivel_Numero_Tanque_Vazio = 332
    Public Const Dosador1_Nivel_Valor_Maior = 333
    Public Const Dosador1_Nivel_Valor_Menor = 334

    Public Const Calibracao_Dosador2_Nivel = 7
    Public Const Dosador2_Nivel_Numero_Tanque_Cheio = 335
    Public Const Dosador2_Nivel_Numero_Cone_Cheio = 336
    Public Const Dosador2_Nivel_Numero_Tanque_Vazio = 337
    Public Const Dosador2_Nivel_Valor_Maior = 338
    Public Const Dosador2_Nivel_Valor_Menor = 339

    Public Const Calibracao_Maquina_Pressao = 8
    Public Const Maquina_Pressao_Numero_Maior = 340
    Public Const Maquina_Pressao_Numero_Meio = 341
    Public Const Maquina_Pressao_Numero_Menor = 342
    Public Const Maquina_Pressao_Maior = 343
    Public Const Maquina_Pressao_Menor = 344

    ''' <summary>
    ''' In group 9 (345..349), only the first slot and the last two have labels.
    ''' Maquina_Litros_Maximo takes the fifth slot, 349, so it sits in the calibration range even
    ''' though its name breaks the group's pattern.
    ''' </summary>
    Public Const Calibracao_Conta_Litros = 9
    Public Const Conta_Litros_NumerO = 345
    Public Const Conta_Litros_Meio = 346
    Public Const Conta_Litros_Menor = 347
    Public Const Conta_Litros_Litros = 348
    Public Const Maquina_Litros_Maximo = 349

    ''' <summary>
    ''' Group 10 spans 350..354 but orders its slots differently from the others: the three level
    ''' settings take 350..352, and the numbers follow at the top of the group.
    ''' </summary>
    Public Const Calibracao_Malha_Sensor_Analog_Niv = 10
    Public Const Malha_Analog_Niv_Numero_Maior = 353
    Public Const Malha_Analog_Niv_Numero_Meio = 353
    Public Const Malha_Analog_Niv_Numero_Menor = 354
    Public Const Malha_Analog_Niv_Max = 350
    Public Const Malha_Analog_Niv_Trabalho = 351
    Public Const Malha_Analog_Niv_Min = 352

    Public Const Calibracao_Pressao_Dentro = 11
    Public Const Pressao_Dentro_Num_Maior = 355
    Public Const Pressao_Dentro_Num_Meio = 356
    Public Const Pressao_Dentro_Num_Menor = 357
    Public Const Pressao_Dentro_Maior = 358
    Public Const Pressao_Dentro_Menor = 359

    Public Const Calibracao_Pressao_Fora = 12
    Public Const Pressao_Fora_Num_Maior = 360
    Public Const Pressao_Fora_Num_Meio = 361
    Public Const Pressao_Fora_Num_Menor = 362
    Public Const Pressao_Fora_Maior = 363
    Public Const Pressao_Fora_Menor = 364

    ''' <summary>
    ''' In group 13 (365..369), the middle slot is "cm Zero" rather than an unlabelled middle
    ''' number. It therefore keeps a label, stays visible, and the group gets the copy-middle
    ''' button.
    ''' </summary>
    Public Const Calibracao_Fio_Nivel = 13
    Public Const Fio_Nivel_Numero_Maior = 365
    Public Const Fio_Nivel_Cm_Zero = 366
    Public Const Fio_Nivel_Numero_Menor = 367
    Public Const Fio_Nivel_Cm_Maior = 368
    Public Const Fio_Nivel_Cm_Menor = 369

    ''' <summary>
    ''' This is the last calibration group, 370..374. SString_Int_Config makes 374
    ''' Ultima_Variavel_Calibracao, while 375..400 stay "RESERVA" and SCampos_Visiveis still marks
    ''' them visible.
    ''' </summary>
    Public Const Calibracao_Tq_Auxiliar_Nivel = 14
    Public Const Tq_Auxiliar_Nivel_Numero_Maior = 370
    Public Const Tq_Auxiliar_Nivel_Numero_Meio = 371
    Public Const Tq_Auxiliar_Nivel_Numero_Menor = 372
    Public Const Tq_Auxiliar_Nivel_Cm_Maior = 373
    Public Const Tq_Auxiliar_Nivel_Cm_Menor = 374

    ''' <summary>
    ''' String configuration indices 0..20 address Config_Varchar, String_Varchar_Config,
    ''' String_Combo_Itens and Array_Varchar_Visivel.
    ''' </summary>
    Public Const Tipo_De_Maquina = 0
    ''' <summary>
    ''' PLC_IP and PLC_Driver are the two string values that STraz_Config_Do_Padrao hands to
    ''' C_PLC_Driver after every load.
    ''' </summary>
    Public Const PLC_IP = 1
    Public Const PLC_Driver = 2
    Public Const IP_Interface_Cozinha_CDS = 3
    ''' <summary>
    ''' Indices 4..11 take a fixed option list from SString_Combo_Varchar_Config: "0;1;2;3;4" for
    ''' the counts and "0;1;2;3;4;5" for Divisao_Quant.
    ''' </summary>
    Public Const Maquina_Aguas_Entrada = 4
    Public Const Maquina_Aguas_Descarga = 5
    Public Const Quant_Niveis_Fixos = 6
    Public Const Sensores_Tampa = 7
    Public Const Cordas_Quantidade = 8
    Public Const Molinelos_Quantidade = 9
    Public Const Roletes_Quant_Sensores = 10
    Public Const Divisao_Quant = 11
    ''' <summary>
    ''' TXT_Div_0..TXT_Div_5 hold one free-text entry per division count 0..5, matching the six
    ''' options of Divisao_Quant. All six are switched visible in SCampos_Visiveis.
    ''' </summary>
    Public Const TXT_Div_0 = 12
    Public Const TXT_Div_1 = 13
    Public Const TXT_Div_2 = 14
    Public Const TXT_Div_3 = 15
    Public Const TXT_Div_4 = 16
    Public Const TXT_Div_5 = 17
    ''' <summary>
    ''' Both separators are picked from the same "};£;&amp;;@" list. The first one's label shows the
    ''' layout PARTIDA}MAQUINA}PROGRAMA using the first option.
    ''' </summary>
    Public Const Cod_Barras_Separador1 = 18
    Public Const Cod_Barras_Separador2 = 19
    Public Const Idioma = 20

    ''' <summary>
    ''' Flag indices 0..44 address Config_Boole and String_Boole_Config. They share numbers with the
    ''' string and integer constants but address separate arrays.
    ''' </summary>
    Public Const BBA_Circ_Liga_Apos_Enche_Maquina = 0
    Public Const BBA_Circ_Permite_Alterar_Vel_Automatico = 1
    Public Const BBA_Circ_Turbo = 2
    Public Const Liga_Molinelos_Apos_Enche_Maquina = 3
    Public Const Sensor_Enrosco_NA = 4
    Public Const Tem_Molinelo_Externo = 5
    Public Const Jato_Duplo = 6
    Public Const Tem_Sensor_Agua_No_Jato = 7
    Public Const Alarme_Recirculo_Elimina = 8
    Public Const Esta_No_Supervisorio = 9
    Public Const Tem_Bomba_Injetora = 10
    Public Const Descarga_Dosadores_Com_Bomba_Valvula = 11
    Public Const Dosagem_Dosador_2_Para_Dosador_1 = 12
    Public Const Injeta_No_Enche_Maquina = 13
    Public Const Completa_Nivel_Automatico = 14
    Public Const Tem_Cirulacao_Dosador = 15
    Public Const Retorno_Com_Bomba = 16
    Public Const Tq_Exp_Nivel_Trabalho = 17
    Public Const Tem_Resfria_Com_Transbordo = 18
    Public Const Resfria_Com_Transbordo_Sem_Trocador = 19
    Public Const Sangria_Com_Vapor = 20
    Public Const Tq_Auxiliar_Agitador = 21
    Public Const Maquina_Para_Tanque = 22
    Public Const Descarga_Tq_Auxiliar = 23
    Public Const Tq_Auxiliar_Transferencia_DF = 24
    Public Const Operador_Programas = 25
    Public Const Tem_Bomba_Hidraulica_Tampa = 26
    Public Const Divisao_Esquerda = 27
    Public Const Tem_Porta_Amostra = 28
    Public Const Iluminacao = 29
    Public Const Cod_Barras_Partida_Habilita = 30

    Public Const Tem_WAPI = 31
    Public Const Cozinha_CDS = 32
    Public Const Tem_Bridador = 33

    ''' <summary>
    ''' Fila_Aquece through Fila_Resfria form a contiguous group of four flags, 34..37, one per
    ''' stage named in their labels.
    ''' </summary>
    Public Const Fila_Aquece = 34
    Public Const Fila_Descarga = 35
    Public Const Fila_Enche = 36
    Public Const Fila_Resfria = 37

    Public Const Botao_Abre_Fecha_Tampa = 38
    Public Const Liga_Agua1_Na_Falha_Enche = 39
    Public Const Lava_Continua_RBanho = 40
    Public Const Sensores_Enrosco_Roletes = 41
    Public Const Registra_Historicos = 42
    Public Const Descarga_Com_Bomba_Ligada = 43
    Public Const Registra_Inicio_Fim_Partida = 44

    ''' <summary>
    ''' The value arrays hold one slot per index: Config_Boole and Config_Varchar have 51 slots
    ''' (0..50) and Config_Int has 401 (0..400). That covers the highest constants used, 44, 20 and
    ''' 374. STraz_Config_Do_Padrao copies exactly these lengths from C_Configura, so C_Configura's
    ''' matching arrays must be at least this long.
    ''' </summary>
    Public Config_Boole(50) As Boolean
    Public Config_Varchar(50) As String
    Public Config_Int(400) As Integer

    ''' <summary>
    ''' Each array has 18 slots (0..17), one per calibration group number, the same range the
    ''' visibility loops in SCampos_Visiveis walk. Nothing in this module writes them.
    ''' </summary>
    Public Numero_Atual(17) As Integer
    Public Valor_Atual(17) As Integer

    ''' <summary>
    ''' Builds all configuration metadata in C_Configura, then loads the values. Label routines run
    ''' first, visibility after them, and STraz_Config_Do_Padrao last, so values are copied only
    ''' once every label, option list and flag table is in place. Each called routine catches its
    ''' own exceptions, so one failing step does not stop the ones after it.
    ''' </summary>
    Public Sub SPrepara_Configuracoes()
        SString_Int_Config()
        SString_Combo_Varchar_Config()
        SString_Boole_Config()
        SString_GRBOX_Calibra()
        SString_Numero_Atual_Calibra()
        SString_Valor_Atual_Calibra()
        SString_Info_Atual_Calibra()
        ' This runs after the label routines because its hiding rules match the empty labels and
        ' missing option lists they produce.
        SCampos_Visiveis()
        ' Loading runs last. Its optional screen and language refresh therefore sees the finished
        ' labels and the newly copied values.
        STraz_Config_Do_Padrao()
    End Sub

    ''' <summary>
    ''' Loads the stored configuration through C_Configura and mirrors it into this module's arrays.
    ''' One Try covers the whole routine, so if C_Configura's arrays are shorter than the module's,
    ''' the copy stops part way. The module arrays then hold a mix of new and old values, and the
    ''' PLC settings and refresh below are skipped.
    ''' </summary>
    Public Sub STraz_Config_Do_Padrao()
        Try
            ' C_Configura's arrays must be filled by this call before the copy loops read them.
            C_Configura.STraz_Config_Do_Banco()

            ' The bounds come from this module's arrays, not C_Configura's: 401 integers, then 51
            ' strings, then 51 flags, copied slot by slot at the same index.
            For I = 0 To Config_Int.Length - 1
                Config_Int(I) = C_Configura.Config_Int(I)
            Next

            For I = 0 To Config_Varchar.Length - 1
                Config_Varchar(I) = C_Configura.Config_Varchar(I)
            Next

            For I = 0 To Config_Boole.Length - 1
                Config_Boole(I) = C_Configura.Config_Boole(I)
            Next


            ' Driver and IP are passed on after the copy, from Config_Varchar indices 2 and 1, so
            ' C_PLC_Driver gets the values just loaded rather than the previous ones.
            C_PLC_Driver.PLC_Driver = Config_Varchar(PLC_Driver)
            C_PLC_Driver.PLC_IP = Config_Varchar(PLC_IP)

            ' Salvou_Config acts as a one-shot flag: when set, the main screen layout and language
            ' are re-applied once after the load.
            If C_Configura.Salvou_Config = True Then
                ' The flag is cleared before the refresh calls. If either call throws, the catch
                ' below records the message and the refresh is not retried on the next load.
                C_Configura.Salvou_Config = False
                Configura_Tela_Principal.SConfigura_Tela_Principal()
                Idiomas.Acerta_Idioma()
            End If


        Catch ex As Exception
            ' Only the message is kept. Arrays already overwritten by the copy stay as they are.
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Sets C_Configura's visibility flags for string values, calibration values and
    ''' calibration-row controls. Each rule follows a choice made by the label routines: free-text
    ''' strings are shown, and calibration slots or rows whose label is empty are hidden.
    ''' </summary>
    Public Sub SCampos_Visiveis()
        Try
            ' Every string field starts hidden, then only the free-text ones are switched on, so
            ' adding a string index leaves it hidden unless a line is added here.
            For I = 0 To C_Configura.Array_Varchar_Visivel.Length - 1
                C_Configura.Array_Varchar_Visivel(I) = False
            Next
            ' PLC_IP, IP_Interface_Cozinha_CDS and TXT_Div_0..5 are exactly the string indices
            ' that SString_Combo_Varchar_Config gives no option list; they keep its "0" default.
            C_Configura.Array_Varchar_Visivel(PLC_IP) = True
            C_Configura.Array_Varchar_Visivel(IP_Interface_Cozinha_CDS) = True
            C_Configura.Array_Varchar_Visivel(TXT_Div_0) = True
            C_Configura.Array_Varchar_Visivel(TXT_Div_1) = True
            C_Configura.Array_Varchar_Visivel(TXT_Div_2) = True
            C_Configura.Array_Varchar_Visivel(TXT_Div_3) = True
            C_Configura.Array_Varchar_Visivel(TXT_Div_4) = True
            C_Configura.Array_Varchar_Visivel(TXT_Div_5) = True

            ' Covers 300..400: the calibration range plus the reserve up to Config_Int's last
            ' index. Array_Int_Visivel therefore needs at least 401 slots. Indices below 300 are
            ' not touched here.
            For I = Modulo_Config.Maquina_Graus_Numero_Maior To 400

                ' The hidden list equals the set of slots labelled "" in SString_Int_Config.
                ' Example: I = 305 (Dosador1_Graus_Numero_Maior) is shown and I = 306
                ' (Dosador1_Graus_Numero_Meio) is hidden. I = 366 (Fio_Nivel_Cm_Zero) is not
                ' listed and stays visible.
                If I = Maquina_Graus_Numero_Meio Or
                I = Dosador1_Graus_Numero_Meio Or
                I = Dosador2_Graus_Numero_Meio Or
                I = Resfria_Graus_Numero_Meio Or
                I = Secador_Graus_Numero_Meio Or
                I = TQ_Auxiliar_Graus_Numero_Meio Or
                I = Dosador1_Nivel_Valor_Maior Or
                I = Dosador1_Nivel_Valor_Menor Or
                I = Dosador2_Nivel_Valor_Maior Or
                I = Dosador2_Nivel_Valor_Menor Or
                I = Maquina_Pressao_Numero_Meio Or
                I = Conta_Litros_Meio Or
                I = Conta_Litros_Menor Or
                I = Malha_Analog_Niv_Numero_Meio Or
                I = Malha_Analog_Niv_Numero_Menor Or
                I = Pressao_Dentro_Num_Meio Or
                I = Pressao_Fora_Num_Meio Or
                I = Tq_Auxiliar_Nivel_Numero_Meio Then
                    C_Configura.Array_Int_Visivel(I) = False
                Else
                    C_Configura.Array_Int_Visivel(I) = True

                End If


            Next


            ' The current-number row is shown for all 18 groups, including the reserve groups
            ' 15..17.
            For I = 0 To 17
                C_Configura.Array_Numero_Atual_Calibra_Visivel(I) = True
            Next

            ' Group 10 hides its current-value row, whose String_Valor_Atual_Calibra label is the
            ' empty string.
            For I = 0 To 17
                If I = 10 Then
                    C_Configura.Array_Valor_Atual_Calibra_Visivel(I) = False
                Else
                    C_Configura.Array_Valor_Atual_Calibra_Visivel(I) = True
                End If
            Next

            ' Group 0 hides its hint row, and SString_Info_Atual_Calibra never assigns a hint at
            ' index 0.
            For I = 0 To 17
                If I = 0 Then
                    C_Configura.Array_Info_Calibra_Visivel(I) = False
                Else
                    C_Configura.Array_Info_Calibra_Visivel(I) = True
                End If

            Next

            ' The copy-high-number button is shown for every group.
            For I = 0 To 17
                C_Configura.Array_BTN_Copia_Numero_Maior_Calibra_Visivel(I) = True
            Next
            ' Only groups 6, 7, 10 and 13 get the copy-middle button; these are the groups whose
            ' second slot (331, 336, 351, 366) carries a label. The other indices are not assigned
            ' here, so they keep whatever value the array already held.
            For I = 0 To 17
                Select Case I
                    Case 6, 7, 10, 13
                        C_Configura.Array_BTN_Copia_Numero_Meio_Calibra_Visivel(I) = True
                End Select
            Next

            ' Group 9 hides the copy-low button because its third slot, Conta_Litros_Menor (347),
            ' is labelled empty and hidden.
            For I = 0 To 17
                If I = 9 Then
                    C_Configura.Array_BTN_Copia_Numero_Menor_Calibra_Visivel(I) = False
                Else
                    C_Configura.Array_BTN_Copia_Numero_Menor_Calibra_Visivel(I) = True
                End If
            Next


        Catch ex As Exception
            ' On failure, any visibility flags not yet reached keep their earlier values.
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Writes the operator label for every integer configuration index and records C_Configura's
    ''' range markers: last integer 147, decimals 250..262, calibration 300..374. Labels contain
    ''' rules such as "(zero desabilita)", but they are text only; nothing in this module checks a
    ''' value against them.
    ''' </summary>
    Public Sub SString_Int_Config()
        Try

            ' Pre-fills every slot with "RESERVA". The gaps 148..249, 263..299 and 375 onward
            ' therefore show that word, and the labels below overwrite only their own slots.
            ' String_Int_Config must reach at least index 374.
            For I = 0 To C_Configura.String_Int_Config.Length - 1
                C_Configura.String_Int_Config(I) = "RESERVA"
            Next

            C_Configura.String_Int_Config(Numero_da_Maquina) = "Número Da Máquina"

            C_Configura.String_Int_Config(Medias_Analogicas) = "Médias Analógicas"
            C_Configura.String_Int_Config(BBA_Circ_Litros_Liga_Enche) = "BBA Circ. Litros Para Ligar (zero não liga)"
            C_Configura.String_Int_Config(BBA_Circ_T_Desliga_Apos_Molin) = "BBA Circ. Seg. Desliga Após Desligar Molinelos"
            C_Configura.String_Int_Config(BBA_Circ_Retardo_Reversao) = "BBA Circ. Seg. Retardo Reversão (Ini.TON/TOFF)"
            C_Configura.String_Int_Config(BBA_Circ_Passo_Potel) = "BBA Circ. Passo Potel"
            C_Configura.String_Int_Config(BBA_Circ_Ciclo_Potel) = "BBA Circ. ms Ciclo Potel"
            C_Configura.String_Int_Config(BBA_Circ_Rpm_Transferencia) = "BBA Circ. RPM Transferência"
            C_Configura.String_Int_Config(BBA_Circ_Rpm_Min) = "BBA Circ. RPM Mínimo"
            C_Configura.String_Int_Config(BBA_Circ_T_Retardo_Nivel_Minimo) = "BBA Circ. Segundos Retardo Nível Mínimo"
            C_Configura.String_Int_Config(BBA_Circ_Rpm_Nominal) = "BBA Circ. RPM Nonimal (zero desabilita)"
            C_Configura.String_Int_Config(BBA_Circ_ms_Ret_Saida_Ret_1) = "BBA Circ. ms Retardo DF/FD (Pistão R1)"
            ' The label asks that index 12 exceed index 11, but no code here compares the two
            ' values.
            C_Configura.String_Int_Config(BBA_Circ_ms_Ret_Saida_Ret_2) = "BBA Circ. ms Ret. Trans. DF/FD (Pistão R2) R2 > R1"
            C_Configura.String_Int_Config(BBA_Circ_rpm_Transicao_DF_FD_Circ) = "BBA Circ. RPM Trans. DF/FD Pistão (zero desabilita)"
            C_Configura.String_Int_Config(DF_T_Manual) = "Dentro-Fora Manual Segundos (TON)"
            C_Configura.String_Int_Config(FD_T_Manual) = "Fora-Dentro Manual Segundos (TOFF)"
            C_Configura.String_Int_Config(BBA_Circ_Retardo_Liga) = "BBA Circ. Seg. Retardo Liga"
            C_Configura.String_Int_Config(Peso_Minimo) = "Peso Mínimo"
            C_Configura.String_Int_Config(Peso_Maximo) = "Peso Máximo"
            C_Configura.String_Int_Config(Rel_Banho_Min) = "Relação Banho Mínimo"
            C_Configura.String_Int_Config(Rel_Banho_Max) = "Relação Banho Máximo"
            C_Configura.String_Int_Config(Ciclo_Potel_Molinelos) = "Molinelos ms Ciclo Potel"
            C_Configura.String_Int_Config(Passo_Potel_Molinelos) = "Molinelos Passo Potel"
            C_Configura.String_Int_Config(Molinelo_T_Liga_Apos_Bomba) = "Molinelos Seg. Retardo Liga Após BBA"
            C_Configura.String_Int_Config(Molinelo_T_Sensor_Enrosco) = "Molinelos Seg. Retardo Sensor Enrosco"
            C_Configura.String_Int_Config(Molinelo_Mpm_Maxima) = "Molinelos MPM Máxima"
            C_Configura.String_Int_Config(Molinelo_Mpm_Minima) = "Molinelos MPM Mínima"
            C_Configura.String_Int_Config(Molinelos_T_Rev_Enrosco) = "Molinelos Seg. Reversão Enrosco"
            C_Configura.String_Int_Config(Molinelos_MPM_Rev_Enrosco) = "Molinelos MPM Reversão"
            C_Configura.String_Int_Config(Molinelos_RPM_para_MPM_Max) = "Molinelos RPM P/ MPM Máx. (inversores na rede)"
            C_Configura.String_Int_Config(Molinelos_Na_Divisao) = "Molinelos Na Divisão"
            C_Configura.String_Int_Config(Busca_Costura_MPM) = "Busca Costura MPM"
            ' Long labels are joined with & across source lines. The result is one string with no
            ' line break, unlike the separator label that inserts Chr(13) & Chr(10).
            C_Configura.String_Int_Config(Cordas_Porcent_MPM_Erro) = "Cordas % Erro (zero desab.). " &
                                                                        "Estático<=15% Desliga E Alarme"
            C_Configura.String_Int_Config(Cordas_T_Alarme_Erro_MPM) = "Cordas Seg.Retardo Alarme Erro"
            C_Configura.String_Int_Config(Minutos_Ciclo_Maximo_Corda) = "Cordas Minutos Máximo Ciclo (zero desabilita)"
            C_Configura.String_Int_Config(Retardo_Alarme_Ciclo_Maximo_Corda) = "Cordas Seg. Retardo Alarme Ciclo Máximo"
            C_Configura.String_Int_Config(Roletes_Ciclo_seg) = "Roletes Segundos Ciclo. Parado desliga E Alarme"
            C_Configura.String_Int_Config(Roletes_Porcent_Desliga) = "Roletes % Desliga"
            C_Configura.String_Int_Config(Roletes_Porcent_Tolera) = "Roletes % Tolera (0 desab). " &
                                                                        "Dinânico, Hab., Desab. Estático"
            C_Configura.String_Int_Config(Roletes_TM_Max_Calculo) = "Roletes Segundos Cálculo"

            C_Configura.String_Int_Config(Rolete1_Perimetro_Milimetros) = "Rolete 1 Milimetros Perímetro"
            C_Configura.String_Int_Config(Rolete2_Perimetro_Milimetros) = "Rolete 2 Milimetros Perímetro"
            C_Configura.String_Int_Config(Rolete3_Perimetro_Milimetros) = "Rolete 3 Milimetros Perímetro"
            C_Configura.String_Int_Config(Rolete4_Perimetro_Milimetros) = "Rolete 4 Milimetros Perímetro"

            C_Configura.String_Int_Config(Nivel_Trabalho_Retardo) = "Nível Trabalho Seg. Retardo"

            C_Configura.String_Int_Config(Dosador_Com_Gerenciador_Ret_Alarme) = "Dosadores C/Gerenciador. Seg. Ret. " &
                                            "Alarme"
            C_Configura.String_Int_Config(Dosador_T_Descarga_Antes_Injetar_Dosar) = "Dosadores Seg. Descarga Antes de Injetar/Dosar"


            C_Configura.String_Int_Config(Dosagem_Pulsacao_ms) = "Dosagem Miliseg. Pulsação"
            C_Configura.String_Int_Config(Litros_Min_Alarme_Dosagem) = "Dosagem Litros Min. Libera Alarme"

            C_Configura.String_Int_Config(Dosador1_Litros_Maximo) = "Dosador 1 Litros Máximo"
            C_Configura.String_Int_Config(Dosador1_Litros_Circulacao) = "Dosador 1 Litros Circulação"
            C_Configura.String_Int_Config(Dosador1_T_Retorno_Seq_Lava) = "Dosador 1 Seq. Lavagem Seg. Retorno"
            C_Configura.String_Int_Config(Dosador1_T_Circula_Seq_Lava) = "Dosador 1 Seq. Lavagem Seg. Circula"
            C_Configura.String_Int_Config(Dosador1_T_Max_Injecao) = "Dosador 1 Seg. Máximo Injeção"
            ' The condition in parentheses is only display text and is not tested here.
            C_Configura.String_Int_Config(Dosador1_Zero_Litros) =
                                            "Dosador 1 Zero Litros (=200 Finaliza o passo)"
            C_Configura.String_Int_Config(Dosador1_T_Lava_Seq_Lava) = "Dosador 1 Seq. Lavagem Seg. Água Limpa"
            C_Configura.String_Int_Config(Dosador1_T_Descarga_Seq_Lava) = "Dosador 1 Seq. Lavagem Seg. Descarga " &
                                                                                    "(zero injeta)"
            C_Configura.String_Int_Config(Dosador1_T_Max_Enche) = "Dosador 1 Seg. Máximo Encher"
            C_Configura.String_Int_Config(Dosador1_T_Desl_Injecao) = "Dosador 1 Seg. Retardo Desliga Injeção"

            C_Configura.String_Int_Config(Dosador1_T_Ciclo_Dosagem) = "Dosador 1 Seg. Ciclo De Dosagem"
            C_Configura.String_Int_Config(Dosador1_T_Falha_Dosagem) = "Dosador 1 Seg. Falha Dosagem"
            C_Configura.String_Int_Config(Dosador1_Porcent_SP_Falha_Dosagem) = "Dosador 1 % SP Falha Dosagem"
            C_Configura.String_Int_Config(Dosador1_T_Alarme_Dosagem) = "Dosador 1 Seg. Ret. Alarme Falha Dosagem"

            C_Configura.String_Int_Config(Dosador1_Litros_Liga_Agitador) = "Dosador 1 Litros Liga Agitador (zero desabilita)"
            C_Configura.String_Int_Config(Dosador1_Altura_Cilindro_cm) = "Dosador 1 Centimetros Altura Cilindro"
            C_Configura.String_Int_Config(Dosador1_Diametro_Cilindro_cm) = "Dosador 1 Centimetros Diâmetro Cilindro"
            C_Configura.String_Int_Config(Dosador1_Altura_Cone_cm) = "Dosador 1 Centimetros Altura do Cone"
            C_Configura.String_Int_Config(Dosador1_Diametro_Menor_Cone_cm) = "Dosador 1 Centimetros Diâmetro " &
                                                                    "Menor do Cone"


            C_Configura.String_Int_Config(Dosador2_Litros_Maximo) = "Dosador 2 Litros Máximo"
            C_Configura.String_Int_Config(Dosador2_Litros_Circulacao) = "Dosador 2 Litros Circulação"
            C_Configura.String_Int_Config(Dosador2_T_Retorno_Seq_Lava) = "Dosador 2 Seq. Lavagem Seg. Retorno"
            C_Configura.String_Int_Config(Dosador2_T_Circula_Seq_Lava) = "Dosador 2 Seq. Lavagem Seg. Circula"
            C_Configura.String_Int_Config(Dosador2_T_Max_Injecao) = "Dosador 2 Seq. Máximo Injeção"
            C_Configura.String_Int_Config(Dosador2_Zero_Litros) =
                                            "Dosador 2 Zero Litros (=200 Finaliza o passo)"
            C_Configura.String_Int_Config(Dosador2_T_Lava_Seq_Lava) = "Dosador 2 Seq. Lavagem Seg. Água Limpa"
            C_Configura.String_Int_Config(Dosador2_T_Descarga_Seq_Lava) = "Dosador 2 Seq. Lavagem Seg. Descarga " &
                                                                            "(zero injeta)"
            C_Configura.String_Int_Config(Dosador2_T_Max_Enche) = "Dosador 2 Seq. Máximo Encher"
            C_Configura.String_Int_Config(Dosador2_T_Desl_Injecao) = "Dosador 2 Seg. Retardo Desliga Injeção"

            C_Configura.String_Int_Config(Dosador2_Litros_Liga_Agitador) =
                            "Dosador 2 Litros Liga Agitador (zero desabilita)"
            C_Configura.String_Int_Config(Dosador2_Altura_Cilindro_cm) = "Dosador 2 Centimetros Altura Cilindro"
            C_Configura.String_Int_Config(Dosador2_Diametro_Cilindro_cm) = "Dosador 2 Centimetros Diâmetro Cilindro"
            C_Configura.String_Int_Config(Dosador2_Altura_Cone_cm) = "Dosador 2 Centimetros Altura do Cone"
            C_Configura.String_Int_Config(Dosador2_Diametro_Menor_Cone_cm) = "Dosador 2 Centimetros Diâmetro " &
                                                                            "Menor do Cone"

            C_Configura.String_Int_Config(Maquina_Graus_K) = "Máquina Graus K Prop."
            C_Configura.String_Int_Config(Maquina_Graus_QP_Comp) = "Máquina Graus QP Comp."
            C_Configura.String_Int_Config(Maquina_Graus_Banda) = "Máquina Graus °C Banda"
            C_Configura.String_Int_Config(Maquina_Graus_PWM_Mili_Seg) = "Máquina Graus PWM Milisegundos"
            C_Configura.String_Int_Config(Maquina_Graus_Maior_Alarme) = "Máquina Graus °C Maior Alarme"
            C_Configura.String_Int_Config(Maquina_Graus_Menor_Alarme) = "Máquina Graus /C Menor Alarme"
            C_Configura.String_Int_Config(Maquina_Graus_Retardo_Alarme_Seg) = "Máquina Graus Seg. Ret. Aguardando " &
                                                                                    "Temperatura"
            C_Configura.String_Int_Config(Maquina_Graus_T_Sangria) = "Máquina Graus Seg. Tempo Sangria"
            ' The text in parentheses is part of the label only, and this module stores whatever
            ' value is entered.
            C_Configura.String_Int_Config(Maquina_Graus_Fecha_Respiro) =
                                            "Máquina Graus °C Fecha Respiro (Over Flow = 110)"

            C_Configura.String_Int_Config(Graus_Camisa_Resfriador) = "Camisa Resfriador °C Abre Valvula"
            C_Configura.String_Int_Config(Graus_Tolerancia_Pula_Passo) = "°C Tolerância Pula Passo"
            C_Configura.String_Int_Config(Graus_Libera_Dosagem) = "°C Libera Dosagem"
            C_Configura.String_Int_Config(Descarga_Graus_Libera) = "°C Libera Descarga"

            C_Configura.String_Int_Config(Enche_Maquina_T_Max) = "Enche Máquina Seg. Máximo"
            C_Configura.String_Int_Config(Enche_Maquina_Retardo_Desliga) = "Enche Máquina Seg. Ret. Desliga"

            C_Configura.String_Int_Config(Lav_Continua_T_Niv_Maximo) = "Lavagem Contínua Seg. Ret. Nivel Máximo"
            C_Configura.String_Int_Config(Lav_Continua_T_Falha) = "Lavagem Contínua Seg. Falha"
            C_Configura.String_Int_Config(Descarga_T_Max) = "Descarga Máquina Seg. Máximo"
            C_Configura.String_Int_Config(Descarga_T_Esgota) = "Descarga Máquina Seg. Esgotamento"

            C_Configura.String_Int_Config(Tq_Auxiliar_Graus_Histereze) = "TQ Auxiliar °C Histereze"
            C_Configura.String_Int_Config(Tq_Auxiliar_Graus_Banda) = "TQ Auxiliar °C Banda"
            C_Configura.String_Int_Config(Tq_Auxiliar_Graus_Max) = "TQ Auxiliar °C Máximo"

            C_Configura.String_Int_Config(Tq_Auxiliar_T_Max_Transf) = "TQ Auxiliar Seg. Max. Transferência"
            C_Configura.String_Int_Config(Tq_Auxiliar_T_Max_Enche) = "TQ Auxiliar Seg. Max. Encher"
            C_Configura.String_Int_Config(Tq_Auxiliar_Retardo_Desl_Enche) = "TQ Auxiliar Seg. Ret. Desliga Enche"

            C_Configura.String_Int_Config(Tq_Auxiliar_Cm_Nivel_1) = "TQ Auxiliar Centimetro Nível 1"
            C_Configura.String_Int_Config(Tq_Auxiliar_Cm_Nivel_2) = "TQ Auxiliar Centimetro Nível 2"
            C_Configura.String_Int_Config(Tq_Auxiliar_Cm_Nivel_3) = "TQ Auxiliar Centimetro Nível 3"
            C_Configura.String_Int_Config(Tq_Auxiliar_Cm_Nivel_4) = "TQ Auxiliar Centimetro Nível 4"
            C_Configura.String_Int_Config(Tq_Auxiliar_Cm_Nivel_5) = "TQ Auxiliar Centimetro Nível 5"
            C_Configura.String_Int_Config(Tq_Auxiliar_Cm_Nivel_6) = "TQ Auxiliar Centimetro Nível 6"
            C_Configura.String_Int_Config(Tq_Auxiliar_Cm_Nivel_7) = "TQ Auxiliar Centimetro Nível 7"
            C_Configura.String_Int_Config(Tq_Auxiliar_Cm_Nivel_8) = "TQ Auxiliar Centimetro Nível 8"

            C_Configura.String_Int_Config(Maquina_Cm_Nivel1) = "Máquina Centimetro Nível 1"
            C_Configura.String_Int_Config(Maquina_Cm_Nivel2) = "Máquina Centimetro Nível 2"
            C_Configura.String_Int_Config(Maquina_Cm_Nivel3) = "Máquina Centimetro Nível 3"
            C_Configura.String_Int_Config(Maquina_Cm_Nivel4) = "Máquina Centimetro Nível 4"
            C_Configura.String_Int_Config(Maquina_Cm_Nivel5) = "Máquina Centimetro Nível 5"
            C_Configura.String_Int_Config(Maquina_Cm_Nivel6) = "Máquina Centimetro Nível 6"
            C_Configura.String_Int_Config(Maquina_Cm_Nivel7) = "Máquina Centimetro Nível 7"
            C_Configura.String_Int_Config(Maquina_Cm_Nivel8) = "Máquina Centimetro Nível 8"
            C_Configura.String_Int_Config(Maquina_Cm_Nivel_Baixo_Alarme) = "Máquina Centimetro Nível Baixo Alarme"
            C_Configura.String_Int_Config(Ventilador_RPM_Nominal) = "Ventilador RPM Nominal"
            C_Configura.String_Int_Config(Ventilador_Porcent_Minima) = "Ventilador % Mínima"
            C_Configura.String_Int_Config(Enfrald1_Porcent_Molinelo) = "Enfraldador 1 % do Molinelo"
            C_Configura.String_Int_Config(Enfrald1_RPM_Nominal) = "Enfraldadores RPM Nominal"
            C_Configura.String_Int_Config(Enfrald2_Porcent_Molinelo) = "Enfraldador 2 % do Molinelo"
            C_Configura.String_Int_Config(Secador_RPM_Nominal) = "Secador RPM Nominal (zero desabilita)"
            C_Configura.String_Int_Config(Pressao_Baixa_Retardo_Alarme) = "Seg. Ret. Alarme kgf/cm² Baixa"
            C_Configura.String_Int_Config(Pressao_Max_Seguranca_Maquina) = "kgf/cm² Máxima Segurança Máquina"
            C_Configura.String_Int_Config(Presuriza_T_Max) = "Pressuriza Segundos Máximo"
            C_Configura.String_Int_Config(Pressao_Diferencial_Porcent_Congela_Maquina) = "% Pressão Diferencial Congela Máquina"
            C_Configura.String_Int_Config(Extracao_T_Alarme) = "Extração Seg. Alarme"
            C_Configura.String_Int_Config(Valvula_Nivel_Maquina_Tempo) = "Válvula Nível Máquina Segundos"
            C_Configura.String_Int_Config(T_Reativa_Buzina) = "Segundos Retona Buzina (zero desabilita)"
            C_Configura.String_Int_Config(GEF_Segundos_Desbloqueia) = "GEF Segundos Para Desbloquear Após Bloqueio"
            C_Configura.String_Int_Config(Bloq_Saidas_Prim_Scan_Seg) = "Seg. Bloqueia Saídas no Liga Maq. (zero desabilita)"

            C_Configura.String_Int_Config(PT100_Congelado_Alarme_Seg) = "Seg. PT100 Congelado Alarme (zero desabilita)"
            C_Configura.String_Int_Config(Segundos_Homogeneizando) = "Segundos Homogeneizando Temperatura"
            C_Configura.String_Int_Config(Segundos_Ret_Liga_Dosadora) = "Segundos Retardo Liga Bomba Dosadora"
            C_Configura.String_Int_Config(Enfraldador_Pneumatico_Segundos_Ligado) = "Enfraldador Pneumático Segundos Ligado"
            C_Configura.String_Int_Config(Enfraldador_Pneumatico_Segundos_Desligado) = "Enfraldador Pneumático Segundos Desligado"
            C_Configura.String_Int_Config(Vapor_Desligado_Volta_Sangria_Segundos) = "Vapor Desligado Volta Sangria Segundos (Zero desabilita)"

            C_Configura.String_Int_Config(Retardo_Pula_Passo) = "Retardo Pula Passo"
            ' The label states a 93 °C floor, but this module copies the value as is without
            ' applying it.
            C_Configura.String_Int_Config(Graus_Libera_Retorno) = "Temperatura Libera Retorno (Zero ou >= 93 vale " &
                                                                    "93 °C)"

            ' Marks 147 as the last integer index. An integer constant added past 147 would fall
            ' outside this range unless this line changes too.
            C_Configura.Ultima_Variavel_Inteira = Graus_Libera_Retorno


            ' The decimal range starts at 250, leaving 148..249 between the two ranges as
            ' "RESERVA".
            C_Configura.Primeira_Variavel_Decimal = Pressao_Maquina_SP_x10
            C_Configura.String_Int_Config(Pressao_Maquina_SP_x10) = "kgf/cm² De Trabalho, SP Da Máquina"
            C_Configura.String_Int_Config(Pressao_Abre_Respiro_Descarga_x10) = "kgf/cm² Abre Respiro Na Descarga"
            C_Configura.String_Int_Config(Pressao_Injecao_x10) = "kgf/cm² Injeta / Dosa (zero desabilita)"
            C_Configura.String_Int_Config(Const_Controle_Pressao_Malha_x10) = "Constante Controle Pressão Malha"
            C_Configura.String_Int_Config(Press_Libera_Descarga_x10) = "kgf/cm² Libera Descarga"
            C_Configura.String_Int_Config(Pressao_Dentro_Maxima_x10) = "kgf/cm² Dentro Máxima"
            C_Configura.String_Int_Config(Pressao_Fora_Maxima_x10) = "kgf/cm² Fora Máxima"
            C_Configura.String_Int_Config(Pressao_Descarga_Pressurizada_x10) = "kgf/cm² Descarga Pressurizada"
            C_Configura.String_Int_Config(Pressao_Extracao_x10) = "kgf/cm² Extração"
            C_Configura.String_Int_Config(Pressao_Hist_Desl_Pressuriza_Soma_x10) = "kgf/cm² + SP Desliga " &
                                                                                        "Pressurização (Liga < SP)"
            C_Configura.String_Int_Config(Pressao_Despressuriza_x10) = "kgf/cm² Liga Despressurização (Segurança)"

            C_Configura.String_Int_Config(BBA_Circ_Hist_Diferencial_x10) = "Kgf/cm² Histereze P/Controle Diferencial"
            ' The label's "Item 259" is the index of Pressao_Hist_Desl_Pressuriza_Soma_x10, so the
            ' two labels must be renumbered together.
            C_Configura.String_Int_Config(P_Hist_Liga_Despr_Soma_item_259_x10) =
                                                "Kgf/cm² + Item 259 + SP = Liga Despressurização " &
                                                "(Desliga no SP)"

            ' The decimal range ends at 262. A new decimal constant at 263 or above needs this
            ' marker moved.
            C_Configura.Ultima_Variavel_Decimal = P_Hist_Liga_Despr_Soma_item_259_x10


            ' The calibration range starts at 300, leaving 263..299 unlabelled between the decimal
            ' and calibration ranges.
            C_Configura.Primeira_Variavel_Calibracao = Maquina_Graus_Numero_Maior

            ' Every PT100 group gets the same five labels. The middle slot's "" is what
            ' SCampos_Visiveis checks for when it hides that slot.
            C_Configura.String_Int_Config(Maquina_Graus_Numero_Maior) = "Número Maior"
            C_Configura.String_Int_Config(Maquina_Graus_Numero_Meio) = ""
            C_Configura.String_Int_Config(Maquina_Graus_Numero_Menor) = "Número Menor"
            C_Configura.String_Int_Config(Maquina_Graus_Maior) = "°C Maior"
            C_Configura.String_Int_Config(Maquina_Graus_Menor) = "°C Menor"

            C_Configura.String_Int_Config(Dosador1_Graus_Numero_Maior) = "Número Maior"
            C_Configura.String_Int_Config(Dosador1_Graus_Numero_Meio) = ""
            C_Configura.String_Int_Config(Dosador1_Graus_Numero_Menor) = "Número Menor"
            C_Configura.String_Int_Config(Dosador1_Graus_Maior) = "°C Maior"
            C_Configura.String_Int_Config(Dosador1_Graus_Menor) = "°C Menor"

            C_Configura.String_Int_Config(Dosador2_Graus_Numero_Maior) = "Número Maior"
            C_Configura.String_Int_Config(Dosador2_Graus_Numero_Meio) = ""
            C_Configura.String_Int_Config(Dosador2_Graus_Numero_Menor) = "Número Menor"
            C_Configura.String_Int_Config(Dosador2_Graus_Maior) = "°C Maior"
            C_Configura.String_Int_Config(Dosador2_Graus_Menor) = "°C Menor"


            C_Configura.String_Int_Config(Resfria_Graus_Numero_Maior) = "Número Maior"
            C_Configura.String_Int_Config(Resfria_Graus_Numero_Meio) = ""
            C_Configura.String_Int_Config(Resfria_Graus_Numero_Menor) = "Número Menor"
            C_Configura.String_Int_Config(Resfria_Graus_Maior) = "°C Maior"
            C_Configura.String_Int_Config(Resfria_Graus_Menor) = "°C Menor"

            C_Configura.String_Int_Config(Secador_Graus_Numero_Maior) = "Número Maior"
            C_Configura.String_Int_Config(Secador_Graus_Numero_Meio) = ""
            C_Configura.String_Int_Config(Secador_Graus_Numero_Menor) = "Número Menor"
            C_Configura.String_Int_Config(Secador_Graus_Maior) = "°C Maior"
            C_Configura.String_Int_Config(Secador_Graus_Menor) = "°C Menor"

            C_Configura.String_Int_Config(TQ_Auxiliar_Graus_Numero_Maior) = "Número Maior"
            C_Configura.String_Int_Config(TQ_Auxiliar_Graus_Numero_Meio) = ""
            C_Configura.String_Int_Config(TQ_Auxiliar_Graus_Numero_Menor) = "Número Menor"
            C_Configura.String_Int_Config(TQ_Auxiliar_Graus_Maior) = "°C Maior"
            C_Configura.String_Int_Config(TQ_Auxiliar_Graus_Menor) = "°C Menor"

            ' The level groups use three raw numbers and leave their two last slots empty, unlike
            ' the PT100 groups, which use two numbers and two degree values.
            C_Configura.String_Int_Config(Dosador1_Nivel_Numero_Tanque_Cheio) = "Número Tanque Cheio"
            C_Configura.String_Int_Config(Dosador1_Nivel_Numero_Cone_Cheio) = "Número Cone Cheio"
            C_Configura.String_Int_Config(Dosador1_Nivel_Numero_Tanque_Vazio) = "Número Tanque Vazio"
            C_Configura.String_Int_Config(Dosador1_Nivel_Valor_Maior) = ""
            C_Configura.String_Int_Config(Dosador1_Nivel_Valor_Menor) = ""

            C_Configura.String_Int_Config(Dosador2_Nivel_Numero_Tanque_Cheio) = "Número Tanque Cheio"
            C_Configura.String_Int_Config(Dosador2_Nivel_Numero_Cone_Cheio) = "Número Cone Cheio"
            C_Configura.String_Int_Config(Dosador2_Nivel_Numero_Tanque_Vazio) = "Número Tanque Vazio"
            C_Configura.String_Int_Config(Dosador2_Nivel_Valor_Maior) = ""
            C_Configura.String_Int_Config(Dosador2_Nivel_Valor_Menor) = ""

            C_Configura.String_Int_Config(Maquina_Pressao_Numero_Maior) = "Número Maior"
            C_Configura.String_Int_Config(Maquina_Pressao_Numero_Meio) = ""
            C_Configura.String_Int_Config(Maquina_Pressao_Numero_Menor) = "Número Menor"
            C_Configura.String_Int_Config(Maquina_Pressao_Maior) = "kgf/cm² Maior"
            C_Configura.String_Int_Config(Maquina_Pressao_Menor) = "kgf/cm² Menor"

            ' Group 9 labels only its first slot and its last two; 346 and 347 get "" and are
            ' hidden.
            C_Configura.String_Int_Config(Conta_Litros_NumerO) = "Litros Número"
            C_Configura.String_Int_Config(Conta_Litros_Meio) = ""
            C_Configura.String_Int_Config(Conta_Litros_Menor) = ""
            C_Configura.String_Int_Config(Conta_Litros_Litros) = "Litros_Cálculo"
            C_Configura.String_Int_Config(Maquina_Litros_Maximo) = "Litros Máximo"

            ' Group 10's three level settings come before its number slots, which get "" here.
            C_Configura.String_Int_Config(Malha_Analog_Niv_Max) = "NÍVEL MÁXIMO"
            C_Configura.String_Int_Config(Malha_Analog_Niv_Trabalho) = "NÍVEL TRABALHO"
            C_Configura.String_Int_Config(Malha_Analog_Niv_Min) = "NÍVEL MÍNIMO"
            C_Configura.String_Int_Config(Malha_Analog_Niv_Numero_Meio) = ""
            C_Configura.String_Int_Config(Malha_Analog_Niv_Numero_Menor) = ""

            C_Configura.String_Int_Config(Pressao_Dentro_Num_Maior) = "Número Maior"
            C_Configura.String_Int_Config(Pressao_Dentro_Num_Meio) = ""
            C_Configura.String_Int_Config(Pressao_Dentro_Num_Menor) = "Número Menor"
            C_Configura.String_Int_Config(Pressao_Dentro_Maior) = "kgf/cm² Maior"
            C_Configura.String_Int_Config(Pressao_Dentro_Menor) = "kgf/cm² Menor"

            C_Configura.String_Int_Config(Pressao_Fora_Num_Maior) = "Número Maior"
            C_Configura.String_Int_Config(Pressao_Fora_Num_Meio) = ""
            C_Configura.String_Int_Config(Pressao_Fora_Num_Menor) = "Número Menor"
            C_Configura.String_Int_Config(Pressao_Fora_Maior) = "kgf/cm² Maior"
            C_Configura.String_Int_Config(Pressao_Fora_Menor) = "kgf/cm² Menor"

            C_Configura.String_Int_Config(Fio_Nivel_Numero_Maior) = "Número Maior"
            ' This middle slot keeps a real label, so it is not in SCampos_Visiveis' hidden list.
            C_Configura.String_Int_Config(Fio_Nivel_Cm_Zero) = "cm Zero"
            C_Configura.String_Int_Config(Fio_Nivel_Numero_Menor) = "Número Menor"
            C_Configura.String_Int_Config(Fio_Nivel_Cm_Maior) = "cm Maior"
            C_Configura.String_Int_Config(Fio_Nivel_Cm_Menor) = "cm Menor"

            C_Configura.String_Int_Config(Tq_Auxiliar_Nivel_Numero_Maior) = "Número Maior"
            C_Configura.String_Int_Config(Tq_Auxiliar_Nivel_Numero_Meio) = ""
            C_Configura.String_Int_Config(Tq_Auxiliar_Nivel_Numero_Menor) = "Número Menor"
            C_Configura.String_Int_Config(Tq_Auxiliar_Nivel_Cm_Maior) = "cm Maior"
            C_Configura.String_Int_Config(Tq_Auxiliar_Nivel_Cm_Menor) = "cm Menor"


            ' 374 is the last calibration slot, and 375..400 stay "RESERVA".
            C_Configura.Ultima_Variavel_Calibracao = Tq_Auxiliar_Nivel_Cm_Menor

        Catch ex As Exception
            ' A failure here leaves every label after the failing line as "RESERVA".
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Fills the option lists and labels for the string configuration values. String_Combo_Itens
    ''' holds each list as one semicolon-separated string, so "0;1;2;3;4" yields five options.
    ''' Indices without a list keep "0".
    ''' </summary>
    Public Sub SString_Combo_Varchar_Config()
        Try
            ' The "0" default marks the indices with no option list, which are the ones
            ' SCampos_Visiveis leaves visible as free text.
            For I = 0 To C_Configura.String_Combo_Itens.Length - 1
                C_Configura.String_Combo_Itens(I) = "0"
            Next

            ' Options appear in the order of the string: Tipo_De_Maquina offers "Malha" first,
            ' then "Fio".
            C_Configura.String_Combo_Itens(Tipo_De_Maquina) = "Malha;Fio"
            ' Nine driver names. Whatever string is stored at this index is what
            ' STraz_Config_Do_Padrao later assigns to C_PLC_Driver.PLC_Driver.
            C_Configura.String_Combo_Itens(PLC_Driver) = "TWIDO;M218;M221;M238;M241;M258;S7-1200;LOGO;Altus-XP3x"
            C_Configura.String_Combo_Itens(Maquina_Aguas_Entrada) = "0;1;2;3;4"
            C_Configura.String_Combo_Itens(Maquina_Aguas_Descarga) = "0;1;2;3;4"
            C_Configura.String_Combo_Itens(Quant_Niveis_Fixos) = "0;1;2;3;4"
            C_Configura.String_Combo_Itens(Sensores_Tampa) = "0;1;2;3;4"
            C_Configura.String_Combo_Itens(Cordas_Quantidade) = "0;1;2;3;4"
            C_Configura.String_Combo_Itens(Molinelos_Quantidade) = "0;1;2;3;4"
            C_Configura.String_Combo_Itens(Roletes_Quant_Sensores) = "0;1;2;3;4"
            C_Configura.String_Combo_Itens(Divisao_Quant) = "0;1;2;3;4;5"
            ' Both separators use the same four choices, so nothing here stops them from holding
            ' the same character.
            C_Configura.String_Combo_Itens(Cod_Barras_Separador1) = "};£;&;@"
            C_Configura.String_Combo_Itens(Cod_Barras_Separador2) = "};£;&;@"
            C_Configura.String_Combo_Itens(Idioma) = "Portugues;Español;English"

            ' Labels are pre-filled with "RESERVA", so string indices 21 and up show that word.
            For I = 0 To C_Configura.String_Varchar_Config.Length - 1
                C_Configura.String_Varchar_Config(I) = "RESERVA"
            Next


            C_Configura.String_Varchar_Config(Tipo_De_Maquina) = "Tipo De Máquina"
            C_Configura.String_Varchar_Config(PLC_IP) = "PLC IP"
            C_Configura.String_Varchar_Config(PLC_Driver) = "PLC DRIVER"
            C_Configura.String_Varchar_Config(IP_Interface_Cozinha_CDS) = "IP do Servidor"
            C_Configura.String_Varchar_Config(Maquina_Aguas_Entrada) = "Máquina Águas De Entrada"
            C_Configura.String_Varchar_Config(Maquina_Aguas_Descarga) = "Máquina Águas De Descarga"
            C_Configura.String_Varchar_Config(Quant_Niveis_Fixos) = "Níveis Fixos da Máquina"
            C_Configura.String_Varchar_Config(Sensores_Tampa) = "Sensores De Tampa"
            C_Configura.String_Varchar_Config(Cordas_Quantidade) = "Quantidade de cordas"
            C_Configura.String_Varchar_Config(Molinelos_Quantidade) = "Quantidade de Molinelos"
            C_Configura.String_Varchar_Config(Roletes_Quant_Sensores) = "Roletes Sensores Em Cada Um " &
                                            "(zero desabilita)"
            C_Configura.String_Varchar_Config(Divisao_Quant) = "Divisão Quantidade"
            C_Configura.String_Varchar_Config(TXT_Div_0) = "Texto 0 Divisão"
            C_Configura.String_Varchar_Config(TXT_Div_1) = "Texto 1 Divisão"
            C_Configura.String_Varchar_Config(TXT_Div_2) = "Texto 2 Divisões"
            C_Configura.String_Varchar_Config(TXT_Div_3) = "Texto 3 Divisões"
            C_Configura.String_Varchar_Config(TXT_Div_4) = "Texto 4 Divisões"
            C_Configura.String_Varchar_Config(TXT_Div_5) = "Texto 5 Divisões"
            ' Chr(13) & Chr(10) puts a line break inside this label, and the second line gives the
            ' expected layout using "}".
            C_Configura.String_Varchar_Config(Cod_Barras_Separador1) = "Separador Código De Barras Partida " &
                                                                                Chr(13) & Chr(10) &
                                                                        " Extrutura: PARTIDA}MAQUINA}PROGRAMA"
            C_Configura.String_Varchar_Config(Cod_Barras_Separador2) = "Separador Código De Barras Programa"
            C_Configura.String_Varchar_Config(Idioma) = "Idioma"

            ' Marks 20 (Idioma) as the last string index in use.
            C_Configura.Ultima_Variavel_Combo_Varchar = Idioma


        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Writes the operator labels for flag indices 0..44, with every other slot left as "RESERVA".
    ''' Unlike the integer and string routines, it records no range marker in C_Configura.
    ''' </summary>
    Public Sub SString_Boole_Config()
        Try
            ' The pre-fill covers the whole of String_Boole_Config, so it must have at least 45
            ' slots for the labels below.
            For I = 0 To C_Configura.String_Boole_Config.Length - 1
                C_Configura.String_Boole_Config(I) = "RESERVA"
            Next

            C_Configura.String_Boole_Config(BBA_Circ_Liga_Apos_Enche_Maquina) = "Liga Bomba Após Enche Máquina"
            C_Configura.String_Boole_Config(BBA_Circ_Permite_Alterar_Vel_Automatico) =
                                            "Permite Alterar Velocidade No Automático"
            C_Configura.String_Boole_Config(BBA_Circ_Turbo) = "Bomba Turbo"
            C_Configura.String_Boole_Config(Liga_Molinelos_Apos_Enche_Maquina) =
                                            "Liga Molinélos Após Enche Máquina"
            C_Configura.String_Boole_Config(Sensor_Enrosco_NA) = "Sensor De Enrosco NA"
            C_Configura.String_Boole_Config(Tem_Molinelo_Externo) = "Molinelo Externo"
            C_Configura.String_Boole_Config(Jato_Duplo) = "Jato Duplo"
            C_Configura.String_Boole_Config(Tem_Sensor_Agua_No_Jato) = "Sensor Agua No Jato"
            C_Configura.String_Boole_Config(Alarme_Recirculo_Elimina) = "Elimina Alarme De Recírculo"
            C_Configura.String_Boole_Config(Esta_No_Supervisorio) = "Está no Supervisório"

            C_Configura.String_Boole_Config(Tem_Bomba_Injetora) = "Bomba Injetora"
            C_Configura.String_Boole_Config(Descarga_Dosadores_Com_Bomba_Valvula) = "Descarga Dosadores Com Bomba e 1 Válvula"
            C_Configura.String_Boole_Config(Dosagem_Dosador_2_Para_Dosador_1) = "Dosador 2 Dosa No Dosador 1"
            C_Configura.String_Boole_Config(Injeta_No_Enche_Maquina) = "Injeta No Enche Máquina"
            C_Configura.String_Boole_Config(Completa_Nivel_Automatico) = "Completa Nível Tanquinho Automático"
            C_Configura.String_Boole_Config(Tem_Cirulacao_Dosador) = "Tem Circulação"

            C_Configura.String_Boole_Config(Retorno_Com_Bomba) = "Retorno Com Bomba"
            C_Configura.String_Boole_Config(Tq_Exp_Nivel_Trabalho) = "Tanque De Expansão Com Nível De Trabalho"
            C_Configura.String_Boole_Config(Tem_Resfria_Com_Transbordo) = "Resfria Com Transbordo"
            C_Configura.String_Boole_Config(Resfria_Com_Transbordo_Sem_Trocador) = "Resfria Com Transbordo Sem Trocador"
            C_Configura.String_Boole_Config(Sangria_Com_Vapor) = "Sangria Com Vapor"
            C_Configura.String_Boole_Config(Tq_Auxiliar_Agitador) = "Agitador No Tanque Auxiliar"
            C_Configura.String_Boole_Config(Maquina_Para_Tanque) = "Máquina Para Tanque Auxiliar"
            C_Configura.String_Boole_Config(Descarga_Tq_Auxiliar) = "Tanque Auxiliar Tem Válvula De Descarga"
            C_Configura.String_Boole_Config(Tq_Auxiliar_Transferencia_DF) = "Tanque Auxiliar Transfere / Enche - Dentro/Fora"
            C_Configura.String_Boole_Config(Operador_Programas) = "Operador E Programas"
            C_Configura.String_Boole_Config(Tem_Bomba_Hidraulica_Tampa) = "Tem Bomba Hidráulica Na Tampa"
            C_Configura.String_Boole_Config(Divisao_Esquerda) = "Divisão Esquerda"
            C_Configura.String_Boole_Config(Tem_Porta_Amostra) = "Tem Porta Amostra"
            C_Configura.String_Boole_Config(Iluminacao) = "Iluminação"
            C_Configura.String_Boole_Config(Cod_Barras_Partida_Habilita) = "Usa Código De Barras Na Partida"

            C_Configura.String_Boole_Config(Tem_WAPI) = "WAPI"
            C_Configura.String_Boole_Config(Cozinha_CDS) = "Cozinha CDS"
            C_Configura.String_Boole_Config(Tem_Bridador) = "BridaDor"

            C_Configura.String_Boole_Config(Fila_Aquece) = "Fila De Aquecimento"
            C_Configura.String_Boole_Config(Fila_Descarga) = "Fila De Descarga"
            C_Configura.String_Boole_Config(Fila_Enche) = "Fila De Enche Máquina"
            C_Configura.String_Boole_Config(Fila_Resfria) = "Fila De Resfriamento"

            C_Configura.String_Boole_Config(Botao_Abre_Fecha_Tampa) = "Tem Botão Abre Fecha Tampa"
            C_Configura.String_Boole_Config(Liga_Agua1_Na_Falha_Enche) = "Liga Água 1 Na Falha Enchimento"
            C_Configura.String_Boole_Config(Lava_Continua_RBanho) = "Lavagem Continua por Relação de Banho. Litros Prog = RBanho"

            C_Configura.String_Boole_Config(Sensores_Enrosco_Roletes) = "Sensores de enrosco dos molinélos são os roletes"

            C_Configura.String_Boole_Config(Registra_Historicos) = "Registra Históricos"
            C_Configura.String_Boole_Config(Descarga_Com_Bomba_Ligada) = "Descarga com Bomba ligada"
            C_Configura.String_Boole_Config(Registra_Inicio_Fim_Partida) = "Registra Início e Fim da Partida na Supervisão"

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Writes the group title for each calibration group number. Groups 15 and up keep "RESERVA".
    ''' </summary>
    Public Sub SString_GRBOX_Calibra()
        Try
            For I = 0 To C_Configura.String_GRBOX_Calibra.Length - 1
                C_Configura.String_GRBOX_Calibra(I) = "RESERVA"
            Next

            ' These indices are the Calibracao_* group numbers, from 0 (Calibracao_PT100_Maquina)
            ' to 14 (Calibracao_Tq_Auxiliar_Nivel).
            C_Configura.String_GRBOX_Calibra(0) = "PT100 MÁQUINA"
            C_Configura.String_GRBOX_Calibra(1) = "PT100 DOSADOR 1"
            C_Configura.String_GRBOX_Calibra(2) = "PT100 DOSADOR 2"
            C_Configura.String_GRBOX_Calibra(3) = "PT100 RESFRIAMENTO"
            C_Configura.String_GRBOX_Calibra(4) = "PT100 SECADOR"
            C_Configura.String_GRBOX_Calibra(5) = "PT100 TANQUE AUXILIAR"
            C_Configura.String_GRBOX_Calibra(6) = "NÍVEL DOSADOR 1"
            C_Configura.String_GRBOX_Calibra(7) = "NÍVEL DOSADOR 2"
            C_Configura.String_GRBOX_Calibra(8) = "PRESSÃO MÁQUINA"
            C_Configura.String_GRBOX_Calibra(9) = "CONTA LITROS"
            C_Configura.String_GRBOX_Calibra(10) = "NÍVEL ANALÓGICO MALHA"
            C_Configura.String_GRBOX_Calibra(11) = "FIO PRESSÃO DENTRO"
            C_Configura.String_GRBOX_Calibra(12) = "FIO PRESSÃO FORA"
            C_Configura.String_GRBOX_Calibra(13) = "FIO NÍVEL ANALÓGICO"
            C_Configura.String_GRBOX_Calibra(14) = "NÍVEL TANQUE AUXILIAR"


        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Every calibration group gets the same current-number caption, across the full length of the
    ''' array.
    ''' </summary>
    Public Sub SString_Numero_Atual_Calibra()
        Try
            For I = 0 To C_Configura.String_Numero_Atual_Calibra.Length - 1
                C_Configura.String_Numero_Atual_Calibra(I) = "NUMERO ATUAL"
            Next


        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub


    ''' <summary>
    ''' Writes each group's current-value caption, matched to the unit its calibration values use.
    ''' </summary>
    Public Sub SString_Valor_Atual_Calibra()
        Try
            For I = 0 To C_Configura.String_Valor_Atual_Calibra.Length - 1
                C_Configura.String_Valor_Atual_Calibra(I) = "RESERVA"
            Next

            ' Groups 0..5 are the six PT100 groups, so they share the degrees caption.
            For I = 0 To 5
                C_Configura.String_Valor_Atual_Calibra(I) = "GRAUS ATUAL"
            Next

            C_Configura.String_Valor_Atual_Calibra(6) = "LITROS ATUAL"
            C_Configura.String_Valor_Atual_Calibra(7) = "LITROS ATUAL"
            C_Configura.String_Valor_Atual_Calibra(8) = "kgf/cm² ATUAL"
            C_Configura.String_Valor_Atual_Calibra(9) = "LITROS ATUAL"
            ' Group 10 gets an empty caption, and SCampos_Visiveis hides that row.
            C_Configura.String_Valor_Atual_Calibra(10) = ""
            C_Configura.String_Valor_Atual_Calibra(11) = "kgf/cm² ATUAL"
            C_Configura.String_Valor_Atual_Calibra(12) = "kgf/cm² ATUAL"
            C_Configura.String_Valor_Atual_Calibra(13) = "cm ATUAL"
            C_Configura.String_Valor_Atual_Calibra(14) = "cm ATUAL"

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Sets the hint text for groups 1..17. Index 0 is left as it was, and SCampos_Visiveis hides
    ''' group 0's hint.
    ''' </summary>
    Public Sub SString_Info_Atual_Calibra()
        Try

            ' Hint 1 is built in three appends separated by CR LF, giving three lines for the
            ' ranges <= 0, above 0 and below 10, and >= 10.
            C_Configura.String_Info_Calibra(1) = "<= 0 Sem Vapor" & Chr(13) & Chr(10)
            C_Configura.String_Info_Calibra(1) += "> 0 < 10 Mostra Botão" & Chr(13) & Chr(10)
            C_Configura.String_Info_Calibra(1) += ">= 10 Habilita Controle"

            C_Configura.String_Info_Calibra(2) = "Zero Desabilita"
            C_Configura.String_Info_Calibra(3) = "Zero Desabilita"
            C_Configura.String_Info_Calibra(4) = "Zero Desabilita"
            C_Configura.String_Info_Calibra(5) = "Zero Desabilita"
            ' Group 6 is the only group whose zero hint differs from "Zero Desabilita".
            C_Configura.String_Info_Calibra(6) = "Zero Tem Eletrodo"
            C_Configura.String_Info_Calibra(7) = "Zero Desabilita"
            C_Configura.String_Info_Calibra(8) = "Zero Desabilita"
            C_Configura.String_Info_Calibra(9) = "Zero Desabilita"
            C_Configura.String_Info_Calibra(10) = "Zero Desabilita"
            C_Configura.String_Info_Calibra(11) = "Zero Desabilita"
            C_Configura.String_Info_Calibra(12) = "Zero Desabilita"
            C_Configura.String_Info_Calibra(13) = "Zero Desabilita"
            C_Configura.String_Info_Calibra(14) = "Zero Desabilita"

            ' Reserve groups 15..17 get a hint even though no calibration labels or values exist
            ' for them in Config_Int.
            C_Configura.String_Info_Calibra(15) = "Reserva"
            C_Configura.String_Info_Calibra(16) = "Reserva"
            C_Configura.String_Info_Calibra(17) = "Reserva"


        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

End Module

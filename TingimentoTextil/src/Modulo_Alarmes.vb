' Names the index of each alarm in the shared Alarme and Alarme_Selo arrays and declares those
' arrays. Index n here is the same n used by the message table in C_Alarmes, where each text
' starts with that number. Code that detects a condition writes True to Alarme at its constant.
' C_Alarmes copies it into Alarme_Selo as a latch, builds the operator text and sounds the horn.
' Only indexes 0 to 103 are named, while the arrays run to 200.
Option Strict On

Module Modulo_Alarmes

    ''' <summary>
    ''' One seam-search alarm per rope, 0 to 3; indexes 4 to 6 follow in the same block.
    ''' </summary>
    Public Const Alarme_Busca_Costura1 As Integer = 0
    Public Const Alarme_Busca_Costura2 As Integer = 1
    Public Const Alarme_Busca_Costura3 As Integer = 2
    Public Const Alarme_Busca_Costura4 As Integer = 3
    Public Const Alarme_Dosa_Injeta_Molinelo_Desligado As Integer = 4
    Public Const Alarme_Enfraldador1_Falha As Integer = 5
    Public Const Alarme_Enfraldador2_Falha As Integer = 6

    ''' <summary>
    ''' Interleaved pairs per molinelo: the odd index is entanglement and the next even one is the
    ''' trip, so molinelo 3 uses 11 and 12.
    ''' </summary>
    Public Const Alarme_Enrosco_Corda_1 As Integer = 7
    Public Const Alarme_Falha_Molinelo1 As Integer = 8
    Public Const Alarme_Enrosco_Corda_2 As Integer = 9
    Public Const Alarme_Falha_Molinelo2 As Integer = 10
    Public Const Alarme_Enrosco_Corda_3 As Integer = 11
    Public Const Alarme_Falha_Molinelo3 As Integer = 12
    Public Const Alarme_Enrosco_Corda_4 As Integer = 13
    Public Const Alarme_Falha_Molinelo4 As Integer = 14

    ''' <summary>
    ''' Rope slipping, one per molinelo, consecutive from 15 to 18.
    ''' </summary>
    Public Const Alarme_Corda_Escorrega_Molinelo1 As Integer = 15
    Public Const Alarme_Corda_Escorrega_Molinelo2 As Integer = 16
    Public Const Alarme_Corda_Escorrega_Molinelo3 As Integer = 17
    Public Const Alarme_Corda_Escorrega_Molinelo4 As Integer = 18

    Public Const Alarme_Ventilador_Falha As Integer = 19
    Public Const Alarme_BBA_Desl_Ciclo_Ligado As Integer = 20

    Public Const Alarme_Press_Dif_Alta As Integer = 21
    ''' <summary>
    ''' Extraction waits on this alarm being acknowledged, as its message text tells the operator.
    ''' </summary>
    Public Const Alarme_Extracao_Autorizar As Integer = 22
    Public Const Alarme_Extracao_Impedida As Integer = 23
    Public Const Alarme_Extracao_Falhou As Integer = 24
    Public Const Alarme_Fio_Niv_Baixo_Ciclo_Ligado As Integer = 25
    Public Const Alarme_Press_Dentro_Alta As Integer = 26

    Public Const Alarme_Press_Dif_Baixa As Integer = 27
    Public Const Alarme_Press_Fora_Alta As Integer = 28
    Public Const Alarme_Press_Max As Integer = 29
    Public Const Alarme_Press_Fora_Baixa As Integer = 30

    Public Const Alarme_Niv_Analog_Fio_Falha As Integer = 31

    Public Const Alarme_Tq_Aux_Transf_Press As Integer = 32
    Public Const Alarme_Tq_Aux_Transf_Graus As Integer = 33

    Public Const Alarme_Tq_Aux_Transf_Graus_Alto As Integer = 34
    Public Const Alarme_Tq_Aux_Transf_T_Esgotado As Integer = 35

    Public Const Alarme_Trava_Filtro As Integer = 36

    Public Const Alarme_PT100_Maquina_Falha As Integer = 37
    Public Const Alarme_Recirculo_Graus_Alto As Integer = 38

    Public Const Alarme_Press_Sensor_Falha As Integer = 39
    Public Const Alarme_Pressuriza_TMax As Integer = 40

    Public Const Alarme_BBA_Dosadora_Falha As Integer = 41
    Public Const Alarme_BBA_Circulacao_Falha As Integer = 42
    Public Const Alarme_Descarga_Falha As Integer = 43
    Public Const Alarme_Descarga_Respiro_Fechado As Integer = 44
    Public Const Alarme_Descarga_Graus_Alto As Integer = 45
    Public Const Alarme_Enche_Maquina_Niv_Max As Integer = 46
    Public Const Alarme_Enche_Maquina_Falha As Integer = 47
    Public Const Alarme_Enche_Maquina_Respiro_Fechado As Integer = 48
    ''' <summary>
    ''' C_Alarmes writes this entry from the inverse of ED_PROJETO(0), and index 53 from the inverse
    ''' of ED_PROJETO(1), on every call.
    ''' </summary>
    Public Const Alarme_Emergencia As Integer = 49

    Public Const Alarme_Dosa_Injeta_BBA_Desligada As Integer = 50
    Public Const Alarme_Lava_Continua_Falha As Integer = 51
    Public Const Alarme_Lava_Continua_Respiro_Fechado As Integer = 52

    Public Const Alarme_Pressostato As Integer = 53
    Public Const Alarme_Tampa_Aberta As Integer = 54
    Public Const Alarme_BBA_Hidraulica_Falha As Integer = 55


    ''' <summary>
    ''' Dosing alarms come in two blocks of nine with a fixed offset: the same fault of dosador 2 is
    ''' the dosador 1 index plus 9, for example 58 and 67.
    ''' </summary>
    Public Const Dosador1_Vol_Zero_Dosando As Integer = 56
    Public Const Dosador1_T_Max_Encher As Integer = 57
    Public Const Dosador1_Dosagem_Falha As Integer = 58
    Public Const Dosador1_Injecao_Falha As Integer = 59
    Public Const Dosador1_Seq_Lava_Falha As Integer = 60
    Public Const Dosador1_Retorno_Graus_Alto As Integer = 61
    Public Const Dosador1_Sensor_Volume_Falha As Integer = 62

    Public Const Dosador1_Dosa_Vazio As Integer = 63
    Public Const Dosador1_Injeta_Vazio As Integer = 64

    Public Const Dosador2_Vol_Zero_Dosando As Integer = 65
    Public Const Dosador2_T_Max_Encher As Integer = 66
    Public Const Dosador2_Dosagem_Falha As Integer = 67
    Public Const Dosador2_Injecao_Falha As Integer = 68
    Public Const Dosador2_Seq_Lava_Falha As Integer = 69
    Public Const Dosador2_Retorno_Graus_Alto As Integer = 70
    Public Const Dosador2_Sensor_Volume_Falha As Integer = 71

    Public Const Dosador2_Dosa_Vazio As Integer = 72
    Public Const Dosador2_Injeta_Vazio As Integer = 73

    Public Const Alarme_Press_Fora_Diferente As Integer = 74

    Public Const Alarme_Secador_PT100_Falha As Integer = 75
    Public Const Alarme_Secador_Fim_Secagem As Integer = 76
    Public Const Alarme_Secador_Inversor_Falha As Integer = 77
    ''' <summary>
    ''' Rope entanglement for molinelos 1 to 4 uses the even indexes 78, 80, 82 and 84, interleaved
    ''' with unrelated alarms.
    ''' </summary>
    Public Const Alarme_Corda_Enrosca_Molinelo1 As Integer = 78
    Public Const Alarme_Dosa_Injeta_Graus_Alto As Integer = 79
    Public Const Alarme_Corda_Enrosca_Molinelo2 As Integer = 80
    ''' <summary>
    ''' 81, 83, 89, 91, 93 and 94 are operator prompts. C_Alarmes.Buzina clears all latches when one
    ''' of them is latched while its panel is hidden, or, for 93, while intervention is off.
    ''' </summary>
    Public Const Alarme_Tq_Aux_autorizacao As Integer = 81
    Public Const Alarme_Corda_Enrosca_Molinelo3 As Integer = 82
    Public Const Alarme_Recirculo As Integer = 83
    Public Const Alarme_Corda_Enrosca_Molinelo4 As Integer = 84
    Public Const Alarme_Porta_Amostra_Tampa As Integer = 85

    Public Const Dosador1_Modo_Indef As Integer = 86
    Public Const Dosador2_Modo_Indef As Integer = 87
    Public Const Dosador1_Retorno_Maq_Vazia As Integer = 88
    Public Const Dosador1_Preparacao As Integer = 89
    Public Const Dosador_1_Alarme_Autoriza As Integer = 90
    Public Const Dosador2_Preparacao As Integer = 91
    Public Const Dosador_2_Alarme_Autoriza As Integer = 92
    Public Const Alarme_Intervencao As Integer = 93
    Public Const Alarme_VAI_PARA_PASSO As Integer = 94
    Public Const Alarme_Primeiro_Scan As Integer = 95
    Public Const Alarme_Enche_Maquina_Graus_Alto As Integer = 96
    Public Const Dosador1_Pede_Produto As Integer = 97

    ''' <summary>
    ''' C_Alarmes.Buzina drops this latch as soon as the cycle leaves pause.
    ''' </summary>
    Public Const Alarme_Ciclo_Pausado As Integer = 98

    ''' <summary>
    ''' The message texts at 99 and 100 are matched by index, not by these names.
    ''' </summary>
    Public Const Alarme_FD As Integer = 99
    Public Const Alarme_DF As Integer = 100

    Public Const Alarme_Lava_Continua_Graus_Alto As Integer = 101
    Public Const Alarme_Ciclo_Bba_Circ_Desligada As Integer = 102
    Public Const Alarme_Ciclo_Bba_Press_Desligada As Integer = 103

    ''' <summary>
    ''' Raw alarm conditions, 201 entries (0 to 200); any True entry is latched into Alarme_Selo on
    ''' each SMensagens pass.
    ''' </summary>
    Public Alarme(200) As Boolean
    ''' <summary>
    ''' Latched copy: it stays True after the Alarme entry drops, until C_Alarmes.Buzina clears it.
    ''' The alarm text and horn are driven from these latches.
    ''' </summary>
    Public Alarme_Selo(200) As Boolean

End Module

' Two procedures manage the machine's operation state held in PUBLICA. SReseta_Operacoes clears
' the operation flags listed in it and sets the water step counters back to 1.
' SAtualiza_Tela_Config_Operacoes reads every row of tboperacoes and matches each row by its
' Descricao text. It copies the row's Ativo value onto the matching checkbox of
' FRM_Config_Operacoes and, for some rows, into PUBLICA.OPERA_Tem_... availability flags and
' Pressoes.Respiro_Por_Operacao. Those availability flags are reset to False first, so only active
' rows found in the table switch them on.
Option Strict Off
Option Explicit On
Imports Tingimento_Textil.Modulo_Principal
Imports Tingimento_Textil.Modulo_Banco
Imports System
Imports System.IO.Ports
Imports System.Runtime
Imports System.Security
Partial Public Class C_Nome_das_Operacoes

    ''' <summary>
    ''' Clears the listed flags, which marks these operations as not running, so nothing left over
    ''' from an earlier run stays set when the next one begins.
    ''' </summary>
    Sub SReseta_Operacoes()

        PUBLICA.OPERACAO_Enche_Maquina = False
        PUBLICA.OPERACAO_Descarga = False
        PUBLICA.OPERACAO_Extracao = False
        PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece = False
        PUBLICA.OPERACAO_Graus_Por_Tempo_Resfria = False
        PUBLICA.OPERACAO_Resfria_Tempo_Bool = False
        PUBLICA.OPERACAO_Gradiente = False
        PUBLICA.OPERACAO_Aquecer = False
        PUBLICA.OPERACAO_Resfriar = False
        PUBLICA.OPERACAO_Patamar = False
        PUBLICA.OPERACAO_Lavagem_Continua_Por_Tempo = False
        PUBLICA.OPERACAO_Lavagem_Continua_Por_Litros = False
        PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = False
        PUBLICA.OPERACAO_Dosador_1_Dosagem = False
        PUBLICA.Cirulacao_Na_Dosagem_Prog = False
        PUBLICA.OPERACAO_Dosador_1_Injecao = False
        PUBLICA.OPERACAO_Dosador_1_Recirculo = False
        PUBLICA.OPERACAO_Dosador_2_Dosagem = False
        PUBLICA.OPERACAO_Dosador_2_Injecao = False
        PUBLICA.OPERACAO_Dosador_2_Recirculo = False
        PUBLICA.OPERACAO_Velocidade_Molinelo_Interno = False
        PUBLICA.OPERACAO_VAI_PARA_PASSO = False
        PUBLICA.OPERACAO_Carrega_Partida = False
        PUBLICA.OPERACAO_Abre_Respiro = False
        PUBLICA.OPERACAO_Fecha_Respiro = False
        PUBLICA.OPERACAO_BuscaCostura = False
        PUBLICA.OPERACAO_Rpm_Bomba_Circulacao = False
        PUBLICA.OPERACAO_Lava_Teto = False
        PUBLICA.OPERACAO_Tq_Auxiliar_Transfere_Dosador_1_Ou_2 = False

        ' Sets the water-inlet, drain and continuous-wash inlet/outlet step counters back to 1, so
        ' each sequence starts again from that value instead of where a previous one stopped.
        PUBLICA.PASSO_Aguas_De_Entrada = 1
        PUBLICA.PASSO_Aguas_De_Descarga = 1
        PUBLICA.PASSO_Aguas_De_Lavagem_Continua_Entrada = 1
        PUBLICA.PASSO_Aguas_De_Lavagem_Continua_Saída = 1

        ' Cleared together with the operation flags so this memory does not carry into the next
        ' operation.
        PUBLICA.Memoria_Resfriamento_Com_Transbordo = False

    End Sub

    ''' <summary>
    ''' Loads the enabled/disabled setting of each configurable operation from the database into the
    ''' configuration screen and into the runtime availability flags.
    ''' </summary>
    Sub SAtualiza_Tela_Config_Operacoes()
        Dim TBase As New ADODB.Recordset
        ' Availability flags are forced to False before reading. A row that is absent or inactive
        ' leaves its flag False rather than keeping a value from an earlier call. The checkboxes
        ' are not reset here, so a checkbox whose row is missing keeps its current state.
        Pressoes.Respiro_Por_Operacao = False
        PUBLICA.OPERA_Tem_Tq_Auxiliar = False
        PUBLICA.OPERA_Tem_Enche_Maquina = False
        PUBLICA.OPERA_Tem_Lava_Continua = False
        PUBLICA.OPERA_Tem_Lava_Teto = False
        PUBLICA.OPERA_Tem_Busca_Costura = False
        PUBLICA.OPERA_Tq_Auxiliar_Transfere_Dosadores = False
        ' These locals start as False. Both wash modes are collected before one combined flag is
        ' set after the loop.
        Dim Lava_Continua_Volume As Boolean
        Dim Lava_Continua_Tempo As Boolean
        ' Passa Todos os Dados Gravados no Banco de Dados ____________________________________________________________
        Try
            ' Reads all rows in one pass. Row order does not matter: each Case writes only its own
            ' controls, and the respiro flag is combined with Or.
            Sql = "SELECT * FROM tboperacoes"
            TBase.Open(Sql, BD_Tint.oConn)
            ' A conversion error on any Ativo value jumps to the empty Catch. The rows not yet
            ' read are then left unapplied, and the lava-continua flag below is not set.
            Do While Not TBase.EOF
                ' Descricao must equal one of these literals exactly. A row whose text matches no
                ' Case is skipped without any effect.
                Select Case TBase.Fields("Descricao").Value
                    Case "DENTRO-FORA/FORA-DENTRO"
                        ' With Option Strict Off, the field's Value is converted implicitly to
                        ' Boolean when assigned to Checked and to the PUBLICA flags.
                        FRM_Config_Operacoes.Chbox_DF_FD.Checked = TBase.Fields("Ativo").Value
                    Case "LIMPEZA DE TETO"
                        FRM_Config_Operacoes.Chbox_Limpeza_Teto.Checked = TBase.Fields("Ativo").Value
                        ' Only a few rows, such as this one, also drive a PUBLICA.OPERA_Tem_ flag.
                        ' The others affect only the screen.
                        PUBLICA.OPERA_Tem_Lava_Teto = TBase.Fields("Ativo").Value
                    Case "LAVAGEM CONTINUA TEMPO"
                        FRM_Config_Operacoes.Chbox_Lava_Cont_Tempo.Checked = TBase.Fields("Ativo").Value
                        Lava_Continua_Tempo = TBase.Fields("Ativo").Value
                    Case "LAVAGEM CONTINUA VOLUME"
                        FRM_Config_Operacoes.Chbox_Lava_Cont_Volume.Checked = TBase.Fields("Ativo").Value
                        Lava_Continua_Volume = TBase.Fields("Ativo").Value
                    Case "EXTRACAO"
                        FRM_Config_Operacoes.Chbox_Extracao.Checked = TBase.Fields("Ativo").Value
                    Case "VELOCIDADE MOLINELOS INT."
                        FRM_Config_Operacoes.Chbox_Vel_Molinelos.Checked = TBase.Fields("Ativo").Value
                    Case "BUSCA COSTURA"
                        FRM_Config_Operacoes.Chbox_Busca_Costura.Checked = TBase.Fields("Ativo").Value
                        PUBLICA.OPERA_Tem_Busca_Costura = TBase.Fields("Ativo").Value
                    Case "ENCHE MAQUINA"
                        FRM_Config_Operacoes.Chbox_Enche_Maquina.Checked = TBase.Fields("Ativo").Value
                        PUBLICA.OPERA_Tem_Enche_Maquina = TBase.Fields("Ativo").Value
                    Case "VELOCIDADE BOMBA CIRCULACAO"
                        FRM_Config_Operacoes.Chbox_Vel_Bomba.Checked = TBase.Fields("Ativo").Value
                    Case "VAI_PARA_PASSO"
                        FRM_Config_Operacoes.Chbox_VAI_PARA_PASSO.Checked = TBase.Fields("Ativo").Value
                    Case "DESCARGA MAQUINA"
                        FRM_Config_Operacoes.Chbox_Descarga_Maquina.Checked = TBase.Fields("Ativo").Value
                    Case "CARREGA PARTIDA"
                        FRM_Config_Operacoes.Chbox_Carrega_Partida.Checked = TBase.Fields("Ativo").Value
                    Case "ABRE RESPIRO"
                        FRM_Config_Operacoes.Chbox_Abre_Respiro.Checked = TBase.Fields("Ativo").Value
                        ' ABRE RESPIRO and FECHA RESPIRO both write this flag. It is on when
                        ' either of the two rows is active, whatever their order in the recordset.
                        Pressoes.Respiro_Por_Operacao = Pressoes.Respiro_Por_Operacao Or CBool(TBase.Fields("Ativo").Value)
                    Case "FECHA RESPIRO"
                        FRM_Config_Operacoes.Chbox_Fecha_Respiro.Checked = TBase.Fields("Ativo").Value
                        Pressoes.Respiro_Por_Operacao = Pressoes.Respiro_Por_Operacao Or CBool(TBase.Fields("Ativo").Value)
                    Case "TANQUE AUXILIAR PARA A MAQUINA"
                        FRM_Config_Operacoes.Chbox_Tq_Auxil_P_Maquina.Checked = TBase.Fields("Ativo").Value
                        ' The tank-auxiliary availability flag comes only from this row. The later
                        ' "ENCHE"/"AQUECE TANQUE AUXILIAR" rows update their checkboxes but not
                        ' this flag.
                        PUBLICA.OPERA_Tem_Tq_Auxiliar = TBase.Fields("Ativo").Value
                    Case "TRANSFERENCIA DOSADOR 1 OU 2 PARA TANQUE AUXILIAR"
                        FRM_Config_Operacoes.Chbox_Transf_Dosadores_P_Maquina.Checked = TBase.Fields("Ativo").Value
                        ' Sets whether transfers from dosers 1 or 2 to the auxiliary tank are
                        ' available. It is independent of OPERA_Tem_Tq_Auxiliar set above.
                        PUBLICA.OPERA_Tq_Auxiliar_Transfere_Dosadores = TBase.Fields("Ativo").Value
                    Case "ENCHE TANQUE AUXILIAR"
                        FRM_Config_Operacoes.Chbox_Prepara_Tq_Auxiliar.Checked = TBase.Fields("Ativo").Value
                    Case "AQUECE TANQUE AUXILIAR"
                        FRM_Config_Operacoes.Chbox_Aquece_Tq_Auxiliar.Checked = TBase.Fields("Ativo").Value
                    Case "AQUECIMENTO DIRETO"
                        FRM_Config_Operacoes.Chbox_Aquece_Direto.Checked = TBase.Fields("Ativo").Value
                    Case "PATAMAR"
                        FRM_Config_Operacoes.Chbox_Patamar.Checked = TBase.Fields("Ativo").Value
                    Case "GRADIENTE"
                        FRM_Config_Operacoes.Chbox_Gradiente.Checked = TBase.Fields("Ativo").Value
                    Case "GRAUS POR TEMPO AQUECE"
                        FRM_Config_Operacoes.Chbox_GPT_Aquece.Checked = TBase.Fields("Ativo").Value
                    Case "RESFRIAMENTO DIRETO"
                        FRM_Config_Operacoes.Chbox_Resfria_Direto.Checked = TBase.Fields("Ativo").Value
                    Case "GRAUS POR TEMPO RESFRIA"
                        FRM_Config_Operacoes.Chbox_GPT_Resfria.Checked = TBase.Fields("Ativo").Value
                    Case "INJEÇÃO DOSADOR 1"
                        FRM_Config_Operacoes.Chbox_Injecao_Dosador1.Checked = TBase.Fields("Ativo").Value
                    Case "DOSAGEM DOSADOR 1"
                        FRM_Config_Operacoes.Chbox_Dosagem_Dosador1.Checked = TBase.Fields("Ativo").Value
                    Case "ENCHE DOSADOR 1 RETORNO"
                        FRM_Config_Operacoes.Chbox_Retorno_Dosador1.Checked = TBase.Fields("Ativo").Value
                    Case "ENCHE DOSADOR 1 AGUA FRIA"
                        FRM_Config_Operacoes.Chbox_Agua_Fria_Dosador1.Checked = TBase.Fields("Ativo").Value
                    Case "RECIRCULO DOSADOR 1"
                        FRM_Config_Operacoes.Chbox_Recirculo_Dosador1.Checked = TBase.Fields("Ativo").Value
                    Case "INJEÇÃO DOSADOR 2"
                        FRM_Config_Operacoes.Chbox_Injecao_Dosador2.Checked = TBase.Fields("Ativo").Value
                    Case "DOSAGEM DOSADOR 2"
                        FRM_Config_Operacoes.Chbox_Dosagem_Dosador2.Checked = TBase.Fields("Ativo").Value
                    Case "ENCHE DOSADOR 2 RETORNO"
                        FRM_Config_Operacoes.Chbox_Retorno_Dosador2.Checked = TBase.Fields("Ativo").Value
                    Case "ENCHE DOSADOR 2 AGUA FRIA"
                        FRM_Config_Operacoes.Chbox_Agua_Fria_Dosador2.Checked = TBase.Fields("Ativo").Value
                    Case "RECIRCULO DOSADOR 2"
                        FRM_Config_Operacoes.Chbox_Recirculo_Dosador2.Checked = TBase.Fields("Ativo").Value
                End Select
                ' Advancing the cursor is what lets the loop reach EOF; without it the same row
                ' would be processed forever.
                TBase.MoveNext()
            Loop
            ' Continuous wash counts as available if either mode is active. For example, Tempo
            ' True and Volume False gives True, and both False gives False.
            PUBLICA.OPERA_Tem_Lava_Continua = Lava_Continua_Tempo Or Lava_Continua_Volume
        Catch
        Finally
            ' The recordset is closed only if it was opened. If Open itself failed, the state is
            ' still closed and Close is not called.
            If TBase.State <> ADODB.ObjectStateEnum.adStateClosed Then TBase.Close()
        End Try
    End Sub

End Class

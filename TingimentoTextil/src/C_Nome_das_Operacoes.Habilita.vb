' Saves the checkbox states of the operations configuration form to the tboperacoes table,
' switching each listed operation on or off as the user chose. The whole UPDATE is built as text
' in Sql and then run once through the BD_Tint connection. Because nothing runs until the end,
' every row changes in a single command.
Partial Public Class C_Nome_das_Operacoes

    Sub SHabilita_Operacoes()
        'DESATIVA, OU ATIVA OPERAÇÕES FICAM VISIVEIS NAS RECEITAS////////////////////////////////////////////////
        Sql = "UPDATE tboperacoes SET Ativo = Case"
        ' Each When pairs one exact Descricao text with one checkbox. Joining a Boolean with &
        ' gives the text True or False, so a ticked box turns this branch into "Then True". The
        ' description must match the stored text character for character, or that row falls
        ' through to ELSE and keeps its old value.
        Sql &= " When Descricao='DENTRO-FORA/FORA-DENTRO' Then " & FRM_Config_Operacoes.Chbox_DF_FD.Checked
        Sql &= " When Descricao='LIMPEZA DE TETO' Then " & FRM_Config_Operacoes.Chbox_Limpeza_Teto.Checked
        Sql &= " When Descricao='LAVAGEM CONTINUA TEMPO' Then " & FRM_Config_Operacoes.Chbox_Lava_Cont_Tempo.Checked
        Sql &= " When Descricao='EXTRACAO' Then " & FRM_Config_Operacoes.Chbox_Extracao.Checked
        Sql &= " When Descricao='VELOCIDADE MOLINELOS INT.' Then " & FRM_Config_Operacoes.Chbox_Vel_Molinelos.Checked
        Sql &= " When Descricao='LAVAGEM CONTINUA VOLUME' Then " & FRM_Config_Operacoes.Chbox_Lava_Cont_Volume.Checked
        Sql &= " When Descricao='BUSCA COSTURA' Then " & FRM_Config_Operacoes.Chbox_Busca_Costura.Checked
        Sql &= " When Descricao='ENCHE MAQUINA' Then " & FRM_Config_Operacoes.Chbox_Enche_Maquina.Checked
        Sql &= " When Descricao='VELOCIDADE BOMBA CIRCULACAO' Then " & FRM_Config_Operacoes.Chbox_Vel_Bomba.Checked
        Sql &= " When Descricao='VAI_PARA_PASSO' Then " & FRM_Config_Operacoes.Chbox_VAI_PARA_PASSO.Checked
        Sql &= " When Descricao='DESCARGA MAQUINA' Then " & FRM_Config_Operacoes.Chbox_Descarga_Maquina.Checked
        Sql &= " When Descricao='CARREGA PARTIDA' Then " & FRM_Config_Operacoes.Chbox_Carrega_Partida.Checked
        Sql &= " When Descricao='ABRE RESPIRO' Then " & FRM_Config_Operacoes.Chbox_Abre_Respiro.Checked
        Sql &= " When Descricao='FECHA RESPIRO' Then " & FRM_Config_Operacoes.Chbox_Fecha_Respiro.Checked
        Sql &= " When Descricao='TANQUE AUXILIAR PARA A MAQUINA' Then " & FRM_Config_Operacoes.Chbox_Tq_Auxil_P_Maquina.Checked
        Sql &= " When Descricao='TRANSFERENCIA DOSADOR 1 OU 2 PARA TANQUE AUXILIAR' Then " & FRM_Config_Operacoes.Chbox_Transf_Dosadores_P_Maquina.Checked
        ' This description and the next one's checkbox names differ in wording (ENCHE vs Prepara,
        ' AQUECE vs Aquece). The link between a row and its control rests only on the pairing
        ' written in each line, not on any naming pattern.
        Sql &= " When Descricao='ENCHE TANQUE AUXILIAR' Then " & FRM_Config_Operacoes.Chbox_Prepara_Tq_Auxiliar.Checked
        Sql &= " When Descricao='AQUECE TANQUE AUXILIAR' Then " & FRM_Config_Operacoes.Chbox_Aquece_Tq_Auxiliar.Checked
        Sql &= " When Descricao='AQUECIMENTO DIRETO' Then " & FRM_Config_Operacoes.Chbox_Aquece_Direto.Checked
        Sql &= " When Descricao='PATAMAR' Then " & FRM_Config_Operacoes.Chbox_Patamar.Checked
        Sql &= " When Descricao='GRADIENTE' Then " & FRM_Config_Operacoes.Chbox_Gradiente.Checked
        Sql &= " When Descricao='GRAUS POR TEMPO AQUECE' Then " & FRM_Config_Operacoes.Chbox_GPT_Aquece.Checked
        Sql &= " When Descricao='RESFRIAMENTO DIRETO' Then " & FRM_Config_Operacoes.Chbox_Resfria_Direto.Checked
        Sql &= " When Descricao='GRAUS POR TEMPO RESFRIA' Then " & FRM_Config_Operacoes.Chbox_GPT_Resfria.Checked
        ' The accented letters in INJEÇÃO are part of the text being matched. An unaccented
        ' spelling here or in the table would leave that row unchanged.
        Sql &= " When Descricao='INJEÇÃO DOSADOR 1' Then " & FRM_Config_Operacoes.Chbox_Injecao_Dosador1.Checked
        Sql &= " When Descricao='DOSAGEM DOSADOR 1' Then " & FRM_Config_Operacoes.Chbox_Dosagem_Dosador1.Checked
        Sql &= " When Descricao='ENCHE DOSADOR 1 RETORNO' Then " & FRM_Config_Operacoes.Chbox_Retorno_Dosador1.Checked
        Sql &= " When Descricao='ENCHE DOSADOR 1 AGUA FRIA' Then " & FRM_Config_Operacoes.Chbox_Agua_Fria_Dosador1.Checked
        Sql &= " When Descricao='RECIRCULO DOSADOR 1' Then " & FRM_Config_Operacoes.Chbox_Recirculo_Dosador1.Checked
        Sql &= " When Descricao='INJEÇÃO DOSADOR 2' Then " & FRM_Config_Operacoes.Chbox_Injecao_Dosador2.Checked
        Sql &= " When Descricao='DOSAGEM DOSADOR 2' Then " & FRM_Config_Operacoes.Chbox_Dosagem_Dosador2.Checked
        Sql &= " When Descricao='ENCHE DOSADOR 2 RETORNO' Then " & FRM_Config_Operacoes.Chbox_Retorno_Dosador2.Checked
        Sql &= " When Descricao='ENCHE DOSADOR 2 AGUA FRIA' Then " & FRM_Config_Operacoes.Chbox_Agua_Fria_Dosador2.Checked
        Sql &= " When Descricao='RECIRCULO DOSADOR 2' Then " & FRM_Config_Operacoes.Chbox_Recirculo_Dosador2.Checked
        ' ELSE Ativo writes each row's current value back onto itself. The statement has no WHERE
        ' clause and touches every row, but operations not named above keep their setting.
        Sql &= " ELSE Ativo End"
        ' This single call is the only write. A new operation needs its own When line placed
        ' before the ELSE line.
        BD_Tint.oConn.Execute(Sql)
    End Sub

End Class

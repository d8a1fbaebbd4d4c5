Public Class C_Bomba_Agua

    Public Sub SBomba_Agua()

        ' The pump runs while the machine fill or the auxiliary tank fill valve is requested.
        If PUBLICA.Liga_Enche_Maquina = True Or PUBLICA.Tq_Auxiliar_Valvula_Enche = True Then
            SD_PROJETO(122) = True
        Else
            SD_PROJETO(122) = False
        End If

        '---------------------------------------------------------------------------------------------------------. QUANDO ALGUM SELO CORRENTE NÃO OK - BOMBA NÃO LIGA
        If Alarme_Selo(49) = True Then '. ERRO NA CORRENTE DO SELO DA BOMBA DE AGUA
            ' This check comes after the request so a seal-current alarm always keeps the pump
            ' off.
            SD_PROJETO(122) = False
        End If

    End Sub

End Class

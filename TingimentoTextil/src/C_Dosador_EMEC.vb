' Turns output 123 on once per dosing-tank fill operation while Dosador_EMEC_Dosar is set, and
' turns it off again once input 60 reads true.
Imports Padrao
Public Class C_Dosador_EMEC
    Public Dosador_EMEC_Dosar As Boolean
    Private Memoria_Dosou As Boolean

    Public Sub SDosador_EMEC()

        ' A value of 200 or more here forces the output off and skips everything below.
        If C_S_Digitais.SD_PRG(123) >= 200 Then
            SD_PROJETO(123) = False
            Exit Sub
        End If

        If PUBLICA.OPERACAO_Dosador_1_Enche_Agua_Fria = True Or PUBLICA.OPERACAO_Dosador_1_Enche_Retorno = True Then
            ' Memoria_Dosou makes this fire only once; it re-arms when neither fill operation is
            ' active.
            If Dosador_EMEC_Dosar = True And Memoria_Dosou = False Then
                SD_PROJETO(123) = True
                Memoria_Dosou = True
            End If
        Else
            Memoria_Dosou = False
        End If

        If SD_PROJETO(123) = True And ED_PROJETO(60) = True Then
            SD_PROJETO(123) = False
        End If

    End Sub

End Class

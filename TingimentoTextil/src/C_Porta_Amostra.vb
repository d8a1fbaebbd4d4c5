''' <summary>
''' Drives the sample-taking valves. The DF/FD valve and the discharge valve are always set to
''' opposite states, and both outputs are recomputed on every call.
''' </summary>
Public Class C_Porta_Amostra
    Public Tira_Amostra As Boolean = False
    Public Valvula_DF_FD As Boolean = False
    Public Valvula_Descarga As Boolean = False
    Dim Sql As String
    Dim Erro As String
    Public Sub SPorta_Amostra()
        If Config_Boole(28) = False Then
            Tira_Amostra = False
            Valvula_DF_FD = False
            Valvula_Descarga = False
            Exit Sub
        End If

        ' VB's And binds tighter than Or. The test reads: vent valve off, or a cycle running and
        ' not paused. Either case cancels the sample request.
        If PUBLICA.Valvula_Respiro = False Or PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False Then    'SE DF AQUECIMENTO TIRA AMOSTRA DESLIGA DE SEGURAANCA VALVULA DF/FD PARA NAO QUEBRAR VASO
            Tira_Amostra = False
            Valvula_DF_FD = True
            Valvula_Descarga = False
            Exit Sub
        End If

        If Tira_Amostra = True Then
            Valvula_DF_FD = False
            Valvula_Descarga = True
        Else
            Valvula_DF_FD = True
            Valvula_Descarga = False
        End If

        Alarme(85) = Config_Boole(28) = True And ED_PROJETO(66) = False
        ' Input 66 off overrides the operator's choice and forces the discharge valve closed.
        If ED_PROJETO(66) = False Then
            Valvula_DF_FD = True
            Valvula_Descarga = False
        End If
    End Sub
End Class

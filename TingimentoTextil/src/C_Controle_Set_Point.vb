''' <summary>
''' Holds the machine temperature set point in PUBLICA.Maquina_Graus_Set_Point and is meant to be
''' called repeatedly. After the first scan it waits until its delay counter reaches 5 seconds.
''' While the cycle is paused it freezes the set point at the current temperature. Otherwise it
''' copies the target of the active heating or cooling operation, taking the first match in a fixed
''' priority, or forces zero when no temperature operation is active. It always rounds the result to
''' one decimal. The ramp target it copies for a gradient comes from C_Gradiente.
''' </summary>
Public Class C_Controle_Set_Point
    Dim lcont_Retardo_Tem_Energia As New Padrao.FB_Contador(False)
    Dim Memoria_SP_Zero, Memoria_SP_Pausa As Boolean
    Public Zera_Set_Point As Boolean
    Dim Sql, Erro As String

    Public Sub SControle_Set_Point()


        ' The delay counter only starts once the first scan has passed, so every call returns
        ' early until it reports at least 5 seconds.
        If Not PUBLICA.Primeiro_Scan Then
            lcont_Retardo_Tem_Energia.Iniciar()
        End If

        If lcont_Retardo_Tem_Energia.Segundos < 5 Then Exit Sub
        lcont_Retardo_Tem_Energia.Parar()

        ' This fires on the first call in pause only, so the set point is frozen once at the
        ' current temperature and not overwritten while the pause lasts.
        If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA And Not Memoria_SP_Pausa Then
            Memoria_SP_Pausa = True
            PUBLICA.Maquina_Graus_Set_Point = PUBLICA.Maquina_Graus_Atual
        End If
        If Not PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Then Memoria_SP_Pausa = False
        If Memoria_SP_Pausa Then
            Exit Sub
        End If


        ' Any one of these operations keeps the set point live; with none of them active the set
        ' point is forced to zero.
        If PUBLICA.OPERACAO_Aquecer Or PUBLICA.OPERACAO_Enche_Maquina Or PUBLICA.OPERACAO_Gradiente Or PUBLICA.OPERACAO_Patamar Or PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece Or PUBLICA.OPERACAO_Resfriar Or PUBLICA.OPERACAO_Graus_Por_Tempo_Resfria Or PUBLICA.OPERACAO_Resfria_Tempo_Bool Then
            Zera_Set_Point = False
        Else
            Zera_Set_Point = True
        End If

        If Zera_Set_Point Then
            PUBLICA.Maquina_Graus_Set_Point = 0
            Memoria_SP_Zero = True
        Else

            ' When several operation flags are true at once, the first branch wins: gradient, then
            ' the two degrees-per-time ramps, then direct heat, direct cool, and plateau.
            If PUBLICA.OPERACAO_Gradiente Then
                PUBLICA.Maquina_Graus_Set_Point = PUBLICA.Operacao_Gradiente_SP
                Memoria_SP_Zero = False

            ElseIf PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece Then
                PUBLICA.Maquina_Graus_Set_Point = PUBLICA.Operacao_Graus_Por_Tempo_Aquece_SP
                Memoria_SP_Zero = False

            ElseIf PUBLICA.OPERACAO_Graus_Por_Tempo_Resfria Then
                PUBLICA.Maquina_Graus_Set_Point = PUBLICA.Operacao_Graus_Por_Tempo_Resfria_SP
                Memoria_SP_Zero = False

            ElseIf PUBLICA.OPERACAO_Aquecer Then
                PUBLICA.Maquina_Graus_Set_Point = PUBLICA.Operacao_Aquece_Direto_Graus
                Memoria_SP_Zero = False

            ElseIf PUBLICA.OPERACAO_Resfriar Then
                PUBLICA.Maquina_Graus_Set_Point = PUBLICA.Operacao_Resfria_Direto_Graus
                Memoria_SP_Zero = False

            ElseIf PUBLICA.OPERACAO_Patamar Then
                PUBLICA.Maquina_Graus_Set_Point = PUBLICA.Operacao_Patamar_SP
                Memoria_SP_Zero = False

            Else
                ' This branch is reached only when Enche_Maquina or Resfria_Tempo_Bool is the
                ' active operation. The set point then keeps its last value, unless the previous
                ' decision was a zero, in which case it stays at zero.
                If Memoria_SP_Zero Then
                    PUBLICA.Maquina_Graus_Set_Point = 0
                End If
            End If
        End If
        ' Rounds to one decimal, for example 72.46 becomes 72.5.
        PUBLICA.Maquina_Graus_Set_Point = Math.Round(PUBLICA.Maquina_Graus_Set_Point, 1)
    End Sub


End Class

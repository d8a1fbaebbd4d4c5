' Applies a pending time advance to whichever timed operation is active: plateau, heating at
' degrees per time, or cooling at degrees per time. SARP hands that operation's total time, its
' elapsed-minutes counter and its change flag to SSoma. SSoma applies V_Avanco once, only after
' Passo_ARP_Confirma has been set.
Imports ADODB
Imports ADODB.RecordsetClass

Public Class C_ARP
    Dim Sql, Erro As String
    Public Passo_ARP_Confirma As Boolean
    Public V_Avanco, VMAX, VMIN As Integer
    Public Sub SARP()
        If PUBLICA.OPERACAO_Patamar = True Then
            SSoma(Passo_ARP_Confirma, PUBLICA.Operacao_Patamar_Tempo, PUBLICA.Tempo_Decorrido_Patamar, V_Avanco, Patamar.PValor_ARP)
        ElseIf PUBLICA.OPERACAO_Graus_Por_Tempo_Aquece = True Then
            SSoma(Passo_ARP_Confirma, PUBLICA.Operacao_Graus_Por_Tempo_Aquece_Tempo, Graus_Por_Tempo_Aquece.AT_Minutos_Decorridos, V_Avanco, Graus_Por_Tempo_Aquece.ATValor_ARP)
        ElseIf PUBLICA.OPERACAO_Graus_Por_Tempo_Resfria = True Then
            SSoma(Passo_ARP_Confirma, PUBLICA.Operacao_Graus_Por_Tempo_Resfria_Tempo, Graus_Por_Tempo_Resfria.RT_Minutos_Decorridos, V_Avanco, Graus_Por_Tempo_Resfria.RTValor_ARP)
        End If

    End Sub
    ''' <summary>
    ''' Limits the advance so elapsed minutes stay between 0 and Minutes_Final. With final 30 and
    ''' elapsed 10, VMAX is 20 and VMIN is -10. An advance of 25 becomes 20 (elapsed 30), and an
    ''' advance of -15 becomes -10 (elapsed 0). VMAX and VMIN are refreshed even when nothing is
    ''' confirmed. Clearing Confirma at the end stops the same advance being added on the next call.
    ''' </summary>
    Private Sub SSoma(ByRef Confirma As Boolean, ByVal Minutos_Final As Integer, ByRef Minutos_Decorridos As Integer, ByRef Val_Avanco As Integer, ByRef Alterado As Boolean)
        VMAX = CInt(Minutos_Final - Minutos_Decorridos)
        VMIN = CInt(Minutos_Decorridos * -1)

        If Confirma = False Then
            Alterado = False
            Exit Sub
        End If
        If Val_Avanco > VMAX Then Val_Avanco = VMAX
        If Val_Avanco < VMIN Then Val_Avanco = VMIN
        Minutos_Decorridos = CInt(Minutos_Decorridos + Val_Avanco)
        Alterado = True
        Confirma = False
    End Sub
End Class

Public Class FB_Medias_Analogicas
    Private Ciclo_M As New FB_Astavel
    Private Vet_Valores(10) As Double
    Private Ciclo As Integer
    Private Astavel As Boolean
    Private Somado As Boolean

    ''' <summary>
    ''' Moving average of up to 10 samples. One sample is stored per rising edge of the astable,
    ''' which stays high about T_Mili_Seg. Slots not yet filled count as zero: with N_Media 4, a
    ''' first sample of 8 gives an average of 2.
    ''' </summary>
    Public Sub SMedia_Analogica(ByRef Media As Double, Entrada As Double, N_Media As Integer, T_Mili_Seg As Integer)
        If N_Media < 1 Then N_Media = 1
        If N_Media > 10 Then N_Media = 10
        '----------------------------------------------
        'Eu utilizo esse bloco para inciar. É quase como se
        'fosse o setup de um programa
        Ciclo_M.SAstavel_Mili_Seg(Astavel, True, T_Mili_Seg, 0, True)

        '--------------- REALIZA JOGOS DE SOMAS ------------------------
        'Criei um Astável para que a entrada das variáveis de valores possam estar entre zero e 1
        'pois este filtro é para filtrar sinais que possuem muito ruído, exemplo toda fonte 4 a 20mA

        If Astavel = False Then Somado = False
        If Astavel And Not Somado Then
            Somado = True
            ' The wrap also covers a drop in N_Media between calls. Slot 10 of the array is never
            ' used.
            If Ciclo > (N_Media - 1) Then Ciclo = 0
            Vet_Valores(Ciclo) = Entrada
            Ciclo += 1
        End If

        Dim valor_total As Double
        For i = 0 To N_Media - 1
            valor_total += Vet_Valores(i)
        Next
        Media = valor_total / N_Media
        '--------------- REALIZA JOGOS DE SOMAS ABOVE ------------------------
    End Sub
End Class

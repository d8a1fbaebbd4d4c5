''' <summary>
''' Shows and hides FRM_Home's warning panels. SExibe_Painel_Tanque_Auxiliar is called from the
''' scan thread, so it only records the request; SEsconde_Avisos, run on every screen refresh,
''' shows the panel on the screen thread, hides panels whose operation has ended and keeps the
''' panels off the screen while the menu's Avisos is set.
''' </summary>
Public Class C_Paineis

    ''' <summary>
    ''' True while the auxiliary tank panel is on screen or requested. The circulation pump reads it
    ''' on the scan thread.
    ''' </summary>
    Public Pn_Tanque_Auxiliar_Visivel As Boolean

    Dim Exibe_Painel_Tanque_Auxiliar As Boolean
    Dim Erro As String

    Public Sub SExibe_Painel_Tanque_Auxiliar()
        Exibe_Painel_Tanque_Auxiliar = True
        Pn_Tanque_Auxiliar_Visivel = True
    End Sub

    Public Sub SExibe_Painel_VAI_PARA_PASSO_Carrega_Partida()
        Try
            With FRM_Home.Pn_VAI_PARA_PASSO_Carrega_Partida
                .Visible = True
                .Location = New Point(578, 200)
                .Size = New Size(430, 200)
                .BringToFront()
            End With
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Public Sub SEsconde_Avisos()
        Try
            If Exibe_Painel_Tanque_Auxiliar Then
                Exibe_Painel_Tanque_Auxiliar = False
                With FRM_Home.Pn_Tanque_Auxiliar
                    .Visible = True
                    .Location = New Point(578, 200)
                    .Size = New Size(430, 200)
                    .BringToFront()
                End With
            End If

            ' The auxiliary tank panel belongs to the transfer operation and goes when it ends.
            If PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia = False Then
                FRM_Home.Pn_Tanque_Auxiliar.Visible = False
            End If

            Pn_Tanque_Auxiliar_Visivel = FRM_Home.Pn_Tanque_Auxiliar.Visible Or Exibe_Painel_Tanque_Auxiliar

            ' Avisos (PUBLICA.Esconde_Avisos) moves the panels off the screen and leaves them up, so
            ' the scan still waits for their confirmation; a second press brings them back.
            For Each Pn As Panel In {FRM_Home.Pn_Tanque_Auxiliar, FRM_Home.Pn_VAI_PARA_PASSO_Carrega_Partida}
                If PUBLICA.Esconde_Avisos Then
                    Pn.Left = -Pn.Width
                ElseIf Pn.Left < 0 Then
                    Pn.Location = New Point(578, 200)
                End If
            Next

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

End Class

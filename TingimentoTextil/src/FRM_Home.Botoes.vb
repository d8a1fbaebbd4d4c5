' Builds the home screen's run-time button columns and handles its operator buttons, prompt panels
' and layout dragging. SBotoes_Dosador2, SBotoes_Tq_Auxiliar and SBotoes_Gerais fill BTN_Dosa2,
' BTN_Tq_Aux and BTN_Geral from index 1, so they must run before any handler here, since each
' handler indexes those arrays. Each button's Tag holds its index, and both its Click and
' MouseDown handlers read it back: Click picks the flag to flip, and MouseDown picks the
' tbxy_frm_home column for its position. Most clicks first pass C_Log.FValida_Usuario with an
' access number, then set or flip shared flags in PUBLICA or in the doser and dryer objects for
' the rest of the program to act on. While PUBLICA.Permite_Alterar_Lay_Out_Principal is set, a
' left press drags a control, and its position is saved as "X,Y" text.
Imports Padrao

Partial Class FRM_Home
    Inherits System.Windows.Forms.Form

#Region " Funcoes Mover Botao Clicado " '*************************************
    ''' <summary>
    ''' Fills BTN_Dosa2 from index 1 and leaves index 0 empty, so a button's array index, Tag and
    ''' name suffix are the same number. The array must already be sized, with at most nine
    ''' elements, because captions exist only for 1 to 8. The buttons stack in one column from
    ''' (279,285), 45 px apart, which is also their height, so button 8 lands at Y = 285 + 7*45 =
    ''' 600.
    ''' </summary>
    Private Sub SBotoes_Dosador2()
        Dim Loc As Point

        ' Index 0 is left empty so that each caption index matches its button index and Tag.
        Dim Nome_Dosa_2(8) As String
        Nome_Dosa_2(1) = "Dosador 2" & vbCrLf & "Agua Limpa"
        Nome_Dosa_2(2) = "Dosador 2" & vbCrLf & "Retorno"
        Nome_Dosa_2(3) = "Dosador 2" & vbCrLf & "Descarga"
        Nome_Dosa_2(4) = "Dosador 2" & vbCrLf & "Injecao"
        Nome_Dosa_2(5) = "Dosador 2" & vbCrLf & "Circulacao"
        Nome_Dosa_2(6) = "Dosador 2" & vbCrLf & "Agitador"
        Nome_Dosa_2(7) = "Dosador 2" & vbCrLf & "Vapor"
        Nome_Dosa_2(8) = "Dosador 2" & vbCrLf & "P/Auxiliar"

        Loc.X = 279
        Loc.Y = 285
        For x As Integer = 1 To BTN_Dosa2.Length - 1
            BTN_Dosa2(x) = New Button
            With BTN_Dosa2(x)
                .Location = Loc
                .Name = "BTN_Dosa2_" & x
                .Width = 95
                .Height = 45
                ' Tag is the only link from a clicked sender back to its array slot, its flag and
                ' its saved column; both handlers parse it as an Integer.
                .Tag = x
                .Text = Nome_Dosa_2(x)
                .BackColor = Color.Green
                .ForeColor = Color.White
                ' Click toggles the doser 2 function, and MouseDown drags the button while the
                ' layout window is open.
                AddHandler .Click, AddressOf SBTN_Dosador2_Click
                AddHandler .MouseDown, AddressOf SBTN_Dosador2_MouseDown
            End With
            Me.Controls.Add(BTN_Dosa2(x))
            BTN_Dosa2(x).BringToFront()    'Deixe por ultimo para que ajuste o "BackColor"
            Loc.Y += 45
        Next

    End Sub

    ''' <summary>
    ''' Flips the flag chosen by the button's Tag and paints the button from the new value, for
    ''' example Lava True becomes False with Cor_Fundo_Desligado. Only BackColor changes here, so
    ''' the text keeps the white set at creation.
    ''' </summary>
    Private Sub SBTN_Dosador2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim bt As Button = CType(sender, Button)
        Dim tag As Integer = Integer.Parse(bt.Tag.ToString())

        ' Access 21 guards all eight doser 2 toggles; when the check fails, neither the flag nor
        ' the colour changes.
        If Not (C_Log.FValida_Usuario(21, False)) Then Exit Sub

        Select Case tag
            Case 1
                If PUBLICA.Frm_Botao_Dosador2_Lava Then
                    PUBLICA.Frm_Botao_Dosador2_Lava = False
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                Else
                    PUBLICA.Frm_Botao_Dosador2_Lava = True
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                End If
            Case 2
                If PUBLICA.Frm_Botao_Dosador2_Retorno_Banho Then
                    PUBLICA.Frm_Botao_Dosador2_Retorno_Banho = False
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                Else
                    PUBLICA.Frm_Botao_Dosador2_Retorno_Banho = True
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                End If
            Case 3
                If PUBLICA.Frm_Botao_Dosador2_Descarga Then
                    PUBLICA.Frm_Botao_Dosador2_Descarga = False
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                Else
                    PUBLICA.Frm_Botao_Dosador2_Descarga = True
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                End If
            Case 4
                If PUBLICA.Frm_Botao_Dosador2_Injecao Then
                    PUBLICA.Frm_Botao_Dosador2_Injecao = False
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                Else
                    PUBLICA.Frm_Botao_Dosador2_Injecao = True
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                End If
            Case 5
                If PUBLICA.Frm_Botao_Dosador_2_Circulacao Then
                    PUBLICA.Frm_Botao_Dosador_2_Circulacao = False
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                Else
                    PUBLICA.Frm_Botao_Dosador_2_Circulacao = True
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                End If
            Case 6
                If PUBLICA.Frm_Botao_Agitador_Dosador2 Then
                    PUBLICA.Frm_Botao_Agitador_Dosador2 = False
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                Else
                    PUBLICA.Frm_Botao_Agitador_Dosador2 = True
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                End If
            Case 7
                ' Vapor is the only doser 2 toggle whose flag lives on Dosador_2 instead of
                ' PUBLICA.
                If Dosador_2.FRM_BTN_Vapor_2 Then
                    Dosador_2.FRM_BTN_Vapor_2 = False
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                Else
                    Dosador_2.FRM_BTN_Vapor_2 = True
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                End If
            Case 8
                If PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Dosador2 Then
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Dosador2 = False
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                Else
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Dosador2 = True
                    BTN_Dosa2(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                End If
        End Select

    End Sub

    Private Sub SBTN_Dosador2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim bt As Button = CType(sender, Button)
        Dim tag As Integer = Integer.Parse(bt.Tag.ToString())

        ' Outside the layout window a press does nothing here, and the button acts only through
        ' its Click handler.
        If Not (PUBLICA.Permite_Alterar_Lay_Out_Principal) Then Exit Sub

        ' Any mouse button reaches the save below, but only the left one drags first, so a right
        ' press rewrites the current position unchanged.
        Try
            If e.Button = MouseButtons.Left Then
                ' Capture is released first so the button stops holding the mouse. The
                ' caption-press message then lets the system move the control with the pointer
                ' until release, and the position saved below is read after this call.
                BTN_Dosa2(tag).Capture = False
                Dim m As Message = Message.Create(BTN_Dosa2(tag).Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
                Me.DefWndProc(m)
            End If
            ' & binds looser than +, so 58 + tag is summed first: tag 3 gives "xy61", and tags 1
            ' to 8 cover xy59 to xy66, just after doser 1's xy51 to xy58.
            Dim Ciclo As String = "xy" & 58 + tag
            ' The column holds text, such as '279,375' for button 3 left at its start. The update
            ' has no WHERE clause, so it writes that column on every row of the table.
            Sql = "UPDATE tbxy_frm_home SET " & Ciclo & " = '"
            Sql += BTN_Dosa2(tag).Location.X & "," & BTN_Dosa2(tag).Location.Y & "';"
            BD_Tint.oConn.Execute(Sql)
        Catch ex As Exception
            ' A failed drag or update is kept in Erro and not raised, so the position simply goes
            ' unsaved.
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same scheme as doser 2 for seven auxiliary-tank buttons, in the next column at
    ''' X=372 from Y=285, 45 px apart. BTN_Tq_Aux may hold at most eight elements, since captions
    ''' exist only for 1 to 7. They start in the off colours for both fill and text.
    ''' </summary>
    Private Sub SBotoes_Tq_Auxiliar()
        Dim Loc As Point

        Dim Nome_Dosa_2(7) As String
        Nome_Dosa_2(1) = "Tanque Aux" & vbCrLf & "Tr. Normal"
        Nome_Dosa_2(2) = "Tanque Aux" & vbCrLf & "Enche"
        Nome_Dosa_2(3) = "Tanque Aux" & vbCrLf & "Vapor"
        Nome_Dosa_2(4) = "Tanque Aux" & vbCrLf & "Retorno"
        Nome_Dosa_2(5) = "Tanque Aux" & vbCrLf & "Tr.Jg.Fora"
        Nome_Dosa_2(6) = "Tanque Aux" & vbCrLf & "Descarga"
        Nome_Dosa_2(7) = "Tanque Aux" & vbCrLf & "Agitador"

        Loc.X = 372
        Loc.Y = 285
        For x As Integer = 1 To BTN_Tq_Aux.Length - 1
            BTN_Tq_Aux(x) = New Button
            With BTN_Tq_Aux(x)
                .Location = Loc
                .Name = "BTN_Tq_Aux" & x
                .Width = 90
                .Height = 45
                .Tag = x
                .Text = Nome_Dosa_2(x)
                .SendToBack() 'Para Que ao carregar o Painel_Clp o "BTN_AtrPainel_Clp_1" fique na Frente!

                .BackColor = CType(Cor_Fundo_Desligado, Color)
                .ForeColor = CType(Cor_Letra_Desligado, Color)

                AddHandler .Click, AddressOf SBTN_Tq_Aux_Click
                AddHandler .MouseDown, AddressOf SBTN_Tq_Aux_MouseDown
            End With
            Me.Controls.Add(BTN_Tq_Aux(x))
            Loc.Y += 45
        Next

    End Sub

    ''' <summary>
    ''' Access 23 guards these toggles. By Tag, 1 drives Transfere_Normal, 3 (captioned Vapor)
    ''' drives Frm_Botao_Tq_Auxiliar_Aquece, and 5 drives Transfere_Jogando_Fora. Only the fill
    ''' colour follows the new state.
    ''' </summary>
    Private Sub SBTN_Tq_Aux_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim bt As Button = CType(sender, Button)
        Dim tag As Integer = Integer.Parse(bt.Tag.ToString())

        If Not (C_Log.FValida_Usuario(23, False)) Then Exit Sub

        Select Case tag
            Case 1
                If PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Normal Then
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Normal = False
                    BTN_Tq_Aux(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                Else
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Normal = True
                    BTN_Tq_Aux(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                End If
            Case 2
                If PUBLICA.Frm_Botao_Tq_Auxiliar_Enche Then
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Enche = False
                    BTN_Tq_Aux(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                Else
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Enche = True
                    BTN_Tq_Aux(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                End If
            Case 3
                If PUBLICA.Frm_Botao_Tq_Auxiliar_Aquece Then
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Aquece = False
                    BTN_Tq_Aux(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                Else
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Aquece = True
                    BTN_Tq_Aux(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                End If
            Case 4
                If PUBLICA.Frm_Botao_Tq_Auxiliar_Retorno_Banho Then
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Retorno_Banho = False
                    BTN_Tq_Aux(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                Else
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Retorno_Banho = True
                    BTN_Tq_Aux(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                End If
            Case 5
                If PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Jogando_Fora Then
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Jogando_Fora = False
                    BTN_Tq_Aux(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                Else
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Jogando_Fora = True
                    BTN_Tq_Aux(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                End If
            Case 6
                If PUBLICA.Frm_Botao_Tq_Auxiliar_Descarga Then
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Descarga = False
                    BTN_Tq_Aux(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                Else
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Descarga = True
                    BTN_Tq_Aux(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                End If
            Case 7
                If PUBLICA.Frm_Botao_Tq_Auxiliar_Agitador Then
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Agitador = False
                    BTN_Tq_Aux(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                Else
                    PUBLICA.Frm_Botao_Tq_Auxiliar_Agitador = True
                    BTN_Tq_Aux(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                End If
        End Select

    End Sub

    Private Sub SBTN_Tq_Aux_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim bt As Button = CType(sender, Button)
        Dim tag As Integer = Integer.Parse(bt.Tag.ToString())

        If Not (PUBLICA.Permite_Alterar_Lay_Out_Principal) Then Exit Sub

        Try
            If e.Button = MouseButtons.Left Then
                BTN_Tq_Aux(tag).Capture = False
                Dim m As Message = Message.Create(BTN_Tq_Aux(tag).Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
                Me.DefWndProc(m)
            End If
            ' Tags 1 to 7 give xy67 to xy73, which ends just before the general buttons' xy74.
            Dim Ciclo As String = "xy" & 66 + tag
            Sql = "UPDATE tbxy_frm_home SET " & Ciclo & " = '"
            Sql += BTN_Tq_Aux(tag).Location.X & "," & BTN_Tq_Aux(tag).Location.Y & "';"
            BD_Tint.oConn.Execute(Sql)
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Creates eleven general buttons in the column at X=186. Their drag goes through
    ''' SArrasta_MouseDown, which finds them by the "BTN_Geral" name prefix and not by a handler of
    ''' their own.
    ''' </summary>
    Private Sub SBotoes_Gerais()
        Dim Loc As Point

        Dim Nome_Dosa_2(11) As String
        Nome_Dosa_2(1) = "Lavagem" & vbCrLf & "Continua"
        Nome_Dosa_2(2) = "Busca" & vbCrLf & "Costura"
        Nome_Dosa_2(3) = "Iluminacao"
        Nome_Dosa_2(4) = "Jato"
        Nome_Dosa_2(5) = "Pressao"
        Nome_Dosa_2(6) = "Despress."
        Nome_Dosa_2(7) = "Respiro"
        Nome_Dosa_2(8) = "Porta" & vbCrLf & "Amostra"
        Nome_Dosa_2(9) = "Lava Teto"
        Nome_Dosa_2(10) = "Divisao"
        Nome_Dosa_2(11) = "Molinelo" & vbCrLf & "Externo"

        Loc.X = 186
        Loc.Y = 180   'Posicao Original
        For x As Integer = 1 To BTN_Geral.Length - 1
            BTN_Geral(x) = New Button
            With BTN_Geral(x)
                .Location = Loc
                ' SArrasta_MouseDown gives slot base 73 only to names that start with "BTN_Geral".
                ' A different name would send the save into doser 1's range, 50 + Tag.
                .Name = "BTN_Geral" & x
                .Width = 90
                .Height = 45
                .Tag = x
                .Text = Nome_Dosa_2(x)
                .SendToBack() 'Para Que ao carregar o Painel_Clp o "BTN_AtrPainel_Clp_1" fique na Frente!

                .BackColor = CType(Cor_Fundo_Desligado, Color)
                .ForeColor = CType(Cor_Letra_Desligado, Color)

                AddHandler .Click, AddressOf SBTN_Geral_Click
                AddHandler .MouseDown, AddressOf SArrasta_MouseDown
            End With
            Me.Controls.Add(BTN_Geral(x))
            ' The gap grows with the index: the buttons sit at Y = 180, 226 (180+46), 273
            ' (226+47), 321 (273+48), and so on.
            Loc.Y += 45 + x
        Next

    End Sub
    ''' <summary>
    ''' Works in two passes: an access check chosen by Tag, then the action. Tags 1, 2, 4, 5, 6, 7
    ''' and 9 only flip their flag and leave the colours as they are. Tags 3 and 11 repaint fill and
    ''' text from the new value. Tag 8 paints only when it turns on, and tag 10 only raises a
    ''' trigger.
    ''' </summary>
    Private Sub SBTN_Geral_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim bt As Button = CType(sender, Button)
        Dim tag As Integer = Integer.Parse(bt.Tag.ToString())

        ' The pressure buttons ask for access 18 and the division for 19; the others for 23.
        Select Case tag
            Case 5, 6, 7
                If Not (C_Log.FValida_Usuario(18, False)) Then Exit Sub
            Case 10
                If Not (C_Log.FValida_Usuario(19, False)) Then Exit Sub
            Case Else
                If Not (C_Log.FValida_Usuario(23, False)) Then Exit Sub
        End Select

        Select Case tag
            Case 1
                PUBLICA.Frm_Botao_Lavagem_Continua = Not PUBLICA.Frm_Botao_Lavagem_Continua
            Case 2
                PUBLICA.Frm_Botao_Busca_Costura = Not PUBLICA.Frm_Botao_Busca_Costura
            Case 3
                ' Nothing else refreshes the lighting button, so it takes its colour here.
                PUBLICA.Saida_Iluminacao = Not PUBLICA.Saida_Iluminacao
                If PUBLICA.Saida_Iluminacao Then
                    BTN_Geral(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                    BTN_Geral(tag).ForeColor = CType(Cor_Letra_Ligado, Color)
                Else
                    BTN_Geral(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                    BTN_Geral(tag).ForeColor = CType(Cor_Letra_Desligado, Color)
                End If
            Case 4
                PUBLICA.Jato_Longo_True_Curto_False = Not PUBLICA.Jato_Longo_True_Curto_False
            Case 5
                PUBLICA.Frm_Botao_Pressuriza = Not PUBLICA.Frm_Botao_Pressuriza
            Case 6
                PUBLICA.Frm_Botao_Despressuriza = Not PUBLICA.Frm_Botao_Despressuriza
            Case 7
                PUBLICA.Frm_Botao_Respiro = Not PUBLICA.Frm_Botao_Respiro
            Case 8
                ' C_IHM turns the button off when the sample request ends.
                Porta_Amostra.Tira_Amostra = Not Porta_Amostra.Tira_Amostra
                If Porta_Amostra.Tira_Amostra Then
                    BTN_Geral(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                    BTN_Geral(tag).ForeColor = CType(Cor_Letra_Ligado, Color)
                End If
            Case 9
                PUBLICA.Frm_Botao_Lava_Teto = Not PUBLICA.Frm_Botao_Lava_Teto
            Case 10
                ' The trigger is set, not toggled, so a second press before it is cleared has no
                ' further effect.
                Divisao.Triger_Divisao = True
            Case 11
                ' Same toggle as the external button in C_Molinelo_Externo.
                PUBLICA.Saida_Molinelo_Externo_Liga = Not PUBLICA.Saida_Molinelo_Externo_Liga
                If PUBLICA.Saida_Molinelo_Externo_Liga Then
                    BTN_Geral(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
                    BTN_Geral(tag).ForeColor = CType(Cor_Letra_Ligado, Color)
                Else
                    BTN_Geral(tag).BackColor = CType(Cor_Fundo_Desligado, Color)
                    BTN_Geral(tag).ForeColor = CType(Cor_Letra_Desligado, Color)
                End If
        End Select

    End Sub

    ''' <summary>
    ''' tbxy_frm_home slot of each designer group and label that C_Lay_Out_FRMs places. The warning
    ''' panels have none: they move while shown and return to their place the next time they open.
    ''' </summary>
    Private Shared ReadOnly Slot_Lay_Out As New Dictionary(Of String, Integer) From {
        {"GrBox_Corda_1", 6}, {"GrBox_Corda_2", 7}, {"GrBox_Corda_3", 8}, {"GrBox_Corda_4", 9},
        {"GrBox_Volume_Dosador_1", 10}, {"GrBox_Graus_Dosador_1", 11}, {"GrBox_Volume_Dosador_2", 12},
        {"GrBox_Graus_Dosador_2", 13}, {"GrBox_Volume_Maquina", 14}, {"GrBox_Dados_Pressao_SP_Real", 15},
        {"GrBox_Ventilador", 16}, {"GrBox_Dados_Tq_Auxiliar", 17}, {"GrBox_Pressoes", 18},
        {"GrBox_DF_FD", 19}, {"GrBox_Niveis", 20}, {"Grpbox_Graus_Maquina", 21},
        {"Lbl_Porcent_Enfraldador_1", 101}, {"Lbl_Porcent_Enfraldador_2", 102}, {"LBL_Respiro", 103}}

    ''' <summary>
    ''' While the layout window is open, drags the group, panel, label or run-time button and stores
    ''' its position in its tbxy_frm_home slot as the text "X,Y".
    ''' </summary>
    Friend Sub SArrasta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        GrBox_Corda_1.MouseDown, GrBox_Corda_2.MouseDown, GrBox_Corda_3.MouseDown, GrBox_Corda_4.MouseDown,
        GrBox_Volume_Dosador_1.MouseDown, GrBox_Graus_Dosador_1.MouseDown, GrBox_Volume_Dosador_2.MouseDown,
        GrBox_Graus_Dosador_2.MouseDown, GrBox_Volume_Maquina.MouseDown, GrBox_Dados_Pressao_SP_Real.MouseDown,
        GrBox_Ventilador.MouseDown, GrBox_Dados_Tq_Auxiliar.MouseDown, GrBox_Pressoes.MouseDown,
        GrBox_DF_FD.MouseDown, GrBox_Niveis.MouseDown, Grpbox_Graus_Maquina.MouseDown,
        Lbl_Porcent_Enfraldador_1.MouseDown, Lbl_Porcent_Enfraldador_2.MouseDown, LBL_Respiro.MouseDown,
        PN_Dosador1.MouseDown, PN_Dosador2.MouseDown, Pn_Recirculo.MouseDown, Pn_Tanque_Auxiliar.MouseDown,
        Pn_VAI_PARA_PASSO_Carrega_Partida.MouseDown, PNEL_Acesso_Remoto.MouseDown
        ' Groups, panels, labels and run-time buttons are handled the same way, since only Control
        ' members are used.
        Dim Ctl As Control = CType(sender, Control)
        Dim Slot As Integer

        ' The three drag handlers all use this flag as their only gate; they make no access check
        ' of their own.
        If Not (PUBLICA.Permite_Alterar_Lay_Out_Principal) Then Exit Sub

        Try
            If e.Button = MouseButtons.Left Then
                Ctl.Capture = False
                Dim m As Message = Message.Create(Ctl.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
                Me.DefWndProc(m)
            End If
            ' Designer controls by name; run-time groups hold their slot in Tag; the general
            ' buttons' tags 1..11 give xy74..xy84 and doser 1's tags 1..8 give xy51..xy58.
            If Not Slot_Lay_Out.TryGetValue(Ctl.Name, Slot) Then
                ' Panels that are not in Slot_Lay_Out, such as PN_Dosador1 or Pn_Recirculo, still
                ' drag but return here before any save.
                If TypeOf Ctl Is Panel Then Exit Sub
                ' Worked slots: BTN_Geral5 with Tag 5 gives 73 + 5 = xy78, and a run-time GroupBox
                ' with Tag 30 gives xy30. Any other control gives 50 + Tag. A missing or
                ' non-numeric Tag makes CInt throw, which ends up in Erro with nothing saved.
                Slot = If(TypeOf Ctl Is GroupBox, 0, If(Ctl.Name.StartsWith("BTN_Geral"), 73, 50)) + CInt(Ctl.Tag)
            End If
            ' The position goes in as a "?" parameter, and only the Integer slot is joined into
            ' the SQL text.
            FExecuta(BD_Tint.oConn, "UPDATE tbxy_frm_home SET xy" & Slot & " = ?;", Ctl.Location.X & "," & Ctl.Location.Y)
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Opens the layout window for 60 s; C_Lay_Out_FRMs shows PNEL_Lay_Out and closes it.
    ''' </summary>
    Private Sub TOOL_LAYOUT_Click(sender As Object, e As EventArgs) Handles TOOL_LAYOUT.Click
        If Not (C_Log.FValida_Usuario(16, False)) Then Exit Sub
        ' This one flag enables dragging in all three drag handlers of this file; opening it needs
        ' access 16.
        PUBLICA.Permite_Alterar_Lay_Out_Principal = True
    End Sub

    ''' <summary>
    ''' Hides the warning panels (C_Paineis) until pressed again.
    ''' </summary>
    Private Sub TOOL_AVISOS_Click(sender As Object, e As EventArgs) Handles TOOL_AVISOS.Click
        ' No access check applies, and each press flips the hiding on or off.
        PUBLICA.Esconde_Avisos = Not PUBLICA.Esconde_Avisos
    End Sub

    Private Sub Btn_Reset_Tempo_Lay_Out_Click(sender As Object, e As EventArgs) Handles Btn_Reset_Tempo_Lay_Out.Click
        PUBLICA.Reset_Tempo_Lay_Out = True
    End Sub
#End Region 'Funcoes Mover Botao Clicado ********************************************************************

#Region "Botoes e Paineis"
    ''' <summary>
    ''' FormClosing lets the form close only once Sair is set; the scan then ends the program.
    ''' </summary>
    Private Sub Btn_Sair_Click(sender As Object, e As EventArgs) Handles Btn_Sair.Click, TOOL_SAIR.Click
        If Not (C_Log.FValida_Usuario(11, False)) Then Exit Sub
        PUBLICA.Sair = True
        ' Sair is set before Close because FormClosing reads it during this call; the other way
        ' round, the form would refuse to close.
        Me.Close()
    End Sub

    ''' <summary>
    ''' C_Alarmes counts each press: the first silences the horn, the second clears the latches.
    ''' </summary>
    Private Sub BTN_Alarme_Click(sender As Object, e As EventArgs) Handles BTN_Alarme.Click
        If Not (C_Log.FValida_Usuario(20, False)) Then Exit Sub
        PUBLICA.Frm_Botao_Alarme = True
    End Sub

    ''' <summary>
    ''' The local confirmation of the filled doser. Where the batch asks for a remote confirmation,
    ''' the special button beside it confirms with the operator's access instead (for 60 s).
    ''' </summary>
    Private Sub BTN_Confirma_Dosador1_Click(sender As Object, e As EventArgs) Handles BTN_Confirma_Dosador1.Click
        If Not (C_Log.FValida_Usuario(17, False)) Then Exit Sub
        PUBLICA.Frm_Botao_Dosador_1_Confirma = True
        ' The special button appears only after a local confirmation, and its own click hides it
        ' again, so each local press allows one remote substitution.
        BTN_Confirma_D1_Esp.Visible = True
    End Sub

    Private Sub BTN_Confirma_Dosador2_Click(sender As Object, e As EventArgs) Handles BTN_Confirma_Dosador2.Click
        If Not (C_Log.FValida_Usuario(17, False)) Then Exit Sub
        PUBLICA.Frm_Botao_Dosador_2_Confirma = True
        BTN_Confirma_D2_Esp.Visible = True
    End Sub

    Private Sub BTN_Confirma_D1_Esp_Click(sender As Object, e As EventArgs) Handles BTN_Confirma_D1_Esp.Click
        If Not (C_Log.FValida_Usuario(17, False)) Then Exit Sub
        ' The substitution needs the same access 17 as the local confirmation.
        Dosador_1.Subst_Confirma_Remoto_Indef = True
        BTN_Confirma_D1_Esp.Visible = False
    End Sub

    Private Sub BTN_Confirma_D2_Esp_Click(sender As Object, e As EventArgs) Handles BTN_Confirma_D2_Esp.Click
        If Not (C_Log.FValida_Usuario(17, False)) Then Exit Sub
        Dosador_2.Subst_Confirma_Remoto_Indef = True
        BTN_Confirma_D2_Esp.Visible = False
    End Sub

    Private Sub BTN_Buzina_Dosador1_Click(sender As Object, e As EventArgs) Handles BTN_Buzina_Dosador1.Click
        ' Silencing a doser horn needs no access check, unlike the confirmations.
        PUBLICA.Dosador_1_Cala_Buzina = True
    End Sub

    Private Sub BTN_Buzina_Dosador2_Click(sender As Object, e As EventArgs) Handles BTN_Buzina_Dosador2.Click
        PUBLICA.Dosador_2_Cala_Buzina = True
    End Sub

    ''' <summary>
    ''' After a dosing failure, moves the dosing curve to the present level (C_Dosador).
    ''' </summary>
    Private Sub BTN_Dosador1_Retoma_SP_Click(sender As Object, e As EventArgs) Handles BTN_Dosador1_Retoma_SP.Click
        If Not (C_Log.FValida_Usuario(28, False)) Then Exit Sub
        ' Taking up the set point needs access 28.
        Dosador_1.Dosador_1_Retoma_SP = True
    End Sub

    Private Sub BTN_Dosador2_Retoma_SP_Click(sender As Object, e As EventArgs) Handles BTN_Dosador2_Retoma_SP.Click
        If Not (C_Log.FValida_Usuario(28, False)) Then Exit Sub
        Dosador_2.Dosador_2_Retoma_SP = True
    End Sub

    ''' <summary>
    ''' The recirculation panel serves whichever doser is recirculating; a press kept for the other
    ''' would end its next recirculation at once.
    ''' </summary>
    Private Sub Btn_Confirma_Recirculo_Click(sender As Object, e As EventArgs) Handles Btn_Confirma_Recirculo.Click
        ' This confirmation has no access check. If both dosers are recirculating, one press
        ' confirms both; if neither is, no flag is set, but the special button still appears.
        If PUBLICA.OPERACAO_Dosador_1_Recirculo Then PUBLICA.Frm_Botao_Dosador_1_Recirculo_Confirma = True
        If PUBLICA.OPERACAO_Dosador_2_Recirculo Then PUBLICA.Frm_Botao_Dosador_2_Recirculo_Confirma = True
        BTN_Confirma_Recirc_Esp.Visible = True
    End Sub

    Private Sub BTN_Confirma_Recirc_Esp_Click(sender As Object, e As EventArgs) Handles BTN_Confirma_Recirc_Esp.Click
        If Not (C_Log.FValida_Usuario(17, False)) Then Exit Sub
        ' Only the doser or dosers recirculating at this moment get the remote substitution.
        If PUBLICA.OPERACAO_Dosador_1_Recirculo Then Dosador_1.Subst_Confirma_Remoto_Recirculo = True
        If PUBLICA.OPERACAO_Dosador_2_Recirculo Then Dosador_2.Subst_Confirma_Remoto_Recirculo = True
        BTN_Confirma_Recirc_Esp.Visible = False
    End Sub

    Private Sub Btn_Cala_Buzina_Recirculo_Click(sender As Object, e As EventArgs) Handles Btn_Cala_Buzina_Recirculo.Click
        PUBLICA.Frm_Botao_Cala_Buzina_Recirculo = True
    End Sub

    ''' <summary>
    ''' The transfer waits while the panel is on screen (C_Tanque_Auxiliar).
    ''' </summary>
    Private Sub Btn_Confirma_Tanque_Auxiliar_Click(sender As Object, e As EventArgs) Handles Btn_Confirma_Tanque_Auxiliar.Click
        ' Hiding the panel is itself the confirmation; no flag is set and no access is checked.
        Pn_Tanque_Auxiliar.Visible = False
    End Sub

    Private Sub Btn_CalaBuzina_Tanque_Auxiliar_Click(sender As Object, e As EventArgs) Handles Btn_CalaBuzina_Tanque_Auxiliar.Click
        PUBLICA.Tq_Auxiliar_Cala_Buzina = True
    End Sub

    ''' <summary>
    ''' Go-to-step / load-batch prompt: 1 takes the step (or the batch), 2 keeps the current one.
    ''' </summary>
    Private Sub Btn_VAI_PARA_PASSO_Confirma_Click(sender As Object, e As EventArgs) Handles Btn_VAI_PARA_PASSO_Confirma.Click
        ' Both prompt buttons write Opcao and hide the panel; 1 and 2 are the only values written
        ' here.
        VAI_PARA_PASSO_Carrega_Partida.Opcao = 1
        Pn_VAI_PARA_PASSO_Carrega_Partida.Visible = False
    End Sub

    Private Sub Btn_VAI_PARA_PASSO_Cancela_Click(sender As Object, e As EventArgs) Handles Btn_VAI_PARA_PASSO_Cancela.Click
        VAI_PARA_PASSO_Carrega_Partida.Opcao = 2
        Pn_VAI_PARA_PASSO_Carrega_Partida.Visible = False
    End Sub

    Private Sub BTN_PNEL_Acesso_Remoto_Click(sender As Object, e As EventArgs) Handles BTN_PNEL_Acesso_Remoto.Click
        ' Only hides the remote-access notice; nothing else changes.
        PNEL_Acesso_Remoto.Visible = False
    End Sub

    ''' <summary>
    ''' The fan runs on request or with the cycle; its speed moves while + or - is held, and the
    ''' speed label takes the percentage typed beside it.
    ''' </summary>
    Private Sub Btn_Ventilador_Click(sender As Object, e As EventArgs) Handles Btn_Ventilador.Click
        ' The fan request toggles on each press, with no access check.
        PUBLICA.Frm_Botao_Ventilador = Not PUBLICA.Frm_Botao_Ventilador
    End Sub

    Private Sub Btn_Ventilador_Mais_Vel_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Ventilador_Mais_Vel.MouseDown
        ' The request stays True until SVel_MouseUp, so holding the button keeps it raised.
        PUBLICA.Frm_Botao_Ventilador_RPM_Mais = True
    End Sub

    Private Sub Btn_Ventilador_Menos_Vel_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Ventilador_Menos_Vel.MouseDown
        PUBLICA.Frm_Botao_Ventilador_RPM_Menos = True
    End Sub

    Private Sub Lbl_Ventilador_Vel_Click(sender As Object, e As EventArgs) Handles Lbl_Ventilador_Vel.Click
        ' An empty box is ignored. Val reads the leading number, so "75" gives 75, "75.5" gives
        ' 75.5 and "abc" gives 0, which is stored. The box is then cleared, so each new value
        ' needs a new entry.
        If Txt_Porcent_Ventilador.Text = "" Then Exit Sub
        PUBLICA.Porcent_Potel_Ventilador = Val(Txt_Porcent_Ventilador.Text)
        Txt_Porcent_Ventilador.Text = ""
    End Sub

    ''' <summary>
    ''' The yarn dryer: on/off, and its speed while + or - is held.
    ''' </summary>
    Private Sub Btn_Secador_Click(sender As Object, e As EventArgs) Handles Btn_Secador.Click
        ' The dryer request toggles on each press, with no access check.
        Secador.Frm_Botao_Secador = Not Secador.Frm_Botao_Secador
    End Sub

    Private Sub Btn_Bomba_Mais_Vel_Secador_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Bomba_Mais_Vel_Secador.MouseDown
        Secador.Frm_Botao_Mais_Vel_Secador = True
    End Sub

    Private Sub Btn_Bomba_Menos_Vel_Secador_MouseDown(sender As Object, e As MouseEventArgs) Handles Btn_Bomba_Menos_Vel_Secador.MouseDown
        Secador.Frm_Botao_Menos_Vel_Secador = True
    End Sub

    ''' <summary>
    ''' FB_Potel steps the speed only while a button is held, so releasing it ends the request.
    ''' </summary>
    Private Sub SVel_MouseUp(sender As Object, e As MouseEventArgs) Handles Btn_Ventilador_Mais_Vel.MouseUp,
        Btn_Ventilador_Menos_Vel.MouseUp, Btn_Bomba_Mais_Vel_Secador.MouseUp, Btn_Bomba_Menos_Vel_Secador.MouseUp
        ' Releasing any one of the four buttons clears all four requests; with one button held at
        ' a time, this ends whichever request was active.
        PUBLICA.Frm_Botao_Ventilador_RPM_Mais = False
        PUBLICA.Frm_Botao_Ventilador_RPM_Menos = False
        Secador.Frm_Botao_Mais_Vel_Secador = False
        Secador.Frm_Botao_Menos_Vel_Secador = False
    End Sub
#End Region

End Class

''' <summary>
''' Sets up the main screen. The first call builds the run-time controls of Modulo_Principal: the
''' fixed buttons BTN_Fixo_Home(1-10), the first doser's buttons, the pump and reel groups with
''' their buttons, labels and speed boxes, the intervention labels and buttons, and points
''' GRBOX_Cordas and GRBOX_Dosadores at the designer groups. Every call then shows or hides the
''' screen's parts for the machine configuration and the operations enabled in tboperacoes.
''' </summary>
Public Class C_Configura_Frm_Principal

    Dim Erro As String

    Public Sub SConfigura_Tela_Principal()
        Try
            If IsNothing(BTN_Fixo_Home(1)) Then
                SBotoes_Fixos()
                SBotoes_Dosador1()
                SGrupos_Bombas()
                SGrupos_Molinelos()
                SIntervencao()

                GRBOX_Cordas(1) = FRM_Home.GrBox_Corda_1
                GRBOX_Cordas(2) = FRM_Home.GrBox_Corda_2
                GRBOX_Cordas(3) = FRM_Home.GrBox_Corda_3
                GRBOX_Cordas(4) = FRM_Home.GrBox_Corda_4
                GRBOX_Dosadores(1) = FRM_Home.GrBox_Volume_Dosador_1
                GRBOX_Dosadores(2) = FRM_Home.GrBox_Graus_Dosador_1
                GRBOX_Dosadores(3) = FRM_Home.GrBox_Volume_Dosador_2
                GRBOX_Dosadores(4) = FRM_Home.GrBox_Graus_Dosador_2
            End If

            SAplica_Configuracao()

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Fabric ("Malha") machines run pump 2 and the reels, yarn ("Fio") machines pump 1 with its
    ''' DF/FD buttons. Counts and options come from tb_config, the rest from the OPERA_ flags.
    ''' </summary>
    Private Sub SAplica_Configuracao()
        Dim Malha As Boolean = Config_Varchar(Tipo_De_Maquina) = "Malha"

        GRBOX_Bomba(1).Visible = Not Malha
        GRBOX_Bomba(2).Visible = Malha
        FRM_Home.GrBox_DF_FD.Visible = Not Malha
        For x As Integer = 1 To 4
            GRBOX_Molinelo(x).Visible = Malha And x <= Val(Config_Varchar(Molinelos_Quantidade))
            GRBOX_Cordas(x).Visible = Malha And x <= Val(Config_Varchar(Cordas_Quantidade))
        Next

        ' The second doser runs only with its level calibrated (Config_Int(Dosador2_Nivel_Numero_Tanque_Cheio)), and a doser's
        ' temperature group only with its PT100 scale (Config_Int(Dosador1_Graus_Maior), Config_Int(Dosador2_Graus_Maior)).
        GRBOX_Dosadores(2).Visible = Config_Int(Dosador1_Graus_Maior) > 0
        GRBOX_Dosadores(3).Visible = Config_Int(Dosador2_Nivel_Numero_Tanque_Cheio) > 0
        GRBOX_Dosadores(4).Visible = Config_Int(Dosador2_Nivel_Numero_Tanque_Cheio) > 0 And Config_Int(Dosador2_Graus_Maior) > 0
        BTN_Dosa1(8).Visible = PUBLICA.OPERA_Tq_Auxiliar_Transfere_Dosadores

        FRM_Home.GrBox_Dados_Tq_Auxiliar.Visible = PUBLICA.OPERA_Tem_Tq_Auxiliar
        FRM_Home.GrBox_Ventilador.Visible = Config_Int(Ventilador_RPM_Nominal) > 0

        ' The doser 2, auxiliary tank and general buttons are built by FRM_Home's SBotoes_ routines;
        ' they are set here once they exist.
        If Not IsNothing(BTN_Dosa2(1)) Then
            For x As Integer = 1 To BTN_Dosa2.Length - 1
                BTN_Dosa2(x).Visible = Config_Int(Dosador2_Nivel_Numero_Tanque_Cheio) > 0
            Next
            BTN_Dosa2(8).Visible = Config_Int(Dosador2_Nivel_Numero_Tanque_Cheio) > 0 And PUBLICA.OPERA_Tq_Auxiliar_Transfere_Dosadores
        End If
        If Not IsNothing(BTN_Tq_Aux(1)) Then
            For x As Integer = 1 To BTN_Tq_Aux.Length - 1
                BTN_Tq_Aux(x).Visible = PUBLICA.OPERA_Tem_Tq_Auxiliar
            Next
            BTN_Tq_Aux(7).Visible = PUBLICA.OPERA_Tem_Tq_Auxiliar And Config_Boole(Tq_Auxiliar_Agitador)
        End If
        If Not IsNothing(BTN_Geral(1)) Then
            BTN_Geral(1).Visible = PUBLICA.OPERA_Tem_Lava_Continua
            BTN_Geral(2).Visible = PUBLICA.OPERA_Tem_Busca_Costura
            BTN_Geral(3).Visible = Config_Boole(Iluminacao)
            BTN_Geral(4).Visible = Config_Boole(Jato_Duplo)
            BTN_Geral(8).Visible = Config_Boole(Tem_Porta_Amostra)
            BTN_Geral(9).Visible = PUBLICA.OPERA_Tem_Lava_Teto
            BTN_Geral(11).Visible = Config_Boole(Tem_Molinelo_Externo)
        End If
    End Sub

#Region "Botoes Fixos"
    ''' <summary>
    ''' Buttons 1 to 10 in two columns below the doser groups. C_CICLO, C_Passos and C_IHM rewrite
    ''' their texts and colours on every refresh. Index 0 is never used.
    ''' </summary>
    Private Sub SBotoes_Fixos()
        Dim Loc As Point

        Dim Nome_Fixo(10) As String
        Nome_Fixo(1) = "Iniciar Ciclo"
        Nome_Fixo(2) = "........."
        Nome_Fixo(3) = "........."
        Nome_Fixo(4) = "........."
        Nome_Fixo(5) = "........."
        Nome_Fixo(6) = "ARP"
        Nome_Fixo(7) = "Vapor"
        Nome_Fixo(8) = "Resfria"
        Nome_Fixo(9) = "Enche" & vbCrLf & "Máquina"
        Nome_Fixo(10) = "Descarga" & vbCrLf & "Máquina"

        For x As Integer = 1 To BTN_Fixo_Home.Length - 1
            ' Odd numbers on the left, even on the right: (852,500), (947,500), (852,536) ...; tall
            ' enough for the two-line captions.
            Loc.X = 852 + ((x - 1) Mod 2) * 95
            Loc.Y = 500 + ((x - 1) \ 2) * 36
            BTN_Fixo_Home(x) = New Button
            With BTN_Fixo_Home(x)
                .Location = Loc
                .Name = "BTN_Fixo_Home" & x
                .Width = 92
                .Height = 36
                .Tag = x
                .Text = Nome_Fixo(x)
                .BackColor = CType(Cor_Fundo_Operacao, Color)
                .ForeColor = CType(Cor_Letra_Operacao, Color)
                AddHandler .Click, AddressOf SBTN_Fixo_Home_Click
            End With
            FRM_Home.Controls.Add(BTN_Fixo_Home(x))
            BTN_Fixo_Home(x).BringToFront()
        Next
    End Sub

    ''' <summary>
    ''' Each button asks for its own access (1 to 10, in the order of C_Log's names). The scan and
    ''' C_CICLO act on the requests.
    ''' </summary>
    Private Sub SBTN_Fixo_Home_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim bt As Button = CType(sender, Button)
        Dim tag As Integer = Integer.Parse(bt.Tag.ToString())

        If Not (Padrao.C_Log.FValida_Usuario(tag, False)) Then Exit Sub

        Select Case tag
            Case 1
                ' In standby the button reads "Continuar Ciclo". The standby request is dropped
                ' here, since C_CICLO keeps it until the end of the cycle.
                If PUBLICA.Frm_Botao_Ciclo_Em_Espera Then
                    PUBLICA.Frm_Botao_Ciclo_Em_Espera = False
                    PUBLICA.Frm_Botao_Ciclo_Continua = True
                ElseIf Not PUBLICA.CICLO_STATUS_LIGADO Then
                    FRM_PARTIDA.Show()
                    FRM_PARTIDA.WindowState = FormWindowState.Normal
                    FRM_PARTIDA.BringToFront()
                End If
            Case 2
                If PUBLICA.CICLO_STATUS_LIGADO Then PUBLICA.Frm_Botao_Ciclo_Em_Espera = True
            Case 3
                If PUBLICA.Frm_Botao_Ciclo_Em_Espera Then PUBLICA.Frm_Botao_Ciclo_Desliga = True
            Case 4
                If PUBLICA.CICLO_STATUS_LIGADO Then PUBLICA.Frm_Botao_Ciclo_Pausa = Not PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA
            Case 5
                PUBLICA.Frm_Botao_Entra_No_Passo = True
            Case 6
                FRM_Home.PNEL_ARP.Visible = True
                FRM_Home.PNEL_ARP.BringToFront()
            Case 7
                PUBLICA.Frm_Botao_Vapor_Ligado = Not PUBLICA.Frm_Botao_Vapor_Ligado
                If PUBLICA.Frm_Botao_Vapor_Ligado Then PUBLICA.Frm_Botao_Resfriamento_Ligado = False
            Case 8
                PUBLICA.Frm_Botao_Resfriamento_Ligado = Not PUBLICA.Frm_Botao_Resfriamento_Ligado
                If PUBLICA.Frm_Botao_Resfriamento_Ligado Then PUBLICA.Frm_Botao_Vapor_Ligado = False
            Case 9
                PUBLICA.Frm_Botao_Enche_Maquina = Not PUBLICA.Frm_Botao_Enche_Maquina
            Case 10
                PUBLICA.Frm_Botao_Descarga_Maquina = Not PUBLICA.Frm_Botao_Descarga_Maquina
        End Select
    End Sub
#End Region

#Region "Dosador 1"
    ''' <summary>
    ''' The first doser's buttons 1 to 8, like FRM_Home's SBotoes_Dosador2. FRM_Home drags them
    ''' (layout slots xy51 to xy58).
    ''' </summary>
    Private Sub SBotoes_Dosador1()
        Dim Loc As Point

        Dim Nome_Dosa_1(8) As String
        Nome_Dosa_1(1) = "Dosador 1" & vbCrLf & "Agua Limpa"
        Nome_Dosa_1(2) = "Dosador 1" & vbCrLf & "Retorno"
        Nome_Dosa_1(3) = "Dosador 1" & vbCrLf & "Descarga"
        Nome_Dosa_1(4) = "Dosador 1" & vbCrLf & "Injecao"
        Nome_Dosa_1(5) = "Dosador 1" & vbCrLf & "Circulacao"
        Nome_Dosa_1(6) = "Dosador 1" & vbCrLf & "Agitador"
        Nome_Dosa_1(7) = "Dosador 1" & vbCrLf & "Vapor"
        Nome_Dosa_1(8) = "Dosador 1" & vbCrLf & "P/Auxiliar"

        Loc.X = 186
        Loc.Y = 285
        For x As Integer = 1 To BTN_Dosa1.Length - 1
            BTN_Dosa1(x) = New Button
            With BTN_Dosa1(x)
                .Location = Loc
                .Name = "BTN_Dosa1_" & x
                .Width = 95
                .Height = 45
                .Tag = x
                .Text = Nome_Dosa_1(x)
                .BackColor = CType(Cor_Fundo_Desligado, Color)
                .ForeColor = CType(Cor_Letra_Desligado, Color)
                AddHandler .Click, AddressOf SBTN_Dosador1_Click
                AddHandler .MouseDown, AddressOf FRM_Home.SArrasta_MouseDown
            End With
            FRM_Home.Controls.Add(BTN_Dosa1(x))
            BTN_Dosa1(x).BringToFront()
            Loc.Y += 45
        Next
    End Sub

    Private Sub SBTN_Dosador1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim bt As Button = CType(sender, Button)
        Dim tag As Integer = Integer.Parse(bt.Tag.ToString())

        If Not (Padrao.C_Log.FValida_Usuario(21, False)) Then Exit Sub

        Select Case tag
            Case 1
                PUBLICA.Frm_Botao_Dosador1_Lava = Not PUBLICA.Frm_Botao_Dosador1_Lava
            Case 2
                PUBLICA.Frm_Botao_Dosador1_Retorno_Banho = Not PUBLICA.Frm_Botao_Dosador1_Retorno_Banho
            Case 3
                PUBLICA.Frm_Botao_Dosador1_Descarga = Not PUBLICA.Frm_Botao_Dosador1_Descarga
            Case 4
                PUBLICA.Frm_Botao_Dosador1_Injecao = Not PUBLICA.Frm_Botao_Dosador1_Injecao
            Case 5
                PUBLICA.Frm_Botao_Dosador_1_Circulacao = Not PUBLICA.Frm_Botao_Dosador_1_Circulacao
            Case 6
                PUBLICA.Frm_Botao_Agitador_Dosador1 = Not PUBLICA.Frm_Botao_Agitador_Dosador1
            Case 7
                Dosador_1.FRM_BTN_Vapor_1 = Not Dosador_1.FRM_BTN_Vapor_1
            Case 8
                PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Dosador1 = Not PUBLICA.Frm_Botao_Tq_Auxiliar_Transfere_Dosador1
        End Select
    End Sub
#End Region

#Region "Bombas"
    ''' <summary>
    ''' Pump 1 (yarn) uses buttons 1 to 5: on/off, less, more, DF and FD. Pump 2 (fabric) uses 6 to
    ''' 8: on/off, less and more. Each group has its speed label and a box to type a speed.
    ''' FRM_Home drags the groups (layout slots xy4 and xy5, kept in Tag).
    ''' </summary>
    Private Sub SGrupos_Bombas()
        For x As Integer = 1 To GRBOX_Bomba.Length - 1
            GRBOX_Bomba(x) = New GroupBox
            With GRBOX_Bomba(x)
                .Name = "GRBOX_Bomba" & x
                .Text = "Bomba Circulação"
                ' Yarn takes pump 1 where the fabric rope groups would be, fabric pump 2 where
                ' the yarn DF/FD group would be.
                .Location = If(x = 1, New Point(470, 522), New Point(470, 332))
                .Size = New Size(187, 82)
                .Tag = 3 + x
                AddHandler .MouseDown, AddressOf FRM_Home.SArrasta_MouseDown
            End With
            LBL_Bomba(x) = New Label
            With LBL_Bomba(x)
                .Name = "LBL_Bomba" & x
                .Location = New Point(78, 14)
                .Size = New Size(105, 14)
                .TextAlign = ContentAlignment.MiddleCenter
            End With
            TXT_Bomba(x) = New TextBox
            With TXT_Bomba(x)
                .Name = "TXT_Bomba" & x
                .Location = New Point(78, 28)
                .Size = New Size(105, 20)
                .Tag = x
                AddHandler .KeyDown, AddressOf STXT_Bomba_Confirma
                AddHandler .Leave, AddressOf STXT_Bomba_Confirma
            End With
            GRBOX_Bomba(x).Controls.Add(LBL_Bomba(x))
            GRBOX_Bomba(x).Controls.Add(TXT_Bomba(x))
            FRM_Home.Controls.Add(GRBOX_Bomba(x))
            GRBOX_Bomba(x).BringToFront()
        Next

        Dim Nome_Bomba() As String = {"", "Bomba", "-", "+", "DF", "FD", "Bomba", "-", "+"}
        Dim Local_Bomba() As Rectangle = {Nothing,
            New Rectangle(4, 14, 70, 34), New Rectangle(4, 50, 42, 28), New Rectangle(49, 50, 42, 28),
            New Rectangle(94, 50, 42, 28), New Rectangle(139, 50, 42, 28),
            New Rectangle(4, 14, 70, 34), New Rectangle(4, 50, 42, 28), New Rectangle(49, 50, 42, 28)}
        For x As Integer = 1 To BTN_Bomba.Length - 1
            BTN_Bomba(x) = New Button
            With BTN_Bomba(x)
                .Name = "BTN_Bomba" & x
                .Bounds = Local_Bomba(x)
                .Tag = x
                .Text = Nome_Bomba(x)
                .BackColor = CType(Cor_Fundo_Desligado, Color)
                .ForeColor = CType(Cor_Letra_Desligado, Color)
                Select Case x
                    Case 2, 3, 7, 8
                        AddHandler .MouseDown, AddressOf SBTN_Bomba_MouseDown
                    Case Else
                        AddHandler .Click, AddressOf SBTN_Bomba_Click
                End Select
            End With
            GRBOX_Bomba(If(x <= 5, 1, 2)).Controls.Add(BTN_Bomba(x))
        Next
    End Sub

    Private Sub SBTN_Bomba_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tag As Integer = Integer.Parse(CType(sender, Button).Tag.ToString())

        If Not (Padrao.C_Log.FValida_Usuario(25, False)) Then Exit Sub

        Select Case tag
            Case 1
                Bomba_Liga(1) = Not Bomba_Liga(1)
            Case 4
                Bomba_DF = Not Bomba_DF
                Bomba_FD = False
            Case 5
                Bomba_FD = Not Bomba_FD
                Bomba_DF = False
            Case 6
                Bomba_Liga(2) = Not Bomba_Liga(2)
        End Select
    End Sub

    ''' <summary>
    ''' A press asks for one speed step; C_Bomba_De_Circulacao takes it on the next scan and turns
    ''' the button back to the off colour.
    ''' </summary>
    Private Sub SBTN_Bomba_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim tag As Integer = Integer.Parse(CType(sender, Button).Tag.ToString())

        If Not (Padrao.C_Log.FValida_Usuario(25, False)) Then Exit Sub

        Select Case tag
            Case 2 : Bomba_Menos_Vel(1) = True
            Case 3 : Bomba_Mais_Vel(1) = True
            Case 7 : Bomba_Menos_Vel(2) = True
            Case 8 : Bomba_Mais_Vel(2) = True
        End Select
        BTN_Bomba(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
    End Sub

    ''' <summary>
    ''' Enter, or leaving the box, presets the pump at the speed typed.
    ''' </summary>
    Private Sub STXT_Bomba_Confirma(ByVal sender As Object, ByVal e As System.EventArgs)
        If TypeOf e Is KeyEventArgs AndAlso CType(e, KeyEventArgs).KeyCode <> Keys.Enter Then Exit Sub
        Dim txt As TextBox = CType(sender, TextBox)
        If txt.Text = "" Then Exit Sub
        If Not (Padrao.C_Log.FValida_Usuario(25, False)) Then Exit Sub

        Dim tag As Integer = Integer.Parse(txt.Tag.ToString())
        Bomba_Set_RPM(tag) = Val(txt.Text)
        Bomba_Preset_Potel_Frm(tag) = True
        txt.Text = ""
    End Sub
#End Region

#Region "Molinelos"
    ''' <summary>
    ''' Reel n uses buttons 4n-3 to 4n: reverse, forward, less and more speed, as C_IHM reads them.
    ''' FRM_Home drags the groups (layout slots xy0 to xy3, kept in Tag).
    ''' </summary>
    Private Sub SGrupos_Molinelos()
        Dim Nome_Molinelo() As String = {"Reverso", "Frente", "-", "+"}
        Dim Local_Molinelo() As Rectangle = {New Rectangle(4, 14, 58, 22), New Rectangle(64, 14, 58, 22),
                                              New Rectangle(4, 38, 58, 22), New Rectangle(64, 38, 58, 22)}

        For x As Integer = 1 To GRBOX_Molinelo.Length - 1
            GRBOX_Molinelo(x) = New GroupBox
            With GRBOX_Molinelo(x)
                .Name = "GRBOX_Molinelo" & x
                .Text = "Molinelo " & x
                ' Stacked where the yarn dryer group would be.
                .Location = New Point(661, 418 + (x - 1) * 64)
                .Size = New Size(187, 62)
                .Tag = x - 1
                AddHandler .MouseDown, AddressOf FRM_Home.SArrasta_MouseDown
            End With
            LBL_Molinelo(x) = New Label
            With LBL_Molinelo(x)
                .Name = "LBL_Molinelo" & x
                .Location = New Point(124, 14)
                .Size = New Size(59, 22)
                .TextAlign = ContentAlignment.MiddleCenter
            End With
            TXT_Molinelo(x) = New TextBox
            With TXT_Molinelo(x)
                .Name = "TXT_Molinelo" & x
                .Location = New Point(124, 38)
                .Size = New Size(59, 20)
                .Tag = x
                AddHandler .KeyDown, AddressOf STXT_Molinelo_Confirma
                AddHandler .Leave, AddressOf STXT_Molinelo_Confirma
            End With
            GRBOX_Molinelo(x).Controls.Add(LBL_Molinelo(x))
            GRBOX_Molinelo(x).Controls.Add(TXT_Molinelo(x))

            For y As Integer = 0 To 3
                Dim b As Integer = 4 * x - 3 + y
                BTN_Molinelo(b) = New Button
                With BTN_Molinelo(b)
                    .Name = "BTN_Molinelo" & b
                    .Bounds = Local_Molinelo(y)
                    .Tag = b
                    .Text = Nome_Molinelo(y)
                    .BackColor = CType(Cor_Fundo_Desligado, Color)
                    .ForeColor = CType(Cor_Letra_Desligado, Color)
                    If y < 2 Then
                        AddHandler .Click, AddressOf SBTN_Molinelo_Click
                    Else
                        AddHandler .MouseDown, AddressOf SBTN_Molinelo_MouseDown
                    End If
                End With
                GRBOX_Molinelo(x).Controls.Add(BTN_Molinelo(b))
            Next

            FRM_Home.Controls.Add(GRBOX_Molinelo(x))
            GRBOX_Molinelo(x).BringToFront()
        Next
    End Sub

    ''' <summary>
    ''' Forward and reverse are kept apart here; C_CMolinelo drives the reel from them.
    ''' </summary>
    Private Sub SBTN_Molinelo_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tag As Integer = Integer.Parse(CType(sender, Button).Tag.ToString())
        Dim n As Integer = (tag + 3) \ 4

        If Not (Padrao.C_Log.FValida_Usuario(24, False)) Then Exit Sub

        If tag = 4 * n - 3 Then
            Molinelo_BTN_Frm_Reverso(n) = Not Molinelo_BTN_Frm_Reverso(n)
            If Molinelo_BTN_Frm_Reverso(n) Then Molinelo_BTN_Frm_Frente(n) = False
        Else
            Molinelo_BTN_Frm_Frente(n) = Not Molinelo_BTN_Frm_Frente(n)
            If Molinelo_BTN_Frm_Frente(n) Then Molinelo_BTN_Frm_Reverso(n) = False
        End If
    End Sub

    ''' <summary>
    ''' A press asks for one speed step; C_Molinelos takes it on the next scan and C_IHM turns the
    ''' button back to the off colour.
    ''' </summary>
    Private Sub SBTN_Molinelo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim tag As Integer = Integer.Parse(CType(sender, Button).Tag.ToString())
        Dim n As Integer = (tag + 3) \ 4

        If Not (Padrao.C_Log.FValida_Usuario(24, False)) Then Exit Sub

        If tag = 4 * n Then
            Molinelo_Mais_Vel(n) = True
        Else
            Molinelo_Menos_Vel(n) = True
        End If
        BTN_Molinelo(tag).BackColor = CType(Cor_Fundo_Ligado, Color)
    End Sub

    ''' <summary>
    ''' Enter, or leaving the box, presets the reel at the speed typed.
    ''' </summary>
    Private Sub STXT_Molinelo_Confirma(ByVal sender As Object, ByVal e As System.EventArgs)
        If TypeOf e Is KeyEventArgs AndAlso CType(e, KeyEventArgs).KeyCode <> Keys.Enter Then Exit Sub
        Dim txt As TextBox = CType(sender, TextBox)
        If txt.Text = "" Then Exit Sub
        If Not (Padrao.C_Log.FValida_Usuario(24, False)) Then Exit Sub

        Dim tag As Integer = Integer.Parse(txt.Tag.ToString())
        Molinelo_Frm_Txt_Set_MPM(tag) = Val(txt.Text)
        Molinelo_Preset_Potel_Frm(tag) = True
        txt.Text = ""
    End Sub
#End Region

#Region "Intervencao"
    ''' <summary>
    ''' Label 1 names the step, label 2 shows the intervention text; button 1 confirms the
    ''' intervention, button 2 silences its horn. C_Intervencao puts them on PNEL_Intervencao.
    ''' </summary>
    Private Sub SIntervencao()
        For x As Integer = 1 To LBL_Intervencao.Length - 1
            LBL_Intervencao(x) = New Label
            With LBL_Intervencao(x)
                .Name = "LBL_Intervencao" & x
                .Location = New Point(10, If(x = 1, 10, 45))
                .Size = New Size(408, If(x = 1, 30, 85))
                .Font = New Font("Arial", If(x = 1, 14.0!, 12.0!), FontStyle.Bold)
                .TextAlign = ContentAlignment.MiddleCenter
            End With
        Next
        For x As Integer = 1 To BTN_Intervencao.Length - 1
            BTN_Intervencao(x) = New Button
            With BTN_Intervencao(x)
                .Name = "BTN_Intervencao" & x
                .Location = New Point(If(x = 1, 10, 218), 140)
                .Size = New Size(200, 50)
                .Tag = x
                .Text = If(x = 1, "Confirma", "Cala Buzina")
                .BackColor = CType(Cor_Fundo_Operacao, Color)
                .ForeColor = CType(Cor_Letra_Operacao, Color)
                AddHandler .Click, AddressOf SBTN_Intervencao_Click
            End With
        Next
    End Sub

    Private Sub SBTN_Intervencao_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If Integer.Parse(CType(sender, Button).Tag.ToString()) = 1 Then
            PUBLICA.Intervencao = False
        Else
            PUBLICA.Frm_Botao_Cala_Buzina_Intervencao = True
        End If
    End Sub
#End Region

End Class

' Tracks the machine cycle's run state and timing from the operator button flags in PUBLICA,
' producing the on, waiting and paused flags, the elapsed cycle time text and the pause times.
' SCiclo is called repeatedly: it consumes the start, continue and shutdown flags, keeps the cycle
' counter in step with PUBLICA.Tempo_Decorrido_Ciclo, calls SPausa, and on shutdown clears state
' through SReseta_Variáveis. SCiclo_IHM only reads the resulting flags and Ciclo_HMS to relabel
' and enable the home-screen buttons, so it shows current values when run after SCiclo. State is
' shared through PUBLICA, IHM and RETENTIVOS.
Imports Padrao

Public Class C_CICLO

    Private Formata_Tempo As New FB_Formata_HMS
    ''' <summary>
    ''' Restarted once on each rise of CICLO_STATUS_LIGADO and stopped and zeroed when it drops;
    ''' after the first scan its Segundos is also rewritten from PUBLICA.Tempo_Decorrido_Ciclo on
    ''' every pass.
    ''' </summary>
    Private lcont_Tempo_Do_Ciclo As New FB_Contador(False)
    ''' <summary>
    ''' The current-pause counter is zeroed whenever a pause ends, so it measures only the ongoing
    ''' pause; the total counter is only stopped, so it accumulates across pauses until the cycle
    ''' goes off.
    ''' </summary>
    Private lcont_Pausa_Atual As New FB_Contador(False)
    Private lcont_Pausa_Total As New FB_Contador(False)
    Dim Sql As String = ""
    Dim Erro As String = ""
    ''' <summary>
    ''' Filled by SPausa on each pass: T_ fields hold counter seconds, the H/M/S fields and HMS
    ''' strings are their formatted parts.
    ''' </summary>
    Public Pausa_HMS_Total As String,
        Pausa_HMS_Atual As String,
        Pausa_H_Total As Integer,
        Pausa_H_Atual As Integer,
        Pausa_M_Total As Integer,
        Pausa_M_Atual As Integer,
        Pausa_S_Total As Integer,
        Pausa_S_Atual As Integer,
        T_Pausa_Total As Long,
        T_Pausa_Atual As Long
    Public Operacoes_Passo_Atual As String
    Public Ciclo_Status As String
    Public Ciclo_HMS As String
    Private H As Integer,
        M As Integer,
        S As Integer

    Public Dados_Partida(9) As String
    ''' <summary>
    ''' Previous-pass copy of CICLO_STATUS_LIGADO, so the cycle counter restarts once per start
    ''' rather than on every pass.
    ''' </summary>
    Private Memoria_Ciclo_Ligado As Boolean
    Public Sub SCiclo()
        ' The start flag is cleared once handled, so one press starts the cycle once; it also sets
        ' Boole_7 to 0 in tbplc_programa.
        If PUBLICA.Frm_Botao_Ciclo_Inicia Then
            PUBLICA.CICLO_STATUS_LIGADO = True
            PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False
            PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False
            PUBLICA.Frm_Botao_Ciclo_Inicia = False
            BD_Tint.oConn.Execute("UPDATE tbplc_programa SET Boole_7 = 0")
        End If

        If PUBLICA.CICLO_STATUS_LIGADO And Not Memoria_Ciclo_Ligado Then
            lcont_Tempo_Do_Ciclo.Parar()
            lcont_Tempo_Do_Ciclo.Zerar()
            lcont_Tempo_Do_Ciclo.Iniciar()
            Memoria_Ciclo_Ligado = True
        End If

        If Not PUBLICA.CICLO_STATUS_LIGADO Then
            lcont_Tempo_Do_Ciclo.Parar()
            lcont_Tempo_Do_Ciclo.Zerar()
            Memoria_Ciclo_Ligado = False
        End If

        ' On the first scan the counter's minutes are published; afterwards the counter is set
        ' from the stored minutes, rounded by CInt, e.g. 2.6 becomes 3 and Segundos becomes 180.
        If PUBLICA.Primeiro_Scan Then
            PUBLICA.Tempo_Decorrido_Ciclo = lcont_Tempo_Do_Ciclo.Segundos / 60
        Else
            lcont_Tempo_Do_Ciclo.Segundos = CInt(PUBLICA.Tempo_Decorrido_Ciclo) * 60
        End If

        ' Splits the counter seconds into H, M and S with the given masks and writes the text into
        ' Ciclo_HMS, which SCiclo_IHM shows.
        Formata_Tempo.SFormata_Segundos_Em_HMS(lcont_Tempo_Do_Ciclo.Segundos, H, "00H", M, "00M", S, "00S", Ciclo_HMS)

        ' Runs before the wait, continue and shutdown handling below, so SPausa sees the wait
        ' state left by the previous pass.
        SPausa()

        ' The wait button flag is left set here; only the end-of-cycle branch below clears it, and
        ' SCiclo_IHM reads it to show the continue and shutdown buttons.
        If PUBLICA.Frm_Botao_Ciclo_Em_Espera Then
            PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True
        End If

        If PUBLICA.Frm_Botao_Ciclo_Continua Then
            PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False
            PUBLICA.Frm_Botao_Ciclo_Continua = False
        End If

        ' Shutdown only raises IHM.Exibe_Frm_Fim_Ciclo; the actual clearing happens in the next
        ' block, on this pass and on every pass while that flag stays True.
        If PUBLICA.Frm_Botao_Ciclo_Desliga Then
            PUBLICA.Frm_Botao_Ciclo_Desliga = False
            IHM.Exibe_Frm_Fim_Ciclo = True
        End If

        If IHM.Exibe_Frm_Fim_Ciclo Then
            PUBLICA.CICLO_STATUS_LIGADO = False
            PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False
            PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False
            PUBLICA.Frm_Botao_Ciclo_Continua = False
            PUBLICA.Frm_Botao_Ciclo_Em_Espera = False
            PUBLICA.Frm_Botao_Ciclo_Inicia = False
            PUBLICA.Frm_Botao_Ciclo_Pausa = False

            ' The IsNothing check guards the Visible read; the panel reference is dropped only
            ' when the panel was visible.
            If Not IsNothing(PNEL_Intervencao) Then
                If PNEL_Intervencao.Visible = True Then
                    PNEL_Intervencao.Visible = False
                    PNEL_Intervencao = Nothing
                End If
            End If

            PUBLICA.Intervencao = False
            RETENTIVOS.Enche_Rel_Banho_Partida = 0
            PUBLICA.Peso_Partida = 0

        End If

        ' Also runs on the shutdown pass, since the block above has just cleared
        ' CICLO_STATUS_LIGADO; while off, the dosing groups and step variables are reset on every
        ' pass.
        If Not PUBLICA.CICLO_STATUS_LIGADO Then
            PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False
            PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False
            PUBLICA.Dosador_1_Grupo_De_Produtos = 0
            PUBLICA.Dosador_2_Grupo_De_Produtos = 0
            SReseta_Variáveis()
        End If

        ' Wait takes priority over pause, and pause over on, because a cycle can hold several of
        ' these flags at once.
        If PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
            Ciclo_Status = "ESPERA"
        ElseIf PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Then
            Ciclo_Status = "PAUSADO"
        ElseIf PUBLICA.CICLO_STATUS_LIGADO Then
            Ciclo_Status = "LIGADO"
        Else
            Ciclo_Status = "DESLIGADO"
        End If
    End Sub

    ''' <summary>
    ''' Any exception while setting controls is caught and only its message kept in Erro, so a
    ''' failed update leaves the remaining buttons as they were.
    ''' </summary>
    Public Sub SCiclo_IHM()
        Try
            FRM_Home.Lbl_Tempo_Ciclo.Text = "Ciclo " & Ciclo_HMS

            If IHM.Exibe_Frm_Fim_Ciclo Then
                FRM_Home.Pn_Recirculo.Visible = False
                FRM_Home.Pn_VAI_PARA_PASSO_Carrega_Partida.Visible = False
            End If

            ' Button 4 shows the pause state: marked with the on colors while paused, offered as a
            ' pause action while running and not waiting, and disabled otherwise.
            If PUBLICA.CICLO_STATUS_LIGADO And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Then
                BTN_Fixo_Home(4).Text = "Ciclo Pausado"
                BTN_Fixo_Home(4).BackColor = Cor_Fundo_Ligado
                BTN_Fixo_Home(4).ForeColor = Cor_Letra_Ligado
                BTN_Fixo_Home(4).Enabled = True
            ElseIf PUBLICA.CICLO_STATUS_LIGADO And Not PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
                BTN_Fixo_Home(4).Text = "Pausar Ciclo"
                BTN_Fixo_Home(4).BackColor = Cor_Fundo_Operacao
                BTN_Fixo_Home(4).ForeColor = Cor_Letra_Operacao
                BTN_Fixo_Home(4).Enabled = True
            Else
                BTN_Fixo_Home(4).Text = "........."
                BTN_Fixo_Home(4).BackColor = Cor_Fundo_Operacao
                BTN_Fixo_Home(4).ForeColor = Cor_Letra_Operacao
                BTN_Fixo_Home(4).Enabled = False
            End If

            ' While waiting neither branch applies, so buttons 1 and 2 keep their earlier text
            ' until the wait-button block below overwrites them.
            If PUBLICA.CICLO_STATUS_LIGADO And Not PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
                If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Then
                    BTN_Fixo_Home(1).Text = "Ciclo Ligado (Pausado)"
                Else
                    BTN_Fixo_Home(1).Text = "Ciclo Ligado"
                End If
                BTN_Fixo_Home(2).Text = "Colocar Em Espera"
                BTN_Fixo_Home(1).BackColor = Cor_Fundo_Ligado
                BTN_Fixo_Home(1).ForeColor = Cor_Letra_Ligado
                BTN_Fixo_Home(2).BackColor = Cor_Fundo_Operacao
                BTN_Fixo_Home(2).ForeColor = Cor_Letra_Operacao
                BTN_Fixo_Home(2).Enabled = True
            ElseIf Not PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA Then
                BTN_Fixo_Home(1).Text = "Iniciar Ciclo"
                BTN_Fixo_Home(2).Text = "........."
                BTN_Fixo_Home(1).BackColor = Cor_Fundo_Operacao
                BTN_Fixo_Home(1).ForeColor = Cor_Letra_Operacao
                BTN_Fixo_Home(2).BackColor = Cor_Fundo_Operacao
                BTN_Fixo_Home(2).ForeColor = Cor_Letra_Operacao
                BTN_Fixo_Home(2).Enabled = False
            End If

            ' Tests the wait button flag rather than the wait state, so the continue and shutdown
            ' options appear from the press until shutdown clears the flag.
            If PUBLICA.Frm_Botao_Ciclo_Em_Espera Then
                BTN_Fixo_Home(1).Text = "Continuar Ciclo"
                BTN_Fixo_Home(3).Enabled = True
                BTN_Fixo_Home(2).Text = "........."
                BTN_Fixo_Home(3).Text = "Desligar Ciclo"
                BTN_Fixo_Home(1).BackColor = Cor_Fundo_Operacao
                BTN_Fixo_Home(1).ForeColor = Cor_Letra_Operacao
                BTN_Fixo_Home(2).BackColor = Cor_Fundo_Operacao
                BTN_Fixo_Home(2).ForeColor = Cor_Letra_Operacao
                BTN_Fixo_Home(1).Enabled = True
                BTN_Fixo_Home(2).Enabled = False
            Else
                BTN_Fixo_Home(3).Text = "........."
                BTN_Fixo_Home(3).Enabled = False
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the pause state on every pass from all sources, so pause ends as soon as none
    ''' holds.
    ''' </summary>
    Private Sub SPausa()
        Try
            'Tratamento Para Pausa de Parada
            If IHM.Painel_Partida_Visivel Then
                ' A visible partida panel forces the pause flag, which then stays set until an
                ' intervention pause or cycle off clears it.
                PUBLICA.Frm_Botao_Ciclo_Pausa = True
            End If

            ' Pause holds if any one holds: the pause flag, intervention pause, Config_Boole(28)
            ' without ED_PROJETO(66), in "Malha" config any Molinelos roller alarm equal to 15
            ' (Estatico) or 2 (Dinamico) or the unified Enrosco alarm, the Dosador1 panel in "Fio"
            ' config with Config_Boole(17), latched alarm 103 unless waiting, or latched alarm
            ' 102.
            If PUBLICA.Frm_Botao_Ciclo_Pausa Or Intervencao.Pausa Or
                            (Config_Boole(28) And Not ED_PROJETO(66)) Or
                            (Config_Varchar(0) = "Malha" And
                            (Molinelos.Alarme_Roelete_1_Estatico = 15 Or Molinelos.Alarme_Roelete_1_Dinamico = 2 Or
                            Molinelos.Alarme_Roelete_2_Estatico = 15 Or Molinelos.Alarme_Roelete_2_Dinamico = 2 Or
                            Molinelos.Alarme_Roelete_3_Estatico = 15 Or Molinelos.Alarme_Roelete_3_Dinamico = 2 Or
                            Molinelos.Alarme_Roelete_4_Estatico = 15 Or Molinelos.Alarme_Roelete_4_Dinamico = 2 Or
                            Molinelos.Alarme_Enrosco_Unificado)) Or
                            (IHM.Pn_Dosador1_Visivel And Config_Varchar(0) = "Fio" And Config_Boole(17)) Or
                            (Alarme_Selo(103) And Not PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA) Or
                            Alarme_Selo(102) Then

                PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True
            Else
                PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False
            End If

            ' Clearing the button flag here means that when the intervention pause ends the cycle
            ' does not stay paused through the button flag.
            If Intervencao.Pausa Then
                PUBLICA.Frm_Botao_Ciclo_Pausa = False
            End If

            If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA Then
                lcont_Pausa_Atual.Iniciar()
                lcont_Pausa_Total.Iniciar()
            Else
                lcont_Pausa_Atual.Parar()
                lcont_Pausa_Atual.Zerar()
                lcont_Pausa_Total.Parar()
            End If

            'Limpando as pausas se o ciclo não está ligado.
            If Not PUBLICA.CICLO_STATUS_LIGADO Then
                ' With the cycle off both pause counters are zeroed, so the next cycle starts its
                ' pause total from zero.
                PUBLICA.Frm_Botao_Ciclo_Pausa = False
                T_Pausa_Total = 0
                lcont_Pausa_Atual.Parar()
                lcont_Pausa_Atual.Zerar()
                lcont_Pausa_Total.Parar()
                lcont_Pausa_Total.Zerar()
            End If

            ' Read after the start, stop and zero steps, so the values reflect this pass's pause
            ' decision.
            T_Pausa_Total = lcont_Pausa_Total.Segundos
            T_Pausa_Atual = lcont_Pausa_Atual.Segundos

            Formata_Tempo.SFormata_Segundos_Em_HMS(T_Pausa_Total,
                                                   Pausa_H_Total, "00H",
                                                   Pausa_M_Total, "00M",
                                                   Pausa_S_Total, "00S",
                                                   Pausa_HMS_Total)

            Formata_Tempo.SFormata_Segundos_Em_HMS(T_Pausa_Atual,
                                                   Pausa_H_Atual, "00H",
                                                   Pausa_M_Atual, "00M",
                                                   Pausa_S_Atual, "00S",
                                                   Pausa_HMS_Atual)

            ' Mirrors the pause state into alarm 98 on each pass.
            Alarme(98) = PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub


    ''' <summary>
    ''' Called by SCiclo on every pass while the cycle is off; clears the step-start memory, the
    ''' dosing degree values and Partida_Iniciada, then resets the operations through
    ''' Nome_das_Operacoes.
    ''' </summary>
    Public Sub SReseta_Variáveis()
        PUBLICA.Passo_Anterior_Inicio_Do_Passo = 0
        PUBLICA.OPERACAO_Dosador_1_Graus = 0
        PUBLICA.OPERACAO_Graus_Dosador2 = 0
        PUBLICA.Partida_Iniciada = False
        Nome_das_Operacoes.SReseta_Operacoes()
    End Sub

End Class

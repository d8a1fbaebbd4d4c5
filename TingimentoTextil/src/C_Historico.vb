' Writes the cycle history to tbhistorico, one pass per call. Edge memories turn the cycle, pause,
' wait, intervention and temperature-alarm signals into start and end timestamps. Any edge, or 60
' seconds since the last row, triggers a row holding the machine readings of that moment. Before
' each insert SApaga_Antigos purges rows whose end time is more than two days old. Nothing is
' written while Config_Boole(42) is false or while no cycle is running.
Imports Padrao
Public Class C_Historico

    ''' <summary>
    ''' Drives the periodic save: a row is written once this reaches 60 seconds, and it is zeroed at
    ''' every write.
    ''' </summary>
    Dim lcont_Salva_Historico As New Padrao.FB_Contador(False)

    Public Ciclo_Inicio As String = ""
    Public Ciclo_Fim As String = ""
    ''' <summary>
    ''' Copied into Boole_13 and cleared as soon as the statement text is built, so each raise of
    ''' the flag shows in one row.
    ''' </summary>
    Public Memoria_Entra_No_Passo As Boolean = False
    ''' <summary>
    ''' True only while a call runs past the enable check; every exit path sets it back to false.
    ''' </summary>
    Public Registrando As Boolean = False

    ''' <summary>
    ''' Edge memories: each one keeps the last seen state of one signal, so a start or end time is
    ''' stamped only on the scan where that signal changes.
    ''' </summary>
    Dim Memoria_Ciclo_Ligado As Boolean = False
    ''' <summary>
    ''' Starts false and is set true on every exit path, so only a row written on the first call
    ''' after this object is created carries false in Boole_12.
    ''' </summary>
    Dim Tem_Energia As Boolean = False
    Dim Memoria_Inicio As Boolean = False
    Dim Memoria_Fim As Boolean = False
    Dim Memoria_Pausa As Boolean = False
    Dim Memoria_Espera As Boolean = False
    Dim Memoria_Interv As Boolean = False
    Dim Memoria_Ag_Graus As Boolean = False

    ''' <summary>
    ''' Set by a change in any tracked signal to force an immediate write instead of waiting for the
    ''' 60-second timer.
    ''' </summary>
    Dim Salva_Inicio As Boolean = False
    Dim Salva_Fim As Boolean = False
    Dim Salva_Pausa As Boolean = False
    Dim Salva_Espera As Boolean = False
    Dim Salva_Interv As Boolean = False
    Dim Salva_Ag_Graus As Boolean = False

    Dim Pausa_Inicio As String = String.Empty
    Dim Pausa_Fim As String = String.Empty
    Dim Espera_Inicio As String = String.Empty
    Dim Espera_Fim As String = String.Empty
    Dim Interv_Inicio As String = String.Empty
    Dim Interv_Fim As String = String.Empty
    Dim Ag_Graus_Inicio As String = ""
    Dim Ag_Graus_Fim As String = ""
    Dim Data_Registro As String = ""
    Dim Partida_Registro As String = ""

    Dim Sql As String
    Dim Erro As String
    Public Sub SHistorico()

        Try


            ' History disabled: the memories are cleared, so enabling it while a cycle is on
            ' records a fresh start row.
            If Config_Boole(42) = False Then
                Memoria_Ciclo_Ligado = False
                lcont_Salva_Historico.Zerar()
                lcont_Salva_Historico.Parar()
                Tem_Energia = True
                Registrando = False
                Memoria_Ag_Graus = False
                Memoria_Interv = False
                Memoria_Pausa = False
                Memoria_Espera = False
                Memoria_Inicio = False
                Memoria_Fim = False
                Exit Sub

            Else

                Registrando = True
                ' The end panel clears PUBLICA.Partida on the screen thread, maybe before this scan
                ' writes the end row, so the rows take the code as it was before the end.
                If Not IHM.Exibe_Frm_Fim_Ciclo Then Partida_Registro = PUBLICA.Partida
                ' These placeholder times are reloaded on every scan. A row carries a real start
                ' or end time only when it is written on the scan where that edge occurred.
                Ciclo_Inicio = "2020-01-01 01:01:01"
                Ciclo_Fim = "2020-01-01 01:01:03"
                If PUBLICA.CICLO_STATUS_LIGADO = True Then
                    If Memoria_Ciclo_Ligado = False Then
                        Ciclo_Inicio = Now.ToString("yyyy-MM-dd HH:mm:ss tt")
                        Memoria_Inicio = True
                        Memoria_Ciclo_Ligado = True
                        Salva_Inicio = True
                    End If
                Else
                    ' Falling edge: the end is stamped and this scan still writes the row carrying
                    ' it. The next scan takes the idle branch below.
                    If Memoria_Ciclo_Ligado = True Then
                        Ciclo_Fim = Now.ToString("yyyy-MM-dd HH:mm:ss tt")
                        Memoria_Fim = True
                        Memoria_Ciclo_Ligado = False
                        Salva_Fim = True
                    Else
                        ' Cycle off and already seen as off: the pass ends here, so nothing is
                        ' written while idle.
                        Memoria_Ciclo_Ligado = False
                        lcont_Salva_Historico.Zerar()
                        lcont_Salva_Historico.Parar()
                        Tem_Energia = True
                        Registrando = False
                        Memoria_Ag_Graus = False
                        Memoria_Interv = False
                        Memoria_Pausa = False
                        Memoria_Espera = False
                        Memoria_Inicio = False
                        Memoria_Fim = False
                        Exit Sub
                    End If
                End If

                Pausa_Inicio = "2020-01-01 01:01:01"
                Pausa_Fim = "2020-01-01 01:01:03"
                ' Pause, wait, intervention and temperature alarm all follow this pattern. The
                ' start is stamped when the signal turns on and the end when it turns off, and
                ' both edges force a write.
                If PUBLICA.Frm_Botao_Ciclo_Pausa = True Then
                    If Memoria_Pausa = False Then
                        Pausa_Inicio = Now.ToString("yyyy-MM-dd HH:mm:ss tt")
                        Memoria_Pausa = True
                        Salva_Pausa = True
                    End If
                Else
                    If Memoria_Pausa = True Then
                        Pausa_Fim = Now.ToString("yyyy-MM-dd HH:mm:ss tt")
                        Memoria_Pausa = False
                        Salva_Pausa = True
                    End If
                End If


                Espera_Inicio = "2020-01-01 01:01:01"
                Espera_Fim = "2020-01-01 01:01:03"
                If PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = True Then
                    If Memoria_Espera = False Then
                        Espera_Inicio = Now.ToString("yyyy-MM-dd HH:mm:ss tt")
                        Memoria_Espera = True
                        Salva_Espera = True
                    End If
                Else
                    If Memoria_Espera = True Then
                        Espera_Fim = Now.ToString("yyyy-MM-dd HH:mm:ss tt")
                        Memoria_Espera = False
                        Salva_Espera = True
                    End If
                End If

                Interv_Inicio = "2020-01-01 01:01:01"
                Interv_Fim = "2020-01-01 01:01:03"
                If PUBLICA.Intervencao = True Then
                    If Memoria_Interv = False Then
                        Interv_Inicio = Now.ToString("yyyy-MM-dd HH:mm:ss tt")
                        Memoria_Interv = True
                        Salva_Interv = True
                    End If
                Else
                    If Memoria_Interv = True Then
                        Interv_Fim = Now.ToString("yyyy-MM-dd HH:mm:ss tt")
                        Memoria_Interv = False
                        Salva_Interv = True
                    End If
                End If

                Ag_Graus_Inicio = "2020-01-01 01:01:01"
                Ag_Graus_Fim = "2020-01-01 01:01:03"
                If PUBLICA.Alarme_Temperatura = True Then
                    If Memoria_Ag_Graus = False Then
                        Ag_Graus_Inicio = Now.ToString("yyyy-MM-dd HH:mm:ss tt")
                        Memoria_Ag_Graus = True
                        Salva_Ag_Graus = True
                    End If
                Else
                    If Memoria_Ag_Graus = True Then
                        Ag_Graus_Fim = Now.ToString("yyyy-MM-dd HH:mm:ss tt")
                        Memoria_Ag_Graus = False
                        Salva_Ag_Graus = True
                    End If
                End If

                ' A forced write also zeroes the timer, so the next periodic row comes 60 seconds
                ' after the last row of any kind.
                lcont_Salva_Historico.Iniciar()
                If lcont_Salva_Historico.Segundos >= 60 Or Salva_Inicio = True Or Salva_Fim = True Or Salva_Pausa = True _
                    Or Salva_Interv = True Or Salva_Ag_Graus = True Or Salva_Espera = True Then

                    lcont_Salva_Historico.Zerar()
                    Salva_Inicio = False
                    Salva_Fim = False
                    Salva_Espera = False
                    Salva_Pausa = False
                    Salva_Interv = False
                    Salva_Ag_Graus = False

                    ' The purge runs before every insert, so during a cycle it runs at least once
                    ' a minute and again at each edge.
                    SApaga_Antigos()

                    Data_Registro = Now.ToString("yyyy-MM-dd HH:mm:ss tt")
                    ' Readings with decimals are stored as integers times 10; for example, 85.37
                    ' degrees gives CInt(853.7) = 854. Booleans are concatenated as their text
                    ' True or False, and free-text values go through the six ? parameters.
                    Sql = "INSERT tbhistorico SET " &
                        "INICIO = '" & Ciclo_Inicio & "', " &
                        "FIM = '" & Ciclo_Fim & "', " &
                        "DATA = '" & Data_Registro & "', " &
                        "Int_0 = 0, " &
                        "Int_1 = " & Config_Int(0) & ", " &
                        "Int_2 = " & PUBLICA.Peso_Partida & ", " &
                        "Int_3 = " & CInt(PUBLICA.Litros_Encher) & ", " &
                        "Int_4 = " & PUBLICA.Maquina_Volume_Atual_Litros & ", " &
                        "Int_5 = " & CInt(RETENTIVOS.Enche_Rel_Banho_Partida * 10) & ", " &
                        "Int_6 = " & CInt(PUBLICA.Enche_Maquina_Rel_Banho * 10) & ", " &
                        "Int_7 = " & Bomba_RPM_Saida & ", " &
                    "Int_8 = " & PUBLICA.Molinelo_1_MPM_Potel & ", " &
                    "Int_9 = " & PUBLICA.Molinelo_2_MPM_Potel & ", " &
                    "Int_10 = " & PUBLICA.Molinelo_3_MPM_Potel & ", " &
                    "Int_11 = " & PUBLICA.Molinelo_4_MPM_Potel & ", " &
                    "Int_12 = " & PUBLICA.Maquina_Volume_Total_Litros & ", " &
                    "Int_13 = " & CInt(PUBLICA.Maquina_Graus_Set_Point * 10) & ", " &
                    "Int_14 = " & CInt(PUBLICA.Maquina_Graus_Atual * 10) & ", " &
                    "Int_15 = " & PUBLICA.Partida_Nivel_Enchimento & ", " &
                    "Int_16 = " & Enche_Maquina.Nivel_Enche_Maquina_Passo & ", " &
                    "Int_17 = " & PUBLICA.Tq_Auxiliar_Centimetros_Atual & ", " &
                    "Int_18 = " & PUBLICA.Centimetros_Atual_Maquina & ", " &
                    "Int_19 = 0, " &
                    "Int_20 = 0, " &
                    "Int_21 = " & PUBLICA.Passo_Atual & ", " &
                    "Int_22 = " & CInt(PUBLICA.SP_Pressao_Maquina_KgfCm2 * 10) & ", " &
                    "Int_23 = " & CInt(PUBLICA.Pressao_Atual_Maquina * 10) & ", " &
                    "Int_24 = " & CInt(RETENTIVOS.Dosador1_SP_Litros * 10) & ", " &
                    "Int_25 = " & CInt(PUBLICA.Dosador_1_Litros_Atual * 10) & ", " &
                    "Int_26 = " & CInt(RETENTIVOS.Dosador2_SP_Litros * 10) & ", " &
                    "Int_27 = " & CInt(PUBLICA.Litros_Atual_Dosador2 * 10) & ", " &
                    "Int_28 = 0, " &
                    "Int_29 = 0, " &
                    "Int_30 = 0, " &
                    "Int_31 = 0, " &
                    "Varchar_0 = ?, " &
                    "Varchar_1 = '0', " &
                    "Varchar_2 = '" & Data_Registro & "', " &
                    "Varchar_3 = ?, " &
                    "Varchar_4 = '" & Espera_Inicio & "', " &
                    "Varchar_5 = '" & Espera_Fim & "', " &
                    "Varchar_6 = '" & Pausa_Inicio & "', " &
                    "Varchar_7 = '" & Pausa_Fim & "', " &
                    "Varchar_8 = '" & Interv_Inicio & "', " &
                    "Varchar_9 = '" & Interv_Fim & "', " &
                    "Varchar_10 = '" & Ag_Graus_Inicio & "', " &
                    "Varchar_11 = '" & Ag_Graus_Fim & "', " &
                    "Varchar_12 = ?, " &
                    "Varchar_13 = ?, " &
                    "Varchar_14 = ?, " &
                    "Varchar_15 = ?, " &
                    "Varchar_16 = '" & CICLO.Ciclo_Status & "', " &
                    "Varchar_17 = '" & CICLO.Ciclo_HMS & "', " &
                    "Varchar_18 = '" & Ciclo_Inicio & "', " &
                    "Varchar_19 = '" & Ciclo_Fim & "', " &
                    "Varchar_20 = '0', " &
                    "Boole_1 = " & PUBLICA.Jato_Longo_True_Curto_False & ", " &
                    "Boole_2 = " & PUBLICA.Valvula_FD_True_DF_False & ", " &
                    "Boole_3 = " & PUBLICA.Saida_Bomba_Circulacao_Liga & ", " &
                    "Boole_4 = " & PUBLICA.Saida_Vapor & ", " &
                    "Boole_5 = " & PUBLICA.Saida_Resfriamento & ", " &
                    "Boole_6 = " & PUBLICA.Saida_Sangria & ", " &
                    "Boole_7 = " & PUBLICA.Intervencao & ", " &
                    "Boole_8 = " & PUBLICA.Frm_Botao_Ciclo_Pausa & ", " &
                    "Boole_9 = 0, " &
                    "Boole_10 = 0, " &
                    "Boole_11 = 0, " &
                    "Boole_12 = " & Tem_Energia & ", " &
                    "Boole_13 = " & Memoria_Entra_No_Passo & ";"
                    ' The order must match the ? markers in the statement (Varchar_0, 3, 12, 13,
                    ' 14 and 15 in that sequence), because ADO binds these parameters by position.
                    Dim Valores() As String = {FRM_Home.Txt_Alarmes.Text, Partida_Registro, PUBLICA.Operacoes_Ativas, Config_Varchar(0), C_Log.Usuario_Logado, FRM_Home.Lbl_Programa.Text}
                    Memoria_Entra_No_Passo = False
                    ' Called before each use of BD_Tint_Hist.oConn, both here and in
                    ' SApaga_Antigos.
                    Modulo_Banco.SBD_Hist_Abre()
                    Dim Cmd As New ADODB.Command
                    Cmd.ActiveConnection = BD_Tint_Hist.oConn
                    Cmd.CommandText = Sql
                    For Each Valor As String In Valores
                        ' Each parameter is sized to its own text, with a floor of 1 because an
                        ' empty value gives Len 0.
                        Cmd.Parameters.Append(Cmd.CreateParameter("", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(Valor)), Valor))
                    Next
                    Cmd.Execute()

                End If

            End If

        Catch ex As Exception

            ' The edge memories are cleared on any failure. The next scan with the cycle on then
            ' treats it as a new start and writes a start row.
            Erro = ex.Message

            Memoria_Ciclo_Ligado = False
            Tem_Energia = True
            Registrando = False
            Memoria_Ag_Graus = False
            Memoria_Interv = False
            Memoria_Pausa = False
            Memoria_Inicio = False
            Memoria_Fim = False
            Exit Sub

        End Try

        ' Reached after a normal pass, whether or not a row was written.
        Tem_Energia = True
        Registrando = False
    End Sub

    Private Sub SApaga_Antigos()
        Try
            Dim Dt As Date = Now.AddDays(-2)
            ' Same format as the stored times, so the DELETE compares this text. The fixed lower
            ' bound leaves out rows that hold the placeholder end time 2020-01-01 01:01:03.
            Dim Data As String = Dt.ToString("yyyy-MM-dd HH:mm:ss tt")

            Sql = "DELETE FROM tbhistorico WHERE FIM < '" & Data & "' AND FIM > '2021-01-01 01:01:03';"

            Modulo_Banco.SBD_Hist_Abre()

            BD_Tint_Hist.oConn.Execute(Sql)


        Catch ex As Exception

            ' Errors are only kept in Erro, so the insert that follows in SHistorico still runs.
            Erro = ex.Message
            Exit Sub

        End Try
    End Sub

    Public Sub SExcel(ByRef DGVW As DataGridView, ByRef PB As ProgressBar, Nome As String)

    End Sub

End Class

' Records periodic snapshots of process values, alarms and event timestamps as rows in the
' tbhistorico table. SHistorico is meant to be polled repeatedly. On each call it uses the
' Memoria_ flags to catch cycle, pause, intervention and temperature-alarm transitions, and it
' rebuilds semicolon-separated alarm lists. When its counter reaches 60 seconds, or a cycle has
' just started or ended, it calls SApaga_Antigos to delete rows older than two days and then
' inserts one new row. The flags, the counter and the shared Sql and Erro fields carry state
' between calls, so one instance must be polled continuously for transitions to be caught.
Imports Padrao
Imports ADODB

Public Class C_Provisoria

    ''' <summary>
    ''' Paces saving: a row is written once this reaches 60 seconds, and it is zeroed after each
    ''' save and whenever history is disabled.
    ''' </summary>
    Dim lcont_Salva_Historico As New FB_Contador(False)
    ''' <summary>
    ''' Inicio and Fim are never cleared back to blank, so every row repeats the latest known cycle
    ''' start and end until the next transition.
    ''' </summary>
    Public Inicio As String = ""
    Public Fim As String = ""
    ''' <summary>
    ''' Each Memoria_ flag keeps the previous state of one watched signal, so a timestamp is taken
    ''' only on the call where that signal changes.
    ''' </summary>
    Dim Memoria_Ciclo_Ligado As Boolean = False
    ''' <summary>
    ''' Starts False and is set True at the end of every call, so only a row inserted during the
    ''' first call after construction stores False in Boole_12.
    ''' </summary>
    Dim Tem_Energia As Boolean = False
    Dim Memoria_Inicio As Boolean = False
    Dim Memoria_Fim As Boolean = False
    Dim Memoria_Pausa As Boolean = False
    Dim Memoria_Interv As Boolean = False
    Dim Memoria_Ag_Graus As Boolean = False
    Dim Varchar0 As String = ""
    Dim Varchar1 As String = ""
    Dim Pausa_Inicio As String = String.Empty
    Dim Pausa_Fim As String = String.Empty
    Dim Interv_Inicio As String = String.Empty
    Dim Interv_Fim As String = String.Empty
    Dim Ag_Graus_Inicio As String = ""
    Dim Ag_Graus_Fim As String = ""
    Dim Data_Registro As String = ""
    Dim Sql As String
    Dim Erro As String

    ''' <summary>
    ''' Call periodically: it detects transitions, then saves a row only when the 60-second counter
    ''' has run out or a cycle start or end is pending.
    ''' </summary>
    Public Sub SHistorico()
        Try

            'verifica se o historico ta ativo
            If Config_Boole(42) = 0 Then
                ' With history disabled, the cycle memory is cleared and the counter is zeroed and
                ' stopped, so after re-enabling, a cycle already running is treated as a new
                ' start.
                Memoria_Ciclo_Ligado = 0
                lcont_Salva_Historico.Zerar()
                lcont_Salva_Historico.Parar()
                Tem_Energia = True
                Exit Sub
            End If

            'verifica inicio e final do ciclo para registrar uma vez
            If PUBLICA.CICLO_STATUS_LIGADO Then
                ' Rising edge of the cycle signal; Memoria_Inicio forces a save in this same call
                ' even if 60 seconds have not passed.
                If Not Memoria_Ciclo_Ligado Then
                    ' Timestamps are built without zero padding, so hour 9 and minute 5 appear as
                    ' "9:5", not "09:05".
                    Inicio = Now.Year & "-" & Now.Month & "-" & Now.Day & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second
                    Memoria_Inicio = True
                    Memoria_Ciclo_Ligado = True
                End If
            Else
                If Memoria_Ciclo_Ligado Then
                    Fim = Now.Year & "-" & Now.Month & "-" & Now.Day & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second
                    Memoria_Fim = True
                    Memoria_Ciclo_Ligado = 0
                End If
            End If

            'grava alarmes com selo
            Varchar0 = "Alarmes com selo"
            ' One entry per alarm index, for example three alarms with only index 1 set give
            ' "Alarmes com selo;0;1;0".
            For I = 0 To Alarme_Selo.Length - 1
                If Alarme_Selo(I) = True Then
                    Varchar0 += ";" & I
                Else
                    Varchar0 += ";0"
                End If
            Next

            'grava alarmes sem selo
            Varchar1 = "Alarmes sem selo"
            For I = 0 To Alarmes.Alarmes_Sem_Memoria.Length - 1
                If Alarmes.Alarmes_Sem_Memoria(I) = True Then
                    Varchar1 += ";" & I
                Else
                    Varchar1 += ";0"
                End If
            Next

            'grava inicio e fim de pausa
            Pausa_Inicio = "0000-00-00 00:00:00"
            Pausa_Fim = "0000-00-00 00:00:00"
            ' Pause start and end are placeholders on every call except the one where the pause
            ' signal changes, so a row holds a real time only if it is saved in that same call.
            If PUBLICA.Frm_Botao_Ciclo_Pausa Then
                If Not Memoria_Pausa Then
                    Pausa_Inicio = Now.Year & "-" & Now.Month & "-" & Now.Day & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second
                    Memoria_Pausa = True
                End If
            Else
                If Memoria_Pausa Then
                    Pausa_Fim = Now.Year & "-" & Now.Month & "-" & Now.Day & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second
                    Memoria_Pausa = False
                End If
            End If

            'grava inicio e fim de intervencao
            Interv_Inicio = "0000-00-00 00:00:00"
            Interv_Fim = "0000-00-00 00:00:00"
            ' Same edge logic as the pause block, applied to the intervention signal.
            If PUBLICA.Intervencao Then
                If Not Memoria_Interv Then
                    Interv_Inicio = Now.Year & "-" & Now.Month & "-" & Now.Day & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second
                    Memoria_Interv = True
                End If
            Else
                If Memoria_Interv Then
                    Interv_Fim = Now.Year & "-" & Now.Month & "-" & Now.Day & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second
                    Memoria_Interv = False
                End If
            End If

            'grava inicio e fim do aquecimento em graus
            Ag_Graus_Inicio = "0000-00-00 00:00:00"
            Ag_Graus_Fim = "0000-00-00 00:00:00"
            ' Same edge logic again, driven by the temperature alarm signal.
            If PUBLICA.Alarme_Temperatura Then
                If Not Memoria_Ag_Graus Then
                    Ag_Graus_Inicio = Now.Year & "-" & Now.Month & "-" & Now.Day & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second
                    Memoria_Ag_Graus = True
                End If
            Else
                If Memoria_Ag_Graus Then
                    Ag_Graus_Fim = Now.Year & "-" & Now.Month & "-" & Now.Day & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second
                    Memoria_Ag_Graus = False
                End If
            End If

            'chama o timer
            lcont_Salva_Historico.Iniciar()

            'verifica se chegou a 60 segundos para salvar, se o ciclo inicio ou fim
            If lcont_Salva_Historico.Segundos >= 60 Or Memoria_Inicio = True Or Memoria_Fim = True Then

                'zera o timer
                lcont_Salva_Historico.Zerar()
                ' The edge flags are cleared only after a save, so the next cycle start or end can
                ' force another save; old rows are then purged before the insert.
                Memoria_Inicio = False
                Memoria_Fim = False

                'apaga os registros antigos
                SApaga_Antigos()

                'data do registro atual
                Data_Registro = Now.Year & "-" & Now.Month & "-" & Now.Day & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second

                'monta sql
                Sql = "INSERT tbhistorico SET " &
                                "Int_0 = 0, " &
                                 "Int_1 = " & Config_Int(0) & ", " &
                                 "Int_2 = " & PUBLICA.Peso_Partida & ", " &
                                 "Int_3 = " & PUBLICA.Litros_Encher & ", " &
                                 "Int_4 = " & PUBLICA.Maquina_Volume_Atual_Litros & ", " &
                                 "Int_5 = " & RETENTIVOS.Enche_Rel_Banho_Partida * 10 & ", " &
                                 "Int_6 = " & PUBLICA.Enche_Maquina_Rel_Banho * 10 & ", " &
                                 "Int_7 = " & Bomba_RPM_Saida & ", " &
                                 "Int_8 = " & PUBLICA.Molinelo_1_MPM_Potel & ", " &
                                 "Int_9 = " & PUBLICA.Molinelo_2_MPM_Potel & ", " &
                                 "Int_10 = " & PUBLICA.Molinelo_3_MPM_Potel & ", " &
                                 "Int_11 = " & PUBLICA.Molinelo_4_MPM_Potel & ", " &
                                 "Int_12 = " & PUBLICA.Maquina_Volume_Total_Litros & ", " &
                                 "Int_13 = " & PUBLICA.Maquina_Graus_Set_Point * 10 & ", " &
                                 "Int_14 = " & PUBLICA.Maquina_Graus_Atual * 10 & ", " &
                                 "Int_15 = " & PUBLICA.Partida_Nivel_Enchimento & ", " &
                                 "Int_16 = " & Enche_Maquina.Nivel_Enche_Maquina_Passo & ", " &
                                 "Int_17 = " & PUBLICA.Tq_Auxiliar_Centimetros_Atual & ", " &
                                 "Int_18 = " & PUBLICA.Centimetros_Atual_Maquina & ", " &
                                 "Int_19 = 0" & ", " &
                                 "Int_20 = 0" & ", " &
                                 "Int_21 = " & PUBLICA.Passo_Atual & ", " &
                                 "Int_22 = " & PUBLICA.SP_Pressao_Maquina_KgfCm2 * 10 & ", " &
                                 "Int_23 = " & PUBLICA.Pressao_Atual_Maquina * 10 & ", " &
                                 "Int_24 = " & RETENTIVOS.Dosador1_SP_Litros * 10 & ", " &
                                 "Int_25 = " & PUBLICA.Dosador_1_Litros_Atual * 10 & ", " &
                                 "Int_26 = " & RETENTIVOS.Dosador2_SP_Litros * 10 & ", " &
                                 "Int_27 = " & PUBLICA.Litros_Atual_Dosador2 * 10 & ", " &
                                 "Int_28 = 0" & ", " &
                                 "Int_29 = 0" & ", " &
                                 "Int_30 = 0" & ", " &
                                 "Int_31 = 0" & ", " &
                                 "Varchar_0 = '" & Varchar0 & "'" & ", " &
                                 "Varchar_1 = '" & Varchar1 & "'" & ", " &
                                 "Varchar_2 = '" & Data_Registro & "'" & ", " &
                                 "Varchar_3 = '" & SqlTexto(PUBLICA.Partida) & "'" & ", " &
                                 "Varchar_4 = '" & Inicio & "'" & ", " &
                                 "Varchar_5 = '" & Fim & "'" & ", " &
                                 "Varchar_6 = '" & Pausa_Inicio & "'" & ", " &
                                 "Varchar_7 = '" & Pausa_Fim & "'" & ", " &
                                 "Varchar_8 = '" & Interv_Inicio & "'" & ", " &
                                 "Varchar_9 = '" & Interv_Fim & "'" & ", " &
                                 "Varchar_10 = '" & Ag_Graus_Inicio & "'" & ", " &
                                 "Varchar_11 = '" & Ag_Graus_Fim & "'" & ", " &
                                 "Varchar_12 = '" & SqlTexto(PUBLICA.Operacoes_Ativas) & "'" & ", " &
                                 "Varchar_13 = '" & SqlTexto(Config_Varchar(0)) & "'" & ", " &
                                 "Varchar_14 = '" & SqlTexto(C_Log.Usuario_Logado) & "'" & ", " &
                                 "Varchar_15 = '" & SqlTexto(FRM_Home.Lbl_Programa.Text) & "'" & ", " &
                                 "Varchar_16 = '0'" & ", " &
                                 "Varchar_17 = '0'" & ", " &
                                 "Varchar_18 = '0'" & ", " &
                                 "Varchar_19 = '0'" & ", " &
                                 "Varchar_20 = '0'" & ", " &
                                 "Boole_1 = " & PUBLICA.Jato_Longo_True_Curto_False & ", " &
                                 "Boole_2 = " & PUBLICA.Valvula_FD_True_DF_False & ", " &
                                 "Boole_3 = " & PUBLICA.Saida_Bomba_Circulacao_Liga & ", " &
                                 "Boole_4 = " & PUBLICA.Saida_Vapor & ", " &
                                 "Boole_5 = " & PUBLICA.Saida_Resfriamento & ", " &
                                 "Boole_6 = " & PUBLICA.Saida_Sangria & ", " &
                                 "Boole_7 = " & PUBLICA.Intervencao & ", " &
                                 "Boole_8 = " & PUBLICA.Frm_Botao_Ciclo_Pausa & ", " &
                                 "Boole_9 = 0" & ", " &
                                 "Boole_10 = 0" & ", " &
                                 "Boole_11 = 0" & ", " &
                                 "Boole_12 = " & Tem_Energia & ", " &
                                 "Boole_12 = " & Historico.Memoria_Entra_No_Passo & ";"

                'zera a memoria de passo
                Historico.Memoria_Entra_No_Passo = False
                'grava o historico
                SBD_Hist_Abre()
                ' MySQL-style INSERT ... SET. Fields multiplied by 10 keep one decimal as an
                ' integer, so 85.3 is stored as 853. Booleans are concatenated as True or False.
                ' Memoria_Entra_No_Passo was already cleared above, so it is reset whether or not
                ' this succeeds.
                BD_Tint_Hist.oConn.Execute(Sql)

            End If

        Catch ex As Exception
            ' Failures are not rethrown; only the last message is kept in Erro, and the next call
            ' tries again.
            Erro = ex.Message
        End Try

        ' Runs after both success and failure, so every row except one saved in the first call
        ' stores True here.
        Tem_Energia = True

    End Sub

    ''' <summary>
    ''' Prepares free text for a quoted SQL literal by doubling backslashes and single quotes, so
    ''' "a'b" becomes "a''b"; Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlTexto(valor As String) As String
        If valor Is Nothing Then Return ""
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Runs before each insert and keeps roughly the last two days of rows, judged by the FIM
    ''' column.
    ''' </summary>
    Private Sub SApaga_Antigos()

        Try

            'apaga apos mais de 2 dias
            Dim paraDeletar As Date = Now.AddDays(-2)
            ' The cutoff is turned into text by the default Date-to-String conversion and compared
            ' against FIM.
            Sql = "DELETE FROM tbhistorico WHERE FIM < '" & paraDeletar & "';"
            'grava o historico
            SBD_Hist_Abre()
            BD_Tint_Hist.oConn.Execute(Sql)

        Catch ex As Exception
            ' This has its own Try, so a failed delete leaves its message in Erro and SHistorico
            ' still goes on to insert.
            Erro = ex.Message
        End Try

    End Sub

End Class

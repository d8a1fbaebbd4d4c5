' Decides on each call whether the continuous wash runs, and drives its alarms, its level flag and
' its panel button. SLava_Continua evaluates three automatic modes: by time, by litres and by bath
' ratio. Each mode has its own counters, which reset whenever its entry conditions drop, and the
' modes are ORed with the manual button into Lava_Continua_Liga. When a mode finishes, it clears
' its PUBLICA request and marks the program step done in tbplc_programa, and a failed UPDATE is
' retried on later calls. SAlarmes runs inside SLava_Continua before the vent-valve and
' ED_PROJETO(1) interlock, and SSinalizacao only reads Lava_Continua_Liga and the valve states to
' colour button 1.
Option Explicit On
Option Infer On
Imports System.Data.OleDb
Imports System.IO.Ports
Imports System.Math
Imports System.Net.Sockets
Public Class C_Lava_Continua
    ''' <summary>
    ''' Seconds the time mode has been active; compared with the programmed minutes times 60.
    ''' </summary>
    Dim lcont_T_Lava_Continua As New Padrao.FB_Contador(False)
    ''' <summary>
    ''' Failure timers for the two litre-based modes; past Config_Int(99) seconds they raise alarm
    ''' 51 but do not stop the pump.
    ''' </summary>
    Dim lcont_Falha_Volume As New Padrao.FB_Contador(False)
    Dim lcont_Falha_RBanho As New Padrao.FB_Contador(False)
    ''' <summary>
    ''' Settling timers: the litre-based modes compare volume only after 5 seconds in the mode.
    ''' </summary>
    Dim lcont_Inicio_Volume As New Padrao.FB_Contador(False)
    Dim lcont_Inicio_RBanho As New Padrao.FB_Contador(False)
    Dim lcont_Ret_Niv_Max_Lava_Continua As New Padrao.FB_Contador(False)
    ''' <summary>
    ''' True once input ED_PROJETO(55) has stayed on for more than Config_Int(98) seconds while a
    ''' wash is requested; cleared on pause or when no wash is requested.
    ''' </summary>
    Public Lava_Continua_Nivel As Boolean = False
    ''' <summary>
    ''' Final run output, recomputed on every call and forced False by the vent-valve and
    ''' ED_PROJETO(1) interlock.
    ''' </summary>
    Public Lava_Continua_Liga As Boolean = False
    Dim Automatico_Tempo As Boolean
    Dim Automatico_Volume As Boolean
    Dim Automatico_RBanho As Boolean
    Dim Finaliza_Operacao_Tempo As Boolean
    Dim Finaliza_Operacao_Volume As Boolean
    Dim Finaliza_Operacao_RBanho As Boolean
    Dim Falha_Volume As Boolean
    Dim Falha_RBanho As Boolean
    Dim Litros_RBanho As Integer
    Dim Sql As String
    ''' <summary>
    ''' Holds an UPDATE that failed so that a later call resends it; an empty string means nothing
    ''' is pending.
    ''' </summary>
    Dim Sql_Pendente As String = ""
    Dim Erro As String
    Sub SLava_Continua()
        Try
            ' With no continuous wash configured, only the two alarms are cleared, and every
            ' counter and flag keeps its last state.
            If PUBLICA.OPERA_Tem_Lava_Continua = False Then
                Alarme(51) = False
                Alarme(52) = False
                Exit Sub
            End If
            ' While the cycle runs and is not waiting, the manual button is cleared on every call,
            ' so it can request the wash only with the cycle off or waiting.
            If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then PUBLICA.Frm_Botao_Lavagem_Continua = False
            '----------------------------------------------------------------------------------------------------------------------------------------------------
            'Acionamento por tempo
            If Config_Int(40) <= 0 And PUBLICA.OPERACAO_Lavagem_Continua_Por_Tempo = True And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
                ' Time mode applies only when Config_Int(40) is zero or less. Example: a 10-minute
                ' program ends when the counter reaches 600 seconds, and clearing the request
                ' sends the next call into the Else branch.
                Automatico_Tempo = True
                lcont_T_Lava_Continua.Iniciar()
                If lcont_T_Lava_Continua.Segundos >= (PUBLICA.OPERACAO_Lavagem_Continua_Tempo * 60) Then
                    Automatico_Tempo = False
                    lcont_T_Lava_Continua.Parar()
                    PUBLICA.OPERACAO_Lavagem_Continua_Por_Tempo = False
                    Finaliza_Operacao_Tempo = True
                End If
            Else
                ' Leaving the mode for any reason, including pause or wait, zeroes the counter, so
                ' run time is not kept across a pause.
                lcont_T_Lava_Continua.Parar()
                lcont_T_Lava_Continua.Zerar()
                Automatico_Tempo = False
                Finaliza_Operacao_Tempo = False
            End If
            '----------------------------------------------------------------------------------------------------------------------------------------------------
            'Acionamento por volume de litros
            'Nova alterado em 23/04/2024
            If Config_Boole(40) = False And PUBLICA.OPERACAO_Lavagem_Continua_Por_Litros = True And Config_Int(345) > 0 And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
                ' Config_Boole(40) False selects this absolute-litre mode and True selects the
                ' ratio mode below; both also need Config_Int(345) above zero.
                lcont_Falha_Volume.Iniciar()
                lcont_Inicio_Volume.Iniciar()
                '....Alarme se passa do tempo determinado
                If lcont_Falha_Volume.Segundos > Config_Int(99) Then
                    Falha_Volume = True
                    lcont_Falha_Volume.Parar()
                End If
                '....Tempo mínimo determinado para iniciar a dispara a função
                If lcont_Inicio_Volume.Segundos >= 5 Then
                    '....Inicia a função
                    If PUBLICA.Maquina_Volume_Atual_Litros <= PUBLICA.OPERACAO_Lavagem_Continua_Litros Then
                        '....Fim da função
                        Automatico_Volume = False
                        ' The target is a lower limit: the mode ends as soon as the measured
                        ' volume is at or below the programmed litres, and the pump runs until
                        ' then.
                        PUBLICA.OPERACAO_Lavagem_Continua_Por_Litros = False
                        Finaliza_Operacao_Volume = True
                    Else
                        '....Liga a Bomba
                        Automatico_Volume = True
                    End If

                End If
            Else
                ' Leaving the mode clears the failure flag, so alarm 51 drops on pause, on wait or
                ' when the request ends.
                Automatico_Volume = False
                Falha_Volume = False
                Finaliza_Operacao_Volume = False
                lcont_Falha_Volume.Parar()
                lcont_Falha_Volume.Zerar()
                lcont_Inicio_Volume.Parar()
                lcont_Inicio_Volume.Zerar()
            End If
            '----------------------------------------------------------------------------------------------------------------------------------------------------
            'Acionamento por ração de banho litros
            If Config_Boole(40) = True And PUBLICA.OPERACAO_Lavagem_Continua_Por_Litros = True And Config_Int(345) > 0 And PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = False And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
                '....Limite de 20 Litros mínimo com o ganho de 20% acima do Peso Mínimo (15%)
                If PUBLICA.OPERACAO_Lavagem_Continua_Litros <= 20 Then
                    ' Target is Peso_Partida times the programmed ratio, with the ratio capped at
                    ' 20; e.g. weight 50 with ratio 12 gives 600 litres, and ratio 30 gives 50 *
                    ' 20 = 1000.
                    Litros_RBanho = PUBLICA.Peso_Partida * PUBLICA.OPERACAO_Lavagem_Continua_Litros
                Else
                    Litros_RBanho = PUBLICA.Peso_Partida * 20
                End If
                ' Same timing rules as the volume mode, using its own pair of counters.
                lcont_Falha_RBanho.Iniciar()
                lcont_Inicio_RBanho.Iniciar()
                '....Alarme se passa do tempo determinado
                If lcont_Falha_RBanho.Segundos > Config_Int(99) Then
                    Falha_RBanho = True
                    lcont_Falha_RBanho.Parar()
                End If
                '....Tempo mínimo determinado para iniciar a dispara a função
                If lcont_Inicio_RBanho.Segundos >= 5 Then
                    '....Inicia a função
                    If PUBLICA.Maquina_Volume_Atual_Litros <= Litros_RBanho Then
                        '....Fim da função
                        Automatico_RBanho = False
                        ' Both litre-based modes clear the same request flag, so only the mode
                        ' selected by Config_Boole(40) ends it.
                        PUBLICA.OPERACAO_Lavagem_Continua_Por_Litros = False
                        Finaliza_Operacao_RBanho = True
                    Else
                        '....Liga a Bomba
                        Automatico_RBanho = True
                    End If
                End If
            Else
                ' Reset mirrors the volume mode, so entering again starts both timers from zero.
                Automatico_RBanho = False
                Falha_RBanho = False
                Finaliza_Operacao_RBanho = False
                lcont_Falha_RBanho.Parar()
                lcont_Falha_RBanho.Zerar()
                lcont_Inicio_RBanho.Parar()
                lcont_Inicio_RBanho.Zerar()
            End If
            '----------------------------------------------------------------------------------------------------------------------------------------------------
            Alarme(51) = Falha_Volume Or Falha_RBanho
            ' Each finish flag lasts one call; an UPDATE that fails is kept and run again on later calls.
            If Finaliza_Operacao_Volume Or Finaliza_Operacao_Tempo Or Finaliza_Operacao_RBanho = True Or Sql_Pendente <> "" Then
                ' Starts from any pending statement; a new finish replaces it with the UPDATE for
                ' the current step, which marks rows of either continuous-wash type at that step.
                Try
                    Sql = Sql_Pendente
                    If Finaliza_Operacao_Volume Or Finaliza_Operacao_Tempo Or Finaliza_Operacao_RBanho = True Then
                        Sql = "UPDATE tbplc_programa SET Boole_7 = 1"
                        Sql &= " WHERE Int_4 = " & PUBLICA.Passo_Atual
                        Sql &= " And (Varchar_17 = 'LAVAGEM CONTINUA TEMPO' OR Varchar_17 = 'LAVAGEM CONTINUA VOLUME') "
                    End If
                    ' Preenche_Trw_Carregado is raised only after a successful execute; on an
                    ' exception, Sql is kept in Sql_Pendente for the next call.
                    BD_Tint.oConn.Execute(Sql)
                    Sql_Pendente = ""
                    IHM.Preenche_Trw_Carregado = True
                Catch ex As Exception
                    Erro = ex.Message
                    Sql_Pendente = Sql
                End Try
            End If

            '----------------------------------------------------------------------------------------------------------------------------------------------------
            'Se o acionamento da lava contínua for por programa
            If PUBLICA.OPERACAO_Lavagem_Continua_Por_Tempo = True Or PUBLICA.OPERACAO_Lavagem_Continua_Por_Litros = True Or PUBLICA.Frm_Botao_Lavagem_Continua = True Then
                '....
                If ED_PROJETO(55) = True Then lcont_Ret_Niv_Max_Lava_Continua.Iniciar() Else Lava_Continua_Nivel = False : lcont_Ret_Niv_Max_Lava_Continua.Parar() : lcont_Ret_Niv_Max_Lava_Continua.Zerar()
                '....
                If lcont_Ret_Niv_Max_Lava_Continua.Segundos > Config_Int(98) Then
                    ' The counter stops instead of resetting, so the flag stays True until
                    ' ED_PROJETO(55) drops or the request ends.
                    Lava_Continua_Nivel = True
                    lcont_Ret_Niv_Max_Lava_Continua.Parar()
                End If
            Else
                Lava_Continua_Nivel = False
                lcont_Ret_Niv_Max_Lava_Continua.Parar()
                lcont_Ret_Niv_Max_Lava_Continua.Zerar()
            End If
            '----------------------------------------------------------------------------------------------------------------------------------------------------
            'Se o acionamento da lava contínua for por programa
            If PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = True Then
                ' This block runs after the level logic, so a pause overrides it even while a wash
                ' is requested.
                Lava_Continua_Nivel = False
                lcont_Ret_Niv_Max_Lava_Continua.Parar()
                lcont_Ret_Niv_Max_Lava_Continua.Zerar()
            End If
            '----------------------------------------------------------------------------------------------------------------------------------------------------
            Lava_Continua_Liga = PUBLICA.Frm_Botao_Lavagem_Continua Or
                                 Automatico_Tempo Or
                                 Automatico_Volume Or
                                 Automatico_RBanho
            ' SAlarmes runs before the interlock below, so alarm 52 still reflects the request
            ' when the vent valve is off.
            SAlarmes()
            ' With the vent valve off or ED_PROJETO(1) off, the output is forced off and the
            ' manual request is dropped, even if an automatic mode keeps its flag set.
            If PUBLICA.Valvula_Respiro = False Or ED_PROJETO(1) = False Then
                Lava_Continua_Liga = False
                PUBLICA.Frm_Botao_Lavagem_Continua = False
            End If
        Catch ex As Exception
            ' An exception leaves every value as computed up to that point; only the message is
            ' kept.
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Colours button 1: during a running, non-waiting cycle it follows the four wash valves, and
    ''' otherwise it follows Lava_Continua_Liga.
    ''' </summary>
    Sub SSinalizacao()
        Try
            If PUBLICA.OPERA_Tem_Lava_Continua = False Then Exit Sub
            If PUBLICA.CICLO_STATUS_LIGADO = True And PUBLICA.CICLO_STATUS_LIGADO_EM_ESPERA = False Then
                If PUBLICA.Valvula_Lavagem_Continua_1 = True Or PUBLICA.Valvula_Lavagem_Continua_2 = True Or PUBLICA.Valvula_Lavagem_Continua_3 = True Or PUBLICA.Valvula_Lavagem_Continua_4 = True Then
                    BTN_Geral(1).BackColor = Cor_Fundo_Ligado
                    BTN_Geral(1).ForeColor = Cor_Letra_Ligado
                Else
                    BTN_Geral(1).BackColor = Cor_Fundo_Desligado
                    BTN_Geral(1).ForeColor = Cor_Letra_Desligado
                End If
            Else
                If Lava_Continua_Liga = True Then
                    BTN_Geral(1).BackColor = Cor_Fundo_Ligado
                    BTN_Geral(1).ForeColor = Cor_Letra_Ligado
                Else
                    BTN_Geral(1).BackColor = Cor_Fundo_Desligado
                    BTN_Geral(1).ForeColor = Cor_Letra_Desligado
                End If
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Comparing a Boolean with 0 tests for False, so alarm 52 means a wash is requested, not
    ''' paused, with the vent valve off, and alarm 101 means a wash is requested, not paused, with
    ''' temperature above Config_Int(95).
    ''' </summary>
    Private Sub SAlarmes()
        Try
            Alarme(52) = PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = 0 And PUBLICA.Valvula_Respiro = 0 And (PUBLICA.OPERACAO_Lavagem_Continua_Por_Tempo = True Or PUBLICA.OPERACAO_Lavagem_Continua_Por_Litros = True Or PUBLICA.Frm_Botao_Lavagem_Continua = True)
            Alarme(101) = PUBLICA.CICLO_STATUS_LIGADO_EM_PAUSA = 0 And PUBLICA.Maquina_Graus_Atual > Config_Int(95) And (PUBLICA.OPERACAO_Lavagem_Continua_Por_Tempo = True Or PUBLICA.OPERACAO_Lavagem_Continua_Por_Litros = True Or PUBLICA.Frm_Botao_Lavagem_Continua = True)
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
End Class

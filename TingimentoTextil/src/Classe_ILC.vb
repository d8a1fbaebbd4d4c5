' Runs three machine functions from shared state in PUBLICA, Config_Int, Config_Boole and
' ED_PROJETO: two folders with on/off and analog speed outputs plus a pneumatic pulse, a
' step-by-step extraction sequence, and a roof-wash valve. The public routines are meant to be
' called repeatedly, and each call reads the current inputs and advances or resets latched memory
' fields. Extraction and roof wash finish a program step by setting Boole_7=1 in tbplc_programa
' for the row matching PUBLICA.Passo_Atual and the step name, then set IHM.Preenche_Trw_Carregado.
' Each routine catches its own exceptions and keeps only the message in Erro.
Imports System.Math
Imports ADODB
Imports Padrao
Public Class C_Enfraldador
    ''' <summary>
    ''' The pulse generator is created once per C_Enfraldador, so the same instance, with its timing
    ''' state, is used on every call.
    ''' </summary>
    Dim Pneum_Astavel As New FB_Astavel
    Public Saida_Enfraldador_Pneumatico As Boolean
    Dim Sql As String
    Dim Erro As String
    ''' <summary>
    ''' The pneumatic pulse runs on every call. A folder runs only when its setting (Config_Int(128)
    ''' for folder 1, Config_Int(129) for folder 2) is above zero. While it runs, alarm 5 or 6
    ''' follows the inverted ED_PROJETO(61) or (62) input. When the folder is disabled the alarm is
    ''' cleared, so an alarm raised earlier does not stay on.
    ''' </summary>
    Public Sub SEnfraldadores()
        Try

            SEnfraldador_Pneumatico()

            If Config_Int(128) > 0 Then
                Alarme(5) = Not ED_PROJETO(61)
                SEnfraldador_1()
            Else
                Alarme(5) = False
            End If

            If Config_Int(129) > 0 Then
                Alarme(6) = Not ED_PROJETO(62)
                SEnfraldador_2()
            Else
                Alarme(6) = False
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    Private Sub SEnfraldador_Pneumatico()
        Try
            ' When the guard exits, Saida_Enfraldador_Pneumatico keeps whatever value it last had.
            If C_S_Digitais.SD_PRG(124) >= 200 Then Exit Sub ' Sem ESCRITA DIGITAL ENFRAPNEUM,
            ' Config_Int(143) and (144) are multiplied by 1000 for the millisecond routine, so a
            ' setting of 3 becomes 3000. The circulation pump output is the condition passed in.
            Pneum_Astavel.SAstavel_Mili_Seg(Saida_Enfraldador_Pneumatico, PUBLICA.Saida_Bomba_Circulacao_Liga, Config_Int(143) * 1000, Config_Int(144) * 1000, False, 10, False, False, 10, False, 10, False, False)
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    Private Sub SEnfraldador_1()
        Try
            ' With Config_Boole(7) set, folder 1 also needs ED_PROJETO(63) in addition to winch 1
            ' or 2 running forward. Without that setting, either winch running forward is enough.
            If Config_Boole(7) Then
                If (PUBLICA.Saida_Molinelo_1_Frente Or PUBLICA.Saida_Molinelo_2_Frente) And ED_PROJETO(63) Then
                    PUBLICA.Saida_Enfraldador_1_Liga = True
                Else
                    PUBLICA.Saida_Enfraldador_1_Liga = False
                End If
            Else
                If (PUBLICA.Saida_Molinelo_1_Frente Or PUBLICA.Saida_Molinelo_2_Frente) Then
                    PUBLICA.Saida_Enfraldador_1_Liga = True
                Else
                    PUBLICA.Saida_Enfraldador_1_Liga = False
                End If
            End If
            ' Speed is scaled against Config_Int(25). For example, MPM 50 with Config_Int(25)=99
            ' gives 10000*50/100 = 5000. Assigning to Integer rounds the Double result.
            Dim RPM_Molinelo_1 As Integer = (10000 * Molinelo_MPM_Saida(1) / (Config_Int(25) + 1)) ' Esse +1 é para não ocorrer um erro de divisão quando dar o reset em todos
            Dim RPM_Molinelo_2 As Integer = (10000 * Molinelo_MPM_Saida(2) / (Config_Int(25) + 1))
            'Obs: se o Enfraldador_1 estiver selecionado tem que ficar ligado, podemos fazer 
            'com que ele desligue junto com o Molinelo2, geralmente so temos um molinelo no
            'primeiro enfraldador
            If Molinelo_MPM_Saida(1) >= Molinelo_MPM_Saida(2) Then
                ' The faster winch drives the folder, and a tie picks winch 1. Config_Int(127) is
                ' applied as a percentage, so 5000 at 80 gives 4000.
                PUBLICA.Saida_Analog_Enfraldador_1 = CInt((RPM_Molinelo_1 * Config_Int(127) / 100))
            Else
                PUBLICA.Saida_Analog_Enfraldador_1 = CInt((RPM_Molinelo_2 * Config_Int(127) / 100))
            End If
            ' The analog value is converted with Config_Int(128). For example, 4000*1500/10000 =
            ' 600.
            PUBLICA.ESCRITA_Enfraldador_1_Rpm = PUBLICA.Saida_Analog_Enfraldador_1 * Config_Int(128) / 10000


        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    Private Sub SEnfraldador_2()
        Try
            ' This mirrors folder 1, using winches 3 and 4 and the same
            ' Config_Boole(7)/ED_PROJETO(63) rule.
            If Config_Boole(7) Then
                If (PUBLICA.Saida_Molinelo_3_Frente Or PUBLICA.Saida_Molinelo_4_Frente) And ED_PROJETO(63) Then
                    PUBLICA.Saida_Enfraldador_2_Liga = True
                Else
                    PUBLICA.Saida_Enfraldador_2_Liga = False
                End If
            Else
                If (PUBLICA.Saida_Molinelo_3_Frente Or PUBLICA.Saida_Molinelo_4_Frente) Then
                    PUBLICA.Saida_Enfraldador_2_Liga = True
                Else
                    PUBLICA.Saida_Enfraldador_2_Liga = False
                End If
            End If
            ' This uses the same scaling as folder 1. For example, MPM 30 with Config_Int(25)=99
            ' gives 3000.
            Dim RPM_Molinelo_3 As Integer = (10000 * Molinelo_MPM_Saida(3) / (Config_Int(25) + 1)) ' Esse +1 é para não ocorrer um erro de divisão quando dar o reset em todos
            Dim RPM_Molinelo_4 As Integer = (10000 * Molinelo_MPM_Saida(4) / (Config_Int(25) + 1))
            'Obs: se o Enfraldador_2 estiver selecionado tem que ficar ligado, podemos fazer 
            'com que ele desligue junto com o Molinelo4, geralmente so temos um molinelo no
            'primeiro enfraldador
            If Molinelo_MPM_Saida(3) >= Molinelo_MPM_Saida(4) Then
                ' Config_Int(129) is the same setting that enables folder 2 in SEnfraldadores, and
                ' here it is applied as a percentage.
                PUBLICA.Saida_Analog_Enfraldador_2 = CInt((RPM_Molinelo_3 * Config_Int(129) / 100))
            Else
                PUBLICA.Saida_Analog_Enfraldador_2 = CInt((RPM_Molinelo_4 * Config_Int(129) / 100))
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Updates the FRM_Home labels only for enabled folders, so labels of disabled folders keep
    ''' their last text and colours. Each label's colours follow its Liga output.
    ''' </summary>
    Public Sub SSinalizacao()
        Try
            If Config_Int(128) > 0 Then
                FRM_Home.Lbl_Porcent_Enfraldador_1.Text = "Enfraldador: " & Config_Int(127) & " %"
                If PUBLICA.Saida_Enfraldador_1_Liga Then
                    FRM_Home.Lbl_Porcent_Enfraldador_1.BackColor = Cor_Fundo_Ligado
                    FRM_Home.Lbl_Porcent_Enfraldador_1.ForeColor = Cor_Letra_Ligado
                Else
                    FRM_Home.Lbl_Porcent_Enfraldador_1.BackColor = Cor_Fundo_Desligado
                    FRM_Home.Lbl_Porcent_Enfraldador_1.ForeColor = Cor_Letra_Desligado
                End If
            End If
            If Config_Int(129) > 0 Then
                FRM_Home.Lbl_Porcent_Enfraldador_2.Text = "Enfraldador: " & Config_Int(129) & " %"
                If PUBLICA.Saida_Enfraldador_2_Liga Then
                    FRM_Home.Lbl_Porcent_Enfraldador_2.BackColor = Cor_Fundo_Ligado
                    FRM_Home.Lbl_Porcent_Enfraldador_2.ForeColor = Cor_Letra_Ligado
                Else
                    FRM_Home.Lbl_Porcent_Enfraldador_2.BackColor = Cor_Fundo_Desligado
                    FRM_Home.Lbl_Porcent_Enfraldador_2.ForeColor = Cor_Letra_Desligado
                End If
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
End Class
''' <summary>
''' Extraction is a latched sequence: check, operator alarm, close valves, pressurize, open
''' discharge, then wait until the machine is empty and without pressure before marking the step
''' done.
''' </summary>
Public Class C_Extracao
    ''' <summary>
    ''' Times pressurization; alarm 24 is raised once its seconds exceed Config_Int(135).
    ''' </summary>
    Dim lcont_alarme_falha_extracao As New FB_Contador(False)
    Dim memoria_extracao_autorizar As Boolean
    Dim memoria_fecha_valvulas As Boolean
    Dim memoria_pressurizada As Boolean
    Dim memoria_descarga_aberta As Boolean
    Dim memoria_extracao_habilitada As Boolean
    Dim Sql As String
    Dim Erro As String
    Public Sub SCExtracao()
        Try

            ' The operation is cancelled when the cycle is off, ED_PROJETO(0) is missing or sealed
            ' alarm 24 is set.
            If (Not PUBLICA.CICLO_STATUS_LIGADO) Or Not ED_PROJETO(0) Or Alarme_Selo(24) Then PUBLICA.OPERACAO_Extracao = False
            ' Fez_Extracao is cleared on cycle off, fill or transfer, so it means an extraction
            ' ran since the last of these.
            If (Not PUBLICA.CICLO_STATUS_LIGADO) Or PUBLICA.OPERACAO_Enche_Maquina Or PUBLICA.OPERACAO_Tq_Auxiliar_Transferencia Then PUBLICA.Fez_Extracao = False

            ' This reset path clears every latch, alarm, valve command and the counter, so the
            ' next operation starts from the first stage.
            If (Not PUBLICA.OPERACAO_Extracao) Or (Not ED_PROJETO(0)) Then
                memoria_extracao_autorizar = False
                memoria_fecha_valvulas = False
                memoria_pressurizada = False
                memoria_descarga_aberta = False
                memoria_extracao_habilitada = False
                Alarme(22) = False
                Alarme(23) = False
                Alarme(24) = False
                PUBLICA.Extracao_Fecha_Descarga = False
                PUBLICA.Extracao_Fecha_Respiro = False
                PUBLICA.Extracao_Fecha_Estrangulador = False
                PUBLICA.Extracao_Abre_Descarga = False
                PUBLICA.Extracao_Pressuriza = False
                lcont_alarme_falha_extracao.Parar()
                lcont_alarme_falha_extracao.Zerar()
                Exit Sub
            End If

            PUBLICA.Fez_Extracao = True


            ' Extraction will not start while the machine still has level, pressure and at least
            ' 90 degrees, and alarm 23 is raised instead. Once memoria_extracao_habilitada is set
            ' this check is skipped, so pressure built later by the sequence does not trip it.
            If PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado And PUBLICA.Pressao_Atual_Maquina > 0 And PUBLICA.Maquina_Graus_Atual >= 90 And Not memoria_extracao_habilitada Then
                Alarme(23) = True
                Exit Sub
            End If

            memoria_extracao_habilitada = True

            'Alarme usuario extrair máquina
            If Not memoria_extracao_autorizar Then
                ' Alarm 22 is raised only once per operation. The sequence then stops at the next
                ' check until Alarme(22) is false again; this method clears it only in the reset
                ' path.
                Alarme(22) = True
                memoria_extracao_autorizar = True
            End If

            If Alarme(22) Then Exit Sub

            ' The close commands are latched once and stay on until the reset path.
            If Not memoria_fecha_valvulas Then
                PUBLICA.Extracao_Fecha_Descarga = True
                PUBLICA.Extracao_Fecha_Respiro = True
                PUBLICA.Extracao_Fecha_Estrangulador = True

                memoria_fecha_valvulas = True
            End If

            'Pressuriza máquina, contador que dá tempo de pressurizar assim tem um alarme para ver se tá funcionando
            If memoria_fecha_valvulas And Not memoria_pressurizada Then
                ' Iniciar is called on every pass until pressure is reached.
                lcont_alarme_falha_extracao.Iniciar()

                ' Config_Int(258) is in tenths, so 25 means a target of 2.5.
                If PUBLICA.Pressao_Atual_Maquina < (Config_Int(258) / 10) Then PUBLICA.Extracao_Pressuriza = True
            End If

            ' Reaching the target stops pressurizing and latches the stage. Stopping the counter
            ' here means alarm 24 measures only the time spent pressurizing.
            If PUBLICA.Pressao_Atual_Maquina >= (Config_Int(258) / 10) Then
                PUBLICA.Extracao_Pressuriza = False
                memoria_pressurizada = True
                lcont_alarme_falha_extracao.Parar()
            End If

            'Extrair
            If memoria_pressurizada Then
                ' The discharge stays commanded open until the operation ends.
                PUBLICA.Extracao_Abre_Descarga = True
                memoria_descarga_aberta = True
            End If

            If memoria_descarga_aberta Then
                ' The step is complete only when the delayed minimum level is gone and pressure is
                ' zero or below.
                If (Not PUBLICA.Bomba_Circ_Tem_Nivel_Minimo_Retardado) And PUBLICA.Pressao_Atual_Maquina <= 0 Then
                    Try
                        ' The operation ends only after the update, so a failed update is tried
                        ' again on the next call.
                        Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = ?"
                        Sql &= " AND Varchar_17 = 'EXTRACAO'"
                        Dim Cmd As New Command
                        Cmd.ActiveConnection = BD_Tint.oConn
                        Cmd.CommandText = Sql
                        ' The ? placeholder is bound to Passo_Atual, so only the EXTRACAO row of
                        ' the current step is updated.
                        Cmd.Parameters.Append(Cmd.CreateParameter("Int_4", DataTypeEnum.adInteger, ParameterDirectionEnum.adParamInput, 0, PUBLICA.Passo_Atual))
                        Cmd.Execute()
                        ' Clearing the flag sends the next call into the reset path.
                        PUBLICA.OPERACAO_Extracao = False
                        IHM.Preenche_Trw_Carregado = True

                    Catch ex As Exception
                        Erro = ex.Message
                    End Try
                End If
            End If

            ' Alarm 24 is raised once pressurization exceeds Config_Int(135) seconds, and it is
            ' only cleared by the reset path.
            If lcont_alarme_falha_extracao.Segundos > Config_Int(135) Then
                lcont_alarme_falha_extracao.Parar()
                Alarme(24) = True
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
End Class

''' <summary>
''' The roof-wash valve follows a toggle button, and a program step can flip that button.
''' </summary>
Public Class C_Lava_Teto
    Dim Sql As String
    Dim Erro As String
    Public Sub SLava_Teto()
        Try

            ' The end-of-cycle screen forces the button off, so the valve closes in the same call.
            If IHM.Exibe_Frm_Fim_Ciclo Then
                PUBLICA.Frm_Botao_Lava_Teto = False
            End If

            If PUBLICA.Frm_Botao_Lava_Teto Then
                PUBLICA.Valvula_Lava_Teto = True
            Else
                PUBLICA.Valvula_Lava_Teto = False
            End If

            'Presto Serviço
            If PUBLICA.OPERACAO_Lava_Teto Then
                ' The operation is cleared at once, so each request acts only one time. The button
                ' is inverted from the valve state just set, which turns the wash on if it was off
                ' and off if it was on. The new valve state takes effect on the next call.
                PUBLICA.OPERACAO_Lava_Teto = False
                If PUBLICA.Valvula_Lava_Teto Then
                    PUBLICA.Frm_Botao_Lava_Teto = False
                Else
                    PUBLICA.Frm_Botao_Lava_Teto = True
                End If
                ' The LIMPEZA DE TETO row for the current step is marked done right away, because
                ' this operation has no waiting stage.
                Sql = "UPDATE tbplc_programa SET Boole_7=1 Where Int_4 = ?"
                Sql &= " AND Varchar_17 = 'LIMPEZA DE TETO'"
                Dim Cmd As New Command
                Cmd.ActiveConnection = BD_Tint.oConn
                Cmd.CommandText = Sql
                Cmd.Parameters.Append(Cmd.CreateParameter("Int_4", DataTypeEnum.adInteger, ParameterDirectionEnum.adParamInput, 0, PUBLICA.Passo_Atual))
                Cmd.Execute()
                IHM.Preenche_Trw_Carregado = True
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
End Class

' Refreshes operator-screen indicators from shared process state and runs small timed behaviours
' built on lcont_ counters that are started, stopped and zeroed. Machine level in centimetres is
' turned into a level number from 0 to 8 and published in PUBLICA.Nivel_Atual_Maquina, and the
' fill button's caption and colours are chosen from the fill and pressure flags. Other routines
' hide the saving label, colour the GEF queue labels and release a GEF block after a timeout, and
' limit trial use by hours. The timer logic only advances across repeated calls, because every
' counter is read within the same call that starts it. Each routine catches its own exceptions and
' stores the message in Erro instead of raising.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing
Imports System.Data.OleDb
Imports Padrao
Imports Tingimento_Textil.Modulo_Principal
Partial Public Class C_IHM

#Region "Declarações"
#End Region

#Region "Calculos volume"
    Private Sub SEnche_Maquina_Fio_CNA()
        Try


            ' Zero and negative readings are both shown as 0 cm, so a bad sensor value never
            ' appears as a negative level.
            If PUBLICA.Centimetros_Atual_Maquina > 0 Then
                FRM_Home.Lbl_Nivel_Maq_Cm.Text = "Máquina: " + CStr(PUBLICA.Centimetros_Atual_Maquina) + " cm"
            Else
                FRM_Home.Lbl_Nivel_Maq_Cm.Text = "Máquina: 0 cm"
            End If


            ' Thresholds are tested from highest to lowest and the first match wins, so
            ' Config_Int(116) to Config_Int(123) must be in ascending order. With thresholds 10,
            ' 20 … 80 and a reading of 35 cm, the code checks 80, 70, 60, 50 and 40, then matches
            ' 30 and gives level 3. Anything below Config_Int(116) gives level 0.
            If PUBLICA.Centimetros_Atual_Maquina >= Config_Int(123) Then

                FRM_Home.Lbl_Nivel_Maquina_Fio.Text = "Máquina: Nível 8"
                PUBLICA.Nivel_Atual_Maquina = 8

            ElseIf PUBLICA.Centimetros_Atual_Maquina >= Config_Int(122) Then

                FRM_Home.Lbl_Nivel_Maquina_Fio.Text = "Máquina: Nível 7"
                PUBLICA.Nivel_Atual_Maquina = 7

            ElseIf PUBLICA.Centimetros_Atual_Maquina >= Config_Int(121) Then

                FRM_Home.Lbl_Nivel_Maquina_Fio.Text = "Máquina: Nível 6"
                PUBLICA.Nivel_Atual_Maquina = 6
            ElseIf PUBLICA.Centimetros_Atual_Maquina >= Config_Int(120) Then
                FRM_Home.Lbl_Nivel_Maquina_Fio.Text = "Máquina: Nível 5"
                PUBLICA.Nivel_Atual_Maquina = 5
            ElseIf PUBLICA.Centimetros_Atual_Maquina >= Config_Int(119) Then
                FRM_Home.Lbl_Nivel_Maquina_Fio.Text = "Máquina: Nível 4"
                PUBLICA.Nivel_Atual_Maquina = 4
            ElseIf PUBLICA.Centimetros_Atual_Maquina >= Config_Int(118) Then
                FRM_Home.Lbl_Nivel_Maquina_Fio.Text = "Máquina: Nível 3"
                PUBLICA.Nivel_Atual_Maquina = 3
            ElseIf PUBLICA.Centimetros_Atual_Maquina >= Config_Int(117) Then
                FRM_Home.Lbl_Nivel_Maquina_Fio.Text = "Máquina: Nível 2"
                PUBLICA.Nivel_Atual_Maquina = 2
            ElseIf PUBLICA.Centimetros_Atual_Maquina >= Config_Int(116) Then
                FRM_Home.Lbl_Nivel_Maquina_Fio.Text = "Máquina: Nível 1"
                PUBLICA.Nivel_Atual_Maquina = 1
            Else
                FRM_Home.Lbl_Nivel_Maquina_Fio.Text = "Máquina: Nível baixo"
                PUBLICA.Nivel_Atual_Maquina = 0
            End If

            ' Branch order sets priority. A fill source active with pressure of at least 0.1 shows
            ' "Pressão" first. For example, Tq_Auxiliar_Transferencia_Enche_Maquina_Rede true with
            ' pressure 0.05 falls through to "Acertando Nível".
            If (Enche_Maquina.Enche_Maq_Rede_Manual Or Enche_Maquina.Enche_Maq_Rede_Automatico Or
                PUBLICA.Tq_Auxiliar_Transferencia_Enche_Maquina_Rede) And PUBLICA.Pressao_Atual_Maquina >= 0.1 Then
                BTN_Fixo_Home(9).Text = "E.Máquina" + vbNewLine + "(Pressão)"
                BTN_Fixo_Home(9).BackColor = Color.Yellow
                BTN_Fixo_Home(9).ForeColor = Color.Blue
            ElseIf PUBLICA.Tq_Auxiliar_Transferencia_Enche_Maquina_Rede = True Or
                Enche_Maquina.Completa_Nivel_No_Enche_Maquina = True Then
                BTN_Fixo_Home(9).Text = "Acertando" + vbNewLine + "Nível"
                BTN_Fixo_Home(9).BackColor = Color.Yellow
                BTN_Fixo_Home(9).ForeColor = Color.Blue
            ElseIf Enche_Maquina.Enche_Maq_Rede_Manual = True Or Enche_Maquina.Enche_Maq_Rede_Automatico = True Then
                BTN_Fixo_Home(9).Text = "Enche" + vbNewLine + "Máquina"
                BTN_Fixo_Home(9).BackColor = Color.Red
                BTN_Fixo_Home(9).ForeColor = Color.White
            Else
                ' No fill activity, so the button gets the shared off colours.
                BTN_Fixo_Home(9).Text = "Enche" + vbNewLine + "Máquina"
                BTN_Fixo_Home(9).BackColor = Cor_Fundo_Desligado
                BTN_Fixo_Home(9).ForeColor = Cor_Letra_Desligado
            End If
        Catch ex As Exception
            ' The exception is swallowed, so labels set before the failure keep their new values
            ' while later ones stay stale.
            Erro = ex.Message
        End Try
    End Sub

    Private Sub SLava_Teto()
        Try


            ' Button 9 of the general set simply mirrors the flag in on or off colours.
            If PUBLICA.Frm_Botao_Lava_Teto Then
                BTN_Geral(9).BackColor = Cor_Fundo_Ligado
                BTN_Geral(9).ForeColor = Cor_Letra_Ligado
            Else
                BTN_Geral(9).BackColor = Cor_Fundo_Desligado
                BTN_Geral(9).ForeColor = Cor_Letra_Desligado
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
#End Region

#Region "Salva Operações"
    Private Sub SOperacoes()
        Try
            ' The label is made visible elsewhere. It stays for about 2 seconds of counting and is
            ' then hidden. The next call takes the Else path and resets the counter, so each new
            ' save starts again from zero.
            If FRM_Config_Operacoes.LBL_Salvando.Visible Then
                lcont_Salva_Operacoes.Iniciar()
                If lcont_Salva_Operacoes.Segundos >= 2 Then
                    FRM_Config_Operacoes.LBL_Salvando.Visible = False
                End If
            Else
                lcont_Salva_Operacoes.Parar()
                lcont_Salva_Operacoes.Zerar()
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
#End Region

#Region "Fila GEF"
    Private Sub SGEF()
        Try


            'Lógica para alteração da cor da LBL_fila_"Grupo" caso haja participação ativa no mesmo
            If Config_Boole(34) Then
                ' Config_Boole(34) to Config_Boole(37) control whether each queue label is
                ' visible.
                FRM_Home.LBL_Fila_Aquecimento.Visible = True
            Else
                FRM_Home.LBL_Fila_Aquecimento.Visible = False
            End If

            ' Colouring follows the block flag even when the label is hidden.
            If GEF.Aquece_Bloqueia Then
                FRM_Home.LBL_Fila_Aquecimento.BackColor = Color.Red
                FRM_Home.LBL_Fila_Aquecimento.ForeColor = Color.White
            Else
                FRM_Home.LBL_Fila_Aquecimento.BackColor = Color.Transparent
                FRM_Home.LBL_Fila_Aquecimento.ForeColor = Color.Black
            End If

            If Config_Boole(35) Then
                FRM_Home.LBL_Fila_Descarga.Visible = True
            Else
                FRM_Home.LBL_Fila_Descarga.Visible = False
            End If

            If GEF.Descarga_Bloqueia Then
                FRM_Home.LBL_Fila_Descarga.BackColor = Color.Red
                FRM_Home.LBL_Fila_Descarga.ForeColor = Color.White
            Else
                FRM_Home.LBL_Fila_Descarga.BackColor = Color.Transparent
                FRM_Home.LBL_Fila_Descarga.ForeColor = Color.Black
            End If

            If Config_Boole(36) Then
                FRM_Home.LBL_Fila_Enche_Maquina.Visible = True
            Else
                FRM_Home.LBL_Fila_Enche_Maquina.Visible = False
            End If

            If GEF.Enche_Maquina_Bloqueia Then
                FRM_Home.LBL_Fila_Enche_Maquina.BackColor = Color.Red
                FRM_Home.LBL_Fila_Enche_Maquina.ForeColor = Color.White
            Else
                FRM_Home.LBL_Fila_Enche_Maquina.BackColor = Color.Transparent
                FRM_Home.LBL_Fila_Enche_Maquina.ForeColor = Color.Black
            End If

            If Config_Boole(37) Then
                FRM_Home.LBL_Fila_Resfriamento.Visible = True
            Else
                FRM_Home.LBL_Fila_Resfriamento.Visible = False
            End If

            If GEF.Resfria_Bloqueia Then
                FRM_Home.LBL_Fila_Resfriamento.BackColor = Color.Red
                FRM_Home.LBL_Fila_Resfriamento.ForeColor = Color.White
            Else
                FRM_Home.LBL_Fila_Resfriamento.BackColor = Color.Transparent
                FRM_Home.LBL_Fila_Resfriamento.ForeColor = Color.Black
            End If

            ' A non-positive timeout is replaced by 10 seconds and written back into the
            ' configuration array.
            If Config_Int(138) <= 0 Then
                Config_Int(138) = 10
            End If
            ' Only blocks on groups whose label is enabled keep the counter running. Any other
            ' state stops and zeroes it, so the timeout measures continuous blocking.
            If (GEF.Aquece_Bloqueia And Config_Boole(34)) Or (GEF.Resfria_Bloqueia And Config_Boole(37)) Or _
        (GEF.Enche_Maquina_Bloqueia And Config_Boole(36)) Or (GEF.Descarga_Bloqueia And Config_Boole(35)) Then
                lcont_Desbloq_GEF.Iniciar()
            Else
                lcont_Desbloq_GEF.Parar()
                lcont_Desbloq_GEF.Zerar()
            End If
            ' Once the counter reaches the timeout (for example 10 seconds), it is zeroed before
            ' SDesbloqueia_GEF is called, so the release fires once per timeout period while the
            ' blocking lasts.
            If lcont_Desbloq_GEF.Segundos >= Config_Int(138) Then
                lcont_Desbloq_GEF.Zerar()
                GEF.SDesbloqueia_GEF()
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
#End Region

#Region "Versão teste"
    Private Sub SVersao_Tryal()
        Try
            Dim Msg As String

            ' Each 3600 counted seconds adds one hour to the retained counter. Zerar discards any
            ' overshoot past 3600, so hours are never over-counted.
            If RETENTIVOS.Versao_Tryal = True Then
                lcont_Versao_Tryal.Iniciar()
                If lcont_Versao_Tryal.Segundos >= 3600 Then
                    lcont_Versao_Tryal.Zerar()
                    RETENTIVOS.Horas_Tryal += 1
                End If
                ' At 100 hours the message is shown and the End statement stops the application at
                ' once. The check runs on every call, so a restart with the retained count still
                ' at 100 or more ends again straight away.
                If RETENTIVOS.Horas_Tryal >= 100 Then
                    Msg = "Esta é uma versão de teste, o tempo de 100 horas de uso já expirou." & vbNewLine
                    Msg += "Por favor entre em contato com a LORROZA - Automação - www.lorroza.example"
                    MsgBox(Msg)
                    End
                End If
            Else
                ' When trial mode is off, the counter is stopped and cleared so no partial hour
                ' carries over.
                lcont_Versao_Tryal.Parar()
                lcont_Versao_Tryal.Zerar()
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
#End Region
End Class

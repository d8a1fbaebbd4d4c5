' Drives a fan from a request, interlocks and a speed percentage, and shows its state on FRM_Home.
' SVentilador computes the on/off output, presets the percentage once per running cycle, lets
' Potel adjust it, then scales it to the analog output and an rpm figure. SSinalizacao colours the
' fan button from Liga, which only SVentilador updates, so it should run after SVentilador to show
' the current request. Both methods store any exception message in Erro instead of rethrowing it.
Imports Padrao

Public Class C_Ventilador

    Private Potel As New FB_Potel
    ''' <summary>
    ''' Latch that lets the starting percentage be applied once per cycle, so later adjustments are
    ''' not overwritten on every call.
    ''' </summary>
    Private MemoriaPreset As Boolean = False
    ''' <summary>
    ''' Shared with SSinalizacao; it keeps its last value while Config_Int(125) is zero or negative,
    ''' because SVentilador then skips it.
    ''' </summary>
    Private Liga As Boolean

    Private Sql As String = String.Empty
    Private Erro As String = String.Empty

    Public Sub SVentilador()

        Try

            ' Config_Int(125) is used as the full-scale rpm; at zero or below the alarm is cleared
            ' and all outputs keep their last values.
            If Config_Int(125) <= 0 Then
                Alarme(19) = False
            Else
                Alarme(19) = Not ED_PROJETO(64) 'Falta de ar

                ' Liga holds the request from the button or a running cycle; the output only
                ' follows it while ED_PROJETO(64) is on.
                Liga = (PUBLICA.Frm_Botao_Ventilador Or PUBLICA.CICLO_STATUS_LIGADO)

                ' Losing the pump, the water, the fan protection or either lid switches the fan off on the next call.
                If Liga And PUBLICA.Saida_Bomba_Circulacao_Liga And ED_PROJETO(63) And ED_PROJETO(64) And
                    PUBLICA.Sensor_Tampa_Maquina_1 And PUBLICA.Sensor_Tampa_Maquina_2 Then
                    PUBLICA.ESCRITA_Ventilador_Liga = 1
                    PUBLICA.Saida_Ventilador_Liga = True
                Else
                    PUBLICA.ESCRITA_Ventilador_Liga = 0
                    PUBLICA.Saida_Ventilador_Liga = False
                End If


                ' Together with the reset on the next check, this reacts only to the start of a
                ' cycle.
                If PUBLICA.CICLO_STATUS_LIGADO And Not MemoriaPreset Then
                    PUBLICA.Porcent_Potel_Ventilador = PUBLICA.Ventilador_Porcent_Partida
                    MemoriaPreset = True
                End If

                If Not PUBLICA.CICLO_STATUS_LIGADO Then MemoriaPreset = False

                ' Values of 100 or more are wrapped to 0 before being passed on.
                If Config_Int(126) >= 100 Then Config_Int(126) = 0
                Potel.SPOTEL(PUBLICA.Porcent_Potel_Ventilador, PUBLICA.Frm_Botao_Ventilador_RPM_Mais, PUBLICA.Frm_Botao_Ventilador_RPM_Menos, 100, Config_Int(126), 5, 10)

                ' Scales the percentage to a 0–10000 range, e.g. 50 % gives 5000.
                PUBLICA.Saida_Analog_Ventilador = PUBLICA.Porcent_Potel_Ventilador * 100

                ' With Config_Int(125) = 1800, an output of 5000 gives 5000 * 1800 / 10000 = 900
                ' rpm.
                PUBLICA.Ventilador_Rpm = PUBLICA.Saida_Analog_Ventilador * Config_Int(125) / 10000

                FRM_Home.Lbl_Ventilador_Vel.Text = PUBLICA.Porcent_Potel_Ventilador & " %"

            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

    Public Sub SSinalizacao()

        Try

            ' Only exactly zero exits here; a negative setting still updates the button.
            If Config_Int(125) = 0 Then Exit Sub

            ' The ElseIf order sets priority, so only the first missing condition is shown in
            ' yellow.
            If Liga And Not PUBLICA.Saida_Bomba_Circulacao_Liga Then
                FRM_Home.Btn_Ventilador.BackColor = Color.Yellow
                FRM_Home.Btn_Ventilador.ForeColor = Color.Blue
                FRM_Home.Btn_Ventilador.Text = "Ventilador Sem BBA"
            ElseIf Liga And Not ED_PROJETO(63) Then
                FRM_Home.Btn_Ventilador.BackColor = Color.Yellow
                FRM_Home.Btn_Ventilador.ForeColor = Color.Blue
                FRM_Home.Btn_Ventilador.Text = "Ventilador Falta Água"
            ElseIf Liga And Not PUBLICA.Sensor_Tampa_Maquina_1 Then
                FRM_Home.Btn_Ventilador.BackColor = Color.Yellow
                FRM_Home.Btn_Ventilador.ForeColor = Color.Blue
                FRM_Home.Btn_Ventilador.Text = "Ventilador Tampa 1 Aberta"
            ElseIf Liga And Not PUBLICA.Sensor_Tampa_Maquina_2 Then
                FRM_Home.Btn_Ventilador.BackColor = Color.Yellow
                FRM_Home.Btn_Ventilador.ForeColor = Color.Blue
                FRM_Home.Btn_Ventilador.Text = "Ventilador Tampa 2 Aberta"
            ElseIf Liga And Not ED_PROJETO(64) Then
                FRM_Home.Btn_Ventilador.BackColor = Color.Yellow
                FRM_Home.Btn_Ventilador.ForeColor = Color.Blue
                FRM_Home.Btn_Ventilador.Text = "Ventilador Desarmou"
            ElseIf Liga Then
                FRM_Home.Btn_Ventilador.BackColor = Cor_Fundo_Ligado
                FRM_Home.Btn_Ventilador.ForeColor = Cor_Letra_Ligado
                FRM_Home.Btn_Ventilador.Text = "Ventilador"
            Else
                FRM_Home.Btn_Ventilador.BackColor = Cor_Fundo_Desligado
                FRM_Home.Btn_Ventilador.ForeColor = Cor_Letra_Desligado
                FRM_Home.Btn_Ventilador.Text = "Ventilador"
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

End Class

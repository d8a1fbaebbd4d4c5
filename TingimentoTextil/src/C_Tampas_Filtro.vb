' Watches the filter lock and up to four machine lid sensors and raises alarms 36 and 54. For
' "Fio" machines with the hydraulic lid option, it also drives the hydraulic pump and the lid
' open/close outputs. STampa_Maquina publishes the sensor states into PUBLICA and then calls
' STampa_Fio. STampa_Fio runs the open and close steps before the pump step. Both of those steps
' read a timer that only the pump step starts and resets, so a lid moves only after the pump has
' run for 2 seconds.
Imports Padrao

Public Class C_Tampas_Filtro

    ''' <summary>
    ''' Shared timer: it runs while the hydraulic pump is on and is zeroed when the pump goes off.
    ''' </summary>
    Dim lcont_Retardo_Liga_Abre_Fecha_Tampa As New FB_Contador(False)

    Public N_Tampa As Integer
    Public Trava_Filtro As Boolean

    Dim Sql As String
    Dim Erro As String

    Public Sub SFiltro()
        Trava_Filtro = ED_PROJETO(72)
        ' Alarm 36 is raised when the lock input is off and ED_PRG(72) is below 200. A value of
        ' 200 or more suppresses it.
        Alarme(36) = ((Not Trava_Filtro) And C_E_Digitais.ED_PRG(72) < 200)
    End Sub

    Sub STampa_Maquina()

        Try

            ' Config_Varchar(7) is the number of lids in use. A lid beyond that count, or one
            ' whose ED_PRG entry is 200, reads as closed (True). For example, with a count of 2,
            ' lids 1–2 read inputs 46–47 and lids 3–4 are forced True.
            If C_E_Digitais.ED_PRG(46) = 200 Or Val(Config_Varchar(7)) = 0 Then
                PUBLICA.Sensor_Tampa_Maquina_1 = True
            Else
                PUBLICA.Sensor_Tampa_Maquina_1 = ED_PROJETO(46)
            End If

            If C_E_Digitais.ED_PRG(47) = 200 Or Val(Config_Varchar(7)) <= 1 Then
                PUBLICA.Sensor_Tampa_Maquina_2 = True
            Else
                PUBLICA.Sensor_Tampa_Maquina_2 = ED_PROJETO(47)
            End If

            If C_E_Digitais.ED_PRG(48) = 200 Or Val(Config_Varchar(7)) <= 2 Then
                PUBLICA.Sensor_Tampa_Maquina_3 = True
            Else
                PUBLICA.Sensor_Tampa_Maquina_3 = ED_PROJETO(48)
            End If

            If C_E_Digitais.ED_PRG(49) = 200 Or Val(Config_Varchar(7)) <= 3 Then
                PUBLICA.Sensor_Tampa_Maquina_4 = True
            Else
                PUBLICA.Sensor_Tampa_Maquina_4 = ED_PROJETO(49)
            End If

            ' Index 0 is unused, so indices 1–4 match the lid numbers.
            Dim Tampa(4) As Boolean

            Tampa(1) = PUBLICA.Sensor_Tampa_Maquina_1
            Tampa(2) = PUBLICA.Sensor_Tampa_Maquina_2
            Tampa(3) = PUBLICA.Sensor_Tampa_Maquina_3
            Tampa(4) = PUBLICA.Sensor_Tampa_Maquina_4

            Alarme(54) = False

            ' N_Tampa ends as the highest-numbered open lid. With a count of 0 the loop never runs
            ' and alarm 54 stays off.
            For ind_N_Tampa = 1 To Val(Config_Varchar(7))
                If Tampa(ind_N_Tampa) = False Then
                    Alarme(54) = True
                    N_Tampa = ind_N_Tampa
                End If
            Next

            ' The hydraulic lid logic runs only for the "Fio" machine type with option 26.
            If Config_Varchar(0) = "Fio" And Config_Boole(26) = True Then '26-Opcao de Tampa Como Motor Hidraulico 
                STampa_Fio()
            End If


        Catch ex As Exception
            ' Only the message is kept. Outputs keep the values they held before the failure.
            Erro = ex.Message
        End Try

    End Sub

    Sub STampa_Fio()

        ' Because the pump step runs last, the open and close steps see the timer as the previous
        ' pass left it.
        SAbre_Tampa_Maquina()

        SFecha_Tampa_Maquina()

        SBomba_Hidraulica()

    End Sub

    Private Sub SAbre_Tampa_Maquina()

        ' Opening needs inputs 50, 52 and 0, pressure of at most 0.1 with the vent valve open, and
        ' the pump running for 2 seconds.
        If ED_PROJETO(50) = True And ED_PROJETO(52) = True And ED_PROJETO(0) = True And (PUBLICA.Pressao_Atual_Maquina <= 0.1 And PUBLICA.Valvula_Respiro = True) And lcont_Retardo_Liga_Abre_Fecha_Tampa.Segundos >= 2 Then
            PUBLICA.Saida_Abre_Tampa_Maquina = True
        Else
            PUBLICA.Saida_Abre_Tampa_Maquina = False
        End If

    End Sub

    Private Sub SFecha_Tampa_Maquina()

        ' Closing mirrors opening, using inputs 51 and 53 instead of 50 and 52.
        If ED_PROJETO(51) = True And ED_PROJETO(53) = True And ED_PROJETO(0) = True And (PUBLICA.Pressao_Atual_Maquina <= 0.1 And PUBLICA.Valvula_Respiro = True) And lcont_Retardo_Liga_Abre_Fecha_Tampa.Segundos >= 2 Then
            PUBLICA.Saida_Fecha_Tampa_Maquina = True
        Else
            PUBLICA.Saida_Fecha_Tampa_Maquina = False
        End If

    End Sub

    Private Sub SBomba_Hidraulica()

        Try

            ' Opening starts from a closed lid, so the lid 1 open check applies to closing only.
            If (ED_PROJETO(50) = True Or (ED_PROJETO(51) = True And PUBLICA.Sensor_Tampa_Maquina_1 = False And Val(Config_Varchar(7)) > 0)) _
                And (PUBLICA.Pressao_Atual_Maquina <= 0.1 And PUBLICA.Valvula_Respiro = True) And ED_PROJETO(0) = True Then

                PUBLICA.Saida_Bomba_Hidraulica = True
                lcont_Retardo_Liga_Abre_Fecha_Tampa.Iniciar()

            Else
                ' Stopping the pump zeroes the timer, so the next open or close waits a full 2
                ' seconds again.
                lcont_Retardo_Liga_Abre_Fecha_Tampa.Parar()
                lcont_Retardo_Liga_Abre_Fecha_Tampa.Zerar()
                PUBLICA.Saida_Bomba_Hidraulica = False
            End If

            ' Only reached through STampa_Fio, which already requires option 26. Alarm 55
            ' therefore depends on input 54 being off.
            Alarme(55) = Config_Boole(26) = True And ED_PROJETO(54) = False '26-Opcao de Tampa Como Motor Hidraulico 

        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

End Class

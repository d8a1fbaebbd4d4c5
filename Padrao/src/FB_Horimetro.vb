''' <summary>
''' Keeps an hours:minutes:seconds count in the caller's variables while Liga is true. It adds one
''' second each time the internal FB_Contador reaches a second, and raises one-call pulses when the
''' seconds, minutes or hours change.
''' </summary>
Public Class FB_Horimetro
    Private lcont_1Segundo As New FB_Contador(False)

    Public Sub SHorimetro(ByVal Liga As Boolean, ByRef Reseta As Boolean, ByRef Horas As Integer, ByRef Minutos As Integer,
                          ByRef Segundos As Integer, ByRef HMS As String, ByRef Pulso_Hora As Boolean,
                          Optional ByRef Pulso_Minuro As Boolean = False, Optional ByRef Pulso_Segundo As Boolean = False)
        Pulso_Hora = False
        Pulso_Minuro = False
        Pulso_Segundo = False
        If Reseta Then
            Reseta = False
            lcont_1Segundo.Zerar()
            Segundos = 0
            Minutos = 0
            Horas = 0
        End If
        ' HMS is built before the increments below, so it shows the values from the start of this
        ' call.
        HMS = CStr(Horas) & ":" & CStr(Minutos) & ":" & CStr(Segundos)
        If Liga = False Then
            lcont_1Segundo.Parar()
            lcont_1Segundo.Zerar()
            Pulso_Hora = False
            Pulso_Minuro = False
            Pulso_Segundo = False
        Else
            lcont_1Segundo.Iniciar()
            If Not lcont_1Segundo.Segundos < 1 Then
                lcont_1Segundo.Zerar()
                Segundos = Segundos + 1
                Pulso_Segundo = True
            End If
            ' Rollover example: from 0:59:59 one more second gives Segundos 60→0, Minutos 60→0 and
            ' Horas 1, with all three pulses True for this call.
            If Not Segundos < 60 Then
                Segundos = 0
                Minutos = Minutos + 1
                Pulso_Minuro = True
            End If
            If Not Minutos < 60 Then
                Minutos = 0
                Horas = Horas + 1
                Pulso_Hora = True
            End If
        End If
    End Sub
End Class

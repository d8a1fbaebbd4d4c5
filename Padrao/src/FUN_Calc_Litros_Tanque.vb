''' <summary>
''' Litres in a tank made of a cylinder standing on a truncated cone (the smaller diameter at the
''' bottom), from the reading of its level transmitter.
''' </summary>
Public Class FUN_Calc_Litros_Tanque
    Private Rel_Prop As New FUN_Rel_Prop

    ''' <summary>
    ''' Heights and diameters in metres; the three transmitter values are its readings with the
    ''' tank empty, with the cone full and with the tank full. Up to the cone-full reading the
    ''' level is in the cone, above it in the cylinder.
    ''' </summary>
    Public Function F_Calculo_Litros_Tanque(ByVal Transmissor_Nivel As Double, ByVal Altura_Cilindro As Double,
                                            ByVal Diametro_Cilindro As Double, ByVal Altura_Cone As Double,
                                            ByVal Diametro_Menor_Cone As Double, ByVal Transmissor_Tanque_Cheio As Double,
                                            ByVal Transmissor_Cone_Cheio As Double, ByVal Transmissor_Tanque_Vazio As Double) As Double
        Dim Raio_Maior As Double = Diametro_Cilindro / 2
        Dim Raio_Menor As Double = Diametro_Menor_Cone / 2
        Dim Altura As Double
        Dim Raio As Double
        Dim Metros_Cubicos As Double

        If Transmissor_Nivel <= Transmissor_Tanque_Vazio Then Return 0

        If Transmissor_Nivel < Transmissor_Cone_Cheio Then
            ' Frustum from the bottom up to the level: V = pi * h / 3 * (r^2 + r * R + R^2).
            Altura = Rel_Prop.FRP(Transmissor_Tanque_Vazio, Transmissor_Cone_Cheio, 0, Altura_Cone, Transmissor_Nivel, False)
            Raio = Rel_Prop.FRP(0, Altura_Cone, Raio_Menor, Raio_Maior, Altura, False)
            Metros_Cubicos = Math.PI * Altura / 3 * (Raio_Menor ^ 2 + Raio_Menor * Raio + Raio ^ 2)
        Else
            ' The whole cone plus the cylinder up to the level.
            Metros_Cubicos = Math.PI * Altura_Cone / 3 * (Raio_Menor ^ 2 + Raio_Menor * Raio_Maior + Raio_Maior ^ 2)
            Altura = Rel_Prop.FRP(Transmissor_Cone_Cheio, Transmissor_Tanque_Cheio, 0, Altura_Cilindro, Transmissor_Nivel, False)
            Metros_Cubicos = Metros_Cubicos + Math.PI * Raio_Maior ^ 2 * Altura
        End If

        Return Metros_Cubicos * 1000
    End Function
End Class

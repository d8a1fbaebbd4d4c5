''' <summary>
''' Splits a count of seconds into hours, minutes and seconds and writes them as text.
''' </summary>
Public Class FB_Formata_HMS

    ''' <summary>
    ''' Example: 3725 s with the formats "00H", "00M", "00S" gives H = 1, M = 2, S = 5 and
    ''' HMS = "01H:02M:05S".
    ''' </summary>
    Public Sub SFormata_Segundos_Em_HMS(ByVal Segundos As Long,
                                        ByRef H As Integer, ByVal Formato_H As String,
                                        ByRef M As Integer, ByVal Formato_M As String,
                                        ByRef S As Integer, ByVal Formato_S As String,
                                        ByRef HMS As String)
        H = Segundos \ 3600
        M = (Segundos Mod 3600) \ 60
        S = Segundos Mod 60
        HMS = Format(H, Formato_H) & ":" & Format(M, Formato_M) & ":" & Format(S, Formato_S)
    End Sub

    ''' <summary>
    ''' Minutes and seconds as "MM:SS": 125 s gives "02:05".
    ''' </summary>
    Public Function FFormata_Segundos_Em_Minutos(ByVal Segundos As Integer) As String
        Return Format(Segundos \ 60, "00") & ":" & Format(Segundos Mod 60, "00")
    End Function

End Class

''' <summary>
''' Converts a year-first date string, split on '/' or '-', into DD/MM/YYYY text. F_Converte checks
''' the trimmed input step by step and shows a MsgBox for each rejection. Whenever it refuses or
''' fails, it returns the trimmed input unchanged.
''' </summary>
Public Class FUN_Conv_Data_P_dma
    Private Nova_Data As String = String.Empty
    Public Function F_Converte(Data As String) As String
        Dim Dt As String = Trim(Data)
        Try
            If Dt = "" Or Dt = "0" Then
                MsgBox("A data está inválida, portanto a data não será convertida")
                F_Converte = Dt
                Exit Function
            End If
            Dim Div() As String = Split(Dt, "/")
            If Div.Length <= 1 Then
                Div = Split(Dt, "-")
            End If
            If Not Div.Length > 1 Then
                MsgBox("O formato da data dever ser AAAA-MM-DD ou AAAA/MM/DD e não está assim, portanto a data não será convertida")
                F_Converte = Dt
                Exit Function
            Else
                If Div(0).Length < 4 Then
                    MsgBox("O ano nas datas devem ter 4 dígitos, portanto a data não será convertida")
                    F_Converte = Dt
                    Exit Function
                Else
                    ' Div(1) <= 9 converts the month text to a number, so non-numeric text throws
                    ' into the Catch, and a single digit such as 3 is padded to 03.
                    If Div(1) <= 9 Then
                        If Div(1).Length = 1 Then
                            Div(1) = "0" + Div(1)
                        End If
                    End If

                    ' With only two parts, Div(2) is out of range and the Catch reports the
                    ' failure.
                    If Div(2) <= 9 Then
                        If Div(2).Length = 1 Then
                            Div(2) = "0" + Div(2)
                        End If
                    End If

                    Dim Nova_Data As String = Div(2) + "/" + Div(1) + "/" + Div(0)

                    F_Converte = Nova_Data

                End If

            End If
        Catch
            MsgBox("Falha na conversão da data, portanto a data não será convertida")
            F_Converte = Dt
        End Try

    End Function
End Class

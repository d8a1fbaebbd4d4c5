''' <summary>
''' Normalises a date-like string to year-month-day text. F_Converte passes the value to DataHora.
''' If IsDate accepts it under the current culture, DataHora rebuilds it as zero-padded YYYY-MM-DD
''' HH:MM:SS; otherwise it returns the input unchanged. F_Converte then keeps only the first 10
''' characters, which also shortens rejected input.
''' </summary>
Public Class FUN_Conv_Data_P_amd
    Public Function F_Converte(ByRef Data As String) As String
        Try
            Dim Nova_Data As String = String.Empty
            Nova_Data = DataHora(Data)
            ' The 19-character timestamp is cut to its 10-character date part, and Mid returns
            ' shorter text whole.
            Nova_Data = Mid(Nova_Data, 1, 10)
            F_Converte = Nova_Data
        Catch
            F_Converte = Data
        End Try
    End Function


    Public Function DataHora(ByVal pData As String) As String

        'Data_Hora(Valor da Coluna da Tabela) 
        'Retorna --> AAAA-MM-DD 00:00:00

        'Definir as variáveis retorno
        DataHora = String.Empty
        Dim Novadata As String = String.Empty

        Try
            'Verifica se é DATA a variável
            If IsDate(pData) = True Then
                'Retorna formatado AAAA-MM-DD HH:MM:SS
                Novadata = Format(Year(pData), "0000") + "-" + Format(Month(pData), "00") + "-" + Format(DateAndTime.Day(pData), "00") + _
                           " " + Format(Hour(pData), "00") + ":" + Format(Minute(pData), "00") + ":" + Format(Second(pData), "00")
            Else
                Novadata = pData
            End If

            DataHora = Novadata
        Catch
            DataHora = pData
        End Try
    End Function

End Class

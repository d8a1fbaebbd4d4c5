' Reads the processor ID through WMI, turns it into a file name under c:\windows and reports
' whether that file is absent. FTryal depends on FN_Serie_Processador; when no ID is found it
' returns True without checking any file.
Imports System.IO
Imports System.Management
Public Class C_Tryal
    Public Function FN_Serie_Processador() As String
        Dim mbs As ManagementObjectSearcher = New ManagementObjectSearcher("select * from Win32_Processor")
        Dim sProcessadorID As String = Nothing

        Try
            For Each mo As ManagementObject In mbs.[Get]()

                For Each pd As PropertyData In mo.Properties

                    ' Null or empty properties are skipped, so the first non-empty ProcessorId
                    ' found is returned.
                    If pd.Value IsNot Nothing AndAlso pd.Value.ToString() <> "" Then

                        If pd.Name = "ProcessorId" Then
                            sProcessadorID = pd.Value.ToString()
                            Return sProcessadorID
                        End If
                    End If
                Next
            Next

            Return Nothing
        Catch ex As Exception
            ' Any WMI failure gives Nothing, which FTryal treats the same as a missing ID.
            Return Nothing
        End Try
    End Function

    Public Function FTryal() As Boolean
        Dim CaminhoArquivo As String = String.Empty
        Dim SeralProcessador As String = Nothing
        Dim CaractereSerial As Char()
        Dim strAcumulaString As String = String.Empty
        Dim Dcon As Double = 4
        Dim T_Dir_T1 As String

        'Obtem a Serial do Processador
        SeralProcessador = FN_Serie_Processador()

        If IsNothing(SeralProcessador) Then
            Return True
        End If

        CaractereSerial = SeralProcessador.ToCharArray()

        'Percorre cada item do vetor e acumula na variavel

        Dim LenS As Integer = CaractereSerial.Length
        'Pega o Multiplo indice referente Serial
        Dim M As Double = LenS / 4

        Dim M1 As Integer = CInt(M)
        Dim M2 As Integer = CInt((M - M1) / 0.25)

        If LenS > 3 Then
            Dim vs As Integer = LenS - 1
            ' A dash follows indices 4, 8, 12 and so on; for example "ABCDEFGHIJ" becomes
            ' "ABCDE-FGHI-J", which is reversed below to "J-IHGF-EDCBA".
            For i As Integer = 0 To vs Step 1

                strAcumulaString &= CaractereSerial(i)

                'Monta texto com Traços
                If i = Dcon Then
                    strAcumulaString &= "-"

                    Dcon = Dcon + 4
                End If
            Next
        Else
            ' IDs of three or fewer characters are copied with no dashes.
            Dim vs As Integer = LenS - 1
            For i As Integer = 0 To vs Step 1
                strAcumulaString &= CaractereSerial(i)
            Next
        End If

        'Monta Nome do Arquivo
        T_Dir_T1 = "WindowsSmx-WD55-YQ97Z-" & StrReverse(strAcumulaString) & "-HQYX.dll"

        ' True means the file was not found, and False means it exists.
        CaminhoArquivo = "c:\windows\" & T_Dir_T1

        'Monta a Pasta e Arquivo para Verificação de Arquivo Valido
        Return Not File.Exists(CaminhoArquivo)

    End Function

End Class

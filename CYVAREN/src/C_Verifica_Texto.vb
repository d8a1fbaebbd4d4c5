Imports System.Text

Public Class C_Verifica_Texto
    ''' <summary>
    ''' Passa um texto em String(UTF8, Ascii e binformat) e retorna Verdadeiro(True) quando válidos
    ''' "Texto" recebe Texto em String a ser veriicado
    ''' </summary>
    ''' 
    ''' *** USAR *** Private Verifica_Texto As New C_Verifica_Texto
    ''' *** Declarar ***         Dim Text_Verifica  As String
    ''' *** Declarar ***         Dim Text_OK as Boolean      
    ''' *** USO *** Text_OK = Verifica_Texto.F_Verifica_String(Text_Verifica)

    Public Function F_Verifica_String(ByVal Texto As String) As Boolean

        ' Empty text returns True; Nothing makes GetBytes throw.
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(Texto)

        Dim Count As Integer

        ' Accepted: printable ASCII except quote, apostrophe and backslash, plus U+00A0 to U+00FF.
        ' Tab, line breaks, DEL and every other non-ASCII character fail.
        For Count = 0 To bytes.Length - 1
            ' character encodings in UTF-8
            ' 110-00010 10-100000 to 10-111111 => 0xC2 0xA0 to 0xC2 0xBF
            ' 110-00011 10-000000 to 10-111111 => 0xC3 0x80 to 0xC3 0xBF

            ' Valid character range is ASCII 32 (space) to 126 (tilde) for SMS
            ' Quote (0x22) and Apostrophe (0x27) are not allowed in SMS Link
            ' Backslash (0x5c) is not allowed in ResponseZone
            If bytes(Count) = &HC2 Then
                ' UTF-8 always writes a continuation byte after 0xC2 or 0xC3, so Count+1 stays
                ' inside the array; the loop's Next then moves past it.
                Count += 1
                ' check hex values of range 0xC2 0xA0 - 0xC2 0xBF
                ' that will represent values 0xA0 to 0xBF UTF-8
                If (bytes(Count) < &HA0) Or (bytes(Count) > &HBF) Then
                    ' 0xC2 0x80 to 0x9F are the control codes U+0080 to U+009F.
                    Return False
                End If

            ElseIf bytes(Count) = &HC3 Then
                Count += 1
                ' check hex values of range 0xC3 0x80 - 0xC3 0xBF
                ' that will represent values 0xC0 to 0xFF UTF-8
                If (bytes(Count) < &H80) Or (bytes(Count) > &HBF) Then
                    Return False
                End If


            ElseIf (bytes(Count) < &H20) Or (bytes(Count) > &H7E) Then
                Return False
            ElseIf (bytes(Count) = &H22) Or (bytes(Count) = &H27) Or _
            (bytes(Count) = &H5C) Then
                Return False
            End If
        Next

        Return True

    End Function

End Class

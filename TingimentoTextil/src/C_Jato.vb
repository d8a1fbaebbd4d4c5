''' <summary>
''' Shows the jet mode on button 4, using the "on" colours for long jet and the "off" colours for
''' short jet, but only when option Config_Boole(6) is enabled.
''' </summary>
Public Class C_Jato

    Dim Sql As String
    Dim Erro As String

    Public Sub SJato()

        ' With the option off, the button is left exactly as it was last drawn.
        If Config_Boole(6) = False Then
            Exit Sub
        End If

        If PUBLICA.Jato_Longo_True_Curto_False Then

            With BTN_Geral(4)
                .BackColor = Cor_Fundo_Ligado
                .ForeColor = Cor_Letra_Ligado
                .Text = "Jato Longo"
            End With

        Else
            With BTN_Geral(4)
                .BackColor = Cor_Fundo_Desligado
                .ForeColor = Cor_Letra_Desligado
                .Text = "Jato Curto"
            End With

        End If

    End Sub

End Class

' Toggles the external mill output each time input ED_PROJETO(20) goes from off to on, and
' recolours button 11 to match.
Option Explicit On
Option Infer On
Imports System.Data.OleDb
Imports System.IO.Ports
Imports System.Math
Imports System.Net.Sockets
Public Class C_Molinelo_Externo
    Dim BotaoApertado As Boolean
    Dim Sql As String
    Dim Erro As String
    Sub SMolinelo_Externo()
        'Seleciona o Botão
        If ED_PROJETO(20) = True And PUBLICA.Saida_Molinelo_Externo_Liga = True And BotaoApertado = False Then
            PUBLICA.Saida_Molinelo_Externo_Liga = False
            BTN_Geral(11).BackColor = Cor_Fundo_Desligado
            BTN_Geral(11).ForeColor = Cor_Letra_Desligado
        ElseIf ED_PROJETO(20) = True And PUBLICA.Saida_Molinelo_Externo_Liga = False And BotaoApertado = False Then
            PUBLICA.Saida_Molinelo_Externo_Liga = True
            BTN_Geral(11).BackColor = Cor_Fundo_Ligado
            BTN_Geral(11).ForeColor = Cor_Letra_Ligado
        End If
        ' Storing the input state makes the toggle edge-triggered, so holding the input on flips
        ' the output only once.
        BotaoApertado = ED_PROJETO(20)
    End Sub
End Class

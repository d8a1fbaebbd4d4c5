Imports Padrao_11
Imports ADODB
Imports System.Drawing.Text
Imports ModbusTCP
Imports System.Linq.Expressions
Imports WSMBT
Imports System.Data.Odbc


Partial Public Class FRM_Home
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every close request is cancelled while PUBLICA.Sair is False, whatever the close reason,
    ''' because e.CloseReason is never checked.
    ''' </summary>
    Private Sub Frm_Principal_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any exit path that closes this form must set PUBLICA.Sair to True before calling Close.
        ' Otherwise it is refused here like any other attempt.
        If Not PUBLICA.Sair Then
            MsgBox("Utilize o Botão Sair Para Fechar o Multitarefas")
            ' The modal message is shown first, then the form stays open.
            e.Cancel = True
        End If
    End Sub
End Class

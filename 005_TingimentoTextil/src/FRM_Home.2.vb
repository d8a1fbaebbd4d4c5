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

    ''' <summary>
    ''' Shows the program loaded in tbplc_programa as a tree (C_Passos reads the steps under
    ''' Nodes(1)), its name on Lbl_Programa, and takes its step count.
    ''' </summary>
    Public Sub SPreenche_Trvw_Prog_Carregado()
        Try
            Arvores.STRVW_Completa(TABELA_PRG_Carregado, trvw_Prog_Carregado, "Programa Carregado")
            If trvw_Prog_Carregado.Nodes.Count > 1 Then
                Lbl_Programa.Text = trvw_Prog_Carregado.Nodes(1).Text
            End If
            Sql = "SELECT Max(Int_4)'MAX' FROM tbplc_programa;"
            Dim Total As Object = BD_Tint.oConn.Execute(Sql).Fields("MAX").Value
            If Not IsDBNull(Total) Then PUBLICA.Total_De_Passos = Total
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Closes the end-of-cycle panel; C_CICLO keeps the cycle off while it is requested.
    ''' </summary>
    Private Sub BTN_Confirma_Fim_Ciclo_Click(sender As Object, e As EventArgs) Handles BTN_Confirma_Fim_Ciclo.Click
        IHM.Exibe_Frm_Fim_Ciclo = False
        PNEL_Fim_Ciclo.Visible = False
    End Sub

    ''' <summary>
    ''' Moves the elapsed minutes of the running hold or ramp by the typed amount; C_ARP keeps it
    ''' within the minutes already run and those left.
    ''' </summary>
    Private Sub BTN_Confirma_ARP_Click(sender As Object, e As EventArgs) Handles BTN_Confirma_ARP.Click
        ARP.V_Avanco = Val(TXT_ARP.Text)
        ARP.Passo_ARP_Confirma = True
        PNEL_ARP.Visible = False
    End Sub

    Private Sub BTN_Sai_ARP_Click(sender As Object, e As EventArgs) Handles BTN_Sai_ARP.Click
        PNEL_ARP.Visible = False
    End Sub
End Class

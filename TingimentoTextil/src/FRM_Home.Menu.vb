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

    Private Sub TOOL_LogIn_Click(sender As Object, e As EventArgs) Handles TOOL_LogIn.Click
        C_Log.SLogar()
    End Sub

    ''' <summary>
    ''' SLog, at the next refresh, clears the user from the title and closes the settings and
    ''' maintenance screens.
    ''' </summary>
    Private Sub TOOL_LogOut_Click(sender As Object, e As EventArgs) Handles TOOL_LogOut.Click
        C_Log.SLogOut()
    End Sub

    ''' <summary>
    ''' The editor opens for access 12 (programmer) or 13 (loading); it enables editing itself.
    ''' </summary>
    Private Sub TOOL_PROG_Click(sender As Object, e As EventArgs) Handles TOOL_PROG.Click
        If Not (C_Log.FValida_Usuario(12, False) Or C_Log.FValida_Usuario(13, False)) Then Exit Sub
        FRM_Programar.Show()
        FRM_Programar.WindowState = FormWindowState.Normal
        FRM_Programar.BringToFront()
    End Sub

    Private Sub TOOL_HISTORICO_Click(sender As Object, e As EventArgs) Handles TOOL_HISTORICO.Click
        If Not (C_Log.FValida_Usuario(15, False)) Then Exit Sub
        FRM_Historico.Show()
        FRM_Historico.WindowState = FormWindowState.Normal
        FRM_Historico.BringToFront()
    End Sub

    ''' <summary>
    ''' The settings screen on top of the four I/O map screens; SLog closes all five at logout.
    ''' </summary>
    Private Sub TOOL_AJUSTES_Click(sender As Object, e As EventArgs) Handles TOOL_AJUSTES.Click
        If Not (C_Log.FValida_Usuario(14, False)) Then Exit Sub
        C_E_Digitais.SFRM_ED_Abre()
        C_E_Analog.SFRM_EA_Abre()
        C_S_Digitais.SFRM_SD_Abre()
        C_S_Analog.SFRM_SA_Abre()
        C_Configura.SFRM_Config_Abre()
    End Sub

    Private Sub TOOL_Manutencao_Click(sender As Object, e As EventArgs) Handles TOOL_Manutencao.Click
        If Not (C_Log.FValida_Usuario(Manutencao.Acesso, False)) Then Exit Sub
        Manutencao.SAbre_FRM_Manut_Corretiva()
    End Sub

    ''' <summary>
    ''' Warns whoever stands at the machine that it is being commanded remotely; its OK hides it.
    ''' </summary>
    Private Sub TOOL_Acesso_Remoto_Click(sender As Object, e As EventArgs) Handles TOOL_Acesso_Remoto.Click
        If Not (C_Log.FValida_Usuario(29, False)) Then Exit Sub
        PNEL_Acesso_Remoto.Visible = True
        PNEL_Acesso_Remoto.BringToFront()
    End Sub

    ''' <summary>
    ''' With the link off, the scan asks again whether to connect; Yes sets Boole_50.
    ''' </summary>
    Private Sub TOOL_PLC_Com_Click(sender As Object, e As EventArgs) Handles TOOL_PLC_Com.Click
        PLC_Virtual.Perguntou_Com_PLC = False
    End Sub

    Private Sub TOOL_TECLADO_Click(sender As Object, e As EventArgs) Handles TOOL_TECLADO.Click
        C_Teclado.STeclado_Abre()
    End Sub

    Private Sub TOOL_INFO_Click(sender As Object, e As EventArgs) Handles TOOL_INFO.Click
        Frm_Info.Show()
        Frm_Info.BringToFront()
    End Sub
End Class

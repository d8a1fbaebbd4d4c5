''' <summary>
''' Prepares and runs the operator login for the textile dyeing program. SPrepara_LogIn fills the
''' table of programmable access names and then has the login names form load its data from the
''' database. SLog runs the log check, which is meant to be called repeatedly. It then shows the
''' logged user and logout count in the home window title. When a logout is flagged, it closes the
''' configuration, I/O and maintenance windows.
''' </summary>
Module Modulo_LogIn
    Dim Sql As String = ""
    Dim Erro As String = ""


    ''' <summary>
    ''' The name table is filled before STraz_Do_Banco is called, so it is already in place when the
    ''' form loads.
    ''' </summary>
    Public Sub SPrepara_LogIn()
        SNomes_Acessos_Programados()
        Padrao.FRM_Log_Nomes.STraz_Do_Banco()
    End Sub


    ''' <summary>
    ''' Each index of Nome_BTN_Porg_Acessos labels one programmable access. Indexes 0 and 31 to 60
    ''' get a single space, so the array must hold at least 61 entries or an
    ''' IndexOutOfRangeException is raised.
    ''' </summary>
    Sub SNomes_Acessos_Programados()
        Padrao.C_Log.Nome_BTN_Porg_Acessos(0) = " "
        Padrao.C_Log.Nome_BTN_Porg_Acessos(1) = "INICIA CICLO"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(2) = "COLOCA EM ESPERA"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(3) = "DESLIGA CICLO"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(4) = "PAUSA"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(5) = "ENTRA NO PASSO"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(6) = "ARP"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(7) = "VAPOR"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(8) = "RESFRIA"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(9) = "ENCHE MÁQUINA"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(10) = "DESCARGA MÁQUINA"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(11) = "FECHAR SISTEMA"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(12) = "PROGRAMADOR"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(13) = "CARREGAR PROGRAMAS"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(14) = "CONFIGURACOES"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(15) = "HISTORICOS"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(16) = "LAY OUT"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(17) = "CONFIRMA DOSADORES"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(18) = "PRESSURIZA"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(19) = "DIVISAO"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(20) = "RECONHECE ALARMES"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(21) = "BOTOES DOS DOSADORES"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(22) = "BOTOES DO TANQUE AUXILIAR"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(23) = "BOTOES GERAIS"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(24) = "MOLINELOS"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(25) = "BOMBA DE CIRCULACAO"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(26) = "MANUTENCAO"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(27) = "MANUTENCAO CONFIG"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(28) = "RETOMA SP DOSADORES"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(29) = "AVISO COMANDO REMOTO"
        Padrao.C_Log.Nome_BTN_Porg_Acessos(30) = "LIMPA HIST DE MANUTENÇAO"
        ' The unused slots get a space rather than being left as Nothing.
        For i = 31 To 60
            Padrao.C_Log.Nome_BTN_Porg_Acessos(i) = " "
        Next i
    End Sub


    Public Sub SLog()
        Try
            ' The log database address is reset to localhost on every call, before SLog_IHM runs.
            Padrao.C_Log.IP_Banco_Log = "localhost"
            Padrao.C_Log.SLog_IHM()

            ' An empty Usuario_Logado means no one is logged in. The title then says so instead of
            ' showing a user and a logout count.
            If Padrao.C_Log.Usuario_Logado <> "" Then
                FRM_Home.Text = "HOME - " & Reflection.Assembly.GetExecutingAssembly().GetName().Name & " - Padrão 11 - Usuario " & Padrao.C_Log.Usuario_Logado _
                        & " - LogOut em " & Padrao.C_Log.Contagem_LogOut
            Else
                FRM_Home.Text = "HOME - " & Reflection.Assembly.GetExecutingAssembly().GetName().Name & " - Padrão 11 - Nenhum Usuário Logado"
            End If

            ' The flag is cleared first, so each logout request closes the windows only once.
            If Padrao.C_Log.Fecha_Form_LogOut Then
                Padrao.C_Log.Fecha_Form_LogOut = False
                Padrao.C_Configura.SFRM_Config_Fecha()
                Padrao.C_E_Analog.SFRM_EA_Fecha()
                Padrao.C_S_Analog.SFRM_SA_Fecha()
                Padrao.C_E_Digitais.SFRM_ED_Fecha()
                Padrao.C_S_Digitais.SFRM_SD_Fecha()
                FRM_Corretiva_Hist.Close()
                FRM_Corretiva.Close()
                FRM_Preventiva.Close()
                FRM_Preventiva_Config.Close()
                FRM_Preventiva_Hist.Close()

            End If
        Catch ex As Exception
            ' Any exception is caught here and only its message is kept in Erro, replacing the
            ' previous one.
            Erro = ex.Message
        End Try
    End Sub
End Module

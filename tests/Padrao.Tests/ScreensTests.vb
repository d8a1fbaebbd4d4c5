' The Padrao program's screens as its FRM_Home and callers open them: the I/O maps on lorroza.tb_es,
' manual outputs to the PLC stand-in (scripts/plc.sh start), the settings and calibration screens on
' tb_config, the on-screen keyboard and FRM_Provisorio. tb_es and tb_config are copied before and
' put back after each test.
Public Class ScreensTests
    Implements IDisposable

    Private ReadOnly Banco As New Lorroza("tb_es", "tb_config")
    ''' <summary>
    ''' Clone copies the four Shared point maps, so Dispose can reinstate them after the screens
    ''' save or reload them.
    ''' </summary>
    Private ReadOnly Mapas As Object() = {C_E_Digitais.ED_PRG.Clone(), C_E_Analog.EA_PRG.Clone(), C_S_Digitais.SD_PRG.Clone(), C_S_Analog.SA_PRG.Clone()}
    ''' <summary>
    ''' Only the scan test creates Plc, so Dispose skips the PLC reset when it is Nothing.
    ''' </summary>
    Private Plc As WSMBT.WSMBTControl

    Public Sub Dispose() Implements IDisposable.Dispose
        Fecha_Tudo()
        Banco.Dispose()
        C_E_Digitais.ED_PRG = Mapas(0) : C_E_Analog.EA_PRG = Mapas(1) : C_S_Digitais.SD_PRG = Mapas(2) : C_S_Analog.SA_PRG = Mapas(3)
        ' The visibility flags and combo items set by the settings test are reset before the
        ' restored tb_config is reloaded.
        For i = 0 To 50 : C_Configura.Array_Varchar_Visivel(i) = False : C_Configura.String_Combo_Itens(i) = Nothing : Next
        C_Configura.Numero_Atual_Projeto(0) = 0
        C_Configura.Array_Int_Visivel(300) = False
        C_Configura.Array_BTN_Copia_Numero_Maior_Calibra_Visivel(0) = False
        C_Configura.STraz_Config_Do_Banco()
        If Plc Is Nothing Then Exit Sub
        ' The cycle flag and manual commands are cleared before the arrays, and the outputs are
        ' zeroed last, so nothing rewrites the registers after the reset.
        C_PLC_Driver.Ciclo_Ligado = False
        C_S_Digitais.SD_CMD_Manual = False : C_S_Analog.SA_CMD_Manual = False
        Array.Clear(C_S_Digitais.SD_BIT_BTN, 0, 201) : Array.Clear(C_S_Analog.SA_BIT_BTN, 0, 101)
        Array.Clear(C_S_Digitais.SD_PLC, 0, 201) : Array.Clear(C_S_Analog.SA_PLC, 0, 101)
        Array.Clear(C_E_Digitais.ED_PLC, 0, 201) : Array.Clear(C_E_Digitais.ED_PROJETO, 0, 201)
        Array.Clear(C_E_Analog.EA_PLC, 0, 101) : Array.Clear(C_E_Analog.EA_PROJETO, 0, 101)
        Plc.WriteMultipleRegisters(1, 500, 50, New Short(49) {})
        Dim Entradas(99) As Short
        Entradas(9) = 1   ' as the stand-in starts
        Plc.WriteMultipleRegisters(1, 300, 100, Entradas)
    End Sub

    Private Shared Function Combos(ES As String) As ComboBox()
        Select Case ES
            ' Any code other than ED, EA and SD selects the SA combos.
            Case "ED" : Return C_E_Digitais.ED_COMBO
            Case "EA" : Return C_E_Analog.EA_COMBO
            Case "SD" : Return C_S_Digitais.SD_COMBO
            Case Else : Return C_S_Analog.SA_COMBO
        End Select
    End Function

    Private Shared Function Mapa(ES As String) As Integer()
        Select Case ES
            Case "ED" : Return C_E_Digitais.ED_PRG
            Case "EA" : Return C_E_Analog.EA_PRG
            ' SD_PRG is converted element by element to Integer so it compares with the integer
            ' tb_es row.
            Case "SD" : Return C_S_Digitais.SD_PRG.Select(Function(b) CInt(b)).ToArray()
            Case Else : Return C_S_Analog.SA_PRG
        End Select
    End Function

    ' The tb_es row of a screen, Int_0 up to its last point.
    Private Function Linha(ES As String) As Integer()
        Dim R = Banco.Bd.oConn.Execute("SELECT * FROM tb_es")
        ' tb_es keeps one row per screen, identified by the code in Varchar_1.
        Do Until R.Fields("Varchar_1").Value = ES
            R.MoveNext()
        Loop
        ' As many Int_ columns are read as the screen has combos.
        Return Enumerable.Range(0, Combos(ES).Length).Select(Function(i) CInt(R.Fields("Int_" & i).Value)).ToArray()
    End Function

    <Theory>
    <InlineData("ED", "FRM_E_Digitais", 200)>
    <InlineData("EA", "FRM_E_Analogicas", 100)>
    <InlineData("SD", "FRM_S_Digitais", 200)>
    <InlineData("SA", "FRM_S_Analogicas", 100)>
    Sub Tela_de_ES_carrega_salva_recarrega_e_desabilita_o_mapa(ES As String, Nome As String, Desabilitada As Integer)
        Dim H = Home()
        Clica(H, "BTN_" & ES)
        Dim F = Tela(Nome)
        Dim Esperado = Linha(ES)
        ' On opening, the combos and the Shared map are both expected to equal the tb_es row.
        Assert.Equal(Esperado, Combos(ES).Select(Function(c) CInt(c.Text)))
        Assert.Equal(Esperado, Mapa(ES))

        Combos(ES)(5).Text = "7"
        Combos(ES)(6).Text = "abc"   ' not a point of the list: saved as the disabled one
        ' An unsaved edit turns the save button red and the edited combo yellow. After saving, the
        ' button turns silver.
        Assert.Equal(Color.Red, Item(F, "TOOL_Salva").BackColor)
        Assert.Equal(Color.Yellow, Combos(ES)(5).BackColor)
        Clica(F, "TOOL_Salva")
        Esperado(5) = 7
        Esperado(6) = Desabilitada
        Assert.Equal(Esperado, Linha(ES))
        Assert.Equal(Color.Silver, Item(F, "TOOL_Salva").BackColor)

        Clica(F, "TOOL_SAIR")
        Clica(H, "BTN_" & ES)
        F = Tela(Nome)
        Assert.Equal("7", Combos(ES)(5).Text)
        Assert.Equal(7, Mapa(ES)(5))
        Combos(ES)(5).Text = "9"
        ' Atualiza reloads the combos from tb_es, so the unsaved 9 returns to the saved 7.
        Clica(F, "TOOL_Atualiza")   ' drops what wasn't saved
        Assert.Equal("7", Combos(ES)(5).Text)
        Clica(F, "TOOL_Teclado")
        Assert.NotNull(Tela("FRM_Teclado"))

        Clica(F, "TOOL_DESAB_TODAS")
        Clica(F, "TOOL_Salva")
        ' After disabling all points and saving, every column of the row is expected to hold the
        ' disabled number.
        Assert.All(Linha(ES), Sub(v) Assert.Equal(Desabilitada, v))
    End Sub

    <Fact>
    Sub Varredura_da_tela_inicial_leva_entradas_do_PLC_as_telas_e_saidas_manuais_ao_PLC()
        Plc = New WSMBT.WSMBTControl
        Assert.Equal(WSMBT.Result.SUCCESS, Plc.Connect("127.0.0.1", 502))
        Dim Regs(23) As Short, Lido(49) As Short
        ' Register 302 = 4 is bit 2, that is ED 2. 312 = 1234 is EA 0, and 309 keeps 1.
        Regs(2) = 4        ' ED 2
        Regs(9) = 1
        Regs(12) = 1234    ' EA 0
        Plc.WriteMultipleRegisters(1, 300, 24, Regs)
        Dim H = Home()     ' its Load takes the PLC from tb_config and starts the scan
        Clica(H, "BTN_ED")
        Clica(H, "BTN_EA")
        ' The first ED channel mapped to the disabled number 200 is expected to show the disabled
        ' background colour.
        Dim Desabilitada = Array.IndexOf(Linha("ED"), 200)
        ' The scan runs on its own, so the test waits for the labels to catch up.
        Assert.True(Espera(Function() C_E_Analog.EA_VAL_LBL(0).Text = "1234" AndAlso C_E_Digitais.ED_LBL(2).BackColor = Modulo_Padrao.Cor_Fundo_Ligado))
        Assert.Equal(Modulo_Padrao.Cor_Fundo_Desligado, C_E_Digitais.ED_LBL(1).BackColor)
        Assert.Equal(Modulo_Padrao.Cor_Fundo_Desabilitado, C_E_Digitais.ED_LBL(Desabilitada).BackColor)

        Clica(H, "BTN_SD")
        Dim SD = Tela("FRM_S_Digitais")
        ' Each output's name stands on its combo's line.
        Assert.All(Enumerable.Range(0, 201), Sub(i) Assert.InRange(C_S_Digitais.SD_LBL(i).Top - C_S_Digitais.SD_COMBO(i).Top, 0, 10))
        Clica(SD, "TOOL_Comando")
        ' Manual command on SD 3 is expected as 8 (bit 3) in register 500. The SA button's value
        ' is expected in register 508.
        C_S_Digitais.SD_BTN(3).PerformClick()
        Banco.Bd.oConn.Execute("UPDATE tb_es SET Int_0 = -1 WHERE Varchar_1 = 'SA'") ' a channel out of the map goes to the parking one
        Clica(H, "BTN_SA")
        Clica(Tela("FRM_S_Analogicas"), "TOOL_Comando")
        C_S_Analog.SA_BTN(2).PerformClick()
        Assert.True(Espera(Function() Plc.ReadHoldingRegisters(1, 500, 50, Lido) = 0 AndAlso Lido(0) = 8 AndAlso Lido(8) = 5000))

        Clica(SD, "TOOL_SAIR")           ' closing the screen ends its manual command
        C_PLC_Driver.Ciclo_Ligado = True ' a running cycle refuses it
        ' Both closing the screen and a running cycle are expected to bring those registers back
        ' to 0 and clear SA_CMD_Manual.
        Assert.True(Espera(Function() Plc.ReadHoldingRegisters(1, 500, 50, Lido) = 0 AndAlso Lido(0) = 0 AndAlso Lido(8) = 0))
        Assert.False(C_S_Analog.SA_CMD_Manual)
    End Sub

    <Fact>
    Sub Configuracao_e_calibracao_mostram_salvam_e_recarregam_tb_config()
        ' As the program prepares it: each text entry edited in its box, calibration group 0 shown.
        For i = 0 To 50 : C_Configura.Array_Varchar_Visivel(i) = True : C_Configura.String_Combo_Itens(i) = "0" : Next
        C_Configura.Array_Int_Visivel(300) = True
        C_Configura.Array_BTN_Copia_Numero_Maior_Calibra_Visivel(0) = True
        C_Configura.SFRM_Config_Abre()
        Dim F = Tela("FRM_Config")
        ' TXT_n shows Int_n, TXT_V_n shows Varchar_n, and CHBOX_n shows Boole_n.
        Assert.Equal(CStr(Banco.Valor("SELECT Int_1 FROM tb_config")), Ctl(Of TextBox)(F, "TXT_1").Text)
        Assert.Equal(CStr(Banco.Valor("SELECT Varchar_0 FROM tb_config")), Ctl(Of TextBox)(F, "TXT_V_0").Text)
        ' Marcado is the opposite of the stored flag, so saving always changes Boole_0.
        Dim Marcado = Not CBool(Banco.Valor("SELECT Boole_0 FROM tb_config"))
        Assert.Equal(Not Marcado, Ctl(Of CheckBox)(F, "CHBOX_0").Checked)

        Ctl(Of TextBox)(F, "TXT_1").Text = "25"
        ' "12,5" with a decimal comma is saved as 125 in Int_250 and reloaded as "12,5".
        Ctl(Of TextBox)(F, "TXT_250").Text = "12,5"   ' tenths
        Ctl(Of TextBox)(F, "TXT_V_0").Text = "Fio"
        Ctl(Of CheckBox)(F, "CHBOX_0").Checked = Marcado
        Assert.Equal(Color.Red, Item(F, "TOOL_Salva").BackColor)
        Clica(F, "TOOL_Salva")
        ' ABS makes a stored true compare as "1" whether it was saved as 1 or -1.
        Assert.Equal({"25", "125", "Fio", If(Marcado, "1", "0")},
                     {"Int_1", "Int_250", "Varchar_0", "ABS(Boole_0)"}.Select(Function(Col) CStr(Banco.Valor("SELECT " & Col & " FROM tb_config"))))

        ' Closing and reopening shows that the values come back from tb_config, not from the old
        ' form.
        C_Configura.SFRM_Config_Fecha()
        C_Configura.SFRM_Config_Abre()
        F = Tela("FRM_Config")
        Assert.Equal("25", Ctl(Of TextBox)(F, "TXT_1").Text)
        Assert.Equal("12,5", Ctl(Of TextBox)(F, "TXT_250").Text)
        Assert.Equal("Fio", Ctl(Of TextBox)(F, "TXT_V_0").Text)
        Assert.Equal(Marcado, Ctl(Of CheckBox)(F, "CHBOX_0").Checked)

        ' Calibration: the copy button takes the group's live number; its save writes Int_300-400.
        Clica(F, "BTN_Calibracao")
        Dim C = Tela("FRM_Calibracao")
        Assert.Equal(CStr(Banco.Valor("SELECT Int_300 FROM tb_config")), Ctl(Of TextBox)(C, "TXT_300").Text)
        C_Configura.Numero_Atual_Projeto(0) = 1234
        ' The copy button puts Numero_Atual_Projeto(0), 1234, into TXT_300.
        Clica(C, "BTN_Copia_N_Maior_Calibra_0")
        Assert.Equal("1234", Ctl(Of TextBox)(C, "TXT_300").Text)
        Clica(C, "TOOL_Salva")
        Assert.Equal(1234, CInt(Banco.Valor("SELECT Int_300 FROM tb_config")))
        ' Saving calibration is expected to leave the settings value 25 in Int_1 untouched.
        Assert.Equal(25, CInt(Banco.Valor("SELECT Int_1 FROM tb_config")))
        C_Configura.SFRM_Config_Fecha()
        ' Closing the settings screen is expected to close calibration with it.
        Assert.Null(Tela("FRM_Calibracao"))
    End Sub

    <Fact>
    Sub Teclado_abre_uma_vez_escreve_no_campo_escolhido_e_fecha()
        Clica(Home(), "BTN_LogIn")
        Dim L = Tela("FRM_Log_LogIn")
        Clica(L, "BTN_Teclado")
        ' The second click is expected not to open a second keyboard.
        Clica(L, "BTN_Teclado")
        Assert.Single(Application.OpenForms.OfType(Of FRM_Teclado))
        Dim K = CType(Tela("FRM_Teclado"), FRM_Teclado)
        ' Its timer points the keys at the focused box of Form.ActiveForm, which stays Nothing
        ' under Xvfb without a window manager: the field is pointed at here, as the timer would.
        Dim Usuario = Ctl(Of TextBox)(L, "TXT_Usuario")
        K.Txt_Selecionado = Usuario
        ' The keys type 1 and 2, type A and erase it with the backspace key, then add a comma,
        ' giving "12,".
        For Each Tecla In {"Btn_1", "Btn_2", "Btn_A", "Btn_Back_Alfa", "Btn_Virgula"}
            Clica(K, Tecla)
        Next
        Assert.Equal("12,", Usuario.Text)

        C_Teclado.STeclado_Fecha()
        Assert.Null(Tela("FRM_Teclado"))
    End Sub

    <Fact>
    Sub Provisorio_cria_tela_com_botao_que_alterna_vermelho_e_verde_e_outra_depois_de_fechada()
        Clica(Home(), "BTN_Provisorio")
        ' Botao searches every open form for BTN_Molinelo. Single fails if there is none or more
        ' than one.
        Dim Botao = Function() Application.OpenForms.Cast(Of Form).SelectMany(Function(f) f.Controls.Find("BTN_Molinelo", False)).OfType(Of Button).Single()
        Clica(Tela("FRM_Provisorio"), "BTN_Cria_FRM")
        Dim B = Botao()
        ' The button starts with the off colour, then alternates red and green on each click.
        Assert.Equal(Modulo_Padrao.Cor_Fundo_Desligado, B.BackColor)
        B.PerformClick()
        Assert.Equal(Color.Red, B.BackColor)
        B.PerformClick()
        Assert.Equal(Color.Green, B.BackColor)
        B.FindForm().Close()
        Clica(Tela("FRM_Provisorio"), "BTN_Cria_FRM")
        ' After its form is closed, a new click is expected to create a fresh form with a new
        ' button.
        Assert.NotSame(B, Botao())
    End Sub
End Class

''' <summary>
''' Refreshes four I/O screens (analog inputs, digital inputs, analog outputs and digital outputs)
''' from the shared arrays in C_E_Analog, C_E_Digitais, C_S_Analog and C_S_Digitais. Each method
''' repaints a fixed range of controls, shows that screen's saving label for about five seconds
''' using its own counter, and locks the screen's combo boxes while C_PLC_Driver.Ciclo_Ligado is
''' true. Any exception stops the rest of that refresh and stores its message in Erro_ES. The method
''' then clears its matching Executando_ flag.
''' </summary>
Public Class C_IHM_ES
    ''' <summary>
    ''' One counter per screen, so each saving label times out on its own.
    ''' </summary>
    Private lcont_LBL_Salvando_SD As New FB_Contador(False)
    Private lcont_LBL_Salvando_ED As New FB_Contador(False)
    Private lcont_LBL_Salvando_SA As New FB_Contador(False)
    Private lcont_LBL_Salvando_EA As New FB_Contador(False)
    ''' <summary>
    ''' When a Salvando_ flag is set true, the matching method shows its saving label and clears the
    ''' flag itself after five seconds. Each Executando_ flag is set false by its method on exit.
    ''' </summary>
    Public Executando_ED, Executando_EA, Executando_SD, Executando_SA, Salvando_EA, Salvando_ED, Salvando_SA, Salvando_SD As Boolean
    Sub New()
    End Sub

    ''' <summary>
    ''' Repaints analog input labels 0 to 100, so every EA_ array used here needs at least 101
    ''' elements.
    ''' </summary>
    Public Sub SEA()
        Try
            Dim A As Integer
            For A = 0 To 100
                ' EA_PRG maps each label to a PLC slot. For example, if EA_PRG(3) is 7, label 3
                ' shows EA_PLC(7). EA_PLC is read before the disabled check, so it must also hold
                ' the value 100 as an index.
                C_E_Analog.EA_VAL_LBL(A).Text = C_E_Analog.EA_PLC(C_E_Analog.EA_PRG(A))
                ' A mapping of 100 marks the channel as disabled and paints it in the disabled
                ' colors.
                If C_E_Analog.EA_PRG(A) = 100 Then
                    C_E_Analog.EA_VAL_LBL(A).BackColor = Cor_Fundo_Desabilitado
                    C_E_Analog.EA_VAL_LBL(A).ForeColor = Cor_Letra_Desabilitado
                Else
                    C_E_Analog.EA_VAL_LBL(A).BackColor = Color.Cyan
                    C_E_Analog.EA_VAL_LBL(A).ForeColor = Color.Black
                End If
            Next

            ' Iniciar is called on every pass while saving. Once Segundos reaches 5, the flag is
            ' cleared, and the label is hidden on the next call through the Else branch.
            If Salvando_EA Then
                lcont_LBL_Salvando_EA.Iniciar()
                FRM_E_Analogicas.LBL_Salvando_EA.Visible = True
                If lcont_LBL_Salvando_EA.Segundos >= 5 Then
                    Salvando_EA = False
                End If
            Else
                ' Stopping and zeroing on every idle call makes the next save start counting from
                ' zero.
                lcont_LBL_Salvando_EA.Parar()
                lcont_LBL_Salvando_EA.Zerar()
                FRM_E_Analogicas.LBL_Salvando_EA.Visible = False
            End If

            ' Only combo 0 is checked because the loops always switch all combos together. This
            ' avoids touching 101 controls on every refresh when nothing has changed.
            If C_PLC_Driver.Ciclo_Ligado Then
                If C_E_Analog.EA_COMBO(0).Enabled Then
                    For A = 0 To 100
                        C_E_Analog.EA_COMBO(A).Enabled = False
                    Next
                End If
            Else
                If Not C_E_Analog.EA_COMBO(0).Enabled Then
                    For A = 0 To 100
                        C_E_Analog.EA_COMBO(A).Enabled = True
                    Next
                End If
            End If

        Catch ex As Exception
            ' An exception skips the rest of this refresh. The next call starts over from the
            ' first label.
            Erro_ES = ex.Message
        End Try

        ' This sits outside the Try, so the flag is cleared even when the refresh failed.
        Executando_EA = False
    End Sub

    ''' <summary>
    ''' Same pattern as SEA, but over digital input labels 0 to 200.
    ''' </summary>
    Public Sub SED()
        Try
            Dim A As Integer
            For A = 0 To 200
                ' The on/off colors come from ED_PROJETO. They are set first so the disabled check
                ' below can override them.
                If C_E_Digitais.ED_PROJETO(A) Then
                    C_E_Digitais.ED_LBL(A).BackColor = Cor_Fundo_Ligado
                    C_E_Digitais.ED_LBL(A).ForeColor = Cor_Letra_Ligado
                Else
                    C_E_Digitais.ED_LBL(A).BackColor = Cor_Fundo_Desligado
                    C_E_Digitais.ED_LBL(A).ForeColor = Cor_Letra_Desligado
                End If

                ' A mapping of 200 marks a disabled digital input. It wins over the on/off colors
                ' painted just above.
                If C_E_Digitais.ED_PRG(A) = 200 Then
                    C_E_Digitais.ED_LBL(A).BackColor = Cor_Fundo_Desabilitado
                    C_E_Digitais.ED_LBL(A).ForeColor = Cor_Letra_Desabilitado
                End If
            Next

            If Salvando_ED Then
                lcont_LBL_Salvando_ED.Iniciar()
                FRM_E_Digitais.LBL_Salvando_ED.Visible = True
                If lcont_LBL_Salvando_ED.Segundos >= 5 Then
                    Salvando_ED = False
                End If
            Else
                lcont_LBL_Salvando_ED.Parar()
                lcont_LBL_Salvando_ED.Zerar()
                FRM_E_Digitais.LBL_Salvando_ED.Visible = False
            End If

            If C_PLC_Driver.Ciclo_Ligado Then
                If C_E_Digitais.ED_COMBO(0).Enabled Then
                    For A = 0 To 200
                        C_E_Digitais.ED_COMBO(A).Enabled = False
                    Next
                End If
            Else
                If Not C_E_Digitais.ED_COMBO(0).Enabled Then
                    For A = 0 To 200
                        C_E_Digitais.ED_COMBO(A).Enabled = True
                    Next
                End If
            End If
        Catch ex As Exception
            Erro_ES = ex.Message
        End Try

        Executando_ED = False
    End Sub

    ''' <summary>
    ''' Same pattern for analog output buttons 0 to 100. The colors also depend on manual command
    ''' mode.
    ''' </summary>
    Public Sub SSA()
        Try
            Dim A As Integer
            For A = 0 To 100
                ' The button text is the index, a dash, then the mapped PLC value. For example, if
                ' A is 5, SA_PRG(5) is 12 and SA_PLC(12) is 350, the text is "5-350".
                C_S_Analog.SA_BTN(A).Text = A & "-" & C_S_Analog.SA_PLC(C_S_Analog.SA_PRG(A))
            Next

            ' In manual mode the buttons reflect the operator bits in SA_BIT_BTN. Otherwise they
            ' show on when SA_PROJETO equals 1, and any other value shows off.
            If C_S_Analog.SA_CMD_Manual Then
                For A = 0 To 100
                    If C_S_Analog.SA_BIT_BTN(A) Then
                        C_S_Analog.SA_BTN(A).BackColor = Cor_Fundo_Ligado
                        C_S_Analog.SA_BTN(A).ForeColor = Cor_Letra_Ligado
                    Else
                        C_S_Analog.SA_BTN(A).BackColor = Cor_Fundo_Desligado
                        C_S_Analog.SA_BTN(A).ForeColor = Cor_Letra_Desligado
                    End If
                Next
            Else
                For A = 0 To 100
                    If C_S_Analog.SA_PROJETO(A) = 1 Then
                        C_S_Analog.SA_BTN(A).BackColor = Cor_Fundo_Ligado
                        C_S_Analog.SA_BTN(A).ForeColor = Cor_Letra_Ligado
                    Else
                        C_S_Analog.SA_BTN(A).BackColor = Cor_Fundo_Desligado
                        C_S_Analog.SA_BTN(A).ForeColor = Cor_Letra_Desligado
                    End If
                Next
            End If

            ' Disabled channels (mapping 100) are repainted last so they override both color
            ' modes.
            For A = 0 To 100
                If C_S_Analog.SA_PRG(A) = 100 Then
                    C_S_Analog.SA_BTN(A).BackColor = Cor_Fundo_Desabilitado
                    C_S_Analog.SA_BTN(A).ForeColor = Cor_Letra_Desabilitado
                End If
            Next

            If Salvando_SA Then
                lcont_LBL_Salvando_SA.Iniciar()
                FRM_S_Analogicas.LBL_Salvando_SA.Visible = True
                If lcont_LBL_Salvando_SA.Segundos >= 5 Then
                    Salvando_SA = False
                End If
            Else
                lcont_LBL_Salvando_SA.Parar()
                lcont_LBL_Salvando_SA.Zerar()
                FRM_S_Analogicas.LBL_Salvando_SA.Visible = False
            End If

            ' The manual-command label is visible exactly when manual mode is active.
            If C_S_Analog.SA_CMD_Manual Then
                FRM_S_Analogicas.LBL_Comando_Saidas_Analogicas.Visible = True
            Else
                FRM_S_Analogicas.LBL_Comando_Saidas_Analogicas.Visible = False
            End If

            If C_PLC_Driver.Ciclo_Ligado Then
                If C_S_Analog.SA_COMBO(0).Enabled Then
                    For A = 0 To 100
                        C_S_Analog.SA_COMBO(A).Enabled = False
                    Next
                End If
            Else
                If Not C_S_Analog.SA_COMBO(0).Enabled Then
                    For A = 0 To 100
                        C_S_Analog.SA_COMBO(A).Enabled = True
                    Next
                End If
            End If
        Catch ex As Exception
            Erro_ES = ex.Message
        End Try

        Executando_SA = False
    End Sub

    ''' <summary>
    ''' Same pattern for digital output buttons 0 to 200. Unlike SSA, the button text is not
    ''' updated.
    ''' </summary>
    Public Sub SSD()
        Try
            Dim A As Integer
            ' In manual mode the colors follow SD_BIT_BTN. Otherwise they show on only when
            ' SD_PROJETO equals 1.
            If C_S_Digitais.SD_CMD_Manual Then
                For A = 0 To 200
                    If C_S_Digitais.SD_BIT_BTN(A) Then
                        C_S_Digitais.SD_BTN(A).BackColor = Cor_Fundo_Ligado
                        C_S_Digitais.SD_BTN(A).ForeColor = Cor_Letra_Ligado
                    Else
                        C_S_Digitais.SD_BTN(A).BackColor = Cor_Fundo_Desligado
                        C_S_Digitais.SD_BTN(A).ForeColor = Cor_Letra_Desligado
                    End If
                Next
            Else
                For A = 0 To 200
                    If C_S_Digitais.SD_PROJETO(A) = 1 Then
                        C_S_Digitais.SD_BTN(A).BackColor = Cor_Fundo_Ligado
                        C_S_Digitais.SD_BTN(A).ForeColor = Cor_Letra_Ligado
                    Else
                        C_S_Digitais.SD_BTN(A).BackColor = Cor_Fundo_Desligado
                        C_S_Digitais.SD_BTN(A).ForeColor = Cor_Letra_Desligado
                    End If
                Next
            End If

            ' A mapping of 200 marks a disabled output. This pass runs after the on/off coloring
            ' so it takes precedence.
            For A = 0 To 200
                If C_S_Digitais.SD_PRG(A) = 200 Then
                    C_S_Digitais.SD_BTN(A).BackColor = Cor_Fundo_Desabilitado
                    C_S_Digitais.SD_BTN(A).ForeColor = Cor_Letra_Desabilitado
                End If
            Next

            If Salvando_SD Then
                lcont_LBL_Salvando_SD.Iniciar()
                FRM_S_Digitais.LBL_Salvando_SD.Visible = True
                If lcont_LBL_Salvando_SD.Segundos >= 5 Then
                    Salvando_SD = False
                End If
            Else
                lcont_LBL_Salvando_SD.Parar()
                lcont_LBL_Salvando_SD.Zerar()
                FRM_S_Digitais.LBL_Salvando_SD.Visible = False
            End If

            ' The manual-command label is kept in step with SD_CMD_Manual on every call.
            If C_S_Digitais.SD_CMD_Manual Then
                FRM_S_Digitais.LBL_Comando_Saidas_Digitais.Visible = True
            Else
                FRM_S_Digitais.LBL_Comando_Saidas_Digitais.Visible = False
            End If

            ' The combos are locked while the cycle runs, again using combo 0 as the marker for
            ' all of them.
            If C_PLC_Driver.Ciclo_Ligado Then
                If C_S_Digitais.SD_COMBO(0).Enabled Then
                    For A = 0 To 200
                        C_S_Digitais.SD_COMBO(A).Enabled = False
                    Next
                End If
            Else
                If Not C_S_Digitais.SD_COMBO(0).Enabled Then
                    For A = 0 To 200
                        C_S_Digitais.SD_COMBO(A).Enabled = True
                    Next
                End If
            End If
        Catch ex As Exception
            Erro_ES = ex.Message
        End Try

        ' This is cleared regardless of an exception, like the other three methods.
        Executando_SD = False
    End Sub
End Class

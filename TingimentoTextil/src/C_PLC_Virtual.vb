''' <summary>
''' Runs one scan of the machine control. It first decides whether to use a real PLC, from
''' Config_Boole(50) or a one-time Yes/No prompt to the operator. It then reads inputs from the PLC
''' family named in Config_Varchar(2), or writes fixed simulated inputs instead, and runs the
''' process routines in a fixed order. After that it refreshes the I/O vectors, writes outputs back
''' through the same PLC family, and marks the first scan as done. Liga_Com_PLC and
''' Perguntou_Com_PLC keep their values across scans, so a declined prompt is never shown again in
''' that run.
''' </summary>
Public Class C_PLC_Virtual

    'Inicialização de equipamentos
    Private lcont_Vigia_COM As New Padrao.FB_Contador(False)
    Private M221_TWIDO As New C_M221_TWIDO
    Private M218_238_258_241 As New C_M218_238_258_241
    Private S7 As New C_S7
    Private Logo As New C_Logo
    Private XP3x As New C_XP3x

    'Bits
    Private BIT_Vigia As Boolean
    Private Liga_Com_PLC As Boolean

    ''' <summary>
    ''' Set True when the operator answers No, so later scans skip the prompt and keep simulating.
    ''' It is reset to False whenever Config_Boole(50) is on.
    ''' </summary>
    Public Perguntou_Com_PLC As Boolean

    'Variaveis
    Public Sensor_Nivel_Dosador1_Virtual As Integer

    Public Sensor_Nivel_Dosador2_Virtual As Integer

    Public Conta_Litros_Virtual As Integer

    'Auxiliares Localmente
    Public Executando As Boolean

    ''' <summary>
    ''' Alternates between 1 and 0 every two seconds in SVigia_Com.
    ''' </summary>
    Public Comunicacao_Vigia As Integer
    Private Erro As String = ""
    Private Sql As String = ""
    Public Sub SPLC_Virtual()

        Try
            ' End stops the whole process before any PLC read or routine runs.
            If PUBLICA.Sair Then
                End
            End If

            If Config_Boole(50) Then
                Liga_Com_PLC = True
                Perguntou_Com_PLC = False
            Else

                If Perguntou_Com_PLC = True Then
                    Liga_Com_PLC = False
                Else

                    ' On Yes, Boole_50 = 1 is saved and the configuration is reloaded.
                    ' Liga_Com_PLC is not changed on this scan, so communication starts on a scan
                    ' where Config_Boole(50) reads true.
                    If MsgBox("Deseja estabelecer a comunicação com o PLC agora?" & vbNewLine &
                              "IMPORTANTE: Somente estabeleça a comunicção se o endereço de IP do PLC estiver correto", vbQuestion + vbYesNo, "LORROZA - Automação") = vbYes Then
                        Sql = "UPDATE tb_config SET Boole_50 = 1"
                        SBD_Config_Abre()
                        Try
                            ' The Finally closes the config connection even if Execute throws.
                            ' That exception then reaches the outer Catch, and the rest of the
                            ' scan is skipped.
                            BD_Config.oConn.Execute(Sql)
                        Finally
                            BD_Config.SFechar()
                        End Try
                        STraz_Config_Do_Padrao()
                    Else
                        Perguntou_Com_PLC = True
                        Liga_Com_PLC = False
                    End If
                End If
            End If
            ' Config_Varchar(2) chooses the driver and Config_Varchar(1) is passed to it. "M221",
            ' "TWIDO" and any unlisted value all use M221_TWIDO.
            If Liga_Com_PLC Then
                'Verifica se está configurado para algum PLC. Se não estiver monta a simulação
                Select Case Config_Varchar(2)

                    Case "TWIDO"
                        M221_TWIDO.SLeitura(Config_Varchar(1))

                    Case "M218", "M238", "M241", "M258"
                        M218_238_258_241.SLeitura(Config_Varchar(1))

                    Case "M221"
                        M221_TWIDO.SLeitura(Config_Varchar(1))

                    Case "S7-1200"
                        S7.SLeitura(Config_Varchar(1))

                    Case "LOGO"
                        Logo.SLeitura(Config_Varchar(1))

                    Case "Altus-XP3x"
                        XP3x.SLeitura(Config_Varchar(1))

                    Case Else
                        M221_TWIDO.SLeitura(Config_Varchar(1))

                End Select
            Else
                SSimula_PLC()
            End If

            'Rotinas

            CICLO.SCiclo()
            Passos.SPassos()
            Secador.SSecador()
            Intervencao.SIntervencao()
            VAI_PARA_PASSO_Carrega_Partida.SVAI_PARA_PASSO_Carrega_Partida()
            Lavagem_Continua.SLava_Continua()
            Ventilador.SVentilador()
            Enfraldador.SEnfraldadores()
            Enche_Maquina.SEnche_Maquina()
            Descarga.SDescarga()
            Bomba_De_Circulacao.SBomba_De_Circulacao()
            Extracao.SCExtracao()
            Temperatura.SControle_Temperatura()
            Pressoes.SControle_Pressao()
            Molinelos.SMolinelos()
            Dosador_1.SDosador1()
            Dosador_EMEC.SDosador_EMEC()
            'numero de dosadores de 1 a 4
            If Config_Int(335) > 0 Then
                Dosador_2.SDosador2()
            End If

            If PUBLICA.OPERA_Tem_Tq_Auxiliar = True Then
                Tanque_Auxiliar.STanque_Auxiliar()
            End If
            Bomba_Agua.SBomba_Agua()
            Tampas_Filtro.STampa_Maquina()
            Tampas_Filtro.SFiltro()
            ARP.SARP()

            Porta_Amostra.SPorta_Amostra()

            RETENTIVOS.SSalva_Retentivos()
            SVigia_Com()
            Alarmes.SAlarmes()
            GEF.SLe()
            GEF.SEscreve()
            Saidas.SSaidas()
            Conta_Litros.SReset_Conta_Litros()

            ' A new history call is skipped while Historico.Registrando is still True.
            If Historico.Registrando = False Then
                Historico.SHistorico()
            End If

            'Atualizando E/S
            SEA()
            ' The I/O vectors are refreshed after all routines and before the PLC write, so the
            ' write carries this scan's results.
            SED()
            SSD()
            SSA()

            ' The same selection as the read is used here, so each scan reads from and writes to
            ' the same PLC family.
            If Liga_Com_PLC Then
                'Verifica se está configurado para algum PLC. Se não estiver monta a simulação
                Select Case Config_Varchar(2)

                    Case "TWIDO"
                        M221_TWIDO.SEscreve(Config_Varchar(1))

                    Case "M218", "M238", "M241", "M258"
                        M218_238_258_241.SEscreve(Config_Varchar(1))

                    Case "M221"
                        M221_TWIDO.SEscreve(Config_Varchar(1))

                    Case "S7-1200"
                        S7.SEscreve(Config_Varchar(1))

                    Case "LOGO"
                        Logo.SEscreve(Config_Varchar(1))

                    Case "Altus-XP3x"
                        XP3x.SEscreve(Config_Varchar(1))

                    Case Else
                        M221_TWIDO.SEscreve(Config_Varchar(1))

                End Select
            End If

            ' Primeiro_Scan is still False on the first scan that reaches this line, so Alarme(95)
            ' is True only on that scan. It is False on every later scan.
            Alarme(95) = Not PUBLICA.Primeiro_Scan
            PUBLICA.Primeiro_Scan = True

        Catch ex As Exception
            ' Only the message is kept. Every routine after the failing call is skipped for this
            ' scan.
            Erro = ex.Message
        End Try
        ' Cleared after every scan that returns, including scans ended by a caught exception.
        Executando = False

    End Sub

    ''' <summary>
    ''' Heartbeat. The counter is started on each call, and each time it reaches 2 seconds it is
    ''' zeroed and BIT_Vigia flips. For example, Comunicacao_Vigia becomes 1 at 2 s and 0 at 4 s.
    ''' After the first block zeroes the counter, the second block does not flip the bit back in the
    ''' same call.
    ''' </summary>
    Private Sub SVigia_Com()
        'Iniciando o contador
        lcont_Vigia_COM.Iniciar()

        'Comunicação funcionando
        If Not BIT_Vigia And lcont_Vigia_COM.Segundos >= 2 Then
            lcont_Vigia_COM.Zerar()
            BIT_Vigia = True
            Comunicacao_Vigia = 1
        End If

        'Comunicação com falha
        If BIT_Vigia And lcont_Vigia_COM.Segundos >= 2 Then
            lcont_Vigia_COM.Zerar()
            BIT_Vigia = False
            Comunicacao_Vigia = 0
        End If
    End Sub
    ''' <summary>
    ''' Used only when no PLC communication is active. Fixed values overwrite ED_PROJETO and
    ''' EA_PROJETO on every scan, so the routines that follow always see the same inputs.
    ''' </summary>
    Private Sub SSimula_PLC()
        Try
            'Simula o funcionamento Dos dispositivos do PLC aqui
            'Faça aqui a substituição dos vetores reais por virtuais
            ED_PROJETO(0) = True
            ED_PROJETO(1) = True
            ED_PROJETO(52) = True
            ED_PROJETO(53) = True
            ED_PROJETO(66) = True
            ED_PROJETO(67) = False
            ED_PROJETO(68) = True
            ED_PROJETO(72) = True
            ED_PROJETO(46) = True
            ED_PROJETO(47) = True
            ED_PROJETO(48) = True
            ED_PROJETO(49) = True
            ED_PROJETO(2) = True
            ED_PROJETO(41) = True
            ED_PROJETO(54) = True
            ED_PROJETO(65) = True
            ED_PROJETO(64) = True
            ED_PROJETO(61) = True
            ED_PROJETO(62) = True
            ED_PROJETO(63) = True
            ED_PROJETO(4) = True
            ED_PROJETO(8) = True
            ED_PROJETO(5) = True
            ED_PROJETO(9) = True
            ED_PROJETO(6) = True
            ED_PROJETO(10) = True
            ED_PROJETO(7) = True
            ED_PROJETO(11) = True
            ED_PROJETO(42) = False
            ED_PROJETO(43) = False
            ED_PROJETO(44) = False
            ED_PROJETO(45) = False
            ED_PROJETO(55) = True
            ED_PROJETO(56) = True
            ED_PROJETO(57) = True
            ED_PROJETO(58) = False
            ED_PROJETO(59) = False
            ED_PROJETO(32) = True
            ED_PROJETO(33) = False
            ED_PROJETO(34) = True
            ' The liter counter is also held at a constant value while simulating.
            Conta_Litros.Conta_Litros_Valor = 8000
            EA_PROJETO(0) = 6000
            EA_PROJETO(1) = 11000
            EA_PROJETO(2) = 11000
            EA_PROJETO(9) = 4000
            EA_PROJETO(5) = 8000

            'Dosadores
            EA_PROJETO(6) = 6000
            EA_PROJETO(3) = 8000
            EA_PROJETO(8) = 8000
            EA_PROJETO(13) = 8000
            EA_PROJETO(14) = 8000
            EA_PROJETO(7) = 8000

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub


End Class

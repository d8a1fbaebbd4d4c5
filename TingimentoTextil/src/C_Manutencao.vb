' Runs the machine's preventive and corrective maintenance logic on each call of SManutencao,
' keeping counters in memory, showing them on the maintenance forms and logging events to
' tb_manut. The preventive pass advances the per-slot worked hours on each hourly pulse from the
' hour meter and flags slots that reach their programmed hours. It then saves the counters to the
' row tagged PREVENTIVA, drives the horn, and logs request and release rows. The corrective pass
' reads active bits and names from the row tagged CORRETIVA, shows the maintenance panel on
' FRM_Home, and logs entry and exit rows. Each step catches its own exception into Erro, so one
' failing step does not stop the others.
Imports Padrao
Public Class C_Manutencao
    ''' <summary>
    ''' Hour meter block fed each scan by SHorimetro; its hourly pulse is what advances
    ''' Hora_Trab_Decorr.
    ''' </summary>
    Dim Horimetro As New FB_Horimetro
    ''' <summary>
    ''' Counter whose Segundos value sets how long the horn stays silent after the alarm button is
    ''' pressed.
    ''' </summary>
    Dim lcont_Buzina As New FB_Contador(False)
    Dim Separa_Bits As New Padrao.FUN_Separa_Bits
    ''' <summary>
    ''' False during the first SManutencao call and True from then on; the Registra methods use it
    ''' to choose between reusing the stored MAX sequence number and taking MAX + 1.
    ''' </summary>
    Dim Primeiro_Scan_Manut As Boolean
    ''' <summary>
    ''' Becomes True only after SResgata_Valores reads every field, and gates SSalva_Retentivos so
    ''' in-memory zeros never overwrite stored counters.
    ''' </summary>
    Dim Valores_Resgatados As Boolean
    Public Reset_Horimetro As Boolean
    Public Pulso_Por_Hora, Pulso_Por_Minuto, Pulso_Por_Segundo As Boolean
    Public Horimetro_Liga As Boolean
    Public Horimetro_Minutos, Horimetro_Segundos As Integer
    Public Horimetro_HMS As String = ""
    Public Usuario_Logado As String = ""
    Public Acesso As Integer
    Public Acesso_Config As Integer
    ''' <summary>
    ''' Sixteen slots, indexes 0 to 15: Horas_Prog holds programmed hours per task and
    ''' Hora_Trab_Decorr the hours counted since.
    ''' </summary>
    Public Horas_Prog(15), Horas_Trab(15), Hora_Trab_Decorr(15) As Integer
    Public Alarme_Manut_Prevent(15) As Boolean
    Public Tarefa_Manut_Prevent(15) As String
    Public Tarefa_Prevent_Anterior As String = ""
    Public Tarefa_Prevent As String = ""
    ''' <summary>
    ''' Text of the last UPDATE sent, used to skip database writes when no counter has changed.
    ''' </summary>
    Dim Sql_Prevent_Diferente As String
    Public Horimetro_Horas As Integer
    Public Limpa_Hist_Prevent As Integer
    ''' <summary>
    ''' Sequence number shared by all rows of the current preventive event; 0 means no event is
    ''' open.
    ''' </summary>
    Dim N_Manut_Prevent As Integer
    ''' <summary>
    ''' True while any preventive alarm is active, so the release row is written exactly once when
    ''' the alarms clear.
    ''' </summary>
    Dim Memoria_Manut_Prevent As Boolean
    Public Tarefa_Corretiva As String = ""
    Dim Sql_Corretiva_Diferente As String
    Public Maquina_Em_Manutencao As Boolean
    Public Memoria_Arrays_Prontas As Boolean
    Dim N_Manut_Corretiva As Integer
    ''' <summary>
    ''' One-time setup guard for SManut_Corretiva, set before the setup runs, so setup is attempted
    ''' only once per run even if it fails.
    ''' </summary>
    Dim Memoria_Alterou_Tabela As Boolean
    ''' <summary>
    ''' True while the machine is in corrective maintenance, so the exit row is written once when it
    ''' leaves.
    ''' </summary>
    Dim Memoria_Maq_Manut_Corretiva As Boolean
    Dim Sql, Erro As String
    ''' <summary>
    ''' Preventive runs before corrective, and Primeiro_Scan_Manut is set only after both have run
    ''' once, so both see the first-scan state on the first call.
    ''' </summary>
    Sub SManutencao()
        SManut_Preventiva()
        SManut_Corretiva()
        Primeiro_Scan_Manut = True
    End Sub
    ''' <summary>
    ''' Backslashes are doubled and single quotes doubled before text goes inside a quoted SQL
    ''' literal, e.g. ab'c\ becomes ab''c\\.
    ''' </summary>
    Private Function FTexto_Sql(ByVal Texto As String) As String
        Return Replace(Replace(Texto, "\", "\\"), "'", "''")
    End Function
    Private Sub SManut_Preventiva()
        Try
            SManut_BD_Abre(False)
            If Not Valores_Resgatados Then
                ' Until the stored values have loaded, row ID 1 is tagged PREVENTIVA so that the WHERE Varchar_0 =
                ' 'PREVENTIVA' reads and writes below find it.
                Sql = "UPDATE tb_manut SET Varchar_0 = 'PREVENTIVA' WHERE ID = 1;"
                BD_Manut.oConn.Execute(Sql)
            End If
            ' The hour meter runs only while the cycle status is on. The access values and
            ' Limpa_Hist_Prevent are fixed numbers set again on every scan.
            Horimetro_Liga = PUBLICA.CICLO_STATUS_LIGADO
            Acesso = 26
            Acesso_Config = 27
            Limpa_Hist_Prevent = 30
            Msg_Manut = Manutencao.Tarefa_Manut_Prevent
            ' SBuzina_PLC reads Buzina_Manut, taken here from Alarme_Manut_Prevent.
            Buzina_Manut = Alarme_Manut_Prevent
            ' Stored values are loaded at startup, retried each scan until they load. After that, the
            ' in-memory counters are the ones that count and get saved.
            If Not Valores_Resgatados Then SResgata_Valores()
            Horimetro.SHorimetro(Horimetro_Liga, Reset_Horimetro, Horimetro_Horas, Horimetro_Minutos, Horimetro_Segundos, Horimetro_HMS, Pulso_Por_Hora, Pulso_Por_Minuto, Pulso_Por_Segundo)
            FRM_Preventiva.LBL_Horimetro.Text = Horimetro_HMS
            FRM_Preventiva_Config.LBL_Horimetro.Text = Horimetro_HMS
            ' Hours advance only on the hourly pulse, and a slot with Horas_Prog of 0 is treated
            ' as disabled and never counted.
            If Pulso_Por_Hora Then
                For H = 0 To 15
                    If Horas_Prog(H) > 0 Then Hora_Trab_Decorr(H) += 1
                Next
            End If
            Tarefa_Prevent = ""
            Dim Cor As Color
            For H = 0 To 15
                ' Example: with Horas_Prog(3) = 500 and Hora_Trab_Decorr(3) = 500, slot 3 turns
                ' yellow, its alarm is set and "3-<task text>;" is appended. Tarefa_Prevent is
                ' rebuilt from empty on every scan.
                If Horas_Prog(H) > 0 And Hora_Trab_Decorr(H) >= Horas_Prog(H) Then
                    Cor = Color.Yellow
                    Alarme_Manut_Prevent(H) = True
                    Tarefa_Prevent &= CStr(H) & "-" & Msg_Manut(H) & ";"
                Else
                    Cor = Color.Silver
                    Alarme_Manut_Prevent(H) = False
                End If
                ' The label arrays may not be filled yet, so the form is updated only when the
                ' slot's HTRAB label exists.
                If Not IsNothing(FRM_Preventiva.LBL_HTRAB(H)) Then
                    FRM_Preventiva.LBL_HTRAB(H).Text = CStr(Hora_Trab_Decorr(H)) & " HTRAB"
                    FRM_Preventiva.LBL_HTRAB(H).BackColor = Cor
                    FRM_Preventiva.LBL_HPROG(H).Text = CStr(Horas_Prog(H)) & " HPROG"
                End If
            Next
            If Valores_Resgatados Then SSalva_Retentivos()
            SBuzina_PLC()
            SRegistra_Preventiva()
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Shows the preventive maintenance form centred, restored to normal size and in front of other
    ''' windows.
    ''' </summary>
    Sub SAbre_Prevent()
        With FRM_Preventiva
            .WindowState = FormWindowState.Normal
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
            .BringToFront()
        End With
    End Sub
    ''' <summary>
    ''' Slot J maps to column Int_(J+7), so slot 0 goes to Int_7 and slot 15 to Int_22. The hour
    ''' meter's hours, minutes and seconds go to Int_23 to Int_25.
    ''' </summary>
    Private Sub SSalva_Retentivos()
        Try
            Sql = "UPDATE tb_manut SET Int_7 = " + CStr(Hora_Trab_Decorr(0))
            Dim Ent As String
            For J = 1 To 15
                Ent = ", Int_" + CStr(J + 7)
                Sql &= Ent + " = " + CStr(Hora_Trab_Decorr(J))
            Next
            Sql &= ", Int_23 = " & CStr(Horimetro_Horas)
            Sql &= ", Int_24 = " & CStr(Horimetro_Minutos)
            Sql &= ", Int_25 = " & CStr(Horimetro_Segundos)
            Sql &= " WHERE Varchar_0 = 'PREVENTIVA';"
            ' While the meter runs the seconds change, so a write happens about once per second;
            ' with the meter stopped, the text repeats and no write is sent.
            If Sql_Prevent_Diferente <> Sql Then
                SManut_BD_Abre(False)
                BD_Manut.oConn.Execute(Sql)
            End If
            ' This line is reached only if Execute did not throw, so a failed write leaves the old
            ' text and the update is retried on the next scan.
            Sql_Prevent_Diferente = Sql
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Reads back the columns that SSalva_Retentivos writes, plus Int_50 to Int_65 as programmed
    ''' hours and Varchar_50 to Varchar_65 as task texts for slots 0 to 15.
    ''' </summary>
    Sub SResgata_Valores()
        Dim Rst As New ADODB.Recordset
        Try
            SManut_BD_Abre(False)
            Rst.Open("SELECT * FROM tb_manut WHERE Varchar_0 = 'PREVENTIVA';", BD_Manut.oConn)
            Dim Ent As String
            For J = 0 To 15
                Ent = "Int_" + CStr(J + 7)
                Hora_Trab_Decorr(J) = Rst.Fields(Ent).Value
            Next
            Horimetro_Horas = Rst.Fields("Int_23").Value
            Horimetro_Minutos = Rst.Fields("Int_24").Value
            Horimetro_Segundos = Rst.Fields("Int_25").Value
            For J = 50 To 65
                Ent = "Int_" + CStr(J)
                Horas_Prog(J - 50) = Rst.Fields(Ent).Value
                Ent = "Varchar_" + CStr(J)
                Manutencao.Tarefa_Manut_Prevent(J - 50) = Rst.Fields(Ent).Value
                If Not IsNothing(FRM_Preventiva.LBL_Tarefa(J - 50)) Then FRM_Preventiva.LBL_Tarefa(J - 50).Text = Rst.Fields(Ent).Value
                If Not IsNothing(FRM_Preventiva_Config.TXT_Tarefa(J - 50)) Then FRM_Preventiva_Config.TXT_Tarefa(J - 50).Text = Rst.Fields(Ent).Value
            Next
            ' Reached only if every field read succeeded. A missing row makes the Fields reads
            ' throw, so the flag stays False and the load is retried on the next scan.
            Valores_Resgatados = True
        Catch ex As Exception
            Erro = ex.Message
        Finally
            ' The recordset is closed on both success and failure, so each retry opens a fresh
            ' one.
            If Rst.State = ADODB.ObjectStateEnum.adStateOpen Then Rst.Close()
        End Try

    End Sub
    ''' <summary>
    ''' The alarm button zeroes the counter, which silences the horn until its seconds reach
    ''' Config_Int(137). After that, the counter stops and the horn sounds while any slot is in
    ''' alarm.
    ''' </summary>
    Private Sub SBuzina_PLC()
        Try
            lcont_Buzina.Iniciar()
            If Botao_Alarme_Manut Then
                Botao_Alarme_Manut = False
                lcont_Buzina.Zerar()
            End If
            If lcont_Buzina.Segundos >= Config_Int(137) Then
                lcont_Buzina.Parar()
                ' The loop stops at the first True slot, so Buzina_Manut_Toca ends True if any
                ' slot is alarmed and otherwise takes slot 15's False.
                For J = 0 To 15
                    Buzina_Manut_Toca = Buzina_Manut(J)
                    If Buzina_Manut(J) Then Exit For
                Next
            Else
                Buzina_Manut_Toca = False
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Logs a preventive event as one or more request rows and one release row, all sharing
    ''' N_Manut_Prevent.
    ''' </summary>
    Private Sub SRegistra_Preventiva()
        Try
            If Tarefa_Prevent = "" Then
                ' A release row is written only if alarms were active on an earlier scan; the
                ' number and last text are then cleared so the next alarm starts a new event.
                If Memoria_Manut_Prevent Then
                    Memoria_Manut_Prevent = False
                    Sql = "INSERT tb_manut SET"
                    Sql &= " Int_0 = " + CStr(N_Manut_Prevent)
                    Sql &= ", Int_1 = " + CStr(Now.Day)
                    Sql &= ", Int_2 = " + CStr(Now.Month)
                    Sql &= ", Int_3 = " + CStr(Now.Year)
                    Sql &= ", Int_4 = " + CStr(Now.Hour)
                    Sql &= ", Int_5 = " + CStr(Now.Minute)
                    Sql &= ", Int_6 = " + CStr(Now.Second)
                    Sql &= ", Varchar_0 = 'PREVENTIVA'"
                    Sql &= ", Varchar_1 = 'LIBERADA MANUTENCAO PREVENTIVA'"
                    Sql &= ", Varchar_3 = '" & FTexto_Sql(C_Log.Usuario_Logado) & "'"
                    Sql &= ";"
                    BD_Manut.oConn.Execute(Sql)
                End If
                N_Manut_Prevent = 0
                Tarefa_Prevent_Anterior = ""
            Else
                Memoria_Manut_Prevent = True
                If N_Manut_Prevent = 0 Then
                    ' ID > 2 leaves out the two rows at the start of the table used for settings.
                    ' IFNULL gives 0 when no event rows exist yet.
                    Sql = "SELECT IFNULL(Max(Int_0), 0)'MAX' FROM tb_manut WHERE Varchar_0 = 'PREVENTIVA' AND ID > 2;"
                    ' Example: with a stored max of 4, the first scan reuses 4 to continue an
                    ' event left open before a restart, while a later scan starts event 5. A
                    ' result of 0 becomes 1.
                    If Not Primeiro_Scan_Manut Then
                        N_Manut_Prevent = BD_Manut.oConn.Execute(Sql).Fields("MAX").Value
                    Else
                        N_Manut_Prevent = BD_Manut.oConn.Execute(Sql).Fields("MAX").Value + 1
                    End If
                    If N_Manut_Prevent = 0 Then N_Manut_Prevent = 1
                End If
                ' A new request row is added whenever the set of alarmed slots changes, e.g. from
                ' "3-...;" to "3-...;7-...;", under the same event number.
                If Tarefa_Prevent <> Tarefa_Prevent_Anterior Then
                    Tarefa_Prevent_Anterior = Tarefa_Prevent
                    Sql = "INSERT tb_manut SET"
                    Sql &= " Int_0 = " + CStr(N_Manut_Prevent)
                    Sql &= ", Int_1 = " + CStr(Now.Day)
                    Sql &= ", Int_2 = " + CStr(Now.Month)
                    Sql &= ", Int_3 = " + CStr(Now.Year)
                    Sql &= ", Int_4 = " + CStr(Now.Hour)
                    Sql &= ", Int_5 = " + CStr(Now.Minute)
                    Sql &= ", Int_6 = " + CStr(Now.Second)
                    Sql &= ", Varchar_0 = 'PREVENTIVA'"
                    Sql &= ", Varchar_1 = 'SOLICITANDO MANUTENCAO PREVENTIVA'"
                    Sql &= ", Varchar_2 = '" & FTexto_Sql(Tarefa_Prevent) & "'"
                    Sql &= ", Varchar_3 = '" & FTexto_Sql(C_Log.Usuario_Logado) & "'"
                    Sql &= ";"
                    BD_Manut.oConn.Execute(Sql)
                End If
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Builds the corrective status from Manut_Corret_Bit and Manut_Corret_Nome, shows it on
    ''' FRM_Home, then logs it.
    ''' </summary>
    Private Sub SManut_Corretiva()
        Dim Rst As New ADODB.Recordset
        Dim Err As String = String.Empty
        Dim lngendereco As Integer
        Try
            SManut_BD_Abre(False)
            If Not Memoria_Alterou_Tabela Then
                Memoria_Alterou_Tabela = True
                Sql = "SELECT ID FROM tb_manut WHERE ID = 2;"
                Rst.Open(Sql, BD_Manut.oConn)
                ' If no row with ID 2 exists, a row tagged CORRETIVA is inserted;
                ' STras_Banco_Corretiva reads its settings from that row.
                If Rst.EOF Or Rst.BOF Then
                    Sql = "INSERT tb_manut SET Varchar_0 = 'CORRETIVA';"
                    BD_Manut.oConn.Execute(Sql)
                End If
                ' Varchar_2 is widened to 1000 characters because it receives the full task text
                ' of each event row.
                Sql = "ALTER TABLE `lorroza`.`tb_manut` CHANGE `Varchar_2` `Varchar_2` VARCHAR(1000)"
                Sql &= " CHARSET latin1 COLLATE latin1_general_ci DEFAULT '0' NOT NULL;"
                BD_Manut.oConn.Execute(Sql)
            End If
            SPrepara_Arrays_Corretiva()
            ' The data is reloaded from the database only while the form is hidden, so values
            ' being edited on the open form are not overwritten.
            If Not FRM_Corretiva.Visible Then STras_Banco_Corretiva()
            ' Each active bit adds "index-name;" plus a line break, e.g. bits 2 and 5 give two
            ' lines. lngendereco counts them, so zero active bits clears the maintenance flag.
            For I = 0 To Manut_Corret_Bit.Length - 1
                If Manut_Corret_Bit(I) Then
                    Maquina_Em_Manutencao = True
                    Err &= CStr(I) & "-" & Manut_Corret_Nome(I) & ";" & vbCrLf
                    lngendereco += 1
                End If
            Next
            If lngendereco = 0 Then
                Maquina_Em_Manutencao = False
            Else
                Maquina_Em_Manutencao = True
            End If
            If Maquina_Em_Manutencao Then
                FRM_Home.PNEL_Manutencao.Visible = True
                FRM_Home.PNEL_Manutencao.BringToFront()
                FRM_Home.TXT_Manut_Corret.Text = Err
            Else
                FRM_Home.PNEL_Manutencao.Visible = False
                FRM_Home.PNEL_Manutencao.SendToBack()
            End If
            SRegistra_Corretiva()
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    Sub SPrepara_Arrays_Corretiva()
        Try
            If Memoria_Arrays_Prontas Then Exit Sub
            'CHECKBOX
            Manut_Corret_CHBOX(0) = FRM_Corretiva.CHBOX_Manut_Corret_0
            Manut_Corret_CHBOX(1) = FRM_Corretiva.CHBOX_Manut_Corret_1
            Manut_Corret_CHBOX(2) = FRM_Corretiva.CHBOX_Manut_Corret_2
            Manut_Corret_CHBOX(3) = FRM_Corretiva.CHBOX_Manut_Corret_3
            Manut_Corret_CHBOX(4) = FRM_Corretiva.CHBOX_Manut_Corret_4
            Manut_Corret_CHBOX(5) = FRM_Corretiva.CHBOX_Manut_Corret_5
            Manut_Corret_CHBOX(6) = FRM_Corretiva.CHBOX_Manut_Corret_6
            Manut_Corret_CHBOX(7) = FRM_Corretiva.CHBOX_Manut_Corret_7
            Manut_Corret_CHBOX(8) = FRM_Corretiva.CHBOX_Manut_Corret_8
            Manut_Corret_CHBOX(9) = FRM_Corretiva.CHBOX_Manut_Corret_9
            Manut_Corret_CHBOX(10) = FRM_Corretiva.CHBOX_Manut_Corret_10
            Manut_Corret_CHBOX(11) = FRM_Corretiva.CHBOX_Manut_Corret_11
            Manut_Corret_CHBOX(12) = FRM_Corretiva.CHBOX_Manut_Corret_12
            Manut_Corret_CHBOX(13) = FRM_Corretiva.CHBOX_Manut_Corret_13
            Manut_Corret_CHBOX(14) = FRM_Corretiva.CHBOX_Manut_Corret_14
            Manut_Corret_CHBOX(15) = FRM_Corretiva.CHBOX_Manut_Corret_15
            'TXT
            Manut_Corret_TXT(0) = FRM_Corretiva.TXT_Manut_Corret_0
            Manut_Corret_TXT(1) = FRM_Corretiva.TXT_Manut_Corret_1
            Manut_Corret_TXT(2) = FRM_Corretiva.TXT_Manut_Corret_2
            Manut_Corret_TXT(3) = FRM_Corretiva.TXT_Manut_Corret_3
            Manut_Corret_TXT(4) = FRM_Corretiva.TXT_Manut_Corret_4
            Manut_Corret_TXT(5) = FRM_Corretiva.TXT_Manut_Corret_5
            Manut_Corret_TXT(6) = FRM_Corretiva.TXT_Manut_Corret_6
            Manut_Corret_TXT(7) = FRM_Corretiva.TXT_Manut_Corret_7
            Manut_Corret_TXT(8) = FRM_Corretiva.TXT_Manut_Corret_8
            Manut_Corret_TXT(9) = FRM_Corretiva.TXT_Manut_Corret_9
            Manut_Corret_TXT(10) = FRM_Corretiva.TXT_Manut_Corret_10
            Manut_Corret_TXT(11) = FRM_Corretiva.TXT_Manut_Corret_11
            Manut_Corret_TXT(12) = FRM_Corretiva.TXT_Manut_Corret_12
            Manut_Corret_TXT(13) = FRM_Corretiva.TXT_Manut_Corret_13
            Manut_Corret_TXT(14) = FRM_Corretiva.TXT_Manut_Corret_14
            Manut_Corret_TXT(15) = FRM_Corretiva.TXT_Manut_Corret_15
            Memoria_Arrays_Prontas = True
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    Sub STras_Banco_Corretiva()
        Dim Rst As New ADODB.Recordset
        Dim X, Txt As String
        Dim W As String = String.Empty
        Try
            Sql = "SELECT Int_100"
            ' One Varchar column is selected for each element of Manut_Corret_Bit, starting at
            ' Varchar_50; with 16 elements that is Varchar_50 to Varchar_65.
            For I = 0 To Manut_Corret_Bit.Length - 1
                X = CStr(50 + I)
                W &= ", Varchar_" & X
            Next
            Sql &= W & " FROM tb_manut WHERE Varchar_0 = 'CORRETIVA';"
            Rst.Open(Sql, BD_Manut.oConn)
            ' The bits split from Int_100 replace Manut_Corret_Bit. The loops below use its new
            ' length to index the checkbox and textbox arrays, so that length must stay within
            ' those arrays.
            Manut_Corret_Bit = Separa_Bits.FSepara_Bits(Rst.Fields("Int_100").Value)
            For I = 0 To Manut_Corret_Bit.Length - 1
                Manut_Corret_CHBOX(I).Checked = Manut_Corret_Bit(I)
            Next
            For I = 0 To Manut_Corret_Bit.Length - 1
                X = CStr(50 + I)
                Txt = "Varchar_" & X
                Manut_Corret_Nome(I) = Rst.Fields(Txt).Value
                Manut_Corret_TXT(I).Text = Manut_Corret_Nome(I)
            Next

        Catch ex As Exception
            Erro = ex.Message
        Finally
            If Rst.State = ADODB.ObjectStateEnum.adStateOpen Then Rst.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same pattern as SRegistra_Preventiva: an entry row each time the displayed task
    ''' text changes, and one exit row when the machine leaves maintenance.
    ''' </summary>
    Private Sub SRegistra_Corretiva()
        Try
            If Maquina_Em_Manutencao Then
                Memoria_Maq_Manut_Corretiva = True
                If N_Manut_Corretiva = 0 Then
                    ' Unlike the preventive query there is no IFNULL or ID filter. The first scan
                    ' reuses MAX and later scans take MAX + 1.
                    Sql = "SELECT Max(Int_0)'MAX' FROM tb_manut WHERE Varchar_0 = 'CORRETIVA';"
                    If Not Primeiro_Scan_Manut Then
                        N_Manut_Corretiva = BD_Manut.oConn.Execute(Sql).Fields("MAX").Value
                    Else
                        N_Manut_Corretiva = BD_Manut.oConn.Execute(Sql).Fields("MAX").Value + 1
                    End If
                End If
                ' The comparison uses the text SManut_Corretiva just wrote to FRM_Home, so adding
                ' or removing an active item inserts another row under the same number.
                If Tarefa_Corretiva <> FRM_Home.TXT_Manut_Corret.Text Then
                    Tarefa_Corretiva = FRM_Home.TXT_Manut_Corret.Text
                    Sql = "INSERT tb_manut SET"
                    Sql &= " Int_0 = " + CStr(N_Manut_Corretiva)
                    Sql &= ", Int_1 = " + CStr(Now.Day)
                    Sql &= ", Int_2 = " + CStr(Now.Month)
                    Sql &= ", Int_3 = " + CStr(Now.Year)
                    Sql &= ", Int_4 = " + CStr(Now.Hour)
                    Sql &= ", Int_5 = " + CStr(Now.Minute)
                    Sql &= ", Int_6 = " + CStr(Now.Second)
                    Sql &= ", Varchar_0 = 'CORRETIVA'"
                    Sql &= ", Varchar_1 = 'MAQUINA EM MANUTENCAO CORRETIVA'"
                    Sql &= ", Varchar_2 = '" & FTexto_Sql(Tarefa_Corretiva) & "'"
                    Sql &= ", Varchar_3 = '" & FTexto_Sql(C_Log.Usuario_Logado) & "'"
                    Sql &= ";"
                    BD_Manut.oConn.Execute(Sql)
                End If
            Else
                If Memoria_Maq_Manut_Corretiva Then
                    Memoria_Maq_Manut_Corretiva = False
                    Sql = "INSERT tb_manut SET"
                    Sql &= " Int_0 = " + CStr(N_Manut_Corretiva)
                    Sql &= ", Int_1 = " + CStr(Now.Day)
                    Sql &= ", Int_2 = " + CStr(Now.Month)
                    Sql &= ", Int_3 = " + CStr(Now.Year)
                    Sql &= ", Int_4 = " + CStr(Now.Hour)
                    Sql &= ", Int_5 = " + CStr(Now.Minute)
                    Sql &= ", Int_6 = " + CStr(Now.Second)
                    Sql &= ", Varchar_0 = 'CORRETIVA'"
                    Sql &= ", Varchar_1 = 'MAQUINA RETIRADA DA MANUTENCAO CORRETIVA'"
                    Sql &= ", Varchar_3 = '" & FTexto_Sql(C_Log.Usuario_Logado) & "'"
                    Sql &= ";"
                    BD_Manut.oConn.Execute(Sql)
                End If
                ' Clearing the number and text means the next entry into maintenance looks up a
                ' fresh sequence number and always logs its first row.
                N_Manut_Corretiva = 0
                Tarefa_Corretiva = ""
            End If
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub
    Sub SAbre_FRM_Manut_Corretiva()
        With FRM_Corretiva
            .WindowState = FormWindowState.Normal
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
            .BringToFront()
        End With
    End Sub

End Class

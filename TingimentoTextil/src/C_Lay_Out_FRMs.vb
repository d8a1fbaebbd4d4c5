' Places the home screen's group boxes, buttons and labels from coordinates stored as "x,y" text
' in the columns of tbxy_frm_home. SLay_Out_Frm_Principal is the entry point. It reads the table
' once per instance, guarded by Memoria_Array_Lay_Out_Montadas, then runs the layout-edit window
' on every call. While PUBLICA.Permite_Alterar_Lay_Out_Principal is set, the edit panel is shown
' and a 60-second countdown runs. When the countdown ends the permission is cleared, and the next
' call hides the panel and resets the counter.
Imports ADODB
Imports ADODB.RecordsetClass
Imports Padrao

Public Class C_Lay_Out_FRMs

    ''' <summary>
    ''' Seconds counter for the layout-edit window, read through Segundos and reset by Zerar.
    ''' </summary>
    Dim lcont_Ret_Lay_Out As New FB_Contador(False)


    Dim Sql, Erro As String
    ''' <summary>
    ''' Set after the first load attempt even if it failed, so the table is never re-read by this
    ''' instance.
    ''' </summary>
    Dim Memoria_Array_Lay_Out_Montadas As Boolean

    Public Sub SLay_Out_Frm_Principal()
        If Not Memoria_Array_Lay_Out_Montadas Then SMonta_Array_Lay_Out_Frm_Principal()
        Autoriza_Mudar_Lay_Out_Frm_Principal()
    End Sub

    Private Sub SMonta_Array_Lay_Out_Frm_Principal()
        Dim arr() As String
        Dim xy As String
        Dim oRs As New ADODB.Recordset

        ' Slots 0 to 2 point to real labels and slots 3 to 50 to the single placeholder
        ' LBL_RESERVA. Coordinates read later for unused slots therefore move only that
        ' placeholder. The array is filled before the Try, so it is set even if the database read
        ' fails.
        PUBLICA.CONF_LBL_xy(0) = FRM_Home.Lbl_Porcent_Enfraldador_1
        PUBLICA.CONF_LBL_xy(1) = FRM_Home.Lbl_Porcent_Enfraldador_2
        PUBLICA.CONF_LBL_xy(2) = FRM_Home.LBL_Respiro

        'EVITAR QUE INTERFIRA DEPOIS 1a PARTE
        For i = 3 To 50
            PUBLICA.CONF_LBL_xy(i) = FRM_Home.LBL_RESERVA
        Next

        Try
            Sql = "SELECT * FROM tbxy_frm_home"
            ' Only the current (first) record is used. If the table has no row, reading a field
            ' raises an error, and the catch skips all positioning.
            oRs.Open(Sql, BD_Tint.oConn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            For i = 0 To 3
                xy = "xy" & i
                ' Each column holds "x,y". For example, "120,45" splits into 120 and 45, giving
                ' Point(120, 45). A null or badly formed value makes CInt throw. That stops the
                ' rest of the placement, and controls already moved keep their new positions.
                arr = oRs.Fields(xy).Value.ToString.Split(",")
                ' Columns xy0 to xy3 map to GRBOX_Molinelo(1) to (4), hence the i + 1 offset.
                GRBOX_Molinelo(i + 1).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            Next

            arr = oRs.Fields("xy4").Value.ToString.Split(",")
            GRBOX_Bomba(1).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            arr = oRs.Fields("xy5").Value.ToString.Split(",")
            GRBOX_Bomba(2).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))

            arr = oRs.Fields("xy6").Value.ToString.Split(",")
            GRBOX_Cordas(1).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            arr = oRs.Fields("xy7").Value.ToString.Split(",")
            GRBOX_Cordas(2).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            arr = oRs.Fields("xy8").Value.ToString.Split(",")
            GRBOX_Cordas(3).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))

            arr = oRs.Fields("xy9").Value.ToString.Split(",")
            GRBOX_Cordas(4).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            arr = oRs.Fields("xy10").Value.ToString.Split(",")

            GRBOX_Dosadores(1).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            arr = oRs.Fields("xy11").Value.ToString.Split(",")
            GRBOX_Dosadores(2).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            arr = oRs.Fields("xy12").Value.ToString.Split(",")
            GRBOX_Dosadores(3).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            arr = oRs.Fields("xy13").Value.ToString.Split(",")
            GRBOX_Dosadores(4).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))

            arr = oRs.Fields("xy14").Value.ToString.Split(",")
            FRM_Home.GrBox_Volume_Maquina.Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            arr = oRs.Fields("xy15").Value.ToString.Split(",")
            FRM_Home.GrBox_Dados_Pressao_SP_Real.Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            arr = oRs.Fields("xy16").Value.ToString.Split(",")
            FRM_Home.GrBox_Ventilador.Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            arr = oRs.Fields("xy17").Value.ToString.Split(",")
            FRM_Home.GrBox_Dados_Tq_Auxiliar.Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            arr = oRs.Fields("xy18").Value.ToString.Split(",")
            FRM_Home.GrBox_Pressoes.Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            arr = oRs.Fields("xy19").Value.ToString.Split(",")
            FRM_Home.GrBox_DF_FD.Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            arr = oRs.Fields("xy20").Value.ToString.Split(",")
            FRM_Home.GrBox_Niveis.Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            arr = oRs.Fields("xy21").Value.ToString.Split(",")
            FRM_Home.Grpbox_Graus_Maquina.Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))

            'botões dosadores
            For i = 51 To 58
                xy = "xy" & i
                arr = oRs.Fields(xy).Value.ToString.Split(",")
                BTN_Dosa1(i - 50).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            Next
            For i = 59 To 66
                xy = "xy" & i
                arr = oRs.Fields(xy).Value.ToString.Split(",")
                BTN_Dosa2(i - 58).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            Next
            'botões tq auxiliares
            For i = 67 To 73
                xy = "xy" & i
                arr = oRs.Fields(xy).Value.ToString.Split(",")
                BTN_Tq_Aux(i - 66).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            Next
            'botões gerais
            For i = 74 To 84
                xy = "xy" & i
                arr = oRs.Fields(xy).Value.ToString.Split(",")
                BTN_Geral(i - 73).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            Next

            'EVITAR QUE INTERFIRA DEPOIS 2a PARTE
            For i = 101 To 150
                xy = "xy" & i
                arr = oRs.Fields(xy).Value.ToString.Split(",")
                PUBLICA.CONF_LBL_xy(i - 101).Location = New System.Drawing.Point(CInt(arr(0)), CInt(arr(1)))
            Next


        Catch ex As Exception
            Erro = ex.Message
        Finally
            ' The recordset is closed whether or not positioning succeeded.
            If oRs.State <> ObjectStateEnum.adStateClosed Then oRs.Close()
        End Try
        Memoria_Array_Lay_Out_Montadas = True

    End Sub

    Public Sub Autoriza_Mudar_Lay_Out_Frm_Principal()
        If PUBLICA.Permite_Alterar_Lay_Out_Principal Then
            FRM_Home.PNEL_Lay_Out.Visible = True

            lcont_Ret_Lay_Out.Iniciar()
            ' Shows the remaining seconds: with Segundos at 15, the label reads 45. It is written
            ' before the reset check, so a reset only appears on the next call.
            FRM_Home.Lbl_Tempo_Lay_Out.Text = 60 - lcont_Ret_Lay_Out.Segundos

            ' A reset request restarts the 60-second window, and the flag is consumed so it acts
            ' once.
            If PUBLICA.Reset_Tempo_Lay_Out Then
                lcont_Ret_Lay_Out.Segundos = 0
                PUBLICA.Reset_Tempo_Lay_Out = False
            End If

            ' Once 60 seconds pass, the permission is cleared, and the Else branch hides the panel
            ' on the following call.
            If lcont_Ret_Lay_Out.Segundos >= 60 Then

                PUBLICA.Permite_Alterar_Lay_Out_Principal = False
            End If
        Else
            ' Zeroing and stopping the counter makes the next granted window start from 0.
            ' Clearing a pending reset keeps it from affecting a later window.
            lcont_Ret_Lay_Out.Zerar()
            lcont_Ret_Lay_Out.Parar()
            FRM_Home.PNEL_Lay_Out.Visible = False
            PUBLICA.Reset_Tempo_Lay_Out = False
        End If


    End Sub

End Class

''' <summary>
''' Builds, when the form loads, a table of sixteen preventive-maintenance rows with a reset button
''' on each row. Load first calls SResgata_Valores on Modulo_Manut.Manutencao, then SComponentes
''' creates the rows from that module's arrays. Each row shows a number, a task text, programmed
''' hours and worked hours. Every reset button keeps its row index in Tag, and the shared click
''' handler uses it to zero the matching Hora_Trab_Decorr entry. Toolbar buttons close the form,
''' open the history form, open the keyboard, or open the configuration form after the user passes a
''' check.
''' </summary>
Public Class FRM_Preventiva
    ''' <summary>
    ''' Each array is declared with upper bound 15, so it holds 16 elements. All five are filled
    ''' together, so index i in every array belongs to the same row.
    ''' </summary>
    Public LBL_Preventiva(15) As Label
    Public LBL_Tarefa(15) As Label
    Public LBL_HPROG(15) As Label
    Public LBL_HTRAB(15) As Label
    Public BTN_Reset(15) As Button
    Dim Sql As String
    ''' <summary>
    ''' Takes the message of any exception caught in this form, so the exception is kept here and
    ''' not displayed.
    ''' </summary>
    Dim Erro As String

    Private Sub Frm_Manut_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ToolStrip1.Renderer = New C_TOOL()
        ' This must run before SComponentes, because the label texts are read from
        ' Tarefa_Manut_Prevent, Horas_Prog and Horas_Trab when the labels are created.
        Modulo_Manut.Manutencao.SResgata_Valores()
        SComponentes()


    End Sub

    Private Sub SComponentes()
        Try

            Dim Local As New Point

            ' The first row starts at Y=90. Each later row is 39 pixels lower, which is the
            ' 30-pixel height plus a 9-pixel gap, so row 15 sits at 90+15*39=675.
            Local.Y = 90

            ' The loop runs over LBL_Tarefa's 16 slots. Each module array read here needs at least
            ' 16 entries, or the loop throws into the Catch below.
            For i As Integer = 0 To LBL_Tarefa.Length - 1

                ' X resets for every row. The widths 90, 380, 120, 120 and 80 put the columns at
                ' X=10, 100, 480, 600 and 720.
                Local.X = 10
                LBL_Preventiva(i) = New Label()
                With LBL_Preventiva(i)
                    .Location = New Point(Local.X, Local.Y)
                    .Name = "LBL_Prevent" & i
                    .Tag = i 'Index
                    .Width = 90
                    .Height = 30
                    .Text = "Preventiva " & (i + 1)
                    .BorderStyle = BorderStyle.FixedSingle
                    .TextAlign = ContentAlignment.MiddleCenter
                    .Font = (New Font("Microsoft Sans Serif", 9, FontStyle.Regular))
                    .BackColor = Color.Transparent
                    .ForeColor = Color.Black

                End With

                Local.X = Local.X + LBL_Preventiva(i).Width

                LBL_Tarefa(i) = New Label()
                With LBL_Tarefa(i)
                    .Location = New Point(Local.X, Local.Y)
                    .Name = "LBL_Tarefa" & i
                    .Tag = i 'Index
                    .Width = 380
                    .Height = 30
                    .Text = Modulo_Manut.Manutencao.Tarefa_Manut_Prevent(i)
                    .BorderStyle = BorderStyle.FixedSingle
                    .TextAlign = ContentAlignment.MiddleCenter
                    .Font = (New Font("Microsoft Sans Serif", 9, FontStyle.Regular))
                    .BackColor = Color.Transparent
                    .ForeColor = Color.Black

                End With

                Local.X = Local.X + LBL_Tarefa(i).Width
                LBL_HPROG(i) = New Label()
                With LBL_HPROG(i)
                    .Location = New Point(Local.X, Local.Y)
                    .Name = "LBL_HPROG" & i
                    .Tag = i 'Index
                    .Width = 120
                    .Height = 30
                    .Text = Modulo_Manut.Manutencao.Horas_Prog(i) & " HPRG"
                    .BorderStyle = BorderStyle.FixedSingle
                    .TextAlign = ContentAlignment.MiddleCenter
                    .Font = (New Font("Microsoft Sans Serif", 9, FontStyle.Regular))
                    .BackColor = Color.Transparent
                    .ForeColor = Color.Black

                End With

                Local.X = Local.X + LBL_HPROG(i).Width
                LBL_HTRAB(i) = New Label()
                With LBL_HTRAB(i)
                    .Location = New Point(Local.X, Local.Y)
                    .Name = "LBL_HTRAB" & i
                    .Tag = i 'Index
                    .Width = 120
                    .Height = 30
                    .Text = Modulo_Manut.Manutencao.Horas_Trab(i) & " HTRAB"
                    .BorderStyle = BorderStyle.FixedSingle
                    .TextAlign = ContentAlignment.MiddleCenter
                    .Font = (New Font("Microsoft Sans Serif", 9, FontStyle.Regular))
                    .BackColor = Color.Transparent
                    .ForeColor = Color.Black

                End With


                Local.X = Local.X + LBL_HTRAB(i).Width
                BTN_Reset(i) = New Button()
                With BTN_Reset(i)
                    .Location = New Point(Local.X, Local.Y)
                    .Name = "BTN_Reset" & i
                    ' SBTN_CLICK reads this Tag back to find which row's worked hours to zero.
                    .Tag = i 'Index
                    .Width = 80
                    .Height = 30
                    .Text = "RESET"
                    .TextAlign = ContentAlignment.MiddleCenter
                    .Font = (New Font("Microsoft Sans Serif", 9, FontStyle.Regular))
                    .BackColor = Color.Silver
                    .ForeColor = Color.Black

                    ' All sixteen buttons share one handler and are told apart only by Tag.
                    AddHandler .Click, AddressOf SBTN_CLICK

                End With

                With Me.Controls
                    .Add(LBL_Preventiva(i))
                    .Add(LBL_Tarefa(i))
                    .Add(LBL_HPROG(i))
                    .Add(LBL_HTRAB(i))
                    .Add(BTN_Reset(i))
                End With

                ' Row spacing is 39 pixels: the 30-pixel control height plus a 9-pixel gap.
                Local.Y = Local.Y + 39

            Next

        Catch ex As Exception
            ' A failure stops the loop. Rows already added stay on the form, and later rows are
            ' never created.
            Erro = ex.Message
        End Try
    End Sub

    Private Sub SBTN_CLICK(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The sender is cast to Button. Its Tag, set as an Integer in SComponentes, goes through
        ' ToString and Integer.Parse to recover the row index.
        Dim BTN_Local As Button = sender
        Dim ind As Integer = Integer.Parse(BTN_Local.Tag.ToString())

        Try
            ' Zeroes the elapsed worked-hours value for the clicked row, inside the shared module
            ' state.
            Modulo_Manut.Manutencao.Hora_Trab_Decorr(ind) = 0

        Catch ex As Exception
            Erro = ex.Message
        End Try

    End Sub

    Private Sub TOOL_Sair_Click(sender As Object, e As EventArgs) Handles TOOL_Sair.Click
        Close()
    End Sub

    Private Sub TOOL_Config_Click(sender As Object, e As EventArgs) Handles TOOL_Config.Click

        ' Leaves unless FValida_Usuario returns True for the level in Acesso_Config. The
        ' configuration form opens only after this check.
        If Padrao.C_Log.FValida_Usuario(Modulo_Manut.Manutencao.Acesso_Config, False) = False Then
            Exit Sub
        End If

        ' Uses the form's default instance, so repeated clicks show and raise the same window
        ' instead of creating new ones.
        With FRM_Preventiva_Config
            .WindowState = FormWindowState.Normal
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
            .BringToFront()
        End With
    End Sub

    Private Sub TOOL_Historico_Click(sender As Object, e As EventArgs) Handles TOOL_Historico.Click
        ' Opening history needs no user check, unlike configuration. It also uses the default
        ' instance.
        With FRM_Preventiva_Hist
            .WindowState = FormWindowState.Normal
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
            .BringToFront()
        End With
    End Sub

    Private Sub TOOL_Teclado_Click(sender As Object, e As EventArgs) Handles TOOL_Teclado.Click
        Padrao.C_Teclado.STeclado_Abre()
    End Sub
End Class

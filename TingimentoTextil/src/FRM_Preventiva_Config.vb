''' <summary>
''' Builds sixteen rows of preventive-maintenance inputs at runtime, each holding a programmed-hours
''' box and a task box filled from Manutencao, and writes them back to the PREVENTIVA row of
''' tb_manut. Load calls SComponentes once to create and place the controls. A mouse-down on any box
''' marks it yellow and turns the save button red. The save click builds one UPDATE, runs it,
''' reloads Manutencao's values and clears those marks. A separate button sets
''' Manutencao.Reset_Horimetro, but only for the MASTER user.
''' </summary>
Public Class FRM_Preventiva_Config
    ''' <summary>
    ''' Each array declared with upper bound 15 holds 16 elements. All four arrays share one index,
    ''' which is also each control's Tag and one less than the row number shown.
    ''' </summary>
    Public LBL_HPROG(15) As Label
    Public TXT_HPROG(15) As TextBox
    Public LBL_Tarefa(15) As Label
    Public TXT_Tarefa(15) As TextBox
    Private Sql As String
    Private Erro As String
    Private Sub FRM_Manut_Config_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ToolStrip1.Renderer = New C_TOOL
        SComponentes()
    End Sub
    Private Sub SComponentes()
        Dim P1 As Point
        Try


            ' The first row sits at Y = 60 and each later row is 39 pixels lower, so row 16 lands
            ' at 60 + 15 × 39 = 645.
            P1.Y = 60
            ' The loop bound comes from LBL_Tarefa, but the loop indexes all four arrays, so they
            ' must stay the same size.
            For cont As Integer = 0 To LBL_Tarefa.Length - 1
                P1.X = 10
                LBL_HPROG(cont) = New Label With {
                    .Name = "LBL_HPROG" & cont + 1,
                    .Location = New Point(P1.X, P1.Y),
                    .Tag = cont,
                    .Width = 170,
                    .Height = 20,
                    .Text = "Preventiva " & cont + 1 & " - HORAS PRG",
                    .BorderStyle = BorderStyle.FixedSingle,
                    .TextAlign = ContentAlignment.MiddleCenter,
                    .Font = New Font("Microsoft Sans Serif", 9, FontStyle.Regular),
                    .BackColor = Color.Transparent,
                    .ForeColor = Color.Black
                }
                ' X advances by each control's width in turn: the hours label at 10, the hours box
                ' at 180, the task label at 260 and the task box at 360.
                P1.X += LBL_HPROG(cont).Width
                TXT_HPROG(cont) = New TextBox With {
                    .Name = "TXT_HPROG" & cont + 1,
                    .Tag = cont,
                    .Location = New Point(P1.X, P1.Y),
                    .Width = 80,
                    .Text = Manutencao.Horas_Prog(cont),
                    .TextAlign = HorizontalAlignment.Center,
                    .Font = New Font("Microsoft Sans Serif", 9, FontStyle.Regular),
                    .BackColor = Color.White,
                    .ForeColor = Color.Black
                }
                AddHandler TXT_HPROG(cont).MouseDown, AddressOf TXT_HPROG_MouseDown
                P1.X += TXT_HPROG(cont).Width
                LBL_Tarefa(cont) = New Label With {
                    .Name = "LBL_Tarefa" & cont + 1,
                    .Tag = cont,
                    .Location = New Point(P1.X, P1.Y),
                    .Width = 100,
                    .Height = 20,
                    .Text = "TAREFA " & cont + 1,
                    .BorderStyle = BorderStyle.FixedSingle,
                    .TextAlign = ContentAlignment.MiddleCenter,
                    .Font = New Font("Microsoft Sans Serif", 9, FontStyle.Regular),
                    .BackColor = Color.Transparent,
                    .ForeColor = Color.Black
                }
                P1.X += LBL_Tarefa(cont).Width
                TXT_Tarefa(cont) = New TextBox With {
                    .Name = "TXT_Tarefa" & cont + 1,
                    .Tag = cont,
                    .Location = New Point(P1.X, P1.Y),
                    .Width = 380,
                    .Text = Manutencao.Tarefa_Manut_Prevent(cont),
                    .TextAlign = HorizontalAlignment.Center,
                    .Font = New Font("Microsoft Sans Serif", 9, FontStyle.Regular),
                    .BackColor = Color.White,
                    .ForeColor = Color.Black
                }
                AddHandler TXT_Tarefa(cont).MouseDown, AddressOf TXT_Tarefa_MouseDown
                Controls.Add(LBL_HPROG(cont))
                Controls.Add(TXT_HPROG(cont))
                Controls.Add(LBL_Tarefa(cont))
                Controls.Add(TXT_Tarefa(cont))
                P1.Y += 39
            Next
        Catch ex As Exception
            ' An exception ends the loop, so later rows are never created, and the message is only
            ' kept in Erro.
            Erro = ex.Message
        End Try
    End Sub
    Private Sub TXT_HPROG_MouseDown(sender As Object, e As EventArgs)
        Dim T As TextBox = CType(sender, TextBox)
        ' The Tag holds the row index set in SComponentes, which leads back to the same box in the
        ' array.
        Dim Tag As Integer = Integer.Parse(T.Tag.ToString)
        Try
            TXT_HPROG(Tag).BackColor = Color.Yellow
            ' The red button means there are unsaved edits and stays red until a save succeeds.
            TOOL_Salva.BackColor = Color.Red
            TOOL_Salva.ForeColor = Color.Yellow
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub TXT_Tarefa_MouseDown(sender As Object, e As EventArgs)
        Dim T As TextBox = CType(sender, TextBox)
        Dim Tag As Integer = Integer.Parse(T.Tag.ToString)
        Try
            TXT_Tarefa(Tag).BackColor = Color.Yellow
            TOOL_Salva.BackColor = Color.Red
            TOOL_Salva.ForeColor = Color.Yellow
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub TOOL_Sair_Click(sender As Object, e As EventArgs) Handles TOOL_Sair.Click
        Close()
    End Sub

    Private Sub TOOL_Salva_Click(sender As Object, e As EventArgs) Handles TOOL_Salva.Click
        Dim Rc As New ADODB.Recordset
        Try

            SManut_BD_Abre(False)
            Dim Cmd As New ADODB.Command
            ' Hours for row index n go to column Int_(50+n), so rows 0 to 15 fill int_50 to
            ' Int_65. Val keeps only the leading number, so "8abc" is saved as 8 and an empty box
            ' as 0. The invariant culture keeps a dot as the decimal separator.
            Sql = "UPDATE tb_manut SET int_50 = " & Val(TXT_HPROG(0).Text).ToString(Globalization.CultureInfo.InvariantCulture)
            Dim SQl2 As String
            For cont As Integer = 1 To TXT_HPROG.Length - 1
                SQl2 = ", Int_" & 50 + cont & " = " & Val(TXT_HPROG(cont).Text).ToString(Globalization.CultureInfo.InvariantCulture)
                Sql &= SQl2
            Next
            For cont As Integer = 0 To TXT_Tarefa.Length - 1
                ' Task texts are bound as positional ? parameters, so the append order P0 to P15
                ' must match Varchar_50 to Varchar_65.
                SQl2 = ", Varchar_" & 50 + cont & " = ?"
                Sql &= SQl2
                ' The parameter size is the text length, raised to at least 1 so that an empty
                ' task box still gets a positive size.
                Cmd.Parameters.Append(Cmd.CreateParameter("P" & cont, ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(TXT_Tarefa(cont).Text)), TXT_Tarefa(cont).Text))
            Next
            ' Only rows whose Varchar_0 is PREVENTIVA are updated.
            Sql &= " WHERE Varchar_0 = 'PREVENTIVA';"
            Cmd.ActiveConnection = BD_Manut.oConn
            Cmd.CommandText = Sql
            Cmd.Execute()
            ' Reloading makes Manutencao hold the values just saved.
            Manutencao.SResgata_Valores()

            For cont As Integer = 0 To TXT_HPROG.Length - 1
                TXT_HPROG(cont).BackColor = Color.White
                TXT_Tarefa(cont).BackColor = Color.White
            Next
            TOOL_Salva.BackColor = Color.LightSteelBlue
            TOOL_Salva.ForeColor = Color.Black
        Catch ex As Exception
            Erro = ex.Message
            ' On failure, the yellow boxes and the red button stay as they are, so the edits still
            ' show as unsaved.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BTN_Reset_Horimetro_Click(sender As Object, e As EventArgs) Handles BTN_Reset_Horimetro.Click
        If Padrao.C_Log.Usuario_Logado <> "MASTER" Then
            MsgBox("Usuário não autorizado")
            Exit Sub
        End If
        ' This only raises the flag; nothing in this form clears it.
        Manutencao.Reset_Horimetro = True
    End Sub
End Class

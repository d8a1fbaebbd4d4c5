' Shows the corrective-maintenance options as checkboxes, each with an editable name in a text
' box, and stores both in the tb_manut row whose VArchar_0 is 'CORRETIVA'. The shared arrays
' Manut_Corret_TXT, Manut_Corret_CHBOX and Manut_Corret_Bit are indexed in parallel, so slot N of
' each refers to the same option. On load the arrays are prepared and filled from the database.
' Edits turn controls yellow or red to flag unsaved changes. Confirm writes the checkbox bits
' packed into one integer, Save writes the names, and both then reload. Each handler catches
' errors and keeps only the message in Erro.
Imports Padrao
Imports Padrao.C_Log
Public Class FRM_Corretiva

    Dim Separa_Bits As New FUN_Separa_Bits
    Dim Monta_Word As New FUN_Monta_Word
    Dim Sql As String
    Dim Erro As String
    Private Sub FRM_Corretiva_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The ready flag is cleared before the arrays are rebuilt.
            Manutencao.Memoria_Arrays_Prontas = False
            Manutencao.SPrepara_Arrays_Corretiva()
            ' The loop runs over the length of Manut_Corret_Bit, so the text box and checkbox
            ' arrays must be at least that long.
            For Cont = 0 To Manut_Corret_Bit.Length - 1
                With Manut_Corret_TXT(Cont)
                    .Enabled = False
                    ' Tag stores the array index, so the shared handlers can find the matching
                    ' slot in every array from the sender alone.
                    .Tag = Cont
                    .BackColor = Color.Gainsboro
                    AddHandler .MouseDown, AddressOf STexto_Mudou
                End With
                With Manut_Corret_CHBOX(Cont)
                    .Tag = Cont
                    AddHandler .Click, AddressOf SCheque_Mudou
                End With
            Next

            ' The stored bits and names are loaded only after the controls are wired.
            Manutencao.STras_Banco_Corretiva()
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub STexto_Mudou(sender As System.Object, e As EventArgs)
        Dim Text As TextBox = CType(sender, TextBox)
        ' The index is read back from the Tag set during load or edit.
        Dim Indice As Integer = Integer.Parse(Text.Tag.ToString())

        Try
            Manut_Corret_TXT(Indice).BackColor = Color.Yellow
            ' A red save button means some names have not been saved yet.
            TOOL_Salva_Nomes.BackColor = Color.Red
            TOOL_Salva_Nomes.ForeColor = Color.Yellow
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub SCheque_Mudou(sender As System.Object, e As EventArgs)
        Dim UChBox As CheckBox = CType(sender, CheckBox)
        Dim Indice As Integer = Integer.Parse(UChBox.Tag.ToString())

        Try
            ' Red marks checkboxes whose state differs from what was last confirmed.
            Manut_Corret_CHBOX(Indice).BackColor = Color.Red
            TOOL_Confirma.BackColor = Color.Red
            TOOL_Confirma.ForeColor = Color.Yellow
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub TOOL_Sair_Click(sender As Object, e As EventArgs) Handles TOOL_Sair.Click
        Me.Close()
    End Sub

    Private Sub TOOL_Confirma_Click(sender As Object, e As EventArgs) Handles TOOL_Confirma.Click
        Try
            Dim Word As Integer
            For Cont = 0 To Manut_Corret_Bit.Length - 1
                ' The checked state is copied into the bit array, and FMonta then packs the whole
                ' array into a single integer stored in Int_100.
                Manut_Corret_Bit(Cont) = Manut_Corret_CHBOX(Cont).Checked
            Next
            Word = Monta_Word.FMonta(Manut_Corret_Bit)
            Sql = "UPDATE tb_manut SET Int_100 =" & Word & " WHERE VArchar_0 = 'CORRETIVA';"
            BD_Manut.oConn.Execute(Sql)

            ' Reloading from the database makes the screen show the values that were actually
            ' stored.
            Manutencao.STras_Banco_Corretiva()

            '-- mudando as cores dos botoes --
            For Cont = 0 To Manut_Corret_Bit.Length - 1
                Manut_Corret_CHBOX(Cont).BackColor = Color.Silver
            Next
            TOOL_Confirma.BackColor = Color.LightSteelBlue
            TOOL_Confirma.ForeColor = Color.Black

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub TOOL_Edita_Click(sender As Object, e As EventArgs) Handles TOOL_Edita.Click
        Try
            ' Nothing is unlocked unless FValida_Usuario accepts the user at the Acesso_Config
            ' level.
            If Not FValida_Usuario(Manutencao.Acesso_Config, False) Then
                Exit Sub
            End If

            For Cont = 0 To Manut_Corret_Bit.Length - 1
                With Manut_Corret_TXT(Cont)
                    .Enabled = True
                    .Tag = Cont
                    .BackColor = Color.White
                    ' Once editing is allowed, typing also marks the box yellow and turns the save
                    ' button red.
                    AddHandler .TextChanged, AddressOf STexto_Mudou
                End With
            Next
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub TOOL_Salva_Nomes_Click(sender As Object, e As EventArgs) Handles TOOL_Salva_Nomes.Click
        Dim Sql_Aux As String = String.Empty
        Try
            ' Single quotes are doubled so that a name can sit inside an SQL string literal.
            Sql = "UPDATE tb_manut SET Varchar_50 ='" & Manut_Corret_TXT(0).Text.Replace("'", "''") & "'"
            For Cont = 1 To Manut_Corret_Bit.Length - 1
                ' Slot N maps to column Varchar_(50+N); for example, slot 0 goes to Varchar_50 and
                ' slot 3 to Varchar_53.
                Dim Indice As Integer = 50 + Cont
                Sql_Aux &= ", Varchar_" & Indice & " ='" & Manut_Corret_TXT(Cont).Text.Replace("'", "''") & "'"
            Next
            ' All name columns are set in a single UPDATE on the CORRETIVA row.
            Sql &= Sql_Aux & " WHERE VArchar_0 = 'CORRETIVA';"
            BD_Manut.oConn.Execute(Sql)
            Manutencao.STras_Banco_Corretiva()

            For Cont = 0 To Manut_Corret_Bit.Length - 1
                Manut_Corret_TXT(Cont).BackColor = Color.White
            Next
            TOOL_Salva_Nomes.BackColor = Color.LightSteelBlue
            TOOL_Salva_Nomes.ForeColor = Color.Black
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Private Sub TOOL_Historico_Click(sender As Object, e As EventArgs) Handles TOOL_Historico.Click
        ' The history form's shared default instance is shown centered and brought to the front.
        With FRM_Corretiva_Hist
            .WindowState = FormWindowState.Normal
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
            .BringToFront()
        End With
    End Sub

    Private Sub TOOL_Teclado_Click(sender As Object, e As EventArgs) Handles TOOL_Teclado.Click
        ' Opens the on-screen keyboard.
        C_Teclado.STeclado_Abre()
    End Sub

    Private Sub TOOL_Preventiva_Click(sender As Object, e As EventArgs) Handles TOOL_Preventiva.Click
        ' Opens the preventive-maintenance screen.
        Manutencao.SAbre_Prevent()
    End Sub
End Class

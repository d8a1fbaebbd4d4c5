' Copies the log database's user table and access table between the local connection BD_Log and a
' remote one opened at the address typed in TXT_IP_Remoto, in either direction. SEnvia pushes
' local rows to the remote server and SRecebe pulls remote rows into the local one. Both take the
' same path: ask for confirmation, open both connections, check the address, empty the target
' table, then read each source row and rebuild it as an INSERT statement in the shared Sql_Log
' string, with text values passed through FSql_Texto. The remote connection is also closed when
' the form closes.
Partial Public Class FRM_Log_Sincro
    ''' <summary>
    ''' Runs on every close, so the remote connection is also released after a transfer that ended
    ''' in the Catch block and never reached its own SFechar calls.
    ''' </summary>
    Private Sub FRM_Log_Sincro_Banco_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Call SLog_Conexao_Remota_Fecha()
    End Sub

    Private Sub FRM_Log_Sincro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LBL_STATUS.Visible = False

        My.Forms.FRM_Log_LogIn.Close()
        My.Forms.FRM_Log_Nomes.Close()
        My.Forms.FRM_Log_Usuarios.Close()
    End Sub

    Private Sub BTN_Sair_Click(sender As Object, e As EventArgs) Handles BTN_Sair.Click
        Me.Close()
    End Sub

    Private Sub BTN_Envia_Click(sender As Object, e As EventArgs) Handles BTN_Envia.Click

        Call SEnvia()
    End Sub

    Private Sub BTN_Recebe_Click(sender As Object, e As EventArgs) Handles BTN_Recebe.Click

        Call SRecebe()
    End Sub

    ''' <summary>
    ''' Turns a field value into text for a single-quoted SQL literal: Nothing or DBNull becomes an
    ''' empty string, each backslash is doubled and each single quote is doubled, so O'Brien becomes
    ''' O''Brien and C:\x becomes C:\\x.
    ''' </summary>
    Private Function FSql_Texto(ByVal Valor As Object) As String
        If Valor Is Nothing OrElse IsDBNull(Valor) Then
            Return ""
        End If
        Return Replace(Replace(CStr(Valor), "\", "\\"), "'", "''")
    End Function

    Private Sub SEnvia()
        Dim Rst As New ADODB.Recordset
        Dim Erro As Boolean
        Dim N_Coluna As Integer
        Dim Campo As String

        Try

            LBL_STATUS.Visible = True

            ' Every Exit Sub inside the Try skips the label reset at the end of the method, so
            ' each early exit hides LBL_STATUS itself.
            If (MsgBox("Todas as tabelas de Log remotas serão substituídas pelas tabelas locais, você quer continuar mesmo assim?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "ATENÇÃO!") = MsgBoxResult.No) Then
                LBL_STATUS.Visible = False
                Exit Sub
            End If

            Call SLog_Conex_Principal_Abre(False)

            ' Refuses an empty address, "0", or the same address as the local log database. With
            ' the same address, the truncate below would empty the tables that are about to be
            ' read.
            If TXT_IP_Remoto.Text = C_Log.IP_Banco_Log Or TXT_IP_Remoto.Text = "0" Or TXT_IP_Remoto.Text = "" Then
                MsgBox("IP remoto inválido")
                LBL_STATUS.Visible = False
                Exit Sub
            End If

            Call SLog_Conexao_Remota_Abre(TXT_IP_Remoto.Text, Erro)

            If Erro = True Then
                MsgBox("A conexão com o banco remoto falhou")
                LBL_STATUS.Visible = False
                Exit Sub
            End If

            ' The target table is emptied before any source row is read. If the copy fails
            ' partway, the target keeps only the rows inserted up to that point.
            BD_Log_Remoto.oConn.Execute("TRUNCATE TABLE tb_usuarios;")

            Rst.Open("SELECT * FROM tb_usuarios;", BD_Log.oConn)
            Do While Not Rst.EOF
                Sql_Log = "INSERT tb_usuarios SET"
                Sql_Log = Sql_Log + " USUARIO = '" & FSql_Texto(Rst.Fields("USUARIO").Value) & "'"
                Sql_Log = Sql_Log + ", TIPO = '" & FSql_Texto(Rst.Fields("TIPO").Value) & "'"
                Sql_Log = Sql_Log + ", SENHA = '" & FSql_Texto(Rst.Fields("SENHA").Value) & "'"
                ' Numeric columns are concatenated as they are, without quotes or FSql_Texto; only
                ' the text columns are escaped.
                Sql_Log = Sql_Log + ", LogOut = " & Rst.Fields("LogOut").Value
                Sql_Log = Sql_Log + ", ACESSO = '" & FSql_Texto(Rst.Fields("ACESSO").Value) & "';"

                BD_Log_Remoto.oConn.Execute(Sql_Log)

                Rst.MoveNext()
            Loop
            ' The same Recordset object is reopened for tb_acessos, so it has to be closed here
            ' first.
            Rst.Close()

            Campo = String.Empty

            BD_Log_Remoto.oConn.Execute("TRUNCATE TABLE tb_acessos;")

            Rst.Open("SELECT * FROM tb_acessos;", BD_Log.oConn)

            Do While Not Rst.EOF

                Sql_Log = "INSERT tb_acessos SET"
                Sql_Log = Sql_Log + " Int_0 = " & Rst.Fields("Int_0").Value
                Sql_Log = Sql_Log + ", Varchar_0 = '" & FSql_Texto(Rst.Fields("Varchar_0").Value) & "'"

                N_Coluna = 1

                ' Adds the pairs Int_1/Varchar_1 through Int_40/Varchar_40. Together with
                ' Int_0/Varchar_0 added above, each INSERT sets 41 pairs, which is 82 columns, all
                ' read by name from the source row.
                Do While (N_Coluna <= 40)
                    Campo = "Int_" & N_Coluna
                    Sql_Log = Sql_Log + ", " & Campo & " = " & Rst.Fields(Campo).Value
                    Campo = "Varchar_" & N_Coluna
                    Sql_Log = Sql_Log + ", " & Campo & " = '" & FSql_Texto(Rst.Fields(Campo).Value) & "'"

                    N_Coluna = N_Coluna + 1
                Loop

                Sql_Log = Sql_Log & ";"

                BD_Log_Remoto.oConn.Execute(Sql_Log)

                Rst.MoveNext()
            Loop

            MsgBox("Envio bem sucedido")

            ' Both connections are closed only on this success path. A failure jumps to the Catch
            ' block and leaves them open.
            Call BD_Log_Remoto.SFechar()

            Call BD_Log.SFechar()
        Catch ex As Exception

            ' The message is saved in Erro_Log and the user sees only a generic failure notice.
            Erro_Log = ex.Message
            MsgBox("Falha no envio")
        End Try

        LBL_STATUS.Visible = False

    End Sub

    Private Sub SRecebe()
        Dim Rst As New ADODB.Recordset
        Dim Erro As Boolean
        Dim N_Coluna As Integer
        Dim Campo As String
        Try

            LBL_STATUS.Visible = True

            If (MsgBox("Todas as tabelas de Log local serão substituídas pelas tabelas remotas, você quer continuar mesmo assim?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "ATENÇÃO!") = MsgBoxResult.No) Then
                LBL_STATUS.Visible = False
                Exit Sub
            End If

            Call SLog_Conex_Principal_Abre(False)

            If TXT_IP_Remoto.Text = C_Log.IP_Banco_Log Or TXT_IP_Remoto.Text = "0" Or TXT_IP_Remoto.Text = "" Then
                MsgBox("IP remoto inválido")
                LBL_STATUS.Visible = False
                Exit Sub
            End If

            Call SLog_Conexao_Remota_Abre(TXT_IP_Remoto.Text, Erro)

            If Erro = True Then
                MsgBox("A conexão com o banco remoto falhou")
                LBL_STATUS.Visible = False
                Exit Sub
            End If

            ' Mirror of SEnvia with the roles swapped: the local tables are emptied and refilled
            ' from the remote connection.
            BD_Log.oConn.Execute("TRUNCATE TABLE tb_usuarios;")

            Rst.Open("SELECT * FROM tb_usuarios;", BD_Log_Remoto.oConn)
            Do While Not Rst.EOF
                Sql_Log = "INSERT tb_usuarios SET"
                Sql_Log = Sql_Log + " USUARIO = '" & FSql_Texto(Rst.Fields("USUARIO").Value) & "'"
                Sql_Log = Sql_Log + ", TIPO = '" & FSql_Texto(Rst.Fields("TIPO").Value) & "'"
                Sql_Log = Sql_Log + ", SENHA = '" & FSql_Texto(Rst.Fields("SENHA").Value) & "'"
                Sql_Log = Sql_Log + ", LogOut = " & Rst.Fields("LogOut").Value
                Sql_Log = Sql_Log + ", ACESSO = '" & FSql_Texto(Rst.Fields("ACESSO").Value) & "';"

                BD_Log.oConn.Execute(Sql_Log)

                Rst.MoveNext()
            Loop
            Rst.Close()

            Campo = String.Empty

            BD_Log.oConn.Execute("TRUNCATE TABLE tb_acessos;")

            Rst.Open("SELECT * FROM tb_acessos;", BD_Log_Remoto.oConn)

            Do While Not Rst.EOF

                Sql_Log = "INSERT tb_acessos SET"
                Sql_Log = Sql_Log + " Int_0 = " & Rst.Fields("Int_0").Value
                Sql_Log = Sql_Log + ", Varchar_0 = '" & FSql_Texto(Rst.Fields("Varchar_0").Value) & "'"

                N_Coluna = 1

                ' Same 40-pair column loop as in SEnvia, here written into the local database.
                Do While (N_Coluna <= 40)
                    Campo = "Int_" & N_Coluna
                    Sql_Log = Sql_Log + ", " & Campo & " = " & Rst.Fields(Campo).Value
                    Campo = "Varchar_" & N_Coluna
                    Sql_Log = Sql_Log + ", " & Campo & " = '" & FSql_Texto(Rst.Fields(Campo).Value) & "'"

                    N_Coluna = N_Coluna + 1
                Loop

                Sql_Log = Sql_Log & ";"

                BD_Log.oConn.Execute(Sql_Log)
                Rst.MoveNext()
            Loop

            MsgBox("Recebidos com sucesso")

            Call BD_Log_Remoto.SFechar()

            Call BD_Log.SFechar()
        Catch ex As Exception

            Erro_Log = ex.Message
            MsgBox("Falha no Recebimento")
        End Try

        LBL_STATUS.Visible = False

    End Sub

    Private Sub BTN_Teclado_Click(sender As Object, e As EventArgs) Handles BTN_Teclado.Click

        ' Calls Show only while the keyboard form is hidden, so repeated clicks do not show it
        ' again.
        If My.Forms.FRM_Teclado.Visible = False Then
            My.Forms.FRM_Teclado.Show()
        End If
    End Sub


End Class

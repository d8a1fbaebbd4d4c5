''' <summary>
''' Shows a small information window that displays the running assembly's name and closes on any key
''' press, a mouse click on the form, or a click on Button1.
''' </summary>
Public Class Frm_Info
    Dim Sql As String
    Dim Erro As String


    Private Sub Frm_Info_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        Me.Close()

    End Sub

    Private Sub Frm_Info_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Takes the simple name of the assembly that contains this form's code, which is not
        ' necessarily the entry assembly that started the process.
        Lbl_Versao_Info.Text = System.Reflection.Assembly.GetExecutingAssembly.GetName.Name
    End Sub

    Private Sub Frm_Info_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Me.Close()

    End Sub
End Class

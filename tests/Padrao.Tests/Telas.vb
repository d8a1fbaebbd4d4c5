' Helpers for the screen tests: the designer fields are Friend to Padrao, so controls and menu items
' are found by name; Lorroza copies the lorroza tables a test changes and puts them back.
Public Module Telas
    Function Tela(Nome As String) As Form
        Application.DoEvents()
        Return Application.OpenForms(Nome)
    End Function

    Function Ctl(Of T As Control)(F As Form, Nome As String) As T
        Return CType(F.Controls.Find(Nome, True).Single(), T)
    End Function

    Function Item(F As Form, Nome As String) As ToolStripItem
        Dim Pilha As New Stack(Of Control)({F})
        Do While Pilha.Count > 0
            Dim C = Pilha.Pop()
            If TypeOf C Is ToolStrip Then
                Dim Achados = CType(C, ToolStrip).Items.Find(Nome, True)
                If Achados.Length > 0 Then Return Achados(0)
            End If
            For Each Filho As Control In C.Controls : Pilha.Push(Filho) : Next
        Loop
        Throw New ArgumentException(Nome)
    End Function

    ' Clicks a button or a menu item of the form, as the operator does.
    Sub Clica(F As Form, Nome As String)
        Dim Achados = F.Controls.Find(Nome, True)
        If Achados.Length > 0 Then CType(Achados(0), Button).PerformClick() Else Item(F, Nome).PerformClick()
        Application.DoEvents()
    End Sub

    ' FRM_Home of the Padrao program, shown; Clica(Home, "BTN_ED") runs its button.
    Function Home() As FRM_Home
        Dim H As New FRM_Home
        H.Show()
        Application.DoEvents()
        Return H
    End Function

    Sub Fecha_Tudo()
        For Each F In Application.OpenForms.Cast(Of Form).ToList()
            F.Close()
        Next
        Application.DoEvents()
    End Sub

    ' lorroza on 127.0.0.1; Guarda copies a table into padrao_copia, Dispose puts it back.
    Public Class Lorroza
        Implements IDisposable
        Public ReadOnly Bd As New C_MySql
        Private ReadOnly Guardadas As New List(Of String)

        Sub New(ParamArray Tabelas As String())
            Bd.SConectar("127.0.0.1", "lorroza")
            Bd.oConn.Execute("DROP DATABASE IF EXISTS padrao_copia")
            Bd.oConn.Execute("CREATE DATABASE padrao_copia")
            For Each T In Tabelas
                Bd.oConn.Execute("CREATE TABLE padrao_copia." & T & " AS SELECT * FROM lorroza." & T)
                Guardadas.Add(T)
            Next
        End Sub

        Function Valor(Sql As String) As Object
            Return Bd.oConn.Execute(Sql).Fields(0).Value
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            For Each T In Guardadas
                Bd.oConn.Execute("DELETE FROM lorroza." & T)
                Bd.oConn.Execute("INSERT INTO lorroza." & T & " SELECT * FROM padrao_copia." & T)
                Bd.oConn.Execute("ALTER TABLE lorroza." & T & " AUTO_INCREMENT = 1")
            Next
            Bd.oConn.Execute("DROP DATABASE IF EXISTS padrao_copia")
            Bd.SFechar()
        End Sub
    End Class
End Module

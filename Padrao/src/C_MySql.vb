' Wraps one ADODB connection to a MySQL server and runs queries over it, both for table
' maintenance and for filling Windows Forms controls. SConectar builds the ODBC connection string,
' closes any earlier connection through SFechar and opens a client-side connection in oConn. The
' repair routine and both loaders open their recordsets on that oConn, so it must already be open.
' Errors are caught and stored in Erro_My rather than raised, and only SConectar reports one back,
' through Falha.
Imports System.ServiceProcess
Imports ADODB

Public Class C_MySql
    Public oConn As ADODB.Connection
    ''' <summary>
    ''' Holds only the message of the last caught exception; each new error overwrites it.
    ''' </summary>
    Private Erro_My As String = ""
    Private Sql_My As String = ""

    Public Sub SConectar(ByVal IP As String, ByVal DataBase As String, Optional ByRef Falha As Boolean = False)
        Try
            ' Unlike SBD_Abre, an empty or "0" IP is not skipped here but mapped to localhost.
            If IP = "" Or IP = "0" Then IP = "localhost"
            Falha = False
            Dim Conexao As String
            If Environment.Is64BitOperatingSystem Then
                Conexao = "DRIVER=MySQL ODBC 5.1 Driver;SERVER=" & IP & ";UID=root;PWD=YOUR_PASSWORD;DATABASE=" & DataBase
            Else
                Conexao = "DRIVER=MySQL ODBC 3.51 Driver;SERVER=" & IP & ";UID=root;PWD=YOUR_PASSWORD;DATABASE=" & DataBase
            End If
            ' Closing first means a reconnect never leaves the earlier connection open; if Open
            ' then fails, oConn holds the new unopened object.
            SFechar()
            oConn = New ADODB.ConnectionClass
            With oConn
                .CursorLocation = CursorLocationEnum.adUseClient
                .ConnectionString = Conexao
                .Open()
            End With
        Catch ex As Exception
            Erro_My = ex.Message
            Falha = True
        End Try
    End Sub

    Public Sub SFechar()
        Try
            If Not IsNothing(oConn) Then
                ' State 0 is adStateClosed, so any other state triggers Close.
                If oConn.State > 0 Then oConn.Close()
                oConn = Nothing
            End If
        Catch ex As Exception
            Erro_My = ex.Message
        End Try
    End Sub

    Public Sub SRepara_Banco(ByVal Data_Base As String)
        Dim Rs As New ADODB.Recordset
        Try
            ' Nothing becomes an empty name, and doubling backslashes and single quotes keeps the
            ' name inside the quoted SQL literal.
            Dim Base_Segura As String = If(Data_Base, "").Replace("\", "\\").Replace("'", "''")
            Sql_My = "SELECT * FROM information_schema.tables WHERE table_schema = '" & Base_Segura & "'"
            Rs.Open(Sql_My, oConn)
            ' Each table of the schema is repaired and then optimized; the first failing statement
            ' stops the loop, so any remaining tables are skipped.
            While Not Rs.EOF
                Sql_My = "REPAIR TABLE " & Rs.Fields("TABLE_NAME").Value.ToString
                oConn.Execute(Sql_My)
                Sql_My = "OPTIMIZE TABLE " & Rs.Fields("TABLE_NAME").Value.ToString
                oConn.Execute(Sql_My)
                Rs.MoveNext()
            End While
        Catch ex As Exception
            Erro_My = ex.Message
        Finally
            If Rs.State > 0 Then Rs.Close()
        End Try
    End Sub

    Public Function FVerica_Banco_Ativo() As Boolean
        Dim windowsServices() As ServiceController
        Dim windowsService As ServiceController
        Try
            windowsServices = ServiceController.GetServices()
            For Each windowsService In windowsServices
                ' A service named MySQL, MySQL57 or MySQL80 counts as active only while Running; a
                ' stopped or absent service, or an error while listing services, gives False.
                If windowsService.ServiceName = "MySQL" And windowsService.Status() = ServiceControllerStatus.Running Then
                    Return True
                End If
                If windowsService.ServiceName = "MySQL57" And windowsService.Status() = ServiceControllerStatus.Running Then
                    Return True
                End If
                If windowsService.ServiceName = "MySQL80" And windowsService.Status() = ServiceControllerStatus.Running Then
                    Return True
                End If
            Next
            Return False
        Catch ex As Exception
            Erro_My = ex.Message
            Return False
        End Try
    End Function

    Public Sub SCarrega_List_View_Sql(ByVal Sql_Lv As String, ByVal ltv As System.Windows.Forms.ListView)
        Dim Rs As New ADODB.Recordset
        Try
            ' Clear removes the old columns as well as the old rows, so each call rebuilds the
            ' grid from the query's own field names.
            ltv.Clear()
            ltv.View = System.Windows.Forms.View.Details
            Rs.Open(Sql_Lv, oConn)
            For i = 0 To Rs.Fields.Count - 1
                ltv.Columns.Add(Rs.Fields(i).Name)
            Next i

            Dim Itens_Ltv As System.Windows.Forms.ListViewItem
            Dim Item_Ltv As String
            While Not Rs.EOF
                Itens_Ltv = New System.Windows.Forms.ListViewItem
                For i = 0 To Rs.Fields.Count - 1
                    ' A database NULL shows as an empty string; field 0 becomes the item text and
                    ' fields 1 onward become its subitems, in the same order as the columns added
                    ' above.
                    If IsDBNull(Rs.Fields(i).Value) Then Item_Ltv = "" Else Item_Ltv = Rs.Fields(i).Value.ToString
                    If i = 0 Then
                        Itens_Ltv.Text = Item_Ltv
                    Else
                        Itens_Ltv.SubItems.Add(Item_Ltv)
                    End If
                Next i
                ltv.Items.Add(Itens_Ltv)
                Rs.MoveNext()
            End While
        Catch ex As Exception
            Erro_My = ex.Message
        Finally
            If Rs.State > 0 Then Rs.Close()
        End Try
    End Sub
    Public Sub SCarrega_Combo_Sql(ByVal Sql_Cb As String, ByVal Campo As String, ByVal combo As System.Windows.Forms.ComboBox)
        Dim Rs As New ADODB.Recordset
        Try
            combo.Items.Clear()
            Rs.Open(Sql_Cb, oConn)
            While Not Rs.EOF
                ' Only the column named by Campo is added, as the raw field value rather than a
                ' string.
                combo.Items.Add(Rs.Fields(Campo).Value)
                Rs.MoveNext()
            End While
        Catch ex As Exception
            Erro_My = ex.Message
        Finally
            If Rs.State > 0 Then Rs.Close()
        End Try
    End Sub

End Class

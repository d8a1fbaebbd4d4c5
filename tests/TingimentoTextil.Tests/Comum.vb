Imports System.Reflection

' What the tests share: the main screen (FRM_Home's default instance on screen, the open one or a
' new one shown so its Load builds the run-time buttons, with its scan timers stopped so each test
' runs the scan and the refresh itself), FRM_PARTIDA filled from "Iniciar Ciclo", and Estado.
Friend Module Comum
    Function Tela_Principal() As Tingimento_Textil.FRM_Home
        Dim H = TryCast(Application.OpenForms("FRM_Home"), Tingimento_Textil.FRM_Home)
        If H Is Nothing Then
            H = New Tingimento_Textil.FRM_Home
            Global.Tingimento_Textil.My.MyProject.Forms.m_FRM_Home = H
            H.Show()
        End If
        Global.Tingimento_Textil.My.MyProject.Forms.m_FRM_Home = H
        H.Timer_PLC.Enabled = False
        H.Timer_Gerenciador.Enabled = False
        Do While PLC_Virtual.Executando : Threading.Thread.Sleep(50) : Loop
        Return H
    End Function

    ' Opens FRM_PARTIDA from "Iniciar Ciclo" with valid batch data; its BTN_Partida_Confirma starts it.
    Function Partida(Lote As String) As FRM_PARTIDA
        BTN_Fixo_Home(1).Visible = True
        BTN_Fixo_Home(1).PerformClick()
        Dim P = CType(Application.OpenForms("FRM_PARTIDA"), FRM_PARTIDA)
        P.Txt_Partida.Text = Lote
        P.Txt_Peso_Partida.Text = Config_Int(18)
        P.Txt_Rel_Banho.Text = Config_Int(20)
        P.Txt_Primeira_Absorcao_Partida.Text = "1"
        P.Txt_Demais_Absorcao_Partida.Text = "1"
        P.Txt_RPM_Bomba.Text = Config_Int(10)
        P.Txt_Mpm_Molinelo.Text = Config_Int(25)
        Return P
    End Function

    ' Opens the history viewer from the menu and picks the batch with a double click, as the operator.
    Function Historico_Da_Partida(H As Tingimento_Textil.FRM_Home, Lote As String) As FRM_Historico
        H.TOOL_HISTORICO.PerformClick()
        Application.DoEvents()
        Dim F = Global.Tingimento_Textil.My.MyProject.Forms.FRM_Historico
        F.TOOL_Seleciona_Partida.PerformClick()
        F.LTV_Seleciona.Items.Cast(Of ListViewItem).Single(Function(x) x.Text = Lote).Selected = True
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(F.LTV_Seleciona, {EventArgs.Empty})
        Return F
    End Function
End Module

' Keeps the public fields of PUBLICA, IHM, RETENTIVOS, the panels, the intervention, tb_ciclo's and the fill's, the
' modules' fields and arrays (configuration and alarms among them) and the rows of tbretentivos and
' tb_manut that the scan writes; Dispose puts them back, arrays in place so every holder sees them.
' The trial (RETENTIVOS.Versao_Tryal, Horas_Tryal, tbretentivos.Int_38) is the program's and stays.
Friend Class Estado
    Implements IDisposable
    Private ReadOnly Campos As New List(Of Tuple(Of Object, FieldInfo, Object))
    Private ReadOnly Vetores As New List(Of Tuple(Of Array, Array))
    Private Shared ReadOnly Teste As String() = {"Versao_Tryal", "Horas_Tryal"}

    Sub New()
        For Each O In New Object() {PUBLICA, IHM, RETENTIVOS, Paineis_De_Avisos, Intervencao, Status_Ciclo, Enche_Maquina}
            For Each C In O.GetType().GetFields(BindingFlags.Public Or BindingFlags.Instance)
                If Not Teste.Contains(C.Name) Then Guarda(O, C)
            Next
        Next
        For Each M In {GetType(Modulo_Principal), GetType(Modulo_Alarmes), GetType(Modulo_Config)}
            For Each C In M.GetFields(BindingFlags.Public Or BindingFlags.Static)
                If C.FieldType.IsArray OrElse C.FieldType.IsValueType OrElse C.FieldType Is GetType(String) Then Guarda(Nothing, C)
            Next
        Next
        SConexao_BD_Tint_Abre()
        BD_Tint.oConn.Execute("DROP TABLE IF EXISTS tint.copia_ret, lorroza.copia_manut")
        BD_Tint.oConn.Execute("CREATE TABLE tint.copia_ret AS SELECT * FROM tint.tbretentivos")
        BD_Tint.oConn.Execute("CREATE TABLE lorroza.copia_manut AS SELECT * FROM lorroza.tb_manut")
    End Sub

    Private Sub Guarda(O As Object, C As FieldInfo)
        Dim V = C.GetValue(O)
        If TypeOf V Is Array Then Vetores.Add(Tuple.Create(CType(V, Array), CType(CType(V, Array).Clone(), Array)))
        Campos.Add(Tuple.Create(O, C, V))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each C In Campos
            If Not (C.Item2.IsInitOnly Or C.Item2.IsLiteral) Then C.Item2.SetValue(C.Item1, C.Item3)
        Next
        For Each V In Vetores
            Array.Copy(V.Item2, V.Item1, V.Item1.Length)
        Next
        BD_Tint.oConn.Execute("SET SESSION group_concat_max_len = 100000")
        Dim Colunas = BD_Tint.oConn.Execute("SELECT GROUP_CONCAT(CONCAT('r.', COLUMN_NAME, ' = c.', COLUMN_NAME)) FROM information_schema.COLUMNS" &
            " WHERE TABLE_SCHEMA = 'tint' AND TABLE_NAME = 'tbretentivos' AND COLUMN_NAME NOT IN ('ID', 'Int_38')").Fields(0).Value
        BD_Tint.oConn.Execute("UPDATE tint.tbretentivos r JOIN tint.copia_ret c ON r.ID = c.ID SET " & Colunas)
        BD_Tint.oConn.Execute("DELETE FROM lorroza.tb_manut")
        BD_Tint.oConn.Execute("INSERT INTO lorroza.tb_manut SELECT * FROM lorroza.copia_manut")
        BD_Tint.oConn.Execute("DROP TABLE tint.copia_ret, lorroza.copia_manut")
    End Sub
End Class

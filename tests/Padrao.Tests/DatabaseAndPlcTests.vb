' C_MySql and FUN_NMax against MariaDB on 127.0.0.1 (scratch database padrao_test, dropped after each
' test); C_M218_238_258_241 against the PLC stand-in on 127.0.0.1:502 (scripts/plc.sh start).
Public Class DatabaseTests
    Implements IDisposable

    ''' <summary>
    ''' The admin connection creates and drops the scratch database and inserts test rows. Each test
    ''' opens its own C_MySql for the calls under test.
    ''' </summary>
    Private ReadOnly Admin As New C_MySql

    Sub New()
        Admin.SConectar("127.0.0.1", "mysql")
        ' Dropping first means a database left behind by an interrupted run doesn't make CREATE
        ' DATABASE fail.
        Admin.oConn.Execute("DROP DATABASE IF EXISTS padrao_test")
        Admin.oConn.Execute("CREATE DATABASE padrao_test")
        Admin.oConn.Execute("CREATE TABLE padrao_test.tb_teste (ID INT, Nome VARCHAR(20))")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Admin.oConn.Execute("DROP DATABASE IF EXISTS padrao_test")
        Admin.SFechar()
    End Sub

    ' Inserts one row on the admin connection, not on the connection under test.
    Private Sub Insere(ID As Integer, Nome As String)
        Dim Cmd As New ADODB.Command With {.ActiveConnection = Admin.oConn, .CommandText = "INSERT INTO padrao_test.tb_teste VALUES (?, ?)"}
        Cmd.Parameters.Append(Cmd.CreateParameter("ID", ADODB.DataTypeEnum.adInteger, ADODB.ParameterDirectionEnum.adParamInput, 4, ID))
        ' A Nothing name becomes DBNull.Value, so the row stores SQL NULL. CObj gives both
        ' branches of If the type Object.
        Cmd.Parameters.Append(Cmd.CreateParameter("Nome", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, 20, If(Nome, CObj(DBNull.Value))))
        Cmd.Execute()
    End Sub

    <Fact>
    Sub MySql_conecta_e_carrega_combo_e_lista()
        Insere(1, "Azul")
        Insere(2, Nothing)
        ' Falha starts True, so the following assertion shows that SConectar cleared it on
        ' success.
        Dim Bd As New C_MySql, Falha As Boolean = True
        Bd.SConectar("127.0.0.1", "padrao_test", Falha)
        Assert.False(Falha)

        Dim Combo As New ComboBox
        ' "velho" is added beforehand and row 7 is inserted after the connection opened. Expecting
        ' exactly Azul and Verde shows that the combo is cleared, that NULL names are filtered out
        ' and that rows written by the other connection are visible.
        Combo.Items.Add("velho")
        Insere(7, "Verde")
        Bd.SCarrega_Combo_Sql("SELECT Nome FROM tb_teste WHERE Nome IS NOT NULL ORDER BY ID", "Nome", Combo)
        Assert.Equal({"Azul", "Verde"}, Combo.Items.Cast(Of Object).Select(Function(o) o.ToString()))

        Dim Lista As New ListView
        Lista.Columns.Add("velha")
        ' The old column "velha" is expected to be replaced by the query's own column names. Row
        ' 2's NULL name is expected as an empty subitem.
        Bd.SCarrega_List_View_Sql("SELECT ID, Nome FROM tb_teste ORDER BY ID", Lista)
        Assert.Equal({"ID", "Nome"}, Lista.Columns.Cast(Of ColumnHeader).Select(Function(c) c.Text))
        Assert.Equal({"1|Azul", "2|", "7|Verde"}, Lista.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & "|" & i.SubItems(1).Text))
        Bd.SFechar()
    End Sub

    <Fact>
    Sub MySql_falha_ao_conectar_e_nao_carrega()
        ' Falha defaults to False here, so the True assertion shows the failure is reported.
        Dim Bd As New C_MySql, Falha As Boolean
        Bd.SConectar("127.0.0.1", "padrao_test_nao_existe", Falha)
        Assert.True(Falha)
        Dim Combo As New ComboBox
        ' After a failed connection, loading is expected to leave the combo empty rather than
        ' throw.
        Bd.SCarrega_Combo_Sql("SELECT 1 AS Um", "Um", Combo)
        Assert.Empty(Combo.Items)

        ' The same instance is expected to connect normally after a failure.
        Bd.SConectar("127.0.0.1", "padrao_test", Falha)
        Assert.False(Falha)
        Bd.SFechar()
    End Sub

    <Fact>
    Sub NMax_da_o_maior_e_zero_em_tabela_vazia()
        Dim Bd As New C_MySql
        Bd.SConectar("127.0.0.1", "padrao_test")
        ' An empty table is expected to give 0. The rows are then inserted out of order (3, 9, 5),
        ' so 9 shows the maximum is returned, not the last row.
        Assert.Equal(0, New FUN_NMax().FNMax("tb_teste", "ID", Bd.oConn))
        Insere(3, "a")
        Insere(9, "b")
        Insere(5, "c")
        Assert.Equal(9, New FUN_NMax().FNMax("tb_teste", "ID", Bd.oConn))
        Bd.SFechar()
    End Sub
End Class

Public Class PlcTests
    Implements IDisposable

    ' Plays the sensors and reads the outputs, as scripts/plc.sh set does.
    Private ReadOnly Plc As New WSMBT.WSMBTControl
    ''' <summary>
    ''' ToArray copies the Shared maps at construction, so Dispose can put back the originals after
    ''' a test overwrites them.
    ''' </summary>
    Private ReadOnly ED_PRG_Antes As Integer() = C_E_Digitais.ED_PRG.ToArray()
    Private ReadOnly EA_PRG_Antes As Integer() = C_E_Analog.EA_PRG.ToArray()

    Sub New()
        ' Asserting the connection in the constructor makes every test fail at once if nothing
        ' answers on port 502.
        Assert.Equal(WSMBT.Result.SUCCESS, Plc.Connect("127.0.0.1", 502))
        C_PLC_Driver.PLC_IP = "127.0.0.1"
    End Sub

    ' Puts back the Shared arrays and the registers (309 stays 1, as the stand-in starts).
    Public Sub Dispose() Implements IDisposable.Dispose
        C_E_Digitais.ED_PRG = ED_PRG_Antes
        C_E_Analog.EA_PRG = EA_PRG_Antes
        Array.Clear(C_E_Digitais.ED_PLC, 0, 201) : Array.Clear(C_E_Digitais.ED_PROJETO, 0, 201)
        Array.Clear(C_E_Analog.EA_PLC, 0, 101) : Array.Clear(C_E_Analog.EA_PROJETO, 0, 101)
        Array.Clear(C_S_Digitais.SD_PLC, 0, 201)
        Array.Clear(C_S_Analog.SA_PLC, 0, 101)
        C_PLC_Driver.Vigia_Com = 0
        C_PLC_Driver.Conta_Litros_Reset = 0
        Dim Zeros(99) As Short
        Zeros(9) = 1
        ' The same buffer is reused for both blocks: index 9 is 1 for registers 300-399 and 0 for
        ' the outputs 500-549.
        Plc.WriteMultipleRegisters(1, 300, 100, Zeros)
        Zeros(9) = 0
        Plc.WriteMultipleRegisters(1, 500, 50, Zeros)
    End Sub

    <Fact>
    Sub M218_le_registradores_300_399()
        Dim Regs(23) As Short
        ' 40000 doesn't fit in a Short, so it is written as 40000 - 65536 = -25536. The test
        ' expects SLeitura to read it back as unsigned 40000.
        Regs(0) = -25536   ' 40000 as the PLC sends it
        ' From register 302 on, each word carries 16 digital inputs. 302 = 5 sets bits 0 and 2;
        ' 303 = -32768 is bit 15, that is input 16 + 15 = 31; 304 = 2 is bit 1, that is input 33.
        Regs(2) = 5        ' ED 0 and 2
        Regs(3) = -32768   ' ED 31
        Regs(4) = 2        ' ED 33
        Regs(9) = 1
        ' Registers 312 to 323 carry analog inputs 0 to 11.
        Regs(12) = 1234    ' EA 0
        Regs(23) = 4321    ' EA 11
        Assert.Equal(WSMBT.Result.SUCCESS, Plc.WriteMultipleRegisters(1, 300, 24, Regs))
        ' Identity maps make each ED_PROJETO and EA_PROJETO index equal the PLC input number, so
        ' the expected indices follow directly from the registers.
        For i = 0 To 200 : C_E_Digitais.ED_PRG(i) = i : Next
        For i = 0 To 100 : C_E_Analog.EA_PRG(i) = i : Next

        Dim M218 As New C_M218_238_258_241
        M218.SLeitura()

        Assert.Equal(40000, C_M218_238_258_241.LEITURA_Conta_Litros_Valor)
        Assert.Equal(5, M218.LEITURA_Entradas_Digitais_1)
        Assert.Equal(2, M218.LEITURA_Entradas_Digitais_Modulo_1)
        Assert.Equal({0, 2, 31, 33}, Enumerable.Range(0, 201).Where(Function(i) C_E_Digitais.ED_PROJETO(i)))
        Assert.Equal(1234, C_E_Analog.EA_PROJETO(0))
        Assert.Equal(4321, C_E_Analog.EA_PROJETO(11))
    End Sub

    <Fact>
    Sub M218_escreve_saidas_em_500_549()
        ' Filling the outputs with 7 first means any register SEscrita didn't write would still
        ' show 7, so the all-zero remainder of Esperado proves that all 50 are written.
        Dim Antes = Enumerable.Repeat(CShort(7), 50).ToArray()
        Plc.WriteMultipleRegisters(1, 500, 50, Antes)
        C_S_Digitais.SD_PLC(0) = 1
        C_S_Digitais.SD_PLC(15) = 1
        C_S_Digitais.SD_PLC(16) = 1
        C_S_Digitais.SD_PLC(100) = 1
        C_S_Digitais.SD_PLC(102) = 1
        C_S_Digitais.SD_PLC(119) = 1
        C_S_Analog.SA_PLC(0) = 1500
        C_S_Analog.SA_PLC(9) = 900
        C_PLC_Driver.Vigia_Com = 3
        C_PLC_Driver.Conta_Litros_Reset = 1

        Dim M218 As New C_M218_238_258_241
        M218.SEscrita()

        Dim Lido(49) As Short
        Assert.Equal(WSMBT.Result.SUCCESS, Plc.ReadHoldingRegisters(1, 500, 50, Lido))
        Dim Esperado(49) As Short
        ' SD 0 and 15 give 1 + 32768 = 32769, which wraps to -32767 as a Short. SD 16 starts
        ' register 501 at bit 0.
        Esperado(0) = -32767   ' bits 0 and 15 (32769)
        Esperado(1) = 1
        ' SA 0 lands in register 506 and SA 9 in 539. Vigia_Com and Conta_Litros_Reset land in 512
        ' and 513.
        Esperado(6) = 1500
        Esperado(12) = 3
        Esperado(13) = 1
        ' SD 100 and 102 are expected as 5 (bits 0 and 2) in register 514, and SD 119 as 8 (bit 3)
        ' in register 516.
        Esperado(14) = 5
        Esperado(16) = 8
        Esperado(39) = 900
        Assert.Equal(Esperado, Lido)
    End Sub
End Class

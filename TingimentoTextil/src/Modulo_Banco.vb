''' <summary>
''' Gathers database and table names and one shared Padrao.C_MySql object per database, together
''' with routines that make each connection usable before queries run. Each opening routine creates
''' its object if missing, reconnects when oConn is missing or closed, and stores any exception in
''' Erro rather than raising it. Callers therefore get no error and must check the connection
''' themselves. FExecuta sends parameterized SQL on any ADO connection and returns the resulting
''' Recordset.
''' </summary>
Module Modulo_Banco


    'Nome dos Bancos
    Public Const Nome_BD_CDS As String = "supervisorio_textil_v32"
    Public Const Nome_BD_Bridador As String = "tingimento_textil_v3"
    Public Const Nome_BD_Tint As String = "tint"
    Public Const Nome_BD_Tint_Hist As String = "tint_hist"
    Public Const Nome_BD_Tint_Sup As String = "tint_sup"
    Public Const Nome_BD_Config As String = "lorroza"
    ''' <summary>
    ''' Config, Hist, Tint and Bridador connect to this host. CDS and Tint_Sup connect to
    ''' Config_Varchar(3).
    ''' </summary>
    Public Const IP_BANCO As String = "localhost"

    'Objetos de conexão
    Public BD_CDS As New Padrao.C_MySql
    Public BD_Bridador As New Padrao.C_MySql
    Public BD_Tint As New Padrao.C_MySql
    Public BD_Tint_Hist As New Padrao.C_MySql
    Public BD_GEF As New Padrao.C_MySql
    Public BD_Tint_Sup As New Padrao.C_MySql
    Public BD_Config As New Padrao.C_MySql

    'Nome das tabelas
    Public Const TABELA_Cozinha As String = "tbcozinha"
    Public Const TABELA_gef As String = "tbgef"
    ''' <summary>
    ''' TABELA_Convidados and TABELA_Bridador both name tbconvidados.
    ''' </summary>
    Public Const TABELA_Convidados As String = "tbconvidados" 'Clientes
    Public Const TABELA_Historico As String = "tbhistorico"
    Public Const TABELA_Bridador As String = "tbconvidados"
    Public Const TABELA_Operacoes As String = "tboperacoes"
    Public Const TABELA_PRG_Carregado As String = "tbplc_programa"
    Public Const TABELA_Programas As String = "tbprogramas"
    Public Const TABELA_PRG_Temporaria As String = "tbprograma_temporaria"
    Public Const TABELA_Retentivos As String = "tbretentivos"
    Public Const TABELA_xy As String = "tbxy_frm_home"
    Public Const TABELA_Curvas As String = "tb_curvas"
    Public Const TABELA_Ciclo As String = "tb_ciclo"
    Public Const TABELA_Cofigura As String = "tb_config"

    'Objetos diversos
    Private Sql As String
    ''' <summary>
    ''' Holds the message of the last exception caught by an opening routine. Callers get no other
    ''' sign of failure.
    ''' </summary>
    Private Erro As String

    ''' <summary>
    ''' Works through three checks in order: missing object, missing oConn, closed oConn. Each check
    ''' that applies connects again, so a single call may connect more than once.
    ''' </summary>
    Public Sub SBD_Config_Abre()
        Try
            'Conexão ao Banco de Config
            If IsNothing(BD_Config) Then
                BD_Config = New Padrao.C_MySql
                BD_Config.SConectar(IP_BANCO, Nome_BD_Config, False)
            End If

            ' A missing oConn replaces the whole C_MySql object before connecting.
            If IsNothing(BD_Config.oConn) Then
                BD_Config = New Padrao.C_MySql
                BD_Config.SConectar(IP_BANCO, Nome_BD_Config, False)
            End If

            ' State 0 is ADO's closed state. If oConn is still Nothing here, reading State throws,
            ' and the exception ends up in Erro.
            If BD_Config.oConn.State = 0 Then
                BD_Config.SConectar(IP_BANCO, Nome_BD_Config, False)
            End If

        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same three checks as SBD_Config_Abre to BD_Tint_Hist and the tint_hist database.
    ''' </summary>
    Public Sub SBD_Hist_Abre()
        Try
            'Conexão ao Banco de Historico
            If IsNothing(BD_Tint_Hist) Then
                BD_Tint_Hist = New Padrao.C_MySql
                BD_Tint_Hist.SConectar(IP_BANCO, Nome_BD_Tint_Hist, False)
            End If
            If IsNothing(BD_Tint_Hist.oConn) Then
                BD_Tint_Hist = New Padrao.C_MySql
                BD_Tint_Hist.SConectar(IP_BANCO, Nome_BD_Tint_Hist, False)
            End If
            If BD_Tint_Hist.oConn.State = 0 Then
                BD_Tint_Hist.SConectar(IP_BANCO, Nome_BD_Tint_Hist, False)
            End If
            '-----------------------------------------
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same checks to BD_Tint, whose oConn C_Tabela_Operacoes uses for every query.
    ''' </summary>
    Public Sub SConexao_BD_Tint_Abre()
        Try
            'Conexão ao Banco de tingimento
            If IsNothing(BD_Tint) Then
                BD_Tint = New Padrao.C_MySql
                BD_Tint.SConectar(IP_BANCO, Nome_BD_Tint, False)
            End If
            If IsNothing(BD_Tint.oConn) Then
                BD_Tint = New Padrao.C_MySql
                BD_Tint.SConectar(IP_BANCO, Nome_BD_Tint, False)
            End If
            If BD_Tint.oConn.State = 0 Then
                BD_Tint.SConectar(IP_BANCO, Nome_BD_Tint, False)
            End If
            '-----------------------------------------
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub


    Public Sub SConexao_BD_Bridador_Abre()
        Try
            'Conexão ao Banco DE DADOS
            If IsNothing(BD_Bridador) Then
                BD_Bridador = New Padrao.C_MySql
                BD_Bridador.SConectar(IP_BANCO, Nome_BD_Bridador, False)
            End If
            ' Unlike the Config, Hist and Tint routines, a missing oConn here reconnects the
            ' existing object instead of creating a new one.
            If IsNothing(BD_Bridador.oConn) Then
                BD_Bridador.SConectar(IP_BANCO, Nome_BD_Bridador, False)
            End If
            If BD_Bridador.oConn.State = 0 Then
                BD_Bridador.SConectar(IP_BANCO, Nome_BD_Bridador, False)
            End If
            '-----------------------------------------
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Follows the Bridador routine's pattern, but the host is read from Config_Varchar(3) on every
    ''' connect, so that entry must be filled before this runs.
    ''' </summary>
    Public Sub SConexao_BD_CDS_Abre()
        Try
            'Conexão ao Banco DE DADOS
            If IsNothing(BD_CDS) Then
                BD_CDS = New Padrao.C_MySql
                BD_CDS.SConectar(Config_Varchar(3), Nome_BD_CDS, False)
            End If
            If IsNothing(BD_CDS.oConn) Then
                BD_CDS.SConectar(Config_Varchar(3), Nome_BD_CDS, False)
            End If
            If BD_CDS.oConn.State = 0 Then
                BD_CDS.SConectar(Config_Varchar(3), Nome_BD_CDS, False)
            End If
            '-----------------------------------------
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    Public Sub SConexao_BD_Tint_Sup_Abre()
        Try
            'Conexão ao Banco DE DADOS
            If IsNothing(BD_Tint_Sup) Then
                BD_Tint_Sup = New Padrao.C_MySql
                BD_Tint_Sup.SConectar(Config_Varchar(3), Nome_BD_Tint_Sup, False)
            End If
            If IsNothing(BD_Tint_Sup.oConn) Then
                ' The same reuse of the existing object as in Bridador applies here.
                BD_Tint_Sup.SConectar(Config_Varchar(3), Nome_BD_Tint_Sup, False)
            End If
            If BD_Tint_Sup.oConn.State = 0 Then
                BD_Tint_Sup.SConectar(Config_Varchar(3), Nome_BD_Tint_Sup, False)
            End If
            '-----------------------------------------
        Catch ex As Exception
            Erro = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs Texto on Conexao with Valores in place of its "?" marks, in order.
    ''' </summary>
    Public Function FExecuta(ByVal Conexao As ADODB.Connection, ByVal Texto As String, ByVal ParamArray Valores() As Object) As ADODB.Recordset
        ' Builds one unnamed, positional parameter per value. A String becomes adVarChar and any
        ' other type, Date or Double included, becomes adInteger. The size is the text length, at
        ' least 1: "ABC" gives 3, an empty string or Nothing gives 1, and 42 gives 2. With no
        ' values the text runs without parameters, and errors are not caught here.
        Dim Cmd As New ADODB.Command
        Cmd.ActiveConnection = Conexao
        Cmd.CommandText = Texto
        For Each Valor As Object In Valores
            Cmd.Parameters.Append(Cmd.CreateParameter("", If(TypeOf Valor Is String, ADODB.DataTypeEnum.adVarChar, ADODB.DataTypeEnum.adInteger), ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(Valor & "")), Valor))
        Next
        ' Returns whatever Execute yields, so callers of row-returning queries read and close that
        ' Recordset.
        Return Cmd.Execute()
    End Function

End Module

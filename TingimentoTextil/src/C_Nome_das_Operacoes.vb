' Declares a partial class's public Boolean flag and private string fields, importing ADODB.
Imports ADODB
Partial Public Class C_Nome_das_Operacoes

    Public Pode_Salvar_Op As Boolean

    Dim Sql As String

    Dim Erro As String

End Class

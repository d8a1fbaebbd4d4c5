Public Class StartTests
    <Fact>
    Public Sub Configuracao_carregada()
        SBD_Config_Abre()
        STraz_Config_Do_Padrao()
        Assert.Equal("127.0.0.1", Config_Varchar(1))
    End Sub
End Class

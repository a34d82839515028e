Public Class ConfigDatTests
    Implements IClassFixture(Of ConfigDat)

    <Fact>
    Public Sub ConfigServico_DaUrlDoServicoPorUfAmbienteModelo()
        Dim cfg = ConfigServWeb.ConfigServico("PA", "2", "65", TipoServico.NfeStatusServico)
        Assert.Equal("http://127.0.0.1:5080/ws/NFeStatusServico4.asmx", cfg.Url)
        Assert.Equal("15", cfg.CodUF)
        Assert.Equal("NFeStatusServico4", cfg.NomeClasse)
        Assert.Null(ConfigServWeb.ConfigServico("PA", "2", "65", TipoServico.NFeDistribuicaoDFe))
    End Sub
End Class

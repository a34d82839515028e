Imports System.Data

''' <summary>
''' Through IClassFixture, xUnit builds one ConfigDat for all tests of the class, so Config.dat is
''' recreated once and then shared.
''' </summary>
Public Class ConfigDatTests
    Implements IClassFixture(Of ConfigDat)

    <Fact>
    Public Sub ConfigServico_DaUrlDoServicoPorUfAmbienteModelo()
        ' The expected values come from Config.sql for state PA, environment 2 and model 65.
        Dim cfg = ConfigServWeb.ConfigServico("PA", "2", "65", TipoServico.NfeStatusServico)
        Assert.Equal("http://127.0.0.1:5080/ws/NFeStatusServico4.asmx", cfg.Url)
        Assert.Equal("15", cfg.CodUF)
        Assert.Equal("NFeStatusServico4", cfg.NomeClasse)
        ' A service with no row for that state, environment and model gives Nothing rather than an
        ' exception.
        Assert.Null(ConfigServWeb.ConfigServico("PA", "2", "65", TipoServico.NFeDistribuicaoDFe))
    End Sub

    <Fact>
    Public Sub ExecuteListCommand_ComTransacaoNadaFicaQuandoUmComandoFalha()
        ' The second command fails. With the transaction flag True, the first insert must be
        ' rolled back, which the count of 0 checks.
        Dim comandos As New List(Of IDbCommand) From {
            DAL.ObjectCommand("Insert Into UFs (UF, CodUF, SefazAut) Values ('XX', '99', 'SVRS')"),
            DAL.ObjectCommand("Insert Into TabelaInexistente Values (1)")}
        Assert.ThrowsAny(Of Exception)(Function() DAL.ExecuteListCommand(comandos, True))
        Assert.Equal(0L, CLng(DAL.ExecuteScalar(DAL.ObjectCommand("Select Count(*) From UFs Where UF = 'XX'"))))
    End Sub

    <Fact>
    Public Sub ListTEFind_IgnoramColunaSemPropriedade()
        ' The Extra column has no matching property on WSUrls. ListT and Find must skip it rather
        ' than fail.
        Dim sql = "Select UF, CodUF, 'x' As Extra From UFs Where UF = 'PA'"
        Assert.Equal("15", DataCommand.ListT(Of WSUrls)(DAL.ObjectCommand(sql)).Single().CodUF)
        Assert.Equal("15", DataCommand.Find(Of WSUrls)(DAL.ObjectCommand(sql)).CodUF)
    End Sub

    <Fact>
    Public Sub InicializaURL_CodigoDoMTEEventoDoPREmHomologacao()
        Assert.Equal("51", WsAmbientesSefaz.InicializaURL("MT", "PRODUCAO", "", "").CodigoUF)
        Assert.StartsWith("https://homologacao.", WsAmbientesSefaz.InicializaURL("PR", "HOMOLOGACAO", "", "").UrlNfeRecepcaoEvento)
    End Sub

    <Fact>
    Public Sub InicializaURL_PEEmHomologacaoNaSefazDePE()
        ' Both authorisation and events for PE in homologation point to the same host.
        Dim urls = WsAmbientesSefaz.InicializaURL("PE", "HOMOLOGACAO", "", "")
        Assert.Equal("nfehomolog.sefaz.pe.gov.br", New Uri(urls.UrlNfeAutorizacao).Host)
        Assert.Equal("nfehomolog.sefaz.pe.gov.br", New Uri(urls.UrlNfeRecepcaoEvento).Host)
    End Sub
End Class

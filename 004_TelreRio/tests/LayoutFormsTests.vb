Imports System.Data.SqlClient
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading

' FrmConfigNFe (menu CONFIGURAÇÕES) and TabProdutosTributacao (menu Prod. Substituição) opened from
' the PDV of TelreRio started through its own entry point (ProgramaCaixa of TillTests.vb). Needs the
' SQL Server stand-in, the test certificate of stubs/certs.sh and a display (xvfb-run).
Public Class LayoutFormsTests

    Private Shared Function Configuracoes(pdv As Form) As Form
        Menu(pdv, "CONFIGURAÇÕESToolStripMenuItem")
        Dim cfg = Janela(Function(f) TypeOf f Is FrmConfigNFe Or f.GetType().Name = "MessageBoxForm")
        If Not TypeOf cfg Is FrmConfigNFe Then Assert.Fail(If(cfg Is Nothing, "FrmConfigNFe did not open", TextoDaMensagem(cfg)))
        Return cfg
    End Function

    <Fact>
    Public Sub FrmConfigNFe_MostraESalvaConfiguracoes_ProgramaLeONovoValor()
        Dim ambiente = CStr(Ajustes()("AmbienteNFCe")), linhas = CStr(Ajustes()("EspacoLinas"))
        Dim novo = If(ambiente = "2", "1", "2")
        Dim login As Form = Nothing, programa As Thread = Nothing
        Try
            Dim pdv = Abrir(login, programa, "GERENTE1")
            Dim cfg = Configuracoes(pdv)
            cfg.Invoke(Sub()
                           Assert.Equal(ambiente, Controle(Of ComboBox)(cfg, "ComboBoxAmbiente").Text)
                           Assert.Equal(linhas, Controle(Of TextBox)(cfg, "TextBox1Linhas").Text)
                           Assert.Equal(CStr(Ajustes()("FimDoc")), Controle(Of TextBox)(cfg, "TextBoxFimDoc").Text)
                           Controle(Of ComboBox)(cfg, "ComboBoxAmbiente").Text = novo
                           Controle(Of TextBox)(cfg, "TextBox1Linhas").Text = "14"
                       End Sub)
            cfg.BeginInvoke(Sub() Controle(Of Button)(cfg, "ButtonSalvar").PerformClick())
            Dim caixa = Mensagem()
            Assert.Equal("Configuração Salva!", TextoDaMensagem(caixa))
            Responder(caixa, DialogResult.OK)
            Assert.True(Ate(Function() cfg.IsDisposed))

            ' Saved, read by the program, and shown again when the screen reopens.
            Assert.Equal(novo, CStr(Ajustes()("AmbienteNFCe")))
            Assert.Equal("14", CStr(Ajustes()("EspacoLinas")))
            cfg = Configuracoes(pdv)
            Assert.Equal(novo, CStr(cfg.Invoke(Function() Controle(Of ComboBox)(cfg, "ComboBoxAmbiente").Text)))
        Finally
            Ajustes()("AmbienteNFCe") = ambiente
            Ajustes()("EspacoLinas") = linhas
            Ajustes().Save()
            If programa IsNot Nothing Then Fechar(login, programa)
        End Try
    End Sub

    Private Shared Function Tem(coluna As String) As Boolean
        Try
            Sql("SELECT COUNT(" & coluna & ") FROM TAB_VENDA")
            Return True
        Catch ex As SqlException
            Return False
        End Try
    End Function

    <Fact>
    Public Sub FrmConfigNFe_ListaCertificadosEAtualizaAsTabelas()
        Dim login As Form = Nothing, programa As Thread = Nothing
        Try
            Dim pdv = Abrir(login, programa, "GERENTE1")
            Dim cfg = Configuracoes(pdv)
            ' A database made before the column (that the PDV's sale, waiting behind the dialog, writes).
            Sql("ALTER TABLE TAB_VENDA DROP COLUMN ComplVenda")
            Dim titulares = CType(cfg.Invoke(Function() Controle(Of ComboBox)(cfg, "ComboBoxCertificado").Items.Cast(Of X509Certificate2)().
                                                  Where(Function(c) c.HasPrivateKey).Select(Function(c) c.Subject).ToArray()), String())
            Assert.Contains(titulares, Function(c) c.Contains("EMPRESA TESTE LTDA"))
            Clicar(cfg, "Button1")
            Assert.True(Tem("ComplVenda"), "AlterarTabela did not add TAB_VENDA.ComplVenda")
        Finally
            If Not Tem("ComplVenda") Then Sql("ALTER TABLE TAB_VENDA ADD ComplVenda VARCHAR(500) NULL")
            If programa IsNot Nothing Then Fechar(login, programa)
        End Try
    End Sub

    ' Atualizar Tributação starts the form's timer: each tick corrects the current product (Atualiza) and
    ' moves the stock grid to the next one, so that every listed product gets the substitution.
    <Fact>
    Public Sub TabProdutosTributacao_DaSubstituicaoAosProdutosDaLista()
        Dim lote = Marca()
        Sql("INSERT INTO TAB_PRODUTOS_SUBST (CodigoPS, DescricaoPS, NCMST) VALUES (1, @p0, '22030000')", "CERVEJA " & lote & " LATA 350ML")
        Sql("INSERT INTO TAB_PRODUTOS_SUBST (CodigoPS, DescricaoPS, NCMST) VALUES (2, @p0, '22021000')", "REFRIGERANTE " & lote & " PET 2L")
        For Each produto In {"CERVEJA", "ARROZ", "REFRIGERANTE"}
            Sql("INSERT INTO TAB_ESTOQUE (ProdutoEstoque, SituacaoTrbEstoque, CFOPSaidaPdEstoque) VALUES (@p0, 102, 5102)", produto & " " & lote)
        Next
        Dim situacao = Function(produto As String) CStr(Sql("SELECT CAST(SituacaoTrbEstoque AS VARCHAR(10)) + '/' + CAST(CFOPSaidaPdEstoque AS VARCHAR(10)) FROM TAB_ESTOQUE WHERE ProdutoEstoque = @p0", produto & " " & lote))
        Dim login As Form = Nothing, programa As Thread = Nothing
        Try
            Dim pdv = Abrir(login, programa, "GERENTE1")
            Menu(pdv, "ProdutosDeSubstituçãoToolStripMenuItem")
            Dim tela = Janela(Function(f) TypeOf f Is TabProdutosTributacao)
            Dim estoque = CType(Membro(tela, "TAB_ESTOQUEBindingSource"), BindingSource)
            tela.Invoke(Sub() estoque.Position = estoque.Find("ProdutoEstoque", "CERVEJA " & lote))
            Clicar(tela, "Button1")
            Assert.True(Ate(Function() situacao("REFRIGERANTE") = "500/5405"), "the last listed product stays " & situacao("REFRIGERANTE"))
            Assert.Equal("500/5405", situacao("CERVEJA"))
            Assert.Equal("102/5102", situacao("ARROZ"))
            ' At the last product the timer stops.
            Assert.True(Ate(Function() Not CBool(tela.Invoke(Function() CType(Membro(tela, "Timer1"), System.Windows.Forms.Timer).Enabled))), "the timer goes on past the last product")
            ' Closed, and done with: PDV disposes it once its ShowDialog has returned (the program can end).
            Clicar(tela, "Button2")
            Assert.True(Ate(Function() tela.IsDisposed))
        Finally
            If programa IsNot Nothing Then Fechar(login, programa)
        End Try
    End Sub
End Class

Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading

' FrmConfigNFe, TabProdutosTributacao and InformaValorFechamento opened from the PDV's menus, in
' TelreRio started through its own entry point (Programa, as StartTests does). Needs the SQL Server
' stand-in, the test certificate of stubs/certs.sh and a display (xvfb-run).
Public Class LayoutFormsTests

    Private Shared Function Sql(comando As String, ParamArray valores() As Object) As Object
        Using cn As New SqlConnection(ConfigurationManager.ConnectionStrings("TelreRio.My.MySettings._OBSATOConnectionString").ConnectionString),
              cmd As New SqlCommand(comando, cn)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' Starts the program, logs in a level-3 user, opens the PDV menu item and runs the test on the
    ' screen, within a time limit: past it, or on a failure, every window is closed and the test fails.
    Private Shared passo As String

    Private Shared Sub NaTela(item As String, tela As String, teste As Action(Of ProgramaTelas))
        Dim senha = "s" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Sql("INSERT INTO TAB_USUARIOS (Nivel, Usuario, Senha) VALUES (3, 'GERENTE1', @p0)", senha)
        Dim programa = ProgramaTelas.Iniciar()
        Dim erro As Exception = Nothing
        Dim corpo As New Thread(Sub()
                                    Try
                                        passo = "Login"
                                        Assert.True(programa.Aberta("Login"))
                                        programa.Acionar("Login", "MaskedTextBox1", senha)
                                        programa.Acionar("Login", "Button1")
                                        passo = "PDV"
                                        Assert.True(programa.Aberta("PDV"))
                                        ' The certificate chosen is the store's only one, the test certificate.
                                        If tela = "FrmConfigNFe" Then programa.Configurar("CertificadoInstalado", "0")
                                        programa.Menu(item)
                                        passo = item
                                        Assert.True(programa.Aberta(tela), tela & " did not open")
                                        passo = tela
                                        teste(programa)
                                    Catch ex As Exception
                                        erro = ex
                                    End Try
                                End Sub) With {.IsBackground = True}
        corpo.Start()
        Dim noTempo = corpo.Join(50000)
        Dim janelas = ""
        If Not noTempo Then
            Dim ver As New Thread(Sub() janelas = programa.Abertas()) With {.IsBackground = True}
            ver.Start()
            ver.Join(5000)
        End If
        Dim fechar As New Thread(Sub() programa.Encerrar()) With {.IsBackground = True}
        fechar.Start()
        Dim encerrou = fechar.Join(40000)
        If Not noTempo Then Assert.Fail(tela & ": no result within 50 s, at " & passo & "; windows: " & janelas)
        If erro IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(erro).Throw()
        Assert.True(encerrou, "the program did not end when its windows closed")
    End Sub

    <Fact(Skip:="issue 11 open: fails in a clean run (with a fresh user.config the form's Load shows a conversion message)")>
    Public Sub FrmConfigNFe_MostraESalvaConfiguracoes_ProgramaLeONovoValor()
        NaTela("CONFIGURAÇÕESToolStripMenuItem", "FrmConfigNFe",
               Sub(p)
                   Dim ambiente = p.Configuracao("AmbienteNFCe"), linhas = p.Configuracao("EspacoLinas")
                   Try
                       Assert.Equal(ambiente, p.Texto("FrmConfigNFe", "ComboBoxAmbiente"))
                       Assert.Equal(linhas, p.Texto("FrmConfigNFe", "TextBox1Linhas"))
                       Assert.Equal(p.Configuracao("FimDoc"), p.Texto("FrmConfigNFe", "TextBoxFimDoc"))
                       Dim novo = If(ambiente = "2", "1", "2")
                       p.Acionar("FrmConfigNFe", "ComboBoxAmbiente", novo)
                       p.Acionar("FrmConfigNFe", "TextBox1Linhas", "14")
                       p.Acionar("FrmConfigNFe", "ButtonSalvar")
                       Assert.Equal("Configuração Salva!", p.Mensagem("Mensagem"))
                       Assert.True(p.Fechada("FrmConfigNFe"))

                       ' Saved, reloaded by the program, and shown again when the screen reopens.
                       Assert.Equal(novo, p.Configuracao("AmbienteNFCe"))
                       Assert.Equal("14", p.Configuracao("EspacoLinas"))
                       p.Menu("CONFIGURAÇÕESToolStripMenuItem")
                       Assert.Equal(novo, p.Texto("FrmConfigNFe", "ComboBoxAmbiente"))
                   Finally
                       p.Configurar("AmbienteNFCe", ambiente)
                       p.Configurar("EspacoLinas", linhas)
                   End Try
               End Sub)
    End Sub

    <Fact(Skip:="issue 11 open: the TDS stand-in splits ALTER TABLE ... DROP COLUMN at DROP (TSql.StartsStatement), so the test cannot remove the column AlterarTabela adds")>
    Public Sub FrmConfigNFe_ListaCertificadosEAtualizaAsTabelas()
        Sql("ALTER TABLE TAB_VENDA DROP COLUMN ComplVenda")
        Try
            NaTela("CONFIGURAÇÕESToolStripMenuItem", "FrmConfigNFe",
                   Sub(p)
                       Assert.Contains(p.Certificados("FrmConfigNFe", "ComboBoxCertificado"), Function(c) c.Contains("EMPRESA TESTE LTDA"))
                       p.Acionar("FrmConfigNFe", "Button1")
                       Dim fim = DateTime.Now.AddSeconds(20)
                       Do Until DateTime.Now > fim OrElse Tem("ComplVenda")
                           Thread.Sleep(300)
                       Loop
                       Assert.True(Tem("ComplVenda"), "AlterarTabela did not add TAB_VENDA.ComplVenda")
                   End Sub)
        Finally
            If Not Tem("ComplVenda") Then Sql("ALTER TABLE TAB_VENDA ADD ComplVenda VARCHAR(500) NULL")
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

    <Fact(Skip:="issue 11 open: under Xvfb the timer's SendKeys {ENTER} does not move the stock grid, the listed product stays 102/5102")>
    Public Sub TabProdutosTributacao_DaSubstituicaoAosProdutosDaLista()
        Dim marca = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Sql("INSERT INTO TAB_PRODUTOS_SUBST (CodigoPS, DescricaoPS, NCMST) VALUES (1, @p0, '22030000')", "CERVEJA " & marca & " LATA 350ML")
        Sql("INSERT INTO TAB_ESTOQUE (ProdutoEstoque, SituacaoTrbEstoque, CFOPSaidaPdEstoque) VALUES (@p0, 102, 5102)", "CERVEJA " & marca)
        Sql("INSERT INTO TAB_ESTOQUE (ProdutoEstoque, SituacaoTrbEstoque, CFOPSaidaPdEstoque) VALUES (@p0, 102, 5102)", "ARROZ " & marca)
        Dim situacao = "SELECT CAST(SituacaoTrbEstoque AS VARCHAR(10)) + '/' + CAST(CFOPSaidaPdEstoque AS VARCHAR(10)) FROM TAB_ESTOQUE WHERE ProdutoEstoque = @p0"
        NaTela("ProdutosDeSubstituçãoToolStripMenuItem", "TabProdutosTributacao",
               Sub(p)
                   p.DarFoco("TabProdutosTributacao")
                   p.Acionar("TabProdutosTributacao", "Button1")
                   Dim fim = DateTime.Now.AddSeconds(30)
                   Do While CStr(Sql(situacao, "CERVEJA " & marca)) <> "500/5405" AndAlso DateTime.Now < fim
                       Thread.Sleep(500)
                   Loop
                   Assert.Equal("500/5405", CStr(Sql(situacao, "CERVEJA " & marca)))
                   Assert.Equal("102/5102", CStr(Sql(situacao, "ARROZ " & marca)))
                   p.Acionar("TabProdutosTributacao", "Button2")
                   Assert.True(p.Fechada("TabProdutosTributacao"))
               End Sub)
    End Sub

    <Fact(Skip:="issue 11 open: under Mono TAB_FORMA_PAG_RECDataGridView shows no rows after Load though TAB_FORMA_PAG_REC holds them")>
    Public Sub InformaValorFechamento_AbreComAsFormasDePagamento()
        Dim forma = "FORMA " & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Sql("INSERT INTO TAB_FORMA_PAG_REC (DescricaoFormaPag, EntradasResumoCx) VALUES (@p0, 0)", forma)
        Dim total = CInt(Sql("SELECT COUNT(*) FROM TAB_FORMA_PAG_REC"))
        NaTela("EncerrarCaixaToolStripMenuItem", "InformaValorFechamento",
               Sub(p)
                   Dim formas = p.Coluna("InformaValorFechamento", "TAB_FORMA_PAG_RECDataGridView", 0)
                   Assert.Contains(forma, formas)
                   Assert.Equal(total, formas.Length)
               End Sub)
    End Sub
End Class

' Programa with what these screens need, run inside the program's domain: a PDV menu item clicked,
' a window's grid column, combo items and keyboard focus, and the program's own My.Settings.
Public Class ProgramaTelas
    Inherits Programa

    Public Shared Shadows Function Iniciar() As ProgramaTelas
        Dim pasta = AppDomain.CurrentDomain.BaseDirectory
        Dim dominio = AppDomain.CreateDomain("TelreRio", Nothing, New AppDomainSetup With {.ApplicationBase = pasta, .ConfigurationFile = IO.Path.Combine(pasta, "TelreRio.exe.config")})
        Dim p = CType(dominio.CreateInstanceAndUnwrap(GetType(ProgramaTelas).Assembly.FullName, GetType(ProgramaTelas).FullName), ProgramaTelas)
        p.Rodar(IO.Path.Combine(pasta, "TelreRio.exe"))
        Return p
    End Function

    Private Function Tela(nome As String) As Form
        Dim fim = DateTime.Now.AddSeconds(30)
        Do
            Try
                Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.GetType().Name = nome)
                If f IsNot Nothing Then Return f
            Catch ex As InvalidOperationException
            End Try
            Thread.Sleep(200)
        Loop While DateTime.Now < fim
        Throw New InvalidOperationException(nome & " is not open")
    End Function

    ' The open windows, for a failure's message.
    Public Function Abertas() As String
        Return String.Join(", ", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.GetType().Name & " """ & f.Text & """" & If(f.Visible, "", " (hidden)") &
            If(f.GetType().Name = "MessageBoxForm", ": " & CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)), "")))
    End Function

    ' Clicks the PDV menu item; the dialog it opens blocks the click, so it is posted.
    Public Sub Menu(item As String)
        Dim pdv = Tela("PDV")
        Dim menuItem = CType(pdv.GetType().GetProperty(item, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).GetValue(pdv), ToolStripItem)
        pdv.BeginInvoke(Sub() menuItem.PerformClick())
    End Sub

    Public Function Fechada(nome As String) As Boolean
        Dim fim = DateTime.Now.AddSeconds(10)
        Do While Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType().Name = nome AndAlso f.Visible)
            If DateTime.Now > fim Then Return False
            Thread.Sleep(200)
        Loop
        Return True
    End Function

    Public Function Coluna(nome As String, grade As String, indice As Integer) As String()
        Dim f = Tela(nome)
        Return CType(f.Invoke(Function() CType(f.Controls.Find(grade, True)(0), DataGridView).Rows.Cast(Of DataGridViewRow)().
                                  Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(indice).Value)).ToArray()), String())
    End Function

    ' The subjects of the certificates listed in the combo that carry their private key.
    Public Function Certificados(nome As String, combo As String) As String()
        Dim f = Tela(nome)
        Return CType(f.Invoke(Function() CType(f.Controls.Find(combo, True)(0), ComboBox).Items.Cast(Of X509Certificate2)().
                                  Where(Function(c) c.HasPrivateKey).Select(Function(c) c.Subject).ToArray()), String())
    End Function

    ' The program's My.Settings (Friend), read and saved as the program does.
    Private Shared Function Ajustes() As ApplicationSettingsBase
        Return CType(GetType(Login).Assembly.GetType("TelreRio.My.MySettings").GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
    End Function

    Public Function Configuracao(nome As String) As String
        Return CStr(Ajustes()(nome))
    End Function

    Public Sub Configurar(nome As String, valor As String)
        Ajustes()(nome) = valor
        Ajustes().Save()
    End Sub

    <Runtime.InteropServices.DllImport("libX11")>
    Private Shared Function XOpenDisplay(nome As IntPtr) As IntPtr
    End Function
    <Runtime.InteropServices.DllImport("libX11")>
    Private Shared Function XSetInputFocus(display As IntPtr, janela As IntPtr, reverter As Integer, tempo As IntPtr) As Integer
    End Function
    <Runtime.InteropServices.DllImport("libX11")>
    Private Shared Function XCloseDisplay(display As IntPtr) As Integer
    End Function

    ' Gives the window the keyboard, as a window manager does when a window opens (xvfb runs none);
    ' SendKeys types into the active window only.
    Public Sub DarFoco(nome As String)
        Dim f = Tela(nome)
        Dim janela = CType(f.Invoke(Function() f.Handle), IntPtr)
        Dim display = XOpenDisplay(IntPtr.Zero)
        XSetInputFocus(display, janela, 2, IntPtr.Zero)
        XCloseDisplay(display)
    End Sub
End Class

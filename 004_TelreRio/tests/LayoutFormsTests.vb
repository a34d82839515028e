Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading

' FrmConfigNFe, TabProdutosTributacao and InformaValorFechamento opened from the PDV's menus, in
' TelreRio started through its own entry point (as StartTests does). Needs the SQL Server stand-in,
' the test certificate of stubs/certs.sh and a display (xvfb-run).
Public Class LayoutFormsTests

    Private Shared Function Conexao() As SqlConnection
        Return New SqlConnection(ConfigurationManager.ConnectionStrings("TelreRio.My.MySettings._OBSATOConnectionString").ConnectionString)
    End Function

    Private Shared Function Sql(comando As String, ParamArray valores() As Object) As Object
        Using cn = Conexao(), cmd As New SqlCommand(comando, cn)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' The program's My.Settings (Friend), the object every form reads its settings from.
    Private Shared Function Configuracao() As ApplicationSettingsBase
        Return CType(GetType(Login).Assembly.GetType("TelreRio.My.MySettings").GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
    End Function

    ' The first open window that matches, waiting up to 60 s; Nothing when none shows.
    Private Shared Function Janela(aceita As Func(Of Form, Boolean), Optional segundos As Integer = 60) As Form
        Dim fim = DateTime.Now.AddSeconds(segundos)
        Do
            Try
                Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso aceita(x))
                If f IsNot Nothing Then Return f
            Catch ex As InvalidOperationException
            End Try
            Thread.Sleep(200)
        Loop While DateTime.Now < fim
        Return Nothing
    End Function

    Private Shared Function Achar(Of T As Control)(f As Form, nome As String) As T
        Return CType(f.Controls.Find(nome, True)(0), T)
    End Function

    ' Starts the program, logs in a level-3 user and returns the PDV; the program's thread in programa.
    Private Shared Function AbrirPDV(ByRef login As Form, ByRef programa As Thread) As Form
        Dim senha = "s" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Sql("INSERT INTO TAB_USUARIOS (Nivel, Usuario, Senha) VALUES (3, 'GERENTE1', @p0)", senha)
        programa = New Thread(Sub() GetType(Login).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
        programa.SetApartmentState(ApartmentState.STA)
        programa.IsBackground = True
        programa.Start()
        login = Janela(Function(f) TypeOf f Is Login)
        Dim l = login
        l.BeginInvoke(Sub()
                          l.Controls.Find("MaskedTextBox1", True)(0).Text = senha
                          CType(l.Controls.Find("Button1", True)(0), Button).PerformClick()
                      End Sub)
        Dim pdv = Janela(Function(f) TypeOf f Is PDV)
        Assert.NotNull(pdv)
        Return pdv
    End Function

    ' Clicks a PDV menu item (its dialog blocks the click, so it is posted) and returns the dialog.
    Private Shared Function AbrirPeloMenu(Of T As Form)(pdv As Form, item As String) As T
        pdv.BeginInvoke(Sub() Achar(Of MenuStrip)(pdv, "MenuStrip1").Items.Find(item, True)(0).PerformClick())
        Dim f = Janela(Function(x) TypeOf x Is T)
        If f Is Nothing Then Console.WriteLine("DIAG " & String.Join(" | ", Application.OpenForms.Cast(Of Form)().Select(Function(x) x.GetType().Name & ":" & x.Text & ":" & x.Visible & ":" & CStr(If(x.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(x), "")))))
        Assert.NotNull(f)
        f.Invoke(Sub() Application.DoEvents())
        Return CType(f, T)
    End Function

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
    Private Shared Sub DarFoco(f As Form)
        Dim janela = CType(f.Invoke(Function() f.Handle), IntPtr)
        Dim display = XOpenDisplay(IntPtr.Zero)
        XSetInputFocus(display, janela, 2, IntPtr.Zero)
        XCloseDisplay(display)
    End Sub

    Private Shared Sub Encerrar(login As Form, programa As Thread)
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot login).Reverse().ToList()
            If Not f.IsDisposed Then f.Invoke(Sub() f.Close())
        Next
        login.Invoke(Sub() login.Close())
        Assert.True(programa.Join(30000), "the program did not end when Login closed")
    End Sub

    <Fact>
    Public Sub FrmConfigNFe_MostraESalvaConfiguracoes_ProgramaLeONovoValor()
        Dim cfg = Configuracao()
        Dim ambiente = CStr(cfg("AmbienteNFCe")), linhas = CStr(cfg("EspacoLinas"))
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = AbrirPDV(login, programa)
        Try
            Dim novo = If(ambiente = "2", "1", "2")
            Dim tela = AbrirPeloMenu(Of FrmConfigNFe)(pdv, "CONFIGURAÇÕESToolStripMenuItem")
            tela.Invoke(Sub()
                            Assert.Equal(ambiente, Achar(Of ComboBox)(tela, "ComboBoxAmbiente").Text)
                            Assert.Equal(linhas, Achar(Of TextBox)(tela, "TextBox1Linhas").Text)
                            Assert.Equal(CStr(cfg("FimDoc")), Achar(Of TextBox)(tela, "TextBoxFimDoc").Text)
                            Achar(Of ComboBox)(tela, "ComboBoxAmbiente").Text = novo
                            Achar(Of TextBox)(tela, "TextBox1Linhas").Text = "14"
                        End Sub)
            tela.BeginInvoke(Sub() Achar(Of Button)(tela, "ButtonSalvar").PerformClick())
            Dim aviso = Janela(Function(f) f.Text = "Mensagem")
            Assert.NotNull(aviso)
            aviso.Invoke(Sub() aviso.Close())
            Dim fim = DateTime.Now.AddSeconds(10)
            Do While Application.OpenForms.Cast(Of Form)().Contains(tela) AndAlso DateTime.Now < fim
                Thread.Sleep(200)
            Loop
            Assert.DoesNotContain(tela, Application.OpenForms.Cast(Of Form)())

            ' Saved, reloaded from the settings file, and shown again when the screen reopens.
            Assert.Equal(novo, CStr(cfg("AmbienteNFCe")))
            Assert.Equal("14", CStr(cfg("EspacoLinas")))
            Dim outra = AbrirPeloMenu(Of FrmConfigNFe)(pdv, "CONFIGURAÇÕESToolStripMenuItem")
            outra.Invoke(Sub() Assert.Equal(novo, Achar(Of ComboBox)(outra, "ComboBoxAmbiente").Text))
        Finally
            cfg("AmbienteNFCe") = ambiente
            cfg("EspacoLinas") = linhas
            cfg.Save()
            Encerrar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub FrmConfigNFe_ListaCertificadosEAtualizaAsTabelas()
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = AbrirPDV(login, programa)
        Try
            Sql("ALTER TABLE TAB_VENDA DROP COLUMN ComplVenda")
            Dim tela = AbrirPeloMenu(Of FrmConfigNFe)(pdv, "CONFIGURAÇÕESToolStripMenuItem")
            tela.Invoke(Sub()
                            Dim certificados = Achar(Of ComboBox)(tela, "ComboBoxCertificado").Items.Cast(Of X509Certificate2)()
                            Assert.Contains(certificados, Function(c) c.Subject.Contains("EMPRESA TESTE LTDA") AndAlso c.HasPrivateKey)
                            Achar(Of Button)(tela, "Button1").PerformClick()
                        End Sub)
            Sql("SELECT COUNT(ComplVenda) FROM TAB_VENDA")
        Finally
            Try
                Sql("SELECT COUNT(ComplVenda) FROM TAB_VENDA")
            Catch ex As SqlException
                Sql("ALTER TABLE TAB_VENDA ADD ComplVenda VARCHAR(500) NULL")
            End Try
            Encerrar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub TabProdutosTributacao_DaSubstituicaoAosProdutosDaLista()
        Dim marca = Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
        Sql("INSERT INTO TAB_PRODUTOS_SUBST (CodigoPS, DescricaoPS, NCMST) VALUES (1, @p0, '22030000')", "CERVEJA " & marca & " LATA 350ML")
        Sql("INSERT INTO TAB_ESTOQUE (ProdutoEstoque, SituacaoTrbEstoque, CFOPSaidaPdEstoque) VALUES (@p0, 102, 5102)", "CERVEJA " & marca)
        Sql("INSERT INTO TAB_ESTOQUE (ProdutoEstoque, SituacaoTrbEstoque, CFOPSaidaPdEstoque) VALUES (@p0, 102, 5102)", "ARROZ " & marca)
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = AbrirPDV(login, programa)
        Try
            Dim tela = AbrirPeloMenu(Of TabProdutosTributacao)(pdv, "ProdutosDeSubstituçãoToolStripMenuItem")
            DarFoco(tela)
            tela.Invoke(Sub() Achar(Of Button)(tela, "Button1").PerformClick())
            Dim fim = DateTime.Now.AddSeconds(90)
            Dim situacao = "SELECT CAST(SituacaoTrbEstoque AS VARCHAR(10)) + '/' + CAST(CFOPSaidaPdEstoque AS VARCHAR(10)) FROM TAB_ESTOQUE WHERE ProdutoEstoque = @p0"
            Do While CStr(Sql(situacao, "CERVEJA " & marca)) <> "500/5405" AndAlso DateTime.Now < fim
                Thread.Sleep(500)
            Loop
            Assert.Equal("500/5405", CStr(Sql(situacao, "CERVEJA " & marca)))
            Assert.Equal("102/5102", CStr(Sql(situacao, "ARROZ " & marca)))
            tela.Invoke(Sub() Achar(Of Button)(tela, "Button2").PerformClick())
        Finally
            Encerrar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub InformaValorFechamento_AbreComAsFormasDePagamento()
        Dim forma = "FORMA " & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Sql("INSERT INTO TAB_FORMA_PAG_REC (DescricaoFormaPag, EntradasResumoCx) VALUES (@p0, 0)", forma)
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = AbrirPDV(login, programa)
        Try
            Dim tela = AbrirPeloMenu(Of InformaValorFechamento)(pdv, "EncerrarCaixaToolStripMenuItem")
            tela.Invoke(Sub()
                            Dim formas = Achar(Of DataGridView)(tela, "TAB_FORMA_PAG_RECDataGridView").Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value))
                            Assert.Contains(forma, formas)
                            Assert.Equal(CInt(Sql("SELECT COUNT(*) FROM TAB_FORMA_PAG_REC")), formas.Count())
                        End Sub)
        Finally
            Encerrar(login, programa)
        End Try
    End Sub
End Class

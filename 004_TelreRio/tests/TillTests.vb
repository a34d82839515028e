Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Reflection
Imports System.Threading

' Runs TelreRio from its entry point (Login, then PDV) on an STA thread and drives its windows, for
' the till and receivables tests. Needs the SQL Server stand-in and a display (xvfb-run).
Friend Module ProgramaCaixa

    Sub New()
        ' As in DataSetTests: under the xunit runner the setting takes App.config's connection string,
        ' again each time the program reloads its settings (My.Settings.Reload).
        Dim cs = ConfigurationManager.ConnectionStrings("TelreRio.My.MySettings._OBSATOConnectionString")
        Dim ajuste = Ajustes()
        ajuste("_OBSATOConnectionString") = cs.ConnectionString
        AddHandler ajuste.SettingsLoaded, Sub() ajuste("_OBSATOConnectionString") = cs.ConnectionString
    End Sub

    Function Ajustes() As ApplicationSettingsBase
        Return CType(GetType(Login).Assembly.GetType("TelreRio.My.MySettings").GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
    End Function

    Function Marca() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 8).ToUpperInvariant()
    End Function

    Function Sql(comando As String, ParamArray valores() As Object) As Object
        Using cn As New SqlConnection(CStr(Ajustes()("_OBSATOConnectionString"))), cmd As New SqlCommand(comando, cn)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' Starts the program, logs a new user of level 3 in and returns its PDV window.
    Function Abrir(ByRef login As Form, ByRef programa As Thread, Optional usuario As String = "CAIXA1") As Form
        Dim senha = "s" & Marca()
        Ajustes()("VendaPendente") = False
        Sql("INSERT INTO TAB_USUARIOS (Nivel, Usuario, Senha) VALUES (3, @p0, @p1)", usuario, senha)
        programa = New Thread(Sub() GetType(Login).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
        programa.SetApartmentState(ApartmentState.STA)
        ' The program's dates and amounts are written and read in Brazilian format.
        programa.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        programa.IsBackground = True
        programa.Start()
        login = Janela(Function(f) TypeOf f Is Login)
        Dim l = login
        l.BeginInvoke(Sub()
                          l.Controls.Find("MaskedTextBox1", True)(0).Text = senha
                          CType(l.Controls.Find("Button1", True)(0), Button).PerformClick()
                      End Sub)
        Return Janela(Function(f) TypeOf f Is PDV)
    End Function

    Sub Fechar(login As Form, programa As Thread)
        ' The topmost window first, each one gone before the next (a modal one holds those below).
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot login).Reverse().ToList()
            f.Invoke(Sub() If f.Modal Then f.DialogResult = DialogResult.Cancel Else f.Close())
            For i = 1 To 50
                If Not f.Visible Then Exit For
                Thread.Sleep(200)
            Next
        Next
        login.Invoke(Sub() login.Close())
        If Not programa.Join(30000) Then Janela(Function(f) False, 0)
        Assert.False(programa.IsAlive, "the program did not end when Login closed")
    End Sub

    ' The first open window that matches, waiting up to the given seconds; Nothing when none shows.
    Function Janela(aceita As Func(Of Form, Boolean), Optional segundos As Integer = 60) As Form
        Dim fim = DateTime.Now.AddSeconds(segundos)
        Do
            Try
                Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso aceita(x))
                If f IsNot Nothing Then Return f
            Catch ex As InvalidOperationException
            End Try
            Thread.Sleep(200)
        Loop While DateTime.Now < fim
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible)
            Console.WriteLine("open: " & f.Text & If(f.GetType().Name = "MessageBoxForm", " - " & TextoDaMensagem(f), ""))
        Next
        Return Nothing
    End Function

    ' A message box: its text (Mono draws it as a form of its own) is answered with the button given.
    Function Mensagem(Optional segundos As Integer = 30) As Form
        Return Janela(Function(f) f.GetType().Name = "MessageBoxForm", segundos)
    End Function

    Function TextoDaMensagem(caixa As Form) As String
        Return CStr(caixa.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(caixa))
    End Function

    Sub Responder(caixa As Form, resposta As DialogResult)
        caixa.Invoke(Sub() caixa.DialogResult = resposta)
    End Sub

    Function Controle(Of T As Control)(f As Form, nome As String) As T
        Return CType(f.Controls.Find(nome, True)(0), T)
    End Function

    ' A member the form holds that is not a control (menu item, binding source, print document).
    Function Membro(f As Form, nome As String) As Object
        Return f.GetType().GetProperty(nome, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f)
    End Function

    ' Clicks a menu item later, so that a modal window it opens does not hold the test.
    Sub Menu(f As Form, nome As String)
        f.BeginInvoke(Sub() CType(Membro(f, nome), ToolStripItem).PerformClick())
    End Sub

    Sub Clicar(f As Form, nome As String)
        f.Invoke(Sub() Controle(Of Button)(f, nome).PerformClick())
    End Sub

    Sub Tecla(c As Control, tecla As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {New KeyEventArgs(tecla)})
    End Sub

    ' Counts the pages the form's print document draws.
    Function Paginas(f As Form, documento As String) As Func(Of Integer)
        Dim n = 0
        AddHandler CType(Membro(f, documento), PrintDocument).PrintPage, Sub() n += 1
        Return Function() n
    End Function
End Module

Imports System.Threading

' Runs TelreRio.exe as "mono TelreRio.exe" does: its Main (Login as the main form) on an STA thread
' with the culture of a Brazilian Windows, in an application domain of its own whose entry assembly
' and config are TelreRio.exe's (Mono's settings provider reads the entry assembly's config, so
' My.Settings, Reload included, sees the program's App.config). The members below run inside that
' domain and act on the program's windows by their type and control names.
Public Class Programa
    Inherits MarshalByRefObject

    Private principal As Thread

    Public Shared Function Iniciar() As Programa
        Dim pasta = AppDomain.CurrentDomain.BaseDirectory
        Dim dominio = AppDomain.CreateDomain("TelreRio", Nothing, New AppDomainSetup With {.ApplicationBase = pasta, .ConfigurationFile = IO.Path.Combine(pasta, "TelreRio.exe.config")})
        Dim p = CType(dominio.CreateInstanceAndUnwrap(GetType(Programa).Assembly.FullName, GetType(Programa).FullName), Programa)
        p.Rodar(IO.Path.Combine(pasta, "TelreRio.exe"))
        Return p
    End Function

    Public Sub Rodar(exe As String)
        principal = New Thread(Sub() AppDomain.CurrentDomain.ExecuteAssembly(exe))
        principal.SetApartmentState(ApartmentState.STA)
        principal.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        principal.CurrentUICulture = principal.CurrentCulture
        principal.IsBackground = True
        principal.Start()
    End Sub

    ' The first visible window that matches (type name, or caption), waiting up to the given time.
    Private Function Janela(nome As String, segundos As Integer) As Form
        Dim fim = DateTime.Now.AddSeconds(segundos)
        Do
            Try
                Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.InvokeRequired AndAlso (x.GetType().Name = nome OrElse x.Text = nome))
                If f IsNot Nothing Then Return f
            Catch ex As InvalidOperationException
            End Try
            Thread.Sleep(200)
        Loop While DateTime.Now < fim
        Return Nothing
    End Function

    Public Function Aberta(nome As String, Optional segundos As Integer = 60) As Boolean
        Return Janela(nome, segundos) IsNot Nothing
    End Function

    ' Types the text into the control, or clicks it when text is Nothing, without waiting for the
    ' program (a modal window it opens does not block the test).
    Public Sub Acionar(nome As String, controle As String, Optional texto As String = Nothing)
        Dim f = Janela(nome, 60)
        f.BeginInvoke(Sub()
                          Dim c = f.Controls.Find(controle, True)(0)
                          If texto Is Nothing Then CType(c, IButtonControl).PerformClick() Else c.Text = texto
                      End Sub)
    End Sub

    Public Function Texto(nome As String, controle As String) As String
        Dim f = Janela(nome, 60)
        Return CStr(f.Invoke(Function() f.Controls.Find(controle, True)(0).Text))
    End Function

    Public Function ItensDoMenu(nome As String, menu As String) As Integer
        Dim f = Janela(nome, 60)
        Return CInt(f.Invoke(Function() CType(f.Controls.Find(menu, True)(0), MenuStrip).Items.Count))
    End Function

    ' Under Mono, MessageBox.Show is a modal form of its own: its text, after which it is closed.
    Public Function Mensagem(titulo As String) As String
        Dim f = Janela(titulo, 60)
        If f Is Nothing Then Return Nothing
        Dim t = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
        f.Invoke(Sub() f.Close())
        Return CStr(t)
    End Function

    ' Closes every window, the main one last, and tells whether the program then ended.
    Public Function Encerrar() As Boolean
        For Each f In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
            Try
                f.Invoke(Sub() f.Close())
            Catch ex As ObjectDisposedException
            End Try
        Next
        Return principal.Join(30000)
    End Function
End Class

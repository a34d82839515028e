Imports System.Configuration
Imports System.Data.SqlClient

' The program starts on Login; a user's password opens PDV with that user, a wrong one is refused.
' Needs the SQL Server stand-in on 127.0.0.1:1433 and a display (xvfb-run).
Public Class StartTests

    Private Shared Sub CriarUsuario(usuario As String, senha As String, nivel As Integer)
        ' Opens its own connection with App.config's connection string. The values go in as named
        ' parameters.
        Using cn As New SqlConnection(ConfigurationManager.ConnectionStrings("TelreRio.My.MySettings._OBSATOConnectionString").ConnectionString),
              cmd As New SqlCommand("INSERT INTO TAB_USUARIOS (Nivel, Usuario, Senha) VALUES (@Nivel, @Usuario, @Senha)", cn)
            cmd.Parameters.AddWithValue("@Nivel", nivel)
            cmd.Parameters.AddWithValue("@Usuario", usuario)
            cmd.Parameters.AddWithValue("@Senha", senha)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub Login_ComSenhaDoUsuario_AbrePDVComOUsuario()
        ' A random password ("s" and eight hex characters), so no other user matches it.
        Dim senha = "s" & Guid.NewGuid().ToString("N").Substring(0, 8)
        CriarUsuario("OPERADOR1", senha, 3)
        Dim programa = TelreRio.Tests.Programa.Iniciar()
        Assert.True(programa.Aberta("Login"))

        ' The password goes into Login's masked box, and Button1 logs in.
        programa.Acionar("Login", "MaskedTextBox1", senha)
        programa.Acionar("Login", "Button1")
        Assert.True(programa.Aberta("PDV"))
        ' PDV shows the logged user in Label9 and the level in NivelTextBox.
        Assert.Equal("OPERADOR1", programa.Texto("PDV", "Label9"))
        Assert.Equal("3", programa.Texto("PDV", "NivelTextBox"))
        Assert.True(programa.ItensDoMenu("PDV", "MenuStrip1") > 0)
        ' Encerrar must report that the program ended once its windows closed.
        Assert.True(programa.Encerrar(), "the program did not end when its windows closed")
    End Sub

    <Fact>
    Public Sub Login_ComSenhaErrada_RecusaComMensagem()
        Dim programa = TelreRio.Tests.Programa.Iniciar()
        Assert.True(programa.Aberta("Login"))

        ' A random password that no user has, so the login must be refused.
        programa.Acionar("Login", "MaskedTextBox1", "nenhuma-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        programa.Acionar("Login", "Button1")
        ' The refusal is a message box titled "Mensagem!", and no PDV may open.
        Assert.Equal("Não existe usuário cadastrado com essa senha!", programa.Mensagem("Mensagem!"))
        Assert.False(programa.Aberta("PDV", 1))
        Assert.True(programa.Encerrar(), "the program did not end when its windows closed")
    End Sub
End Class

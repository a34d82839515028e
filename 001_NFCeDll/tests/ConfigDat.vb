Imports System.IO
Imports System.Security.Cryptography.X509Certificates

''' <summary>
''' Test setup: runs from the test's folder (the code opens Config.dat and SchemaNFe\ in the current
''' directory), creates Config.dat from the part's Config.sql and takes the test certificate from the
''' user's store (stubs/certs.sh installs it).
''' </summary>
Public Class ConfigDat
    Public Const CNPJ As String = "11222333000181"

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        If File.Exists("Config.dat") Then File.Delete("Config.dat")
        DAL.ExecuteNonQuery(DAL.ObjectCommand(File.ReadAllText("Config.sql")))
    End Sub

    Public Shared Function Certificado() As X509Certificate2
        Return CertificadoDigital.ListaCertificado().First(Function(c) c.HasPrivateKey)
    End Function

    Public Shared Function Servico(tipo As TipoServico) As ConfigServWeb
        Return ConfigServWeb.ConfigServico("PA", "2", "65", tipo)
    End Function

    ''' <summary>
    ''' A valid access key (check digit by the part's Modulo11) of an NFC-e the stand-in doesn't hold.
    ''' </summary>
    Public Shared Function ChaveDesconhecida() As String
        Dim chave As String = "15" & Date.Now.ToString("yyMM") & CNPJ & "65" & "001" & (Date.Now.Ticks Mod 999999999).ToString("000000000") & "1" & "00000001"
        Return chave & FuncoesNFe.Modulo11(chave).ToString()
    End Function
End Class

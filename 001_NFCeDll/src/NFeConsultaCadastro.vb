' Builds and sends a CONS-CAD query to SEFAZ, using the same validate-then-send flow as the other
' BaseEnvioSefaz subclasses. The constructor stores the state, the document number and the
' document kind, and clears any previous result. ProcEnvioSefaz wraps these in a ConsCad request
' and sends it through WebRequestWS rather than DynamicWS.
Imports System.Xml

Public Class NFeConsultaCadastro
    Inherits BaseEnvioSefaz(Of retConsCad)

    Private UF As String = String.Empty
    Private numDoc As String = String.Empty
    Private tipoDoc As TypeDoc = TypeDoc.CNPJ

    Public Sub New(ByVal UF As String, ByVal numDoc As String, ByVal tipoDoc As TypeDoc)

        Me.UF = UF
        Me.numDoc = numDoc
        Me.tipoDoc = tipoDoc

        Me.RetornoSefaz = Nothing
        Me.GetErros = String.Empty

    End Sub

    Public Overrides Sub EnviarSefaz()
        Try

            Dim errosString As String = String.Empty

            If ValidaDados(errosString) Then
                Me.GetErros = errosString
                Exit Sub
            End If

            ProcEnvioSefaz()

        Catch ex As Exception
            Me.GetErros = ex.Message
        End Try
    End Sub

    Private Sub ProcEnvioSefaz()
        Try

            Dim infcad = New infConsEnv

            infcad.xServ = "CONS-CAD"
            infcad.UF = UF

            ' Exactly one identifier element is filled: CNPJ or CPF according to the kind, and any
            ' other TypeDoc value sends the number as IE.
            If tipoDoc = TypeDoc.CNPJ Then
                infcad.CNPJ = numDoc
            ElseIf tipoDoc = TypeDoc.CPF Then
                infcad.CPF = numDoc
            Else
                infcad.IE = numDoc
            End If

            ' The request carries only versao and infCons; unlike the protocol and download
            ' requests, no tpAmb is set here.
            Dim cons As New ConsCad With {
                .versao = Me.ConfigServico.Versao,
                .infCons = infcad
            }

            Dim xmlConsulta As XmlDocument = FuncoesNFe.Serializar(cons, Nothing)

            Dim ws As NFCeDll.WebService.IWebService = New NFCeDll.WebService.WebRequestWS(Me.ConfigServico, Me.CertDigital)
            ws.Timeout = If(Me.Timeout = 0, 20000, Me.Timeout)

            Me.RetornoSefaz = ws.NFeConsultaCadastro(xmlConsulta)
            Me.XmlRetornoSefaz = ws.XmlRetornoSefaz

            If RetornoSefaz IsNot Nothing AndAlso ws.GetErros.Length = 0 Then
                Me.XmlRetornoSefaz = ws.XmlRetornoSefaz
            End If
            Me.GetErros = ws.GetErros

        Catch ex As Exception
            Me.GetErros = ex.Message
        End Try
    End Sub

End Class

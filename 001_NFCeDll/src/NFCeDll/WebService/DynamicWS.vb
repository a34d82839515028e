Imports System.CodeDom
Imports System.CodeDom.Compiler
Imports System.IO
Imports System.Reflection
Imports System.Text
Imports System.Web.Services.Description
Imports System.Xml
Imports System.Xml.Schema


Namespace NFCeDll.WebService
''' <summary>
''' Builds a SOAP 1.2 client at runtime from WSDL text, compiles it with the C# CodeDOM provider and
''' calls it through reflection. Failures are stored in GetErros and callers get Nothing.
''' </summary>
Public Class DynamicWS
    Implements IWebService

#Region "Variáveis internas"

    ''' <summary>
    ''' Used only when Timeout is never set.
    ''' </summary>
    Private _timeout As Integer = 30000
    Private nfeConfig As ConfigServWeb
    Private certDig As Security.Cryptography.X509Certificates.X509Certificate2
    Private assemblyWS As CompilerResults
    Private msgErros As String = String.Empty
    Private servico As ServicosWS = Nothing
    Public Property XmlRetornoSefaz As XmlDocument Implements IWebService.XmlRetornoSefaz

#End Region

#Region "Construtores"
    ''' <summary>
    ''' Construtor padrão da classe
    ''' </summary>
    ''' <param name="nfeConfig">Configuração do serviço web a ser utilizado.</param>
    ''' <param name="certificadoDigital">Certificado digital utilizado na conexão.</param>
    Public Sub New(nfeConfig As ConfigServWeb, certificadoDigital As Security.Cryptography.X509Certificates.X509Certificate2)
        Try
            Dim urlServico As String = nfeConfig.Url

            Me.nfeConfig = nfeConfig
            Me.certDig = certificadoDigital
            ' The ServicosWS entry selected by NomeClasse supplies the WSDL, the proxy class name
            ' and the method name used in EnviarSefaz.
            servico = ServicosWS.ServicoWs(nfeConfig.NomeClasse)

            ' ServiceDescription.Read needs a stream, so the WSDL text is encoded as UTF-8 bytes.
            Dim ms As MemoryStream = New MemoryStream(Encoding.UTF8.GetBytes(servico.Wsdl))
            CreateAssembly(ms)
        Catch ex As Exception
            ' If this fails, assemblyWS stays Nothing and every call returns Nothing, with this
            ' message in GetErros.
            Me.msgErros = ex.Message
        End Try
    End Sub

#End Region

#Region "Métodos e Funções expostos da classe"
    ''' <summary>
    ''' Define propriedade de Escrita do tempo limite de resposta do WebService.
    ''' </summary>
    ''' <value>Propriedade somente de Escrita tempo limite de resposta do WebService.</value>
    Public WriteOnly Property Timeout As Integer Implements IWebService.Timeout
        Set(value As Integer)
            _timeout = value
        End Set
    End Property

    ''' <summary>
    ''' Copia ou obtem a leitura de Erros.
    ''' </summary>
    ''' <value>Propriedade somente leitura de Erros.</value>
    ''' <returns>Cadeia de caracteres.</returns>
    Public ReadOnly Property GetErros As String Implements IWebService.GetErros
        Get
            Return Me.msgErros
        End Get
    End Property


    ''' <summary>
    ''' All public calls differ only in T, the type the response is deserialized into. Any exception
    ''' not handled inside EnviarSefaz is caught here and becomes Nothing plus GetErros.
    ''' </summary>
    Public Function NFeAutorizacao(xmlDoc As XmlDocument) As retEnviNFe Implements IWebService.NFeAutorizacao
        Try
            Return EnviarSefaz(Of retEnviNFe)(xmlDoc)
        Catch ex As Exception
            Me.msgErros = ex.Message
            Return Nothing
        End Try
    End Function

    Public Function NFeRetAutorizacao(xmlDoc As XmlDocument) As retConsReciNFe Implements IWebService.NFeRetAutorizacao
        Try
            Return EnviarSefaz(Of retConsReciNFe)(xmlDoc)
        Catch ex As Exception
            Me.msgErros = ex.Message
            Return Nothing
        End Try
    End Function

    Public Function NFeConsultaProtocolo(xmlDoc As XmlDocument) As retConsSitNFe Implements IWebService.NFeConsultaProtocolo
        Try
            Return EnviarSefaz(Of retConsSitNFe)(xmlDoc)
        Catch ex As Exception
            Me.msgErros = ex.Message
            Return Nothing
        End Try
    End Function

    Public Function RecepcaoEvento(xmlDoc As XmlDocument) As retEnvEvento Implements IWebService.RecepcaoEvento
        Try
            Return EnviarSefaz(Of retEnvEvento)(xmlDoc)
        Catch ex As Exception
            Me.msgErros = ex.Message
            Return Nothing
        End Try
    End Function


    Public Function NFeInutilizacao(xmlDoc As XmlDocument) As retInutNFe Implements IWebService.NFeInutilizacao
        Try
            Return EnviarSefaz(Of retInutNFe)(xmlDoc)
        Catch ex As Exception
            Me.msgErros = ex.Message
            Return Nothing
        End Try
    End Function

    Public Function NFeStatusServico(xmlDoc As XmlDocument) As retConsStatServ Implements IWebService.NFeStatusServico
        Try
            Return EnviarSefaz(Of retConsStatServ)(xmlDoc)
        Catch ex As Exception
            Me.msgErros = ex.Message
            Return Nothing
        End Try
    End Function

    Public Function NFeDownloadNF(xmlDoc As XmlDocument) As retDownloadNFe Implements IWebService.NFeDownloadNF
        Try
            Return EnviarSefaz(Of retDownloadNFe)(xmlDoc)
        Catch ex As Exception
            Me.msgErros = ex.Message
            Return Nothing
        End Try
    End Function

    Public Function NFeConsultaCadastro(xmlDoc As XmlDocument) As retConsCad Implements IWebService.NFeConsultaCadastro
        Try
            Return EnviarSefaz(Of retConsCad)(xmlDoc)
        Catch ex As Exception
            Me.msgErros = ex.Message
            Return Nothing
        End Try
    End Function

#End Region

#Region "Métodos e Funções restritos da classe"

    ''' <summary>
    ''' Creates a new proxy instance on every call. With deserializar False the response XmlDocument
    ''' is cast to T, which only succeeds when T accepts an XmlDocument.
    ''' </summary>
    Private Function EnviarSefaz(Of T As {Class, New})(xmlDoc As XmlDocument, Optional deserializar As Boolean = True, Optional cabecMsg As Boolean = True) As T
        Try
            ' Cleared first so a failed call does not leave an earlier response visible.
            XmlRetornoSefaz = Nothing
            ' Nothing here means construction failed, and the reason is already in msgErros.
            If Me.assemblyWS IsNot Nothing Then
                'Carrega objeto do WebService.
                Dim objWS As Object = Me.assemblyWS.CompiledAssembly.CreateInstance(Me.servico.NomeClasse)
                'Define a Url do Serviço.
                SetPropertyValue(objWS, "Url", nfeConfig.Url)
                'Define o tempo limite de resposta do serviço.
                SetPropertyValue(objWS, "Timeout", Me._timeout)
                ' Must match the "Soap12" protocol used when importing the WSDL.
                SetPropertyValue(objWS, "SoapVersion", System.Web.Services.Protocols.SoapProtocolVersion.Soap12)
                'Se for requerido o preenchimento dos cabeçalhos.
                If cabecMsg Then
                    ' The generated types live in the global namespace, so the bare type name is
                    ' enough for CreateInstance.
                    Dim dadosCab As Object = Me.assemblyWS.CompiledAssembly.CreateInstance("nfeCabecMsg")
                    SetPropertyValue(dadosCab, "cUF", Me.nfeConfig.CodUF)
                    SetPropertyValue(dadosCab, "versaoDados", Me.nfeConfig.Versao)
                    ' The property name must match the header member of the generated proxy class,
                    ' or SetPropertyValue throws.
                    SetPropertyValue(objWS, "nfeCabecMsgValue", dadosCab)
                End If

                'Adiciona o certificado digital válido.
                Dim otype As Object = objWS.GetType().InvokeMember("ClientCertificates", BindingFlags.[GetProperty], Nothing, objWS, New Object(-1) {})
                otype.[GetType]().InvokeMember("Add", BindingFlags.InvokeMethod, Nothing, otype, New Object() {Me.certDig})

                'Invoca o método que envia o XML para o webservice.
                Dim method As MethodInfo = objWS.GetType().GetMethod(servico.NomeMetodo)

                ' The generated method takes the XML document as its single argument.
                Dim result As Object = method.Invoke(objWS, New Object() {xmlDoc})


                If result IsNot Nothing Then
                    ' Throws if the service method returns something other than an XmlNode.
                    Dim res As XmlNode = CType(result, XmlNode)
                    Me.XmlRetornoSefaz = New XmlDocument
                    ' Reloaded into a separate document so the stored response stands on its own.
                    Me.XmlRetornoSefaz.LoadXml(res.OuterXml)

                    If deserializar Then
                        Return FuncoesNFe.DeserializarNFe(Of T)(res.OuterXml)
                    Else
                        Return CType(CObj(XmlRetornoSefaz), T)
                    End If
                Else
                    Return Nothing
                End If
            Else
                Return Nothing
            End If
        Catch net As System.Web.Services.Protocols.SoapException
            Me.msgErros = net.Message
            Return Nothing
        Catch tie As TargetInvocationException When TypeOf tie.InnerException Is System.Web.Services.Protocols.SoapException
            Me.msgErros = tie.InnerException.Message
            Return Nothing
        End Try

    End Function


    ''' <summary>
    ''' Define o novoValor para uma propriedade existentes no objeto informado.
    ''' </summary>
    ''' <param name="instance">Deve ser informando um "objeto" assim por exemplo: "this" que 
    ''' é uma referência a instância da classe que você está criando.</param>
    ''' <param name="propertyName">Nome da propriedade. Exemplo: "Url"</param>
    ''' <param name="novoValor">Novo valor a ser atribuido a propriedade.</param>
    ''' <remarks>Essa rotina somente define o valor, não é feita nenhum tipo de verificação existente de Tipagem
    ''' ou não da propriedade para o seu devido Tipo.</remarks>
    Private Sub SetPropertyValue(instance As Object, propertyName As String, novoValor As Object)
        ' The property must exist as a public instance property. Otherwise pInfo is Nothing and
        ' SetValue throws.
        Dim pInfo As PropertyInfo = instance.[GetType]().GetProperty(propertyName, BindingFlags.Instance Or BindingFlags.[Public])
        pInfo.SetValue(instance, novoValor, Nothing)
    End Sub

    Private Sub CreateAssembly(requestStream As Stream)
        Try
            ' Reads the WSDL from the stream created in the constructor.
            Dim sd As ServiceDescription = ServiceDescription.Read(requestStream)
            Dim sdi As New ServiceDescriptionImporter()
            sdi.ProtocolName = "Soap12"
            sdi.AddServiceDescription(sd, Nothing, Nothing)
            sdi.Style = ServiceDescriptionImportStyle.Client
            sdi.CodeGenerationOptions = Xml.Serialization.CodeGenerationOptions.GenerateProperties
            ' Generate a proxy client.
            Dim cns As New CodeNamespace()
            Dim ccu As New CodeCompileUnit()
            ccu.Namespaces.Add(cns)

            ' Any import warning stops compilation. The warning flags become the error text and
            ' assemblyWS stays Nothing.
            Dim warnings As ServiceDescriptionImportWarnings = sdi.Import(cns, ccu)

            ' Verifica se não ocorreram erros na geração do assemblyWS.
            If warnings = 0 Then
                ' Compila e gera uma aseembly de trabalho
                Dim codeProvider As CodeDomProvider = CodeDomProvider.CreateProvider("CSharp")
                ' Assemblies the generated proxy code needs to compile.
                Dim parameter As New CompilerParameters(New String() {"System.dll", "System.Xml.dll", "System.Web.Services.dll", "System.Data.dll"})
                Me.assemblyWS = codeProvider.CompileAssemblyFromDom(parameter, ccu)
            Else
                Me.assemblyWS = Nothing
                Me.msgErros = warnings.ToString()
                Return
            End If
        Catch ex As Exception
            Me.msgErros = ex.Message
        End Try
    End Sub

#End Region

End Class
End Namespace

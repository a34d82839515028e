''' <summary>
''' The store of the WSDL texts from which DynamicWS compiles its SOAP 1.2 clients: one entry per
''' service that goes through DynamicWS, looked up by the NomeClasse column of Config.dat. Each
''' WSDL is document/literal, in the namespace http://www.portalfiscal.inf.br/nfe/wsdl/NomeClasse,
''' with one operation NomeMetodo taking nfeDadosMsg and returning nfeResultMsg (both any XML) and
''' the nfeCabecMsg header (cUF, versaoDados). The proxy class it generates is named NomeClasse.
''' </summary>
Public Class ServicosWS

    Public Property NomeClasse As String
    Public Property NomeMetodo As String
    Public Property Wsdl As String

    ''' <summary>
    ''' Operation of each service.
    ''' </summary>
    Private Shared ReadOnly metodos As New Dictionary(Of String, String) From {
        {"NFeStatusServico4", "nfeStatusServicoNF"},
        {"NFeConsultaProtocolo4", "nfeConsultaNF"},
        {"NFeInutilizacao4", "nfeInutilizacaoNF"},
        {"NFeRecepcaoEvento4", "nfeRecepcaoEvento"},
        {"NFeDownloadNF", "nfeDownloadNF"}
    }

    Public Shared Function ServicoWs(nomeClasse As String) As ServicosWS
        If Not metodos.ContainsKey(nomeClasse) Then
            Throw New ArgumentException("Serviço sem WSDL: " & nomeClasse)
        End If
        Dim metodo As String = metodos(nomeClasse)
        Return New ServicosWS With {
            .NomeClasse = nomeClasse,
            .NomeMetodo = metodo,
            .Wsdl = String.Format(modeloWsdl, nomeClasse, metodo)
        }
    End Function

    ''' <summary>
    ''' {0} = service (proxy class), {1} = operation.
    ''' </summary>
    Private Const modeloWsdl As String =
"<?xml version=""1.0"" encoding=""utf-8""?>
<wsdl:definitions xmlns:wsdl=""http://schemas.xmlsoap.org/wsdl/"" xmlns:soap12=""http://schemas.xmlsoap.org/wsdl/soap12/"" xmlns:s=""http://www.w3.org/2001/XMLSchema"" xmlns:tns=""http://www.portalfiscal.inf.br/nfe/wsdl/{0}"" targetNamespace=""http://www.portalfiscal.inf.br/nfe/wsdl/{0}"">
  <wsdl:types>
    <s:schema elementFormDefault=""qualified"" targetNamespace=""http://www.portalfiscal.inf.br/nfe/wsdl/{0}"">
      <s:element name=""nfeDadosMsg""><s:complexType mixed=""true""><s:sequence><s:any /></s:sequence></s:complexType></s:element>
      <s:element name=""nfeResultMsg""><s:complexType mixed=""true""><s:sequence><s:any /></s:sequence></s:complexType></s:element>
      <s:element name=""nfeCabecMsg"" type=""tns:nfeCabecMsg"" />
      <s:complexType name=""nfeCabecMsg"">
        <s:sequence>
          <s:element minOccurs=""0"" name=""cUF"" type=""s:string"" />
          <s:element minOccurs=""0"" name=""versaoDados"" type=""s:string"" />
        </s:sequence>
      </s:complexType>
    </s:schema>
  </wsdl:types>
  <wsdl:message name=""{1}Soap12In""><wsdl:part name=""nfeDadosMsg"" element=""tns:nfeDadosMsg"" /></wsdl:message>
  <wsdl:message name=""{1}Soap12Out""><wsdl:part name=""{1}Result"" element=""tns:nfeResultMsg"" /></wsdl:message>
  <wsdl:message name=""{1}nfeCabecMsg""><wsdl:part name=""nfeCabecMsg"" element=""tns:nfeCabecMsg"" /></wsdl:message>
  <wsdl:portType name=""{0}Soap12"">
    <wsdl:operation name=""{1}""><wsdl:input message=""tns:{1}Soap12In"" /><wsdl:output message=""tns:{1}Soap12Out"" /></wsdl:operation>
  </wsdl:portType>
  <wsdl:binding name=""{0}Soap12"" type=""tns:{0}Soap12"">
    <soap12:binding transport=""http://schemas.xmlsoap.org/soap/http"" />
    <wsdl:operation name=""{1}"">
      <soap12:operation soapAction=""http://www.portalfiscal.inf.br/nfe/wsdl/{0}/{1}"" style=""document"" />
      <wsdl:input><soap12:body use=""literal"" /><soap12:header message=""tns:{1}nfeCabecMsg"" part=""nfeCabecMsg"" use=""literal"" /></wsdl:input>
      <wsdl:output><soap12:body use=""literal"" /></wsdl:output>
    </wsdl:operation>
  </wsdl:binding>
  <wsdl:service name=""{0}"">
    <wsdl:port name=""{0}Soap12"" binding=""tns:{0}Soap12""><soap12:address location=""http://127.0.0.1:5080/ws/{0}.asmx"" /></wsdl:port>
  </wsdl:service>
</wsdl:definitions>"

End Class

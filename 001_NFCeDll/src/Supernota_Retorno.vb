' XML-serializable shapes for a registry query and for returned NF-e. ConsCad serializes as a root
' element in the portalfiscal namespace and carries infConsEnv, whose ShouldSerialize methods drop
' CNPJ, CPF and IE when they are empty. retConsCad receives the reply, which nests infConsRet,
' infCad and ender. retNFe pairs a status with a list of procNFe, each of which wraps an nfeProc
' holding the NFe and its protNFe.
Imports System.Xml.Serialization
<XmlType(Namespace:="http://www.portalfiscal.inf.br/nfe")> _
<XmlRoot("ConsCad", Namespace:="http://www.portalfiscal.inf.br/nfe", IsNullable:=False)> _
Public Class ConsCad

    Public Property infCons() As infConsEnv

    ''' <summary>
    ''' Serialized as an xs:token attribute.
    ''' </summary>
    <XmlAttribute(DataType:="token")> _
    Public Property versao As String

    ''' <summary>
    ''' Creating infCons here lets callers set its fields right after New ConsCad.
    ''' </summary>
    Public Sub New()
        infCons = New infConsEnv
    End Sub
End Class

<XmlType(Namespace:="http://www.portalfiscal.inf.br/nfe")> _
<XmlRoot("retConsCad", Namespace:="http://www.portalfiscal.inf.br/nfe", IsNullable:=False)> _
Public Class retConsCad

    <XmlAttribute()> _
    Public Property versao As String

    Public Property infCons() As infConsRet

End Class

<XmlRoot(Namespace:="http://www.portalfiscal.inf.br/nfe", ElementName:="nfeProc", DataType:="string")> _
Public Class nfeProc

    <XmlAttribute()> _
    Public Property versao As String

    <XmlElement(Namespace:="http://www.portalfiscal.inf.br/nfe")> _
    Public Property NFe() As NFe

    Public Property protNFe() As protNFe
    Public Sub New()
    End Sub
End Class

Public Class procNFe

    <XmlAttribute()> _
    Public Property schema As String

    Public Property nfeProc() As nfeProc

End Class

Public Class retNFe
    Public Property chNFe() As String

    Public Property cStat() As String

    Public Property xMotivo() As String

    ''' <summary>
    ''' XmlElement on a list writes each item as its own procNFe element with no wrapping container;
    ''' the empty name falls back to the member name.
    ''' </summary>
    <XmlElement("")>
    Public Property procNFe() As List(Of procNFe)
End Class

<XmlType("InfCons", Namespace:="http://www.portalfiscal.inf.br/nfe")> _
Public Class infConsEnv

    Public Property xServ() As String
    Public Property UF() As String
    Public Property CNPJ() As String

    ''' <summary>
    ''' XmlSerializer calls ShouldSerializeCNPJ and omits the element when it returns False, so with
    ''' CNPJ empty and CPF set, only CPF is written.
    ''' </summary>
    Public Function ShouldSerializeCNPJ() As Boolean
        Return ((Not Me.CNPJ Is Nothing) AndAlso (Me.CNPJ <> String.Empty))
    End Function

    Public Property CPF() As String

    Public Function ShouldSerializeCPF() As Boolean
        Return ((Not Me.CPF Is Nothing) AndAlso (Me.CPF <> String.Empty))
    End Function

    Public Property IE() As String

    Public Function ShouldSerializeIE() As Boolean
        Return ((Not Me.IE Is Nothing) AndAlso (Me.IE <> String.Empty))
    End Function

End Class

''' <summary>
''' Shares the type name InfCons with infConsEnv but sets no namespace on the type.
''' </summary>
<XmlType("InfCons")> _
Public Class infConsRet

    Public Property verAplic() As String
    ''' <summary>
    ''' Read as an integer, so a non-numeric cStat makes deserialization fail.
    ''' </summary>
    Public Property cStat() As Integer
    Public Property xMotivo() As String
    Public Property UF() As String
    Public Property IE() As String
    Public Property CNPJ() As String
    Public Property CPF() As String
    Public Property dhCons() As String
    Public Property cUF() As String
    Public Property infCad() As infCad

End Class

Public Class infCad
    Public Property IE() As String
    Public Property CNPJ() As String
    Public Property CPF() As String
    Public Property UF() As String
    Public Property cSit() As String
    Public Property indCredNFe() As String
    Public Property indCredCTe() As String
    Public Property xNome() As String
    Public Property xFant() As String
    Public Property xRegApur() As String
    Public Property CNAE() As String
    Public Property dIniAtiv() As String
    Public Property dUltSit() As String
    Public Property dBaixa() As String
    Public Property IEUnica() As String
    Public Property IEAtual() As String
    Public Property ender() As ender
End Class

Public Class ender
    Public Property xLgr() As String
    Public Property nro() As String
    Public Property xCpl() As String
    Public Property xBairro() As String
    Public Property cMun() As String
    Public Property xMun() As String
    Public Property CEP() As String
End Class

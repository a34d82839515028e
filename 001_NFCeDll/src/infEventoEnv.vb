Imports System.Xml.Serialization

''' <summary>
''' infEvento of a sent evento. Id is "ID" + tpEvento + chNFe + nSeqEvento (2 digits), the URI the
''' signature references. Only one of CNPJ and CPF is written.
''' </summary>
Public Class infEventoEnv
    <XmlAttribute()>
    Public Property Id As String
    Public Property cOrgao As String
    Public Property tpAmb As String
    Public Property CNPJ As String
    Public Property CPF As String
    Public Property chNFe As String
    Public Property dhEvento As String
    Public Property tpEvento As String
    Public Property nSeqEvento As String
    Public Property verEvento As String
    Public Property detEvento As detEvento

    Public Function ShouldSerializeCNPJ() As Boolean
        Return Not String.IsNullOrEmpty(CNPJ)
    End Function
    Public Function ShouldSerializeCPF() As Boolean
        Return String.IsNullOrEmpty(CNPJ) AndAlso Not String.IsNullOrEmpty(CPF)
    End Function

    ''' <summary>
    ''' detEvento exists from the start: FuncoesNFe.GerarEventoNFe fills it without creating it.
    ''' </summary>
    Public Sub New()
        Me.detEvento = New detEvento
    End Sub
End Class

''' <summary>
''' infEvento of an answered event (inside retEvento).
''' </summary>
Public Class infEventoRet
    <XmlAttribute()>
    Public Property Id As String
    Public Property tpAmb As String
    Public Property verAplic As String
    Public Property cOrgao As String
    Public Property cStat As Integer
    Public Property xMotivo As String
    Public Property chNFe As String
    Public Property tpEvento As String
    Public Property xEvento As String
    Public Property nSeqEvento As String
    Public Property CNPJDest As String
    Public Property CPFDest As String
    Public Property emailDest As String
    Public Property dhRegEvento As String
    Public Property nProt As String
End Class

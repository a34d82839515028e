Imports System.Xml.Serialization

''' <summary>
''' Produto ou serviço do item (grupo I). Zero amounts of freight, insurance, discount and others
''' are not written.
''' </summary>
Public Class prod
    Public Property cProd As String
    Public Property cEAN As String
    Public Property xProd As String
    Public Property NCM As String
    Public Property CEST As String
    Public Property EXTIPI As String
    Public Property CFOP As String
    Public Property uCom As String
    ''' <summary>
    ''' qCom, vUnCom and vProd are stored independently. Nothing checks that vProd equals qCom ×
    ''' vUnCom, for example 2 × 5.00 = 10.00.
    ''' </summary>
    Public Property qCom As Decimal
    Public Property vUnCom As Decimal
    Public Property vProd As Decimal
    Public Property cEANTrib As String
    Public Property uTrib As String
    Public Property qTrib As Decimal
    Public Property vUnTrib As Decimal
    Public Property vFrete As Decimal
    Public Property vSeg As Decimal
    Public Property vDesc As Decimal
    Public Property vOutro As Decimal
    Public Property indTot As String
    ''' <summary>
    ''' XmlElement on a list writes each item as a sibling DI element with no wrapping element. The
    ''' same holds for med below.
    ''' </summary>
    <XmlElement("DI")>
    Public Property DI As List(Of DI)
    Public Property xPed As String
    Public Property nItemPed As String
    <XmlElement("med")>
    Public Property med As List(Of med)
    Public Property arma As arma
    Public Property comb As comb

    ''' <summary>
    ''' CEST is omitted when Nothing or empty.
    ''' </summary>
    Public Function ShouldSerializeCEST() As Boolean
        Return Not String.IsNullOrEmpty(CEST)
    End Function
    ''' <summary>
    ''' The test is &gt; 0, not &lt;&gt; 0, so a negative amount is omitted just as zero is. The
    ''' same applies to vSeg, vDesc and vOutro.
    ''' </summary>
    Public Function ShouldSerializevFrete() As Boolean
        Return vFrete > 0
    End Function
    Public Function ShouldSerializevSeg() As Boolean
        Return vSeg > 0
    End Function
    Public Function ShouldSerializevDesc() As Boolean
        Return vDesc > 0
    End Function
    Public Function ShouldSerializevOutro() As Boolean
        Return vOutro > 0
    End Function
End Class

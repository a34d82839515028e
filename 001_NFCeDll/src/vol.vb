' Transport volume data shaped for XmlSerializer. The serializer calls the ShouldSerialize methods
' by name to decide whether each optional member is written out.
Imports System.Collections.Generic
Imports System.Xml.Serialization

Public Class vol
    Public Sub New()
    End Sub

    Public Property qVol() As Integer


    Private Function ShouldSerializeqVol() As Boolean
    End Function

    Public Property esp() As String


    Public Function ShouldSerializeesp() As Boolean
        Return (esp IsNot Nothing AndAlso esp <> String.Empty)
    End Function

    Public Property marca() As String


    Public Function ShouldSerializemarca() As Boolean
        Return (marca IsNot Nothing AndAlso marca <> String.Empty)
    End Function

    Public Property nVol() As String


    Public Function ShouldSerializenVol() As Boolean
        ' Unlike esp and marca, an empty string still produces an nVol element; only Nothing
        ' leaves it out.
        Return (nVol IsNot Nothing)
    End Function

    ''' <summary>
    ''' Writes the nullable value as a plain decimal element. When it has no value,
    ''' ShouldSerializepesoL leaves the element out instead of writing a nil element.
    ''' </summary>
    <XmlElement(Type:=GetType(Decimal), DataType:="decimal", IsNullable:=False)> _
    Public Property pesoL() As Nullable(Of Decimal)


    Public Function ShouldSerializepesoL() As Boolean
        Return pesoL.HasValue
    End Function

    <XmlElement(Type:=GetType(Decimal), DataType:="decimal", IsNullable:=False)> _
    Public Property pesoB() As Nullable(Of Decimal)


    Public Function ShouldSerializepesoB() As Boolean
        Return pesoB.HasValue
    End Function

    ''' <summary>
    ''' Marking the list with XmlElement writes each item as its own lacres element directly inside
    ''' vol, with no wrapping collection element.
    ''' </summary>
    <XmlElement("")> _
    Public Property lacres() As List(Of lacres)

End Class

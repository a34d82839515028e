Imports System.Xml.Serialization

#Region "Classe Reboque"
''' <summary>
''' Classe de Reboque para o Grupo de Transporte
''' </summary>
''' <remarks>Camada de negócio da NF-e</remarks>
Public Class reboque
    ''' <summary>
    ''' Property names become the XML element names, so renaming one changes the format.
    ''' </summary>
    Public Property placa As String
    Public Property UF As String
    Public Property RTNC As String
    Public Property vagao As String
    Public Property balsa As String
End Class
#End Region

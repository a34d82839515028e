' Plain data holder for one XML schema: its tag, numeric ID, description and XSD file name. It
' also holds the signature and ID-attribute tags for single and batch documents, and the target
' namespace.
Imports System.IO
Imports System.Xml

Public Class InfSchema
    Public Property Tag As String
    Public Property ID As Integer
    Public Property Descricao As String
    Public Property ArquivoXSD As String 'NomeArquivo para o schema do XML
    Public Property TagAssinatura As String
    Public Property TagAtributoId As String
    Public Property TagLoteAssinatura As String
    Public Property TagLoteAtributoId As String
    Public Property TargetNameSpace As String
End Class

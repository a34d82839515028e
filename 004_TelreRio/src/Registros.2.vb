' Holds the form's web service settings, a URL list and working-directory paths for a schema file
' and image folder, and releases designer components on disposal.
Imports System.IO
Imports System.Xml

Partial Public Class Registros
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer

    Dim configServico As New ConfigServWeb
    Dim urlWs As New NFeLib.WebService.ListaUrl
    ''' <summary>
    ''' Built from the current directory when the form is created, so the path changes if the
    ''' process starts elsewhere.
    ''' </summary>
    Dim pathXsdV_310 As String = (Directory.GetCurrentDirectory & "\Xsd310\nfe_v3.10.xsd")
    Dim pathImg As String = (Directory.GetCurrentDirectory & "\img\")

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally so the base form is disposed even if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

Imports System.ComponentModel

''' <summary>
''' Results of the asynchronous authorisation calls, for the delegates of Reference.2.vb,
''' NFeLib/RetAutorizacao and br/gov/... (found from their namespaces by the outward lookup).
''' </summary>
Public Class nfeAutorizacaoLoteCompletedEventArgs
    Inherits AsyncCompletedEventArgs

    ''' <summary>
    ''' Raw results array of the asynchronous call; only element 0 is ever read, through Result.
    ''' </summary>
    Private ReadOnly results() As Object

    Friend Sub New(results() As Object, exception As Exception, cancelled As Boolean, userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result As Xml.XmlNode
        Get
            ' RaiseExceptionIfNecessary throws when the call failed or was cancelled, so Result
            ' never returns a node from a failed call.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), Xml.XmlNode)
        End Get
    End Property
End Class

''' <summary>
''' Adds nothing to its base, so Result is again element 0 of results cast to XmlNode.
''' </summary>
Public Class nfeAutorizacaoLoteZipCompletedEventArgs
    Inherits nfeAutorizacaoLoteCompletedEventArgs

    Friend Sub New(results() As Object, exception As Exception, cancelled As Boolean, userState As Object)
        MyBase.New(results, exception, cancelled, userState)
    End Sub
End Class

''' <summary>
''' Like the Zip variant, it only passes everything on to the base class and reuses its Result.
''' </summary>
Public Class nfeRetAutorizacaoLoteCompletedEventArgs
    Inherits nfeAutorizacaoLoteCompletedEventArgs

    Friend Sub New(results() As Object, exception As Exception, cancelled As Boolean, userState As Object)
        MyBase.New(results, exception, cancelled, userState)
    End Sub
End Class

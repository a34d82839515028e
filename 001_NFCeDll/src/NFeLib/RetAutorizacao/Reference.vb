' Declares the handler signature for the generated nfeRetAutorizacaoLote completion event, which
' receives the sender and that event's arguments.
Namespace NFeLib.RetAutorizacao
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")> _
    Public Delegate Sub nfeRetAutorizacaoLoteCompletedEventHandler(ByVal sender As Object, ByVal e As nfeRetAutorizacaoLoteCompletedEventArgs)
End Namespace

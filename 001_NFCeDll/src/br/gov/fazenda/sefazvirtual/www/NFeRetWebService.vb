' Declares the same result-retrieval completion handler in two namespaces. Each delegate takes the
' event argument type of its own namespace.
Namespace br.gov.fazenda.sefazvirtual.www
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")> _
    Public Delegate Sub nfeRetAutorizacaoLoteCompletedEventHandler(ByVal sender As Object, ByVal e As nfeRetAutorizacaoLoteCompletedEventArgs)
End Namespace
Namespace br.gov.rs.svrs.nfceRet
    ''' <summary>
    ''' The event argument type here resolves inside this namespace, so it is a different type from
    ''' the one above despite the shared name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")> _
    Public Delegate Sub nfeRetAutorizacaoLoteCompletedEventHandler(ByVal sender As Object, ByVal e As nfeRetAutorizacaoLoteCompletedEventArgs)
End Namespace

' Reads web-service settings from the WSUrls table joined to UFs through SefazAut, filtered by
' state, environment and document model. ConfigServico also filters by service and returns the row
' found by DataCommand.Find. ListaConfigServico returns every service for the combination through
' DataCommand.ListT. Values go in as command parameters built by DAL, not spliced into the SQL
' text.
Imports System.Text

Public Class ConfigServWeb
    Inherits WSUrls

    Public Shared Function ConfigServico(ByVal UF As String, ByVal tpAmb As String,
                                         ByVal modNF As String, ByVal servico As TipoServico) As ConfigServWeb
        Dim str As New StringBuilder

        str.Append("Select ")
        str.Append("W.Servico,W.Versao,")
        str.Append("W.Url,W.SefazAut,W.TpAmb,")
        str.Append("W.ModNF,U.CodUF,")
        str.Append("U.UF,W.TagResultSoap, ")
        str.Append("W.NomeClasse,W.SoapAction ")
        str.Append("From WSUrls W ")
        str.Append("Inner Join UFs U ")
        str.Append("On W.SefazAut = U.SefazAut ")
        str.Append("where U.UF = @UF ")
        str.Append("And W.TpAmb = @tpAmb ")
        str.Append("And W.ModNF = @modNF ")
        str.Append("And W.Servico = @servico ")

        Dim cmdConfig As IDbCommand = DAL.ObjectCommand(str.ToString)
        cmdConfig.Parameters.Add(DAL.ObjectParameter("@UF", UF))
        cmdConfig.Parameters.Add(DAL.ObjectParameter("@tpAmb", tpAmb))
        cmdConfig.Parameters.Add(DAL.ObjectParameter("@modNF", modNF))
        ' The service enum is matched by its member name, so W.Servico values must spell
        ' TipoServico members exactly.
        cmdConfig.Parameters.Add(DAL.ObjectParameter("@servico", servico.ToString))

        Return DataCommand.Find(Of ConfigServWeb)(cmdConfig)

    End Function

    Public Shared Function ListaConfigServico(ByVal UF As String, ByVal tpAmb As String, ByVal modNF As String) As List(Of ConfigServWeb)
        Dim str As New StringBuilder

        ' This list query selects no Url, SefazAut, TpAmb or UF column, so those values are not
        ' loaded for the returned items.
        str.Append("Select ")
        str.Append("W.Servico,W.Versao,")
        str.Append("W.ModNF,U.CodUF,W.TagResultSoap, ")
        str.Append("W.NomeClasse,W.SoapAction ")
        str.Append("From WSUrls W ")
        str.Append("Inner Join UFs U ")
        str.Append("On W.SefazAut = U.SefazAut ")
        str.Append("where U.UF = @UF ")
        str.Append("And W.TpAmb = @tpAmb ")
        str.Append("And W.ModNF = @modNF ")

        Dim cmdConfig As IDbCommand = DAL.ObjectCommand(str.ToString)
        cmdConfig.Parameters.Add(DAL.ObjectParameter("@UF", UF))
        cmdConfig.Parameters.Add(DAL.ObjectParameter("@tpAmb", tpAmb))
        cmdConfig.Parameters.Add(DAL.ObjectParameter("@modNF", modNF))

        Return DataCommand.ListT(Of ConfigServWeb)(cmdConfig)

    End Function

End Class

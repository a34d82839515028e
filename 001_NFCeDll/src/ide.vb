Imports System.Xml.Serialization

''' <summary>
''' Identificação da NF-e (grupo B). Elements left Nothing or empty are not written.
''' </summary>
Public Class ide
    ''' <summary>
    ''' Every field is a string, so codes and date-times reach the XML exactly as given. Nothing
    ''' here formats or validates them.
    ''' </summary>
    Public Property cUF As String
    Public Property cNF As String
    Public Property natOp As String
    ''' <summary>
    ''' Bracketed because Mod is a Visual Basic keyword. It is serialised under the name mod.
    ''' </summary>
    Public Property [mod] As String
    Public Property serie As String
    Public Property nNF As String
    Public Property dhEmi As String
    Public Property dhSaiEnt As String
    Public Property tpNF As String
    Public Property idDest As String
    Public Property cMunFG As String
    Public Property tpImp As String
    Public Property tpEmis As String
    Public Property cDV As String
    Public Property tpAmb As String
    Public Property finNFe As String
    Public Property indFinal As String
    Public Property indPres As String
    Public Property procEmi As String
    Public Property verProc As String
    Public Property dhCont As String
    Public Property xJust As String
    ''' <summary>
    ''' Nota referenciada (devolução, complemento, ajuste); GerarNFe assigns only one.
    ''' </summary>
    Public Property NFref As NFref

    ''' <summary>
    ''' XmlSerializer calls ShouldSerialize plus the property name and omits the element when it
    ''' returns False. Both Nothing and "" are therefore left out.
    ''' </summary>
    Public Function ShouldSerializedhSaiEnt() As Boolean
        Return Not String.IsNullOrEmpty(dhSaiEnt)
    End Function
    Public Function ShouldSerializeidDest() As Boolean
        Return Not String.IsNullOrEmpty(idDest)
    End Function
    Public Function ShouldSerializeindFinal() As Boolean
        Return Not String.IsNullOrEmpty(indFinal)
    End Function
    Public Function ShouldSerializeindPres() As Boolean
        Return Not String.IsNullOrEmpty(indPres)
    End Function
    Public Function ShouldSerializedhCont() As Boolean
        Return Not String.IsNullOrEmpty(dhCont)
    End Function
    ''' <summary>
    ''' The other fields have no such method, so they are written even when empty, as empty elements
    ''' or not at all if Nothing.
    ''' </summary>
    Public Function ShouldSerializexJust() As Boolean
        Return Not String.IsNullOrEmpty(xJust)
    End Function
End Class

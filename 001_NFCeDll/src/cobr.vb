''' <summary>
''' Each property serializes as an element with its own name; the dup list emits one unwrapped dup
''' element per entry.
''' </summary>
Public Class cobr

    <Xml.Serialization.XmlElementAttribute("fat")>
    Public Property fat As fat

    <Xml.Serialization.XmlElementAttribute("dup")>
    Public Property dup As List(Of dup)

    <Xml.Serialization.XmlElementAttribute("card")>
    Public Property card As card

    <Xml.Serialization.XmlElementAttribute("pag")>
    Public Property pag As pag

End Class

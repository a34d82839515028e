''' <summary>
''' Writes an XmlDocument to a file as UTF-8 without indentation. It creates the target directory
''' first when that directory is missing.
''' </summary>
Public Class RetornoProtocoloXMLvb

    Public Shared Sub SalvarXml(ByVal xmlDoc As Xml.XmlDocument, ByVal pathDir As String, ByVal nameFile As String)
        If (Not IO.Directory.Exists(pathDir)) Then IO.Directory.CreateDirectory(pathDir)
        ' Joins the directory and file name with a backslash. A file that already has that name is
        ' overwritten.
        Using writer As New Xml.XmlTextWriter(pathDir & "\" & nameFile, System.Text.Encoding.UTF8)
            writer.Formatting = Xml.Formatting.None
            xmlDoc.Save(writer)
        End Using
    End Sub
End Class

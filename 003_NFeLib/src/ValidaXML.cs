using System.IO;
using System.Text;
using System.Xml;
using System.Xml.Schema;

namespace NFeLib
{
    /// <summary>
    /// Checks a document against an XSD file. Erro keeps the last error of the voiding and
    /// event jobs.
    /// </summary>
    public class ValidaXML
    {
        public static string Erro { get; set; } = string.Empty;

        /// <summary>
        /// Returns "" when the document is valid, else the schema errors, one a line. The path may
        /// use backslashes.
        /// </summary>
        public static string ValidarXML(XmlDocument xml, string caminhoXsd)
        {
            StringBuilder erros = new StringBuilder();
            XmlReaderSettings settings = new XmlReaderSettings { ValidationType = ValidationType.Schema };
            settings.Schemas.Add(null, caminhoXsd.Replace('\\', Path.DirectorySeparatorChar));
            settings.ValidationEventHandler += (sender, e) => erros.AppendLine(e.Message);
            using (XmlReader reader = XmlReader.Create(new StringReader(xml.OuterXml), settings))
                while (reader.Read()) { }
            Erro = erros.ToString();
            return Erro;
        }
    }
}

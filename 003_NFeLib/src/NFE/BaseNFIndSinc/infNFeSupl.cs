/*
 * Holds the supplementary qrCode and urlChave block and does its own XML reading and writing
 * through IXmlSerializable. WriteXml emits qrCode as CDATA and writes urlChave only when it is
 * set; ReadXml expects that same element sequence back.
 */
namespace NFeLib.NFE.BaseNFIndSinc
{
	[System.Serializable()]
    public class infNFeSupl : System.Xml.Serialization.IXmlSerializable
	{
		private string m_qrCode;
		private string m_urlChave;
		
		public infNFeSupl() : base()
		{
		}
		
        public string qrCode
        {
            get { return m_qrCode; }
            set { m_qrCode = value; }
        }


        public string urlChave
        {
            get { return m_urlChave; }
            set { m_urlChave = value; }
        }



        /// <summary>
        /// Returning null supplies no schema for this type.
        /// </summary>
        public System.Xml.Schema.XmlSchema GetSchema()
        {
            return (null);
        }


        public void ReadXml(System.Xml.XmlReader reader)
        {
            // The wrapper start tag is matched by the class name, so it must be literally
            // infNFeSupl, and qrCode must come next or ReadStartElement throws.
            reader.ReadStartElement(typeof(infNFeSupl).Name);

            reader.ReadStartElement("qrCode");

            this.qrCode = reader.ReadString();


            reader.ReadEndElement();

            // urlChave is optional; when it is absent the reader is already on the closing wrapper
            // tag.
            if (reader.IsStartElement("urlChave"))
            {
                reader.ReadStartElement("urlChave");

                this.urlChave = reader.ReadString();


                reader.ReadEndElement();
            }

            reader.ReadEndElement();
        }

        public void WriteXml(System.Xml.XmlWriter writer)
        {
            writer.WriteStartElement("qrCode");
            // CDATA keeps characters such as & in the QR code text unescaped; a null qrCode still
            // writes the element, with an empty CDATA block.
            writer.WriteCData(qrCode);
            writer.WriteEndElement();

            if (this.urlChave == null)
                return;
            writer.WriteStartElement("urlChave");
            writer.WriteString(urlChave);
            writer.WriteEndElement();
        }
	}
}

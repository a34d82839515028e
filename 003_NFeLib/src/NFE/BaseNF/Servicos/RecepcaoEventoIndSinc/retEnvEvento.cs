/*
 * XmlSerializer reads the event answer into this class, matching the root by name and namespace.
 * versao is taken from an attribute and the other fields from elements of the same name.
 */
using System.Collections.Generic;
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Servicos.RecepcaoEventoIndSinc
{
    /// <summary>
    /// Answer to envEvento: the batch's status and one retEvento per event sent.
    /// </summary>
    [XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "retEnvEvento", DataType = "string")]
    public class retEnvEvento
    {
        [XmlAttribute]
        public string versao { get; set; }
        public string idLote { get; set; }
        public string tpAmb { get; set; }
        public string verAplic { get; set; }
        public string cOrgao { get; set; }
        /// <summary>
        /// The batch's status as an int. The outcome of each single event is in its own retEvento.
        /// </summary>
        public int cStat { get; set; }
        public string xMotivo { get; set; }
        /// <summary>
        /// One retEvento element per event, repeated directly under the root with no wrapper.
        /// </summary>
        [XmlElement("retEvento")]
        public List<retEvento> retEvento { get; set; }
    }
}

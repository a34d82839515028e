/*
 * XmlSerializer reads the authority's answer into this class, matching the root by name and the
 * portal namespace. Every element fills the property of the same name, and versao comes from the
 * root's attribute.
 */
using System.Collections.Generic;
using System.Xml.Serialization;
using NFeLib.NFE.BaseNF.ProtocoloIndSinc;

namespace NFeLib.NFE.BaseNF.Servicos.AutorizacaoIndSinc;

/// <summary>
/// Answer to consReciNFe: the batch's status and, once processed (104), one protNFe per document.
/// </summary>
[XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "retConsReciNFe", DataType = "string")]
public class retConsReciNFe
{
    [XmlAttribute]
    public string versao { get; set; }
    public string tpAmb { get; set; }
    public string verAplic { get; set; }
    public string nRec { get; set; }
    /// <summary>
    /// Read as int, so a status that is not a whole number makes deserialization fail.
    /// </summary>
    public int cStat { get; set; }
    public string xMotivo { get; set; }
    public string cUF { get; set; }
    public string dhRecbto { get; set; }
    /// <summary>
    /// XmlElement makes the protNFe elements repeat directly under the root, with no wrapper
    /// element around the list.
    /// </summary>
    [XmlElement("protNFe")]
    public List<protNFe> protNFe { get; set; }
}

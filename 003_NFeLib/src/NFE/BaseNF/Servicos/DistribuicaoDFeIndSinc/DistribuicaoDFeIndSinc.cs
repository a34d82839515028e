/*
 * Types for the distribution and recipient-query services, mapped to XML by XmlSerializer. distNSU
 * builds the NSU part of a request and emits only the members that hold text. retDistDFeInt reads
 * a distribution reply whose loteDistDFeInt holds docZip items, each a base64 payload with NSU and
 * schema attributes. retConsNFeDest reads a recipient-query reply as ret items, and each item has
 * slots for a resNFe, a resCanc and a resCCe summary. resNFe, resCanc and NFeDestinadas all reuse
 * the fields of resConsDest.
 */
using System;
using System.Collections.Generic;
using System.Xml.Serialization;
using NFeLib.NFE.BaseNF.AssinaturaDigIndSinc;

namespace NFeLib.NFE.BaseNF.Servicos.DistribuicaoDFeIndSinc
{
    /// <summary>
    /// Each member has a ShouldSerialize method, which XmlSerializer finds by naming convention and
    /// calls before writing that member; a false result drops the element entirely.
    /// </summary>
    public class distNSU
    {
        private string m_ultNSU;
        /// <summary>
        /// Null is turned into "" and compared with the empty string, so both null and "" give
        /// false and leave ultNSU out. For example, ultNSU = "000000000000000" gives true and is
        /// written.
        /// </summary>
        public bool ShouldSerializeultNSU()
        {
            return ((ultNSU ?? "") != (string.Empty ?? ""));
        }

        public string ultNSU
        {
            get
            {
                return m_ultNSU;
            }
            set
            {
                m_ultNSU = value;
            }
        }
        private string m_consNSU;
        /// <summary>
        /// Same rule as for ultNSU: consNSU is written only when it holds at least one character.
        /// </summary>
        public bool ShouldSerializeconsNSU()
        {
            return ((consNSU ?? "") != (string.Empty ?? ""));
        }

        public string consNSU
        {
            get
            {
                return m_consNSU;
            }
            set
            {
                m_consNSU = value;
            }
        }
        private string m_NSU;
        /// <summary>
        /// Same rule again, so setting only one of the three members yields a selector that
        /// contains just that element.
        /// </summary>
        public bool ShouldSerializeNSU()
        {
            return ((NSU ?? "") != (string.Empty ?? ""));
        }

        public string NSU
        {
            get
            {
                return m_NSU;
            }
            set
            {
                m_NSU = value;
            }
        }
    }
    [System.Xml.Serialization.XmlType(Namespace = "http://www.portalfiscal.inf.br/nfe")]
    public class docZip
    {
        private string m_NSU;

        /// <summary>
        /// Read from an attribute typed xs:token; it stays a string, so any leading zeros in the
        /// received text are kept.
        /// </summary>
        [System.Xml.Serialization.XmlAttribute(DataType = "token")]
        public string NSU
        {
            get
            {
                return this.m_NSU;
            }
            set
            {
                this.m_NSU = value;
            }
        }

        private string m_schema;

        [System.Xml.Serialization.XmlAttribute()]
        public string schema
        {
            get
            {
                return this.m_schema;
            }
            set
            {
                this.m_schema = value;
            }
        }
        private byte[] m_Value;

        /// <summary>
        /// XmlText with base64Binary makes the element's own text the payload. The serializer
        /// decodes the base64 into these bytes on read and encodes them on write. The bytes are
        /// kept exactly as decoded, with no further processing in this class.
        /// </summary>
        [System.Xml.Serialization.XmlText(DataType = "base64Binary")]
        public byte[] Value
        {
            get
            {
                return this.m_Value;
            }
            set
            {
                this.m_Value = value;
            }
        }
    }

    public class loteDistDFeInt
    {
        private List<docZip> m_docZip;

        /// <summary>
        /// Each item appears as a repeated docZip child with no wrapper element around the list.
        /// </summary>
        [System.Xml.Serialization.XmlElement("docZip")]
        public List<docZip> docZip
        {
            get
            {
                return this.m_docZip;
            }
            set
            {
                this.m_docZip = value;
            }
        }

        /// <summary>
        /// The list starts empty rather than null, so callers can iterate docZip without a null
        /// check when the reply had no documents.
        /// </summary>
        public loteDistDFeInt()
        {
            this.docZip = new List<docZip>();
        }
    }

    /// <summary>
    /// Extends the resConsDest summary with three extra properties. Because they are public
    /// read/write properties, XmlSerializer also writes them as elements whenever an NFeDestinadas
    /// is serialized.
    /// </summary>
    public class NFeDestinadas : resConsDest
    {
        private int m_CodigoProduto;
        public int CodigoProduto
        {
            get { return m_CodigoProduto; }
            set { m_CodigoProduto = value; }
        }

        private string m_Observacao;
        public string Observacao
        {
            get { return m_Observacao; }
            set { m_Observacao = value; }
        }

        private string m_Comprador;
        public string Comprador
        {
            get
            {
                return m_Comprador;
            }
            set
            {
                m_Comprador = value;
            }
        }

        /// <summary>
        /// Observacao starts as an empty string, so reading it needs no null check; CodigoProduto
        /// starts at 0 and Comprador at null.
        /// </summary>
        public NFeDestinadas()
            : base()
        {
            Observacao = string.Empty;
        }
    }

    /// <summary>
    /// Reply of the recipient query. Every scalar member is a string, so cStat and the NSU values
    /// keep the exact text received.
    /// </summary>
    [System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "retConsNFeDest", DataType = "string")]
    public class retConsNFeDest
    {
        private string m_versao;
        [System.Xml.Serialization.XmlAttribute()]
        public string versao
        {
            get
            {
                return this.m_versao;
            }
            set
            {
                this.m_versao = value;
            }
        }
        private string m_tpAmb;
        public string tpAmb
        {
            get
            {
                return this.m_tpAmb;
            }
            set
            {
                this.m_tpAmb = value;
            }
        }
        private string m_verAplic;
        public string verAplic
        {
            get
            {
                return this.m_verAplic;
            }
            set
            {
                this.m_verAplic = value;
            }
        }
        private string m_cStat;
        public string cStat
        {
            get
            {
                return this.m_cStat;
            }
            set
            {
                this.m_cStat = value;
            }
        }
        private string m_xMotivo;
        public string xMotivo
        {
            get
            {
                return this.m_xMotivo;
            }
            set
            {
                this.m_xMotivo = value;
            }
        }
        private string m_dhResp;
        public string dhResp
        {
            get
            {
                return this.m_dhResp;
            }
            set
            {
                this.m_dhResp = value;
            }
        }
        private string m_indCont;
        public string indCont
        {
            get
            {
                return this.m_indCont;
            }
            set
            {
                this.m_indCont = value;
            }
        }
        /// <summary>
        /// Comparing two NSU strings orders them as text. For example, "9" sorts after "10" unless
        /// both have the same width, so parse them before any numeric comparison.
        /// </summary>
        private string m_ultNSU;
        public string ultNSU
        {
            get
            {
                return this.m_ultNSU;
            }
            set
            {
                this.m_ultNSU = value;
            }
        }

        private List<ret> m_ret;

        /// <summary>
        /// Repeated ret children are gathered straight into this list with no wrapper element. The
        /// constructor makes the list empty, so a reply without any ret still gives a usable list.
        /// </summary>
        [System.Xml.Serialization.XmlElement("")]
        public List<ret> ret
        {
            get
            {
                return this.m_ret;
            }
            set
            {
                this.m_ret = value;
            }
        }

        public retConsNFeDest()
        {
            this.ret = new List<ret>();
        }
    }

    /// <summary>
    /// Each of the three summaries is filled only when its element appears, and the others stay
    /// null, so check each one before use.
    /// </summary>
    public class ret
    {
        private resNFe m_resNFe;
        public resNFe resNFe
        {
            get
            {
                return this.m_resNFe;
            }
            set
            {
                this.m_resNFe = value;
            }
        }
        private resCanc m_resCanc;
        public resCanc resCanc
        {
            get
            {
                return this.m_resCanc;
            }
            set
            {
                this.m_resCanc = value;
            }
        }

        private resCCe m_resCCe;
        public resCCe resCCe
        {
            get
            {
                return this.m_resCCe;
            }
            set
            {
                this.m_resCCe = value;
            }
        }
    }

    /// <summary>
    /// Adds no members, so a resNFe element is read into the resConsDest fields. Its XmlRoot also
    /// lets it be read or written as a standalone root in the portalfiscal namespace.
    /// </summary>
    [System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "resNFe", DataType = "string")]
    public class resNFe : resConsDest
    {
    }

    /// <summary>
    /// Adds no members; a resCanc element is read into the same resConsDest fields as resNFe.
    /// </summary>
    public class resCanc : resConsDest
    {
    }

    /// <summary>
    /// Shared field set for the summaries. NSU is an attribute, and every other member is a child
    /// element.
    /// </summary>
    public class resConsDest
    {
        private string m_NSU;
        [System.Xml.Serialization.XmlAttribute()]
        public string NSU
        {
            get
            {
                return this.m_NSU;
            }
            set
            {
                this.m_NSU = value;
            }
        }
        private string m_chNFe;
        public string chNFe
        {
            get
            {
                return this.m_chNFe;
            }
            set
            {
                this.m_chNFe = value;
            }
        }
        private string m_CNPJ;
        public string CNPJ
        {
            get
            {
                return this.m_CNPJ;
            }
            set
            {
                this.m_CNPJ = value;
            }
        }
        private string m_xNome;
        public string xNome
        {
            get
            {
                return this.m_xNome;
            }
            set
            {
                this.m_xNome = value;
            }
        }
        private string m_IE;
        public string IE
        {
            get
            {
                return this.m_IE;
            }
            set
            {
                this.m_IE = value;
            }
        }
        /// <summary>
        /// DateTime and decimal members are value types. XmlSerializer writes them on every
        /// serialization even when never set, so dEmi then goes out as DateTime.MinValue. Reading
        /// throws if an element's text is not a valid xs:dateTime or xs:decimal.
        /// </summary>
        private DateTime m_dEmi;
        public DateTime dEmi
        {
            get
            {
                return this.m_dEmi;
            }
            set
            {
                this.m_dEmi = value;
            }
        }
        private string m_tpNF;
        public string tpNF
        {
            get
            {
                return this.m_tpNF;
            }
            set
            {
                this.m_tpNF = value;
            }
        }
        /// <summary>
        /// Parsed as xs:decimal, which always uses a dot as the separator regardless of culture.
        /// For example, the text 1234.56 reads as 1234.56m, while 1234,56 makes deserialization
        /// throw.
        /// </summary>
        private decimal m_vNF;
        public decimal vNF
        {
            get
            {
                return this.m_vNF;
            }
            set
            {
                this.m_vNF = value;
            }
        }
        private string m_digVal;
        public string digVal
        {
            get
            {
                return this.m_digVal;
            }
            set
            {
                this.m_digVal = value;
            }
        }
        private DateTime m_dhRecbto;
        public DateTime dhRecbto
        {
            get
            {
                return this.m_dhRecbto;
            }
            set
            {
                this.m_dhRecbto = value;
            }
        }
        private string m_cSitNFe;
        public string cSitNFe
        {
            get
            {
                return this.m_cSitNFe;
            }
            set
            {
                this.m_cSitNFe = value;
            }
        }
        private string m_cSitConf;
        public string cSitConf
        {
            get
            {
                return this.m_cSitConf;
            }
            set
            {
                this.m_cSitConf = value;
            }
        }
    }

    /// <summary>
    /// Event-style summary. Unlike resConsDest, its NSU has no XmlAttribute, so NSU is read and
    /// written as a child element. Its date is a string, so no date parsing takes place.
    /// </summary>
    public class resCCe
    {
        private string m_NSU;
        public string NSU
        {
            get
            {
                return this.m_NSU;
            }
            set
            {
                this.m_NSU = value;
            }
        }
        private string m_chNFe;
        public string chNFe
        {
            get
            {
                return this.m_chNFe;
            }
            set
            {
                this.m_chNFe = value;
            }
        }
        private string m_dhEvento;
        public string dhEvento
        {
            get
            {
                return this.m_dhEvento;
            }
            set
            {
                this.m_dhEvento = value;
            }
        }
        private string m_tpEvento;
        public string tpEvento
        {
            get
            {
                return this.m_tpEvento;
            }
            set
            {
                this.m_tpEvento = value;
            }
        }
        private string m_nSeqEvento;
        public string nSeqEvento
        {
            get
            {
                return this.m_nSeqEvento;
            }
            set
            {
                this.m_nSeqEvento = value;
            }
        }
        private string m_descEvento;
        public string descEvento
        {
            get
            {
                return this.m_descEvento;
            }
            set
            {
                this.m_descEvento = value;
            }
        }
        private string m_xCorrecao;
        public string xCorrecao
        {
            get
            {
                return this.m_xCorrecao;
            }
            set
            {
                this.m_xCorrecao = value;
            }
        }

    }

    /// <summary>
    /// Reply of the distribution service; all members except the batch are strings kept exactly as
    /// received.
    /// </summary>
    [System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "retDistDFeInt", DataType = "string")]
    public class retDistDFeInt
    {
        private string m_versao;
        [System.Xml.Serialization.XmlAttribute()]
        public string versao
        {
            get
            {
                return this.m_versao;
            }
            set
            {
                this.m_versao = value;
            }
        }
        private string m_tpAmb;
        public string tpAmb
        {
            get
            {
                return this.m_tpAmb;
            }
            set
            {
                this.m_tpAmb = value;
            }
        }
        private string m_verAplic;
        public string verAplic
        {
            get
            {
                return this.m_verAplic;
            }
            set
            {
                this.m_verAplic = value;
            }
        }
        private string m_cStat;
        public string cStat
        {
            get
            {
                return this.m_cStat;
            }
            set
            {
                this.m_cStat = value;
            }
        }
        private string m_xMotivo;
        public string xMotivo
        {
            get
            {
                return this.m_xMotivo;
            }
            set
            {
                this.m_xMotivo = value;
            }
        }
        private string m_dhResp;
        public string dhResp
        {
            get
            {
                return this.m_dhResp;
            }
            set
            {
                this.m_dhResp = value;
            }
        }
        /// <summary>
        /// ultNSU and maxNSU stay strings. For example, "000000000000099" and "000000000000100"
        /// compare correctly as text only because both have the same width.
        /// </summary>
        private string m_ultNSU;
        public string ultNSU
        {
            get
            {
                return this.m_ultNSU;
            }
            set
            {
                this.m_ultNSU = value;
            }
        }
        private string m_maxNSU;
        public string maxNSU
        {
            get
            {
                return this.m_maxNSU;
            }
            set
            {
                this.m_maxNSU = value;
            }
        }
      
        private loteDistDFeInt m_loteDistDFeInt;
        public loteDistDFeInt loteDistDFeInt
        {
            get
            {
                return this.m_loteDistDFeInt;
            }
            set
            {
                this.m_loteDistDFeInt = value;
            }
        }

        /// <summary>
        /// loteDistDFeInt starts as an empty batch. When a reply lacks that element, the serializer
        /// leaves this instance in place, so loteDistDFeInt.docZip is an empty list rather than a
        /// null reference.
        /// </summary>
        public retDistDFeInt()
        {
            this.loteDistDFeInt = new loteDistDFeInt();
        }
    }

}

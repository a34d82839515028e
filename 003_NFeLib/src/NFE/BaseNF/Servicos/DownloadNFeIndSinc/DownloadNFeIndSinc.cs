/*
 * Request and reply shapes for downloading notes by key, mapped by XmlSerializer. A downloadNFe is
 * filled with tpAmb, CNPJ and chNFe, then serialized with its preset xServ. The reply is read into
 * retDownloadNFe. Each retNFe item there gives a cStat and xMotivo for one chNFe and, inside
 * procNFe, a note parsed with the nfeProc type from NFeLib.NFE.BaseNFIndSinc.
 */
using System.Collections.Generic;
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Servicos.DownloadNFeIndSinc
{
    [System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "downloadNFe", DataType = "string")]
    public class downloadNFe
    {
        /// <summary>
        /// xServ is preset to fixed service text, so callers only set the other members; assigning
        /// xServ afterwards replaces the text that is sent.
        /// </summary>
        public downloadNFe()
        {
            this.xServ = "DOWNLOAD NFE";
        }
        /// <summary>
        /// A string written as an attribute of the downloadNFe root; a null value omits the
        /// attribute.
        /// </summary>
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
        private string m_xServ;
        public string xServ
        {
            get
            {
                return this.m_xServ;
            }
            set
            {
                this.m_xServ = value;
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
    }

    /// <summary>
    /// schema is read from an attribute; the nfeProc element, when present, is parsed with the
    /// nfeProc type and otherwise stays null.
    /// </summary>
    public class procNFe
    {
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

        private NFeLib.NFE.BaseNFIndSinc.nfeProc m_nfeProc;
        public NFeLib.NFE.BaseNFIndSinc.nfeProc nfeProc
        {
            get
            {
                return this.m_nfeProc;
            }
            set
            {
                this.m_nfeProc = value;
            }
        }
    }

    [System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "retDownloadNFe", DataType = "string")]
    public class retDownloadNFe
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
        /// <summary>
        /// cStat is an int here, so non-numeric text makes deserialization throw and an absent
        /// element leaves 0; any leading zeros in the received code are lost.
        /// </summary>
        private int m_cStat;
        public int cStat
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
        private List<retNFe> m_retNFe;
        /// <summary>
        /// Repeated retNFe children go straight into this list with no wrapper. No constructor
        /// creates the list, so code that builds a retDownloadNFe by hand must assign one before
        /// adding items.
        /// </summary>
        [System.Xml.Serialization.XmlElement("")]
        public List<retNFe> retNFe
        {
            get
            {
                return this.m_retNFe;
            }
            set
            {
                this.m_retNFe = value;
            }
        }
    }

    /// <summary>
    /// Per-key result. procNFe stays null when its element is absent, so check it before reading
    /// procNFe.nfeProc.
    /// </summary>
    public class retNFe
    {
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
        private int m_cStat;
        public int cStat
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
        /// <summary>
        /// Set by the serializer only when a procNFe child exists under this retNFe.
        /// </summary>
        private procNFe m_procNFe;
        public procNFe procNFe
        {
            get
            {
                return this.m_procNFe;
            }
            set
            {
                this.m_procNFe = value;
            }
        }
    }
}

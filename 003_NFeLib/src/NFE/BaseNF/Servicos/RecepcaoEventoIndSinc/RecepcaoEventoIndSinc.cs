/*
 * Types for sending events on notes and reading the results, mapped by XmlSerializer. envEvento
 * wraps an idLote and one evento. evento holds an infEventoEnv, whose detEvento carries the
 * event-specific text, plus an XML-DSig Signature. infEventoRet and infRec read reply data.
 * procEvento and procEventoNFe each pair an evento with a retEvento under different root element
 * names. envEvento creates its evento and infEventoEnv creates its detEvento, but evento.infEvento
 * starts null and must be assigned before it is filled.
 */
using System.Xml.Serialization;
using NFeLib.NFE.BaseNF.AssinaturaDigIndSinc;

namespace NFeLib.NFE.BaseNF.Servicos.RecepcaoEventoIndSinc
{
    /// <summary>
    /// Gathers fields for several kinds of event in one class. Each member is a string, and a null
    /// one is not written, so only the members that were set appear under detEvento.
    /// </summary>
    public class detEvento
    {
        private string m_versao;

        /// <summary>
        /// Written as an attribute of detEvento, separate from the versao attributes of evento and
        /// envEvento.
        /// </summary>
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

        private string m_nProt;

        public string nProt
        {
            get
            {
                return this.m_nProt;
            }
            set
            {
                this.m_nProt = value;
            }
        }

        private string m_xJust;

        public string xJust
        {
            get
            {
                return this.m_xJust;
            }
            set
            {
                this.m_xJust = value;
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

        private string m_xCondUso;

        public string xCondUso
        {
            get
            {
                return this.m_xCondUso;
            }
            set
            {
                this.m_xCondUso = value;
            }
        }
    }

    [System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "envEvento", DataType = "string")]
    public class envEvento
    {
        /// <summary>
        /// Creates the evento but not its infEvento; assign an infEventoEnv to evento.infEvento
        /// before setting its members, or a NullReferenceException follows.
        /// </summary>
        public envEvento()
        {
            this.evento = new evento();
        }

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

        private string m_idLote;

        /// <summary>
        /// A string, so the value is sent exactly as given, including any leading zeros.
        /// </summary>
        public string idLote
        {
            get
            {
                return this.m_idLote;
            }
            set
            {
                this.m_idLote = value;
            }
        }

        private evento m_evento;

        public evento evento
        {
            get
            {
                return this.m_evento;
            }
            set
            {
                this.m_evento = value;
            }
        }
    }

    /// <summary>
    /// XmlRoot lets an evento be serialized or read as a standalone root in the portalfiscal
    /// namespace, besides appearing nested in envEvento, procEvento and procEventoNFe.
    /// </summary>
    [System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "evento", DataType = "string")]
    public class evento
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

        private infEventoEnv m_infEvento;

        public infEventoEnv infEvento
        {
            get
            {
                return this.m_infEvento;
            }
            set
            {
                this.m_infEvento = value;
            }
        }

        private NFeLib.NFE.BaseNF.AssinaturaDigIndSinc.Signature m_Signature;

        /// <summary>
        /// Signature goes into the XML-DSig namespace; a null value leaves the element out.
        /// </summary>
        [System.Xml.Serialization.XmlElement(Namespace = "http://www.w3.org/2000/09/xmldsig#")]
        public NFeLib.NFE.BaseNF.AssinaturaDigIndSinc.Signature Signature
        {
            get
            {
                return this.m_Signature;
            }
            set
            {
                this.m_Signature = value;
            }
        }
    }

    public class infEventoEnv
    {
        private string m_Id;

        /// <summary>
        /// Id is written as an attribute of infEvento, and the other members are child elements.
        /// </summary>
        [System.Xml.Serialization.XmlAttribute()]
        public string Id
        {
            get
            {
                return this.m_Id;
            }
            set
            {
                this.m_Id = value;
            }
        }

        private string m_cOrgao;

        public string cOrgao
        {
            get
            {
                return this.m_cOrgao;
            }
            set
            {
                this.m_cOrgao = value;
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

        /// <summary>
        /// XmlSerializer calls this before writing CNPJ, and null or empty gives false and omits
        /// the element. For example, with CNPJ = "" and CPF set, only the CPF element is written.
        /// </summary>
        public bool ShouldSerializeCNPJ()
        {
            return ((CNPJ ?? "") != (string.Empty ?? ""));
        }

        private string m_CPF;

        public string CPF
        {
            get
            {
                return this.m_CPF;
            }
            set
            {
                this.m_CPF = value;
            }
        }

        /// <summary>
        /// Same rule for CPF; if both CNPJ and CPF are null or empty, neither element is written.
        /// </summary>
        public bool ShouldSerializeCPF()
        {
            return ((CPF ?? "") != (string.Empty ?? ""));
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

        private string m_verEvento;

        public string verEvento
        {
            get
            {
                return this.m_verEvento;
            }
            set
            {
                this.m_verEvento = value;
            }
        }

        private detEvento m_detEvento;

        public detEvento detEvento
        {
            get
            {
                return this.m_detEvento;
            }
            set
            {
                this.m_detEvento = value;
            }
        }

        /// <summary>
        /// Because detEvento is pre-created, a new infEventoEnv always writes a detEvento element,
        /// an empty one if no field is set, unless detEvento is set to null.
        /// </summary>
        public infEventoEnv()
        {
            this.detEvento = new detEvento();
        }
    }

    /// <summary>
    /// Its XmlRoot names infEvento but gives no namespace, so reading it as a document root expects
    /// an infEvento element in no namespace.
    /// </summary>
    [System.Xml.Serialization.XmlRoot(ElementName = "infEvento", DataType = "string")]
    public class infEventoRet
    {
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

        private string m_cOrgao;

        public string cOrgao
        {
            get
            {
                return this.m_cOrgao;
            }
            set
            {
                this.m_cOrgao = value;
            }
        }

        /// <summary>
        /// cStat is an int: non-numeric text makes reading throw, and an absent element leaves 0.
        /// The timestamps below remain plain strings.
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

        private string m_xEvento;

        public string xEvento
        {
            get
            {
                return this.m_xEvento;
            }
            set
            {
                this.m_xEvento = value;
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

        private string m_CNPJDest;

        public string CNPJDest
        {
            get
            {
                return this.m_CNPJDest;
            }
            set
            {
                this.m_CNPJDest = value;
            }
        }

        private string m_CPFDest;

        public string CPFDest
        {
            get
            {
                return this.m_CPFDest;
            }
            set
            {
                this.m_CPFDest = value;
            }
        }

        private string m_emailDest;

        public string emailDest
        {
            get
            {
                return this.m_emailDest;
            }
            set
            {
                this.m_emailDest = value;
            }
        }

        private string m_dhRegEvento;

        public string dhRegEvento
        {
            get
            {
                return this.m_dhRegEvento;
            }
            set
            {
                this.m_dhRegEvento = value;
            }
        }

        private string m_nProt;

        public string nProt
        {
            get
            {
                return this.m_nProt;
            }
            set
            {
                this.m_nProt = value;
            }
        }
    }

    /// <summary>
    /// nRec is kept as text; tMed is an int, so it is 0 when the element is absent, and non-numeric
    /// text makes reading throw.
    /// </summary>
    public class infRec
    {
        private string m_nRec;

        public string nRec
        {
            get
            {
                return this.m_nRec;
            }
            set
            {
                this.m_nRec = value;
            }
        }

        private int m_tMed;

        public int tMed
        {
            get
            {
                return this.m_tMed;
            }
            set
            {
                this.m_tMed = value;
            }
        }
    }

    /// <summary>
    /// Same members as procEventoNFe but a different root name. XmlSerializer rejects a root
    /// element whose name does not match, so a document must be read with the type named after its
    /// root.
    /// </summary>
    [System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "procEvento", DataType = "string")]
    public class procEvento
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

        private evento m_evento;

         public evento evento
        {
            get
            {
                return this.m_evento;
            }
            set
            {
                this.m_evento = value;
            }
        }

        private retEvento m_retEvento;
        public retEvento retEvento
        {
            get
            {
                return this.m_retEvento;
            }
            set
            {
                this.m_retEvento = value;
            }
        }
    }

    /// <summary>
    /// No constructor, so evento and retEvento stay null when their elements are missing and must
    /// be checked after reading.
    /// </summary>
    [System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "procEventoNFe", DataType = "string")]
    public class procEventoNFe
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

        private evento m_evento;

        public evento evento
        {
            get
            {
                return this.m_evento;
            }
            set
            {
                this.m_evento = value;
            }
        }

        private retEvento m_retEvento;

        public retEvento retEvento
        {
            get
            {
                return this.m_retEvento;
            }
            set
            {
                this.m_retEvento = value;
            }
        }
    }
}

/*
 * Data classes that XmlSerializer writes to and reads from an envDPEC document in the portalfiscal
 * NFe namespace. envDPEC carries a versao attribute and one infDPEC. infDPEC holds an Id
 * attribute, one ideDec block and a flat run of resNFe summaries. infDPEC's constructor creates
 * the ideDec and an empty list, so a caller can fill fields and add summaries without allocating
 * them. envDPEC has no constructor, so envDPEC.infDPEC starts null, and a null reference member is
 * left out of the output, so it must be assigned or no infDPEC element is written.
 */
using System.Collections.Generic;
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Servicos.DPECIndSinc
{
    [System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "envDPEC", DataType = "string")]
    public class envDPEC
    {
        /// <summary>
        /// Written as an attribute of the envDPEC root rather than as a child element; a null value
        /// omits the attribute.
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

        private infDPEC m_infDPEC;
        public infDPEC infDPEC
        {
            get
            {
                return this.m_infDPEC;
            }
            set
            {
                this.m_infDPEC = value;
            }
        }
    }

    /// <summary>
    /// Identification block of the declaration. All five members are plain strings, so whatever
    /// text is set is written unchanged, with no length or digit check, and a null member is simply
    /// not written.
    /// </summary>
    public class ideDec
    {
        private string m_cUF;

        public string cUF
        {
            get
            {
                return m_cUF;
            }
            set
            {
                m_cUF = value;
            }
        }

        private string m_tpAmb;

        public string tpAmb
        {
            get
            {
                return m_tpAmb;
            }
            set
            {
                m_tpAmb = value;
            }
        }

        private string m_verProc;

        public string verProc
        {
            get
            {
                return m_verProc;
            }
            set
            {
                m_verProc = value;
            }
        }

        private string m_CNPJ;

        public string CNPJ
        {
            get
            {
                return m_CNPJ;
            }
            set
            {
                m_CNPJ = value;
            }
        }

        private string m_IE;

        public string IE
        {
            get
            {
                return m_IE;
            }
            set
            {
                m_IE = value;
            }
        }
    }

    public class infDPEC
    {
        private string m_Id;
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

        private ideDec m_ideDec;
        public ideDec ideDec
        {
            get
            {
                return this.m_ideDec;
            }
            set
            {
                this.m_ideDec = value;
            }
        }

        private List<resNFe> m_resNFe;
        /// <summary>
        /// With an empty name, XmlElement takes the element name from the property and drops the
        /// wrapper element, so each item becomes its own resNFe child directly under infDPEC; an
        /// empty list writes nothing.
        /// </summary>
        [System.Xml.Serialization.XmlElement("")]
        public List<resNFe> resNFe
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

        /// <summary>
        /// Pre-creating both members means a new infDPEC never has them null. When a read document
        /// lacks an ideDec element, the serializer leaves this instance in place.
        /// </summary>
        public infDPEC()
        {
            ideDec ideDec1 = new ideDec();
            this.ideDec = ideDec1;
            List<resNFe> resNFe1 = new List<resNFe>();
            this.resNFe = resNFe1;
        }
    }

    /// <summary>
    /// Shares its name with the resNFe in the DistribuicaoDFeIndSinc namespace but is a separate
    /// type with other members, so a file importing both namespaces must qualify the name. All
    /// amounts here are strings, so the text set, including its decimal separator and digits after
    /// it, is written exactly as given.
    /// </summary>
    public class resNFe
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

        private string m_UF;
        public string UF
        {
            get
            {
                return this.m_UF;
            }
            set
            {
                this.m_UF = value;
            }
        }

        private string m_vNF;
        public string vNF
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

        private string m_vICMS;
        public string vICMS
        {
            get
            {
                return this.m_vICMS;
            }
            set
            {
                this.m_vICMS = value;
            }
        }

        private string m_vST;
        public string vST
        {
            get
            {
                return this.m_vST;
            }
            set
            {
                this.m_vST = value;
            }
        }
    }
}

/*
 * Request and reply types for the inutilização service, mapped by XmlSerializer. inutNFe wraps an
 * infInutEnv, whose constructor presets xServ, plus a Signature element in the XML-DSig namespace.
 * retInutNFe reads the reply into an infInutRet and its own Signature. Request fields are all
 * strings, written exactly as set. The reply parses ano, serie and the two number bounds into
 * nullable ints, and cStat into an int.
 */
using System;
using System.Xml.Serialization;
using NFeLib.NFE.BaseNF.AssinaturaDigIndSinc;

namespace NFeLib.NFE.BaseNF.Servicos.InutilizacaoIndSinc
{
    public class infInutEnv
    {
        /// <summary>
        /// xServ starts with the fixed service text, so a new request already carries it without
        /// the caller setting it.
        /// </summary>
        public infInutEnv()
        {
            this.xServ = "INUTILIZAR";
        }

        private string m_Id;

        /// <summary>
        /// xs:ID values are NCNames, which cannot begin with a digit, so a schema-valid Id needs a
        /// letter or underscore as its first character.
        /// </summary>
        [System.Xml.Serialization.XmlAttribute(DataType = "ID")]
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

        private string m_cUF;

        public string cUF
        {
            get
            {
                return this.m_cUF;
            }
            set
            {
                this.m_cUF = value;
            }
        }

        /// <summary>
        /// A string, so a two-digit year such as "24" is sent exactly as typed, with no padding or
        /// range check.
        /// </summary>
        private string m_ano;

        public string ano
        {
            get
            {
                return this.m_ano;
            }
            set
            {
                this.m_ano = value;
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

        private string m_mod;

        public string mod
        {
            get
            {
                return this.m_mod;
            }
            set
            {
                this.m_mod = value;
            }
        }

        private string m_serie;

        public string serie
        {
            get
            {
                return this.m_serie;
            }
            set
            {
                this.m_serie = value;
            }
        }

        /// <summary>
        /// Both bounds are plain strings; this class accepts any text for them, so their numeric
        /// form and their order are up to whoever fills the request.
        /// </summary>
        private string m_nNFIni;

        public string nNFIni
        {
            get
            {
                return this.m_nNFIni;
            }
            set
            {
                this.m_nNFIni = value;
            }
        }

        private string m_nNFFin;

        public string nNFFin
        {
            get
            {
                return this.m_nNFFin;
            }
            set
            {
                this.m_nNFFin = value;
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
    }

    /// <summary>
    /// Reply counterpart of infInutEnv. Members that are strings in the request are
    /// Nullable&lt;int&gt; here, so a missing element leaves null. Text such as "001" for serie
    /// reads as 1, so writing the object back yields "1".
    /// </summary>
    public class infInutRet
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
        /// Must parse as an integer, or deserialization throws; an absent element leaves 0.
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

        private string m_cUF;

        public string cUF
        {
            get
            {
                return this.m_cUF;
            }
            set
            {
                this.m_cUF = value;
            }
        }

        private Nullable<System.Int32> m_ano;

        public Nullable<System.Int32> ano
        {
            get
            {
                return this.m_ano;
            }
            set
            {
                this.m_ano = value;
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

        private string m_mod;

        public string mod
        {
            get
            {
                return this.m_mod;
            }
            set
            {
                this.m_mod = value;
            }
        }

        private Nullable<System.Int32> m_serie;

        public Nullable<System.Int32> serie
        {
            get
            {
                return this.m_serie;
            }
            set
            {
                this.m_serie = value;
            }
        }

        private Nullable<System.Int32> m_nNFIni;

        public Nullable<System.Int32> nNFIni
        {
            get
            {
                return this.m_nNFIni;
            }
            set
            {
                this.m_nNFIni = value;
            }
        }

        private Nullable<System.Int32> m_nNFFin;

        public Nullable<System.Int32> nNFFin
        {
            get
            {
                return this.m_nNFFin;
            }
            set
            {
                this.m_nNFFin = value;
            }
        }

        /// <summary>
        /// Kept as a string, so the timestamp is neither parsed nor time-zone adjusted.
        /// </summary>
        private string m_dhRecbto;

        public string dhRecbto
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

    [System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "inutNFe", DataType = "string")]
    public class inutNFe
    {
        /// <summary>
        /// infInut is created up front, so request fields can be set straight away through
        /// inutNFe.infInut.
        /// </summary>
        public inutNFe()
        {
            this.infInut = new infInutEnv();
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

        private infInutEnv m_infInut;

        public infInutEnv infInut
        {
            get
            {
                return this.m_infInut;
            }
            set
            {
                this.m_infInut = value;
            }
        }

        private NFeLib.NFE.BaseNF.AssinaturaDigIndSinc.Signature m_Signature;

        /// <summary>
        /// The XmlElement namespace puts Signature in the XML-DSig namespace instead of the
        /// portalfiscal one. A null Signature is left out entirely, so an unsigned request has no
        /// such element.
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

    /// <summary>
    /// No constructor, so infInut and Signature stay null when their elements are missing from the
    /// reply.
    /// </summary>
    [System.Xml.Serialization.XmlRoot(Namespace = "http://www.portalfiscal.inf.br/nfe", ElementName = "retInutNFe", DataType = "string")]
    public class retInutNFe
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

        private infInutRet m_infInut;

        public infInutRet infInut
        {
            get
            {
                return this.m_infInut;
            }
            set
            {
                this.m_infInut = value;
            }
        }

        private NFeLib.NFE.BaseNF.AssinaturaDigIndSinc.Signature m_Signature;

        /// <summary>
        /// Read from the XML-DSig namespace; a Signature element in any other namespace is not
        /// matched and leaves this null.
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
}

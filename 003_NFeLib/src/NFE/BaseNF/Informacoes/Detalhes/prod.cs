/*
 * Models one product or service line of the document for XML serialization. Text codes and
 * descriptions are stored exactly as assigned, while each decimal amount is rounded in its setter
 * by FunctionNFe.RoundDecimal to a fixed number of places, so reading a property returns the
 * rounded value. XmlSerializer picks up the methods named ShouldSerialize plus a property name, so
 * CEST, vFrete, vSeg, vDesc, vOutro and nItemPed are left out of the XML when empty or not
 * positive. Repeated groups are lists, and the constructor creates only the med list.
 */
using System.Collections.Generic;
using System.Xml.Serialization;
using NFeLib.NFE.UtilsIndSinc;

namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes
{
    /// <summary>
    /// Informações do Produto ou Serviço prod 
    /// </summary>
    public class prod
    {
        /// <summary>
        /// Backing fields for the amounts. Each setter rounds before storing, with quantities at 4
        /// places, unit prices at 10 and money values at 2, so these fields never hold more places
        /// than that.
        /// </summary>
        private decimal _qcom;
        private decimal _vUnCom;
        private decimal _vprod;
        private decimal _qtrib;
        private decimal _vUnTrib;
        private decimal _vFrete;
        private decimal _vSeg;
        private decimal _vDesc;
        private decimal _vOutro;

        /// <summary>
        /// String fields are stored without trimming or checks. XmlSerializer leaves a null string
        /// out of the XML but writes an empty one as an empty element, which is why
        /// ShouldSerializeCEST also tests the length.
        /// </summary>
        private string m_cProd;
        private string m_cEAN;
        private string m_xProd;
        private string m_NCM;
        private string m_CEST;
        private string m_EXTIPI;
        private string m_genero;
        private string m_CFOP;
        private string m_uCom;
        private string m_cEANTrib;
        private string m_uTrib;
        private string m_indTot;
        private List<DI> m_DI;
        private List<detExport> m_detExport;
        private string m_xPed;
        private int? m_nItemPed;
        private string m_nFCI;
        private List<rastro> m_rastro;
        private Informacoes.TranspVolumes.veicProd m_veicProd;
        private List<med> m_med;
        private arma m_arma;
        private comb m_comb;

        public string cProd
        {
            get { return m_cProd; }
            set
            {
                m_cProd = value;
            }
        }
        public string cEAN
        {
            get { return m_cEAN; }
            set
            {
                m_cEAN = value;
            }
        }
        public string xProd
        {
            get { return m_xProd; }
            set
            {
                m_xProd = value;
            }
        }

        public string NCM
        {
            get { return m_NCM; }
            set
            {
                m_NCM = value;
            }
        }
        public string CEST
        {
            get { return m_CEST; }
            set
            {
                m_CEST = value;
            }
        }
        /// <summary>
        /// CEST is written only when it has at least one character, so null and empty both return
        /// false.
        /// </summary>
        public bool ShouldSerializeCEST()
        {
            return CEST != null && CEST.Length > 0;
        }
        public string EXTIPI
        {
            get { return m_EXTIPI; }
            set
            {
                m_EXTIPI = value;
            }
        }

        public string genero
        {
            get { return m_genero; }
            set
            {
                m_genero = value;
            }
        }
        public string CFOP
        {
            get { return m_CFOP; }
            set { m_CFOP = value; }
        }
        public string uCom
        {
            get { return m_uCom; }
            set
            {
                m_uCom = value;
            }
        }
        public decimal qCom
        {
            get
            {
                return _qcom;
            }
            set
            {
                _qcom = FunctionNFe.RoundDecimal(value, 4);
            }
        }
        public decimal vUnCom
        {
            get
            {
                return _vUnCom;
            }
            set
            {
                // Unit prices keep 10 places, while vProd is kept at 2 and is never worked out
                // here from qCom times vUnCom, so the caller has to set it. For example, qCom 3
                // and vUnCom 0.3333333333 multiply to 0.9999999999, and vProd must be set on its
                // own, such as to 1.00.
                _vUnCom = FunctionNFe.RoundDecimal(value, 10);
            }
        }
        public decimal vProd
        {
            get
            {
                return _vprod;
            }
            set
            {
                _vprod = FunctionNFe.RoundDecimal(value, 2);
            }
        }
        public string cEANTrib
        {
            get { return m_cEANTrib; }
            set
            {
                m_cEANTrib = value;
            }
        }
        public string uTrib
        {
            get { return m_uTrib; }
            set
            {
                m_uTrib = value;
            }
        }
        public decimal qTrib
        {
            get
            {
                return _qtrib;
            }
            set
            {
                _qtrib = FunctionNFe.RoundDecimal(value, 4);
            }
        }
        public decimal vUnTrib
        {
            get
            {
                return _vUnTrib;
            }
            set
            {
                _vUnTrib = FunctionNFe.RoundDecimal(value, 10);
            }
        }
        public decimal vFrete
        {
            get
            {
                return _vFrete;
            }
            set
            {
                _vFrete = FunctionNFe.RoundDecimal(value, 2);
            }
        }
        /// <summary>
        /// Verifica se serializa o vFrete
        /// </summary>
        /// <returns></returns>
        public bool ShouldSerializevFrete()
        {
            // Freight is written only when it is greater than zero. Because a decimal field starts
            // at 0, an unset freight, a zero freight and a negative value are all left out.
            return (vFrete > 0);
        }
        public decimal vSeg
        {
            get
            {
                return _vSeg;
            }
            set
            {
                _vSeg = FunctionNFe.RoundDecimal(value, 2);
            }
        }
        /// <summary>
        /// Verifica se serializa o vSeg
        /// </summary>
        /// <returns></returns>
        public bool ShouldSerializevSeg()
        {
            return (vSeg > 0);
        }
        public decimal vDesc
        {
            get
            {
                return _vDesc;
            }
            set
            {
                _vDesc = FunctionNFe.RoundDecimal(value, 2);
            }
        }
        /// <summary>
        /// Verifica se serializa o vDesc
        /// </summary>
        /// <returns></returns>
        public bool ShouldSerializevDesc()
        {
            // Checked after rounding, so a discount of 0.001 is stored as 0.00 and is not written.
            return (vDesc > 0);
        }
        public decimal vOutro
        {
            get
            {
                return _vOutro;
            }
            set
            {
                _vOutro = FunctionNFe.RoundDecimal(value, 2);
            }
        }
        /// <summary>
        /// Verifica se serializa o vOutro
        /// </summary>
        /// <returns></returns>
        public bool ShouldSerializevOutro()
        {
            return (vOutro > 0);
        }
        public string indTot
        {
            get { return m_indTot; }
            set
            {
                m_indTot = value;
            }
        }
        /// <summary>
        /// XmlElement on a list makes XmlSerializer write each entry as its own DI element directly
        /// inside prod, with no wrapping element, and a null or empty list writes nothing.
        /// detExport and rastro follow the same pattern.
        /// </summary>
        [XmlElement("DI")]
        public List<DI> DI
        {
            get
            {
                return m_DI;
            }
            set
            {
                m_DI = value;
            }
        }
        [XmlElement("detExport")]
        public List<Detalhes.detExport> detExport
        {
            get
            {
                return m_detExport;
            }
            set
            {
                m_detExport = value;
            }
        }
        public string xPed
        {
            get { return m_xPed; }
            set { m_xPed = value; }
        }

        public int? nItemPed
        {
            get { return m_nItemPed; }
            set { m_nItemPed = value; }
        }

        /// <summary>
        /// Verifica se serializa o nItemPed
        /// </summary>
        /// <returns></returns>
        public bool ShouldSerializenItemPed()
        {
            // The order item number is written only when it has a value above zero. Null, 0 and
            // negative values are omitted, so 5 is written but 0 is not.
            return !(nItemPed == null || nItemPed <= 0);
        }
        public string nFCI
        {
            get { return m_nFCI; }
            set { m_nFCI = value; }
        }
        [XmlElement("rastro")]
        public List<rastro> rastro
        {
            get { return m_rastro; }
            set { m_rastro = value; }
        }
        public NFeLib.NFE.BaseNF.Informacoes.TranspVolumes.veicProd veicProd
        {
            get { return m_veicProd; }
            set { m_veicProd = value; }
        }
        [XmlElement("")]
        public List<med> med
        {
            get { return m_med; }
            set { m_med = value; }
        }
        public arma arma
        {
            get { return m_arma; }
            set { m_arma = value; }
        }
        public comb comb
        {
            get { return m_comb; }
            set { m_comb = value; }
        }

        /// <summary>
        /// Only med is created here, so med.Add works on a new instance. DI, detExport and rastro
        /// stay null, as do veicProd, arma and comb, until a caller assigns them.
        /// </summary>
        public prod()
        {
            med = new List<med>();
        }
    }
}

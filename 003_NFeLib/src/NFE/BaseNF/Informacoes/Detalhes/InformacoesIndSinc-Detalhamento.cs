namespace NFeLib.NFE.BaseNF.Informacoes.Detalhes {
    /// <summary>
    /// Classe genérica que representa o elemento Declaração de Importação - "Adi" do XML NFE
    /// </summary>
    public class adi {
        /// <summary>
        /// All values are strings, including the amount vDescDI. Formatting is the caller's job.
        /// </summary>
        private string m_nAdicao;
        private string m_nSeqAdic;
        private string m_cFabricante;
        private string m_vDescDI;
        private string m_xPed;
        private string m_nItemPed;
        public adi () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'nAdicao'
        /// </summary>
        public string nAdicao {
            get { return m_nAdicao; }
            set { m_nAdicao = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'nSeqAdic'
        /// </summary>
        public string nSeqAdic {
            get { return m_nSeqAdic; }
            set { m_nSeqAdic = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'cFabricante'
        /// </summary>
        public string cFabricante {
            get { return m_cFabricante; }
            set { m_cFabricante = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'vDescDI'
        /// </summary>
        public string vDescDI {
            get { return m_vDescDI; }
            set { m_vDescDI = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xPed'
        /// </summary>
        public string xPed {
            get { return m_xPed; }
            set { m_xPed = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'nItemPed'
        /// </summary>
        public string nItemPed {
            get { return m_nItemPed; }
            set { m_nItemPed = value; }
        }
    }
    /// <summary>
    /// Classe genérica que representa o elemento Detalhamento de Armas de Fogo do XML NFE
    /// </summary>
    /// <remarks>Relativo aos produtos de armas de fogo (tag prod:tag arma) com o conteúdo seguindo o formato do arquivo prod v2.00.xsd.</remarks>
    public class arma {
        /// <summary>
        /// These are plain strings with no serialization conditions. Each null field is simply left
        /// out.
        /// </summary>
        private string m_tpArma;
        private string m_nSerie;
        private string m_nCano;
        private string m_descr;
        public arma () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'tpArma'
        /// </summary>
        public string tpArma {
            get { return m_tpArma; }
            set { m_tpArma = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'nSerie'
        /// </summary>
        public string nSerie {
            get { return m_nSerie; }
            set { m_nSerie = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'nCano'
        /// </summary>
        public string nCano {
            get { return m_nCano; }
            set { m_nCano = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'descr'
        /// </summary>
        public string descr {
            get { return m_descr; }
            set { m_descr = value; }
        }
    }
    /// <summary>
    /// Classe genérica que representa o elemento Detalhamento de Combustível do XML NFE
    /// </summary>
    /// <remarks>Relativo a combustivel (tag prod:prod:comb)  com o conteúdo seguindo o formato do arquivo prod v2.00.xsd.</remarks>
    public class comb {
        /// <summary>
        /// qTemp is a decimal, so it is always written, even when it is 0. It is also not rounded
        /// on assignment, unlike qExport and pDevol.
        /// </summary>
        private Tributacao.CIDE m_Cide;
        private string m_cProdANP;
        private string m_CODIF;
        private decimal m_qTemp;

        /// <summary>
        /// Cide is created up front, so a comb element always contains a CIDE child unless the
        /// caller sets Cide to null.
        /// </summary>
        public comb () {
            this.Cide = new Tributacao.CIDE();
        }

        /// <summary>
        /// Obtém ou define o valor da propriedade 'Cide'
        /// </summary>
        public Tributacao.CIDE Cide {
            get { return this.m_Cide; }
            set { this.m_Cide = value; }
        }

        /// <summary>
        /// Obtém ou define o valor da propriedade 'cProdAPN'
        /// </summary>
        public string cProdANP {
            get { return m_cProdANP; }
            set { m_cProdANP = value; }
        }

        /// <summary>
        /// Obtém ou define o valor da propriedade 'CODIF'
        /// </summary>
        public string CODIF {
            get { return m_CODIF; }
            set { m_CODIF = value; }
        }

        /// <summary>
        /// Obtém ou define o valor da propriedade 'qTemp'
        /// </summary>
        public decimal qTemp {
            get { return m_qTemp; }
            set { m_qTemp = value; }
        }
    }
    /// <summary>
    /// Classe genérica que representa o elemento Detalhe da Nota do XML NFE
    /// </summary>
    public class det {
        /// <summary>
        /// det and infNFe use the same pattern: the child objects that must always be present are
        /// created in the constructor. impostoDevol and infAdProd stay null and are omitted until
        /// set.
        /// </summary>
        private string m_nItem;
        private prod m_prod;
        private Tributacao.imposto m_imposto;
        private impostoDevol m_impostoDevol;
        private string m_infAdProd;
        public det () {
            // prod and imposto always exist on a new item, so their elements are always
            // serialized.
            prod _prod = new prod();
            this.prod = _prod;
            NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.imposto _imposto = new NFeLib.NFE.BaseNF.Informacoes.Detalhes.Tributacao.imposto();
            this.imposto = _imposto;
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'nItem'
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'nItem'</returns>
        [System.Xml.Serialization.XmlAttribute()]
        public string nItem {
            get { return m_nItem; }
            set { m_nItem = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'prod'
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'prod'</returns>
        public prod prod {
            get { return m_prod; }
            set { m_prod = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'imposto'
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'imposto'</returns>
        public Tributacao.imposto imposto {
            get { return m_imposto; }
            set { m_imposto = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'impostoDevol'
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'impostoDevol'</returns>
        public impostoDevol impostoDevol {
            get { return m_impostoDevol; }
            set { m_impostoDevol = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'infAdProd'
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'infAdProd'</returns>
        public string infAdProd {
            get { return m_infAdProd; }
            set { m_infAdProd = value; }
        }
    }
    /// <summary>
    /// Classe genérica que representa o elemento de Declaração de Importação do XML NFE
    /// </summary>
    /// <remarks>Relativo a declaração de imoprtação da carga do produto com o conteúdo seguindo o formato do arquivo prod v2.00.xsd.</remarks>
    public class DI {
        private string m_nDI;
        private string m_dDI;
        private string m_xLocDesemb;
        private string m_UFDesemb;
        private string m_dDesemb;
        private string m_cExportador;
        /// <summary>
        /// adi starts out null. With XmlElement, each item becomes a repeated adi element with no
        /// wrapper, and a null or empty list emits none.
        /// </summary>
        private System.Collections.Generic.List<NFeLib.NFE.BaseNF.Informacoes.Detalhes.adi> m_adi;
        public DI () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'nDI'
        /// </summary>
        public string nDI {
            get { return m_nDI; }
            set { m_nDI = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'dDI'
        /// </summary>
        public string dDI {
            get { return m_dDI; }
            set { m_dDI = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'xLocDesemb'
        /// </summary>
        public string xLocDesemb {
            get { return m_xLocDesemb; }
            set { m_xLocDesemb = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'UFDesemb'
        /// </summary>
        public string UFDesemb {
            get { return m_UFDesemb; }
            set { m_UFDesemb = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'dDesemb'
        /// </summary>
        public string dDesemb {
            get { return m_dDesemb; }
            set { m_dDesemb = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'cExportador'
        /// </summary>
        public string cExportador {
            get { return m_cExportador; }
            set { m_cExportador = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'adi'
        /// </summary>
        [System.Xml.Serialization.XmlElement()]
        public System.Collections.Generic.List<adi> adi {
            get { return m_adi; }
            set { m_adi = value; }
        }
    }
    /// <summary>
    /// Classe genérica que representa o elemento de Detalhe da Nota para exportação indireta do XML NFE
    /// </summary>
    /// <remarks>Relativo a declaração de exportação em uma operação de exportação indireta de prod:prod.</remarks>
    public class detExport {
        private string m_nDraw;
        private exportInd m_exportInd;
        public detExport () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'nDraw'
        /// </summary>
        public string nDraw {
            get { return m_nDraw; }
            set { m_nDraw = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'exportInd'
        /// </summary>
        public exportInd exportInd {
            get { return m_exportInd; }
            set { m_exportInd = value; }
        }
    }
    /// <summary>
    /// Classe genérica que representa o elemento de Detalhe da Nota para exportação indireta do XML NFE
    /// </summary>
    public class exportInd {
        /// <summary>
        /// qExport is rounded to four decimal places when it is set, so the stored value already
        /// holds the rounded figure. Whether that is 1.23456 rounding to 1.2346 depends on how
        /// RoundDecimal handles the midpoint.
        /// </summary>
        private decimal _qExport;
        private string m_nRE;
        private string m_chNFe;
        public exportInd () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'nRE'
        /// </summary>
        public string nRE {
            get { return m_nRE; }
            set { m_nRE = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'chNFe'
        /// </summary>
        public string chNFe {
            get { return m_chNFe; }
            set { m_chNFe = value; }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'qExport'
        /// </summary>
        public decimal qExport {
            get { return this._qExport; }
            // Rounding happens on set, not on read. Values deserialized from XML pass through this
            // setter too.
            set { this._qExport = NFeLib.NFE.UtilsIndSinc.FunctionNFe.RoundDecimal(value, 4); }
        }
    }
    /// <summary>
    /// Classe genérica que representa o elemento de Imposto Devolvido do XML NFE
    /// </summary>
    public class impostoDevol {
        /// <summary>
        /// pDevol is rounded to two decimal places on assignment, for example 12.345 becomes 12.34
        /// or 12.35 depending on RoundDecimal. Being a decimal, it is always serialized, even when
        /// it is 0.
        /// </summary>
        private decimal _pDevol;
        private IPIDevolvido m_IPI;
        public impostoDevol () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'pDevol'
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'pDevol'</returns>
        public decimal pDevol {
            get { return this._pDevol; }
            set { this._pDevol = NFeLib.NFE.UtilsIndSinc.FunctionNFe.RoundDecimal(value, 2); }
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'IPI'
        /// </summary>
        /// <returns>Retorna o valor da propirdade 'IPI'</returns>
        public IPIDevolvido IPI {
            get { return m_IPI; }
            set { m_IPI = value; }
        }
    }
    /// <summary>
    /// This class holds the returned IPI value, rounded to two decimal places on set. Because it is
    /// a decimal, vIPIDevol is always emitted, including when it is 0.
    /// </summary>
    public class IPIDevolvido {
        private decimal _vIpiDevol;
        public IPIDevolvido () {
        }
        /// <summary>
        /// Obtém ou define o valor da propriedade 'vIPIDevol'
        /// </summary>
        public decimal vIPIDevol {
            get { return this._vIpiDevol; }
            set { this._vIpiDevol = NFeLib.NFE.UtilsIndSinc.FunctionNFe.RoundDecimal(value, 2); }
        }
    }
}

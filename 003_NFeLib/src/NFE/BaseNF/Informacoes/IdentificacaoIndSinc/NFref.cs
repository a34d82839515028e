/*
 * Groups three alternative ways of pointing at another document: a string key, a refNF object or a
 * refECF object. Nothing here enforces that only one is set. XmlSerializer omits any that is null,
 * so setting several writes several child elements.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.IdentificacaoIndSinc
{
    public class NFref
    {
        private string m_refNFe;

        private refNF m_refNF;

        private refECF m_refECF;


        public NFref()
        {
        }

        public string refNFe
        {
            get
            {
                return m_refNFe;
            }
            set
            {
                m_refNFe = value;
            }
        }

        public refNF refNF
        {
            get
            {
                return m_refNF;
            }
            set
            {
                m_refNF = value;
            }
        }

        public refECF refECF
        {
            get
            {
                return m_refECF;
            }
            set
            {
                m_refECF = value;
            }
        }
    }
}

/*
 * Holds the issuer data as nine plain strings plus one nested enderEmit object, which
 * XmlSerializer turns into child elements named after each property. No property validates, trims
 * or converts its value, and none has a ShouldSerialize gate. So a null value is left out of the
 * XML, while an empty string is written as an empty element.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.EmitenteIndSinc
{
    public class emit
    {
        private string m_CNPJ;

        private string m_CPF;

        private string m_xNome;

        private string m_xFant;

        private enderEmit m_enderEmit;

        private string m_IE;

        private string m_IEST;

        private string m_IM;

        private string m_CNAE;

        private string m_CRT;


        /// <summary>
        /// XmlSerializer needs this public parameterless constructor to create the object when
        /// reading. All fields start as null, so a fresh instance serializes with no child
        /// elements.
        /// </summary>
        public emit()
        {
        }

        /// <summary>
        /// CNPJ and CPF are independent: nothing here stops both from being set, and if both are
        /// set, both are written.
        /// </summary>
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

        public string CPF
        {
            get
            {
                return m_CPF;
            }
            set
            {
                m_CPF = value;
            }
        }

        public string xNome
        {
            get
            {
                return m_xNome;
            }
            set
            {
                m_xNome = value;
            }
        }

        public string xFant
        {
            get
            {
                return m_xFant;
            }
            set
            {
                m_xFant = value;
            }
        }

        /// <summary>
        /// The address is held by reference, so changing the returned object changes this issuer's
        /// address. When it is null, no address element is written.
        /// </summary>
        public enderEmit enderEmit
        {
            get
            {
                return m_enderEmit;
            }
            set
            {
                m_enderEmit = value;
            }
        }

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

        public string IEST
        {
            get
            {
                return m_IEST;
            }
            set
            {
                m_IEST = value;
            }
        }

        public string IM
        {
            get
            {
                return m_IM;
            }
            set
            {
                m_IM = value;
            }
        }

        public string CNAE
        {
            get
            {
                return m_CNAE;
            }
            set
            {
                m_CNAE = value;
            }
        }

        public string CRT
        {
            get
            {
                return m_CRT;
            }
            set
            {
                m_CRT = value;
            }
        }
    }
}

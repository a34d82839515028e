/*
 * Holds seven strings with plain getters and setters, and serves as the ender member of infCad.
 */
namespace NFeLib.NFE.BaseNF.Servicos.ConsultaCadastroIndSinc;

public class ender
{

    private string m_xLgr;

    private string m_nro;

    private string m_xCpl;

    private string m_xBairro;

    private string m_cMun;

    private string m_xMun;

    private string m_CEP;

    public string xLgr
    {
        get
        {
            return m_xLgr;
        }

        set
        {
            m_xLgr = value;
        }
    }

    public string nro
    {
        get
        {
            return m_nro;
        }

        set
        {
            m_nro = value;
        }
    }

    public string xCpl
    {
        get
        {
            return m_xCpl;
        }

        set
        {
            m_xCpl = value;
        }
    }

    public string xBairro
    {
        get
        {
            return m_xBairro;
        }

        set
        {
            m_xBairro = value;
        }
    }

    public string cMun
    {
        get
        {
            return m_cMun;
        }

        set
        {
            m_cMun = value;
        }
    }

    public string xMun
    {
        get
        {
            return m_xMun;
        }

        set
        {
            m_xMun = value;
        }
    }
    public string CEP
    {
        get
        {
            return m_CEP;
        }

        set
        {
            m_CEP = value;
        }
    }

    /// <summary>
    /// Every field starts as string.Empty instead of null, set through the properties. Because
    /// there are no ShouldSerialize methods, XmlSerializer writes all seven as empty elements for
    /// an untouched instance. Code reading them never meets null unless a caller or deserializer
    /// assigns it.
    /// </summary>
    public ender()
    {
        xLgr = string.Empty;
        nro = string.Empty;
        xCpl = string.Empty;
        xBairro = string.Empty;
        cMun = string.Empty;
        xMun = string.Empty;
        CEP = string.Empty;

    }
}

/*
 * Groups the parts of one transport section: a string modFrete plus references to transporta,
 * retTransp, veicTransp, reboque and vol objects. Every child starts as null and is only stored or
 * returned by its property. Callers build each child themselves and assign it; nothing here
 * creates or validates them.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.TranspVolumes;

public class transp
{
    private string m_modFrete;

    private transporta m_transporta;

    private retTransp m_retTransp;

    private veicTransp m_veicTransp;

    private reboque m_reboque;

    private vol m_vol;

    /// <summary>
    /// All six members start null, so a caller that reads a child such as vol before assigning one
    /// gets null back.
    /// </summary>
    public transp()
    {
        m_modFrete = null;
        m_transporta = null;
        m_retTransp = null;
        m_veicTransp = null;
        m_reboque = null;
        m_vol = null;
    }

    public string modFrete
    {
        get
        {
            return m_modFrete;
        }

        set
        {
            m_modFrete = value;
        }
    }

    public transporta transporta
    {
        get
        {
            return m_transporta;
        }

        set
        {
            m_transporta = value;
        }
    }


    public retTransp retTransp
    {
        get
        {
            return m_retTransp;
        }

        set
        {
            m_retTransp = value;
        }
    }
    public veicTransp veicTransp
    {
        get
        {
            return m_veicTransp;
        }

        set
        {
            m_veicTransp = value;
        }
    }

    public reboque reboque
    {
        get
        {
            return m_reboque;
        }

        set
        {
            m_reboque = value;
        }
    }

    public vol vol
    {
        get
        {
            return m_vol;
        }

        set
        {
            m_vol = value;
        }
    }
}

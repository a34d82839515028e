/*
 * Carries twenty-two string properties, each a direct wrapper around its own backing field with no
 * parsing, padding, rounding or checks, so whatever text a caller assigns is what it reads back.
 * No ShouldSerialize methods are declared, so under XmlSerializer a null property is omitted while
 * an empty string still produces an empty element.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.TranspVolumes;

public class veicProd
{
    private string m_tpOp;
    private string m_chassi;
    private string m_cCor;
    private string m_xCor;
    private string m_pot;
    private string m_CM3;
    private string m_pesoL;
    private string m_pesoB;
    private string m_nSerie;
    private string m_tpComb;
    private string m_nMotor;
    private string m_CMKG;
    private string m_dist;
    private string m_RENAVAM;
    private string m_anoMod;
    private string m_anoFab;
    private string m_tpPint;
    private string m_tpVeic;
    private string m_espVeic;
    private string m_VIN;
    private string m_condVeic;
    private string m_cMod;

    /// <summary>
    /// Every field is set to null explicitly, which matches the default for strings, so a new
    /// instance has no values at all until each one is assigned.
    /// </summary>
    public veicProd()
    {
        m_tpOp = null;
        m_chassi = null;
        m_cCor = null;
        m_xCor = null;
        m_pot = null;
        m_CM3 = null;
        m_pesoL = null;
        m_pesoB = null;
        m_nSerie = null;
        m_tpComb = null;
        m_nMotor = null;
        m_CMKG = null;
        m_dist = null;
        m_RENAVAM = null;
        m_anoMod = null;
        m_anoFab = null;
        m_tpPint = null;
        m_tpVeic = null;
        m_espVeic = null;
        m_VIN = null;
        m_condVeic = null;
        m_cMod = null;
    }

    /// <summary>
    /// tpOp is stored as given; this class holds no list of accepted values, so any string,
    /// including an empty one, is kept.
    /// </summary>
    public string tpOp
    {
        get
        {
            return m_tpOp;
        }

        set
        {
            m_tpOp = value;
        }
    }

    public string chassi
    {
        get
        {
            return m_chassi;
        }

        set
        {
            m_chassi = value;
        }
    }

    public string cCor
    {
        get
        {
            return m_cCor;
        }

        set
        {
            m_cCor = value;
        }
    }

    public string xCor
    {
        get
        {
            return m_xCor;
        }

        set
        {
            m_xCor = value;
        }
    }


    public string pot
    {
        get
        {
            return m_pot;
        }

        set
        {
            m_pot = value;
        }
    }

    /// <summary>
    /// CM3 is text like the other measures here, so separators and decimal places stay exactly as
    /// the caller wrote them.
    /// </summary>
    public string CM3
    {
        get
        {
            return m_CM3;
        }

        set
        {
            m_CM3 = value;
        }
    }

    /// <summary>
    /// pesoL and pesoB are text here, so unlike vol.pesoL and vol.pesoB they are not rounded on
    /// assignment; a caller must format the decimal places before setting them.
    /// </summary>
    public string pesoL
    {
        get
        {
            return m_pesoL;
        }

        set
        {
            m_pesoL = value;
        }
    }

    public string pesoB
    {
        get
        {
            return m_pesoB;
        }

        set
        {
            m_pesoB = value;
        }
    }



    public string nSerie
    {
        get
        {
            return m_nSerie;
        }

        set
        {
            m_nSerie = value;
        }
    }

    public string tpComb
    {
        get
        {
            return m_tpComb;
        }

        set
        {
            m_tpComb = value;
        }
    }

    public string nMotor
    {
        get
        {
            return m_nMotor;
        }

        set
        {
            m_nMotor = value;
        }
    }

    public string CMKG
    {
        get
        {
            return m_CMKG;
        }

        set
        {
            m_CMKG = value;
        }
    }

    public string dist
    {
        get
        {
            return m_dist;
        }

        set
        {
            m_dist = value;
        }
    }

    /// <summary>
    /// RENAVAM is held as a string, so leading zeros in an assigned value are kept.
    /// </summary>
    public string RENAVAM
    {
        get
        {
            return m_RENAVAM;
        }

        set
        {
            m_RENAVAM = value;
        }
    }

    /// <summary>
    /// anoMod and anoFab are plain strings too, so nothing compares them or checks that they hold
    /// digits.
    /// </summary>
    public string anoMod
    {
        get
        {
            return m_anoMod;
        }

        set
        {
            m_anoMod = value;
        }
    }

    public string anoFab
    {
        get
        {
            return m_anoFab;
        }

        set
        {
            m_anoFab = value;
        }
    }

    public string tpPint
    {
        get
        {
            return m_tpPint;
        }

        set
        {
            m_tpPint = value;
        }
    }

    public string tpVeic
    {
        get
        {
            return m_tpVeic;
        }

        set
        {
            m_tpVeic = value;
        }
    }

    public string espVeic
    {
        get
        {
            return m_espVeic;
        }

        set
        {
            m_espVeic = value;
        }
    }

    /// <summary>
    /// VIN and chassi are separate fields with no link between them; setting one never changes or
    /// checks the other.
    /// </summary>
    public string VIN
    {
        get
        {
            return m_VIN;
        }

        set
        {
            m_VIN = value;
        }
    }

    public string condVeic
    {
        get
        {
            return m_condVeic;
        }

        set
        {
            m_condVeic = value;
        }
    }

    public string cMod
    {
        get
        {
            return m_cMod;
        }

        set
        {
            m_cMod = value;
        }
    }

}

/*
 * Holds three strings, placa, UF and RNTC, each read and written directly with no validation. All
 * three start null, and there are no ShouldSerialize methods, so a serializer omits only a null
 * value and still writes an empty one.
 */
namespace NFeLib.NFE.BaseNF.Informacoes.TranspVolumes;

public class veicTransp
{
    private string m_placa;
    private string m_UF;
    private string m_RNTC;

    public veicTransp()
    {
        m_placa = null;
        m_UF = null;
        m_RNTC = null;
    }

    public string placa
    {
        get
        {
            return m_placa;
        }

        set
        {
            m_placa = value;
        }
    }

    public string UF
    {
        get
        {
            return m_UF;
        }

        set
        {
            m_UF = value;
        }
    }

    public string RNTC
    {
        get
        {
            return m_RNTC;
        }

        set
        {
            m_RNTC = value;
        }
    }
}

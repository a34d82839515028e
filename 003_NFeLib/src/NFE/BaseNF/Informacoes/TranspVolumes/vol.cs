/*
 * Describes volumes as a count, three text fields, two optional rounded decimals and a list of
 * lacres. Its ShouldSerialize methods tell XmlSerializer which elements to leave out. A zero
 * count, null or empty text and weights without a value are all omitted, so an untouched instance
 * writes no child elements.
 */
using NFeLib.NFE.UtilsIndSinc;
using System.Collections.Generic;
using System.Xml.Serialization;

namespace NFeLib.NFE.BaseNF.Informacoes.TranspVolumes;

public class vol
{
    private decimal? _pesoL;
    private decimal? _pesoB;
    private int m_qVol;
    private string m_esp;
    private string m_marca;
    private string m_nVol;
    private List<lacres> m_lacres;

    public vol()
    {
        m_qVol = 0;
        m_esp = null;
        m_marca = null;
        m_nVol = null;
        m_lacres = null;
        _pesoL = null;
        _pesoB = null;
    }

    public int qVol
    {
        get
        {
            return m_qVol;
        }

        set
        {
            m_qVol = value;
        }
    }

    /// <summary>
    /// A qVol of 0 is treated as absent, so a count of zero never appears in the output; negative
    /// counts are still written.
    /// </summary>
    public bool ShouldSerializeqVol()
    {
        return qVol != 0;
    }

    public string esp
    {
        get
        {
            return m_esp;
        }

        set
        {
            m_esp = value;
        }
    }

    public bool ShouldSerializeesp()
    {
        return (esp is not null) && (esp != string.Empty);
    }

    public string marca
    {
        get
        {
            return m_marca;
        }
        set
        {
            m_marca = value;
        }
    }

    public bool ShouldSerializemarca()
    {
        return (marca is not null) && (marca != string.Empty);
    }

    public string nVol
    {
        get
        {
            return m_nVol;
        }

        set
        {
            m_nVol = value;
        }
    }

    public bool ShouldSerializenVol()
    {
        return nVol != null;
    }

    public decimal? pesoL
    {
        get => _pesoL;
        // The setter stores what FunctionNFe.RoundDecimal returns for the value and 3, not the
        // value itself, so reading pesoL back may differ from what was assigned; pesoB does the
        // same.
        set => _pesoL = FunctionNFe.RoundDecimal(value, 3);
    }

    public bool ShouldSerializepesoL() => _pesoL.HasValue;

    public decimal? pesoB
    {
        get => _pesoB;
        set => _pesoB = FunctionNFe.RoundDecimal(value, 3);
    }
    public bool ShouldSerializepesoB() => _pesoB.HasValue;

    /// <summary>
    /// An empty element name keeps the property name. XmlElement on a list writes each item as its
    /// own lacres element directly inside vol, with no wrapper.
    /// </summary>
    [XmlElement("")]
    public List<lacres> lacres
    {
        get
        {
            return m_lacres;
        }

        set
        {
            m_lacres = value;
        }
    }


}

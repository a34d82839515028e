''' <summary>
''' Holds a string nLote, two Decimal amounts and two dates, with XmlElement markers that fix how
''' XmlSerializer writes each value.
''' </summary>
Public Class med
    Public Property nLote() As String
        Get
            Return _nLote
        End Get
        Set(value As String)
            _nLote = value
        End Set
    End Property

    Private _nLote As String

    ''' <summary>
    ''' DataType decimal with Type Decimal matches the property type, and IsNullable False has no
    ''' effect on a value type, so qLote is always written, as 0 if unset.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="decimal", Type:=GetType(Decimal), IsNullable:=False)>
    Public Property qLote() As Decimal
        Get
            Return _qLote
        End Get
        Set(value As Decimal)
            _qLote = value
        End Set
    End Property

    Private _qLote As Decimal

    ''' <summary>
    ''' DataType date makes XmlSerializer write only the calendar date, so any time of day held in
    ''' dFab is dropped; dVal below follows the same rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Type:=GetType(Date), IsNullable:=False)> _
    Public Property dFab() As Date
        Get
            Return _dFab
        End Get
        Set(value As Date)
            _dFab = value
        End Set
    End Property

    Private _dFab As Date

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Type:=GetType(Date), IsNullable:=False)> _
    Public Property dVal() As Date
        Get
            Return _dVal
        End Get
        Set(value As Date)
            _dVal = value
        End Set
    End Property

    Private _dVal As Date

    <System.Xml.Serialization.XmlElementAttribute(DataType:="decimal", Type:=GetType(Decimal), IsNullable:=False)> _
    Public Property vPMC() As Decimal
        Get
            Return _vPMC
        End Get
        Set(value As Decimal)
            _vPMC = value
        End Set
    End Property

    Private _vPMC As Decimal
End Class

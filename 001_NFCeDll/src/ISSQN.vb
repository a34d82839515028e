''' <summary>
''' Two plain data holders with no logic: ISSQN keeps a base, a rate and an amount as Decimal along
''' with two string codes, and ISSQNtot keeps five Decimal totals. Nothing here computes one value
''' from another, so the caller must set vISSQN and each total consistently. Under XmlSerializer
''' each Decimal member is written even when never set, appearing as 0, while the string codes are
''' dropped while they are Nothing.
''' </summary>
Public Class ISSQN
    Public Property vBC() As Decimal
        Get
            Return _vBC
        End Get
        Set(value As Decimal)
            _vBC = value
        End Set
    End Property
    Private _vBC As Decimal
    Public Property vAliq() As Decimal
        Get
            Return _vAliq
        End Get
        Set(value As Decimal)
            _vAliq = value
        End Set
    End Property
    Private _vAliq As Decimal
    Public Property vISSQN() As Decimal
        Get
            Return _vISSQN
        End Get
        Set(value As Decimal)
            _vISSQN = value
        End Set
    End Property
    Private _vISSQN As Decimal
    Public Property cMunFG() As String
        Get
            Return _cMunFG
        End Get
        Set(value As String)
            _cMunFG = value
        End Set
    End Property
    Private _cMunFG As String
    Public Property cListServ() As String
        Get
            Return _cListServ
        End Get
        Set(value As String)
            _cListServ = value
        End Set
    End Property
    Private _cListServ As String
End Class

''' <summary>
''' Holds totals only, and no member reads from ISSQN, so these sums are not derived from any ISSQN
''' objects here and stay 0 until assigned.
''' </summary>
Public Class ISSQNtot
    Public Property vServ() As Decimal
        Get
            Return _vServ
        End Get
        Set(value As Decimal)
            _vServ = value
        End Set
    End Property
    Private _vServ As Decimal
    Public Property vBC() As Decimal
        Get
            Return _vBC
        End Get
        Set(value As Decimal)
            _vBC = value
        End Set
    End Property
    Private _vBC As Decimal
    Public Property vISS() As Decimal
        Get
            Return _vISS
        End Get
        Set(value As Decimal)
            _vISS = value
        End Set
    End Property
    Private _vISS As Decimal
    Public Property vPIS() As Decimal
        Get
            Return _vPIS
        End Get
        Set(value As Decimal)
            _vPIS = value
        End Set
    End Property
    Private _vPIS As Decimal

    Public Property vCOFINS() As Decimal
        Get
            Return _vCOFINS
        End Get
        Set(value As Decimal)
            _vCOFINS = value
        End Set
    End Property
    Private _vCOFINS As Decimal
End Class

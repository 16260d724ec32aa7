' Holds the values of one claim as read/write properties backed by private fields. No member runs
' any logic: each getter returns its field and each setter stores the given value unchanged.
' Callers can therefore fill an instance in any order and read it back. Nothing here checks
' ranges, formats or consistency between values, and no field is read except through its own
' property.
Option Explicit On

Namespace App
Public Class PrintClaim
    ''' <summary>
    ''' Integer keys start at 0, so a key that was never set reads as 0. Callers cannot tell an
    ''' unset key from a stored 0.
    ''' </summary>
    Private _nClaimKey As Integer = 0
    Private _nLocationKey As Integer = 0
    Private _nApplicationKey As Integer = 0
    Private _nEAPVendorKey As Integer = 0
    Private _nEAPFPKey As Integer = 0
    Private _nClaimTypeCK As Integer = 0
    Private _nClaimStatusCK As Integer = 0
    Private _nUserKey As Integer = 0
    ''' <summary>
    ''' String fields start as "" rather than Nothing, so reading one before it is set gives an
    ''' empty string. A caller can still store Nothing through the setter.
    ''' </summary>
    Private _sBillToFirstName As String = ""
    Private _sBillToLastName As String = ""
    ''' <summary>
    ''' Reads False until a caller sets it.
    ''' </summary>
    Private _bIsLandlord As Boolean = False
    Private _sAccountNmbr As String = ""
    Private _sPremiseCode As String = ""
    ''' <summary>
    ''' The claim date is kept as text, and no parsing or format check happens here. Whatever string
    ''' is stored is returned exactly as given.
    ''' </summary>
    Private _sDteClaim As String = ""
    ''' <summary>
    ''' Starts at 0.0. Setting it never changes TaxAmount, and setting TaxAmount never changes it.
    ''' </summary>
    Private _nClaimAmount As Double = 0.0
    ''' <summary>
    ''' Counts accept any Integer, zero or negative included, since the setters do no checks.
    ''' </summary>
    Private _nFansCount As Integer = 0
    Private _nAirConCount As Integer = 0
    Private _sVendorName As String = ""
    Private _sFundName As String = ""
    Private _nFundAgencyKey As Integer = 0
    ''' <summary>
    ''' The paid date is text like the claim date, and stays "" until a caller stores a value.
    ''' </summary>
    Private _sDtePaid As String = ""
    ''' <summary>
    ''' TransmittalKey and TransmittalNmbr are stored separately, so setting one never updates the
    ''' other.
    ''' </summary>
    Private _nTransmittalKey As Integer = 0
    Private _sTransmittalNmbr As String = ""
    Private _sUniqueKey As String = ""
    Private _TaxAmount As Double = 0.0

    Public Property ClaimKey() As Integer
        Get
            Return _nClaimKey
        End Get
        Set(ByVal value As Integer)
            _nClaimKey = value
        End Set
    End Property
    Public Property LocationKey() As Integer
        Get
            Return _nLocationKey
        End Get
        Set(ByVal value As Integer)
            _nLocationKey = value
        End Set
    End Property
    Public Property ApplicationKey() As Integer
        Get
            Return _nApplicationKey
        End Get
        Set(ByVal value As Integer)
            _nApplicationKey = value
        End Set
    End Property
    Public Property EAPVendorKey() As Integer
        Get
            Return _nEAPVendorKey
        End Get
        Set(ByVal value As Integer)
            _nEAPVendorKey = value
        End Set
    End Property
    Public Property EAPFPKey() As Integer
        Get
            Return _nEAPFPKey
        End Get
        Set(ByVal value As Integer)
            _nEAPFPKey = value
        End Set
    End Property
    Public Property ClaimTypeCK() As Integer
        Get
            Return _nClaimTypeCK
        End Get
        Set(ByVal value As Integer)
            _nClaimTypeCK = value
        End Set
    End Property
    Public Property ClaimStatusCK() As Integer
        Get
            Return _nClaimStatusCK
        End Get
        Set(ByVal value As Integer)
            _nClaimStatusCK = value
        End Set
    End Property
    Public Property UserKey() As Integer
        Get
            Return _nUserKey
        End Get
        Set(ByVal value As Integer)
            _nUserKey = value
        End Set
    End Property
    Public Property BillToFirstName() As String
        Get
            Return _sBillToFirstName
        End Get
        Set(ByVal value As String)
            _sBillToFirstName = value
        End Set
    End Property
    Public Property BillToLastName() As String
        Get
            Return _sBillToLastName
        End Get
        Set(ByVal value As String)
            _sBillToLastName = value
        End Set
    End Property
    Public Property IsLandlord() As Boolean
        Get
            Return _bIsLandlord
        End Get
        Set(ByVal value As Boolean)
            _bIsLandlord = value
        End Set
    End Property
    Public Property AccountNmbr() As String
        Get
            Return _sAccountNmbr
        End Get
        Set(ByVal value As String)
            _sAccountNmbr = value
        End Set
    End Property
    Public Property PremiseCode() As String
        Get
            Return _sPremiseCode
        End Get
        Set(ByVal value As String)
            _sPremiseCode = value
        End Set
    End Property
    ''' <summary>
    ''' Returns the stored text as is. A caller that needs a Date must convert it and handle the
    ''' empty default.
    ''' </summary>
    Public Property dteClaim() As String
        Get
            Return _sDteClaim
        End Get
        Set(ByVal value As String)
            _sDteClaim = value
        End Set
    End Property
    ''' <summary>
    ''' Stores any Double as given, including zero and negative values.
    ''' </summary>
    Public Property ClaimAmount() As Double
        Get
            Return _nClaimAmount
        End Get
        Set(ByVal value As Double)
            _nClaimAmount = value
        End Set
    End Property
    Public Property FansCount() As Integer
        Get
            Return _nFansCount
        End Get
        Set(ByVal value As Integer)
            _nFansCount = value
        End Set
    End Property
    Public Property AirConCount() As Integer
        Get
            Return _nAirConCount
        End Get
        Set(ByVal value As Integer)
            _nAirConCount = value
        End Set
    End Property
    Public Property VendorName() As String
        Get
            Return _sVendorName
        End Get
        Set(ByVal value As String)
            _sVendorName = value
        End Set
    End Property
    Public Property FundName() As String
        Get
            Return _sFundName
        End Get
        Set(ByVal value As String)
            _sFundName = value
        End Set
    End Property
    ''' <summary>
    ''' Same text handling as dteClaim: no conversion, and "" until set.
    ''' </summary>
    Public Property dtePaid() As String
        Get
            Return _sDtePaid
        End Get
        Set(ByVal value As String)
            _sDtePaid = value
        End Set
    End Property
    Public Property TransmittalKey() As Integer
        Get
            Return _nTransmittalKey
        End Get
        Set(ByVal value As Integer)
            _nTransmittalKey = value
        End Set
    End Property
    Public Property TransmittalNmbr() As String
        Get
            Return _sTransmittalNmbr
        End Get
        Set(ByVal value As String)
            _sTransmittalNmbr = value
        End Set
    End Property
    Public Property UniqueKey() As String
        Get
            Return _sUniqueKey
        End Get
        Set(ByVal value As String)
            _sUniqueKey = value
        End Set
    End Property
    ''' <summary>
    ''' Independent of ClaimAmount; the class keeps no relation between the two amounts.
    ''' </summary>
    Public Property TaxAmount() As Double
        Get
            Return _TaxAmount
        End Get
        Set(ByVal value As Double)
            _TaxAmount = value
        End Set
    End Property
End Class
End Namespace

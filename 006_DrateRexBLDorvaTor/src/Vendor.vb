' Vendor wraps one DataRow and exposes its columns as typed properties. Every setter writes
' straight into that row and then calls MarkDirty, which sends an MSGVendorDataChanged message
' through the oUser member inherited from WelleFen.Base, with the vendor as sender. Some
' properties join or split columns: phone numbers are split into area and number columns, and the
' zip into ZipCode and Zip4. A few getters turn a database null into 0 or an empty string. The
' constructor must supply the row before any property is used, and Dispose drops it again.
Imports Microsoft.VisualBasic
Imports DrateRex.BL.Security
''' <summary>
''' The message has no members, so receivers learn only that some field of the sending vendor
''' changed, not which one; MarkDirty passes the vendor itself alongside it.
''' </summary>
Public Class MSGVendorDataChanged
End Class
Public Class Vendor
    Inherits WelleFen.Base

    ''' <summary>
    ''' Every property reads and writes this row in place, so whoever owns the row's table sees each
    ''' change at once; the column names used below must exist in that table.
    ''' </summary>
    Dim _oMyRow As DataRow
    Dim _oParent As DorvaTor.VendorSource

    Public Property EAPVendorKey() As Integer
        Get
            ' CInt on a DBNull value throws InvalidCastException, so this getter, like most below,
            ' expects the column never to be null; only EAPVendorMasterKey and the two mask
            ' getters map null to a default.
            Return CInt(_oMyRow("EAPVendorKey"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("EAPVendorKey") = value
            MarkDirty()
        End Set
    End Property

    Public ReadOnly Property AgencyKey() As Integer
        Get
            ' AgencyKey is taken from the current user's ActAsAgencyKey rather than the row, so it
            ' has no setter and follows whoever the user is acting for, not the vendor.
            Return oUser.ActAsAgencyKey
        End Get
    End Property

    Public Property CountyKey() As Integer
        Get
            ' CountyKey is stored in the column named "County", not "CountyKey".
            Return CInt(_oMyRow("County"))
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("County") = value
            MarkDirty()
        End Set
    End Property

    Public Property VendorTypeCK() As Integer
        Get
            Return CType(_oMyRow("VendorTypeCK"), Integer)
        End Get
        Set(ByVal value As Integer)
            _oMyRow("VendorTypeCK") = value
            MarkDirty()
        End Set
    End Property
    Public Property IsElectric() As Boolean
        Get
            Return CType(_oMyRow("IsElectric"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            _oMyRow("IsElectric") = value
            MarkDirty()
        End Set
    End Property
    Public Property IsHeatingFuel() As Boolean
        Get
            Return CType(_oMyRow("IsHeatingFuel"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            _oMyRow("IsHeatingFuel") = value
            MarkDirty()
        End Set
    End Property
    Public Property IsBulkFuel() As Boolean
        Get
            Return CType(_oMyRow("IsBulkFuel"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            _oMyRow("IsBulkFuel") = value
            MarkDirty()
        End Set
    End Property
    Public Property IsActive() As Boolean
        Get
            Return CType(_oMyRow("IsActive"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            _oMyRow("IsActive") = value
            MarkDirty()
        End Set
    End Property

    Public Property DoesElectronicTransmittals() As Boolean
        Get
            Return CType(_oMyRow("DoesElectronicTransmittals"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            _oMyRow("DoesElectronicTransmittals") = value
            MarkDirty()
        End Set
    End Property
    Public Property GroupTransmittals() As Boolean
        Get
            Return CType(_oMyRow("GroupTransmittals"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            _oMyRow("GroupTransmittals") = value
            MarkDirty()
        End Set
    End Property

    Public Property VendorCode() As String
        Get
            ' CType to String on a DBNull value throws InvalidCastException, so a null in any of
            ' these plain string columns fails on read rather than returning an empty string.
            Return CType(_oMyRow("VendorCode"), String)
        End Get
        Set(ByVal Value As String)
            ' The check counts characters, so "0012" is stored and "12345" is not. On a wrong
            ' length AssertRule is called, the row keeps its old value and no change message is
            ' sent. A Nothing value throws here before the check runs.
            If Value.Length <> 4 Then
                AssertRule("Vendor Number/Code must be 4 characters", True, False, False, "", "")
            Else
                _oMyRow("VendorCode") = value
                MarkDirty()
            End If
        End Set
    End Property

    Public Property VendorName() As String
        Get
            Return CType(_oMyRow("VendorName"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("VendorName") = value
            MarkDirty()
        End Set
    End Property

    Public Property EAPVendorMasterKey() As Integer
        Get
            ' A null master key reads as 0, so callers cannot tell a null from a stored 0.
            If IsDBNull(_oMyRow("EAPVendorMasterKey")) Then
                Return 0
            Else
                Return CType(_oMyRow("EAPVendorMasterKey"), Integer)
            End If
        End Get
        Set(ByVal Value As Integer)
            ' The value is written only when CymeNia.Ping.IsOnline() returns True; otherwise the
            ' assignment is dropped without any rule message or change message.
            If CymeNia.Ping.IsOnline() Then
                _oMyRow("EAPVendorMasterKey") = Value
                MarkDirty()
            End If
        End Set
    End Property

    Public Property Address1() As String
        Get
            Return CType(_oMyRow("Address1"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("Address1") = value
            MarkDirty()
        End Set
    End Property

    Public Property Address2() As String
        Get
            Return CType(_oMyRow("Address2"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("Address2") = value
            MarkDirty()
        End Set
    End Property

    Public Property City() As String
        Get
            Return CType(_oMyRow("City"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("City") = value
            MarkDirty()
        End Set
    End Property

    Public Property State() As String
        Get
            Return CType(_oMyRow("State"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("State") = value
            MarkDirty()
        End Set
    End Property
    Public Property ZipCode() As String
        Get
            ' The five-digit zip and Zip4 are joined with no hyphen, so "02903" and "1234"
            ' read back as "029031234". The setter accepts that value as it is.
            Return _oMyRow("ZipCode") & Zip4
        End Get
        Set(ByVal Value As String)
            ' "02903-1234" stores "02903" and Zip4 "1234". Without a hyphen, the first five
            ' characters are the zip and any remaining characters are Zip4.
            Dim asZip As String() = Value.Split(New Char() {"-"c})
            ' With more than one hyphen, as in "02903-12-34", only the first two parts are used,
            ' giving zip "02903" and Zip4 "12". A value of five characters or fewer with no hyphen
            ' is stored whole, and Zip4 is emptied.
            If asZip.Length = 1 AndAlso Value.Length > 5 Then
                asZip = New String() {Value.Substring(0, 5), Value.Substring(5)}
            End If
            If asZip.Length > 1 Then
                ' Assigning through the Zip4 property calls MarkDirty itself, so one ZipCode
                ' assignment sends two change messages.
                Zip4 = asZip(1)
            Else
                Zip4 = ""
            End If
            _oMyRow("ZipCode") = asZip(0)
            MarkDirty()
        End Set
    End Property

    Public Property Zip4() As String
        Get
            ' The ZipCode getter appends this value, so a null here makes ZipCode fail as well.
            Return CType(_oMyRow("Zip4"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("Zip4") = value
            MarkDirty()
        End Set
    End Property

    Public Property CountyState() As String
        Get
            Return CType(_oMyRow("CountyState"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("CountyState") = value
            MarkDirty()
        End Set
    End Property

    Public Property CountyName() As String
        Get
            Return CType(_oMyRow("CountyName"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("CountyName") = value

            MarkDirty()
        End Set
    End Property

    Public Property BusinessArea() As String
        Get
            Return CType(_oMyRow("BusinessArea"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("BusinessArea") = value
            MarkDirty()
        End Set
    End Property

    Public Property BusinessNmbr() As String
        Get
            ' Area and number are joined with no separator: area "401" and number "5551234" read
            ' back as "4015551234".
            Return BusinessArea & _oMyRow("BusinessNmbr")
        End Get
        Set(ByVal Value As String)
            ' Input must split into at least five parts with the area at index 1. "(401) 555-1234"
            ' splits into "", "401", "", "555", "1234", giving area "401" and number "5551234".
            ' "401-555-1234" gives only three parts, so asPhone(3) throws
            ' IndexOutOfRangeException.
            Dim asPhone As String() = Value.Split(New Char() {"-"c, "."c, "("c, ")"c, " "c})
            ' BusinessArea is set through its property, which calls MarkDirty, so this setter
            ' sends two change messages.
            BusinessArea = asPhone(1)
            _oMyRow("BusinessNmbr") = asPhone(3) & asPhone(4)
            MarkDirty()
        End Set
    End Property

    Public Property BusinessExt() As String
        Get
            Return CType(_oMyRow("BusinessExt"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("BusinessExt") = value
            MarkDirty()
        End Set
    End Property

    Public Property TollFreeArea() As String
        Get
            Return CType(_oMyRow("TollFreeArea"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("TollFreeArea") = value
            MarkDirty()
        End Set
    End Property

    Public Property TollFreeNmbr() As String
        Get
            ' The getter joins the area and number as BusinessNmbr does, and the setter expects
            ' the same five-part shape, such as "(800) 555-1234".
            Return TollFreeArea & _oMyRow("TollFreeNmbr")
        End Get
        Set(ByVal Value As String)
            Dim asPhone As String() = Value.Split(New Char() {"-"c, "."c, "("c, ")"c, " "c})
            TollFreeArea = asPhone(1)
            _oMyRow("TollFreeNmbr") = asPhone(3) & asPhone(4)
            MarkDirty()
        End Set
    End Property

    Public Property TollFreeExt() As String
        Get
            Return CType(_oMyRow("TollFreeExt"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("TollFreeExt") = value
            MarkDirty()
        End Set
    End Property

    Public Property FaxArea() As String
        Get
            Return CType(_oMyRow("FaxArea"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("FaxArea") = value
            MarkDirty()
        End Set
    End Property

    Public Property FaxNmbr() As String
        Get
            ' The same joining and five-part split as BusinessNmbr applies to the fax number.
            Return FaxArea & _oMyRow("FaxNmbr")
        End Get
        Set(ByVal Value As String)
            Dim asPhone As String() = Value.Split(New Char() {"-"c, "."c, "("c, ")"c, " "c})
            FaxArea = asPhone(1)
            _oMyRow("FaxNmbr") = asPhone(3) & asPhone(4)
            MarkDirty()
        End Set
    End Property

    Public Property FaxExt() As String
        Get
            Return CType(_oMyRow("FaxExt"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("FaxExt") = value
            MarkDirty()
        End Set
    End Property

    Public Property EmailAddress() As String
        Get
            ' Only spaces are trimmed, on both read and write, so tabs or line breaks around an
            ' address are kept. The call is late-bound on the column's Object value, so a DBNull
            ' there fails.
            Return _oMyRow("EmailAddress").Trim(" "c)
        End Get
        Set(ByVal Value As String)
            _oMyRow("EmailAddress") = Value.Trim(" "c)
            MarkDirty()
        End Set
    End Property

    Public Property VendorTypeName() As String
        Get
            Return CType(_oMyRow("VendorTypeName"), String)
        End Get
        Set(ByVal value As String)
            _oMyRow("VendorTypeName") = value
            MarkDirty()
        End Set
    End Property
    Public Property VendorTypeDesc() As String
        Get
            Return CType(_oMyRow("VendorTypeDesc"), String)
        End Get
        Set(ByVal value As String)
            _oMyRow("VendorTypeDesc") = value
            MarkDirty()
        End Set
    End Property

    Public Property ContactName() As String
        Get
            Return CType(_oMyRow("ContactName"), String)
        End Get
        Set(ByVal value As String)
            _oMyRow("ContactName") = value
            MarkDirty()
        End Set
    End Property
    ''' <summary>
    ''' These header, footer and detail codes are copied into the row as given, with no length or
    ''' format check, unlike VendorCode.
    ''' </summary>
    Public Property FileHeaderCompanyCode() As String
        Get
            Return CType(_oMyRow("FileHeaderCompanyCode"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("FileHeaderCompanyCode") = value
            MarkDirty()
        End Set
    End Property
    Public Property BatchHeaderSourceCode() As String
        Get
            Return CType(_oMyRow("BatchHeaderSourceCode"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("BatchHeaderSourceCode") = value
            MarkDirty()
        End Set
    End Property
    Public Property BatchHeaderAgencyCode() As String
        Get
            Return CType(_oMyRow("BatchHeaderAgencyCode"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("BatchHeaderAgencyCode") = value
            MarkDirty()
        End Set
    End Property
    Public Property BatchFooterSourceCode() As String
        Get
            Return CType(_oMyRow("BatchFooterSourceCode"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("BatchFooterSourceCode") = value
            MarkDirty()
        End Set
    End Property
    Public Property BatchFooterAgencyCode() As String
        Get
            Return CType(_oMyRow("BatchFooterAgencyCode"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("BatchFooterAgencyCode") = value
            MarkDirty()
        End Set
    End Property
    Public Property PaymentDetailSourceCode() As String
        Get
            Return CType(_oMyRow("PaymentDetailSourceCode"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("PaymentDetailSourceCode") = value
            MarkDirty()
        End Set
    End Property
    Public Property PaymentDetailAgencyCode() As String
        Get
            Return CType(_oMyRow("PaymentDetailAgencyCode"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("PaymentDetailAgencyCode") = value
            MarkDirty()
        End Set
    End Property

    Public Property AccountNumberMask() As String
        Get
            ' A null mask reads as an empty string, so callers can treat "" as meaning no mask is
            ' set.
            If IsDBNull(_oMyRow("AccountNumberMask")) Then
                Return ""
            Else
                Return CType(_oMyRow("AccountNumberMask"), String)
            End If
        End Get
        Set(ByVal Value As String)
            _oMyRow("AccountNumberMask") = value
            MarkDirty()
        End Set
    End Property

    Public Property PremiseCodeMask() As String
        Get
            ' PremiseCodeMask is stored in the column named "PremiseMask".
            If IsDBNull(_oMyRow("PremiseMask")) Then
                Return ""
            Else
                Return CType(_oMyRow("PremiseMask"), String)
            End If
        End Get
        Set(ByVal Value As String)
            _oMyRow("PremiseMask") = value
            MarkDirty()
        End Set
    End Property

    Public Sub New(ByVal oRow As DataRow, ByRef oParent As Object)
        ' oParent is declared as Object, so this assignment converts it to VendorSource at run
        ' time and throws InvalidCastException for an object of another type.
        _oParent = oParent
        _oMyRow = oRow
    End Sub

    ''' <summary>
    ''' Every setter calls this after writing its column. Because it is Public, callers can also
    ''' raise the change message without altering any field.
    ''' </summary>
    Public Sub MarkDirty()
        Me.oUser.SendMessage(New MSGVendorDataChanged(), Me)
    End Sub

    ''' <summary>
    ''' Only the references are cleared; the row itself and its table are left unchanged. After this
    ''' call any property access throws NullReferenceException because _oMyRow is Nothing.
    ''' </summary>
    Public Sub Dispose()
        _oMyRow = Nothing
        _oParent = Nothing
    End Sub
End Class

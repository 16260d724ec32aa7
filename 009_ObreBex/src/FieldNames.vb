''' <summary>
''' Each property returns a comma-separated column list for VerifyStructure. Keep no spaces after
''' the commas, because names are not trimmed and a space becomes part of the checked name. Order
''' does not matter, only presence.
''' </summary>
Public Class FieldNames

    ''' <summary>
    ''' Keeping each list as a single literal keeps the check one string split, so a new column is
    ''' added by inserting its name between two commas. Names ending in Key, such as
    ''' MainLocationKey, also appear in AgencyLocations.
    ''' </summary>
    Public Shared ReadOnly Property Agencies() As String
        Get
            Return "AgencyKey,AAANmbr,AgencyName,FedID,IsState,Address1,Address2,City,State,ZipCode,Zip4,PhoneArea,PhoneNmbr,PhoneExt,MainLocationKey,dteFiscalStart,ShowDetailedTransmittals,PrintSSNOnTransmittals,EAPContact,LastApplicationKey,LastBatchNmbr,GroupTransmittals"
        End Get
    End Property

    Public Shared ReadOnly Property AgencyLocations() As String
        Get
            ' Isactive is written with a lowercase a here, but the Vendors list spells it
            ' IsActive; each list keeps its own spelling.
            Return "AgencyLocationKey,AgencyKey,LocationDesc,MainLocationKey,Isactive"
        End Get
    End Property

    Public Shared ReadOnly Property Users() As String
        Get
            ' The list repeats AgencyName, AAANmbr and IsState from Agencies, so the users table
            ' must carry these agency columns itself.
            Return "UserKey,AgencyKey,AgencyName,AAANmbr,FirstName,LastName,Login,PWD,Initials,Active,Email,Fullname,FullNameReversed,Roles,IsState,DefaultLocationKey,OnlySingleLocation,ElectricAdder,ProgramCK,StatusCategoryKey,UserPrograms,ProgramsUserHasRolesFor,IsEAPUser,UserRoleKeys"
        End Get
    End Property
    Public Shared ReadOnly Property Vendors() As String
        Get
            Return "VendorCode,VendorName,Address1,Address2,City,State,ZipCode,Zip4,CountyState,CountyName,ContactName,EmailAddress,VendorTypeName,VendorTypeDesc,BusinessArea,BusinessNmbr,BusinessExt,TollFreeArea,TollFreeNmbr,TollFreeExt,FaxArea,FaxNmbr,FaxExt,FileHeaderCompanyCode,BatchHeaderSourceCode,BatchHeaderAgencyCode,BatchFooterSourceCode,BatchFooterAgencyCode,PaymentDetailSourceCode,PaymentDetailAgencyCode,EAPVendorKey,AgencyKey,VendorTypeCK,County,IsElectric,IsHeatingFuel,IsBulkFuel,IsActive,DoesElectronicTransmittals,GroupTransmittals"
        End Get
    End Property
    Public Shared ReadOnly Property Poverty() As String
        Get
            ' Only four columns are required, one of them the effective date dteEffective.
            Return "PovertyKey,Amount,PerPerson,dteEffective"
        End Get
    End Property

    Public Shared ReadOnly Property Claims() As String
        Get
            ' Both EAPVendorKey and VendorName are required, so the claims table must carry the
            ' vendor name alongside the key.
            Return "ClaimKey,LocationKey,ApplicationKey,EAPVendorKey,EAPFPKey,ClaimTypeCK,ClaimStatusCK,UserKey,BillToName,AccountNmbr,PremiseCode,dteClaim,ClaimAmount,UnitCount,TransmittalKey,TransmittalNmbr,FundName,VendorName,dtePaid"
        End Get
    End Property
End Class

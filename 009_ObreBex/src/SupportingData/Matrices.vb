Imports Normetra.Data
Imports System.Security.Cryptography
Imports System.Data.SqlClient

Namespace SupportingData
''' <summary>
''' These classes only forward to Base. The DataTable constructors keep the caller's table by
''' reference rather than copying it.
''' </summary>
Public Class FuelMatrix
    Inherits Base
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub LoadExisting()
        ' Each loader follows the same order: it gets a command, sets the stored procedure name
        ' and any parameters, then hands the command and a table name to FillFromSP.
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "EAPFuelMatrix_sel"
        FillFromSP(oCmd, "EAPFuelMatrix")
    End Sub
End Class
Public Class FundClaimTypes
    Inherits Base
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByRef oData As DataTable)
        MyBase.New(oData)
    End Sub
    ''' <summary>
    ''' All five arguments are always sent, so a key of zero goes to the procedure as zero rather
    ''' than being left out.
    ''' </summary>
    Public Sub LoadExisting(ByVal nAgencyKey As Integer, ByVal nEFPCTKey As Integer, ByVal nEAPFPKey As Integer, ByVal bJustActive As Boolean, ByVal bJustAgency As Boolean)
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "FundClaimTypes_sel"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
            .Parameters.Add("@EFPCTKey", SqlDbType.Int).Value = nEFPCTKey
            .Parameters.Add("@EAPFPKey", SqlDbType.Int).Value = nEAPFPKey
            ' The two Boolean flags go as Bit parameters, so True is sent as 1 and False as 0.
            .Parameters.Add("@JustActive", SqlDbType.Bit).Value = bJustActive
            .Parameters.Add("@JustAgency", SqlDbType.Bit).Value = bJustAgency
        End With
        FillFromSP(oCmd, "FundClaimTypes")
    End Sub
End Class
Public Class LicenseServer
    Inherits Base
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByRef oData As DataTable)
        MyBase.New(oData)
    End Sub
    ''' <summary>
    ''' The configuration row: License, CountyLabel, ActiveUsersAllowed, ActiveUserCount.
    ''' </summary>
    Public Sub LoadExisting()
        Dim oCmd As SqlCommand = getRoeCommand()
        ' This procedure takes no parameters, so every call asks for the same configuration data.
        oCmd.CommandText = "RIAALicense_sel"
        FillFromSP(oCmd, "RIAALicense")
    End Sub
End Class
Public Class Matrix
    Inherits Base
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub LoadExisting()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "EAPMatrix_sel"
        FillFromSP(oCmd, "EAPMatrix")
    End Sub
    ''' <summary>
    ''' The family development support matrix, kept beside the points matrix in the client's
    ''' matrix file.
    ''' </summary>
    Public Sub LoadFamilyDevelopmentMatrix()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "FamilyDevelopmentSupportMatrix_sel"
        FillFromSP(oCmd, "FamilyDevelopmentSupportMatrix")
    End Sub
End Class

Public Class MessagesServer
    Inherits Base
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByRef oData As DataTable)
        MyBase.New(oData)
    End Sub
    Public Sub LoadExisting(ByVal nAgencyKey As Integer)
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "Messages_sel"
        ' The agency key is the only filter sent, as an Int parameter named @AgencyKey.
        oCmd.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
        FillFromSP(oCmd, "Messages")
    End Sub
End Class
End Namespace

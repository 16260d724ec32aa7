' Loads an agency's vendors, or its vendor-sponsored programs, through stored procedures, and
' answers questions about a vendor by key. Both key checks filter the held data with a DataView,
' so vendor rows must be loaded before they are called. A key absent from the held rows counts as
' not electric and not valid.
Imports System.Data
Imports DrateRex.BL

Namespace SupportingData
Public Class Vendors
    Inherits Base

    Public Sub New()
        MyBase.New()

    End Sub

    Public Sub New(ByRef oData As DataTable)
        MyBase.New(oData)

        Const INVALIDDATA As String = "Invalid Data Format"

        ' Rejects a table whose columns fail VerifyStructure against FieldNames.Vendors.
        If VerifyStructure(FieldNames.Vendors, "") = False Then
            Throw New Exception(INVALIDDATA)
        End If
    End Sub

    ''' <summary>
    ''' The vendors an agency uses; 0 for nEAPVendorKey and "" for sVendorCode leave that filter
    ''' off.
    ''' </summary>
    Public Sub LoadExisting(ByVal nAgencyKey As Integer, ByVal nEAPVendorKey As Integer, ByVal sVendorCode As String)
        Dim oCmd As SqlClient.SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "EAPVendors_sel"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
            .Parameters.Add("@EAPVendorKey", SqlDbType.Int).Value = nEAPVendorKey
            .Parameters.Add("@VendorCode", SqlDbType.VarChar, 20).Value = sVendorCode
        End With
        FillFromSP(oCmd, "Vendors")
    End Sub

    ''' <summary>
    ''' The vendor-sponsored programs open to an agency.
    ''' </summary>
    Public Sub LoadAgencyVendorSponsoredPrograms(ByVal nAgencyKey As Integer)
        Dim oCmd As SqlClient.SqlCommand = getRoeCommand()
        oCmd.CommandText = "AgencyEAPVendorSponsoredPrograms_sel"
        oCmd.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
        FillFromSP(oCmd, "AgencyVendorSponsoredPrograms")
    End Sub


    'Return electric bit for passed in vendor
    Public Function IsElectricVendorByKey(ByVal nEAPVendorKey As Integer) As Boolean
        Dim oView As DataView

        oView = New DataView(oMyData)
        IsElectricVendorByKey = False

        ' The key is written into the filter as a number, so the filter compares EAPVendorKey
        ' numerically.
        oView.RowFilter = "EAPVendorKey = " & nEAPVendorKey.ToString


        If oView.Count > 0 Then
            ' Reads IsElectric only from the first matching row, and the result stays False when
            ' no row matches.
            IsElectricVendorByKey = oView.Item(0).Row.Item("IsElectric")
        End If

    End Function

    'Return if agency passed in is an active vendor
    Public Function IsValidVendorByKey(ByVal nEAPVendorKey As Integer) As Boolean
        Dim oView As DataView

        oView = New DataView(oMyData)
        IsValidVendorByKey = False

        ' Any error while filtering is caught and discarded, so the method then reports False.
        ' Valid here means only that the key appears among the loaded rows.
        Try
            oView.RowFilter = "EAPVendorKey = " & CStr(nEAPVendorKey)
            If oView.Count > 0 Then
                IsValidVendorByKey = True
            End If
        Catch ex As Exception
        End Try

    End Function
End Class
End Namespace

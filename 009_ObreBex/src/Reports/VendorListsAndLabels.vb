Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports

''' <summary>
''' Report data: each method runs its report procedure with the filters given and returns
''' the rows as a compressed DataSet.
''' </summary>
Public Class VendorListsAndLabels
    Inherits Base


    Private _oRptDsply As ReportDisplay = New ReportDisplay

    Public Function VendorSponsoredProgramReport(ByVal EAPVendorMasterKey As Integer, ByVal PullDate As Date, ByVal EndDate As Date, ByVal AgencyKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "rptVendorSponsoredProgram_sel"
        oCmd.Parameters.AddWithValue("@EAPVendorMasterKey", EAPVendorMasterKey)
        oCmd.Parameters.AddWithValue("@PullDate", DateParam(PullDate))
        oCmd.Parameters.AddWithValue("@EndDate", DateParam(EndDate))
        oCmd.Parameters.AddWithValue("@AgencyKey", AgencyKey)
        Return RunSPCompressedDS(oCmd)
    End Function

    ''' <summary>
    ''' The agency's vendors (its own and the shared ones) as a list (bGetList) or as mailing
    ''' labels, of one vendor type (-1 all) and fuel (0 all, 1 electric, 2 heating fuel, 3 bulk
    ''' fuel), ordered by sSortOrder ("VendorCode", else the name).
    ''' </summary>
    Public Function VendorList(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal nVendorTypeCK As Integer, ByVal nFuelType As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = IIf(bGetList, "rptVendorList_sel", "rptVendorLabels_sel")
        oCmd.Parameters.AddWithValue("@AgencyKey", nAgencyKey)
        oCmd.Parameters.AddWithValue("@VendorTypeCK", nVendorTypeCK)
        oCmd.Parameters.AddWithValue("@FuelType", nFuelType)
        oCmd.Parameters.AddWithValue("@SortOrder", sSortOrder)
        oCmd.Parameters.AddWithValue("@BatchNumber", nBatchNumber)
        Return RunSPCompressedDS(oCmd)
    End Function

End Class

End Namespace

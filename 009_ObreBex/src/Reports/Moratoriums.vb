Imports DrateRex.BL
Imports System.Data.SqlClient

Namespace Reports
''' <summary>
''' Moratoriums: runs of the approved zero-amount claims, their batch summaries and vendor lists.
''' </summary>
Public Class Moratoriums
    Inherits Base


    Private _oRptDsply As ReportDisplay = New ReportDisplay

    ''' <summary>
    ''' A moratorium run (the approved zero-amount claims not yet sent) or its reprint, as
    ''' Transmittals.RunTransmittals.
    ''' </summary>
    Public Function RunMoratorium(ByVal nAgencyKey As Integer, ByVal bSelectAll As Boolean, ByVal sSelected As String, ByVal nSortOrder As Integer, _
                                  ByVal bIsReprint As Boolean, ByVal nBatchNumber As Integer, ByVal nEAPVendorKey As Integer, ByVal sEndClaimDate As String) As Byte()
        Return New Transmittals().RunTransmittals(nAgencyKey, bSelectAll, sSelected, nSortOrder, bIsReprint, nBatchNumber, nEAPVendorKey, sEndClaimDate, True)
    End Function

    Public Function MoratoriumSummary(ByVal nAgencyKey As Integer, ByVal nBatchNumber As Integer) As Byte()
        Return New Transmittals().TransmittalSummary(nAgencyKey, nBatchNumber, True)
    End Function

    ''' <summary>
    ''' The vendors of a moratorium batch (0: all the agency's moratorium runs) with their addresses,
    ''' as a list (bGetList) or as mailing labels, by name or by vendor code (sSortOrder "VendorCode").
    ''' </summary>
    Public Function MoratoriumVendorList(ByVal bGetList As Boolean, ByVal nAgencyKey As Integer, ByVal sSortOrder As String, ByVal nBatchNumber As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = IIf(bGetList, "MoratoriumVendorList_sel", "MoratoriumVendorLabels_sel")
        oCmd.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
        oCmd.Parameters.Add("@SortOrder", SqlDbType.VarChar, 50).Value = sSortOrder & ""
        oCmd.Parameters.Add("@BatchNmbr", SqlDbType.Int).Value = nBatchNumber
        Return RunSPCompressedDS(oCmd)
    End Function


End Class

End namespace

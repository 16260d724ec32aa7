Imports DrateRex.BL

Namespace Reports
''' <summary>
''' Keeps its own ReportDisplay for exports; adds nothing else to Base.
''' </summary>
Public Class Transmittals
    Inherits Base


    Private _oRptDsply As ReportDisplay = New ReportDisplay

    ''' <summary>
    ''' The transmittals of an agency matching the filters, with their claims, compressed.
    ''' </summary>
    Public Function TransmittalsReport(ByVal nAgencyKey As Integer, ByVal nTransmittalKey As Integer, ByVal sTransmittalNmbr As String, _
                                       ByVal dtePaid As Date, ByVal sVendorKeys As String, ByVal bUnpaidOnly As Boolean, ByVal nEAPFPKey As Integer) As Byte()
        Dim oCmd As SqlClient.SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "TransmittalsReport_sel"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = nAgencyKey
            .Parameters.Add("@TransmittalKey", SqlDbType.Int).Value = nTransmittalKey
            .Parameters.Add("@TransmittalNmbr", SqlDbType.VarChar, 50).Value = sTransmittalNmbr
            .Parameters.Add("@dtePaid", SqlDbType.DateTime).Value = dtePaid
            .Parameters.Add("@VendorKeys", SqlDbType.VarChar, 4000).Value = sVendorKeys
            .Parameters.Add("@UnpaidOnly", SqlDbType.Bit).Value = bUnpaidOnly
            .Parameters.Add("@EAPFPKey", SqlDbType.Int).Value = nEAPFPKey
        End With
        Return RunSPCompressedDS(oCmd)
    End Function

End Class
End namespace

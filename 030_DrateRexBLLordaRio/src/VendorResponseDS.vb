''' <summary>
''' The claims of a vendor's electronic transmittal response file, one VendorResponse row per claim
''' record, as VendFundTrans.TransmittalResponse fills it for the corrected and rejected reports.
''' </summary>
Public Class VendorResponseDS
    Inherits DataSet

    Public Sub New()
        MyBase.New("VendorResponseDS")
        Dim oTable As DataTable = Me.Tables.Add("VendorResponse")
        For Each sColumn As String In New String() {"TransmittalNmbr", "BatchNmbr", "VendorCode", "FirstName", "LastName", "HouseNmbr", "Address", "City", "AccountNmbr", "PremiseCode", "SSN", "ResponseCode", "ResponseDetail", "AgencyName", "AccountPremise"}
            oTable.Columns.Add(sColumn, GetType(String))
        Next
        oTable.Columns.Add("ResponseDate", GetType(Date))
        oTable.Columns.Add("ClaimAmount", GetType(Double))
    End Sub

End Class

' Runs a client search through a remote service proxy and turns the compressed byte array it
' returns back into a DataSet. Search passes its filters straight to the proxy's shared
' getClientSearch call and hands the bytes to the decompression helper, so no filtering or
' validation happens here.
Imports System.Windows.Forms
Imports DrateRex.BL.WelleFen

Public Class SearchApp
    Inherits DrateRex.BL.WelleFen.Base

    Private oRIAAWServiceProxy As New DrateRex.BL.CymeNia.RIAAWServiceProxy

    Public Function Search(ByRef sLastName As String, _
                            ByRef sFirstName As String, _
                            ByRef sSSN As String, _
                            ByRef sHouseNmbr As String, _
                            ByRef sAddress1 As String, _
                            ByVal bOnlyCurrentFiscalYear As Boolean, _
                            ByVal bOnlyHOH As Boolean) As DataSet

        ' The proxy takes SSN first and first name before last name, unlike this method's
        ' parameter order; Search itself never changes the ByRef strings.
        Dim bytCompressedDataSet As Byte() = CymeNia.RIAAWServiceProxy.getClientSearch(sSSN, _
                                                                                                        sFirstName, _
                                                                                                        sLastName, _
                                                                                                        sHouseNmbr, _
                                                                                                        sAddress1, _
                                                                                                        bOnlyCurrentFiscalYear, _
                                                                                                        bOnlyHOH)


        Return Normetra.Utils.Compression.DecompressDataSet(bytCompressedDataSet)
    End Function
End Class

' Runs the transmittal payment workflow behind a Windows form. It binds grids, a combo and a list
' view to server data that is decompressed first, collects transmittal keys, sends them to fiscal
' or marks them paid, and opens reports over the parent form. The shared _sList is filled by
' AddToList and consumed by SendToFiscal and MarkDatePaid, so marks must be added before those
' calls. DrawKey exposes the draw key saved by the last send that had keys.
Imports DrateRex.BL.Security.RIAAIdentity
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.CymeNia.RIAAReportProxy
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.ZennoLio

Public Class Payments
    Inherits Base

    Private _oParent As System.Windows.Forms.Form = Nothing
    ''' <summary>
    ''' Comma-separated transmittal keys, for example "12,57,90"; an empty string means nothing is
    ''' marked.
    ''' </summary>
    Private _sList As String = ""
    ''' <summary>
    ''' Stays -1 until a SendToFiscal call with a non-empty list stores its nDrawKey here.
    ''' </summary>
    Private _DrawKey As Integer = -1
    Public ReadOnly Property DrawKey() As Integer
        Get
            Return _DrawKey
        End Get
    End Property

    'for ADMS
    Private _sBatch As String = ""
    ''' <summary>
    ''' Only the single-key SendToFiscal overload sets these, and nothing resets them, so a later
    ''' list send passes the last batch and claim amount again.
    ''' </summary>
    Private _dblClaimAmount As Double = 0

    Public Sub New(ByVal oParent As System.Windows.Forms.Form)
        ' Construction fails when offline or when the user lacks the TransmittalPayments function.
        If Not Ping.IsOnline() Then Throw New IsNotOnlineException()
        If Not oUser.CanDoThis(RIAAFunctions.TransmittalPayments) Then Throw New InvalidCredentialsException()

        ' Kept as the owner window for every report viewer this class opens.
        _oParent = oParent
    End Sub

    Public Sub BindTransPaymentsGrid(ByRef oGrid As Infragistics.Win.UltraWinGrid.UltraGrid, Optional ByVal bSentToFiscal As Boolean = False)
        Dim oDT As DataTable
        oDT = DeCompressDataTable(getSendToFiscalList(bSentToFiscal))

        ' An expression column with a constant value gives every row the same button caption.
        oDT.Columns.Add("MyButton", Type.GetType("System.String"), "'Send to Fiscal'")

        oGrid.DataSource = oDT
    End Sub

    Public Sub AddToList(ByVal nTransmittalKey As Integer)
        ' The length is checked before appending, so the list can run slightly past 7500
        ' characters. With four-digit keys (five characters with the comma) that is about 1500
        ' marks.
        If _sList.Length > 7500 Then Throw New Exception("Unable to mark this record.  Please, close this form then reopen it to continue marking transmittals.")

        If _sList = "" Then
            ' The Integer key becomes text through implicit conversion.
            _sList = nTransmittalKey
        Else
            _sList &= "," & nTransmittalKey
        End If
    End Sub

    Public Function SendToFiscal() As String
        Dim nDrawKey As Integer
        Dim sMsg As String = ""
        nDrawKey = -1

        ' With an empty list nothing is sent, "" is returned and DrawKey keeps its previous value.
        If _sList <> "" Then
            sMsg = setTransSentToFiscal(_sList, nDrawKey, _sBatch, _dblClaimAmount)
            _DrawKey = nDrawKey
        End If
        Return sMsg
    End Function

    ''' <summary>
    ''' Swaps in the single key, calls the list version, then restores the saved list so marks
    ''' gathered through AddToList are kept.
    ''' </summary>
    Public Function SendToFiscal(ByVal TransmittalKey As Integer, Optional ByVal Batch As String = "", Optional ByVal ClaimAmount As Double = 0) As String
        Dim sKeep As String = _sList
        Dim sMsg As String = ""

        _sList = TransmittalKey
        _sBatch = Batch
        _dblClaimAmount = ClaimAmount
        sMsg = SendToFiscal()

        _sList = sKeep

        Return sMsg
    End Function

    Public Sub SetDateReturnedFromVendor(ByVal TransmittalKey As Integer, ByVal dteReturned As Date)
        DrateRex.BL.CymeNia.RIAAReportProxy.SetDateReturnedFromVendor(TransmittalKey, dteReturned)
    End Sub

    Public Sub Retract(ByVal TransmittalKey As Integer, ByVal ADMS_DrawKey As Integer)
        RIAAWServiceProxy.ADMS_RetractTransmittal(TransmittalKey, ADMS_DrawKey)
    End Sub

    Public Sub BindMarkPaidGrid(ByRef oGrid As Infragistics.Win.UltraWinGrid.UltraGrid)
        Dim oDT As DataTable
        ' Passes True to list transmittals already sent to fiscal; these are the ones that can be
        ' marked paid.
        oDT = DeCompressDataTable(getSendToFiscalList(True))

        oDT.Columns.Add("MyButton", Type.GetType("System.String"), "'Mark Paid'")

        oGrid.DataSource = oDT
    End Sub

    Public Sub MarkDatePaid(ByVal dPaid As Date)
        ' The date is sent as a short date string in the current culture. An empty list sends
        ' nothing.
        If _sList <> "" Then setTransDatePaid(dPaid.ToShortDateString, _sList)
    End Sub

    Public Sub BindDatePaidCombo(ByRef oCbo As Infragistics.Win.UltraWinGrid.UltraCombo)
        Dim oDT As DataTable
        oDT = DeCompressDataTable(getMarkedPaidDateList())

        oCbo.DataSource = oDT
        ' The same dtePaid column supplies both the value and the displayed text.
        oCbo.ValueMember = "dtePaid"
        oCbo.DisplayMember = "dtePaid"
    End Sub

    Public Sub BindVendorListView(ByRef oLV As System.Windows.Forms.ListView, ByVal dPaid As Date)
        Dim oDT As DataTable
        oDT = DeCompressDataTable(getVendorMarkedPaidList(dPaid.ToShortDateString))

        Dim oListItem As System.Windows.Forms.ListViewItem
        Dim oColumnHeader As System.Windows.Forms.ColumnHeader


        oLV.Clear()
        oColumnHeader = New System.Windows.Forms.ColumnHeader
        oColumnHeader.Text = "EAPVendorKey"
        ' A zero width hides the key column. The key is still the item text, so a selected item
        ' yields its vendor key.
        oColumnHeader.Width = 0
        oLV.Columns.Add(oColumnHeader)
        oColumnHeader = New System.Windows.Forms.ColumnHeader
        oColumnHeader.Text = "Vendor"
        oColumnHeader.Width = 260
        oLV.Columns.Add(oColumnHeader)
        oLV.Items.Clear()

        For Each oRw As DataRow In oDT.Rows
            ' The first constructor argument is the item text, which matches the hidden
            ' EAPVendorKey column. VendorName becomes the sub-item.
            oListItem = New System.Windows.Forms.ListViewItem(oRw("EAPVendorKey").ToString())
            oListItem.SubItems.Add(oRw("VendorName").ToString())
            oLV.Items.Add(oListItem)
        Next
    End Sub

    Public Sub SentToFiscalReport(ByVal dFiscal As Date)
        Dim oReport As New rptTransSentToFiscal
        Dim oVS As New DrateRex.BL.DorvaTor.VendorSource
        Dim sVendorCodes() As String = Nothing
        Dim sKeep As String = ""
        Dim oCodes As DrateRex.BL.QualeDor.Codes
        Dim oDS As DataSet
        Dim oDV As DataView
        Dim bFound As Boolean
        Dim sVC As String

        ' Codes are loaded so the self-pay vendor type key can be compared below.
        oCodes = New DrateRex.BL.QualeDor.Codes(QualeDor.Codes.CodeCategories.UseConstructor, False, "Select All", False, "IsSelected")
        oCodes.LoadExisting()
        oVS.LoadExisting(True)
        ' A view over the vendor source, refiltered for each report row to find that vendor's
        ' type.
        oDV = New System.Data.DataView(oVS.ObjectData)
        oDS = DeCompressDataSet(getSendToFiscalReport(dFiscal))

        If oDS.Tables(0).Rows.Count > 0 Then
            ' First Report
            oReport.DataSource = oDS
            oReport.DataMember = "table"
            oReport.Run()
            ReportViewer.ViewReport(_oParent, oReport.Document)

            ' Gather up the Vendor Codes.
            For Each oRw As DataRow In oDS.Tables(0).Rows
                If Not IsDBNull(oRw("VendorCode")) Then
                    oDV.RowFilter = "VendorCode = '" & oRw("VendorCode") & "'"
                    If oDV.Count > 0 Then
                        If Not IsDBNull(oDV(0).Row("VendorTypeCK")) Then
                            ' Only vendors whose VendorTypeCK is the self-pay vendor type are
                            ' collected for the second report.
                            If oDV(0).Row("VendorTypeCK") = oCodes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.VendorTypeSelfPay) Then
                                ' Builds a list of distinct self-pay vendor codes. The first code
                                ' creates a one-element array, and each later code is added only
                                ' if a linear scan does not find it.
                                If sVendorCodes Is Nothing Then
                                    ReDim Preserve sVendorCodes(0)
                                    sVendorCodes(sVendorCodes.Length - 1) = oRw("VendorCode")
                                Else
                                    bFound = False
                                    For Each sVC In sVendorCodes
                                        If sVC = oRw("VendorCode") Then
                                            bFound = True
                                        End If
                                    Next
                                    If bFound = False Then
                                        ReDim Preserve sVendorCodes(sVendorCodes.Length)
                                        sVendorCodes(sVendorCodes.Length - 1) = oRw("VendorCode")
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Next
            If Not sVendorCodes Is Nothing Then
                For Each sVC In sVendorCodes
                    sKeep &= "'" & sVC & "',"
                Next
                ' Drops the trailing comma, so codes A and B give "'A','B'" for the IN filter.
                sKeep = sKeep.Remove(sKeep.Length - 1, 1)

                Dim oDT As DataTable
                Dim oSummaryReport As rptSelfPayPaymentSummary

                ' The copy leaves the first report's data set untouched. AcceptChanges makes the
                ' deletions below remove rows instead of leaving them marked as added.
                oDT = oDS.Tables(0).Copy
                oDT.AcceptChanges()
                oDV = New DataView(oDT)
                oDV.RowFilter = "VendorCode NOT IN (" & sKeep & ")"
                ' Each deleted row drops out of the filtered view, so the count shrinks until only
                ' rows of self-pay vendors remain.
                Do While oDV.Count <> 0
                    oDV(0).Row.Delete()
                Loop
                oDT.AcceptChanges()

                oSummaryReport = New rptSelfPayPaymentSummary
                oSummaryReport.DataSource = oDT
                oSummaryReport.Run()
                ReportViewer.ViewReport(_oParent, oSummaryReport.Document)
            End If
        Else
            ' With no rows for the date, neither report is shown.
            Throw New NoDataException("No Transmittals were sent to Fiscal on " & dFiscal.ToShortDateString & ".  Please select another date.")
        End If


    End Sub

    Public Sub TransPaySummaryReport(ByVal dPaid As Date, ByVal sVendorKeys As String, ByVal bGenerateAttach As Boolean)
        Dim oReport As New rptTransPaySummary
        Dim oDS As DataSet

        Try
            ' The status is cleared in Finally, even if fetching or rendering fails.
            oUser.ChangeAppStatus(Me, "Generating Transmittal Summary")

            oDS = DeCompressDataSet(getTransPaySummary(dPaid, sVendorKeys, bGenerateAttach))
            oReport.DataSource = oDS
            oReport.DataMember = "TransPaySummary"
            oReport.Run()
            ReportViewer.ViewReport(_oParent, oReport.Document)

            ' The attachment table is read only when it was requested from the server.
            If bGenerateAttach = True Then
                Dim oRptMorat As New DrateRex.BL.LordaRio.rpMoratoriumReport
                Dim oDV As DataView

                oDV = New DataView(oDS.Tables("TransPaySummaryAttach"))
                ' Orders rows by agency, then transmittal number, then bill-to name.
                oDV.Sort = "AgencyKey, TransmittalNmbr, BillToLastName, BillToFirstName"

                oRptMorat.DataSource = oDV
                oRptMorat.DataMember = "TransPaySummaryAttach"
                oRptMorat.Run()
                ReportViewer.ViewReport(_oParent, oRptMorat.Document)
            End If
        Finally
            oUser.ChangeAppStatus(Me, "")
        End Try
    End Sub
End Class

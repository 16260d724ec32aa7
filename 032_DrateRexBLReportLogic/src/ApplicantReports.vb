Imports System.Windows.Forms

''' <summary>
''' Applicant reports: the option screens set the criteria properties, then call a Print method,
''' which fetches the report's data from the report service and shows it in the viewer.
''' </summary>
Public Class ApplicantReports
    Inherits ReportsBase

    ''' <summary>
    ''' Sort order handed to ShowReport by the report methods that pass a sort argument; the others
    ''' never read it.
    ''' </summary>
    Private _sSortOrder As String = ""
    Private _sAgencyLoci As String = ""
    ''' <summary>
    ''' Key sent to the service by PrintAppActionsReport; the matching Action text only heads the
    ''' criteria line, so the two must be set together or the heading will name a different action.
    ''' </summary>
    Private _nActionKey As Integer
    Private _sAction As String = ""
    ''' <summary>
    ''' ReferralKey filters the referral list at the service, while ReferralDesc only heads the
    ''' criteria line; set them from the same selection.
    ''' </summary>
    Private _nReferralKey As Integer
    Private _sReferralDesc As String = ""
    ''' <summary>
    ''' VendorKey filters the applicant list by vendor; VendorName is only shown in the criteria
    ''' line.
    ''' </summary>
    Private _nVendorKey As Integer
    Private _sVendorName As String = ""
    ''' <summary>
    ''' Both lists go to getApplicantProviderList exactly as set, with the agency key and program
    ''' year.
    ''' </summary>
    Private _sEAPStatusList As String = ""
    Private _sVendorList As String = ""
    ''' <summary>
    ''' Used twice by PrintApplicantNotificationReport: it shapes the fetched letters and sorts them
    ''' by "location", and it must reach the notified-marking call with the same value so the marked
    ''' set matches the set shown.
    ''' </summary>
    Private _bGroupByLocation As Boolean

#Region " Properties "

    Public Property SortOrder() As String
        Get
            Return _sSortOrder
        End Get
        Set(ByVal Value As String)
            _sSortOrder = Value
        End Set
    End Property

    ''' <summary>
    ''' Remote location keys as a comma list; "" for all locations.
    ''' </summary>
    Public Property AgencyLoci() As String
        Get
            Return _sAgencyLoci
        End Get
        Set(ByVal Value As String)
            _sAgencyLoci = Value
        End Set
    End Property

    Public Property ActionKey() As Integer
        Get
            Return _nActionKey
        End Get
        Set(ByVal Value As Integer)
            _nActionKey = Value
        End Set
    End Property

    Public Property Action() As String
        Get
            Return _sAction
        End Get
        Set(ByVal Value As String)
            _sAction = Value
        End Set
    End Property

    Public Property ReferralKey() As Integer
        Get
            Return _nReferralKey
        End Get
        Set(ByVal Value As Integer)
            _nReferralKey = Value
        End Set
    End Property

    Public Property ReferralDesc() As String
        Get
            Return _sReferralDesc
        End Get
        Set(ByVal Value As String)
            _sReferralDesc = Value
        End Set
    End Property

    Public Property VendorKey() As Integer
        Get
            Return _nVendorKey
        End Get
        Set(ByVal Value As Integer)
            _nVendorKey = Value
        End Set
    End Property

    Public Property VendorName() As String
        Get
            Return _sVendorName
        End Get
        Set(ByVal Value As String)
            _sVendorName = Value
        End Set
    End Property

    Public Property EAPStatusList() As String
        Get
            Return _sEAPStatusList
        End Get
        Set(ByVal Value As String)
            _sEAPStatusList = Value
        End Set
    End Property

    Public Property VendorList() As String
        Get
            Return _sVendorList
        End Get
        Set(ByVal Value As String)
            _sVendorList = Value
        End Set
    End Property

    Public Property GroupByLocation() As Boolean
        Get
            Return _bGroupByLocation
        End Get
        Set(ByVal Value As Boolean)
            _bGroupByLocation = Value
        End Set
    End Property

#End Region

#Region " Option Lists "

    ''' <summary>
    ''' The remote locations of the agency the reports run for, headed by an "All Locations" item
    ''' whose key is -1. They come from the service: the local locations file is the signed-in
    ''' agency's, and a state user may act for another.
    ''' </summary>
    Public Sub LoadCodesListBox(ByRef clBox As CheckedListBox)
        Dim oData As DataTable
        Dim oRow As DataRow

        ' The service returns the table compressed, so it is decompressed before a row can be
        ' added to it.
        oData = DeCompressDataTable(RIAAWServiceProxy.getAgencyLocations(oUser.ActAsAgencyKey, -1, -1, True))
        ' NewRow takes the table's schema, so the added row carries the same AgencyLocationKey and
        ' LocationDesc columns as the fetched ones.
        oRow = oData.NewRow
        oRow("AgencyLocationKey") = -1
        oRow("LocationDesc") = "All Locations"
        ' InsertAt 0 makes "All Locations" the first item in the box; its key -1 lies outside the
        ' fetched keys, so screens can tell it apart.
        oData.Rows.InsertAt(oRow, 0)

        ' The box binds to the view, and DisplayMember and ValueMember then pick the shown text
        ' and the key read back from checked items.
        clBox.DataSource = oData.DefaultView
        clBox.DisplayMember = "LocationDesc"
        clBox.ValueMember = "AgencyLocationKey"
    End Sub

    Public Sub LoadActionsListBox(ByRef clBox As CheckedListBox)
        Dim oActions As New DrateRex.BL.RIAAActionsSetup.ActionsSupport

        ' Only the agency's active actions are offered, bound by their description with ActionKey
        ' as the value.
        clBox.DataSource = oActions.GetActiveAgencyActions()
        clBox.DisplayMember = "ActionDescription"
        clBox.ValueMember = "ActionKey"
    End Sub

    Public Sub LoadVendorListBox(ByRef lBox As ListBox)
        Dim oVendors As New DrateRex.BL.DorvaTor.VendorSource

        ' VendorSource loads its vendors first and then fills the list box itself, so LoadExisting
        ' must run before LoadVendorListBox.
        oVendors.LoadExisting(True, -1, -1, False)
        oVendors.LoadVendorListBox(lBox)
    End Sub

    ''' <summary>
    ''' The referral types of an application's referrals, as the application form offers them
    ''' (CodeKey, CodeDescription).
    ''' </summary>
    Public Function GetReferralTypes() As DataView
        ' The referral code category yields the CodeKey and CodeDescription rows that ObjectData
        ' returns as a view.
        Dim oCodes As New DrateRex.BL.QualeDor.Codes(DrateRex.BL.QualeDor.Codes.CodeCategories.Refer)
        Return oCodes.ObjectData()
    End Function

#End Region

#Region " Reports "

    Public Sub PrintClientUnpaidClaimsReport(ByRef oParent As Form)
        ' ShowReport gets the fetch as a lambda, so the service call runs inside ShowReport rather
        ' than here; dates go to the service as text through DateText.
        ShowReport(oParent, New rptClientUnpaidClaimsReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getClientUnpaidClaimsReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate))), _
                   DateRange)
    End Sub

    Public Sub PrintApplicationDateReport(ByRef oParent As Form)
        ' The same service call backs the applicant status and special review reports; here the
        ' status list is empty, the locations come from AgencyLoci and the last flag is False.
        ShowReport(oParent, New rptApplicationDateReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getApplicationDateReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate), ProgramYear, "", AgencyLoci, False)), _
                   DateRange, SortOrder)
    End Sub

    Public Sub PrintClaimsByDateRange(ByRef oParent As Form)
        ShowReport(oParent, New rptClaimsByDateRange, _
                   Function() DeCompressDataTable(RIAAReportProxy.getClaimsByDateRangeReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate), AgencyLoci)), _
                   DateRange, SortOrder)
    End Sub

    Public Sub PrintApplicantBalanceReport(ByRef oParent As Form, ByVal nEAPVendorKey As Integer)
        ' Runs for one vendor (nEAPVendorKey) rather than the signed-in agency, and the criteria
        ' line adds the program year to the date range.
        ShowReport(oParent, New rptApplicantBalanceReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getApplicantBalanceList(nEAPVendorKey, DateText(FromDate), DateText(ToDate), ProgramYear)), _
                   DateRange & "  Program Year " & ProgramYear, SortOrder)
    End Sub

    Public Sub PrintAppActionsReport(ByRef oParent As Form)
        ' The criteria line puts the action text before the date range, for example "Heating
        ' Repair  " followed by the range.
        ShowReport(oParent, New rptAppActionsReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getAppActions(ActionKey, ProgramYear, DateText(FromDate), DateText(ToDate), AgencyLoci, oUser.ActAsAgencyKey)), _
                   Action & "  " & DateRange)
    End Sub

    Public Sub PrintTrashBagsReport(ByRef oParent As Form)
        ShowReport(oParent, New rptTrashBagsReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getEAPTrashBagsReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate))), _
                   DateRange)
    End Sub

    Public Sub PrintTrashStickersReport(ByRef oParent As Form)
        ShowReport(oParent, New rptTrashStickersReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getEAPTrashStickersReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate))), _
                   DateRange)
    End Sub

    Public Sub PrintWaterProgramReport(ByRef oParent As Form)
        ShowReport(oParent, New rptWaterProgramReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getEAPWaterProgramReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate))), _
                   DateRange)
    End Sub

    Public Sub PrintWaterProgramSummaryReport(ByRef oParent As Form)
        ShowReport(oParent, New rptWaterProgramSummaryReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getEAPWaterProgramSummaryReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate))), _
                   DateRange)
    End Sub

    Public Sub PrintWaterProgramTotalsReport(ByRef oParent As Form)
        ShowReport(oParent, New rptWaterProgramTotalsReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getEAPWaterProgramTotalsReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate))), _
                   DateRange)
    End Sub

    Public Sub PrintClientProgramsReport(ByRef oParent As Form)
        ShowReport(oParent, New rptClientProgramsReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getClientProgramsReport(oUser.ActAsAgencyKey, DateText(FromDate), DateText(ToDate))), _
                   DateRange)
    End Sub

    Public Sub PrintApplicantListByReferralReport(ByRef oParent As Form)
        ' Dates still filter the list, but the heading shows the referral description and program
        ' year instead of the date range.
        ShowReport(oParent, New rptApplicantListByReferral, _
                   Function() DeCompressDataTable(RIAAReportProxy.getApplicantListByReferral(ReferralKey, DateText(FromDate), DateText(ToDate), ProgramYear, oUser.ActAsAgencyKey)), _
                   ReferralDesc & "  Program Year " & ProgramYear, SortOrder)
    End Sub

    Public Sub PrintApplicantListByVendorReport(ByRef oParent As Form)
        ' No agency key is sent, so the vendor key and program year alone scope the list.
        ShowReport(oParent, New rptApplicantListByVendor, _
                   Function() DeCompressDataTable(RIAAReportProxy.getApplicantListByVendor(VendorKey, DateText(FromDate), DateText(ToDate), ProgramYear)), _
                   VendorName & "  " & DateRange, SortOrder)
    End Sub

    Public Sub PrintApplicantProviderListReport(ByRef oParent As Form)
        ' No date range is sent or shown; the criteria line carries only the program year.
        ShowReport(oParent, New rptApplicantProviderList, _
                   Function() DeCompressDataTable(RIAAReportProxy.getApplicantProviderList(oUser.ActAsAgencyKey, VendorList, EAPStatusList, ProgramYear)), _
                   "Program Year " & ProgramYear)
    End Sub

    ''' <summary>
    ''' Letters for the applicants of the checked funding sources not yet notified (print number
    ''' 0); once shown, those applicants are marked as notified.
    ''' </summary>
    Public Sub PrintApplicantNotificationReport(ByRef oParent As Form, ByVal sFundingSources As String)
        ' Print number 0 asks for applicants not yet notified; the sort argument is "location"
        ' only when GroupByLocation is set, else "".
        ShowReport(oParent, New rptApplicantNotificationReport, _
                   Function() DeCompressDataTable(RIAAReportProxy.getApplicantNotificationByFSReport(oUser.ActAsAgencyKey, sFundingSources, 0, GroupByLocation)), _
                   "", IIf(GroupByLocation, "location", ""))
        ' Runs after ShowReport, so applicants are marked notified only once their letters have
        ' been shown; the next run with print number 0 then leaves them out.
        RIAAReportProxy.UpdateApplicantNotificationByFSReport(oUser.ActAsAgencyKey, sFundingSources, 0, GroupByLocation)
    End Sub

    Public Sub PrintHomeownersByFundingSourceReport(ByRef oParent As Form, ByVal sFundingSources As String, ByVal sProgramYear As String)
        ' This service result is used as it comes, without DeCompressDataTable; CInt throws
        ' InvalidCastException if sProgramYear is not numeric.
        ShowReport(oParent, New rptHomeownersByFundingSource, _
                   Function() RIAAReportProxy.GetHomeownersByFS(oUser.ActAsAgencyKey, sFundingSources, CInt(sProgramYear)), _
                   "Program Year " & sProgramYear)
    End Sub

    Public Sub PrintApplicationValidationHistoryReport(ByVal nAppKey As Integer)
        ' Shown with no parent form and no criteria line, for a single application key.
        ShowReport(Nothing, New rptApplicationValidationHistory, _
                   Function() DeCompressDataTable(RIAAReportProxy.getApplicationValidationHistoryReport(nAppKey)))
    End Sub

#End Region

End Class

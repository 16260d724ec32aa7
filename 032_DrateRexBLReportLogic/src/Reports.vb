' The report classes of the report logic, each the plain layout of PlainReport under the
' report's own title: labels print each record's values one a line, lists one record a line.

#Region " ApplicantReports "

''' <summary>
''' A Print method picks a report just by the class it constructs and hands it to
''' ReportsBase.ShowReport, which sets the agency name, criteria and data source and runs it. Each
''' class differs from the others only in what its constructor passes to PlainReport: a title, plus
''' True as the second argument in each class whose name ends in Labels and in no other. Only
''' rptEDRiskLabels changes the layout itself, adding one line when its caller asks. Several list
''' and label pairs share one title, so the class, not the title, tells them apart.
''' </summary>
Public Class rptClientUnpaidClaimsReport
    Inherits PlainReport

    Public Sub New()
        ' Every list class here uses this one-argument form; the label classes use the
        ' two-argument form with True.
        MyBase.New("Client Unpaid Claims Report")
    End Sub
End Class

Public Class rptApplicationDateReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Application Date Report")
    End Sub
End Class

Public Class rptClaimsByDateRange
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Claims By Date Range")
    End Sub
End Class

Public Class rptApplicantBalanceReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Applicant Balance Report")
    End Sub
End Class

Public Class rptAppActionsReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Application Actions Report")
    End Sub
End Class

Public Class rptTrashBagsReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Trash Bags Report")
    End Sub
End Class

Public Class rptTrashStickersReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Trash Stickers Report")
    End Sub
End Class

Public Class rptWaterProgramReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Water Program Report")
    End Sub
End Class

Public Class rptWaterProgramSummaryReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Water Program Summary Report")
    End Sub
End Class

Public Class rptWaterProgramTotalsReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Water Program Totals Report")
    End Sub
End Class

Public Class rptClientProgramsReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Client Programs Report")
    End Sub
End Class

Public Class rptApplicantListByReferral
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Applicant List By Referral")
    End Sub
End Class

Public Class rptApplicantListByVendor
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Applicant List By Vendor")
    End Sub
End Class

Public Class rptApplicantProviderList
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Applicant Provider List")
    End Sub
End Class

Public Class rptApplicantNotificationReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Applicant Notification Letters")
    End Sub
End Class

Public Class rptHomeownersByFundingSource
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Homeowners By Funding Source")
    End Sub
End Class

Public Class rptApplicationValidationHistory
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Application Validation History")
    End Sub
End Class

#End Region

#Region " ClientReports "

Public Class rptApplicantStatusReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Applicant Status Report")
    End Sub
End Class

Public Class rptClientsReceivingAC
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Clients Receiving A/C")
    End Sub
End Class

Public Class rptSpecialReviewReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Special Review Report")
    End Sub
End Class

''' <summary>
''' The three duplicate-client reports differ only in title. Which records show up rests on the data
''' the report is given, not on the class.
''' </summary>
Public Class rptEAPDuplicateSSN
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Possible Duplicate Clients by SSN")
    End Sub
End Class

Public Class rptEAPDuplicateNames
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Possible Duplicate Clients by Name")
    End Sub
End Class

Public Class rptEAPDuplicateAddress
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Possible Duplicate Clients by Address")
    End Sub
End Class

Public Class rptClaimsAuditTrail
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Claims Audit Trail")
    End Sub
End Class

Public Class rptMatrixAuditTrail
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Matrix Audit Trail")
    End Sub
End Class

Public Class rptUnobligatedBalanceReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Unobligated Balance Report")
    End Sub
End Class

Public Class rptPaymentProcess
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Payment Process Report")
    End Sub
End Class

Public Class rptTransmittalsAgingReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Transmittals Aging Report")
    End Sub
End Class

Public Class rptClaimsAgingReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Claims Aging Report")
    End Sub
End Class

Public Class rptBulkFuelCustomers
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Bulk Fuel Customers")
    End Sub
End Class

Public Class rptBulkFuelCustomersLabels
    Inherits PlainReport

    Public Sub New()
        ' Same title as rptBulkFuelCustomers; the True argument is all that sets the two apart.
        MyBase.New("Bulk Fuel Customers", True)
    End Sub
End Class

Public Class rptAllClientsLabels
    Inherits PlainReport

    Public Sub New()
        MyBase.New("All Clients Labels", True)
    End Sub
End Class

Public Class rptClientsByCounty
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Clients By County")
    End Sub
End Class

Public Class rptStatisticsReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Statistics Report")
    End Sub
End Class

Public Class rptQuarterlyStatisticsReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Quarterly Statistics Report")
    End Sub
End Class

''' <summary>
''' Like the two statistics reports before it, this class only carries a title, so any difference
''' between the three lies in their titles and the data they are given.
''' </summary>
Public Class rptMultiFPStatisticsReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Program Statistics Report")
    End Sub
End Class

#End Region

#Region " StateReports "

Public Class rptEAPCountyClaims
    Inherits PlainReport

    Public Sub New()
        MyBase.New("County Claims Report")
    End Sub
End Class

Public Class rptWeeklyCallIn
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Weekly Call-In Report")
    End Sub
End Class

Public Class rptWeeklyPerformance
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Weekly Performance Report")
    End Sub
End Class

Public Class rptTANFWinter
    Inherits PlainReport

    Public Sub New()
        MyBase.New("TANF Winter Report")
    End Sub
End Class

''' <summary>
''' StateReports builds this class only when WhichReport is exactly "rptTANFSummer"; any other
''' value, the empty default included, gives rptTANFWinter.
''' </summary>
Public Class rptTANFSummer
    Inherits PlainReport

    Public Sub New()
        MyBase.New("TANF Summer Report")
    End Sub
End Class

Public Class rptEAPCSBGAnnualReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("CSBG Annual Report")
    End Sub
End Class

Public Class rptEAPBudgetReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Budget Report")
    End Sub
End Class

Public Class rptEAPFundingBreakdown
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Funding Breakdown Report")
    End Sub
End Class

#End Region

#Region " EDReports "

''' <summary>
''' EDReports builds this list for any report name but "EDRiskLabel", so an empty or unknown name
''' prints the list rather than labels.
''' </summary>
Public Class rptEDRiskReport
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Elderly Disabled At Risk Report")
    End Sub
End Class

Public Class rptEDElectricCustomers
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Elderly Disabled Electric Customers")
    End Sub
End Class

''' <summary>
''' Shares its title with rptEDElectricCustomers. EDReports picks this one only when sFormat is
''' exactly "Label", and the list for anything else.
''' </summary>
Public Class rptEDElectricCustomersLabels
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Elderly Disabled Electric Customers", True)
    End Sub
End Class

Public Class rptEDHomeowners
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Elderly Disabled Homeowners")
    End Sub
End Class

''' <summary>
''' As with the electric pair, only sFormat "Label" picks these labels over rptEDHomeowners, whose
''' title they share.
''' </summary>
Public Class rptEDHomeownersLabels
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Elderly Disabled Homeowners", True)
    End Sub
End Class

''' <summary>
''' With bCurrentResident every label ends with "Or Current Resident".
''' </summary>
Public Class rptEDRiskLabels
    Inherits PlainReport

    ''' <summary>
    ''' The only class here whose constructor takes an argument, so it has no parameterless New.
    ''' EDReports passes its bCurrentResident straight through.
    ''' </summary>
    Public Sub New(ByVal bCurrentResident As Boolean)
        MyBase.New("Elderly Disabled At Risk Labels", True)
        ' Without the flag nothing is added, and these labels keep only what the base constructor
        ' gave them.
        If bCurrentResident Then
            Dim lblCurrentResident As New DataDynamics.ActiveReports.Label
            lblCurrentResident.Name = "lblCurrentResident"
            lblCurrentResident.Text = "Or Current Resident"
            ' Below every bound field, so it prints as the label's last line.
            lblCurrentResident.Top = 10.0!
            ' Width 7.5 and height 0.2 are in inches, the unit of ActiveReports layout, making one
            ' full-width text line.
            lblCurrentResident.Width = 7.5!
            lblCurrentResident.Height = 0.2!
            ' Added after MyBase.New has run, so the line is placed among the controls the base
            ' constructor already set up in the detail section.
            Me.Detail.Controls.Add(lblCurrentResident)
        End If
    End Sub
End Class

#End Region

#Region " VendorReports "

''' <summary>
''' VendorReports builds this for the VendorList form type and rptVendorLabels otherwise. Both go
''' through the same service call, whose bGetList flag says which one the data is for.
''' </summary>
Public Class rptVendorList
    Inherits PlainReport

    Public Sub New()
        MyBase.New("Vendor List")
    End Sub
End Class

Public Class rptVendorLabels
    Inherits PlainReport

    Public Sub New()
        ' Unlike the ED and bulk fuel pairs, this label class has a title of its own rather than
        ' the list's.
        MyBase.New("Vendor Labels", True)
    End Sub
End Class

#End Region

Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.EVDELINAgency
Imports DrateRex.BL.EVDELINVendors
Imports DrateRex.BL.Security
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.EVDELINCodes
Imports DrateRex.BL.EVDELINFundSrc

Partial Public Class Applicationfrm
    Inherits RIAAFormBase

    ''' <summary>
    ''' The vendor source, report and code objects are created once per form and live as long as it
    ''' does.
    ''' </summary>
    Dim _oVendors As New VendorSource
    ''' <summary>
    ''' The identity is read once, when the form is built, from the principal of the thread that
    ''' builds it. That principal must already be set to a RIAAIdentity at that point. The
    ''' implicit narrowing from IIdentity throws InvalidCastException for any other identity type,
    ''' so the form never gets constructed.
    ''' </summary>
    Dim oUser As RIAAIdentity = System.Threading.Thread.CurrentPrincipal.Identity
    Dim oClientReports As New ClientReports
    Dim oCodes As New Codes(Codes.CodeCategories.None, False, "Select All", False, "IsSelected")
    Dim _bForceClearBindings As Boolean = False

    ''' <summary>
    ''' Each form instance builds its own agency object during construction, so opening several
    ''' forms builds several agencies.
    ''' </summary>
    Private _Agency As New DrateRex.BL.EVDELINAgency.Agency(True)
    ''' <summary>
    ''' This initializer reads _Agency.CurrentProgramYear. VB runs field initializers in declaration
    ''' order, so _Agency must stay declared above this line or it will still be Nothing here.
    ''' </summary>
    Private _ProgramYears As New ProgramYears(_Agency.CurrentProgramYear)
    Private _showAudit As Boolean = False
    Private iEditIncomeDetailKey As Integer = 0
    Private nNumPayments As Decimal = 1
    Private _AuditBound As Boolean = False
    Private _AuditDirty As Boolean = False
    Private _AuditAnswersDirty As Boolean = False
    Private _AuditAgencyQuestionCommentReadOnly As Boolean = False
    Private _AuditStateQuestionCommentReadOnly As Boolean = False
    ''' <summary>
    ''' This is a public field rather than a property, so other code can change it at any time
    ''' without notice.
    ''' </summary>
    Public ActiveMaskValidate As Boolean = False
    Private _Load As Boolean = True

    ''' <summary>
    ''' These tables start empty and belong to this form instance alone, so other forms never see
    ''' their rows.
    ''' </summary>
    Private MatrixAssessmentListDataTable As New DataTable
    Private MatrixAssessmentDataTable As New DataTable
    Private ActionPlanDataTable As New DataTable
    Private ActionPlanGoalsTable As New DataTable
    Private ActionPlanNotesTable As New DataTable

    ''' <summary>
    ''' All field initializers in this class, including the agency, program years and codes objects,
    ''' run before this body. None of them can touch a control, because InitializeComponent has not
    ''' run yet.
    ''' </summary>
    Public Sub New()
        Try
            InitializeComponent()
        Catch ex As Exception
        End Try
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components is Nothing when the designer added no non-visual components, so it is checked
        ' before disposing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class must be disposed on both the Dispose and the finalizer paths. Only the
        ' component list is skipped when disposing is False.
        MyBase.Dispose(disposing)
    End Sub

End Class

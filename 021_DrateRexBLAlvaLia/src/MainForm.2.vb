Option Strict On
Imports System.Math
Imports System.Threading
Imports EVDELINSplash
Imports Infragistics.Win.UltraWinDock
Imports Infragistics.Win.UltraWinGrid
Imports DrateRex.BL.LorraVio.EVDELINApp
Imports DrateRex.BL.Security
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.EVDELINVendors
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.EVDELINAgency

Partial Public Class MainForm
    Inherits RIAAFormBase

    ''' <summary>
    ''' This cast runs as a field initializer when the form is built, so the thread's principal
    ''' must already carry a RIAAIdentity. Any other identity type makes CType throw
    ''' InvalidCastException before the constructor's Try block is reached.
    ''' </summary>
    Dim oUser As RIAAIdentity = CType(Thread.CurrentPrincipal.Identity, RIAAIdentity)
    Private _oMsgStack As New SortedList
    Private _oBase As New VendorSource
    Private oClientReports As New ClientReports
    Private oApplicantReports As New ApplicantReports
    Private _oAgency As New Agency
    Private oEDReports As New EDReports
    Private bIsLoading As Boolean = True
    Private oStateReports As New StateReports
    ''' <summary>
    ''' Evaluated once during construction, before InitializeComponent runs, so it holds the
    ''' state at the moment the form was created.
    ''' </summary>
    Private _bIsOnline As Boolean = Ping.IsOnline()
    Dim bMenuExit As Boolean = False
    Dim SvcPrxy As New RIAAWServiceProxy

#Region " Windows Form Designer generated code "

    Public Sub New()
        ' In Visual Basic the field initializers above run right after this base call. The
        ' identity cast, the online check, and the report, agency and proxy objects therefore
        ' all exist before the designer controls are built.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        Try
            InitializeComponent()

        Catch
        End Try

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on explicit disposal, because during
        ' finalization they may already have been collected.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Called on both paths so the base form always frees its own resources.
        MyBase.Dispose(disposing)
    End Sub

#End Region


End Class

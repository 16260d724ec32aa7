Imports System.Type
Imports ActiveReports.Document
Imports DataDynamics.ActiveReports
Imports System.Threading
Imports DrateRex.BL.App
Imports DrateRex.BL.Security
Partial Public Class rptEAPApplicationLetterReport
    Inherits ActiveReport

#Region " Member Variables "
    ''' <summary>
    ''' Set by a field initializer, so it runs before the constructor body and reads the principal
    ''' of the thread that builds the report, not the one that later renders it. The identity is
    ''' narrowed to RIAAIdentity at run time, so construction throws an InvalidCastException if
    ''' the current principal carries any other identity type.
    ''' </summary>
    Private oUser As RIAAIdentity = Thread.CurrentPrincipal.Identity
    ''' <summary>
    ''' The shown constructor always overwrites this default.
    ''' </summary>
    Private bCopyOfReport As Boolean = False

#End Region

#Region " Constructor "
    ''' <summary>
    ''' Neither argument is checked. A Nothing application is stored as it is, and any failure from
    ''' it happens later, when the field is read.
    ''' </summary>
    Public Sub New(ByVal oApplication As Application, ByVal bCopy As Boolean)

        InitializeComponent()
        _oApplication = oApplication
        ' The shown code sets this flag only here. It cannot change after construction, so a copy
        ' and a non-copy of the same application need two report instances.
        bCopyOfReport = bCopy

    End Sub

#End Region

#Region " Report Getters "
#Region " Section Getters "
    ''' <summary>
    ''' WithEvents is needed for any method in this class that names these sections in a Handles
    ''' clause. Declaring them as plain fields turns such clauses into compile errors.
    ''' </summary>
    Private WithEvents ReportHeader As DataDynamics.ActiveReports.ReportHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents ReportFooter As DataDynamics.ActiveReports.ReportFooter

#End Region
#Region " Report Header Getters "
    ''' <summary>
    ''' Declared WithEvents, unlike the other labels, so handlers can be bound to it with Handles.
    ''' Keep the modifier if the field is renamed or moved.
    ''' </summary>
    Private WithEvents lblApplicationKey As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Also declared WithEvents, so its events can be handled with a Handles clause in this class.
    ''' </summary>
    Private WithEvents SRMembers As DataDynamics.ActiveReports.SubReport

#End Region
#End Region

End Class

#Region " Control Groups "
Partial Public Class rptEAPApplicationLetterReport  'Control Groups

    ''' <summary>
    ''' This second Partial declaration merges with the class above, so these arrays share scope
    ''' with the designer fields and can hold the same TextBox objects. A Visual Basic array bound
    ''' is the highest index, not the count, so each member array here has seven slots, indexes 0 to
    ''' 6.
    ''' </summary>
    Private oHHMember(6) As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Has the same bound as oHHMember. Changing the bound of one member array and not the rest
    ''' leaves an index that exists in some arrays and is out of range in others.
    ''' </summary>
    Private oHealthIns(6) As DataDynamics.ActiveReports.TextBox
    Private oSexMember(6) As DataDynamics.ActiveReports.TextBox
    Private oDOBMember(6) As DataDynamics.ActiveReports.TextBox
    Private oAgeMember(6) As DataDynamics.ActiveReports.TextBox
    Private oEducationMember(6) As DataDynamics.ActiveReports.TextBox
    Private oDisMember(6) As DataDynamics.ActiveReports.TextBox
    Private oSSNMember(6) As DataDynamics.ActiveReports.TextBox
    Private oVetMember(6) As DataDynamics.ActiveReports.TextBox
    Private oIncomeCodeMember(6) As DataDynamics.ActiveReports.TextBox
    Private oAnnualIncMember(6) As DataDynamics.ActiveReports.TextBox
    Private oEthnicityMember(6) As DataDynamics.ActiveReports.TextBox
    Private oRacemember(6) As DataDynamics.ActiveReports.TextBox


    ''' <summary>
    ''' Bound 2 gives three slots, indexes 0 to 2. That matches the three comment rows declared
    ''' above: txtComment1 to txtComment3 and txtCommentDate1 to txtCommentDate3.
    ''' </summary>
    Private oNotesDate(2) As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Has the same bound as oNotesDate, so one index reaches both a note and its date. Resize the
    ''' two arrays together.
    ''' </summary>
    Private oNotes(2) As DataDynamics.ActiveReports.TextBox

End Class
#End Region

Imports System.Threading
Imports DrateRex.BL.CymeNia.RIAAWServiceProxy
Imports DrateRex.BL.Security
Imports ObreBex.Admin
Imports ObreBex.SupportingData
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.ObtaTro
Imports DrateRex.BL.ZennoLio


''' <summary>
''' Creates the EAP Exception Report 's GUI
''' </summary>
Public Class ExceptionReportFrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase


    Private WithEvents _oClaimTypes As New ClaimTypeSupport()
    Private WithEvents _oCodes As DrateRex.BL.QualeDor.Codes
    ''' <summary>
    ''' This is cast when the form is constructed, so it throws InvalidCastException unless the
    ''' current identity is a RIAAIdentity.
    ''' </summary>
    Private WithEvents oUser As RIAAIdentity = CType(Thread.CurrentPrincipal.Identity, RIAAIdentity)
    Private ReportDT As DataTable
    Private oFundingPrograms As DalvoNex.FundingSource
    Private oDT As DataTable
    Private oDs As DataSet

    ''' <summary>
    ''' initializes a new instance of the ExceptionReportFrm class
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ''Populates ddlFundingProgram
        oDT = CymeNia.RIAAWServiceProxy.GetEapFundPrograms
        ddlFundingProgram.DataSource = oDT
        ddlFundingProgram.DataBind()
        ddlFundingProgram.DisplayLayout.Bands(0).Columns(0).Hidden = True
        ddlFundingProgram.DisplayLayout.Bands(0).ColHeadersVisible = False
        ddlFundingProgram.ValueMember = "EAPFPKey"
        ddlFundingProgram.DisplayMember = "FundDescription"

        '' fill in years from the fiscal end year down to 1994
        Dim maxYear As Integer = oUser.ActAsAgencyDteFiscalEnd.Year
        ' The loop below is inclusive, so this yields one row per year from the fiscal end year
        ' down to 1994. For example, a fiscal end of 2010 gives a yearCount of 16 and 17 rows,
        ' 2010 first.
        Dim yearCount As Integer = maxYear - 1994

        oDs = New DataSet
        oDs.Tables.Add("Program Years")
        oDs.Tables("Program Years").Columns.Add("ProgramYear")

        For iYears As Integer = 0 To yearCount
            oDs.Tables("Program Years").Rows.Add(maxYear - iYears)
        Next

        ddlProgramYear.DataSource = oDs
        ddlProgramYear.DataBind()
        ddlProgramYear.DisplayLayout.Bands(0).ColHeadersVisible = False
        ddlProgramYear.DisplayMember = "ProgramYear"


    End Sub

    ''' <summary>
    ''' Populates ddlClaimType & ddlMissingFundProgram
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FillDropDowns() Handles ddlFundingProgram.ValueChanged

        ''Populates ddlClaimType
        Dim oTable As New DataTable
        ' Binding an empty table first clears the previous claim type list before it is reloaded.
        ddlClaimType.DataSource = oTable
        ddlClaimType.DataBind()
        _oClaimTypes.LoadExisting(True)
        oTable = _oClaimTypes.ObjectData
        Dim row As DataRow = oTable.NewRow()

        ' Add a default value.
        row(0) = "-1"
        row(1) = "-1"
        row(2) = "-1"
        row(3) = ""
        row(4) = False

        oTable.Rows.InsertAt(row, 0)
        ddlClaimType.DataSource = oTable
        ddlClaimType.DataBind()
        ddlClaimType.DisplayLayout.Bands(0).Columns(0).Hidden = True
        ddlClaimType.DisplayLayout.Bands(0).Columns(1).Hidden = True
        ddlClaimType.DisplayLayout.Bands(0).Columns(2).Hidden = True
        ddlClaimType.DisplayLayout.Bands(0).Columns(3).Hidden = False
        ddlClaimType.DisplayLayout.Bands(0).Columns(4).Hidden = True
        ddlClaimType.DisplayLayout.Bands(0).ColHeadersVisible = False
        ddlClaimType.ValueMember = "ClaimTypeCK"
        ddlClaimType.DisplayMember = "CodeName"


        ''Populates ddlMissingFundProgram
        ddlMissingFundProgram.DataSource = Nothing
        ddlMissingFundProgram.DataBind()

        ' This shares oDT with ddlFundingProgram, so both lists offer the same funding programs.
        ddlMissingFundProgram.DataSource = oDT
        ddlMissingFundProgram.DataBind()
        ddlMissingFundProgram.DisplayLayout.Bands(0).Columns(0).Hidden = True
        ddlMissingFundProgram.DisplayLayout.Bands(0).ColHeadersVisible = False
        ddlMissingFundProgram.ValueMember = "EAPFPKey"
        ddlMissingFundProgram.DisplayMember = "FundDescription"

    End Sub

    ''' <summary>
    ''' Gets the selected radiobuttons of given groupboxes
    ''' </summary>
    ''' <param name="Text"> indicates which groupbox has to be considered</param>
    ''' <returns>an integer that indicates the selected option</returns>
    ''' <remarks></remarks>
    Private Function GetRadioValues(ByVal Text As String) As Integer

        ' An unrecognized Text matches no case and returns 0, the Integer default.
        Select Case Text

            Case "ownership"
                Select Case True
                    Case rbOwn.Checked
                        Return 80
                    Case rbRent.Checked
                        Return 81
                    ' Selecting "Both" falls through to here, so -1 means no ownership filter.
                    Case Else
                        'no radio button checked
                        Return -1
                End Select

            Case "subsidy"
                Select Case True
                    Case rbSubsidized.Checked
                        Return 1
                    Case rbNotSubsidized.Checked
                        Return 0
                    ' Selecting "Both" falls through to here, so -1 means no subsidy filter.
                    Case Else
                        'no radio button checked
                        Return -1
                End Select

            Case "claim"
                'no value selected
                If ddlClaimType.Value < 1 Then
                    Return -1
                End If
                Return CType(ddlClaimType.Value, Integer)

        End Select

    End Function

    Private Sub GenerateRptBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateRptBtn.Click

        ''Program year
        Dim iProgramYear As Integer
        ''User's Agency Key
        Dim iAgencykey As Integer = oUser.ActAsAgencyKey
        ''Funding Program Key 
        Dim iFundingProgramkey As Integer
        ''Missing Fund Program Key
        Dim iMissingProgramkey As Integer
        ''Claim Type Key
        Dim iClaimTypeKey As Integer
        ''Ownership Key
        Dim iOwnertypekey As Integer
        ''Subsidized
        Dim iSubsidized As Integer

        ''User Selected Report Date
        Dim dReportDate As String

        iProgramYear = CType(ddlProgramYear.Value, Integer)
        iFundingProgramkey = CType(ddlFundingProgram.Value, Integer)
        iMissingProgramkey = CType(ddlMissingFundProgram.Value, Integer)
        iClaimTypeKey = GetRadioValues("claim")
        iOwnertypekey = GetRadioValues("ownership")
        iSubsidized = GetRadioValues("subsidy")

        ' The "/" in this format is the current culture's date separator.
        dReportDate = String.Format("{0:MM/dd/yyyy}", DateTime.Now)

        Dim oRpt As New rptExceptionsReport
        ' The -1 values from GetRadioValues are passed through to the service unchanged.
        Dim dtReport As DataTable = RIAAReportProxy.getMissingClaimByType(iAgencykey, iProgramYear, iFundingProgramkey, iMissingProgramkey, iClaimTypeKey, iOwnertypekey, iSubsidized)

        oRpt.Fields.Clear()
        oRpt.Agency.Text = oUser.ActAsAgencyName.ToString.Trim
        oRpt.FundingProgram.Text = ddlFundingProgram.Text.ToString.Trim
        oRpt.MissingProgram.Text = ddlMissingFundProgram.Text.ToString.Trim
        oRpt.ReportDate.Text = dReportDate
        oRpt.ProgramYear.Text = iProgramYear.ToString.Trim

        oRpt.DataSource = dtReport
        ' Run must finish before the viewer is given oRpt.Document.
        oRpt.Run()

        ReportViewer.ViewReport(oRpt.Document)

    End Sub
End Class

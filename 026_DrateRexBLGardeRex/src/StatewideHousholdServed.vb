' Builds a report form that loads its agency, funding-program and program-year pickers when it is
' constructed. Choosing a year fills in a fiscal date range. The generate button collects the
' selections, gets a dataset from the report proxy and shows the rendered report in the viewer.
' The year list runs from the acting agency's fiscal-end year down to 1994. Checked funding
' programs are flattened into a comma-separated key list.
Imports ObreBex.SupportingData
Imports ObreBex.SupportingData.ClaimTypeSetup
Imports DrateRex.BL.ObtaTro
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.ZennoLio
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.AlleRix
Imports DrateRex.BL.Security
Imports DrateRex.BL.DalvoNex
Imports ObreBex
Imports DrateRex.BL.WelleFen.DrateRexConstants

Public Class StatewideHousholdServed
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    Private ReportDT As DataTable
    Private oFundingPrograms As FundingSource
    Private WithEvents _oClaimTypes As ClaimTypeSupport = New ClaimTypeSupport
    Private WithEvents _oCodes As Codes
    Private WithEvents oUser As RIAAIdentity = Threading.Thread.CurrentPrincipal.Identity

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Dim oAgency As New Agency
        oAgency.LoadExisting(False)
        oDT = oAgency.ObjectData
        Dim oDT2 As DataTable
        ' Columns are removed from the copy while the loop walks the original's columns, so the
        ' loop index stays valid. Only AgencyName and AgencyKey survive.
        oDT2 = oDT.Copy

        Dim a As Integer
        For a = 0 To oDT.Columns.Count - 1
            Dim vColumnName As String = oDT.Columns(a).ColumnName
            If oDT.Columns(a).ColumnName = "AgencyName" Or oDT.Columns(a).ColumnName = "AgencyKey" Then
                'keep these columns in the DT
            Else
                oDT2.Columns.Remove(vColumnName)
            End If
        Next

        ddlEAPAgency.DataSource = oDT2
        ddlEAPAgency.DataBind()
        ddlEAPAgency.DisplayMember = "AgencyName"
        ddlEAPAgency.ValueMember = "AgencyKey"

        oDT = RIAAWServiceProxy.GetEapFundPrograms
        cboFundPrograms.DataSource = oDT
        cboFundPrograms.ValueMember = "EAPFPKey"
        cboFundPrograms.DisplayMember = "FundDescription"

        ' Example: a fiscal-end year of 2010 gives vDifference 16, so 17 rows from 2010 down to
        ' 1994, newest first. Any year before 1994 leaves the list empty.
        Dim vMaxYear As Integer = Me.oUser.ActAsAgencyDteFiscalEnd.Year
        Dim vBaseYear As Integer = 1994

        Dim vDifference As Integer = vMaxYear - vBaseYear


        Dim iLoop As Integer

        oDs = New DataSet
        oDs.Tables.Add("Program Years")
        oDs.Tables("Program Years").Columns.Add("ProgramYear")

        For iLoop = 0 To vDifference

            oDs.Tables("Program Years").Rows.Add(vMaxYear - iLoop)
        Next

        ddlProgramYear.DataSource = oDs
        ddlProgramYear.DataBind()
        ddlProgramYear.DisplayLayout.Bands(0).ColHeadersVisible = False
        ddlProgramYear.DisplayMember = "ProgramYear"

        ' A nonzero agency key locks the picker to the user's own agency. Zero leaves every agency
        ' selectable.
        If oUser.AgencyKey <> 0 Then
            ddlEAPAgency.Value = oUser.AgencyKey
            ddlEAPAgency.Enabled = False
        End If
    End Sub

    Private Sub GenerateRptBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateRptBtn.Click
        Dim vAgency As Integer = ddlEAPAgency.Value
        Dim sFundingPrograms As String
        Dim vProgramYear As Integer = CType(ddlProgramYear.Value, Integer)
        Dim dtFromDate As String
        Dim dtToDate As String
        Dim dtPrintDate As String

        sFundingPrograms = GetChkdStatus(cboFundPrograms)
        ' The text is already a String, so it passes through as entered, normally the MM/dd/yyyy
        ' values set by ddlProgramYear_ValueChanged. Only dtPrintDate, a DateTime, is actually
        ' formatted.
        dtFromDate = String.Format("{0:MM/dd/yyyy}", cboStartDt.Text)
        dtToDate = String.Format("{0:MM/dd/yyyy}", cboEndDt.Text)
        dtPrintDate = String.Format("{0:MM/dd/yyyy}", DateTime.Now)

        Dim oReport As New rptStatewideHouseholdsServed
        Dim dsStatewideHouseholdReport As DataSet

        dsStatewideHouseholdReport = RIAAReportProxy.getStatewideHouseholdReport(vAgency, sFundingPrograms, vProgramYear, dtFromDate, dtToDate)

        oReport.Fields.Clear()

        oReport.ReportDate.Text = dtPrintDate
        oReport.ProgramYear.Text = vProgramYear.ToString.Trim

        oReport.txtStartDate.Text = dtFromDate
        oReport.txtEndDate.Text = dtToDate

        ' Table 0 feeds the report's rows, and the whole dataset is also handed over through
        ' oMyData.
        oReport.DataSource = dsStatewideHouseholdReport.Tables(0)
        oReport.oMyData = dsStatewideHouseholdReport
        oReport.Run()
        ReportViewer.ViewReport(oReport.Document)
    End Sub

    ''' <summary>
    ''' Collects the ValueMember keys of the checked items. A checked item whose key is -1 stands
    ''' for all and expands to every other item's key. Example: items -1, 3 and 5 with only -1
    ''' checked give "3,5". Nothing checked returns an empty string.
    ''' </summary>
    Private Function GetChkdStatus(ByRef clBox As CheckedListBox) As String
        Dim ItemObject As Object
        Dim AllItems As Object
        Dim ReturnSting As String = ""
        Dim strValue As String = ""
        strValue = clBox.ValueMember
        For Each ItemObject In clBox.CheckedItems
            If ItemObject(strValue) = -1 Then
                For Each AllItems In clBox.Items
                    If AllItems(strValue) <> -1 Then
                        ReturnSting = ReturnSting & "," & AllItems(strValue)
                    End If
                Next
            Else
                ReturnSting = ReturnSting & "," & ItemObject(strValue)
            End If
        Next

        ' Each append adds a comma before the key, so trimming removes the leading one.
        GetChkdStatus = ReturnSting.Trim(",")

    End Function

    ''' <summary>
    ''' Example: 2010 sets 10/01/2009 through 09/30/2010. The empty-text exit keeps CInt from
    ''' failing when the picker is cleared.
    ''' </summary>
    Private Sub ddlProgramYear_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddlProgramYear.ValueChanged
        If String.IsNullOrEmpty(ddlProgramYear.Text) Then Exit Sub
        Dim sSD As String
        Dim sED As String
        Dim iProgramYear As Integer = CInt(ddlProgramYear.Text)

        sSD = "10/01/" & iProgramYear - 1
        sED = "09/30/" & iProgramYear

        cboStartDt.Text = sSD
        cboEndDt.Text = sED
    End Sub

    ''' <summary>
    ''' The constructor reuses oDT for the agency table and then rebinds it to the funding programs,
    ''' after the agency copy has already been made.
    ''' </summary>
    Private oDT As DataTable
    Private oDs As DataSet

End Class

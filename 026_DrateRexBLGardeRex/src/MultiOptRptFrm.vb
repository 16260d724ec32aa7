' Shows one options dialog for several reports, adapting its controls to the report name given to
' the constructor and passing the chosen options to a report printer. The constructor stores the
' name and parent form and picks a help topic. The Load handler then hides or relabels controls
' for that name, fills the locations list and binds the program-year list to the agency's current
' year. Clicking run calls either the budget printer or the elderly/disabled risk printer, using
' GetChkdStatus to turn the checked locations into an ID list. Any exception is shown in a message
' box.
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.EVDELINAgency


Public Class MultiOptRptFrm
    Inherits RIAAFormBase

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Public Sub New(ByVal oform As System.Windows.Forms.Form, ByVal oRptName As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        oReportName = oRptName
        oParentForm = oform
        ' A report name other than these three leaves HelpKeyword at whatever the base form sets.
        Select Case oRptName
            Case "EDRiskReport"
                HelpKeyword = "Client Reports.htm"
            Case "Budget"
                HelpKeyword = "State Reports.htm"
            Case "EDRiskLabel"
                HelpKeyword = "Labels.htm"
        End Select

    End Sub

#End Region

    Dim oEDReports As New EDReports()
    Dim oStateReports As New StateReports()
    Dim oApplicantReports As ApplicantReports
    Dim oReportName As String
    Private oParentForm As System.Windows.Forms.Form
    Private oAgency As DrateRex.BL.AlleRix.Agency
    Private oProgramYears As DrateRex.BL.AlleRix.ProgramYears


    Private Sub MultiOptRptFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both risk names share one layout. Only the label variant shows the sort-order group, and
        ' cmdRunRpt_Click reads optZip only for that name.
        If oReportName = "EDRiskReport" Or oReportName = "EDRiskLabel" Then
            Me.Text = "Elderly Disabled At Risk Report"
            If oReportName = "EDRiskLabel" Then
                Me.Text = "Elderly Disabled At Risk Labels"
                Me.grpOrder.Visible = True
            Else
                Me.grpOrder.Visible = False
            End If
            oApplicantReports = New ApplicantReports()
            oApplicantReports.LoadCodesListBox(Me.cbo2)
            Me.grp2.Text = "Remote locations..."
        End If

        ' The budget printer takes only the program year, so the date, filter, resident, location
        ' and order controls are hidden.
        If oReportName = "Budget" Then
            Me.lblStartDt.Visible = False
            Me.cboStartDt.Visible = False
            Me.lblEndDt.Visible = False
            Me.cboEndDt.Visible = False
            Me.grpEDR.Visible = False
            Me.chkCurResident.Visible = False
            Me.Text = "Budget Report"
            Me.grp2.Visible = False
            Me.grpOrder.Visible = False
        End If
        Me.oAgency = New DrateRex.BL.AlleRix.Agency(True)
        Me.oProgramYears = New DrateRex.BL.AlleRix.ProgramYears()

        BindField(Me.cboProgramYear, "DataSource", Me.oProgramYears, "YearsList")
        cboProgramYear.DisplayMember = "ProgramYear"
        cboProgramYear.ValueMember = "ProgramYear"
        ' This is set after the data source is bound, so the list opens on the agency's current
        ' program year.
        Me.cboProgramYear.SelectedValue = Me.oAgency.CurrentProgramYear
    End Sub

    Private Sub cmdRunRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRunRpt.Click
        Try
            Dim bOrderByZip As Boolean = False
            Dim sLocations As String = ""
            If oReportName = "EDRiskLabel" Then
                If Me.optZip.Checked = True Then
                    bOrderByZip = True
                End If
            End If
            ' NotWorking is placed after the Try block, so it runs whether printing succeeds or
            ' throws.
            MyBase.Working()
            If oReportName = "Budget" Then
                oStateReports.PrintEAPBudgetReport(Me.oParentForm, Me.cboProgramYear.SelectedValue)
            Else
                ' sLocations is filled only for the risk reports and stays empty for Budget.
                sLocations = Me.GetChkdStatus(Me.cbo2)
                oEDReports.PrintElderlyDisbledRiskReport(Me.oParentForm, Me.oReportName, Me.cboStartDt.Value, Me.cboEndDt.Value, Me.cboProgramYear.SelectedValue, _
                                    Me.chkElderly.Checked, Me.chkDisabled.Checked, _
                                    Me.chkRisk.Checked, Me.opgAllRecords.Value, sLocations, _
                                    bOrderByZip, Me.chkCurResident.Checked)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
        MyBase.NotWorking()
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Close()
    End Sub

    ''' <summary>
    ''' Reads each checked item's field named by ValueMember through late binding. A value of -1
    ''' marks the "all" entry and expands to every other item's ID. For example, checked items 3 and
    ''' 7 build ",3,7", which becomes "3,7". Checking "all" together with 3 lists 3 twice, and
    ''' checking nothing returns an empty string.
    ''' </summary>
    Private Shadows Function GetChkdStatus(ByRef clBox As System.Windows.Forms.CheckedListBox) As String
        Dim Obj As Object
        Dim sTestObj As Object
        Dim sCheckStatus As String = ""
        Dim sID As String = ""

        sID = clBox.ValueMember


        For Each Obj In clBox.CheckedItems
            If Obj(sID) = -1 Then 'user selected 'all'
                For Each sTestObj In clBox.Items
                    If sTestObj(sID) <> -1 Then
                        sCheckStatus &= "," & sTestObj(sID)
                    End If
                Next sTestObj
            Else 'add selected item to ID's to check
                sCheckStatus &= "," & Obj(sID)
            End If
        Next Obj
        ' Every ID is added with a leading comma, so trimming removes the one in front of the
        ' first ID.
        sCheckStatus = sCheckStatus.Trim(",")
        Return sCheckStatus
    End Function

End Class

' Sets up and runs two applicant reports from one options form, picked by the report name given to
' the constructor: an applicant list for one vendor over a date range, and an applicant provider
' list for several vendors filtered by status codes. On load the form creates its report objects,
' fills the vendor list and program-year combo, and binds the controls to the ApplicantReports
' object so that selections flow into its properties. The preview button checks the vendor choice,
' builds the remaining report inputs and calls the matching print method. That call is wrapped in
' Working/NotWorking, and any error is shown in a message box.
#Region " Imports Statements "
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.EVDELINAgency
#End Region


Public Class ApplicantListByVendor
    Inherits RIAAFormBase

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' With this constructor oReportName stays Nothing, so the Select Case blocks in Load and in
    ''' the preview handler match no case.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

#Region " Public Class Level Variables "

    'Report object variables
    Private oClientReports As ClientReports
    Private oApplicantReports As ApplicantReports
    Private oAgency As Agency
    Private oProgramYears As ProgramYears

#End Region

#Region " Private Properties "

    Private oReportName As String
    Private oParentForm As System.Windows.Forms.Form

#End Region


#Region " Constructors "

    ''' <summary>
    ''' The report name chooses the help page here, and in Load and preview it chooses the panel and
    ''' the print method; any other name gets the generic help page.
    ''' </summary>
    Public Sub New(ByVal oForm As System.Windows.Forms.Form, ByVal oRptName As String)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'set private variables to pass value of parent form and report name for the UPD
        oReportName = oRptName
        oParentForm = oForm

        'set the help file based on the report name
        Select Case oRptName
            Case "rptApplicantListByVendor"
                Me.HelpKeyword = "Client Reports.htm"

            Case "rptApplicantProviderList"
                Me.Text = "Applicant Provider List"
                Me.HelpKeyword = "Client Reports.htm"

            Case Else
                Me.HelpKeyword = "Overview to Previewing and Printing a form.htm"
        End Select

    End Sub

#End Region

#Region " Private Methods "

    Private Sub ApplicantListByVendor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'instantiate new report object
        oApplicantReports = New ApplicantReports
        ' The vendor list is filled before the binding further down, so the bound selected value
        ' has items to match.
        oApplicantReports.LoadVendorListBox(lbVendors)

        oClientReports = New ClientReports
        oAgency = New Agency(True)
        oProgramYears = New ProgramYears

        'set up program year combo
        BindField(cboProgramYear, "DataSource", oProgramYears, "YearsList")
        cboProgramYear.DisplayMember = "ProgramYear"
        cboProgramYear.ValueMember = "ProgramYear"
        ' The property is also set directly below, so the report object has a program year even
        ' before the binding pushes a value.
        cboProgramYear.SelectedValue = oAgency.CurrentProgramYear

        'set default program year
        oApplicantReports.ProgramYear = oAgency.CurrentProgramYear

        ' These bindings copy the control selections into the ApplicantReports properties that the
        ' print methods read.
        BindField(lbVendors, "selectedvalue", oApplicantReports, "VendorKey")
        BindField(cboProgramYear, "selectedvalue", oApplicantReports, "ProgramYear")

        Select Case oReportName
            Case "rptApplicantListByVendor"
                pnlAppProviderList.Visible = False
                pnlAppProviderList.Enabled = False
                pnlAppVendorList.Enabled = True
                BindField(cboStartDt, "value", oApplicantReports, "FromDate")
                BindField(cboEndDt, "value", oApplicantReports, "ToDate")
                pnlAppVendorList.Visible = True

            Case "rptApplicantProviderList"

                pnlAppVendorList.Visible = False
                pnlAppVendorList.Enabled = False
                pnlAppProviderList.Enabled = True

                'set multiselect listbox
                lbVendors.SelectionMode = SelectionMode.MultiSimple

                oClientReports.LoadCodesListBox(cbo1)

                pnlAppProviderList.Visible = True

        End Select

    End Sub

#End Region

#Region " Event Handlers "

    ''' <summary>
    ''' Perform database processing
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmdPreviewPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPreviewPrint.Click
        Try

            ' This check applies to both reports; throwing sends the message through the Catch, so
            ' the user sees it in the message box.
            If lbVendors.SelectedIndex = -1 Then
                Throw New Exception("You must select a vendor for this report.")
            End If

            Me.Working()

            Select Case oReportName
                Case "rptApplicantListByVendor"
                    ' Column 3 of the selected data row is used as the vendor name, with blanks
                    ' trimmed.
                    oApplicantReports.VendorName = Trim(lbVendors.SelectedItem.Row(3))

                    If rbApplicantAddress.Checked Then
                        oApplicantReports.SortOrder = "address"
                    Else
                        oApplicantReports.SortOrder = "date"
                    End If

                    oApplicantReports.PrintApplicantListByVendorReport(Me.ParentForm)

                Case "rptApplicantProviderList"
                    Dim oItem As Object
                    Dim sLstBoxEAP As String
                    Dim sLstBoxVendor As String

                    'get listbox of EAP statuses selected
                    sLstBoxEAP = ""
                    sLstBoxVendor = ""

                    ' Selected vendor keys 4 and 9 give "4,9," here, and the TrimEnd below turns
                    ' that into "4,9".
                    For Each oItem In lbVendors.SelectedItems
                        sLstBoxVendor = sLstBoxVendor & oItem("EAPVendorKey") & ","
                    Next

                    'format list with "," separators
                    sLstBoxVendor = sLstBoxVendor.TrimEnd(",")

                    ' A selected value of -1 includes every code item except the -1 item, so items
                    ' -1, 2 and 5 give "2,5". Otherwise only checked items are used, and the list
                    ' is empty if none are checked.
                    If cbo1.SelectedValue = -1 Then
                        For Each oItem In cbo1.Items
                            sLstBoxEAP = CStr(IIf(oItem("CodeKey") <> -1, sLstBoxEAP & oItem("CodeKey") & ",", sLstBoxEAP))
                        Next

                    Else
                        For Each oItem In cbo1.CheckedItems
                            sLstBoxEAP = sLstBoxEAP & oItem("CodeKey") & ","
                        Next

                    End If
                    'format list with "," separators
                    sLstBoxEAP = sLstBoxEAP.TrimEnd(",")

                    oApplicantReports.EAPStatusList = sLstBoxEAP
                    oApplicantReports.VendorList = sLstBoxVendor
                    oApplicantReports.PrintApplicantProviderListReport(Me.ParentForm)

            End Select

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)

        Finally
            ' Runs whether or not printing failed, so the form always leaves its working state.
            Me.NotWorking()
        End Try

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

#End Region

    ''' <summary>
    ''' ItemCheck fires before the state changes. Toggling item 0 either way unchecks all the
    ''' others, and checking any other item unchecks item 0. The nested SetItemChecked(False) calls
    ''' raise ItemCheck again, but they never reach the Checked branch, so this cannot loop.
    ''' </summary>
    Private Sub cbo1_ItemChecked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles cbo1.ItemCheck
        Dim i As Integer

        'if All item has been checked then uncheck the rest of the items
        If e.Index = 0 Then
            For i = 1 To cbo1.Items.Count - 1
                cbo1.SetItemChecked(i, False)
            Next
        Else
            If e.NewValue = CheckState.Checked Then
                If cbo1.GetItemChecked(0) Then
                    cbo1.SetItemChecked(0, False)
                End If
            End If
        End If

    End Sub
End Class

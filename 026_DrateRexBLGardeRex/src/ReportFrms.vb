' Opens each report's option or selection form as a non-modal MDI child of the given parent form,
' with one shared method per form. Every method follows the same path: it builds the form, sets
' MdiParent before calling Show, and on any exception shows the message in an exclamation box
' titled "RIAA" instead of rethrowing. Most methods pass both the parent and the report name to
' the form's constructor. No state is kept between calls, and each call creates a new form
' instance.
Imports DrateRex.BL.RIAAReportLogic.RIAAReportTypes
Imports DrateRex.BL.RIAAReportLogic.VendorReports


Public Class ReportFrms

    ''' <summary>
    ''' Opens the begin/end date selection form, handing the report name to its constructor. The
    ''' ByRef parameters here and in the methods below are only read, never reassigned, so the
    ''' caller's variables are left unchanged.
    ''' </summary>
    Public Shared Sub ShowBegEndDtSelFrm(ByRef oParent As Form, ByRef oRptName As String)
        Try
            Dim oBegEndDtSelFrm As New BegEndDtSelFrm(oParent, oRptName)

            ' MdiParent must be set before Show so the form opens inside the parent's client area.
            ' If oParent is not an MDI container, this assignment throws, and the Catch below
            ' reports the error rather than letting it propagate.
            oBegEndDtSelFrm.MdiParent = oParent
            oBegEndDtSelFrm.Show()
        Catch ex As Exception
            ' DefaultDesktopOnly shows the box on the active desktop with no owner window. Every
            ' method in this class uses the same title, icon and button, so a failure looks the
            ' same whichever report form was requested.
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, _
                            MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, _
                            MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for the benefits form: parent and report name go to the constructor.
    ''' </summary>
    Public Shared Sub ShowBenefitsFrm(ByRef oParent As Form, ByRef oRptName As String)
        Try
            Dim oBenefitsFrm As New BenefitsFrm(oParent, oRptName)

            oBenefitsFrm.MdiParent = oParent
            oBenefitsFrm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, _
                            MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, _
                            MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for the multi-option report form, built with the parent and report name.
    ''' </summary>
    Public Shared Sub ShowMultiOptRptFrm(ByRef oParent As Form, ByRef oRptName As String)
        Try
            Dim oMultiOptRptFrm As New MultiOptRptFrm(oParent, oRptName)

            oMultiOptRptFrm.MdiParent = oParent
            oMultiOptRptFrm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, _
                            MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, _
                            MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the applicant list grouped by vendor, built with the parent and report name.
    ''' </summary>
    Public Shared Sub ShowApplicantByVendorRptFrm(ByRef oParent As Form, ByRef oRptName As String)
        Try
            Dim oApplicantListByVendor As New ApplicantListByVendor(oParent, oRptName)

            oApplicantListByVendor.MdiParent = oParent
            oApplicantListByVendor.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, _
                            MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, _
                            MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of the vendor listing above, grouping applicants by referral instead, with the
    ''' same constructor arguments.
    ''' </summary>
    Public Shared Sub ShowApplicantByReferralRptFrm(ByRef oParent As Form, ByRef oRptName As String)
        Try
            Dim oApplicantListByReferral As New ApplicantListByReferral(oParent, oRptName)

            oApplicantListByReferral.MdiParent = oParent
            oApplicantListByReferral.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, _
                            MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, _
                            MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the quarterly statistics option form for the named report.
    ''' </summary>
    Public Shared Sub ShowQuarterStatOptFrm(ByRef oParent As Form, ByRef oRptName As String)
        Try
            Dim oQuarterStatOptFrm As New QuarterStatOptFrm(oParent, oRptName)

            oQuarterStatOptFrm.MdiParent = oParent
            oQuarterStatOptFrm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, _
                            MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, _
                            MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Program statistics are chosen through MultiFPQuarterStatOptFrm, built with the same parent
    ''' and report name as the single quarter form above.
    ''' </summary>
    Public Shared Sub ShowProgramStatistics(ByRef oParent As Form, ByRef oRptName As String)
        Try
            Dim oMultiFPQuarterStatOptFrm As New MultiFPQuarterStatOptFrm(oParent, oRptName)

            oMultiFPQuarterStatOptFrm.MdiParent = oParent
            oMultiFPQuarterStatOptFrm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, _
                            MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, _
                            MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the report-name methods, this one takes a VendorFrmType by value and passes only that
    ''' to the form. The parent is not given to the constructor, so the form is tied to it solely
    ''' through MdiParent.
    ''' </summary>
    Public Shared Sub ShowVendorLstAndLbl(ByRef oParent As Form, ByVal nVendorFrmType As VendorFrmType)
        Try
            Dim oVendorLstAndLbl As New VendorLstAndLbl(nVendorFrmType)

            oVendorLstAndLbl.MdiParent = oParent
            oVendorLstAndLbl.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, _
                            MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, _
                            MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Built with its parameterless constructor, so the form receives nothing from the caller
    ''' beyond the MDI parent link.
    ''' </summary>
    Public Shared Sub ShowAgencyCountyDateFrm(ByRef oParent As Form, ByRef oRptName As String)
        Try
            Dim oAgencyCountyDateFrm As New AgencyCountyDateFrm

            oAgencyCountyDateFrm.MdiParent = oParent
            oAgencyCountyDateFrm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, _
                            MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, _
                            MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub


    ''' <summary>
    ''' LabelSortOrderFrm is referenced through its full BL.RIAAReportLogic path. RptType goes to
    ''' the constructor alongside the parent, in the position where the other methods pass the
    ''' report name.
    ''' </summary>
    Public Shared Sub ShowLabelSortOrderFrm(ByRef oParent As Form, ByRef RptType As String)
        Try
            Dim oLabelSortFrm As New BL.RIAAReportLogic.LabelSortOrderFrm(oParent, RptType)

            oLabelSortFrm.MdiParent = oParent
            oLabelSortFrm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, _
                            MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, _
                            MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' This method and the two after it take only the parent, and their forms are created without
    ''' constructor arguments.
    ''' </summary>
    Public Shared Sub ShowNotifLettersFrm(ByRef oParent As Form)
        Try
            Dim oNotifRepFrm As New NotifLettersFrm()
            oNotifRepFrm.MdiParent = oParent
            oNotifRepFrm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, _
              MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, _
              MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    Public Shared Sub ShowHomeownersByFundingSourceForm(ByRef oParent As Form)
        Try
            Dim oHomeownersByFundingSourceForm As New HomeownersByFundingSourceFrm()
            oHomeownersByFundingSourceForm.MdiParent = oParent
            oHomeownersByFundingSourceForm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, _
                MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, _
                MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    Public Shared Sub ShowAwardBalancesFrm(ByRef oParent As Form)
        Try
            Dim oAwardBalancesFrm As New AwardBalancesFrm()
            oAwardBalancesFrm.MdiParent = oParent
            oAwardBalancesFrm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, _
                MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, _
                MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

End Class

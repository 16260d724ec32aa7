' A funding-source selection form that generates moratoriums through the inherited transaction
' object `_oTrans`, then offers to print vendor labels and a batch summary. The OK handler builds
' a comma-separated list of checked fund source ids and calls `RunMoratorium` with it and the
' other form values. It then reuses the returned batch number for both print steps. Busy and
' status indicators are set around each long step and reset in `Finally`.
Imports DrateRex.BL.RIAAReportLogic.VendorReports.VendorFrmType
Imports DrateRex.BL
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.Security
Friend Class VendFundMoratoriumFrm
    Inherits DrateRex.BL.LordaRio.VendFundTransFrm
#Region "Methods"
    Public Sub New(ByRef Parent As System.Windows.Forms.Form)
        ' The base constructor receives the parent before `InitializeComponent`, so base setup is
        ' done before this form's controls exist.
        MyBase.New(Parent)
        InitializeComponent()
        Me.Text = "Funding Sources"

        ' These two options label the choices of `uosOrder`, whose value is passed to
        ' `RunMoratorium` as the ordering.
        uosOrder.Items(0).DisplayText = "Order the Moratorium alphabetically"
        uosOrder.Items(1).DisplayText = "Order the Moratorium by account number"

    End Sub
    
    ''' <summary>
    ''' Generates moratoriums, then offers label and summary printing. Both print steps reuse the
    ''' batch number returned by RunMoratorium.
    ''' </summary>
    Protected Overrides Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ctl As Object
        Dim sFundSrcIds As String = ""
        Dim nBatchNumber As Integer
        Dim bResubmit As Boolean = True
        Dim oVendorReports As RIAAReportLogic.VendorReports

        Try
            'build funding source id string from selects funding sources
            For Each ctl In chkFundSrcs.CheckedItems
                ' Column 0 of each checked row is appended with a trailing comma. For example, ids
                ' 4 and 9 give "4,9," and the step below trims it to "4,9".
                sFundSrcIds &= ctl.Row.Item(0).ToString & ","
            Next
            ' The guard matters because `Remove(-1, 1)` on an empty string would throw.
            If sFundSrcIds <> "" Then
                sFundSrcIds = sFundSrcIds.Remove(sFundSrcIds.Length - 1, 1)
            End If

            ' An empty id list is accepted only when select-all is checked.
            If sFundSrcIds = "" And Not chkSelectAll.Checked Then
                System.Windows.Forms.MessageBox.Show("You must select Fund Sources or Check the select all button to generate Moratoriums", _
                    "Electronic Transmittals", System.Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)

                Exit Sub
            End If

            ' The busy state and status are set before the long call; the `Finally` block clears
            ' both even on the early exits.
            Working()
            oUser.ChangeAppStatus(Me, "Generating Moratoriums")

            '5/12/2011 - reset the Moratorium table and update start dates for each pub and product
            nBatchNumber = _oTrans.RunMoratorium(chkSelectAll.Checked, sFundSrcIds, uosOrder.Value, False, bResubmit, cboVendor.Value, txtEndClaimDate.Value)
            ' A batch number of 0 means nothing was ready, so neither print step runs.
            If nBatchNumber = 0 Then
                System.Windows.Forms.MessageBox.Show("No records were found that were marked as ready for Moratorium.", _
                    "No Moratorium Generated", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information, Windows.Forms.MessageBoxDefaultButton.Button1)

                Exit Sub
            End If

            ' The busy state is cleared before each prompt so the user can answer it.
            NotWorking()
            If System.Windows.Forms.MessageBox.Show("Do you wish to print labels for these vendors?", _
                    "Print Labels", _
                    System.Windows.Forms.MessageBoxButtons.YesNo, _
                    System.Windows.Forms.MessageBoxIcon.Question, _
                    System.Windows.Forms.MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                ' Pending window messages are processed before the report work starts, letting the
                ' closed dialog repaint away.
                Application.DoEvents()
                Working()
                oVendorReports = New RIAAReportLogic.VendorReports(RIAAReportLogic.VendorReports.VendorFrmType.VendorLabel)
                oVendorReports.PrintReport(_oTrans.ParentForm, nBatchNumber, True)

            End If
            NotWorking()
            If System.Windows.Forms.MessageBox.Show("Do you wish to print the Moratorium Batch Summary report?", _
                    "Print Summary", _
                    System.Windows.Forms.MessageBoxButtons.YesNo, _
                    System.Windows.Forms.MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Working()
                _oTrans.TransmittalSummary(nBatchNumber)
            End If

        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            System.Windows.Forms.MessageBox.Show(ex.Message, "EVDELIN", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation, Windows.Forms.MessageBoxDefaultButton.Button1, Windows.Forms.MessageBoxOptions.DefaultDesktopOnly)
        Finally
            ' This runs on every exit path, including both `Exit Sub` branches and caught errors.
            oUser.ChangeAppStatus(Me, "")
            NotWorking()
        End Try
    End Sub
#End Region
End Class

' Collects fund sources, a vendor, an end claim date and an ordering choice, and passes them to a
' VendFundTrans object to generate one transmittal batch. The public constructor creates that
' object, and the Load, OK and select-all handlers all work through it. After a batch is
' generated, its batch number drives the optional label report and then the optional batch summary
' report. The Working and NotWorking calls bracket each long step and are undone before each
' prompt.
Imports Microsoft.VisualBasic
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.ComponentModel
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.Security
Imports Microsoft
Imports DrateRex.BL
Imports DrateRex.BL.LookupTables

Friend Class VendFundTransFrm

#Region "Constructors"
    ''' <summary>
    ''' Leaves _oTrans unset; only the public constructor creates it, and Load and both button
    ''' handlers depend on it.
    ''' </summary>
    Private Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Public Sub New(ByRef oParent As Form)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The transaction object is fixed to the RunTransmittals type and keeps the parent form,
        ' which is later passed to the label report.
        _oTrans = New VendFundTrans(oParent, VendFundTrans.VendFundTransType.RunTransmittals)
    End Sub
#End Region

#Region "Form Code"
    Protected _oTrans As VendFundTrans
    ''' <summary>
    ''' Throws at construction if the thread's identity is not a RIAAIdentity.
    ''' </summary>
    Protected oUser As RIAAIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)

    Private Sub VendFundTransFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oEx As RIAAException

        Try

            Me.Working()
            ' The list is loaded before the defaults are applied, so the default checks land on
            ' the items just loaded.
            _oTrans.LoadTransCheckedList(chkFundSrcs)
            _oTrans.DefaultCheckedList(chkFundSrcs)


            ' The vendor key column becomes the combo's value, which is later passed to
            ' RunTransmittals as the vendor argument.
            cboVendor.DataSource = _oTrans.Vendors
            cboVendor.ValueMember = "EAPVendorKey"
            cboVendor.DisplayMember = "VendorName"
            cboVendor.DataBind()
            ' Value 0 is assigned only when the bound list has rows.
            If cboVendor.Rows.Count > 0 Then
                cboVendor.Value = 0
            End If
            txtEndClaimDate.Value = Now.Date
        Catch ex As Exception
            ' A load failure is shown in a message box rather than raised, so the form still opens
            ' with whatever was filled before the error.
            oEx = New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, _
                MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        Finally
            Me.NotWorking()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Overridable, so a derived form can replace the whole generate-and-print sequence.
    ''' </summary>
    Protected Overridable Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        Dim sFundSources As String = ""
        Dim oItem As Object
        Dim nBatchNumber As Integer
        Dim ReportFilterHorizontal As Boolean = True
        Dim reports As RIAAReportLogic.VendorReports

        Try
            ' Joins the first column of each checked row. For example, keys 3 and 7 give "3,7,",
            ' and the trailing comma is then removed to give "3,7".
            For Each oItem In chkFundSrcs.CheckedItems
                sFundSources = sFundSources & oItem.Row.Item(0).ToString & ","
            Next

            If sFundSources <> "" Then
                sFundSources = sFundSources.Remove(sFundSources.Length - 1, 1)
            End If

            ' Generation needs either at least one checked fund source or the select-all box.
            If sFundSources = "" And chkSelectAll.Checked = False Then

                MessageBox.Show("You must select Fund Sources or Check the select all button to generate Transmittals", "Electronic Transmittals", MessageBoxButtons.OK, MessageBoxIcon.Stop)

            Else


                Me.Working()
                oUser.ChangeAppStatus(Me, "Generating Transmittals")
                ' Passes the select-all flag, the joined keys, the ordering option, a fixed False,
                ' the horizontal filter flag, the vendor key and the end claim date, and gets back
                ' the batch number.
                nBatchNumber = _oTrans.RunTransmittals(chkSelectAll.Checked, sFundSources, uosOrder.Value, False, ReportFilterHorizontal, cboVendor.Value, txtEndClaimDate.Value)


                ' A batch number of 0 means nothing was generated. Exiting here skips both report
                ' prompts, but Finally still clears the status and the busy state.
                If nBatchNumber = 0 Then
                    MessageBox.Show("No records were found that were marked as ready for transmittal.", "No Transmittal Generated", MessageBoxButtons.OK, _
                                    MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Exit Sub
                Else

                    ' The busy state is cleared before each Yes/No prompt and set again only when
                    ' the user chooses to print.
                    Me.NotWorking()
                    If MessageBox.Show("Do you wish to print labels for these vendors?", "Print Labels", MessageBoxButtons.YesNo, _
                                       MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then

                        ' Lets the form repaint after the dialog closes and before the label
                        ' report starts.
                        Application.DoEvents()

                        Me.Working()
                        reports = New RIAAReportLogic.VendorReports(RIAAReportLogic.VendorReports.VendorFrmType.VendorLabel)
                        reports.PrintReport(_oTrans.ParentForm, nBatchNumber)
                    End If

                End If
                Me.NotWorking()

                ' This prompt is reached whether or not labels were printed, and both reports use
                ' the same batch number.
                If MessageBox.Show("Do you wish to print the Transmital Batch Summary report?", "Print Summary", MessageBoxButtons.YesNo, _
                                           MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Me.Working()
                    _oTrans.TransmittalSummary(nBatchNumber)
                End If


            End If

        Catch ex As Exception
            Dim oEx As RIAAException = New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, _
                            MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        Finally
            ' Runs on every path, including the early exit for an empty batch and any error, so
            ' the status text is always cleared.
            oUser.ChangeAppStatus(Me, "")
            Me.NotWorking()
        End Try

    End Sub

    Private Sub chkSelectAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectAll.CheckedChanged
        ' Checking select-all clears the list's selection and disables it. Unchecking reapplies
        ' the same default checks that Load uses.
        If chkSelectAll.Checked = True Then
            chkFundSrcs.ClearSelected()
            chkFundSrcs.Enabled = False
        Else
            _oTrans.DefaultCheckedList(chkFundSrcs)
            chkFundSrcs.Enabled = True
        End If
    End Sub

#End Region

End Class

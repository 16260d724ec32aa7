''' <summary>
''' A dialog that takes one batch or transmittal number and prints the matching report, with its
''' mode fixed by the TransmittalSelectType passed to the constructor. The constructor stores that
''' mode and creates one VendFundTrans in Reprint mode, which every print routine reuses. Load sets
''' the title and prompt, hides the order option for some modes, and pre-fills the text box with
''' either the agency's last batch number or today's date followed by "0000". The Print button
''' switches on the same mode to a private routine that checks the entry, calls VendFundTrans and,
''' for batch reprints, offers vendor labels.
''' </summary>
Friend Class TransmittalSelect
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    ''' <summary>
    ''' The mode chooses the branch in both Load and the Print click, so the two Select Case blocks
    ''' must list the same cases; the constructor always overwrites this default.
    ''' </summary>
    Private _eType As TransmittalSelectType = TransmittalSelectType.BatchSummary
    ''' <summary>
    ''' Taken from the current thread principal; it is used for the permission check and for the
    ''' status text set and cleared around each print.
    ''' </summary>
    Private oUser As Security.RIAAIdentity
    ''' <summary>
    ''' Created once per dialog and shared by every report routine, so repeated prints reuse the
    ''' same parent form and Reprint setting.
    ''' </summary>
    Private _oTrans As VendFundTrans

    Public Sub New(ByRef oParent As Form, ByVal eType As TransmittalSelectType)

        ' The permission check runs before InitializeComponent, so a user without
        ' Transmittals rights gets InvalidCredentialsException and no controls are
        ' built.
        oUser = CType(System.Threading.Thread.CurrentPrincipal.Identity, Security.RIAAIdentity)
        If Not (oUser.CanDoThis(Security.RIAAIdentity.RIAAFunctions.Transmittals)) Then
            Throw New InvalidCredentialsException()
        End If

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _eType = eType
        _oTrans = New VendFundTrans(oParent, VendFundTrans.VendFundTransType.Reprint)

        ' Only the county mode sets a help keyword; every other mode keeps whatever the base form
        ' provides.
        Select Case eType
            Case TransmittalSelectType.TransmittalsByCounty
                Me.HelpKeyword = "State Reports.htm"
            Case Else

        End Select


    End Sub

#Region " Methods "
    ''' <summary>
    ''' The agency's last batch number is shown in the prompt and used as the default entry. It is
    ''' not enforced as an upper limit. The agency is downloaded again, as a run of this session
    ''' sets a new last batch.
    ''' </summary>
    Private Function GetLastBatchNumber() As Integer
        Dim oData As New BL.AlleRix.Agency

        Call oData.LoadExisting(True)

        Return oData.LastBatchNmbr
    End Function


    ''' <summary>
    ''' Builds today's date as mmddyyyy by adding a leading zero to a one-digit month or day, so
    ''' month 3 and day 5 give "0305" followed by the four-digit year.
    ''' </summary>
    Private Function FormatDateAsString() As String
        Dim m As String
        Dim d As String
        Dim y As String

        m = IIf(Date.Now.Month.ToString.Length = 1, "0" + Date.Now.Month.ToString, Date.Now.Month.ToString)
        d = IIf(Date.Now.Day.ToString.Length = 1, "0" + Date.Now.Day.ToString, Date.Now.Day.ToString)
        y = Date.Now.Year.ToString

        FormatDateAsString = m + d + y

    End Function

#End Region


    ''' <summary>
    ''' Setup runs between Working and NotWorking; if setup fails, the error is shown in a message
    ''' box and the form still opens.
    ''' </summary>
    Private Sub TransmittalSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Working()
            Select Case _eType
                ' The summary and county modes hide the order option because their VendFundTrans
                ' calls take no order value; the other three modes pass it on.
                Case TransmittalSelectType.BatchSummary
                    Me.Text = "Print Batch Summary"
                    Me.lblOrder.Visible = False
                    Me.uosOrder.Visible = False
                    Dim oLastBatch As Integer = GetLastBatchNumber()
                    lblDesc.Text = "Please enter a batch number between 1 and " & CStr(oLastBatch)
                    txtSelect.Text = CStr(oLastBatch)
                Case TransmittalSelectType.IndividualTransmittal
                    Me.Text = "Reprint Individual Transmittal"
                    lblDesc.Text = "Please enter a 12 digit transmittal number in the format of 'mmddyyyyxxxx' where 'xxxx' is the vendor code."
                    ' Eight date digits plus "0000" give the 12-character layout named in the
                    ' prompt, and the user overwrites the last four with the vendor code.
                    txtSelect.Text = FormatDateAsString() & "0000"
                Case TransmittalSelectType.TransmittalBatch
                    Me.Text = "Reprint Transmittals Batch"
                    Dim oLastBatch As Integer = GetLastBatchNumber()
                    lblDesc.Text = "Please enter a batch number between 1 and " & CStr(oLastBatch)
                    txtSelect.Text = CStr(oLastBatch)
                Case TransmittalSelectType.TransmittalsByCounty
                    Me.Text = "Transmittal Batch Claims"
                    Me.lblOrder.Visible = False
                    Me.uosOrder.Visible = False
                    Dim oLastBatch As Integer = GetLastBatchNumber()
                    lblDesc.Text = "Please enter a batch number between 1 and " & CStr(oLastBatch)
                    txtSelect.Text = CStr(oLastBatch)
                Case TransmittalSelectType.MoratoriumBatch
                    Me.Text = "Reprint Moratoriums Batch"
                    Dim oLastBatch As Integer = GetLastBatchNumber()
                    ' The prompt gives no range here, but the box is still pre-filled with the
                    ' last batch number.
                    lblDesc.Text = "Please enter a moratorium"
                    txtSelect.Text = CStr(oLastBatch)
            End Select
            ' Selecting the default lets the first keystroke replace it.
            txtSelect.SelectAll()
            ' The order is reset to 0 in every mode, including those where it is hidden, because
            ' three print routines read it through CInt.
            Me.uosOrder.Value = 0
        Catch ex As Exception
            ' The wrapper is built from the original exception, but the message box shows the
            ' original message.
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, _
                            MessageBoxIcon.Exclamation, _
                            MessageBoxDefaultButton.Button1, _
                            MessageBoxOptions.DefaultDesktopOnly)
        Finally
            Me.NotWorking()
        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each branch sets its status text and the busy state before the report runs. Credential and
    ''' offline exceptions are shown as they are, and any other exception is first wrapped in
    ''' RIAAException. The dialog stays open after every outcome.
    ''' </summary>
    Private Sub bthPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bthPrint.Click
        Try
            Select Case _eType
                Case TransmittalSelectType.BatchSummary
                    oUser.ChangeAppStatus(Me, "Generating Transmittal Batch Summary Report")
                    Me.Working()
                    Call TransmittalSummary()
                Case TransmittalSelectType.IndividualTransmittal
                    oUser.ChangeAppStatus(Me, "Generating Transmittal Report")
                    Me.Working()
                    Call IndividualTransmittal()
                Case TransmittalSelectType.TransmittalBatch
                    oUser.ChangeAppStatus(Me, "Generating Transmittal Report")
                    Me.Working()
                    Call TransmittalBatch()
                Case TransmittalSelectType.TransmittalsByCounty
                    oUser.ChangeAppStatus(Me, "Generating Transmittal Batch Claims")
                    Me.Working()
                    Call TransmittalsByCounty()
                Case TransmittalSelectType.MoratoriumBatch
                    oUser.ChangeAppStatus(Me, "Generating Moratorium Report")
                    Me.Working()
                    Call MoratoriumBatch()
            End Select
        Catch ex As InvalidCredentialsException
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, _
                           MessageBoxIcon.Exclamation, _
                           MessageBoxDefaultButton.Button1, _
                           MessageBoxOptions.DefaultDesktopOnly)
        Catch ex As IsNotOnlineException
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, _
                           MessageBoxIcon.Exclamation, _
                           MessageBoxDefaultButton.Button1, _
                           MessageBoxOptions.DefaultDesktopOnly)
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, _
                           MessageBoxIcon.Exclamation, _
                           MessageBoxDefaultButton.Button1, _
                           MessageBoxOptions.DefaultDesktopOnly)
        Finally
            Me.NotWorking()
            ' The status text is cleared even when the report failed.
            oUser.ChangeAppStatus(Me, "")
        End Try
    End Sub

    ''' <summary>
    ''' A non-numeric entry only shows an error, so the dialog stays open for another try.
    ''' </summary>
    Private Sub TransmittalSummary()
        If Not IsNumeric(txtSelect.Text) Then
            MessageBox.Show("Please enter a valid Batch Number", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            'call batchsummary
            Dim batch As Integer = CInt(txtSelect.Text)
            Call _oTrans.TransmittalSummary(batch)
        End If

    End Sub

    Private Sub TransmittalsByCounty()
        If Not IsNumeric(txtSelect.Text) Then
            MessageBox.Show("Please enter a valid Batch Number", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim batch As Integer = CInt(txtSelect.Text)
            Call _oTrans.TransmittalsByCounty(batch)
        End If

    End Sub

    ''' <summary>
    ''' The text is passed as a string and not converted to a number, so the leading zero of the
    ''' month is kept in the transmittal number.
    ''' </summary>
    Private Sub IndividualTransmittal()
        Dim transnumb As String = txtSelect.Text
        _oTrans.TransmittalReportByTransNum(CInt(uosOrder.Value), transnumb)
        If MessageBox.Show("Would you like to print the Transmittal Breakdown by Remote Location Report?", "Transmittals", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            ' The breakdown always receives 0 as its first argument, not the order chosen on the
            ' form.
            _oTrans.TransmittalBreakdownSummaryTotals(0, transnumb)
        End If
    End Sub

    Private Sub TransmittalBatch()
        If Not IsNumeric(txtSelect.Text) Then
            MessageBox.Show("Please enter a valid Batch Number", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim batch As Integer = CInt(txtSelect.Text)
            Dim nBatchNumber As Integer
            ' The return value is the batch number; 0 (none found) skips the labels prompt.
            nBatchNumber = _oTrans.RunTransmittals(False, "", CInt(uosOrder.Value), True, batch, 0, #1/1/1900#)
            If nBatchNumber = 0 Then
                MessageBox.Show("No records were found for the batch number entered.", "Reprint Transmittals", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                ' Labels are offered only when the run returned a non-zero batch number.
                If MessageBox.Show("Do you wish to print labels for these vendors?", "Print Labels", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = System.Windows.Forms.DialogResult.Yes Then
                    ' Processes pending window messages, such as the repaint after the prompt
                    ' closes, before the label report is built.
                    Application.DoEvents()
                    Dim oData As RIAAReportLogic.VendorReports = New RIAAReportLogic.VendorReports(RIAAReportLogic.VendorReports.VendorFrmType.VendorLabel)
                    ' The labels receive the batch number returned by the transmittal run.
                    oData.PrintReport(Me.ParentForm, nBatchNumber)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Follows the same steps as TransmittalBatch, but runs RunMoratorium and prints labels in the
    ''' moratorium form.
    ''' </summary>
    Private Sub MoratoriumBatch()
        If Not IsNumeric(txtSelect.Text) Then
            MessageBox.Show("Please enter a valid Batch Number", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim batch As Integer = CInt(txtSelect.Text)
            Dim nBatchNumber As Integer
            nBatchNumber = _oTrans.RunMoratorium(False, "", CInt(uosOrder.Value), True, batch, 0, #1/1/1900#)
            If nBatchNumber = 0 Then
                MessageBox.Show("No records were found for the batch number entered.", "Reprint Transmittals", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                If MessageBox.Show("Do you wish to print labels for these vendors?", "Print Labels", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = System.Windows.Forms.DialogResult.Yes Then
                    Application.DoEvents()
                    Dim oData As RIAAReportLogic.VendorReports = New RIAAReportLogic.VendorReports(RIAAReportLogic.VendorReports.VendorFrmType.VendorLabel)
                    ' The extra True argument is the only difference from the transmittal label
                    ' call.
                    oData.PrintReport(Me.ParentForm, nBatchNumber, True)
                End If
            End If
        End If

    End Sub

End Class

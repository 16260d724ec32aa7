Imports DrateRex.RIAAException
Imports DrateRex.BL.EVDELINVendors
Imports DrateRex.BL.RIAAReportLogic.DrateRexReports
''' <summary>
''' Shared entry points that open transmittal and vendor fund screens and reports inside an MDI
''' parent. Each one catches every exception and shows it in a message box, so callers never see a
''' failure.
''' </summary>
Public Class TransmittalActivator

    ''' <summary>
    ''' Reuses an open child whose Name is "VendFundTransFrm", so changing that form's Name property
    ''' makes every call open a new copy.
    ''' </summary>
    Public Shared Sub ShowVendFundTransFrm(ByRef oParent As Form)
        'Started to loop @ position 0
        Dim lngLoop As Integer = 0
        Dim intUpperMost As Integer
        Dim oTransFrm As VendFundTransFrm = Nothing
        Try
            'Check number of children in parent form
            intUpperMost = oParent.MdiChildren.Length - 1
            For lngLoop = 0 To intUpperMost
                'For each child in parent form
                If oParent.MdiChildren(lngLoop).Name = "VendFundTransFrm" Then
                    'If a transmittals form is already
                    'loaded, save it as the form to display
                    oTransFrm = oParent.MdiChildren(lngLoop)
                    'Exit the for statement, we do not need to 
                    'find any more then one child!
                    Exit For
                End If
            Next
            ' form was not displayed add it to the list of children
            If oTransFrm Is Nothing Then
                oTransFrm = New VendFundTransFrm(oParent)
            End If
            ' Set on both paths; a reused child already has this parent.
            oTransFrm.MdiParent = oParent
            oTransFrm.Show()
            ' Focus also runs for a reused form, moving input to the single instance.
            oTransFrm.Focus()
        Catch ex As Exception
            'We need to display the error to the user
            Dim oEvdelinEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try

    End Sub

    'This form is called when the form needs to determine if the report is going to be
    'a vendor breakdown by amount report or a vendor breakdown per transmittal batch
    Public Shared Sub ShowTransmittalSelectFrm(ByRef oParent As Form, ByVal eType As TransmittalSelectType)
        ' There is no reuse check here, so each call opens another TransmittalSelect child.
        Try
            'Create instance of report Frm
            Dim oReportFrm As New TransmittalSelect(oParent, eType)
            'Set the parent form as the MDI parrent of the report 
            oReportFrm.MdiParent = oParent
            'Show the report parameter form
            oReportFrm.Show()
        Catch ex As Exception
            Dim oEvdelinEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub
    'This form brings up the transmittal breakdown by remote sites
    Public Shared Sub ShowTransBreakFrm(ByRef oParent As Form)
        Dim oTransBreakDownFrm As TransBreakFrm = Nothing
        Try
            ' Always a new instance. The form's constructor casts the current identity, so a wrong
            ' principal type fails here and is shown by the Catch below.
            oTransBreakDownFrm = New TransBreakFrm(oParent)
            oTransBreakDownFrm.MdiParent = oParent
            oTransBreakDownFrm.Show()
        Catch ex As Exception
            Dim oEvdelinEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub
    ''' <summary>
    ''' The report object gets the parent form and does the rest; errors from the run are only
    ''' shown, not returned.
    ''' </summary>
    Public Shared Sub ShowUnpaidTransmittalsRpt(ByRef oParent As Form)
        Dim oRptUnpaidTransmittals As UnpaidTransmittals

        Try
            'Create instance of Unpaid Transmittals Rpt Frm
            oRptUnpaidTransmittals = New UnpaidTransmittals
            oRptUnpaidTransmittals.RunUnpaidTransmittalsReport(oParent)

        Catch ex As Exception
            Dim oEvdelinEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub
    Public Shared Sub ShowTransmittalResponseReport(ByRef oParent As Form)
        Try
            Dim oVendorResponse As New VendorResponse()
            oVendorResponse.ProcessVendorResponse(oParent)
        Catch ex As Exception
            Dim oEvdelinEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub
    Public Shared Sub ShowMoratoriumRpt(ByRef oParent As Form)
        Dim lngLoop As Integer = 0
        Dim intUpperMost As Integer
        Dim oTransFrm As VendFundMoratoriumFrm = Nothing
        Try
            'Check number of children in parent form
            intUpperMost = oParent.MdiChildren.Length - 1
            ' Matched by type rather than Name, so renaming the form does not affect reuse, and a
            ' subclass also counts as the open instance.
            For lngLoop = 0 To intUpperMost
                'For each child in parent form
                If TypeOf oParent.MdiChildren(lngLoop) Is VendFundMoratoriumFrm Then
                    'If a moratorium form is already
                    'loaded, save it as the form to display
                    oTransFrm = oParent.MdiChildren(lngLoop)
                    'Exit the for statement, we do not need to 
                    'find any more then one child!
                    Exit For
                End If
            Next
            ' form was not displayed add it to the list of children
            If oTransFrm Is Nothing Then
                oTransFrm = New VendFundMoratoriumFrm(oParent)
            End If
            oTransFrm.MdiParent = oParent
            oTransFrm.Show()
            oTransFrm.Focus()
        Catch ex As Exception
            'We need to display the error to the user
            Dim oEvdelinEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try

    End Sub


End Class

Imports DrateRex.BL
Imports DrateRex.BL.RIAAException
Imports DrateRex.BL.Screens
Imports DrateRex.BL.App
Imports DrateRex.BL.Codes.CodeTableRowTypes
Imports DrateRex.BL.Screens.ExportScreenFields
Imports Infragistics.Win
Imports DrateRex.BL.Security
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.ZennoLio


Partial Public Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

#Region "Private Members"
#End Region

#Region "Audit Change Related..."
    ''' <summary>
    ''' Fills StateAnswer and AgencyAnswer from QuestionAnswers, either for the given row or, when
    ''' none is given, for every question.
    ''' </summary>
    Private Sub PopulateAnswers(Optional ByRef r As AuditDS.QuestionsRow = Nothing)
        Dim dr As AuditDS.QuestionsRow
        If r IsNot Nothing Then
            'populate answers for requested row
            PopulateAnswerForRow(r)
        Else
            'populate answers for all rows
            For Each dr In _dsAudit.Questions.Rows
                PopulateAnswerForRow(dr)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Looks up each side's answer by its answer key. If no answer row matches, the field keeps
    ''' whatever value it already had.
    ''' </summary>
    Private Sub PopulateAnswerForRow(ByRef r As AuditDS.QuestionsRow)
        'find state answer
        Dim ar() As AuditDS.QuestionAnswersRow
        ar = _dsAudit.QuestionAnswers.Select("QuestionAnswerKey = " & r.StateQuestionAnswerKey)
        If ar.Length > 0 Then
            r.StateAnswer = ar(0).Answer
        End If
        'find agency answer
        ar = _dsAudit.QuestionAnswers.Select("QuestionAnswerKey = " & r.AgencyQuestionAnswerKey)
        If ar.Length > 0 Then
            r.AgencyAnswer = ar(0).Answer
        End If
    End Sub

    ''' <summary>
    ''' Copies the audit users and completion dates into the audit status tab labels.
    ''' </summary>
    Private Sub SetAuditStatusTabInfo()
        Dim sAuditDate, sAgencyAuditDate As String

        'set date to blank if date time is same as at start, otherwise get value as string
        sAuditDate = ""
        ' A date on or before 1/1/1900 is treated as not set and shown as blank.
        If _AuditInfo(_AuditInfo.iStateAuditDateCol) > New DateTime(1900, 1, 1) Then
            sAuditDate = CDate(_AuditInfo(_AuditInfo.iStateAuditDateCol)).ToString
        End If

        'set date to blank if date time is same as at start, otherwise get value as string
        sAgencyAuditDate = ""
        If _AuditInfo(_AuditInfo.iAgencyAuditDateCol) > New DateTime(1900, 1, 1) Then
            sAgencyAuditDate = CDate(_AuditInfo(_AuditInfo.iAgencyAuditDateCol)).ToString
        End If

        'set values of audit status tab
        Me.lblAuditAgencyUser.Text = CType(_AuditInfo(_AuditInfo.iAgencyUserCol), String)
        Me.lblAuditStateUser.Text = CType(_AuditInfo(_AuditInfo.iStateUserCol), String)
        Me.lblAuditAgencyDate.Text = sAgencyAuditDate
        Me.lblAuditStateDate.Text = sAuditDate

    End Sub

    ''' <summary>
    ''' Shows the "questions added" label when a side of the audit that is already marked completed
    ''' still has questions with no answer key (key 0). Passing False always hides the label.
    ''' </summary>
    Private Sub DisplayNewAuditQuestionsLabel(Optional ByVal bDisplay As Boolean = True)
        Dim bNewQuestions As Boolean = False

        If bDisplay Then
            'Check to make sure there are no questions for agency only if user is state and agency completed agency part of audit
            If oUser.IsState AndAlso _AuditInfo.drInfo(_AuditInfo.iAgencyCompletedCol) Then
                'Display message if new questions were added
                Dim drNewQuestions() As AuditDS.QuestionsRow = _dsAudit.Questions.Select("AgencyQuestionAnswerKey = 0 AND StateOnly = False")
                If drNewQuestions IsNot Nothing AndAlso drNewQuestions.Length > 0 Then
                    bNewQuestions = True
                End If
            End If

            'Check to ensure there are no questions for state.
            If (oUser.IsState) AndAlso _AuditInfo.drInfo(_AuditInfo.iStateCompletedCol) Then
                'Display message if new questions were added
                Dim drNewQuestions() As AuditDS.QuestionsRow = _dsAudit.Questions.Select("StateQuestionAnswerKey = 0")
                If drNewQuestions IsNot Nothing AndAlso drNewQuestions.Length > 0 Then
                    bNewQuestions = True
                End If
            End If

            'Check to make sure there are no questions for agency only if user is agency and user completed agency part of audit
            If (Not oUser.IsState) AndAlso _AuditInfo.drInfo(_AuditInfo.iAgencyCompletedCol) Then
                'Display message if new questions were added
                Dim drNewQuestions() As AuditDS.QuestionsRow = _dsAudit.Questions.Select("AgencyQuestionAnswerKey = 0 AND StateOnly = False")
                If drNewQuestions IsNot Nothing AndAlso drNewQuestions.Length > 0 Then
                    bNewQuestions = True
                End If
            End If
        End If

        'Display Label accordingly
        Me.lblAuditQuestAdded.Visible = bNewQuestions
    End Sub

#End Region 'Audit Change Related...

    ''' <summary>
    ''' Builds the application letter, with bCopy passed to the report and used to choose the status
    ''' text, then shows it in the viewer.
    ''' </summary>
    Private Sub PrintAppLetter(ByVal bCopy As Boolean)
        Dim rptAppLetter As New rptEAPApplicationLetterReport(_oApplication, bCopy)
        Try
            Working()
            If bCopy Then
                oUser.ChangeAppStatus(Me, "Printing Copy of EAP Application Letter Size")
            Else
                oUser.ChangeAppStatus(Me, "Printing EAP Application Letter Size")
            End If

            rptAppLetter.Run()
            ReportViewer.ViewReport(rptAppLetter.Document)
        Catch ex As Exception
            Throw ex
        Finally
            ' Cleanup runs whether or not the report succeeded. It clears the status text,
            ' disposes both the generated document and the report, and unchecks the navigation
            ' item that started the print.
            oUser.ChangeAppStatus(Me, "")
            If rptAppLetter IsNot Nothing Then
                rptAppLetter.Document.Dispose()
                rptAppLetter.Dispose()
                rptAppLetter = Nothing
            End If
            Try
                ' CheckedItem can be empty, so any error from unchecking is ignored to let
                ' NotWorking still run.
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    Private Sub PrintAppLetterNoPreview(ByVal bCopy As Boolean)
        Dim rptAppLetter As New rptEAPApplicationLetterReport(_oApplication, bCopy)
        Dim tempPrintDoc As New Printing.PrintDocument

        Try
            Working()
            If bCopy Then
                oUser.ChangeAppStatus(Me, "Printing Copy of EAP Application Letter Size")
            Else
                oUser.ChangeAppStatus(Me, "Printing EAP Application Letter Size")
            End If

            ' Same as PrintAppLetter apart from calling Run with True.
            rptAppLetter.Run(True)
            ReportViewer.ViewReport(rptAppLetter.Document)
        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptAppLetter IsNot Nothing Then
                rptAppLetter.Document.Dispose()
                rptAppLetter.Dispose()
                rptAppLetter = Nothing
            End If
            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    Private Sub PrintAppNotificationLetter()
        Dim rptAppNotificationLetter As New rptIndividualApplicantNotificationReport(_oApplication)
        Try
            Working()
            oUser.ChangeAppStatus(Me, "Printing Application Notificaton Letter")

            rptAppNotificationLetter.Run()
            ReportViewer.ViewReport(rptAppNotificationLetter.Document)
        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptAppNotificationLetter IsNot Nothing Then
                rptAppNotificationLetter.Document.Dispose()
                rptAppNotificationLetter.Dispose()
            End If
            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    Private Sub PrintClaimsAuditTrail()
        ' The claims audit trail is produced by ClientReports for this application key, with the
        ' parent form passed as owner.
        oClientReports.PrintClaimsAuditTrailReport(Me.ParentForm, _oApplication.HOH.ApplicationKey)
        Try
            uebNavigation.CheckedItem.Checked = False
            NotWorking()
        Catch
        End Try
    End Sub

    Private Sub PrintMatrixAuditTrail()
        ' The matrix audit trail is produced by ClientReports for this application key, with the
        ' parent form passed as owner.
        oClientReports.PrintMatrixAuditTrailReport(Me.ParentForm, _oApplication.HOH.ApplicationKey)
        Try
            uebNavigation.CheckedItem.Checked = False
            NotWorking()
        Catch
        End Try
    End Sub

    Private Sub PrintNotes()
        Dim rptAppNotes As New rptAppNotesReport(_oApplication)
        Try
            oUser.ChangeAppStatus(Me, "Printing Application Notes Report")
            rptAppNotes.Run()
            ReportViewer.ViewReport(rptAppNotes.Document)
        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptAppNotes IsNot Nothing Then
                rptAppNotes.Document.Dispose()
                rptAppNotes.Dispose()
            End If
            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub
    Private Sub PrintActions()
        ' Builds one report row per recorded action by joining the recorded actions with their
        ' matching entries in PossibleActions on ActionKey.
        Dim eventCode As Integer
        Dim row As Integer = 0
        Dim dtTemp As DataTable = _oApplication.Actions.ActionsData

        Dim dvPX As DataView = _oApplication.PossibleActions
        Dim CountRemaining As Integer = dtTemp.Rows.Count
        Dim Filter As String = " "

        ' Both tables are sorted by ActionKey so that the n-th filtered PossibleActions row lines
        ' up with the n-th recorded action when the dates are copied across below. The copy loop
        ' depends on this pairing holding row for row.
        dvPX.Sort = "ActionKey ASC"
        For Each rowtemp As DataRow In dtTemp.Rows
            eventCode = CInt(rowtemp.Item("ActionKey").ToString())
            ' The last key gets no trailing OR. For keys 3 and 7 the filter becomes " ActionKey =
            ' '3' OR ActionKey = '7'".
            If CountRemaining > 1 Then
                Filter = Filter + "ActionKey = '" + eventCode.ToString() + "' OR "
            Else
                Filter = Filter + "ActionKey = '" + eventCode.ToString() + "'"
            End If
            CountRemaining = CountRemaining - 1
        Next

        dvPX.RowFilter = Filter
        Dim dtPx As DataTable = dvPX.ToTable()

        dtPx.Columns.Add("dteAction")
        Dim dv1 As New DataView(dtTemp)
        dv1.Sort = "ActionKey ASC"
        dtTemp = dv1.ToTable()
        For Each row1 As DataRow In dtTemp.Rows
            Dim dateTemp As String = row1.Item("dteAction").ToString()
            ' Dates are reduced to the short date form of the current culture before being placed
            ' in the report table.
            dateTemp = DateTime.Parse(dateTemp).ToShortDateString()
            dtPx.Rows(row).Item("dteAction") = dateTemp

            row = row + 1
        Next
        Dim rptAppActions As New rptAppActionsReport(_oApplication)
        Try
            oUser.ChangeAppStatus(Me, "Printing Application Actions Report")
            rptAppActions.DataSource = dtPx
            rptAppActions.Run()
            ReportViewer.ViewReport(rptAppActions.Document)
        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptAppActions IsNot Nothing Then
                rptAppActions.Document.Dispose()
                rptAppActions.Dispose()
            End If
            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    Private Sub PrintCI()
        Dim rptAppCI As New rptCentralIntakeReport(_oApplication)
        Try
            oUser.ChangeAppStatus(Me, "Printing Central Intake Report")
            rptAppCI.Run()
            ReportViewer.ViewReport(rptAppCI.Document)
        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptAppCI IsNot Nothing Then
                rptAppCI.Document.Dispose()
                rptAppCI.Dispose()
            End If
            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    Private Sub PrintCC()
        Dim rptAppCC As New rptClientCharacteristics(_oApplication)
        Try
            oUser.ChangeAppStatus(Me, "Printing Client Characteristics In-Take Report")
            rptAppCC.Run()
            ReportViewer.ViewReport(rptAppCC.Document)
        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptAppCC IsNot Nothing Then
                rptAppCC.Document.Dispose()
                rptAppCC.Dispose()
            End If
            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub


    ''' <summary>
    ''' Picks the matrix report class from the application date. From 2008 on, the program year must
    ''' also match. Branches are tested in order and the first match wins. For example, a date of
    ''' 7/15/2008 with ProgramYear 2009 skips the 2008 branch and gets rptEAPBenefitMatrix2009,
    ''' while the same date with ProgramYear 2008 gets rptEAPBenefitMatrix2008.
    ''' </summary>
    Private Sub PrintEAPBenefitMatrix()
        ' Declared as Object so any of the matrix report classes can be held here. Run, Document
        ' and Dispose are therefore resolved late, at run time.
        Dim rptEAPBenefitMatrix As Object = Nothing

        'Set the report based on the date of grant for the application.
        'The first word of the name of the report will also identify it as an ACT or EAP
        'report respectively. i.e. 'EAP Client Group Data', 'ACT HOH')
        If (_oApplication.ApplicationDate <= CDate("5/31/2005")) Then
            Dim EapTypeApp As Application
            EapTypeApp = _oApplication
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix(EapTypeApp)
            _oApplication = EapTypeApp
        ElseIf (_oApplication.ApplicationDate > CDate("5/31/2005") And _oApplication.ApplicationDate <= CDate("09/30/2005")) Then
            Dim EapTypeApp As Application
            EapTypeApp = _oApplication
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2005(EapTypeApp)
            _oApplication = EapTypeApp
        ElseIf (_oApplication.ApplicationDate >= CDate("10/01/2005") And _oApplication.ApplicationDate <= CDate("5/31/2006")) Then
            Dim EapTypeApp As Application
            EapTypeApp = _oApplication
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2006(EapTypeApp)
            _oApplication = EapTypeApp
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2006") And _oApplication.ApplicationDate <= CDate("5/31/2007")) Then
            Dim EapTypeApp As Application
            EapTypeApp = _oApplication
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2007(EapTypeApp)
            _oApplication = EapTypeApp
            'NEW ADDITION 
            '2008
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2007") And _oApplication.ProgramYear = 2008) Then
            Dim EAPTypeApp As Application
            EAPTypeApp = _oApplication
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2008(EAPTypeApp)
            _oApplication = EAPTypeApp
            'NEW ADDITION 
            '2009
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2008") And _oApplication.ProgramYear = 2009) Then
            Dim EAPTypeApp As Application
            EAPTypeApp = _oApplication
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2009(EAPTypeApp)
            _oApplication = EAPTypeApp
            'NEW ADDITION 
            '2010
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2009") And _oApplication.ProgramYear = 2010) Then
            Dim EAPTypeApp As Application
            EAPTypeApp = _oApplication
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2010(EAPTypeApp)
            _oApplication = EAPTypeApp
            'NEW ADDITION 
            '2011
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2010") And _oApplication.ProgramYear = 2011) Then
            Dim EAPTypeApp As Application
            EAPTypeApp = _oApplication
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2011(EAPTypeApp)
            _oApplication = EAPTypeApp
            '2012
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2011") And _oApplication.ProgramYear = 2012) Then
            Dim EAPTypeApp As Application
            EAPTypeApp = _oApplication
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2012(EAPTypeApp)
            _oApplication = EAPTypeApp
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2012") And _oApplication.ProgramYear = 2013) Then
            Dim EAPTypeApp As Application
            EAPTypeApp = _oApplication
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2013(EAPTypeApp)
            _oApplication = EAPTypeApp
        ElseIf (_oApplication.ApplicationDate >= CDate("06/01/2013") And _oApplication.ProgramYear = 2014) Then
            Dim EAPTypeApp As Application
            EAPTypeApp = _oApplication
            rptEAPBenefitMatrix = New rptEAPBenefitMatrix2014(EAPTypeApp)
            _oApplication = EAPTypeApp
        End If

        'Run Report
        Try
            Working()
            oUser.ChangeAppStatus(Me, "Printing EAP Benefit Matrix")
            rptEAPBenefitMatrix.Run()
            ReportViewer.ViewReport(rptEAPBenefitMatrix.Document)
        Catch nex As NullReferenceException
            MessageBox.Show("Report contains an error.  Please check application date and program year for correctness!", "Information", Windows.Forms.MessageBoxButtons.OK)

        Catch ex As Exception
            Throw
        Finally
            ' The report can be Nothing here when no date range matched, so disposal is guarded.
            If rptEAPBenefitMatrix IsNot Nothing Then
                rptEAPBenefitMatrix.Document.Dispose()
                rptEAPBenefitMatrix.Dispose()
                rptEAPBenefitMatrix = Nothing
            End If

            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            oUser.ChangeAppStatus(Me, "")
            NotWorking()
        End Try
    End Sub

    Private Sub PrintAuditReport()
        'Audit Report
        _dsAudit.AuditReportHeader.AddAuditReportHeaderRow(_oApplication.HOH.FullName, vbNullString, vbNullString)
        ' State users and super users get the state view of the audit report.
        Dim rptAudit As New rptEAPApplicationAudit(_dsAudit, oUser.IsState Or oUser.IsSuperUser)
        Try
            Working()
            oUser.ChangeAppStatus(Me, "Printing audit report")

            rptAudit.Run()
            ReportViewer.ViewReport(rptAudit.Document)

        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptAudit IsNot Nothing Then
                rptAudit.Document.Dispose()
                rptAudit.Dispose()
                rptAudit = Nothing
            End If

            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    Private Sub PrintCoolVouch()
        Dim rptCoolVoucher As New rptCoolVouch
        Dim sHomePhone As String
        With rptCoolVoucher
            .AppKey = _oApplication.ApplicationKey
            .SSN = _oApplication.HOH.SSNMasked
            .Name = _oApplication.HOH.FullNameReversed
            ' Produces "street, city, ST zip".
            .Address = _oApplication.Address & ", " & _oApplication.City & ", " & _oApplication.State & " " & _oApplication.ZipCode
            sHomePhone = ""
            Try
                ' The phone number must convert to a number. For example, 5551234567 becomes
                ' "(555) 123-4567". Any text that fails to convert leaves the phone blank rather
                ' than stopping the voucher.
                sHomePhone = CType(_oApplication.PhoneNumber, Double).ToString("(###) ###-####")
            Catch nfE As System.Exception
            End Try
            .Phone = sHomePhone
        End With
        Try
            Working()
            oUser.ChangeAppStatus(Me, "Printing cooling voucher")

            rptCoolVoucher.Run()
            ReportViewer.ViewReport(rptCoolVoucher.Document)

        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptCoolVoucher IsNot Nothing Then
                rptCoolVoucher.Document.Dispose()
                rptCoolVoucher.Dispose()
                rptCoolVoucher = Nothing
            End If

            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    Private Sub PrintUtilityBill()
        Dim rptUtilBill As New rptUtilityBill
        With rptUtilBill
            .ApplicationDate = _oApplication.ApplicationDate
            .HOH = _oApplication.HOH.FullName
            Dim oClaim As Claim
            For Each oClaim In _oApplication.Claims
                ' Claim type 46 fills the heat bill-to name and 45 fills the electric one. If
                ' several claims share a type, the last one wins. If none match, that name is left
                ' unset.
                If oClaim.ClaimTypeCK = 46 Then
                    .BillToHeat = oClaim.BillToFirstName & " " & oClaim.BillToLastName
                ElseIf oClaim.ClaimTypeCK = 45 Then
                    .BillToElec = oClaim.BillToFirstName & " " & oClaim.BillToLastName
                End If
            Next
        End With

        Try
            Working()
            oUser.ChangeAppStatus(Me, "Printing utility bill")

            rptUtilBill.Run()
            ReportViewer.ViewReport(rptUtilBill.Document)

        Catch ex As Exception
            Throw ex
        Finally
            oUser.ChangeAppStatus(Me, "")
            If rptUtilBill IsNot Nothing Then
                rptUtilBill.Document.Dispose()
                rptUtilBill.Dispose()
                rptUtilBill = Nothing
            End If

            Try
                uebNavigation.CheckedItem.Checked = False
            Catch
            End Try
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' Prints the validation history for the given application key, wrapped in the working
    ''' indicator.
    ''' </summary>
    Private Sub PrintAppValAcknowledgements(ByVal AppKey As Integer)
        Working()
        Dim appReports As New ApplicantReports
        appReports.PrintApplicationValidationHistoryReport(AppKey)
        NotWorking()
    End Sub

End Class

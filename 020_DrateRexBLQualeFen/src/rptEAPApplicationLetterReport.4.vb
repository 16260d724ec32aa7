Partial Public Class rptEAPApplicationLetterReport
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''' <summary>
    ''' Copies the designer's numbered boxes into the parallel arrays so callers can fill rows by
    ''' index. The box numbers start at 2 and the array index starts at 0, so member index i always
    ''' maps to box suffix i + 2. For example, oHHMember(3) is txtHHMember5. Each member array must
    ''' already have slots 0 to 6, and the notes arrays slots 0 to 2, before this runs. After
    ''' Disposed has set the arrays to Nothing, calling this again fails.
    ''' </summary>
    Private Sub SetupControlArrays()
        '>>Add text boxes to arrays
        oHHMember(0) = txtHHMember2
        oHHMember(1) = txtHHMember3
        oHHMember(2) = txtHHMember4
        oHHMember(3) = txtHHMember5
        oHHMember(4) = txtHHMember6
        oHHMember(5) = txtHHMember7
        oHHMember(6) = txtHHMember8

        oHealthIns(0) = txtHealthIns2
        oHealthIns(1) = txtHealthIns3
        oHealthIns(2) = txtHealthIns4
        oHealthIns(3) = txtHealthIns5
        oHealthIns(4) = txtHealthIns6
        oHealthIns(5) = txtHealthIns7
        oHealthIns(6) = txtHealthIns8

        oSexMember(0) = txtSexMembers2
        oSexMember(1) = txtSexMembers3
        oSexMember(2) = txtSexMembers4
        oSexMember(3) = txtSexMembers5
        oSexMember(4) = txtSexMembers6
        oSexMember(5) = txtSexMembers7
        oSexMember(6) = txtSexMembers8

        oDOBMember(0) = txtDOBMember2
        oDOBMember(1) = txtDOBMember3
        oDOBMember(2) = txtDOBMember4
        oDOBMember(3) = txtDOBMember5
        oDOBMember(4) = txtDOBMember6
        oDOBMember(5) = txtDOBMember7
        oDOBMember(6) = txtDOBMember8

        oAgeMember(0) = txtAgeMember2
        oAgeMember(1) = txtAgeMember3
        oAgeMember(2) = txtAgeMember4
        oAgeMember(3) = txtAgeMember5
        oAgeMember(4) = txtAgeMember6
        oAgeMember(5) = txtAgeMember7
        oAgeMember(6) = txtAgeMember8

        oEducationMember(0) = txtEducationMember2
        oEducationMember(1) = txtEducationMember3
        oEducationMember(2) = txtEducationMember4
        oEducationMember(3) = txtEducationMember5
        oEducationMember(4) = txtEducationMember6
        oEducationMember(5) = txtEducationMember7
        oEducationMember(6) = txtEducationMember8

        oDisMember(0) = txtDisMember2
        oDisMember(1) = txtDisMember3
        oDisMember(2) = txtDisMember4
        oDisMember(3) = txtDisMember5
        oDisMember(4) = txtDisMember6
        oDisMember(5) = txtDisMember7
        oDisMember(6) = txtDisMember8

        oSSNMember(0) = txtSSNMember2
        oSSNMember(1) = txtSSNMember3
        oSSNMember(2) = txtSSNMember4
        oSSNMember(3) = txtSSNMember5
        oSSNMember(4) = txtSSNMember6
        oSSNMember(5) = txtSSNMember7
        oSSNMember(6) = txtSSNMember8

        oVetMember(0) = txtVetMember2
        oVetMember(1) = txtVetMember3
        oVetMember(2) = txtVetMember4
        oVetMember(3) = txtVetMember5
        oVetMember(4) = txtVetMember6
        oVetMember(5) = txtVetMember7
        oVetMember(6) = txtVetMember8

        oIncomeCodeMember(0) = txtIncomeCodeMember2
        oIncomeCodeMember(1) = txtIncomeCodeMember3
        oIncomeCodeMember(2) = txtIncomeCodeMember4
        oIncomeCodeMember(3) = txtIncomeCodeMember5
        oIncomeCodeMember(4) = txtIncomeCodeMember6
        oIncomeCodeMember(5) = txtIncomeCodeMember7
        oIncomeCodeMember(6) = txtIncomeCodeMember8

        oAnnualIncMember(0) = txtAnnualIncMember2
        oAnnualIncMember(1) = txtAnnualIncMember3
        oAnnualIncMember(2) = txtAnnualIncMember4
        oAnnualIncMember(3) = txtAnnualIncMember5
        oAnnualIncMember(4) = txtAnnualIncMember6
        oAnnualIncMember(5) = txtAnnualIncMember7
        oAnnualIncMember(6) = txtAnnualIncMember8

        ' The array is named oEthnicityMember, but it holds the txtEthnicity boxes.
        oEthnicityMember(0) = txtEthnicity2
        oEthnicityMember(1) = txtEthnicity3
        oEthnicityMember(2) = txtEthnicity4
        oEthnicityMember(3) = txtEthnicity5
        oEthnicityMember(4) = txtEthnicity6
        oEthnicityMember(5) = txtEthnicity7
        oEthnicityMember(6) = txtEthnicity8

        ' The array is spelled oRacemember with a lowercase m. Any code that uses it must match
        ' that spelling.
        oRacemember(0) = txtRaceMember2
        oRacemember(1) = txtRaceMember3
        oRacemember(2) = txtRaceMember4
        oRacemember(3) = txtRaceMember5
        oRacemember(4) = txtRaceMember6
        oRacemember(5) = txtRaceMember7
        oRacemember(6) = txtRaceMember8

        ' Notes start at box 1, so oNotesDate(0) is txtCommentDate1. This offset differs from the
        ' member boxes.
        oNotesDate(0) = txtCommentDate1
        oNotesDate(1) = txtCommentDate2
        oNotesDate(2) = txtCommentDate3

        oNotes(0) = txtComment1
        oNotes(1) = txtComment2
        oNotes(2) = txtComment3
    End Sub

    ''' <summary>
    ''' Only clears this report's references to the application, the user and the control arrays.
    ''' The text boxes, tblMembers and the sub-report are not cleared or disposed here.
    ''' </summary>
    Private Sub rptEAPApplicationLetterReport_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        Me._oApplication = Nothing
        Me.oUser = Nothing

        ' The text boxes stay referenced through their own fields. Only the array wrappers are
        ' released here.
        Me.oHHMember = Nothing
        Me.oHealthIns = Nothing
        Me.oSexMember = Nothing
        Me.oDOBMember = Nothing
        Me.oAgeMember = Nothing
        Me.oEducationMember = Nothing
        Me.oDisMember = Nothing
        Me.oSSNMember = Nothing
        Me.oVetMember = Nothing
        Me.oIncomeCodeMember = Nothing
        Me.oAnnualIncMember = Nothing
        Me.oEthnicityMember = Nothing
        Me.oRacemember = Nothing
        Me.oNotesDate = Nothing
        Me.oNotes = Nothing
    End Sub

    ''' <summary>
    ''' Builds the members sub-report only when the footer will actually print.
    ''' </summary>
    Private Sub ReportFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportFooter.Format
        ' A hidden footer exits before any sub-report is created, so nothing is attached and no
        ' member data is bound.
        If Me.ReportFooter.Visible = False Then
            Exit Sub
        End If

        ' A new members report is created on every Format call. If the footer formats more than
        ' once, each call attaches a fresh instance in place of the previous one.
        Dim oReport2 As New rptEAPApplicationMembers
        ' The data source is set before the report is handed to SRMembers, so the sub-report is
        ' bound to the members table when it runs.
        oReport2.DataSource = tblMembers
        SRMembers.Report = oReport2
    End Sub

End Class

Imports DrateRex.BL
Imports DrateRex.BL.Logic
Imports DrateRex.BL.App
Imports DrateRex.BL.ZennoLio
Imports DrateRex.BL.GardeRex
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win

Partial Public Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

#Region " Reporting "

    Private Sub uBtnPrintScoreSheet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uBtnPrintScoreSheet.Click

        Dim t3, t4, t5 As DataTable
        Dim sdv As New DataView
        Dim oFD As New FamilyDevelopmentMatrix
        Dim ds As DataSet
        Dim rep As New rptFDScoreSheet
        Dim i, c, j, iAssessments(3), k, l, INC As Integer
        Dim iVals(3) As Integer
        Dim accumulator As Integer
        Dim bFiller As Boolean = False
        Dim dr As DataRow

        'get the number of selected rows
        j = Me.FDAssessmentgrd.Selected.Rows.Count

        'if no rows are selected then select the first 4 - that's all that will fit anyway
        If j < 1 AndAlso Me.FDAssessmentgrd.Rows.Count < 5 Then
            ' With nothing selected and fewer than five rows, every row is selected for the
            ' report. bFiller records this so the selection is cleared afterwards.
            j = Me.FDAssessmentgrd.Rows.Count

            For l = 0 To j - 1
                Me.FDAssessmentgrd.Rows(l).Selected = True
            Next


            bFiller = True

        ElseIf j < 1 Then
            MessageBox.Show("An assessment must be selected to run this report", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

            'if more than 4 are selected, then only select the first 4, that's all that will fit
        ElseIf j > 4 Then
            MessageBox.Show("Only the first 4 assessments selected will be on this report", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            j = 4
        End If


        If j > 0 Then
            'get all the selected ids into an array
            For c = 0 To j - 1
                ' Unused slots stay 0, so the report gets 0 for each missing assessment.
                iAssessments.SetValue(Me.FDAssessmentgrd.Selected.Rows(c).Cells("FDMatrixAssessmentKey").Value, c)
            Next
        Else
            ' Reached only when the grid has no rows.
            MessageBox.Show("An assessment must be created to run this report", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub

        End If

        'set the ds so we can work with it
        ds = oFD.rptMatrixAScoreSheet(iAssessments.ElementAtOrDefault(0), iAssessments.ElementAtOrDefault(1), iAssessments.ElementAtOrDefault(2), iAssessments.ElementAtOrDefault(3))

        'load the tables up
        t3 = ds.Tables(0)
        t4 = ds.Tables(1)
        t5 = ds.Tables(2)

        'create columns to capture the essence
        t5.Columns.Add("Points2")
        t5.Columns.Add("Points3")
        t5.Columns.Add("Points4")
        t5.Columns.Add("ThresholdDescription3")
        t5.Columns.Add("ThresholdDescription4")
        t5.Columns.Add("ThresholdDescription5")
        t5.Columns.Add("Totals2")
        t5.Columns.Add("Totals3")
        t5.Columns.Add("Totals4")
        t5.Columns.Add("Totals5")

        k = 2
        l = 4

        'get the Points info into the populated columns
        While k <= 4
            sdv.Table = t5
            sdv.RowFilter = "ColumnDetailNumber = " & k.ToString
            For i = 0 To sdv.Count - 1

                'This just works! '
                t5.Rows(i)(l + 3) = sdv(i)("ThresholdDescription")
                t5.Rows(i)(l) = sdv(i)("Points")


            Next
            k = k + 1
            l = l + 1
        End While

        ' Only ColumnDetailNumber 1 rows are kept, so they must be the first rows of t5 for the
        ' copied values to line up.
        sdv.RowFilter = "ColumnDetailNumber = " & 1
        t5 = sdv.ToTable

        ' Sums columns 3 to 6 and puts each total in the first row, 7 columns to the right.
        c = 3
        Do
            For Each dr In t5.Rows
                accumulator = accumulator + IIf(IsDBNull(dr(c)), 0, dr(c))

            Next
            ' Needs at least three rows. When row 2 of a column is empty, nothing is written and
            ' that sum carries into the next column.
            If Not IsDBNull(t5.Rows(2)(c)) Then
                t5.Rows(0)(c + 7) = accumulator
                accumulator = 0
            End If

            c = c + 1
        Loop While c <= 6


        rep.txtAgencyName.Text = _Agency.AgencyName
        rep.txtName.Text = _oApplication.HOH.FullNameReversed
        rep.txtReportDate.Text = Date.Today.ToShortDateString
        ' t4 must have at least one row holding the column headings.
        rep.txtColumn2.Text = t4.Rows(0)("Column2").ToString
        rep.txtColumn3.Text = t4.Rows(0)("Column3").ToString
        rep.txtColumn4.Text = t4.Rows(0)("Column4").ToString
        rep.txtColumn5.Text = t4.Rows(0)("Column5").ToString


        rep.DataSource = t5

        rep.Run()

        ReportViewer.ViewReport(rep.Document)

        'if no rows were selected and you just selected them for the report then
        'unselect them now
        If bFiller Then
            For INC = 0 To j - 1
                Me.FDAssessmentgrd.Rows(INC).Selected = False
            Next

        End If

    End Sub


#End Region


    Public Structure AuditInfo
        Public drInfo As DataRow
        Public iStateCompletedCol, iAgencyCompletedCol, iAgencyUserCol, iStateUserCol, _
            iAgencyAuditDateCol, iStateAuditDateCol, iAgencyFindingsCountCol, iStateFindingsCountCol, _
            iAgencyFindingsCountOrig, iStateFindingsCountOrig As Integer
        ''' <summary>
        ''' drInfo must be set before indexing.
        ''' </summary>
        Default Public Property Item(ByVal index As Integer) As Object
            Get
                Return drInfo.Item(index)
            End Get
            Set(ByVal value As Object)
                drInfo.Item(index) = value
            End Set
        End Property

    End Structure

End Class

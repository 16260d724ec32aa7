''' <summary>
''' The EAP benefit matrix of an application: the matrix lines of its program year (category,
''' factor, point value, points awarded), then the points, the dollars per point and the benefits
''' the matrix gave.
''' </summary>
Public Class rptEAPBenefitMatrix
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New(ByVal oApplication As DrateRex.BL.App.Application)
        MyBase.New("EAP Benefit Matrix")
        HeaderField("txtHOH", "Head of Household").Text = oApplication.HOH.FullName
        HeaderField("txtApplicationDate", "Application Date").Text = oApplication.ApplicationDate.ToShortDateString
        HeaderField("txtProgramYear", "Program Year").Text = oApplication.ProgramYear.ToString
        DetailField("MatrixCategoryDesc", "Category", 2.0!)
        DetailField("Factors", "Factor", 3.5!)
        DetailField("PointValue", "Points", 1.0!)
        DetailField("PointAward", "Awarded", 1.0!)
        FooterField("txtTotalPoints", "Total Points").Value = oApplication.MatrixPoints
        Total("txtDollarsPerPoint", "Dollars Per Point", oApplication.MatrixAmountPer)
        Total("txtBasicBenefit", "Basic Benefit", oApplication.BasicBenefit)
        Total("txtRegionDifferential", "Regional Differential", oApplication.MatrixAdder)
        Total("txtElectricAdder", "Electric Adder", oApplication.ElectricAdder)
        Total("txtCrisisEAP", "Crisis", oApplication.BenefitCrisis)
        Total("txtTotalEAP", "Total EAP Benefit", oApplication.BenefitEAP)
        ' The same lines the Matrix tab shows: from 2009 on the program year's, before that the
        ' lines with no year.
        Me.DataSource = New DataView(oApplication.Matrix.ObjectData, _
                                     CStr(IIf(oApplication.ProgramYear >= 2009, "EAPProgramYear=" & oApplication.ProgramYear.ToString, "EAPProgramYear Is Null")), _
                                     "", DataViewRowState.CurrentRows)
    End Sub

    Private Sub Total(ByVal sName As String, ByVal sCaption As String, ByVal oValue As Object)
        With FooterField(sName, sCaption)
            .OutputFormat = "c"
            .Value = oValue
        End With
    End Sub

End Class

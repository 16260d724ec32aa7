Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports.Toc

Imports DrateRex.BL.App

Partial Public Class rptEAPApplicationLetterReport
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private Sub MyBase_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        ' Run some procedures to initialize the report
        Dim dcEthnicity As New DataColumn("Ethnicity", Type.GetType("System.String"))
        Dim dcRace2 As New DataColumn("Race2", Type.GetType("System.String"))
        Dim dcAge As New DataColumn("Age", Type.GetType("System.String"))
        Dim dcIncomeTypeStr As New DataColumn("IncomeTypeStr", Type.GetType("System.String"))

        Dim dcAgencyName As New DataColumn("AgencyName", Type.GetType("System.String"))
        Dim dcCounty As New DataColumn("County", Type.GetType("System.String"))
        Dim dcSite As New DataColumn("Site", Type.GetType("System.String"))
        Dim dcHOHSSN As New DataColumn("SSNofHOH", Type.GetType("System.String"))
        Dim dcAddress As New DataColumn("AddressofHOH", Type.GetType("System.String"))
        Dim dcPhone As New DataColumn("PhoneofHOH", Type.GetType("System.String"))

        Dim intCount As Integer = 0

        Try

            ' Start with the extra section hidden and without a page break, so households of seven
            ' or fewer members print no member table.
            Me.ReportFooter.NewPage = DataDynamics.ActiveReports.NewPage.None
            Me.ReportFooter.Visible = False
            Me.SRMembers.Visible = False
            Me.lblAdditionalMembers.Visible = False
            If _oApplication.Members.Count > 7 Then
                Me.lblAdditionalMembers.Visible = True
                ' Clone copies only the column layout of the first member's data, not its rows, so
                ' the table starts empty.
                tblMembers = CType(_oApplication.Members.Item(0), DrateRex.BL.WelleFen.Base).ObjectData.Clone()
                ' A DataColumn can belong to only one DataTable, so these columns are created
                ' fresh within this call before being added.
                tblMembers.Columns.Add(dcEthnicity)
                tblMembers.Columns.Add(dcRace2)
                tblMembers.Columns.Add(dcAge)
                tblMembers.Columns.Add(dcIncomeTypeStr)
                tblMembers.Columns.Add(dcAgencyName)
                tblMembers.Columns.Add(dcCounty)
                tblMembers.Columns.Add(dcSite)
                tblMembers.Columns.Add(dcHOHSSN)
                tblMembers.Columns.Add(dcAddress)
                tblMembers.Columns.Add(dcPhone)
                ' The head of household is imported first so it is always row 0. Agency, county,
                ' site, SSN, address and phone are filled only on that row.
                tblMembers.ImportRow(_oApplication.HOH.MyRow)
                tblMembers.Rows(0)("Ethnicity") = _oApplication.Codes.CodeNameByKey(_oApplication.HOH.Ethnicity)
                tblMembers.Rows(0)("Race2") = _oApplication.Codes.CodeNameByKey(_oApplication.HOH.Race2)
                tblMembers.Rows(0)("Age") = _oApplication.HOH.Age
                tblMembers.Rows(0)("IncomeTypeStr") = _oApplication.HOH.IncomeTypesString
                tblMembers.Rows(0)("AgencyName") = oUser.ActAsAgencyName
                tblMembers.Rows(0)("County") = _oApplication.CountyName
                tblMembers.Rows(0)("Site") = _oApplication.IntakeLocationDescription
                tblMembers.Rows(0)("SSNofHOH") = _oApplication.HOH.SSNFormatted
                ' Produces "Address City, State  Zip-Zip4", with trailing spaces trimmed from each
                ' part.
                tblMembers.Rows(0)("AddressofHOH") = RTrim(_oApplication.Address) & " " & _
                                                     RTrim(_oApplication.City) & _
                                                     ", " & RTrim(_oApplication.State) & _
                                                     "  " & RTrim(_oApplication.ZipCode) & "-" & _
                                                     RTrim(_oApplication.Zip4)
                ' Area code in parentheses, then characters 4 to 6 of PhoneNumber, a hyphen, the
                ' characters from position 7 on, and the phone description.
                tblMembers.Rows(0)("PhoneofHOH") = "(" & _oApplication.PhoneArea & ")" & Mid(_oApplication.PhoneNumber, 4, 3) & _
                                                   "-" & Mid(_oApplication.PhoneNumber, 7, 11) & " - " & Trim(_oApplication.PhoneDesc)


                For Each oMember As Member In _oApplication.Members
                    If Not oMember.IsHOH Then
                        ' The head of household is skipped because it is already row 0. intCount
                        ' therefore equals the index of the row just appended.
                        intCount = intCount + 1
                        tblMembers.ImportRow(oMember.MyRow)
                        tblMembers.Rows(intCount)("Ethnicity") = _oApplication.Codes.CodeNameByKey(oMember.Ethnicity)
                        tblMembers.Rows(intCount)("Race2") = _oApplication.Codes.CodeNameByKey(oMember.Race2)
                        tblMembers.Rows(intCount)("Age") = oMember.Age
                        tblMembers.Rows(intCount)("IncomeTypeStr") = oMember.IncomeTypesString
                    End If
                Next oMember
                Me.ReportFooter.Visible = True
                Me.SRMembers.Visible = True
            End If
            ' A license equal to "RBSioux" labels the region "Community"; any other license labels
            ' it "County".
            lblCounty.Text = CStr(IIf(oUser.UserLicense.Equals("RBSioux"), "Community", "County"))

        Catch ex As Exception

        End Try

    End Sub


End Class

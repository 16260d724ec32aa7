''' <summary>
''' The household members the application letter has no room for: one line per member of the
''' members table the letter hands in as DataSource (the member columns plus Ethnicity, Race2, Age
''' and IncomeTypeStr).
''' </summary>
Public Class rptEAPApplicationMembers
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        MyBase.New("Household Members")
        DetailField("LastName", "Last Name", 1.0!)
        DetailField("FirstName", "First Name", 1.0!)
        DetailField("MiddleInitial", "MI", 0.3!)
        DetailField("SSN", "SSN", 0.9!)
        DetailField("Gender", "Sex", 0.3!)
        DetailField("DOB", "DOB", 0.8!, "d")
        DetailField("Age", "Age", 0.3!)
        DetailField("SchoolYears", "Educ", 0.4!)
        DetailField("Ethnicity", "Ethnicity", 0.8!)
        DetailField("Race2", "Race", 0.8!)
        DetailField("IncomeTypeStr", "Income Codes", 0.6!)
        DetailField("Income", "Annual Income", 0.8!, "c")
    End Sub

End Class

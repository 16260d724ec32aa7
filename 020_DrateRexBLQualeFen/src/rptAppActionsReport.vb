''' <summary>
''' The actions recorded for the application: one line per action with its description and date.
''' The caller hands the rows (PossibleActions joined with the recorded dates) in as DataSource.
''' </summary>
Public Class rptAppActionsReport
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New(ByVal oApplication As DrateRex.BL.App.Application)
        MyBase.New("Application Actions")
        HeaderField("txtHOH", "Head of Household").Text = oApplication.HOH.FullName
        HeaderField("txtApplicationKey", "Application Key").Text = oApplication.ApplicationKeyDisplay
        DetailField("ActionDescription", "Action", 5.5!)
        DetailField("dteAction", "Date", 2.0!)
    End Sub

End Class

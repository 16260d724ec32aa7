''' <summary>
''' The notes of a family development action plan: one line per note of the notes table handed in
''' as DataSource (date, narrative, who wrote it). Its pages follow the plan's.
''' </summary>
Public Class rptFDActionPlanSubReport
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New()
        MyBase.New("Action Plan Notes")
        DetailField("NoteDate", "Date", 1.0!, "d")
        DetailField("Narrative", "Note", 5.0!)
        DetailField("InputUserName", "Entered By", 1.5!)
    End Sub

End Class

''' <summary>
''' The application's notes, oldest first: date, topic and text of each note, under the head of
''' household's name and the application key.
''' </summary>
Public Class rptAppNotesReport
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Public Sub New(ByVal oApplication As DrateRex.BL.App.Application)
        MyBase.New("Application Notes")
        HeaderField("txtHOH", "Head of Household").Text = oApplication.HOH.FullName
        HeaderField("txtApplicationKey", "Application Key").Text = oApplication.ApplicationKeyDisplay
        DetailField("dteNote", "Date", 1.0!, "d")
        DetailField("Topic", "Topic", 1.5!)
        DetailField("Notes", "Note", 5.0!)
        Dim dvNotes As New DataView(oApplication.Notes.ObjectData)
        dvNotes.Sort = "dteNote"
        Me.DataSource = dvNotes
    End Sub

End Class

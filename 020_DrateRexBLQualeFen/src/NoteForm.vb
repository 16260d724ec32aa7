' Lets the user edit a note passed in by the caller. The constructor stores the note, and Load
' binds the date, note text, topic and internal-flag controls to its properties through BindField.
' OK only closes the form.
Imports DrateRex.BL.WelleFen

Public Class NoteForm
    Private _oNote As DrateRex.BL.App.Note

    Public Sub New(ByRef oNote As DrateRex.BL.App.Note)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' _oNote must be set here, before Load, because Load binds every control to this object.
        _oNote = oNote
        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub

    Private Sub Note_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BindField(Me.txtdteNote, "value", _oNote, "dteNote")
        Me.BindField(Me.txtNote, "text", _oNote, "Notes")
        Me.BindField(Me.txtTopic, "text", _oNote, "Topic")
        Me.BindField(Me.chkInternal, "checked", _oNote, "Internal")
        Me.txtdteNote.Focus()
    End Sub
End Class

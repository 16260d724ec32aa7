' Prompts for an agency contact before a notification letter. On load it creates an Agency, loads
' the existing record and fills the contact box with its EAPContact value.
Imports DrateRex.BL.EVDELINAgency

Public Class NotificationLtrPrompt
    Private sAgencyContactName As String
    Private _oAgencyInfo As Agency

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub NotificationLtrPrompt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _oAgencyInfo = New Agency
        _oAgencyInfo.LoadExisting(False)

        If Not _oAgencyInfo Is Nothing Then
            txtAgencyContact.Text = _oAgencyInfo.EAPContact
        Else
            txtAgencyContact.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Go only closes the form; nothing in this class stores the contact text.
    ''' </summary>
    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        Me.Close()
    End Sub
End Class

Namespace App

''' <summary>
''' Small test form (MainForm's Test menu): opens an application by its key through the service and
''' shows its head of household, status and the rules it breaks.
''' </summary>
Public Class GetApplicationKey
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls are built in code and placed by the constructor. cmdOpen is declared WithEvents
    ''' so that cmdOpen_Click can handle its Click event.
    ''' </summary>
    Private lblApplicationKey As New Label
    Private txtApplicationKey As New TextBox
    Private WithEvents cmdOpen As New Button
    Private lblResult As New Label
    Private grdBrokenRules As New DataGridView
    ''' <summary>
    ''' Holds the application being shown. It stays open while the form is up so the grid can stay
    ''' bound to its BrokenRules. It is disposed on the next Open or when the form is disposed.
    ''' </summary>
    Private _oApplication As Application

    Public Sub New()
        MyBase.New()
        Text = "Test Application By AppKey"
        ClientSize = New Size(520, 320)
        lblApplicationKey.Text = "Application Key:"
        lblApplicationKey.SetBounds(8, 12, 100, 20)
        txtApplicationKey.SetBounds(112, 8, 120, 20)
        cmdOpen.Text = "Open"
        cmdOpen.SetBounds(240, 7, 75, 23)
        lblResult.SetBounds(8, 40, 504, 20)
        grdBrokenRules.SetBounds(8, 64, 504, 248)
        ' Anchored on all four sides, the grid grows and shrinks with the form, while the controls
        ' above it keep their places.
        grdBrokenRules.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        grdBrokenRules.ReadOnly = True
        ' Pressing Enter in the key box runs cmdOpen_Click.
        AcceptButton = cmdOpen
        Controls.AddRange(New Control() {lblApplicationKey, txtApplicationKey, cmdOpen, lblResult, grdBrokenRules})
    End Sub

    Private Sub cmdOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOpen.Click
        Try
            Cursor = Cursors.WaitCursor
            ' Unbinds the grid before the previous application is disposed. If opening the new
            ' application fails, the grid is left empty.
            grdBrokenRules.DataSource = Nothing
            If _oApplication IsNot Nothing Then _oApplication.Dispose() : _oApplication = Nothing
            ' CInt throws on text that isn't a number, such as an empty box. The Catch then clears
            ' the label and shows the message, and _oApplication is already Nothing by then.
            _oApplication = New Application(CInt(txtApplicationKey.Text))
            lblResult.Text = "App Key: " & _oApplication.ApplicationKey.ToString & "   HOH: " & CType(_oApplication.HOH, Member).FullName & _
                             "   Members: " & _oApplication.Members.Count.ToString
            grdBrokenRules.DataSource = _oApplication.BrokenRules
        Catch ex As Exception
            lblResult.Text = ""
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso _oApplication IsNot Nothing Then
            _oApplication.Dispose()
            _oApplication = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class

End Namespace

Imports System.Windows.Forms

''' <summary>
''' Asks the order of the client labels of one kind (RptType "ALL", "OFFC", "MAIL" or "HOME") and
''' prints them: by name or by zip code.
''' </summary>
Public Class LabelSortOrderFrm
    Inherits RIAAFormBase

    Friend WithEvents rbName As RadioButton
    Friend WithEvents rbZipCode As RadioButton
    Friend WithEvents cmdOK As Button
    Friend WithEvents cmdCancel As Button
    ''' <summary>
    ''' Kept from the constructor so that the labels, printed later from the click handler, open
    ''' under the form that opened this one.
    ''' </summary>
    Private oParentForm As Form
    Private sRptType As String
    Private oClientReports As New ClientReports

    Public Sub New(ByVal oForm As Form, ByVal RptType As String)
        MyBase.New()
        InitializeComponent()
        oParentForm = oForm
        sRptType = RptType
        Me.HelpKeyword = "Labels.htm"
    End Sub

    Private Sub InitializeComponent()
        Me.rbName = New RadioButton
        Me.rbZipCode = New RadioButton
        Me.cmdOK = New Button
        Me.cmdCancel = New Button
        Me.SuspendLayout()
        Me.rbName.Location = New System.Drawing.Point(16, 16)
        Me.rbName.Name = "rbName"
        Me.rbName.Size = New System.Drawing.Size(200, 20)
        Me.rbName.Text = "Order by Name"
        Me.rbName.Checked = True
        Me.rbZipCode.Location = New System.Drawing.Point(16, 40)
        Me.rbZipCode.Name = "rbZipCode"
        Me.rbZipCode.Size = New System.Drawing.Size(200, 20)
        Me.rbZipCode.Text = "Order by Zip Code"
        Me.cmdOK.Location = New System.Drawing.Point(16, 72)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Text = "Preview"
        Me.cmdCancel.Location = New System.Drawing.Point(104, 72)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Text = "Cancel"
        Me.ClientSize = New System.Drawing.Size(232, 112)
        Me.Controls.AddRange(New Control() {Me.rbName, Me.rbZipCode, Me.cmdOK, Me.cmdCancel})
        Me.Name = "LabelSortOrderFrm"
        Me.Text = "Client Labels"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' The column the labels are ordered by.
    ''' </summary>
    Public ReadOnly Property SortOrder() As String
        Get
            ' The zip code column is used only when that button is chosen. Otherwise it is the
            ' name column, which is also what an untouched form gives, since rbName starts
            ' checked.
            If rbZipCode.Checked Then Return "ZipCode"
            Return "HOHName"
        End Get
    End Property

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            Working()
            ' Close runs only once printing returns, so an exception leaves this form open behind
            ' the message for another try. NotWorking runs in Finally either way.
            oClientReports.PrintAllClientsLabels(oParentForm, sRptType, SortOrder)
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        Finally
            NotWorking()
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

End Class

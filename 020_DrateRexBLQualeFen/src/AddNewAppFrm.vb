' Collects a head of household's names, SSN, date of birth and a program year, then opens a modal
' application form for that person and returns here for the next entry. On load, the year combo is
' bound to the program-years list and set to the agency's current year, and its layout handler
' leaves only the ProgramYear column showing. Add checks that the required values are present and
' hides this form while the application dialog runs. Errors from creating or showing that dialog
' are reported in a message box, and this form is shown again.
Imports Infragistics.Win
Imports DrateRex.BL.AlleRix
Imports DrateRex.BL.WelleFen

Public Class AddNewAppFrm
    Inherits RIAAFormBase

#Region "Private variables"
    Private _iProgramType As Integer
    Private _Agency As New Agency(True)
    ''' <summary>
    ''' Field initializers run in declaration order, so _Agency already exists when its
    ''' CurrentProgramYear seeds this list.
    ''' </summary>
    Private _ProgramYears As New ProgramYears(_Agency.CurrentProgramYear)
#End Region

#Region "Constructors"

    ''' <summary>
    ''' Runs the parameterless constructor first so the controls exist, then keeps the program type
    ''' to pass to every application form opened from here.
    ''' </summary>
    Public Sub New(ByRef iProgramType As Integer)
        Me.New()

        _iProgramType = iProgramType

    End Sub

    Public Sub New()
        MyBase.New()

        Me.InitializeComponent()


    End Sub

#End Region

    Private Sub cmdAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Dim bAllDataSupplied As Boolean = False
        Dim dtmDOB As Date
        Dim iProgramYear As Integer

        'Retrieve the data from the form
        Dim strHOHLastName As String = txtLastName.Text
        Dim strHOHFirstName As String = txtFirstName.Text
        ' A DBNull SSN becomes an empty string so the required-field check below treats it as
        ' missing.
        Dim strHOHSSN As String = IIf(IsDBNull(txtSSN.Value), "", txtSSN.Value)
        Dim strHOHMI As String = txtMI.Text

        Dim strHOHSuffix As String = txtSuffix.Text
        Dim frm As Applicationfrm = Nothing

        iProgramYear = cboCurrentProgramYear.Value

        ' A non-date entry leaves dtmDOB at Date's default value, which the check below counts as
        ' a missing date of birth.
        If Not IsDate(txtDOB.Value) Then
            dtmDOB = Nothing
        Else
            dtmDOB = txtDOB.Value
        End If

        'Validate we have all the information needed
        If Not (strHOHLastName = "" Or strHOHFirstName = "" _
        Or strHOHSSN = "" Or dtmDOB = Nothing) Then
            ' Set only when both names and the SSN are non-empty and a date was parsed; any single
            ' gap leaves it False and shows the message.
            bAllDataSupplied = True
        End If


        If Not bAllDataSupplied Then
            'If we don't then let the user know all the needed fields.
            lblNotComplete.Text = "You must enter information for first and last name, date of birth and the" _
                            & " SSN for the HOH before continuing.  Please Correct."

        Else
            lblNotComplete.Text = ""

            Try

                'Start the wait cursor
                Me.Working()
                ' If the constructor or ShowDialog throws, the Show after it is skipped, which is
                ' why each Catch shows the form again.
                Me.Hide()
                frm = New Applicationfrm(strHOHSSN, strHOHFirstName, strHOHLastName, dtmDOB, _iProgramType, strHOHMI, strHOHSuffix, iProgramYear)
                frm.ShowDialog()
                Me.Show()

                'Clear out the clientbase screen
                Clear()
                'Set the focus to the SSN text box.
                txtSSN.Focus()
            Catch ex As App.ZalvaRioException
                MessageBox.Show("The SSN for this HOH is on the restricted list." & vbCrLf & _
                                "You do not have the proper security privileges to view/edit applications " & _
                                "when the HOH's SSN is on the restricted list.", _
                                "Restricted SSN", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Show()
            Catch ex As App.RIAAHOHAlreadyExistsException
                MessageBox.Show(ex.Message, "HOH already exists", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Show()
            Catch ex As App.RIAAHOHMatchesMemberException
                MessageBox.Show(ex.Message, "HOH matches a member", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Show()

            Catch ex As Exception
                Dim rex As New RIAAException(ex)
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Show()
            Finally
                ' frm is still Nothing when the constructor threw, so only a form that was
                ' actually created is disposed.
                If frm IsNot Nothing Then
                    frm.Dispose()
                    frm = Nothing
                End If
                ' Runs on every path so the wait cursor started by Working is always ended.
                Me.NotWorking()

            End Try
        End If
    End Sub

    Private Sub Clear()

        txtDOB.Text = ""
        txtFirstName.Text = ""
        txtLastName.Text = ""
        txtMI.Text = ""
        txtSSN.Text = ""
        txtSuffix.Text = ""

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub AddNewAppFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BindField(Me.cboCurrentProgramYear, "DataSource", _ProgramYears, "YearsList")
        Me.cboCurrentProgramYear.DisplayMember = "ProgramYear"
        Me.cboCurrentProgramYear.ValueMember = "ProgramYear"
        ' Set after binding and member setup so the value can match a ProgramYear entry in the
        ' list.
        Me.cboCurrentProgramYear.Value = _Agency.CurrentProgramYear
    End Sub

    Private Sub cboCurrentProgramYear_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles cboCurrentProgramYear.InitializeLayout
        ' A static local in an instance method is kept per form instance, so the column setup runs
        ' on the first layout event only.
        Static bInitialized As Boolean = False
        If bInitialized Then Exit Sub
        Try
            e.Layout.Bands(0).GroupHeadersVisible = False
            e.Layout.Bands(0).ColHeadersVisible = False
            Dim col As UltraWinGrid.UltraGridColumn
            For Each col In e.Layout.Bands(0).Columns
                ' Every column except ProgramYear is hidden; the one left visible takes the
                ' combo's full width.
                col.Hidden = (col.Key <> "ProgramYear")
                ' If the column is not being hidden then set its width to fill the drop-down.
                If col.Hidden = False Then
                    col.Width = cboCurrentProgramYear.Width
                End If
            Next
            bInitialized = True
        Catch ex As Exception
            Dim rex As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Set outside the Try as well, so a failed setup is reported once and not retried on later
        ' layout events.
        bInitialized = True
    End Sub
End Class

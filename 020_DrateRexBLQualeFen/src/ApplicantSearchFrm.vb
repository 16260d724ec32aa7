' A search window for applicants: Find passes the name, SSN, house number, address, year and
' head-of-household filters to SearchApp.Search and binds the returned DataSet to a two-band grid,
' where the parent band shows people and the child band shows their applications. Select opens
' Applicationfrm modally for either a key typed into uteApplicationKey or the application under
' the active grid row. The current RIAAIdentity is shared by every handler to set the status text,
' and its MsgApplicationDeleted message re-runs Find so the grid stays current. Working and
' NotWorking bracket each long step.
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.App
Imports Infragistics.Win.UltraWinGrid
Imports DrateRex.BL.Security


Public Class ApplicantSearchFrm

    Inherits DrateRex.BL.WelleFen.RIAAFormBase

#Region "Class level variables"
    Dim WithEvents oSearchResults As New SearchApp
    ''' <summary>
    ''' CType throws InvalidCastException while the form is being built if the thread's identity is
    ''' not a RIAAIdentity; WithEvents lets oUser_MsgReceived handle its messages.
    ''' </summary>
    Dim WithEvents oUser As RIAAIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)
    ''' <summary>
    ''' Set only by the constructor and read once at Load to preselect the year option.
    ''' </summary>
    Dim _bIsHistorical As Boolean = False
#End Region


#Region "Constructors"
    Public Sub New(ByVal bIsHistorical As Boolean)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        _bIsHistorical = bIsHistorical

    End Sub
#End Region

    ''' <summary>
    ''' Text in the key box turns Find into Select, so the filter search is skipped entirely.
    ''' </summary>
    Private Sub cmdFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFind.Click
        'Do the retrieve.
        If uteApplicationKey.Text.Equals("") = False Then
            Me.cmdSelect_Click(sender, e)
        Else
            Find()
        End If
    End Sub

    Private Sub Find()

        Dim sLastName As String
        Dim sFirstName As String
        Dim sSSN As String
        Dim sHouseNmbr As String
        Dim sAddress1 As String
        ' Stays True for every option value except 1, which widens the search beyond the current
        ' fiscal year.
        Dim bIsCurrentYear As Boolean = True
        Dim bIsHOH As Boolean = chkOnlyHOH.Checked
        Dim ds As DataSet


        sLastName = txtLastName.Text
        sFirstName = txtFirstName.Text
        sSSN = txtSSN.Text

        sHouseNmbr = txtHouseNmbr.Text
        sAddress1 = txtAddress1.Text

        Try
            Working()

            oUser.ChangeAppStatus(Me, "Searching database ...")
            If opgOnlyCurrentFiscalYear.Value = 1 Then
                bIsCurrentYear = False
            End If

            ' The SSN box returns "--" when nothing was typed, so that case is sent to Search as
            ' an empty SSN filter.
            If sSSN = "--" Then sSSN = ""

            ds = oSearchResults.Search(sLastName, sFirstName, sSSN, sHouseNmbr, sAddress1, bIsCurrentYear, bIsHOH)

            grdClientSearch.DataSource = ds
            grdClientSearch.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

            'hide all but the vital Applicant info
            For Each col As UltraGridColumn In grdClientSearch.DisplayLayout.Bands(0).Columns
                ' A column stays visible when its key is a substring of the comma list; "SSN"
                ' matches inside ",MaskedSSN,", so it survives this loop and is hidden separately
                ' below.
                col.Hidden = Not ",MaskedSSN,DOB,LastName,FirstName,".IndexOf(col.Key) <> -1
            Next

            ' LastName gets half of the width left after SSN and DOB, e.g. a 600 grid with
            ' 100-wide SSN and DOB gives (600 - 200) / 2 = 200; SSN is still visible at this point
            ' and its width is counted.
            grdClientSearch.DisplayLayout.Bands(0).Columns("LastName").Width = (grdClientSearch.Width - (grdClientSearch.DisplayLayout.Bands(0).Columns("SSN").Width _
                                                                                                         + grdClientSearch.DisplayLayout.Bands(0).Columns("DOB").Width)) / 2
            grdClientSearch.DisplayLayout.Bands(0).Columns("FirstName").Width = grdClientSearch.DisplayLayout.Bands(0).Columns("LastName").Width
            grdClientSearch.DisplayLayout.Bands(0).Columns("SSN").Hidden = True
            ' Hidden cells keep their values, so cmdSelect_Click can still read ApplicationKey
            ' from band 1.
            grdClientSearch.DisplayLayout.Bands(1).Columns("ApplicationKey").Hidden = True
            grdClientSearch.DisplayLayout.Bands(1).Columns("PersonKey").Hidden = True
            grdClientSearch.DisplayLayout.Bands(1).Columns("AuditKey").Hidden = True
            grdClientSearch.DisplayLayout.Bands(1).Columns("dteApplication").Header.Caption = "Date"
            grdClientSearch.DisplayLayout.Bands(1).Columns("ProgramYear").Header.Caption = "Year"
            grdClientSearch.DisplayLayout.Bands(1).Columns("HouseNmbr").Header.Caption = "House #"
            grdClientSearch.DisplayLayout.Bands(1).Columns("IsHOH").Header.Caption = "HOH"

            'autoresize
            grdClientSearch.DisplayLayout.Bands(1).Columns("HouseNmbr").PerformAutoResize(Infragistics.Win.UltraWinGrid.PerformAutoSizeType.AllRowsInBand)
            grdClientSearch.DisplayLayout.Bands(1).Columns("Address1").PerformAutoResize(Infragistics.Win.UltraWinGrid.PerformAutoSizeType.AllRowsInBand)
            grdClientSearch.DisplayLayout.Bands(1).Columns("Address2").PerformAutoResize(Infragistics.Win.UltraWinGrid.PerformAutoSizeType.AllRowsInBand)
            grdClientSearch.DisplayLayout.Bands(1).Columns("City").PerformAutoResize(Infragistics.Win.UltraWinGrid.PerformAutoSizeType.AllRowsInBand)
            grdClientSearch.DisplayLayout.Bands(1).Columns("dteApplication").PerformAutoResize(Infragistics.Win.UltraWinGrid.PerformAutoSizeType.AllRowsInBand)
            grdClientSearch.DisplayLayout.Bands(1).Columns("ProgramYear").PerformAutoResize(Infragistics.Win.UltraWinGrid.PerformAutoSizeType.AllRowsInBand)
            grdClientSearch.DisplayLayout.Bands(1).Columns("IsHOH").PerformAutoResize(Infragistics.Win.UltraWinGrid.PerformAutoSizeType.AllRowsInBand)


            ' Binding happens after the layout changes, so the hidden columns and captions set
            ' above apply to the rows the grid shows.
            grdClientSearch.DataBind()


        Catch oEx As IsNotOnlineException
            MessageBox.Show(oEx.Message, "Error", MessageBoxButtons.OK, _
                   MessageBoxIcon.Error)
        Catch oEx As Exception
            Dim oEVDELINEx As New RIAAException(oEx)

            MessageBox.Show(oEx.Message, "Error", MessageBoxButtons.OK, _
                   MessageBoxIcon.Error)
        Finally
            ' Runs on success and on error, so the busy state and status text are always reset.
            NotWorking()
            oUser.ChangeAppStatus(Me, "")
        End Try

    End Sub

    ''' <summary>
    ''' Resolves one application key and opens it; when the key box is empty, a parent row with
    ''' child bands yields its first child application, otherwise the active row's own
    ''' ApplicationKey is used.
    ''' </summary>
    Private Sub cmdSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click
        Dim iApplicationKey As Integer
        Dim bShouldLoadClient As Boolean = True

        Dim oApplicationFrm As Applicationfrm = Nothing
        Try
            Working()
            oUser.ChangeAppStatus(Me, "Loading application ...")
            lblNotComplete.Text = ""
            If uteApplicationKey.Text.Equals("") Then
                If grdClientSearch.ActiveRow Is Nothing Then
                    ' The key stays 0 here, so no form is created below.
                    lblNotComplete.Text = "You must search for and select an applicant to continue."
                Else
                    If grdClientSearch.ActiveRow.ChildBands Is Nothing Then
                        iApplicationKey = CInt(grdClientSearch.ActiveRow.Cells("ApplicationKey").Value)
                    Else
                        iApplicationKey = CInt(grdClientSearch.ActiveRow.ChildBands.FirstRow.Cells("ApplicationKey").Value)
                    End If
                End If
            Else 'user used application key input box

                ' Non-numeric text makes Convert.ToInt32 throw, and the general handler shows the
                ' message.
                iApplicationKey = Convert.ToInt32(uteApplicationKey.Text)
            End If
            ' A key of 0 means nothing was resolved, either because no row was active or because
            ' the value was 0.
            If Not iApplicationKey = 0 Then
                oApplicationFrm = New Applicationfrm(iApplicationKey, bShouldLoadClient)
                ' The box is cleared only after a form is created, so a failed load keeps the
                ' typed key.
                uteApplicationKey.Text = ""
            End If
        Catch oEx As ZalvaRioException
            MessageBox.Show(oEx.Message, "Error", MessageBoxButtons.OK, _
                    MessageBoxIcon.Error)

        Catch oEx As IsNotOnlineException
            MessageBox.Show(oEx.Message, "Error", MessageBoxButtons.OK, _
                    MessageBoxIcon.Error)
        Catch oEx As Exception
            Dim oEVDELINEx As New RIAAException(oEx)

            MessageBox.Show(oEx.Message, "Error", MessageBoxButtons.OK, _
                    MessageBoxIcon.Error)
        Finally
            NotWorking()
            oUser.ChangeAppStatus(Me, "")
        End Try

        ' The dialog is shown outside the first Try, so the busy state and status are already
        ' reset before the modal form appears, and Finally disposes the form even if ShowDialog
        ' throws.
        Try

            If Not oApplicationFrm Is Nothing Then
                If bShouldLoadClient Then
                    oApplicationFrm.ShowDialog()
                End If
            End If
        Finally
            If Not oApplicationFrm Is Nothing Then
                oApplicationFrm.Dispose()
            End If
        End Try


    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            Me.Close()
        Catch oEx As Exception
            Dim oEVDELINEx As New RIAAException(oEx)

            MessageBox.Show(oEx.Message, "Error", MessageBoxButtons.OK, _
                MessageBoxIcon.Error)
        End Try


    End Sub

    ''' <summary>
    ''' Only the text filters are reset; the grid, key box, year option and HOH check keep their
    ''' state.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click

        txtAddress1.Text = ""
        txtFirstName.Text = ""
        txtHouseNmbr.Text = ""
        txtLastName.Text = ""
        txtSSN.Text = ""

    End Sub

    Private Sub ApplicantSearchFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Historical mode preselects option 1, so the first Find searches beyond the current year.
        If _bIsHistorical Then
            opgOnlyCurrentFiscalYear.Value = 1
        End If
    End Sub

    Private Sub oUser_MsgReceived(ByRef oSender As Object, ByRef oMsg As Object) Handles oUser.MsgReceived
        ' Select Case True with TypeOf cases dispatches on the message type; other messages are
        ' ignored.
        Select Case True

            Case TypeOf oMsg Is MsgApplicationDeleted
                Working()
                ' Re-runs the search with whatever filters are in the boxes at that moment.
                Find()
                NotWorking()

        End Select
    End Sub

    Private Sub grdClientSearch_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles grdClientSearch.InitializeLayout

    End Sub

    Private Sub grdClientSearch_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdClientSearch.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' A right-click writes the current grid to a fixed file path, overwriting any earlier
            ' export there.
            UltraGridExcelExporter1.Export(grdClientSearch, "c:\clientsearch.xls")
        End If
    End Sub

End Class

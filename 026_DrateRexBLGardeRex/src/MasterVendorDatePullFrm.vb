' Lets a user pick a master vendor and export its vendor-sponsored program report to a CSV file.
' The constructor captures the current RIAA identity, and its ActAsAgencyKey decides on load
' whether prior-pull choices are usable; when it is zero, the re-pull controls stay disabled and
' the radio handlers do nothing. OK asks for a target path, then ExportFile fetches the report
' table through the report proxy, builds the whole CSV text in memory and writes it in one go. The
' form closes only after a successful save.
Option Strict On

Imports DrateRex.BL.CymeNia
Imports System.IO

Public Class MasterVendorDatePullFrm

#Region " Declarations "
    Private WithEvents oUser As Security.RIAAIdentity
#End Region

#Region "Constructors"
    Public Sub New()

        ' Fix to support context UnitTesting
        oUser = DirectCast(System.Threading.Thread.CurrentPrincipal.Identity, Security.RIAAIdentity)

        InitializeComponent()

    End Sub
#End Region

#Region " Events "


    Private Sub MasterVendorDatePullFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            MasterVendorCBO.DataSource = RIAAWServiceProxy.GetMasterVendors()
        Catch ex As IsNotOnlineException
            'Let user know connection has been lost and form won't open and close the form.
            Me.Close()
            Throw
        Catch ex As Exception
            Throw
        End Try

        MasterVendorCBO.ValueMember = "EAPVendorMasterKey"
        MasterVendorCBO.DisplayMember = "MasterVendorName"

        ' With a zero agency key no pull dates are fetched, so every control that depends on them
        ' is disabled.
        If oUser.ActAsAgencyKey = 0 Then
            RePullRB.Enabled = False
            NewPullRB.Enabled = False
            MasterVendorDatePullCBO.Enabled = False
        Else
            Try
                MasterVendorCBO.DataSource = RIAAWServiceProxy.GetMasterVendors()
                MasterVendorDatePullCBO.DataSource = RIAAWServiceProxy.GetMasterVendorsDatePull(oUser.ActAsAgencyKey)
                ' The cutoff list gets its own copy of the pull-date table because two combos
                ' bound to the same table share one position, and picking a date in one would move
                ' the other.
                MasterVendorCutoffDatePullCBO.DataSource = CType(MasterVendorDatePullCBO.DataSource, DataTable).Copy()
            Catch ex As IsNotOnlineException
                'Let user know connection has been lost and form won't open and close the form.
                Me.Close()
                Throw
            Catch ex As Exception
                Throw
            End Try
            ' SelectedValue becomes DatePulled, which ExportFile converts with CDate for a prior
            ' pull, for the pull date and the cutoff date alike.
            MasterVendorDatePullCBO.ValueMember = "DatePulled"
            MasterVendorCutoffDatePullCBO.ValueMember = "DatePulled"
            ' Called directly so the cutoff label and combo match the radio button's starting
            ' state.
            RePullRB_CheckedChanged(RePullRB, EventArgs.Empty)
        End If
    End Sub

    Private Sub OKBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBtn.Click
        ' Only the displayed text is checked here; ExportFile later converts SelectedValue with
        ' CInt.
        If MasterVendorCBO.Text.Trim = "" Then
            MessageBox.Show("Please select a Vendor", "CFL Report", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        Dim FileName As String = ""

        ' A cancelled save dialog leaves FileName empty and returns False, so nothing is fetched
        ' or written.
        If GetExportFilePath(FileName) Then
            Try
                Me.Cursor = Cursors.WaitCursor
                ExportFile(FileName)
                MessageBox.Show("The report has been saved to: " & FileName, "CFL Report", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Me.Cursor = Cursors.Default
                Me.Close()
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MessageBox.Show("The report could not be saved: " & ex.Message, "CFL Report", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub

    Private Function GetExportFilePath(ByRef FileName As String) As Boolean
        Dim saveFileDialog1 As New SaveFileDialog()

        saveFileDialog1.Filter = "Comma-Seperated Value File  (*.csv)|*.csv"
        saveFileDialog1.RestoreDirectory = True

        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            FileName = saveFileDialog1.FileName
            Return True
        End If

        Return False
    End Function

    Private Sub ExportFile(ByVal FileName As String)
        Dim ReportData As DataTable

        ' A re-pull sends the chosen prior pull date and cutoff date; a new pull sends Nothing for
        ' both dates.
        If Me.RePullRB.Checked Then
            ReportData = RIAAReportProxy.getVendorSponsoredProgramReport( _
                CInt(Me.MasterVendorCBO.SelectedValue), _
                CDate(Me.MasterVendorDatePullCBO.SelectedValue), _
                CDate(Me.MasterVendorCutoffDatePullCBO.SelectedValue))
        Else
            ReportData = RIAAReportProxy.getVendorSponsoredProgramReport( _
                CInt(Me.MasterVendorCBO.SelectedValue), _
                Nothing, _
                Nothing)
        End If

        Dim csvRecord As String = ""

        ' Header names are joined with commas and end with CRLF; they are written as they are,
        ' without the quoting applied to data fields.
        For i As Int32 = 0 To ReportData.Columns.Count - 1
            csvRecord &= ReportData.Columns.Item(i).ColumnName
            If i = ReportData.Columns.Count - 1 Then
                csvRecord &= vbCrLf
            Else
                csvRecord &= ","
            End If
        Next


        For Each row As DataRow In ReportData.Rows()
            For i As Int32 = 0 To ReportData.Columns.Count - 1
                Dim containsComma As Boolean = False
                Dim containsQuote As Boolean = False


                ' containsComma is also set for carriage returns and line feeds, so multi-line
                ' values are wrapped in quotes as well.
                If row.Item(i).ToString.Contains(",") OrElse row.Item(i).ToString.Contains(vbCr) OrElse row.Item(i).ToString.Contains(vbLf) Then
                    containsComma = True
                End If
                If row.Item(i).ToString.Contains("""") Then
                    containsQuote = True
                End If

                ' Quotes are doubled and the field is wrapped. Commas or line breaks alone just wrap it. Example:
                ' a"b,c is written as "a""b,c".
                If containsQuote And containsComma Then
                    csvRecord &= """" & row.Item(i).ToString.Replace("""", """""") & """"

                ElseIf containsQuote Then
                    csvRecord &= """" & row.Item(i).ToString.Replace("""", """""") & """"

                ElseIf containsComma Then
                    ' Example: with columns Id, Name, Qty and a row 1, x,y, 2, the line written is
                    ' 1,"x,y",2 followed by CRLF.
                    csvRecord &= """" & row.Item(i).ToString() & """"

                Else
                    csvRecord &= row.Item(i).ToString()

                End If

                If i = ReportData.Columns.Count - 1 Then
                    csvRecord &= vbCrLf
                Else
                    csvRecord &= ","
                End If

            Next
        Next


        ' A StreamWriter built from just a path creates or overwrites the file and writes UTF-8;
        ' the full text is written only after every row has been built.
        Using writer As StreamWriter = New StreamWriter(FileName)
            writer.Write(csvRecord)
        End Using
    End Sub
#End Region

    Private Sub NewPullRB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewPullRB.CheckedChanged
        ' With a zero agency key these controls were disabled on load, and this check leaves them
        ' that way.
        If oUser.ActAsAgencyKey <> 0 Then
            If NewPullRB.Checked Then
                ' A new pull has no prior date to choose, so the pull-date list is disabled while
                ' it is selected.
                MasterVendorDatePullCBO.Enabled = False
            Else
                MasterVendorDatePullCBO.Enabled = True
            End If
        End If
    End Sub

    Private Sub RePullRB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RePullRB.CheckedChanged
        If oUser.ActAsAgencyKey <> 0 Then
            ' The cutoff label and list are shown only for a re-pull, the only case in which
            ' ExportFile reads the cutoff value.
            If RePullRB.Checked Then
                Label3.Visible = True
                MasterVendorCutoffDatePullCBO.Visible = True
            Else
                Label3.Visible = False
                MasterVendorCutoffDatePullCBO.Visible = False
            End If
        End If
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Me.Close()
    End Sub
End Class

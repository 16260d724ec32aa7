' Lets the user tick funding sources and passes them, as one comma-separated string, to the
' applicant notification report. Load fills the checked list from FundingSource data and hands the
' group-by-location box to BindField with the same ApplicantReports instance that OK prints from,
' so the report sees that setting. OK collects the ticked rows, trims the string, prints and
' closes the form.
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.EVDELINFundSrc
Imports DrateRex.BL.RIAAReportLogic

Public Class NotifLettersFrm

    ''' <summary>
    ''' Shared by the Load binding and the print call in OK.
    ''' </summary>
    Private _oApplicantReports As New ApplicantReports

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub NotifLettersFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        LoadCheckedList(chkFundSrcs)
        BindField(chkGroupByLoc, "checked", _oApplicantReports, "GroupByLocation")
    End Sub

    Overridable Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim sFundSourceString As String = ""
        Try
            Working()
            sFundSourceString = GetFundingSourcesString()
            If sFundSourceString <> "" Then
                ' Drops the trailing comma that each item adds; ticked rows whose first column
                ' holds 3 and 7 give "3,7," and then "3,7".
                sFundSourceString = sFundSourceString.Remove(sFundSourceString.Length - 1, 1)
            Else
                MessageBox.Show("You must select Fund Sources to generate letters.", "Notification Letters", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                ' Exit Sub still runs Finally but skips Me.Close, so the form stays open for the
                ' user to tick sources.
                Exit Sub
            End If
            _oApplicantReports.PrintApplicantNotificationReport(Me.MdiParent, sFundSourceString)
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        Finally
            NotWorking()
        End Try
        Me.Close()
    End Sub

    Function GetFundingSourcesString() As String
        Dim sFundingSources As String = ""
        For Each vItem As Object In chkFundSrcs.CheckedItems
            ' Reads column 0 of each item's row directly rather than going through ValueMember,
            ' and appends a comma after every entry.
            sFundingSources = sFundingSources + vItem.Row.Item(0).ToString + ","
        Next
        Return sFundingSources
    End Function

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Close()
    End Sub

    Private Sub LoadCheckedList(ByRef oChk As CheckedListBox)
        Dim oFSrc As New FundingSource, oDv As DataView
        With oFSrc
            .LoadExisting(False)
            oDv = New DataView(.ObjectData)
            oDv.Sort = "FundDescription"
            oChk.DataSource = oDv
            oChk.DisplayMember = "FundDescription"
            oChk.ValueMember = "EAPFPKey"
        End With
        oFSrc = Nothing
    End Sub
End Class

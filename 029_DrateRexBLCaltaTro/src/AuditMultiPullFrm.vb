' Lets the user pull a batch of applications for one program year. On load it fetches compressed
' lookup lists from the web service, binds each list to a combo that shows only its display
' column, and preselects the first approved status. The pull button checks the requested count
' against the range constants, sends zero for any unselected filter, fills open dates with wide
' defaults, calls the service and reports how many rows came back. The program year comes only
' from the constructor that takes it; the parameterless constructor leaves it at zero.
Imports Infragistics.Win.UltraWinGrid

Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.Security
Imports DrateRex.BL.CymeNia

Imports Normetra.Utils

Partial Public Class AuditMultiPullFrm
    Inherits RIAAFormBase

    ''' <summary>
    ''' The count is checked as a Double before CInt, so text such as 2.5 passes the check and CInt
    ''' then rounds it to 2.
    ''' </summary>
    Private Const MINAPPS As Int32 = 1
    Private Const MAXAPPS As Int32 = 50000
    ''' <summary>
    ''' Read once when the form is built; CType throws if the current principal's identity is not an
    ''' RIAAIdentity.
    ''' </summary>
    Private oUser As RIAAIdentity = CType(Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)

    Private _iProgYr As Int32

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    Public Sub New(ByVal iProgYr As Int32)
        Me.New()
        _iProgYr = iProgYr
    End Sub

    Private Sub AuditMultiPullFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim oDS As DataSet
        Dim arr() As DataRow
        Dim aBytes As Byte()

        aBytes = RIAAWServiceProxy.GetCountyLocationStatus(oUser.ActAsAgencyKey)
        oDS = Compression.DecompressDataSet(aBytes)

        ' Tables are named by position, so the service must return county, site, status and intake
        ' workers in that order for the bindings and the Select below to work.
        oDS.Tables(0).TableName = "County"
        oDS.Tables(1).TableName = "Site"
        oDS.Tables(2).TableName = "Status"
        oDS.Tables(3).TableName = "IntakeWorkers"

        BindCombo(cboCounty, oDS, "County", "CountyKey", "CountyName")
        BindCombo(cboSite, oDS, "Site", "AgencyLocationKey", "LocationDesc")
        BindCombo(cboStatus, oDS, "Status", "CodeKey", "CodeName")
        BindCombo(cboIntakeWorker, oDS, "IntakeWorkers", "UserKey", "FullName")

        ' Concatenating True yields the filter "ApprovedStatus = True"; if no row matches, the
        ' status combo stays unselected.
        arr = oDS.Tables("Status").Select("ApprovedStatus = " & True)
        If arr.Length > 0 Then
            cboStatus.Value = arr(0).Item("CodeKey")
        End If

        txtNumbPull.Select()

    End Sub

    Private Sub cmdPull_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPull.Click

        Dim bFailed As Boolean = False
        Dim bCalling As Boolean = False
        ' These bounds stand in for a date picker left empty, so an open start or end covers the
        ' whole range.
        Dim startdate As Date = #1/1/1900#
        Dim enddate As Date = #6/6/2079#
        Dim dtReturn As DataTable = Nothing

        Try
            Working()
            If IsDate(dteStart.Value) Then startdate = dteStart.Value
            If IsDate(dteEnd.Value) Then enddate = dteEnd.Value

            ' AndAlso skips CDbl on empty text, but non-numeric text makes CDbl throw, and the
            ' Catch turns that into the count-range message because bCalling is still False.
            If txtNumbPull.Text <> "" AndAlso CDbl(txtNumbPull.Text) >= MINAPPS AndAlso CDbl(txtNumbPull.Text) <= MAXAPPS Then
                Dim iCount As Int32 = CInt(txtNumbPull.Text)
                ' An unselected combo is sent as 0; with no county chosen, iCounty is 0.
                Dim iCounty As Integer = CInt(IIf(Not cboCounty.Value Is Nothing, cboCounty.Value, 0))
                Dim iSite As Integer = CInt(IIf(Not cboSite.Value Is Nothing, cboSite.Value, 0))
                Dim iStatus As Integer = CInt(IIf(Not cboStatus.Value Is Nothing, cboStatus.Value, 0))
                Dim iIntakeWorker As Integer = CInt(IIf(Not cboIntakeWorker.Value Is Nothing, cboIntakeWorker.Value, 0))
                Dim sIncomeCodeLFilter As String = (CType(IIf(chkIncomeCode.Checked = True, "L", String.Empty), String))
                Dim aBytes As Byte()

                ' Set just before the call so the Catch can tell service errors from input errors.
                bCalling = True
                aBytes = RIAAWServiceProxy.PullMultiApplications(oUser.ActAsAgencyKey, _iProgYr, oUser.IsState, iCount, 0, _
                                                                 iCounty, iSite, iStatus, startdate, enddate, iIntakeWorker, sIncomeCodeLFilter)
                dtReturn = Compression.DecompressDataSet(aBytes).Tables(0)
            Else
                bFailed = True
            End If

        Catch ex As Exception
            ' An exception from the service call or decompression is shown as is; any other
            ' exception in the Try ends in the count-range message below.
            If bCalling Then
                MsgBox(ex.Message, MsgBoxStyle.Critical, "RIAA")
                Exit Sub
            End If
            bFailed = True
        Finally
            ' Runs even when the Catch leaves through Exit Sub.
            NotWorking()
        End Try

        If Not bFailed Then
            Dim strMsg As String
            ' The form closes only when at least one row came back; otherwise it stays open so the
            ' criteria can be changed.
            If dtReturn.Rows.Count > 0 Then
                strMsg = dtReturn.Rows.Count & " applications pulled."
                Me.Close()
            Else
                strMsg = "No applications could be pulled with the specified criteria."
            End If
            MsgBox(strMsg, MsgBoxStyle.Information, "RIAA")
        Else
            MsgBox(String.Format("Enter number of applications to pull between {0} and {1}", MINAPPS, MAXAPPS), MsgBoxStyle.Exclamation, "RIAA")
            txtNumbPull.Select()
        End If

    End Sub

    ''' <summary>
    ''' The empty DispMemb case keeps only the display column visible, so each dropdown shows one
    ''' headerless column while the hidden ValueMember column still supplies the value.
    ''' </summary>
    Private Sub BindCombo(ByRef c As UltraCombo, ByRef ds As DataSet, ByVal sTableName As String, ByVal ValMemb As String, ByVal DispMemb As String)

        BindField(c, "DataSource", ds, sTableName)
        With c
            .ValueMember = ValMemb
            .DisplayMember = DispMemb

            .DisplayLayout.Bands(0).ColHeadersVisible = False
            Dim enumerator As ColumnEnumerator
            Dim oColumn As UltraGridColumn

            enumerator = .DisplayLayout.Bands(0).Columns.GetEnumerator()
            While enumerator.MoveNext
                oColumn = enumerator.Current
                Select Case oColumn.Key
                    Case DispMemb
                    Case Else
                        oColumn.Hidden = True
                End Select
            End While

        End With

    End Sub

End Class

' Lets the user view, filter, add, edit and remove ineligible-client records held in one DataTable
' fetched through the web service proxy. LoadData binds that table to the grid and reapplies the
' agency filter. FilterGrid then calls BindRowDetails, which ties the detail editors to the active
' row and enables them only for rows owned by the user's acting agency. Any edit runs AllowSave,
' which checks the whole table for incomplete records. Save and remove both reload from the
' service afterwards, discarding local state.
Imports Infragistics.Win.UltraWinGrid
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.Security
Imports System.Data.DataTableExtensions

Public Class IneligibleClientsFrm
    Inherits RIAAFormBase
    Private FilterList As New List(Of String)
    Private IneligibleClientsDT As DataTable
    ''' <summary>
    ''' Cast from the current thread principal when the form is constructed; ActAsAgencyKey drives
    ''' both row filtering and edit permission, and UserKey is stamped on new rows.
    ''' </summary>
    Private WithEvents oUser As RIAAIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)

#Region " Form Set up Code"
    Private Sub IneligibleClientsFrm_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        FilterList.Add("My Agency")
        FilterList.Add("State-wide")
        FilterCbo.DataSource = FilterList

        LoadData()

    End Sub

    Private Sub LoadData()

        ' Replaces the table on every load, so any unsaved edits or added rows are lost.
        IneligibleClientsDT = RIAAWServiceProxy.GetIneligibleClients()

        ClientGrd.DataSource = IneligibleClientsDT
        ClientGrd.DataBind()

        ' A fresh binding shows every row, so the selected filter has to be applied again.
        FilterGrid()
    End Sub

    Private Sub BindRowDetails()
        Dim oActiveRow As UltraGridRow = ClientGrd.ActiveRow
        ' A hidden active row is treated as no row, so a record filtered out of view cannot be
        ' edited.
        If oActiveRow Is Nothing OrElse oActiveRow.Hidden Then
            RemoveClientBtn.Enabled = False
            FirstNameTxt.Enabled = False
            LastNameTxt.Enabled = False
            DOBDtp.Enabled = False
            SSNMtb.Enabled = False
            ReasonTxt.Enabled = False
            chkIneligible.Enabled = False

            ' Each control is unbound before it is cleared so that the blank values are not
            ' written back into the previously bound row.
            UnBindControl(FirstNameTxt)
            FirstNameTxt.Clear()
            UnBindControl(LastNameTxt)
            LastNameTxt.Clear()
            UnBindControl(DOBDtp)
            DOBDtp.Value = Today
            UnBindControl(SSNMtb)
            SSNMtb.Clear()
            UnBindControl(ReasonTxt)
            ReasonTxt.Clear()
            UnBindControl(chkIneligible)
            chkIneligible.Checked = True
        Else
            Dim rowView As DataRowView = CType(oActiveRow.ListObject, DataRowView)
            Dim CanModify As Boolean = False
            ' Rows from other agencies stay visible under "State-wide" but are read-only.
            If rowView.Item("AgencyKey") = oUser.ActAsAgencyKey Then
                CanModify = True
            End If

            RemoveClientBtn.Enabled = CanModify
            FirstNameTxt.Enabled = CanModify
            LastNameTxt.Enabled = CanModify
            DOBDtp.Enabled = CanModify
            SSNMtb.Enabled = CanModify
            ReasonTxt.Enabled = CanModify
            chkIneligible.Enabled = CanModify

            BindField(FirstNameTxt, "Text", rowView, "FirstName")
            BindField(LastNameTxt, "Text", rowView, "LastName")
            BindField(ReasonTxt, "Text", rowView, "Reason")
            BindField(SSNMtb, "Text", rowView, "SSN")
            BindField(DOBDtp, "Value", rowView, "DOB")
            BindField(chkIneligible, "Checked", rowView, "Ineligible")

        End If
    End Sub

    Private Sub ClientGrd_AfterRowActivate(sender As Object, e As System.EventArgs) Handles ClientGrd.AfterRowActivate
        BindRowDetails()
    End Sub
    Private Sub ClientGrd_DoubleClickRow(sender As Object, e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles ClientGrd.DoubleClickRow
    End Sub
    Private Sub FilterCbo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles FilterCbo.SelectedIndexChanged
        FilterGrid()
    End Sub
    Private Sub FilterGrid()
        ' Compared case-insensitively against the list item text; any other selection shows all
        ' rows.
        If FilterCbo.SelectedValue.ToString.ToLower = "my agency" Then
            Dim RowEnumer As RowEnumerator = ClientGrd.Rows.GetEnumerator
            Dim AdjustRow As UltraGridRow
            Do While RowEnumer.MoveNext
                AdjustRow = RowEnumer.Current
                If AdjustRow.Cells("AgencyKey").Value = oUser.ActAsAgencyKey Then
                    AdjustRow.Hidden = False
                Else
                    AdjustRow.Hidden = True
                End If
            Loop
        Else
            Dim RowEnumer As RowEnumerator = ClientGrd.Rows.GetEnumerator
            Dim AdjustRow As UltraGridRow
            Do While RowEnumer.MoveNext
                AdjustRow = RowEnumer.Current
                AdjustRow.Hidden = False
            Loop
        End If

        ' The active row may have just been hidden, so the detail panel is refreshed.
        BindRowDetails()
    End Sub
    ''' <summary>
    ''' Handles both change and Validated events so the Save button state follows each edit.
    ''' </summary>
    Private Sub AllowSave(sender As Object, e As System.EventArgs) Handles DOBDtp.Validated, SSNMtb.Validated, FirstNameTxt.Validated, LastNameTxt.Validated, ReasonTxt.Validated, DOBDtp.ValueChanged, SSNMtb.TextChanged, FirstNameTxt.TextChanged, LastNameTxt.TextChanged, ReasonTxt.TextChanged, chkIneligible.CheckedChanged
        If IneligibleClientsDT IsNot Nothing Then
            Dim RecordsWithEmptyVals As Integer = RecordsWithEmptyValues()
            ' Checks every non-deleted row in the table, not just the active one, so a single
            ' incomplete record in any agency disables Save.
            SaveBtn.Enabled = IIf(RecordsWithEmptyVals > 0, False, True)
        Else
            SaveBtn.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' DOB is only checked for DBNull, and the text fields for null or empty only, so a single
    ''' space passes. A row from NewUpdateClientBtn passes on name, SSN and DOB but fails on Reason,
    ''' which stays DBNull until typed in.
    ''' </summary>
    Private Function RecordsWithEmptyValues() As Integer
        Dim BadRecords As New List(Of DataRow)(From IneligibleClientsDR In IneligibleClientsDT _
                       Where IneligibleClientsDR.RowState <> DataRowState.Deleted _
                       AndAlso (IsDBNull(IneligibleClientsDR("FirstName")) OrElse String.IsNullOrEmpty(CType(IneligibleClientsDR("FirstName"), String)) _
                       OrElse IsDBNull(IneligibleClientsDR("LastName")) OrElse String.IsNullOrEmpty(CType(IneligibleClientsDR("LastName"), String)) _
                       OrElse IsDBNull(IneligibleClientsDR("DOB")) _
                       OrElse IsDBNull(IneligibleClientsDR("SSN")) OrElse String.IsNullOrEmpty(CType(IneligibleClientsDR("SSN"), String)) _
                       OrElse IsDBNull(IneligibleClientsDR("Reason")) OrElse String.IsNullOrEmpty(CType(IneligibleClientsDR("Reason"), String))) _
                       Select IneligibleClientsDR)

        Return BadRecords.Count
    End Function

    Private Sub CancelBtn_Click(sender As System.Object, e As System.EventArgs) Handles CancelBtn.Click
        Me.Close()
    End Sub
    Private Sub SaveBtn_Click(sender As System.Object, e As System.EventArgs) Handles SaveBtn.Click
        ' Rechecked here because the button state may not match the current data.
        If RecordsWithEmptyValues() = 0 Then
            RIAAWServiceProxy.SaveIneligibleClients(IneligibleClientsDT)
            LoadData()
        Else
            MessageBox.Show("There are Clients missing information, please correct and try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If
    End Sub
    Private Sub RemoveClientBtn_Click(sender As System.Object, e As System.EventArgs) Handles RemoveClientBtn.Click
        Dim Row As UltraGridRow = ClientGrd.ActiveRow
        If Row IsNot Nothing Then
            If MessageBox.Show("Are you sure you want to remove: " & FirstNameTxt.Text & " " & LastNameTxt.Text & " from the ineligible clients list?", "Remove Client", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' A key of zero or below marks a row that exists only locally, so no delete call
                ' is made; the reload drops it along with any other unsaved changes.
                If Row.Cells("IneligiblePersonKey").Value > 0 Then RIAAWServiceProxy.DeleteIneligibleClient(CType(Row.Cells("IneligiblePersonKey").Value, Integer))
                LoadData()
            End If
        End If
    End Sub
    Private Sub NewUpdateClientBtn_Click(sender As System.Object, e As System.EventArgs) Handles NewUpdateClientBtn.Click
        Dim NewClientDR = IneligibleClientsDT.Rows.Add
        ' Finds the row or rows holding the smallest key so the new row can get a unique temporary
        ' key below it.
        Dim ExistingRecords() = IneligibleClientsDT.Select("IneligiblePersonKey = MIN(IneligiblePersonKey)")
        With NewClientDR
            .Item("AgencyKey") = oUser.ActAsAgencyKey
            .Item("UserKey") = oUser.UserKey
            If ExistingRecords.Length > 0 Then
                ' The new key is kept at or below -1: a smallest key of 7 gives Min(7,0)-1 = -1,
                ' and a smallest key of -2 gives -3.
                .Item("IneligiblePersonKey") = Math.Min(CInt(ExistingRecords(0).Item("IneligiblePersonKey")), 0) - 1
            Else
                .Item("IneligiblePersonKey") = 0
            End If

            ' These placeholders satisfy RecordsWithEmptyValues for DOB, names and SSN; Reason is
            ' left unset so the new row still blocks saving until it is filled in.
            .Item("DOB") = "01/01/1901"
            .Item("FirstName") = " "
            .Item("LastName") = " "
            .Item("SSN") = " "
            .Item("AgencyName") = " "
            .Item("Ineligible") = True
        End With
        BindRowDetails()
    End Sub
#End Region

#Region " Grid Set up Code "
    Private Sub ClientGrd_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles ClientGrd.InitializeLayout
    End Sub
#End Region
End Class

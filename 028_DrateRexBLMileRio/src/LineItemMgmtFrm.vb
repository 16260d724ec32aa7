' Lets the user pick a funding program, shows that program's line items in a grid, and opens a
' search form for the chosen line item. Load fills the funding-program combo from
' RIAAWServiceProxy. Changing the combo selection calls RefreshDataGrid, which builds a local
' table of program years and keys, then fills each row's group and type descriptions from ADMS
' line items. Clicking a grid row shows its type and enables Search, which passes the row's values
' to LineItemSearchFrm.
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.CymeNia

Partial Public Class LineItemMgmtFrm
    ''' <summary>
    ''' True only while Load runs DataBind, so the SelectedIndexChanged raised by assigning the
    ''' combo's DataSource does not start RefreshDataGrid's service calls.
    ''' </summary>
    Dim bFormLoading As Boolean = False

    Private Sub LineItemMgmtFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bFormLoading = True
        Call DataBind()
        bFormLoading = False
    End Sub

    Private Sub DataBind()


        Try
            ' On IsNotOnlineException the form closes before rethrowing, so it does not stay open
            ' with an empty picklist. Other exceptions are rethrown unchanged.
            Me.cboEVDELINFundingProgram.DataSource = RIAAWServiceProxy.GetEapFundPrograms
        Catch ex As IsNotOnlineException
            Me.Close()
            Throw
        Catch ex As Exception
            Throw
        End Try

        'Setup the value and display members of the funding program picklist
        Me.cboEVDELINFundingProgram.ValueMember = "EAPFPKey"
        ' SelectedValue therefore yields EAPFPKey, which is later converted with CInt for the
        ' proxy call in RefreshDataGrid and for LineItemSearchFrm.
        Me.cboEVDELINFundingProgram.DisplayMember = "FundDescription"

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        ' ADMSProgramKey text is blank when the cell holds DBNull, and CInt("") below would throw,
        ' so such rows are rejected with the same message as having no row.
        If Me.grdLineItems.ActiveRow Is Nothing OrElse Me.grdLineItems.ActiveRow.Cells("ADMSProgramKey").Text = "" Then
            MsgBox("You must select a line item to change.")
            Exit Sub
        Else
            ' The line item type is read from the active row, like its year, ADMS program and group.
            Dim oLineItemSearchFrm As New LineItemSearchFrm(CInt(Me.cboEVDELINFundingProgram.SelectedValue), Me.grdLineItems.ActiveRow.Cells("ProgramYear").Text, Me.grdLineItems.ActiveRow.Cells("LineItemTypeDesc").Text, CInt(Me.grdLineItems.ActiveRow.Cells("ADMSProgramKey").Text), Me.grdLineItems.ActiveRow.Cells("LineItemGroupDescription").Text)
            ' Show is modeless, so this form stays usable while the search form is open.
            oLineItemSearchFrm.Show()
        End If


    End Sub

    Private Sub cboEVDELINFundingProgram_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEVDELINFundingProgram.SelectedIndexChanged
        If Not bFormLoading Then
            Call Me.RefreshDataGrid()
        End If
    End Sub



    Private Sub grdLineItems_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdLineItems.MouseClick
        ' Both checks are needed because ActiveRow can be Nothing even when rows exist, for
        ' example when the click lands outside a row.
        If Me.grdLineItems.Rows.Count > 0 AndAlso Me.grdLineItems.ActiveRow IsNot Nothing Then
            Me.lblSearch.Text = Me.grdLineItems.ActiveRow.Cells("LineItemTypeDesc").Text.ToString
            Me.btnSearch.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Clone copies only the schema, Select applies the filter expression, and ImportRow copies
    ''' each match. With filter "ADMSProgramKey = 5", only rows with that key are copied, and the
    ''' source table is left unchanged.
    ''' </summary>
    Private Function SelectIntoDataTable(ByVal selectFilter As String, ByVal sourceDataTable As DataTable) As DataTable
        Dim selectedDataRows As DataRow()
        Dim resultDataTable As DataTable = sourceDataTable.Clone()
        selectedDataRows = sourceDataTable.Select(selectFilter)
        For Each dRow As DataRow In selectedDataRows
            resultDataTable.ImportRow(dRow)
        Next
        Return resultDataTable
    End Function

    Private Sub RefreshDataGrid()


        ' Group and type descriptions start empty and are filled in the second loop.
        Dim dtLineItemMaintenance As New DataTable
        dtLineItemMaintenance.Columns.Add("ProgramYear", Type.GetType("System.Int32"))
        dtLineItemMaintenance.Columns.Add("LineItemGroupDescription", Type.GetType("System.String"))
        dtLineItemMaintenance.Columns.Add("LineItemTypeDesc", Type.GetType("System.String"))
        dtLineItemMaintenance.Columns.Add("ADMSProgramKey", Type.GetType("System.Int32"))
        dtLineItemMaintenance.Columns.Add("ProgramLineItemKey", Type.GetType("System.Int32"))
        Try


            Dim EAPAgencyFundPrograms As DataTable = RIAAWServiceProxy.GetEapAgencyFundPrograms(CInt(Me.cboEVDELINFundingProgram.SelectedValue))
            'get the agency funding program years.

            For Each programRow As DataRow In EAPAgencyFundPrograms.Rows

                Dim newDataRow As DataRow = dtLineItemMaintenance.NewRow()
                newDataRow("ProgramYear") = programRow("ProgramYear")
                newDataRow("ADMSProgramKey") = programRow("ADMSProgramKey")
                newDataRow("ProgramLineItemKey") = programRow("ProgramLineItemKey")

                dtLineItemMaintenance.Rows.Add(newDataRow)
            Next

            ' Rows with a null ProgramLineItemKey keep blank descriptions. Every other row
            ' triggers its own ADMS_GetLineItems call for its ADMSProgramKey.
            For Each maintenanceRow As DataRow In dtLineItemMaintenance.Rows
                If IsDBNull(maintenanceRow("ProgramLineItemKey")) Then
                Else
                    Dim dtLineItems As DataTable = RIAAWServiceProxy.ADMS_GetLineItems(CInt(maintenanceRow("ADMSProgramKey")))

                    Dim adminDataRows = _
                        From dRow As DataRow In dtLineItems.Rows _
                            Where dRow.Item("ProgramLineItemKey") = maintenanceRow.Item("ProgramLineItemKey")

                    ' Only the first match is used. With no match, both descriptions stay null.
                    Dim lineItemDataRow As DataRow = Enumerable.FirstOrDefault(adminDataRows)
                    If Not lineItemDataRow Is Nothing Then
                        maintenanceRow("LineItemGroupDescription") = lineItemDataRow("LineItemGroupDescription")
                        maintenanceRow("LineItemTypeDesc") = lineItemDataRow("LineItemTypeDesc")
                    End If

                End If


            Next
        Catch ex As Exception

            ' The grid is rebound only after the whole table builds successfully, so a failure
            ' leaves the previous grid contents in place.
            Throw
        End Try


        grdLineItems.DataSource = dtLineItemMaintenance
        grdLineItems.DataBind()




    End Sub

End Class

' Shows poverty guideline amounts by effective date and family size, and lets the user add a new
' year of figures. The constructor loads the latest existing data into a PovGuidelines object. The
' Load event then binds the controls to that object and to its PovertyDetails list, and keeps a
' CurrencyManager over that list. Adding a year moves to the last list item and switches the form
' to edit mode. IsDirtyChanged from the object swaps the buttons between OK and Save/Cancel, and
' returns to view mode once the data is clean. Each handler brackets its work with
' Working/NotWorking and shows any error in a message box.
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.EVDELINSecurity
Imports SyraBex
Imports DrateRex.BL.EVDELINCodes
Public Class PovertyGuidelinesFrm
    Inherits RIAAFormBase
    ''' <summary>
    ''' WithEvents lets the form handle IsDirtyChanged. The object is created here so that it exists
    ''' before the constructor calls LoadExisting.
    ''' </summary>
    Private WithEvents oPoverty As New PovGuidelines
    'for locking
    Dim nAgencyKey As Integer = -1
    ''' <summary>
    ''' Set only in LoadPage, so the add-new handler relies on the Load event having run first.
    ''' </summary>
    Dim ocurrencymgr As CurrencyManager

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' LoadExisting runs after InitializeComponent, so the data is in place before the Load event
    ''' binds the controls to it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        'get the default, the last year
        oPoverty.LoadExisting(True)
    End Sub

#End Region
    ''' <summary>
    ''' NotWorking sits in Finally, so the busy state clears even if binding throws.
    ''' </summary>
    Private Sub PovertyGuidelinesFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Working()
            LoadPage()

        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.NotWorking()
        End Try
    End Sub
    ''' <summary>
    ''' Also called from Cancel after Undo_Changes to bind the controls again. Amount, PerPerson and
    ''' the new-date box bind to the list, so they follow its current item. Monthly and Annual bind
    ''' to the guidelines object itself.
    ''' </summary>
    Private Sub LoadPage()
        Me.BindField(chkIsDirty, "Checked", oPoverty, "IsDirty")
        Me.BindField(cboFamily, "value", oPoverty, "FamilySize")
        Me.BindField(cboEffectiveDate, "DataSource", oPoverty, "PovertyDetails")
        cboEffectiveDate.DisplayMember = "EffectiveDateString"
        Me.BindField(txtAmount, "text", oPoverty.PovertyDetails, "Amount")
        Me.BindField(txtPerPerson, "text", oPoverty.PovertyDetails, "PerPerson")
        Me.BindField(txtMonthly, "text", oPoverty, "Monthly")
        Me.BindField(txtAnnual, "text", oPoverty, "Annual")
        Me.BindField(txtNewEffDate, "text", oPoverty.PovertyDetails, "EffectiveDateString")
        'Need to reference the bindingmgr or the currentitem does NOT reset with record nav.
        ocurrencymgr = CType(BindingContext(oPoverty.PovertyDetails), CurrencyManager)
        ' The add button shows only while the object reports CanEdit.
        Me.BindField(cmdAddNew, "visible", oPoverty, "CanEdit")

    End Sub

    Private Sub cmdAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddNew.Click
        Try
            Me.Working()
            oPoverty.addnewyear()
            ' The collection tells no one of the new year: the date list is read again to hold it.
            ocurrencymgr.Refresh()
            ' Moves to the last item: with four dates after the add, Count is 4 and Position
            ' becomes 3.
            ocurrencymgr.Position = ocurrencymgr.Count - 1
            ' Edit mode: a text box for the new date replaces the date combo, and both amount
            ' boxes become writable.
            txtNewEffDate.Visible = True
            cboEffectiveDate.Visible = False
            txtAmount.ReadOnly = False
            txtPerPerson.ReadOnly = False

        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.NotWorking()
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            Me.Working()
            ' With unsaved changes, Cancel undoes them and returns to view mode. Otherwise it
            ' closes the form.
            If oPoverty.IsDirty Then
                oPoverty.Undo_Changes()
                LoadPage()
                cboEffectiveDate.Visible = True
                txtNewEffDate.Visible = False
                txtAmount.ReadOnly = True
                txtPerPerson.ReadOnly = True
            Else
                Me.Close()
            End If
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.NotWorking()
        End Try
    End Sub

    Private Sub cboFamily_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFamily.Click, cboFamily.ValueChanged
        Try
            Me.Working()
            ' The control is read-only and limited to 1 to 20. Mono raises no Click for its arrows,
            ' and ValueChanged comes before its text shows the new value, so the value is read.
            oPoverty.FamilySize = CType(cboFamily.Value, Integer)
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.NotWorking()
        End Try
    End Sub

    Private Sub cboEffectiveDate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEffectiveDate.SelectedIndexChanged
        Try
            Me.Working()
            ' Passes the chosen date's index to the object, which holds the selection that the
            ' bound values depend on.
            oPoverty.SelectedIndex = cboEffectiveDate.SelectedIndex
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.NotWorking()
        End Try
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Try
            Me.Working()
            ' Saves only when there are changes; with none, OK just closes. After a save the form
            ' stays open, and IsDirtyChanged resets the buttons if the object becomes clean.
            If oPoverty.IsDirty Then
                Try
                    oPoverty.Save()
                Catch enotmainex As RenvaTor.MainLocationNotSetException
                    MessageBox.Show(enotmainex.Message)
                Catch enotonlineex As IsNotOnlineException
                    MessageBox.Show(enotonlineex.Message)
                Catch lockingex As Exception
                    MessageBox.Show(lockingex.Message)
                End Try
            Else
                Me.Close()
            End If
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.NotWorking()
        End Try
    End Sub

    Private Sub oPoverty_IsDirtyChanged(ByVal sender As Object, ByVal e As EventArgs) Handles oPoverty.IsDirtyChanged
        Try
            Me.Working()
            ' While dirty, OK reads Save and Cancel appears. When clean, the form returns to view
            ' mode, which also ends an add-new edit.
            If oPoverty.IsDirty Then
                cmdOk.Text = "Save"
                cmdCancel.Visible = True
                cmdCancel.Text = "Cancel"
            Else
                cmdOk.Text = "OK"
                cmdCancel.Visible = False
                cboEffectiveDate.Visible = True
                txtNewEffDate.Visible = False
                txtAmount.ReadOnly = True
                txtPerPerson.ReadOnly = True
            End If
        Catch ex As Exception
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.NotWorking()
        End Try
    End Sub

End Class

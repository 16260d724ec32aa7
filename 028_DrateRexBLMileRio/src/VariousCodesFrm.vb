' Lets a user browse codes by category and, when the current identity's IsState flag is set, edit
' a code's description and list order. The constructor loads the codes through
' VariousCodesSupport. Load binds the text boxes and the code list, fills the category list, and
' then loads the codes for the first category. The category handler repeats that loading on every
' later selection change. A CurrencyManager on the Codes collection tracks the selected code so
' Save can be given its position, and the IsDirtyChanged event switches the OK button between OK
' and Save.
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.QualeDor

Public Class VariousCodesFrm
	Inherits RIAAFormBase

	Dim WithEvents _oCodes As VariousCodesSupport
	''' <summary>
	''' Starts True so editing stays off unless Load finds IsState set on the user.
	''' </summary>
	Private _bViewOnly As Boolean = True
	''' <summary>
	''' Set during Load so the category handler ignores selection events raised while the category
	''' list is being filled.
	''' </summary>
	Private bIsLoading As Boolean
	Private WithEvents oUser As Security.RIAAIdentity = Threading.Thread.CurrentPrincipal.Identity
	Private WithEvents _oVariousCodesCodesCM As CurrencyManager

	Public Sub New()
		MyBase.New()
		InitializeComponent()

		_oCodes = New VariousCodesSupport
		_oCodes.LoadExisting(True, -1, -1)

	End Sub

	Private Sub VariousCodesFrm_Load(ByVal sender As Object, _
ByVal e As System.EventArgs) Handles Me.Load
		Try
			Working()
			If oUser.IsState Then
				_bViewOnly = False
			End If
			bIsLoading = True
			Call BindTheFields()

			_oVariousCodesCodesCM = BindingContext(_oCodes.Codes)

			Call BindField(lbCodes, "DataSource", _oCodes, "Codes")
			lbCodes.DisplayMember = "CodeName"
			lbCodes.ValueMember = "CodeKey"

			' Load values for List Boxes
			_oCodes.LoadListBox(lbCategoryCodes, -1)
			' Cleared before the first category is selected. The handler is then called directly
			' because setting SelectedIndex to the value it already has raises no event.
			bIsLoading = False
			lbCategoryCodes.SelectedIndex = 0
			lbCategoryCodes_SelectedIndexChanged(sender, e)

			If lbCodes.Items.Count > 0 Then
				lbCodes.SelectedIndex = 0
			End If
			If _bViewOnly = True Then
				txtCodeDescription.Enabled = False
				txtCodeSequence.Enabled = False
			End If
		Catch ex As Exception
			Dim DbEx As New RIAAException(ex)
			MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		Finally
			NotWorking()
		End Try

	End Sub


	Private Sub lbCategoryCodes_SelectedIndexChanged(ByVal sender As Object, _
ByVal e As System.EventArgs) Handles lbCategoryCodes.SelectedIndexChanged
		Try
			Working()
			If bIsLoading = False Then
				_oCodes.LoadListBox(lbCodes, lbCategoryCodes.SelectedValue)

				' The fields are bound again and the currency manager fetched again after the list
				' reloads, so they follow the codes for the chosen category.
				BindTheFields()

				_oVariousCodesCodesCM = BindingContext(_oCodes.Codes)
				Call BindField(lbCodes, "DataSource", _oCodes, "Codes")
				lbCodes.DisplayMember = "CodeName"
				lbCodes.ValueMember = "CodeKey"
				If lbCodes.Items.Count > 0 Then
					lbCodes.SelectedIndex = 0
				End If
			End If
		Catch ex As Exception
			Dim DbEx As New RIAAException(ex)
			MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		Finally
			NotWorking()
		End Try

	End Sub

	Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
		Try
			Working()
			If _oCodes.IsDirty = True Then

				Dim bIsCopy As Boolean = False
				Dim bIsEverNew As Boolean = False
				Dim oCode As ACode = _oVariousCodesCodesCM.Current
				' Position is zero-based, so the first code in the list (position 0) is passed as
				' 1.
				_oCodes.Save(_oVariousCodesCodesCM.Position + 1, bIsCopy, bIsEverNew)
			Else
				Me.Close()
			End If
		Catch ex As Exception
			Dim DbEx As New RIAAException(ex)
			MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		Finally
			NotWorking()
		End Try

	End Sub

	Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
		Try
			Working()
			If _oCodes.IsDirty = True Then
				_oCodes.UndoChanges()
			Else
				Me.Close()
			End If
			' Reached from both branches, so Cancel also closes the form after undoing changes.
			Me.Close()
		Catch ex As Exception
			Dim DbEx As New RIAAException(ex)
			MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		Finally
			NotWorking()
		End Try

	End Sub

	Private Sub BindTheFields()

		Call BindField(chkIsDirty, "Checked", _oCodes, "IsDirty")
		Call BindField(txtCodeDescription, "Text", _oCodes.Codes, "CodeDescription")
		Call BindField(txtCodeSequence, "Text", _oCodes.Codes, "ListOrder")

	End Sub

	Protected Sub UnBindTheField(ByVal control As System.Windows.Forms.Control, ByVal propertyName As String)
		Dim i As Integer
		Dim binding As Windows.Forms.Binding
		' Walks backwards so that removing a binding doesn't shift the ones not yet checked. With
		' three bindings, removing index 2 leaves indexes 0 and 1 in place.
		For i = control.DataBindings.Count - 1 To 0 Step -1
			binding = control.DataBindings.Item(i)
			If binding.PropertyName = propertyName Then
				control.DataBindings.Remove(binding)
			End If
		Next i
	End Sub
	Private Sub VariousCodesFrm_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

		UnBindTheField(Me.chkIsDirty, "Checked")

	End Sub

	Private Sub _oCodes_IsDirtyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _oCodes.IsDirtyChanged
		If _oCodes.IsDirty Then
			cmdOK.Text = "Save"
			cmdCancel.Visible = True
		Else
			cmdOK.Text = "OK"
			cmdCancel.Visible = False
		End If
	End Sub

End Class

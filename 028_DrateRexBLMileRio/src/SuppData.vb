' Opens the application's setup and maintenance screens as MDI children of a given parent form,
' reusing an open copy of a screen when one is found by name. Most Show methods scan the parent's
' MdiChildren for a child whose Name equals the form's class name, reuse it or construct a new
' one, then set MdiParent, show and focus it. Any failure inside a method is caught there and
' reported in a warning box, so nothing reaches the caller. ShowFundingSourceFrm hands the display
' to FundingSourcesV4.ShowFundingSources, and ShowEAPBudgetsFrm returns at once without opening
' anything.
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.Security
Imports Infragistics.Win.UltraWinGrid

Public Class SuppData
	''' <summary>
	''' Shows the EAP Setup form
	''' </summary>
	''' <param name="oParent">Parent form</param>
	''' <remarks></remarks>
	Public Shared Sub ShowEAPSetupFrm(ByRef oParent As Form)
        ' The constructor, Show and Focus all run inside this Try, so a failure anywhere becomes a
        ' message box and the caller cannot tell whether the form opened.
        Try
            Dim oEAPFrm As EAPSetupFrm = Nothing
            Dim nCount As Integer = 0
            ' When the parent has no open children, Length - 1 is -1, the loop body never runs,
            ' and a new form is created below.
            For nCount = 0 To oParent.MdiChildren.Length - 1
                ' Children are matched by their Name property, not their type, so if EAPSetupFrm
                ' set a different Name no match would be found and every call would open another
                ' copy.
                If oParent.MdiChildren(nCount).Name = "EAPSetupFrm" Then
                    ' DirectCast throws InvalidCastException when a child carries this Name but is
                    ' of another type, and the Catch below reports that as a warning.
                    oEAPFrm = DirectCast(oParent.MdiChildren(nCount), EAPSetupFrm)
                    ' Exit For stops at the first match, so if several children share the name
                    ' only the earliest in MdiChildren is reused.
                    Exit For
                End If
            Next

            If oEAPFrm Is Nothing Then
                ' A new instance is built only when the scan found nothing, and an existing one
                ' keeps whatever state it already has.
                oEAPFrm = New EAPSetupFrm()
            End If

            ' Assigning MdiParent makes the form a child window of the parent; a reused form came
            ' from oParent.MdiChildren, so this sets the parent it already had.
            oEAPFrm.MdiParent = oParent
            oEAPFrm.Show()
            ' Show on an already visible form changes nothing, so Focus is what brings a reused
            ' form forward.
            oEAPFrm.Focus()
        Catch ex As Exception
            ' DefaultDesktopOnly shows the box on the default desktop without the parent as owner,
            ' and the exception is not rethrown.
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub
	''' <summary>
	''' Shows the Funding Source form
	''' </summary>
	''' <param name="oParent">Parent form</param>
	''' <remarks></remarks>
    Public Shared Sub ShowFundingSourceFrm(ByRef oParent As Form)
        ' Unlike the other methods, this variable is declared outside the Try, and this method
        ' never calls Show on the instance it finds or creates.
        Dim oFundingSourcesFrm As FundingSourcesFrm = Nothing
            Try
                Dim nCount As Integer = 0

                For nCount = 0 To oParent.MdiChildren.Length - 1
                    If oParent.MdiChildren(nCount).Name = "FundingSourcesFrm" Then
                        oFundingSourcesFrm = DirectCast(oParent.MdiChildren(nCount), FundingSourcesFrm)
                        Exit For
                    End If
                Next

                If oFundingSourcesFrm Is Nothing Then
                    oFundingSourcesFrm = New FundingSourcesFrm()
                End If

                ' The found or new FundingSourcesFrm is attached to the parent, but what appears
                ' comes from FundingSourcesV4.ShowFundingSources, which receives only the parent
                ' form.
                oFundingSourcesFrm.MdiParent = oParent
                FundingSourcesV4.ShowFundingSources(oParent)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            End Try
    End Sub

    Public Shared Sub ShowEAPBudgetsFrm(ByRef oParent As Form)
        ' Callers get no form and no message, and oParent is ignored.
        Return ' Now obsolete
    End Sub
    Public Shared Sub ShowCountyBudgetsFrm(ByRef oParent As Form)
        Try
            Dim oBudgetsFrm As CountyBudgetsFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "CountyBudgetsFrm" Then
                    oBudgetsFrm = DirectCast(oParent.MdiChildren(nCount), CountyBudgetsFrm)
                    Exit For
                End If
            Next

            If oBudgetsFrm Is Nothing Then
                ' The two -1 arguments are used only when no open CountyBudgetsFrm was found, and
                ' a reused form keeps the values it was built with.
                oBudgetsFrm = New CountyBudgetsFrm(-1, -1)
            End If

            oBudgetsFrm.MdiParent = oParent
            oBudgetsFrm.Show()
            oBudgetsFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the Matrix Setup form
    ''' </summary>
    ''' <param name="oParent">Parent form</param>
    ''' <remarks></remarks>
    Public Shared Sub ShowMatrixSetupFrm(ByRef oParent As Form)
        Try
            Dim oMatrixFrm As MatrixSetupFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "MatrixSetupFrm" Then
                    oMatrixFrm = DirectCast(oParent.MdiChildren(nCount), MatrixSetupFrm)
                    Exit For
                End If
            Next

            If oMatrixFrm Is Nothing Then
                ' The parentheses are optional in Visual Basic, so this is the same parameterless
                ' constructor call as New MatrixSetupFrm().
                oMatrixFrm = New MatrixSetupFrm
            End If

            oMatrixFrm.MdiParent = oParent
            oMatrixFrm.Show()
            oMatrixFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the Fuel Matrix Setup form
    ''' </summary>
    ''' <param name="oParent">Parent form</param>
    ''' <remarks></remarks>
    Public Shared Sub ShowFuelMatrixSetupFrm(ByRef oParent As Form)
        Try
            Dim oMatrixFrm As FuelMatrixSetupFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                ' String = here follows the file's Option Compare setting, binary by default, so a
                ' child named "fuelmatrixsetupfrm" would not match and a second form would open.
                If oParent.MdiChildren(nCount).Name = "FuelMatrixSetupFrm" Then
                    oMatrixFrm = DirectCast(oParent.MdiChildren(nCount), FuelMatrixSetupFrm)
                    Exit For
                End If
            Next

            If oMatrixFrm Is Nothing Then
                oMatrixFrm = New FuelMatrixSetupFrm
            End If

            oMatrixFrm.MdiParent = oParent
            oMatrixFrm.Show()
            oMatrixFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub
	''' <summary>
	''' Shows the Poverty Guidelines form
	''' </summary>
	''' <param name="oParent">Parent form</param>
	''' <remarks></remarks>
    Public Shared Sub ShowPovertyGuidelinesFrm(ByRef oParent As Form)
        Try
            Dim oPGFrm As PovertyGuidelinesFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                ' A second call while PovertyGuidelinesFrm is open reuses that instance rather
                ' than constructing another.
                If oParent.MdiChildren(nCount).Name = "PovertyGuidelinesFrm" Then
                    oPGFrm = DirectCast(oParent.MdiChildren(nCount), PovertyGuidelinesFrm)
                    Exit For
                End If
            Next

            If oPGFrm Is Nothing Then
                oPGFrm = New PovertyGuidelinesFrm()
            End If

            oPGFrm.MdiParent = oParent
            oPGFrm.Show()
            oPGFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub
	''' <summary>
	''' Shows the Various Codes form
	''' </summary>
	''' <param name="oParent">Parent form</param>
	''' <remarks></remarks>
    Public Shared Sub ShowVariousCodesFrm(ByRef oParent As Form)
        Try
            Dim oVariousCodesFrm As VariousCodesFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "VariousCodesFrm" Then
                    oVariousCodesFrm = DirectCast(oParent.MdiChildren(nCount), VariousCodesFrm)
                    Exit For
                End If
            Next

            If oVariousCodesFrm Is Nothing Then
                oVariousCodesFrm = New VariousCodesFrm()
            End If

            oVariousCodesFrm.MdiParent = oParent
            oVariousCodesFrm.Show()
            oVariousCodesFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub
	''' <summary>
	''' Shows the ClaimType Setup form
	''' </summary>
	''' <param name="oParent">Parent form</param>
	''' <remarks></remarks>
    Public Shared Sub ShowClaimTypeSetupFrm(ByRef oParent As Form)
        Try
            Dim oClaimTypeSetupFrm As ClaimTypeSetupFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "ClaimTypeSetupFrm" Then
                    oClaimTypeSetupFrm = DirectCast(oParent.MdiChildren(nCount), ClaimTypeSetupFrm)
                    Exit For
                End If
            Next

            If oClaimTypeSetupFrm Is Nothing Then
                oClaimTypeSetupFrm = New ClaimTypeSetupFrm()
            End If

            oClaimTypeSetupFrm.MdiParent = oParent
            oClaimTypeSetupFrm.Show()
            oClaimTypeSetupFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub
	''' <summary>
	''' Shows the Actions setup form
	''' </summary>
	''' <param name="oParent">Parent form</param>
	''' <remarks></remarks>
    Public Shared Sub ShowActionsSetupFrm(ByRef oParent As Form)
        Try
            Dim oActionsSetupFrm As ActionsSetupFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                ' A closed ActionsSetupFrm is no longer among MdiChildren, so the next call
                ' constructs a fresh one.
                If oParent.MdiChildren(nCount).Name = "ActionsSetupFrm" Then
                    oActionsSetupFrm = DirectCast(oParent.MdiChildren(nCount), ActionsSetupFrm)
                    Exit For
                End If
            Next

            If oActionsSetupFrm Is Nothing Then
                oActionsSetupFrm = New ActionsSetupFrm()
            End If

            oActionsSetupFrm.MdiParent = oParent
            oActionsSetupFrm.Show()
            oActionsSetupFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub
	''' <summary>
	''' Shows the Remote Loc Setup from
	''' </summary>
	''' <param name="oParent">Parent form</param>
	''' <remarks></remarks>
    Public Shared Sub ShowRemoteLocSetupFrm(ByRef oParent As Form)
        Try
            Dim oRemoteLocSetupFrm As RemoteLocSetupFrm = Nothing
            Dim nCount As Integer = 0
            For nCount = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "RemoteLocSetupFrm" Then
                    oRemoteLocSetupFrm = DirectCast(oParent.MdiChildren(nCount), RemoteLocSetupFrm)
                    Exit For
                End If
            Next

            If oRemoteLocSetupFrm Is Nothing Then
                oRemoteLocSetupFrm = New RemoteLocSetupFrm()
            End If

            oRemoteLocSetupFrm.MdiParent = oParent
            oRemoteLocSetupFrm.Show()
            oRemoteLocSetupFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub
    Public Shared Sub ShowApplicationExceptionsFrm(ByRef oParent As Form)
        Try
            Dim oApplicationExceptionsFrm As ApplicationExceptionsFrm

            oApplicationExceptionsFrm = Nothing
            ' The loop variable is declared in the For statement here, so it exists only inside
            ' the loop; the lookup otherwise works as in the earlier methods.
            For nCount As Integer = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "ApplicationExceptionsFrm" Then
                    oApplicationExceptionsFrm = DirectCast(oParent.MdiChildren(nCount), ApplicationExceptionsFrm)
                    Exit For
                End If
            Next

            If oApplicationExceptionsFrm Is Nothing Then
                oApplicationExceptionsFrm = New ApplicationExceptionsFrm()
            End If

            oApplicationExceptionsFrm.MdiParent = oParent
            oApplicationExceptionsFrm.Show()
            oApplicationExceptionsFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    Public Shared Sub ShowIneligibleClientsFrm(ByRef oParent As Form)
        Try
            Dim oIneligibleClientsFrm As IneligibleClientsFrm

            oIneligibleClientsFrm = Nothing
            For nCount As Integer = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "IneligibleClientsFrm" Then
                    oIneligibleClientsFrm = DirectCast(oParent.MdiChildren(nCount), IneligibleClientsFrm)
                    Exit For
                End If
            Next

            If oIneligibleClientsFrm Is Nothing Then
                oIneligibleClientsFrm = New IneligibleClientsFrm()
            End If

            oIneligibleClientsFrm.MdiParent = oParent
            oIneligibleClientsFrm.Show()
            oIneligibleClientsFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    Public Shared Sub ShowLineItemMgmtFrm(ByRef oParent As Form)
        Try
            Dim oLineItemMgmtFrm As LineItemMgmtFrm

            oLineItemMgmtFrm = Nothing
            For nCount As Integer = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nCount).Name = "LineItemMgmtFrm" Then
                    oLineItemMgmtFrm = DirectCast(oParent.MdiChildren(nCount), LineItemMgmtFrm)
                    Exit For
                End If
            Next

            If oLineItemMgmtFrm Is Nothing Then
                oLineItemMgmtFrm = New LineItemMgmtFrm()
            End If

            oLineItemMgmtFrm.MdiParent = oParent
            oLineItemMgmtFrm.Show()
            oLineItemMgmtFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the Add/Maintain Users form
    ''' </summary>
    ''' <param name="oParent">Parent form</param>
    Public Shared Sub ShowMaintainUsersFrm(ByRef oParent As Form)
        Try
            Dim oMaintainUsersFrm As MaintainUsersFrm = Nothing
            For nCount As Integer = 0 To oParent.MdiChildren.Length - 1
                ' With MaintainUsersFrm already open, each call returns the same window, and its
                ' current contents remain as they were.
                If oParent.MdiChildren(nCount).Name = "MaintainUsersFrm" Then
                    oMaintainUsersFrm = DirectCast(oParent.MdiChildren(nCount), MaintainUsersFrm)
                    Exit For
                End If
            Next

            If oMaintainUsersFrm Is Nothing Then
                oMaintainUsersFrm = New MaintainUsersFrm()
            End If

            oMaintainUsersFrm.MdiParent = oParent
            oMaintainUsersFrm.Show()
            oMaintainUsersFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the Current Budget Utilization form for the given program year
    ''' </summary>
    ''' <param name="oParent">Parent form</param>
    ''' <param name="nProgramYear">Program year shown</param>
    Public Shared Sub ShowCurrentBudgetUtilizationFrm(ByRef oParent As Form, ByVal nProgramYear As Integer)
        Try
            Dim oCBUFrm As CurrentBudgetUtilizationFrm = Nothing
            For nCount As Integer = 0 To oParent.MdiChildren.Length - 1
                ' Only the form's Name is checked, not the program year the open form was built
                ' for.
                If oParent.MdiChildren(nCount).Name = "CurrentBudgetUtilizationFrm" Then
                    oCBUFrm = DirectCast(oParent.MdiChildren(nCount), CurrentBudgetUtilizationFrm)
                    Exit For
                End If
            Next

            If oCBUFrm Is Nothing Then
                ' nProgramYear reaches the form only here, so if the form was opened for year A
                ' and this is called with year B, the existing form for year A is brought forward
                ' unchanged.
                oCBUFrm = New CurrentBudgetUtilizationFrm(nProgramYear)
            End If

            oCBUFrm.MdiParent = oParent
            oCBUFrm.Show()
            oCBUFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub
End Class

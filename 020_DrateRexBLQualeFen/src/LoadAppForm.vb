' Opens single-instance MDI child forms inside a parent form: each shared method searches the
' parent's open children by name, reuses a match or builds a new form, then attaches, shows and
' focuses it. Option Strict Off lets each matched child, typed as Form, be assigned to its
' specific form variable without an explicit cast. Any exception is shown to the user instead of
' being passed to the caller.
Option Strict Off
Public Class LoadAppForm
    ''' <summary>
    ''' Backing field for iProgramTypePass, kept per instance; the shared methods below cannot read
    ''' it.
    ''' </summary>
    Private ProgramTypePass As Integer

    Public Property iProgramTypePass() As Integer
        Get
            Return ProgramTypePass
        End Get
        Set(ByVal value As Integer)
            ProgramTypePass = value
        End Set
    End Property

    Public Shared Sub ShowAddNewAppFrm(ByRef oParent As Form, ByVal iProgramType As Integer)
        Try

            Dim oAddNewAppFrm As AddNewAppFrm = Nothing
            Dim index As Integer = 0
            ' With no open children this is -1, so the loop body never runs; with three children
            ' it visits indexes 0 to 2.
            Dim formCount As Integer = oParent.MdiChildren.Length - 1
            For index = 0 To formCount
                If (oParent.MdiChildren(index).Name = "AddNewAppFrm") Then
                    oAddNewAppFrm = oParent.MdiChildren(index)
                    Exit For
                End If
            Next
            ' An existing child is reused unchanged, so iProgramType only reaches a newly created
            ' form.
            If oAddNewAppFrm Is Nothing Then
                oAddNewAppFrm = New AddNewAppFrm(iProgramType)
            End If
            ' Setting MdiParent again on a reused child keeps it inside this parent before it is
            ' shown.
            oAddNewAppFrm.MdiParent = oParent
            oAddNewAppFrm.Show()
            oAddNewAppFrm.Focus()
        Catch ex As Exception
            ' The caller gets no signal that opening failed.
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub


    ''' <summary>
    ''' bIsHistorical only affects a newly created search form, as the reuse check runs first.
    ''' </summary>
    Public Shared Sub ShowSearchFrm(ByRef oParent As Form, Optional ByVal bIsHistorical As Boolean = False)
        Try

            Dim oApplicantSearchFrm As ApplicantSearchFrm = Nothing
            Dim index As Integer = 0
            Dim formCount As Integer = oParent.MdiChildren.Length - 1
            For index = 0 To formCount
                If (oParent.MdiChildren(index).Name = "ApplicantSearchFrm") Then
                    oApplicantSearchFrm = oParent.MdiChildren(index)
                    Exit For
                End If
            Next
            If oApplicantSearchFrm Is Nothing Then
                oApplicantSearchFrm = New ApplicantSearchFrm(bIsHistorical)
            End If
            oApplicantSearchFrm.MdiParent = oParent
            oApplicantSearchFrm.Show()
            oApplicantSearchFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

    Public Shared Sub ShowApplicationFrm(ByRef oParent As Form, ByVal oProgramType As Integer, Optional ByVal nApplicationKey As Integer = 0)
        Try
            Dim oApplicationFrm As Applicationfrm = Nothing
            Dim index As Integer = 0
            Dim formCount As Integer = oParent.MdiChildren.Length - 1
            For index = 0 To formCount
                If (oParent.MdiChildren(index).Name = "Applicationfrm") Then
                    oApplicationFrm = oParent.MdiChildren(index)
                    Exit For
                End If
            Next
            ' nApplicationKey, defaulting to 0, is passed only when no application form is already
            ' open.
            If oApplicationFrm Is Nothing Then
                oApplicationFrm = New Applicationfrm(nApplicationKey, True)
            End If
            oApplicationFrm.MdiParent = oParent
            oApplicationFrm.Show()
            oApplicationFrm.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

End Class

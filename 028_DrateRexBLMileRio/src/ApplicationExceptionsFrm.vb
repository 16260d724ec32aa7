' Shows the application exceptions returned by the service proxy in a grid and lets the user add a
' new one. On load, LoadData fetches the exception table and binds the agency combo, sorted by
' name, and DataBind puts the table on the grid. Clicking Add takes the user and agency keys from
' the current identity, makes a code not found in the loaded table, saves through the proxy and
' reloads. The Add button is enabled only while both text boxes hold text.
Option Strict On
Imports DrateRex.BL.WelleFen
Imports System.Net.Mail
Imports DrateRex.BL.CymeNia

Public Class ApplicationExceptionsFrm

    ''' <summary>
    ''' LoadData fills this table; GenerateExceptionCode checks new codes against it, so it must be
    ''' loaded before Add is clicked.
    ''' </summary>
    Dim ExceptionsDT As DataTable

#Region "Events"
    Private Sub ApplicationExceptionsFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadData()
        DataBind()
    End Sub
#End Region

#Region "Private Functions"

    ''' <summary>
    ''' Each call fetches the full exception list again and rebinds the agency combo.
    ''' </summary>
    Private Sub LoadData()
        ExceptionsDT = RIAAWServiceProxy.GetApplicationExceptions
        Dim oAgency As BL.AlleRix.Agency = New BL.AlleRix.Agency()
        Dim dv As DataView

        'Sort agency in alpha order.
        oAgency.LoadExisting(False)
        dv = New DataView(oAgency.ObjectData)
        dv.Sort = "AgencyName"

        Me.cboAgency.DataSource = dv
        Me.cboAgency.DisplayMember = "AgencyName"
        Me.cboAgency.ValueMember = "AgencyKey"


    End Sub

    Private Sub DataBind()
        grdExceptions.DataSource = ExceptionsDT
    End Sub

#End Region

    Private Sub AddBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddBtn.Click

        Dim appID As Integer
        Dim exceptionCode As String
        Dim userKey As Integer
        Dim agencyKey As Integer
        Dim exceptionReason As String

        Dim oIdentity As BL.Security.RIAAIdentity

        ' Throws if the current identity is not a RIAAIdentity.
        oIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, BL.Security.RIAAIdentity)

        ' The application text must convert to Integer, or nothing is added.
        If Not Integer.TryParse(Me.ApplicationNumberTxt.Text, appID) Then
            Return
        End If
        userKey = oIdentity.UserKey
        agencyKey = oIdentity.ActAsAgencyKey
        exceptionReason = ReasonTxt.Text

        exceptionCode = GenerateExceptionCode()

        RIAAWServiceProxy.SaveApplicationException(appID, exceptionCode, userKey, agencyKey, exceptionReason)

        ' The reload lets the grid show the saved row and later codes be checked against it.
        LoadData()
        DataBind()

    End Sub

    ''' <summary>
    ''' Each outer pass appends eight characters from the 36-symbol key, since the upper bound of
    ''' rand.Next is exclusive, and it repeats while the code matches an ExceptionCode already in
    ''' the table.
    ''' </summary>
    Private Function GenerateExceptionCode() As String
        Dim rand As New Random
        Dim key As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ1234567890"
        Dim exceptionCode As String = String.Empty
        Dim row As Integer = 0

        Do
            row = 0
            Do
                exceptionCode += key.Substring(rand.Next(0, key.Length), 1)
                row += 1
            Loop While row <= 7

        Loop While ExceptionsDT.Select("ExceptionCode = '" & exceptionCode & "'").Length <> 0

        Return exceptionCode

    End Function

    ''' <summary>
    ''' Runs after either box is validated, so the button state updates when focus leaves a box.
    ''' </summary>
    Private Sub DataChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ApplicationNumberTxt.Validated, ReasonTxt.Validated
        If Me.ReasonTxt.Text = "" OrElse Me.ApplicationNumberTxt.Text = "" Then
            AddBtn.Enabled = False
        Else
            Me.AddBtn.Enabled = True
        End If
    End Sub

End Class

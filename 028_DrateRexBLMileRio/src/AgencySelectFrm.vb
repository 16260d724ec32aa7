Imports DrateRex.BL.WelleFen

''' <summary>
''' Lets the user pick agencies; callers read Canceled and AgencyKeys after the form closes.
''' </summary>
Public Class AgencySelectFrm

    Private _sAgencyKeys As String
    Private _bCanceled As Boolean = True

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "Public Properties"
    Public ReadOnly Property AgencyKeys() As String
        Get
            Return _sAgencyKeys
        End Get
    End Property

    Public ReadOnly Property Canceled As Boolean
        Get
            Return _bCanceled
        End Get
    End Property

#End Region

#Region "Events"

    'LOAD THE FORM
    Private Sub AgencySelectFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oAgency As BL.AlleRix.Agency = New BL.AlleRix.Agency()
        Dim dv As DataView
        Dim i As Integer = 0

        'Sort agency in alpha order.
        oAgency.LoadExisting(False)
        dv = New DataView(oAgency.ObjectData)
        ' Sorted before binding so the list shows agencies in name order.
        dv.Sort = "AgencyName"

        'DATA BIND THE LIST BOX
        With Me.lstAgency
            .DataSource = dv
            .DisplayMember = "AgencyName"
            .ValueMember = "AgencyKey"
        End With

        'check all items in the list as default.
        For i = 0 To Me.lstAgency.Items.Count - 1
            ' Runs after binding so that every bound agency starts checked.
            Me.lstAgency.SetItemChecked(i, True)
        Next

    End Sub

    'OK BUTTON CLICKED
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim oRow As Object

        'GET CHECKED AGENCIES FROM THE LIST BOX
        For Each oRow In Me.lstAgency.CheckedItems
            ' Builds comma-separated keys from the first column of each checked row, e.g.
            ' "3,7,12".
            _sAgencyKeys += oRow.Row.Item(0).ToString() & ","
        Next
        ' Drops the trailing comma. If nothing is checked, AgencyKeys stays Nothing.
        If _sAgencyKeys <> "" Then _sAgencyKeys = _sAgencyKeys.Remove(_sAgencyKeys.Length - 1, 1)

        'USER DID NOT CANCEL
        _bCanceled = False

        'CLOSE THE FORM
        Me.Close()

    End Sub

    'CANCEL BUTTON CLICKED
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        'USER DID CANCEL
        _bCanceled = True

        'Close the form
        Me.Close()

    End Sub

#End Region


End Class

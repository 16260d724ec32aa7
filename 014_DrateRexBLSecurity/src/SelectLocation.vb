Imports Infragistics.Win
Imports System.ComponentModel

''' <summary>
''' Location picker. The caller sets AgencyLocationsData and DefaultLocationKey before showing the
''' form. After the form closes, the caller reads SelectedAgencyLocationKey.
''' </summary>
Public Class SelectLocation

    Private _sHelpFile As String = ""
    Private _sHelpKeyword As String = "Starting RIAA.htm"

    Public Property HelpKeyword() As String
        Get
            Return _sHelpKeyword
        End Get
        Set(ByVal Value As String)
            _sHelpKeyword = Value
        End Set
    End Property

    Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Must be set before the form loads; if it is Nothing, Load closes the form at once.
    ''' </summary>
    Private _oAgencyLocationsData As DataSet
    Public WriteOnly Property AgencyLocationsData() As DataSet
        Set(ByVal oAgencyLocationsData As DataSet)
            _oAgencyLocationsData = oAgencyLocationsData
        End Set
    End Property

    Private _nDefaultLocationKey As Integer
    Public WriteOnly Property DefaultLocationKey() As Integer
        Set(ByVal nDefaultLocationKey As Integer)
            _nDefaultLocationKey = nDefaultLocationKey
        End Set
    End Property

    ''' <summary>
    ''' Remains 0 unless OK is pressed with an item selected.
    ''' </summary>
    Private _nSelectedAgencyLocationKey As Integer
    Public ReadOnly Property SelectedAgencyLocationKey() As Integer
        Get
            Return _nSelectedAgencyLocationKey
        End Get
    End Property

    Private Sub SelectLocation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oLVI As ListViewItem

        If TypeOf System.Threading.Thread.CurrentPrincipal.Identity Is RIAAIdentity Then
            Dim oIdentity As RIAAIdentity = System.Threading.Thread.CurrentPrincipal.Identity
            _sHelpFile = Normetra.Utils.FileSystem.ApplicationPath & oIdentity("helpfilename")
        End If
        ' With no data the form closes straight away, and SelectedAgencyLocationKey is left at 0.
        If _oAgencyLocationsData Is Nothing Then
            Me.Close()
            Exit Sub
        End If

        ' bind the list view.
        BindAgencyLocationLV()

        ' select the default location
        For Each oLVI In Me.lvAgencyLocations.Items
            ' The item text holds the key and is compared as an integer; every matching item is
            ' selected.
            If CInt(oLVI.Text) = _nDefaultLocationKey Then
                oLVI.Selected = True
            End If
        Next

    End Sub

    Private Sub BindAgencyLocationLV()
        ' The sort and filter are applied to the table's shared DefaultView, so they remain for
        ' other code using that view.
        Dim oDV As DataView = _oAgencyLocationsData.Tables(0).DefaultView
        Dim oColumnHeader As Windows.Forms.ColumnHeader 'this is a class.
        Dim oLVI As ListViewItem
        Dim oDRV As DataRowView

        ' Only rows with IsActive true are listed, ordered by description.
        oDV.Sort = "LocationDesc"
        oDV.RowFilter = "IsActive = true"
        ' Clear removes both columns and items, so repeated binding does not duplicate headers.
        lvAgencyLocations.Clear()

        oColumnHeader = New ColumnHeader
        oColumnHeader.Text = "AgencyLocationKey"
        ' A zero width hides the key column while the key remains the item text that Load and OK
        ' read back.
        oColumnHeader.Width = 0
        lvAgencyLocations.Columns.Add(oColumnHeader)

        oColumnHeader = New ColumnHeader
        oColumnHeader.Text = "Location Description"
        oColumnHeader.Width = 260
        lvAgencyLocations.Columns.Add(oColumnHeader)

        lvAgencyLocations.Items.Clear()
        For Each oDRV In oDV
            ' The key becomes the item text and the description becomes its single subitem.
            oLVI = New ListViewItem(CType(oDRV.Row.Item("AgencyLocationKey"), String))
            oLVI.SubItems.Add(CType(oDRV.Row.Item("LocationDesc"), String))
            lvAgencyLocations.Items.Add(oLVI)
        Next

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If lvAgencyLocations.SelectedItems.Count > 0 Then
            ' Only the first selected item is used; its text is parsed back into the location key.
            _nSelectedAgencyLocationKey = CInt(Me.lvAgencyLocations.Items(lvAgencyLocations.SelectedIndices.Item(0)).Text)
            Me.Close()
        Else
            ' Without a selection the dialog stays open, so the user cannot leave through OK
            ' without choosing.
            MessageBox.Show("You must select a location to continue.", "RIAA", MessageBoxButtons.OK, _
                                    MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End If
    End Sub

    Private Sub SelectLocation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.F1 Then
            Help.ShowHelp(Me, _sHelpFile, _sHelpKeyword)
        End If
    End Sub

End Class

' Shows a form for previewing a vendor list or vendor label report, depending on the form type
' passed to the constructor. The constructor creates the VendorReports object for that type and
' picks the help topic. On load, the combo box is filled from that object and the form's controls
' and title are bound to its properties, so the object holds the user's choices when Preview
' prints the report. Errors during load or preview are shown in a message box instead of being
' thrown.
Imports DrateRex.BL.RIAAReportLogic.VendorReports.VendorFrmType

Public Class VendorLstAndLbl
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

#Region "Private Variables"

    Private oVendor As DrateRex.BL.RIAAReportLogic.VendorReports

#End Region

#Region " Contructor "

    Public Sub New(ByVal nVendorFrmType As DrateRex.BL.RIAAReportLogic.VendorReports.VendorFrmType)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Created here, before Load runs, because the Load handler fills and binds controls
        ' against this object.
        oVendor = New DrateRex.BL.RIAAReportLogic.VendorReports(nVendorFrmType)

        'Help
        Select Case nVendorFrmType
            ' Only these two types set a help keyword; any other value leaves the base form's
            ' keyword as it is.
            Case VendorList
                Me.HelpKeyword = "Client Reports.htm"
            Case VendorLabel
                Me.HelpKeyword = "Labels.htm"
        End Select
    End Sub

#End Region

#Region " Private Functions and Subs "
    'Form Load Event
    Private Sub VendorLstAndLbl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The combo is filled before it is bound, so its bound value is matched against a
            ' loaded list.
            oVendor.LoadVendorTypesComboBox(cboVendorType)

            'Binding
            BindField(cboVendorType, "selectedvalue", oVendor, "VendorType")
            BindField(uosOrder, "value", oVendor, "SortOrder")
            BindField(uosVendorType, "value", oVendor, "ReportCriteria")
            ' The window title comes from the report object's FormHeader.
            BindField(Me, "text", oVendor, "FormHeader")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", _
                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation, _
                            MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub
    Private Sub cmdPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPreview.Click
        Try
            Working()
            ' The report uses the values held in oVendor through the bindings above.
            oVendor.PrintReport(Me.ParentForm)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "RIAA", _
                                       MessageBoxButtons.OK, MessageBoxIcon.Exclamation, _
                                       MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
        Finally
            ' This runs in Finally so that the busy state started by Working is cleared even when
            ' printing throws.
            NotWorking()
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
#End Region

End Class

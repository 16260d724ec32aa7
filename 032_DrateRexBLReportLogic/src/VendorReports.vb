Imports System.Windows.Forms

''' <summary>
''' Vendor lists and vendor mailing labels. The form type given to the constructor picks which;
''' the labels of a transmittal or moratorium batch are printed for that batch's vendors.
''' </summary>
Public Class VendorReports
    Inherits ReportsBase

    Public Enum VendorFrmType
        VendorList
        VendorLabel
    End Enum

    Private _nFrmType As VendorFrmType
    Private _nVendorType As Integer = -1
    Private _nSortOrder As Integer
    Private _nReportCriteria As Integer

    Public Sub New(ByVal nFrmType As VendorFrmType)
        MyBase.New()
        _nFrmType = nFrmType
    End Sub

#Region " Properties "

    ''' <summary>
    ''' The vendor type code key; -1 for every type.
    ''' </summary>
    Public Property VendorType() As Integer
        Get
            Return _nVendorType
        End Get
        Set(ByVal Value As Integer)
            _nVendorType = Value
        End Set
    End Property

    ''' <summary>
    ''' 0 orders the vendors by name, 1 by vendor code.
    ''' </summary>
    Public Property SortOrder() As Integer
        Get
            Return _nSortOrder
        End Get
        Set(ByVal Value As Integer)
            _nSortOrder = Value
        End Set
    End Property

    ''' <summary>
    ''' The fuel the vendors supply: 0 all, 1 electric, 2 heating fuel, 3 bulk fuel.
    ''' </summary>
    Public Property ReportCriteria() As Integer
        Get
            Return _nReportCriteria
        End Get
        Set(ByVal Value As Integer)
            _nReportCriteria = Value
        End Set
    End Property

    Public ReadOnly Property FormHeader() As String
        Get
            If _nFrmType = VendorFrmType.VendorList Then Return "Vendor Lists"
            Return "Vendor Labels"
        End Get
    End Property

#End Region

    Public Sub LoadVendorTypesComboBox(ByRef oCombo As ComboBox)
        Dim oCodes As New DrateRex.BL.QualeDor.Codes(DrateRex.BL.QualeDor.Codes.CodeCategories.EAPVendorTypes)

        oCombo.DataSource = oCodes.ObjectData()
        oCombo.DisplayMember = "CodeDescription"
        oCombo.ValueMember = "CodeKey"
    End Sub

    ''' <summary>
    ''' nBatchNumber 0 reports the agency's vendors by the criteria above; a batch number reports
    ''' the vendors of that transmittal batch, or of that moratorium batch when bMoratorium.
    ''' </summary>
    Public Sub PrintReport(ByRef oParent As Form, Optional ByVal nBatchNumber As Integer = 0, Optional ByVal bMoratorium As Boolean = False)
        Dim bGetList As Boolean = (_nFrmType = VendorFrmType.VendorList)
        Dim sSortOrder As String = IIf(_nSortOrder = 1, "VendorCode", "Name")
        Dim oReport As PlainReport = IIf(bGetList, New rptVendorList, New rptVendorLabels)

        If bMoratorium Then
            ShowReport(oParent, oReport, _
                       Function() DeCompressDataTable(RIAAReportProxy.getMoratoriumVendorList(bGetList, sSortOrder, nBatchNumber)), _
                       "Moratorium Batch " & nBatchNumber)
        Else
            ShowReport(oParent, oReport, _
                       Function() DeCompressDataTable(RIAAReportProxy.getVendorList(bGetList, _nVendorType, _nReportCriteria, sSortOrder, nBatchNumber)), _
                       IIf(nBatchNumber = 0, "", "Batch " & nBatchNumber))
        End If
    End Sub

End Class

' Manages vendor records for a Windows Forms application. Vendors opens the vendor window inside
' an MDI parent, and VendorSource holds the vendor table read from a local data file, wraps its
' rows in Vendor objects, answers lookups by vendor key, binds list and combo boxes, and saves
' edits both through the service proxy and to the local file. The constructor loads vendor type
' codes and, when online, the master vendor tables. The key lookups and the vendor lists read
' oMyData and oMyDataCollection, so they return their empty defaults until LoadExisting has filled
' them.
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.EVDELINSecurity
Imports System.Data.SqlDbType
Imports DrateRex.BL.EVDELINCodes
Imports System.Collections.Generic

Public Class Vendors
#Region "Form Functions"
    ''' <summary>
    ''' Reuses an open MDI child named "VendorFrm" if there is one and creates a new form only
    ''' otherwise. Any exception is shown in a message box and is not passed to the caller.
    ''' </summary>
    Public Shared Sub ShowVendorFrm(ByRef oParent As System.Windows.Forms.Form, ByVal bViewOnly As Boolean)
        Try
            ' Check to see if mdi child already exists
            Dim oMDIChildFrm As VendorFrm = Nothing
            Dim nIdx As Integer = 0
            For nIdx = 0 To oParent.MdiChildren.Length - 1
                If oParent.MdiChildren(nIdx).Name = "VendorFrm" Then
                    oMDIChildFrm = DirectCast(oParent.MdiChildren(nIdx), VendorFrm)
                    Exit For
                End If
            Next
            ' If oMDIChildFrm is nothing then form is not open and needs to be loaded
            If oMDIChildFrm Is Nothing Then
                oMDIChildFrm = New VendorFrm
            End If
            ' If form was not open or if form was open then now show form
            oMDIChildFrm.MdiParent = oParent
            oMDIChildFrm.Show()
            oMDIChildFrm.Focus()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "EVDELIN", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation, Windows.Forms.MessageBoxDefaultButton.Button1, Windows.Forms.MessageBoxOptions.DefaultDesktopOnly)
        End Try
    End Sub

#End Region

End Class

Public Class VendorSource
    Inherits BL.WelleFen.Base
    ''' <summary>
    ''' Vendor type codes with a "-- Select a type --" prompt entry; IsSelfPayVendorByKey and
    ''' LoadVendorTypesComboBox read them.
    ''' </summary>
    Private _oCodes As New Codes(Codes.CodeCategories.EAPVendorTypes, True, "-- Select a type --", , "IsSelected")
    ''' <summary>
    ''' Both master tables are empty DataTables when offline, so MasterVendors never returns Nothing
    ''' after construction.
    ''' </summary>
    Private _MasterVendors As DataTable
    Private _MasterVendorDatePull As DataTable
#Region "Constructors"
    Public Sub New()
        MyBase.New()
        _oCodes.LoadExisting()
        If BL.CymeNia.Ping.IsOnline Then
            _MasterVendors = BL.CymeNia.RIAAWServiceProxy.GetMasterVendors
            _MasterVendorDatePull = BL.CymeNia.RIAAWServiceProxy.GetMasterVendorsDatePull(oUser.ActAsAgencyKey)
        Else
            _MasterVendors = New DataTable
            _MasterVendorDatePull = New DataTable
        End If
    End Sub

#End Region

#Region "Properties and Methods"
    Public ReadOnly Property Vendors() As Collection
        Get
            Return oMyDataCollection
        End Get
    End Property
    Public ReadOnly Property MasterVendors() As DataTable
        Get
            Return _MasterVendors
        End Get
    End Property

    ''' <summary>
    ''' Default property, so vs(42) returns the name of vendor 42. The key is an Integer, so the
    ''' filter "EAPVendorKey = 42" needs no quoting. When no row matches, or when the lookup throws
    ''' (for example before any data is loaded), the result is "".
    ''' </summary>
    Default Public ReadOnly Property VendorNameByKey(ByVal EAPVendorKey As Integer) As String
        Get
            Dim oDV As New DataView(oMyData)
            Dim sName As String = ""
            Try
                oDV.RowFilter = "EAPVendorKey = " & EAPVendorKey
                If oDV.Count > 0 Then sName = oDV(0).Row("VendorName")
            Catch ex As Exception
            Finally
                If Not oDV Is Nothing Then
                    oDV.Dispose()
                    oDV = Nothing
                End If
            End Try
            Return sName
        End Get
    End Property

    ''' <summary>
    ''' Same lookup pattern as VendorNameByKey, but it returns EAPVendorMasterKey and falls back to
    ''' 0 when there is no match or on any error.
    ''' </summary>
    Public ReadOnly Property MasterVendor(ByVal EAPVendorKEy As Integer) As Integer
        Get
            Dim oDV As New DataView(oMyData)
            Dim vendorMasterKey As Integer = 0
            Try
                oDV.RowFilter = "EAPVendorKey = " & EAPVendorKEy
                If oDV.Count > 0 Then vendorMasterKey = oDV(0).Row("EAPVendorMasterKey")
            Catch ex As Exception
            Finally
                If Not oDV Is Nothing Then
                    oDV.Dispose()
                    oDV = Nothing
                End If
            End Try
            Return vendorMasterKey
        End Get
    End Property

    Public ReadOnly Property IsElectricVendorByKey(ByVal EAPVendorKey As Integer) As Boolean
        Get
            Dim oDV As New DataView(oMyData)
            Dim bFound As Boolean = False
            Try
                oDV.RowFilter = "EAPVendorKey = " & EAPVendorKey
                ' Convert.ToBoolean throws on DBNull. The empty Catch turns that into False, so a
                ' vendor with no IsElectric value reads as not electric.
                If oDV.Count > 0 Then bFound = Convert.ToBoolean(oDV(0).Row("IsElectric"))
            Catch ex As Exception
            Finally
                If Not oDV Is Nothing Then
                    oDV.Dispose()
                    oDV = Nothing
                End If
            End Try
            Return bFound
        End Get
    End Property

    Public ReadOnly Property IsSelfPayVendorByKey(ByVal EAPVendorKey As Integer) As Boolean
        Get
            Dim oDV As New DataView(oMyData)
            Dim bFound As Boolean = False
            Try
                oDV.RowFilter = "EAPVendorKey = " & EAPVendorKey
                If oDV.Count > 0 Then
                    ' Compares the row's vendor type code key with the key of the self-pay code
                    ' from _oCodes. A missing row or a failed comparison leaves the result False.
                    If oDV(0).Row("VendorTypeCK") = _oCodes.KeyByInternalID(Codes.CommonInternalIDs.VendorTypeSelfPay) Then
                        bFound = True
                    End If
                End If
            Catch ex As Exception
            Finally
                If Not oDV Is Nothing Then
                    oDV.Dispose()
                    oDV = Nothing
                End If
            End Try
            Return bFound
        End Get
    End Property

    Public ReadOnly Property IsValidVendorByKey(ByVal EAPVendorKey As Integer) As Boolean
        Get
            Dim oDV As New DataView(oMyData)
            Dim bFound As Boolean = False
            Try
                oDV.RowFilter = "EAPVendorKey = " & EAPVendorKey
                ' A vendor counts as valid when a row with that key exists in the loaded table; no
                ' other field is checked.
                If oDV.Count > 0 Then bFound = True
            Catch ex As Exception
            Finally
                If Not oDV Is Nothing Then
                    oDV.Dispose()
                    oDV = Nothing
                End If
            End Try
            Return bFound
        End Get
    End Property

    Public ReadOnly Property AllowTaxAmountVendorByKey(ByVal EAPVendorKey As Integer) As Boolean
        Get
            Dim oDV As New DataView(oMyData)
            Dim bFound As Boolean = False
            Try
                ' Both conditions must hold, so a vendor whose AllowTaxAmount is 0 or empty gives
                ' False, just like an unknown key.
                oDV.RowFilter = "EAPVendorKey = " & EAPVendorKey & " AND AllowTaxAmount = 1"
                If oDV.Count > 0 Then bFound = True
            Catch ex As Exception
            Finally
                If Not oDV Is Nothing Then
                    oDV.Dispose()
                    oDV = Nothing
                End If
            End Try
            Return bFound
        End Get
    End Property

    Public ReadOnly Property AllVendors(AgencyKey As Integer) As List(Of Vendor)
        Get
            ' Builds a new list on each call. It keeps only the Vendor objects of the given agency
            ' that are active, sorted by name, so callers may change the list without touching the
            ' collection.
            Return New List(Of Vendor)(From v In Vendors.OfType(Of Vendor)()
                                         Where v.AgencyKey = AgencyKey AndAlso v.IsActive
                                         Order By v.VendorName
                                     )
        End Get
    End Property

    Public ReadOnly Property ElectricVendors(AgencyKey As Integer) As List(Of Vendor)
        Get
            Return New List(Of Vendor)(From v In Vendors.OfType(Of Vendor)()
                                         Where v.AgencyKey = AgencyKey AndAlso v.IsActive AndAlso v.IsElectric
                                         Order By v.VendorName
                                     )
        End Get
    End Property

    ''' <summary>
    ''' Saves row nIdx in three steps: send it to the service as a one-row DataSet, write the whole
    ''' table to the local vendors file, then mark the source clean. There is no Catch, so if the
    ''' service call throws, the file is not written and bCompleted keeps its incoming value.
    ''' </summary>
    Public Overloads Sub Save(ByVal nIdx As Integer, ByRef bCompleted As Boolean, ByRef bNewVendor As Boolean)
        Dim dsVendor As DataSet = Nothing
        Try
            Dim sSavePath As String = AppPath & oUser.ApplicationSettings("VendorsData")
            ' OrElse keeps the "= 0" comparison off DBNull. Both a null and a zero master key
            ' become 1 before the row is sent.
            If IsDBNull(oMyData.Rows(nIdx)("EAPVendorMasterKey")) OrElse oMyData.Rows(nIdx)("EAPVendorMasterKey") = 0 Then
                oMyData.Rows(nIdx)("EAPVendorMasterKey") = 1
            End If
            dsVendor = CloneRow(oMyData.Rows(nIdx))
            CymeNia.RIAAWServiceProxy.SaveVendor(dsVendor)
            MyBase.Save(oMyData, sSavePath)
            MyBase.MarkClean()
            ' A row whose first column is still 0 after saving is reported as a new vendor. For
            ' example, a row added with key 0 sets bNewVendor to True.
            If oMyData.Rows(nIdx)(0) = 0 Then bNewVendor = True
            bCompleted = True
        Finally
            If Not dsVendor Is Nothing Then
                dsVendor.Dispose()
                dsVendor = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Does work only when bLoadAllVendors is True. It reloads the table, optionally adds the
    ''' placeholder row, and rebuilds the Vendor collection from scratch, so objects from an earlier
    ''' load are no longer in Vendors.
    ''' </summary>
    Public Sub LoadExisting(Optional ByVal bLoadAllVendors As Boolean = True, Optional ByVal nVendorKey As Integer = -1, Optional ByVal nRowIdx As Integer = -1, Optional ByVal bAddSelectRow As Boolean = True, Optional ByVal bAttemptDownload As Boolean = False)
        Dim oDR As DataRow
        Try
            If bLoadAllVendors Then
                '' Load all vendors to collection
                LoadData(bAttemptDownload)
                ' Runs before the collection is built, so the placeholder row also becomes a
                ' Vendor, the first item of the 1-based collection.
                If bAddSelectRow Then AddBlankRow()
                oMyDataCollection = New Microsoft.VisualBasic.Collection
                For Each oDR In oMyData.Rows
                    oMyDataCollection.Add(New Vendor(oDR, Me))
                Next
            End If

        Finally
            oDR = Nothing
        End Try
    End Sub

    Public Sub LoadVendorListBox(ByRef lBox As ListBox)
        ' Binds the live table, so the list shows the placeholder row when AddBlankRow has
        ' inserted it.
        lBox.DataSource = oMyData
        lBox.DisplayMember = "VendorName"
        lBox.ValueMember = "EAPVendorKey"
    End Sub

    ''' <summary>
    ''' Builds a two-column table with the prompt row (ID 0) first and then one row per county from
    ''' the counties data file, and binds the combo box to it.
    ''' </summary>
    Public Sub LoadCountiesComboBox(ByRef cBOX As ComboBox)
        ' Build a new DT to store values
        Dim oDT As New DataTable
        Dim oDT2 As New DataTable
        Dim CountyIDColumn As New DataColumn("CountyID", GetType(Integer))
        Dim ValueColumn As New DataColumn("CountyName")
        Dim oDR As DataRow
        Dim oCountyDR As DataRow
        oDT.Columns.Add(ValueColumn)
        oDT.Columns.Add(CountyIDColumn)
        oDR = oDT.NewRow
        oDR("CountyName") = "-- Select a County --"
        ' For the "EvvaRex" license the prompt reads "Community" instead of "County".
        oDR("CountyName") = IIf(oUser.UserLicense.Equals("EvvaRex"), oDR("CountyName").Replace("County", "Community"), oDR("CountyName"))
        ' Integer IDs, as the CountyKey the box is bound to: Mono's list search does not convert a key.
        oDR("CountyID") = 0
        oDT.Rows.Add(oDR)
        ' Now lets load the countydata file
        Dim sCountyFile As String = AppPath & oUser.ApplicationSettings("countiesdata")
        oDT2 = GetDT(sCountyFile)
        ' Now loop through counties and add to datatable
        For Each oCountyDR In oDT2.Rows
            oDR = oDT.NewRow
            oDR("CountyName") = oCountyDR("CountyName")
            ' CountyKey is stored in the Integer column CountyID, so each key must convert to an
            ' Integer or adding the row fails.
            oDR("CountyID") = oCountyDR("CountyKey")
            oDT.Rows.Add(oDR)
        Next
        ' Bind combo box to values
        cBOX.DataSource = oDT
        cBOX.DisplayMember = "CountyName"
        cBOX.ValueMember = "CountyID"
        oDR = Nothing
        oCountyDR = Nothing
        If Not oDT2 Is Nothing Then
            oDT2.Dispose()
            oDT2 = Nothing
        End If
    End Sub

    Public Sub LoadVendorTypesComboBox(ByRef oCombo As ComboBox)
        ' Binds the vendor type code list, including its "-- Select a type --" entry, with CodeKey
        ' as the selected value.
        oCombo.DataSource = _oCodes.ObjectData(Codes.CodeCategories.EAPVendorTypes)
        oCombo.DisplayMember = "CodeDescription"
        oCombo.ValueMember = "CodeKey"
    End Sub

    ''' <summary>
    ''' Gives every column of the row a non-null default by its type: 0 for integer, byte and
    ''' decimal columns, "" for strings, False for booleans, and Date's default for DateTime.
    ''' Columns of any other type keep their current value.
    ''' </summary>
    Public Overloads Sub InitRow(ByRef oDRRef As DataRow)
        Dim oDateNull As Date = Nothing
        Dim sDefString As String = ""
        Dim nDefNum As Integer = 0
        Dim bDefault As Boolean = False
        Dim oColumn As DataColumn
        Try
            For Each oColumn In oDRRef.Table.Columns
                Select Case oColumn.DataType.FullName
                    Case "System.Int32"
                        oDRRef.Item(oColumn.ColumnName) = nDefNum
                    Case "System.Int16"
                        oDRRef.Item(oColumn.ColumnName) = nDefNum
                    Case "System.Byte"
                        oDRRef.Item(oColumn.ColumnName) = nDefNum
                    Case "System.String"
                        oDRRef.Item(oColumn.ColumnName) = sDefString
                    Case "System.Boolean"
                        oDRRef.Item(oColumn.ColumnName) = bDefault
                    Case "System.Decimal"
                        oDRRef.Item(oColumn.ColumnName) = nDefNum
                    Case "System.DateTime"
                        oDRRef.Item(oColumn.ColumnName) = oDateNull
                End Select
            Next
        Finally
            oColumn = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Runs for every MsgReceived event of oUser. Only a MSGVendorDataChanged sender marks the data
    ''' dirty.
    ''' </summary>
    Private Sub VendorDataChanged(ByRef oSender As Object, ByRef oMsg As Object) Handles oUser.MsgReceived
        ' Any other sender is ignored.
        If TypeOf oSender Is MSGVendorDataChanged Then
            MarkDirty()
        End If
    End Sub

    ''' <summary>
    ''' Downloads fresh vendor data first when asked, then always reads the local file. Being
    ''' offline during the download is ignored, so the local copy is still loaded, but other
    ''' download errors propagate. Any read failure is rethrown as BadLocalDataException.
    ''' </summary>
    Private Sub LoadData(Optional ByVal bAttemptDownload As Boolean = False)
        Dim sSource As String
        If bAttemptDownload Then
            Try
                DrateRexData.DataDownload.VendorsData(False)
            Catch ex As IsNotOnlineException
                ''Swallow the error and continue
            End Try
        End If

        sSource = AppPath & oUser.ApplicationSettings("VendorsData")
        Try
            oMyData = GetDT(sSource)
        Catch ex As Exception
            Throw New BadLocalDataException(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Makes column 0 the primary key so Rows.Find(0) works, then inserts the "-- Add A Vendor --"
    ''' row only if no row with 0 in that column exists, so repeated loads add it once. Setting the
    ''' key throws if column 0 holds duplicates or nulls.
    ''' </summary>
    Private Sub AddBlankRow()
        Dim oColumns(0) As DataColumn
        Dim oDR As DataRow
        Dim oDRFind As DataRow
        Try
            oColumns(0) = oMyData.Columns(0)
            oMyData.PrimaryKey = oColumns
            oDRFind = oMyData.Rows.Find(0)
            If oDRFind Is Nothing Then
                oDR = oMyData.NewRow
                InitRow(oDR)
                oDR("AgencyKey") = oUser.ActAsAgencyKey
                oDR("VendorName") = "-- Add A Vendor --"
                ' Inserting at index 0 puts the prompt at the top of the bound lists.
                oMyData.Rows.InsertAt(oDR, 0)
                ' Marks the placeholder as unchanged, so it does not count as an added row in the
                ' table's pending changes.
                oDR.AcceptChanges()
            Else
                oDR = oDRFind
            End If
        Finally
            oDR = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Disposes each Vendor and then the codes object. Any error there is swallowed, so
    ''' MyBase.Dispose still runs.
    ''' </summary>
    Public Overloads Sub Dispose()
        Dim oMember As Vendor
        Try
            If Not oMyDataCollection Is Nothing Then
                For Each oMember In oMyDataCollection
                    If Not oMember Is Nothing Then oMember.Dispose()
                Next
            End If
            If Not _oCodes Is Nothing Then
                _oCodes.Dispose() : _oCodes = Nothing
            End If
        Catch ex As Exception
            ' Swallow this error
        Finally
            oMember = Nothing
        End Try
        MyBase.Dispose()
    End Sub
#End Region
End Class

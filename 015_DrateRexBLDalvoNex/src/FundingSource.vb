' Keeps the funding program lookup data and its annual budgets as in-memory DataTables read from
' local files. FiscalCountyBudget wraps a single county budget row. LoadExisting must run first:
' it can refresh the programs file through the download service, reads both files, gives new rows
' negative auto-increment keys and builds the FundPrograms collection over the two tables. The
' lookup members filter a DataView by EAPFPKey, and for budgets also by ProgramYear, and return
' the first match or a default. Save splits changed and deleted rows from copies of both tables
' into two compressed data sets for SaveFiscalData, then accepts the live tables and marks the
' object clean.
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.Security
Imports DrateRex.BL.CymeNia.RIAAWServiceProxy
Imports DrateRex.BL.RIAAException
Imports DrateRex.BL.DrateRexData

''' <summary>
''' Typed wrapper over one county budget row. Each setter writes the row and marks this object
''' dirty, and each dirty-state change is reported to the user object as a county-budgets-changed
''' message.
''' </summary>
Public Class FiscalCountyBudget
    Inherits Base
    Private _oMyRow As DataRow
    Public Property AgencyKey() As Integer
        Get
            Return _oMyRow("AgencyKey")
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("AgencyKey") = Value
            MarkDirty()
        End Set
    End Property

    Public Property EAPAFPFiscalKey() As Integer
        Get
            Return _oMyRow("EAPAFPFiscalKey")
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("EAPAFPFiscalKey") = Value
            MarkDirty()
        End Set
    End Property

    Public Property EAPAFPKey() As Integer
        Get
            Return _oMyRow("EAPAFPKey")
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("EAPAFPKey") = Value
            MarkDirty()
        End Set
    End Property

    Public Property EAPFPKey() As Integer
        Get
            Return _oMyRow("EAPFPKey")
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("EAPFPKey") = Value
            MarkDirty()
        End Set
    End Property

    Public Property EAPAFPFCBKey() As Integer
        Get
            Return _oMyRow("EAPAFPFCBKey")
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("EAPAFPFCBKey") = Value
            MarkDirty()
        End Set
    End Property

    Public Property CountyKey() As Integer
        Get
            Return _oMyRow("CountyKey")
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("CountyKey") = Value
            MarkDirty()
        End Set
    End Property

    Public ReadOnly Property EndYear() As Integer
        Get
            ' Gives the year of EndDate (dteEnd) by formatting it as four digits, independent of
            ' ProgramYear.
            Return Convert.ToInt32(EndDate.ToString("yyyy"))
        End Get
    End Property

    Public ReadOnly Property ProgramYear() As Integer
        Get
            ' This has no setter, so ProgramYear cannot be changed through this object and never
            ' marks it dirty.
            Return _oMyRow("ProgramYear")
        End Get
    End Property

    Public Property TANFBudget() As Double
        Get
            Return _oMyRow("TANFBudget")
        End Get
        Set(ByVal Value As Double)
            _oMyRow("TANFBudget") = Value
            MarkDirty()
        End Set
    End Property

    Public Property NonTANFBudget() As Double
        Get
            Return _oMyRow("NonTANFBudget")
        End Get
        Set(ByVal Value As Double)
            _oMyRow("NonTANFBudget") = Value
            MarkDirty()
        End Set
    End Property

    Public Property CountyName() As String
        Get
            Return _oMyRow("CountyName")
        End Get
        Set(ByVal Value As String)
            _oMyRow("CountyName") = Value
            MarkDirty()
        End Set
    End Property

    Public Property StartDate() As Date
        Get
            Return _oMyRow("dteStart")
        End Get
        Set(ByVal Value As Date)
            _oMyRow("dteStart") = Value
            MarkDirty()
        End Set
    End Property
    Public Property EndDate() As Date
        Get
            Return _oMyRow("dteEnd")
        End Get
        Set(ByVal Value As Date)
            _oMyRow("dteEnd") = Value
            MarkDirty()
        End Set
    End Property
    Public Sub New(ByVal oRow As DataRow)
        ' The handler is attached before the row is stored. From then on, each IsDirtyChanged
        ' raised by the base sends MSGCoBudgetsDataChanged with this object as the source.
        AddHandler IsDirtyChanged, AddressOf Me.DirtyChanged
        _oMyRow = oRow
    End Sub

    Private Sub DirtyChanged(sender As Object, e As EventArgs)
        oUser.SendMessage(New MSGCoBudgetsDataChanged(), Me)
    End Sub

    Public Sub Dispose()
        _oMyRow = Nothing
        MyBase.Dispose()
    End Sub
End Class

Public Class FundingSource
    Inherits Base
    ''' <summary>
    ''' Named InternalID values of the kind KeyByInternalID accepts. The numbers are fixed and not
    ''' contiguous after 8.
    ''' </summary>
    Enum CommonInternalIDs
        Regular = 1
        Crisis = 2
        SummerFill = 3
        SummerCool = 4
        LevRegular = 5
        LevCrisis = 6
        LevSummerFill = 7
        LevSummerCool = 8
        EmergencyRegular = 267
        EmergencyCrisis = 269
    End Enum
    Private _oCalculationMethods As DataTable
    Public ReadOnly Property CalculationMethods() As DataTable
        Get
            Return _oCalculationMethods
        End Get
    End Property

    Private _oFundPrograms As FundPrograms
    Public ReadOnly Property FundPrograms() As FundPrograms
        Get
            Return _oFundPrograms
        End Get
    End Property

    ''' <summary>
    ''' This is the default property, so source(InternalID) maps an InternalID to its EAPFPKey. The
    ''' map is built on first use. An unknown InternalID, or any exception while building or reading
    ''' the map, returns -1.
    ''' </summary>
    Default Public ReadOnly Property KeyByInternalID(ByVal InternalID As Integer) As Integer
        Get
            Dim nToReturn As Integer
            Try
                If _bFastArrayLoaded = False Then
                    LoadFastSearchArray()
                End If
                nToReturn = -1
                If _oKeys.Contains(InternalID) Then
                    nToReturn = _oKeys(InternalID)
                End If

                Return nToReturn

            Catch ex As Exception
                Return -1
            End Try
        End Get
    End Property

    Private _aKeys() As Integer
    ''' <summary>
    ''' Maps InternalID to EAPFPKey, filled by LoadFastSearchArray.
    ''' </summary>
    Private _oKeys As New SortedList
    ''' <summary>
    ''' Set only after every row has been added to the map.
    ''' </summary>
    Private _bFastArrayLoaded As Boolean = False

    Public ReadOnly Property FundNameByKey(ByVal EAPFPKey As Integer) As String
        Get
            Dim oDV As New DataView(oMyData)
            Dim sReturn As String = ""

            Try
                ' The filter is built from an Integer, so it is always a plain numeric comparison.
                ' No match, or any exception, leaves the empty string.
                oDV.RowFilter = "EAPFPKey = " & EAPFPKey.ToString
                If oDV.Count > 0 Then
                    ' Only the first matching row is read.
                    sReturn = oDV(0).Row("FundName")
                End If
            Catch ex As Exception
            Finally
                If Not oDV Is Nothing Then
                    oDV.Dispose()
                    oDV = Nothing
                End If
            End Try
            Return sReturn
        End Get
    End Property

    Public ReadOnly Property FundAgencyByKey(ByVal EAPFPKey As Integer) As Integer
        Get
            Dim oDV As New DataView(oMyData)
            ' Returns -1 when no program has the key or the lookup throws.
            Dim nReturn As Integer = -1

            Try
                oDV.RowFilter = "EAPFPKey = " & EAPFPKey.ToString
                If oDV.Count > 0 Then
                    nReturn = oDV(0).Row("AgencyKey")
                End If
            Catch ex As Exception
            Finally
                If Not oDV Is Nothing Then
                    oDV.Dispose()
                    oDV = Nothing
                End If
            End Try
            Return nReturn
        End Get
    End Property

    Public ReadOnly Property IsValidFundSrcByKey(ByVal EAPFPKey As Integer) As Boolean
        Get
            Dim oDV As New DataView(oMyData)
            Dim bReturn As Boolean = False

            Try
                ' Returns True if at least one program row has the key.
                oDV.RowFilter = "EAPFPKey = " & EAPFPKey.ToString
                If oDV.Count > 0 Then
                    bReturn = True
                End If
            Catch ex As Exception
            Finally
                If Not oDV Is Nothing Then
                    oDV.Dispose()
                    oDV = Nothing
                End If
            End Try
            Return bReturn
        End Get
    End Property

    Public ReadOnly Property AllowTaxAmountByKey(ByVal EAPFPKey As Integer) As Boolean
        Get
            Dim oDV As New DataView(oMyData)
            Dim bReturn As Boolean = False

            Try
                ' A row with the key but with AllowTaxAmount null or 0 gives False.
                oDV.RowFilter = "EAPFPKey = " & EAPFPKey.ToString & " AND AllowTaxAmount = 1"
                If oDV.Count > 0 Then
                    bReturn = True
                End If
            Catch ex As Exception
            Finally
                If Not oDV Is Nothing Then
                    oDV.Dispose()
                    oDV = Nothing
                End If
            End Try
            Return bReturn
        End Get
    End Property

    Private _oDTAnnualBudgets As DataTable
    Public ReadOnly Property CompleteBudgetsTable() As DataTable
        Get
            ' Returns the live budgets table, not a copy, so edits made through it go out with the
            ' next Save.
            Return _oDTAnnualBudgets
        End Get
    End Property

    ''' <summary>
    ''' Loads both tables from disk when they are not loaded yet, then builds the InternalID to
    ''' EAPFPKey map from the programs that have an InternalID.
    ''' </summary>
    Private Sub LoadFastSearchArray()
        Dim nIndex As Integer
        Dim nLastKey As Integer
        Dim nCount As Integer
        Dim oDV As DataView = Nothing
        Try
            If oMyData Is Nothing Then LoadExisting(False)
            oDV = New DataView(oMyData)
            ' Rows without an InternalID are left out. The descending sort does not decide the map
            ' order, because SortedList orders by key on its own.
            oDV.RowFilter = "InternalID IS NOT NULL"
            oDV.Sort = "InternalID DESC"
            nLastKey = CInt(oDV.Item(0).Item("InternalID"))
            nCount = oDV.Count - 1

            For nIndex = 0 To nCount
                ' SortedList.Add throws on a repeated InternalID. KeyByInternalID turns that
                ' exception into -1, and the loaded flag stays False.
                _oKeys.Add(oDV.Item(nIndex).Item("InternalID"), oDV.Item(nIndex).Item("EAPFPKey"))
            Next
            _bFastArrayLoaded = True
        Finally
            If Not oDV Is Nothing Then
                oDV.Dispose()
                oDV = Nothing
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Each call replaces oMyData, _oDTAnnualBudgets and _oFundPrograms with newly read ones.
    ''' References handed out earlier still point at the old objects.
    ''' </summary>
    Public Sub LoadExisting(Optional ByVal bAttemptDownload As Boolean = False)

        Dim sPathToData As String
        'Get the fundprogram lookup data
        sPathToData = AppPath & oUser.ApplicationSettings("FundProgramData")

        'Actually download the data
        If bAttemptDownload = True Then
            ' Being offline is not an error here: the disk load below still runs. Other download
            ' failures propagate.
            Dim OldBytes() As Byte = Nothing
            Try
                ' The old file is held in memory and deleted before the download, so a successful
                ' download leaves only the new file. If the service reports offline, the old bytes
                ' are written back unless a new file already exists.
                If IO.File.Exists(sPathToData) = True Then
                    OldBytes = IO.File.ReadAllBytes(sPathToData)
                    IO.File.Delete(sPathToData)
                End If
                DataDownload.FundProgramsData(False)
            Catch ex As IsNotOnlineException
                If OldBytes IsNot Nothing AndAlso Not IO.File.Exists(sPathToData) Then
                    IO.File.WriteAllBytes(sPathToData, OldBytes)
                End If
            End Try
        End If
        'Load the data from disk
        Try
            ' Any failure in GetDT is replaced by BadLocalDataException, and the original
            ' exception is not kept.
            oMyData = GetDT(sPathToData, "")
        Catch ex As Exception
            Throw New BadLocalDataException
        End Try
        ' With seed and step set to -1, rows added later get keys -1, -2 and so on. AcceptChanges
        ' then marks every loaded row Unchanged, so only later edits appear in GetChanges during
        ' Save.
        oMyData.Columns("EAPFPKey").AutoIncrement = True
        oMyData.Columns("EAPFPKey").AutoIncrementSeed = -1
        oMyData.Columns("EAPFPKey").AutoIncrementStep = -1
        oMyData.AcceptChanges()

        'Get the annual budgets
        Try
            ' The budgets file name is the AFPFiscalData setting followed by ".all".
            _oDTAnnualBudgets = GetDT(AppPath & oUser.ApplicationSettings("AFPFiscalData") & ".all", "")
        Catch ex As Exception
            Throw New BadLocalDataException
        End Try
        _oDTAnnualBudgets.Columns("EAPAFPKey").AutoIncrement = True
        _oDTAnnualBudgets.Columns("EAPAFPKey").AutoIncrementSeed = -1
        _oDTAnnualBudgets.Columns("EAPAFPKey").AutoIncrementStep = -1
        _oDTAnnualBudgets.AcceptChanges()

        ' This is built last, once both tables are loaded and keyed.
        _oFundPrograms = New FundPrograms(oMyData, _oDTAnnualBudgets, Me)

    End Sub

    Public Sub Save()
        Dim oChanges As DataTable = Nothing
        Dim oChangesAnnual As DataTable = Nothing
        Dim oDeletes As DataTable = Nothing
        Dim oDeletesAnnual As DataTable = Nothing
        Dim oDS As DataSet = Nothing
        Dim oDSDeleted As DataSet = Nothing
        Dim oCompleteAnnualBudgets As DataTable = Nothing
        Dim oCompleteFundPrograms As DataTable = Nothing

        Try
            'See what has changed in our working set of data
            oCompleteFundPrograms = oMyData.Copy
            ' These are copies, so the accepting and rejecting of the sets below never touch
            ' the row states of the live tables.
            oCompleteAnnualBudgets = _oDTAnnualBudgets.Copy
            ' GetChanges with no argument returns added, modified and deleted rows, and the
            ' Deleted call isolates deletions. Either call returns Nothing when there is nothing
            ' to return. In that case an empty table is used below, so both data sets always hold
            ' two tables.
            oChanges = oCompleteFundPrograms.GetChanges
            oChangesAnnual = oCompleteAnnualBudgets.GetChanges
            oDeletes = oCompleteFundPrograms.GetChanges(DataRowState.Deleted)
            oDeletesAnnual = oCompleteAnnualBudgets.GetChanges(DataRowState.Deleted)

            If oChanges Is Nothing Then
                oChanges = New DataTable
            End If
            If oChangesAnnual Is Nothing Then
                oChangesAnnual = New DataTable
            End If
            If oDeletes Is Nothing Then
                oDeletes = New DataTable
            End If
            If oDeletesAnnual Is Nothing Then
                oDeletesAnnual = New DataTable
            End If

            ' Both sets use the same two table names, so the receiver can match tables by name.
            oChanges.TableName = "FundPrograms"
            oChangesAnnual.TableName = "AnnualBudgets"
            oDeletes.TableName = "FundPrograms"
            oDeletesAnnual.TableName = "AnnualBudgets"

            oDS = New DataSet
            oDSDeleted = New DataSet

            oDS.Tables.Add(oChanges)
            oDS.Tables.Add(oChangesAnnual)
            oDSDeleted.Tables.Add(oDeletes)
            oDSDeleted.Tables.Add(oDeletesAnnual)

            'Accept the changes in the two data versions
            oDS.AcceptChanges()
            oDSDeleted.RejectChanges()

            ' Both sets are compressed with their schema. If SaveFiscalData throws, the two
            ' AcceptChanges calls and MarkClean are skipped, so the live tables keep their pending
            ' changes and the same rows go out on the next Save.
            SaveFiscalData(CompressDataSet(oDS, XmlWriteMode.WriteSchema), CompressDataSet(oDSDeleted, XmlWriteMode.WriteSchema))
            ' The live tables are accepted once the service has the changes, so a second Save
            ' does not send them again.
            oMyData.AcceptChanges()
            _oDTAnnualBudgets.AcceptChanges()

            MarkClean()
        Finally
            ' The Finally block disposes every temporary table and data set, whether or not the
            ' save succeeded.
            If Not oChanges Is Nothing Then
                oChanges.Dispose()
                oChanges = Nothing
            End If
            If Not oChangesAnnual Is Nothing Then
                oChangesAnnual.Dispose()
                oChangesAnnual = Nothing
            End If
            If Not oDeletes Is Nothing Then
                oDeletes.Dispose()
                oDeletes = Nothing
            End If
            If Not oDeletesAnnual Is Nothing Then
                oDeletesAnnual.Dispose()
                oDeletesAnnual = Nothing
            End If
            If Not oDS Is Nothing Then
                oDS.Dispose()
                oDS = Nothing
            End If
            If Not oDSDeleted Is Nothing Then
                oDSDeleted.Dispose()
                oDSDeleted = Nothing
            End If
            If Not oCompleteFundPrograms Is Nothing Then
                oCompleteFundPrograms.Dispose()
                oCompleteFundPrograms = Nothing
            End If
            If Not oCompleteAnnualBudgets Is Nothing Then
                oCompleteAnnualBudgets.Dispose()
                oCompleteAnnualBudgets = Nothing
            End If
        End Try
    End Sub

    Public Sub MarkDirty()
        ' Exposes the base MarkDirty so that FundProgram.DataChanged can mark the source dirty.
        MyBase.MarkDirty()
    End Sub

    Public Function FundProgramMaxBenefit(ByVal nEAPFPKey As Integer, ByVal ProgramYear As Integer) As Double
        Dim oDV As New DataView(_oDTAnnualBudgets)
        Try
            ' When several budget rows match the program and year, the first one in view order is
            ' used. Returns 0.0 when no row matches.
            oDV.RowFilter = "EAPFPKey = " & nEAPFPKey.ToString & "  AND ProgramYear = " & ProgramYear.ToString
            If oDV.Count > 0 Then
                ' The value is returned from inside the Try; the Finally block still disposes the
                ' view.
                Return oDV.Item(0).Row.Item("MaxBenefitAmount")
            Else
                Return 0.0
            End If
        Finally
            If Not oDV Is Nothing Then
                oDV.Dispose()
                oDV = Nothing
            End If
        End Try
    End Function

    Public Function IsElectric(ByVal EAPFPKey As Integer, ByVal ProgramYear As Integer) As Boolean
        Dim oDV As New DataView(_oDTAnnualBudgets)
        Try
            ' Returns False when no budget row matches the program and year.
            oDV.RowFilter = "EAPFPKey = " & EAPFPKey.ToString & " AND ProgramYear = " & ProgramYear.ToString
            If oDV.Count > 0 Then
                Return oDV.Item(0).Row.Item("IsElectric")
            Else
                Return False
            End If
        Finally
            If Not oDV Is Nothing Then
                oDV.Dispose()
                oDV = Nothing
            End If
        End Try
    End Function

    Public Function EAPVendor(ByVal EAPFPKey As Integer, ByVal ProgramYear As Integer) As Integer
        Dim oDV As New DataView(_oDTAnnualBudgets)
        Try
            ' Returns 0 when no budget row matches the program and year.
            oDV.RowFilter = "EAPFPKey = " & EAPFPKey.ToString & " AND ProgramYear = " & ProgramYear.ToString
            If oDV.Count > 0 Then
                Return oDV.Item(0).Row.Item("EAPVendorKey")
            Else
                Return 0
            End If
        Finally
            If Not oDV Is Nothing Then
                oDV.Dispose()
                oDV = Nothing
            End If
        End Try
    End Function
    Public Function IsHeat(ByVal EAPFPKey As Integer, ByVal ProgramYear As Integer) As Boolean
        Dim oDV As New DataView(_oDTAnnualBudgets)
        Try
            ' Returns False when no budget row matches the program and year.
            oDV.RowFilter = "EAPFPKey = " & EAPFPKey.ToString & " AND ProgramYear = " & ProgramYear.ToString
            If oDV.Count > 0 Then
                Return oDV.Item(0).Row.Item("IsHeating")
            Else
                Return False
            End If
        Finally
            If Not oDV Is Nothing Then
                oDV.Dispose()
                oDV = Nothing
            End If
        End Try
    End Function

    Public Sub New()
        'create the data table for the lookup data
        Dim oRow As DataRow
        Try
            ' A fixed two-row lookup: CalcMethod holds the code and CalcDescription the text
            ' shown, so MTRXR appears as Matrix.
            _oCalculationMethods = New DataTable
            With _oCalculationMethods
                .Columns.Add("CalcMethod", GetType(String))
                .Columns.Add("CalcDescription", GetType(String))
                oRow = .NewRow
                oRow.Item("CalcMethod") = "Flat"
                oRow.Item("CalcDescription") = "Flat"
                .Rows.Add(oRow)
                oRow = .NewRow
                oRow.Item("CalcMethod") = "MTRXR"
                oRow.Item("CalcDescription") = "Matrix"
                .Rows.Add(oRow)
            End With

            ' The edit permission is read once, when the object is created.
            bCanEdit = oUser.CanDoThis(RIAAIdentity.RIAAFunctions.SuppDataFundingSourceSetup)
        Finally
            oRow = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Disposes the owned lookup table, the program collection and the budgets table before the
    ''' base. oMyData is not disposed here.
    ''' </summary>
    Public Sub Dispose()
        If Not _oCalculationMethods Is Nothing Then
            _oCalculationMethods.Dispose()
            _oCalculationMethods = Nothing
        End If
        If Not _oFundPrograms Is Nothing Then
            _oFundPrograms.Dispose()
            _oFundPrograms = Nothing
        End If
        If Not _oDTAnnualBudgets Is Nothing Then
            _oDTAnnualBudgets.Dispose()
            _oDTAnnualBudgets = Nothing
        End If
        MyBase.Dispose()
    End Sub
End Class

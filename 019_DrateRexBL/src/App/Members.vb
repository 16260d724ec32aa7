Option Explicit On

Imports DrateRex.BL.EVDELINFundSrc
Imports DrateRex.BL.EVDELINCodes
Imports System.ComponentModel

Namespace App

    ''' <summary>
    ''' Collection of Member objects for an Application.
    ''' This class implements IBindingList which is intended to allow the object to
    ''' be used by Grid and List controls.
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Members
        Inherits CollectionBase
        Implements IBindingList
        Implements IDisposable


#Region " DATA "
        ''' <summary>
        ''' Holds a reference to the application object that "owns" this
        ''' member object.
        ''' </summary>
        ''' <remarks></remarks>
        Private _oMyApplication As Application

        ''' <summary>
        ''' Indicates that data is being loaded into the object.
        ''' This variable is used to avoid raising events during loading.
        ''' </summary>
        ''' <remarks></remarks>
        Private _bLoading As Boolean = False

        ''' <summary>
        ''' Indicates whether this member object is for a new appliction.
        ''' </summary>
        ''' <remarks></remarks>
        Private _bIsNewApp As Boolean = False

        ''' <summary>
        ''' Holds the data for the Members object.
        ''' </summary>
        ''' <remarks></remarks>
        Private _oMemberData As New DataTable
        ''' <summary>
        ''' Holds the income types data for the member object.
        ''' </summary>
        ''' <remarks></remarks>
        Private _oIncomeTypesData As New DataTable

#End Region

#Region " EVENTS "
        Public Event CountsNeedUpdated()
        Public Event InvalidPropertyValue(ByVal sPropertyName As String, ByVal sMessage As String, ByRef Sender As Object)
#End Region

#Region " CONSTRUCTOR "
        ''' <summary>
        ''' Used to initialize the object.  It is called by NewMembers function.
        ''' ### Don't remove this version of Load, Validator.vb uses it (ie. without args)
        ''' </summary>
        ''' <param name="SSN">The SSN to set the Head-of-Household to for new apps.</param>
        ''' <param name="FirstName">The First Name to set the Head-of-Household to for new apps.</param>
        ''' <param name="LastName">The Last Name to set the Head-of-Household to for new apps.</param>
        ''' <param name="DOB">The Date of Birth to set the Head-of-Household to for new apps.</param>
        ''' <remarks></remarks>
        Public Sub New(ByRef oMembers As DataTable, ByRef oIncomeTypes As DataTable, ByRef Application As Application, _
            Optional ByVal sSSN As String = "", Optional ByVal sFirstName As String = "", Optional ByVal sLastName As String = "", _
            Optional ByVal DOB As Date = #1/1/1900#, Optional ByVal nProgramType As Integer = 0, Optional ByVal sMidInitial As String = "", Optional ByVal sSuffix As String = "")

            'This prevents calling CalculateCounts of Application during Member loading.
            'This is especially necessary for program types other than RISE with more than 1 member required.
            _bLoading = True
            _oMyApplication = Application
            ' IsNew is read once. It decides whether LoadData appends a new HOH row to the member
            ' table.
            _bIsNewApp = _oMyApplication.IsNew

            ' The tables are kept by reference, not copied, so edits made through the members
            ' change the caller's DataTables. ObjectData returns this same table.
            _oMemberData = oMembers
            _oIncomeTypesData = oIncomeTypes

            LoadData(sSSN, sFirstName, sLastName, DOB, nProgramType, sMidInitial, sSuffix)
        End Sub

#End Region

#Region " PUBLIC INTERFACE "

        Public Overloads Sub Load(ByRef oMembers As DataTable, ByRef oIncomeTypes As DataTable, ByRef Application As Application)
            _oMyApplication = Application
            _bIsNewApp = _oMyApplication.IsNew

            _oMemberData = oMembers
            _oIncomeTypesData = oIncomeTypes

            ' Clear runs before reloading so earlier members are not kept alongside the new ones.
            ' OnClear detaches their Application, and OnClearComplete raises a Reset.
            Clear()

            ' No HOH values are passed here, so a new application loaded this way gets the
            ' optional defaults in LoadData.
            LoadData()
        End Sub

        Private Overloads Sub LoadData(Optional ByVal sSSN As String = "", Optional ByVal sFirstName As String = "", Optional ByVal sLastName As String = "", _
               Optional ByVal DOB As Date = #1/1/1900#, Optional ByVal nProgramType As Integer = 0, Optional ByVal sMidInitial As String = "", Optional ByVal sSuffix As String = "")

            'codes
            Dim oCodes As New Codes(Codes.CodeCategories.RaceCodes, False, "Select All", False, "IsSelected")

            Dim oMember As Member
            Dim oRow As DataRow
            If _bIsNewApp Then
                ' The row is added with IsHOH True so that the loop below builds it as the HOH.
                oRow = _oMemberData.NewRow
                oRow.Item("IsHOH") = True
                oRow.Item("ApplicationKey") = _oMyApplication.ApplicationKey
                _oMemberData.Rows.Add(oRow)
            End If
            Dim oIncomeView As DataView
            For Each oRow In _oMemberData.Rows
                '1) Create HOH Member object
                '2) Create Other members 

                oIncomeView = New DataView(_oIncomeTypesData)
                oIncomeView.RowFilter = "AppMemberKey = " & oRow("AppMemberKey").ToString
                If CBool(oRow.Item("IsHOH")) Then
                    ' The HOH row always goes to index 0, whatever its position in the table. A
                    ' second object built on the same row and income view becomes Application.HOH.
                    Insert(0, New Member(oRow, oIncomeView, _oMyApplication))
                    _oMyApplication.HOH = New HOH(oRow, oIncomeView, _oMyApplication)
                Else
                    Add(New Member(oRow, oIncomeView, _oMyApplication))
                End If

                ' This runs on every pass of the loop but always targets Application.HOH,
                ' whichever row is current.
                If _bIsNewApp Then

                    'Set HOH data for new Companies and Supplemental Apps
                    _oMyApplication.HoHIsEditable = True
                    _oMyApplication.HOH.FirstName = sFirstName
                    _oMyApplication.HOH.LastName = sLastName
                    _oMyApplication.HOH.SSN = sSSN
                    _oMyApplication.HOH.BirthDate = DOB
                    _oMyApplication.HOH.MiddleInitial = sMidInitial
                    _oMyApplication.HOH.Suffix = sSuffix

                    'Set HOH Race2 and Ethnicity to No for Velvenia
                    Dim Identity As New Security.RIAAIdentity
                    ' CType throws if the current principal's identity is not a RIAAIdentity.
                    Identity = CType(System.Threading.Thread.CurrentPrincipal.Identity, Security.RIAAIdentity)
                    If Identity.UserLicense.Equals("RBVelvenia") Then
                        _oMyApplication.HOH.Race2 = oCodes.KeyByInternalID(308)
                    End If
                    ' Ethnicity is set for every new application, while Race2 is set only under
                    ' that license.
                    _oMyApplication.HOH.Ethnicity = oCodes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.EthinicityNotHispanic)

                End If

            Next

            'Add events
            For Each oMember In Me
                ' Handlers are attached only after all members exist. _bLoading stays True until
                ' the end, so no count update fires during loading.
                AddHandler oMember.CountsNeedUpdated, AddressOf UpdateCounts
                AddHandler oMember.InvalidPropertyValue, AddressOf ChildInvalidPropertyValue
            Next

            ' Application.HOH is a separate object from the member at index 0, so it needs its own
            ' handlers to report count changes and invalid values.
            AddHandler _oMyApplication.HOH.CountsNeedUpdated, AddressOf UpdateCounts
            AddHandler _oMyApplication.HOH.InvalidPropertyValue, AddressOf ChildInvalidPropertyValue

            ' From here on, UpdateCounts raises CountsNeedUpdated.
            _bLoading = False

        End Sub


        ''' <summary>
        ''' The Application ObjectData with all Members for this application.
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property ObjectData() As DataTable
            Get
                Return _oMemberData
            End Get
        End Property

        ''' <summary>
        ''' Cleans up any references, etc
        ''' </summary>
        ''' <remarks></remarks>
        Public Overloads Sub Dispose() Implements System.IDisposable.Dispose
            Dim Member As Member
            For Each Member In Me
                Member.Dispose()
            Next

            If Not _oMyApplication Is Nothing Then
                _oMyApplication = Nothing
            End If
            If Not _oMemberData Is Nothing Then
                ' These are the tables handed to New or Load, so the caller's DataTables are
                ' disposed here as well.
                _oMemberData.Dispose()
                _oMemberData = Nothing
            End If
            If Not _oIncomeTypesData Is Nothing Then
                _oIncomeTypesData.Dispose()
                _oIncomeTypesData = Nothing
            End If
            GC.Collect()

        End Sub

#End Region

#Region " Strongly Typed Collection Specific Implementation "

        ''' <summary>
        ''' Returns the Member object at the specified index.
        ''' </summary>
        ''' <param name="index"></param>
        ''' <value></value>
        ''' <remarks></remarks>
        Default Public ReadOnly Property Item(ByVal index As Integer) As Member
            Get
                Return CType(List(index), Member)
            End Get
        End Property

        ''' <summary>
        ''' Adds the specified Member object to this collection.
        ''' </summary>
        ''' <param name="value"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Add(ByVal value As Member) As Integer
            Return List.Add(value)
        End Function

        ''' <summary>
        ''' Returns the index in the collection of the specified Member object.
        ''' </summary>
        ''' <param name="value"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function IndexOf(ByVal value As Member) As Integer
            Return List.IndexOf(value)
        End Function

        ''' <summary>
        ''' Inserts the Member object at the given index.
        ''' </summary>
        ''' <param name="index"></param>
        ''' <param name="value"></param>
        ''' <remarks></remarks>
        Public Sub Insert(ByVal index As Integer, ByVal value As Member)
            List.Insert(index, value)
        End Sub

        ''' <summary>
        ''' Removes the Member object from the Members collection.  Calls Delete
        ''' method so that the data is marked for deletion.
        ''' </summary>
        ''' <param name="value"></param>
        ''' <remarks></remarks>
        Public Sub Remove(ByVal value As Member)
            List.Remove(value)
            ' Read the UniqueKey before the row is deleted, because ADO.NET throws on reading
            ' items of a deleted row. List.Remove above has already raised ItemDeleted through
            ' OnRemoveComplete.
            _oMyApplication.ClearBrokenRules(CStr(value.MyRow.Item("UniqueKey")))

            'Actually delete the row
            value.MyRow.Delete()

            'Validate again for additional brokenrules, ie. more than 1 member checked for selected program because one was deleted. 
            _oMyApplication.Validator.CheckMemberAgainstThisAppsMembers()

            ' Counts are updated after the row is deleted and revalidated, so they reflect the
            ' smaller household.
            UpdateCounts()

        End Sub


        Protected Overrides Sub OnClear()
            Dim oMember As Member
            Try
                For Each oMember In List
                    oMember.Application = Nothing
                Next
            Finally
                oMember = Nothing
            End Try
        End Sub

        ''' <summary>
        ''' Determines if the specified Member object is contained
        ''' within the Members collection.
        ''' </summary>
        ''' <param name="value"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Contains(ByVal value As Member) As Boolean
            Return List.Contains(value)
        End Function

        ''' <summary>
        ''' Called on insertion (one Member object) into the Members collection.
        ''' </summary>
        ''' <param name="index"></param>
        ''' <param name="value"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnInsert(ByVal index As Integer, _
            ByVal value As Object)
            ' The exact type must be Member, so subclasses are rejected. A Nothing value throws
            ' NullReferenceException instead.
            If Not value.GetType.Equals(GetType(Member)) Then
                Throw New ArgumentException("value must be of type Member.", "value")
            End If
        End Sub

        ''' <summary>
        ''' Called on removal (one Member object) of a Member from the collection.
        ''' </summary>
        ''' <param name="index"></param>
        ''' <param name="value"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnRemove(ByVal index As Integer, _
            ByVal value As Object)
            If Not value.GetType.Equals(GetType(Member)) Then
                Throw New ArgumentException("value must be of type Member.", "value")
            End If
        End Sub

        ''' <summary>
        ''' Called on set (replacement) of one Member with another into the collection.
        ''' </summary>
        ''' <param name="index"></param>
        ''' <param name="oldValue"></param>
        ''' <param name="newValue"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnSet(ByVal index As Integer, _
            ByVal oldValue As Object, ByVal newValue As Object)
            If Not newValue.GetType.Equals(GetType(Member)) Then
                Throw New ArgumentException("newValue must be of type Member.", "newValue")
            End If
        End Sub

        ''' <summary>
        ''' Called on validation (of one Member object) for the Members collection.
        ''' </summary>
        ''' <param name="value"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnValidate(ByVal value As Object)
            If Not value.GetType.Equals(GetType(Member)) Then
                Throw New ArgumentException("value must be of type Member.", "value")
            End If
        End Sub

        Protected Overrides Sub OnInsertComplete(ByVal index As Integer, _
            ByVal value As Object)
            'Just as a precaution, make sure the member's parent
            'object has been set to this Members object.
            Dim Mem As Member
            Mem = CType(value, Member)
            Mem.Application = _oMyApplication
            ' Bound grids rely on this ItemAdded notification, which carries the position of the
            ' new member.
            OnListChanged(New ListChangedEventArgs(ListChangedType.ItemAdded, _
                index))
        End Sub

        ''' <summary>
        ''' One Reset instance is shared by every Clear.
        ''' </summary>
        Private resetEvent As New ListChangedEventArgs( _
            ListChangedType.Reset, -1)
        Protected Overrides Sub OnClearComplete()
            OnListChanged(resetEvent)
        End Sub

        Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, _
            ByVal value As Object)
            'Set the member object's application.
            Dim Mem As Member
            Mem = CType(value, Member)
            Mem.Application = _oMyApplication
            OnListChanged(New ListChangedEventArgs(ListChangedType.ItemDeleted, _
                index))
        End Sub

        Protected Overrides Sub OnSetComplete(ByVal index As Integer, _
            ByVal oldValue As Object, ByVal newValue As Object)
            If Not oldValue Is newValue Then
                Dim oOldMember As Member
                Dim oNewMember As Member
                oOldMember = CType(oldValue, Member)
                oNewMember = CType(newValue, Member)
                oOldMember.Application = Nothing
                oNewMember.Application = _oMyApplication
                OnListChanged(New ListChangedEventArgs(ListChangedType.ItemChanged, index))
            End If
        End Sub

#End Region

#Region " IBindingList Method Implementations "

        Public Event ListChanged As ListChangedEventHandler Implements System.ComponentModel.IBindingList.ListChanged

        Public ReadOnly Property AllowEdit() As Boolean Implements System.ComponentModel.IBindingList.AllowEdit
            Get
                Return True
            End Get
        End Property


        Public ReadOnly Property AllowNew() As Boolean Implements System.ComponentModel.IBindingList.AllowNew
            Get
                Return True
            End Get
        End Property


        Public ReadOnly Property AllowRemove() As Boolean Implements System.ComponentModel.IBindingList.AllowRemove
            Get
                Return True
            End Get
        End Property


        Public ReadOnly Property IsSorted() As Boolean Implements System.ComponentModel.IBindingList.IsSorted
            Get
                Throw (New NotSupportedException)
            End Get
        End Property


        Public ReadOnly Property SortDirection() As System.ComponentModel.ListSortDirection Implements System.ComponentModel.IBindingList.SortDirection
            Get
                Throw (New NotSupportedException)
            End Get
        End Property


        Public ReadOnly Property SortProperty() As System.ComponentModel.PropertyDescriptor Implements System.ComponentModel.IBindingList.SortProperty
            Get
                Throw (New NotSupportedException)
            End Get
        End Property

        Public ReadOnly Property SupportsChangeNotification() As Boolean Implements System.ComponentModel.IBindingList.SupportsChangeNotification
            Get
                Return True
            End Get
        End Property

        Public ReadOnly Property SupportsSearching() As Boolean Implements System.ComponentModel.IBindingList.SupportsSearching
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Sorting and searching are reported as unsupported, and the sort and index members throw
        ''' NotSupportedException.
        ''' </summary>
        Public ReadOnly Property SupportsSorting() As Boolean Implements System.ComponentModel.IBindingList.SupportsSorting
            Get
                Return False
            End Get
        End Property

        Public Sub AddIndex(ByVal [property] As System.ComponentModel.PropertyDescriptor) Implements System.ComponentModel.IBindingList.AddIndex
            Throw (New NotSupportedException)
        End Sub

        Public Function AddNew() As Object Implements System.ComponentModel.IBindingList.AddNew
            Dim oMember As Member = Nothing
            Try
                ' A member is created only when ValidAddNew was set beforehand. The flag is
                ' cleared on every call, so each grid add needs it set again, and otherwise
                ' Nothing is returned.
                If _bValidAddNew Then 'Added to make sure AddNew is call from Grid Not by Application.SetName
                    oMember = NewMember()
                    If Not oMember Is Nothing Then
                        List.Add(oMember)
                    End If
                    _oMyApplication.Validator.CurrentMember = oMember
                    ' These calls run whenever the flag was set, including when NewMember returned
                    ' Nothing.
                    _oMyApplication.Validator.MemberSSNChanged()

                    _oMyApplication.CalculateCounts()
                End If
                _bValidAddNew = False
                AddNew = oMember
            Finally
                oMember = Nothing
            End Try

        End Function

        Public Sub ApplySort(ByVal [property] As System.ComponentModel.PropertyDescriptor, ByVal direction As System.ComponentModel.ListSortDirection) Implements System.ComponentModel.IBindingList.ApplySort
            Throw (New NotSupportedException)
        End Sub

        Public Function Find(ByVal [property] As System.ComponentModel.PropertyDescriptor, ByVal key As Object) As Integer Implements System.ComponentModel.IBindingList.Find
            Throw (New NotSupportedException)
        End Function

        Public Sub RemoveIndex(ByVal [property] As System.ComponentModel.PropertyDescriptor) Implements System.ComponentModel.IBindingList.RemoveIndex
            Throw (New NotSupportedException)
        End Sub

        Public Sub RemoveSort() Implements System.ComponentModel.IBindingList.RemoveSort
            Throw (New NotSupportedException)
        End Sub

        Protected Sub OnListChanged(ByVal e As ListChangedEventArgs)
            RaiseEvent ListChanged(Me, e)
        End Sub

        ''' <summary>
        ''' Notifies bound controls that the specified member has changed.
        ''' </summary>
        ''' <param name="oMember"></param>
        ''' <remarks></remarks>
        Friend Sub MemberChanged(ByRef oMember As Member)
            ' IndexOf gives -1 for a member not in the list, and that index is sent unchanged in
            ' the notification.
            Dim index As Integer = List.IndexOf(oMember)
            OnListChanged(New ListChangedEventArgs(ListChangedType.ItemChanged, index))
        End Sub

        ''' <summary>
        ''' Used to indicate that AddNew is a result of a OnListChanged event in the Grid and not from the Application.SetName() method.
        ''' ValidAddNew is Set to False, after initialized,  in the following: 
        ''' in AddNew Function; this should be the end occurance of AddNew.
        ''' </summary>
        ''' <remarks></remarks>
        Private _bValidAddNew As Boolean = False
        Public Property ValidAddNew() As Boolean
            Get
                Return _bValidAddNew
            End Get
            Set(ByVal Value As Boolean)
                _bValidAddNew = Value
            End Set
        End Property


        Public ReadOnly Property MemberSSNs(Optional ByVal bIncludeDummySSNs As Boolean = True) As String
            Get
                Dim oMem As Member
                Dim strSSNs As String = ""
                Try
                    For Each oMem In List
                        ' Members with 000000000 or 999999999 are left out only when
                        ' bIncludeDummySSNs is False. For example, 111223333 and 000000000 give
                        ' "111223333" without them and "111223333,000000000" with them.
                        If oMem.SSN = "000000000" Or oMem.SSN = "999999999" Then
                            If bIncludeDummySSNs Then
                                strSSNs = strSSNs & oMem.SSN & ","
                            End If
                        Else
                            strSSNs = strSSNs & oMem.SSN & ","
                        End If
                    Next
                    ' This drops the trailing comma. An empty collection returns "".
                    If strSSNs.Length > 0 Then strSSNs = strSSNs.Remove(strSSNs.Length - 1, 1)
                    MemberSSNs = strSSNs
                Finally
                    oMem = Nothing
                End Try
            End Get
        End Property

        Public ReadOnly Property MemberMaskedSSNs(Optional ByVal bIncludeDummySSNs As Boolean = True) As String
            Get
                Dim oMem As Member
                Dim strSSNs As String = ""
                Try
                    For Each oMem In List
                        If oMem.SSN = "000000000" Or oMem.SSN = "999999999" Then
                            If bIncludeDummySSNs Then
                                strSSNs = strSSNs & oMem.SSNMasked & ","
                            End If
                        Else
                            strSSNs = strSSNs & oMem.SSNMasked & ","
                        End If
                    Next
                    If strSSNs.Length > 0 Then strSSNs = strSSNs.Remove(strSSNs.Length - 1, 1)
                    MemberMaskedSSNs = strSSNs
                Finally
                    oMem = Nothing
                End Try
            End Get
        End Property

        Public ReadOnly Property UniqueKeyBySSN(ByVal sSSN As String) As String
            Get
                Dim oMem As Member
                Dim sUniqueKey As String
                sUniqueKey = ""
                Try
                    For Each oMem In List
                        ' The last matching member wins. When no member matches, the result is "".
                        If oMem.SSN = sSSN Then sUniqueKey = oMem.UniqueKey.ToString
                    Next
                    UniqueKeyBySSN = sUniqueKey
                Finally
                    oMem = Nothing
                End Try
            End Get
        End Property

        Public Function GetMember(ByVal sUniqueKey As String) As Member

            Dim Member As Member
            Dim member1 As Member = Nothing
            Try
                For Each Member In List
                    ' The last match wins and Nothing is returned when none matches. Clearing
                    ' member1 in Finally does not change the value already returned.
                    If Member.UniqueKey.ToString = sUniqueKey Then
                        member1 = Member
                    End If
                Next
                Return member1
            Finally
                member1 = Nothing
                Member = Nothing
            End Try

        End Function

        Public Function GetMember(ByVal AppMemberKey As Integer) As Member

            Dim Member As Member
            Dim member1 As Member = Nothing
            Try
                For Each Member In List
                    If Member.AppMemberKey = AppMemberKey Then
                        member1 = Member
                    End If
                Next
                Return member1
            Finally
                member1 = Nothing
                Member = Nothing
            End Try

        End Function

        Private Function NewMember() As Member

            'Be sure to reference *values* and not the object in the next statement
            Dim oRow As DataRow = _oMemberData.NewRow
            ' The row is added to the table before the member is built, and it stays in the table
            ' even when Nothing is returned below.
            _oMemberData.Rows.Add(oRow)

            'Create a dataview of income data to pass to the member object
            Dim oView As New DataView(_oIncomeTypesData)
            ' CInt throws on DBNull, so AppMemberKey must already have a value once the row has
            ' been added above.
            oView.RowFilter = "AppMemberKey = " & CInt(oRow.Item("AppMemberKey")).ToString

            Dim oMember As New Member(oRow, oView, _oMyApplication)

            Try
                '1) Set Member.IsHOH from oMember Object
                'If we are adding a member we can asume that (HOH) Is Already set.
                'We want To default If HOH To zero annual income causing member to be counted as unemployed for HOH
                If CBool(IIf(IsDBNull(oRow.Item("IsHOH")), False, oRow.Item("IsHOH"))) Then
                    Return Nothing
                End If

                With oMember

                    .AnnualIncome = 0
                    .Disabled = False
                    .IsHOH = False
                    .FirstName = ""
                    ' Reading LastName from a deleted HOH row would throw, so a new member is only
                    ' given the HOH's last name while that row still exists.
                    If _oMyApplication.HOH.MyRow.RowState <> DataRowState.Deleted Then .LastName = _oMyApplication.HOH.LastName
                    .Veteran = False
                    .ApplicationKey = _oMyApplication.ApplicationKey

                End With

                _oMyApplication.ApplicationMarkDirty()

                Return oMember
            Finally
                oRow = Nothing
                oMember = Nothing
                If oView IsNot Nothing Then
                    oView.Dispose()
                    oView = Nothing
                End If
            End Try

        End Function

        Private Sub UpdateCounts()
            ' Counts are not recalculated while data is being loaded.
            If Not _bLoading Then RaiseEvent CountsNeedUpdated()
        End Sub

        Private Sub ChildInvalidPropertyValue(ByVal sPropertyName As String, ByVal sMessage As String, ByRef sender As Object)
            RaiseEvent InvalidPropertyValue(sPropertyName, sMessage, sender)
        End Sub

        Public ReadOnly Property MembersOver18 As List(Of MemberOver18)
            Get
                ' DateDiff by year compares only the year parts, so a member counts from the start
                ' of the calendar year in which they turn 18. Math.Abs makes the order of the two
                ' dates irrelevant. Members whose rows are deleted are left out.
                Dim lstMembers As New List(Of MemberOver18)(From mem As Member In Me Where mem.MyRow.RowState <> DataRowState.Deleted AndAlso
                                                             (Math.Abs(DateDiff(DateInterval.Year, _oMyApplication.ApplicationDate, mem.BirthDate)) >= 18)
                                                        Select New MemberOver18 With {.AppMemberKey = mem.AppMemberKey, .FirstName = mem.FirstName, .LastName = mem.LastName})
                ' The first entry is always a blank one with AppMemberKey 0, so the list is never
                ' empty even when no member qualifies.
                lstMembers.Insert(0, New MemberOver18 With {.AppMemberKey = 0, .FirstName = "", .LastName = ""})
                Return lstMembers
            End Get
        End Property

        Public Class MemberOver18

            Public Property AppMemberKey As Integer

            Public ReadOnly Property FullName As String
                Get
                    ' With empty names this gives a single space, as in the blank entry of
                    ' MembersOver18.
                    Return String.Format("{0} {1}", FirstName, LastName)
                End Get
            End Property

            Public Property FirstName As String

            Public Property LastName As String
        End Class

#End Region

    End Class

End Namespace

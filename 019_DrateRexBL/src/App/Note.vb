Option Explicit On

Imports System.ComponentModel

Namespace App
    ''' <summary>
    ''' Implements the Note object
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Note : Inherits WelleFen.Base
        Implements IEditableObject

#Region " DATA "

        ''' <summary>
        ''' All properties read and write this row directly. The typed getters throw on DBNull,
        ''' except Notes, which turns DBNull into "".
        ''' </summary>
        Private _oMyRow As DataRow
        'Backup values for IEditableObject
        Private _oBackupMyRow As DataRow

        Private _oMyApplication As Application

        Private _bTrans As Boolean = False

#End Region

#Region " PROPS "

        ''' <summary>
        ''' Primary Key
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ApplicationNoteKey() As Integer
            Get
                Return CInt(_oMyRow.Item("ApplicationNoteKey"))
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("ApplicationNoteKey") = Value
                MyBase.MarkDirty()
            End Set
        End Property

        ''' <summary>
        ''' Foreign Key
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ApplicationKey() As Integer
            Get
                Return CInt(_oMyRow.Item("ApplicationKey"))
            End Get
            Set(ByVal Value As Integer)
                _oMyRow.Item("ApplicationKey") = Value
                MyBase.MarkDirty()
            End Set
        End Property


        ''' <summary>
        ''' Topic
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Topic() As String
            Get
                Return CType(_oMyRow.Item("Topic"), String)
            End Get
            Set(ByVal Value As String)
                _oMyRow.Item("Topic") = Value
                MyBase.MarkDirty()
            End Set
        End Property

        ''' <summary>
        ''' Note Text
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Notes() As String
            Get
                Return CStr(_oMyRow.Item("Notes") & "")
            End Get
            Set(ByVal Value As String)
                ' Characters are stripped only when the value differs from what is stored. An
                ' unchanged value is written back as it is.
                If _oMyRow.Item("Notes") & "" <> Value Then
                    Value = FixInvalidChars(Value)
                End If
                _oMyRow.Item("Notes") = Value
                MyBase.MarkDirty()
            End Set
        End Property

        ''' <summary>
        ''' Note Date
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property dteNote() As Date
            Get
                Return CDate(_oMyRow.Item("dteNote"))
            End Get
            Set(ByVal Value As Date)
                ' The value is written to the row before validation, because ValidateDteNote reads
                ' dteNote back from the row.
                _oMyRow.Item("dteNote") = Value
                ValidateDteNote()
                MyBase.MarkDirty()
            End Set
        End Property


        ''' <summary>
        ''' Internal flag
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Internal() As Boolean
            Get
                Return CBool(_oMyRow.Item("Internal"))
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow.Item("Internal") = Value
                MyBase.MarkDirty()
            End Set
        End Property

        ''' <summary>
        ''' Holds a reference to the application object that "owns" this
        ''' note object.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Application() As Application
            Get
                Return _oMyApplication
            End Get
            Set(ByVal Value As Application)
                _oMyApplication = Value
            End Set
        End Property

        ''' <summary>
        ''' Exposes the datarow object for this note object.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property MyRow() As DataRow
            Get
                Return _oMyRow
            End Get
            Set(ByVal Value As DataRow)
                _oMyRow = Value
            End Set
        End Property

#End Region

#Region " PUBLIC INTERFACE "

#Region " IEDITABLEOBJECT "

        ''' <summary>
        ''' Begins an edit on an object.
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub BeginEdit() Implements IEditableObject.BeginEdit
            ' Only the first BeginEdit stores a backup. Later calls are ignored until EndEdit or
            ' CancelEdit closes the edit.
            If Not _bTrans Then
                'keep a copy of the original state object so
                'that we can undo if necessary.
                _oBackupMyRow = _oMyRow.Table.NewRow()
                _oBackupMyRow.ItemArray = _oMyRow.ItemArray
                _bTrans = True
            End If
        End Sub

        ''' <summary>
        ''' Discards changes since the last BeginEdit call.
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub CancelEdit() Implements IEditableObject.CancelEdit
            If _bTrans Then
                'replace the original state data with the
                'backed up copy we created when the edit
                'began.
                _oMyRow.ItemArray = _oBackupMyRow.ItemArray
                _bTrans = False
            End If
        End Sub

        ''' <summary>
        ''' Pushes changes since the last BeginEdit or IBindingList.AddNew 
        ''' call into the underlying object.
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub EndEdit() Implements IEditableObject.EndEdit
            If _bTrans Then
                'discard the backup copy of the original state
                'data.
                _oBackupMyRow = Nothing
                'set all flags to standard edit completed values.
                _bTrans = False
            End If
        End Sub

#End Region

        Public Sub Validate()
            ValidateDteNote()
        End Sub

        ''' <summary>
        ''' Performs all validation checks on the dteNote property.
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ValidateDteNote()

            'Note:  This is a good example of a rule that should NOT be validated until after this note
            '       has had its data populated.  The application is in a state in which this validation
            '       rule *can not* be applied. Therefore a rule for this property is being defined here.
            Dim bValid As Boolean = False

            'Many rules to cover Note Date between 1/1/1900 and 6/6/2079

            'Note date more than 1 year in the Future
            bValid = (dteNote > Date.Now.AddYears(1) And dteNote <= #6/6/2079#)
            ' Each of these rules is identified by its message and this note's UniqueKey. The
            ' one-year checks use Date.Now, so their outcome shifts as time passes.
            _oMyApplication.AssertRule("Note date selected is more than 1 year in the future.", bValid, True, True, "The note date selected is more than one year in the future." & vbCrLf & vbCrLf &
                                       "Current Note Date: " & dteNote.ToShortDateString, _UniqueKey.ToString)

            'Note date selected is after 6/6/2079
            bValid = (dteNote > #6/6/2079#)
            _oMyApplication.AssertRule("Note date selected is after than 6/6/2079.", bValid, True, False, "The note date must be before 6/6/2079." & vbCrLf & vbCrLf &
                                       "Current Note Date: " & dteNote.ToShortDateString, _UniqueKey.ToString)

            'Note date more than 1 year in the past
            bValid = (dteNote < Date.Now.AddYears(-1) And dteNote >= #1/1/1900#)
            _oMyApplication.AssertRule("Note date selected is more than 1 year in the past.", bValid, True, True, "Note date selected is more than 1 year in the past." & vbCrLf & vbCrLf &
                                       "Current Note Date: " & dteNote.ToShortDateString, _UniqueKey.ToString)

            'Note date selected is before 1/1/1900
            bValid = (dteNote < #1/1/1900#)
            _oMyApplication.AssertRule("Note date selected is before 1/1/1900.", bValid, True, False, "The note date selected is before 1/1/1900.  Please select a date that is not before 1/1/1900." & vbCrLf & vbCrLf &
                                       "Current Note Date: " & dteNote.ToShortDateString, _UniqueKey.ToString)

        End Sub

        ''' <summary>
        ''' Constructor accepting data
        ''' </summary>
        ''' <param name="oRow">Datarow for the note</param>
        ''' <remarks></remarks>
        Public Sub New(ByRef oRow As DataRow, ByRef Application As Application)
            _oMyApplication = Application
            _oMyRow = oRow
            ' Field initializers run before this body, so _UniqueKey already holds its Guid here.
            ' That same key is the one ValidateDteNote passes with every rule.
            _oMyRow.Item("UniqueKey") = _UniqueKey.ToString
            ' The array is built for each note and must exist before Notes is set, since
            ' FixInvalidChars walks it.
            CreateInvalidCharsArray()
        End Sub

        ''' <summary>
        ''' Cleans up any references, etc
        ''' </summary>
        ''' <remarks></remarks>
        Public Overloads Sub Dispose()
            ' The row is only released here, not deleted, and it stays in its table.
            _oMyRow = Nothing
            _oBackupMyRow = Nothing
            _oMyApplication = Nothing
            MyBase.Dispose()
        End Sub

#End Region

#Region " PRIVATE IMPLEMENTATION "
        Private _UniqueKey As Guid = Guid.NewGuid
        Private arInvalidChars() As String
        Private Sub CreateInvalidCharsArray()
            Dim i As Integer = 0
            Dim iPos As Integer = -1
            Dim iStart As Integer = 0
            Dim iEnd As Integer = 0
            ' The four ranges hold 9 + 2 + 18 + 129 = 158 characters, which fills indexes 0 to 157
            ' exactly. Resize this array if a range changes.
            ReDim arInvalidChars(157)

            iStart = 0 : iEnd = 8 ' From To
            For i = iStart To iEnd
                iPos += 1
                arInvalidChars(iPos) = Chr(i)
            Next

            iStart = 11 : iEnd = 12 ' From To
            For i = iStart To iEnd
                iPos += 1
                arInvalidChars(iPos) = Chr(i)
            Next

            iStart = 14 : iEnd = 31 ' From To
            For i = iStart To iEnd
                iPos += 1
                arInvalidChars(iPos) = Chr(i)
            Next

            ' For codes 128 to 255, Chr maps through the current ANSI code page, so the characters
            ' stripped depend on the machine's settings.
            iStart = 127 : iEnd = 255 ' From To
            For i = iStart To iEnd
                iPos += 1
                arInvalidChars(iPos) = Chr(i)
            Next
        End Sub

        ''' <summary>
        ''' Each listed character becomes a space, so the length stays the same. Codes 9, 10 and 13
        ''' are outside every range and are kept.
        ''' </summary>
        Private Function FixInvalidChars(TheString As String) As String
            Dim i As Integer = 0
            Dim iLimit As Integer = arInvalidChars.GetUpperBound(0)
            For i = 0 To iLimit Step 1
                TheString = TheString.Replace(arInvalidChars(i), " ")
            Next
            Return TheString
        End Function

        Private Sub Note_IsDirtyChanged(sender As Object, e As EventArgs) Handles MyBase.IsDirtyChanged
            ' Any dirty change marks the owning application as changed. This needs Application to
            ' be set, and Dispose clears it.
            _oMyApplication.HasChanges = True
        End Sub

#End Region

    End Class
End Namespace

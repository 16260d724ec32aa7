' Wraps one DataRow of trash-sticker data as an editable object whose typed properties read and
' write the row's columns directly. Each setter calls MarkDirty. The dirty-change handler flags
' the owning Application as having changes. Setting the disbursed date also re-runs the date
' rules, which report through that Application under the object's per-instance key. BeginEdit,
' CancelEdit and EndEdit map the IEditableObject cycle onto the row's own edit cycle.
Imports their.EVDELIN.EVDELINSecurity.BL.EVDELINSecurityBase
Imports DrateRex.BL.WelleFen

Namespace App

    Public Class TrashSticker
        Inherits Base
        Implements ComponentModel.IEditableObject

#Region " Local Members "
        ''' <summary>
        ''' Created once per instance and written into the row's UniqueKey column by the
        ''' constructor. Each rule in Validate passes this key, and TrashStickers.Remove reads it
        ''' back from the row, so a reloaded row gets a new key.
        ''' </summary>
        Dim _UniqueKey As Guid = Guid.NewGuid
        Dim _oMyRow As DataRow
        Dim _oBackupMyRow As DataRow
        Dim _oMyApplication As Application


        ''' <summary>
        ''' True between BeginEdit and EndEdit or CancelEdit, so repeated BeginEdit calls while it
        ''' is set are ignored and only the first one starts a row edit.
        ''' </summary>
        Private _bTrans As Boolean = False

#End Region

#Region " Public Properties "

        Public Property TrashStickerKey() As Integer
            Get
                ' The column value is converted implicitly to Integer, so a DBNull in the column
                ' makes this getter throw an InvalidCastException; the other Integer getters
                ' behave the same way.
                Return _oMyRow("TrashStickerKey")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("TrashStickerKey") = Value
                MarkDirty()
            End Set
        End Property
        Public Property ApplicationKey() As Integer
            Get
                Return _oMyRow("ApplicationKey")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("ApplicationKey") = Value
                MarkDirty()
            End Set
        End Property

        Public Property BagCount() As Integer
            Get
                Return _oMyRow("BagCount")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("BagCount") = Value
                MarkDirty()
            End Set
        End Property
        Public Property dteDisbursed() As Date
            Get
                Return _oMyRow("dteDisbursed")
            End Get
            Set(ByVal Value As Date)
                _oMyRow("dteDisbursed") = Value
                ' Validate runs before MarkDirty and calls into _oMyApplication, so the
                ' Application must already be set when this property is assigned.
                Validate()
                MarkDirty()
            End Set
        End Property
        Public Property StickerCount() As Integer
            Get
                Return _oMyRow("StickerCount")
            End Get
            Set(ByVal Value As Integer)
                _oMyRow("StickerCount") = Value
                MarkDirty()
            End Set
        End Property
        Public Property Application() As Application
            Get
                Return _oMyApplication
            End Get
            Set(ByVal Value As Application)
                _oMyApplication = Value
            End Set
        End Property

        Public Property MyRow() As DataRow
            Get
                Return _oMyRow
            End Get
            Set(ByVal Value As DataRow)
                _oMyRow = Value
            End Set
        End Property

#End Region

#Region " Public Methods "

        Public Overloads Sub BeginEdit() Implements ComponentModel.IEditableObject.BeginEdit
            If Not _bTrans Then
                ' This copies the reference, not the row, so CancelEdit gets back the same object;
                ' the rollback of proposed values comes from DataRow.CancelEdit.
                _oBackupMyRow = _oMyRow
                _oMyRow.BeginEdit()
                _bTrans = True
            End If
        End Sub

        Public Overloads Sub CancelEdit() Implements ComponentModel.IEditableObject.CancelEdit
            If _bTrans Then
                _oMyRow = _oBackupMyRow
                _oMyRow.CancelEdit()
                _bTrans = False
            End If
        End Sub

        Public Overloads Sub EndEdit() Implements ComponentModel.IEditableObject.EndEdit
            If _bTrans Then
                _oMyRow.EndEdit()
                _oBackupMyRow = Nothing
                _bTrans = False
            End If
        End Sub

        Public Overloads Sub Validate()
            Dim bValid As Boolean

            ' True when the date is more than a year ahead but not past 6/6/2079; for a date 18
            ' months from today this is True and the next check is False. The one-year checks pass
            ' True as the fourth argument, the fixed-bound checks pass False.
            bValid = (dteDisbursed > Now.AddYears(1) And dteDisbursed <= DateSerial(2079, 6, 6))
            _oMyApplication.AssertRule("Trash Sticker Disbursed date selected is more than 1 year in the future.", _
                                        bValid, True, True, _
                                        "The Trash Sticker Disbursed date selected is more than one year in the future." & vbCrLf & vbCrLf & "Current Trash Sticker Disbursed Date: " & dteDisbursed.ToShortDateString, _
                                        _UniqueKey.ToString)

            bValid = (dteDisbursed > DateSerial(2079, 6, 6))
            _oMyApplication.AssertRule("Trash Sticker Disbursed date selected is after than 6/6/2079.", _
                                        bValid, True, False, _
                                        "The Trash Sticker Disbursed date must be before 6/6/2079." & vbCrLf & vbCrLf & "Current Trash Sticker Disbursed Date: " & dteDisbursed.ToShortDateString, _
                                        _UniqueKey.ToString)

            ' Mirror of the future check: a date two years ago gives True here, while a date in
            ' 1850 gives False here and True in the 1/1/1900 check below.
            bValid = (dteDisbursed < Now.AddYears(-1) And dteDisbursed >= DateSerial(1900, 1, 1))
            _oMyApplication.AssertRule("Trash Sticker Disbursed date selected is more than 1 year in the past.", _
                                        bValid, True, True, _
                                        "Trash Sticker Disbursed date selected is more than 1 year in the past." & vbCrLf & vbCrLf & "Current Trash Sticker Disbursed Date: " & dteDisbursed.ToShortDateString, _
                                        _UniqueKey.ToString)

            bValid = (dteDisbursed < DateSerial(1900, 1, 1))
            _oMyApplication.AssertRule("Trash Sticker Disbursed date selected is before 1/1/1900.", _
                                        bValid, True, False, _
                             "The Trash Sticker Disbursed date selected is before 1/1/1900.  Please select a date that is not before 1/1/1900." & vbCrLf & vbCrLf & "Current Trash Sticker Disbursed Date: " & dteDisbursed.ToShortDateString, _
                                        _UniqueKey.ToString)

        End Sub

#End Region

#Region " Public Events "


#End Region

        Public Sub New(ByRef oRow As DataRow, ByRef Application As Application)
            _oMyApplication = Application
            _oMyRow = oRow
            ' The row's table must have a UniqueKey column.
            _oMyRow("UniqueKey") = _UniqueKey.ToString

        End Sub

        Private Sub TrashSticker_IsDirtyChanged(sender As Object, e As EventArgs) Handles Me.IsDirtyChanged
            ' Sets HasChanges on the owning Application, so the Application must still be attached
            ' whenever a property of this sticker changes.
            Dim iAppStatus As Integer = _oMyApplication.Codes.KeyByInternalID(29)
            _oMyApplication.HasChanges = True
            If _oMyApplication.CentralAppStatus = iAppStatus Then
                _oMyApplication.CentralAppStatus = iAppStatus
            End If
        End Sub

        Public Overloads Sub Dispose()
            ' Drops the row, backup and Application references before the base cleanup; the row
            ' itself stays in its DataTable.
            _oMyRow = Nothing
            _oBackupMyRow = Nothing
            _oMyApplication = Nothing
            MyBase.Dispose()
        End Sub

    End Class

End Namespace

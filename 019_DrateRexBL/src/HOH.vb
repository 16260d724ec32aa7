' Member subtype that, for a new Application, sets Ethnicity from a code looked up by internal ID,
' and sets Race2 only when the user's license equals "EvvaRex". For an existing Application only
' the base Member constructor runs.
Option Explicit On

Namespace App

Public Class HOH
    Inherits Member

    Private _oMyApplication As Application
    Private _oguid As String = Guid.NewGuid.ToString

    Public Sub New(ByRef oRow As DataRow, ByRef oIncomeTypes As DataView, ByRef Application As Application)
        MyBase.New(oRow, oIncomeTypes, Application)
        _oMyApplication = Application
        If _oMyApplication.IsNew Then   'Defaulting to Non-Hispanic & American Indian
            If oUser.UserLicense.Equals("EvvaRex") Then Race2 = _oMyApplication.Codes.KeyByInternalID(308)
            Ethnicity = _oMyApplication.Codes.KeyByInternalID(QualeDor.Codes.CommonInternalIDs.EthinicityNotHispanic)
        End If
    End Sub

End Class

End Namespace

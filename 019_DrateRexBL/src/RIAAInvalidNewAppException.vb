Option Explicit On
Option Strict On

Imports System.Data

Namespace App


'-- This is the parent base class for any validation errors that can occur while processing new applications
Public Class RIAAInvalidNewAppException
    Inherits ApplicationException


    'NOTE* To make this class stateless
    Public Sub New(ByVal sMessage As String)
        ' The message goes to ApplicationException, so Message returns sMessage unchanged.
        ' Catching RIAAInvalidNewAppException also catches every validation exception below.
        MyBase.New(sMessage)

    End Sub

End Class


'--This will be thrown if the new app SSN belongs to a restricted SSN
Public Class ZalvaRioException
    Inherits RIAAInvalidNewAppException

    ''' <summary>
    ''' Takes no message, so every restricted-SSN throw carries the same fixed text.
    ''' </summary>
    Public Sub New()
        '-- Call parent class constructor into order to set Exception message
        MyBase.New("This SSN is on the restricted list, and the current user does not have the correct security settings to be able to view/edit applications that that have a HOH who's SSN is on the restricted list.")

    End Sub

End Class


'-- This will be thrown if HOH already exists
Public Class RIAAHOHAlreadyExistsException
    Inherits RIAAInvalidNewAppException

    '-- Pass ExceptionMessage to parent class directly
    Public Sub New(ByVal sMessage As String)
        '-- Call parent class constructor into order to set Exception message
        MyBase.New(sMessage)

    End Sub
End Class


'-- This will be thrown if there are matches between HOH & existing members
Public Class RIAAHOHMatchesMemberException
    Inherits RIAAInvalidNewAppException

    '-- Pass ExceptionMessage to parent class directly
    Public Sub New(ByVal sMessage As String)
        '-- Call parent class constructor into order to set Exception message
        MyBase.New(sMessage)

    End Sub


End Class


''' <summary>
''' Carries a DataTable along with the fixed message "Import Possibility", so the catching page
''' can read the rows from ObjectData.
''' </summary>
Public Class RIAAPossibleImportException
    Inherits RIAAInvalidNewAppException

    Private _oDT As DataTable

    Public Sub New(ByRef oDT As DataTable)
        '-- Call parent class constructor into order to set Exception message
        MyBase.New("Import Possibility")

        ' Only the reference is kept, not a copy. Later changes to the table show through
        ' ObjectData, and Nothing is returned as Nothing.
        _oDT = oDT
    End Sub

    '-- Public Readonly DTO to access _oDt to the client page.
    Public ReadOnly Property ObjectData() As DataTable
        Get
            Return _oDT
        End Get
    End Property


End Class

End Namespace

Option Explicit On

Namespace App

''' <summary>
''' Declares three public parameterless routines on a class derived from WelleFen.Base; each body is
''' empty, so calls return immediately.
''' </summary>
Public Class FraudCheck
    Inherits WelleFen.Base


    Public Sub RunEntireFraudCheck()

    End Sub

    Public Sub SSNRestricted()

    End Sub

    Public Sub SSNHOHDuplicate()

    End Sub

End Class

End Namespace

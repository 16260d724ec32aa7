Imports Normetra.Data
Imports System.Security.Cryptography
Imports System.Data.SqlClient

Namespace SupportingData
''' <summary>
''' These classes only forward to Base. The DataTable constructors keep the caller's table by
''' reference rather than copying it.
''' </summary>
Public Class FuelMatrix
    Inherits Base
    Public Sub New()
        MyBase.New()
    End Sub
End Class
Public Class FundClaimTypes
    Inherits Base
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByRef oData As DataTable)
        MyBase.New(oData)
    End Sub
End Class
Public Class LicenseServer
    Inherits Base
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByRef oData As DataTable)
        MyBase.New(oData)
    End Sub
End Class
Public Class Matrix
    Inherits Base
    Public Sub New()
        MyBase.New()
    End Sub
End Class

Public Class MessagesServer
    Inherits Base
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByRef oData As DataTable)
        MyBase.New(oData)
    End Sub
End Class
End Namespace

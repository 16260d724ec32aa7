' On construction, keeps the given Application and its Referrals, then fills the inherited data
' with GetDT on a path built from AppPath and the "fuelmatrixdata" setting.
Option Explicit On

Namespace App

Public Class FuelMatrix
    Inherits WelleFen.Base


    Private WithEvents oUsers As RIAAUser.User

    Private _oMyApp As Application
    Private _oMyRef As Referrals
    Private _Agency As New BL.AlleRix.Agency(True)

    Public Sub New(ByRef oApplication As Application)
        _oMyApp = oApplication
        _oMyRef = oApplication.Referrals
        LoadData()
    End Sub

    Private Sub LoadData()
        oMyData = GetDT(AppPath & oUser.ApplicationSettings("fuelmatrixdata"), "")
    End Sub

End Class

End Namespace

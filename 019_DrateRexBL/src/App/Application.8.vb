Imports DrateRex.BL.RIAAUser
Imports DrateRex.BL.RIAAClaims
Imports Utils.StateMgmt
Imports DrateRex.BL.RIAASecurity
Imports System.Runtime.InteropServices

Namespace App
    Partial Public Class Application
        Inherits DrateRex.BL.WelleFen.Base
#Region " Properties "
#Region "Delegates"
        Public Delegate Sub CentralAppStatusChangedEventHandler()
        Public Delegate Sub InvalidPropertyValueEventHandler(ByVal sPropertyName As String, ByVal sMessage As String, ByRef Sender As Object)
#End Region

#End Region
        Public Sub SetVendorSponsoredProgram(ByVal CFLcheck As Boolean)
            Dim oVSPRows As DataView
            Dim oVSP As DataRowView
            ' A separate view keeps this filter off the table's default view.
            oVSPRows = New DataView(_oAgencyVendorSponsoredPrograms.ObjectData)
            '  Make sure that we are only picking up those rows for a particular EAP Vendor
            '  and Program Year.
            With oVSPRows
                ' Both values go in unquoted, so they are compared as numbers.
                .RowFilter = "EAPVendorKey = " & ElectricEAPVendorKey.ToString & " AND ProgramYear = " & ProgramYear.ToString
            End With
            ' A False CFLcheck clears the key even when matching rows exist.
            If oVSPRows.Count > 0 AndAlso CFLcheck = True Then
                ' Each row overwrites the key, so the last row in view order decides; a funded row
                ' followed by an unfunded one ends at 0.
                For Each oVSP In oVSPRows
                    If oVSP.Item("RemainingParticipation") > 0 Then
                        '  If there is remaining participation, then that will be the program to go with.
                        VendorSponsoredProgramKey = CInt(oVSP.Item("VendorSponsoredProgramKey"))
                    Else
                        VendorSponsoredProgramKey = 0
                    End If
                Next
            Else
                '   There is no record in the collection, so there are no programs.
                VendorSponsoredProgramKey = 0
            End If
            ' Runs on every path, after the key is set, so validation sees the final choice.
            _oValidator.ValidateCFLChk()
        End Sub

        Public Sub NotificationsOptInChange()
            _oValidator.ValidateNotifications()
        End Sub

    End Class
End Namespace

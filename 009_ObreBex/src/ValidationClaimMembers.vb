Partial Public Class ValidationBrokenRulesProvider

    ''' <summary>
    ''' From program year 2012 on, every claim must bill a household member who turns 18 or more
    ''' in the calendar year of the application date, unless it is for a landlord, a third party
    ''' or a power of attorney, or dated on or before 10/27/2011. The first claim that fails
    ''' breaks the rule.
    ''' </summary>
    Private Sub ValidateClaimMembers()
        Dim bResult As Boolean

        If _ProgramYear >= 2012 Then
            For Each oClaim As DataRow In _oApplicationData.Tables("Claims").Rows
                If oClaim.RowState = DataRowState.Deleted Then Continue For
                bResult = IsClaimMemberInValid(oClaim)
                If bResult Then Exit For
            Next

            AssertRule("Claim Household Member must be over 18, or at least one of Landlord, Thirdparty, or POA must be selected", _
                       bResult, False, False, "", "")
        End If
    End Sub

    Private Function IsClaimMemberInValid(ByVal oClaim As DataRow) As Boolean
        Dim bInvalid As Boolean = True
        If IsTrue(oClaim, "IsLandLord") OrElse IsTrue(oClaim, "IsPOA") OrElse IsTrue(oClaim, "IsThirdParty") _
            OrElse (Not IsDBNull(oClaim("dteClaim")) AndAlso CDate(oClaim("dteClaim")) <= #10/27/2011#) Then
            bInvalid = False
        ElseIf Not IsDBNull(oClaim("BillToAppMemberKey")) AndAlso CInt(oClaim("BillToAppMemberKey")) <> 0 Then
            For Each oMember As DataRow In _oApplicationData.Tables("Members").Rows
                If oMember.RowState = DataRowState.Deleted OrElse IsDBNull(oMember("DOB")) Then Continue For
                If CInt(oMember("AppMemberKey")) = CInt(oClaim("BillToAppMemberKey")) _
                    AndAlso Math.Abs(DateDiff(DateInterval.Year, _dApplicationDate, CDate(oMember("DOB")))) >= 18 Then
                    bInvalid = False
                    Exit For
                End If
            Next
        End If
        Return bInvalid
    End Function

    Private Function IsTrue(ByVal oRow As DataRow, ByVal sColumn As String) As Boolean
        Return oRow.Table.Columns.Contains(sColumn) AndAlso Not IsDBNull(oRow(sColumn)) AndAlso CBool(oRow(sColumn))
    End Function
End Class

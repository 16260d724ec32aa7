''' <summary>
''' Runs the unpaid transmittals report through a new VendFundTrans in Reprint mode and shows status
''' text while it runs. Any failure is reported in a message box and is not thrown to the caller.
''' </summary>
Friend Class UnpaidTransmittals

#Region " New "
    Public Sub New()
        MyBase.New()
    End Sub
#End Region
    ''' <summary>
    ''' The current identity is read before the Try block so that Finally can always clear the
    ''' status text, whether the report finished or failed.
    ''' </summary>
    Public Sub RunUnpaidTransmittalsReport(ByRef oParent As Form)

        Dim oUser As Security.RIAAIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, Security.RIAAIdentity)

        Try
            Dim oTrans As New VendFundTrans(oParent, VendFundTrans.VendFundTransType.Reprint)
            oUser.ChangeAppStatus(Me, "Generating the Transmittal Breakdown by Remote Location Detail Report")
            oTrans.UnpaidTransmittals()
            oTrans = Nothing 'destroy oTrans object
        Catch ex As InvalidCredentialsException
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, _
                            MessageBoxIcon.Exclamation, _
                            MessageBoxDefaultButton.Button1, _
                            MessageBoxOptions.DefaultDesktopOnly)
        Catch ex As IsNotOnlineException
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, _
                           MessageBoxIcon.Exclamation, _
                           MessageBoxDefaultButton.Button1, _
                           MessageBoxOptions.DefaultDesktopOnly)
        Catch ex As Exception
            ' Only exceptions that are neither credential nor offline errors are wrapped before
            ' their message is shown.
            Dim oEx As New RIAAException(ex)
            MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, _
                           MessageBoxIcon.Exclamation, _
                           MessageBoxDefaultButton.Button1, _
                           MessageBoxOptions.DefaultDesktopOnly)
        Finally
            oUser.ChangeAppStatus(Me, "")
            oUser = Nothing
        End Try

    End Sub
End Class

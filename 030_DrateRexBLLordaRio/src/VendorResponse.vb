' Lets the user pick a vendor transmittal response file and passes its path to a VendFundTrans
' created in reprint mode, showing a status message on the current identity while it works.
' File-load, credential, connectivity and any other errors appear as warning message boxes, and
' the status text is cleared on every path.
Option Explicit On
Option Strict On

Imports System.IO
Imports System.Windows.Forms
Imports DrateRex.BL.Security
Imports Microsoft.VisualBasic

Friend Class VendorResponse


  Public Sub ProcessVendorResponse(ByRef oParent As Form)

    Dim oPrincipal As RIAAIdentity = CType(System.Threading.Thread.CurrentPrincipal.Identity, RIAAIdentity)

    Try

      Dim oVFT As New VendFundTrans(oParent, VendFundTrans.VendFundTransType.Reprint)
      Dim ofd As New OpenFileDialog()

      ofd.Title = "Select the Vendor Transmittal Response File"
      ofd.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
      ' FilterIndex is one-based, so 2 preselects the All files entry.
      ofd.FilterIndex = 2
      ' The dialog result is not checked; a cancel leaves FileName empty, which the test below
      ' treats as nothing to process.
      ofd.ShowDialog()
      Dim fileLoc As String = ofd.FileName

      Application.DoEvents()

      oPrincipal.ChangeAppStatus(Me, "Processing Vendor Transmittal Response File")

      If Not fileLoc = "" Then

        oVFT.TransmittalResponse(fileLoc)

      End If

      oVFT = Nothing
      ofd.Dispose()

    Catch fileLoadError As FileLoadException

      MessageBox.Show(fileLoadError.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

    Catch rCredError As InvalidCredentialsException

      MessageBox.Show(rCredError.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

    Catch connError As IsNotOnlineException

      MessageBox.Show(connError.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

    Catch ex As Exception
      Dim oAppEx As New RIAAException(ex)
      MessageBox.Show(ex.Message, "EVDELIN", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

    Finally

      ' The Finally block clears the status text after success or after any handled error.
      oPrincipal.ChangeAppStatus(Me, "")

      oPrincipal = Nothing

    End Try

  End Sub

End Class

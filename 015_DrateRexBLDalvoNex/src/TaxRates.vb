' Loads a table of tax rates, each with a percent and an effective date range, and returns the
' rate that applies on a given date. LoadExisting can first try a fresh download, putting the
' previous file back if the download reports being offline, and then reads the local file. The
' constructor calls it without a download. The date indexer caches its last result and the range
' that result holds for.
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.DrateRexData
Imports System.IO
Imports DrateRex.BL.Security
Imports System.Data.SqlClient
Imports DrateRex.BL.RIAAException
Public Class TaxRates
    Inherits Base
    Private _oTaxRates As DataTable
    ''' <summary>
    ''' Picks the row with the latest dteEffective whose range contains the date and returns TaxRate
    ''' / 100, so 7.5 gives 0.075; no matching row gives 0.
    ''' </summary>
    Default Public ReadOnly Property TaxRateByDate(ByVal TheDate As Date) As Single
        Get
            ' These statics keep the last date, the found range and the rate between calls;
            ' 1900-01-01 means nothing is cached yet.
            Static LastTestDate As New Date(1900, 1, 1)
            Static dLastStart As New Date(1900, 1, 1)
            Static dLastEnd As New Date(1900, 1, 1)
            Static fTaxRate As Single = 0

            Dim SortedRows() As DataRow

            Try
                If LastTestDate <> #1/1/1900# Then
                    If LastTestDate = TheDate Then
                        Return (fTaxRate)
                    Else
                        If TheDate >= dLastStart AndAlso TheDate <= dLastEnd Then
                            Return (fTaxRate)
                        End If
                    End If
                End If
                LastTestDate = TheDate
                SortedRows = oMyData.Select("dteEffective <= '" & TheDate & "' AND dteEffectiveEndDate >= '" & TheDate & "'", "dteEffective DESC")
                If SortedRows.Length <> 0 Then
                    fTaxRate = CType(SortedRows(0).Item("TaxRate") / 100, Single)
                    dLastStart = CType(SortedRows(0).Item("dteEffective"), Date)
                    dLastEnd = CType(SortedRows(0).Item("dteEffectiveEndDate"), Date)
                    ' If another row starts inside the found range, that range cannot be reused,
                    ' so the cache shrinks to this date alone. Example: with rows 1/1–12/31 and
                    ' 6/1–12/31, asking for 3/1 finds the first row, the second starts inside it,
                    ' so only 3/1 is cached.
                    If oMyData.Select("dteEffective > '" & dLastStart & "' AND dteEffective <= '" & dLastEnd & "'").Length <> 0 Then
                        dLastStart = TheDate
                        dLastEnd = TheDate
                    End If

                Else
                    fTaxRate = 0
                    ' This is a range no date can fall in, so only a repeat of the same date
                    ' returns the cached 0.
                    dLastStart = Date.MaxValue
                    dLastEnd = Date.MinValue
                End If
            Catch ex As Exception
                ' On error the message is shown, nothing is kept for the next lookup and no rate is
                ' returned.
                LastTestDate = New Date(1900, 1, 1)
                fTaxRate = 0
                MessageBox.Show(ex.Message)
            End Try
            Return (fTaxRate)
        End Get
    End Property

    Public Sub LoadExisting(Optional ByVal bAttemptDownload As Boolean = False)
        Dim FileName As String = AppPath & oUser.ApplicationSettings("TaxRates")
        If bAttemptDownload Then
            Dim OldBytes() As Byte = Nothing
            Try
                If File.Exists(FileName) Then
                    OldBytes = File.ReadAllBytes(FileName)
                    File.Delete(FileName)
                End If
                ' Only IsNotOnlineException is caught here, and the old bytes are written back
                ' just when no new file was left.
                DataDownload.TaxRates(False)
            Catch ex As IsNotOnlineException
                If OldBytes IsNot Nothing AndAlso Not File.Exists(FileName) Then
                    File.WriteAllBytes(FileName, OldBytes)
                End If
                'do nothing... we always at least try to load local data
            End Try
        End If
        Try
            oMyData = GetDT(FileName, "")
        Catch ex As Exception
            ' Any read failure is replaced by BadLocalDataException, and the original exception is
            ' not kept.
            Throw (New BadLocalDataException)

        End Try
    End Sub

    Public Sub MarkDirty()
        MyBase.MarkDirty()
    End Sub

    Public Sub New()
        LoadExisting(False)
    End Sub

#Region " IDisposable Support "

    Public Overloads Sub Dispose()
        MyBase.Dispose()
    End Sub
#End Region
End Class

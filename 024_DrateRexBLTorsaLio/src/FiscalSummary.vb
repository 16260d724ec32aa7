' Builds a fiscal summary report for the acting agency and the selected date. The OK handler
' fetches a compressed data set from the report proxy and checks that it has the four columns the
' report reads. It then reshapes the rows into a typed table with line numbers plus count,
' per-fund and grand total rows, and hands that table to the report viewer. Each step throws on
' failure, and the OK handler is the one place that catches, shows the error and restores the busy
' state. The nested typed table and row classes let totals rows be appended through named
' properties instead of column strings.
Option Explicit On

Imports Normetra.Utils
Imports DrateRex.BL.Security
Imports DrateRex.BL.RIAAException
Imports DrateRex.BL.QualeDor
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.ZennoLio
Imports DrateRex.BL.WelleFen

Public Class FiscalSummary
    Inherits RIAAFormBase

    ''' <summary>
    ''' Prefix for every error shown by the OK handler; the two constants below are the texts given
    ''' to the exceptions thrown when the data check or the totals step fails.
    ''' </summary>
    Private Const ERR As String = "An error occurred while generating Fiscal Summary report. "
    Private Const ERR_REQCOLS As String = "Data service failed to return required columns. "
    Private Const ERR_COMPTOTALS As String = "Computation of report totals failed. "

    ''' <summary>
    ''' Supplies the acting agency key and name and the status calls; the CType runs when the form
    ''' is constructed and throws if the thread principal's identity is not a RIAAIdentity.
    ''' </summary>
    Private WithEvents oUser As RIAAIdentity = CType(Threading.Thread.CurrentPrincipal.identity, RIAAIdentity)

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

    ''' <summary>
    ''' Runs the pipeline in order: fetch, total, render, view. Any exception from these steps lands
    ''' in the single Catch, and the Finally clears the status text and ends the busy state whether
    ''' or not the report was produced.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            Working()
            oUser.ChangeAppStatus(Me, "Generating Fiscal Summary report")

            'Generate the report
            Dim dt As DataTable = getData()
            Dim dtTotals As FiscalSummaryDataSet.FiscalSummaryDataTable = ComputeTotals(dt)
            ' The report gets the already-totalled table, the acting agency name and the date as
            ' displayed text, while getData queried with the picker's Value.
            Dim report As New rptFiscalSummary(dtTotals, oUser.ActAsAgencyName, cboDate.Text)
            report.Run()
            ReportViewer.ViewReport(Me.ParentForm, report.Document)

        Catch oError As Exception
            MessageBox.Show(ERR & oError.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            oUser.ChangeAppStatus(Me, "")
            NotWorking()
        End Try
    End Sub

    ''' <summary>
    ''' Fetches the report rows for the acting agency and cboDate.Value as a compressed byte buffer,
    ''' decompresses it into a DataSet and uses only that set's first table.
    ''' </summary>
    Private Function getData() As DataTable

        'Get the report data from the data layer
        Dim buffer() As Byte = RIAAReportProxy.getFiscalSummary(oUser.ActAsAgencyKey, cboDate.Value)
        Dim dt As DataTable = Compression.DecompressDataSet(buffer).Tables(0)
        dt.TableName = "EAPTransmittalFiscalSummary"

        'Ensure the data contains the columns necessary for building the report
        If Not Me.RequiredColsExist(dt) Then Throw New RIAAException(ERR_REQCOLS)

        Return dt

    End Function

    ''' <summary>
    ''' Returns True only when every name in WebServiceColsRequired is a column of dt; once a name
    ''' is missing, the flag stays False for the remaining names.
    ''' </summary>
    Private Function RequiredColsExist(ByVal dt As DataTable) As Boolean

        Dim bExists As Boolean = True
        For Each sColName As String In System.Enum.GetNames(GetType(WebServiceColsRequired))
            If bExists Then If Not dt.Columns.Contains(sColName) Then bExists = False
        Next
        Return bExists

    End Function


    ''' <summary>
    ''' Member names double as column names. RequiredColsExist checks each one through
    ''' Enum.GetNames, so adding a member makes that column mandatory. ComputeTotals reads these
    ''' same four columns by string.
    ''' </summary>
    Private Enum WebServiceColsRequired
        TransmittalNmbr
        VendorName
        TransmittalAmount
        FundName
    End Enum


    Private Function ComputeTotals(ByVal dt As DataTable) As FiscalSummaryDataSet.FiscalSummaryDataTable
        Try
            Dim currentRow As Integer = 0
            Dim dtSummary As New FiscalSummaryDataSet.FiscalSummaryDataTable
            Dim newRow As FiscalSummaryDataSet.FiscalSummaryDataRow
            Dim decGrandTotal As Decimal = CType(0.0, Decimal)
            Dim lineNbr As Integer = 0

            'sum funds
            Dim htFundTotals As New Hashtable

            'We need to create the totals report with a line number column
            'In order to set the footer text properly on the mdi screen
            'loop through the main table and get into a second table with a line number column
            For currentRow = 0 To dt.Rows.Count - 1
                newRow = dtSummary.NewFiscalSummaryDataRow
                newRow.LineNumber = currentRow + 1
                newRow.TransmittalNmbr = CStr(dt.Rows(currentRow)("TransmittalNmbr"))
                newRow.VendorName = CStr(dt.Rows(currentRow)("VendorName"))
                newRow.TransmittalAmount = CDec(dt.Rows(currentRow)("TransmittalAmount"))
                newRow.FundName = CStr(dt.Rows(currentRow)("FundName"))
                dtSummary.AddFiscalSummaryDataRow(newRow)

                'sum funds
                If htFundTotals.Contains(newRow.FundName) Then
                    ' Hashtable string keys compare exactly, so fund names that differ only in
                    ' case or spacing get separate totals.
                    htFundTotals.Item(newRow.FundName) += newRow.TransmittalAmount
                Else
                    htFundTotals.Add(newRow.FundName, newRow.TransmittalAmount)
                End If

                'sum grand total
                decGrandTotal += newRow.TransmittalAmount
            Next
            ' After the loop, currentRow equals the source row count, because the loop variable
            ' ends one past its last value or stays 0 for an empty table. This makes the first
            ' footer line follow the last data line, and the count row below reuses the same
            ' value.
            lineNbr = currentRow + 1

            'add blank line in the line number column 
            newRow = dtSummary.NewFiscalSummaryDataRow
            newRow.LineNumber = lineNbr
            lineNbr += 1
            dtSummary.AddFiscalSummaryDataRow(newRow)

            'add total count
            newRow = dtSummary.NewFiscalSummaryDataRow
            newRow.LineNumber = lineNbr
            lineNbr += 1
            newRow.VendorName = "Count: " & currentRow
            dtSummary.AddFiscalSummaryDataRow(newRow)

            'add blank line in the line number column 
            newRow = dtSummary.NewFiscalSummaryDataRow
            newRow.LineNumber = lineNbr
            lineNbr += 1
            dtSummary.AddFiscalSummaryDataRow(newRow)

            'add total by funding programs
            newRow = dtSummary.NewFiscalSummaryDataRow
            newRow.LineNumber = lineNbr
            lineNbr += 1
            newRow.VendorName = "Totals by Funding Program "
            dtSummary.AddFiscalSummaryDataRow(newRow)
            ' Fund rows come out in Hashtable enumeration order, which need not match the order in
            ' which funds first appeared in the data.
            For Each kvp As DictionaryEntry In htFundTotals
                newRow = dtSummary.NewFiscalSummaryDataRow
                newRow.LineNumber = lineNbr
                lineNbr += 1
                newRow.VendorName = kvp.Key & ": "
                newRow.TransmittalAmount = kvp.Value
                dtSummary.AddFiscalSummaryDataRow(newRow)
            Next
            newRow = dtSummary.NewFiscalSummaryDataRow
            newRow.LineNumber = lineNbr
            lineNbr += 1
            dtSummary.AddFiscalSummaryDataRow(newRow)

            'add grand total
            newRow = dtSummary.NewFiscalSummaryDataRow
            newRow.LineNumber = lineNbr
            lineNbr += 1
            newRow.VendorName = "Grand Total: "
            ' Equals the sum of the fund totals, since each amount was added to both.
            newRow.TransmittalAmount = decGrandTotal
            dtSummary.AddFiscalSummaryDataRow(newRow)

            Return dtSummary

        Catch oError As Exception
            ' The original exception is not carried along, so callers see only ERR_COMPTOTALS.
            Throw New RIAAException(ERR_COMPTOTALS)
        End Try

    End Function


    'TESTING ONLY
    Private Sub PrintDataTable(ByVal dt As DataTable)

        Try
            Dim column As DataColumn
            Dim row As DataRow
            Dim val As Object

            For Each column In dt.Columns
            Next

            For Each row In dt.Rows
                For Each val In row.ItemArray
                Next
            Next

        Catch oError As Exception
        Finally
        End Try

    End Sub



    ''' <summary>
    ''' Holds the typed table and row that ComputeTotals fills and that is passed to
    ''' rptFiscalSummary.
    ''' </summary>
    Public Class FiscalSummaryDataSet

        Public Class FiscalSummaryDataTable
            Inherits DataTable

            Public Sub New()
                MyBase.New()
                ' These column names must match the constants in FiscalSummaryDataRow, because the
                ' row properties index by those names.
                Me.Columns.Add(New DataColumn("LineNumber", GetType(Integer)))
                Me.Columns.Add(New DataColumn("TransmittalNmbr", GetType(String)))
                Me.Columns.Add(New DataColumn("VendorName", GetType(String)))
                Me.Columns.Add(New DataColumn("TransmittalAmount", GetType(Decimal)))
                Me.Columns.Add(New DataColumn("FundName", GetType(String)))
            End Sub

            ''' <summary>
            ''' VB names ignore case, so these properties share the base Rows name. The
            ''' parameterless one returns the base collection, and the indexed one casts the row at
            ''' Index to the typed row.
            ''' </summary>
            Public ReadOnly Property rows() As DataRowCollection
                Get
                    Return MyBase.Rows
                End Get
            End Property

            Public ReadOnly Property rows(ByVal Index As Integer) As FiscalSummaryDataRow
                Get
                    Return CType(MyBase.Rows.Item(Index), FiscalSummaryDataSet.FiscalSummaryDataRow)
                End Get
            End Property

            ''' <summary>
            ''' Makes every row created by NewRow a FiscalSummaryDataRow, which lets
            ''' NewFiscalSummaryDataRow and the indexed rows property cast without failing.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal rowBuilder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New FiscalSummaryDataRow(rowBuilder)
            End Function

            'Creates a new row
            Public Function NewFiscalSummaryDataRow() As FiscalSummaryDataRow
                Return CType(MyBase.NewRow, FiscalSummaryDataSet.FiscalSummaryDataRow)
            End Function

            'Adds a new row
            Public Shadows Sub AddFiscalSummaryDataRow(ByRef row As FiscalSummaryDataRow)
                ' The row should come from this table's NewFiscalSummaryDataRow, because the base
                ' Add rejects a row that belongs to another table or was already added.
                MyBase.Rows.Add(row)
            End Sub

        End Class


        ''' <summary>
        ''' Getters convert the stored value with CStr, CInt or CDec, and setters write under the
        ''' same column names the table constructor created.
        ''' </summary>
        Public Class FiscalSummaryDataRow
            Inherits DataRow

            Private Const LINENUMBERCOLUMNNAME As String = "LineNumber"
            Private Const TRANSMITTALCOLUMNNAME As String = "TransmittalNmbr"
            Private Const VENDORCOLUMNNAME As String = "VendorName"
            Private Const TRANSMITTALAMOUNTCOLUMNNAME As String = "TransmittalAmount"
            Private Const FUNDCOLUMNNAME As String = "FundName"

            Sub New(ByVal builder As DataRowBuilder)
                MyBase.New(builder)
            End Sub

            Public Property LineNumber() As Integer
                Get
                    Return CInt(Me(LINENUMBERCOLUMNNAME))
                End Get
                Set(ByVal Value As Integer)
                    Me(LINENUMBERCOLUMNNAME) = Value
                End Set
            End Property

            Public Property TransmittalNmbr() As String
                Get
                    Return CStr(Me(TRANSMITTALCOLUMNNAME))
                End Get
                Set(ByVal Value As String)
                    Me(TRANSMITTALCOLUMNNAME) = Value
                End Set
            End Property

            Public Property VendorName() As String
                Get
                    Return CStr(Me(VENDORCOLUMNNAME))
                End Get
                Set(ByVal Value As String)
                    Me(VENDORCOLUMNNAME) = Value
                End Set
            End Property

            Public Property TransmittalAmount() As Decimal
                Get
                    Return CDec(Me(TRANSMITTALAMOUNTCOLUMNNAME))
                End Get
                Set(ByVal Value As Decimal)
                    Me(TRANSMITTALAMOUNTCOLUMNNAME) = Value
                End Set
            End Property

            Public Property FundName() As String
                Get
                    Return CStr(Me(FUNDCOLUMNNAME))
                End Get
                Set(ByVal Value As String)
                    Me(FUNDCOLUMNNAME) = Value
                End Set
            End Property

        End Class

    End Class

End Class

' Loads poverty guideline rows through EAPPoverty_sel, saves them back one row at a time, and
' picks the guideline in force on a given date. GetPovertyGuideline loads every row on first use
' when no data is held. It then filters the rows by their effective range and wraps the first
' match in a PovDetail, whose properties read that row's columns. When no guideline rows exist at
' all, it returns a built-in default row instead.
Imports System.Data
Imports Normetra.Utils.Compression
Imports DrateRex.BL


Namespace SupportingData
    Public Class Poverty
        Inherits Base

#Region "Constructors"
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Wraps an existing table, which must pass VerifyStructure for the Poverty field layout;
        ''' otherwise it throws Invalid Data Format.
        ''' </summary>
        Public Sub New(ByRef oData As DataTable)
            MyBase.New(oData)

            Const INVALIDDATA As String = "Invalid Data Format"

            If VerifyStructure(FieldNames.Poverty, "") = False Then
                Throw New Exception(INVALIDDATA)
            End If

        End Sub
#End Region

        ''' <summary>
        ''' Guideline rows with EffectiveDateString and dteEffectiveEndDate; 0 for nPovertyKey
        ''' gives every row in force on or after dteEffective.
        ''' </summary>
        Public Sub LoadExisting(ByVal nPovertyKey As Integer, ByVal dteEffective As DateTime)
            Dim oCmd As SqlClient.SqlCommand = getRoeCommand()
            With oCmd
                .CommandText = "EAPPoverty_sel"
                .Parameters.Add("@PovertyKey", SqlDbType.Int).Value = nPovertyKey
                .Parameters.Add("@dteEffective", SqlDbType.SmallDateTime).Value = dteEffective
            End With
            FillFromSP(oCmd, "Poverty")
        End Sub

        Public Sub Save()
            Dim oCmd As SqlClient.SqlCommand = getRoeCommand()

            With oCmd
                .CommandText = "EAPPoverty_cod"
                ' The four parameters are built once and reused for every row, and only their
                ' values change inside the loop.
                .Parameters.Add(New SqlClient.SqlParameter("@PovertyKey", SqlDbType.Int, 4, ParameterDirection.Input, True, 0, 0, "", DataRowVersion.Current, Nothing))
                .Parameters.Add(New SqlClient.SqlParameter("@Amount", SqlDbType.SmallMoney, 4, ParameterDirection.Input, True, 0, 0, "", DataRowVersion.Current, Nothing))
                .Parameters.Add(New SqlClient.SqlParameter("@PerPerson", SqlDbType.SmallMoney, 4, ParameterDirection.Input, True, 0, 0, "", DataRowVersion.Current, Nothing))
                .Parameters.Add(New SqlClient.SqlParameter("@dteEffective", SqlDbType.SmallDateTime, 4, ParameterDirection.Input, True, 0, 0, "", DataRowVersion.Current, Nothing))
            End With

            Dim row As DataRow
            For Each row In oMyData.Rows
                With oCmd
                    .Parameters("@PovertyKey").Value = row("PovertyKey")
                    .Parameters("@Amount").Value = row("Amount")
                    .Parameters("@PerPerson").Value = row("PerPerson")
                    ' The parameter is filled from the text column EffectiveDateString, not from
                    ' the dteEffective date column.
                    .Parameters("@dteEffective").Value = row("EffectiveDateString")
                End With
                ' Each row is sent in its own call with no transaction around the loop, so a
                ' failure part way leaves the earlier rows already sent.
                runSPCompressedDS(oCmd)
            Next
        End Sub

        Public Function GetPovertyGuideline(ByVal dteDate As DateTime) As PovDetail
            If oMyData Is Nothing Then
                ' Key 0 with a date in 1900 asks for every guideline row in force on or after that
                ' date.
                LoadExisting(0, New DateTime(1900, 1, 1))
            End If
            Dim oView As DataView
            Dim oRow As DataRow
            oView = New DataView(oMyData)

            Dim sFilter As String

            If oMyData.Rows.Count <= 0 Then
                ' The default row is created from the table's schema but never added to it, so it
                ' carries key -1 and a range from 1901 to 2050 without changing the loaded data.
                oRow = oMyData.NewRow

                oRow("PovertyKey") = -1
                oRow("Amount") = 9570
                oRow("PerPerson") = 3260
                oRow("dteEffective") = New DateTime(1901, 1, 1)
                oRow("EffectiveDateString") = "1/1/1901"
                oRow("dteEffectiveEndDate") = New DateTime(2050, 1, 1)

                Return New PovDetail(oRow)
            Else
                ' The invariant MM/dd/yyyy text inside # delimiters is read as a date by DataView
                ' whatever the server culture. Both ends of the range are inclusive. For 15 March
                ' 2020 the filter is dteEffective <= #03/15/2020# AND dteEffectiveEndDate >=
                ' #03/15/2020#.
                sFilter = "dteEffective <= #" & dteDate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# AND dteEffectiveEndDate >= #" & dteDate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#"
                oView.RowFilter = sFilter

                If oView.Count <= 0 Then
                    ' No row covers the date, so callers must check for Nothing before using the
                    ' result.
                    Return Nothing
                Else
                    ' When several ranges overlap the date, the first row in the view's order
                    ' wins.
                    oRow = oView(0).Row
                    Return New PovDetail(oRow)
                End If
            End If
        End Function

    End Class

    ''' <summary>
    ''' Holds a reference to the given row, so its properties show the row's current values.
    ''' </summary>
    Public Class PovDetail
        Inherits DrateRex.BL.WelleFen.Base

        Private _oMyRow As DataRow
        Public Sub New(ByRef oRow As DataRow)
            _oMyRow = oRow
        End Sub

        Public ReadOnly Property PovertyKey() As Integer
            Get
                Return _oMyRow("PovertyKey")
            End Get
        End Property

        ''' <summary>
        ''' The row value is converted to Integer on return, so any fractional amount is rounded to
        ''' a whole number.
        ''' </summary>
        Public ReadOnly Property Amount() As Integer
            Get
                Return _oMyRow("Amount")
            End Get
        End Property

        Public ReadOnly Property PerPerson() As Integer
            Get
                Return _oMyRow("PerPerson")
            End Get
        End Property

        Public ReadOnly Property EffectiveDateString() As String
            Get
                Return _oMyRow("EffectiveDateString")
            End Get
        End Property

    End Class
End Namespace

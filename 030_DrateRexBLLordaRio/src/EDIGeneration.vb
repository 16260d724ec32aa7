' Builds per-transmittal output from a DataTable of claim rows. For each TransmittalKey it exports
' a report PDF and a signature-sheet PDF with ActiveReports, and writes a fixed-width text EDI
' file into the folder named by the vendoredidownloadfiles setting under the application path. The
' two public Generate methods walk the table, narrow a second DataView to one key, and call the
' three file writers in order on that same view. TransmittalsEDIFile drives the Create* record
' builders: a file header and a batch header, then address, additional, claim and optional tax
' records for each row, then batch and file footers that carry running totals. The _bIsBelriro and
' _IsCitizens flags are set for each file before the claim records that read them are built.
Imports System.Text
Imports DrateRex.BL.WelleFen
Imports System.IO
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports.Export.Pdf
Imports Normetra.Utils

Public Class EDIGeneration
    Inherits Base

#Region " Class Members "
    ''' <summary>
    ''' Set in TransmittalsEDIFile when the file header company code is "01" or "02", and read by
    ''' CreateClaimDetail to trim the account field. It keeps its value until the next file header
    ''' resets it.
    ''' </summary>
    Private _bIsBelriro As Boolean = False
#End Region

#Region " Public Methods "
    ''' <summary>
    ''' Keeps a reference to the caller's table in the inherited oMyData. Nothing is copied or
    ''' filtered here, so both Generate methods work on the live rows.
    ''' </summary>
    Public Sub New(ByRef odt As DataTable)
        oMyData = odt
    End Sub

    ''' <summary>
    ''' Walks rows marked for electronic transmittals. Each time the TransmittalKey differs from the
    ''' previous row's, it narrows dv to that key and writes the report PDF, the signature PDF and
    ''' the EDI text file, in that order.
    ''' </summary>
    Public Sub GenerateTransmittalEDIFiles()
        Dim dvTransmittals As New DataView(oMyData)
        Dim dvRecord As DataRowView
        Dim dv As New DataView(oMyData)
        Dim nkey As Integer = 0

        dvTransmittals.RowFilter = "DoesElectronicTransmittals = True"

        For Each dvRecord In dvTransmittals
            ' nkey starts at 0, so a key is handled once per run of consecutive rows that share
            ' it, and a row whose key is 0 never triggers output. If a key shows up again later,
            ' the "(Set n)" naming in the writers keeps the new files from replacing the first
            ' ones.
            If nkey <> dvRecord.Row.Item("TransmittalKey") Then
                nkey = dvRecord.Row.Item("TransmittalKey")
                ' dv is a separate view over the same table, so replacing its filter does not
                ' disturb the enumeration of dvTransmittals.
                dv.RowFilter = "TransmittalKey = " & nkey.ToString
                TransmittalsReportFile(dv)
                TransmittalsSignatureFile(dv)
                TransmittalsEDIFile(dv)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs the same per-key pass as GenerateTransmittalEDIFiles but with the moratorium report and
    ''' signature layouts. The EDI text file comes from the shared TransmittalsEDIFile.
    ''' </summary>
    Public Sub GenerateMorattoriumEDIFiles()
        Dim dvMorattorium As New DataView(oMyData)
        dvMorattorium.RowFilter = "ClaimAmount = 0"

        Dim dvRecord As DataRowView
        Dim dv As New DataView(oMyData)
        dv.RowFilter = "ClaimAmount = 0"

        Dim nKey As Integer = 0

        dvMorattorium.RowFilter = "DoesElectronicTransmittals = True"

        For Each dvRecord In dvMorattorium
            If nKey <> dvRecord.Row.Item("TransmittalKey") Then
                nKey = dvRecord.Row.Item("TransmittalKey")
                dv.RowFilter = "TransmittalKey = " & nKey.ToString
                ' MorattoriumReportFile appends an AND ClaimAmount = 0 clause to dv's filter.
                ' Because the same view object is passed on, the signature sheet and EDI file
                ' below see only the zero-amount rows of this key. The next key's assignment
                ' replaces the whole filter.
                MorattoriumReportFile(dv)
                MoratoriumSignatureFile(dv)
                TransmittalsEDIFile(dv)
            End If
        Next
    End Sub
#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Exports the report for one transmittal as a PDF, and an empty view returns before anything
    ''' is written. The name comes from the first row: transmittal number, " for ", then the vendor
    ''' name with backslashes changed to "-" so they are not taken as folder separators.
    ''' </summary>
    Private Sub TransmittalsReportFile(ByRef oDV As DataView)
        Dim oRow As DataRow
        Dim oPdfExport As New PdfExport
        Dim nCounter As Integer = 2
        Dim sPath As String
        Dim sEXT As String = ".pdf"
        Dim sfile As String
        Dim rptTransReport As New rptTransmittalsReport
        sPath = Normetra.Utils.FileSystem.ApplicationPath() & oUser.ApplicationSettings("vendoredidownloadfiles")

        If oDV.Count = 0 Then
            Exit Sub
        End If

        If Not File.Exists(sPath) Then
            Normetra.Utils.FileSystem.MakeDirectory(sPath)
        End If

        oRow = oDV.Item(0).Row
        Dim sBaseFileName As String = Trim(oRow.Item("TransmittalNmbr")) & " for " & Replace(Trim(oRow.Item("VendorName")), "\", "-")
        sfile = sBaseFileName

        ' Adds a numbered suffix until the name is free: if "T1 for V.pdf" exists, the next name
        ' is "T1 for V (Set 2).pdf", then "(Set 3)", so earlier exports are not overwritten.
        Do While File.Exists(sPath & sfile & sEXT)
            sfile = sBaseFileName & " (Set " & nCounter & ")"
            nCounter += 1
        Loop

        rptTransReport.DataSource = oDV
        rptTransReport.DataMember = "table"
        ' Run must finish before Document holds the rendered pages that PdfExport writes.
        rptTransReport.Run()
        oPdfExport.Export(rptTransReport.Document, sPath & sfile & sEXT)
    End Sub

    ''' <summary>
    ''' Uses the same naming and export steps as TransmittalsReportFile, with the moratorium report
    ''' layout.
    ''' </summary>
    Private Sub MorattoriumReportFile(ByRef oDV As DataView)
        Dim oRow As DataRow
        Dim oPdfExport As New PdfExport
        Dim nCounter As Integer = 2
        Dim sPath As String
        Dim sEXT As String = ".pdf"
        Dim sfile As String
        Dim rptMorReport As New rpMoratoriumReport
        sPath = Normetra.Utils.FileSystem.ApplicationPath() & oUser.ApplicationSettings("vendoredidownloadfiles")

        If oDV.Count = 0 Then
            Exit Sub
        End If

        If Not File.Exists(sPath) Then
            Normetra.Utils.FileSystem.MakeDirectory(sPath)
        End If

        oRow = oDV.Item(0).Row
        Dim sBaseFileName As String = Trim(oRow.Item("TransmittalNmbr")) & " for " & Replace(Trim(oRow.Item("VendorName")), "\", "-")
        sfile = sBaseFileName

        Do While File.Exists(sPath & sfile & sEXT)
            sfile = sBaseFileName & " (Set " & nCounter & ")"
            nCounter += 1
        Loop

        ' Appending rather than assigning keeps the TransmittalKey clause, giving for example
        ' "TransmittalKey = 7 AND ClaimAmount = 0". The change stays on the caller's view after
        ' this returns.
        oDV.RowFilter &= " AND ClaimAmount = 0"
        rptMorReport.DataSource = oDV
        rptMorReport.DataMember = "table"
        rptMorReport.Run()
        oPdfExport.Export(rptMorReport.Document, sPath & sfile & sEXT)
    End Sub

    ''' <summary>
    ''' Exports the signature sheet PDF for one transmittal. Its base name is the report name
    ''' followed by two spaces and "Signature Sheet", with the same "(Set n)" suffixing for existing
    ''' files.
    ''' </summary>
    Private Sub TransmittalsSignatureFile(ByRef oDV As DataView)
        Dim oRow As DataRow
        Dim oPdfExport As New PdfExport
        Dim nCounter As Integer = 2
        Dim sPath As String
        Dim sEXT As String = ".pdf"
        Dim sfile As String
        Dim rpTransSig As New rptTransmittalsSignature
        sPath = Normetra.Utils.FileSystem.ApplicationPath() & oUser.ApplicationSettings("vendoredidownloadfiles")

        If oDV.Count = 0 Then
            Exit Sub
        End If

        If Not File.Exists(sPath) Then
            Normetra.Utils.FileSystem.MakeDirectory(sPath)
        End If


        oRow = oDV.Item(0).Row
        Dim sBaseFileName As String = Trim(oRow.Item("TransmittalNmbr")) & " for " & Replace(Trim(oRow.Item("VendorName")), "\", "-") & "  Signature Sheet"
        sfile = sBaseFileName

        Do While File.Exists(sPath & sfile & sEXT)
            sfile = sBaseFileName & " (Set " & nCounter & ")"
            nCounter += 1
        Loop

        rpTransSig.DataSource = oDV
        rpTransSig.DataMember = "table"
        rpTransSig.Run()
        oPdfExport.Export(rpTransSig.Document, sPath & sfile & sEXT)
    End Sub

    ''' <summary>
    ''' Moratorium counterpart of TransmittalsSignatureFile, with the same file name pattern and
    ''' export steps.
    ''' </summary>
    Private Sub MoratoriumSignatureFile(ByRef oDV As DataView)
        Dim oRow As DataRow
        Dim oPdfExport As New PdfExport
        Dim nCounter As Integer = 2
        Dim sPath As String
        Dim sEXT As String = ".pdf"
        Dim sfile As String
        Dim rpMorSigSheet As New rptMoratoriumsSignature
        sPath = Normetra.Utils.FileSystem.ApplicationPath() & oUser.ApplicationSettings("vendoredidownloadfiles")

        If oDV.Count = 0 Then
            Exit Sub
        End If

        If Not File.Exists(sPath) Then
            Normetra.Utils.FileSystem.MakeDirectory(sPath)
        End If
        oRow = oDV.Item(0).Row
        Dim sBaseFileName As String = Trim(oRow.Item("TransmittalNmbr")) & " for " & Replace(Trim(oRow.Item("VendorName")), "\", "-") & "  Signature Sheet"
        sfile = sBaseFileName

        Do While File.Exists(sPath & sfile & sEXT)
            sfile = sBaseFileName & " (Set " & nCounter & ")"
            nCounter += 1
        Loop

        rpMorSigSheet.DataSource = oDV
        rpMorSigSheet.DataMember = "table"
        rpMorSigSheet.Run()
        oPdfExport.Export(rpMorSigSheet.Document, sPath & sfile & sEXT)
    End Sub

    ''' <summary>
    ''' Set for each file in TransmittalsEDIFile when the file header company code is "CU".
    ''' CreateClaimDetail then splits the account field into fixed account and premise parts.
    ''' </summary>
    Private _IsCitizens As Boolean
    ''' <summary>
    ''' Writes one text file per distinct TransmittalNmbr in the view, in row order. Each file holds
    ''' a file header, a batch header, three or four detail records per row, then a batch footer and
    ''' a file footer built from running totals. The headers and footers read their codes from the
    ''' view's first row, not from the row that opened the file.
    ''' </summary>
    Private Sub TransmittalsEDIFile(ByRef oDV As DataView)
        Dim dBatchPaymentTotal As Double = 0
        Dim nPaymentCount As Integer = 0
        Dim dBatchTaxTotal As Double = 0
        Dim myStreamWriter As StreamWriter = Nothing
        Dim oDRV As DataRowView
        Dim fileExt As String = ".txt"
        Dim strPath As String = Normetra.Utils.FileSystem.ApplicationPath() & oUser.ApplicationSettings("vendoredidownloadfiles")
        Dim nCounter As Integer = 2
        Dim sNewFileName As String = ""
        Dim strFileHeaderCompanyCode As String

        If oDV.Count = 0 Then
            Exit Sub
        End If

        If Not File.Exists(strPath) Then
            Normetra.Utils.FileSystem.MakeDirectory(strPath)
        End If

        For Each oDRV In oDV

            ' A change of TransmittalNmbr closes the current file with its footers before a new
            ' one is opened. On the first row myStreamWriter is still Nothing, so only the new
            ' file is started.
            If sNewFileName <> oDRV.Row.Item("TransmittalNmbr") Then
                If Not myStreamWriter Is Nothing Then

                    'write previous batch footer
                    myStreamWriter.WriteLine(CreateBatchFooter(oDV, dBatchPaymentTotal, nPaymentCount, dBatchTaxTotal))
                    myStreamWriter.WriteLine(CreateFileFooter(oDV, dBatchPaymentTotal, nPaymentCount, dBatchTaxTotal))
                    myStreamWriter.Close()
                End If

                'create next file
                dBatchPaymentTotal = 0
                nPaymentCount = 0
                dBatchTaxTotal = 0
                sNewFileName = oDRV.Row.Item("TransmittalNmbr")
                Dim sFileName As String = Trim(oDRV.Row.Item("TransmittalNmbr"))
                Dim sNewFile As String = sFileName
                ' The company flags must be set here, before any CreateClaimDetail call for this
                ' file, because that builder reads them. A null code becomes a single space and
                ' matches neither flag.
                strFileHeaderCompanyCode = IIf(IsDBNull(oDRV.Row.Item("FileHeaderCompanyCode")), " ", oDRV.Row.Item("FileHeaderCompanyCode"))
                _bIsBelriro = strFileHeaderCompanyCode = "01" OrElse strFileHeaderCompanyCode = "02"
                _IsCitizens = strFileHeaderCompanyCode = "CU"

                ' nCounter is not reset for each file, so a later name clash in the same call
                ' starts at the next number rather than 2.
                Do While File.Exists(strPath & sNewFile & fileExt)
                    sNewFile = sFileName & " (Set " & nCounter & ")"
                    nCounter += 1
                Loop

                myStreamWriter = File.CreateText(strPath & sNewFile & fileExt)

                'write new batch header
                myStreamWriter.WriteLine(CreateFileHeader(oDV))
                myStreamWriter.WriteLine(CreateBatchHeader(oDV))
            End If

            ' Tax adds to the batch total only for rows flagged HasTaxAmount. ClaimAmount is
            ' summed for every row, and each row counts as one payment.
            If oDRV.Row.Item("HasTaxAmount") Then
                dBatchTaxTotal += oDRV.Row.Item("TaxAmount")
            End If
            dBatchPaymentTotal = dBatchPaymentTotal + oDRV.Row.Item("ClaimAmount")
            nPaymentCount += 1

            'build detail    
            myStreamWriter.WriteLine(CreateAddressDetail(oDRV.Row))
            myStreamWriter.WriteLine(CreateAdditionalDetail(oDRV.Row))
            myStreamWriter.WriteLine(CreateClaimDetail(oDRV.Row))
            ' The tax detail record and the tax fields in both footers use this same date check,
            ' so the footers carry a tax total exactly when tax records are written.
            If Now.ToShortDateString >= #7/1/2006# Then
                myStreamWriter.WriteLine(CreateClaimTax(oDRV.Row))
            End If
        Next

        ' Closes the last file opened in the loop. The tax total is rounded to two decimals before
        ' the footers turn it into cents.
        If Not myStreamWriter Is Nothing Then
            dBatchTaxTotal = Math.Round(dBatchTaxTotal, 2)


            'write previous batch footer
            myStreamWriter.WriteLine(CreateBatchFooter(oDV, dBatchPaymentTotal, nPaymentCount, dBatchTaxTotal))
            myStreamWriter.WriteLine(CreateFileFooter(oDV, dBatchPaymentTotal, nPaymentCount, dBatchTaxTotal))
            myStreamWriter.Close()
        End If
    End Sub

#Region " EDI File "
    ''' <summary>
    ''' File header record: "1", then the first two characters of FileHeaderCompanyCode (two spaces
    ''' when null), then 72 spaces, for 75 characters when the code has two characters.
    ''' </summary>
    Private Function CreateFileHeader(ByRef oDV As DataView) As String
        Dim oDR As DataRow
        Dim oSB As New StringBuilder
        Dim oT As String
        oDR = oDV.Item(0).Row

        oSB.Append("1") 'position 1


        'Must be unique for the cycle.  
        'Positions 2-3
        oT = IIf(IsDBNull(oDR.Item("FileHeaderCompanyCode")), "  ", oDR.Item("FileHeaderCompanyCode"))
        oT = Strings.Left(oT, 2)
        oSB.Append(oT)

        oSB.Append(" ", 72) 'finish out the record

        Return oSB.ToString
    End Function

    ''' <summary>
    ''' Batch header built from the view's first row. Source, agency and batch number are cut to 2,
    ''' 3 and 5 characters and zero-filled on the left, so a batch number "42" becomes "00042".
    ''' </summary>
    Private Function CreateBatchHeader(ByRef oDV As DataView) As String
        Dim oSB As New StringBuilder
        Dim oDR As DataRow
        Dim dDate As Date
        Dim sTemp As String

        oDR = oDV.Item(0).Row

        oSB.Append("2") 'position 1

        'position 2-3, Source Code
        sTemp = Strings.Left(IIf(IsDBNull(oDR.Item("BatchHeaderSourceCode")), "", oDR.Item("BatchHeaderSourceCode")), 2)
        oSB.Append("0", 2 - sTemp.Length)
        oSB.Append(sTemp)
        'position 4-6, AGCY Code
        sTemp = Left(IIf(IsDBNull(oDR.Item("BatchHeaderAgencyCode")), "", oDR.Item("BatchHeaderAgencyCode")), 3)
        oSB.Append("0", 3 - sTemp.Length)
        oSB.Append(sTemp)

        'position 7-11, Batch Number
        sTemp = Left(IIf(IsDBNull(oDR.Item("BatchNmbr")), "", oDR.Item("BatchNmbr")), 5)
        oSB.Append("0", 5 - sTemp.Length)
        oSB.Append(sTemp)

        'Positions 12-17   
        dDate = IIf(IsDBNull(oDR.Item("dteTransmittal")), Nothing, oDR.Item("dteTransmittal"))

        If dDate <> #12:00:00 AM# Then
            sTemp = Format(dDate, "ddMMyy")
        Else
            sTemp = "000000"
        End If
        oSB.Append(sTemp)

        'this number is blank 10704 
        'Used to be "position 18-21, blank/filler."  Belriro wanted to use this number
        'as a unique identifier and wanted it to be based on the transmittal number
        'positions 18-36, Transmittal Number
        sTemp = Left(IIf(IsDBNull(oDR.Item("TransmittalNmbr")), "", oDR.Item("TransmittalNmbr")), 19)
        If sTemp = "" Then sTemp = "0000000000000000000"
        oSB.Append(sTemp)
        oSB.Append("0", 19 - sTemp.Length)

        ' Fills the record out to 75 characters.
        oSB.Append(" ", 39) ' finish out the record
        Return oSB.ToString
    End Function

    ''' <summary>
    ''' Address detail record "6": each field is trimmed, cut to its width (15, 15, 10, 25, 9) and
    ''' space-filled on the right, so the record is always 75 characters. For example, "ANN" in the
    ''' first-name field becomes "ANN" plus 12 spaces.
    ''' </summary>
    Private Function CreateAddressDetail(ByVal oDR As DataRow) As String
        Dim oSB As New StringBuilder
        Dim sTemp As String

        oSB.Append("6")

        sTemp = Left(IIf(IsDBNull(oDR.Item("HOHFirstName")), "", Trim(oDR.Item("HOHFirstName"))), 15)
        oSB.Append(sTemp)
        oSB.Append(" ", 15 - sTemp.Length)

        sTemp = Left(IIf(IsDBNull(oDR.Item("HOHLastName")), "", Trim(oDR.Item("HOHLastName"))), 15)
        oSB.Append(sTemp)
        oSB.Append(" ", 15 - sTemp.Length)

        sTemp = Left(IIf(IsDBNull(oDR.Item("HOHHouseNmbr")), "", Trim(oDR.Item("HOHHouseNmbr"))), 10)
        oSB.Append(sTemp)
        oSB.Append(" ", 10 - sTemp.Length)

        sTemp = Left(IIf(IsDBNull(oDR.Item("HOHAddress1")), "", Trim(oDR.Item("HOHAddress1"))), 25)
        oSB.Append(sTemp)
        oSB.Append(" ", 25 - sTemp.Length)

        sTemp = Left(IIf(IsDBNull(oDR.Item("HOHCity")), "", Trim(oDR.Item("HOHCity"))), 9)
        oSB.Append(sTemp)
        oSB.Append(" ", 9 - sTemp.Length)
        Return oSB.ToString
    End Function

    ''' <summary>
    ''' Additional detail record "7": bill-to first and last names in 15 characters each, then a
    ''' one-character landlord flag ("1" only when IsLandlord is True, "0" when false or null), then
    ''' 43 spaces, for 75 characters.
    ''' </summary>
    Private Function CreateAdditionalDetail(ByVal oDR As DataRow) As String
        Dim oSB As New StringBuilder
        Dim sTemp As String

        oSB.Append("7") 'position 1

        sTemp = Left(IIf(IsDBNull(oDR.Item("BillToFirstName")), "", Trim(oDR.Item("BillToFirstName"))), 15)
        oSB.Append(sTemp)
        oSB.Append(" ", 15 - sTemp.Length)

        sTemp = Left(IIf(IsDBNull(oDR.Item("BillToLastName")), "", Trim(oDR.Item("BillToLastName"))), 15)
        oSB.Append(sTemp)
        oSB.Append(" ", 15 - sTemp.Length)

        sTemp = If(IsDBNull(oDR.Item("IsLandlord")), "0", IIf(oDR.Item("IsLandlord") = True, "1", "0"))
        oSB.Append(sTemp)

        oSB.Append(" ", 43)

        Return oSB.ToString
    End Function

    ''' <summary>
    ''' Claim detail record "3". It repeats the batch key fields, then builds a 16-character account
    ''' field whose form depends on the per-file flags, followed by the amount in cents, an optional
    ''' SSN, status and category codes, the fund name and ClaimTier.
    ''' </summary>
    Private Function CreateClaimDetail(ByVal oDR As DataRow) As String
        Dim oSB As New StringBuilder
        Dim sTemp As String
        Dim oAgency As New AlleRix.Agency
        Dim sAcctNmbr As String
        Dim sPremCode As String

        ' A new Agency object is loaded for every claim record. Any load failure is swallowed, so
        ' the record is still built with whatever PrintSSNOnTransmittals then holds.
        Try
            oAgency.LoadExisting(False)
        Catch ex As Exception

        End Try

        oSB.Append("3")

        sTemp = Left(IIf(IsDBNull(oDR.Item("BatchHeaderSourceCode")), "", oDR.Item("BatchHeaderSourceCode")), 2)
        oSB.Append("0", 2 - sTemp.Length)
        oSB.Append(sTemp)

        sTemp = Left(IIf(IsDBNull(oDR.Item("BatchHeaderAgencyCode")), "", oDR.Item("BatchHeaderAgencyCode")), 3)
        oSB.Append("0", 3 - sTemp.Length)
        oSB.Append(sTemp)

        sTemp = Left(IIf(IsDBNull(oDR.Item("BatchNmbr")), "", oDR.Item("BatchNmbr")), 5)
        oSB.Append("0", 5 - sTemp.Length)
        oSB.Append(sTemp)

        sTemp = Left(IIf(IsDBNull(oDR.Item("TransactionNmbr")), "", oDR.Item("TransactionNmbr")), 6)
        oSB.Append("0", 6 - sTemp.Length)
        oSB.Append(sTemp)

        'Belriro needs the acct number combined with the prem number
        sAcctNmbr = Trim(IIf(IsDBNull(oDR.Item("AccountNmbr")), "", oDR.Item("AccountNmbr")))
        sPremCode = Trim(IIf(IsDBNull(oDR.Item("PremiseCode")), "", oDR.Item("PremiseCode")))
        ' Account and premise codes are joined and stripped of dashes and spaces: "12-34" and "5
        ' 6" give "123456".
        sTemp = Trim(IIf(IsDBNull(oDR.Item("AccountNmbr")), "", oDR.Item("AccountNmbr"))) & Trim(IIf(IsDBNull(oDR.Item("PremiseCode")), "", oDR.Item("PremiseCode")))
        sTemp = sTemp.Replace("-", "")
        sTemp = sTemp.Replace(" ", "")
        Try
            ' For Belriro files a leading "01" or "02" is dropped when the value is longer than
            ' two characters: "0112345" becomes "12345".
            If _bIsBelriro AndAlso sTemp.Length > 2 AndAlso (sTemp.Substring(0, 2) = "01" Or sTemp.Substring(0, 2) = "02") Then
                sTemp = sTemp.Remove(0, 2)
            End If
        Catch
        End Try

        Try
            ' For _IsCitizens the value is rebuilt from the raw codes: after removing
            ' non-alphanumerics, the last six characters become a premise code zero-filled to 7
            ' and the rest an account zero-filled to 9. For example, "12-3456" with "789012" gives
            ' "0001234560789012". With fewer than six characters, Left gets a negative length and
            ' throws; the catch keeps the cleaned value, and the zero-fill below applies.
            If _IsCitizens Then
                sTemp = sAcctNmbr + sPremCode

                sTemp = RemoveNonAlphaNumeric(sTemp)
                sPremCode = Right(sTemp, 6).PadLeft(7, "0")
                sAcctNmbr = Left(sTemp, sTemp.Length - 6).PadLeft(9, "0")

                sTemp = sAcctNmbr + sPremCode
            End If
        Catch
        End Try

        ' Values longer than 16 characters keep their first 16, and shorter ones are zero-filled
        ' on the left.
        sTemp = Left(sTemp, 16)
        oSB.Append("0", 16 - sTemp.Length)
        oSB.Append(sTemp)

        ' Amount in cents as 10 digits: 125.50 gives 12550 and "0000012550". CInt rounds halves to
        ' even, so 0.125 gives 12 cents, and a null amount gives ten zeros.
        sTemp = CInt(IIf(IsDBNull(oDR.Item("ClaimAmount")), 0, oDR.Item("ClaimAmount")) * 100)
        oSB.Append("0", 10 - sTemp.Length)
        oSB.Append(sTemp)

        oSB.Append(" ")

        ' When SSNs are not to be printed the field is nine spaces. Otherwise the SSN is cut to
        ' nine characters and zero-filled on the left.
        If oAgency.PrintSSNOnTransmittals <> True Then
            sTemp = ""
            oSB.Append(" ", 9 - sTemp.Length)
        Else
            sTemp = Left(IIf(IsDBNull(oDR.Item("HOHSSN")), "", oDR.Item("HOHSSN")), 9)
            oSB.Append("0", 9 - sTemp.Length)
        End If
        oSB.Append(sTemp)

        sTemp = Left(IIf(IsDBNull(oDR.Item("ClaimStatus")), "", oDR.Item("ClaimStatus")), 1)
        oSB.Append("0", 1 - sTemp.Length)
        oSB.Append(sTemp)

        ' Category code: "E" when any elderly member is counted, which takes precedence over "D"
        ' for disabled, otherwise "R". The one-character padding never adds anything here.
        If oDR.Item("NumElderly") > 0 Then
            sTemp = "E"
        Else
            If oDR.Item("NumDisabled") > 0 Then
                sTemp = "D"
            Else
                sTemp = "R"
            End If
        End If
        oSB.Append("0", 1 - sTemp.Length)
        oSB.Append(sTemp)

        oSB.Append("0        ")
        oSB.Append(" ")

        ' EDIFundName is used unless it is empty, in which case FundName is used. The result is
        ' cut to 7 characters and space-filled.
        sTemp = Left(IIf(oDR.Item("EDIFundName") = "", oDR.Item("FundName"), oDR.Item("EDIFundName")), 7)
        oSB.Append(sTemp)
        oSB.Append(" ", 7 - sTemp.Length)

        ' ClaimTier is appended as is, so the record length depends on its width.
        oSB.Append(oDR.Item("ClaimTier"))
        oSB.Append(" ", 2)
        oAgency = Nothing
        Return oSB.ToString
    End Function

    ''' <summary>
    ''' \w keeps letters, digits and underscore, so the second Replace removes underscores too:
    ''' "AB-1_2 c" becomes "AB12c".
    ''' </summary>
    Private Function RemoveNonAlphaNumeric(Source As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(Source, "[^\w]", "").Replace("_", "")
    End Function
    ''' <summary>
    ''' Tax record "8": the tax in cents, zero-filled to 10 digits, then 64 spaces. Rows without
    ''' HasTaxAmount or with a null TaxAmount write ten zeros.
    ''' </summary>
    Private Function CreateClaimTax(ByVal oDR As DataRow) As String
        Dim oSB As New StringBuilder
        Dim nTaxAmount As Double = 0
        Dim sTaxAmt As String

        oSB.Append("8")

        If oDR.Item("HasTaxAmount") AndAlso Not IsDBNull(oDR.Item("TaxAmount")) Then
            nTaxAmount = oDR.Item("TaxAmount")
        End If

        sTaxAmt = CInt(nTaxAmount * 100)
        oSB.Append("0", 10 - sTaxAmt.Length)
        oSB.Append(sTaxAmt)

        oSB.Append(" ", 64)

        Return oSB.ToString
    End Function

    ''' <summary>
    ''' Batch footer "4": the batch key fields from the view's first row, then the payment total in
    ''' cents as 12 digits and the record count as 6. For example, 1234.56 over 3 rows gives
    ''' "000000123456" and "000003". CLng allows totals past the Integer range used for single
    ''' amounts.
    ''' </summary>
    Private Function CreateBatchFooter(ByRef oDV As DataView, ByVal nBatchPaymentTotal As Double, ByVal nPaymentCount As Integer, ByVal nBatchTaxTotal As Double) As String
        Dim oSB As New StringBuilder
        Dim sTemp As String
        Dim oDR As DataRow

        oDR = oDV.Item(0).Row

        oSB.Append("4") 'position 1

        'positions 2-3, RTE
        sTemp = Left(IIf(IsDBNull(oDR.Item("BatchHeaderSourceCode")), "", oDR.Item("BatchHeaderSourceCode")), 2)
        oSB.Append("0", 2 - sTemp.Length)
        oSB.Append(sTemp)

        'positions 4-6, AGCY    
        sTemp = Left(IIf(IsDBNull(oDR.Item("BatchHeaderAgencyCode")), "", oDR.Item("BatchHeaderAgencyCode")), 3)
        oSB.Append("0", 3 - sTemp.Length)
        oSB.Append(sTemp)

        'positions 7-11, Batch number    
        sTemp = Left(IIf(IsDBNull(oDR.Item("BatchNmbr")), "", oDR.Item("BatchNmbr")), 5)
        oSB.Append("0", 5 - sTemp.Length)
        oSB.Append(sTemp)

        'positions 12-23, Total Dollars
        sTemp = CLng(nBatchPaymentTotal * 100).ToString
        oSB.Append("0", 12 - sTemp.Length)
        oSB.Append(sTemp)

        'positions 24-29, Total Records
        sTemp = nPaymentCount.ToString
        oSB.Append("0", 6 - sTemp.Length)
        oSB.Append(sTemp)

        ' With the tax total, 12 tax digits plus 34 spaces end the record at 75 characters;
        ' without it, 46 spaces do the same.
        If Now.ToShortDateString >= #7/1/2006# Then
            sTemp = CLng(nBatchTaxTotal * 100).ToString
            oSB.Append("0", 12 - sTemp.Length)
            oSB.Append(sTemp)
            oSB.Append(" ", 34)
        Else
            oSB.Append(" ", 46)
        End If
        Return oSB.ToString
    End Function

    ''' <summary>
    ''' File footer "5": the record count in 6 digits, a fixed batch count "001" matching the single
    ''' batch header each file gets, and the payment total in cents as 12 digits.
    ''' </summary>
    Private Function CreateFileFooter(ByRef odv As DataView, ByVal nBatchPaymentTotal As Double, ByVal nPaymentCount As Integer, ByVal nBatchTaxTotal As Double) As String
        Dim oSB As New StringBuilder
        Dim sTemp As String
        Dim oDR As DataRow

        oDR = odv.Item(0).Row

        oSB.Append("5") 'position 1

        '    position 2-7, Total number of Records 
        sTemp = nPaymentCount.ToString
        oSB.Append("0", 6 - sTemp.Length)
        oSB.Append(sTemp)

        '   position 8-10, Number Of Batches via Transmittal     
        oSB.Append("001")

        '   position 11-22 the total number of Dollars    
        sTemp = CLng(nBatchPaymentTotal * 100).ToString
        oSB.Append("0", 12 - sTemp.Length)
        oSB.Append(sTemp)

        ' Either branch ends the record at 75 characters: 12 tax digits plus 41 spaces, or 53
        ' spaces.
        If Now.ToShortDateString >= #7/1/2006# Then
            '   position 23-34 the total tax Dollars    
            sTemp = CLng(nBatchTaxTotal * 100).ToString
            oSB.Append("0", 12 - sTemp.Length)
            oSB.Append(sTemp)
            oSB.Append(" ", 41)
        Else
            oSB.Append(" ", 53)
        End If
        Return oSB.ToString
    End Function
#End Region

#End Region
End Class

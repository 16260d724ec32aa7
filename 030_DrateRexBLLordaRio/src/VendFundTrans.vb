' Drives the vendor fund transmittal screens: the constructor checks the user's rights and online
' state, then builds a vendor list with an added "All Vendors" row for a picker, while two helpers
' fill and pre-check a fund list. Each report method fetches a compressed DataSet from
' RIAAReportProxy, decompresses it, binds it to a report, runs it and shows it through
' ReportViewer over the parent form. TransmittalResponse parses a fixed-width vendor response file
' into corrected and rejected tables and reports both. RunTransmittals and RunMoratorium ask the
' server to create or reprint a batch, offer to write electronic files on a background thread,
' show the reports and return the batch number.
Imports Normetra
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.DorvaTor
Imports DrateRex.BL.DalvoNex
Imports DrateRex.BL.ZennoLio
Imports System.IO
Imports System.Text
Imports DrateRex.BL.RIAAReportLogic
Imports DrateRex.BL.RIAAMoratoriums
Imports DrateRex.BL.RIAALoanServices
Imports DrateRex.BL.Security.RIAAIdentity
Imports DrateRex.DataEntities

''' <summary>
''' Holds the parent form and a vendor table loaded once in the constructor; oUser, inherited
''' through Base, supplies rights checks, the acting agency and settings for every method.
''' </summary>
Friend Class VendFundTrans
	Inherits Base

#Region "Properties"

	''' <summary>
	''' Chooses which right the constructor demands before any data is loaded.
	''' </summary>
	Public Enum VendFundTransType
		RunTransmittals
		Reprint
	End Enum

	''' <summary>
	''' Owner form passed to ReportViewer for every report window this class opens.
	''' </summary>
	Private _oParent As Windows.Forms.Form
	Private _oVendors As VendorSource
	''' <summary>
	''' The table returned by the VendorSource's ObjectData; the "All Vendors" row built in the
	''' constructor is added to this table.
	''' </summary>
	Private _oVendorData As DataTable
	Private _oVendorView As DataView

	''' <summary>
	''' Sorted by VendorName and limited to active rows, so the added "All Vendors" row (IsActive
	''' True) always appears, placed alphabetically among the real names.
	''' </summary>
	Public ReadOnly Property Vendors() As DataView
		Get
			Return _oVendorView
		End Get
	End Property

	Public ReadOnly Property ParentForm() As Windows.Forms.Form
		Get
			Return _oParent
		End Get
	End Property
#End Region

#Region "Methods"
	''' <summary>
	''' Constructor
	''' </summary>
	''' <param name="oParent">Parent Form asking for the print</param>
	''' <param name="eType">Type being generated</param>
	''' <remarks></remarks>
	Public Sub New(ByVal oParent As Windows.Forms.Form, ByVal eType As VendFundTransType)

		' Running transmittals needs RunTransmittals; a reprint needs only Transmittals.
		' The check comes before the online check, so missing rights are reported first.
		If eType = VendFundTransType.RunTransmittals Then
			If Not oUser.CanDoThis(Security.RIAAIdentity.RIAAFunctions.RunTransmittals) Then
				Throw New DrateRex.BL.InvalidCredentialsException
			End If
		Else
			If Not oUser.CanDoThis(Security.RIAAIdentity.RIAAFunctions.Transmittals) Then
				Throw New DrateRex.BL.InvalidCredentialsException
			End If
		End If

		If Not Ping.IsOnline Then
			Throw New IsNotOnlineException
		End If

		_oParent = oParent

		'Define and load the Vendor data.
		_oVendors = New VendorSource
		_oVendors.LoadExisting(True, -1, -1, False, False)

		_oVendorData = _oVendors.ObjectData

		' Any row already keyed 0 is deleted so the list never shows two key-0 entries; only the
		' first match is removed.
		Dim oView As New DataView(_oVendorData)
		oView.RowFilter = "EAPVendorKey = 0"
		If oView.Count > 0 Then oView.Delete(0)

		' Key 0 is the "All Vendors" choice; it takes the acting agency's key and is marked active
		' so it passes the filter set below.
		Dim oNewRow As DataRow = _oVendorData.NewRow
		With oNewRow
			.Item("EAPVendorKey") = 0
			.Item("AgencyKey") = oUser.ActAsAgencyKey
			.Item("VendorName") = "All Vendors"
			.Item("IsActive") = True
		End With

		_oVendorData.Rows.Add(oNewRow)

		_oVendorView = New DataView(_oVendorData)
		_oVendorView.Sort = "VendorName"
		_oVendorView.RowFilter = "IsActive = True"
	End Sub

	''' <summary>
	''' Loads the fund types to the passed in object.
	''' </summary>
	''' <param name="oChk">CheckedListBox to load with available resources</param>
	''' <remarks></remarks>
	Public Sub LoadTransCheckedList(ByRef oChk As Windows.Forms.CheckedListBox)
		' Binds the fund rows sorted by description; each item becomes a DataRowView whose
		' EAPFPKey column DefaultCheckedList later reads.
		Dim oFunds As New FundingSource
		oFunds.LoadExisting(False)
		Dim oView As New DataView(oFunds.ObjectData)
		oView.Sort = "FundDescription"

		With oChk
			.DataSource = oView
			.DisplayMember = "FundDescription"
			.ValueMember = "EAPFPKey"
		End With
		oFunds = Nothing
	End Sub

	''' <summary>
	''' Selects defaults.  Must be called after load.
	''' </summary>
	''' <param name="oChk">CheckedListBox to load with defaults</param>
	''' <remarks></remarks>
	Public Sub DefaultCheckedList(ByRef oChk As Windows.Forms.CheckedListBox)
		' Items are DataRowView objects only after LoadTransCheckedList has set the DataSource, so
		' the cast below needs that call first.
		Dim nItem As Integer = 0
		Dim oRowVw As DataRowView
		For nItem = 0 To oChk.Items.Count - 1
			oRowVw = oChk.Items(nItem)

			' Keys 1, 2, 5 and 6 have empty cases that fall out of the Select to the
			' SetItemChecked call; every other key skips it. With keys 1, 3 and 5, only the items
			' for 1 and 5 are checked. Items are never unchecked here.
			Select Case CType(oRowVw.Row.Item("EAPFPKey"), Integer)
				Case 1
				Case 2
				Case 5
				Case 6
				Case Else
					Continue For
			End Select

			oChk.SetItemChecked(nItem, True)
		Next


	End Sub

	''' <summary>
	''' Outputs the Transmittal Summary report
	''' </summary>
	''' <remarks></remarks>
	Public Sub TransmittalSummary(Optional ByVal nBatchNumber As Integer = 0)
		'Run the report.
		Dim oSum As New rptTransmittalSummary
		Dim oData As DataSet
		' The server data comes back compressed; the report binds to the table named "table"
		' inside the decompressed DataSet.
		oData = Normetra.Utils.Compression.DecompressDataSet(RIAAReportProxy.getTransmittalSummary(nBatchNumber))
		oSum.DataSource = oData
		oSum.DataMember = "table"
		oSum.Run()
		ReportViewer.ViewReport(_oParent, oSum.Document)
	End Sub

	''' <summary>
	''' Outputs the Transmittal Breakdown Detail report
	''' </summary>
	''' <remarks></remarks>
	Public Sub TransmittalBreakdownDetail(Optional ByVal nBatchNumber As Integer = 0, Optional ByVal sTransnumber As String = "")
		'Run the report.
		Dim oSum As New rptTransmittalBreakdownDetail
		Dim oData As DataSet
		oData = Normetra.Utils.Compression.DecompressDataSet(RIAAReportProxy.getTransmittalBreakdownDetail(nBatchNumber, sTransnumber))
		' Only this report refuses an empty result: an informational exception is raised before
		' any viewer opens, while the other reports are shown even when empty.
		If oData.Tables(0).Rows.Count = 0 Then
			Throw New RIAAInformationException("No data matched the criteria entered.", "", Windows.Forms.MessageBoxIcon.Asterisk, False)
		End If
		oSum.DataSource = oData
		oSum.DataMember = "table"
		oSum.Run()
		ReportViewer.ViewReport(_oParent, oSum.Document)
	End Sub

	Public Sub TransmittalBreakdownSummary(Optional ByVal nBatchNumber As Integer = 0, Optional ByVal sTransnumber As String = "")
		'Run the report.
		Dim oSum As New rptTransmittalBreakdownSummary
		Dim oData As DataSet
		oData = Normetra.Utils.Compression.DecompressDataSet(RIAAReportProxy.getTransmittalBreakdownSummary(nBatchNumber, sTransnumber))
		oSum.DataSource = oData
		oSum.DataMember = "table"
		oSum.Run()
		ReportViewer.ViewReport(_oParent, oSum.Document)
	End Sub

	''' <summary>
	''' Output Transmittal Summary Totals Report
	''' </summary>
	''' <remarks></remarks>
	Public Sub TransmittalBreakdownSummaryTotals(Optional ByVal nBatchNumber As Integer = 0, Optional ByVal sTransnumber As String = "")
		'Run the report.
		Dim oSum As New rptTransmittalBreakdownSummaryTotals
		Dim oData As DataSet
		Dim nCtr As Integer = 1
		' Reuses the Breakdown Summary server call and adds ColKey numbered 1 to n in the order
		' the server returned rows; with three rows they get 1, 2 and 3, and that order survives
		' the sort applied below.
		oData = Normetra.Utils.Compression.DecompressDataSet(RIAAReportProxy.getTransmittalBreakdownSummary(nBatchNumber, sTransnumber))
		oData.Tables(0).Columns.Add("ColKey", GetType(Integer))
		Dim oRow As DataRow
		For Each oRow In oData.Tables(0).Rows
			oRow.Item("ColKey") = nCtr
			nCtr += 1
		Next
		Dim oView As New DataView(oData.Tables(0))
		oView.Sort = "BatchNmbr, TransmittalNmbr, VendorName, LocationDesc, FundName"
		' The report binds to the sorted view itself, so no DataMember is set here.
		oSum.DataSource = oView
		oSum.Run()
		ReportViewer.ViewReport(_oParent, oSum.Document)
	End Sub

	Public Sub UnpaidTransmittals()
		Dim oTrans As New rptUnpaidTransmittals
		Dim oData As DataSet
		' Takes no batch filter; the server call has no parameters.
		oData = Normetra.Utils.Compression.DecompressDataSet(RIAAReportProxy.getUnpaidTransmittals())
		oTrans.DataSource = oData
		oTrans.DataMember = "table"
		oTrans.Run()
		ReportViewer.ViewReport(_oParent, oTrans.Document)
	End Sub

	Public Sub TransmittalsByCounty(Optional ByVal nBatchNumber As Integer = 0)
		Dim oCounty As New rptTransmittalsByCounty
		Dim oData As DataSet
		oData = Normetra.Utils.Compression.DecompressDataSet(RIAAReportProxy.getTransmittalsByCounty(nBatchNumber))
		oCounty.DataSource = oData
		oCounty.DataMember = "table"
		oCounty.Run()
		ReportViewer.ViewReport(_oParent, oCounty.Document)
	End Sub

	Public Sub TransmittalResponse(ByVal sFileName As String)
		' The reader is opened before the Try, so a missing or locked file raises its own
		' exception rather than the FileLoadException below.
		Dim [oF] As New StreamReader(sFileName)
		' Header values from type 2 records and names from type 6 records persist across
		' iterations and are copied into every following type 3 record until a later record
		' replaces them.
		Dim sLine As String = "", sTrans As String = "", sBatch As String = "", sAccountNmbr As String = ""
		Dim dDateOfDownload As Date
		Dim sVendorCode As String = "", sFirstName As String = "", sLastName As String = "", sHouseNmbr As String = "", sAddress As String = "", sCity As String = "", sPremiseCode As String = ""
		Dim sResponseCode As String = "", sResponseDetail As String = ""
		Dim sSSN As String = ""
		Dim nRecordType As Integer = 0
		Dim oVendorResponseRejectedDS As New VendorResponseDS
		Dim oVendorResponseCorrectedDS As New VendorResponseDS
		Dim oVendorResponseRow As DataRow
		Dim sMsg As String = ""
		Dim oSummaryTotals As New rptTransmittalResponseCorrected
		Dim oSummary As New rptTransmittalResponseRejected
		Dim bHasError As Boolean = False
		Dim objectsBuilder As New StringBuilder
		Dim nClaimAmount As Double

		Try
			Do
				' At end of file ReadLine returns Nothing; Left then yields an empty string, so
				' the line matches no record type and reaches the ignore branch instead of
				' throwing.
				sLine = [oF].ReadLine

				' Each line's first character is its record type, and nRecordType holds the type last
				' accepted. Allowed order: 1 first; 2 after 1 or 4; 6 after 2 or 3; 3 after 2, 6
				' or 3; 4 after 3; 5 after 4. Types 7 and 8 are accepted anywhere. Any other line
				' throws and the whole file is rejected.
				If nRecordType = 0 And Left(sLine, 1) = "1" Then
					nRecordType = 1
				ElseIf (nRecordType = 1 Or nRecordType = 4) And Left(sLine, 1) = "2" Then
					nRecordType = 2
					' Mid positions are 1-based: the transmittal number is characters 18 to 32,
					' the batch 7 to 11, the vendor code 26 to 29.
					sTrans = Mid(sLine, 18, 15).Trim
					sBatch = Mid(sLine, 7, 5)
					' The date text is assembled from characters 14-15, then 12-13, then 16-17,
					' joined by slashes and converted under the current culture's rules; a failed
					' conversion lands in the Catch and rejects the whole file.
					dDateOfDownload = CType(Mid(sLine, 14, 2) & "/" & Mid(sLine, 12, 2) & "/" & Mid(sLine, 16, 2), Date)
					sVendorCode = (Mid(sLine, 26, 4))

				ElseIf (nRecordType = 2 Or nRecordType = 3) And Left(sLine, 1) = "6" Then
					nRecordType = 6
					sFirstName = Mid(sLine, 2, 15).Trim
					sLastName = Mid(sLine, 17, 15).Trim
					sHouseNmbr = Mid(sLine, 32, 10).Trim
					sAddress = Mid(sLine, 42, 25).Trim
					sCity = Mid(sLine, 67, 9).Trim

				ElseIf (nRecordType = 2 Or nRecordType = 6 Or nRecordType = 3) And Left(sLine, 1) = "3" Then
					nRecordType = 3
					sAccountNmbr = Mid(sLine, 18, 9).Trim
					sPremiseCode = Mid(sLine, 27, 7).Trim
					sSSN = Mid(sLine, 45, 9).Trim
					sResponseCode = Mid(sLine, 65, 1)
					sResponseDetail = Mid(sLine, 66, 10).Trim
					' Characters 34 to 43 hold the amount in whole cents: "0000012345" becomes
					' 123.45. Non-numeric text throws and rejects the file.
					nClaimAmount = CType(Mid(sLine, 34, 10), Double) / 100

					' Response code "1" goes to the corrected table and "2" to the rejected table;
					' a record with any other code is read but adds no row.
					If sResponseCode = "1" Then
						oVendorResponseRow = oVendorResponseCorrectedDS.Tables("VendorResponse").NewRow
						With oVendorResponseRow
							.Item("TransmittalNmbr") = sTrans
							.Item("BatchNmbr") = sBatch
							.Item("ResponseDate") = dDateOfDownload
							.Item("VendorCode") = sVendorCode
							.Item("FirstName") = sFirstName
							.Item("LastName") = sLastName
							.Item("HouseNmbr") = sHouseNmbr
							.Item("Address") = sAddress
							.Item("City") = sCity
							.Item("AccountNmbr") = sAccountNmbr
							.Item("PremiseCode") = sPremiseCode
							.Item("SSN") = sSSN
							.Item("ResponseCode") = sResponseCode
							.Item("ResponseDetail") = sResponseDetail
							.Item("ClaimAmount") = nClaimAmount
							.Item("AgencyName") = oUser.ActAsAgencyName
							.Item("AccountPremise") = sAccountNmbr & sPremiseCode
						End With
						oVendorResponseCorrectedDS.Tables("VendorResponse").Rows.Add(oVendorResponseRow)
					ElseIf (sResponseCode = "2") Then
						' A rejected record with a blank SSN queues account plus premise for a
						' server lookup after parsing; account "123" with premise "45" appends
						' "12345,".
						If sSSN = "" Then
							'no SSN - look it up afterwards
							bHasError = True
							objectsBuilder.Append(sAccountNmbr & sPremiseCode & ",")
						End If

						' Detail codes not listed keep their raw text from the file.
						Select Case sResponseDetail
							Case "23" : sResponseDetail = "Mismatched Detail/Batch"
							Case "81" : sResponseDetail = "Invalid Claim-Type code"
							Case "82" : sResponseDetail = "Invalid USF level/code"
							Case "83" : sResponseDetail = "Invalid Return-Code"
							Case "84" : sResponseDetail = "Invalid Reject-Code"
							Case "85" : sResponseDetail = "Invalid Payment-Amount"
							Case "86" : sResponseDetail = "Invalid Account-number"
							Case "87" : sResponseDetail = "Mismatched SSN"
							Case "88" : sResponseDetail = "Mismatched Last-Name"
							Case "89" : sResponseDetail = "Mismatched First-Name"
							Case "90" : sResponseDetail = "Dublicate Transmission"
							Case "92" : sResponseDetail = "Bad character in account"
						End Select
						oVendorResponseRow = oVendorResponseRejectedDS.Tables("VendorResponse").NewRow
						With oVendorResponseRow
							.Item("TransmittalNmbr") = sTrans
							.Item("BatchNmbr") = sBatch
							.Item("ResponseDate") = dDateOfDownload
							.Item("VendorCode") = sVendorCode
							.Item("FirstName") = sFirstName
							.Item("LastName") = sLastName
							.Item("HouseNmbr") = sHouseNmbr
							.Item("Address") = sAddress
							.Item("City") = sCity
							.Item("AccountNmbr") = sAccountNmbr
							.Item("PremiseCode") = sPremiseCode
							.Item("SSN") = sSSN
							.Item("ResponseCode") = sResponseCode
							.Item("ResponseDetail") = sResponseDetail
							.Item("ClaimAmount") = nClaimAmount
							.Item("AgencyName") = oUser.ActAsAgencyName
							.Item("AccountPremise") = sAccountNmbr & sPremiseCode
						End With
						oVendorResponseRejectedDS.Tables("VendorResponse").Rows.Add(oVendorResponseRow)
					End If

				ElseIf nRecordType = 3 And Left(sLine, 1) = "4" Then
					' Types 4 and 5 carry no fields; they only advance the record-order state.
					nRecordType = 4

				ElseIf nRecordType = 4 And Left(sLine, 1) = "5" Then
					nRecordType = 5

				ElseIf sLine Is Nothing Or Left(sLine, 1) = "8" Or Left(sLine, 1) = "7" Then
					'Ignore this line - It's the summary line of all claims.

				Else
					' A bare exception is enough here, since the Catch replaces every failure with
					' the same FileLoadException.
					Throw New Exception
				End If

			Loop Until sLine Is Nothing
		Catch

			' Any exception inside the loop, including parse and conversion errors, ends the
			' method here, so rows already collected are never reported; the Finally still closes
			' the reader.
			Throw New System.IO.FileLoadException("Invalid File: The selected file cannot be recognized as a Vendor Transmittal Response File.")

		Finally
			[oF].Close()
		End Try

		' The lookup uses sBatch from the last type 2 record read, converted to Integer.
		If bHasError = True AndAlso objectsBuilder.Length > 0 Then
			' "12345,67890," becomes "12345,67890" before it is sent.
			objectsBuilder.Remove(objectsBuilder.Length - 1, 1) 'remove the last comma
			Try 'try and look up the SSN
				Dim oDS As DataSet
				Dim oView As DataView

				oDS = Normetra.Utils.Compression.DecompressDataSet(RIAAReportProxy.getTransmittalEDIResponseLookup(oUser.ActAsAgencyKey, CType(sBatch, Integer), objectsBuilder.ToString))
				oView = New DataView(oDS.Tables(0))
				' Every rejected row is matched, not only those queued, by comparing the lookup's
				' AccountNmbr with the row's AccountPremise; the first match overwrites the SSN,
				' name and address read from the file.
				For Each oVendorResponseRow In oVendorResponseRejectedDS.Tables(0).Rows
					oView.RowFilter = "AccountNmbr = '" + oVendorResponseRow.Item("AccountPremise") + "'"
					If oView.Count > 0 Then
						With oView(0)
							oVendorResponseRow.Item("SSN") = .Row("SSN")
							oVendorResponseRow.Item("FirstName") = .Row("FirstName")
							oVendorResponseRow.Item("LastName") = .Row("LastName")
							oVendorResponseRow.Item("HouseNmbr") = .Row("HouseNmbr")
							oVendorResponseRow.Item("Address") = .Row("Address")
							oVendorResponseRow.Item("City") = .Row("City")
						End With
					End If
				Next
			Catch ex As IsNotOnlineException
			End Try

		End If

		' The corrected report is shown first, then the rejected one; the message collects a line
		' for each table that came out empty.
		If oVendorResponseCorrectedDS.Tables("VendorResponse").Rows.Count = 0 Then
			sMsg = "There are no corrected claims in this transmittal response." & vbCr & vbCr
		Else
			oSummaryTotals.DataSource = oVendorResponseCorrectedDS
			oSummaryTotals.DataMember = "VendorResponse"
			oSummaryTotals.Run()
			ReportViewer.ViewReport(_oParent, oSummaryTotals.Document)
		End If

		If oVendorResponseRejectedDS.Tables("VendorResponse").Rows.Count = 0 Then
			sMsg &= "There are no rejected claims in this transmittal response."
		Else
			oSummary.DataSource = oVendorResponseRejectedDS
			oSummary.DataMember = "VendorResponse"
			oSummary.Run()
			ReportViewer.ViewReport(_oParent, oSummary.Document)
		End If

		' The exception is raised after any non-empty report is already on screen: with two
		' corrected and no rejected claims, the corrected report opens and the caller then gets
		' only the rejected-claims message.
		If sMsg <> "" Then
			Throw New DrateRex.BL.NoDataException(sMsg)
		End If


		[oF] = Nothing
		oVendorResponseRejectedDS.Dispose()
		oVendorResponseCorrectedDS.Dispose()

	End Sub

	''' <summary>
	''' Creates Moratorium transmittals and runs the moratorium report.
	''' </summary>
	''' <param name="bSelectAll">True to consider all vendors.</param>
	''' <param name="sSelected">Selected vendors/funds.</param>
	''' <param name="nOrder">Determines the sort order of the report.</param>
	''' <param name="bIsReprint">This identifies if the request is just reprinting (True) or new (False).</param>
	''' <param name="nBatchNumber">Batch number to reprint.</param>
	''' <param name="nEAPVendorKey">Vendor to limit to.</param>
	''' <param name="dEndClaimDate">End date of claim if reprinting.</param>
	''' <remarks></remarks>
	Public Function RunMoratorium(Optional ByVal bSelectAll As Boolean = False, Optional ByVal sSelected As String = "", Optional ByVal nOrder As Integer = 0, _
			 Optional ByVal bIsReprint As Boolean = True, _
								Optional ByVal nBatchNumber As Integer = 0, _
								Optional ByVal nEAPVendorKey As Integer = 0, _
								Optional ByVal dEndClaimDate As DateTime = #1/1/1900#) As Integer

		' dEndClaimDate left at its default of #1/1/1900# is sent as an empty string; any other
		' date goes as a short date string in the current culture.
		Dim oReport As New rpMoratoriumReport
		Dim dDate As String = ""
		'Call the server to see if CreateTransmittal is okay.
		If dEndClaimDate <> #1/1/1900# Then
			dDate = dEndClaimDate.ToShortDateString
		End If
		' Nothing from the server means no batch was produced; the method then returns 0 without
		' showing a report.
		Dim arrData() As Byte = RIAAReportProxy.getRunMoratoriums(oUser.ActAsAgencyKey, bSelectAll, sSelected, nOrder, bIsReprint, nBatchNumber, nEAPVendorKey, dDate)
		If Not arrData Is Nothing Then

			Dim oData As DataSet = Normetra.Utils.Compression.DecompressDataSet(arrData)

			Dim oViewEDI As New DataView(oData.Tables(0))
			' Rows flagged for electronic transmittals only decide whether to ask; EDIGeneration
			' receives the whole table.
			oViewEDI.RowFilter = "DoesElectronicTransmittals = True"
			If oViewEDI.Count > 0 Then

				Dim sMsg As String = "Data files containing the transmittal information can be created for some of" _
				 & " the affected vendors.  The files will be created in '" & Normetra.Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("vendoredidownloadfiles") & "'.  After the" _
				 & " files are created, you will need to send them to the appropriate vendor. A summary signature" _
				 & " page will be generated for each and printed." _
				 & vbCr & vbCr & "Do you wish to create those files?"
				Dim oRslt = MessageBox.Show(sMsg, "Electronic Transmittals", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
				Dim oEDI As EDIGeneration
				If oRslt = Windows.Forms.DialogResult.Yes Then
					oEDI = New EDIGeneration(oData.Tables(0))
					' The file generation thread is started and not waited on, so the report below
					' runs while files are still being written from the same table.
					Dim oThread As New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf oEDI.GenerateMorattoriumEDIFiles))
					oThread.Start()
				End If
			End If
			If oData.Tables(0).Rows.Count > 0 Then
				' The returned batch number comes from the first row, replacing the value passed
				' in; with no rows the caller's own nBatchNumber is returned.
				nBatchNumber = CType(oData.Tables(0).Rows(0).Item("BatchNmbr"), Integer)
			End If

			Dim oViewSrt As New DataView(oData.Tables(0))
			' The moratorium report shows only rows whose ClaimAmount is 0.
			oViewSrt.RowFilter = "ClaimAmount = 0"
			' nOrder 0 sorts by bill-to last and first name; any other value, for example 1, gives
			' "AgencyKey,TransmittalNmbr,AccountNmbr".
			oViewSrt.Sort = "AgencyKey,TransmittalNmbr," + IIf(nOrder = 0, "BillToLastName, BillToFirstName", "AccountNmbr")
			oReport.DataSource = oViewSrt
			oReport.DataMember = "table"
			oReport.Run()
			ReportViewer.ViewReport(_oParent, oReport.Document)


			Return nBatchNumber
		Else
			Return 0
		End If

	End Function

	''' <summary>
	''' Same server, prompt and batch-number flow as RunMoratorium, but the main report shows every
	''' row and is followed by an optional remittance report and breakdown totals.
	''' </summary>
	Public Function RunTransmittals(Optional ByVal bSelectAll As Boolean = False, _
								Optional ByVal sSelected As String = "", _
								Optional ByVal nOrder As Integer = 0, _
								Optional ByVal bIsReprint As Boolean = True, _
								Optional ByVal nBatchNumber As Integer = 0, _
								Optional ByVal nEAPVendorKey As Integer = 0, _
								Optional ByVal dEndClaimDate As DateTime = #1/1/1900#) As Integer

		Dim oReport As New rptTransmittalsReport
		Dim dDate As String = ""
		'Call the server to see if CreateTransmittal is okay.
		If dEndClaimDate <> #1/1/1900# Then
			dDate = dEndClaimDate.ToShortDateString
		End If
		Dim arrData() As Byte = RIAAReportProxy.getRunTransmittals(oUser.ActAsAgencyKey, bSelectAll, sSelected, nOrder, bIsReprint, nBatchNumber, nEAPVendorKey, dDate)

		If Not arrData Is Nothing Then

			Dim oData As DataSet = Normetra.Utils.Compression.DecompressDataSet(arrData)

			Dim oViewEDI As New DataView(oData.Tables(0))
			oViewEDI.RowFilter = "DoesElectronicTransmittals = True"
			If oViewEDI.Count > 0 Then

				Dim sMsg As String = "Data files containing the transmittal information can be created for some of" _
				 & " the affected vendors.  The files will be created in '" & Normetra.Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("vendoredidownloadfiles") & "'.  After the" _
				 & " files are created, you will need to send them to the appropriate vendor. A summary signature" _
				 & " page will be generated for each and printed." _
				 & vbCr & vbCr & "Do you wish to create those files?"
				Dim oRslt = MessageBox.Show(sMsg, "Electronic Transmittals", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
				Dim oEDI As EDIGeneration
				If oRslt = Windows.Forms.DialogResult.Yes Then
					oEDI = New EDIGeneration(oData.Tables(0))
					Dim oThread As New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf oEDI.GenerateTransmittalEDIFiles))
					oThread.Start()
				End If
			End If
			If oData.Tables(0).Rows.Count > 0 Then
				nBatchNumber = CType(oData.Tables(0).Rows(0).Item("BatchNmbr"), Integer)
			End If

			Dim oViewSrt As New DataView(oData.Tables(0))
			oViewSrt.Sort = "AgencyKey,TransmittalNmbr," + IIf(nOrder = 0, "BillToLastName, BillToFirstName", "AccountNmbr")

			' The remittance view works over a separate copy of the table, filtered to negative
			' amounts and sorted the same way as the main report.
			Dim oViewRmt As New DataView(oData.Tables(0).Copy)
			oViewRmt.RowFilter = "ClaimAmount < 0"
			oViewRmt.Sort = "AgencyKey,TransmittalNmbr," + IIf(nOrder = 0, "BillToLastName, BillToFirstName", "AccountNmbr")

			oReport.DataSource = oViewSrt
			oReport.DataMember = "table"
			oReport.Run()
			ReportViewer.ViewReport(_oParent, oReport.Document)

			'Display Remittance Report if there are claims with negative amounts
			If oViewRmt.Count > 0 Then
				Dim oReportRmt As New rptRemittanceReport
				oReportRmt.DataSource = oViewRmt
				oReportRmt.DataMember = "table"
				oReportRmt.Run()
				ReportViewer.ViewReport(_oParent, oReportRmt.Document)
			End If

			' Answering Yes makes a second server call for the breakdown totals of the batch
			' number resolved above.
			If MessageBox.Show("Would you like to print the Transmittal Breakdown by Remote Location Report?", _
				   "Transmittals", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
				TransmittalBreakdownSummaryTotals(nBatchNumber)
			End If

			Return nBatchNumber
		Else
			Return 0
		End If

	End Function

	Public Sub TransmittalReportByTransNum(Optional ByVal nOrder As Integer = 0, Optional ByVal sTransNum As String = "")
		Dim oReport As New rptTransmittalsReport
		' Decompresses through the inherited DeCompressDataSet rather than the utility call the
		' other methods use.
		Dim oData As DataSet = Me.DeCompressDataSet(RIAAReportProxy.getTransmittalReportByTransNumber(nOrder, sTransNum))

		' Unlike RunTransmittals, the remittance report is shown before the electronic-file prompt
		' and before the main report.
		Dim oViewRmt As New DataView(oData.Tables(0).Copy)
		oViewRmt.RowFilter = "ClaimAmount < 0"
		oViewRmt.Sort = "AgencyKey,TransmittalNmbr," + IIf(nOrder = 0, "BillToLastName, BillToFirstName", "AccountNmbr")

		'Display Remittance Report if there are claims with negative amounts
		If oViewRmt.Count > 0 Then
			Dim oReportRmt As New rptRemittanceReport
			oReportRmt.DataSource = oViewRmt
			oReportRmt.DataMember = "table"
			oReportRmt.Run()
			ReportViewer.ViewReport(_oParent, oReportRmt.Document)
		End If

		Dim oViewEDI As New DataView(oData.Tables(0))
		oViewEDI.RowFilter = "DoesElectronicTransmittals = True"
		If oViewEDI.Count > 0 Then

			Dim sMsg As String = "Data files containing the transmittal information can be created for some of" _
			 & " the affected vendors.  The files will be created in '" & Normetra.Utils.FileSystem.ApplicationPath & oUser.ApplicationSettings("vendoredidownloadfiles") & "'.  After the" _
			 & " files are created, you will need to send them to the appropriate vendor. A summary signature" _
			 & " page will be generated for each and printed." _
			 & vbCr & vbCr & "Do you wish to create those files?"
			Dim oRslt = MessageBox.Show(sMsg, "Electronic Transmittals", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
			Dim oEDI As EDIGeneration
			If oRslt = Windows.Forms.DialogResult.Yes Then
				oEDI = New EDIGeneration(oData.Tables(0))
				Dim oThread As New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf oEDI.GenerateTransmittalEDIFiles))
				oThread.Start()
			End If
		End If

		' The main report uses an unsorted view, so rows appear in the order the server returned;
		' nOrder here affects only the server query and the remittance sort.
		Dim oView As New DataView(oData.Tables(0))
		oReport.DataSource = oView
		oReport.DataMember = "table"
		oReport.Run()

		ReportViewer.ViewReport(_oParent, oReport.Document)

	End Sub

#End Region

End Class

' Runs stored procedures for claims processing. One passes a list of transmittal keys as a single
' string and returns the result set as compressed bytes from RunSPCompressedDS. The other records
' the draw key for one transmittal.
Imports System.Data.SqlClient

Namespace SupportingData.ADMS.Claims
	Public Class ClaimsProcessingServer
		Inherits Base

		Public Sub New()
			MyBase.New()
		End Sub

		Public Function GetClaimsDataFromTransmittals(ByVal TransmittalKeys As String) As Byte()
			Dim oCmd As SqlCommand = getRoeCommand()
			With oCmd
				.CommandText = "ADMS.ClaimsFromTransmittals_sel"
				' Built with the full SqlParameter constructor to set a VarChar size of 214000 for
				' the whole key list, and to mark it as an input parameter that allows nulls.
				.Parameters.Add(New SqlParameter("@TransmittalKeyList", SqlDbType.VarChar, 214000, ParameterDirection.Input, True, 0, 0, "", DataRowVersion.Current, TransmittalKeys))
			End With
			Return RunSPCompressedDS(oCmd)
		End Function

		''' <summary>
		''' Records the ADMS draw a transmittal's claims became.
		''' </summary>
		Public Sub SetDrawKeyForTransmittal(ByVal TransmittalKey As Integer, ByVal ADMS_DrawKey As Integer)
			Dim oCmd As SqlCommand = getRoeCommand()
			With oCmd
				.CommandText = "TransmittalDrawKey_upd"
				.Parameters.Add("@TransmittalKey", SqlDbType.Int).Value = TransmittalKey
				.Parameters.Add("@ADMS_DrawKey", SqlDbType.Int).Value = ADMS_DrawKey
			End With
			runSP(oCmd)
		End Sub

	End Class
End Namespace

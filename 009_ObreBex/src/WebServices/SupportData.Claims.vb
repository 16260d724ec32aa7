Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace WebServices

''' <summary>
''' SupportData.asmx, the claims part: transmittals as ADMS claims (their data, draw keys,
''' retraction and vendor corrections), batch claims, the notify letter utility and the timing call.
''' </summary>
Partial Public Class SupportData

#Region "Transmittals and ADMS claims"
    ''' <summary>
    ''' The keys travel as one string to a new ClaimsProcessingServer, which returns the claim data
    ''' as bytes.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetClaimsDataFromTransmittals(ByVal TransmittalKeys As String) As Byte()
        UseCredentials()
        Return New SupportingData.ADMS.Claims.ClaimsProcessingServer().GetClaimsDataFromTransmittals(TransmittalKeys)
    End Function

    ''' <summary>
    ''' Both integers go unchanged to ClaimsProcessingServer.SetDrawKeyForTransmittal after
    ''' UseCredentials. Nothing is returned.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SetDrawKeyForTransmittal(ByVal TransmittalKey As Integer, ByVal ADMS_DrawKey As Integer)
        UseCredentials()
        Dim o As New SupportingData.ADMS.Claims.ClaimsProcessingServer
        o.SetDrawKeyForTransmittal(TransmittalKey, ADMS_DrawKey)
    End Sub

    ''' <summary>
    ''' Retraction goes through ObreBex.Reports.Transmittals, the same class the report web methods
    ''' use, not through ClaimsProcessingServer.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub RetractTransmittal(ByVal TransmittalKey As Integer)
        UseCredentials()
        Dim o As New ObreBex.Reports.Transmittals
        o.RetractTransmittal(TransmittalKey)
    End Sub

    ''' <summary>
    ''' The client's edited DataSet is handed whole to Transmittals.SaveTransmittalClaimUpdates.
    ''' Nothing is returned.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub SaveTransmittalClaimUpdates(ByVal oDS As DataSet)
        UseCredentials()
        Dim o As New ObreBex.Reports.Transmittals
        o.SaveTransmittalClaimUpdates(oDS)
    End Sub
#End Region

#Region "Batch claims"
    ''' <summary>
    ''' HeaderAgencyKey is combined with the caller's DataSet, and the bytes from
    ''' BatchClaims.QualifiedClaimsList are returned.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetQualifiedClaimsList(ByVal oDS As DataSet) As Byte()
        UseCredentials()
        Return New SupportingData.BatchClaims().QualifiedClaimsList(HeaderAgencyKey, oDS)
    End Function

    ''' <summary>
    ''' The claim count and allocated total are forwarded with the header agency. The reply is the
    ''' Double array that BatchClaims.CreateBatchClaims returns.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function CreateBatchClaims(ByVal oDS As DataSet, ByVal TtlClaims As Integer, ByVal TtlAllocatedAmt As Decimal) As Double()
        UseCredentials()
        Return New SupportingData.BatchClaims().CreateBatchClaims(HeaderAgencyKey, oDS, TtlClaims, TtlAllocatedAmt)
    End Function

    ''' <summary>
    ''' The ID is checked together with HeaderAgencyKey.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function ChkBatchClaimID(ByVal BatchClaimID As String) As Byte()
        UseCredentials()
        Return New SupportingData.BatchClaims().ChkBatchClaimID(HeaderAgencyKey, BatchClaimID)
    End Function

    ''' <summary>
    ''' Only the batch claim ID is forwarded; no agency key goes with it.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function GetBatchClaimsByBatchId(ByVal BatchClaimID As String) As Byte()
        UseCredentials()
        Return New SupportingData.BatchClaims().GetBatchClaimsByBatchId(BatchClaimID)
    End Function
#End Region

    ''' <summary>
    ''' Takes no arguments and returns nothing; a new RunNotifyLtrUtilServer is created and run
    ''' after UseCredentials.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Sub RunNotifyLtrUtil()
        UseCredentials()
        Dim o As New RunNotifyLtrUtilServer
        o.RunNotifyLtrUtil()
    End Sub

    ''' <summary>
    ''' Returns the string from a new TracingServer, after UseCredentials.
    ''' </summary>
    <WebMethod(), SoapHeader("RIAACredentialsValue")> _
    Public Function SampleDataCall() As String
        UseCredentials()
        Return New TracingServer().SampleDataCall()
    End Function

End Class

End Namespace

''' <summary>
''' The notification letter for one application: the agency, the head of household and the
''' address it goes to, the application's date and key, its EAP status and the EAP benefit.
''' </summary>
Public Class rptIndividualApplicantNotificationReport
    Inherits DrateRex.BL.ZennoLio.PlainReport

    Private oUser As RIAAIdentity = Threading.Thread.CurrentPrincipal.Identity

    Public Sub New(ByVal oApplication As DrateRex.BL.App.Application)
        MyBase.New("EAP Notification Letter")
        HeaderField("txtAgencyName", "Agency", "AgencyName")
        HeaderField("txtHOH", "Head of Household", "HOHName")
        HeaderField("txtAddress", "Address", "Address")
        HeaderField("txtCityStateZip", "", "CityStateZip")
        HeaderField("txtApplicationKey", "Application Key", "ApplicationKey")
        HeaderField("txtApplicationDate", "Application Date", "ApplicationDate")
        HeaderField("txtEAPStatus", "EAP Status", "EAPStatus")
        HeaderField("txtBenefitEAP", "EAP Benefit", "BenefitEAP").OutputFormat = "c"
        Me.DataSource = OneRow(New String() {"AgencyName", "HOHName", "Address", "CityStateZip", "ApplicationKey", "ApplicationDate", "EAPStatus", "BenefitEAP"}, _
                               New Object() {oUser.ActAsAgencyName, oApplication.HOH.FullName, oApplication.Address, _
                                             RTrim(oApplication.City) & ", " & RTrim(oApplication.State) & " " & RTrim(oApplication.ZipCode), _
                                             oApplication.ApplicationKeyDisplay, oApplication.ApplicationDate.ToShortDateString, _
                                             oApplication.Codes.CodeNameByKey(oApplication.EAPStatus), oApplication.BenefitEAP})
    End Sub

End Class

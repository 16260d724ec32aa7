// Stands in for the outside ADMS claims-processing service: the types its SOAP operations carry,
// as 022's ADMS/Claims proxy sends and reads them (same names, element order and XML namespace).
using System.Xml.Serialization;

namespace ADMSDataService.Claims
{
    [XmlType(Namespace = RIAAClaimsProcessingService.NS)]
    public class AuthorizationToken
    {
        public string ApplicationToken;
        public string UserToken;
    }

    [XmlType(Namespace = RIAAClaimsProcessingService.NS)]
    public class Draw
    {
        public int DrawKey;
        public int TransmittalKey;
        public string ReferenceNumber;
        public string Comment;
        public Award Award;
        public Vendor Vendor;
        public LineItem[] LineItems;
        public ServiceError[] Errors;
    }

    [XmlType(Namespace = RIAAClaimsProcessingService.NS)]
    public class Award
    {
        public int Key;
    }

    [XmlType(Namespace = RIAAClaimsProcessingService.NS)]
    public class Vendor
    {
        public int Key;
        public string Name;
        public string ContactName;
        public string Street;
        public string City;
        public string State;
        public string Zipcode;
        public string PhoneNumber;
        public string EmailAddress;
    }

    [XmlType(Namespace = RIAAClaimsProcessingService.NS)]
    public class LineItem
    {
        public int LineItemKey;
        public decimal Amount;
    }

    [XmlType(Namespace = RIAAClaimsProcessingService.NS)]
    public class ServiceError
    {
        public int ErrorCode;
        public string ErrorMessage;
        public string ErrorDetails;
        public bool IsWarning;
    }
}

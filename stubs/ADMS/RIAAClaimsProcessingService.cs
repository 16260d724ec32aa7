// Stands in for the outside ADMS claims-processing web service ("RIAA Claims Processing Service",
// namespace https://ihcdaonline.com/ADMSDataService/Claims/RIAA) that 022's ADMS/Claims proxy
// calls: the 13 operations it declares, with its SOAP actions, element and parameter names.
// A token whose application or user the service does not know is refused with HTTP 401.
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Web.Services;
using System.Web.Services.Protocols;
using System.Xml.Serialization;

namespace ADMSDataService.Claims
{
    [WebService(Namespace = NS, Name = "RIAA Claims Processing Service")]
    [WebServiceBinding(Name = "RIAA Claims Processing ServiceSoap", Namespace = NS)]
    public class RIAAClaimsProcessingService : WebService
    {
        public const string NS = "https://ihcdaonline.com/ADMSDataService/Claims/RIAA";

        [WebMethod]
        [return: XmlElement("Response", IsNullable = true)]
        public string TestResponse()
        {
            return "RIAA Claims Processing Service " + DateTime.Now.ToString("s");
        }

        [WebMethod]
        [return: XmlElement("Authorized")]
        public bool VerifyApplicationAuthorization(AuthorizationToken Token)
        {
            return Store.Use(false, db => KnownApplication(db, Token));
        }

        /// <summary>Checks the login against the ADMS users and hands back the user's token.</summary>
        [WebMethod]
        [return: XmlElement("AuthorizedToken")]
        public AuthorizationToken AuthorizeUser(AuthorizationToken Token, string Login, string Password)
        {
            string userToken = Store.Use(false, db =>
            {
                if (!KnownApplication(db, Token)) return null;
                DataRow u = db.Tables["Users"].Rows.Cast<DataRow>().FirstOrDefault(r =>
                    string.Equals((string)r["Login"], Login, StringComparison.OrdinalIgnoreCase) && (string)r["Password"] == Password);
                return u == null ? null : (string)u["UserToken"];
            });
            if (userToken == null) return Refuse<AuthorizationToken>();
            return new AuthorizationToken { ApplicationToken = Token.ApplicationToken, UserToken = userToken };
        }

        [WebMethod]
        [return: XmlElement("Claim")]
        public Draw GetDraw(AuthorizationToken Token, int DrawKey)
        {
            if (!Authorized(Token)) return Refuse<Draw>();
            return Store.Use(false, db => ReadDraw(db, FindDraw(db, DrawKey)));
        }

        /// <summary>Keeps a claim without submitting it (a new one, or one saved before).</summary>
        [WebMethod]
        [return: XmlElement("Claim")]
        public Draw SaveClaim(AuthorizationToken Token, Draw Claim)
        {
            if (!Authorized(Token)) return Refuse<Draw>();
            return Store.Use(true, db => Keep(db, Claim, "Saved"));
        }

        /// <summary>Retracts a submitted draw.</summary>
        [WebMethod]
        public void RetractTransmittal(AuthorizationToken Token, int DrawKey)
        {
            if (!Authorized(Token)) { Refuse<object>(); return; }
            Store.Use(true, db =>
            {
                DataRow d = FindDraw(db, DrawKey);
                if ((string)d["Status"] != "Submitted")
                    throw new SoapException("Draw " + DrawKey + " is " + d["Status"] + ", not submitted", SoapException.ClientFaultCode);
                d["Status"] = "Retracted";
                return 0;
            });
        }

        /// <summary>Checks a claim against its award's budget and submits it as a draw.</summary>
        [WebMethod]
        [return: XmlElement("Claim")]
        public Draw SubmitClaim(AuthorizationToken Token, Draw Claim)
        {
            if (!Authorized(Token)) return Refuse<Draw>();
            return Store.Use(true, db => Keep(db, Claim, "Submitted"));
        }

        [WebMethod]
        [return: XmlElement("RIAAAwardsData")]
        public DataSet GetAwardInfoForRIAA(AuthorizationToken Token, int DevelopmentProgramKey)
        {
            if (!Authorized(Token)) return Refuse<DataSet>();
            return Store.Use(false, db =>
            {
                DataSet ds = AwardsData();
                foreach (DataRow a in Awards(db, r => (int)r["DevelopmentProgramKey"] == DevelopmentProgramKey))
                    ds.Tables["AwardInfo"].Rows.Add(a["AwardNumber"], a["ProgramName"], a["DevelopmentName"]);
                return ds;
            });
        }

        [WebMethod]
        [return: XmlElement("RIAAAwardsData")]
        public DataSet GetAwardListForRIAA(AuthorizationToken Token, string CommaDelimitedListOfDevelopmentProgramKeys)
        {
            if (!Authorized(Token)) return Refuse<DataSet>();
            var keys = Keys(CommaDelimitedListOfDevelopmentProgramKeys);
            return Store.Use(false, db =>
            {
                DataSet ds = AwardsData();
                foreach (DataRow a in Awards(db, r => keys.Contains((int)r["DevelopmentProgramKey"])))
                    ds.Tables["AwardList"].Rows.Add(a["DevelopmentProgramKey"], a["AwardNumber"], a["ProgramKey"], a["ProgramName"], a["DevelopmentName"]);
                return ds;
            });
        }

        /// <summary>The awards of the given programs that belong to the organization.</summary>
        [WebMethod]
        [return: XmlElement("RIAAAwardsData")]
        public DataSet GetAvailableRiaaEapAwards(AuthorizationToken Token, string CommaDelimitedListOfDevelopmentProgramKeys, int AdmsOrganizationKey)
        {
            if (!Authorized(Token)) return Refuse<DataSet>();
            var keys = Keys(CommaDelimitedListOfDevelopmentProgramKeys);
            return Store.Use(false, db =>
            {
                DataSet ds = AwardsData();
                foreach (DataRow a in Awards(db, r => keys.Contains((int)r["ProgramKey"]) && (int)r["OrganizationKey"] == AdmsOrganizationKey))
                    ds.Tables["AvailableEAPAwards"].Rows.Add(a["DevelopmentProgramKey"], a["AwardNumber"], a["ProgramKey"], a["ProgramName"], a["DevelopmentKey"], a["DevelopmentName"]);
                return ds;
            });
        }

        /// <summary>The award's budget lines with what has been claimed, paid and returned on each.</summary>
        [WebMethod]
        [return: XmlElement("RIAAAwardsData")]
        public DataSet GetLineItemsAndBudgetDetailsForRIAA(AuthorizationToken Token, int DevelopmentProgramKey)
        {
            if (!Authorized(Token)) return Refuse<DataSet>();
            return Store.Use(false, db =>
            {
                DataSet ds = AwardsData();
                foreach (DataRow b in db.Tables["Budgets"].Rows)
                {
                    if ((int)b["DevelopmentProgramKey"] != DevelopmentProgramKey) continue;
                    int key = (int)b["ProgramLineItemKey"];
                    DataRow li = db.Tables["ProgramLineItems"].Rows.Cast<DataRow>().FirstOrDefault(r => (int)r["ProgramLineItemKey"] == key);
                    decimal budget = (decimal)b["BudgetAmount"];
                    decimal submitted = Claimed(db, DevelopmentProgramKey, key, a => a > 0, "Submitted", "Paid");
                    decimal paid = Claimed(db, DevelopmentProgramKey, key, a => a > 0, "Paid");
                    decimal returned = -Claimed(db, DevelopmentProgramKey, key, a => a < 0, "Submitted", "Paid");
                    ds.Tables["LineItems"].Rows.Add(li == null ? DBNull.Value : li["LineItemGroupKey"], key,
                        li == null ? DBNull.Value : li["LineItemGroupDescription"], li == null ? DBNull.Value : li["LineItemTypeDesc"],
                        li == null ? DBNull.Value : li["DisplayOrder"], budget, submitted, paid, budget - submitted, returned);
                }
                return ds;
            });
        }

        [WebMethod]
        [return: XmlElement("RIAALineItemMaintenanceData")]
        public DataSet GetLineItemsByProgramKeyForRIAA(AuthorizationToken Token, int AdmsProgramKey)
        {
            if (!Authorized(Token)) return Refuse<DataSet>();
            return Store.Use(false, db => LineItemData(db, r => (int)r["ProgramKey"] == AdmsProgramKey));
        }

        [WebMethod]
        [return: XmlElement("RIAALineItemMaintenanceData")]
        public DataSet GetLineItemByProgramLineItemKeyForRIAA(AuthorizationToken Token, int AdmsProgramLineItemKey)
        {
            if (!Authorized(Token)) return Refuse<DataSet>();
            return Store.Use(false, db => LineItemData(db, r => (int)r["ProgramLineItemKey"] == AdmsProgramLineItemKey));
        }

        // ---- tokens

        static bool KnownApplication(DataSet db, AuthorizationToken t)
        {
            return t != null && t.ApplicationToken != null && db.Tables["Applications"].Rows.Cast<DataRow>()
                .Any(r => string.Equals((string)r["ApplicationToken"], t.ApplicationToken, StringComparison.OrdinalIgnoreCase));
        }

        static bool Authorized(AuthorizationToken t)
        {
            return Store.Use(false, db => KnownApplication(db, t) && t.UserToken != null && db.Tables["Users"].Rows.Cast<DataRow>()
                .Any(r => string.Equals((string)r["UserToken"], t.UserToken, StringComparison.OrdinalIgnoreCase)));
        }

        /// <summary>Answers the call with HTTP 401 and no body.</summary>
        T Refuse<T>()
        {
            Context.Response.StatusCode = 401;
            Context.Response.StatusDescription = "Unauthorized";
            Context.Response.SuppressContent = true;
            Context.ApplicationInstance.CompleteRequest();
            return default(T);
        }

        // ---- draws

        static DataRow FindDraw(DataSet db, int drawKey)
        {
            DataRow d = db.Tables["Draws"].Rows.Cast<DataRow>().FirstOrDefault(r => (int)r["DrawKey"] == drawKey);
            if (d == null) throw new SoapException("Draw " + drawKey + " not found", SoapException.ClientFaultCode);
            return d;
        }

        static Draw ReadDraw(DataSet db, DataRow d)
        {
            int key = (int)d["DrawKey"];
            DataRow v = db.Tables["Vendors"].Rows.Cast<DataRow>().FirstOrDefault(r => (int)r["Key"] == (int)d["VendorKey"]);
            return new Draw
            {
                DrawKey = key,
                TransmittalKey = (int)d["TransmittalKey"],
                ReferenceNumber = d["ReferenceNumber"] as string,
                Comment = d["Comment"] as string,
                Award = new Award { Key = (int)d["AwardKey"] },
                Vendor = v == null ? null : new Vendor
                {
                    Key = (int)v["Key"], Name = v["Name"] as string, ContactName = v["ContactName"] as string,
                    Street = v["Street"] as string, City = v["City"] as string, State = v["State"] as string,
                    Zipcode = v["Zipcode"] as string, PhoneNumber = v["PhoneNumber"] as string, EmailAddress = v["EmailAddress"] as string
                },
                LineItems = db.Tables["DrawLineItems"].Rows.Cast<DataRow>().Where(r => (int)r["DrawKey"] == key)
                    .Select(r => new LineItem { LineItemKey = (int)r["LineItemKey"], Amount = (decimal)r["Amount"] }).ToArray(),
                Errors = new ServiceError[0]
            };
        }

        /// <summary>
        /// Checks the claim and keeps it with the given status (a claim saved before is updated).
        /// A claim with errors is not kept and comes back with DrawKey 0 and its errors; warnings
        /// (a line claimed beyond its balance) come back with the kept draw.
        /// </summary>
        static Draw Keep(DataSet db, Draw claim, string status)
        {
            if (claim == null) throw new SoapException("No claim given", SoapException.ClientFaultCode);
            var errors = new List<ServiceError>();
            int awardKey = claim.Award == null ? 0 : claim.Award.Key;
            if (!db.Tables["Awards"].Rows.Cast<DataRow>().Any(r => (int)r["DevelopmentProgramKey"] == awardKey))
                errors.Add(new ServiceError { ErrorCode = 1001, ErrorMessage = "Award not found", ErrorDetails = "DevelopmentProgramKey " + awardKey });
            LineItem[] items = claim.LineItems ?? new LineItem[0];
            if (items.Length == 0)
                errors.Add(new ServiceError { ErrorCode = 1002, ErrorMessage = "The claim has no line items", ErrorDetails = "ReferenceNumber " + claim.ReferenceNumber });
            foreach (LineItem li in items)
            {
                DataRow b = db.Tables["Budgets"].Rows.Cast<DataRow>().FirstOrDefault(r => (int)r["DevelopmentProgramKey"] == awardKey && (int)r["ProgramLineItemKey"] == li.LineItemKey);
                if (b == null)
                    errors.Add(new ServiceError { ErrorCode = 1003, ErrorMessage = "Line item not in the award's budget", ErrorDetails = "ProgramLineItemKey " + li.LineItemKey + ", DevelopmentProgramKey " + awardKey });
                else if (li.Amount > 0 && li.Amount > (decimal)b["BudgetAmount"] - Claimed(db, awardKey, li.LineItemKey, a => a > 0, "Submitted", "Paid"))
                    errors.Add(new ServiceError { ErrorCode = 2001, IsWarning = true, ErrorMessage = "Claim exceeds the line item's balance", ErrorDetails = "ProgramLineItemKey " + li.LineItemKey + ", amount " + li.Amount });
            }
            DataRow d = null;
            if (claim.DrawKey > 0)
            {
                d = FindDraw(db, claim.DrawKey);
                if ((string)d["Status"] != "Saved")
                    throw new SoapException("Draw " + claim.DrawKey + " is already " + d["Status"], SoapException.ClientFaultCode);
            }
            if (errors.Any(e => !e.IsWarning))
            {
                claim.DrawKey = 0;
                claim.Errors = errors.ToArray();
                return claim;
            }

            DataTable draws = db.Tables["Draws"];
            if (d == null)
            {
                d = draws.NewRow();
                d["DrawKey"] = draws.Rows.Count == 0 ? 1 : draws.Rows.Cast<DataRow>().Max(r => (int)r["DrawKey"]) + 1;
                draws.Rows.Add(d);
            }
            int key = (int)d["DrawKey"];
            d["TransmittalKey"] = claim.TransmittalKey;
            d["ReferenceNumber"] = (object)claim.ReferenceNumber ?? DBNull.Value;
            d["Comment"] = (object)claim.Comment ?? DBNull.Value;
            d["AwardKey"] = awardKey;
            d["VendorKey"] = claim.Vendor == null ? 0 : claim.Vendor.Key;
            d["Status"] = status;
            DataTable dli = db.Tables["DrawLineItems"];
            foreach (DataRow r in dli.Rows.Cast<DataRow>().Where(r => (int)r["DrawKey"] == key).ToList()) dli.Rows.Remove(r);
            foreach (LineItem li in items) dli.Rows.Add(key, li.LineItemKey, li.Amount);
            if (claim.Vendor != null)
            {
                Vendor v = claim.Vendor;
                DataTable vendors = db.Tables["Vendors"];
                DataRow vr = vendors.Rows.Cast<DataRow>().FirstOrDefault(r => (int)r["Key"] == v.Key);
                if (vr == null) { vr = vendors.NewRow(); vendors.Rows.Add(vr); }
                vr.ItemArray = new object[] { v.Key, v.Name, v.ContactName, v.Street, v.City, v.State, v.Zipcode, v.PhoneNumber, v.EmailAddress };
            }
            Draw kept = ReadDraw(db, d);
            kept.Errors = errors.ToArray();
            return kept;
        }

        /// <summary>The sum of the line's amounts that pass the test, over the award's draws in the given states.</summary>
        static decimal Claimed(DataSet db, int awardKey, int lineItemKey, Func<decimal, bool> test, params string[] states)
        {
            var drawKeys = new HashSet<int>(db.Tables["Draws"].Rows.Cast<DataRow>()
                .Where(r => (int)r["AwardKey"] == awardKey && states.Contains((string)r["Status"])).Select(r => (int)r["DrawKey"]));
            return db.Tables["DrawLineItems"].Rows.Cast<DataRow>()
                .Where(r => drawKeys.Contains((int)r["DrawKey"]) && (int)r["LineItemKey"] == lineItemKey)
                .Select(r => (decimal)r["Amount"]).Where(test).Sum();
        }

        // ---- awards and line items, in the shapes of the client's typed data sets

        static IEnumerable<DataRow> Awards(DataSet db, Func<DataRow, bool> test)
        {
            return db.Tables["Awards"].Rows.Cast<DataRow>().Where(test);
        }

        static HashSet<int> Keys(string commaList)
        {
            var keys = new HashSet<int>();
            foreach (string s in (commaList ?? "").Split(','))
            {
                int k;
                if (int.TryParse(s.Trim(), out k)) keys.Add(k);
            }
            return keys;
        }

        static DataSet AwardsData()
        {
            var ds = new DataSet("RIAAAwardsData");
            Store.Table(ds, "AvailableEAPAwards", "DevelopmentProgramKey:int", "AwardNumber", "ProgramKey:int", "ProgramName", "DevelopmentKey:int", "DevelopmentName");
            Store.Table(ds, "AwardInfo", "AwardNumber", "ProgramName", "DevelopmentName");
            Store.Table(ds, "AwardList", "DevelopmentProgramKey:int", "AwardNumber", "ProgramKey:int", "ProgramName", "DevelopmentName");
            Store.Table(ds, "LineItems", "LineItemGroupKey:int", "ProgramLineItemKey:int", "LineItemGroupDescription", "LineItemTypeDesc", "DisplayOrder:int",
                "BudgetAmount:decimal", "TotalSubmittedClaims:decimal", "TotalPaidClaims:decimal", "BalanceToClaim:decimal", "TotalReturnOfFundsClaimed:decimal");
            return ds;
        }

        static DataSet LineItemData(DataSet db, Func<DataRow, bool> test)
        {
            var ds = new DataSet("RIAALineItemMaintenanceData");
            DataTable t = Store.Table(ds, "LineItemsByProgram", "ProgramLineItemKey:int", "LineItemGroupKey:int", "LineItemGroupDescription",
                "LineItemGroupDisplayOrder:int", "LineItemTypeKey:int", "LineItemTypeDesc");
            foreach (DataRow r in db.Tables["ProgramLineItems"].Rows.Cast<DataRow>().Where(test))
                t.Rows.Add(r["ProgramLineItemKey"], r["LineItemGroupKey"], r["LineItemGroupDescription"], r["LineItemGroupDisplayOrder"], r["LineItemTypeKey"], r["LineItemTypeDesc"]);
            return ds;
        }
    }
}

// Stands in for the outside ADMS claims-processing service: its data, kept in one XML file
// (appSettings StoreFile, default App_Data/adms.xml) so that what one call writes the next reads.
// Until the first write the data comes from the seed file (appSettings SeedFile, default
// App_Data/seed.xml): registered applications, ADMS users, awards, program line items, budgets.
using System;
using System.Data;
using System.IO;
using System.Web;

namespace ADMSDataService.Claims
{
    static class Store
    {
        static readonly object Lock = new object();

        static string FilePath(string key, string fallback)
        {
            string p = System.Configuration.ConfigurationManager.AppSettings[key];
            if (string.IsNullOrEmpty(p)) p = fallback;
            return Path.IsPathRooted(p) ? p : Path.Combine(HttpRuntime.AppDomainAppPath, p);
        }

        /// <summary>Runs f on the current data; when write is set, what f changed is saved.</summary>
        public static T Use<T>(bool write, Func<DataSet, T> f)
        {
            lock (Lock)
            {
                string store = FilePath("StoreFile", "App_Data/adms.xml");
                DataSet db = NewStore();
                db.ReadXml(File.Exists(store) ? store : FilePath("SeedFile", "App_Data/seed.xml"), XmlReadMode.IgnoreSchema);
                T result = f(db);
                if (write)
                {
                    Directory.CreateDirectory(Path.GetDirectoryName(store));
                    db.WriteXml(store + ".tmp");
                    if (File.Exists(store)) File.Delete(store);
                    File.Move(store + ".tmp", store);
                }
                return result;
            }
        }

        static DataSet NewStore()
        {
            var db = new DataSet("ADMS");
            Table(db, "Applications", "ApplicationToken");
            Table(db, "Users", "Login", "Password", "UserToken");
            Table(db, "Awards", "DevelopmentProgramKey:int", "AwardNumber", "ProgramKey:int", "ProgramName", "DevelopmentKey:int", "DevelopmentName", "OrganizationKey:int");
            Table(db, "ProgramLineItems", "ProgramLineItemKey:int", "ProgramKey:int", "LineItemGroupKey:int", "LineItemGroupDescription", "LineItemGroupDisplayOrder:int", "LineItemTypeKey:int", "LineItemTypeDesc", "DisplayOrder:int");
            Table(db, "Budgets", "DevelopmentProgramKey:int", "ProgramLineItemKey:int", "BudgetAmount:decimal");
            Table(db, "Draws", "DrawKey:int", "TransmittalKey:int", "ReferenceNumber", "Comment", "AwardKey:int", "VendorKey:int", "Status");
            Table(db, "DrawLineItems", "DrawKey:int", "LineItemKey:int", "Amount:decimal");
            Table(db, "Vendors", "Key:int", "Name", "ContactName", "Street", "City", "State", "Zipcode", "PhoneNumber", "EmailAddress");
            return db;
        }

        /// <summary>Adds a table; a column is "Name" (string) or "Name:int" / "Name:decimal".</summary>
        public static DataTable Table(DataSet ds, string name, params string[] columns)
        {
            DataTable t = ds.Tables.Add(name);
            foreach (string c in columns)
            {
                string[] p = c.Split(':');
                Type type = p.Length == 1 ? typeof(string) : p[1] == "int" ? typeof(int) : typeof(decimal);
                t.Columns.Add(p[0], type);
            }
            return t;
        }
    }
}

/*
 * Keeps a table of restricted SSNs read from the local file named by oUser["RestrictedSSN"], and
 * wraps each row in a RestrictedSSNList held in a Collection. LoadExisting optionally downloads
 * the file first, reads it and builds the collection; AddNew and the SSN setter edit the table and
 * mark it dirty. Save sends the whole table to the web service, reloads from a fresh download when
 * online, then writes the table to the file. The constructor loads only the table, so the
 * collection is built by LoadExisting.
 */
using Microsoft.VisualBasic;
using DrateRex.BL.WelleFen;

namespace ZalvaRio
{
    public class RestrictedSSN : Base
    {
        public bool IsRestricted(string SSN)
        {
            // A null table or a table with no rows means nothing is restricted.
            if (oMyData is object && oMyData.Rows.Count > 0)
            {
                // This builds a filter such as "SSN = 123456789" against the int SSN column; any
                // matching row counts as restricted.
                if (oMyData.Select("SSN = " + SSN).Length > 0)
                    return true;
                return false;
            }

            return false;
        }

        /// <summary>
        /// Filled by LoadExisting and added to by AddNew; the constructor does not set it.
        /// </summary>
        public Collection a
        {
            get
            {
                return oMyDataCollection;
            }
        }

        public RestrictedSSN(bool bShouldDownload = false)
        {
            // Stores whether the current user has the restricted-SSN setup permission.
            bCanEdit = oUser.CanDoThis(DrateRex.BL.Security.RIAAIdentity.RIAAFunctions.SysUtilsRestrictedAppSetup);
            if (bShouldDownload)
            {
                try
                {
                    // Any error from the download is swallowed, so an existing local file is still
                    // read.
                    DrateRex.BL.DrateRexData.DataDownload.RestrictedSSN(false);
                }
                catch (System.Exception ex)
                {
                }
            }

            if (System.IO.File.Exists(Normetra.Utils.FileSystem.ApplicationPath() + oUser["RestrictedSSN"]))
            {
                oMyData = GetDT(Normetra.Utils.FileSystem.ApplicationPath() + oUser["RestrictedSSN"], "");
            }
        }

        public void LoadExisting(bool bShouldDownload = false)
        {
            System.Data.DataRow oMyRow;
            string strFile;
            try
            {
                if (bShouldDownload)
                {
                    try
                    {
                        // Only the offline error is ignored here; any other error reaches the
                        // outer catch and is rethrown wrapped in RIAAException.
                        DrateRex.BL.DrateRexData.DataDownload.RestrictedSSN(false);
                    }
                    catch (DrateRex.BL.IsNotOnlineException exOffline)
                    {
                    }
                }

                strFile = AppPath + oUser["RestrictedSSN"];
                if (System.IO.File.Exists(strFile))
                {
                    oMyData = GetDT(strFile, "");
                    oMyDataCollection = new Collection();
                    foreach (System.Data.DataRow oRow in oMyData.Rows)
                    {
                        oMyRow = oRow;
                        var oParent = this;
                        // Each wrapper shares the row with the table and holds this object, so
                        // edits through it change oMyData and mark this list dirty.
                        oMyDataCollection.Add(new RestrictedSSNList(ref oMyRow, ref oParent));
                    }
                }
            }
            catch (System.Exception ex)
            {
                throw new DrateRex.BL.RIAAException(ex);
            }

            if (oMyData != null)
            {
                // Accepting the loaded rows makes NeedsToSave start as false.
                oMyData.DataSet.AcceptChanges();
            }
            else
            {
                // An empty list with the file's columns, in a DataSet, stands in when no file
                // exists, so NeedsToSave, AddNew and Save work on it as on a loaded list.
                oMyData = new System.Data.DataSet().Tables.Add("RestrictedSSN");
                oMyData.Columns.Add("RestrictedSSNKey", typeof(int));
                oMyData.Columns.Add("AgencyKey", typeof(int));
                oMyData.Columns.Add("SSN", typeof(int));
                oMyDataCollection = new Collection();
            }

            MarkClean();
        }

        public void Undo_Changes()
        {
            // Only resets the dirty mark; added or edited rows stay in oMyData.
            MarkClean();
        }

        public void Save()
        {
            string FileName = AppPath + oUser["RestrictedSSN"];
            System.Data.DataSet ds;
            // The service call takes a DataSet, so a table without one is put into a new DataSet
            // first.
            if (oMyData.DataSet is null)
            {
                ds = new System.Data.DataSet();
                ds.Tables.Add(oMyData);
            }
            else
            {
                ds = oMyData.DataSet;
            }

            DrateRex.BL.CymeNia.RIAAWServiceProxy.SaveRestrictedSSN(ds);
            // Re-downloading refreshes the local copy from the service and the list is read back
            // from it, so new SSNs get their keys; being offline is ignored and the in-memory
            // table is written to the file instead.
            try
            {
                DrateRex.BL.DrateRexData.DataDownload.RestrictedSSN(false);
                LoadExisting(false);
            }
            catch (DrateRex.BL.IsNotOnlineException exOffline)
            {
            }
            oMyData.DataSet.AcceptChanges();
            // Writes the current table to the file through the ref overload inherited from Base.
            Save(ref oMyData, ref FileName);
            MarkClean();
        }

        public bool RemoveRestrictedSSNFromList(int RestrictedSSNKey)
        {
            bool bOnLine = default;
            string FileName = AppPath + oUser["RestrictedSSN"];
            try
            {
                bOnLine = DrateRex.BL.CymeNia.RIAAWServiceProxy.RemoveRestrictedSSNFromList(RestrictedSSNKey);
                return bOnLine;
            }
            catch (DrateRex.BL.IsNotOnlineException aEx)
            {
                // If the service call throws, bOnLine stays false and the finally block skips the
                // reload.
                throw aEx;
            }
            catch (System.Exception exx)
            {
                throw exx;
            }
            finally
            {
                // A true result triggers a fresh download and reload so the removed row disappears
                // locally.
                if (bOnLine)
                    LoadExisting(true);
            }
        }

        public void AddNew()
        {
            var _KeyColumns = new System.Data.DataColumn[1];
            var oMyRow = oMyData.NewRow();
            try
            {
                // Get DataRow Dimensioned
                oMyRow["SSN"] = 0;
                oMyRow["AgencyKey"] = oUser.AgencyKey;
                // SSN becomes the primary key on every call. A second AddNew before the first
                // row's SSN is changed from 0 adds another row with SSN 0, so Rows.Add throws and
                // the error is wrapped in RIAAException.
                _KeyColumns[0] = oMyData.Columns["SSN"];
                oMyData.PrimaryKey = _KeyColumns;
                oMyData.Rows.Add(oMyRow);

                var oParent = this;
                oMyDataCollection.Add(new RestrictedSSNList(ref oMyRow, ref oParent));
                MarkDirty();
            }
            catch (System.Exception exx)
            {
                throw new DrateRex.BL.RIAAException(exx);
            }
        }

        public bool NeedsToSave
        {
            get
            {
                // Throws when oMyData has no DataSet.
                return oMyData.DataSet.HasChanges();
            }
        }

        public new void MarkDirty()
        {
            base.MarkDirty();
        }
    }

    internal class RestrictedSSNList : Base
    {

        private System.Data.DataRow _oMyRow;
        private RestrictedSSN _oParent;
        public RestrictedSSNList(ref System.Data.DataRow oRow, ref RestrictedSSN oParent)
        {
            _oMyRow = oRow;
            _oParent = oParent;
        }

        public int SSN
        {
            get
            {
                return System.Convert.ToInt32(_oMyRow["SSN"]);
            }

            set
            {
                _oMyRow["SSN"] = value;
                MarkDirty();
            }
        }

        public int RestrictedSSNKey
        {
            get
            {
                // New rows from AddNew have no RestrictedSSNKey, so Convert.ToInt32 on the null
                // value throws until Save reloads them with their keys.
                return System.Convert.ToInt32(_oMyRow["RestrictedSSNKey"]);
            }
        }

        public new void MarkDirty()
        {
            // Marks the owning list dirty as well, so an edit to one entry shows up on the whole
            // list.
            _oParent.MarkDirty();
            base.MarkDirty();
        }
    }
}

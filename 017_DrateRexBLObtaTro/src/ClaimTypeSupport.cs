/*
 * Loads two locally stored tables, fund claim types keyed by EAPFPKey and ClaimTypeCK, and agency
 * claim types with an added IsSelected column, optionally refreshing each from a download first,
 * and wraps their rows in keyed Collections of FundClaimType and AgencyClaimType objects.
 * LoadExisting has to run before AddNew, LoadFunds or IsFundClaimTypeActive, because those use the
 * tables and collections it builds. Save sends new agency claim types to the web service one row
 * at a time, writes the agency table back to its master file, sends the selected claim types for
 * one fund program, and then reloads. Changes raised by child objects arrive through the
 * identity's MsgReceived event, which the oUser setter subscribes to.
 */
#pragma warning disable 1591

using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using DrateRex.BL;
using DrateRex.BL.DrateRexData;
using DrateRex.BL.CymeNia;
using DrateRex.BL.DalvoNex;
using DrateRex.BL.Security;
using static DrateRex.BL.Security.RIAAIdentity;
using DrateRex.BL.SecurityBase;

using System;
using System.Data;

namespace DrateRex.BL.ObtaTro
{
    /// <summary>
    ///Parent class for ClaimTypeAgency children
    ///  - Obtainer (instantiator) of inner classes
    ///  - Serves as internal interface (data source) for ClaimTypeAgency list GUI.
    ///</summary>
    public class ClaimTypeSupport : DrateRex.BL.WelleFen.Base
    {
        /// <summary>
        /// One AgencyClaimType per row of oMyData, keyed by ClaimTypeCK as a string; rebuilt by
        /// LoadExisting and Save, while AddNew appends unkeyed entries.
        /// </summary>
        Collection _oAgencyClaimTypes;
        FundPrograms _oFundPrograms;
        /// <summary>
        /// Set by LoadFunds to the fund rows for one program, or to all fund rows.
        /// </summary>
        DataRow[] _oClaims;
        /// <summary>
        /// Fund claim types table, given the composite primary key (EAPFPKey, ClaimTypeCK) in
        /// LoadData.
        /// </summary>
        DataTable _oFundClaimTypesTbl;
        Collection _oFundClaimTypes;
        /// <summary>
        /// Filled only when LoadFunds is given a specific program key.
        /// </summary>
        Collection _oClaimsSelected;

        protected override RIAAIdentity oUser
        {
            get
            {
                return base.oUser;
            }

            // Synchronized locks on the instance, so two assignments cannot interleave their
            // unsubscribe and subscribe steps.
            [System.Runtime.CompilerServices.MethodImpl(
                            System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // A fresh delegate still removes the earlier one, because delegates compare equal
                // by target and method.
                MyEventHandler1 MyEventHandlerObj = new MyEventHandler1(ClaimTypeDataChanged);

                if (base.oUser != null)
                {
                    // Detach from the old identity first; otherwise it would keep calling this
                    // object after replacement.
                    base.oUser.MsgReceived -= MyEventHandlerObj;
                }

                base.oUser = value;

                if (base.oUser != null)
                {
                    base.oUser.MsgReceived += MyEventHandlerObj;
                }
            }
        }

        public Collection ClaimsSelected
        {
            get
            {
                return _oClaimsSelected;
            }
        }
        
        public DataRow[] SelectedClaims
        {
            get
            {
                return _oClaims;
            }
            set
            {
                _oClaims = value;
            }
        }
		
        public Collection AgencyClaimTypes
        {
            get
            {
                return _oAgencyClaimTypes;
            }
        }
		
        public FundPrograms FundPrograms
        {
            get
            {
                return _oFundPrograms;
            }
            set
            {
                _oFundPrograms = value;
            }
        }
		
        public Collection FundClaimTypes
        {
            get
            {
                return _oFundClaimTypes;
            }
        }

        public DataTable FundClaimTypesTbl
        {
            get
            {
                return _oFundClaimTypesTbl;
            }
        }

        #region Subclass
        /// <summary>
        /// Read-only view over one row of the fund claims table, converting values with Convert.
        /// </summary>
        public class FundClaimType : DrateRex.BL.WelleFen.Base
        {
            DataRow _oMyRow;

            public int EFPCTKey
            {
                get
                {
                    return (Convert.ToInt32(_oMyRow["EFPCTKey"]));
                }
            }

            public int EAPFPKey
            {
                get
                {
                    return (Convert.ToInt32(_oMyRow["EAPFPKey"]));
                }
            }

            public int ClaimTypeCK
            {
                get
                {
                    return (Convert.ToInt32(_oMyRow["ClaimTypeCK"]));
                }
            }

            public int AgencyKey
            {
                get
                {
                    return (Convert.ToInt32(_oMyRow["AgencyKey"]));
                }
            }

            public bool IsActive
            {
                get
                {
                    return Convert.ToBoolean(_oMyRow["IsActive"]);
                }
            }

            //This field is read-only.
            public bool UserCanEdit
            {
                get
                {
                    return Operators.ConditionalCompareObjectEqual(_oMyRow["AgencyKey"], oUser.AgencyKey, false);
                }
            }

            public FundClaimType(DataRow oRow)
            {
                _oMyRow = oRow;
            }

            public void MarkDirty()
            {
                object oMsg = new MSGClaimTypeDataChanged();
                object oSender = this;
                oUser.SendMessage(ref oMsg, ref oSender);
            }
        }
        #endregion

        /// <summary>
        /// Saves the agency claim types and the selection for the fund program nFundProgramKey,
        /// then reloads from local storage whether or not the save succeeded.
        /// </summary>
        public void Save(int nFundProgramKey)
        {
            int nCount = 0;
            int[] nClaimTypeCKAgencyClaimTypeKeyArray = new int[2];
            string sMasterFile = "";
            string sClaimTypeCKs = "";
            DataTable dtParam = new DataTable();

            // GetChanges returns null when nothing is pending; dtNew is an empty copy of the
            // schema, used to carry one row at a time.
            DataTable dtChanges = oMyData.GetChanges();
            DataTable dtNew = dtChanges != null ? dtChanges.Clone() : null;

            try
            {
                if (dtChanges != null)
                {
                    DataSet oDataSet = new DataSet();
                    // The DataSet exists only because SaveAgencyClaimTypes takes one.
                    oDataSet.Tables.Add(dtNew);

                    foreach (DataRow oRow in oMyData.Rows)
                    {
                        // Both keys being 0 marks a row created by AddNew; each such row goes to
                        // the service alone, which returns ClaimTypeCK in slot 0 and
                        // AgencyClaimTypeKey in slot 1.
                        if (Operators.ConditionalCompareObjectEqual(oRow["AgencyClaimTypeKey"], 0, false) && Operators.ConditionalCompareObjectEqual(oRow["ClaimTypeCK"], 0, false))
                        {
                            dtNew.ImportRow(oRow);

                            nClaimTypeCKAgencyClaimTypeKeyArray = RIAAWServiceProxy.SaveAgencyClaimTypes(oDataSet);
                            // Cleared so the next new row is sent without this one.
                            dtNew.Rows.Clear();

                            // nCount equals the index of oRow, so with the third row new, nCount
                            // is 2 and Rows[2] receives the returned keys.
                            oMyData.Rows[nCount]["ClaimTypeCK"] = nClaimTypeCKAgencyClaimTypeKeyArray[0];
                            oMyData.Rows[nCount]["AgencyClaimTypeKey"] = nClaimTypeCKAgencyClaimTypeKeyArray[1];
                            // dtChanges was captured before this loop, so accepting here does not
                            // stop the file write further down.
                            oMyData.AcceptChanges();
                        }

                        nCount += 1;
                    }
                    oDataSet = null;
                }

                foreach (DataRow oRow in oMyData.Rows)
                {
                    // Rows from AddNew start true; rows loaded from file default to false.
                    if (Conversions.ToBoolean(oRow["IsSelected"]))
                    {
                        sClaimTypeCKs = sClaimTypeCKs + Conversions.ToString(oRow["ClaimTypeCK"]) + ",";
                    }
                }
                
                // Drops the trailing comma: keys 3 and 8 build "3,8," and become "3,8"; with
                // nothing selected the value is empty.
                sClaimTypeCKs = sClaimTypeCKs.Trim(',');

                dtParam.Columns.Add(new DataColumn("AgencyKey", System.Type.GetType("System.Int32")));
                dtParam.Columns.Add(new DataColumn("EAPFPKey", System.Type.GetType("System.Int32")));
                dtParam.Columns.Add(new DataColumn("ClaimTypeCKs", System.Type.GetType("System.String")));

                // A single-row parameter table carries the agency, fund program and selected keys.
                dtParam.Rows.Add(dtParam.NewRow());
                dtParam.Rows[0]["EAPFPKey"] = nFundProgramKey;
                dtParam.Rows[0]["AgencyKey"] = oUser.ActAsAgencyKey;
                dtParam.Rows[0]["ClaimTypeCKs"] = sClaimTypeCKs;
                
                // IsSelected is removed so it is not written to the master file;
                // LoadAllPossibleAgencyClaimTypes adds it back during the reload.
                oMyData.Columns.Remove("IsSelected");
                // The agency file is rewritten only if changes were pending when Save began.
                if (dtChanges != null && dtChanges.Rows.Count != 0)
                {
                    sMasterFile = AppPath + oUser["agencyclaimsdata"];
                    Save(ref oMyData, ref sMasterFile);
                    MarkClean();
                }

                // The fund selection is sent whether or not the agency table changed.
                RIAAWServiceProxy.SaveFundClaimTypes(CloneRow(dtParam.Rows[0]));
            }
            catch (Exception ex)
            {
                // The exception is rethrown as a plain Exception carrying only the original
                // message.
                throw new Exception(ex.Message);
            }
            finally
            {
                // Runs even after a failure, so the in-memory agency data is replaced with what is
                // stored locally, and a download is attempted first.
                LoadData(true);
                LoadAllPossibleAgencyClaimTypes(true);

                _oAgencyClaimTypes = new Collection();
                foreach (DataRow oRow in oMyData.Rows)
                {
                    _oAgencyClaimTypes.Add(new AgencyClaimType(oRow), Conversions.ToString(oRow["ClaimTypeCK"]));
                }
            }
        }

        /// <summary>
        /// Loads fund claims, then funding programs, then agency claim types, wrapping the rows of
        /// each table.
        /// </summary>
        public void LoadExisting(bool bAttemptDownload = false)
        {
            FundingSource oFundSrc = new FundingSource();

            LoadData(bAttemptDownload);

            _oFundClaimTypes = new Collection();
            foreach (DataRow oRow in _oFundClaimTypesTbl.Rows)
            {
                // Keyed by EFPCTKey; a duplicate key makes Collection.Add throw.
                _oFundClaimTypes.Add(new FundClaimType(oRow), Conversions.ToString(oRow["EFPCTKey"]));
            }

            oFundSrc.LoadExisting(bAttemptDownload);
            FundPrograms = oFundSrc.FundPrograms;

            LoadAllPossibleAgencyClaimTypes(bAttemptDownload);

            _oAgencyClaimTypes = new Collection();
            foreach (DataRow oRow in oMyData.Rows)
            {
                _oAgencyClaimTypes.Add(new AgencyClaimType(oRow), Conversions.ToString(oRow["ClaimTypeCK"]));
            }
        }

        #region Events (if any)
        /// <summary>
        /// Forwards a change notification into this object's own dirty state.
        /// </summary>
        private void ClaimTypeDataChanged(ref object oSender, ref object oMsg)
        {
            if (oSender is MSGClaimTypeDataChanged)
            {
                MarkDirty();
            }
        }
        #endregion

        private void LoadData(bool bAttemptDownload = false)
        {
            DataColumn[] acPK = new DataColumn[2];
            string sMasterFile;

            if (bAttemptDownload == true)
            {
                try
                {
                    // Refreshes the local file; being offline is tolerated because the read below
                    // falls back to existing local data.
                    DataDownload.FundClaimsData(oUser.ActAsAgencyKey, false);
                }
                catch (IsNotOnlineException ex)
                {
                    // not a problem, as long as there is local data
                }
            }

            _oFundClaimTypesTbl = new DataTable();

            sMasterFile = AppPath + oUser["fundclaimsdata"];

            try
            {
                // Any read failure becomes a BadLocalDataException.
                _oFundClaimTypesTbl = GetDT(sMasterFile, "");
            }
            catch (Exception ex)
            {
                throw new BadLocalDataException();
            }

            // This key order lets IsFundClaimTypeActive search with Rows.Find using the fund
            // program first and the claim type second.
            acPK[0] = _oFundClaimTypesTbl.Columns["EAPFPKey"];
            acPK[1] = _oFundClaimTypesTbl.Columns["ClaimTypeCK"];
            _oFundClaimTypesTbl.PrimaryKey = acPK;
            _oFundClaimTypesTbl.AcceptChanges();
        }

        private void LoadAllPossibleAgencyClaimTypes(bool bAttemptDownload = false)
        {
            DataColumn oIsSelected = new DataColumn("IsSelected", System.Type.GetType("System.Boolean"));

            if (bAttemptDownload == true)
            {
                try
                {
                    DataDownload.AgencyClaimsData(oUser.ActAsAgencyKey, false);
                }
                catch (IsNotOnlineException ex)
                {
                    // not a problem, as long as there is local data
                }
            }

            string sMasterFile; 

            sMasterFile = AppPath + oUser["agencyclaimsdata"];
            
            try
            {
                oMyData = GetDT(sMasterFile, "");
            }
            catch (Exception ex)
            {
                throw new BadLocalDataException();
            }

            // Adding a column with a default fills every existing row with false.
            oIsSelected.DefaultValue = false;
            oMyData.Columns.Add(oIsSelected);

            // Accepting here keeps the newly added column values from counting as pending changes
            // in Save.
            AcceptTableChanges();
        }

        public bool IsFundClaimTypeActive(int nClaimTypeKey, int nFundProgramKey)
        {
            DataRow oMyRow;

            // For example, Find({12, 4}) matches EAPFPKey 12 with ClaimTypeCK 4.
            oMyRow = _oFundClaimTypesTbl.Rows.Find(new object[] { nFundProgramKey, nClaimTypeKey });

            // A pairing missing from the table counts as inactive.
            if (oMyRow == null)
            {
                return false;
            }
            else if (Conversions.ToBoolean(oMyRow["IsActive"])) {
                return true;
            }
            else {
                return false;
            }
        }

        public void AcceptTableChanges()
        {
            oMyData.AcceptChanges();
            MarkClean();
        }

        public void AddNew()
        {
            AddNew("New Claim Type");
        }

        public void AddNew(string sClaimType)
        {
            DataRow oMyRow;

            oMyRow = oMyData.NewRow();

            // Zero keys are what Save uses to recognise this row as new.
            oMyRow["AgencyClaimTypeKey"] = 0;
            // Setting the user's own agency makes UserCanEdit true for this row.
            oMyRow["AgencyKey"] = oUser.AgencyKey;
            oMyRow["ClaimTypeCK"] = 0;
            oMyRow["CodeName"] = sClaimType;
            oMyRow["IsSelected"] = true;

            oMyData.Rows.Add(oMyRow);

            // Added without a key, since ClaimTypeCK stays 0 until Save assigns a real one.
            _oAgencyClaimTypes.Add(new AgencyClaimType(oMyRow));

            MarkDirty();
        }

        /// <summary>
        /// A value of -1 selects every fund row and leaves ClaimsSelected unchanged; any other
        /// value filters to that program.
        /// </summary>
        public void LoadFunds(int nEAPFPKey = -1)
        {
            if (nEAPFPKey == -1)
            {
                SelectedClaims = _oFundClaimTypesTbl.Select();
            }
            else
            {
                // The filter is built as text, for example "EAPFPKey = 12".
                SelectedClaims = _oFundClaimTypesTbl.Select("EAPFPKey = " + Conversions.ToString(nEAPFPKey));

                int i = 0;
                _oClaimsSelected = new Collection();

                for (i = 0; i <= (SelectedClaims.Length - 1); i++)
                {
                    DataRow oRow;

                    oRow = SelectedClaims[i];
                    // Keys stay unique here because the primary key makes ClaimTypeCK unique
                    // within one EAPFPKey.
                    _oClaimsSelected.Add(new AgencyClaimType(oRow), Conversions.ToString(oRow["ClaimTypeCK"]));
                }
            }
        }

        public ClaimTypeSupport()
        {
            // Edit rights come from the user's permission for SuppDataClaimTypeSetup.
            bCanEdit = oUser.CanDoThis(RIAAFunctions.SuppDataClaimTypeSetup);
        }
    }
}
#pragma warning restore 1591

/*
 * Loads poverty guideline rows from a local data file into a table and a 1-based VB Collection of
 * PovDetail wrappers. It then computes monthly and annual thresholds for the selected row and a
 * family size. LoadExisting must run before the selection-based properties are read. Child edits
 * arrive as msgIsDirty messages through the current oUser subscription, and Save sends the table
 * to the service before writing the local file.
 */
using Microsoft.VisualBasic.CompilerServices;
using DrateRex.BL;
using DrateRex.BL.WelleFen;
using DrateRex.BL.DrateRexData;
using DrateRex.BL.CymeNia;
using DrateRex.BL.Security;
using DrateRex.BL.SecurityBase;
using System;
using System.Runtime.CompilerServices;
using System.Globalization;

namespace SyraBex
{
    public class PovGuidelines : DrateRex.BL.WelleFen.Base
    {

        /// <summary>
        /// Kept 1-based so it can index the VB Collection directly; SelectedIndex shifts it to
        /// 0-based, so setting 0 stores 1, the first item.
        /// </summary>
        private int _nSelectedIndex = 1;
        private int _nFamilySize = 1;
        protected override RIAAIdentity oUser
        {
            get
            {
                return base.oUser;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Delegates compare by target and method, so removing this fresh instance still
                // detaches an earlier one built from HandleMsg. Only the current user stays wired.
                DrateRex.BL.SecurityBase.MyEventHandler1 handler = new DrateRex.BL.SecurityBase.MyEventHandler1(HandleMsg);
                if (base.oUser !=null)
                {
                    ((DrateRex.BL.SecurityBase.Base)base.oUser).MsgReceived -= handler;
                }
                base.oUser = value;
                if (base.oUser !=null)
                {
                    ((DrateRex.BL.SecurityBase.Base)base.oUser).MsgReceived += handler;
                }
            }
        }
        public PovGuidelines()
        {
            bCanEdit = base.oUser.CanDoThis(RIAAIdentity.RIAAFunctions.SuppDataPovertyGuidelinesSetup);
        }

        public Microsoft.VisualBasic.Collection PovertyDetails
        {
            get { return oMyDataCollection; }
        }

        public int SelectedIndex
        {
            get { return checked(_nSelectedIndex - 1); }
            set
            {
                // A selection change leaves the dirty state as it was: the flag is saved,
                // MarkDirty runs, then the flag is restored and the object is marked clean again
                // if it had been clean.
                bool bTemp = bIsDirty;

                _nSelectedIndex = checked(value + 1);

                MarkDirty();
                bIsDirty = bTemp;
                if (bTemp == false)
                {
                    MarkClean();
                }
            }
        }
        public int FamilySize
        {
            get { return _nFamilySize; }
            set
            {
                bool bTemp = bIsDirty;
                _nFamilySize = value;
                MarkDirty();
                bIsDirty = bTemp;
                if (bTemp == false)
                {
                    MarkClean();
                }
                
            }
        }
        public double Monthly
        {
            get
            {
                // A single person gets the base amount alone, which matches the general formula
                // with zero extra members.
                if (_nFamilySize == 1)
                {
                    return System.Convert.ToDouble(decimal.Round(Conversions.ToDecimal(Operators.DivideObject(NewLateBinding.LateGet(oMyDataCollection[_nSelectedIndex], null, "amount", new object[0], null, null, null), 12)), 2));
                }
                // Example: amount 9570, perperson 3260 and family size 3 give (9570 + 3260 × 2) /
                // 12 = 16090 / 12 = 1340.8333, rounded to 1340.83.
                return System.Convert.ToDouble(decimal.Round(Conversions.ToDecimal(Operators.DivideObject(Operators.AddObject(NewLateBinding.LateGet(oMyDataCollection[_nSelectedIndex], null, "amount", new object[0], null, null, null), Operators.MultiplyObject(NewLateBinding.LateGet(oMyDataCollection[_nSelectedIndex], null, "perperson", new object[0], null, null, null), checked(_nFamilySize - 1))), 12)), 2));
            }
            // Assignments are ignored because the value is always derived from the selected row
            // and the family size.
            set
            {
            }
        }
        public double Annual
        {
            get
            {
                if (_nFamilySize == 1)
                {
                    return Conversions.ToDouble(NewLateBinding.LateGet(oMyDataCollection[_nSelectedIndex], null, "amount", new object[0], null, null, null));
                }
                // This is the same sum as Monthly without dividing by 12; for the example above it
                // gives 16090.
                return Conversions.ToDouble(Operators.AddObject(NewLateBinding.LateGet(oMyDataCollection[_nSelectedIndex], null, "amount", new object[0], null, null, null), Operators.MultiplyObject(NewLateBinding.LateGet(oMyDataCollection[_nSelectedIndex], null, "perperson", new object[0], null, null, null), checked(_nFamilySize - 1))));
            }
            set
            {
            }
        }

        public void LoadExisting(bool bAttemptDownload = false)
        {
            System.Data.DataRow oRow;
            string sPathToFile;
            // An offline failure of the download is ignored, so the existing local file is still
            // read.
            if (bAttemptDownload)
            {
                try
                {
                    DataDownload.PovertyData();
                }
                catch (DrateRex.BL.IsNotOnlineException ex)
                {
                }
            }
            sPathToFile = base.AppPath + oUser["Povertydata"];


            try
            {
                // Any exception from reading the file is replaced by BadLocalDataException, which
                // discards the original.
                oMyData = base.GetDT(sPathToFile);
            }
            catch (Exception ex)
            {
                throw new DrateRex.BL.BadLocalDataException();
            }

            oMyDataCollection = new Microsoft.VisualBasic.Collection();

            foreach (System.Data.DataRow oTableRow in oMyData.Rows)
            {
                oRow = oTableRow;
                PovGuidelines oThis = this;
                oMyDataCollection.Add(new PovDetail(ref oRow, ref oThis));
            }
        }

        /// <summary>
        /// This only clears the dirty flag; values already written into the table rows are left as
        /// they are.
        /// </summary>
        public void Undo_Changes()
        {
            MarkClean();
        }

        public void MarkDirty()
        {
            base.MarkDirty();
        }

        public void HandleMsg(ref object oMsg, ref object oSender)
        {
            if (oMsg is msgIsDirty)
            {
                MarkDirty();
            }
        }

        public void addnewyear()
        {
            System.Data.DataRow oRow;
            // NewRow only builds a detached row, so the row is added to the table and then
            // wrapped, which keeps the table and the collection in step.
            oRow = oMyData.NewRow();

            oRow["Amount"] = 0.0d;
            oRow["PerPerson"] = 0.0d;
            oRow["EffectiveDateString"] = "1/1/1900";
            oRow["dteEffective"] = new DateTime(1900, 1, 1);
            oMyData.Rows.Add(oRow);
            PovGuidelines oThis = this;
            oMyDataCollection.Add(new PovDetail(ref oRow, ref oThis));
            // Count is the 1-based position of the appended item, so the new year becomes
            // selected.
            _nSelectedIndex = oMyDataCollection.Count;
            MarkDirty();
        }

        public void Save()
        {
            string sPathToFile;
            System.Data.DataSet oDataSet;
            sPathToFile = base.AppPath + oUser["povertydata"];
            // A table can belong to only one DataSet, so an existing owner is reused; adding the
            // table to a second DataSet would throw.
            if (oMyData.DataSet == null)
            {
                oDataSet = new System.Data.DataSet();
                oDataSet.Tables.Add(oMyData);
            }
            else
            {
                oDataSet = oMyData.DataSet;
            }
            // The service call comes first, so if it throws, neither the local file nor the clean
            // flag is updated.
            RIAAWServiceProxy.SavePoverty(oDataSet);
            try
            {
                DataDownload.AgencyLocationsData(false);
            }
            catch (DrateRex.BL.IsNotOnlineException ex)
            {

            }
            base.Save(ref oMyData, ref sPathToFile);
            MarkClean();
        }

        public PovDetail GetItem(System.DateTime dteDate)
        {
            if (oMyData == null)
            {
                LoadExisting();
            }
            var dv = new System.Data.DataView(oMyData);

            string strfilter;
            System.Data.DataRow oRow;


            // With no rows, a detached fallback row with key -1 and fixed amounts is wrapped and
            // returned; that row is never added to the table.
            if (oMyData.Rows.Count <= 0)
            {
                oRow = oMyData.NewRow();
                oRow["PovertyKey"] = -1;
                oRow["Amount"] = 9570;
                oRow["PerPerson"] = 3260;
                oRow["dteEffective"] = new DateTime(1901, 1, 1);
                oRow["EffectiveDateString"] = "1/1/1901";
                oRow["dteEffectiveEndDate"] = new DateTime(2050, 1, 1);
                {
                    var oThis = this;
                    return new PovDetail(ref oRow, ref oThis);
                }
            }

            // Dates are written as #MM/dd/yyyy# literals in the invariant culture, as the DataView
            // filter syntax expects. Both bounds are inclusive, so a date equal to dteEffective or
            // dteEffectiveEndDate matches.
            strfilter = "dteEffective <= #" + dteDate.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) + "# AND dteEffectiveEndDate >= #" + dteDate.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) + "#";
            dv.RowFilter = strfilter;

            if (dv.Count <= 0)
            {
                return null;
            }
            oRow = dv[0].Row;
            {
                var oThis = this;
                return new PovDetail(ref oRow, ref oThis);
            }
        }
    }
}

/*
 * Holds the agency actions table, read from a local file after an optional download, and a
 * collection of Action wrappers over its rows. Messages the user object delivers can set the dirty
 * state, and AddNew appends rows directly. Save sends the whole data set to the web service,
 * refreshes the download when online, accepts the changes and writes the local file. LoadExisting
 * must run before AddNew or Actions, since it creates the table and the collection.
 */
using System;
using DrateRex.BL.WelleFen;
using Microsoft.VisualBasic.CompilerServices;
using System.Data;
using System.Windows.Forms;

namespace DrateRex.BL.RIAAActionsSetup
{
    public class ActionsSupport : Base
    {

        protected override Security.RIAAIdentity oUser
        {
            get
            {
                return base.oUser;
            }
            // Detaches the handler from the previous user before attaching it to the new one; the
            // removal matches because delegates for the same method and target compare equal.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                SecurityBase.MyEventHandler1 evHandler = new SecurityBase.MyEventHandler1(ActionsDataChanged);
                if (base.oUser != null)
                    base.oUser.MsgReceived -= evHandler;
                base.oUser = value;
                if (base.oUser != null)
                    base.oUser.MsgReceived += evHandler;
            }
        }
        public Microsoft.VisualBasic.Collection Actions { get { return oMyDataCollection; } }

        public void Save()
        {
            System.Data.DataSet odataSet;
            string sPath;
            sPath = AppPath + oUser["agencyactions"];
            // A table outside any data set is wrapped in a new one, since the service call takes a
            // data set and the AcceptChanges below goes through oMyData.DataSet.
            if (this.oMyData.DataSet == null)
            {
                odataSet = new System.Data.DataSet();
                odataSet.Tables.Add(this.oMyData);
            }
            else
                odataSet = this.oMyData.DataSet;
            DrateRex.BL.CymeNia.RIAAWServiceProxy.SaveAgencyActions(odataSet);
            // Being offline only skips the refresh; the local save still runs.
            try
            {
                DrateRex.BL.DrateRexData.DataDownload.AgencyActionsData(false);
            }

            catch (DrateRex.BL.IsNotOnlineException) { }
            // Changes are accepted only after the service call, so if that call throws, the rows
            // stay pending and NeedsToSave stays true.
            this.oMyData.DataSet.AcceptChanges();
            Save(ref this.oMyData, ref sPath);

            MarkClean();

        }

        public void LoadExisting(bool bAttemptDownload = false)
        {
            try
            {
                LoadData(bAttemptDownload);
                oMyDataCollection = new Microsoft.VisualBasic.Collection();
                foreach (System.Data.DataRow oRow in this.oMyData.Rows)
                {
                    object oParent = this;
                    this.oMyDataCollection.Add(new DrateRex.BL.RIAAActionsSetup.Action(oRow, ref oParent));
                }
            }
            catch (Exception ex)
            {
                // On failure the method returns before accepting changes or marking clean.
                System.Windows.Forms.MessageBox.Show(ex.Message, "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly);
                return;
            }
            this.oMyData.DataSet.AcceptChanges();
            MarkClean();

        }

        /// <summary>
        /// Only a first argument of type MSGActionsDataChanged marks this dirty; other messages are
        /// ignored.
        /// </summary>
        void ActionsDataChanged(ref object oSender, ref object oMsg)
        {
            if (oSender is MSGActionsDataChanged)
                MarkDirty();
        }

        private void LoadData(bool bAttemptDownload = false)
        {

            string sPath;

            if (bAttemptDownload == true)
            {
                try {
                    DrateRex.BL.DrateRexData.DataDownload.AgencyActionsData(false);
                }
                catch (DrateRex.BL.IsNotOnlineException) { }
            }

            sPath = AppPath + oUser["agencyactions"];
            this.oMyData = GetDT(sPath, string.Empty);
            // Loaded rows then count as unchanged, so HasChanges reflects only later edits.
            this.oMyData.AcceptChanges();
        }

        public DataView GetActiveAgencyActions()
        {

            // Loads from disk only when no table is held yet, so unsaved edits are kept.
            if (this.oMyData == null)
                this.LoadData();
            System.Data.DataView oView = new System.Data.DataView(oMyData);
            // Rows whose IsActive is null or false are left out.
            oView.RowFilter = "IsActive = true";
            return oView;
        }

        public void AddNew()
        {
            AddNew("New Action");
        }

        public void AddNew(string Action)
        {
            //Create a new record in table
            DataRow oRow;
            Action oNewAction;
            object oParent = this;

            oRow = this.oMyData.NewRow();
            // The new row starts with key 0, the user's agency and active, so it appears in
            // GetActiveAgencyActions.
            oRow["ActionKey"] = 0;
            oRow["ActionDescription"] = Action;
            oRow["AgencyKey"] = oUser.AgencyKey;
            oRow["IsActive"] = true;
            this.oMyData.Rows.Add(oRow);

            oNewAction = new Action(oRow, ref oParent);
            this.oMyDataCollection.Add(oNewAction);
            this.MarkDirty();
        }

        public ActionsSupport()
        {
            bCanEdit = oUser.CanDoThis(Security.RIAAIdentity.RIAAFunctions.SuppDataActionsSetup);
        }

        public Boolean NeedsToSave { get { return this.oMyData.DataSet.HasChanges(); } }
    }
}

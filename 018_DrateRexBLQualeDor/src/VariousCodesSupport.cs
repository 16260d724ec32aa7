/*
 * Manages the editable list of codes. LoadExisting refreshes the download when online, reads the
 * local cache and wraps each row in an ACode. Each ACode edit sends a message that CodeDataChanged
 * turns into MarkDirty. Save writes one edited row back into oMyData, sends it to the web service,
 * rewrites the cache and reloads.
 */
using System;
using System.Windows.Forms;
using System.Data;
using DrateRex.BL.WelleFen;
using Microsoft.VisualBasic;
using DrateRex.BL.Security;
using DrateRex.BL.CymeNia;
using DrateRex.BL.DrateRexData;

namespace DrateRex.BL.QualeDor
{
	public class VariousCodesSupport : Base
	{

		#region " Interface/Connecting Functions"

		/// <summary>
		/// Detaches the handler from the old identity before attaching it to the new one, so a
		/// replaced identity stops reaching this object and the handler is attached at most once.
		/// </summary>
		protected override RIAAIdentity oUser {
			get { return base.oUser; }
			set {
				if ((oUser != null))
				    oUser.MsgReceived -= CodeDataChanged;
				base.oUser = value;
				if ((oUser != null))
				    oUser.MsgReceived += CodeDataChanged;
			}
		}

		public Collection Codes
		{
			get
			{
				return oMyDataCollection;
			}
		}

		public void Save(int nIndx, ref bool bCompleted, ref bool bNewCode)
        {

            {
                DataColumn[] oPrimarykeys = new DataColumn[2];
                object[] oKeys = new object[2];
                DataRow oRow;
                DataSet oClonedRow;
                DataRow oOrigRow;
                string sLocalFile = this.AppPath + oUser["codesdata"];
                //Set the primary key collumns
                oPrimarykeys[0] = oMyData.Columns[0];
                oPrimarykeys[1] = oMyData.Columns[2];
                oMyData.PrimaryKey = oPrimarykeys;
                oRow = ((ACode)oMyDataCollection[nIndx]).MyRow;

                oKeys[0] = oRow[0];
                oKeys[1] = oRow[2];
                // If the edited row came from LoadListBox, it belongs to a copied table, and this
                // lookup finds its counterpart in oMyData. Columns 0 and 2 are the key. A missing
                // key leaves oOrigRow null, and the next line throws.
                oOrigRow = oMyData.Rows.Find(oKeys);

                oOrigRow.ItemArray = oRow.ItemArray;
                oOrigRow.AcceptChanges();
                oClonedRow = CloneRow(oRow);

                //Send the data to the WebService
                RIAAWServiceProxy.SaveCode(oClonedRow);

                //Save the data to the cache
                Save(ref oMyData, ref sLocalFile);
                MarkClean();
                // Reloading rebuilds the collection, so ACode objects obtained before the save no
                // longer point at oMyData's rows.
                LoadExisting();
                // Set only after every earlier step has succeeded; an exception leaves the
                // caller's value unchanged.
                bCompleted = true;
            }

        }

        /// <summary>
        /// With bLoadAllUsers false, nothing is loaded and the existing collection is kept.
        /// </summary>
        public void LoadExisting(bool bLoadAllUsers = true, int nUserKey = -1, int nRowIdx = -1)
		{
			if ((bLoadAllUsers)) {
                LoadData();
				oMyDataCollection = new Collection();
				foreach (DataRow oRow in oMyData.Rows) {
					object oMe = this;
					oMyDataCollection.Add(new ACode(oRow, ref oMe));
				}
			}
		}

		public void LoadListBox(ref ListBox lBox, int nCategory = -1)
		{
			DataTable oTable = oMyData.Copy();
			DataView oView = new DataView(oTable);
			DataRow[] Rows;
			int CategoryKey;
			int nIdx;
			object[] aKeys;
			DataColumn[] primarykeys;

			lBox.DataSource = oView;

			if (lBox.Name.Equals("lbCategoryCodes")) {
                #region " Remove dups "
                {
                    primarykeys = new DataColumn[2];
                    aKeys = new object[2];
                    primarykeys[0] = oTable.Columns[0];
                    primarykeys[1] = oTable.Columns[2];
                    oTable.PrimaryKey = primarykeys;
                    // Rows are sorted by column 0 as CategoryKey, and only the first row of each
                    // category survives. For example, keys 1, 1, 2 delete the second row, leaving
                    // one entry per category. An empty table makes Rows[0] throw.
                    Rows = oTable.Select("", "CategoryKey");
                    CategoryKey = Convert.ToInt32(Rows[0][0]);
                    for (nIdx = 1; nIdx <= Rows.GetUpperBound(0); nIdx++) {
                        if (Convert.ToInt32(Rows[nIdx][0]) == CategoryKey) {
                            aKeys[0] = Rows[nIdx][0];
                            aKeys[1] = Rows[nIdx][2];
                            oTable.Rows.Find(aKeys).Delete();
                        } else {
                            CategoryKey = Convert.ToInt32(Rows[nIdx][0]);
                        }
                    }
                #endregion
                    lBox.DisplayMember = "CategoryDesc";
                    lBox.ValueMember = "CategoryKey";
                }
            } else if (lBox.Name.Equals("lbCodes")) {
                oView.RowFilter = "CategoryKey = " + nCategory;
                oView.Sort = "InternalID ASC";
                // Rebuilds the collection from rows of the copied table, in the list's InternalID
                // order, so collection order matches the list.
                oMyDataCollection = new Collection();
                foreach (DataRowView oRowView in oView) {
                    object oMe = this;
                    oMyDataCollection.Add(new ACode(oRowView.Row, ref oMe));
                }
            }
        }

        private void CodeDataChanged(ref object oSender, ref object oMsg)
        {
            if (oSender is MSGCodesDataChanged) {
                MarkDirty();
            }
        }

        private void LoadData()
        {
            try
            {
                // An offline state is ignored and the existing cache is used; any other download
                // error propagates.
                DataDownload.CodesData(false);
            }
            catch (IsNotOnlineException ex)
            {
            }
            string sLocalFile = this.AppPath + oUser["codesdata"];
            try
            {
                oMyData = GetDT(sLocalFile);
            }
            catch (Exception ex)
            {
                throw new BadLocalDataException();

            }
        }

        public void UndoChanges()
        {
            MarkClean();
        }

		#endregion 

	}
}

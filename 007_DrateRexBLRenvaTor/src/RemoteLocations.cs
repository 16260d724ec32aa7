using System;
using DrateRex.BL.WelleFen;
using DrateRex.BL.CymeNia;

namespace DrateRex.BL.RenvaTor
{
    public class RemoteLocations : DrateRex.BL.WelleFen.Base
    {
        private RIAAWServiceProxy oRIAAWServiceProxy = new RIAAWServiceProxy();

        public RemoteLocations()
            : base()
        {
            this.bCanEdit = base.oUser.CanDoThis(Security.RIAAIdentity.RIAAFunctions.SuppDataRemoteLocationSetup);
        }

        /// <summary>
        /// Matches rows by AgencyLocationKey and copies description, active and main flags; updated
        /// rows with no match are ignored, and duplicate keys are all overwritten.
        /// </summary>
        public void Update(System.Data.DataTable UpdatedDT)
        {
            foreach (System.Data.DataRow UpdatedRow in UpdatedDT.Rows)
            {
                foreach (System.Data.DataRow MyRow in this.oMyData.Rows)
                {
                    if (Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(MyRow["AgencyLocationKey"], UpdatedRow["AgencyLocationKey"], false))
                    {
                        MyRow["LocationDesc"] = UpdatedRow["LocationDesc"];
                        MyRow["IsActive"] = UpdatedRow["IsActive"];
                        MyRow["MainLocationKey"] = UpdatedRow["MainLocationKey"];

                    }
                }
            }
        }

        /// <summary>
        /// Refuses to save unless at least one location is main, sends the data to the service,
        /// then refreshes and rewrites the local file.
        /// </summary>
        public void Save()
        {
            int I = 1;
            int iCount = this.oMyDataCollection.Count;
            bool bHasMain = false;

            // Microsoft.VisualBasic.Collection is one-based, so the loop runs from 1 to Count.
            for (I = 1; I <= iCount; I++)
            {
                if (((Locations)this.oMyDataCollection[I]).MainLocationKey)
                {
                    bHasMain = true;
                    break;
                }
            }

            if (!bHasMain)
            {
                throw new MainLocationNotSetException();
            }

            string sFileName = base.AppPath + oUser["agencylocationsdata"];
            System.Data.DataSet oDS;
            // The proxy takes a DataSet, so a table not yet inside one is wrapped in a new DataSet
            // first.
            if (this.oMyData.DataSet == null)
            {
                oDS = new System.Data.DataSet();
                oDS.Tables.Add(oMyData);
            }
            else
            {
                oDS = this.oMyData.DataSet;
            }
            //to update the DB, we only need to pass in the datatable
            DrateRex.BL.CymeNia.RIAAWServiceProxy.SaveAgencyLocations(oDS);


            //refresh the local data            
            try
            {
                // An offline refresh is swallowed so the local file is still written and the list
                // marked clean.
                DrateRex.BL.DrateRexData.DataDownload.AgencyLocationsData(false);
            }
            catch (IsNotOnlineException ex)
            {}

            base.Save(ref oMyData, ref sFileName);
            MarkClean();
        }

        /// <summary>
        /// Set bAttemptDownload to refetch the file from the service first; any failure reading the
        /// local file becomes BadLocalDataException.
        /// </summary>
        public void LoadExisting(bool bAttemptDownload = false)
        {
            string sFileName = base.AppPath + oUser["agencylocationsdata"];
            System.Data.DataRow DR = null;

            if (bAttemptDownload)
            {
                try
                {
                    //we tried to load, but there was no local data that we could load, so could it be that it cant be found? 
                    //attempt to regrab it from the DB
                    DrateRex.BL.DrateRexData.DataDownload.AgencyLocationsData(false);
                }
                catch (IsNotOnlineException ex)
                {}
            }

            try
            {
                this.oMyData = base.GetDT(sFileName);
            }
            catch (Exception ex)
            {
                throw new BadLocalDataException();
            }
            // The collection is rebuilt from scratch so each Locations wraps a row of the newly
            // loaded table.
            this.oMyDataCollection = new Microsoft.VisualBasic.Collection();

            foreach (System.Data.DataRow oRow in oMyData.Rows)
            {
                DR = oRow;
                RemoteLocations oParent = this;
                this.oMyDataCollection.Add(new Locations(ref DR, ref oParent));
            }
        }

        /// <summary>
        /// Keeps at most one main location: when a location becomes main, the first other main one
        /// found is cleared.
        /// </summary>
        internal void IsMainLocationKeyChanged(ref Locations Location, bool IsDefault)
        {
            int I = 1;
            int iCount = this.oMyDataCollection.Count;

            if (IsDefault)
            {
                //The passed in Location is being saved as the default, however, 
                //there can only be one default, so we need to ensure that any other
                //location save was set as NON default

                for (I = 1; I <= iCount; I++)
                {
                    // Clearing the other flag re-enters this method with false, which does
                    // nothing, so no recursion loop occurs.
                    if (this.oMyDataCollection[I] != (object)Location && ((Locations)this.oMyDataCollection[I]).MainLocationKey)
                    {
                        ((Locations)this.oMyDataCollection[I]).MainLocationKey = false;
                        MarkDirty();
                        break;
                    }
                }
            }
        }

        public void Undo_Changes()
        {
            MarkClean();
        }

        public void AddNew()
        {
            System.Data.DataRow oDR;
            //create a new data row
            oDR = this.oMyData.NewRow();
            // A key of 0 marks the row as new until the service assigns a real key.
            oDR["AgencyLocationKey"] = 0;
            // Copies the agency key from column 1 of the first row, so this needs at least one
            // loaded row.
            oDR["AgencyKey"] = System.Convert.ToInt32(this.oMyData.Rows[0][1]);
            oDR["LocationDesc"] = "";
            oDR["MainLocationKey"] = false;
            oDR["IsActive"] = true;

            //Add the new row to the datatable
            this.oMyData.Rows.Add(oDR);

            //add it to the collection so we can add code against it
            RemoteLocations oParent = this;
            this.oMyDataCollection.Add(new Locations(ref oDR, ref oParent));

            MarkDirty();
        }

        public void MarkDirty()
        {
            base.MarkDirty();
        }

    }

    public class MainLocationNotSetException : ApplicationException
    { // for making sure there is a default
        public MainLocationNotSetException()
            : base("No Default Location Selected, cannot Save.")
        {
        }
    }

}

/*
 * Loads the fuel matrix from the file named by the user's "fuelmatrixdata" setting under AppPath,
 * optionally refreshing it by download first. Each row is wrapped as a FuelMatrixDetail in a new
 * collection, and entries report edits back through MarkDirty here.
 */
using DrateRex.BL.WelleFen;
using System.Data;
using Microsoft.VisualBasic;
using DrateRex.BL.DrateRexData;
using System;

namespace DrateRex.BL.SolteTo
{
    public class FuelMatrixSetup : Base
    {

        public void LoadExisting(bool bAttemptDownload = false)
        {

            DataRow oMyNewRow;
            string sFile;

            // An offline failure is ignored so the local copy still loads, while other download
            // errors propagate.
            if (bAttemptDownload) {
                try {
                    DataDownload.FuelMatrixData(false);
                } catch (IsNotOnlineException) {
                }
            }

				sFile = AppPath + oUser["fuelmatrixdata"];
				
                try {
				    oMyData = GetDT(sFile, "");
                } catch (Exception) {
                    // Any read failure surfaces as BadLocalDataException, and the original
                    // exception is dropped.
                    throw new BadLocalDataException();
                }
				oMyDataCollection = new global::Microsoft.VisualBasic.Collection();
				foreach (DataRow oRow in oMyData.Rows)
				{
					oMyNewRow = oRow;
					// Neither this nor a foreach variable can be passed by ref, so both go through
					// locals.
					FuelMatrixSetup oSelf = this;
					oMyDataCollection.Add(new FuelMatrixDetail(ref oMyNewRow, ref oSelf), null, null, null);
				}
			}

		public void MarkDirty()
		{
            base.MarkDirty();
		}

		public void Undo_Changes()
		{
            MarkClean();
		}


	}
}

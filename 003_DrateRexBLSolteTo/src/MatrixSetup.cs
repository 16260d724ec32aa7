/*
 * Loads the matrix table from the file named by the user's "matrixdata" setting under AppPath and
 * wraps each row in a MatrixDetail. Each call builds a fresh collection, replacing any earlier
 * entries.
 */
using DrateRex.BL.WelleFen;
using System.Data;
using Microsoft.VisualBasic;
using DrateRex.BL.DrateRexData;
using System;

namespace DrateRex.BL.SolteTo
{
    public class MatrixSetup : Base
    {
        
        public void LoadExisting(bool bAttemptDownload = false)
        {
            DataRow oMyNewRow;
            string sFile;

            // Only IsNotOnlineException is swallowed, so the existing local file is still read.
            if (bAttemptDownload) {
                try
                {
                    DataDownload.MatrixData(false);
                }
                catch (IsNotOnlineException)
                {
                }
            }

				sFile = AppPath + oUser["matrixdata"];

                try
                {
					oMyData = GetDT(sFile, "");
                }
                catch (Exception)
                {
                    throw new BadLocalDataException();
                }
				
				oMyDataCollection = new global::Microsoft.VisualBasic.Collection();
				foreach (DataRow oRow in oMyData.Rows)
				{
					oMyNewRow = oRow;
					MatrixSetup oSelf = this;
					// No key is given, so entries are appended in row order, and the locals exist
					// because the loop variable and this cannot be passed by ref.
					oMyDataCollection.Add(new MatrixDetail(ref oMyNewRow, ref oSelf), null, null, null);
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

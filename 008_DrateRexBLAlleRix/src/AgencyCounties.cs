/*
 * Loads the locally stored agency counties table and exposes the first row's county key, state and
 * name as properties. LoadExisting can refresh the file from the server first; Save is not
 * available.
 */
using System;
using System.Data;
using Microsoft.VisualBasic.CompilerServices;

namespace DrateRex.BL.AlleRix
{
	public class AgencyCounties : WelleFen.Base
	{
		private CymeNia.RIAAWServiceProxy oRIAAWServiceProxy;
		private DataRow oDR;
		private Security.RIAAIdentity _oUser;

		#region Properties
		public int CountyKey
		{
			get
			{
				return Convert.ToInt32(oDR["CountyKey"]);
			}
			set
			{
				oDR["CountyKey"] = value;
				MarkDirty();
			}
		}
		
		public string CountyState
		{
			get
			{
				return Conversions.ToString(oDR["CountyState"]);
			}
			set
			{
				oDR["CountyState"] = value;
				MarkDirty();
			}
		}
		
		public string CountyName
		{
			get
			{
				return Conversions.ToString(oDR["CountyName"]);
			}
			set
			{
				oDR["CountyName"] = value;
				MarkDirty();
			}
		}
		
		#endregion Properties

		public AgencyCounties()
		{
			oRIAAWServiceProxy = new CymeNia.RIAAWServiceProxy();
			_oUser = (Security.RIAAIdentity) System.Threading.Thread.CurrentPrincipal.Identity;
		}
		
		public void LoadExisting(bool bAttemptDownload = false)
		{
			var oPrimaryKey = new DataColumn[1];
			string sFileName;
			
			// RefreshData does nothing unless bAttemptDownload is true, and it swallows only the
			// offline exception, so loading falls back to the existing local file.
			RefreshData(bAttemptDownload);
			
			sFileName = AppPath + _oUser["agencycountiesdata"];
			
			try
			{
				oMyData = base.GetDT(sFileName);
			}
			catch (Exception ex)
			{
				throw new DrateRex.BL.BadLocalDataException();
            }
			
			oPrimaryKey[0] = oMyData.Columns[0];
			oMyData.PrimaryKey = oPrimaryKey;
			
			// Always the first row, so the table must have at least one; other counties are
			// reachable only through oMyData.
			oDR = oMyData.Rows[0];
			MarkClean();
		}
		
		public void RefreshData(bool bAttemptDownload = false)
		{
			if (bAttemptDownload)
			{
				// Do NOT allow gateway errors to interrupt the refresh.
                try
                {
                    DrateRexData.DataDownload.AgencyCountiesData(false);
                }
                catch (DrateRex.BL.IsNotOnlineException ex)
                {
                }
            }
		}
		
		public void Save()
		{
			// Always throws, so county changes made through the setters cannot be saved by this
			// class.
			throw new Exception("This method has not been implemented.");
		}
		
		public void Undo_Changes()
		{
			MarkClean();
		}
		
		public new void MarkDirty()
		{
			base.MarkDirty();
		}
		
	}
}

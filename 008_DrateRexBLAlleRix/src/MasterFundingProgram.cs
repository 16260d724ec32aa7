/*
 * Holds the master funding program table, fetched from the download layer when the object is
 * built, with a placeholder row inserted at the top. The key and description properties read that
 * placeholder row, and MasterFunds hands out or replaces the whole table.
 */
using System;
using System.Data;
using Microsoft.VisualBasic.CompilerServices;

namespace DrateRex.BL.AlleRix
{
	public class MasterFundingProgram : WelleFen.Base
	{
		private CymeNia.RIAAWServiceProxy oRIAAWServiceProxy;
		private DataRow oDR;
		private Security.RIAAIdentity _oUser;

		#region Properties
		public int EAPMasterFundingProgramKey
		{
			get
			{
				return Convert.ToInt32(oDR["EAPMasterFundingProgramKey"]);
			}
			set
			{
				oDR["EAPMasterFundingProgramKey"] = value;
				MarkDirty();
			}
		}
		
		public string Description
		{
			get
			{
				return Conversions.ToString(oDR["Description"]);
			}
			set
			{
				oDR["Description"] = value;
				MarkDirty();
			}
		}
		
		public DataTable MasterFunds
		{
			get
			{
				return oMyData;
			}
			set
			{
				oMyData = value;
				MarkDirty();
			}
		}
		
		#endregion Properties

		public MasterFundingProgram()
		{
			oRIAAWServiceProxy = new CymeNia.RIAAWServiceProxy();
			_oUser = (Security.RIAAIdentity) System.Threading.Thread.CurrentPrincipal.Identity;

			bCanEdit = base.oUser.CanDoThis(Security.RIAAIdentity.RIAAFunctions.SuppDataEAPSetup);
			
			// Loading runs inside the constructor, so every new instance makes a download call.
			LoadExisting();
		}
		
		public void LoadExisting()
		{
			var oPrimaryKey = new DataColumn[1];
			
			// When the download reports offline, the exception is swallowed; oMyData and oDR keep
			// their earlier values, which are null on a new instance, and the object is still
			// marked clean.
			try
			{
				oMyData = DrateRexData.DataDownload.MasterFundingProgram();
				
				// A placeholder row with key -1 and a blank description is put first, e.g. as a
				// "none" pick in a list, and is the row the key and description properties read.
				var oDR1 = oMyData.NewRow();
				oDR1[0] = "-1";
				oDR1[1] = " ";
				oMyData.Rows.InsertAt(oDR1, 0);
				oDR = oMyData.Rows[0];
			}
			catch (DrateRex.BL.IsNotOnlineException ex)
			{
			}
			
			MarkClean();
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

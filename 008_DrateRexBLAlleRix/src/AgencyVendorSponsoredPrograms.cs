/*
 * Reads the locally stored vendor-sponsored program table and picks the first row belonging to the
 * acting agency, exposing its columns through read-only properties. LoadExisting can refresh the
 * agency data from the server first. When the agency has no row, oDR is null, so the properties
 * can be read only after a match.
 */
using System;
using System.Data;
using Microsoft.VisualBasic.CompilerServices;

namespace DrateRex.BL.AlleRix
{
	public class AgencyVendorSponsoredPrograms : WelleFen.Base
	{
		private DataRow oDR;
		private Security.RIAAIdentity _oUser;

		#region Properties
		public int EAPVendorKey
		{
			get
			{
				return Conversions.ToInteger(oDR["EAPVendorKey"]);
			}
		}
		
		public int VendorSponsoredProgramKey
		{
			get
			{
				return Conversions.ToInteger(oDR["VendorSponsoredProgramKey"]);
			}
		}
		
		public string ProgramName
		{
			get
			{
				return Conversions.ToString(oDR["ProgramName"]);
			}
		}
		
		public int MaximumParticipation
		{
			get
			{
				return Conversions.ToInteger(oDR["MaximumParticipation"]);
			}
		}
		
		public int RemainingParticipation
		{
			get
			{
				return Conversions.ToInteger(oDR["RemainingParticipation"]);
			}
		}
		
		public int ProgramYear
		{
			get
			{
				return Conversions.ToInteger(oDR["ProgramYear"]);
			}
		}
		
		public int EAPVendorMasterKey
		{
			get
			{
				return Conversions.ToInteger(oDR["EAPVendorMasterKey"]);
			}
		}
		
		#endregion Properties

		public AgencyVendorSponsoredPrograms()
		{
			_oUser = (Security.RIAAIdentity) System.Threading.Thread.CurrentPrincipal.Identity;
		}
		
		public void LoadExisting(bool bAttemptDownload = false)
		{
			// The first four columns together form the primary key, so rows are unique only as a
			// combination of those four values.
			var oPrimaryKey = new DataColumn[4];
			string sFileName;
			
			if (bAttemptDownload)
			{
				// Do NOT allow gateway errors to interrupt the refresh.
                try
                {
                    DrateRexData.DataDownload.AgencyData(false);
                }
                catch (DrateRex.BL.IsNotOnlineException ex)
                {
                }
            }
			
			sFileName = AppPath + _oUser["agencyvendorsponsoredprogramsdata"];
			
			try
			{
				oMyData = base.GetDT(sFileName);
			}
			catch (Exception ex)
			{
				throw new DrateRex.BL.BadLocalDataException();
            }
			
			oPrimaryKey[0] = oMyData.Columns[0];
			oPrimaryKey[1] = oMyData.Columns[1];
			oPrimaryKey[2] = oMyData.Columns[2];
			oPrimaryKey[3] = oMyData.Columns[3];
			
			oMyData.PrimaryKey = oPrimaryKey;
			
			// The filter runs twice, once to test for a match and once to take it; when the agency
			// has several rows, the first in the table's order is used.
			if (oMyData.Select("AgencyKey = " + base.oUser.ActAsAgencyKey.ToString()).Length > 0)
			{
				oDR = oMyData.Select("AgencyKey = " + base.oUser.ActAsAgencyKey.ToString())[0];
			}
			else
			{
				oDR = null;
			}
			
			MarkClean();
		}
	}
}

/*
 * Loads the compressed zip code table once at construction, keyed on ZipCode, and answers lookups
 * from memory.
 */
using System;
using System.Data;
using DrateRex.BL.WelleFen;

namespace DrateRex.BL.QualeDor
{
public class ZipCodes : DrateRex.BL.WelleFen.Base
{
	public struct ZipData
	{
		public string ZipCode;
		public string City;
		public string State;
		public int CountyKey;
		public string CountyName;
	}
#region " Interface/Connecting Functions"

	/// <summary>
	/// An unknown zip code returns the requested code with empty City, State and CountyName and
	/// CountyKey 0, rather than null or an exception.
	/// </summary>
	[System.Runtime.CompilerServices.IndexerName("ZipInfo")]
	public ZipData this[string ZipCode] {
		get {
			object[] aKeys = new object[1];
			DataRow oRow = default(DataRow);
			ZipData oData;

			oData.ZipCode = ZipCode;
			oData.State = "";
			oData.CountyKey = 0;
			oData.City = "";
			oData.CountyName = "";

			aKeys[0] = ZipCode;
			oRow = oMyData.Rows.Find(aKeys);
			if (oRow != null) {
				oData.City = Convert.ToString(oRow["City"]);
				oData.State = Convert.ToString(oRow["State"]);
				oData.CountyKey = Convert.ToInt32(oRow["CountyKey"]);
				oData.CountyName = Convert.ToString(oRow["CountyName"]);
			}

			return oData;
		}
	}

	public ZipCodes()
	{
		DataColumn[] aKeys = new DataColumn[1];
		string sFile = this.AppPath + oUser["ZipCodes"];
		try {
			oMyData = DeCompressDataTable(Normetra.Utils.FileSystem.GetFileData(sFile));
		} catch (Exception ex) {
			// Any read or decompression failure becomes BadLocalDataException, so construction
			// fails instead of leaving the table unloaded.
			throw new BadLocalDataException();

		}
		aKeys[0] = oMyData.Columns["ZipCode"];
		oMyData.PrimaryKey = aKeys;
	}
#endregion
}

}

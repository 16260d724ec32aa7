/*
 * Loads the program year table from a local file and answers which program year contains a date,
 * and when a given year starts and ends. YearsList is a view of years at or above a minimum set at
 * construction, newest first, and Count counts that view. Both constructors load without
 * attempting a download.
 */
using System;
using System.Data;
using System.Globalization;
using System.Runtime.CompilerServices;
using Microsoft.VisualBasic.CompilerServices;

namespace DrateRex.BL.AlleRix
{
	
	public class ProgramYears : WelleFen.Base
	{
		
        private DataView _dvProgramYears;
        private int _MinYear;

		#region ProgramYear Work Items
		
		/// <summary>
		/// IndexerName exposes this indexer to other .NET languages as ProgramYearFromDate instead
		/// of Item.
		/// </summary>
		[IndexerName("ProgramYearFromDate")]
		public int this[DateTime TheDate]
		{
			get
			{
				var oDV = new DataView();
				oDV.Table = oMyData;
				// The date is written in invariant MM/dd/yyyy inside # signs, the form DataView
				// expressions read as a date literal. The filter keeps rows whose StartDate and
				// EndDate include it, both ends inclusive; if rows overlap, the first one in the
				// view is returned.
				oDV.RowFilter = "#" + TheDate.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) + "# >= StartDate AND #" + TheDate.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) + "# <=EndDate";
				
				if (oDV.Count == 0)
				{
					throw new ApplicationException("There is no program year defined for " + TheDate.ToShortDateString());
				}
				
				return Conversions.ToInteger(oDV[0]["ProgramYear"]);
			}
		}
		
		public DateTime StartDateofProgramYear(int TheYear)
		{
			var oDV = new DataView();
			oDV.Table = oMyData;
			oDV.RowFilter = "ProgramYear=" + TheYear.ToString();
			
			if (oDV.Count == 0)
			{
				throw new ApplicationException("There is no program year " + TheYear.ToString());
			}
			
			return Conversions.ToDate(oDV[0]["StartDate"]);
		}
		
		public DateTime EndDateofProgramYear(int TheYear)
		{
			var oDV = new DataView();
			oDV.Table = oMyData;
			oDV.RowFilter = "ProgramYear=" + TheYear.ToString();
			
			if (oDV.Count == 0)
			{
				throw new ApplicationException("There is no program year " + TheYear.ToString());
			}
			
			return Conversions.ToDate(oDV[0]["EndDate"]);
		}
		
		#endregion ProgramYear Work Items
		
		public int Count
		{
			get
			{
				return YearsList.Count;
			}
		}
		
		public DataView YearsList
		{
			get
			{
				// The view is built on first access and reused afterwards, so it stays bound to
				// the table loaded at that time.
				if (_dvProgramYears == null)
				{
					_dvProgramYears = new DataView(oMyData);
					_dvProgramYears.RowFilter = "ProgramYear >= " + _MinYear.ToString();
					_dvProgramYears.Sort = "ProgramYear DESC";
				}
				return _dvProgramYears;
			}
		}

		#region Standard CDT Map Generated Code
		
		public void LoadExisting(bool bAttemptDownload = false)
		{
			string sFileName;
			
			sFileName = AppPath + oUser["ProgramYears"];
			
			if (bAttemptDownload)
			{
				// Do NOT allow gateway errors to interrupt the refresh.
				byte[] aOldData = null;
				// The local file is copied into memory and deleted before the download. If the
				// download reports offline and no new file was written, the old bytes are restored
				// so the load below still finds data.
				try
				{
					// Only attempt if online, so always delete the local data now.
					if (System.IO.File.Exists(sFileName))
					{
						aOldData = System.IO.File.ReadAllBytes(sFileName);
						System.IO.File.Delete(sFileName);
					}
					
					DrateRexData.DataDownload.ProgramYears(false);
				}
				catch (DrateRex.BL.IsNotOnlineException ex)
				{
					if (aOldData != null && !System.IO.File.Exists(sFileName))
						System.IO.File.WriteAllBytes(sFileName, aOldData);
				}
			}
			
			try
			{
				oMyData = base.GetDT(sFileName);
			}
			catch (Exception ex)
			{
				throw new DrateRex.BL.BadLocalDataException();
            }
		}
		
		public new void MarkDirty()
		{
			base.MarkDirty();
		}
		
		public ProgramYears()
		{
			_MinYear = 0;
			LoadExisting();
		}

        public ProgramYears(int MinYear)
        {
            _MinYear = MinYear;
            LoadExisting();
        }

        public void Dispose()
		{
			base.Dispose();
		}
		
		#endregion Standard CDT Map Generated Code
		
	}
}

/*
 * Presents one row of the loaded fuel matrix table as typed properties of a single entry. Each
 * getter converts the raw column value with the Visual Basic Conversions helpers. Each setter
 * writes straight into the shared DataRow and then calls MarkDirty, which flags both the owning
 * FuelMatrixSetup and this entry. Entries are built by the setup's LoadExisting, which passes each
 * row and itself to the constructor.
 */
using DrateRex.BL.WelleFen;
using System.Data;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DrateRex.BL.SolteTo
{
	internal class FuelMatrixDetail : Base
	{
		private DataRow _oMyRow;
		private FuelMatrixSetup _oParent;
		/// <summary>
		/// The row is held by reference, not copied, so property writes change the DataTable the
		/// parent loaded.
		/// </summary>
		public FuelMatrixDetail(ref DataRow oRow, ref FuelMatrixSetup oParent)
		{
			_oMyRow = oRow;
			_oParent = oParent;
		}
		public int EAPFuelMatrixKey
		{
			get
			{
				// Conversions.ToInteger rounds a fractional value to even, so a stored 2.5 reads
				// as 2 and 3.5 reads as 4.
				return Conversions.ToInteger(_oMyRow["EAPFuelMatrixKey"]);
			}
            set
            {
                _oMyRow["EAPFuelMatrixKey"] = value;
                MarkDirty();
            }
		}

		public string EAPProgramYear
		{
			get
			{
				return Conversions.ToString(_oMyRow["EAPProgramYear"]);
			}
            set
            {
                _oMyRow["EAPProgramYear"] = value;
                MarkDirty();
            }
		}

		public string FuelDesc
		{
			get
			{
				return Conversions.ToString(_oMyRow["FuelDesc"]);
			}
            set
            {
                _oMyRow["FuelDesc"] = value;
                MarkDirty();
            }
		}

		public double MinimumIncome
		{
			get
			{
				return Conversions.ToDouble(_oMyRow["MinimumIncome"]);
			}
            set
            {
                _oMyRow["MinimumIncome"] = value;
                MarkDirty();
            }
		}

		public double MaximumIncome
		{
			get
			{
				return Conversions.ToDouble(_oMyRow["MaximumIncome"]);
			}
            set
            {
                _oMyRow["MaximumIncome"] = value;
                MarkDirty();
            }
		}

		public int MinimumMembers
		{
			get
			{
				return Conversions.ToInteger(_oMyRow["MinimumMembers"]);
			}
            set
            {
                _oMyRow["MinimumMembers"] = value;
                MarkDirty();
            }
		}

		public int MaximumMembers
		{
			get
			{
				return Conversions.ToInteger(_oMyRow["MaximumMembers"]);
			}
            set
            {
                _oMyRow["MaximumMembers"] = value;
                MarkDirty();
            }
		}

		public double BenefitAmount
		{
			get
			{
				return Conversions.ToDouble(_oMyRow["BenefitAmount"]);
			}
            set
            {
                _oMyRow["BenefitAmount"] = value;
                MarkDirty();
            }
		}

		/// <summary>
		/// The parent is flagged first, so editing any single entry marks the whole setup as
		/// changed.
		/// </summary>
		public void MarkDirty()
		{
			_oParent.MarkDirty();
			base.MarkDirty();
		}

    }
}

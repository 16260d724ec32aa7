/*
 * Exposes one row of the loaded matrix table as typed properties of a single entry. Getters
 * convert column values through Conversions, and setters write into the shared DataRow before
 * calling MarkDirty. MarkDirty flags the owning MatrixSetup first and then this entry, so any
 * single edit marks the whole setup as changed.
 */
using DrateRex.BL.WelleFen;
using System.Data;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DrateRex.BL.SolteTo
{
	internal class MatrixDetail : Base
	{
		private DataRow _oMyRow;
		private MatrixSetup _oParent;
		/// <summary>
		/// Row and parent are kept as references, so edits land in the parent's DataTable.
		/// </summary>
		public MatrixDetail(ref DataRow oRow, ref MatrixSetup oParent)
		{
			_oMyRow = oRow;
			_oParent = oParent;
		}
		public string MatrixCategoryDesc
		{
			get
			{
				return Conversions.ToString(_oMyRow["MatrixCategoryDesc"]);
			}
            set
            {
                _oMyRow["MatrixCategoryDesc"] = value;
                MarkDirty();
            }
		}

		public string Factors
		{
			get
			{
				return Conversions.ToString(_oMyRow["Factors"]);
			}
            set
            {
                _oMyRow["Factors"] = value;
                MarkDirty();
            }
		}

		public int PointValue
		{
			get
			{
				// A fractional stored value rounds to even, so 2.5 reads as 2.
				return Conversions.ToInteger(_oMyRow["PointValue"]);
			}
            set
            {
                _oMyRow["PointValue"] = value;
                MarkDirty();
            }
		}

		public int Sequence
		{
			get
			{
				return Conversions.ToInteger(_oMyRow["Sequence"]);
			}
            set
            {
                _oMyRow["Sequence"] = value;
                MarkDirty();
            }
		}

		public int AmountPer
		{
			get
			{
				return Conversions.ToInteger(_oMyRow["AmountPer"]);
			}
            set
            {
                _oMyRow["AmountPer"] = value;
                MarkDirty();
            }
		}

		public void MarkDirty()
		{
			_oParent.MarkDirty();
			base.MarkDirty();
		}

    }
}

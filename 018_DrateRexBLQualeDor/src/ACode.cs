/*
 * Wraps one row of the codes table so its columns can be read and set as typed properties. Each
 * column setter writes straight into the DataRow and then calls MarkDirty. MarkDirty sends an
 * MSGCodesDataChanged message through oUser, and VariousCodesSupport listens for that message, so
 * an edit here marks the owning object as changed.
 */
using System;
using System.Data;
using DrateRex.BL.WelleFen;
using DrateRex.BL.Security;

namespace DrateRex.BL.QualeDor
{
    public class ACode : Base
    {

        #region " Class Variable Definition"

        /// <summary>
        /// The row is held by reference, not copied. Setters therefore change the DataTable that
        /// the parent loaded or copied the row from.
        /// </summary>
        private DataRow _oMyRow;
        private VariousCodesSupport _oParent;

        #endregion

        #region " Interface/Connecting Functions"

        public int CodeKey
        {
            get
            {
                // A DBNull in an integer or boolean column makes Convert throw. The string
                // properties return an empty string for DBNull instead.
                return Convert.ToInt32(_oMyRow["CodeKey"]);
            }
            set
            {
                _oMyRow["CodeKey"] = value;
                MarkDirty();
            }
        }

        public int CategoryKey
        {
            get
            {
                return Convert.ToInt32(_oMyRow["CategoryKey"]);
            }
            set
            {
                _oMyRow["CategoryKey"] = value;
                MarkDirty();
            }
        }

        public int ListOrder
        {
            get
            {
                return Convert.ToInt32(_oMyRow["ListOrder"]);
            }
            set
            {
                _oMyRow["ListOrder"] = value;
                MarkDirty();
            }
        }

        public bool IsDefault
        {
            get
            {
                return Convert.ToBoolean(_oMyRow["IsDefault"]);
            }
            set
            {
                _oMyRow["IsDefault"] = value;
                MarkDirty();
            }
        }

        public string CategoryDesc
        {
            get
            {
                return Convert.ToString(_oMyRow["CategoryDesc"]);
            }
            set
            {
                _oMyRow["CategoryDesc"] = value;
                MarkDirty();
            }
        }

        public string CodeName
        {
            get
            {
                return Convert.ToString(_oMyRow["CodeName"]);
            }
            set
            {
                _oMyRow["CodeName"] = value;
                MarkDirty();
            }
        }

        public string CodeDescription
        {
            get
            {
                return Convert.ToString(_oMyRow["CodeDescription"]);
            }
            set
            {
                _oMyRow["CodeDescription"] = value;
                MarkDirty();
            }
        }

        /// <summary>
        /// Replacing the row does not call MarkDirty, unlike the column setters.
        /// </summary>
        public DataRow MyRow
        {
            get
            {
                return _oMyRow;
            }
            set
            {
                _oMyRow = value;
            }
        }

        #endregion 

        #region " Encapsulation (New)"
        /// <summary>
        /// oParent must be a VariousCodesSupport or null; any other object makes the cast throw
        /// InvalidCastException.
        /// </summary>
        public ACode(DataRow oRow, ref object oParent)
        {
            _oParent = (VariousCodesSupport)oParent;
            _oMyRow = oRow;
        }

        #endregion 

        #region " Public Functions"

        /// <summary>
        /// The message instance goes in the first argument, which is the one
        /// VariousCodesSupport.CodeDataChanged tests before calling its own MarkDirty.
        /// </summary>
        public void MarkDirty()
        {
            object oDataChanged = new MSGCodesDataChanged();
            object oMe = this;
            oUser.SendMessage(ref oDataChanged, ref oMe);
        }

        #endregion 
    }
}

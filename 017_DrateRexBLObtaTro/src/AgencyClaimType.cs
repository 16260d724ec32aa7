/*
 * Wraps one shared DataRow of agency claim-type data and exposes its columns as typed properties,
 * converting values with the VisualBasic Conversions helpers on each read. Every setter writes
 * straight into the row and then calls MarkDirty, which sends an MSGClaimTypeDataChanged through
 * the user identity's SendMessage so that a subscriber to that identity's MsgReceived event can
 * treat the data as needing a save. Because the row is held by reference, edits land directly in
 * the DataTable that owns it.
 */
#pragma warning disable 1591

using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace DrateRex.BL.ObtaTro
{
    public class AgencyClaimType : DrateRex.BL.WelleFen.Base
    {
#region "Properties"		
        public int AgencyClaimTypeKey
        {
            get
            {
                return Conversions.ToInteger(_oMyRow["AgencyClaimTypeKey"]);
            }
            set
            {
                _oMyRow["AgencyClaimTypeKey"] = value;
                MarkDirty();
            }
        }
		
        public int AgencyKey
        {
            get
            {
                return Conversions.ToInteger(_oMyRow["AgencyKey"]);
            }
            set
            {
                _oMyRow["AgencyKey"] = value;
                MarkDirty();
            }
        }
		
        public int ClaimTypeCK
        {
            get
            {
                return Conversions.ToInteger(_oMyRow["ClaimTypeCK"]);
            }
            set
            {
                _oMyRow["ClaimTypeCK"] = value;
                MarkDirty();
            }
        }
		
        public string CodeName
        {
            get
            {
                return Conversions.ToString(_oMyRow["CodeName"]);
            }
            set
            {
                _oMyRow["CodeName"] = value;
                MarkDirty();
            }
        }
		
        public bool IsSelected
        {
            get
            {
                // Only this getter guards against DBNull, reading it as false; the other getters
                // hand the raw column value to Conversions.
                if (Information.IsDBNull(_oMyRow["IsSelected"]))
                {
                    return false;
                }
                return Conversions.ToBoolean(_oMyRow["IsSelected"]);
            }
            set
            {
                _oMyRow["IsSelected"] = value;
                MarkDirty();
            }
        }

        //This field is read-only.
        public bool UserCanEdit
        {
            get
            {
                // True only when the row's AgencyKey equals the current user's AgencyKey, compared
                // as objects with binary text comparison; for example row 5 and user 5 gives true,
                // row 7 and user 5 gives false.
                return Operators.ConditionalCompareObjectEqual(_oMyRow["AgencyKey"], oUser.AgencyKey, false);
            }
        }
#endregion

        /// <summary>
        /// The row reference is shared with its table, so no separate save step exists here.
        /// </summary>
        System.Data.DataRow _oMyRow;

#region "Constructors"
        public AgencyClaimType(System.Data.DataRow oRow)
        {
            _oMyRow = oRow;
        }
#endregion

#region "WelleFen.Base method definition"
        /// <summary>
        /// Called after each property change.
        /// </summary>
        public void MarkDirty()
        {
            object oMsg = new MSGClaimTypeDataChanged();
            object oSender = this;
            oUser.SendMessage(ref oMsg, ref oSender);
        }
#endregion
    }
}

#pragma warning restore 1591

/*
 * Wraps one row of the agency actions table as an editable action. Each getter reads a column.
 * Each setter writes the column and then calls MarkDirty, which sends an MSGActionsDataChanged
 * message through the user object. Edit rights need both the setup permission and a row agency
 * that matches the user's agency.
 */
using System;
using DrateRex.BL.WelleFen;
using System.Data;
using System.Windows.Forms;

namespace DrateRex.BL.RIAAActionsSetup
{
    public class Action:Base
    {
        DataRow _oMyRow;
        ActionsSupport _oParent;

        public int ActionKey { get { return Convert.ToInt32(_oMyRow["ActionKey"]); } set { _oMyRow["ActionKey"] = value; this.MarkDirty(); } }
        public int AgencyKey { get { return Convert.ToInt32(_oMyRow["AgencyKey"]); } set { _oMyRow["AgencyKey"] = value; this.MarkDirty(); } }
        /// <summary>
        /// A DBNull column reads as false, here and in the other flag properties, so a missing flag
        /// does not throw on conversion.
        /// </summary>
        public Boolean IsActive { get { return Convert.ToBoolean(Microsoft.VisualBasic.Interaction.IIf(Microsoft.VisualBasic.Information.IsDBNull(_oMyRow["IsActive"]), false, _oMyRow["IsActive"])); } set { _oMyRow["IsActive"] = value; this.MarkDirty(); } }

        public Boolean EnergyEducation { get { return Convert.ToBoolean(Microsoft.VisualBasic.Interaction.IIf(Microsoft.VisualBasic.Information.IsDBNull(_oMyRow["EnergyEducation"]), false, _oMyRow["EnergyEducation"])); } set { _oMyRow["EnergyEducation"] = value; this.MarkDirty(); } }

        public Boolean EnergyKits { get { return Convert.ToBoolean(Microsoft.VisualBasic.Interaction.IIf(Microsoft.VisualBasic.Information.IsDBNull(_oMyRow["EnergyKits"]), false, _oMyRow["EnergyKits"])); } set { _oMyRow["EnergyKits"] = value; this.MarkDirty(); } }

        public Boolean FamilyDevelopment { get { return Convert.ToBoolean(Microsoft.VisualBasic.Interaction.IIf(Microsoft.VisualBasic.Information.IsDBNull(_oMyRow["FamilyDevelopment"]), false, _oMyRow["FamilyDevelopment"])); } set { _oMyRow["FamilyDevelopment"] = value; this.MarkDirty(); } }

        public string ActionDescription { get { return Microsoft.VisualBasic.CompilerServices.Conversions.ToString(_oMyRow["ActionDescription"]); } set { _oMyRow["ActionDescription"] = value; this.MarkDirty(); } }

        /// <summary>
        /// oParent must hold an ActionsSupport or the cast throws; the row is held by reference, so
        /// setters change the caller's table directly.
        /// </summary>
        public Action(DataRow oRow, ref object oParent)
        {
            bCanEdit = oUser.CanDoThis(Security.RIAAIdentity.RIAAFunctions.SuppDataActionsSetup);
            _oParent = (ActionsSupport)oParent;
            _oMyRow = oRow;
        }

        /// <summary>
        /// Row AgencyKey 5 with user AgencyKey 5 and the permission gives true; row key 7 gives
        /// false, so other agencies' actions stay read-only.
        /// </summary>
        public Boolean UserCanEdit { get { return bCanEdit && Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(_oMyRow["AgencyKey"], oUser.AgencyKey, false); } }

        public void MarkDirty() {
            object oMsg = new MSGActionsDataChanged();
            object oSender = this;
            oUser.SendMessage(ref oMsg, ref oSender);
        }
    }
}

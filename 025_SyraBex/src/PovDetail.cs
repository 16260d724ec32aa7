/*
 * Exposes one poverty-guideline DataRow as typed properties. Reads go through VB conversions, and
 * writes go straight into the row. Setting PovertyKey marks the object dirty and sends a
 * msgIsDirty through oUser, which PovGuidelines.HandleMsg answers by marking the whole set dirty.
 */
using Microsoft.VisualBasic.CompilerServices;
using DrateRex.BL.WelleFen;

namespace SyraBex
{
    public class PovDetail : DrateRex.BL.WelleFen.Base
    {

        private System.Data.DataRow _oMyRow;
        private PovGuidelines _oParent;

        /// <summary>
        /// The row reference is stored, so property writes change the owner's table directly.
        /// </summary>
        public PovDetail(ref System.Data.DataRow oRow, ref PovGuidelines oParent)
        {
            _oMyRow = oRow;
            _oParent = oParent;
        }

        public int PovertyKey
        {
            get { return Conversions.ToInteger(_oMyRow["PovertyKey"]); }
            set
            {
                _oMyRow["PovertyKey"] = value;
                MarkDirty();
            }
        }
        public int Amount
        {
            get { return Conversions.ToInteger(_oMyRow["Amount"]); }
            set { _oMyRow["Amount"] = value; }
        }
        public int PerPerson
        {
            get { return Conversions.ToInteger(_oMyRow["PerPerson"]); }
            set { _oMyRow["PerPerson"] = value; }
        }
        public string EffectiveDateString
        {
            get { return Conversions.ToString(_oMyRow["EffectiveDateString"]); }
            set { _oMyRow["EffectiveDateString"] = value; }
        }


        /// <summary>
        /// Only the PovertyKey setter calls this, so the other setters change the row without
        /// raising the flag.
        /// </summary>
        public void MarkDirty()
        {
            base.MarkDirty();
            object oMsg = new msgIsDirty();
            object oSender = this;
            oUser.SendMessage(ref oMsg, ref oSender);
        }
    }
}

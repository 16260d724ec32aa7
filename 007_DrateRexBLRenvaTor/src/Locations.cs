/*
 * Exposes one row of the location table held by RemoteLocations as typed properties that read and
 * write the row's columns directly. Every setter writes its column and then calls MarkDirty, which
 * flags both the parent and this object as changed. Setting MainLocationKey also reports the
 * change to the parent, which keeps a single main location by clearing the flag on another entry.
 */
using System;
using DrateRex.BL.WelleFen;

namespace DrateRex.BL.RenvaTor
{
    class Locations : Base
    {

        /// <summary>
        /// The parent passes rows of its own table, so setter writes change that table directly.
        /// </summary>
        private System.Data.DataRow _oMyRow;
        private RemoteLocations _oParent;

        public Locations(ref System.Data.DataRow oRow, ref RemoteLocations oParent)
        {
            //***********************************************
            //*** Sets the Datarow to the passed in Row that
            //*** was submitted by the Constructor
            //***********************************************
            _oMyRow = oRow;
            _oParent = oParent;
        }

        public int AgencyLocationKey
        {
            get
            {
                return System.Convert.ToInt32(_oMyRow["AgencyLocationKey"]);
            }
            set
            {
                _oMyRow["AgencyLocationKey"] = value;
                MarkDirty();
            }
        }

        public string LocationDesc
        {
            get
            {
                return System.Convert.ToString(_oMyRow["LocationDesc"]);
            }
            set
            {
                _oMyRow["LocationDesc"] = value;
                MarkDirty();
            }
        }

        public bool MainLocationKey
        {
            get
            {
                return System.Convert.ToBoolean(_oMyRow["MainLocationKey"]);
            }
            set
            {
                _oMyRow["MainLocationKey"] = value;
                Locations oLocation = this;
                // With true, the parent sets MainLocationKey to false on the first other location
                // that has it; that nested setter calls back with false, which the parent ignores,
                // so the chain stops after one step.
                _oParent.IsMainLocationKeyChanged(ref oLocation, value);
                MarkDirty();
            }
        }

        /// <summary>
        /// The row's Isactive column holds this property as it is (true for an active location).
        /// </summary>
        public bool IsActive
        {
            get
            {
                return System.Convert.ToBoolean(_oMyRow["Isactive"]);
            }
            set
            {
                _oMyRow["Isactive"] = value;
                MarkDirty();
            }
        }

        public void MarkDirty()
        {
            _oParent.MarkDirty();  //make sure our parent is DIRTY
            base.MarkDirty(); //mark ourselves DIRTY
        }

    }
}

#pragma warning disable 1591

namespace DrateRex.BL.ObtaTro
{
    /// <summary>Message (flag) to tell the app "New Data To Save"</summary>
    public class MSGClaimTypeDataChanged
    {
        //Empty Constructor
        public MSGClaimTypeDataChanged()
        {
        }
    }
}

#pragma warning restore 1591

/*
 * Empty marker type whose instances signal changed action data.
 */
namespace DrateRex.BL.RIAAActionsSetup
{
    public class MSGActionsDataChanged
    {
    }
}

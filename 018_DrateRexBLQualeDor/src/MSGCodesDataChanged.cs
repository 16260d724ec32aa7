/*
 * Empty marker class; ACode sends an instance to signal that a code changed.
 */
namespace DrateRex.BL.QualeDor
{
	public class MSGCodesDataChanged
	{
		public MSGCodesDataChanged()
		{
		}
	}
}

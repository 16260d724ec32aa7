using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace RIAAUser
{
	//enables the user class to send a message that some data changed
	public class MSGUserDataChanged
	{
	}
}

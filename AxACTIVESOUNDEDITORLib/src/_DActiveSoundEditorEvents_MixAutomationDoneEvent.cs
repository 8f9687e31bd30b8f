/*
 * Holds one enumErrorCodes result in a public field that the constructor sets once.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_MixAutomationDoneEvent 
	{
		public ACTIVESOUNDEDITORLib.enumErrorCodes nResult;

		public _DActiveSoundEditorEvents_MixAutomationDoneEvent(ACTIVESOUNDEDITORLib.enumErrorCodes nResult)
		{
			this.nResult = nResult;
		}
	}
}

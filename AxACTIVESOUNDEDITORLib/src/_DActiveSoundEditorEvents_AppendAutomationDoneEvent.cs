/*
 * Holds one enumErrorCodes result in a public field, set once by the constructor for handlers to
 * read.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_AppendAutomationDoneEvent 
	{
		public ACTIVESOUNDEDITORLib.enumErrorCodes nResult;

		public _DActiveSoundEditorEvents_AppendAutomationDoneEvent(ACTIVESOUNDEDITORLib.enumErrorCodes nResult)
		{
			this.nResult = nResult;
		}
	}
}

/*
 * Carries one enumErrorCodes result in a public field, which the constructor assigns directly.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_SoundExportDoneEvent 
	{
		public ACTIVESOUNDEDITORLib.enumErrorCodes nResult;

		public _DActiveSoundEditorEvents_SoundExportDoneEvent(ACTIVESOUNDEDITORLib.enumErrorCodes nResult)
		{
			this.nResult = nResult;
		}
	}
}

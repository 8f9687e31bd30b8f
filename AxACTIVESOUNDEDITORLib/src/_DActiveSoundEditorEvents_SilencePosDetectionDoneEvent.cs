/*
 * Carries an enumErrorCodes result value, which the one-argument constructor stores unchanged in a
 * public field.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_SilencePosDetectionDoneEvent 
	{
		public ACTIVESOUNDEDITORLib.enumErrorCodes nResult;

		public _DActiveSoundEditorEvents_SilencePosDetectionDoneEvent(ACTIVESOUNDEDITORLib.enumErrorCodes nResult)
		{
			this.nResult = nResult;
		}
	}
}

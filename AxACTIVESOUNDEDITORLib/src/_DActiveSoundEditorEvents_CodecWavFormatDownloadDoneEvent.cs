/*
 * Carries one enumErrorCodes result, which the constructor assigns to a public field for handlers
 * to read.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEvent 
	{
		public ACTIVESOUNDEDITORLib.enumErrorCodes nResult;

		public _DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEvent(ACTIVESOUNDEDITORLib.enumErrorCodes nResult)
		{
			this.nResult = nResult;
		}
	}
}

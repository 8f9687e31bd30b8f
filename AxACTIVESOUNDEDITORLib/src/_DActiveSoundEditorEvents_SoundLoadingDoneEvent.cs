/*
 * Holds a single enumBoolean result, which the constructor copies into a public, writable field.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_SoundLoadingDoneEvent 
	{
		public ACTIVESOUNDEDITORLib.enumBoolean bResult;

		public _DActiveSoundEditorEvents_SoundLoadingDoneEvent(ACTIVESOUNDEDITORLib.enumBoolean bResult)
		{
			this.bResult = bResult;
		}
	}
}

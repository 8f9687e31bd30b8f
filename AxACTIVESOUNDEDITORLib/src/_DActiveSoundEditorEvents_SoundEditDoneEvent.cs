/*
 * Pairs an enumSoundEditCommands value with an enumBoolean result, so one handler can tell
 * commands apart by nCommand; the constructor copies both unchanged.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_SoundEditDoneEvent 
	{
		public ACTIVESOUNDEDITORLib.enumSoundEditCommands nCommand;
		public ACTIVESOUNDEDITORLib.enumBoolean bResult;

		public _DActiveSoundEditorEvents_SoundEditDoneEvent(ACTIVESOUNDEDITORLib.enumSoundEditCommands nCommand, ACTIVESOUNDEDITORLib.enumBoolean bResult)
		{
			this.nCommand = nCommand;
			this.bResult = bResult;
		}
	}
}

/*
 * Holds one enumSoundEditCommands value, set by the constructor, so handlers can tell which
 * command the object refers to.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_SoundEditStartedEvent 
	{
		public ACTIVESOUNDEDITORLib.enumSoundEditCommands nCommand;

		public _DActiveSoundEditorEvents_SoundEditStartedEvent(ACTIVESOUNDEDITORLib.enumSoundEditCommands nCommand)
		{
			this.nCommand = nCommand;
		}
	}
}

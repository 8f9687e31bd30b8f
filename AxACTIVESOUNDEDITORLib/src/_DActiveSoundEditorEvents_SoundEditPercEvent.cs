/*
 * Couples an enumSoundEditCommands value with an Int16 percentage, so a single handler can
 * separate reports by command; the constructor copies both fields unchanged.
 */
using System;
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_SoundEditPercEvent 
	{
		public ACTIVESOUNDEDITORLib.enumSoundEditCommands nCommand;
		public Int16 nPercentage;

		public _DActiveSoundEditorEvents_SoundEditPercEvent(ACTIVESOUNDEDITORLib.enumSoundEditCommands nCommand, Int16 nPercentage)
		{
			this.nCommand = nCommand;
			this.nPercentage = nPercentage;
		}
	}
}

/*
 * Delegate signature pairing an object sender with the sound-edit percentage object.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_SoundEditPercEventHandler(object sender, _DActiveSoundEditorEvents_SoundEditPercEvent e);
}

/*
 * Delegate signature taking a sender and the sound-edit-started object as arguments.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_SoundEditStartedEventHandler(object sender, _DActiveSoundEditorEvents_SoundEditStartedEvent e);
}

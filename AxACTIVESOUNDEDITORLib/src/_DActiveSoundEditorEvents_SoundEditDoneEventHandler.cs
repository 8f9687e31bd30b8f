/*
 * Delegate signature taking a sender and the sound-edit-done object as arguments.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_SoundEditDoneEventHandler(object sender, _DActiveSoundEditorEvents_SoundEditDoneEvent e);
}

/*
 * Delegate signature pairing an object sender with the loading-done result object.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_SoundLoadingDoneEventHandler(object sender, _DActiveSoundEditorEvents_SoundLoadingDoneEvent e);
}

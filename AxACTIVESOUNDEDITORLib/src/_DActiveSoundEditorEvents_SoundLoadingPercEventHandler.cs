/*
 * Delegate signature taking a sender and the loading percentage object as arguments.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_SoundLoadingPercEventHandler(object sender, _DActiveSoundEditorEvents_SoundLoadingPercEvent e);
}

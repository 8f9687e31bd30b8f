/*
 * Delegate signature taking a sender and the export percentage object as arguments.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_SoundExportPercEventHandler(object sender, _DActiveSoundEditorEvents_SoundExportPercEvent e);
}

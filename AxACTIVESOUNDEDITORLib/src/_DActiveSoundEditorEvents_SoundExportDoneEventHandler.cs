/*
 * Delegate signature pairing an object sender with the export-done result object.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_SoundExportDoneEventHandler(object sender, _DActiveSoundEditorEvents_SoundExportDoneEvent e);
}

/*
 * Delegate signature taking a sender and the editor-resized object as arguments.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_VstEditorResizedEventHandler(object sender, _DActiveSoundEditorEvents_VstEditorResizedEvent e);
}

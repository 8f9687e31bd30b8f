/*
 * Delegate signature taking a sender and the mouse-action object as arguments.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_WaveAnalyzerMouseActionEventHandler(object sender, _DActiveSoundEditorEvents_WaveAnalyzerMouseActionEvent e);
}

/*
 * Delegate signature taking a sender and the paint-done object as arguments.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEventHandler(object sender, _DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEvent e);
}

/*
 * Delegate signature taking a sender and the analysis-done object as arguments.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_WaveAnalysisDoneEventHandler(object sender, _DActiveSoundEditorEvents_WaveAnalysisDoneEvent e);
}

/*
 * Delegate signature taking a sender and the analysis-stop object as arguments.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_WaveAnalysisStopEventHandler(object sender, _DActiveSoundEditorEvents_WaveAnalysisStopEvent e);
}

/*
 * Delegate signature pairing an object sender with the analysis percentage object.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_WaveAnalysisPercEventHandler(object sender, _DActiveSoundEditorEvents_WaveAnalysisPercEvent e);
}

/*
 * Delegate signature pairing an object sender with the display-range object.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEventHandler(object sender, _DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEvent e);
}

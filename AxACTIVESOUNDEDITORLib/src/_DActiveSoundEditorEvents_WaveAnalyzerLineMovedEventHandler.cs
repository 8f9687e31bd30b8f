/*
 * Delegate signature pairing an object sender with the line-moved object.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_WaveAnalyzerLineMovedEventHandler(object sender, _DActiveSoundEditorEvents_WaveAnalyzerLineMovedEvent e);
}

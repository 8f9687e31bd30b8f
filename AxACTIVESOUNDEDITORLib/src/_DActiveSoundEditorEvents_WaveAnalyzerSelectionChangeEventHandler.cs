/*
 * Delegate signature pairing an object sender with the selection-change object.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEventHandler(object sender, _DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEvent e);
}

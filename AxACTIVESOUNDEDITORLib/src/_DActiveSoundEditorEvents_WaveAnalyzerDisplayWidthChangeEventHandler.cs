/*
 * Delegate signature taking a sender and the display-width object as arguments.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEventHandler(object sender, _DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEvent e);
}

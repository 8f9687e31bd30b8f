/*
 * Delegate signature pairing an object sender with the mouse-notification object.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEventHandler(object sender, _DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEvent e);
}

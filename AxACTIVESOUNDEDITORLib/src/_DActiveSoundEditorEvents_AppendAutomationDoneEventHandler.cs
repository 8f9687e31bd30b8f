/*
 * Delegate signature pairing an object sender with the append-automation-done object.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_AppendAutomationDoneEventHandler(object sender, _DActiveSoundEditorEvents_AppendAutomationDoneEvent e);
}

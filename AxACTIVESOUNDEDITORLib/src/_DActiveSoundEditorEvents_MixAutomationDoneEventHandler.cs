/*
 * Delegate signature taking a sender and the mix-automation-done object as arguments.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_MixAutomationDoneEventHandler(object sender, _DActiveSoundEditorEvents_MixAutomationDoneEvent e);
}

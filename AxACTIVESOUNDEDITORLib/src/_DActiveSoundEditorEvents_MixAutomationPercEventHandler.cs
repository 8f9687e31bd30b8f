/*
 * Delegate signature pairing an object sender with the mix percentage object.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_MixAutomationPercEventHandler(object sender, _DActiveSoundEditorEvents_MixAutomationPercEvent e);
}

/*
 * Delegate signature pairing an object sender with the total percentage object.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_AppendAutomationTotalPercEventHandler(object sender, _DActiveSoundEditorEvents_AppendAutomationTotalPercEvent e);
}

/*
 * Delegate signature taking a sender and the per-file percentage object as arguments.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_AppendAutomationFilePercEventHandler(object sender, _DActiveSoundEditorEvents_AppendAutomationFilePercEvent e);
}

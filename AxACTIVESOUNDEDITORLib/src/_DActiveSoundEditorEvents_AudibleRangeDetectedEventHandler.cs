/*
 * Delegate signature taking a sender and the audible range object as arguments.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_AudibleRangeDetectedEventHandler(object sender, _DActiveSoundEditorEvents_AudibleRangeDetectedEvent e);
}

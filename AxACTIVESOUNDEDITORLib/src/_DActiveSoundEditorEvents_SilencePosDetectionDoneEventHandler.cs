/*
 * Delegate signature taking a sender and the silence-detection-done object as arguments.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_SilencePosDetectionDoneEventHandler(object sender, _DActiveSoundEditorEvents_SilencePosDetectionDoneEvent e);
}

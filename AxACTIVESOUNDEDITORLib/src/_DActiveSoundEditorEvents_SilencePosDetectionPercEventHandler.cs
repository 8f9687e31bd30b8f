/*
 * Delegate signature pairing an object sender with the silence-detection percentage object.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_SilencePosDetectionPercEventHandler(object sender, _DActiveSoundEditorEvents_SilencePosDetectionPercEvent e);
}

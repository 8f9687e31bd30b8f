/*
 * Delegate signature pairing an object sender with the download-done result object.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEventHandler(object sender, _DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEvent e);
}

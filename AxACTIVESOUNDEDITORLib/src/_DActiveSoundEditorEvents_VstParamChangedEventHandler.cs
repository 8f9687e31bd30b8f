/*
 * Delegate signature pairing an object sender with the parameter-changed object.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_VstParamChangedEventHandler(object sender, _DActiveSoundEditorEvents_VstParamChangedEvent e);
}

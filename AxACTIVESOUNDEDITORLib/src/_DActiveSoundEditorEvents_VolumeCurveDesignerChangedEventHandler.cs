/*
 * Delegate signature pairing an object sender with the volume-curve change object.
 */
namespace AxACTIVESOUNDEDITORLib
{
	public delegate void _DActiveSoundEditorEvents_VolumeCurveDesignerChangedEventHandler(object sender, _DActiveSoundEditorEvents_VolumeCurveDesignerChangedEvent e);
}

/*
 * Holds one int identifier, which the constructor assigns to a public field.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_VstParamChangedEvent 
	{
		public int nIdVST;

		public _DActiveSoundEditorEvents_VstParamChangedEvent(int nIdVST)
		{
			this.nIdVST = nIdVST;
		}
	}
}

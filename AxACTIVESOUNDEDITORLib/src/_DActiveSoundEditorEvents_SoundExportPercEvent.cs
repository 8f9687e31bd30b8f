/*
 * Wraps one percentage stored as an int, not as the Int16 that the other percentage carriers use.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_SoundExportPercEvent 
	{
		public int nPercentage;

		public _DActiveSoundEditorEvents_SoundExportPercEvent(int nPercentage)
		{
			this.nPercentage = nPercentage;
		}
	}
}

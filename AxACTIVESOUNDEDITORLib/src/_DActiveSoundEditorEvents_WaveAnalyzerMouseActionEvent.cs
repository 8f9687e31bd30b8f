/*
 * Bundles an enumMouseActions value, an int flags field and two int press positions, one in pixels
 * and one in milliseconds; the constructor copies all four unchanged into public fields.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_WaveAnalyzerMouseActionEvent 
	{
		public ACTIVESOUNDEDITORLib.enumMouseActions nAction;
		public int nFlags;
		public int nPressPosInPix;
		public int nPressPosInMs;

		public _DActiveSoundEditorEvents_WaveAnalyzerMouseActionEvent(ACTIVESOUNDEDITORLib.enumMouseActions nAction, int nFlags, int nPressPosInPix, int nPressPosInMs)
		{
			this.nAction = nAction;
			this.nFlags = nFlags;
			this.nPressPosInPix = nPressPosInPix;
			this.nPressPosInMs = nPressPosInMs;
		}
	}
}

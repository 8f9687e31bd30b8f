/*
 * Carries the same four values as the mouse-action object plus int xPos and yPos, six public
 * fields in all. Five of them are int, so the order of the constructor's arguments matters, and
 * swapped ints still compile.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEvent 
	{
		public ACTIVESOUNDEDITORLib.enumMouseActions nAction;
		public int nFlags;
		public int xPos;
		public int yPos;
		public int nPressPosInPix;
		public int nPressPosInMs;

		public _DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEvent(ACTIVESOUNDEDITORLib.enumMouseActions nAction, int nFlags, int xPos, int yPos, int nPressPosInPix, int nPressPosInMs)
		{
			this.nAction = nAction;
			this.nFlags = nFlags;
			this.xPos = xPos;
			this.yPos = yPos;
			this.nPressPosInPix = nPressPosInPix;
			this.nPressPosInMs = nPressPosInMs;
		}
	}
}

/*
 * Pairs two int positions, start and end, stored exactly as passed; the constructor does not check
 * that start comes before end.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_AudibleRangeDetectedEvent 
	{
		public int nPosAudibleStart;
		public int nPosAudibleEnd;

		public _DActiveSoundEditorEvents_AudibleRangeDetectedEvent(int nPosAudibleStart, int nPosAudibleEnd)
		{
			this.nPosAudibleStart = nPosAudibleStart;
			this.nPosAudibleEnd = nPosAudibleEnd;
		}
	}
}

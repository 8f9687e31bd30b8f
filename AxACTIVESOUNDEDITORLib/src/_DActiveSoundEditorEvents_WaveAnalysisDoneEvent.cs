/*
 * Collects an int peak count, a float duration in milliseconds and int left and right maxima; the
 * constructor copies each one unchanged into a public field.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_WaveAnalysisDoneEvent 
	{
		public int nTotalPeaksDetected;
		public float fPeakDurationInMs;
		public int nMaxPeakLeft;
		public int nMaxPeakRight;

		public _DActiveSoundEditorEvents_WaveAnalysisDoneEvent(int nTotalPeaksDetected, float fPeakDurationInMs, int nMaxPeakLeft, int nMaxPeakRight)
		{
			this.nTotalPeaksDetected = nTotalPeaksDetected;
			this.fPeakDurationInMs = fPeakDurationInMs;
			this.nMaxPeakLeft = nMaxPeakLeft;
			this.nMaxPeakRight = nMaxPeakRight;
		}
	}
}

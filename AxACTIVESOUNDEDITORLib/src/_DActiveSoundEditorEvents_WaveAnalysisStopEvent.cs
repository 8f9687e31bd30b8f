/*
 * Holds an int peak count and a float millisecond duration, the same first pair as the
 * analysis-done object but without the left and right maxima.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_WaveAnalysisStopEvent 
	{
		public int nTotalPeaksDetected;
		public float fPeakDurationInMs;

		public _DActiveSoundEditorEvents_WaveAnalysisStopEvent(int nTotalPeaksDetected, float fPeakDurationInMs)
		{
			this.nTotalPeaksDetected = nTotalPeaksDetected;
			this.fPeakDurationInMs = fPeakDurationInMs;
		}
	}
}

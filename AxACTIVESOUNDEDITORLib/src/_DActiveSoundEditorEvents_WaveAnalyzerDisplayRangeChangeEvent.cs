/*
 * Pairs int begin and end positions in milliseconds, copied unchanged; the constructor does not
 * require begin to be less than end.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEvent 
	{
		public int nBeginPosInMs;
		public int nEndPosInMs;

		public _DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEvent(int nBeginPosInMs, int nEndPosInMs)
		{
			this.nBeginPosInMs = nBeginPosInMs;
			this.nEndPosInMs = nEndPosInMs;
		}
	}
}

/*
 * Pairs an int width in milliseconds with an int width in pixels; dividing one by the other, for
 * example 10000 by 500, gives 20 ms per pixel.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEvent 
	{
		public int nWidthInMs;
		public int nWidthInPixels;

		public _DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEvent(int nWidthInMs, int nWidthInPixels)
		{
			this.nWidthInMs = nWidthInMs;
			this.nWidthInPixels = nWidthInPixels;
		}
	}
}

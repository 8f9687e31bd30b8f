/*
 * Holds one int value named hWnd, which the constructor sets in a public field.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEvent 
	{
		public int hWnd;

		public _DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEvent(int hWnd)
		{
			this.hWnd = hWnd;
		}
	}
}

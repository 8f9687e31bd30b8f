/*
 * Couples an Int16 unique id with an int position in milliseconds, both stored exactly as the
 * constructor receives them.
 */
using System;
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_WaveAnalyzerLineMovedEvent 
	{
		public Int16 nUniqueId;
		public int nPosInMs;

		public _DActiveSoundEditorEvents_WaveAnalyzerLineMovedEvent(Int16 nUniqueId, int nPosInMs)
		{
			this.nUniqueId = nUniqueId;
			this.nPosInMs = nPosInMs;
		}
	}
}

/*
 * Holds an enumBoolean flag with int begin and end positions in milliseconds; the constructor
 * stores all three whatever the flag's value, so the positions are present in every case.
 */
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEvent 
	{
		public ACTIVESOUNDEDITORLib.enumBoolean bSelectionAvailable;
		public int nBeginPosInMs;
		public int nEndPosInMs;

		public _DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEvent(ACTIVESOUNDEDITORLib.enumBoolean bSelectionAvailable, int nBeginPosInMs, int nEndPosInMs)
		{
			this.bSelectionAvailable = bSelectionAvailable;
			this.nBeginPosInMs = nBeginPosInMs;
			this.nEndPosInMs = nEndPosInMs;
		}
	}
}

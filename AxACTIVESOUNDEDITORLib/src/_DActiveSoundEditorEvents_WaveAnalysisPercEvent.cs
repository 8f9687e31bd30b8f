/*
 * Wraps one Int16 percentage in a public field that the constructor sets.
 */
using System;
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_WaveAnalysisPercEvent 
	{
		public Int16 nPercentage;

		public _DActiveSoundEditorEvents_WaveAnalysisPercEvent(Int16 nPercentage)
		{
			this.nPercentage = nPercentage;
		}
	}
}

/*
 * Wraps one Int16 percentage value, which the constructor stores as given with no range check.
 */
using System;
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_AppendAutomationTotalPercEvent 
	{
		public Int16 nPercentage;

		public _DActiveSoundEditorEvents_AppendAutomationTotalPercEvent(Int16 nPercentage)
		{
			this.nPercentage = nPercentage;
		}
	}
}

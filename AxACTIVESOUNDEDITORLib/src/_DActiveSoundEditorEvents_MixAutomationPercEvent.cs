/*
 * Wraps a single Int16 percentage, which the constructor copies into a public, writable field.
 */
using System;
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_MixAutomationPercEvent 
	{
		public Int16 nPercentage;

		public _DActiveSoundEditorEvents_MixAutomationPercEvent(Int16 nPercentage)
		{
			this.nPercentage = nPercentage;
		}
	}
}

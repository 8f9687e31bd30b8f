/*
 * Bundles two Int16 values that the constructor copies unchanged; both fields stay public and
 * writable, so any holder can reassign them.
 */
using System;
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_AppendAutomationFilePercEvent 
	{
		public Int16 nPercentage;
		public Int16 nFileCounter;

		public _DActiveSoundEditorEvents_AppendAutomationFilePercEvent(Int16 nPercentage, Int16 nFileCounter)
		{
			this.nPercentage = nPercentage;
			this.nFileCounter = nFileCounter;
		}
	}
}

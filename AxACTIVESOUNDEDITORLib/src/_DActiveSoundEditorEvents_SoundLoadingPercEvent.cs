/*
 * Wraps one Int16 percentage, which the constructor stores as passed with no range check.
 */
using System;
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_SoundLoadingPercEvent 
	{
		public Int16 nPercentage;

		public _DActiveSoundEditorEvents_SoundLoadingPercEvent(Int16 nPercentage)
		{
			this.nPercentage = nPercentage;
		}
	}
}

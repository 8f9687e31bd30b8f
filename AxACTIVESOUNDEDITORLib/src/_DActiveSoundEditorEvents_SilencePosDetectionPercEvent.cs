/*
 * Holds one Int16 percentage value, assigned as passed without clamping it to any range.
 */
using System;
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_SilencePosDetectionPercEvent 
	{
		public Int16 nPercentage;

		public _DActiveSoundEditorEvents_SilencePosDetectionPercEvent(Int16 nPercentage)
		{
			this.nPercentage = nPercentage;
		}
	}
}

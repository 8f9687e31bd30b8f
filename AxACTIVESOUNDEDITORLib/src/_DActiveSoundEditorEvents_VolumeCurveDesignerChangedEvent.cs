/*
 * Groups an int identifier with four Int16 coordinates, a left X/Y pair and a right X/Y pair, and
 * the constructor copies all of them unchanged; Int16 limits each coordinate to -32768 through
 * 32767.
 */
using System;
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_VolumeCurveDesignerChangedEvent 
	{
		public int nDesignerUniqueId;
		public Int16 nLeftX;
		public Int16 nLeftY;
		public Int16 nRightX;
		public Int16 nRightY;

		public _DActiveSoundEditorEvents_VolumeCurveDesignerChangedEvent(int nDesignerUniqueId, Int16 nLeftX, Int16 nLeftY, Int16 nRightX, Int16 nRightY)
		{
			this.nDesignerUniqueId = nDesignerUniqueId;
			this.nLeftX = nLeftX;
			this.nLeftY = nLeftY;
			this.nRightX = nRightX;
			this.nRightY = nRightY;
		}
	}
}

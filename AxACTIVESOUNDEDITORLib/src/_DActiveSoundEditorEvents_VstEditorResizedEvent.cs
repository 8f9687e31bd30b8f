/*
 * Carries an int identifier plus an Int16 width and height, stored as passed; Int16 caps each size
 * at 32767.
 */
using System;
using System.Windows.Forms;

namespace AxACTIVESOUNDEDITORLib
{
	public class _DActiveSoundEditorEvents_VstEditorResizedEvent 
	{
		public int nIdVST;
		public Int16 nWidth;
		public Int16 nHeight;

		public _DActiveSoundEditorEvents_VstEditorResizedEvent(int nIdVST, Int16 nWidth, Int16 nHeight)
		{
			this.nIdVST = nIdVST;
			this.nWidth = nWidth;
			this.nHeight = nHeight;
		}
	}
}

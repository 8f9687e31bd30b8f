/*
 * Declares the creatable COM class for a per-player spectrum display, exposed through the
 * ISpectrum and Spectrum interfaces. Creating an instance makes the runtime instantiate the COM
 * object registered under the class Guid. Each extern member is forwarded to that object by
 * DispId, with nPlayer as the first argument. Besides attaching to a window and showing it, the
 * class has properties for peaks, band colour, peak colour, background colour and zoom. It also
 * reads values out through GetTable, sets the band count, and accepts back pictures and new sizes.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace AMP3DJLib
{
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("991DA4B2-3DED-4199-BB5A-818E48FCBC5E")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class SpectrumClass : ISpectrum, Spectrum
	{
		[DispId(1)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern enumErrorCodes Create(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);

		[DispId(2)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern enumErrorCodes Show(short nPlayer, enumBoolean bShow);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(3)]
		public virtual extern enumErrorCodes SetHwnd(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);

		/// <summary>
		/// HasPeaks is an enumBoolean property rather than a bool, so callers pass and compare
		/// members of that enumeration.
		/// </summary>
		[DispId(5)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern enumBoolean get_HasPeaks(short nPlayer);

		[SpecialName]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(5)]
		public virtual extern void set_HasPeaks(short nPlayer, enumBoolean p1);

		/// <summary>
		/// Bands, peaks and background each have their own OLE_COLOR property carried as uint, with
		/// the get and set of each sharing a DispId.
		/// </summary>
		[SpecialName]
		[DispId(6)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern uint get_ColorBands(short nPlayer);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(6)]
		public virtual extern void set_ColorBands(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);

		[return: ComAliasName("stdole.OLE_COLOR")]
		[DispId(7)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern uint get_ColorPeaks(short nPlayer);

		[SpecialName]
		[DispId(7)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern void set_ColorPeaks(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(8)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		public virtual extern uint get_ColorBackground(short nPlayer);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(8)]
		public virtual extern void set_ColorBackground(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);

		[SpecialName]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(9)]
		public virtual extern short get_ZoomPerc(short nPlayer);

		[SpecialName]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(9)]
		public virtual extern void set_ZoomPerc(short nPlayer, short p1);

		/// <summary>
		/// tableValues is a single short passed by reference and nTableLength is passed separately,
		/// so the signature alone does not fix how many values are written back.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(10)]
		public virtual extern enumErrorCodes GetTable(short nPlayer, ref short tableValues, short nTableLength);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(11)]
		public virtual extern enumErrorCodes SetBackPictureFromFile(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(12)]
		public virtual extern enumErrorCodes SetBackPictureFromHandle(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hBitmap);

		/// <summary>
		/// SetNumberOfBands is an ordinary method rather than a property, so this class offers no
		/// getter for the band count.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(13)]
		public virtual extern enumErrorCodes SetNumberOfBands(short nPlayer, short nBands);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(14)]
		public virtual extern enumErrorCodes Resize(short nPlayer, int nWidth, int nHeight);
	}
}

/*
 * Declares the creatable COM class for a per-player oscilloscope display, exposed through the
 * IOscilloscope and Oscilloscope interfaces. Constructing it with new makes the runtime create the
 * COM object registered under the class Guid. Each extern method is forwarded to that object by
 * its DispId. The members cover window attachment and visibility, line and background colour, line
 * width, zoom, back pictures and resizing, and each takes nPlayer first.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace AMP3DJLib
{
	/// <summary>
	/// ClassInterfaceType.None means no class interface is generated, so callers reach the object
	/// only through the interfaces it implements; FCanCreate marks the class as creatable.
	/// </summary>
	[ComImport]
	[Guid("1616FFF4-9BB7-4978-8ADC-608D0BD8AF0B")]
	[ClassInterface(ClassInterfaceType.None)]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class OscilloscopeClass : IOscilloscope, Oscilloscope
	{
		/// <summary>
		/// Each method is virtual extern with InternalCall, so it has no managed body, and the
		/// runtime routes the call to the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1)]
		public virtual extern enumErrorCodes Create(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(2)]
		public virtual extern enumErrorCodes Show(short nPlayer, enumBoolean bShow);

		[DispId(3)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern enumErrorCodes SetHwnd(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(5)]
		[SpecialName]
		[return: ComAliasName("stdole.OLE_COLOR")]
		public virtual extern uint get_ColorLine(short nPlayer);

		[SpecialName]
		[DispId(5)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern void set_ColorLine(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);

		[SpecialName]
		[DispId(6)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		public virtual extern uint get_ColorBackground(short nPlayer);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(6)]
		public virtual extern void set_ColorBackground(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);

		/// <summary>
		/// LineWidth takes DispId 7, which shifts ZoomPerc to 8 here, whereas IWaveform uses 7 for
		/// ZoomPerc.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[SpecialName]
		[DispId(7)]
		public virtual extern short get_LineWidth(short nPlayer);

		[DispId(7)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern void set_LineWidth(short nPlayer, short p1);

		[SpecialName]
		[DispId(8)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern short get_ZoomPerc(short nPlayer);

		[DispId(8)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[SpecialName]
		public virtual extern void set_ZoomPerc(short nPlayer, short p1);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(9)]
		public virtual extern enumErrorCodes SetBackPictureFromFile(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);

		[DispId(10)]
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		public virtual extern enumErrorCodes SetBackPictureFromHandle(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hBitmap);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(11)]
		public virtual extern enumErrorCodes Resize(short nPlayer, int nWidth, int nHeight);
	}
}

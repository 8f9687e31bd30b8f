/*
 * Declares two COM coclasses whose methods have no managed bodies: the runtime forwards each call
 * to the native object created from the class GUID, and the DispId on each member fixes its
 * dispatch identity. VSTClass handles loaded plug-ins, their editor windows, programs and
 * parameters, while VUMeterClass handles a meter bound to a window. Every method takes an nPlayer
 * index as its first argument. Because of PreserveSig, a native failure comes back in the declared
 * return value, often an enumErrorCodes, and is not turned into a managed exception, so callers
 * must inspect those results.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace AMP3DJLib
{
	/// <summary>
	/// Constructing this class with new makes COM activate the object registered under this GUID.
	/// ClassInterfaceType.None means it exposes only the IVST and VST interfaces, with no generated
	/// class interface.
	/// </summary>
	[Guid("58441F5C-9A88-4A76-8D3B-068946D3A475")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	public class VSTClass : IVST, VST
	{
		/// <summary>
		/// Returns a plain int rather than enumErrorCodes, so a caller cannot read its result as an
		/// error code in the way the other methods allow. The path travels as a BSTR, and native
		/// code owns the conversion.
		/// </summary>
		[DispId(1)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[PreserveSig]
		public virtual extern int Load(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);

		/// <summary>
		/// Unlike the other VST methods, this one takes no player index, so the nIdVST value alone
		/// selects what is released.
		/// </summary>
		[PreserveSig]
		[DispId(2)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern enumErrorCodes Free(int nIdVST);

		[PreserveSig]
		[DispId(3)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern enumErrorCodes GetInfo(short nPlayer, int nIdVST, int pParamData);

		/// <summary>
		/// The BSTR that comes back is converted to a managed string by the marshaller. The nInfo
		/// value picks which piece of information the string holds.
		/// </summary>
		[DispId(4)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[PreserveSig]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetInfoString(short nPlayer, int nIdVST, enumVstInfo nInfo);

		[DispId(5)]
		[PreserveSig]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern enumErrorCodes Enable(short nPlayer, int nIdVST, enumBoolean bEnable, int nPriority);

		/// <summary>
		/// The parent window handle is typed OLE_HANDLE but marshalled as a 32-bit int. The leftPos
		/// and topPos values place the editor, and EditorMove changes them later.
		/// </summary>
		[DispId(6)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[PreserveSig]
		public virtual extern enumErrorCodes EditorShow(short nPlayer, int nIdVST, enumBoolean bShow, [ComAliasName("stdole.OLE_HANDLE")] int hWndParent, int leftPos, int topPos);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(7)]
		[PreserveSig]
		public virtual extern enumErrorCodes EditorMove(short nPlayer, int nIdVST, int leftPos, int topPos);

		[PreserveSig]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(8)]
		public virtual extern enumErrorCodes EditorGetInfo(short nPlayer, int nIdVST, int pParamData);

		/// <summary>
		/// The count comes back as a short, not as an error code, so a failure cannot be told apart
		/// by type. Program indexes used by the methods below are also shorts.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(9)]
		[PreserveSig]
		public virtual extern short ProgramsGetCount(short nPlayer, int nIdVST);

		[DispId(10)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[PreserveSig]
		public virtual extern short ProgramGetCurrent(short nPlayer, int nIdVST);

		[DispId(11)]
		[PreserveSig]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern enumErrorCodes ProgramSetCurrent(short nPlayer, int nIdVST, short nProgramIndex);

		[DispId(12)]
		[PreserveSig]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern short ProgramParamsGetCount(short nPlayer, int nIdVST, short nProgramIndex);

		/// <summary>
		/// The value is written back through the ref float, so the caller must pass a variable
		/// whose prior contents may be overwritten. The enumErrorCodes result reports whether the
		/// write happened.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[PreserveSig]
		[DispId(13)]
		public virtual extern enumErrorCodes ProgramParamGetDefaultValue(short nPlayer, int nIdVST, short nProgramIndex, short nParamIndex, ref float pValue);

		[DispId(14)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[PreserveSig]
		public virtual extern enumErrorCodes ProgramParamGetValue(short nPlayer, int nIdVST, short nProgramIndex, short nParamIndex, ref float pValue);

		/// <summary>
		/// Unlike the two getters above, this one takes the value by value, so nothing is written
		/// back to the caller.
		/// </summary>
		[DispId(15)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[PreserveSig]
		public virtual extern enumErrorCodes ProgramParamSetValue(short nPlayer, int nIdVST, short nProgramIndex, short nParamIndex, float fValue);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(16)]
		[PreserveSig]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ProgramParamGetInfo(short nPlayer, int nIdVST, short nProgramIndex, short nParamIndex, enumVstParamInfo nInfo);

		[PreserveSig]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(17)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ProgramNameGet(short nPlayer, int nIdVST, short nProgramIndex);

		/// <summary>
		/// The new name is sent as a BSTR. Its counterpart ProgramNameGet returns one through the
		/// marshaller.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(18)]
		[PreserveSig]
		public virtual extern enumErrorCodes ProgramNameSet(short nPlayer, int nIdVST, short nProgramIndex, [MarshalAs(UnmanagedType.BStr)] string strName);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[PreserveSig]
		[DispId(19)]
		public virtual extern enumErrorCodes Flush(short nPlayer, int nIdVST);
	}

	/// <summary>
	/// A second coclass with the same activation pattern as VSTClass, exposing IVUMeter and
	/// VUMeter. Create binds a meter for a player to a target window, and SetHwnd later changes
	/// that window.
	/// </summary>
	[ComImport]
	[ClassInterface(ClassInterfaceType.None)]
	[Guid("FB8E3B43-B3B0-44B7-B5C6-74DCEF3B8495")]
	[TypeLibType(TypeLibTypeFlags.FCanCreate)]
	public class VUMeterClass : IVUMeter, VUMeter
	{
		[PreserveSig]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(1)]
		public virtual extern enumErrorCodes Create(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);

		[PreserveSig]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(2)]
		public virtual extern enumErrorCodes Show(short nPlayer, enumBoolean bShow);

		[DispId(3)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[PreserveSig]
		public virtual extern enumErrorCodes SetHwnd(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);

		/// <summary>
		/// Each get_/set_ pair below shares one DispId, the usual layout of a COM indexed property
		/// with nPlayer as its index. The getter returns enumVuBandsMode, yet the setter accepts a
		/// short.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[DispId(4)]
		[PreserveSig]
		public virtual extern enumVuBandsMode get_BandType(short nPlayer);

		[DispId(4)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[PreserveSig]
		public virtual extern void set_BandType(short nPlayer, short p1);

		/// <summary>
		/// OLE_COLOR values are carried as uint. The same form is used for bands, peaks and
		/// background.
		/// </summary>
		[DispId(6)]
		[SpecialName]
		[PreserveSig]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		public virtual extern uint get_ColorBands(short nPlayer);

		[DispId(6)]
		[SpecialName]
		[PreserveSig]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern void set_ColorBands(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[DispId(7)]
		[PreserveSig]
		[return: ComAliasName("stdole.OLE_COLOR")]
		public virtual extern uint get_ColorPeaks(short nPlayer);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[DispId(7)]
		[PreserveSig]
		public virtual extern void set_ColorPeaks(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);

		[DispId(8)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[PreserveSig]
		[return: ComAliasName("stdole.OLE_COLOR")]
		public virtual extern uint get_ColorBackground(short nPlayer);

		[DispId(8)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[PreserveSig]
		public virtual extern void set_ColorBackground(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[SpecialName]
		[DispId(9)]
		[PreserveSig]
		public virtual extern short get_ZoomPerc(short nPlayer);

		/// <summary>
		/// The zoom percentage is read and written as a short, so values above 32767 cannot be
		/// expressed.
		/// </summary>
		[DispId(9)]
		[SpecialName]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[PreserveSig]
		public virtual extern void set_ZoomPerc(short nPlayer, short p1);

		/// <summary>
		/// The picture path is passed as a BSTR. SetBackPictureFromHandle below takes an already
		/// loaded bitmap handle instead.
		/// </summary>
		[DispId(10)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[PreserveSig]
		public virtual extern enumErrorCodes SetBackPictureFromFile(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);

		/// <summary>
		/// The bitmap handle is passed as a 32-bit int typed OLE_HANDLE. The enumErrorCodes result
		/// reports any failure.
		/// </summary>
		[PreserveSig]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(11)]
		public virtual extern enumErrorCodes SetBackPictureFromHandle(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hBitmap);

		[DispId(12)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[PreserveSig]
		public virtual extern enumErrorCodes KeepCountOfVolume(short nPlayer, enumBoolean bKeepCountOfVolume);

		/// <summary>
		/// Width and height are ints, which differs from the short-typed zoom property above.
		/// </summary>
		[PreserveSig]
		[DispId(13)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		public virtual extern enumErrorCodes Resize(short nPlayer, int nWidth, int nHeight);
	}
}

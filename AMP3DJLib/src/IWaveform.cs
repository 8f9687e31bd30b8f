/*
 * Declares the late-bound COM interface for a per-player waveform view. The view is created on or
 * attached to a window handle, then shown or hidden and styled through colour, zoom and
 * update-resolution properties. It is fed either by analysing the loaded sound or by loading a
 * saved peak file. It can render a position range as a bitmap, either to a file or to memory. Each
 * member is invoked through IDispatch by DispId and takes nPlayer first to pick the player whose
 * waveform it affects.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace AMP3DJLib
{
	[ComImport]
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	[TypeLibType(TypeLibTypeFlags.FDispatchable)]
	[Guid("E10FAD33-C3F0-451A-8F51-41014C11FD29")]
	public interface IWaveform
	{
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1)]
		enumErrorCodes Create(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(2)]
		enumErrorCodes Show(short nPlayer, enumBoolean bShow);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(3)]
		enumErrorCodes SetHwnd(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget);

		/// <summary>
		/// Property accessors come in get_/set_ pairs that share one DispId. SpecialName marks them
		/// as accessors, and the dispatch call's get or put flag, not the id, picks the direction.
		/// Colours are OLE_COLOR values carried as uint.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(5)]
		[SpecialName]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_ColorLine(short nPlayer);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(5)]
		[SpecialName]
		void set_ColorLine(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(6)]
		[SpecialName]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint get_ColorBackground(short nPlayer);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(6)]
		[SpecialName]
		void set_ColorBackground(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint p1);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(7)]
		[SpecialName]
		short get_ZoomPerc(short nPlayer);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(7)]
		[SpecialName]
		void set_ZoomPerc(short nPlayer, short p1);

		/// <summary>
		/// The analysis detail is chosen with enumWaveformResolutions; AnalyzeAbort is the matching
		/// call for stopping an analysis.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(8)]
		enumErrorCodes AnalyzeFullSound(short nPlayer, enumWaveformResolutions nResolution);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(9)]
		enumErrorCodes CreateFileBitmapView(short nPlayer, int nStartPos, int nEndPos, int nBitmapWidth, int nBitmapHeight, enumWaveformTypes nWaveformType, [MarshalAs(UnmanagedType.BStr)] string strPathname);

		/// <summary>
		/// Takes the same range and bitmap-size arguments as CreateFileBitmapView but no path, and
		/// returns an int instead of an enumErrorCodes.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(10)]
		int CreateMemoryBitmapView(short nPlayer, int nStartPos, int nEndPos, int nBitmapWidth, int nBitmapHeight, enumWaveformTypes nWaveformType);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(11)]
		[SpecialName]
		enumWaveformUpdateRes get_UpdateResolution(short nPlayer);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(11)]
		[SpecialName]
		void set_UpdateResolution(short nPlayer, enumWaveformUpdateRes p1);

		/// <summary>
		/// Takes the same start and end positions as the bitmap view calls, but no target size.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(12)]
		int GetBitmapViewWidth(short nPlayer, int nStartPos, int nEndPos);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(13)]
		enumErrorCodes AnalyzeAbort(short nPlayer);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(14)]
		enumErrorCodes SetBackPictureFromFile(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(15)]
		enumErrorCodes SetBackPictureFromHandle(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hBitmap);

		/// <summary>
		/// PeaksSave and PeaksLoad exchange the waveform's peak data with the file named by
		/// strPathname.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(16)]
		enumErrorCodes PeaksSave(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(17)]
		enumErrorCodes PeaksLoad(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(18)]
		enumErrorCodes Resize(short nPlayer, int nWidth, int nHeight);
	}
}

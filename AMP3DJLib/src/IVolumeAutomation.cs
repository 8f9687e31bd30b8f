/*
 * Declares the late-bound COM interface for per-player volume envelopes. An envelope is made of
 * named volume points, each with a position, a level, a curve type and a designer id. The
 * interface can reset an envelope, load it from a path, save it to a path, and add, edit, enable
 * and enumerate its points. Each member is invoked through IDispatch by its DispId, and each takes
 * nPlayer first to choose which player's envelope it acts on.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace AMP3DJLib
{
	/// <summary>
	/// ComImport with this Guid binds the interface to an existing COM interface, and the DispIds
	/// must match the server's, so changing either sends calls to a different member.
	/// </summary>
	[ComImport]
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	[TypeLibType(TypeLibTypeFlags.FDispatchable)]
	[Guid("09CAF097-FD57-4A38-BF08-5719F3083A75")]
	public interface IVolumeAutomation
	{
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(1)]
		enumErrorCodes Reset(short nPlayer);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(2)]
		enumErrorCodes Load(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(3)]
		enumErrorCodes Save(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);

		/// <summary>
		/// Returns a plain count rather than an error code; with PointGetName(nPlayer, nIndex) it
		/// lets a caller walk the points by index.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(4)]
		int PointGetCount(short nPlayer);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(5)]
		enumErrorCodes PointAdd(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strVolumePointName, float fPosition, float fVolumeLevel, enumVolumeCurves nCurveType, int nDesignerUniqueId);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(6)]
		enumErrorCodes PointRemove(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strVolumePointName);

		/// <summary>
		/// Results come back by writing into the three ref parameters, so the caller must pass
		/// variables; the designer id taken by PointAdd and PointSetParams is not returned here.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(7)]
		enumErrorCodes PointGetParams(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strVolumePointName, ref float fPosition, ref float fVolumeLevel, ref enumVolumeCurves nCurveType);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(8)]
		enumErrorCodes PointSetParams(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strVolumePointName, float fPosition, float fVolumeLevel, enumVolumeCurves nCurveType, int nDesignerUniqueId);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(9)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string PointGetName(short nPlayer, int nIndex);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(10)]
		enumErrorCodes PointEnable(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strVolumePointName, enumBoolean bEnable);

		/// <summary>
		/// Enabling takes an enumBoolean, but this query returns a managed bool converted by the
		/// interop layer.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(11)]
		bool PointIsEnabled(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strVolumePointName);

		/// <summary>
		/// nIndexVolumePoint is passed by reference, so the server both reads it and can write an
		/// index back into the caller's variable.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(15)]
		enumErrorCodes PointGetNext(short nPlayer, ref int nIndexVolumePoint);

		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
		[DispId(16)]
		bool IsSliding(short nPlayer);
	}
}

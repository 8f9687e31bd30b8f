/*
 * Declares a late-bound contract through which managed code drives a COM media-playback component.
 * Each call is dispatched through IDispatch by its DispId. Strings are marshaled as BSTRs, while
 * window handles, colors and memory addresses travel as plain integers. Nearly every method takes
 * a short player index first, so one component instance can be asked about several player slots.
 * Most methods report their outcome as an enumErrorCodes value rather than by throwing. The
 * managed side holds no state: every setting and loaded source lives inside the component.
 */
using System;
using System.Runtime.InteropServices;
using stdole;
namespace AMP3DJLib
{
	/// <summary>
	/// The Guid must match the component's interface IID, and ComImport tells the runtime that the
	/// implementation comes from COM. Because the interface is dispatch-only, calls are resolved by
	/// the DispId attribute, not by vtable position. Member order here therefore does not matter,
	/// but each DispId must match the component's type library.
	/// </summary>
	[Guid("D6926E69-4BE2-4BD3-9D78-C7BE026CBEB2")]
	[ComImport]
	[InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	[TypeLibType(TypeLibTypeFlags.FDispatchable)]
	public interface IVideoPlayer
	{
		/// <summary>
		/// FHidden only hides a member from type-library browsers; it stays callable. hWndTarget
		/// carries the target window handle as a 32-bit OLE_HANDLE, and the placement is given as
		/// left, top, width and height.
		/// </summary>
		[DispId(1)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		enumErrorCodes Create(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget, int nLeft, int nTop, int nWidth, int nHeight);
		/// <summary>
		/// Move and Show take the same player index as Create but no handle.
		/// </summary>
		[DispId(2)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		enumErrorCodes Move(short nPlayer, int nLeft, int nTop, int nWidth, int nHeight);
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(3)]
		enumErrorCodes Show(short nPlayer, enumBoolean bShow);
		/// <summary>
		/// The pathname is sent as a BSTR, and a null string marshals as a null BSTR. LoadForEAX
		/// and LoadForTempoChange take exactly the same arguments.
		/// </summary>
		[DispId(4)]
		enumErrorCodes Load(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
		[DispId(5)]
		enumErrorCodes Play(short nPlayer);
		[DispId(6)]
		enumErrorCodes PlayRange(short nPlayer, int nFromPosition, int nToPosition);
		[DispId(7)]
		enumErrorCodes Pause(short nPlayer);
		[DispId(8)]
		enumErrorCodes Resume(short nPlayer);
		[DispId(9)]
		enumErrorCodes Stop(short nPlayer);
		[DispId(10)]
		enumErrorCodes Seek(short nPlayer, int nPosition);
		[DispId(11)]
		enumErrorCodes Close(short nPlayer);
		/// <summary>
		/// These three getters return their value directly instead of an enumErrorCodes value.
		/// </summary>
		[DispId(12)]
		bool IsSeekable(short nPlayer);
		[DispId(13)]
		int GetDuration(short nPlayer);
		[DispId(14)]
		int GetPosition(short nPlayer);
		[DispId(15)]
		enumErrorCodes LoadForEAX(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
		/// <summary>
		/// The ref parameters are marshaled both in and out through the dispatch call, so pass
		/// initialized variables; the component writes the native width and height into them.
		/// </summary>
		[DispId(16)]
		enumErrorCodes GetNativeSize(short nPlayer, ref int nWidth, ref int nHeight);
		[DispId(17)]
		enumErrorCodes LoadForTempoChange(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
		/// <summary>
		/// The Ex variants add nUniqueID to the Create, Move and Show parameters, so each call
		/// names both a player index and a window id. VideoWindowAdd, VideoWindowMove and
		/// VideoWindowShow at DispIds 25 to 27 take the same parameters and are not hidden.
		/// </summary>
		[DispId(18)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		enumErrorCodes CreateEx(short nPlayer, int nUniqueID, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget, int nLeft, int nTop, int nWidth, int nHeight);
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(19)]
		enumErrorCodes MoveEx(short nPlayer, int nUniqueID, int nLeft, int nTop, int nWidth, int nHeight);
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(20)]
		enumErrorCodes ShowEx(short nPlayer, int nUniqueID, enumBoolean bShow);
		/// <summary>
		/// AudioDelaySet takes the same two arguments as this hidden method, and AudioDelayGet
		/// returns the delay as an int.
		/// </summary>
		[DispId(21)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		enumErrorCodes SetAudioDelay(short nPlayer, int nDelay);
		/// <summary>
		/// The LoadSync variants mirror Load, LoadForEAX and LoadForTempoChange with identical
		/// parameters.
		/// </summary>
		[DispId(22)]
		enumErrorCodes LoadSync(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
		[DispId(23)]
		enumErrorCodes LoadSyncForEAX(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
		[DispId(24)]
		enumErrorCodes LoadSyncForTempoChange(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
		[DispId(25)]
		enumErrorCodes VideoWindowAdd(short nPlayer, int nUniqueID, [ComAliasName("stdole.OLE_HANDLE")] int hWndTarget, int nLeft, int nTop, int nWidth, int nHeight);
		[DispId(26)]
		enumErrorCodes VideoWindowMove(short nPlayer, int nUniqueID, int nLeft, int nTop, int nWidth, int nHeight);
		[DispId(27)]
		enumErrorCodes VideoWindowShow(short nPlayer, int nUniqueID, enumBoolean bShow);
		[DispId(28)]
		enumErrorCodes AudioDelaySet(short nPlayer, int nDelay);
		[DispId(29)]
		int AudioDelayGet(short nPlayer);
		[DispId(30)]
		enumErrorCodes Forward(short nPlayer);
		[DispId(31)]
		enumErrorCodes Rewind(short nPlayer);
		[DispId(32)]
		bool IsVideoStreamAvailable(short nPlayer);
		[DispId(33)]
		bool IsAudioStreamAvailable(short nPlayer);
		[DispId(34)]
		enumErrorCodes AudioTrackExtract(short nPlayer, enumBoolean bStoreInMemory);
		[DispId(35)]
		enumErrorCodes AudioTrackExtractAbort(short nPlayer);
		/// <summary>
		/// The address comes back as a 32-bit int rather than an IntPtr; wrap it with new
		/// IntPtr(value) before reading through Marshal.
		/// </summary>
		[DispId(36)]
		int AudioTrackGetMemoryPtr(short nPlayer);
		[DispId(37)]
		int AudioTrackGetMemorySize(short nPlayer);
		[DispId(38)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string AudioTrackGetTempFilePathname(short nPlayer);
		[DispId(39)]
		int AudioTrackGetTempFileSize(short nPlayer);
		[DispId(40)]
		enumErrorCodes AudioTrackFree(short nPlayer);
		[DispId(41)]
		enumErrorCodes AudioRendererModeSet(short nPlayer, enumAudioRendererModes nMode);
		[DispId(42)]
		enumAudioRendererModes AudioRendererModeGet(short nPlayer);
		/// <summary>
		/// The DirectSound device count and description calls take no player index, so one device
		/// list serves every player. AudioRendererDsDeviceSet then selects an entry from that list
		/// by nIndex for a single player.
		/// </summary>
		[DispId(43)]
		short AudioRendererDsDeviceGetCount();
		[DispId(44)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string AudioRendererDsDeviceGetDesc(short nIndex);
		[DispId(45)]
		enumErrorCodes AudioRendererDsDeviceSet(short nPlayer, short nIndex);
		[DispId(46)]
		short AudioRendererDsDeviceGet(short nPlayer);
		[DispId(47)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		enumErrorCodes AudioRendererCustomModeSet(short nPlayer, short nMode);
		[DispId(48)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		short AudioRendererCustomModeGet(short nPlayer);
		[DispId(49)]
		bool IsDirectShowAvail();
		[DispId(50)]
		enumErrorCodes VideoStreamSendToActiveMovieWin(short nPlayer, enumBoolean bSend);
		[DispId(51)]
		enumErrorCodes AttachToVideoMixer(short nPlayer, int nMixerUniqueId);
		[DispId(52)]
		enumErrorCodes DetachFromVideoMixer(short nPlayer, int nMixerUniqueId);
		[DispId(53)]
		enumErrorCodes VideoStreamKeepAspectRatio(short nPlayer, enumBoolean bKeepAspectRatio);
		[DispId(54)]
		enumErrorCodes SeekToNextFrame(short nPlayer);
		[DispId(55)]
		enumErrorCodes SeekToPreviousFrame(short nPlayer);
		/// <summary>
		/// Like GetNativeSize, these ref outputs must be initialized variables that the component
		/// overwrites.
		/// </summary>
		[DispId(56)]
		enumErrorCodes FramesNumberGet(short nPlayer, ref int nFrames);
		[DispId(57)]
		enumErrorCodes FramesAverageRateGet(short nPlayer, ref float fAverageRate);
		[DispId(58)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CodecVideoDescGet(short nPlayer);
		[DispId(59)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string CodecAudioDescGet(short nPlayer);
		/// <summary>
		/// UnmanagedType.Struct on an object parameter marshals it as a VARIANT, so a managed byte
		/// array arrives as a SAFEARRAY inside that VARIANT. nBufferLen passes the length
		/// separately, and nMediaFormat names the media format. The five calls that follow take the
		/// same four arguments.
		/// </summary>
		[DispId(60)]
		enumErrorCodes LoadFromMemory(short nPlayer, [MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLen, enumMemoryMediaFormats nMediaFormat);
		[DispId(61)]
		enumErrorCodes LoadFromMemoryForEAX(short nPlayer, [MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLen, enumMemoryMediaFormats nMediaFormat);
		[DispId(62)]
		enumErrorCodes LoadFromMemoryForTempoChange(short nPlayer, [MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLen, enumMemoryMediaFormats nMediaFormat);
		[DispId(63)]
		enumErrorCodes LoadFromMemorySync(short nPlayer, [MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLen, enumMemoryMediaFormats nMediaFormat);
		[DispId(64)]
		enumErrorCodes LoadFromMemorySyncForEAX(short nPlayer, [MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLen, enumMemoryMediaFormats nMediaFormat);
		[DispId(65)]
		enumErrorCodes LoadFromMemorySyncForTempoChange(short nPlayer, [MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLen, enumMemoryMediaFormats nMediaFormat);
		/// <summary>
		/// The hidden encrypted loaders take a file pathname plus the same enumMemoryMediaFormats
		/// value that the memory loaders use.
		/// </summary>
		[DispId(66)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		enumErrorCodes LoadEncrypted(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname, enumMemoryMediaFormats nMediaFormat);
		[DispId(67)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		enumErrorCodes LoadEncryptedForEAX(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname, enumMemoryMediaFormats nMediaFormat);
		[DispId(68)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		enumErrorCodes LoadEncryptedForTempoChange(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname, enumMemoryMediaFormats nMediaFormat);
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(69)]
		enumErrorCodes LoadEncryptedSync(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname, enumMemoryMediaFormats nMediaFormat);
		[DispId(70)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		enumErrorCodes LoadEncryptedSyncForEAX(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname, enumMemoryMediaFormats nMediaFormat);
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(71)]
		enumErrorCodes LoadEncryptedSyncForTempoChange(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname, enumMemoryMediaFormats nMediaFormat);
		/// <summary>
		/// The count returned here bounds the nFilterIndex passed to FiltersInGraphGetName.
		/// </summary>
		[DispId(72)]
		short FiltersInGraphGetCount(short nPlayer);
		[DispId(73)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string FiltersInGraphGetName(short nPlayer, short nFilterIndex);
		/// <summary>
		/// nFromPosition and nToPosition delimit the range as in PlayRange, and nLoopCount sets the
		/// repetitions; PlayRangeDisableLoop turns looping off for that player.
		/// </summary>
		[DispId(74)]
		enumErrorCodes PlayRangeWithLoop(short nPlayer, int nFromPosition, int nToPosition, int nLoopCount);
		[DispId(75)]
		enumErrorCodes PlayRangeDisableLoop(short nPlayer);
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(76)]
		enumErrorCodes FrameGrabberInit(short nPlayer);
		[DispId(77)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		enumErrorCodes FrameGrabberExec(short nPlayer, int nPosition, [MarshalAs(UnmanagedType.BStr)] string strOutputPathname);
		/// <summary>
		/// This getter takes a pathname instead of a player index. Both it and
		/// FrameGrabberResultsGetPixelColor return an OLE_COLOR value as a uint.
		/// </summary>
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(78)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint FrameGetPixelColor([MarshalAs(UnmanagedType.BStr)] string strPathname, int X, int Y);
		/// <summary>
		/// ExecToFile takes a range type, start and stop positions and a frame count, then writes
		/// images under strOutputPath using strOutputFilenamePrefix in nFormat. ExecToMemory takes
		/// the same range arguments without any output settings.
		/// </summary>
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(79)]
		enumErrorCodes FrameGrabberExecToFile(short nPlayer, enumVideoGrabberRangeTypes nRangeType, int nStartPosition, int nStopPosition, int nNumberOfFrames, [MarshalAs(UnmanagedType.BStr)] string strOutputPath, [MarshalAs(UnmanagedType.BStr)] string strOutputFilenamePrefix, enumGraphicFormats nFormat, int nFormatParam);
		[DispId(80)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		enumErrorCodes FrameGrabberExecToMemory(short nPlayer, enumVideoGrabberRangeTypes nRangeType, int nStartPosition, int nStopPosition, int nNumberOfFrames);
		[DispId(81)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[return: ComAliasName("stdole.OLE_COLOR")]
		uint FrameGrabberResultsGetPixelColor(short nPlayer, int nFrameIndex, int X, int Y);
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(82)]
		enumErrorCodes FrameGrabberExit(short nPlayer);
		/// <summary>
		/// Grabbed results are read back by nFrameIndex. FilesCount and BitmapsCount give the
		/// counts for the file and bitmap getters, and this call reports which kind of set is
		/// available.
		/// </summary>
		[DispId(83)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		enumFramesSet FrameGrabberResultsGetAvailableType(short nPlayer);
		[DispId(84)]
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		int FrameGrabberResultsGetFilesCount(short nPlayer);
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(85)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string FrameGrabberResultsGetFilePathname(short nPlayer, int nFrameIndex);
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(86)]
		int FrameGrabberResultsGetBitmapsCount(short nPlayer);
		/// <summary>
		/// The bitmap comes back as an OLE_HANDLE stored in a 32-bit int.
		/// </summary>
		[TypeLibFunc(TypeLibFuncFlags.FHidden)]
		[DispId(87)]
		[return: ComAliasName("stdole.OLE_HANDLE")]
		int FrameGrabberResultsGetBitmap(short nPlayer, int nFrameIndex);
	}
}

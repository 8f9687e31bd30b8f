/*
 * Wraps a COM control registered under a fixed class GUID, so constructing ActiveSoundEditorClass
 * creates the COM object and every member call is carried into it by the runtime. No member has a
 * managed body: each is an extern, runtime-implemented declaration whose attributes fix how
 * arguments cross the boundary, as 32-bit or 16-bit integers, single floats, BSTR strings,
 * VARIANTs or VARIANT_BOOLs. Most members return an enumErrorCodes status, so success is judged by
 * the returned value. Events arrive through the _DActiveSoundEditorEvents source interface,
 * surfaced as .NET events by _DActiveSoundEditorEvents_Event.
 */
namespace ACTIVESOUNDEDITORLib
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Security;
    using stdole;

    [ComImport, Guid("1BA4141C-F322-49AA-96FC-D2814FC7EEB2")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces("ACTIVESOUNDEDITORLib._DActiveSoundEditorEvents\0\0")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
    public partial class ActiveSoundEditorClass : _DActiveSoundEditor, ActiveSoundEditor, _DActiveSoundEditorEvents_Event
    {
        /// <summary>
        /// The parent window crosses as a 32-bit int; ComAliasName only records the
        /// stdole.OLE_HANDLE alias for type-library tools and does not change the I4 marshaling.
        /// The I4 result is cast to enumErrorCodes, so an integer matching no named member still
        /// arrives as an unnamed enum value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(1)]
        public virtual extern enumErrorCodes InitEditor([In, MarshalAs(UnmanagedType.I4)] [ComAliasName("stdole.OLE_HANDLE")] int hWndParent);
        /// <summary>
        /// The I2 return is a 16-bit integer that maps directly onto short; no enumErrorCodes
        /// status accompanies it, so the number itself is the whole result.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(2)]
        public virtual extern short GetDirectSoundVersion();
        /// <summary>
        /// VariantBool reads a 16-bit VARIANT_BOOL, where -1 (all bits set) becomes true and 0
        /// becomes false, so callers see an ordinary bool.
        /// </summary>
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(3)]
        public virtual extern bool IsWmaAvailable();
        /// <summary>
        /// Dispatch ids are matched by value, not by declaration order, so the jump from 3 to 6
        /// changes nothing; editing a DispId changes which COM member a dispatched call reaches.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [DispId(6)]
        public virtual extern bool IsSoundAvailableInClipboard();
        /// <summary>
        /// The path is marshaled as a BSTR, a length-prefixed COM string the marshaler builds for
        /// the call and releases afterward; a null string crosses as a null BSTR.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(7)]
        public virtual extern enumErrorCodes LoadSound([In, MarshalAs(UnmanagedType.BStr)] string strPathname);
        /// <summary>
        /// PreserveSig keeps the signature exactly as declared, so the enumErrorCodes value here is
        /// the member's own result and no extra out parameter is implied.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(8)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes PlaySound();
        /// <summary>
        /// The result is a plain 32-bit int with no status beside it, so this call gives no
        /// separate error code.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(9)]
        public virtual extern int GetSoundDuration();
        /// <summary>
        /// Takes nothing and reports only an enumErrorCodes status, like PauseSound, CloseSound and
        /// ResumeSound below.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(10)]
        public virtual extern enumErrorCodes StopSound();
        /// <summary>
        /// Status-only call; its DispId 11 sits between StopSound (10) and CloseSound (12).
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes PauseSound();
        /// <summary>
        /// Status-only call with no arguments; the enumErrorCodes result is the only sign of how it
        /// went.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(12)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes CloseSound();
        /// <summary>
        /// Status-only call; DispId 13 is its identity for dispatch, independent of its place in
        /// this file.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(13)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes ResumeSound();
        /// <summary>
        /// nOffset is a plain int and nScaleUnits an enumScaleUnits member, both sent as I4; the
        /// unit always travels beside the number, so the same nOffset can mean different things
        /// under different unit values.
        /// </summary>
        [DispId(14)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes SeekSound([In, MarshalAs(UnmanagedType.I4)] int nOffset, [In, MarshalAs(UnmanagedType.I4)] enumScaleUnits nScaleUnits);
        /// <summary>
        /// Both positions cross as 32-bit ints in the order given; nothing on this side checks or
        /// swaps them, so a reversed pair reaches the COM object reversed.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(15)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes PlaySoundRange([In, MarshalAs(UnmanagedType.I4)] int nFromPosition, [In, MarshalAs(UnmanagedType.I4)] int nToPosition);
        /// <summary>
        /// The BSTR result is copied into a managed string and freed by the marshaler. bShowHour
        /// and bShowMs are enumBoolean members sent as I4, so callers pass enum values rather than
        /// C# bool, and any int cast to enumBoolean is passed through unchanged.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x10)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string GetFormattedTime([In, MarshalAs(UnmanagedType.I4)] int nTimeInMs, [In, MarshalAs(UnmanagedType.I4)] enumBoolean bShowHour, [In, MarshalAs(UnmanagedType.I4)] enumBoolean bShowMs);
        /// <summary>
        /// pBuffer is an object marshaled as UnmanagedType.Struct, i.e. a VARIANT, so a managed
        /// byte[] crosses as a VARIANT holding a byte SAFEARRAY. nBufferLen is a separate I4
        /// argument and is not taken from the array, so the caller keeps the two in step: for a
        /// 4096-byte array, pass 4096.
        /// </summary>
        [DispId(0x11)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes LoadSoundFromMemory([In, MarshalAs(UnmanagedType.Struct)] object pBuffer, [In, MarshalAs(UnmanagedType.I4)] int nBufferLen);
        /// <summary>
        /// Its only input is another control's window handle sent as a 32-bit int.
        /// </summary>
        [DispId(0x12)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes LoadSoundFromRecordingSession([In, MarshalAs(UnmanagedType.I4), ComAliasName("stdole.OLE_HANDLE")] int hWndRecorderCtrl);
        /// <summary>
        /// Returns a plain I4 int with no status; DispId 0x13 is decimal 19, directly before
        /// GetMemorySize at 20.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x13)]
        public virtual extern int GetMemoryPtr();
        /// <summary>
        /// DispIds are written in both hex and decimal in this class but are one numbering: 0x13 =
        /// 19, 20 = 0x14, 0x15 = 21.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(20)]
        public virtual extern int GetMemorySize();
        /// <summary>
        /// Start and end go out as two I4 ints in declaration order; since both are int, the
        /// compiler cannot catch a swapped pair.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(0x15)]
        public virtual extern enumErrorCodes ReduceToRange([In, MarshalAs(UnmanagedType.I4)] int nStartPosition, [In, MarshalAs(UnmanagedType.I4)] int nEndPosition);
        /// <summary>
        /// Same start/end shape and I4 marshaling as ReduceToRange; only the DispId (0x16 = 22)
        /// differs.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x16)]
        public virtual extern enumErrorCodes DeleteRange([In, MarshalAs(UnmanagedType.I4)] int nStartPosition, [In, MarshalAs(UnmanagedType.I4)] int nEndPosition);
        /// <summary>
        /// The second argument is a length, not an end position, unlike the neighbouring range
        /// calls: for start 1000 and length 500 the ints 1000 and 500 are sent, not 1000 and 1500.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(0x17)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes InsertSilence([In, MarshalAs(UnmanagedType.I4)] int nStartPosition, [In, MarshalAs(UnmanagedType.I4)] int nSilenceLength);
        /// <summary>
        /// Same start/end pair as the other range calls, sent as two I4 ints, with an
        /// enumErrorCodes result.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(0x18)]
        public virtual extern enumErrorCodes CopyRangeToClipboard([In, MarshalAs(UnmanagedType.I4)] int nStartPosition, [In, MarshalAs(UnmanagedType.I4)] int nEndPosition);
        /// <summary>
        /// Five I4 ints precede the BSTR path, and all five are int, so argument order must match
        /// the declaration exactly: frequency, channels, nReserved, start, end. A value for
        /// nReserved is still required, since every parameter is positional.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x19)]
        public virtual extern enumErrorCodes ExportToFile([In, MarshalAs(UnmanagedType.I4)] int nFrequency, [In, MarshalAs(UnmanagedType.I4)] int nChannels, [In, MarshalAs(UnmanagedType.I4)] int nReserved, [In, MarshalAs(UnmanagedType.I4)] int nStartPosition, [In, MarshalAs(UnmanagedType.I4)] int nEndPosition, [In, MarshalAs(UnmanagedType.BStr)] string strPathname);
        /// <summary>
        /// Returns the position as a plain I4 int, not a status code.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(0x1a)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetPlaybackPosition();
        /// <summary>
        /// The enumLoadingModes member is sent as its underlying I4 value.
        /// </summary>
        [DispId(0x1b)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes SetLoadingMode([In, MarshalAs(UnmanagedType.I4)] enumLoadingModes nMode);
        /// <summary>
        /// A single I4 position is the only argument; the result is an enumErrorCodes status.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x1c)]
        public virtual extern enumErrorCodes SetInsertPos([In, MarshalAs(UnmanagedType.I4)] int nPosition);
        /// <summary>
        /// Start and end are passed as two I4 ints, in the same shape as SetOverwritePos at 0x1f.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x1d)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes SetMixingPos([In, MarshalAs(UnmanagedType.I4)] int nStartPosition, [In, MarshalAs(UnmanagedType.I4)] int nEndPosition);
        /// <summary>
        /// Two enumBoolean flags go as I4, the two volumes as single-precision R4 floats, and the
        /// enumVolumeScales member as I4, so the scale travels with the volumes instead of being
        /// fixed. A double such as 0.1 is rounded to the nearest float before crossing.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(30)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes SetMixingParams([In, MarshalAs(UnmanagedType.I4)] enumBoolean bStopMixOnCompletion, [In, MarshalAs(UnmanagedType.I4)] enumBoolean bLoop, [In, MarshalAs(UnmanagedType.R4)] float fVolumeOriginalSound, [MarshalAs(UnmanagedType.R4), In] float fVolumeNewSound, [In, MarshalAs(UnmanagedType.I4)] enumVolumeScales nScaleType);
        /// <summary>
        /// Same start/end I4 pair as SetMixingPos; the mixed In/MarshalAs attribute order on the
        /// second parameter changes nothing.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(0x1f)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes SetOverwritePos([In, MarshalAs(UnmanagedType.I4)] int nStartPosition, [MarshalAs(UnmanagedType.I4), In] int nEndPosition);
        /// <summary>
        /// Takes no arguments; IsSoundAvailableInClipboard is a separate VARIANT_BOOL query that
        /// does not feed this call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x20)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes LoadSoundFromClipboard();
        /// <summary>
        /// Returns a plain I4 int; GetBitsPerSample and GetChannels follow with the same shape at
        /// 0x22 and 0x23.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x21)]
        public virtual extern int GetFrequency();
        /// <summary>
        /// Plain 32-bit int result with no status.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x22)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int GetBitsPerSample();
        /// <summary>
        /// Plain 32-bit int result with no status.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x23)]
        public virtual extern int GetChannels();
        /// <summary>
        /// The I4 result is cast to enumStoreModes; SetStoreMode at the next id, 0x25, takes the
        /// same enum, so a value read here can be passed back unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x24)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumStoreModes GetStoreMode();
        /// <summary>
        /// The enumStoreModes member is sent as I4, with an enumErrorCodes status returned.
        /// </summary>
        [DispId(0x25)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes SetStoreMode([In, MarshalAs(UnmanagedType.I4)] enumStoreModes nStoreMode);
        /// <summary>
        /// The returned BSTR is copied into a managed string and then freed by the marshaler, so
        /// the caller owns only the managed copy.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x26)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTempFilePathname();
        /// <summary>
        /// Returns a 32-bit int, so any count it reports is limited to int range (up to
        /// 2,147,483,647).
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(0x27)]
        public virtual extern int GetTempFileSize();
        /// <summary>
        /// The DispId jumps from 0x27 to 0x29 here; as with other gaps, only the value matters.
        /// Flags are enumBoolean sent as I4, and the BSTR result becomes a managed string.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x29)]
        public virtual extern string GetFormattedSoundDuration([MarshalAs(UnmanagedType.I4), In] enumBoolean bShowHour, [In, MarshalAs(UnmanagedType.I4)] enumBoolean bShowMs);
        /// <summary>
        /// Same two enumBoolean flags and BSTR-to-string return as GetFormattedSoundDuration.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x2a)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern string GetFormattedPlaybackPosition([In, MarshalAs(UnmanagedType.I4)] enumBoolean bShowHour, [In, MarshalAs(UnmanagedType.I4)] enumBoolean bShowMs);
        /// <summary>
        /// Declared void, so the caller gets no status back from this setter.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x2b)]
        public virtual extern void SetRewindOnEndOfPlayback([In, MarshalAs(UnmanagedType.I4)] enumBoolean bRewind);
        /// <summary>
        /// Takes another editor control's window handle as a 32-bit int, the same form as
        /// LoadSoundFromRecordingSession.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(0x2c)]
        public virtual extern enumErrorCodes LoadSoundFromEditingSession([In, MarshalAs(UnmanagedType.I4), ComAliasName("stdole.OLE_HANDLE")] int hWndEditorCtrl);
        /// <summary>
        /// The threshold is I2, a 16-bit short, while positions and minimum length are 32-bit ints,
        /// so the threshold must fit in -32768 to 32767 and a larger int needs an explicit cast
        /// that would truncate it.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(0x2d)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes RemoveSilence([In, MarshalAs(UnmanagedType.I4)] int nStartPosition, [In, MarshalAs(UnmanagedType.I4)] int nEndPosition, [In, MarshalAs(UnmanagedType.I2)] short nSilenceThreshold, [MarshalAs(UnmanagedType.I4), In] int nSilenceMinLength);
        /// <summary>
        /// Declared void; the enumBoolean goes as I4 and no status returns.
        /// </summary>
        [DispId(0x2e)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void UndoEnable([In, MarshalAs(UnmanagedType.I4)] enumBoolean bEnable);
        /// <summary>
        /// VARIANT_BOOL result, -1 mapping to true and 0 to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [DispId(0x2f)]
        public virtual extern bool UndoIsAvailable();
        /// <summary>
        /// Status-only call with no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(0x30)]
        public virtual extern enumErrorCodes UndoApply();
        /// <summary>
        /// The five arguments are all the raw-format information this call carries: path as BSTR,
        /// encode mode and endianness flag as I4 enums, then frequency and channels as I4 ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(50)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes LoadSoundFromRawFile([MarshalAs(UnmanagedType.BStr), In] string strPathname, [In, MarshalAs(UnmanagedType.I4)] enumRAWEncodeModes nEncodeMode, [MarshalAs(UnmanagedType.I4), In] enumBoolean bIsBigEndian, [In, MarshalAs(UnmanagedType.I4)] int nFrequency, [In, MarshalAs(UnmanagedType.I4)] int nChannels);
        /// <summary>
        /// Combines the VARIANT buffer and separate length of LoadSoundFromMemory with the same
        /// four format arguments as LoadSoundFromRawFile, in the same order.
        /// </summary>
        [DispId(0x33)]
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes LoadSoundFromRawMemory([In, MarshalAs(UnmanagedType.Struct)] object pBuffer, [In, MarshalAs(UnmanagedType.I4)] int nBufferLen, [MarshalAs(UnmanagedType.I4), In] enumRAWEncodeModes nEncodeMode, [In, MarshalAs(UnmanagedType.I4)] enumBoolean bIsBigEndian, [MarshalAs(UnmanagedType.I4), In] int nFrequency, [MarshalAs(UnmanagedType.I4), In] int nChannels);
        /// <summary>
        /// FHidden only hides the member from type-library browsers; it stays callable from managed
        /// code like any other member.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(0x34)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes CancelExportToFile();
        /// <summary>
        /// Start and end go as two I4 ints, with an enumErrorCodes status returned.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(0x35)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes SetLoadingRange([In, MarshalAs(UnmanagedType.I4)] int nStartPosition, [MarshalAs(UnmanagedType.I4), In] int nEndPosition);
        /// <summary>
        /// Threshold is a 16-bit short (I2), the minimum length a 32-bit int, and the final flag an
        /// enumBoolean sent as I4.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x36)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes SilencePositionsDetect([In, MarshalAs(UnmanagedType.I2)] short nSilenceThreshold, [In, MarshalAs(UnmanagedType.I4)] int nSilenceMinLength, [MarshalAs(UnmanagedType.I4), In] enumBoolean bIgnoreInitAndFinal);
        /// <summary>
        /// Declared void, so it reports nothing back.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x37)]
        public virtual extern void SilencePositionsCancelDetect();
        /// <summary>
        /// Returns the count as a plain I4 int.
        /// </summary>
        [DispId(0x38)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int SilencePositionsGetNum();
        /// <summary>
        /// The two ref ints carry both In and Out, so their values are copied to the COM side and
        /// copied back after the call; C# requires both variables to be assigned before they are
        /// passed. Results come back through the refs, with the status as the return value.
        /// </summary>
        [DispId(0x39)]
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes SilencePositionsGetRange([In, MarshalAs(UnmanagedType.I4)] int nPortionIndex, [In, MarshalAs(UnmanagedType.I4), Out] ref int nRangeStart, [Out, MarshalAs(UnmanagedType.I4), In] ref int nRangeEnd);
        /// <summary>
        /// Quality is a 16-bit short (I2), so a value outside -32768 to 32767 needs a narrowing
        /// cast.
        /// </summary>
        [DispId(0x3a)]
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes SetDownmixFilterQuality([In, MarshalAs(UnmanagedType.I2)] short nQuality);
        /// <summary>
        /// Declared void; the parent window goes as a 32-bit int like InitEditor's, and no status
        /// returns.
        /// </summary>
        [DispId(0x3b)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void ResetControl([MarshalAs(UnmanagedType.I4), In, ComAliasName("stdole.OLE_HANDLE")] int hWndParent);
        /// <summary>
        /// Both path and key are separate BSTRs; the key is passed as an ordinary string with no
        /// special marshaling.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(60)]
        public virtual extern enumErrorCodes LoadSoundEncrypted([In, MarshalAs(UnmanagedType.BStr)] string strPathname, [In, MarshalAs(UnmanagedType.BStr)] string strDecryptionKey);
        /// <summary>
        /// Index is a 16-bit short and the flag an enumBoolean sent as I4.
        /// </summary>
        [DispId(0x3d)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes EnableOutputDevice([In, MarshalAs(UnmanagedType.I2)] short nIndex, [MarshalAs(UnmanagedType.I4), In] enumBoolean bEnable);
        /// <summary>
        /// Returns a window handle as a plain 32-bit int.
        /// </summary>
        [DispId(0x3e)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern int GetHwnd();
        /// <summary>
        /// Path as BSTR, two I4 ints and an R4 volume; this argument shape is repeated by the other
        /// AppendAutomationItemAdd members with a different source in first place.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(0x3f)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes AppendAutomationItemAddFromFile([In, MarshalAs(UnmanagedType.BStr)] string strPathname, [In, MarshalAs(UnmanagedType.I4)] int nStartPosInMs, [MarshalAs(UnmanagedType.I4), In] int nEndPosInMs, [MarshalAs(UnmanagedType.R4), In] float fVolume);
        /// <summary>
        /// Eight positional arguments: the four raw-format values follow the path in the same order
        /// as LoadSoundFromRawFile, then the two ints and the float volume as in
        /// AppendAutomationItemAddFromFile.
        /// </summary>
        [DispId(0x40)]
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes AppendAutomationItemAddFromFileRaw([MarshalAs(UnmanagedType.BStr), In] string strPathname, [MarshalAs(UnmanagedType.I4), In] enumRAWEncodeModes nRawEncodeMode, [In, MarshalAs(UnmanagedType.I4)] enumBoolean bRawIsBigEndian, [In, MarshalAs(UnmanagedType.I4)] int nRawFrequency, [MarshalAs(UnmanagedType.I4), In] int nRawChannels, [MarshalAs(UnmanagedType.I4), In] int nStartPosInMs, [MarshalAs(UnmanagedType.I4), In] int nEndPosInMs, [In, MarshalAs(UnmanagedType.R4)] float fVolume);
        /// <summary>
        /// A 32-bit window handle replaces the path; the two ints and the R4 volume follow as in
        /// the file form.
        /// </summary>
        [DispId(0x41)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes AppendAutomationItemAddFromEditor([In, MarshalAs(UnmanagedType.I4), ComAliasName("stdole.OLE_HANDLE")] int hWndEditorCtrl, [In, MarshalAs(UnmanagedType.I4)] int nStartPosInMs, [In, MarshalAs(UnmanagedType.I4)] int nEndPosInMs, [MarshalAs(UnmanagedType.R4), In] float fVolume);
        /// <summary>
        /// Same shape as AppendAutomationItemAddFromEditor, with a recorder window handle first.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(0x42)]
        public virtual extern enumErrorCodes AppendAutomationItemAddFromRecorder([In, MarshalAs(UnmanagedType.I4), ComAliasName("stdole.OLE_HANDLE")] int hWndRecorderCtrl, [MarshalAs(UnmanagedType.I4), In] int nStartPosInMs, [MarshalAs(UnmanagedType.I4), In] int nEndPosInMs, [MarshalAs(UnmanagedType.R4), In] float fVolume);
        /// <summary>
        /// Takes no arguments; it returns enumErrorCodes like the item-adding calls before it.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x43)]
        public virtual extern enumErrorCodes AppendAutomationExecute();
        /// <summary>
        /// Status-only call with no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x44)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes AppendAutomationCancel();
        /// <summary>
        /// Same arguments as AppendAutomationItemAddFromFile plus a trailing I4 nMixPosInMs, so the
        /// Mix forms take one more int than their Append counterparts.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(0x45)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes MixAutomationItemAddFromFile([MarshalAs(UnmanagedType.BStr), In] string strPathname, [MarshalAs(UnmanagedType.I4), In] int nStartPosInMs, [In, MarshalAs(UnmanagedType.I4)] int nEndPosInMs, [MarshalAs(UnmanagedType.R4), In] float fVolume, [In, MarshalAs(UnmanagedType.I4)] int nMixPosInMs);
        /// <summary>
        /// DispId 70 is 0x46, continuing directly after 0x45. Nine arguments: the raw-file
        /// arguments of AppendAutomationItemAddFromFileRaw plus the trailing nMixPosInMs int.
        /// </summary>
        [DispId(70)]
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes MixAutomationItemAddFromFileRaw([MarshalAs(UnmanagedType.BStr), In] string strPathname, [In, MarshalAs(UnmanagedType.I4)] enumRAWEncodeModes nRawEncodeMode, [In, MarshalAs(UnmanagedType.I4)] enumBoolean bRawIsBigEndian, [In, MarshalAs(UnmanagedType.I4)] int nRawFrequency, [MarshalAs(UnmanagedType.I4), In] int nRawChannels, [MarshalAs(UnmanagedType.I4), In] int nStartPosInMs, [MarshalAs(UnmanagedType.I4), In] int nEndPosInMs, [In, MarshalAs(UnmanagedType.R4)] float fVolume, [MarshalAs(UnmanagedType.I4), In] int nMixPosInMs);
        /// <summary>
        /// Editor window handle, two ints, R4 volume and the extra mix-position int, in that order.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x47)]
        public virtual extern enumErrorCodes MixAutomationItemAddFromEditor([In, MarshalAs(UnmanagedType.I4), ComAliasName("stdole.OLE_HANDLE")] int hWndEditorCtrl, [In, MarshalAs(UnmanagedType.I4)] int nStartPosInMs, [In, MarshalAs(UnmanagedType.I4)] int nEndPosInMs, [MarshalAs(UnmanagedType.R4), In] float fVolume, [MarshalAs(UnmanagedType.I4), In] int nMixPosInMs);
        /// <summary>
        /// Same shape as MixAutomationItemAddFromEditor with a recorder window handle first.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x48)]
        public virtual extern enumErrorCodes MixAutomationItemAddFromRecorder([In, MarshalAs(UnmanagedType.I4), ComAliasName("stdole.OLE_HANDLE")] int hWndRecorderCtrl, [In, MarshalAs(UnmanagedType.I4)] int nStartPosInMs, [MarshalAs(UnmanagedType.I4), In] int nEndPosInMs, [MarshalAs(UnmanagedType.R4), In] float fVolume, [MarshalAs(UnmanagedType.I4), In] int nMixPosInMs);
        /// <summary>
        /// Status-only call with no arguments, like AppendAutomationExecute.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x49)]
        public virtual extern enumErrorCodes MixAutomationExecute();
        /// <summary>
        /// Status-only call with no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x4a)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes MixAutomationCancel();
        /// <summary>
        /// Status-only call; DispId 0x4b is decimal 75.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [DispId(0x4b)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern enumErrorCodes LoadSoundCancel();
        /// <summary>
        /// Status-only call with no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x4c)]
        [return: MarshalAs(UnmanagedType.I4)]
        public virtual extern enumErrorCodes EditSoundCancel();
        /// <summary>
        /// Status-only call; a separate member from CancelExportToFile, which has DispId 0x34 and
        /// is hidden.
        /// </summary>
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x4d)]
        public virtual extern enumErrorCodes ExportSoundCancel();
        /// <summary>
        /// BSTR result copied to a managed string; the marshaler frees the BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(0x4e)]
        public virtual extern string GetControlVersion();
        /// <summary>
        /// Same BSTR-to-string return as GetControlVersion, at the next id, 0x4f.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x4f)]
        public virtual extern string GetEngineVersion();
        /// <summary>
        /// Takes an enumBoolean sent as I4 but returns a VARIANT_BOOL mapped to C# bool, so input
        /// and output use different boolean forms. FHidden hides it only from type-library
        /// browsers.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [DispId(80)]
        public virtual extern bool EnableFloatingPointQuality([In, MarshalAs(UnmanagedType.I4)] enumBoolean bEnable);
        /// <summary>
        /// DispId -552 is the standard reserved dispatch id for showing a control's about box; the
        /// call is void and returns no status.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AboutBox();
    }
}

/*
 * Declares the editor control's dispatch methods. Through them a caller loads sound from files,
 * memory, the clipboard, raw data or other control windows, plays and seeks it, edits ranges,
 * detects silence, queues append and mix automation, and exports. Most actions return an
 * enumErrorCodes, in which 0 is ERR_NOERROR and the named failures are negative; queries return
 * counts, sizes, flags or strings directly. Window handles for the parent, recorder and other
 * editors travel as plain ints under the OLE_HANDLE alias. The properties of this same interface,
 * among them LastError and EncodeFormats, live in its other partial half.
 */
namespace ACTIVESOUNDEDITORLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Dispatch-only interface: every call goes through IDispatch by DispId, so the DispId values,
    /// not the member order or names, must match the control's type library; renumbering one breaks
    /// late binding to that member.
    /// </summary>
    [ComImport, Guid("BEA756F3-21D3-40E8-971E-95C47C4FE07F"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible)]
    public partial interface _DActiveSoundEditor
    {
        /// <summary>
        /// PreserveSig means failures come back as the returned enumErrorCodes value rather than as
        /// a thrown COMException, so every call that returns enumErrorCodes must have its result
        /// checked by the caller.
        /// </summary>
        [DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes InitEditor([ComAliasName("stdole.OLE_HANDLE")] int hWndParent);
        /// <summary>
        /// Returns a plain short, so unlike the error-code calls it gives no enumErrorCodes result
        /// to check.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
        short GetDirectSoundVersion();
        /// <summary>
        /// The dispatch boolean comes back converted to a managed bool.
        /// </summary>
        [DispId(3), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool IsWmaAvailable();
        /// <summary>
        /// Can be checked before calling LoadSoundFromClipboard, which has its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6)]
        bool IsSoundAvailableInClipboard();
        /// <summary>
        /// Compare the result with ERR_NOERROR rather than testing single members such as
        /// ERR_INVALID_FILE, because codes without a named member arrive as other values of the
        /// enum.
        /// </summary>
        [DispId(7), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes LoadSound([MarshalAs(UnmanagedType.BStr)] string strPathname);
        [DispId(8), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes PlaySound();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(9)]
        int GetSoundDuration();
        [DispId(10), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes StopSound();
        [DispId(11), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes PauseSound();
        [DispId(12), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes CloseSound();
        [DispId(13), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes ResumeSound();
        /// <summary>
        /// nOffset is read in the unit that nScaleUnits names. enumScaleUnits has no named members
        /// here, so callers pass a cast integer.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(14)]
        enumErrorCodes SeekSound(int nOffset, enumScaleUnits nScaleUnits);
        [DispId(15), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes PlaySoundRange(int nFromPosition, int nToPosition);
        /// <summary>
        /// nTimeInMs is in milliseconds. The two enumBoolean flags choose whether hours and
        /// milliseconds appear in the returned text.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x10)] [return: MarshalAs(UnmanagedType.BStr)]
        string GetFormattedTime(int nTimeInMs, enumBoolean bShowHour, enumBoolean bShowMs);
        /// <summary>
        /// pBuffer is marshaled as a VARIANT, so a managed byte array reaches the control as a
        /// SAFEARRAY inside it. nBufferLen gives the byte count.
        /// </summary>
        [DispId(0x11), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes LoadSoundFromMemory([MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLen);
        /// <summary>
        /// hWndRecorderCtrl is the recorder control's window handle, passed as an int.
        /// </summary>
        [DispId(0x12), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes LoadSoundFromRecordingSession([ComAliasName("stdole.OLE_HANDLE")] int hWndRecorderCtrl);
        /// <summary>
        /// Returns an address typed as int. GetMemorySize gives the byte count that goes with it.
        /// </summary>
        [DispId(0x13), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetMemoryPtr();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(20)]
        int GetMemorySize();
        /// <summary>
        /// Positions here are ints whose unit the signature does not state, unlike the automation
        /// calls, whose parameter names say milliseconds.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x15)]
        enumErrorCodes ReduceToRange(int nStartPosition, int nEndPosition);
        [DispId(0x16), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes DeleteRange(int nStartPosition, int nEndPosition);
        /// <summary>
        /// Takes a start and a length, not the end position the neighbouring range calls take.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x17)]
        enumErrorCodes InsertSilence(int nStartPosition, int nSilenceLength);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x18)]
        enumErrorCodes CopyRangeToClipboard(int nStartPosition, int nEndPosition);
        /// <summary>
        /// Dispatch arguments are positional, so all six must be passed in this order, nReserved
        /// included. The frequency and channel values are the kind GetFrequency and GetChannels
        /// return.
        /// </summary>
        [DispId(0x19), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes ExportToFile(int nFrequency, int nChannels, int nReserved, int nStartPosition, int nEndPosition, [MarshalAs(UnmanagedType.BStr)] string strPathname);
        [DispId(0x1a), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetPlaybackPosition();
        /// <summary>
        /// enumLoadingModes has no named members here, so the mode is passed as a cast integer.
        /// </summary>
        [DispId(0x1b), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes SetLoadingMode(enumLoadingModes nMode);
        /// <summary>
        /// Insert, mixing and overwrite positions have three separate setters. The mixing volumes
        /// and looping come from SetMixingParams instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1c)]
        enumErrorCodes SetInsertPos(int nPosition);
        [DispId(0x1d), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes SetMixingPos(int nStartPosition, int nEndPosition);
        /// <summary>
        /// Both volumes are floats read on the scale nScaleType selects. bStopMixOnCompletion and
        /// bLoop are enumBoolean values rather than bool.
        /// </summary>
        [DispId(30), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes SetMixingParams(enumBoolean bStopMixOnCompletion, enumBoolean bLoop, float fVolumeOriginalSound, float fVolumeNewSound, enumVolumeScales nScaleType);
        [DispId(0x1f), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes SetOverwritePos(int nStartPosition, int nEndPosition);
        [DispId(0x20), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes LoadSoundFromClipboard();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x21)]
        int GetFrequency();
        [DispId(0x22), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetBitsPerSample();
        [DispId(0x23), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetChannels();
        /// <summary>
        /// The getter and SetStoreMode share enumStoreModes, so a value read here can be passed
        /// back unchanged.
        /// </summary>
        [DispId(0x24), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumStoreModes GetStoreMode();
        [DispId(0x25), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes SetStoreMode(enumStoreModes nStoreMode);
        /// <summary>
        /// The temp file's path and its size come from two separate calls, this one and
        /// GetTempFileSize.
        /// </summary>
        [DispId(0x26), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.BStr)]
        string GetTempFilePathname();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x27)]
        int GetTempFileSize();
        /// <summary>
        /// Takes the same two enumBoolean flags as GetFormattedTime, here applied to the sound's
        /// duration; the next method applies them to the playback position.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x29)] [return: MarshalAs(UnmanagedType.BStr)]
        string GetFormattedSoundDuration(enumBoolean bShowHour, enumBoolean bShowMs);
        [return: MarshalAs(UnmanagedType.BStr)] [DispId(0x2a), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        string GetFormattedPlaybackPosition(enumBoolean bShowHour, enumBoolean bShowMs);
        /// <summary>
        /// Returns void, so no error code reports whether the setting took effect.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x2b)]
        void SetRewindOnEndOfPlayback(enumBoolean bRewind);
        /// <summary>
        /// Takes the window handle of another editor control, which must still be alive during the
        /// call.
        /// </summary>
        [DispId(0x2c), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes LoadSoundFromEditingSession([ComAliasName("stdole.OLE_HANDLE")] int hWndEditorCtrl);
        /// <summary>
        /// The threshold is a short and the minimum length an int, the same types
        /// SilencePositionsDetect takes, limited here to the given range.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x2d)]
        enumErrorCodes RemoveSilence(int nStartPosition, int nEndPosition, short nSilenceThreshold, int nSilenceMinLength);
        /// <summary>
        /// Returns void, so enabling or disabling undo reports nothing.
        /// </summary>
        [DispId(0x2e), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void UndoEnable(enumBoolean bEnable);
        /// <summary>
        /// Check this before UndoApply.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x2f)]
        bool UndoIsAvailable();
        [DispId(0x30), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes UndoApply();
        /// <summary>
        /// Headerless files carry no format header, so encoding, endianness, frequency and channels
        /// must all be supplied by the caller.
        /// </summary>
        [DispId(50), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes LoadSoundFromRawFile([MarshalAs(UnmanagedType.BStr)] string strPathname, enumRAWEncodeModes nEncodeMode, enumBoolean bIsBigEndian, int nFrequency, int nChannels);
        /// <summary>
        /// Same VARIANT buffer convention as LoadSoundFromMemory, plus the raw encoding, byte
        /// order, frequency and channel count, since headerless data carries none of these itself.
        /// </summary>
        [DispId(0x33), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes LoadSoundFromRawMemory([MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLen, enumRAWEncodeModes nEncodeMode, enumBoolean bIsBigEndian, int nFrequency, int nChannels);
        /// <summary>
        /// Marked hidden in the type library, so object browsers will not list it, yet it remains
        /// callable through its DispId.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x34)]
        enumErrorCodes CancelExportToFile();
        /// <summary>
        /// Start and end positions for loading are set here, apart from the mode set by
        /// SetLoadingMode.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x35)]
        enumErrorCodes SetLoadingRange(int nStartPosition, int nEndPosition);
        /// <summary>
        /// Detection fills the list that SilencePositionsGetNum and SilencePositionsGetRange read,
        /// so those should only be queried after this call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x36)]
        enumErrorCodes SilencePositionsDetect(short nSilenceThreshold, int nSilenceMinLength, enumBoolean bIgnoreInitAndFinal);
        /// <summary>
        /// Returns void, so a cancel gives no code to check.
        /// </summary>
        [DispId(0x37), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SilencePositionsCancelDetect();
        /// <summary>
        /// Bounds the index for SilencePositionsGetRange: for a count of 3, indexes 0, 1 and 2 are
        /// valid.
        /// </summary>
        [DispId(0x38), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int SilencePositionsGetNum();
        /// <summary>
        /// Results come back through the two ref parameters; nPortionIndex should lie between zero
        /// and one less than SilencePositionsGetNum.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x39)]
        enumErrorCodes SilencePositionsGetRange(int nPortionIndex, ref int nRangeStart, ref int nRangeEnd);
        /// <summary>
        /// Takes a short quality value and returns an error code.
        /// </summary>
        [DispId(0x3a), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes SetDownmixFilterQuality(short nQuality);
        /// <summary>
        /// Takes the same kind of parent handle as InitEditor but returns void, so a reset gives no
        /// error code.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3b)]
        void ResetControl([ComAliasName("stdole.OLE_HANDLE")] int hWndParent);
        /// <summary>
        /// The path and the key both go over as BStr strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(60)]
        enumErrorCodes LoadSoundEncrypted([MarshalAs(UnmanagedType.BStr)] string strPathname, [MarshalAs(UnmanagedType.BStr)] string strDecryptionKey);
        /// <summary>
        /// nIndex is a short device index, and bEnable is an enumBoolean rather than a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3d)]
        enumErrorCodes EnableOutputDevice(short nIndex, enumBoolean bEnable);
        /// <summary>
        /// Returns this control's window handle as an int, the form that another control's
        /// LoadSoundFromEditingSession and AddFromEditor calls take.
        /// </summary>
        [DispId(0x3e), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetHwnd();
        /// <summary>
        /// Append automation items are queued by the AddFrom calls and take effect only when
        /// AppendAutomationExecute runs; AppendAutomationCancel drops them.
        /// </summary>
        [DispId(0x3f), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes AppendAutomationItemAddFromFile([MarshalAs(UnmanagedType.BStr)] string strPathname, int nStartPosInMs, int nEndPosInMs, float fVolume);
        /// <summary>
        /// The raw variant needs the encoding, byte order, frequency and channels, as
        /// LoadSoundFromRawFile does, plus the millisecond range and volume.
        /// </summary>
        [DispId(0x40), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes AppendAutomationItemAddFromFileRaw([MarshalAs(UnmanagedType.BStr)] string strPathname, enumRAWEncodeModes nRawEncodeMode, enumBoolean bRawIsBigEndian, int nRawFrequency, int nRawChannels, int nStartPosInMs, int nEndPosInMs, float fVolume);
        /// <summary>
        /// Takes another editor's window handle, as LoadSoundFromEditingSession does, with a
        /// millisecond range and a float volume.
        /// </summary>
        [DispId(0x41), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes AppendAutomationItemAddFromEditor([ComAliasName("stdole.OLE_HANDLE")] int hWndEditorCtrl, int nStartPosInMs, int nEndPosInMs, float fVolume);
        /// <summary>
        /// Takes a recorder control's window handle in place of an editor's.
        /// </summary>
        [DispId(0x42), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes AppendAutomationItemAddFromRecorder([ComAliasName("stdole.OLE_HANDLE")] int hWndRecorderCtrl, int nStartPosInMs, int nEndPosInMs, float fVolume);
        /// <summary>
        /// Returns one code for the queued append items.
        /// </summary>
        [DispId(0x43), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes AppendAutomationExecute();
        /// <summary>
        /// Returns an error code of its own, separate from AppendAutomationExecute.
        /// </summary>
        [DispId(0x44), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes AppendAutomationCancel();
        /// <summary>
        /// Mix automation items follow the same queue-then-execute pattern, with nMixPosInMs giving
        /// where each item is mixed into the current sound.
        /// </summary>
        [DispId(0x45), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes MixAutomationItemAddFromFile([MarshalAs(UnmanagedType.BStr)] string strPathname, int nStartPosInMs, int nEndPosInMs, float fVolume, int nMixPosInMs);
        /// <summary>
        /// The raw mix item takes the same raw description as the append variant, plus nMixPosInMs.
        /// </summary>
        [DispId(70), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes MixAutomationItemAddFromFileRaw([MarshalAs(UnmanagedType.BStr)] string strPathname, enumRAWEncodeModes nRawEncodeMode, enumBoolean bRawIsBigEndian, int nRawFrequency, int nRawChannels, int nStartPosInMs, int nEndPosInMs, float fVolume, int nMixPosInMs);
        /// <summary>
        /// Mixes from another editor's window handle at nMixPosInMs.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x47)]
        enumErrorCodes MixAutomationItemAddFromEditor([ComAliasName("stdole.OLE_HANDLE")] int hWndEditorCtrl, int nStartPosInMs, int nEndPosInMs, float fVolume, int nMixPosInMs);
        [DispId(0x48), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes MixAutomationItemAddFromRecorder([ComAliasName("stdole.OLE_HANDLE")] int hWndRecorderCtrl, int nStartPosInMs, int nEndPosInMs, float fVolume, int nMixPosInMs);
        /// <summary>
        /// The mix queue has its own execute and cancel DispIds, 73 and 74, apart from the append
        /// pair at 67 and 68.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x49)]
        enumErrorCodes MixAutomationExecute();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x4a)]
        enumErrorCodes MixAutomationCancel();
        /// <summary>
        /// Loading, editing and export each have a cancel call, at DispIds 75, 76 and 77.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x4b)]
        enumErrorCodes LoadSoundCancel();
        [DispId(0x4c), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes EditSoundCancel();
        /// <summary>
        /// Export also has the hidden CancelExportToFile at DispId 52. The two are separate
        /// dispatch entries.
        /// </summary>
        [DispId(0x4d), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        enumErrorCodes ExportSoundCancel();
        /// <summary>
        /// The control and engine versions come back as two separate strings.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x4e)] [return: MarshalAs(UnmanagedType.BStr)]
        string GetControlVersion();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x4f)] [return: MarshalAs(UnmanagedType.BStr)]
        string GetEngineVersion();
        /// <summary>
        /// Hidden like CancelExportToFile; still dispatched by DispId 80 even though browsers do
        /// not show it.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(80)]
        bool EnableFloatingPointQuality(enumBoolean bEnable);
        /// <summary>
        /// DispId -552 is the standard DISPID_ABOUTBOX that containers use to find an About
        /// command, so it must stay negative and unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(-552)]
        void AboutBox();
    }
}

/*
 * Declares the methods of the Amp3dj control's dispatch interface, with warning 1591 about missing
 * XML comments switched off here and restored after the interface. Most methods take a short
 * player index first and act on that player's sound, playlist, effects or outputs. Other groups
 * are keyed by an output device index, a CD drive index, a mixer index, a stream mixer id or an
 * int casting id. Ids made by one call feed later ones. CastingCreateFromPlayer and the CastingWma
 * open calls return the int that CastingStart, CastingStop and CastingSetTitle take, and
 * StreamMixerCreate returns the id the StreamMixer calls take. Count getters such as
 * PlayListGetCount, TriggersGetCount and CuePointsGetCount sit beside the indexed getters over the
 * same items.
 */
#pragma warning disable 1591

namespace AMP3DJLib
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// Dispatch interface for Amp3dj Control
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(((System.Runtime.InteropServices.ComInterfaceType)(2)))]
    [System.Runtime.InteropServices.GuidAttribute("6F714D44-E4EF-11D4-93EF-00D0D7032099")]
    public partial interface _DAmp3dj
    {
        /// <summary>
        /// Declarations in this interface are bound by DispId, not by position, because the
        /// interface is dispatch-only (ComInterfaceType 2). Each call goes through IDispatch.Invoke
        /// with the id in its DispIdAttribute. Changing an id sends the call to a different member
        /// of the control, even if the C# name and signature stay the same. Reordering members is
        /// harmless, and so is leaving gaps in the id sequence. Every member is declared
        /// PreserveSig, so the runtime never turns a failure into an exception. Callers must check
        /// the returned value themselves. InitDJSystem takes a short count of players and four
        /// short output indexes, and returns a short status rather than enumErrorCodes. The window
        /// handle is a stdole.OLE_HANDLE carried as a 32-bit int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short InitDJSystem(short nTotalPlayers, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndParent, short nOutput0, short nOutput1, short nOutput2, short nOutput3);

        /// <summary>
        /// TypeLibFuncFlags value 64 is FHidden, so this member is hidden in browsers of the type
        /// library but can still be called. The result is marshalled as a raw IUnknown and handed
        /// back as object. Because the return type is object, nothing casts it to a known
        /// interface. Whoever uses it must query for the interface they need and release it when
        /// done.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IUnknown)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        object GetControlPtr();

        /// <summary>
        /// The filename crosses the boundary as a BSTR. A null string marshals as a null BSTR, so
        /// the control receives no path at all, not an empty one. The outcome comes back only as
        /// enumErrorCodes, because PreserveSig stops any failure from being raised as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LoadSound(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strFilename);

        /// <summary>
        /// The player index is a short, so only values from -32768 to 32767 can be passed. Whether
        /// an index is valid is decided by the control, and the result comes back as
        /// enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlaySound(short nPlayer);

        /// <summary>
        /// This setter is hidden (flag 64) but remains callable. SetPlayerVolumeEx (DispId 89)
        /// takes a float value and an enumVolumeScales scale in place of this short value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetPlayerVolume(short nPlayer, short nValue);

        /// <summary>
        /// Hidden member. The balance value is a short, so a value outside the short range cannot
        /// be expressed here; the caller has to clamp before converting.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetPlayerBalance(short nPlayer, short nValue);

        /// <summary>
        /// Hidden member with the same parameter shape as MixerSetMasterVolume (DispId 210). The
        /// two are separate dispatch ids, so each must be kept bound to its own id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetMixerMasterVolume(short nIndex, short nValue);

        /// <summary>
        /// The result is enumErrorCodes, returned as is and never thrown.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListCreate(short nPlayer);

        /// <summary>
        /// nMode is an enumPlayListModes value. It is passed as its underlying integer, so an
        /// undefined enum value still reaches the control unchecked.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListLoad(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, enumPlayListModes nMode);

        /// <summary>
        /// nFormat is an enumPlayListFormats value, and the path travels as a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListSave(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, enumPlayListFormats nFormat);

        /// <summary>
        /// This returns the count directly as a short, with no error code. Because of that, a
        /// failure cannot be told apart from a real count through this signature alone.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short PlayListGetCount(short nPlayer);

        /// <summary>
        /// Both the path-like result and the field come back as BSTRs. A null BSTR from the control
        /// arrives as a null string, so callers should handle null as well as empty.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string PlayListGetItemString(short nPlayer, short nItem, enumPlayListFieldsForDj nString);

        /// <summary>
        /// nIndex is the position where the item is inserted, passed as a short.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListAddItem(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, short nIndex);

        /// <summary>
        /// nIndex is a short position in the playlist.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListRemoveItem(short nPlayer, short nIndex);

        /// <summary>
        /// This takes two short positions, the old one and the new one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListMoveItem(short nPlayer, short nOldIndex, short nNewIndex);

        /// <summary>
        /// Hidden getter that returns the level directly as a short, with no error code.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetMixerMasterVolume(short nIndex);

        /// <summary>
        /// Hidden setter. MixerSetWaveVolume (DispId 212) has the same shape but a different id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetMixerWaveVolume(short nIndex, short nValue);

        /// <summary>
        /// Hidden getter with a short return value. A failure is not separated from a value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetMixerWaveVolume(short nIndex);

        /// <summary>
        /// bFromBegin is an enumBoolean, not a .NET bool, so it is passed as the enum's integer
        /// value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListExecute(short nPlayer, enumBoolean bFromBegin);

        /// <summary>
        /// The position comes back as a 32-bit int. Its unit is set by the control and is not
        /// declared here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetCurrentPos(short nPlayer);

        /// <summary>
        /// Both flags are enumBoolean and are passed as integers. The formatted text comes back as
        /// a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetCurrentPosString(short nPlayer, enumBoolean bShowHour, enumBoolean bShowMs);

        /// <summary>
        /// The result is enumErrorCodes and is not thrown.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(26)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes StopSound(short nPlayer);

        /// <summary>
        /// Takes the same short player index as StopSound and ResumeSound. The returned
        /// enumErrorCodes is the only report of how the pause went, so a caller that ignores it
        /// cannot tell a paused player from a refused request.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(27)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PauseSound(short nPlayer);

        /// <summary>
        /// Takes no position argument. A call that needs a specific point has SeekSound (DispId
        /// 29), which takes an int offset for the same player index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes ResumeSound(short nPlayer);

        /// <summary>
        /// nOffset is a signed 32-bit int, so negative values can be passed through without any
        /// check.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SeekSound(short nPlayer, int nOffset);

        /// <summary>
        /// This returns enumStates in place of an error code. A failed query therefore shows up
        /// only as whatever state value the control returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumStates GetPlayerStatus(short nPlayer);

        /// <summary>
        /// bLoop goes as the enumBoolean's integer, so a cast such as (enumBoolean)2 reaches the
        /// control unchanged. The control decides what any value outside the enum's members means.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(31)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListSetLoop(short nPlayer, enumBoolean bLoop);

        /// <summary>
        /// Has the same shape as PlayListSetLoop under its own DispId 32. Swapping the two ids
        /// would turn a shuffle request into a loop request with no type error, because both take a
        /// short and an enumBoolean.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(32)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListSetShuffle(short nPlayer, enumBoolean bShuffle);

        /// <summary>
        /// Carries no index. PlayListExecAt (DispId 35) is the member that takes an explicit short
        /// position for the same player.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(33)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListExecNext(short nPlayer);

        /// <summary>
        /// The counterpart of PlayListExecNext under DispId 34. Both return enumErrorCodes, which
        /// is the only signal of how the move went.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(34)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListExecPrev(short nPlayer);

        /// <summary>
        /// nIndex is a short, so a playlist position above 32767 cannot be reached through this
        /// call. For example, a cast (short)40000 arrives as 40000 - 65536 = -25536.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(35)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListExecAt(short nPlayer, short nIndex);

        /// <summary>
        /// No step size is passed here. The members that carry a granularity are
        /// SetForwardRewindGranularity (DispId 151), per player, and the ForwRewGranularity and
        /// ForwRewGranularityType properties.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(36)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes ForwardSound(short nPlayer);

        /// <summary>
        /// The mirror of ForwardSound under DispId 37. It likewise takes only the player index and
        /// reports through enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(37)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes RewindSound(short nPlayer);

        /// <summary>
        /// This takes a short value. The separate SetPitch (DispId 75) and SetPitchFloat (DispId
        /// 282) members also exist, each under its own id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(38)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetSoundPitch(short nPlayer, short nValue);

        /// <summary>
        /// Hidden member. The ten bands are fixed positional short arguments, so changing the
        /// number of bands means changing this signature and the control's matching member
        /// together. bEnable is a short, not an enumBoolean.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(39)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short SetEqualizerValues(short nPlayer, short bEnable, short nValueBand1, short nValueBand2, short nValueBand3, short nValueBand4, short nValueBand5, short nValueBand6, short nValueBand7, short nValueBand8, short nValueBand9, short nValueBand10);

        /// <summary>
        /// This returns the count as a short, and indexes for the other device calls are shorts as
        /// well.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(40)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetOutputDevicesCount();

        /// <summary>
        /// nIndex is the same kind of short device index that GetOutputDeviceLatency,
        /// GetOutputDeviceMinBufferLength and GetOutputDeviceUniqueID take. GetOutputDevicesCount
        /// gives how many devices there are. The description comes back as a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(41)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetOutputDeviceDesc(short nIndex);

        /// <summary>
        /// Hidden (flag 64). StreamOutputDeviceSet (DispId 302) has the identical (short, short)
        /// shape under its own id. GetPlayerOutputDevice (DispId 152) reads the value back as a
        /// bare short.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(42)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetPlayerOutputDevice(short nPlayer, short nIndex);

        /// <summary>
        /// Several Mp3StreamType getters return a plain int with no error code. Callers cannot
        /// separate a failure from a value through these signatures.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(43)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetMp3StreamTypeLevel(short nPlayer);

        /// <summary>
        /// Like the Level getter before it, this returns a raw int with no enum type, so the
        /// meaning of each number is left to the caller.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(44)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetMp3StreamTypeLayer(short nPlayer);

        /// <summary>
        /// The bit rate is an int, and its unit is not declared in this signature. Callers have to
        /// check the values the control returns before treating them as bits or kilobits.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(45)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetMp3StreamTypeBitRate(short nPlayer);

        /// <summary>
        /// Hidden (flag 64). GetFrequency (DispId 112) and GetSampleRate (DispId 307) also return
        /// an int rate per player, each under its own id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(46)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetMp3StreamTypeFrequency(short nPlayer);

        /// <summary>
        /// Returns the mode as a plain int rather than an enum, so no named values for it appear in
        /// this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(47)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetMp3StreamTypeMode(short nPlayer);

        /// <summary>
        /// Hidden (flag 64) and returns an int. GetChannels (DispId 111) returns the channel count
        /// as a short. Each stays bound to its own id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(48)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetMp3StreamTypeChannels(short nPlayer);

        /// <summary>
        /// The frame total is an int. GetMp3CurrentFrame (DispId 52) returns an int frame position
        /// for the same player index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(49)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetMp3Frames(short nPlayer);

        /// <summary>
        /// This returns enumTagVersions as its underlying integer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(50)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumTagVersions GetMp3TagVersion(short nPlayer);

        /// <summary>
        /// iField is an enumTag1Fields value, and the result is a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(51)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetMp3Tag1Field(short nPlayer, enumTag1Fields iField);

        /// <summary>
        /// Each per-player query is a separate dispatch round trip. During playback, this value can
        /// therefore move between this call and a following call such as GetMp3Frames.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(52)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetMp3CurrentFrame(short nPlayer);

        /// <summary>
        /// The duration comes back as a 32-bit int. GetUpdatedSoundDuration (DispId 77) and
        /// GetSoundOriginalDuration (DispId 354) are separate members with the same shape.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(53)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetSoundDuration(short nPlayer);

        /// <summary>
        /// Returns the duration already formatted as a BSTR. Unlike GetFormattedTime (DispId 76),
        /// it takes no enumBoolean flags, so the caller cannot choose whether hours and
        /// milliseconds appear.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(54)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetFormattedSoundDuration(short nPlayer);

        /// <summary>
        /// The current time is split across GetCurrentMs, GetCurrentSecond, GetCurrentMinute and
        /// GetCurrentHour, each of which is a separate dispatch call returning a short. Reading
        /// them one after another during playback can mix parts from different moments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(55)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetCurrentMs(short nPlayer);

        /// <summary>
        /// For a single consistent reading, GetCurrentPos (DispId 24) returns the whole position in
        /// one int call instead of four split parts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(56)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetCurrentSecond(short nPlayer);

        /// <summary>
        /// To combine the parts, add them as milliseconds. For example, minute 2, second 5 and ms
        /// 250 give 2*60000 + 5*1000 + 250 = 125250. This holds only if all three were read at the
        /// same moment.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(57)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetCurrentMinute(short nPlayer);

        /// <summary>
        /// Hours come back as a short like the other parts. GetCurrentPosString (DispId 25) returns
        /// the current position as one formatted BSTR instead.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(58)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetCurrentHour(short nPlayer);

        /// <summary>
        /// The percentage comes back as a short, so fractions are lost. GetCurrentPercentageFloat
        /// (DispId 207) returns a float.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(59)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetCurrentPercentage(short nPlayer);

        /// <summary>
        /// Hidden member. from and to are 32-bit ints, and the status is a short, not
        /// enumErrorCodes. PlaySoundRange (DispId 136) takes the same two int positions and returns
        /// enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(60)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short PlaySoundFromTo(short nPlayer, int from, int to);

        /// <summary>
        /// Hidden member. MixerGetCount (DispId 214) has the same shape under a different id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(61)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetMixersCount();

        /// <summary>
        /// Hidden (flag 64), with the same (short) to BSTR shape as MixerGetDesc (DispId 215). Each
        /// name stays on its own id, so renaming one does not move calls to the other.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(62)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetMixerDesc(short nIndex);

        /// <summary>
        /// Colours are stdole.OLE_COLOR values carried as uint. Flags such as bHasPeak are shorts,
        /// not enumBoolean.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(63)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short SetVUMeter(short nPlayer, short nBandType, short bHasPeak, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint ColorBands, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint colorPeak, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint ColorBackground);

        /// <summary>
        /// Hidden (flag 64). This is SetVUMeter without nBandType. bHasPeak is still a short flag,
        /// and the three colours are OLE_COLOR uint values with red in the low byte, so pure blue
        /// is 0x00FF0000 and pure red is 0x000000FF.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(64)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short SetSpectrum(short nPlayer, short bHasPeak, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint ColorBands, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint colorPeak, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint ColorBackground);

        /// <summary>
        /// This is hidden and takes two OLE_COLOR values as uint.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(65)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short SetOscilloscope(short nPlayer, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint ColorLine, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_COLOR")] uint ColorBackground);

        /// <summary>
        /// bShow is a plain short rather than enumBoolean or bool. The status comes back as a short
        /// rather than enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(66)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short ShowVUMeter(short nPlayer, short bShow);

        /// <summary>
        /// Has the same (short, short) to short shape as ShowVUMeter and ShowOscilloscope. Only the
        /// DispId, 67 here, tells them apart when the call is dispatched.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(67)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short ShowSpectrum(short nPlayer, short bShow);

        /// <summary>
        /// Hidden like the other Show calls. DispId 68 is its only binding, so changing the id
        /// would show or hide a different display with no error.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(68)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short ShowOscilloscope(short nPlayer, short bShow);

        /// <summary>
        /// The three window handles are OLE_HANDLE values passed as 32-bit int, so any handle must
        /// fit in an int to be passed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(69)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short CreateFeedbacks(short nPlayer, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndVUMeter, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndSpectrum, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndOscilloscope);

        /// <summary>
        /// This has the same parameters as LoadSound but is bound to a different dispatch id,
        /// DispId 70.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(70)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LoadSoundFast(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strFilename);

        /// <summary>
        /// bUseDirectSound is a short flag, and the status is a short.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(71)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short PlayerUseDirectSound(short nPlayer, short bUseDirectSound);

        /// <summary>
        /// Hidden (flag 64). nPriority is an unconstrained short, and the range of priorities the
        /// control accepts is not declared here. The result is a short status rather than
        /// enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(72)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short SetPriority(short nPlayer, short nPriority);

        /// <summary>
        /// The tempo is a float percentage. GetTempoPerc (DispId 180) reads it back as a float.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(73)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetTempoPerc(short nPlayer, float fTempoPerc);

        /// <summary>
        /// GetRatePerc (DispId 181) is the matching getter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(74)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetRatePerc(short nPlayer, float fRatePerc);

        /// <summary>
        /// Takes the pitch as a short, so fractional pitch steps cannot be expressed. SetPitchFloat
        /// (DispId 282) takes a float, and GetPitch (DispId 182) reads back the short form.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(75)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetPitch(short nPlayer, short nPitch);

        /// <summary>
        /// nTimeInMs is a 32-bit int, so the largest value is 2147483647 ms, about 24.8 days.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(76)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetFormattedTime(short nPlayer, int nTimeInMs, enumBoolean bShowHour, enumBoolean bShowMs);

        /// <summary>
        /// Has the same (short) to int shape as GetSoundDuration (DispId 53) and
        /// GetSoundOriginalDuration (DispId 354). Only the id tells the three apart, so binding to
        /// the wrong id returns a different duration with no error.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(77)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetUpdatedSoundDuration(short nPlayer);

        /// <summary>
        /// The BSTR counterpart of GetUpdatedSoundDuration. The control does the formatting, so
        /// turning the string back into a number depends on the layout it chooses.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(78)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetUpdatedFormattedSoundDuration(short nPlayer);

        /// <summary>
        /// The bool return value has no MarshalAs attribute. Under dispatch interop it is read back
        /// from a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(83)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        bool IsDirectX8Avail();

        /// <summary>
        /// Hidden member. dwFrequency is a signed int even though its name suggests a DWORD, so
        /// values above 2147483647 cannot be passed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(84)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetEqualizerBand(short nPlayer, short nBandIndex, int dwFrequency, short nBandwidthHz, enumBoolean bSet);

        /// <summary>
        /// Hidden (flag 64). The gain is a short, so a value such as 2.5 cannot be given.
        /// EqualizerBandSetGain (DispId 199) takes both frequency and gain as floats.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(85)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetEqualizerBandGain(short nPlayer, short nBandIndex, short nGainDecibel);

        /// <summary>
        /// This returns void, so it gives no indication of success.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(86)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        void SetAutomaticBPM(enumBoolean bAutomatic);

        /// <summary>
        /// Returns only whether the request was accepted. No BPM value is returned through this
        /// signature. DispId 88, which follows, belongs to the Fader property, so the method ids
        /// skip to 89.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(87)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes RequestSoundBPM(short nPlayer);

        /// <summary>
        /// nScaleType chooses how fValue is read, so the same float means different levels under
        /// different scales.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(89)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetPlayerVolumeEx(short nPlayer, float fValue, enumVolumeScales nScaleType);

        /// <summary>
        /// Hidden member. The trigger id here is a short. TriggersAdd (DispId 244) takes an int id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(90)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes AddTrigger(short nPlayer, short nTriggerID, int nTriggerPos);

        /// <summary>
        /// Hidden (flag 64). It is paired with AddTrigger through the short trigger id.
        /// TriggersRemove (DispId 246) takes an int id, so an id such as 70000 can only be removed
        /// through that member.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(91)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes RemoveTrigger(short nPlayer, short nTriggerID);

        /// <summary>
        /// CD drive calls index drives by a short nCdDriveIndex.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(92)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetCdDrivesCount();

        /// <summary>
        /// nCdDriveIndex is the short drive index counted by GetCdDrivesCount. The description
        /// comes back as a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(93)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetCdDriveDesc(short nCdDriveIndex);

        /// <summary>
        /// The letter is returned as a BSTR string rather than a char. Code that needs a single
        /// character has to take it from the string itself.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(94)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetCdDriveLetter(short nCdDriveIndex);

        /// <summary>
        /// Pairs a short player index with a short CD drive index. Both are passed unchecked, and
        /// the only result is the returned enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(95)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListLoadFromCd(short nPlayer, short nCdDriveIndex);

        /// <summary>
        /// nTrack is a short track number. GetCdNumTracks (DispId 100) gives how many tracks the
        /// drive reports, which bounds the values worth passing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(96)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LoadTrackFromCd(short nPlayer, short nCdDriveIndex, short nTrack);

        /// <summary>
        /// nAction is an enumCdActions value passed as an integer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(97)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PerformActionOnCd(short nCdDriveIndex, enumCdActions nAction);

        /// <summary>
        /// This returns enumCdStates, not an error code.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(98)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumCdStates GetCdStatus(short nCdDriveIndex);

        /// <summary>
        /// nIdentType is an enumCdIdCodes value that picks which identifier is returned. The result
        /// is a BSTR for every type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(99)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetCdIdentification(short nCdDriveIndex, enumCdIdCodes nIdentType);

        /// <summary>
        /// Returns the count directly as a short, so the value and any failure share the same
        /// return channel.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(100)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetCdNumTracks(short nCdDriveIndex);

        /// <summary>
        /// Has the same (short, short) shape as GetCdTrackDurationMs (DispId 186). This one does
        /// not name its unit, so the two members can return different numbers for the same track.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(101)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetCdTrackDuration(short nCdDriveIndex, short nTrack);

        /// <summary>
        /// Returns the track's path as a BSTR. This declaration does not check that the path exists
        /// as a file.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(102)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetCdTrackPathname(short nCdDriveIndex, short nTrack);

        /// <summary>
        /// Takes only the player index and reports through enumErrorCodes. It is the end point for
        /// sounds loaded by the LoadSound family on the same index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(103)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CloseSound(short nPlayer);

        /// <summary>
        /// DispId 104, between CloseSound and this member, is taken by the LastError property in
        /// the other partial declaration. That is why the method ids jump from 103 to 105.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(105)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes ReadSoundInfo(short nPlayer);

        /// <summary>
        /// Returns a short, not bool, for the availability answer, and the control sets its
        /// meaning. nTagType is the same enumTagTypes that GetTagString takes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(106)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short IsTagAvailable(short nPlayer, enumTagTypes nTagType);

        /// <summary>
        /// nStringIndex is a short field index within the tag type chosen by nTagType. Each field
        /// needs one dispatch call, and its text comes back as a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(107)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetTagString(short nPlayer, enumTagTypes nTagType, short nStringIndex);

        /// <summary>
        /// The size is an int. GetMp3Tag2Data (DispId 109) takes a buffer and an int length for the
        /// same player's tag.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(108)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetMp3Tag2Size(short nPlayer);

        /// <summary>
        /// pBuffer is marshalled as a VARIANT (UnmanagedType.Struct). nBufferLen is passed
        /// separately, and nothing here ties it to the real size of the object, so the caller must
        /// keep the two consistent.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(109)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes GetMp3Tag2Data(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object pBuffer, int nBufferLen);

        /// <summary>
        /// Returns the enumFileTypes integer as received. A value outside the enum's named members
        /// still converts to the enum type without error, so callers that switch on it need a
        /// default case.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(110)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumFileTypes GetFileType(short nPlayer);

        /// <summary>
        /// The channel count is a short. StreamMixerCreate and StreamQueueCreate also take
        /// nChannels as a short, so a value read here passes to them without conversion.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(111)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetChannels(short nPlayer);

        /// <summary>
        /// Returns an int rate, so a value such as 44100 fits directly. StreamMixerCreate (DispId
        /// 294) and StreamQueueCreate (DispId 331) take their nFrequency as an int too.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(112)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetFrequency(short nPlayer);

        /// <summary>
        /// The buffer goes as a VARIANT, and its length is a separate int that the caller must keep
        /// equal to the data actually supplied.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(113)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LoadSoundFromMemory(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object pBuffer, int nBufferLen);

        /// <summary>
        /// Takes no player index, unlike IsEAXAvailable. The answer comes back as a bool read from
        /// a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(114)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        bool IsWmaAvailable();

        /// <summary>
        /// Hidden (flag 64). This is the short getter matching SetPlayerVolume (DispId 9).
        /// GetPlayerVolumeEx (DispId 116) returns a float in a chosen enumVolumeScales scale
        /// instead.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(115)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetPlayerVolume(short nPlayer);

        /// <summary>
        /// Hidden (flag 64). The same level reads as different floats under different nScaleType
        /// values, so the scale passed here has to match the one the result is compared against.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(116)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        float GetPlayerVolumeEx(short nPlayer, enumVolumeScales nScaleType);

        /// <summary>
        /// Hidden member. This is InitDJSystem with an extra short nBufferLength, and it also
        /// returns a short.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(117)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short InitDJSystemEx(short nTotalPlayers, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndParent, short nOutput0, short nOutput1, short nOutput2, short nOutput3, short nBufferLength);

        /// <summary>
        /// Hidden member that returns a short.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(118)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short CheckVersion();

        /// <summary>
        /// Keyed by output device index, not by player. The latency is a short whose unit is not
        /// declared. DispIds 119 and 120, before it, are the BufferLength and
        /// CheckOutputDevicesLatency properties.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(121)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetOutputDeviceLatency(short nIndex);

        /// <summary>
        /// Returns a short, the same type as the BufferLength property and the nBufferLength
        /// argument of InitDJSystemEx. The value can therefore be handed to either without
        /// conversion.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(122)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetOutputDeviceMinBufferLength(short nIndex);

        /// <summary>
        /// This returns void, so nothing reports success.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(123)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        void SetRewindOnEOF(enumBoolean bRewind);

        /// <summary>
        /// Returns a bool for the effect with no error code. SetDirectXEffect (DispId 125) switches
        /// the same enumDirectXEffects value with an enumBoolean.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(124)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        bool GetDirectXEffect(short nPlayer, enumDirectXEffects nEffect);

        /// <summary>
        /// nEffect picks one effect per call, so switching several on takes one call each. Both
        /// enums go as their integer values.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(125)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetDirectXEffect(short nPlayer, enumDirectXEffects nEffect, enumBoolean bSet);

        /// <summary>
        /// pParamData is a plain int, not a pointer type. On 64-bit processes an address does not
        /// fit in it, and any value given is passed through unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(126)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes GetDirectXEffectParams(short nPlayer, enumDirectXEffects nEffect, int pParamData);

        /// <summary>
        /// Takes the same int pParamData argument as GetDirectXEffectParams (DispId 126). What the
        /// int refers to is not described by this signature.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(127)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetDirectXEffectParams(short nPlayer, enumDirectXEffects nEffect, int pParamData);

        /// <summary>
        /// Returns void and takes no drive index, so the switch is not tied to one drive and no
        /// status comes back. GetCdStatus (DispId 98) is the per-drive query.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(128)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        void EnableCdMonitor(enumBoolean bEnable);

        /// <summary>
        /// This takes the same arguments as InitDJSystem but returns void, so any failure is not
        /// reported.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(129)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        void ResetControl(short nTotalPlayers, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndParent, short nOutput0, short nOutput1, short nOutput2, short nOutput3);

        /// <summary>
        /// Takes nothing and returns nothing. ResetControl (DispId 129) is the member that takes
        /// the player count, the parent window and four outputs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(130)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        void ResetEngine();

        /// <summary>
        /// Has the same (short, BSTR) shape as LoadSound (DispId 7) and LoadSoundFast (DispId 70).
        /// Only the id separates these loads when the call is dispatched.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(131)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LoadSoundSync(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strFilename);

        /// <summary>
        /// Both the path and the key are passed as BSTRs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(132)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LoadEncryptedSound(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strFilename, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strDecryptionKey);

        /// <summary>
        /// This returns void. The thresholds are ints.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(133)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        void SetAutomaticSilenceDetection(enumBoolean bAutomatic, int nThresholdInitial, int nThresholdFinal);

        /// <summary>
        /// The per-player counterpart of SetAutomaticSilenceDetection (DispId 133), taking the same
        /// two int thresholds. DetectSoundSilence (DispId 284) takes them as well and returns
        /// positions through ref ints.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(134)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes RequestSoundSilenceDetection(short nPlayer, int nThresholdInitial, int nThresholdFinal);

        /// <summary>
        /// No range or count is passed. PlaySoundRangeLoop (DispId 137) adds int from and to
        /// positions and a loop count. PlaySoundDisableLoop (DispId 357) is the member named for
        /// ending the loop.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(135)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlaySoundLoop(short nPlayer);

        /// <summary>
        /// The positions are ints with no unit in the signature. Nothing here prevents
        /// nFromPosition from being greater than nToPosition, so the order is left to the caller
        /// and the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(136)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlaySoundRange(short nPlayer, int nFromPosition, int nToPosition);

        /// <summary>
        /// nLoopCount is an int. What zero or negative values mean is left to the control.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(137)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlaySoundRangeLoop(short nPlayer, int nFromPosition, int nToPosition, int nLoopCount);

        /// <summary>
        /// Takes two independent int lengths, one for play and one for stop. Zero and negative
        /// values are passed through, and the control decides their effect.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(138)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetSmoothingTimeLength(short nPlayer, int nTimeLengthOnPlay, int nTimeLengthOnStop);

        /// <summary>
        /// wavFormat and pBuffer are both marshalled as VARIANTs. bRoundBuffer is a short flag.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(139)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CreateSoundFromPCMBuffer(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object wavFormat, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object pBuffer, int nBufferLen, short bRoundBuffer);

        /// <summary>
        /// nTotalSize is an int, so a total above 2147483647 cannot be given in one call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(140)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetTotalPCMSize(short nPlayer, int nTotalSize);

        /// <summary>
        /// The URL travels as a BSTR. The agent string that SetNetAgent (DispId 287) sets is
        /// separate from this call's arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(141)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LoadInternetStream(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strURL);

        /// <summary>
        /// bFast is sent as the enumBoolean's integer. LoadSoundInMono (DispId 158) has the
        /// identical (short, BSTR, enumBoolean) shape under a different id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(142)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LoadSoundForEAX(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strFilename, enumBoolean bFast);

        /// <summary>
        /// Asks per player, while IsEAXAvailableOnOutputDevice (DispId 144) asks per output device.
        /// Both take a short, but the number means a different thing in each.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(143)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        bool IsEAXAvailable(short nPlayer);

        /// <summary>
        /// The index is an output device index, not a player index, even though it is the same
        /// short type as nPlayer elsewhere.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(144)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        bool IsEAXAvailableOnOutputDevice(short nIndex);

        /// <summary>
        /// All four ref parameters are written by the control. Pass initialised variables, because
        /// under PreserveSig they may keep their old values when the call fails.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(145)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes GetEAXEffect(short nIndex, ref enumEaxEffects nEffect, ref float fReverbVolume, ref float fReverbDecayTime, ref float fReverbDecayHFRatio);

        /// <summary>
        /// Takes by value the four quantities that GetEAXEffect writes by reference, in the same
        /// order. A read, change and write keeps the values the caller did not touch.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(146)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetEAXEffect(short nIndex, enumEaxEffects nEffect, float fReverbVolume, float fReverbDecayTime, float fReverbDecayHFRatio);

        /// <summary>
        /// Sets only the effect value. The three float reverb values that SetEAXEffect takes are
        /// absent from this call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(147)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetEAXEffectPresets(short nIndex, enumEaxEffects nEffect);

        /// <summary>
        /// The ratio is returned through a ref float. Check the return code before using it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(148)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes GetEAXEffectWetDryMix(short nPlayer, ref float fWetDryMixRatio);

        /// <summary>
        /// The setter for the ratio that GetEAXEffectWetDryMix reads. The float range is not
        /// declared, so any ratio is passed on as given.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(149)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetEAXEffectWetDryMix(short nPlayer, float fWetDryMixRatio);

        /// <summary>
        /// This reads through a ref float, so the returned code decides whether fGranularity is
        /// valid.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(150)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes GetForwardRewindGranularity(short nPlayer, ref float fGranularity);

        /// <summary>
        /// Takes a per-player float granularity. The ForwRewGranularity property is a short, so
        /// only this member can carry a fractional value such as 0.5.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(151)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetForwardRewindGranularity(short nPlayer, float fGranularity);

        /// <summary>
        /// Hidden getter that returns a short device index with no error code.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(152)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetPlayerOutputDevice(short nPlayer);

        /// <summary>
        /// Keyed by output device index, while GetPlayerSpeakersCount (DispId 154) is keyed by
        /// player. Both return the count as a short.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(153)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetOutputSpeakersCount(short nIndex);

        /// <summary>
        /// Returns the count alone as a short, with no separate status, for the speakers a single
        /// player uses.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(154)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetPlayerSpeakersCount(short nPlayer);

        /// <summary>
        /// Hidden member. nSpeaker is an enumSpeakers value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(155)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetPlayerSpeaker(short nPlayer, enumSpeakers nSpeaker);

        /// <summary>
        /// Hidden (flag 64). StreamOutputSpeakerSwap (DispId 305) takes the same two short player
        /// indexes under its own id. This declaration does not reject passing the same index twice.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(156)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SwapPlayersSpeakers(short nFirstPlayer, short nSecondPlayer);

        /// <summary>
        /// DispId 157, just before this id, belongs to the EnableSpeakers property, so the method
        /// ids skip it. bFast is passed as an enumBoolean integer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(158)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LoadSoundInMono(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strFilename, enumBoolean bFast);

        /// <summary>
        /// Returns enumSpeakersConfig for a device index. SetOutputSpeakersConfig (DispId 160)
        /// writes the same enum, so a value read here can be written back unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(159)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumSpeakersConfig GetOutputSpeakersConfig(short nIndex);

        /// <summary>
        /// nNewConfig goes as the enum's integer, and the outcome is only in the returned
        /// enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(160)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetOutputSpeakersConfig(short nIndex, enumSpeakersConfig nNewConfig);

        /// <summary>
        /// Takes only the device index and carries no configuration of its own.
        /// SetOutputSpeakersConfig is the member that supplies one.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(161)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes ForceSpeakersAssignment(short nIndex);

        /// <summary>
        /// Hidden (flag 64). StreamOutputSpeakersRearAndCenterSwap (DispId 350) has the same
        /// one-short shape under its own id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(162)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SwapSpeakersRearAndCenter(short nPlayer);

        /// <summary>
        /// Has the same one-short shape as PlayListCreate (DispId 12) and PlayListCreateAutomation
        /// (DispId 310). The id alone chooses which kind of playlist creation runs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(163)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListCreateSpeed(short nPlayer);

        /// <summary>
        /// The recorder window handle is an OLE_HANDLE passed as int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(164)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlaySoundFromRecorder(short nPlayer, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndRecorderCtrl, enumBoolean bMono);

        /// <summary>
        /// Takes no arguments and returns a BSTR. GetEngineVersion (DispId 166) has the same shape,
        /// so the two strings are told apart only by id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(165)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetControlVersion();

        /// <summary>
        /// Separate from GetControlVersion. CheckVersion (DispId 118) is the hidden member that
        /// returns a short instead of a string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(166)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetEngineVersion();

        /// <summary>
        /// The maximum is a short, the same type as the nTotalPlayers argument of InitDJSystem,
        /// InitDJSystemEx and ResetControl, so it can be passed to them directly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(167)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetMaxAvailablePlayers();

        /// <summary>
        /// Positions are given as int milliseconds, with the same limit of 2147483647.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(168)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes RequestSoundExportToWav(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, int nStartPosInMs, int nFinalPosInMs);

        /// <summary>
        /// The buffer is a VARIANT, with a separate length that the caller must keep consistent.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(169)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CopyExportedWavToMemory(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object pBuffer, int nBufferLength);

        /// <summary>
        /// Takes the same recorder window handle as PlaySoundFromRecorder (DispId 164) but no
        /// enumBoolean. The handle is an OLE_HANDLE carried as an int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(170)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes StopSoundFromRecorder(short nPlayer, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndRecorderCtrl);

        /// <summary>
        /// Names its source by the recorder control's window handle instead of a path.
        /// LoadSoundFromEditingSession (DispId 230) does the same with an editor handle.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(171)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LoadSoundFromRecordingSession(short nPlayer, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndRecorderCtrl);

        /// <summary>
        /// nSize is an enumCdCoverSizes value. GetCdCoverPictureFile (DispId 173) takes the same
        /// pair but returns a file path instead of a URL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(172)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetCdCoverPictureURL(short nCdDriveIndex, enumCdCoverSizes nSize);

        /// <summary>
        /// Returns a BSTR for the same drive and size as the URL form. A null BSTR arrives as a
        /// null string, so check for it before using the path.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(173)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetCdCoverPictureFile(short nCdDriveIndex, enumCdCoverSizes nSize);

        /// <summary>
        /// Takes nothing and reports only enumErrorCodes. CddbGetServerName (DispId 175) reads
        /// server names by a short server index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(174)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CddbRequestServersList();

        /// <summary>
        /// nServerIndex is a short. CddbRequestAlbumInfo (DispId 176) takes the same kind of index
        /// as its second argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(175)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CddbGetServerName(short nServerIndex);

        /// <summary>
        /// Takes a drive index and a server index, both shorts, and returns enumErrorCodes.
        /// CddbGetAlbumInfo and CddbGetTrackTitle read album data for the same drive index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(176)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CddbRequestAlbumInfo(short nCdDriveIndex, short nServerIndex);

        /// <summary>
        /// nInfo is an enumCddbAlbumInfo value that picks the field. Each field takes one dispatch
        /// call and returns a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(177)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CddbGetAlbumInfo(short nCdDriveIndex, enumCddbAlbumInfo nInfo);

        /// <summary>
        /// Keyed by CD drive index and short track number, the same pair that GetCdTrackPathname
        /// and GetCdTrackDurationMs take.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(178)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CddbGetTrackTitle(short nCdDriveIndex, short nTrack);

        /// <summary>
        /// Credentials are passed as plain BSTRs, and the call returns void.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(179)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        void CddbSetProxyDetails([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strHost, int nPort, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strUsername, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPassword);

        /// <summary>
        /// Reads back, as a float, the value that SetTempoPerc (DispId 73) writes. No error code
        /// comes with it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(180)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        float GetTempoPerc(short nPlayer);

        /// <summary>
        /// The float getter for SetRatePerc. Tempo and rate share the same (short) to float shape,
        /// so binding one to the other's id would swap the values with no error.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(181)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        float GetRatePerc(short nPlayer);

        /// <summary>
        /// Returns the pitch as a short. A pitch with a fractional part cannot be expressed through
        /// this return type. GetPitchFloat (DispId 283) is the float reading.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(182)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short GetPitch(short nPlayer);

        /// <summary>
        /// Switches a per-player feature with an enumBoolean. MPXSetVocalAttenuation (DispId 184)
        /// sets the short amount for the same player.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(183)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes MPXEnable(short nPlayer, enumBoolean bEnable);

        /// <summary>
        /// nAttenuation is a short with no declared unit or range, and it is passed as given.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(184)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes MPXSetVocalAttenuation(short nPlayer, short nAttenuation);

        /// <summary>
        /// Hidden member. tableValues is a ref short, so only one element is marshalled by
        /// reference. The control may write nTableLength values starting at that address, so the
        /// caller should pass the first element of a pinned array that holds at least nTableLength
        /// shorts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(185)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes GetSpectrumTable(short nPlayer, ref short tableValues, short nTableLength);

        /// <summary>
        /// The millisecond form returns an int, so a track length up to 2147483647 fits. For
        /// example, 3 minutes 20 seconds is 200000.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(186)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetCdTrackDurationMs(short nCdDriveIndex, short nTrack);

        /// <summary>
        /// This returns void, so a failed request is not reported here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(187)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        void CdRequestAlbumInfo([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strArtist, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strAlbum, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strAmazonDeveloperCode);

        /// <summary>
        /// Void and global, taking only an enumBoolean. Nothing comes back to confirm the switch.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(188)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        void EnableCdTracksPrebuff(enumBoolean bEnable);

        /// <summary>
        /// Returns a BSTR for the device at a short index. It sits beside the description from
        /// GetOutputDeviceDesc (DispId 41) and the driver type from GetOutputDeviceDriverType
        /// (DispId 320).
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(189)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetOutputDeviceUniqueID(short nIndex);

        /// <summary>
        /// Switches the direction feature per player. SoundDirectionSet and SoundDirectionGet carry
        /// the enumSoundDirections value separately.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(190)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SoundDirectionEnable(short nPlayer, enumBoolean bEnable);

        /// <summary>
        /// Returns enumSoundDirections with no error code. An integer outside the enum's members
        /// still converts to the enum type without error.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(191)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumSoundDirections SoundDirectionGet(short nPlayer);

        /// <summary>
        /// The direction goes as the enum's integer, and the result comes back as enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(192)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SoundDirectionSet(short nPlayer, enumSoundDirections nDirection);

        /// <summary>
        /// Enables the per-player pre-amplifier. Levels are set separately with
        /// PreAmplifierSetValue and, per speaker, with PreAmplifierSetSpeakerValue.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(193)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PreAmplifierEnable(short nPlayer, enumBoolean bEnable);

        /// <summary>
        /// fValue is written by reference in the requested scale.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(194)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PreAmplifierGetValue(short nPlayer, ref float fValue, enumVolumeScales nScaleType);

        /// <summary>
        /// PreAmplifierGetValue reads the level back in whatever scale it is asked for, so
        /// comparing a read value with the one set here needs the same nScaleType.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(195)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PreAmplifierSetValue(short nPlayer, float fValue, enumVolumeScales nScaleType);

        /// <summary>
        /// DispIds 196 and 197, before this id, are the EnableAutoEqualiz and EnableMixingFeatures
        /// properties. Bands are identified by float frequency rather than by index, and
        /// EqualizerBandSetGain, EqualizerBandGetParams and EqualizerBandRemove look a band up by
        /// that frequency.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(198)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes EqualizerBandAdd(short nPlayer, float fFrequency, float fBandwidthHz, float fGain);

        /// <summary>
        /// fFrequency is passed exactly as given to pick the band. For example, 1000.1 and 1000 are
        /// different floats.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(199)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes EqualizerBandSetGain(short nPlayer, float fFrequency, float fGain);

        /// <summary>
        /// Picks a preset by enumEqualizerPresets. EqualizerLoadFromFile (DispId 204) loads bands
        /// from a path instead.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(200)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes EqualizerLoadPresets(short nPlayer, enumEqualizerPresets nPreset);

        /// <summary>
        /// Returns the count as a short. EqualizerBandGetFrequency (DispId 277) takes an int index,
        /// so counts and indexes use different widths.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(201)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short EqualizerBandGetCount(short nPlayer);

        /// <summary>
        /// fFrequency picks out the band, and the band width and gain come back through ref floats.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(202)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes EqualizerBandGetParams(short nPlayer, float fFrequency, ref float fBandWidth, ref float fGain);

        /// <summary>
        /// Takes only the player index and returns enumErrorCodes. Single bands added by frequency
        /// are removed one at a time with EqualizerBandRemove.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(203)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes EqualizerReset(short nPlayer);

        /// <summary>
        /// The path is a BSTR. EqualizerSaveToFile (DispId 205) has the same shape, so the same
        /// path can be given to both.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(204)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes EqualizerLoadFromFile(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

        /// <summary>
        /// The outcome, including a failed write, comes back only as the returned enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(205)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes EqualizerSaveToFile(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

        /// <summary>
        /// Returns the format description as BSTR text rather than as structured values.
        /// GetWavChunkNumericInfo (DispId 323) returns numeric fields as ints.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(206)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetWavTagFormatString(short nPlayer);

        /// <summary>
        /// The float form of progress. For a percentage such as 37.5, the short getter
        /// GetCurrentPercentage cannot return the .5.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(207)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        float GetCurrentPercentageFloat(short nPlayer);

        /// <summary>
        /// Takes a BSTR path instead of a player index. The duration is an int with no error code.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(208)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetSoundFileDuration([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

        /// <summary>
        /// The formatted twin of GetSoundFileDuration for the same BSTR path. A null path goes
        /// across as a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(209)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetFormattedSoundFileDuration([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

        /// <summary>
        /// The visible counterpart of the hidden SetMixerMasterVolume (DispId 11). nIndex is a
        /// mixer index, and MixerGetCount (DispId 214) returns how many mixers there are.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(210)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes MixerSetMasterVolume(short nIndex, short nValue);

        /// <summary>
        /// Returns the level as a short with no error code. The hidden GetMixerMasterVolume (DispId
        /// 20) has the same shape.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(211)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short MixerGetMasterVolume(short nIndex);

        /// <summary>
        /// The short range is not declared. MixerGetWaveVolume (DispId 213) reads the level back as
        /// a short.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(212)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes MixerSetWaveVolume(short nIndex, short nValue);

        /// <summary>
        /// The hidden GetMixerWaveVolume (DispId 22) has this same shape. Each getter stays on its
        /// own id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(213)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short MixerGetWaveVolume(short nIndex);

        /// <summary>
        /// Returns the number of mixers as a short. That count applies to the nIndex taken by
        /// MixerGetDesc and the other Mixer calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(214)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short MixerGetCount();

        /// <summary>
        /// Returns a BSTR description per mixer index. It is the visible counterpart of the hidden
        /// GetMixerDesc (DispId 62).
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(215)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string MixerGetDesc(short nIndex);

        /// <summary>
        /// Mute goes in as an enumBoolean, while MixerGetMasterMute returns a .NET bool. Setter and
        /// getter use different types for the same flag.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(216)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes MixerSetMasterMute(short nIndex, enumBoolean bMute);

        /// <summary>
        /// This returns a bool read from a VARIANT_BOOL, with no separate error code.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(217)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        bool MixerGetMasterMute(short nIndex);

        /// <summary>
        /// Uses the same pairing as the master mute, enumBoolean in and bool out, for the wave line
        /// of the same mixer index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(218)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes MixerSetWaveMute(short nIndex, enumBoolean bMute);

        /// <summary>
        /// Returns only a bool, with no separate status for this query.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(219)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        bool MixerGetWaveMute(short nIndex);

        /// <summary>
        /// The microphone level takes a short like the master and wave levels.
        /// MixerGetMicrophoneVolume (DispId 221) reads it back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(220)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes MixerSetMicrophoneVolume(short nIndex, short nValue);

        /// <summary>
        /// Returns a short with no error code, like the master and wave getters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(221)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short MixerGetMicrophoneVolume(short nIndex);

        /// <summary>
        /// Takes an enumBoolean. MixerGetMicrophoneMute (DispId 223) returns the flag as a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(222)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes MixerSetMicrophoneMute(short nIndex, enumBoolean bMute);

        /// <summary>
        /// DispId 224, after this id, is the GraphicBarsManager property in the other partial
        /// declaration, so the method ids skip from 223 to 225.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(223)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        bool MixerGetMicrophoneMute(short nIndex);

        /// <summary>
        /// Finds the band by float frequency, like EqualizerBandSetGain. The only feedback is the
        /// returned enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(225)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes EqualizerBandRemove(short nPlayer, float fFrequency);

        /// <summary>
        /// DispId 226 before this id is the VideoPlayer property, and 228 and 229 after it are
        /// CustomDSP and VST, so the method ids jump around them. The bit depth is an int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(227)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetBitsPerSample(short nPlayer);

        /// <summary>
        /// The editor control's window handle is an OLE_HANDLE carried as an int, like the recorder
        /// handles taken by the recorder calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(230)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LoadSoundFromEditingSession(short nPlayer, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndEditorCtrl);

        /// <summary>
        /// All three parameters are filled by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(231)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes BeatsDetectGetParams(short nPlayer, ref float fBandWidth, ref float fCenterFreq, ref float fBeatReleaseTime);

        /// <summary>
        /// Takes by value the three floats that BeatsDetectGetParams writes by reference, in the
        /// same order. A read, change and write keeps the other two values unchanged.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(232)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes BeatsDetectSetParams(short nPlayer, float fBandWidth, float fCenterFreq, float fBeatReleaseTime);

        /// <summary>
        /// An enumBoolean switch per player, separate from BeatsDetectRequest (DispId 234), which
        /// takes no switch.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(233)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes BeatsDetectEnableRT(short nPlayer, enumBoolean bEnable);

        /// <summary>
        /// Reports only acceptance, through enumErrorCodes. The beat count and positions are read
        /// with BeatsDetectGetBeatsCount and BeatsDetectGetBeatPos.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(234)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes BeatsDetectRequest(short nPlayer);

        /// <summary>
        /// Takes two int positions. This declaration does not prevent a start that lies past the
        /// end.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(235)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes BeatsDetectSetRange(short nPlayer, int nStartPosition, int nEndPosition);

        /// <summary>
        /// Returns the count as an int, the same width as the nBeatIndex that BeatsDetectGetBeatPos
        /// takes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(236)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int BeatsDetectGetBeatsCount(short nPlayer);

        /// <summary>
        /// nBeatIndex is an int. The count comes from BeatsDetectGetBeatsCount.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(237)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int BeatsDetectGetBeatPos(short nPlayer, int nBeatIndex);

        /// <summary>
        /// Takes the same arguments as PlayListLoad (DispId 13) under its own id. nMode goes as an
        /// enumPlayListModes integer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(238)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListLoadSync(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, enumPlayListModes nMode);

        /// <summary>
        /// This is PlayListAddItem with an extra enumPlayListItemType. PlayListAddItemWithTag
        /// (DispId 333) adds a BSTR tag instead.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(239)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListAddItemEx(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, short nIndex, enumPlayListItemType nType);

        /// <summary>
        /// Hidden (flag 64). It is the getter matching SetPlayerSpeaker (DispId 155).
        /// StreamOutputSpeakerGet (DispId 303) has the same shape.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(240)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumSpeakers GetPlayerSpeaker(short nPlayer);

        /// <summary>
        /// fValue is returned by reference in nScaleType units.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(241)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PreAmplifierGetSpeakerValue(short nPlayer, enumSpeakers nSpeaker, ref float fValue, enumVolumeScales nScaleType);

        /// <summary>
        /// The per-speaker form of PreAmplifierSetValue. nSpeaker picks the channel, and nScaleType
        /// says how fValue is read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(242)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PreAmplifierSetSpeakerValue(short nPlayer, enumSpeakers nSpeaker, float fValue, enumVolumeScales nScaleType);

        /// <summary>
        /// Reads back the path of the player's sound as a BSTR and returns no status alongside it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(243)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetLoadedSoundFile(short nPlayer);

        /// <summary>
        /// This takes an int trigger id, unlike AddTrigger, which takes a short.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(244)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes TriggersAdd(short nPlayer, int nTriggerID, int nTriggerPos);

        /// <summary>
        /// Places a trigger by float percentage instead of by position. TriggersGetPosPerc (DispId
        /// 249) and TriggersSetPosPerc (DispId 251) use the same float form for the same int id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(245)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes TriggersAddPerc(short nPlayer, int nTriggerID, float fTriggerPosPerc);

        /// <summary>
        /// Takes an int trigger id, so it reaches ids that the short-id RemoveTrigger cannot, such
        /// as 70000.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(246)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes TriggersRemove(short nPlayer, int nTriggerID);

        /// <summary>
        /// Returns an int count of the player's triggers. The other trigger calls address triggers
        /// by id rather than by position in a list.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(247)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int TriggersGetCount(short nPlayer);

        /// <summary>
        /// Returns the position as an int with no error code, so an unknown id is not separated
        /// from a real position.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(248)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int TriggersGetPos(short nPlayer, int nTriggerID);

        /// <summary>
        /// Returns a float percentage for the same id. Between this and TriggersGetPos, one trigger
        /// can be read in two units.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(249)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        float TriggersGetPosPerc(short nPlayer, int nTriggerID);

        /// <summary>
        /// Moves an existing id to an int position. TriggersAdd is the call that introduces a new
        /// id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(250)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes TriggersSetPos(short nPlayer, int nTriggerID, int nTriggerPos);

        /// <summary>
        /// The percentage form of TriggersSetPos, taking a float.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(251)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes TriggersSetPosPerc(short nPlayer, int nTriggerID, float fTriggerPosPerc);

        /// <summary>
        /// Switches one trigger by id with an enumBoolean. TriggersIsEnabled returns the state as a
        /// bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(252)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes TriggersEnable(short nPlayer, int nTriggerID, enumBoolean bEnable);

        /// <summary>
        /// Returns a bool with no status, for the same int id that TriggersEnable takes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(253)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        bool TriggersIsEnabled(short nPlayer, int nTriggerID);

        /// <summary>
        /// Cue points are keyed by a BSTR name rather than a number. The other CuePoints calls
        /// address a cue point by that same string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(254)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CuePointsAdd(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strCuePointName, int nCuePointPos);

        /// <summary>
        /// Addresses the cue point by name. A null name goes over as a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(255)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CuePointsRemove(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strCuePointName);

        /// <summary>
        /// Returns an int count. CuePointsGetName (DispId 308) maps an int index to the name the
        /// other calls need.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(256)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int CuePointsGetCount(short nPlayer);

        /// <summary>
        /// Returns the named cue point's int position with no status.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(257)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int CuePointsGetPos(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strCuePointName);

        /// <summary>
        /// Moves the named cue point to an int position and reports through enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(258)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CuePointsSetPos(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strCuePointName, int nCuePointPos);

        /// <summary>
        /// Takes an enumBoolean and a name. CuePointsIsEnabled returns a bool for the same name.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(259)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CuePointsEnable(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strCuePointName, enumBoolean bEnable);

        /// <summary>
        /// Returns only a bool, with the name passed as a BSTR key.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(260)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        bool CuePointsIsEnabled(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strCuePointName);

        /// <summary>
        /// The path is a BSTR. CuePointsSaveToFile (DispId 262) has the same shape.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(261)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CuePointsLoadFromFile(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

        /// <summary>
        /// DispId 263, after this id, is the DelayedPlayback property, which is why LrcLoad takes
        /// 264.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(262)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CuePointsSaveToFile(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

        /// <summary>
        /// Loads from a BSTR path for one player. LrcIdTagGet and the LrcTimeTags calls take the
        /// same player index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(264)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LrcLoad(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname);

        /// <summary>
        /// nTagType is an enumLrcFileIdTags value. Each tag takes a separate call that returns a
        /// BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(265)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string LrcIdTagGet(short nPlayer, enumLrcFileIdTags nTagType);

        /// <summary>
        /// Returns an int count for LrcTimeTagsSimpleGetAt, which takes an int nIndex.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(266)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int LrcTimeTagsSimpleGetCount(short nPlayer);

        /// <summary>
        /// nPosition is filled by reference for the line at nIndex, and the text is returned as a
        /// BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(267)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string LrcTimeTagsSimpleGetAt(short nPlayer, int nIndex, ref int nPosition);

        /// <summary>
        /// The count for the enhanced tags read by LrcTimeTagsEnhGetAt. The simple and enhanced
        /// lists have separate counts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(268)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int LrcTimeTagsEnhGetCount(short nPlayer);

        /// <summary>
        /// Both nPosition and nDuration are written by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(269)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string LrcTimeTagsEnhGetAt(short nPlayer, int nIndex, ref int nPosition, ref int nDuration);

        /// <summary>
        /// Returns a global bool with no player index. It reads back what LrcNotifEnableSet (DispId
        /// 271) sets.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(270)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        bool LrcNotifEnableGet();

        /// <summary>
        /// The setter takes an enumBoolean, while the getter returns a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(271)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LrcNotifEnableSet(enumBoolean bEnable);

        /// <summary>
        /// This returns void. Both values come back only through the ref ints, so initialise them
        /// first.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(272)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        void LrcNotifTimingsGet(ref int nAdvanceTimeFullLine, ref int nRealTimeCompensation);

        /// <summary>
        /// A void setter for the two ints that LrcNotifTimingsGet (DispId 272) reads, in the same
        /// order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(273)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        void LrcNotifTimingsSet(int nAdvanceTimeFullLine, int nRealTimeCompensation);

        /// <summary>
        /// Returns the type as a plain short, not an enum, with no player index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(274)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short BpmDetectionTypeGet();

        /// <summary>
        /// nType is an unconstrained short. Only the returned enumErrorCodes tells whether it was
        /// accepted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(275)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes BpmDetectionTypeSet(short nType);

        /// <summary>
        /// Sets width and gain together for the band at fFrequency. It is the by-value counterpart
        /// of EqualizerBandGetParams (DispId 202).
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(276)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes EqualizerBandSetParams(short nPlayer, float fFrequency, float fBandWidth, float fGain);

        /// <summary>
        /// Maps an int index to a band's float frequency, which is the key the other EqualizerBand
        /// calls take.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(277)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        float EqualizerBandGetFrequency(short nPlayer, int nIndex);

        /// <summary>
        /// Encoding, byte order, frequency and channel count all come from the caller's arguments.
        /// A value that does not match the data is not detected by this signature.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(278)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LoadSoundFromRawFile(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, enumRAWEncodeModes nEncodeMode, enumBoolean bIsBigEndian, int nFrequency, int nChannels);

        /// <summary>
        /// The memory form of LoadSoundFromRawFile. The buffer goes as a VARIANT with a separate
        /// int length, followed by the same four format arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(279)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LoadSoundFromRawMemory(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object pBuffer, int nBufferLen, enumRAWEncodeModes nEncodeMode, enumBoolean bIsBigEndian, int nFrequency, int nChannels);

        /// <summary>
        /// Returns an int time per player. GetPlaybackTimeString (DispId 281) returns the same kind
        /// of value as formatted text.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(280)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetPlaybackTime(short nPlayer);

        /// <summary>
        /// bShowHour and bShowMs are enumBoolean integers, as with GetCurrentPosString (DispId 25).
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(281)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetPlaybackTimeString(short nPlayer, enumBoolean bShowHour, enumBoolean bShowMs);

        /// <summary>
        /// The float form of pitch. A value such as 1.5 fits here but cannot be expressed in the
        /// short that SetPitch takes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(282)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetPitchFloat(short nPlayer, float fPitch);

        /// <summary>
        /// The float read-back for SetPitchFloat, with no error code.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(283)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        float GetPitchFloat(short nPlayer);

        /// <summary>
        /// Positions are returned through the two ref ints. Check the enumErrorCodes result first.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(284)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes DetectSoundSilence(short nPlayer, int nThresholdInitial, int nThresholdFinal, ref int nInitialPosition, ref int nFinalPosition);

        /// <summary>
        /// A per-player enumBoolean switch. HwMixingIsSupported (DispId 286) is the bool query for
        /// the same player.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(285)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes HwMixingEnable(short nPlayer, enumBoolean bEnable);

        /// <summary>
        /// Returns a bool answer per player, with no status.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(286)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        bool HwMixingIsSupported(short nPlayer);

        /// <summary>
        /// Void and global. The agent BSTR is separate from the URL arguments of LoadInternetStream
        /// and the casting calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(287)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        void SetNetAgent([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strNetAgent);

        /// <summary>
        /// This returns an int casting id, not an error code. That id is what CastingStart,
        /// CastingStop and the other Casting calls take. The password and every other string go as
        /// BSTRs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(288)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int CastingCreateFromStreamMixer(short nStreamMixerID, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strServer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPassword, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strIcecastMountName, enumEncodingFormats nEncodeFormat, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strName, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strURL, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strGenre, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strHeaders, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strIcecastDescription, enumCastEncodeModes nEncodeMode, float fEncodeValue, int nResampleFrequency, short nChannels);

        /// <summary>
        /// This has the same shape as CastingCreateFromStreamMixer but is keyed by a player index,
        /// and it also returns the int casting id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(289)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int CastingCreateFromPlayer(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strServer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPassword, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strIcecastMountName, enumEncodingFormats nEncodeFormat, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strName, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strURL, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strGenre, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strHeaders, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strIcecastDescription, enumCastEncodeModes nEncodeMode, float fEncodeValue, int nResampleFrequency, short nChannels);

        /// <summary>
        /// Takes the int id returned by a CastingCreate call or a CastingWma open call. Any int,
        /// including zero, is passed on as is.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(290)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CastingStart(int nCastingUniqueId);

        /// <summary>
        /// Takes the same int id as CastingStart. CastingIsActive (DispId 345) returns a bool for
        /// that id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(291)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CastingStop(int nCastingUniqueId);

        /// <summary>
        /// Title and URL go as two BSTRs for one casting id. CastingWmaSetTag (DispId 343) sets
        /// named tags instead.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(292)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CastingSetTitle(int nCastingUniqueId, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strTitle, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strURL);

        /// <summary>
        /// Returns the statistics as a BSTR of XML text, which the caller parses.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(293)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CastingGetXmlStatistics(int nCastingUniqueId);

        /// <summary>
        /// This returns an int stream mixer id, but the calls that take a mixer id declare it as
        /// short, so ids above 32767 cannot be passed back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(294)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int StreamMixerCreate(short nOutput, int nFrequency, short nChannels);

        /// <summary>
        /// Adds a player to a mixer by short id. StreamMixerPlayerRemove takes the same pair.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(295)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes StreamMixerPlayerAdd(short nStreamMixerID, short nPlayer);

        /// <summary>
        /// Takes the same (short, short) pair as StreamMixerPlayerAdd: mixer first, player second.
        /// Swapping them still compiles, with no error.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(296)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes StreamMixerPlayerRemove(short nStreamMixerID, short nPlayer);

        /// <summary>
        /// Returns a float in nScaleType units with no error code, unlike StreamBalanceGet, which
        /// returns its float through a ref parameter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(297)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        float StreamVolumeGet(short nPlayer, enumVolumeScales nScaleType);

        /// <summary>
        /// The same float means different levels under different scales, so the setter and getter
        /// have to agree on nScaleType.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(298)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes StreamVolumeSet(short nPlayer, float fValue, enumVolumeScales nScaleType);

        /// <summary>
        /// fValue is written through the ref parameter, and the enumErrorCodes result says whether
        /// it was.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(299)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes StreamBalanceGet(short nPlayer, ref float fValue);

        /// <summary>
        /// The float range is not declared, and values go to the control as given.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(300)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes StreamBalanceSet(short nPlayer, float fValue);

        /// <summary>
        /// Returns a short device index with no error code, in the numbering that
        /// GetOutputDevicesCount counts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(301)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short StreamOutputDeviceGet(short nPlayer);

        /// <summary>
        /// Has the same shape as the hidden SetPlayerOutputDevice under its own id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(302)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes StreamOutputDeviceSet(short nPlayer, short nIndex);

        /// <summary>
        /// Returns enumSpeakers directly, with no error code.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(303)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumSpeakers StreamOutputSpeakerGet(short nPlayer);

        /// <summary>
        /// Has the same shape as the hidden SetPlayerSpeaker (DispId 155).
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(304)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes StreamOutputSpeakerSet(short nPlayer, enumSpeakers nSpeaker);

        /// <summary>
        /// Takes two short player indexes, like the hidden SwapPlayersSpeakers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(305)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes StreamOutputSpeakerSwap(short nFirstPlayer, short nSecondPlayer);

        /// <summary>
        /// The rate is an int, so 48000 is passed directly. GetSampleRate (DispId 307) reads it
        /// back as an int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(306)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SetSampleRate(short nPlayer, int nSampleRate);

        /// <summary>
        /// Returns an int, with no status.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(307)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetSampleRate(short nPlayer);

        /// <summary>
        /// Maps an int index to the BSTR name that addresses the cue point in the name-keyed calls.
        /// DispId 309, after it, is the VolumeAutomation property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(308)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CuePointsGetName(short nPlayer, int nIndex);

        /// <summary>
        /// Creates with the one-short shape shared by PlayListCreate. PlayListSaveAutomation writes
        /// with a position unit and a volume scale.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(310)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListCreateAutomation(short nPlayer);

        /// <summary>
        /// nPositionUnit and nScaleType decide how positions and levels are expressed when the
        /// playlist is written.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(311)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListSaveAutomation(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, enumVolumeAutomationPosUnits nPositionUnit, enumVolumeScales nScaleType);

        /// <summary>
        /// bStopCurrSound is an enumBoolean sent as its integer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(312)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListStop(short nPlayer, enumBoolean bStopCurrSound);

        /// <summary>
        /// Takes three float positions in nPositionUnit units for the item at a short index.
        /// Nothing here enforces an order among start, mix and end.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(313)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListItemVolAutomSetMixPos(short nPlayer, short nIndex, enumVolumeAutomationPosUnits nPositionUnit, float fStartPos, float fMixPos, float fEndPos);

        /// <summary>
        /// Points are named by a BSTR, positioned in nPositionUnit units and levelled in
        /// nVolumeScaleType units. nDesignerUniqueId is passed as an int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(314)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListItemVolAutomPointAdd(short nPlayer, short nIndex, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strVolumePointName, enumVolumeAutomationPosUnits nPositionUnit, float fPosition, enumVolumeScales nVolumeScaleType, float fVolumeLevel, enumVolumeCurves nCurveType, int nDesignerUniqueId);

        /// <summary>
        /// Removes by the same BSTR point name used in PlayListItemVolAutomPointAdd for the same
        /// item index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(315)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListItemVolAutomPointRemove(short nPlayer, short nIndex, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strVolumePointName);

        /// <summary>
        /// Places a cue point on a playlist item, named by a BSTR and positioned by a float in
        /// nPositionUnit units. CuePointsAdd takes an int position instead.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(316)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListItemCuePointAdd(short nPlayer, short nIndex, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strCuePointName, enumVolumeAutomationPosUnits nPositionUnit, float fPosition);

        /// <summary>
        /// Removes by item index and BSTR name. DispId 318, after it, is the ASIO property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(317)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListItemCuePointRemove(short nPlayer, short nIndex, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strCuePointName);

        /// <summary>
        /// Takes an enumDriverTypes value. GetOutputDeviceDriverType (DispId 320) returns the same
        /// enum per output.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(319)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes InitDriversType(enumDriverTypes nDriversType);

        /// <summary>
        /// Returns enumDriverTypes directly, with no separate status.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(320)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumDriverTypes GetOutputDeviceDriverType(short nOutput);

        /// <summary>
        /// Maps an output index to a short stream mixer id, the width that StreamMixerPlayerAdd and
        /// CastingCreateFromStreamMixer take.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(321)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short StreamMixerGetIdFromOutput(short nOutput);

        /// <summary>
        /// nInfoField is an enumWavChunkStringInfo value. Numeric and binary fields have their own
        /// calls and their own enums.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(322)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetWavChunkStringInfo(short nPlayer, enumWavChunkStringInfo nInfoField);

        /// <summary>
        /// Returns an int per enumWavChunkNumericInfo field, with no status.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(323)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetWavChunkNumericInfo(short nPlayer, enumWavChunkNumericInfo nInfoField);

        /// <summary>
        /// The buffer is a VARIANT, with a separate length the caller keeps consistent.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(324)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes GetWavChunkBinaryInfo(short nPlayer, enumWavChunkBinaryInfo nInfoField, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object pBuffer, int nBufferLen);

        /// <summary>
        /// nField is an enumTagFields value, a different enum from the enumTag1Fields taken by
        /// GetMp3Tag1Field.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(325)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetFileTagField(short nPlayer, enumTagFields nField);

        /// <summary>
        /// Takes no arguments, and the outcome comes back in enumErrorCodes.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(326)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CdNavigateToPurchasePage();

        /// <summary>
        /// The chunk id is a BSTR and the answer is a short, unlike the enum-keyed chunk getters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(327)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short IsWavChunkAvailable(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strChunkId);

        /// <summary>
        /// Artist and title go as BSTRs. SoundLyricsGet (DispId 329) returns text for the same
        /// player.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(328)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes SoundLyricsRequest(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strArtist, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strTitle);

        /// <summary>
        /// Returns the lyrics as a BSTR. A null result arrives as a null string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(329)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string SoundLyricsGet(short nPlayer);

        /// <summary>
        /// Has the same (short, VARIANT, int) shape as LoadSoundFromMemory and
        /// LoadSoundFromMemorySync. The id alone picks which load runs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(330)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LoadSoundFastFromMemory(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object pBuffer, int nBufferLen);

        /// <summary>
        /// Frequency is an int, while channels and bits per sample are shorts. For example, 16-bit
        /// stereo at 44100 is 44100*2*2 = 176400 bytes of PCM per second.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(331)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes StreamQueueCreate(short nPlayer, int nFrequency, short nChannels, short nBitsPerSample);

        /// <summary>
        /// Each call pushes one VARIANT buffer with its own int length. A null object goes as an
        /// empty VARIANT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(332)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes StreamQueuePushData(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object pBuffer, int nBufferLength);

        /// <summary>
        /// This is PlayListAddItem with a BSTR tag after the short index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(333)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlayListAddItemWithTag(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPathname, short nIndex, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strTag);

        /// <summary>
        /// This returns the window handle as a 32-bit int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(334)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetHwnd();

        /// <summary>
        /// All four floats have to be supplied on every call whatever nFilterType is, so any that
        /// the control does not use still need a value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(335)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes FilterApply(short nPlayer, enumFilterNames nFilterName, enumFilterTypes nFilterType, float fFrequency1, float fFrequency2, float fGain, float fTransitionTime);

        /// <summary>
        /// Takes only the player index. FilterApply sets filters one call at a time.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(336)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes FilterReset(short nPlayer);

        /// <summary>
        /// Counts bit rates for a frequency and channel pair. WmaBitrateGet takes the same pair
        /// plus a short index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(337)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        short WmaBitrateCount(int nFrequency, short nChannels);

        /// <summary>
        /// Returns an int bit rate for the index, the same type as the nBitrate argument of the
        /// CastingWma open calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(338)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int WmaBitrateGet(int nFrequency, short nChannels, short nIndexBitrate);

        /// <summary>
        /// This returns an int casting id for use with the other Casting calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(339)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int CastingWmaPubPointOpenForStreamMixer(short nStreamMixerID, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strUrlPublishingPoint, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strUsername, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPassword, int nBitrate);

        /// <summary>
        /// The player form of the publishing-point open, returning the int casting id. Credentials
        /// go as BSTRs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(340)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int CastingWmaPubPointOpenForPlayer(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strUrlPublishingPoint, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strUsername, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPassword, int nBitrate);

        /// <summary>
        /// strOutputPort is a BSTR here, while CastingWmaGetInfo returns nOutputPort as an int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(341)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int CastingWmaNetworkOpenForStreamMixer(short nStreamMixerID, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strOutputPort, int nMaxClients, int nBitrate);

        /// <summary>
        /// The player form of the network open. nMaxClients and nBitrate are ints, and the result
        /// is the casting id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(342)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int CastingWmaNetworkOpenForPlayer(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strOutputPort, int nMaxClients, int nBitrate);

        /// <summary>
        /// Tag name and text go as BSTRs for one casting id, and each tag takes a separate call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(343)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CastingWmaSetTag(int nCastingUniqueId, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strTagName, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strTagText);

        /// <summary>
        /// Both counters are written by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(344)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes CastingWmaGetInfo(int nCastingUniqueId, ref int nConnectedClients, ref int nOutputPort);

        /// <summary>
        /// Returns a bool for the id, with no status.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(345)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        bool CastingIsActive(int nCastingUniqueId);

        /// <summary>
        /// Returns an int count. CastingWmaConnectedIPGetDesc takes an int index over the same
        /// clients.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(346)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int CastingWmaConnectedIPGetCount(int nCastingUniqueId);

        /// <summary>
        /// Returns a BSTR description per connected client index. DispId 348, after it, is the
        /// VideoMixer property.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(347)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string CastingWmaConnectedIPGetDesc(int nCastingUniqueId, int nIndexIP);

        /// <summary>
        /// The three float percentages are always passed alongside the enumBoolean, so disabling
        /// still needs values for them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(349)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes NormalizationEnable(short nPlayer, enumBoolean bEnable, float fTargetLevelPerc, float fBelowLevelPerc, float fAboveLevelPerc);

        /// <summary>
        /// Has the same one-short shape as the hidden SwapSpeakersRearAndCenter (DispId 162).
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(350)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes StreamOutputSpeakersRearAndCenterSwap(short nPlayer);

        /// <summary>
        /// Void and global: it takes one BSTR extension per call and returns no status.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(351)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        void AudioExtensionAdd([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strExtension);

        /// <summary>
        /// This is PlaySoundFromRecorder with two extra shorts for the input device and the input
        /// channel.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(352)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlaySoundFromRecorderEx(short nPlayer, [System.Runtime.InteropServices.ComAliasName("stdole.OLE_HANDLE")] int hWndRecorderCtrl, enumBoolean bMono, short nInputDevice, short nInputChannel);

        /// <summary>
        /// The third member with the (short, VARIANT, int) shape, after LoadSoundFromMemory and
        /// LoadSoundFastFromMemory.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(353)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes LoadSoundFromMemorySync(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] object pBuffer, int nBufferLen);

        /// <summary>
        /// Returns an int duration. GetFormattedSoundOriginalDuration (DispId 355) is its formatted
        /// counterpart.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(354)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        int GetSoundOriginalDuration(short nPlayer);

        /// <summary>
        /// The BSTR formatted form of GetSoundOriginalDuration.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(355)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetFormattedSoundOriginalDuration(short nPlayer);

        /// <summary>
        /// Hidden member that returns a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(356)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((System.Runtime.InteropServices.TypeLibFuncFlags)(64)))]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        bool EnableFloatingPointQuality(enumBoolean bEnable);

        /// <summary>
        /// Takes only the player index. It sits with PlaySoundLoop and PlaySoundRangeLoop, which
        /// start looping.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(357)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        enumErrorCodes PlaySoundDisableLoop(short nPlayer);

        /// <summary>
        /// Returns a BSTR per player and, like the other string getters, carries no status.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(358)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetWmaCodecString(short nPlayer);

        /// <summary>
        /// DispId -552 is the standard DISPID_ABOUTBOX, so this calls the control's about dialog.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        [System.Runtime.CompilerServices.MethodImplAttribute((System.Runtime.CompilerServices.MethodImplOptions.InternalCall | System.Runtime.CompilerServices.MethodImplOptions.PreserveSig))]
        void AboutBox();
    }
}
#pragma warning restore 1591

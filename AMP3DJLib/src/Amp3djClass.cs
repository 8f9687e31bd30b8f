/*
 * Declares the engine control's methods as extern members that the runtime forwards to the COM
 * object created for the class Guid. Calls are keyed by a short player index, a short device,
 * mixer or CD drive index, a name string or an int casting id. Results come back directly as
 * enumErrorCodes values, other enums, counts, positions, strings or flags. Strings cross as BSTRs,
 * buffers as VARIANTs, colors as OLE_COLOR values, window handles as 32-bit ints, and extra
 * outputs through ref parameters. The wrapper keeps no state of its own, so every rule about call
 * order or valid ranges is left to the engine and reported only through what each call returns.
 */
namespace AMP3DJLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Runtime-callable wrapper for the engine's COM control. Constructing it with new makes the
    /// runtime create the COM object whose class id is this Guid. Changing the Guid, or the
    /// interface list after the class name, breaks that creation and the casts to those interfaces.
    /// </summary>
    [GuidAttribute("6F714D46-E4EF-11D4-93EF-00D0D7032099")]
    [ComSourceInterfacesAttribute("AMP3DJLib._DAmp3djEvents\0\0")]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [TypeLibTypeAttribute(((short)(0x0026)))]
    [ComImportAttribute()]
    public partial class Amp3djClass : _DAmp3dj, Amp3dj, _DAmp3djEvents_Event
    {
        
        /// <summary>
        /// PreserveSig applies to every member here, so no call throws on an engine error. Result
        /// codes, counts and flags come back as plain return values, and the caller must check
        /// them. The DispId is the dispatch number used for late-bound calls, so renumbering breaks
        /// them even when names stay the same.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(5)]
        public virtual extern short InitDJSystem(short nTotalPlayers, [ComAliasName("stdole.OLE_HANDLE")] int hWndParent, short nOutput0, short nOutput1, short nOutput2, short nOutput3);
        
        /// <summary>
        /// Returns the raw IUnknown of the control as an object. The caller receives a runtime
        /// wrapper for it, not an Amp3djClass.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(((short)(0x0040)))]
        [return: MarshalAs(UnmanagedType.IUnknown)]
        [DispId(6)]
        public virtual extern object GetControlPtr();
        
        /// <summary>
        /// strFilename is marshalled to a BSTR for the call. nPlayer is a 16-bit short, so an int
        /// index needs an explicit cast first, and the same holds for every nPlayer parameter
        /// below.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(7)]
        public virtual extern enumErrorCodes LoadSound(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strFilename);
        
        /// <summary>
        /// Failure is reported through the returned enumErrorCodes value, not an exception, so an
        /// ignored result hides the failure.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(8)]
        public virtual extern enumErrorCodes PlaySound(short nPlayer);
        
        /// <summary>
        /// TypeLibFunc 0x0040 is TypeLibFuncFlags.FHidden, which hides the member from type-library
        /// browsers while leaving it callable from C#. nValue is a short, so values outside -32768
        /// to 32767 must be narrowed before the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(9)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern enumErrorCodes SetPlayerVolume(short nPlayer, short nValue);
        
        /// <summary>
        /// Also hidden. nValue is a signed short, so negative values cross unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(10)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern enumErrorCodes SetPlayerBalance(short nPlayer, short nValue);
        
        /// <summary>
        /// Hidden, and indexed by nIndex rather than by player. MixerSetMasterVolume at DispId 210
        /// has the same parameter and return types and is not hidden.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(11)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern enumErrorCodes SetMixerMasterVolume(short nIndex, short nValue);
        
        /// <summary>
        /// Takes only nPlayer. Every PlayList call in this class is keyed by the same short player
        /// index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(12)]
        public virtual extern enumErrorCodes PlayListCreate(short nPlayer);
        
        /// <summary>
        /// nMode is a typed enum here, but it crosses as its underlying integer. Values not defined
        /// in enumPlayListModes still compile through a cast.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(13)]
        public virtual extern enumErrorCodes PlayListLoad(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname, enumPlayListModes nMode);
        
        /// <summary>
        /// nFormat crosses as the integer behind enumPlayListFormats, the same way nMode does for
        /// PlayListLoad.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(14)]
        public virtual extern enumErrorCodes PlayListSave(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname, enumPlayListFormats nFormat);
        
        /// <summary>
        /// Returns the count as a short, matching the short nItem and nIndex that the item methods
        /// below take.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(15)]
        public virtual extern short PlayListGetCount(short nPlayer);
        
        /// <summary>
        /// The marshaller turns the returned BSTR into a managed string and frees the native one.
        /// nString selects the field through enumPlayListFieldsForDj.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(16)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string PlayListGetItemString(short nPlayer, short nItem, enumPlayListFieldsForDj nString);
        
        /// <summary>
        /// nIndex is a short insert position, and strPathname is marshalled as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(17)]
        public virtual extern enumErrorCodes PlayListAddItem(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname, short nIndex);
        
        /// <summary>
        /// Removes by short index and returns an enumErrorCodes value, not the removed item.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(18)]
        public virtual extern enumErrorCodes PlayListRemoveItem(short nPlayer, short nIndex);
        
        /// <summary>
        /// Both positions are shorts in the same list. The wrapper passes them as given and does no
        /// range check of its own.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(19)]
        public virtual extern enumErrorCodes PlayListMoveItem(short nPlayer, short nOldIndex, short nNewIndex);
        
        /// <summary>
        /// Hidden, and returns the volume itself as a short. MixerGetMasterVolume at DispId 211 has
        /// the same shape and is not hidden.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(20)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short GetMixerMasterVolume(short nIndex);
        
        /// <summary>
        /// Hidden. MixerSetWaveVolume at DispId 212 takes the same short nIndex and nValue.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(21)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern enumErrorCodes SetMixerWaveVolume(short nIndex, short nValue);
        
        /// <summary>
        /// Hidden getter for the wave volume. MixerGetWaveVolume at DispId 213 has the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(22)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short GetMixerWaveVolume(short nIndex);
        
        /// <summary>
        /// bFromBegin is enumBoolean, a typed enum, so pass one of its members rather than a C#
        /// bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(23)]
        public virtual extern enumErrorCodes PlayListExecute(short nPlayer, enumBoolean bFromBegin);
        
        /// <summary>
        /// Returns the position as one 32-bit int. GetCurrentMs, GetCurrentSecond, GetCurrentMinute
        /// and GetCurrentHour each return only a short part.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(24)]
        public virtual extern int GetCurrentPos(short nPlayer);
        
        /// <summary>
        /// Both enumBoolean flags are forwarded to the engine, which builds the returned text.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(25)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCurrentPosString(short nPlayer, enumBoolean bShowHour, enumBoolean bShowMs);
        
        /// <summary>
        /// Stop, Pause and Resume each go straight to the engine. The wrapper keeps no player
        /// state, so only the returned code shows whether the engine accepted the call in that
        /// order.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(26)]
        public virtual extern enumErrorCodes StopSound(short nPlayer);
        
        /// <summary>
        /// Same shape as StopSound: one player index in, one enumErrorCodes value out.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(27)]
        public virtual extern enumErrorCodes PauseSound(short nPlayer);
        
        /// <summary>
        /// The wrapper does not check that PauseSound was called first. Any such rule shows up only
        /// in the returned code.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(28)]
        public virtual extern enumErrorCodes ResumeSound(short nPlayer);
        
        /// <summary>
        /// nOffset is a signed 32-bit int, so it can carry values up to 2147483647, or negative
        /// values, to the engine unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(29)]
        public virtual extern enumErrorCodes SeekSound(short nPlayer, int nOffset);
        
        /// <summary>
        /// Returns enumStates rather than enumErrorCodes, so compare the result against the members
        /// of enumStates.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(30)]
        public virtual extern enumStates GetPlayerStatus(short nPlayer);
        
        /// <summary>
        /// bLoop is an enumBoolean, like the shuffle flag of the next call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(31)]
        public virtual extern enumErrorCodes PlayListSetLoop(short nPlayer, enumBoolean bLoop);
        
        /// <summary>
        /// Shuffle is set by its own call and does not take the loop flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(32)]
        public virtual extern enumErrorCodes PlayListSetShuffle(short nPlayer, enumBoolean bShuffle);
        
        /// <summary>
        /// Next and Prev take no index. PlayListExecAt takes an explicit short index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(33)]
        public virtual extern enumErrorCodes PlayListExecNext(short nPlayer);
        
        /// <summary>
        /// Mirror of PlayListExecNext, with the same one-argument shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(34)]
        public virtual extern enumErrorCodes PlayListExecPrev(short nPlayer);
        
        /// <summary>
        /// nIndex is a short, like every playlist index in this class.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(35)]
        public virtual extern enumErrorCodes PlayListExecAt(short nPlayer, short nIndex);
        
        /// <summary>
        /// Takes no step size. The class exposes the step separately, through the
        /// ForwRewGranularity properties and Get/SetForwardRewindGranularity.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(36)]
        public virtual extern enumErrorCodes ForwardSound(short nPlayer);
        
        /// <summary>
        /// Same one-argument shape as ForwardSound.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(37)]
        public virtual extern enumErrorCodes RewindSound(short nPlayer);
        
        /// <summary>
        /// Sets pitch as a short. SetPitch also takes a short and SetPitchFloat takes a float;
        /// GetPitch and GetPitchFloat read it back.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(38)]
        public virtual extern enumErrorCodes SetSoundPitch(short nPlayer, short nValue);
        
        /// <summary>
        /// Hidden. The enable flag and ten band values go as separate shorts in a fixed order, band
        /// 1 first. bEnable is a plain short, not enumBoolean, and the result is a short instead of
        /// an enumErrorCodes value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(39)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short SetEqualizerValues(short nPlayer, short bEnable, short nValueBand1, short nValueBand2, short nValueBand3, short nValueBand4, short nValueBand5, short nValueBand6, short nValueBand7, short nValueBand8, short nValueBand9, short nValueBand10);
        
        /// <summary>
        /// Returns the device count as a short. The nIndex taken by the device description,
        /// latency, buffer and speaker queries below is a short to match.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(40)]
        public virtual extern short GetOutputDevicesCount();
        
        /// <summary>
        /// Returns the description for the device at nIndex as a BSTR, which the marshaller
        /// converts to a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(41)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetOutputDeviceDesc(short nIndex);
        
        /// <summary>
        /// Hidden. StreamOutputDeviceSet at DispId 302 takes the same two shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(42)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern enumErrorCodes SetPlayerOutputDevice(short nPlayer, short nIndex);
        
        /// <summary>
        /// Returns a raw int with no enum to name its values. By contrast, GetMp3TagVersion returns
        /// enumTagVersions.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(43)]
        public virtual extern int GetMp3StreamTypeLevel(short nPlayer);
        
        /// <summary>
        /// Raw int, like the level getter above.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(44)]
        public virtual extern int GetMp3StreamTypeLayer(short nPlayer);
        
        /// <summary>
        /// Another raw int property of the loaded stream, with no unit given in the signature.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(45)]
        public virtual extern int GetMp3StreamTypeBitRate(short nPlayer);
        
        /// <summary>
        /// Hidden raw int. GetFrequency at DispId 112 also returns an int for a player.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(46)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern int GetMp3StreamTypeFrequency(short nPlayer);
        
        /// <summary>
        /// Raw int, with no enum type.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(47)]
        public virtual extern int GetMp3StreamTypeMode(short nPlayer);
        
        /// <summary>
        /// Hidden raw int. GetChannels at DispId 111 returns a short instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(48)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern int GetMp3StreamTypeChannels(short nPlayer);
        
        /// <summary>
        /// Returns the total frame count as an int, the same type as the result of
        /// GetMp3CurrentFrame.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(49)]
        public virtual extern int GetMp3Frames(short nPlayer);
        
        /// <summary>
        /// Returns the tag version as an enumTagVersions value, not as an error code.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(50)]
        public virtual extern enumTagVersions GetMp3TagVersion(short nPlayer);
        
        /// <summary>
        /// iField chooses the field through enumTag1Fields. The text comes back as a managed string
        /// converted from a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(51)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetMp3Tag1Field(short nPlayer, enumTag1Fields iField);
        
        /// <summary>
        /// Returns the current frame as an int, comparable with the total from GetMp3Frames.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(52)]
        public virtual extern int GetMp3CurrentFrame(short nPlayer);
        
        /// <summary>
        /// Returns the duration as an int. GetFormattedSoundDuration returns text for the same
        /// player.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(53)]
        public virtual extern int GetSoundDuration(short nPlayer);
        
        /// <summary>
        /// Text form of the duration, built on the engine side.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(54)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetFormattedSoundDuration(short nPlayer);
        
        /// <summary>
        /// Each of these four parts comes from its own call and returns one short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(55)]
        public virtual extern short GetCurrentMs(short nPlayer);
        
        /// <summary>
        /// Seconds part of the position as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(56)]
        public virtual extern short GetCurrentSecond(short nPlayer);
        
        /// <summary>
        /// Minutes part as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(57)]
        public virtual extern short GetCurrentMinute(short nPlayer);
        
        /// <summary>
        /// Hours part as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(58)]
        public virtual extern short GetCurrentHour(short nPlayer);
        
        /// <summary>
        /// Returns the percentage as a short. GetCurrentPercentageFloat at DispId 207 returns it as
        /// a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(59)]
        public virtual extern short GetCurrentPercentage(short nPlayer);
        
        /// <summary>
        /// Hidden, and returns a short. PlaySoundRange at DispId 136 takes the same two int
        /// positions and returns enumErrorCodes.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(60)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short PlaySoundFromTo(short nPlayer, int from, int to);
        
        /// <summary>
        /// Hidden. MixerGetCount at DispId 214 has the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(61)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short GetMixersCount();
        
        /// <summary>
        /// Hidden. MixerGetDesc at DispId 215 has the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(62)]
        [TypeLibFunc(((short)(0x0040)))]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetMixerDesc(short nIndex);
        
        /// <summary>
        /// Colors cross as OLE_COLOR values held in a uint. In the RGB form the low byte is red and
        /// the third byte is blue, so pure red is 0x000000FF and pure blue is 0x00FF0000. nBandType
        /// and bHasPeak are plain shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(63)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short SetVUMeter(short nPlayer, short nBandType, short bHasPeak, [ComAliasName("stdole.OLE_COLOR")] uint ColorBands, [ComAliasName("stdole.OLE_COLOR")] uint colorPeak, [ComAliasName("stdole.OLE_COLOR")] uint ColorBackground);
        
        /// <summary>
        /// Hidden, with the same OLE_COLOR encoding as SetVUMeter but no band type.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(64)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short SetSpectrum(short nPlayer, short bHasPeak, [ComAliasName("stdole.OLE_COLOR")] uint ColorBands, [ComAliasName("stdole.OLE_COLOR")] uint colorPeak, [ComAliasName("stdole.OLE_COLOR")] uint ColorBackground);
        
        /// <summary>
        /// Hidden. Takes a line color and a background color, both as OLE_COLOR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(65)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short SetOscilloscope(short nPlayer, [ComAliasName("stdole.OLE_COLOR")] uint ColorLine, [ComAliasName("stdole.OLE_COLOR")] uint ColorBackground);
        
        /// <summary>
        /// Hidden. bShow is a short flag, not enumBoolean, as in the other two Show calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(66)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short ShowVUMeter(short nPlayer, short bShow);
        
        /// <summary>
        /// Same short flag shape as ShowVUMeter.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(67)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short ShowSpectrum(short nPlayer, short bShow);
        
        /// <summary>
        /// Same short flag shape as ShowVUMeter.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(68)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short ShowOscilloscope(short nPlayer, short bShow);
        
        /// <summary>
        /// Hidden. Takes three window handles as 32-bit ints through the OLE_HANDLE alias, so an
        /// IntPtr handle must be converted to int first.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(69)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short CreateFeedbacks(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndVUMeter, [ComAliasName("stdole.OLE_HANDLE")] int hWndSpectrum, [ComAliasName("stdole.OLE_HANDLE")] int hWndOscilloscope);
        
        /// <summary>
        /// Same parameters as LoadSound: a player index and a BSTR filename.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(70)]
        public virtual extern enumErrorCodes LoadSoundFast(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strFilename);
        
        /// <summary>
        /// Hidden. The flag is passed as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(71)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short PlayerUseDirectSound(short nPlayer, short bUseDirectSound);
        
        /// <summary>
        /// Hidden. nPriority is a short, passed unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(72)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short SetPriority(short nPlayer, short nPriority);
        
        /// <summary>
        /// fTempoPerc is a 32-bit float. GetTempoPerc at DispId 180 reads it back as a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(73)]
        public virtual extern enumErrorCodes SetTempoPerc(short nPlayer, float fTempoPerc);
        
        /// <summary>
        /// Rate as a float, read back by GetRatePerc at DispId 181.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(74)]
        public virtual extern enumErrorCodes SetRatePerc(short nPlayer, float fRatePerc);
        
        /// <summary>
        /// Short form of the pitch. SetPitchFloat takes a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(75)]
        public virtual extern enumErrorCodes SetPitch(short nPlayer, short nPitch);
        
        /// <summary>
        /// Formats the given nTimeInMs value rather than the current position, yet still takes
        /// nPlayer. The two flags match those of GetCurrentPosString.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(76)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetFormattedTime(short nPlayer, int nTimeInMs, enumBoolean bShowHour, enumBoolean bShowMs);
        
        /// <summary>
        /// An int duration under a different DispId from GetSoundDuration, with its own formatted
        /// form below.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(77)]
        public virtual extern int GetUpdatedSoundDuration(short nPlayer);
        
        /// <summary>
        /// Text counterpart of GetUpdatedSoundDuration.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(78)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetUpdatedFormattedSoundDuration(short nPlayer);
        
        /// <summary>
        /// Returns a bool directly and takes no player index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(83)]
        public virtual extern bool IsDirectX8Avail();
        
        /// <summary>
        /// Hidden. dwFrequency is an int, nBandwidthHz a short and bSet an enumBoolean.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(84)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern enumErrorCodes SetEqualizerBand(short nPlayer, short nBandIndex, int dwFrequency, short nBandwidthHz, enumBoolean bSet);
        
        /// <summary>
        /// Hidden. Gain is a short, and the band is addressed by a short index, unlike
        /// EqualizerBandSetGain, which addresses it by a float frequency.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(85)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern enumErrorCodes SetEqualizerBandGain(short nPlayer, short nBandIndex, short nGainDecibel);
        
        /// <summary>
        /// Takes no player index and returns nothing, so there is no result to check.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(86)]
        public virtual extern void SetAutomaticBPM(enumBoolean bAutomatic);
        
        /// <summary>
        /// Returns an enumErrorCodes value, not a BPM number.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(87)]
        public virtual extern enumErrorCodes RequestSoundBPM(short nPlayer);
        
        /// <summary>
        /// Hidden. The float value is sent with the enumVolumeScales value nScaleType, and
        /// GetPlayerVolumeEx takes the same enum.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(89)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern enumErrorCodes SetPlayerVolumeEx(short nPlayer, float fValue, enumVolumeScales nScaleType);
        
        /// <summary>
        /// Hidden. The trigger id is a short here, while TriggersAdd at DispId 244 takes an int id.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(90)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern enumErrorCodes AddTrigger(short nPlayer, short nTriggerID, int nTriggerPos);
        
        /// <summary>
        /// Hidden. Removes by the same short trigger id that AddTrigger takes.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(91)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern enumErrorCodes RemoveTrigger(short nPlayer, short nTriggerID);
        
        /// <summary>
        /// Returns the CD drive count as a short. The nCdDriveIndex taken by every CD call below is
        /// a short too.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(92)]
        public virtual extern short GetCdDrivesCount();
        
        /// <summary>
        /// Description and drive letter come from separate calls for the same drive index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(93)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCdDriveDesc(short nCdDriveIndex);
        
        /// <summary>
        /// Returns the letter as a string converted from a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(94)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCdDriveLetter(short nCdDriveIndex);
        
        /// <summary>
        /// Takes both a player index and a CD drive index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(95)]
        public virtual extern enumErrorCodes PlayListLoadFromCd(short nPlayer, short nCdDriveIndex);
        
        /// <summary>
        /// nTrack is a short, the same type GetCdNumTracks returns.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(96)]
        public virtual extern enumErrorCodes LoadTrackFromCd(short nPlayer, short nCdDriveIndex, short nTrack);
        
        /// <summary>
        /// nAction crosses as the integer behind enumCdActions.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(97)]
        public virtual extern enumErrorCodes PerformActionOnCd(short nCdDriveIndex, enumCdActions nAction);
        
        /// <summary>
        /// Returns enumCdStates, not an error code.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(98)]
        public virtual extern enumCdStates GetCdStatus(short nCdDriveIndex);
        
        /// <summary>
        /// nIdentType picks the kind of identifier through enumCdIdCodes. The result is a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(99)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCdIdentification(short nCdDriveIndex, enumCdIdCodes nIdentType);
        
        /// <summary>
        /// Returns the track count as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(100)]
        public virtual extern short GetCdNumTracks(short nCdDriveIndex);
        
        /// <summary>
        /// Returns an int. GetCdTrackDurationMs at DispId 186 takes the same two arguments and also
        /// returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(101)]
        public virtual extern int GetCdTrackDuration(short nCdDriveIndex, short nTrack);
        
        /// <summary>
        /// Returns a path string for the CD track, converted from a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(102)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCdTrackPathname(short nCdDriveIndex, short nTrack);
        
        /// <summary>
        /// Takes one argument. The wrapper holds no handle for the sound and frees nothing itself.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(103)]
        public virtual extern enumErrorCodes CloseSound(short nPlayer);
        
        /// <summary>
        /// Returns only an enumErrorCodes value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(105)]
        public virtual extern enumErrorCodes ReadSoundInfo(short nPlayer);
        
        /// <summary>
        /// Returns a short rather than a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(106)]
        public virtual extern short IsTagAvailable(short nPlayer, enumTagTypes nTagType);
        
        /// <summary>
        /// nStringIndex is a short that picks one string of the tag kind named by nTagType.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(107)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTagString(short nPlayer, enumTagTypes nTagType, short nStringIndex);
        
        /// <summary>
        /// Returns the size as an int, the same type as nBufferLen in GetMp3Tag2Data.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(108)]
        public virtual extern int GetMp3Tag2Size(short nPlayer);
        
        /// <summary>
        /// pBuffer is marshalled as a VARIANT (object with UnmanagedType.Struct), so pass a value
        /// the marshaller can wrap, such as an array. nBufferLen is passed separately as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(109)]
        public virtual extern enumErrorCodes GetMp3Tag2Data(short nPlayer, [MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLen);
        
        /// <summary>
        /// Returns an enumFileTypes value directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(110)]
        public virtual extern enumFileTypes GetFileType(short nPlayer);
        
        /// <summary>
        /// Returns the channel count as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(111)]
        public virtual extern short GetChannels(short nPlayer);
        
        /// <summary>
        /// Returns the frequency as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(112)]
        public virtual extern int GetFrequency(short nPlayer);
        
        /// <summary>
        /// The sound data crosses as a VARIANT, with its int length passed beside it, as in
        /// GetMp3Tag2Data.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(113)]
        public virtual extern enumErrorCodes LoadSoundFromMemory(short nPlayer, [MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLen);
        
        /// <summary>
        /// Returns a bool and takes no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(114)]
        public virtual extern bool IsWmaAvailable();
        
        /// <summary>
        /// Hidden short getter. GetPlayerVolumeEx returns a float for a chosen scale.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(115)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short GetPlayerVolume(short nPlayer);
        
        /// <summary>
        /// Hidden. Returns a float for the given enumVolumeScales value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(116)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern float GetPlayerVolumeEx(short nPlayer, enumVolumeScales nScaleType);
        
        /// <summary>
        /// Hidden. Takes the same first six parameters as InitDJSystem plus nBufferLength, and
        /// returns a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(117)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short InitDJSystemEx(short nTotalPlayers, [ComAliasName("stdole.OLE_HANDLE")] int hWndParent, short nOutput0, short nOutput1, short nOutput2, short nOutput3, short nBufferLength);
        
        /// <summary>
        /// Hidden. Returns a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(118)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short CheckVersion();
        
        /// <summary>
        /// Latency of the output device at nIndex, as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(121)]
        public virtual extern short GetOutputDeviceLatency(short nIndex);
        
        /// <summary>
        /// Minimum buffer length as a short, the same type as the BufferLength property.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(122)]
        public virtual extern short GetOutputDeviceMinBufferLength(short nIndex);
        
        /// <summary>
        /// Returns void, so the engine reports nothing back.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(123)]
        public virtual extern void SetRewindOnEOF(enumBoolean bRewind);
        
        /// <summary>
        /// Returns a bool for a player and effect pair. SetDirectXEffect returns enumErrorCodes.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(124)]
        public virtual extern bool GetDirectXEffect(short nPlayer, enumDirectXEffects nEffect);
        
        /// <summary>
        /// nEffect and bSet are both typed enums that cross as integers.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(125)]
        public virtual extern enumErrorCodes SetDirectXEffect(short nPlayer, enumDirectXEffects nEffect, enumBoolean bSet);
        
        /// <summary>
        /// pParamData is a plain int, so the marshaller passes the 32-bit number as it is and
        /// converts nothing it might refer to.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(126)]
        public virtual extern enumErrorCodes GetDirectXEffectParams(short nPlayer, enumDirectXEffects nEffect, int pParamData);
        
        /// <summary>
        /// Takes the same plain int pParamData as the getter. Nothing in the signature gives a size
        /// for what it refers to.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(127)]
        public virtual extern enumErrorCodes SetDirectXEffectParams(short nPlayer, enumDirectXEffects nEffect, int pParamData);
        
        /// <summary>
        /// Returns void and takes one global flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(128)]
        public virtual extern void EnableCdMonitor(enumBoolean bEnable);
        
        /// <summary>
        /// Takes the same arguments as InitDJSystem but returns void, so there is no code to check
        /// afterwards.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(129)]
        public virtual extern void ResetControl(short nTotalPlayers, [ComAliasName("stdole.OLE_HANDLE")] int hWndParent, short nOutput0, short nOutput1, short nOutput2, short nOutput3);
        
        /// <summary>
        /// Takes no arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(130)]
        public virtual extern void ResetEngine();
        
        /// <summary>
        /// Same parameters as LoadSound, under its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(131)]
        public virtual extern enumErrorCodes LoadSoundSync(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strFilename);
        
        /// <summary>
        /// Both the filename and strDecryptionKey cross as BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(132)]
        public virtual extern enumErrorCodes LoadEncryptedSound(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strFilename, [MarshalAs(UnmanagedType.BStr)] string strDecryptionKey);
        
        /// <summary>
        /// Returns void and applies globally. RequestSoundSilenceDetection and DetectSoundSilence
        /// take the same two int thresholds per player.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(133)]
        public virtual extern void SetAutomaticSilenceDetection(enumBoolean bAutomatic, int nThresholdInitial, int nThresholdFinal);
        
        /// <summary>
        /// Per-player form, taking the same two int thresholds.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(134)]
        public virtual extern enumErrorCodes RequestSoundSilenceDetection(short nPlayer, int nThresholdInitial, int nThresholdFinal);
        
        /// <summary>
        /// Takes only a player index, as PlaySoundDisableLoop at DispId 357 does.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(135)]
        public virtual extern enumErrorCodes PlaySoundLoop(short nPlayer);
        
        /// <summary>
        /// Both positions are ints passed unchanged. The wrapper does not check that the start
        /// comes before the end.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(136)]
        public virtual extern enumErrorCodes PlaySoundRange(short nPlayer, int nFromPosition, int nToPosition);
        
        /// <summary>
        /// Adds an int nLoopCount after the same from and to positions.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(137)]
        public virtual extern enumErrorCodes PlaySoundRangeLoop(short nPlayer, int nFromPosition, int nToPosition, int nLoopCount);
        
        /// <summary>
        /// Takes two int lengths, one for play and one for stop.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(138)]
        public virtual extern enumErrorCodes SetSmoothingTimeLength(short nPlayer, int nTimeLengthOnPlay, int nTimeLengthOnStop);
        
        /// <summary>
        /// wavFormat and pBuffer each cross as a VARIANT. nBufferLen is an int and bRoundBuffer is
        /// a plain short flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(139)]
        public virtual extern enumErrorCodes CreateSoundFromPCMBuffer(short nPlayer, [MarshalAs(UnmanagedType.Struct)] object wavFormat, [MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLen, short bRoundBuffer);
        
        /// <summary>
        /// Takes an int total size for the player.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(140)]
        public virtual extern enumErrorCodes SetTotalPCMSize(short nPlayer, int nTotalSize);
        
        /// <summary>
        /// strURL crosses as a BSTR, like any filename.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(141)]
        public virtual extern enumErrorCodes LoadInternetStream(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strURL);
        
        /// <summary>
        /// Adds an enumBoolean bFast to the LoadSound parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(142)]
        public virtual extern enumErrorCodes LoadSoundForEAX(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strFilename, enumBoolean bFast);
        
        /// <summary>
        /// Returns a bool per player. IsEAXAvailableOnOutputDevice checks by device index instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(143)]
        public virtual extern bool IsEAXAvailable(short nPlayer);
        
        /// <summary>
        /// Indexed by output device, not by player.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(144)]
        public virtual extern bool IsEAXAvailableOnOutputDevice(short nIndex);
        
        /// <summary>
        /// All four outputs are ref, so C# needs each one assigned before the call. Afterwards they
        /// hold what came back from the engine.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(145)]
        public virtual extern enumErrorCodes GetEAXEffect(short nIndex, ref enumEaxEffects nEffect, ref float fReverbVolume, ref float fReverbDecayTime, ref float fReverbDecayHFRatio);
        
        /// <summary>
        /// Setter taking the same four values by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(146)]
        public virtual extern enumErrorCodes SetEAXEffect(short nIndex, enumEaxEffects nEffect, float fReverbVolume, float fReverbDecayTime, float fReverbDecayHFRatio);
        
        /// <summary>
        /// Takes only the enumEaxEffects choice alongside the index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(147)]
        public virtual extern enumErrorCodes SetEAXEffectPresets(short nIndex, enumEaxEffects nEffect);
        
        /// <summary>
        /// The ratio comes back through a ref float, which must be assigned before the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(148)]
        public virtual extern enumErrorCodes GetEAXEffectWetDryMix(short nPlayer, ref float fWetDryMixRatio);
        
        /// <summary>
        /// Passes the ratio by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(149)]
        public virtual extern enumErrorCodes SetEAXEffectWetDryMix(short nPlayer, float fWetDryMixRatio);
        
        /// <summary>
        /// Returns the granularity through a ref float. The ForwRewGranularity property is a short
        /// under a separate DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(150)]
        public virtual extern enumErrorCodes GetForwardRewindGranularity(short nPlayer, ref float fGranularity);
        
        /// <summary>
        /// Float setter matching the getter above.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(151)]
        public virtual extern enumErrorCodes SetForwardRewindGranularity(short nPlayer, float fGranularity);
        
        /// <summary>
        /// Hidden. StreamOutputDeviceGet at DispId 301 has the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(152)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern short GetPlayerOutputDevice(short nPlayer);
        
        /// <summary>
        /// Speaker count for an output device, as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(153)]
        public virtual extern short GetOutputSpeakersCount(short nIndex);
        
        /// <summary>
        /// Speaker count for a player, as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(154)]
        public virtual extern short GetPlayerSpeakersCount(short nPlayer);
        
        /// <summary>
        /// Hidden. StreamOutputSpeakerSet at DispId 304 takes the same parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(155)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern enumErrorCodes SetPlayerSpeaker(short nPlayer, enumSpeakers nSpeaker);
        
        /// <summary>
        /// Hidden. StreamOutputSpeakerSwap at DispId 305 takes the same two player indices.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(156)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern enumErrorCodes SwapPlayersSpeakers(short nFirstPlayer, short nSecondPlayer);
        
        /// <summary>
        /// Adds bFast, like LoadSoundForEAX.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(158)]
        public virtual extern enumErrorCodes LoadSoundInMono(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strFilename, enumBoolean bFast);
        
        /// <summary>
        /// Returns enumSpeakersConfig for the device at nIndex.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(159)]
        public virtual extern enumSpeakersConfig GetOutputSpeakersConfig(short nIndex);
        
        /// <summary>
        /// Takes the new configuration as the integer behind enumSpeakersConfig.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(160)]
        public virtual extern enumErrorCodes SetOutputSpeakersConfig(short nIndex, enumSpeakersConfig nNewConfig);
        
        /// <summary>
        /// Takes only a device index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(161)]
        public virtual extern enumErrorCodes ForceSpeakersAssignment(short nIndex);
        
        /// <summary>
        /// Hidden. StreamOutputSpeakersRearAndCenterSwap at DispId 350 also takes one player index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(162)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern enumErrorCodes SwapSpeakersRearAndCenter(short nPlayer);
        
        /// <summary>
        /// Takes only a player index, like PlayListCreate.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(163)]
        public virtual extern enumErrorCodes PlayListCreateSpeed(short nPlayer);
        
        /// <summary>
        /// hWndRecorderCtrl is a window handle passed as a 32-bit int, and bMono is an enumBoolean.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(164)]
        public virtual extern enumErrorCodes PlaySoundFromRecorder(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndRecorderCtrl, enumBoolean bMono);
        
        /// <summary>
        /// Returns the version as a managed string converted from a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(165)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetControlVersion();
        
        /// <summary>
        /// A separate string from GetControlVersion.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(166)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetEngineVersion();
        
        /// <summary>
        /// Returns a short maximum. Player indices elsewhere are shorts too, and InitDJSystem takes
        /// a short nTotalPlayers.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(167)]
        public virtual extern short GetMaxAvailablePlayers();
        
        /// <summary>
        /// Start and end positions are ints, and strPathname is a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(168)]
        public virtual extern enumErrorCodes RequestSoundExportToWav(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname, int nStartPosInMs, int nFinalPosInMs);
        
        /// <summary>
        /// The exported data is copied into the VARIANT-marshalled buffer. nBufferLength must match
        /// the buffer passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(169)]
        public virtual extern enumErrorCodes CopyExportedWavToMemory(short nPlayer, [MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLength);
        
        /// <summary>
        /// Takes the same recorder handle type as PlaySoundFromRecorder.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(170)]
        public virtual extern enumErrorCodes StopSoundFromRecorder(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndRecorderCtrl);
        
        /// <summary>
        /// Loads from the recorder window given as an int handle.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(171)]
        public virtual extern enumErrorCodes LoadSoundFromRecordingSession(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndRecorderCtrl);
        
        /// <summary>
        /// nSize picks the size through enumCdCoverSizes. The result is a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(172)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCdCoverPictureURL(short nCdDriveIndex, enumCdCoverSizes nSize);
        
        /// <summary>
        /// Same arguments as GetCdCoverPictureURL, under its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(173)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetCdCoverPictureFile(short nCdDriveIndex, enumCdCoverSizes nSize);
        
        /// <summary>
        /// Takes no arguments and returns only a code. Server names are read through
        /// CddbGetServerName.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(174)]
        public virtual extern enumErrorCodes CddbRequestServersList();
        
        /// <summary>
        /// Returns the name at a short server index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(175)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string CddbGetServerName(short nServerIndex);
        
        /// <summary>
        /// Takes a drive index and a server index, both shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(176)]
        public virtual extern enumErrorCodes CddbRequestAlbumInfo(short nCdDriveIndex, short nServerIndex);
        
        /// <summary>
        /// nInfo picks the field through enumCddbAlbumInfo.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(177)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string CddbGetAlbumInfo(short nCdDriveIndex, enumCddbAlbumInfo nInfo);
        
        /// <summary>
        /// Returns the title for a drive and track.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(178)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string CddbGetTrackTitle(short nCdDriveIndex, short nTrack);
        
        /// <summary>
        /// Returns void, so it cannot report whether the details were accepted. nPort is an int,
        /// and the three strings are BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(179)]
        public virtual extern void CddbSetProxyDetails([MarshalAs(UnmanagedType.BStr)] string strHost, int nPort, [MarshalAs(UnmanagedType.BStr)] string strUsername, [MarshalAs(UnmanagedType.BStr)] string strPassword);
        
        /// <summary>
        /// Returns a float, matching SetTempoPerc.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(180)]
        public virtual extern float GetTempoPerc(short nPlayer);
        
        /// <summary>
        /// Returns a float, matching SetRatePerc.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(181)]
        public virtual extern float GetRatePerc(short nPlayer);
        
        /// <summary>
        /// Returns a short, matching SetPitch.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(182)]
        public virtual extern short GetPitch(short nPlayer);
        
        /// <summary>
        /// Takes an enumBoolean flag per player.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(183)]
        public virtual extern enumErrorCodes MPXEnable(short nPlayer, enumBoolean bEnable);
        
        /// <summary>
        /// nAttenuation is a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(184)]
        public virtual extern enumErrorCodes MPXSetVocalAttenuation(short nPlayer, short nAttenuation);
        
        /// <summary>
        /// Hidden. tableValues is a ref short, so only the address of one short crosses, and
        /// nTableLength is passed beside it as a separate short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(185)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern enumErrorCodes GetSpectrumTable(short nPlayer, ref short tableValues, short nTableLength);
        
        /// <summary>
        /// Same arguments as GetCdTrackDuration, under its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(186)]
        public virtual extern int GetCdTrackDurationMs(short nCdDriveIndex, short nTrack);
        
        /// <summary>
        /// Returns void and takes three BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(187)]
        public virtual extern void CdRequestAlbumInfo([MarshalAs(UnmanagedType.BStr)] string strArtist, [MarshalAs(UnmanagedType.BStr)] string strAlbum, [MarshalAs(UnmanagedType.BStr)] string strAmazonDeveloperCode);
        
        /// <summary>
        /// Returns void and takes one global flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(188)]
        public virtual extern void EnableCdTracksPrebuff(enumBoolean bEnable);
        
        /// <summary>
        /// Returns a string for the device at nIndex.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(189)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetOutputDeviceUniqueID(short nIndex);
        
        /// <summary>
        /// Takes an enumBoolean flag per player.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(190)]
        public virtual extern enumErrorCodes SoundDirectionEnable(short nPlayer, enumBoolean bEnable);
        
        /// <summary>
        /// Returns enumSoundDirections directly.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(191)]
        public virtual extern enumSoundDirections SoundDirectionGet(short nPlayer);
        
        /// <summary>
        /// Takes the direction as an enum value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(192)]
        public virtual extern enumErrorCodes SoundDirectionSet(short nPlayer, enumSoundDirections nDirection);
        
        /// <summary>
        /// Takes an enumBoolean flag per player.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(193)]
        public virtual extern enumErrorCodes PreAmplifierEnable(short nPlayer, enumBoolean bEnable);
        
        /// <summary>
        /// The value comes back through a ref float, which is read for the given nScaleType.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(194)]
        public virtual extern enumErrorCodes PreAmplifierGetValue(short nPlayer, ref float fValue, enumVolumeScales nScaleType);
        
        /// <summary>
        /// Setter taking the float value and its scale.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(195)]
        public virtual extern enumErrorCodes PreAmplifierSetValue(short nPlayer, float fValue, enumVolumeScales nScaleType);
        
        /// <summary>
        /// Adds a band given by float frequency, bandwidth and gain. The later band calls here take
        /// that frequency float rather than an index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(198)]
        public virtual extern enumErrorCodes EqualizerBandAdd(short nPlayer, float fFrequency, float fBandwidthHz, float fGain);
        
        /// <summary>
        /// Addresses the band by its float frequency.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(199)]
        public virtual extern enumErrorCodes EqualizerBandSetGain(short nPlayer, float fFrequency, float fGain);
        
        /// <summary>
        /// Takes a preset from enumEqualizerPresets.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(200)]
        public virtual extern enumErrorCodes EqualizerLoadPresets(short nPlayer, enumEqualizerPresets nPreset);
        
        /// <summary>
        /// Returns the band count as a short, while EqualizerBandGetFrequency takes an int nIndex.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(201)]
        public virtual extern short EqualizerBandGetCount(short nPlayer);
        
        /// <summary>
        /// fFrequency goes in by value, and bandwidth and gain come back through the two ref
        /// floats.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(202)]
        public virtual extern enumErrorCodes EqualizerBandGetParams(short nPlayer, float fFrequency, ref float fBandWidth, ref float fGain);
        
        /// <summary>
        /// Takes only a player index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(203)]
        public virtual extern enumErrorCodes EqualizerReset(short nPlayer);
        
        /// <summary>
        /// Takes a path as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(204)]
        public virtual extern enumErrorCodes EqualizerLoadFromFile(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Takes a path as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(205)]
        public virtual extern enumErrorCodes EqualizerSaveToFile(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Returns a string for the player.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(206)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetWavTagFormatString(short nPlayer);
        
        /// <summary>
        /// Float form of GetCurrentPercentage.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(207)]
        public virtual extern float GetCurrentPercentageFloat(short nPlayer);
        
        /// <summary>
        /// Takes a path instead of a player index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(208)]
        public virtual extern int GetSoundFileDuration([MarshalAs(UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Text form of GetSoundFileDuration.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(209)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetFormattedSoundFileDuration([MarshalAs(UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Not hidden. SetMixerMasterVolume takes the same parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(210)]
        public virtual extern enumErrorCodes MixerSetMasterVolume(short nIndex, short nValue);
        
        /// <summary>
        /// Returns the volume as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(211)]
        public virtual extern short MixerGetMasterVolume(short nIndex);
        
        /// <summary>
        /// Short index and short value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(212)]
        public virtual extern enumErrorCodes MixerSetWaveVolume(short nIndex, short nValue);
        
        /// <summary>
        /// Returns a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(213)]
        public virtual extern short MixerGetWaveVolume(short nIndex);
        
        /// <summary>
        /// Returns the mixer count as a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(214)]
        public virtual extern short MixerGetCount();
        
        /// <summary>
        /// Returns a description for a short index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(215)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string MixerGetDesc(short nIndex);
        
        /// <summary>
        /// bMute is an enumBoolean, while the matching getter returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(216)]
        public virtual extern enumErrorCodes MixerSetMasterMute(short nIndex, enumBoolean bMute);
        
        /// <summary>
        /// Returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(217)]
        public virtual extern bool MixerGetMasterMute(short nIndex);
        
        /// <summary>
        /// Takes an enumBoolean mute flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(218)]
        public virtual extern enumErrorCodes MixerSetWaveMute(short nIndex, enumBoolean bMute);
        
        /// <summary>
        /// Returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(219)]
        public virtual extern bool MixerGetWaveMute(short nIndex);
        
        /// <summary>
        /// Short index and short value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(220)]
        public virtual extern enumErrorCodes MixerSetMicrophoneVolume(short nIndex, short nValue);
        
        /// <summary>
        /// Returns a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(221)]
        public virtual extern short MixerGetMicrophoneVolume(short nIndex);
        
        /// <summary>
        /// Takes an enumBoolean mute flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(222)]
        public virtual extern enumErrorCodes MixerSetMicrophoneMute(short nIndex, enumBoolean bMute);
        
        /// <summary>
        /// Returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(223)]
        public virtual extern bool MixerGetMicrophoneMute(short nIndex);
        
        /// <summary>
        /// Removes by float frequency, like the other frequency-keyed band calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(225)]
        public virtual extern enumErrorCodes EqualizerBandRemove(short nPlayer, float fFrequency);
        
        /// <summary>
        /// Returns bits per sample as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(227)]
        public virtual extern int GetBitsPerSample(short nPlayer);
        
        /// <summary>
        /// The editor window handle is an int, as in the recorder calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(230)]
        public virtual extern enumErrorCodes LoadSoundFromEditingSession(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndEditorCtrl);
        
        /// <summary>
        /// All three ref floats must be assigned before the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(231)]
        public virtual extern enumErrorCodes BeatsDetectGetParams(short nPlayer, ref float fBandWidth, ref float fCenterFreq, ref float fBeatReleaseTime);
        
        /// <summary>
        /// Same three floats, passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(232)]
        public virtual extern enumErrorCodes BeatsDetectSetParams(short nPlayer, float fBandWidth, float fCenterFreq, float fBeatReleaseTime);
        
        /// <summary>
        /// Takes an enumBoolean flag per player.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(233)]
        public virtual extern enumErrorCodes BeatsDetectEnableRT(short nPlayer, enumBoolean bEnable);
        
        /// <summary>
        /// Takes only a player index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(234)]
        public virtual extern enumErrorCodes BeatsDetectRequest(short nPlayer);
        
        /// <summary>
        /// Two int positions. The wrapper does not check their order.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(235)]
        public virtual extern enumErrorCodes BeatsDetectSetRange(short nPlayer, int nStartPosition, int nEndPosition);
        
        /// <summary>
        /// Returns the beat count as an int. The index for BeatsDetectGetBeatPos is an int as well.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(236)]
        public virtual extern int BeatsDetectGetBeatsCount(short nPlayer);
        
        /// <summary>
        /// Returns an int position for an int beat index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(237)]
        public virtual extern int BeatsDetectGetBeatPos(short nPlayer, int nBeatIndex);
        
        /// <summary>
        /// Same parameters as PlayListLoad, under its own DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(238)]
        public virtual extern enumErrorCodes PlayListLoadSync(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname, enumPlayListModes nMode);
        
        /// <summary>
        /// Adds an enumPlayListItemType to the PlayListAddItem parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(239)]
        public virtual extern enumErrorCodes PlayListAddItemEx(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname, short nIndex, enumPlayListItemType nType);
        
        /// <summary>
        /// Hidden. StreamOutputSpeakerGet at DispId 303 has the same shape.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(240)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern enumSpeakers GetPlayerSpeaker(short nPlayer);
        
        /// <summary>
        /// Per-speaker form of PreAmplifierGetValue, returning through a ref float.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(241)]
        public virtual extern enumErrorCodes PreAmplifierGetSpeakerValue(short nPlayer, enumSpeakers nSpeaker, ref float fValue, enumVolumeScales nScaleType);
        
        /// <summary>
        /// Per-speaker setter with the value and its scale.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(242)]
        public virtual extern enumErrorCodes PreAmplifierSetSpeakerValue(short nPlayer, enumSpeakers nSpeaker, float fValue, enumVolumeScales nScaleType);
        
        /// <summary>
        /// Returns a string for the player.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(243)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetLoadedSoundFile(short nPlayer);
        
        /// <summary>
        /// Takes an int trigger id, unlike the short id of AddTrigger. Positions are ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(244)]
        public virtual extern enumErrorCodes TriggersAdd(short nPlayer, int nTriggerID, int nTriggerPos);
        
        /// <summary>
        /// Gives the position as a float percentage instead of an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(245)]
        public virtual extern enumErrorCodes TriggersAddPerc(short nPlayer, int nTriggerID, float fTriggerPosPerc);
        
        /// <summary>
        /// Removes by int id.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(246)]
        public virtual extern enumErrorCodes TriggersRemove(short nPlayer, int nTriggerID);
        
        /// <summary>
        /// Returns an int count.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(247)]
        public virtual extern int TriggersGetCount(short nPlayer);
        
        /// <summary>
        /// Returns an int position for an int id.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(248)]
        public virtual extern int TriggersGetPos(short nPlayer, int nTriggerID);
        
        /// <summary>
        /// Percentage form of TriggersGetPos.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(249)]
        public virtual extern float TriggersGetPosPerc(short nPlayer, int nTriggerID);
        
        /// <summary>
        /// Int setter matching TriggersGetPos.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(250)]
        public virtual extern enumErrorCodes TriggersSetPos(short nPlayer, int nTriggerID, int nTriggerPos);
        
        /// <summary>
        /// Float setter matching TriggersGetPosPerc.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(251)]
        public virtual extern enumErrorCodes TriggersSetPosPerc(short nPlayer, int nTriggerID, float fTriggerPosPerc);
        
        /// <summary>
        /// Takes an enumBoolean, while the matching query returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(252)]
        public virtual extern enumErrorCodes TriggersEnable(short nPlayer, int nTriggerID, enumBoolean bEnable);
        
        /// <summary>
        /// Returns a bool for a player and trigger id.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(253)]
        public virtual extern bool TriggersIsEnabled(short nPlayer, int nTriggerID);
        
        /// <summary>
        /// Cue points are keyed by a BSTR name, not an index. CuePointsGetName at DispId 308 maps
        /// an int index to a name.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(254)]
        public virtual extern enumErrorCodes CuePointsAdd(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strCuePointName, int nCuePointPos);
        
        /// <summary>
        /// Removes by name.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(255)]
        public virtual extern enumErrorCodes CuePointsRemove(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strCuePointName);
        
        /// <summary>
        /// Returns an int count.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(256)]
        public virtual extern int CuePointsGetCount(short nPlayer);
        
        /// <summary>
        /// Returns an int position for a name.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(257)]
        public virtual extern int CuePointsGetPos(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strCuePointName);
        
        /// <summary>
        /// Sets the int position for a name.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(258)]
        public virtual extern enumErrorCodes CuePointsSetPos(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strCuePointName, int nCuePointPos);
        
        /// <summary>
        /// Takes an enumBoolean for a name.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(259)]
        public virtual extern enumErrorCodes CuePointsEnable(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strCuePointName, enumBoolean bEnable);
        
        /// <summary>
        /// Returns a bool for a name.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(260)]
        public virtual extern bool CuePointsIsEnabled(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strCuePointName);
        
        /// <summary>
        /// Takes a path as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(261)]
        public virtual extern enumErrorCodes CuePointsLoadFromFile(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Takes a path as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(262)]
        public virtual extern enumErrorCodes CuePointsSaveToFile(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// Takes a path as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(264)]
        public virtual extern enumErrorCodes LrcLoad(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname);
        
        /// <summary>
        /// nTagType picks the tag through enumLrcFileIdTags.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(265)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string LrcIdTagGet(short nPlayer, enumLrcFileIdTags nTagType);
        
        /// <summary>
        /// Returns an int count for the simple tags.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(266)]
        public virtual extern int LrcTimeTagsSimpleGetCount(short nPlayer);
        
        /// <summary>
        /// The text is the return value, and the position comes back through a ref int that must be
        /// assigned first.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(267)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string LrcTimeTagsSimpleGetAt(short nPlayer, int nIndex, ref int nPosition);
        
        /// <summary>
        /// Returns an int count for the enhanced tags.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(268)]
        public virtual extern int LrcTimeTagsEnhGetCount(short nPlayer);
        
        /// <summary>
        /// Adds a ref int duration to the simple form.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(269)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string LrcTimeTagsEnhGetAt(short nPlayer, int nIndex, ref int nPosition, ref int nDuration);
        
        /// <summary>
        /// Returns a bool and takes no player index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(270)]
        public virtual extern bool LrcNotifEnableGet();
        
        /// <summary>
        /// Takes an enumBoolean and returns a code.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(271)]
        public virtual extern enumErrorCodes LrcNotifEnableSet(enumBoolean bEnable);
        
        /// <summary>
        /// Returns void. Both values come back through ref ints that need values before the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(272)]
        public virtual extern void LrcNotifTimingsGet(ref int nAdvanceTimeFullLine, ref int nRealTimeCompensation);
        
        /// <summary>
        /// Setter taking the same two ints by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(273)]
        public virtual extern void LrcNotifTimingsSet(int nAdvanceTimeFullLine, int nRealTimeCompensation);
        
        /// <summary>
        /// Returns a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(274)]
        public virtual extern short BpmDetectionTypeGet();
        
        /// <summary>
        /// Takes a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(275)]
        public virtual extern enumErrorCodes BpmDetectionTypeSet(short nType);
        
        /// <summary>
        /// The band is given by float frequency, with float bandwidth and gain.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(276)]
        public virtual extern enumErrorCodes EqualizerBandSetParams(short nPlayer, float fFrequency, float fBandWidth, float fGain);
        
        /// <summary>
        /// Maps an int index to a band frequency float, which the frequency-keyed band calls take.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(277)]
        public virtual extern float EqualizerBandGetFrequency(short nPlayer, int nIndex);
        
        /// <summary>
        /// The format is given explicitly: encode mode, a byte-order flag, an int frequency and an
        /// int channel count.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(278)]
        public virtual extern enumErrorCodes LoadSoundFromRawFile(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname, enumRAWEncodeModes nEncodeMode, enumBoolean bIsBigEndian, int nFrequency, int nChannels);
        
        /// <summary>
        /// Memory form of the raw load. The VARIANT buffer and its int length come before the
        /// format arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(279)]
        public virtual extern enumErrorCodes LoadSoundFromRawMemory(short nPlayer, [MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLen, enumRAWEncodeModes nEncodeMode, enumBoolean bIsBigEndian, int nFrequency, int nChannels);
        
        /// <summary>
        /// Returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(280)]
        public virtual extern int GetPlaybackTime(short nPlayer);
        
        /// <summary>
        /// Text form, with the same two flags as GetCurrentPosString.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(281)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetPlaybackTimeString(short nPlayer, enumBoolean bShowHour, enumBoolean bShowMs);
        
        /// <summary>
        /// Float counterpart of SetPitch.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(282)]
        public virtual extern enumErrorCodes SetPitchFloat(short nPlayer, float fPitch);
        
        /// <summary>
        /// Returns a float.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(283)]
        public virtual extern float GetPitchFloat(short nPlayer);
        
        /// <summary>
        /// Both thresholds go in by value, and the positions found come back through the two ref
        /// ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(284)]
        public virtual extern enumErrorCodes DetectSoundSilence(short nPlayer, int nThresholdInitial, int nThresholdFinal, ref int nInitialPosition, ref int nFinalPosition);
        
        /// <summary>
        /// Takes an enumBoolean flag per player.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(285)]
        public virtual extern enumErrorCodes HwMixingEnable(short nPlayer, enumBoolean bEnable);
        
        /// <summary>
        /// Returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(286)]
        public virtual extern bool HwMixingIsSupported(short nPlayer);
        
        /// <summary>
        /// Returns void and takes one BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(287)]
        public virtual extern void SetNetAgent([MarshalAs(UnmanagedType.BStr)] string strNetAgent);
        
        /// <summary>
        /// Takes fourteen arguments, eight of them BSTRs. They are matched by position only, so
        /// swapping two string arguments still compiles; named arguments avoid that. Returns an
        /// int.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(288)]
        public virtual extern int CastingCreateFromStreamMixer(short nStreamMixerID, [MarshalAs(UnmanagedType.BStr)] string strServer, [MarshalAs(UnmanagedType.BStr)] string strPassword, [MarshalAs(UnmanagedType.BStr)] string strIcecastMountName, enumEncodingFormats nEncodeFormat, [MarshalAs(UnmanagedType.BStr)] string strName, [MarshalAs(UnmanagedType.BStr)] string strURL, [MarshalAs(UnmanagedType.BStr)] string strGenre, [MarshalAs(UnmanagedType.BStr)] string strHeaders, [MarshalAs(UnmanagedType.BStr)] string strIcecastDescription, enumCastEncodeModes nEncodeMode, float fEncodeValue, int nResampleFrequency, short nChannels);
        
        /// <summary>
        /// Same thirteen arguments after the first as CastingCreateFromStreamMixer, with a player
        /// index in place of the mixer id.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(289)]
        public virtual extern int CastingCreateFromPlayer(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strServer, [MarshalAs(UnmanagedType.BStr)] string strPassword, [MarshalAs(UnmanagedType.BStr)] string strIcecastMountName, enumEncodingFormats nEncodeFormat, [MarshalAs(UnmanagedType.BStr)] string strName, [MarshalAs(UnmanagedType.BStr)] string strURL, [MarshalAs(UnmanagedType.BStr)] string strGenre, [MarshalAs(UnmanagedType.BStr)] string strHeaders, [MarshalAs(UnmanagedType.BStr)] string strIcecastDescription, enumCastEncodeModes nEncodeMode, float fEncodeValue, int nResampleFrequency, short nChannels);
        
        /// <summary>
        /// Takes an int nCastingUniqueId, the same type the Casting create and open calls return.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(290)]
        public virtual extern enumErrorCodes CastingStart(int nCastingUniqueId);
        
        /// <summary>
        /// Same int id as CastingStart.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(291)]
        public virtual extern enumErrorCodes CastingStop(int nCastingUniqueId);
        
        /// <summary>
        /// Title and URL cross as BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(292)]
        public virtual extern enumErrorCodes CastingSetTitle(int nCastingUniqueId, [MarshalAs(UnmanagedType.BStr)] string strTitle, [MarshalAs(UnmanagedType.BStr)] string strURL);
        
        /// <summary>
        /// Returns the statistics as a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(293)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string CastingGetXmlStatistics(int nCastingUniqueId);
        
        /// <summary>
        /// Returns an int, while StreamMixerPlayerAdd and the casting calls take nStreamMixerID as
        /// a short, so the value must be narrowed. An unchecked cast of 40000 would give -25536.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(294)]
        public virtual extern int StreamMixerCreate(short nOutput, int nFrequency, short nChannels);
        
        /// <summary>
        /// Takes a short mixer id and a player index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(295)]
        public virtual extern enumErrorCodes StreamMixerPlayerAdd(short nStreamMixerID, short nPlayer);
        
        /// <summary>
        /// Same arguments as StreamMixerPlayerAdd.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(296)]
        public virtual extern enumErrorCodes StreamMixerPlayerRemove(short nStreamMixerID, short nPlayer);
        
        /// <summary>
        /// Returns a float for the given scale. StreamVolumeSet takes the same enum.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(297)]
        public virtual extern float StreamVolumeGet(short nPlayer, enumVolumeScales nScaleType);
        
        /// <summary>
        /// Takes the float value and its scale.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(298)]
        public virtual extern enumErrorCodes StreamVolumeSet(short nPlayer, float fValue, enumVolumeScales nScaleType);
        
        /// <summary>
        /// The balance comes back through a ref float.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(299)]
        public virtual extern enumErrorCodes StreamBalanceGet(short nPlayer, ref float fValue);
        
        /// <summary>
        /// Passes the balance by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(300)]
        public virtual extern enumErrorCodes StreamBalanceSet(short nPlayer, float fValue);
        
        /// <summary>
        /// Returns a short device index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(301)]
        public virtual extern short StreamOutputDeviceGet(short nPlayer);
        
        /// <summary>
        /// Takes a short device index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(302)]
        public virtual extern enumErrorCodes StreamOutputDeviceSet(short nPlayer, short nIndex);
        
        /// <summary>
        /// Returns enumSpeakers.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(303)]
        public virtual extern enumSpeakers StreamOutputSpeakerGet(short nPlayer);
        
        /// <summary>
        /// Takes enumSpeakers.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(304)]
        public virtual extern enumErrorCodes StreamOutputSpeakerSet(short nPlayer, enumSpeakers nSpeaker);
        
        /// <summary>
        /// Takes two player indices.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(305)]
        public virtual extern enumErrorCodes StreamOutputSpeakerSwap(short nFirstPlayer, short nSecondPlayer);
        
        /// <summary>
        /// Takes an int rate.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(306)]
        public virtual extern enumErrorCodes SetSampleRate(short nPlayer, int nSampleRate);
        
        /// <summary>
        /// Returns an int rate.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(307)]
        public virtual extern int GetSampleRate(short nPlayer);
        
        /// <summary>
        /// Returns the name at an int index, the link to the name-keyed cue point calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(308)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string CuePointsGetName(short nPlayer, int nIndex);
        
        /// <summary>
        /// Takes only a player index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(310)]
        public virtual extern enumErrorCodes PlayListCreateAutomation(short nPlayer);
        
        /// <summary>
        /// Takes a path plus position-unit and volume-scale enums.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(311)]
        public virtual extern enumErrorCodes PlayListSaveAutomation(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname, enumVolumeAutomationPosUnits nPositionUnit, enumVolumeScales nScaleType);
        
        /// <summary>
        /// bStopCurrSound is an enumBoolean.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(312)]
        public virtual extern enumErrorCodes PlayListStop(short nPlayer, enumBoolean bStopCurrSound);
        
        /// <summary>
        /// Takes three float positions in the unit given by nPositionUnit.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(313)]
        public virtual extern enumErrorCodes PlayListItemVolAutomSetMixPos(short nPlayer, short nIndex, enumVolumeAutomationPosUnits nPositionUnit, float fStartPos, float fMixPos, float fEndPos);
        
        /// <summary>
        /// Takes nine arguments. fPosition and fVolumeLevel are floats separated by differently
        /// typed enums, and nDesignerUniqueId is an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(314)]
        public virtual extern enumErrorCodes PlayListItemVolAutomPointAdd(short nPlayer, short nIndex, [MarshalAs(UnmanagedType.BStr)] string strVolumePointName, enumVolumeAutomationPosUnits nPositionUnit, float fPosition, enumVolumeScales nVolumeScaleType, float fVolumeLevel, enumVolumeCurves nCurveType, int nDesignerUniqueId);
        
        /// <summary>
        /// Removes a point by name.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(315)]
        public virtual extern enumErrorCodes PlayListItemVolAutomPointRemove(short nPlayer, short nIndex, [MarshalAs(UnmanagedType.BStr)] string strVolumePointName);
        
        /// <summary>
        /// Adds a cue point by name, with a unit and a float position.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(316)]
        public virtual extern enumErrorCodes PlayListItemCuePointAdd(short nPlayer, short nIndex, [MarshalAs(UnmanagedType.BStr)] string strCuePointName, enumVolumeAutomationPosUnits nPositionUnit, float fPosition);
        
        /// <summary>
        /// Removes a cue point by name.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(317)]
        public virtual extern enumErrorCodes PlayListItemCuePointRemove(short nPlayer, short nIndex, [MarshalAs(UnmanagedType.BStr)] string strCuePointName);
        
        /// <summary>
        /// Takes an enumDriverTypes value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(319)]
        public virtual extern enumErrorCodes InitDriversType(enumDriverTypes nDriversType);
        
        /// <summary>
        /// Returns enumDriverTypes for an output.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(320)]
        public virtual extern enumDriverTypes GetOutputDeviceDriverType(short nOutput);
        
        /// <summary>
        /// Returns a short, the type the stream mixer calls take as nStreamMixerID.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(321)]
        public virtual extern short StreamMixerGetIdFromOutput(short nOutput);
        
        /// <summary>
        /// Returns a string field.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(322)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetWavChunkStringInfo(short nPlayer, enumWavChunkStringInfo nInfoField);
        
        /// <summary>
        /// Returns an int field.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(323)]
        public virtual extern int GetWavChunkNumericInfo(short nPlayer, enumWavChunkNumericInfo nInfoField);
        
        /// <summary>
        /// Takes a VARIANT buffer with an int length.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(324)]
        public virtual extern enumErrorCodes GetWavChunkBinaryInfo(short nPlayer, enumWavChunkBinaryInfo nInfoField, [MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLen);
        
        /// <summary>
        /// Returns a string for the enumTagFields value.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(325)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetFileTagField(short nPlayer, enumTagFields nField);
        
        /// <summary>
        /// Takes no arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(326)]
        public virtual extern enumErrorCodes CdNavigateToPurchasePage();
        
        /// <summary>
        /// The chunk id goes as a BSTR. The result is a short, not a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(327)]
        public virtual extern short IsWavChunkAvailable(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strChunkId);
        
        /// <summary>
        /// Artist and title cross as BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(328)]
        public virtual extern enumErrorCodes SoundLyricsRequest(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strArtist, [MarshalAs(UnmanagedType.BStr)] string strTitle);
        
        /// <summary>
        /// Returns a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(329)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string SoundLyricsGet(short nPlayer);
        
        /// <summary>
        /// Takes a VARIANT buffer with an int length.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(330)]
        public virtual extern enumErrorCodes LoadSoundFastFromMemory(short nPlayer, [MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLen);
        
        /// <summary>
        /// Frequency is an int, and channels and bits per sample are shorts. StreamQueuePushData
        /// takes the same player index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(331)]
        public virtual extern enumErrorCodes StreamQueueCreate(short nPlayer, int nFrequency, short nChannels, short nBitsPerSample);
        
        /// <summary>
        /// Takes a VARIANT buffer with an int length.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(332)]
        public virtual extern enumErrorCodes StreamQueuePushData(short nPlayer, [MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLength);
        
        /// <summary>
        /// Adds a BSTR tag to the PlayListAddItem parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(333)]
        public virtual extern enumErrorCodes PlayListAddItemWithTag(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strPathname, short nIndex, [MarshalAs(UnmanagedType.BStr)] string strTag);
        
        /// <summary>
        /// Returns the handle as an int, like the hWnd property.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(334)]
        public virtual extern int GetHwnd();
        
        /// <summary>
        /// The two enums are followed by three floats and a float transition time.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(335)]
        public virtual extern enumErrorCodes FilterApply(short nPlayer, enumFilterNames nFilterName, enumFilterTypes nFilterType, float fFrequency1, float fFrequency2, float fGain, float fTransitionTime);
        
        /// <summary>
        /// Takes only a player index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(336)]
        public virtual extern enumErrorCodes FilterReset(short nPlayer);
        
        /// <summary>
        /// Returns a short count for an int frequency and a short channel count.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(337)]
        public virtual extern short WmaBitrateCount(int nFrequency, short nChannels);
        
        /// <summary>
        /// Takes the same frequency and channel arguments as WmaBitrateCount plus a short index,
        /// and returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(338)]
        public virtual extern int WmaBitrateGet(int nFrequency, short nChannels, short nIndexBitrate);
        
        /// <summary>
        /// Three BSTRs and an int bitrate follow the short mixer id. Returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(339)]
        public virtual extern int CastingWmaPubPointOpenForStreamMixer(short nStreamMixerID, [MarshalAs(UnmanagedType.BStr)] string strUrlPublishingPoint, [MarshalAs(UnmanagedType.BStr)] string strUsername, [MarshalAs(UnmanagedType.BStr)] string strPassword, int nBitrate);
        
        /// <summary>
        /// Player form of the previous call, returning an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(340)]
        public virtual extern int CastingWmaPubPointOpenForPlayer(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strUrlPublishingPoint, [MarshalAs(UnmanagedType.BStr)] string strUsername, [MarshalAs(UnmanagedType.BStr)] string strPassword, int nBitrate);
        
        /// <summary>
        /// The port is a BSTR, and the client limit and bitrate are ints. Returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(341)]
        public virtual extern int CastingWmaNetworkOpenForStreamMixer(short nStreamMixerID, [MarshalAs(UnmanagedType.BStr)] string strOutputPort, int nMaxClients, int nBitrate);
        
        /// <summary>
        /// Player form of the previous call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(342)]
        public virtual extern int CastingWmaNetworkOpenForPlayer(short nPlayer, [MarshalAs(UnmanagedType.BStr)] string strOutputPort, int nMaxClients, int nBitrate);
        
        /// <summary>
        /// Tag name and text cross as BSTRs.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(343)]
        public virtual extern enumErrorCodes CastingWmaSetTag(int nCastingUniqueId, [MarshalAs(UnmanagedType.BStr)] string strTagName, [MarshalAs(UnmanagedType.BStr)] string strTagText);
        
        /// <summary>
        /// Both ref ints must be assigned before the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(344)]
        public virtual extern enumErrorCodes CastingWmaGetInfo(int nCastingUniqueId, ref int nConnectedClients, ref int nOutputPort);
        
        /// <summary>
        /// Returns a bool for an int id.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(345)]
        public virtual extern bool CastingIsActive(int nCastingUniqueId);
        
        /// <summary>
        /// Returns an int count.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(346)]
        public virtual extern int CastingWmaConnectedIPGetCount(int nCastingUniqueId);
        
        /// <summary>
        /// Returns a string for an int index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(347)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string CastingWmaConnectedIPGetDesc(int nCastingUniqueId, int nIndexIP);
        
        /// <summary>
        /// Takes an enumBoolean and three float levels.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(349)]
        public virtual extern enumErrorCodes NormalizationEnable(short nPlayer, enumBoolean bEnable, float fTargetLevelPerc, float fBelowLevelPerc, float fAboveLevelPerc);
        
        /// <summary>
        /// Takes one player index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(350)]
        public virtual extern enumErrorCodes StreamOutputSpeakersRearAndCenterSwap(short nPlayer);
        
        /// <summary>
        /// Returns void and takes one BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(351)]
        public virtual extern void AudioExtensionAdd([MarshalAs(UnmanagedType.BStr)] string strExtension);
        
        /// <summary>
        /// Extends PlaySoundFromRecorder with short input device and channel indices.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(352)]
        public virtual extern enumErrorCodes PlaySoundFromRecorderEx(short nPlayer, [ComAliasName("stdole.OLE_HANDLE")] int hWndRecorderCtrl, enumBoolean bMono, short nInputDevice, short nInputChannel);
        
        /// <summary>
        /// Takes a VARIANT buffer with an int length.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(353)]
        public virtual extern enumErrorCodes LoadSoundFromMemorySync(short nPlayer, [MarshalAs(UnmanagedType.Struct)] object pBuffer, int nBufferLen);
        
        /// <summary>
        /// Returns an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(354)]
        public virtual extern int GetSoundOriginalDuration(short nPlayer);
        
        /// <summary>
        /// Text form of GetSoundOriginalDuration.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(355)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetFormattedSoundOriginalDuration(short nPlayer);
        
        /// <summary>
        /// Hidden. Takes an enumBoolean but returns a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(356)]
        [TypeLibFunc(((short)(0x0040)))]
        public virtual extern bool EnableFloatingPointQuality(enumBoolean bEnable);
        
        /// <summary>
        /// Takes only a player index.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(357)]
        public virtual extern enumErrorCodes PlaySoundDisableLoop(short nPlayer);
        
        /// <summary>
        /// Returns a string.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(358)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetWmaCodecString(short nPlayer);
        
        /// <summary>
        /// DispId -552 is the standard OLE dispatch id for a control's About box. Takes no
        /// arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-552)]
        public virtual extern void AboutBox();
    }
}

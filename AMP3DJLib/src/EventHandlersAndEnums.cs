/*
 * Declares the delegate types that fix the signature of each event a player can raise, and the
 * enums that give names to the integer options, formats, presets, states and result codes passed
 * to and from it. Three of the enums (enumBoolean, enumErrorCodes and enumEventLoadStreamResults)
 * also appear as delegate parameter types, so they shape event data as well as settings. Every
 * enum member has an explicit value, so the number behind a name does not depend on where the
 * member is listed. Nothing here runs: the file holds only type declarations.
 */
namespace AMP3DJLib {
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// ComVisible(false) leaves this delegate out of the assembly's COM type information; every
    /// delegate below carries the same attribute. All delegates except VolumeCurveDesignerChanged,
    /// WarnNoOutputDevice and WmaNetworkClientConnect take a short nPlayer as their first
    /// parameter.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_DownloadCompleteEventHandler(short nPlayer);
    
    /// <summary>
    /// Progress arrives as a short nPercentage. This (short, short) shape is shared by
    /// ExportToWavPerc, PlayListLoadPerc, WaveAnalysisPerc, OutputDeviceChanged, SoundLoaded and
    /// others below, so one handler method can be converted to any of those delegate types. The
    /// resulting delegate instances are still distinct types and cannot be assigned to one another.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_DownloadPercentageEventHandler(short nPlayer, short nPercentage);
    
    /// <summary>
    /// nNewDuration is an int here, while SoundDurationChanged carries its new duration as a float.
    /// A single handler method therefore cannot serve both delegates, even though both report a
    /// duration change.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_DurationChangedEventHandler(short nPlayer, int nNewDuration);
    
    /// <summary>
    /// Takes only the short nPlayer, like FadeInCompleted, SoundDone, SoundPaused and the other
    /// one-short delegates. Any method with a single short parameter and a void return can be
    /// attached to each of them.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_EqualizerLoadedEventHandler(short nPlayer);
    
    /// <summary>
    /// Shares the (short, short) progress shape with DownloadPercentage. It falls between
    /// ExportToWavStart and ExportToWavStop by name only; nothing in these types enforces that
    /// order.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_ExportToWavPercEventHandler(short nPlayer, short nPercentage);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_ExportToWavStartEventHandler(short nPlayer);
    
    /// <summary>
    /// nTotalSize is an int, so the size it reports cannot exceed Int32.MaxValue (2,147,483,647).
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_ExportToWavStopEventHandler(short nPlayer, int nTotalSize);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_FadeInCompletedEventHandler(short nPlayer);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_FadeInStartedEventHandler(short nPlayer);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_FadeOutCompletedEventHandler(short nPlayer);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_FadeOutStartedEventHandler(short nPlayer);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_FadingPointReachedEventHandler(short nPlayer);
    
    /// <summary>
    /// fVolume is a float. The fading delegates above carry no value besides nPlayer, so this is
    /// the only one of the fade group that delivers a level.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_FadingVolumeChangedEventHandler(short nPlayer, float fVolume);
    
    /// <summary>
    /// MarshalAs(UnmanagedType.BStr) makes the interop marshaller convert strLine as a COM BSTR, a
    /// length-prefixed wide-character string, whenever the delegate crosses the managed/unmanaged
    /// boundary. Every string parameter in this file uses the same setting.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_LrcAdvanceTimeLineFullEventHandler(short nPlayer, int nLineIndex, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strLine, int nPosition);
    
    /// <summary>
    /// bIsEnhanced is an enumBoolean, not a bool, so the handler receives an integer-backed value.
    /// Any int can be cast to an enum, so a value other than 0 or 1 matches neither member, and a
    /// test such as == BOOL_TRUE would then read as false.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_LrcFileAvailableEventHandler(short nPlayer, enumBoolean bIsEnhanced);
    
    /// <summary>
    /// Has the same parameter list as LrcAdvanceTimeLineFull: an int line index, a BStr line and an
    /// int position. One handler method can therefore be used for both.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_LrcRealTimeLineFullEventHandler(short nPlayer, int nLineIndex, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strLine, int nPosition);
    
    /// <summary>
    /// Differs from the full-line delegates by adding an int nDuration after nPosition. It names
    /// its index nIndex rather than nLineIndex, so a handler written for a full-line delegate does
    /// not fit here.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_LrcRealTimeLinePortionEventHandler(short nPlayer, int nIndex, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strLinePortion, int nPosition, int nDuration);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_MetaTagChangedEventHandler(short nPlayer);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_OutputDeviceChangedEventHandler(short nPlayer, short nOutput);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_PCMTotalSizeReadEventHandler(short nPlayer, int nDataSize);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_PlayListDoneEventHandler(short nPlayer);
    
    /// <summary>
    /// bSuccess uses enumBoolean, whose zero value is BOOL_FALSE. A zero-initialized or unset value
    /// therefore reads as failure.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_PlayListLoadDoneEventHandler(short nPlayer, enumBoolean bSuccess);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_PlayListLoadPercEventHandler(short nPlayer, short nPercentage);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_PlayListLoadStartEventHandler(short nPlayer);
    
    /// <summary>
    /// Like PlayListStreamLoaded and SoundLoaded, this carries a short nItemIndex after nPlayer.
    /// That range ends at Int16.MaxValue (32,767).
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_PlayListSoundLoadFailureEventHandler(short nPlayer, short nItemIndex);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_PlayListStreamLoadedEventHandler(short nPlayer, short nItemIndex);
    
    /// <summary>
    /// Adds a BStr strTag after the item index. This sets it apart from the plain (short, short)
    /// item delegates, so their handlers do not fit.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_PlaylistSoundLoadedEventHandler(short nPlayer, short nItemIndex, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strTag);
    
    /// <summary>
    /// nRemainingLoops is an int, so the remaining count ranges up to Int32.MaxValue.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_RangeLoopDoneEventHandler(short nPlayer, int nRemainingLoops);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_ServerClosedEventHandler(short nPlayer);
    
    /// <summary>
    /// Delivers two int positions in one call, the initial one first and the final one second.
    /// Swapping the parameters in a handler compiles but reverses their meaning, because both have
    /// the same type.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_SilencePositionAvailableEventHandler(short nPlayer, int nInitialSilencePos, int nFinalSilencePos);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundClosedEventHandler(short nPlayer);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundDoneEventHandler(short nPlayer);
    
    /// <summary>
    /// The new duration is a float here, unlike the int used by DurationChanged.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundDurationChangedEventHandler(short nPlayer, float fNewDuration);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundLoadedEventHandler(short nPlayer, short nItemIndex);
    
    /// <summary>
    /// nResult is a full enumErrorCodes value rather than a success flag. A handler must compare it
    /// with ERR_NOERROR or with specific members to learn the outcome.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundLyricsAvailableEventHandler(short nPlayer, enumErrorCodes nResult);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundPausedEventHandler(short nPlayer);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundPlayingEventHandler(short nPlayer);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundStoppedEventHandler(short nPlayer);
    
    /// <summary>
    /// Reports its outcome through enumErrorCodes, the same way SoundLyricsAvailable does. The two
    /// delegates have identical parameter lists.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundSyncLoadedEventHandler(short nPlayer, enumErrorCodes nResult);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_SpectrumValueChangeEventHandler(short nPlayer);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_StreamConnectingEventHandler(short nPlayer);
    
    /// <summary>
    /// nResult is an enumEventLoadStreamResults, where 0 is STREAM_LOAD_FAIL. A zero or default
    /// value means failure, not success.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_StreamLoadedEventHandler(short nPlayer, enumEventLoadStreamResults nResult);
    
    /// <summary>
    /// Combines an enumBoolean outcome with a BStr strItemURL. The string is marshalled even when
    /// bSuccess is BOOL_FALSE, so a handler cannot rely on the outcome alone to decide whether
    /// strItemURL was passed.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_StreamLoadedFromInetPlaylistEventHandler(short nPlayer, enumBoolean bSuccess, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strItemURL);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_StreamQueueStalledEventHandler(short nPlayer);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_TriggerReachedEventHandler(short nPlayer, short nTriggerID);
    
    /// <summary>
    /// Both peaks arrive as shorts, so each lies in the range -32,768 to 32,767. They are the
    /// second and third parameters, left before right.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_VUMeterValueChangeEventHandler(short nPlayer, short nPeakLeft, short nPeakRight);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_VolumeAutomationLoadedEventHandler(short nPlayer);
    
    /// <summary>
    /// The point is named by a BStr string, and its position is a float rather than an int, unlike
    /// most positions in these delegates.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_VolumeAutomationPointReachedEventHandler(short nPlayer, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strVolumePointName, float fPosition);
    
    /// <summary>
    /// The first parameter is an int nDesignerUniqueId, not a player number, followed by four
    /// shorts in left-X, left-Y, right-X, right-Y order. Because all four have the same type, the
    /// compiler cannot catch a handler that reads them in a different order.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_VolumeCurveDesignerChangedEventHandler(int nDesignerUniqueId, short nLeftX, short nLeftY, short nRightX, short nRightY);
    
    /// <summary>
    /// nIdVST is an int, while the editor size arrives as two shorts, width before height.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_VstEditorResizedEventHandler(short nPlayer, int nIdVST, short nWidth, short nHeight);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_VstParamChangedEventHandler(short nPlayer, int nIdVST);
    
    /// <summary>
    /// The only delegate with no parameters, so the event carries no player number. Any
    /// parameterless void method can be attached to it.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_WarnNoOutputDeviceEventHandler();
    
    /// <summary>
    /// Its first three parameters match WaveAnalysisStop; it then adds two int maximum-peak values,
    /// left then right.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_WaveAnalysisDoneEventHandler(short nPlayer, int nTotalPeaksDetected, float fPeakDurationInMs, int nMaxPeakLeft, int nMaxPeakRight);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_WaveAnalysisPercEventHandler(short nPlayer, short nPercentage);
    
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_WaveAnalysisStartEventHandler(short nPlayer);
    
    /// <summary>
    /// A handler for this delegate cannot be reused for WaveAnalysisDone, because Done takes two
    /// more parameters.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_WaveAnalysisStopEventHandler(short nPlayer, int nTotalPeaksDetected, float fPeakDurationInMs);
    
    /// <summary>
    /// Identifies its source by an int nCastingUniqueId instead of a player number. It reports the
    /// connection state as an enumBoolean and the address as a BStr string.
    /// </summary>
    [System.Runtime.InteropServices.ComVisible(false)]
    public delegate void _DAmp3djEvents_WmaNetworkClientConnectEventHandler(int nCastingUniqueId, enumBoolean bConnected, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strIP);
    
    /// <summary>
    /// The values run contiguously from 0 to 8, and default(enumAIFFEncodeModes) is 0, which is
    /// AIFF_ENCODE_PCM_U8.
    /// </summary>
    public enum enumAIFFEncodeModes {
        
        AIFF_ENCODE_PCM_U8 = 0,
        
        AIFF_ENCODE_PCM_S8 = 1,
        
        AIFF_ENCODE_PCM_S16 = 2,
        
        AIFF_ENCODE_PCM_S24 = 3,
        
        AIFF_ENCODE_PCM_S32 = 4,
        
        AIFF_ENCODE_FLOAT32 = 5,
        
        AIFF_ENCODE_G711_ULAW = 6,
        
        AIFF_ENCODE_G711_ALAW = 7,
        
        AIFF_ENCODE_GSM_610 = 8,
    }
    
    /// <summary>
    /// Numbers the same sample formats differently from the AIFF enum: AU_ENCODE_PCM_S16 is 1,
    /// while AIFF_ENCODE_PCM_S16 is 2. Converting one mode to the other by casting through int
    /// therefore selects a different format.
    /// </summary>
    public enum enumAUEncodeModes {
        
        AU_ENCODE_PCM_S8 = 0,
        
        AU_ENCODE_PCM_S16 = 1,
        
        AU_ENCODE_PCM_S24 = 2,
        
        AU_ENCODE_PCM_S32 = 3,
        
        AU_ENCODE_FLOAT32 = 4,
        
        AU_ENCODE_G711_ULAW = 5,
        
        AU_ENCODE_G711_ALAW = 6,
        
        AU_ENCODE_G721_ADPCM_32 = 7,
        
        AU_ENCODE_G723_ADPCM_24 = 8,
        
        AU_ENCODE_G723_ADPCM_40 = 9,
    }
    
    /// <summary>
    /// Has only two members. Casting any int other than 0 or 1 produces a value that Enum.IsDefined
    /// reports as undefined.
    /// </summary>
    public enum enumAacEncodeModes {
        
        AAC_ENCODE_VBR_QUALITY = 0,
        
        AAC_ENCODE_CUSTOM = 1,
    }
    
    public enum enumAcmEncodeModes {
        
        ACM_ENCODE_USE_CODEC_INDEX = 0,
        
        ACM_ENCODE_USE_WAV_FORMAT = 1,
        
        ACM_ENCODE_USE_WAV_FORMAT_FROM_URL = 2,
    }
    
    /// <summary>
    /// Starts at 100, so default(enumAnalyzerResolutions), which is 0, is not a named member. An
    /// unassigned field of this type holds an undefined value rather than WAVEANALYZER_RES_MINIMUM.
    /// The members rise by one up to 106.
    /// </summary>
    public enum enumAnalyzerResolutions {
        
        WAVEANALYZER_RES_MINIMUM = 100,
        
        WAVEANALYZER_RES_VERY_LOW = 101,
        
        WAVEANALYZER_RES_LOW = 102,
        
        WAVEANALYZER_RES_MIDDLE = 103,
        
        WAVEANALYZER_RES_HIGH = 104,
        
        WAVEANALYZER_RES_VERY_HIGH = 105,
        
        WAVEANALYZER_RES_MAXIMUM = 106,
    }
    
    public enum enumAsioChannelModes {
        
        ASIO_CHANNEL_MODE_MULTI = 0,
        
        ASIO_CHANNEL_MODE_STEREO = 1,
        
        ASIO_CHANNEL_MODE_MIRROR_STEREO = 2,
        
        ASIO_CHANNEL_MODE_MIRROR_MONO = 3,
    }
    
    /// <summary>
    /// The zero value, and so the default, is AUDIO_RENDERER_MODE_CUSTOM.
    /// </summary>
    public enum enumAudioRendererModes {
        
        AUDIO_RENDERER_MODE_CUSTOM = 0,
        
        AUDIO_RENDERER_MODE_CUSTOM_RESAMPLE_STEREO = 1,
        
        AUDIO_RENDERER_MODE_CUSTOM_NO_SURROUND = 2,
        
        AUDIO_RENDERER_MODE_DS_STANDARD = 3,
        
        AUDIO_RENDERER_MODE_NULL = 4,
    }
    
    public enum enumBPMSources {
        
        BPM_SOURCE_NONE = 0,
        
        BPM_SOURCE_IN = 1,
        
        BPM_SOURCE_OUT = 2,
    }
    
    public enum enumBitmapModes {
        
        BITMAP_MODE_TOP_LEFT = 0,
        
        BITMAP_MODE_CENTER = 1,
        
        BITMAP_MODE_STRETCH = 2,
        
        BITMAP_MODE_TILE = 3,
    }
    
    /// <summary>
    /// C# allows no direct cast from bool to an enum, so a bool must first be turned into 0 or 1;
    /// for example, (enumBoolean)(flag ? 1 : 0) gives BOOL_TRUE when flag is true.
    /// </summary>
    public enum enumBoolean {
        
        BOOL_FALSE = 0,
        
        BOOL_TRUE = 1,
    }
    
    /// <summary>
    /// Values 0 to 6 give the same format names as the AU enum for the same numbers (S8 is 0
    /// through G711_ALAW at 6). For those seven values a cast between the two enums keeps the
    /// format name. The AIFF enum is shifted by one because it begins with U8.
    /// </summary>
    public enum enumCAFEncodeModes {
        
        CAF_ENCODE_PCM_S8 = 0,
        
        CAF_ENCODE_PCM_S16 = 1,
        
        CAF_ENCODE_PCM_S24 = 2,
        
        CAF_ENCODE_PCM_S32 = 3,
        
        CAF_ENCODE_FLOAT32 = 4,
        
        CAF_ENCODE_G711_ULAW = 5,
        
        CAF_ENCODE_G711_ALAW = 6,
    }
    
    public enum enumCastEncodeModes {
        
        CAST_ENCODE_QUALITY = 0,
        
        CAST_ENCODE_BITRATE = 1,
    }
    
    public enum enumCdActions {
        
        CD_ACTION_OPEN = 0,
        
        CD_ACTION_CLOSE = 1,
    }
    
    public enum enumCdCoverSizes {
        
        CD_COVER_SIZE_SMALL = 0,
        
        CD_COVER_SIZE_MEDIUM = 1,
        
        CD_COVER_SIZE_LARGE = 2,
    }
    
    public enum enumCdIdCodes {
        
        CD_IDENTIF_TEXT = 0,
        
        CD_IDENTIF_CDDB = 1,
    }
    
    /// <summary>
    /// The default, 0, is CD_STATUS_OPEN, so an unset state reads as open rather than busy or
    /// ready.
    /// </summary>
    public enum enumCdStates {
        
        CD_STATUS_OPEN = 0,
        
        CD_STATUS_CLOSED = 1,
        
        CD_STATUS_READY = 2,
        
        CD_STATUS_BUSY = 3,
    }
    
    /// <summary>
    /// Five members from 0 to 4, with CDDB_ALBUM_TITLE as the default.
    /// </summary>
    public enum enumCddbAlbumInfo {
        
        CDDB_ALBUM_TITLE = 0,
        
        CDDB_ALBUM_ARTIST = 1,
        
        CDDB_ALBUM_YEAR = 2,
        
        CDDB_ALBUM_GENRE = 3,
        
        CDDB_ALBUM_CLIENT_INFO = 4,
    }
    
    /// <summary>
    /// CHANNELS_BOTH is 0, so an unset channel value selects both channels.
    /// </summary>
    public enum enumChannels {
        
        CHANNELS_BOTH = 0,
        
        CHANNELS_LEFT = 1,
        
        CHANNELS_RIGHT = 2,
    }
    
    /// <summary>
    /// Nine effects, numbered 0 to 8.
    /// </summary>
    public enum enumDirectXEffects {
        
        DX_CHORUS = 0,
        
        DX_COMPRESSOR = 1,
        
        DX_DISTORTION = 2,
        
        DX_ECHO = 3,
        
        DX_FLANGER = 4,
        
        DX_GARGLE = 5,
        
        DX_I3DL2REVERB = 6,
        
        DX_PARAMEQ = 7,
        
        DX_REVERB = 8,
    }
    
    /// <summary>
    /// The enum has no [Flags] attribute, and the combined members are their own values, 2 and 3.
    /// OR-ing the two single drivers gives 0 | 1 = 1, which is DRIVER_TYPE_ASIO, not a combination
    /// of both.
    /// </summary>
    public enum enumDriverTypes {
        
        DRIVER_TYPE_DIRECT_SOUND = 0,
        
        DRIVER_TYPE_ASIO = 1,
        
        DRIVER_TYPE_BOTH_DS_FIRST = 2,
        
        DRIVER_TYPE_BOTH_ASIO_FIRST = 3,
    }
    
    public enum enumDspExternalFunctions {
        
        DSP_FUNC_CALLBACK = 0,
        
        DSP_FUNC_PARAMS_GET = 1,
        
        DSP_FUNC_PARAMS_SET = 2,
        
        DSP_FUNC_COMMAND_SEND = 3,
        
        DSP_FUNC_EDITOR_DISPLAY = 4,
        
        DSP_FUNC_EDITOR_GET_INFO = 5,
    }
    
    /// <summary>
    /// EAX_NONE is -1, outside the zero-based preset range. Since default(enumEaxEffects) is 0, a
    /// zero-initialized field selects EAX_GENERIC; code that wants no effect must set EAX_NONE
    /// explicitly.
    /// </summary>
    public enum enumEaxEffects {
        
        EAX_NONE = -1,
        
        EAX_GENERIC = 0,
        
        EAX_PADDEDCELL = 1,
        
        EAX_ROOM = 2,
        
        EAX_BATHROOM = 3,
        
        EAX_LIVINGROOM = 4,
        
        EAX_STONEROOM = 5,
        
        EAX_AUDITORIUM = 6,
        
        EAX_CONCERTHALL = 7,
        
        EAX_CAVE = 8,
        
        EAX_ARENA = 9,
        
        EAX_HANGAR = 10,
        
        EAX_CARPETEDHALLWAY = 11,
        
        EAX_HALLWAY = 12,
        
        EAX_STONECORRIDOR = 13,
        
        EAX_ALLEY = 14,
        
        EAX_FOREST = 15,
        
        EAX_CITY = 16,
        
        EAX_MOUNTAINS = 17,
        
        EAX_QUARRY = 18,
        
        EAX_PLAIN = 19,
        
        EAX_PARKINGLOT = 20,
        
        EAX_SEWERPIPE = 21,
        
        EAX_UNDERWATER = 22,
        
        EAX_DRUGGED = 23,
        
        EAX_DIZZY = 24,
        
        EAX_PSYCHOTIC = 25,
    }
    
    /// <summary>
    /// Twenty members run from 0 to 19. The default, 0, is ENCODING_FORMAT_NOFILE. AIFF, AU, CAF,
    /// FLAC, AAC and ACM also have encode-mode enums of matching name in this file.
    /// </summary>
    public enum enumEncodingFormats {
        
        ENCODING_FORMAT_NOFILE = 0,
        
        ENCODING_FORMAT_WAV = 1,
        
        ENCODING_FORMAT_MP3 = 2,
        
        ENCODING_FORMAT_WMA = 3,
        
        ENCODING_FORMAT_OGG = 4,
        
        ENCODING_FORMAT_WAV_IEEE_FLOAT = 5,
        
        ENCODING_FORMAT_AAC = 6,
        
        ENCODING_FORMAT_ACM = 7,
        
        ENCODING_FORMAT_AIFF = 8,
        
        ENCODING_FORMAT_AU = 9,
        
        ENCODING_FORMAT_PAF = 10,
        
        ENCODING_FORMAT_SVX = 11,
        
        ENCODING_FORMAT_NIST = 12,
        
        ENCODING_FORMAT_IRCAM = 13,
        
        ENCODING_FORMAT_VOC = 14,
        
        ENCODING_FORMAT_W64 = 15,
        
        ENCODING_FORMAT_PVF = 16,
        
        ENCODING_FORMAT_CAF = 17,
        
        ENCODING_FORMAT_RAW = 18,
        
        ENCODING_FORMAT_FLAC = 19,
    }
    
    /// <summary>
    /// Seventeen presets numbered 0 to 16, with the first as the default.
    /// </summary>
    public enum enumEqualizerPresets {
        
        EQU_PRESET_WINAMP_CLASSICAL = 0,
        
        EQU_PRESET_WINAMP_CLUB = 1,
        
        EQU_PRESET_WINAMP_DANCE = 2,
        
        EQU_PRESET_WINAMP_FULL_BASS = 3,
        
        EQU_PRESET_WINAMP_FULL_BASS_TREBLE = 4,
        
        EQU_PRESET_WINAMP_FULL_TREBLE = 5,
        
        EQU_PRESET_WINAMP_LAPTOP_SPEAKERS = 6,
        
        EQU_PRESET_WINAMP_LARGE_HALL = 7,
        
        EQU_PRESET_WINAMP_LIVE = 8,
        
        EQU_PRESET_WINAMP_PARTY = 9,
        
        EQU_PRESET_WINAMP_POP = 10,
        
        EQU_PRESET_WINAMP_REGGAE = 11,
        
        EQU_PRESET_WINAMP_ROCK = 12,
        
        EQU_PRESET_WINAMP_SKA = 13,
        
        EQU_PRESET_WINAMP_SOFT = 14,
        
        EQU_PRESET_WINAMP_SOFT_ROCK = 15,
        
        EQU_PRESET_WINAMP_TECHNO = 16,
    }
    
    /// <summary>
    /// ERR_NOERROR is 0, which is also default(enumErrorCodes), so an unassigned result field reads
    /// as success. Listing WARNING_TRIGGER_REMOVED first does not change any number, because every
    /// member sets its value explicitly.
    /// </summary>
    public enum enumErrorCodes {
        
        WARNING_TRIGGER_REMOVED = 1,
        
        ERR_NOERROR = 0,
        
        ERR_INVALID_PLAYER = -1,
        
        ERR_NOT_ENOUGH_MEMORY = -2,
        
        ERR_VALUE_OUT_OF_RANGE = -3,
        
        ERR_INVALID_WINDOW = -4,
        
        ERR_INVALID_DS_CARD = -5,
        
        ERR_INVALID_FILE = -6,
        
        ERR_INVALID_PLAYLIST_FILE = -7,
        
        ERR_CANNOT_CREATE_FILE = -8,
        
        ERR_INVALID_SOURCE_POS = -9,
        
        ERR_INVALID_DEST_POS = -10,
        
        ERR_INVALID_MIXER = -11,
        
        ERR_FX_EFFECT_UNAVAILABLE = -12,
        
        ERR_BUFFERING = -13,
        
        ERR_ALREADY_INITIALIZED = -14,
        
        ERR_INTERNET_UNAVAILABLE = -15,
        
        ERR_TIMEOUT = -16,
        
        ERR_EAX_UNAVAILABLE = -17,
        
        ERR_DMOFX_UNAVAILABLE = -18,
        
        ERR_DIRECTX_OLDER = -19,
        
        ERR_SOUND_NOT_LOADED = -20,
        
        ERR_INVALID_FORMAT = -21,
        
        ERR_INVALID_DRIVER = -22,
        
        ERR_CANNOT_LOAD_FOR_MIXING = -23,
        
        ERR_NOT_LOADED_FOR_MIXING = -24,
        
        ERR_CHANGING_TEMPO = -25,
        
        ERR_CHANGING_RATE = -26,
        
        ERR_CHANGING_PITCH = -27,
        
        ERR_EQUALIZER_BAND_UNAVAILABLE = -28,
        
        ERR_FEEDBACK_ALREADY_AVAILABLE = -29,
        
        ERR_FEEDBACK_NOT_CREATED = -30,
        
        ERR_CANNOT_FADE_ON_SAME_PLAYER = -31,
        
        ERR_FADER_NOT_READY = -32,
        
        ERR_TRIGGER_ALREADY_EXISTS = -33,
        
        ERR_TRIGGER_NOT_FOUND = -34,
        
        ERR_INVALID_CD_DRIVE = -35,
        
        ERR_CD_DRIVE_NOT_READY = -36,
        
        ERR_CD_INVALID_TRACK = -37,
        
        ERR_CD_INVALID_ACTION = -38,
        
        ERR_CD_INVALID_IDENTIF_CODE = -39,
        
        ERR_CD_IDENTIF_UNAVAIL = -40,
        
        ERR_CD_TRACK_NOAUDIO = -41,
        
        ERR_CD_DRIVE_BUSY = -42,
        
        ERR_CANNOT_FADE_PLAYER_A = -43,
        
        ERR_CANNOT_FADE_PLAYER_B = -44,
        
        ERR_CANNOT_FADE_SMALL_SONGS = -45,
        
        ERR_FADER_BOTH_PLAYING = -46,
        
        ERR_CANNOT_LOAD_FOR_FADING = -47,
        
        ERR_INFO_UNAVAILABLE = -48,
        
        ERR_NOT_INITIALIZED = -49,
        
        ERR_INVALID_INPUT_DEVICE = -50,
        
        ERR_INVALID_INPUT_CHANNEL = -51,
        
        ERR_INVALID_RECORDER = -52,
        
        ERR_INVALID_INPUT_FORMAT = -53,
        
        ERR_OPENING_REC_SILENCE_LOGFILE = -54,
        
        ERR_CD_COVER_URL_NOT_AVAILABLE = -55,
        
        ERR_CD_COVER_FILE_NOT_AVAILABLE = -56,
        
        ERR_CDDB_QUERY_FAILED = -57,
        
        ERR_CDDB_INFO_NOT_AVAIL = -58,
        
        ERR_CDDB_DATA_NOT_AVAIL = -59,
        
        ERR_CDDB_SERVERS_NOT_AVAIL = -60,
        
        ERR_CDDB_CONNECTION_FAILURE = -61,
        
        ERR_CD_MCI_ERROR = -62,
        
        ERR_INTERNET_NOT_CONNECTED = -63,
        
        ERR_RECORDER_BUSY = -64,
        
        ERR_SOUND_WAVEFORM_NOT_ANALYSED = -65,
        
        ERR_SPEAKERS_DISABLED = -66,
        
        ERR_SPEAKER_REAR_UNSUPPORTED = -67,
        
        ERR_SPEAKER_CENTER_LFE_UNSUPPORTED = -68,
        
        ERR_SPEAKER_REAR_CENTER_UNSUPPORTED = -69,
        
        ERR_SPEAKER_NEEDS_MONO = -70,
        
        ERR_INVALID_SPEAKERS_CONFIG = -71,
        
        ERR_SOUND_WAV_NOT_IN_MEMORY = -72,
        
        ERR_RECORDER_EMPTY = -73,
        
        ERR_REVERSED_SOUND_NOT_AVAIL = -74,
        
        ERR_INVALID_EQUALIZER_FILE = -75,
        
        ERR_EQUALIZER_BAND_NOT_AVAIL = -76,
        
        ERR_ACM_CODEC_FORMAT_UNSUPPORTED = -77,
        
        ERR_ACM_CODEC_CANCEL = -78,
        
        ERR_WAV_DATA_NOT_ENOUGH_ROOM = -79,
        
        ERR_INVALID_POSITION = -80,
        
        ERR_NO_SELECTION_AVAIL = -81,
        
        ERR_INVALID_EXPORT_SETTINGS = -82,
        
        ERR_ENCODER_NOT_AVAILABLE = -83,
        
        ERR_ENCODER_ERROR = -84,
        
        ERR_CANNOT_MIX_REMOTE_URL = -85,
        
        ERR_FTP_CONNECTION_FAILED = -86,
        
        ERR_FTP_DIRECTORY_NOT_FOUND = -87,
        
        ERR_FTP_UPLOAD_FAILURE = -88,
        
        ERR_FTP_UPLOAD_CANCELED = -89,
        
        ERR_SOCKET_NOT_AVAILABLE = -90,
        
        ERR_DSP_INVALID_DLL = -91,
        
        ERR_DSP_FUNCTION_NOT_AVAIL = -92,
        
        ERR_DSP_INVALID_ID = -93,
        
        ERR_DSP_FAILURE = -94,
        
        ERR_DSP_IS_NOT_EXTERNAL = -95,
        
        ERR_REVERSE_NOT_AVAILABLE = -96,
        
        ERR_MEMORY_REC_SESSION = -97,
        
        ERR_UNAVAIL_EDITION = -98,
        
        ERR_TOO_MANY_PLAYERS = -99,
        
        /// <summary>
        /// ERR_GENERIC sits at -100, within the run of consecutive negative codes, not at one end
        /// of the range.
        /// </summary>
        ERR_GENERIC = -100,
        
        ERR_VST_FILE_NOT_FOUND = -101,
        
        ERR_VST_INVALID_ID = -102,
        
        ERR_VST_FAILURE = -103,
        
        ERR_VST_NOT_LOADED = -104,
        
        ERR_VST_NOT_COMPATIBLE = -105,
        
        ERR_VST_NO_EDITOR_AVAIL = -106,
        
        ERR_VST_EDITOR_IS_VISIBLE = -107,
        
        ERR_VST_INVALID_PROGRAM = -108,
        
        ERR_INVALID_EDITOR = -109,
        
        ERR_EDITOR_BUSY = -110,
        
        ERR_EDITOR_EMPTY = -111,
        
        ERR_ALREADY_EXISTS = -112,
        
        ERR_NOT_FOUND = -113,
        
        ERR_PLAYER_BUSY = -114,
        
        ERR_DELAYED_PLAYBACK_OVERLAP = -115,
        
        ERR_NO_UNDO_AVAILABLE = -116,
        
        ERR_RAW_PCM_WITHOUT_HEADER = -117,
        
        ERR_INCOHERENT_REC_SESSION = -118,
        
        ERR_INVALID_FILTER_NAME = -119,
        
        ERR_INVALID_FILTER_TYPE = -120,
        
        ERR_INVALID_WINDOW_TYPE = -121,
        
        ERR_CANNOT_ADD_PLAYER_TO_MIXER = -122,
        
        ERR_OUTPUT_NOT_FOR_MIXING = -123,
        
        ERR_INVALID_CASTING_ID = 124,
        
        ERR_INVALID_ENCODE_MODE = 125,
        
        ERR_INVALID_SERVER_ADDRESS = -126,
        
        ERR_CONNECTION_FAILED = -127,
        
        ERR_INVALID_PASSWORD = -128,
        
        ERR_CASTING_ALREADY_STARTED = -129,
        
        ERR_CONNECTION_DIED = 130,
        
        ERR_INVALID_STREAN_MIXER = -131,
        
        ERR_ASIO_INVALID_DEVICE = -132,
        
        ERR_ASIO_INVALID_CHANNEL = -133,
        
        ERR_ASIO_CPANEL_NOT_AVAILABLE = -134,
        
        ERR_ASIO_SYSTEM_NOT_INITIALIZED = -135,
        
        ERR_ASIO_DEVICE_NOT_INITIALIZED = -136,
        
        ERR_ASIO_CANNOT_START_DEVICE = -137,
        
        ERR_ASIO_INPUT_CHAN_BUSY = -138,
        
        ERR_INVALID_DEVICE = -139,
        
        ERR_CANNOT_CREATE_DS_BUFFER = -140,
        
        ERR_INVALID_DRIVER_TYPE = -141,
        
        ERR_ASIO_DEVICE_ALREADY_STARTED = -142,
        
        ERR_NOT_IMPLEMENTED = -143,
        
        ERR_CANNOT_INIT_GDIPLUS = -144,
        
        ERR_INVALID_ENCR_KEY = -145,
        
        ERR_NOT_QUEUED_SOUND = -146,
        
        ERR_MISSING_NOISE_PROFILE = -147,
        
        ERR_INVALID_BITRATE = -148,
        
        ERR_AUDIO_RENDERERS_ENUM_FAILED = -149,
        
        ERR_NO_AUDIO_RENDERERS = -150,
        
        ERR_INVALID_VIDEO_MIXER_ID = -151,
        
        ERR_PLAYER_NOT_ON_MIXER = -152,
        
        ERR_FONT_NOT_GDIPLUS_COMPATIBLE = -153,
        
        ERR_PL_NOT_AUTOMATION_MODE = -154,
    }
    
    /// <summary>
    /// STREAM_LOAD_FAIL is 0 and therefore the default, so a zeroed result means failure.
    /// </summary>
    public enum enumEventLoadStreamResults {
        
        STREAM_LOAD_FAIL = 0,
        
        STREAM_LOAD_OK = 1,
    }
    
    public enum enumEventStreaming {
        
        STREAMING_BUFFERING = 0,
        
        STREAMING_PLAYING = 1,
    }
    
    /// <summary>
    /// Three members numbered like the first three AU and CAF modes: S8 is 0, S16 is 1 and S24 is
    /// 2.
    /// </summary>
    public enum enumFLACEncodeModes {
        
        FLAC_ENCODE_PCM_S8 = 0,
        
        FLAC_ENCODE_PCM_S16 = 1,
        
        FLAC_ENCODE_PCM_S24 = 2,
    }
    
    public enum enumFadeOutModes {
        
        FADEOUT_LINEAR = 0,
        
        FADEOUT_BREAKDOWN = 1,
    }
    
    /// <summary>
    /// FADE_SINGLE is 0 and thus the default. FADE_SINGLE_PLAYLIST is its own value, 2, not 0 | 1.
    /// </summary>
    public enum enumFadeTypes {
        
        FADE_SINGLE = 0,
        
        FADE_PLAYLIST = 1,
        
        FADE_SINGLE_PLAYLIST = 2,
    }
}

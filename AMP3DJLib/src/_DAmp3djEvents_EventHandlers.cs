using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Diagnostics.CodeAnalysis;

namespace AMP3DJLib {
#if DUPLICATE
    /// <summary>
    /// Handler types are hidden from COM because only managed subscribers use them. Each delegate's
    /// parameter list must match the interface method of the same name in type and order, or the
    /// event cannot be routed to it.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundDoneEventHandler(
        short nPlayer);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundPlayingEventHandler(
        short nPlayer);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundPausedEventHandler(
        short nPlayer);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundStoppedEventHandler(
        short nPlayer);
#endif

#if DUPLICATE
    /// <summary>
    /// nItemIndex identifies the item that was loaded, so handlers can tell playlist entries apart
    /// on one player.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundLoadedEventHandler(
        short nPlayer, 
        short nItemIndex);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_PlayListDoneEventHandler(
        short nPlayer);
#endif

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_DeviceChangeEventHandler();

#if DUPLICATE
    /// <summary>
    /// Left and right peaks arrive as separate shorts in one call, so a handler sees both channels
    /// from the same moment.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_VUMeterValueChangeEventHandler(
        short nPlayer, 
        short nPeakLeft, 
        short nPeakRight);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundClosedEventHandler(
        short nPlayer);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_OutputDeviceChangedEventHandler(
        short nPlayer, 
        short nOutput);
#endif

#if DUPLICATE
    /// <summary>
    /// Unlike most events here, the duration is an int rather than a short, so it holds values
    /// above 32767.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_DurationChangedEventHandler(
        short nPlayer, 
        int nNewDuration);
#endif

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_BPMAvailableEventHandler(
        short nPlayer, 
        float fBpm);

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_FadingVolumeChangedEventHandler(
        short nPlayer, 
        float fVolume);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_FadingPointReachedEventHandler(
        short nPlayer);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_FadeInStartedEventHandler(
        short nPlayer);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_FadeInCompletedEventHandler(
        short nPlayer);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_FadeOutStartedEventHandler(
        short nPlayer);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_FadeOutCompletedEventHandler(
        short nPlayer);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_TriggerReachedEventHandler(
        short nPlayer, 
        short nTriggerID);
#endif

    /// <summary>
    /// nDrive identifies a CD drive, not a player, so it must not be used as a player index.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_CdPlayerStatusChangedEventHandler(
        short nDrive, 
        enumCdStates nCdStatus);

#if DUPLICATE
    /// <summary>
    /// nResult reports success or failure of the load, so a handler must check it before using the
    /// sound.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_SoundSyncLoadedEventHandler(
        short nPlayer, 
        enumErrorCodes nResult);
#endif

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_CdReadTrackStartEventHandler(
        short nDrive, 
        short nTrack);

    /// <summary>
    /// nPercentage reports reading progress for nTrack on nDrive. It arrives between the start and
    /// stop events for that track.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_CdReadTrackPercentageEventHandler(
        short nDrive, 
        short nTrack, 
        short nPercentage);

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_CdReadTrackStopEventHandler(
        short nDrive, 
        short nTrack);

#if DUPLICATE
    /// <summary>
    /// Both silence positions arrive together as ints in one call.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_SilencePositionAvailableEventHandler(
        short nPlayer, 
        int nInitialSilencePos, 
        int nFinalSilencePos);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_RangeLoopDoneEventHandler(
        short nPlayer, 
        int nRemainingLoops);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_PCMTotalSizeReadEventHandler(
        short nPlayer, 
        int nDataSize);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_MetaTagChangedEventHandler(
        short nPlayer);
#endif

#if DUPLICATE
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_DownloadCompleteEventHandler(
        short nPlayer);
#endif

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_DownloadBufferingEventHandler(
        short nPlayer, 
        enumEventStreaming nState);

    /// <summary>
    /// This event carries only a count. The server entries themselves are not passed here.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_CddbServersListAvailableEventHandler(
        short nServersCount);

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_CddbAlbumInfoAvailableEventHandler(
        short nCdDriveIndex, 
        enumBoolean bSuccess);

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_CdCoverURLsAvailableEventHandler(
        short nCdDriveIndex);

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_CdCoverPictureFileAvailableEventHandler(
        short nCdDriveIndex, 
        enumCdCoverSizes nSize);

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_BeatsAvailableOfflineEventHandler(
        short nPlayer, 
        int nBeatsDetected);

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_BeatDetectedRealTimeEventHandler(
        short nPlayer, 
        int nBeatPosition);

    /// <summary>
    /// The BStr attribute makes the name arrive as a managed string. It must stay here, matching
    /// the interface method, or the text is not converted correctly.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_CuePointReachedEventHandler(
        short nPlayer, 
        [MarshalAs(UnmanagedType.BStr)] string strCuePointName, 
        int nPosition);

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_CuePointsLoadedEventHandler(
        short nPlayer);

    /// <summary>
    /// Casting events use an int id, not a player number, so they are matched by nCastingUniqueId.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_CastingPlayerStartEventHandler(
        int nCastingUniqueId);

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_CastingPlayerPercEventHandler(
        int nCastingUniqueId, 
        short nPercentage);

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_CastingPlayerDoneEventHandler(
        int nCastingUniqueId, 
        enumErrorCodes nResult);

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_CastingStreamMixerStartEventHandler(
        int nCastingUniqueId);

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_CastingStreamMixerStopEventHandler(
        int nCastingUniqueId, 
        enumErrorCodes nResult);

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_AudioExtractFromVideoStartEventHandler(
        short nPlayer);

    [ComVisible(false)]
    public delegate void _DAmp3djEvents_AudioExtractFromVideoPercEventHandler(
        short nPlayer, 
        short nPercentage);

    /// <summary>
    /// The result and the output flag arrive together in one call, so a handler can read both
    /// without waiting for another event.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DAmp3djEvents_AudioExtractFromVideoDoneEventHandler(
        short nPlayer, 
        enumBoolean bOutputSwitchedToFile, 
        enumErrorCodes nResult);
}

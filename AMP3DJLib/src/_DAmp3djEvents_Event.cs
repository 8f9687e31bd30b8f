/*
 * Declares the managed subscription surface for the _DAmp3djEvents source interface: one add_ and
 * one remove_ method for every event, each taking that event's own delegate type from the handler
 * declarations. The ComEventInterface attribute pairs this interface with _DAmp3djEvents as the
 * source interface and with _DAmp3djEvents_EventProvider as the provider type, and
 * ComVisible(false) keeps it from being exposed to COM. The members are ordinary methods rather
 * than C# events, so a subscriber calls add_Name(handler) to attach and remove_Name(handler) to
 * detach instead of writing += and -=.
 */
namespace AMP3DJLib
{
    using System.Runtime.InteropServices;


    /// <summary>
    /// Managed event interface of the _DAmp3djEvents source interface, written from its implementers:
    /// _DAmp3djEvents_EventProvider declares each event as an add_/remove_ method pair taking the
    /// event's handler delegate, and Amp3djClass exposes the same pairs.
    /// </summary>
    [ComEventInterface(typeof(_DAmp3djEvents), typeof(_DAmp3djEvents_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComVisible(false)]
    public interface _DAmp3djEvents_Event
    {
        /// <summary>
        /// The parameter type fixes which signature fits, so a method group such as void
        /// OnDone(short nPlayer) converts here. A _DAmp3djEvents_SoundPlayingEventHandler instance
        /// of the same shape does not convert, because delegate types stay distinct even when their
        /// parameters match.
        /// </summary>
        void add_SoundDone(_DAmp3djEvents_SoundDoneEventHandler handler);
        
        /// <summary>
        /// Takes the same delegate type as add_SoundDone, and every event below follows this
        /// pattern of an add_ and a remove_ with one shared handler type.
        /// </summary>
        void remove_SoundDone(_DAmp3djEvents_SoundDoneEventHandler handler);
        
        /// <summary>
        /// SoundPlaying, SoundPaused and SoundStopped each have their own pair. A subscriber that
        /// wants all three state changes attaches three handlers, one per delegate type, even if a
        /// single method backs them all.
        /// </summary>
        void add_SoundPlaying(_DAmp3djEvents_SoundPlayingEventHandler handler);
        
        void remove_SoundPlaying(_DAmp3djEvents_SoundPlayingEventHandler handler);
        
        void add_SoundPaused(_DAmp3djEvents_SoundPausedEventHandler handler);
        
        void remove_SoundPaused(_DAmp3djEvents_SoundPausedEventHandler handler);
        
        void add_SoundStopped(_DAmp3djEvents_SoundStoppedEventHandler handler);
        
        void remove_SoundStopped(_DAmp3djEvents_SoundStoppedEventHandler handler);
        
        /// <summary>
        /// Separate from SoundSyncLoaded and PlaylistSoundLoaded further down. Each of those has
        /// its own delegate type, so attaching here does not subscribe to either of them.
        /// </summary>
        void add_SoundLoaded(_DAmp3djEvents_SoundLoadedEventHandler handler);
        
        void remove_SoundLoaded(_DAmp3djEvents_SoundLoadedEventHandler handler);
        
        void add_PlayListDone(_DAmp3djEvents_PlayListDoneEventHandler handler);
        
        void remove_PlayListDone(_DAmp3djEvents_PlayListDoneEventHandler handler);
        
        /// <summary>
        /// The DeviceChange handler takes no arguments and so carries no player index.
        /// OutputDeviceChanged, two pairs later, is the one whose handler receives both nPlayer and
        /// nOutput.
        /// </summary>
        void add_DeviceChange(_DAmp3djEvents_DeviceChangeEventHandler handler);
        
        void remove_DeviceChange(_DAmp3djEvents_DeviceChangeEventHandler handler);
        
        void add_VUMeterValueChange(_DAmp3djEvents_VUMeterValueChangeEventHandler handler);
        
        void remove_VUMeterValueChange(_DAmp3djEvents_VUMeterValueChangeEventHandler handler);
        
        void add_SoundClosed(_DAmp3djEvents_SoundClosedEventHandler handler);
        
        void remove_SoundClosed(_DAmp3djEvents_SoundClosedEventHandler handler);
        
        void add_OutputDeviceChanged(_DAmp3djEvents_OutputDeviceChangedEventHandler handler);
        
        void remove_OutputDeviceChanged(_DAmp3djEvents_OutputDeviceChangedEventHandler handler);
        
        /// <summary>
        /// Distinct from SoundDurationChanged near the end: the two take different delegate types,
        /// and attaching to one leaves the other unsubscribed.
        /// </summary>
        void add_DurationChanged(_DAmp3djEvents_DurationChangedEventHandler handler);
        
        void remove_DurationChanged(_DAmp3djEvents_DurationChangedEventHandler handler);
        
        /// <summary>
        /// The tempo reaches the handler as a float fBpm, alongside the short player index.
        /// </summary>
        void add_BPMAvailable(_DAmp3djEvents_BPMAvailableEventHandler handler);
        
        void remove_BPMAvailable(_DAmp3djEvents_BPMAvailableEventHandler handler);
        
        /// <summary>
        /// The FadingVolumeChanged handler receives the current fade volume as a float.
        /// FadingPointReached, just below, passes only the player.
        /// </summary>
        void add_FadingVolumeChanged(_DAmp3djEvents_FadingVolumeChangedEventHandler handler);
        
        void remove_FadingVolumeChanged(_DAmp3djEvents_FadingVolumeChangedEventHandler handler);
        
        void add_FadingPointReached(_DAmp3djEvents_FadingPointReachedEventHandler handler);
        
        void remove_FadingPointReached(_DAmp3djEvents_FadingPointReachedEventHandler handler);
        
        /// <summary>
        /// FadeIn and FadeOut each split into Started and Completed pairs. Tracking both fades
        /// fully means attaching, and later detaching, four separate handlers.
        /// </summary>
        void add_FadeInStarted(_DAmp3djEvents_FadeInStartedEventHandler handler);
        
        void remove_FadeInStarted(_DAmp3djEvents_FadeInStartedEventHandler handler);
        
        void add_FadeInCompleted(_DAmp3djEvents_FadeInCompletedEventHandler handler);
        
        void remove_FadeInCompleted(_DAmp3djEvents_FadeInCompletedEventHandler handler);
        
        void add_FadeOutStarted(_DAmp3djEvents_FadeOutStartedEventHandler handler);
        
        void remove_FadeOutStarted(_DAmp3djEvents_FadeOutStartedEventHandler handler);
        
        void add_FadeOutCompleted(_DAmp3djEvents_FadeOutCompletedEventHandler handler);
        
        void remove_FadeOutCompleted(_DAmp3djEvents_FadeOutCompletedEventHandler handler);
        
        /// <summary>
        /// The handler receives nPlayer and nTriggerID as two shorts, so one handler can serve
        /// several triggers by switching on the id.
        /// </summary>
        void add_TriggerReached(_DAmp3djEvents_TriggerReachedEventHandler handler);
        
        void remove_TriggerReached(_DAmp3djEvents_TriggerReachedEventHandler handler);
        
        /// <summary>
        /// First of the CD events, whose handlers take a drive index as their first argument. Here
        /// the state arrives typed as enumCdStates rather than as a raw number.
        /// </summary>
        void add_CdPlayerStatusChanged(_DAmp3djEvents_CdPlayerStatusChangedEventHandler handler);
        
        void remove_CdPlayerStatusChanged(_DAmp3djEvents_CdPlayerStatusChangedEventHandler handler);
        
        /// <summary>
        /// The handler's nResult is typed as enumErrorCodes, so the outcome of the load comes with
        /// this same call.
        /// </summary>
        void add_SoundSyncLoaded(_DAmp3djEvents_SoundSyncLoadedEventHandler handler);
        
        void remove_SoundSyncLoaded(_DAmp3djEvents_SoundSyncLoadedEventHandler handler);
        
        /// <summary>
        /// CdReadTrackStart, CdReadTrackPercentage and CdReadTrackStop all pass nDrive and nTrack.
        /// One set of handlers can follow reads on several drives by matching both values, for
        /// example drive 1 with track 3.
        /// </summary>
        void add_CdReadTrackStart(_DAmp3djEvents_CdReadTrackStartEventHandler handler);
        
        void remove_CdReadTrackStart(_DAmp3djEvents_CdReadTrackStartEventHandler handler);
        
        void add_CdReadTrackPercentage(_DAmp3djEvents_CdReadTrackPercentageEventHandler handler);
        
        void remove_CdReadTrackPercentage(_DAmp3djEvents_CdReadTrackPercentageEventHandler handler);
        
        void add_CdReadTrackStop(_DAmp3djEvents_CdReadTrackStopEventHandler handler);
        
        void remove_CdReadTrackStop(_DAmp3djEvents_CdReadTrackStopEventHandler handler);
        
        void add_SilencePositionAvailable(_DAmp3djEvents_SilencePositionAvailableEventHandler handler);
        
        void remove_SilencePositionAvailable(_DAmp3djEvents_SilencePositionAvailableEventHandler handler);
        
        /// <summary>
        /// The handler gets nRemainingLoops as an int together with the player index.
        /// </summary>
        void add_RangeLoopDone(_DAmp3djEvents_RangeLoopDoneEventHandler handler);
        
        void remove_RangeLoopDone(_DAmp3djEvents_RangeLoopDoneEventHandler handler);
        
        /// <summary>
        /// The handler receives nDataSize as an int, so sizes above 32767 fit, which a short could
        /// not hold.
        /// </summary>
        void add_PCMTotalSizeRead(_DAmp3djEvents_PCMTotalSizeReadEventHandler handler);
        
        void remove_PCMTotalSizeRead(_DAmp3djEvents_PCMTotalSizeReadEventHandler handler);
        
        void add_MetaTagChanged(_DAmp3djEvents_MetaTagChangedEventHandler handler);
        
        void remove_MetaTagChanged(_DAmp3djEvents_MetaTagChangedEventHandler handler);
        
        /// <summary>
        /// DownloadComplete passes only the player. DownloadBuffering adds an enumEventStreaming
        /// nState, and DownloadPercentage near the end is a third, separate pair.
        /// </summary>
        void add_DownloadComplete(_DAmp3djEvents_DownloadCompleteEventHandler handler);
        
        void remove_DownloadComplete(_DAmp3djEvents_DownloadCompleteEventHandler handler);
        
        void add_DownloadBuffering(_DAmp3djEvents_DownloadBufferingEventHandler handler);
        
        void remove_DownloadBuffering(_DAmp3djEvents_DownloadBufferingEventHandler handler);
        
        /// <summary>
        /// StreamLoaded, PlayListStreamLoaded and StreamLoadedFromInetPlaylist are three distinct
        /// pairs. Following every kind of stream load takes three subscriptions.
        /// </summary>
        void add_StreamLoaded(_DAmp3djEvents_StreamLoadedEventHandler handler);
        
        void remove_StreamLoaded(_DAmp3djEvents_StreamLoadedEventHandler handler);
        
        void add_PlayListStreamLoaded(_DAmp3djEvents_PlayListStreamLoadedEventHandler handler);
        
        void remove_PlayListStreamLoaded(_DAmp3djEvents_PlayListStreamLoadedEventHandler handler);
        
        void add_ServerClosed(_DAmp3djEvents_ServerClosedEventHandler handler);
        
        void remove_ServerClosed(_DAmp3djEvents_ServerClosedEventHandler handler);
        
        /// <summary>
        /// WaveAnalysis has Start, Perc and Stop pairs here and a separate WaveAnalysisDone pair
        /// further down. Each of the four needs its own attach.
        /// </summary>
        void add_WaveAnalysisStart(_DAmp3djEvents_WaveAnalysisStartEventHandler handler);
        
        void remove_WaveAnalysisStart(_DAmp3djEvents_WaveAnalysisStartEventHandler handler);
        
        void add_WaveAnalysisPerc(_DAmp3djEvents_WaveAnalysisPercEventHandler handler);
        
        void remove_WaveAnalysisPerc(_DAmp3djEvents_WaveAnalysisPercEventHandler handler);
        
        void add_WaveAnalysisStop(_DAmp3djEvents_WaveAnalysisStopEventHandler handler);
        
        void remove_WaveAnalysisStop(_DAmp3djEvents_WaveAnalysisStopEventHandler handler);
        
        /// <summary>
        /// Note the capital L in PlayListSoundLoadFailure against the lower-case l in
        /// PlaylistSoundLoaded below. The method and delegate names must be matched exactly as
        /// written.
        /// </summary>
        void add_PlayListSoundLoadFailure(_DAmp3djEvents_PlayListSoundLoadFailureEventHandler handler);
        
        void remove_PlayListSoundLoadFailure(_DAmp3djEvents_PlayListSoundLoadFailureEventHandler handler);
        
        /// <summary>
        /// ExportToWavStart, ExportToWavPerc and ExportToWavStop are three separate pairs. Progress
        /// for a whole export needs all three handlers attached.
        /// </summary>
        void add_ExportToWavStart(_DAmp3djEvents_ExportToWavStartEventHandler handler);
        
        void remove_ExportToWavStart(_DAmp3djEvents_ExportToWavStartEventHandler handler);
        
        void add_ExportToWavPerc(_DAmp3djEvents_ExportToWavPercEventHandler handler);
        
        void remove_ExportToWavPerc(_DAmp3djEvents_ExportToWavPercEventHandler handler);
        
        void add_ExportToWavStop(_DAmp3djEvents_ExportToWavStopEventHandler handler);
        
        void remove_ExportToWavStop(_DAmp3djEvents_ExportToWavStopEventHandler handler);
        
        /// <summary>
        /// The CddbServersListAvailable handler gets only a short count. CddbAlbumInfoAvailable,
        /// next, reports nCdDriveIndex together with an enumBoolean bSuccess that the handler
        /// should test.
        /// </summary>
        void add_CddbServersListAvailable(_DAmp3djEvents_CddbServersListAvailableEventHandler handler);
        
        void remove_CddbServersListAvailable(_DAmp3djEvents_CddbServersListAvailableEventHandler handler);
        
        void add_CddbAlbumInfoAvailable(_DAmp3djEvents_CddbAlbumInfoAvailableEventHandler handler);
        
        void remove_CddbAlbumInfoAvailable(_DAmp3djEvents_CddbAlbumInfoAvailableEventHandler handler);
        
        /// <summary>
        /// CdCoverURLsAvailable passes only the drive index. CdCoverPictureFileAvailable adds an
        /// enumCdCoverSizes nSize, so one handler can tell the picture sizes apart.
        /// </summary>
        void add_CdCoverURLsAvailable(_DAmp3djEvents_CdCoverURLsAvailableEventHandler handler);
        
        void remove_CdCoverURLsAvailable(_DAmp3djEvents_CdCoverURLsAvailableEventHandler handler);
        
        void add_CdCoverPictureFileAvailable(_DAmp3djEvents_CdCoverPictureFileAvailableEventHandler handler);
        
        void remove_CdCoverPictureFileAvailable(_DAmp3djEvents_CdCoverPictureFileAvailableEventHandler handler);
        
        void add_SpectrumValueChange(_DAmp3djEvents_SpectrumValueChangeEventHandler handler);
        
        void remove_SpectrumValueChange(_DAmp3djEvents_SpectrumValueChangeEventHandler handler);
        
        void add_EqualizerLoaded(_DAmp3djEvents_EqualizerLoadedEventHandler handler);
        
        void remove_EqualizerLoaded(_DAmp3djEvents_EqualizerLoadedEventHandler handler);
        
        void add_VstParamChanged(_DAmp3djEvents_VstParamChangedEventHandler handler);
        
        void remove_VstParamChanged(_DAmp3djEvents_VstParamChangedEventHandler handler);
        
        void add_VstEditorResized(_DAmp3djEvents_VstEditorResizedEventHandler handler);
        
        void remove_VstEditorResized(_DAmp3djEvents_VstEditorResizedEventHandler handler);
        
        void add_WarnNoOutputDevice(_DAmp3djEvents_WarnNoOutputDeviceEventHandler handler);
        
        void remove_WarnNoOutputDevice(_DAmp3djEvents_WarnNoOutputDeviceEventHandler handler);
        
        /// <summary>
        /// BeatsAvailableOffline passes an int nBeatsDetected, while BeatDetectedRealTime passes an
        /// int nBeatPosition. The two events carry different kinds of value in the same int slot.
        /// </summary>
        void add_BeatsAvailableOffline(_DAmp3djEvents_BeatsAvailableOfflineEventHandler handler);
        
        void remove_BeatsAvailableOffline(_DAmp3djEvents_BeatsAvailableOfflineEventHandler handler);
        
        void add_BeatDetectedRealTime(_DAmp3djEvents_BeatDetectedRealTimeEventHandler handler);
        
        void remove_BeatDetectedRealTime(_DAmp3djEvents_BeatDetectedRealTimeEventHandler handler);
        
        /// <summary>
        /// PlayListLoadStart, PlayListLoadPerc and PlayListLoadDone are separate pairs, attached
        /// and detached one by one.
        /// </summary>
        void add_PlayListLoadStart(_DAmp3djEvents_PlayListLoadStartEventHandler handler);
        
        void remove_PlayListLoadStart(_DAmp3djEvents_PlayListLoadStartEventHandler handler);
        
        void add_PlayListLoadPerc(_DAmp3djEvents_PlayListLoadPercEventHandler handler);
        
        void remove_PlayListLoadPerc(_DAmp3djEvents_PlayListLoadPercEventHandler handler);
        
        void add_PlayListLoadDone(_DAmp3djEvents_PlayListLoadDoneEventHandler handler);
        
        void remove_PlayListLoadDone(_DAmp3djEvents_PlayListLoadDoneEventHandler handler);
        
        /// <summary>
        /// The handler gets the cue point's name as a string plus its int position, so one handler
        /// can serve every cue point by switching on the name.
        /// </summary>
        void add_CuePointReached(_DAmp3djEvents_CuePointReachedEventHandler handler);
        
        void remove_CuePointReached(_DAmp3djEvents_CuePointReachedEventHandler handler);
        
        void add_LrcFileAvailable(_DAmp3djEvents_LrcFileAvailableEventHandler handler);
        
        void remove_LrcFileAvailable(_DAmp3djEvents_LrcFileAvailableEventHandler handler);
        
        void add_LrcAdvanceTimeLineFull(_DAmp3djEvents_LrcAdvanceTimeLineFullEventHandler handler);
        
        void remove_LrcAdvanceTimeLineFull(_DAmp3djEvents_LrcAdvanceTimeLineFullEventHandler handler);
        
        void add_LrcRealTimeLineFull(_DAmp3djEvents_LrcRealTimeLineFullEventHandler handler);
        
        void remove_LrcRealTimeLineFull(_DAmp3djEvents_LrcRealTimeLineFullEventHandler handler);
        
        void add_LrcRealTimeLinePortion(_DAmp3djEvents_LrcRealTimeLinePortionEventHandler handler);
        
        void remove_LrcRealTimeLinePortion(_DAmp3djEvents_LrcRealTimeLinePortionEventHandler handler);
        
        void add_SoundDurationChanged(_DAmp3djEvents_SoundDurationChangedEventHandler handler);
        
        void remove_SoundDurationChanged(_DAmp3djEvents_SoundDurationChangedEventHandler handler);
        
        /// <summary>
        /// The CuePointsLoaded handler takes only nPlayer. The loaded cue points themselves are not
        /// passed through this event.
        /// </summary>
        void add_CuePointsLoaded(_DAmp3djEvents_CuePointsLoadedEventHandler handler);
        
        void remove_CuePointsLoaded(_DAmp3djEvents_CuePointsLoadedEventHandler handler);
        
        /// <summary>
        /// Of the casting pairs, CastingPlayerPerc delivers a short percentage. CastingPlayerDone
        /// and CastingStreamMixerStop deliver an enumErrorCodes result, so failures surface only
        /// through those two.
        /// </summary>
        void add_CastingPlayerStart(_DAmp3djEvents_CastingPlayerStartEventHandler handler);
        
        void remove_CastingPlayerStart(_DAmp3djEvents_CastingPlayerStartEventHandler handler);
        
        void add_CastingPlayerPerc(_DAmp3djEvents_CastingPlayerPercEventHandler handler);
        
        void remove_CastingPlayerPerc(_DAmp3djEvents_CastingPlayerPercEventHandler handler);
        
        void add_CastingPlayerDone(_DAmp3djEvents_CastingPlayerDoneEventHandler handler);
        
        void remove_CastingPlayerDone(_DAmp3djEvents_CastingPlayerDoneEventHandler handler);
        
        void add_CastingStreamMixerStart(_DAmp3djEvents_CastingStreamMixerStartEventHandler handler);
        
        void remove_CastingStreamMixerStart(_DAmp3djEvents_CastingStreamMixerStartEventHandler handler);
        
        void add_CastingStreamMixerStop(_DAmp3djEvents_CastingStreamMixerStopEventHandler handler);
        
        void remove_CastingStreamMixerStop(_DAmp3djEvents_CastingStreamMixerStopEventHandler handler);
        
        /// <summary>
        /// VolumeAutomationPointReached and VolumeAutomationLoaded are independent pairs, each with
        /// its own delegate type.
        /// </summary>
        void add_VolumeAutomationPointReached(_DAmp3djEvents_VolumeAutomationPointReachedEventHandler handler);
        
        void remove_VolumeAutomationPointReached(_DAmp3djEvents_VolumeAutomationPointReachedEventHandler handler);
        
        void add_VolumeAutomationLoaded(_DAmp3djEvents_VolumeAutomationLoadedEventHandler handler);
        
        void remove_VolumeAutomationLoaded(_DAmp3djEvents_VolumeAutomationLoadedEventHandler handler);
        
        void add_VolumeCurveDesignerChanged(_DAmp3djEvents_VolumeCurveDesignerChangedEventHandler handler);
        
        void remove_VolumeCurveDesignerChanged(_DAmp3djEvents_VolumeCurveDesignerChangedEventHandler handler);
        
        void add_SoundLyricsAvailable(_DAmp3djEvents_SoundLyricsAvailableEventHandler handler);
        
        void remove_SoundLyricsAvailable(_DAmp3djEvents_SoundLyricsAvailableEventHandler handler);
        
        /// <summary>
        /// The pair that WaveAnalysisStart, WaveAnalysisPerc and WaveAnalysisStop do not cover. It
        /// needs its own subscription.
        /// </summary>
        void add_WaveAnalysisDone(_DAmp3djEvents_WaveAnalysisDoneEventHandler handler);
        
        void remove_WaveAnalysisDone(_DAmp3djEvents_WaveAnalysisDoneEventHandler handler);
        
        void add_StreamQueueStalled(_DAmp3djEvents_StreamQueueStalledEventHandler handler);
        
        void remove_StreamQueueStalled(_DAmp3djEvents_StreamQueueStalledEventHandler handler);
        
        void add_PlaylistSoundLoaded(_DAmp3djEvents_PlaylistSoundLoadedEventHandler handler);
        
        void remove_PlaylistSoundLoaded(_DAmp3djEvents_PlaylistSoundLoadedEventHandler handler);
        
        void add_WmaNetworkClientConnect(_DAmp3djEvents_WmaNetworkClientConnectEventHandler handler);
        
        void remove_WmaNetworkClientConnect(_DAmp3djEvents_WmaNetworkClientConnectEventHandler handler);
        
        /// <summary>
        /// AudioExtractFromVideoStart passes only the player, and the Perc event adds a short
        /// percentage. The Done event carries an enumBoolean output flag and an enumErrorCodes
        /// result in one call.
        /// </summary>
        void add_AudioExtractFromVideoStart(_DAmp3djEvents_AudioExtractFromVideoStartEventHandler handler);
        
        void remove_AudioExtractFromVideoStart(_DAmp3djEvents_AudioExtractFromVideoStartEventHandler handler);
        
        void add_AudioExtractFromVideoPerc(_DAmp3djEvents_AudioExtractFromVideoPercEventHandler handler);
        
        void remove_AudioExtractFromVideoPerc(_DAmp3djEvents_AudioExtractFromVideoPercEventHandler handler);
        
        void add_AudioExtractFromVideoDone(_DAmp3djEvents_AudioExtractFromVideoDoneEventHandler handler);
        
        void remove_AudioExtractFromVideoDone(_DAmp3djEvents_AudioExtractFromVideoDoneEventHandler handler);
        
        /// <summary>
        /// Separate from DownloadBuffering and DownloadComplete. It needs its own handler type and
        /// its own attach.
        /// </summary>
        void add_DownloadPercentage(_DAmp3djEvents_DownloadPercentageEventHandler handler);
        
        void remove_DownloadPercentage(_DAmp3djEvents_DownloadPercentageEventHandler handler);
        
        void add_StreamConnecting(_DAmp3djEvents_StreamConnectingEventHandler handler);
        
        void remove_StreamConnecting(_DAmp3djEvents_StreamConnectingEventHandler handler);
        
        /// <summary>
        /// Last pair. Like every other event here, attaching through this add_ is undone only by
        /// calling the matching remove_ method with a handler of the same delegate type.
        /// </summary>
        void add_StreamLoadedFromInetPlaylist(_DAmp3djEvents_StreamLoadedFromInetPlaylistEventHandler handler);
        
        void remove_StreamLoadedFromInetPlaylist(_DAmp3djEvents_StreamLoadedFromInetPlaylistEventHandler handler);
    }
}

/*
 * Supplies the event registration methods of the Amp3djClass runtime-callable wrapper, one
 * add_/remove_ pair per notification of the _DAmp3djEvents source interface. Every method is an
 * extern InternalCall with no managed body, so the runtime provides the implementation and routes
 * the registration to the event machinery of the wrapped COM object. A caller passes a delegate of
 * the event's own type to add_ before the notification should be seen, and passes the same
 * delegate to remove_ when done. Because each method is virtual, a subclass of the wrapper may
 * override individual registrations.
 */
namespace AMP3DJLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;


    /// <summary>
    /// The _DAmp3djEvents_Event members of the runtime-callable wrapper: one add_/remove_ pair per
    /// event of _DAmp3djEvents, as the interface declares them.
    /// </summary>
    public partial class Amp3djClass
    {
        /// <summary>
        /// InternalCall tells the runtime that it supplies the body. The extern declaration has
        /// none, so dropping this attribute would leave the method with nothing to bind. The same
        /// pairing of attribute and extern is repeated on every method below.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundDone(_DAmp3djEvents_SoundDoneEventHandler handler);
        
        /// <summary>
        /// Removes a delegate registered through add_SoundDone. Pass the instance kept from the
        /// add_ call. A delegate references its target object, so a registration that is never
        /// removed keeps that subscriber reachable for as long as the registration stores it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundDone(_DAmp3djEvents_SoundDoneEventHandler handler);
        
        /// <summary>
        /// These methods are virtual, so they dispatch on the runtime type of the object. A
        /// subclass of Amp3djClass that overrides add_SoundPlaying therefore changes registration
        /// even for callers that hold a plain Amp3djClass reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundPlaying(_DAmp3djEvents_SoundPlayingEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundPlaying(_DAmp3djEvents_SoundPlayingEventHandler handler);
        
        /// <summary>
        /// SoundPaused, SoundPlaying and SoundStopped are separate members, each with its own
        /// delegate type. Subscribing to one does not subscribe to the others.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundPaused(_DAmp3djEvents_SoundPausedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundPaused(_DAmp3djEvents_SoundPausedEventHandler handler);
        
        /// <summary>
        /// The parameter type belongs to SoundStopped alone. C# has no implicit conversion between
        /// distinct delegate types, so passing a _DAmp3djEvents_SoundPausedEventHandler here does
        /// not compile, even if both delegates share a parameter list.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundStopped(_DAmp3djEvents_SoundStoppedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundStopped(_DAmp3djEvents_SoundStoppedEventHandler handler);
        
        /// <summary>
        /// A handler receives only notifications raised after it is registered. For that reason
        /// add_SoundLoaded has to be called before the load it should report is requested.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundLoaded(_DAmp3djEvents_SoundLoadedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundLoaded(_DAmp3djEvents_SoundLoadedEventHandler handler);
        
        /// <summary>
        /// PlayListDone is independent of PlayListLoadStart, PlayListLoadPerc and PlayListLoadDone
        /// further down. Registering under one of these names does not register under the others.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_PlayListDone(_DAmp3djEvents_PlayListDoneEventHandler handler);
        
        /// <summary>
        /// Pass the same delegate that was given to add_PlayListDone. A different delegate type
        /// will not compile here, because this parameter accepts only the PlayListDone handler
        /// type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_PlayListDone(_DAmp3djEvents_PlayListDoneEventHandler handler);
        
        /// <summary>
        /// DeviceChange and OutputDeviceChanged are two different members with two delegate types,
        /// so a subscriber that wants both makes two add_ calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_DeviceChange(_DAmp3djEvents_DeviceChangeEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_DeviceChange(_DAmp3djEvents_DeviceChangeEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_VUMeterValueChange(_DAmp3djEvents_VUMeterValueChangeEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_VUMeterValueChange(_DAmp3djEvents_VUMeterValueChangeEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundClosed(_DAmp3djEvents_SoundClosedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundClosed(_DAmp3djEvents_SoundClosedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_OutputDeviceChanged(_DAmp3djEvents_OutputDeviceChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_OutputDeviceChanged(_DAmp3djEvents_OutputDeviceChangedEventHandler handler);
        
        /// <summary>
        /// DurationChanged and SoundDurationChanged, which is declared much later, are distinct
        /// members. Registering for one does not deliver the other.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_DurationChanged(_DAmp3djEvents_DurationChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_DurationChanged(_DAmp3djEvents_DurationChangedEventHandler handler);
        
        /// <summary>
        /// BPMAvailable, BeatsAvailableOffline and BeatDetectedRealTime each have their own pair.
        /// Registering on one leaves the others without a handler.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_BPMAvailable(_DAmp3djEvents_BPMAvailableEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_BPMAvailable(_DAmp3djEvents_BPMAvailableEventHandler handler);
        
        /// <summary>
        /// FadingVolumeChanged, FadingPointReached and the four FadeIn/FadeOut pairs below are six
        /// separate registrations. Covering all of them takes six add_ calls, each using the
        /// delegate type of its own event, and six matching remove_ calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_FadingVolumeChanged(_DAmp3djEvents_FadingVolumeChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_FadingVolumeChanged(_DAmp3djEvents_FadingVolumeChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_FadingPointReached(_DAmp3djEvents_FadingPointReachedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_FadingPointReached(_DAmp3djEvents_FadingPointReachedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_FadeInStarted(_DAmp3djEvents_FadeInStartedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_FadeInStarted(_DAmp3djEvents_FadeInStartedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_FadeInCompleted(_DAmp3djEvents_FadeInCompletedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_FadeInCompleted(_DAmp3djEvents_FadeInCompletedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_FadeOutStarted(_DAmp3djEvents_FadeOutStartedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_FadeOutStarted(_DAmp3djEvents_FadeOutStartedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_FadeOutCompleted(_DAmp3djEvents_FadeOutCompletedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_FadeOutCompleted(_DAmp3djEvents_FadeOutCompletedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_TriggerReached(_DAmp3djEvents_TriggerReachedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_TriggerReached(_DAmp3djEvents_TriggerReachedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CdPlayerStatusChanged(_DAmp3djEvents_CdPlayerStatusChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CdPlayerStatusChanged(_DAmp3djEvents_CdPlayerStatusChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundSyncLoaded(_DAmp3djEvents_SoundSyncLoadedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundSyncLoaded(_DAmp3djEvents_SoundSyncLoadedEventHandler handler);
        
        /// <summary>
        /// CdReadTrackStart, CdReadTrackPercentage and CdReadTrackStop are registered
        /// independently. A subscriber that should see all three adds three delegates and later
        /// removes the same three.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CdReadTrackStart(_DAmp3djEvents_CdReadTrackStartEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CdReadTrackStart(_DAmp3djEvents_CdReadTrackStartEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CdReadTrackPercentage(_DAmp3djEvents_CdReadTrackPercentageEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CdReadTrackPercentage(_DAmp3djEvents_CdReadTrackPercentageEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CdReadTrackStop(_DAmp3djEvents_CdReadTrackStopEventHandler handler);
        
        /// <summary>
        /// Pairs with add_CdReadTrackStop. Removing this handler leaves any handlers registered for
        /// CdReadTrackStart and CdReadTrackPercentage in place; each has to be removed through its
        /// own remove_ method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CdReadTrackStop(_DAmp3djEvents_CdReadTrackStopEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SilencePositionAvailable(_DAmp3djEvents_SilencePositionAvailableEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SilencePositionAvailable(_DAmp3djEvents_SilencePositionAvailableEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_RangeLoopDone(_DAmp3djEvents_RangeLoopDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_RangeLoopDone(_DAmp3djEvents_RangeLoopDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_PCMTotalSizeRead(_DAmp3djEvents_PCMTotalSizeReadEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_PCMTotalSizeRead(_DAmp3djEvents_PCMTotalSizeReadEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_MetaTagChanged(_DAmp3djEvents_MetaTagChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_MetaTagChanged(_DAmp3djEvents_MetaTagChangedEventHandler handler);
        
        /// <summary>
        /// DownloadComplete, DownloadBuffering and DownloadPercentage, which is declared near the
        /// end, are separate members with separate delegate types.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_DownloadComplete(_DAmp3djEvents_DownloadCompleteEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_DownloadComplete(_DAmp3djEvents_DownloadCompleteEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_DownloadBuffering(_DAmp3djEvents_DownloadBufferingEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_DownloadBuffering(_DAmp3djEvents_DownloadBufferingEventHandler handler);
        
        /// <summary>
        /// StreamLoaded, PlayListStreamLoaded and StreamLoadedFromInetPlaylist are three distinct
        /// members. A handler registered for one of them is not invoked for the other two.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_StreamLoaded(_DAmp3djEvents_StreamLoadedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_StreamLoaded(_DAmp3djEvents_StreamLoadedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_PlayListStreamLoaded(_DAmp3djEvents_PlayListStreamLoadedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_PlayListStreamLoaded(_DAmp3djEvents_PlayListStreamLoadedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_ServerClosed(_DAmp3djEvents_ServerClosedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_ServerClosed(_DAmp3djEvents_ServerClosedEventHandler handler);
        
        /// <summary>
        /// The WaveAnalysis names also exist in ACTIVESOUNDEDITORLib, but
        /// _DAmp3djEvents_WaveAnalysisStartEventHandler and
        /// _DActiveSoundEditorEvents_WaveAnalysisStartEventHandler are different types. One
        /// delegate instance therefore cannot be registered on both; a second delegate built from
        /// the same method is needed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WaveAnalysisStart(_DAmp3djEvents_WaveAnalysisStartEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WaveAnalysisStart(_DAmp3djEvents_WaveAnalysisStartEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WaveAnalysisPerc(_DAmp3djEvents_WaveAnalysisPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WaveAnalysisPerc(_DAmp3djEvents_WaveAnalysisPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WaveAnalysisStop(_DAmp3djEvents_WaveAnalysisStopEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WaveAnalysisStop(_DAmp3djEvents_WaveAnalysisStopEventHandler handler);
        
        /// <summary>
        /// PlayListSoundLoadFailure has a capital L, unlike PlaylistSoundLoaded further down. C#
        /// names are case-sensitive, so each must be written exactly as declared.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_PlayListSoundLoadFailure(_DAmp3djEvents_PlayListSoundLoadFailureEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_PlayListSoundLoadFailure(_DAmp3djEvents_PlayListSoundLoadFailureEventHandler handler);
        
        /// <summary>
        /// ExportToWavStart, ExportToWavPerc and ExportToWavStop are three separate registrations,
        /// each taking the delegate type named after its own event.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_ExportToWavStart(_DAmp3djEvents_ExportToWavStartEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_ExportToWavStart(_DAmp3djEvents_ExportToWavStartEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_ExportToWavPerc(_DAmp3djEvents_ExportToWavPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_ExportToWavPerc(_DAmp3djEvents_ExportToWavPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_ExportToWavStop(_DAmp3djEvents_ExportToWavStopEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_ExportToWavStop(_DAmp3djEvents_ExportToWavStopEventHandler handler);
        
        /// <summary>
        /// CddbServersListAvailable, CddbAlbumInfoAvailable, CdCoverURLsAvailable and
        /// CdCoverPictureFileAvailable each take their own delegate type and are subscribed
        /// separately.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CddbServersListAvailable(_DAmp3djEvents_CddbServersListAvailableEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CddbServersListAvailable(_DAmp3djEvents_CddbServersListAvailableEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CddbAlbumInfoAvailable(_DAmp3djEvents_CddbAlbumInfoAvailableEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CddbAlbumInfoAvailable(_DAmp3djEvents_CddbAlbumInfoAvailableEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CdCoverURLsAvailable(_DAmp3djEvents_CdCoverURLsAvailableEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CdCoverURLsAvailable(_DAmp3djEvents_CdCoverURLsAvailableEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CdCoverPictureFileAvailable(_DAmp3djEvents_CdCoverPictureFileAvailableEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CdCoverPictureFileAvailable(_DAmp3djEvents_CdCoverPictureFileAvailableEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SpectrumValueChange(_DAmp3djEvents_SpectrumValueChangeEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SpectrumValueChange(_DAmp3djEvents_SpectrumValueChangeEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_EqualizerLoaded(_DAmp3djEvents_EqualizerLoadedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_EqualizerLoaded(_DAmp3djEvents_EqualizerLoadedEventHandler handler);
        
        /// <summary>
        /// VstParamChanged and VstEditorResized use _DAmp3djEvents_ delegate types. The
        /// ACTIVESOUNDEDITORLib members with the same names take different types, so handlers
        /// cannot be swapped between the two wrappers without creating a delegate of each type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_VstParamChanged(_DAmp3djEvents_VstParamChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_VstParamChanged(_DAmp3djEvents_VstParamChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_VstEditorResized(_DAmp3djEvents_VstEditorResizedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_VstEditorResized(_DAmp3djEvents_VstEditorResizedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WarnNoOutputDevice(_DAmp3djEvents_WarnNoOutputDeviceEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WarnNoOutputDevice(_DAmp3djEvents_WarnNoOutputDeviceEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_BeatsAvailableOffline(_DAmp3djEvents_BeatsAvailableOfflineEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_BeatsAvailableOffline(_DAmp3djEvents_BeatsAvailableOfflineEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_BeatDetectedRealTime(_DAmp3djEvents_BeatDetectedRealTimeEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_BeatDetectedRealTime(_DAmp3djEvents_BeatDetectedRealTimeEventHandler handler);
        
        /// <summary>
        /// PlayListLoadStart, PlayListLoadPerc and PlayListLoadDone are registered one by one, and
        /// none of them covers PlayListDone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_PlayListLoadStart(_DAmp3djEvents_PlayListLoadStartEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_PlayListLoadStart(_DAmp3djEvents_PlayListLoadStartEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_PlayListLoadPerc(_DAmp3djEvents_PlayListLoadPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_PlayListLoadPerc(_DAmp3djEvents_PlayListLoadPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_PlayListLoadDone(_DAmp3djEvents_PlayListLoadDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_PlayListLoadDone(_DAmp3djEvents_PlayListLoadDoneEventHandler handler);
        
        /// <summary>
        /// CuePointReached and CuePointsLoaded, which is declared later, differ by a single letter
        /// and are separate members. The exact name decides which delegate type the call accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CuePointReached(_DAmp3djEvents_CuePointReachedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CuePointReached(_DAmp3djEvents_CuePointReachedEventHandler handler);
        
        /// <summary>
        /// LrcFileAvailable, LrcAdvanceTimeLineFull, LrcRealTimeLineFull and LrcRealTimeLinePortion
        /// are four independent pairs. Each must be added with its own delegate type and removed
        /// through its own remove_ method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_LrcFileAvailable(_DAmp3djEvents_LrcFileAvailableEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_LrcFileAvailable(_DAmp3djEvents_LrcFileAvailableEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_LrcAdvanceTimeLineFull(_DAmp3djEvents_LrcAdvanceTimeLineFullEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_LrcAdvanceTimeLineFull(_DAmp3djEvents_LrcAdvanceTimeLineFullEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_LrcRealTimeLineFull(_DAmp3djEvents_LrcRealTimeLineFullEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_LrcRealTimeLineFull(_DAmp3djEvents_LrcRealTimeLineFullEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_LrcRealTimeLinePortion(_DAmp3djEvents_LrcRealTimeLinePortionEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_LrcRealTimeLinePortion(_DAmp3djEvents_LrcRealTimeLinePortionEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundDurationChanged(_DAmp3djEvents_SoundDurationChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundDurationChanged(_DAmp3djEvents_SoundDurationChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CuePointsLoaded(_DAmp3djEvents_CuePointsLoadedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CuePointsLoaded(_DAmp3djEvents_CuePointsLoadedEventHandler handler);
        
        /// <summary>
        /// CastingPlayerStart, CastingPlayerPerc and CastingPlayerDone are separate registrations,
        /// as are the two CastingStreamMixer pairs after them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CastingPlayerStart(_DAmp3djEvents_CastingPlayerStartEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CastingPlayerStart(_DAmp3djEvents_CastingPlayerStartEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CastingPlayerPerc(_DAmp3djEvents_CastingPlayerPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CastingPlayerPerc(_DAmp3djEvents_CastingPlayerPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CastingPlayerDone(_DAmp3djEvents_CastingPlayerDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CastingPlayerDone(_DAmp3djEvents_CastingPlayerDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CastingStreamMixerStart(_DAmp3djEvents_CastingStreamMixerStartEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CastingStreamMixerStart(_DAmp3djEvents_CastingStreamMixerStartEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CastingStreamMixerStop(_DAmp3djEvents_CastingStreamMixerStopEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CastingStreamMixerStop(_DAmp3djEvents_CastingStreamMixerStopEventHandler handler);
        
        /// <summary>
        /// VolumeAutomationPointReached and VolumeAutomationLoaded are independent of each other
        /// and of VolumeCurveDesignerChanged below.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_VolumeAutomationPointReached(_DAmp3djEvents_VolumeAutomationPointReachedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_VolumeAutomationPointReached(_DAmp3djEvents_VolumeAutomationPointReachedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_VolumeAutomationLoaded(_DAmp3djEvents_VolumeAutomationLoadedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_VolumeAutomationLoaded(_DAmp3djEvents_VolumeAutomationLoadedEventHandler handler);
        
        /// <summary>
        /// ACTIVESOUNDEDITORLib declares a member with the same name but a different delegate type.
        /// A handler written for both controls needs one delegate of each type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_VolumeCurveDesignerChanged(_DAmp3djEvents_VolumeCurveDesignerChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_VolumeCurveDesignerChanged(_DAmp3djEvents_VolumeCurveDesignerChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundLyricsAvailable(_DAmp3djEvents_SoundLyricsAvailableEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundLyricsAvailable(_DAmp3djEvents_SoundLyricsAvailableEventHandler handler);
        
        /// <summary>
        /// WaveAnalysisDone is declared far from WaveAnalysisStart, WaveAnalysisPerc and
        /// WaveAnalysisStop. Where a member sits in the class has no effect on registration, and it
        /// still needs its own add_ call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WaveAnalysisDone(_DAmp3djEvents_WaveAnalysisDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WaveAnalysisDone(_DAmp3djEvents_WaveAnalysisDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_StreamQueueStalled(_DAmp3djEvents_StreamQueueStalledEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_StreamQueueStalled(_DAmp3djEvents_StreamQueueStalledEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_PlaylistSoundLoaded(_DAmp3djEvents_PlaylistSoundLoadedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_PlaylistSoundLoaded(_DAmp3djEvents_PlaylistSoundLoadedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WmaNetworkClientConnect(_DAmp3djEvents_WmaNetworkClientConnectEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WmaNetworkClientConnect(_DAmp3djEvents_WmaNetworkClientConnectEventHandler handler);
        
        /// <summary>
        /// AudioExtractFromVideoStart, AudioExtractFromVideoPerc and AudioExtractFromVideoDone are
        /// three registrations, each taking the delegate type named after its own event.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_AudioExtractFromVideoStart(_DAmp3djEvents_AudioExtractFromVideoStartEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_AudioExtractFromVideoStart(_DAmp3djEvents_AudioExtractFromVideoStartEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_AudioExtractFromVideoPerc(_DAmp3djEvents_AudioExtractFromVideoPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_AudioExtractFromVideoPerc(_DAmp3djEvents_AudioExtractFromVideoPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_AudioExtractFromVideoDone(_DAmp3djEvents_AudioExtractFromVideoDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_AudioExtractFromVideoDone(_DAmp3djEvents_AudioExtractFromVideoDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_DownloadPercentage(_DAmp3djEvents_DownloadPercentageEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_DownloadPercentage(_DAmp3djEvents_DownloadPercentageEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_StreamConnecting(_DAmp3djEvents_StreamConnectingEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_StreamConnecting(_DAmp3djEvents_StreamConnectingEventHandler handler);
        
        /// <summary>
        /// The final pair follows the same contract as the rest. Register before the notification
        /// should be seen, and unregister with the same delegate. These methods declare no fields
        /// of their own.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_StreamLoadedFromInetPlaylist(_DAmp3djEvents_StreamLoadedFromInetPlaylistEventHandler handler);
        
        /// <summary>
        /// Removing this handler affects only StreamLoadedFromInetPlaylist. Handlers for
        /// StreamLoaded and PlayListStreamLoaded stay registered until their own remove_ methods
        /// are called.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_StreamLoadedFromInetPlaylist(_DAmp3djEvents_StreamLoadedFromInetPlaylistEventHandler handler);
    }
}

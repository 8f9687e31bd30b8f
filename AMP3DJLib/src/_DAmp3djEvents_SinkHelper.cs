/*
 * Receives calls made through the _DAmp3djEvents interface and hands each one to a matching public
 * delegate field, with one field per interface method. A subscriber assigns or combines a delegate
 * into a field. When a method of the interface is called, the sink reads that field once into a
 * local and invokes it with the arguments unchanged, or returns without doing anything if the
 * field is null. The internal constructor starts every delegate field at null and the cookie at 0,
 * so only code in this assembly can create the sink. The only state is the set of public fields:
 * the methods read them, and code outside writes them.
 */
namespace AMP3DJLib 
{
    /// <summary>
    /// FHidden marks the type as hidden in the exported type library. ClassInterfaceType.None stops
    /// a class interface from being produced, so COM clients reach this object only through the
    /// interfaces it implements, here _DAmp3djEvents.
    /// </summary>
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class _DAmp3djEvents_SinkHelper : _DAmp3djEvents
    {
        /// <summary>
        /// Each public delegate field holds the subscribers for one interface method, and null
        /// means nobody listens. These are plain fields rather than events, so any holder of the
        /// sink can read, replace or clear a list directly. Assigning with = drops every earlier
        /// handler, while += keeps them and adds one more.
        /// </summary>
        public _DAmp3djEvents_CastingPlayerDoneEventHandler m_CastingPlayerDoneDelegate = null;
        public _DAmp3djEvents_CastingStreamMixerStartEventHandler m_CastingStreamMixerStartDelegate = null;
        public _DAmp3djEvents_CastingStreamMixerStopEventHandler m_CastingStreamMixerStopDelegate = null;
        public _DAmp3djEvents_VolumeAutomationPointReachedEventHandler m_VolumeAutomationPointReachedDelegate = null;
        public _DAmp3djEvents_VolumeAutomationLoadedEventHandler m_VolumeAutomationLoadedDelegate = null;
        public _DAmp3djEvents_VolumeCurveDesignerChangedEventHandler m_VolumeCurveDesignerChangedDelegate = null;
        public _DAmp3djEvents_SoundLyricsAvailableEventHandler m_SoundLyricsAvailableDelegate = null;
        public _DAmp3djEvents_WaveAnalysisDoneEventHandler m_WaveAnalysisDoneDelegate = null;
        public _DAmp3djEvents_StreamQueueStalledEventHandler m_StreamQueueStalledDelegate = null;
        public _DAmp3djEvents_PlaylistSoundLoadedEventHandler m_PlaylistSoundLoadedDelegate = null;
        public _DAmp3djEvents_WmaNetworkClientConnectEventHandler m_WmaNetworkClientConnectDelegate = null;
        public _DAmp3djEvents_AudioExtractFromVideoStartEventHandler m_AudioExtractFromVideoStartDelegate = null;
        public _DAmp3djEvents_AudioExtractFromVideoPercEventHandler m_AudioExtractFromVideoPercDelegate = null;
        public _DAmp3djEvents_AudioExtractFromVideoDoneEventHandler m_AudioExtractFromVideoDoneDelegate = null;
        public _DAmp3djEvents_DownloadPercentageEventHandler m_DownloadPercentageDelegate = null;
        public _DAmp3djEvents_StreamConnectingEventHandler m_StreamConnectingDelegate = null;
        public _DAmp3djEvents_StreamLoadedFromInetPlaylistEventHandler m_StreamLoadedFromInetPlaylistDelegate = null;
        public _DAmp3djEvents_SoundDoneEventHandler m_SoundDoneDelegate = null;
        public _DAmp3djEvents_SoundPlayingEventHandler m_SoundPlayingDelegate = null;
        public _DAmp3djEvents_SoundPausedEventHandler m_SoundPausedDelegate = null;
        public _DAmp3djEvents_SoundStoppedEventHandler m_SoundStoppedDelegate = null;
        public _DAmp3djEvents_SoundLoadedEventHandler m_SoundLoadedDelegate = null;
        public _DAmp3djEvents_PlayListDoneEventHandler m_PlayListDoneDelegate = null;
        public _DAmp3djEvents_DeviceChangeEventHandler m_DeviceChangeDelegate = null;
        public _DAmp3djEvents_VUMeterValueChangeEventHandler m_VUMeterValueChangeDelegate = null;
        public _DAmp3djEvents_SoundClosedEventHandler m_SoundClosedDelegate = null;
        public _DAmp3djEvents_OutputDeviceChangedEventHandler m_OutputDeviceChangedDelegate = null;
        public _DAmp3djEvents_DurationChangedEventHandler m_DurationChangedDelegate = null;
        public _DAmp3djEvents_BPMAvailableEventHandler m_BPMAvailableDelegate = null;
        public _DAmp3djEvents_FadingVolumeChangedEventHandler m_FadingVolumeChangedDelegate = null;
        public _DAmp3djEvents_FadingPointReachedEventHandler m_FadingPointReachedDelegate = null;
        public _DAmp3djEvents_FadeInStartedEventHandler m_FadeInStartedDelegate = null;
        public _DAmp3djEvents_FadeInCompletedEventHandler m_FadeInCompletedDelegate = null;
        public _DAmp3djEvents_FadeOutStartedEventHandler m_FadeOutStartedDelegate = null;
        public _DAmp3djEvents_FadeOutCompletedEventHandler m_FadeOutCompletedDelegate = null;
        public _DAmp3djEvents_TriggerReachedEventHandler m_TriggerReachedDelegate = null;
        public _DAmp3djEvents_CdPlayerStatusChangedEventHandler m_CdPlayerStatusChangedDelegate = null;
        public _DAmp3djEvents_SoundSyncLoadedEventHandler m_SoundSyncLoadedDelegate = null;
        public _DAmp3djEvents_CdReadTrackStartEventHandler m_CdReadTrackStartDelegate = null;
        public _DAmp3djEvents_CdReadTrackPercentageEventHandler m_CdReadTrackPercentageDelegate = null;
        public _DAmp3djEvents_CdReadTrackStopEventHandler m_CdReadTrackStopDelegate = null;
        public _DAmp3djEvents_SilencePositionAvailableEventHandler m_SilencePositionAvailableDelegate = null;
        public _DAmp3djEvents_RangeLoopDoneEventHandler m_RangeLoopDoneDelegate = null;
        public _DAmp3djEvents_PCMTotalSizeReadEventHandler m_PCMTotalSizeReadDelegate = null;
        public _DAmp3djEvents_MetaTagChangedEventHandler m_MetaTagChangedDelegate = null;
        public _DAmp3djEvents_DownloadCompleteEventHandler m_DownloadCompleteDelegate = null;
        public _DAmp3djEvents_DownloadBufferingEventHandler m_DownloadBufferingDelegate = null;
        public _DAmp3djEvents_StreamLoadedEventHandler m_StreamLoadedDelegate = null;
        public _DAmp3djEvents_PlayListStreamLoadedEventHandler m_PlayListStreamLoadedDelegate = null;
        public _DAmp3djEvents_ServerClosedEventHandler m_ServerClosedDelegate = null;
        public _DAmp3djEvents_WaveAnalysisStartEventHandler m_WaveAnalysisStartDelegate = null;
        public _DAmp3djEvents_WaveAnalysisPercEventHandler m_WaveAnalysisPercDelegate = null;
        public _DAmp3djEvents_WaveAnalysisStopEventHandler m_WaveAnalysisStopDelegate = null;
        public _DAmp3djEvents_PlayListSoundLoadFailureEventHandler m_PlayListSoundLoadFailureDelegate = null;
        public _DAmp3djEvents_ExportToWavStartEventHandler m_ExportToWavStartDelegate = null;
        public _DAmp3djEvents_ExportToWavPercEventHandler m_ExportToWavPercDelegate = null;
        public _DAmp3djEvents_ExportToWavStopEventHandler m_ExportToWavStopDelegate = null;
        public _DAmp3djEvents_CddbServersListAvailableEventHandler m_CddbServersListAvailableDelegate = null;
        public _DAmp3djEvents_CddbAlbumInfoAvailableEventHandler m_CddbAlbumInfoAvailableDelegate = null;
        public _DAmp3djEvents_CdCoverURLsAvailableEventHandler m_CdCoverURLsAvailableDelegate = null;
        public _DAmp3djEvents_CdCoverPictureFileAvailableEventHandler m_CdCoverPictureFileAvailableDelegate = null;
        public _DAmp3djEvents_SpectrumValueChangeEventHandler m_SpectrumValueChangeDelegate = null;
        public _DAmp3djEvents_EqualizerLoadedEventHandler m_EqualizerLoadedDelegate = null;
        public _DAmp3djEvents_VstParamChangedEventHandler m_VstParamChangedDelegate = null;
        public _DAmp3djEvents_VstEditorResizedEventHandler m_VstEditorResizedDelegate = null;
        public _DAmp3djEvents_WarnNoOutputDeviceEventHandler m_WarnNoOutputDeviceDelegate = null;
        public _DAmp3djEvents_BeatsAvailableOfflineEventHandler m_BeatsAvailableOfflineDelegate = null;
        public _DAmp3djEvents_BeatDetectedRealTimeEventHandler m_BeatDetectedRealTimeDelegate = null;
        public _DAmp3djEvents_PlayListLoadStartEventHandler m_PlayListLoadStartDelegate = null;
        public _DAmp3djEvents_PlayListLoadPercEventHandler m_PlayListLoadPercDelegate = null;
        public _DAmp3djEvents_PlayListLoadDoneEventHandler m_PlayListLoadDoneDelegate = null;
        public _DAmp3djEvents_CuePointReachedEventHandler m_CuePointReachedDelegate = null;
        public _DAmp3djEvents_LrcFileAvailableEventHandler m_LrcFileAvailableDelegate = null;
        public _DAmp3djEvents_LrcAdvanceTimeLineFullEventHandler m_LrcAdvanceTimeLineFullDelegate = null;
        public _DAmp3djEvents_LrcRealTimeLineFullEventHandler m_LrcRealTimeLineFullDelegate = null;
        public _DAmp3djEvents_LrcRealTimeLinePortionEventHandler m_LrcRealTimeLinePortionDelegate = null;
        public _DAmp3djEvents_SoundDurationChangedEventHandler m_SoundDurationChangedDelegate = null;
        public _DAmp3djEvents_CuePointsLoadedEventHandler m_CuePointsLoadedDelegate = null;
        public _DAmp3djEvents_CastingPlayerStartEventHandler m_CastingPlayerStartDelegate = null;
        public _DAmp3djEvents_CastingPlayerPercEventHandler m_CastingPlayerPercDelegate = null;
        /// <summary>
        /// Being public, any holder of the sink can store a value here. Within this class only the
        /// constructor touches it, setting it to 0.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// Forwards an int and an enumErrorCodes value, in that order, to the CastingPlayerDone
        /// subscribers. Every method below follows this same read-check-invoke shape, so a change
        /// to the pattern here should be made in all of them alike.
        /// </summary>
        public void CastingPlayerDone(int a, enumErrorCodes b) 
        {
            // Copying the field into a local means the null check and the call see the same
            // delegate. If another thread sets the field to null in between, the local still holds
            // the old non-null delegate, so no NullReferenceException occurs. Delegates are
            // immutable, so a later += builds a new object and leaves this snapshot as it was.
            _DAmp3djEvents_CastingPlayerDoneEventHandler handler = m_CastingPlayerDoneDelegate;
              // With no subscriber the method simply returns, so the interface call succeeds even
              // when nothing listens.
              if (handler != null) 
              {
                // A multicast delegate runs its handlers in the order they were combined, on the
                // thread that made this call. If one handler throws, the handlers after it are
                // skipped and the exception leaves this method.
                handler(a, b);
              }
        }

        /// <summary>
        /// Forwards a single int. A handler that changes m_CastingStreamMixerStartDelegate during
        /// this call does not affect which handlers run now, because the local snapshot was taken
        /// first.
        /// </summary>
        public void CastingStreamMixerStart(int a) 
        {
            _DAmp3djEvents_CastingStreamMixerStartEventHandler handler = m_CastingStreamMixerStartDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Has the same int-then-enumErrorCodes shape as CastingPlayerDone but uses its own field,
        /// so subscribing to one never delivers the other. An enum value outside the named members
        /// still reaches the handler, since nothing checks it.
        /// </summary>
        public void CastingStreamMixerStop(int a, enumErrorCodes b) 
        {
            _DAmp3djEvents_CastingStreamMixerStopEventHandler handler = m_CastingStreamMixerStopDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// The string is forwarded exactly as received, so a null or empty string reaches the
        /// handler; nothing here tests it. The float likewise arrives as is, including NaN or
        /// infinity.
        /// </summary>
        public void VolumeAutomationPointReached(short a, string b, float c) 
        {
            _DAmp3djEvents_VolumeAutomationPointReachedEventHandler handler = m_VolumeAutomationPointReachedDelegate;
              if (handler != null) 
              {
                handler(a, b, c);
              }
        }

        /// <summary>
        /// The short keeps its 16-bit range, -32768 to 32767, and goes to the handler with no
        /// widening or range check.
        /// </summary>
        public void VolumeAutomationLoaded(short a) 
        {
            _DAmp3djEvents_VolumeAutomationLoadedEventHandler handler = m_VolumeAutomationLoadedDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Five arguments, an int then four shorts, pass through in arrival order. The four shorts
        /// share a type, so swapping them in the handler call would still compile and silently mix
        /// up the values.
        /// </summary>
        public void VolumeCurveDesignerChanged(int a, short b, short c, short d, short e) 
        {
            _DAmp3djEvents_VolumeCurveDesignerChangedEventHandler handler = m_VolumeCurveDesignerChangedDelegate;
              if (handler != null) 
              {
                handler(a, b, c, d, e);
              }
        }

        /// <summary>
        /// Forwards a short and an enumErrorCodes value; the handler receives whatever numeric code
        /// arrives, named or not.
        /// </summary>
        public void SoundLyricsAvailable(short a, enumErrorCodes b) 
        {
            _DAmp3djEvents_SoundLyricsAvailableEventHandler handler = m_SoundLyricsAvailableDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Passes a short, an int, a float and two ints in order. The two trailing ints can be
        /// swapped without a type error, so their order must match the delegate's parameters.
        /// </summary>
        public void WaveAnalysisDone(short a, int b, float c, int d, int e) 
        {
            _DAmp3djEvents_WaveAnalysisDoneEventHandler handler = m_WaveAnalysisDoneDelegate;
              if (handler != null) 
              {
                handler(a, b, c, d, e);
              }
        }

        /// <summary>
        /// Single-short forward. With no subscriber assigned, the call is dropped and nothing is
        /// queued or kept for a later subscriber.
        /// </summary>
        public void StreamQueueStalled(short a) 
        {
            _DAmp3djEvents_StreamQueueStalledEventHandler handler = m_StreamQueueStalledDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Forwards two shorts and a string. The string may be null and is not checked before the
        /// call.
        /// </summary>
        public void PlaylistSoundLoaded(short a, short b, string c) 
        {
            _DAmp3djEvents_PlaylistSoundLoadedEventHandler handler = m_PlaylistSoundLoadedDelegate;
              if (handler != null) 
              {
                handler(a, b, c);
              }
        }

        /// <summary>
        /// The middle argument is the library's enumBoolean type, not System.Boolean, so handlers
        /// compare it against that enum's members rather than true or false.
        /// </summary>
        public void WmaNetworkClientConnect(int a, enumBoolean b, string c) 
        {
            _DAmp3djEvents_WmaNetworkClientConnectEventHandler handler = m_WmaNetworkClientConnectDelegate;
              if (handler != null) 
              {
                handler(a, b, c);
              }
        }

        /// <summary>
        /// Single-short forward into m_AudioExtractFromVideoStartDelegate. The Perc and Done
        /// methods below use separate fields, so each needs its own subscription.
        /// </summary>
        public void AudioExtractFromVideoStart(short a) 
        {
            _DAmp3djEvents_AudioExtractFromVideoStartEventHandler handler = m_AudioExtractFromVideoStartDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Two shorts pass through unchanged; no scaling or clamping is applied to either.
        /// </summary>
        public void AudioExtractFromVideoPerc(short a, short b) 
        {
            _DAmp3djEvents_AudioExtractFromVideoPercEventHandler handler = m_AudioExtractFromVideoPercDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Forwards a short, an enumBoolean and an enumErrorCodes value. Both enums are passed
        /// without any check against their named members.
        /// </summary>
        public void AudioExtractFromVideoDone(short a, enumBoolean b, enumErrorCodes c) 
        {
            _DAmp3djEvents_AudioExtractFromVideoDoneEventHandler handler = m_AudioExtractFromVideoDoneDelegate;
              if (handler != null) 
              {
                handler(a, b, c);
              }
        }

        /// <summary>
        /// Passes two shorts as received. Any value in the short range, including negatives,
        /// reaches the handler untouched.
        /// </summary>
        public void DownloadPercentage(short a, short b) 
        {
            _DAmp3djEvents_DownloadPercentageEventHandler handler = m_DownloadPercentageDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Single-short forward. A handler that throws stops any handlers combined after it for
        /// this call.
        /// </summary>
        public void StreamConnecting(short a) 
        {
            _DAmp3djEvents_StreamConnectingEventHandler handler = m_StreamConnectingDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Forwards a short, an enumBoolean and a string. The string is handed over without a null
        /// test.
        /// </summary>
        public void StreamLoadedFromInetPlaylist(short a, enumBoolean b, string c) 
        {
            _DAmp3djEvents_StreamLoadedFromInetPlaylistEventHandler handler = m_StreamLoadedFromInetPlaylistDelegate;
              if (handler != null) 
              {
                handler(a, b, c);
              }
        }

        /// <summary>
        /// Single-short forward to the SoundDone subscribers; nothing else is done when this
        /// arrives.
        /// </summary>
        public void SoundDone(short a) 
        {
            _DAmp3djEvents_SoundDoneEventHandler handler = m_SoundDoneDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Same single-short shape as SoundDone but reads m_SoundPlayingDelegate, so the two are
        /// subscribed separately.
        /// </summary>
        public void SoundPlaying(short a) 
        {
            _DAmp3djEvents_SoundPlayingEventHandler handler = m_SoundPlayingDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Single-short forward. The snapshot keeps the call safe if the field is cleared from
        /// another thread at the same moment.
        /// </summary>
        public void SoundPaused(short a) 
        {
            _DAmp3djEvents_SoundPausedEventHandler handler = m_SoundPausedDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Single-short forward into m_SoundStoppedDelegate, read once before the null check.
        /// </summary>
        public void SoundStopped(short a) 
        {
            _DAmp3djEvents_SoundStoppedEventHandler handler = m_SoundStoppedDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Two shorts are passed in their received order; swapping them in the handler call would
        /// still compile.
        /// </summary>
        public void SoundLoaded(short a, short b) 
        {
            _DAmp3djEvents_SoundLoadedEventHandler handler = m_SoundLoadedDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Single-short forward. With no subscriber the call has no effect.
        /// </summary>
        public void PlayListDone(short a) 
        {
            _DAmp3djEvents_PlayListDoneEventHandler handler = m_PlayListDoneDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Takes no arguments, so the handler is invoked with an empty argument list. One of the
        /// two parameterless methods here, with WarnNoOutputDevice.
        /// </summary>
        public void DeviceChange() 
        {
            _DAmp3djEvents_DeviceChangeEventHandler handler = m_DeviceChangeDelegate;
              if (handler != null) 
              {
                handler();
              }
        }

        /// <summary>
        /// Three shorts pass straight through. The method does no smoothing or conversion, so a
        /// handler sees each value exactly as sent.
        /// </summary>
        public void VUMeterValueChange(short a, short b, short c) 
        {
            _DAmp3djEvents_VUMeterValueChangeEventHandler handler = m_VUMeterValueChangeDelegate;
              if (handler != null) 
              {
                handler(a, b, c);
              }
        }

        /// <summary>
        /// Single-short forward. Like every method here, it holds no lock, so handlers may run
        /// concurrently if calls arrive on several threads.
        /// </summary>
        public void SoundClosed(short a) 
        {
            _DAmp3djEvents_SoundClosedEventHandler handler = m_SoundClosedDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Forwards two shorts in order. Both have the same type, so their order matters only to
        /// the delegate's parameter list.
        /// </summary>
        public void OutputDeviceChanged(short a, short b) 
        {
            _DAmp3djEvents_OutputDeviceChangedEventHandler handler = m_OutputDeviceChangedDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Passes a short and an int. This field is separate from m_SoundDurationChangedDelegate,
        /// which carries a float, so each needs its own subscriber.
        /// </summary>
        public void DurationChanged(short a, int b) 
        {
            _DAmp3djEvents_DurationChangedEventHandler handler = m_DurationChangedDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// The float is forwarded as received, so NaN or infinity would reach the handler
        /// unchanged.
        /// </summary>
        public void BPMAvailable(short a, float b) 
        {
            _DAmp3djEvents_BPMAvailableEventHandler handler = m_BPMAvailableDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Forwards a short and a float; nothing here bounds the float to any range.
        /// </summary>
        public void FadingVolumeChanged(short a, float b) 
        {
            _DAmp3djEvents_FadingVolumeChangedEventHandler handler = m_FadingVolumeChangedDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Single-short forward, with the same snapshot-then-check steps as the methods above.
        /// </summary>
        public void FadingPointReached(short a) 
        {
            _DAmp3djEvents_FadingPointReachedEventHandler handler = m_FadingPointReachedDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Single-short forward. FadeIn and FadeOut start and completion each read their own field,
        /// so four separate subscriptions are needed to see all four.
        /// </summary>
        public void FadeInStarted(short a) 
        {
            _DAmp3djEvents_FadeInStartedEventHandler handler = m_FadeInStartedDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Single-short forward into m_FadeInCompletedDelegate.
        /// </summary>
        public void FadeInCompleted(short a) 
        {
            _DAmp3djEvents_FadeInCompletedEventHandler handler = m_FadeInCompletedDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Single-short forward into m_FadeOutStartedDelegate; a null field makes the call a no-op.
        /// </summary>
        public void FadeOutStarted(short a) 
        {
            _DAmp3djEvents_FadeOutStartedEventHandler handler = m_FadeOutStartedDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Single-short forward into m_FadeOutCompletedDelegate.
        /// </summary>
        public void FadeOutCompleted(short a) 
        {
            _DAmp3djEvents_FadeOutCompletedEventHandler handler = m_FadeOutCompletedDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Forwards two shorts in received order, with no check on either.
        /// </summary>
        public void TriggerReached(short a, short b) 
        {
            _DAmp3djEvents_TriggerReachedEventHandler handler = m_TriggerReachedDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Passes a short and an enumCdStates value. The enum is not validated, so an unnamed
        /// numeric state still reaches the handler.
        /// </summary>
        public void CdPlayerStatusChanged(short a, enumCdStates b) 
        {
            _DAmp3djEvents_CdPlayerStatusChangedEventHandler handler = m_CdPlayerStatusChangedDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Forwards a short and an enumErrorCodes value, using the same shape as
        /// SoundLyricsAvailable but its own field.
        /// </summary>
        public void SoundSyncLoaded(short a, enumErrorCodes b) 
        {
            _DAmp3djEvents_SoundSyncLoadedEventHandler handler = m_SoundSyncLoadedDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Two shorts are forwarded. The Start, Percentage and Stop methods of this family each
        /// read a distinct field.
        /// </summary>
        public void CdReadTrackStart(short a, short b) 
        {
            _DAmp3djEvents_CdReadTrackStartEventHandler handler = m_CdReadTrackStartDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Three shorts are forwarded in order. Since all three share a type, the order in the
        /// handler call must match the delegate's.
        /// </summary>
        public void CdReadTrackPercentage(short a, short b, short c) 
        {
            _DAmp3djEvents_CdReadTrackPercentageEventHandler handler = m_CdReadTrackPercentageDelegate;
              if (handler != null) 
              {
                handler(a, b, c);
              }
        }

        /// <summary>
        /// Two shorts are forwarded unchanged into m_CdReadTrackStopDelegate.
        /// </summary>
        public void CdReadTrackStop(short a, short b) 
        {
            _DAmp3djEvents_CdReadTrackStopEventHandler handler = m_CdReadTrackStopDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Forwards a short and two ints. The ints keep their full 32-bit signed range, and nothing
        /// checks whether the first is smaller than the second.
        /// </summary>
        public void SilencePositionAvailable(short a, int b, int c) 
        {
            _DAmp3djEvents_SilencePositionAvailableEventHandler handler = m_SilencePositionAvailableDelegate;
              if (handler != null) 
              {
                handler(a, b, c);
              }
        }

        /// <summary>
        /// Passes a short and an int through with no transformation.
        /// </summary>
        public void RangeLoopDone(short a, int b) 
        {
            _DAmp3djEvents_RangeLoopDoneEventHandler handler = m_RangeLoopDoneDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// The int is a 32-bit signed value. A number above 2147483647 cannot be represented here,
        /// so a handler sees whatever int arrives, possibly negative.
        /// </summary>
        public void PCMTotalSizeRead(short a, int b) 
        {
            _DAmp3djEvents_PCMTotalSizeReadEventHandler handler = m_PCMTotalSizeReadDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Single-short forward. Each call reaches the current subscribers, so repeated calls
        /// produce repeated handler runs.
        /// </summary>
        public void MetaTagChanged(short a) 
        {
            _DAmp3djEvents_MetaTagChangedEventHandler handler = m_MetaTagChangedDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Single-short forward into m_DownloadCompleteDelegate.
        /// </summary>
        public void DownloadComplete(short a) 
        {
            _DAmp3djEvents_DownloadCompleteEventHandler handler = m_DownloadCompleteDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Forwards a short and an enumEventStreaming value; the enum is passed without a range
        /// check.
        /// </summary>
        public void DownloadBuffering(short a, enumEventStreaming b) 
        {
            _DAmp3djEvents_DownloadBufferingEventHandler handler = m_DownloadBufferingDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Forwards a short and an enumEventLoadStreamResults value, which is not checked against
        /// its named members.
        /// </summary>
        public void StreamLoaded(short a, enumEventLoadStreamResults b) 
        {
            _DAmp3djEvents_StreamLoadedEventHandler handler = m_StreamLoadedDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Two shorts are forwarded in received order.
        /// </summary>
        public void PlayListStreamLoaded(short a, short b) 
        {
            _DAmp3djEvents_PlayListStreamLoadedEventHandler handler = m_PlayListStreamLoadedDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Single-short forward. With no subscriber the call returns quietly.
        /// </summary>
        public void ServerClosed(short a) 
        {
            _DAmp3djEvents_ServerClosedEventHandler handler = m_ServerClosedDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Single-short forward. WaveAnalysisStart, Perc and Stop read separate fields, and
        /// WaveAnalysisDone reads another.
        /// </summary>
        public void WaveAnalysisStart(short a) 
        {
            _DAmp3djEvents_WaveAnalysisStartEventHandler handler = m_WaveAnalysisStartDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Two shorts pass through with no scaling.
        /// </summary>
        public void WaveAnalysisPerc(short a, short b) 
        {
            _DAmp3djEvents_WaveAnalysisPercEventHandler handler = m_WaveAnalysisPercDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Forwards a short, an int and a float. The types differ, so a misordered handler call
        /// would fail to compile.
        /// </summary>
        public void WaveAnalysisStop(short a, int b, float c) 
        {
            _DAmp3djEvents_WaveAnalysisStopEventHandler handler = m_WaveAnalysisStopDelegate;
              if (handler != null) 
              {
                handler(a, b, c);
              }
        }

        /// <summary>
        /// Two shorts are forwarded as received into m_PlayListSoundLoadFailureDelegate.
        /// </summary>
        public void PlayListSoundLoadFailure(short a, short b) 
        {
            _DAmp3djEvents_PlayListSoundLoadFailureEventHandler handler = m_PlayListSoundLoadFailureDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Single-short forward. The ExportToWav Start, Perc and Stop methods each need their own
        /// subscription.
        /// </summary>
        public void ExportToWavStart(short a) 
        {
            _DAmp3djEvents_ExportToWavStartEventHandler handler = m_ExportToWavStartDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Two shorts are passed through with no clamping.
        /// </summary>
        public void ExportToWavPerc(short a, short b) 
        {
            _DAmp3djEvents_ExportToWavPercEventHandler handler = m_ExportToWavPercDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Forwards a short and an int, and ends the ExportToWav trio of fields.
        /// </summary>
        public void ExportToWavStop(short a, int b) 
        {
            _DAmp3djEvents_ExportToWavStopEventHandler handler = m_ExportToWavStopDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Single-short forward into m_CddbServersListAvailableDelegate.
        /// </summary>
        public void CddbServersListAvailable(short a) 
        {
            _DAmp3djEvents_CddbServersListAvailableEventHandler handler = m_CddbServersListAvailableDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Forwards a short and an enumBoolean value; the handler gets the enum member, not a bool.
        /// </summary>
        public void CddbAlbumInfoAvailable(short a, enumBoolean b) 
        {
            _DAmp3djEvents_CddbAlbumInfoAvailableEventHandler handler = m_CddbAlbumInfoAvailableDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Single-short forward. A handler cleared during this call still runs for this call,
        /// because the snapshot was taken first.
        /// </summary>
        public void CdCoverURLsAvailable(short a) 
        {
            _DAmp3djEvents_CdCoverURLsAvailableEventHandler handler = m_CdCoverURLsAvailableDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Passes a short and an enumCdCoverSizes value, with the enum unchecked.
        /// </summary>
        public void CdCoverPictureFileAvailable(short a, enumCdCoverSizes b) 
        {
            _DAmp3djEvents_CdCoverPictureFileAvailableEventHandler handler = m_CdCoverPictureFileAvailableDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Single-short forward. It may arrive often, and since each call runs every handler
        /// synchronously, a slow handler delays the return of this method.
        /// </summary>
        public void SpectrumValueChange(short a) 
        {
            _DAmp3djEvents_SpectrumValueChangeEventHandler handler = m_SpectrumValueChangeDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Single-short forward into m_EqualizerLoadedDelegate.
        /// </summary>
        public void EqualizerLoaded(short a) 
        {
            _DAmp3djEvents_EqualizerLoadedEventHandler handler = m_EqualizerLoadedDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Forwards a short and an int unchanged.
        /// </summary>
        public void VstParamChanged(short a, int b) 
        {
            _DAmp3djEvents_VstParamChangedEventHandler handler = m_VstParamChangedDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Forwards a short, an int and two shorts. The two trailing shorts are interchangeable by
        /// type, so their order must match the delegate's.
        /// </summary>
        public void VstEditorResized(short a, int b, short c, short d) 
        {
            _DAmp3djEvents_VstEditorResizedEventHandler handler = m_VstEditorResizedDelegate;
              if (handler != null) 
              {
                handler(a, b, c, d);
              }
        }

        /// <summary>
        /// The second parameterless method. The handler is invoked with no arguments when the field
        /// is non-null.
        /// </summary>
        public void WarnNoOutputDevice() 
        {
            _DAmp3djEvents_WarnNoOutputDeviceEventHandler handler = m_WarnNoOutputDeviceDelegate;
              if (handler != null) 
              {
                handler();
              }
        }

        /// <summary>
        /// Forwards a short and an int. This field is separate from m_BeatDetectedRealTimeDelegate
        /// below, though the two share a signature shape.
        /// </summary>
        public void BeatsAvailableOffline(short a, int b) 
        {
            _DAmp3djEvents_BeatsAvailableOfflineEventHandler handler = m_BeatsAvailableOfflineDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Forwards a short and an int, using the same shape as BeatsAvailableOffline but its own
        /// field.
        /// </summary>
        public void BeatDetectedRealTime(short a, int b) 
        {
            _DAmp3djEvents_BeatDetectedRealTimeEventHandler handler = m_BeatDetectedRealTimeDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Single-short forward. The PlayListLoad Start, Perc and Done methods read three distinct
        /// fields.
        /// </summary>
        public void PlayListLoadStart(short a) 
        {
            _DAmp3djEvents_PlayListLoadStartEventHandler handler = m_PlayListLoadStartDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Two shorts pass through unchanged.
        /// </summary>
        public void PlayListLoadPerc(short a, short b) 
        {
            _DAmp3djEvents_PlayListLoadPercEventHandler handler = m_PlayListLoadPercDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Forwards a short and an enumBoolean value into m_PlayListLoadDoneDelegate.
        /// </summary>
        public void PlayListLoadDone(short a, enumBoolean b) 
        {
            _DAmp3djEvents_PlayListLoadDoneEventHandler handler = m_PlayListLoadDoneDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Forwards a short, a string and an int. The string is not tested for null before the
        /// call.
        /// </summary>
        public void CuePointReached(short a, string b, int c) 
        {
            _DAmp3djEvents_CuePointReachedEventHandler handler = m_CuePointReachedDelegate;
              if (handler != null) 
              {
                handler(a, b, c);
              }
        }

        /// <summary>
        /// Forwards a short and an enumBoolean value, unchecked.
        /// </summary>
        public void LrcFileAvailable(short a, enumBoolean b) 
        {
            _DAmp3djEvents_LrcFileAvailableEventHandler handler = m_LrcFileAvailableDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Forwards a short, an int, a string and an int. The string sits between the two ints, so
        /// its position in the handler call is fixed by type.
        /// </summary>
        public void LrcAdvanceTimeLineFull(short a, int b, string c, int d) 
        {
            _DAmp3djEvents_LrcAdvanceTimeLineFullEventHandler handler = m_LrcAdvanceTimeLineFullDelegate;
              if (handler != null) 
              {
                handler(a, b, c, d);
              }
        }

        /// <summary>
        /// Has the same four-argument shape as LrcAdvanceTimeLineFull but reads a different field,
        /// so each needs its own subscriber.
        /// </summary>
        public void LrcRealTimeLineFull(short a, int b, string c, int d) 
        {
            _DAmp3djEvents_LrcRealTimeLineFullEventHandler handler = m_LrcRealTimeLineFullDelegate;
              if (handler != null) 
              {
                handler(a, b, c, d);
              }
        }

        /// <summary>
        /// Forwards a short, an int, a string and two ints. The last two ints can be swapped
        /// without a compile error, so their order must follow the delegate's.
        /// </summary>
        public void LrcRealTimeLinePortion(short a, int b, string c, int d, int e) 
        {
            _DAmp3djEvents_LrcRealTimeLinePortionEventHandler handler = m_LrcRealTimeLinePortionDelegate;
              if (handler != null) 
              {
                handler(a, b, c, d, e);
              }
        }

        /// <summary>
        /// The float duration is forwarded as is. This is a different field from DurationChanged,
        /// which carries an int.
        /// </summary>
        public void SoundDurationChanged(short a, float b) 
        {
            _DAmp3djEvents_SoundDurationChangedEventHandler handler = m_SoundDurationChangedDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Single-short forward into m_CuePointsLoadedDelegate.
        /// </summary>
        public void CuePointsLoaded(short a) 
        {
            _DAmp3djEvents_CuePointsLoadedEventHandler handler = m_CuePointsLoadedDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Takes an int rather than a short, like the other Casting methods at the top of the
        /// class.
        /// </summary>
        public void CastingPlayerStart(int a) 
        {
            _DAmp3djEvents_CastingPlayerStartEventHandler handler = m_CastingPlayerStartDelegate;
              if (handler != null) 
              {
                handler(a);
              }
        }

        /// <summary>
        /// Forwards an int and then a short, the last forwarding method before the constructor.
        /// </summary>
        public void CastingPlayerPerc(int a, short b) 
        {
            _DAmp3djEvents_CastingPlayerPercEventHandler handler = m_CastingPlayerPercDelegate;
              if (handler != null) 
              {
                handler(a, b);
              }
        }

        /// <summary>
        /// Being internal, only code in this assembly can create a sink. Outside code can still
        /// subscribe through the public fields of a sink it is given.
        /// </summary>
        internal _DAmp3djEvents_SinkHelper() 
        {
            // Starting the cookie at 0 gives every new sink the same known value before any holder
            // stores its own.
            this.m_dwCookie = 0;
            // Every delegate field starts null, so every method returns without invoking anything
            // until a subscriber assigns its field.
            this.m_CastingPlayerDoneDelegate = null;
            this.m_CastingStreamMixerStartDelegate = null;
            this.m_CastingStreamMixerStopDelegate = null;
            this.m_VolumeAutomationPointReachedDelegate = null;
            this.m_VolumeAutomationLoadedDelegate = null;
            this.m_VolumeCurveDesignerChangedDelegate = null;
            this.m_SoundLyricsAvailableDelegate = null;
            this.m_WaveAnalysisDoneDelegate = null;
            this.m_StreamQueueStalledDelegate = null;
            this.m_PlaylistSoundLoadedDelegate = null;
            this.m_WmaNetworkClientConnectDelegate = null;
            this.m_AudioExtractFromVideoStartDelegate = null;
            this.m_AudioExtractFromVideoPercDelegate = null;
            this.m_AudioExtractFromVideoDoneDelegate = null;
            this.m_DownloadPercentageDelegate = null;
            this.m_StreamConnectingDelegate = null;
            this.m_StreamLoadedFromInetPlaylistDelegate = null;
            this.m_SoundDoneDelegate = null;
            this.m_SoundPlayingDelegate = null;
            this.m_SoundPausedDelegate = null;
            this.m_SoundStoppedDelegate = null;
            this.m_SoundLoadedDelegate = null;
            this.m_PlayListDoneDelegate = null;
            this.m_DeviceChangeDelegate = null;
            this.m_VUMeterValueChangeDelegate = null;
            this.m_SoundClosedDelegate = null;
            this.m_OutputDeviceChangedDelegate = null;
            this.m_DurationChangedDelegate = null;
            this.m_BPMAvailableDelegate = null;
            this.m_FadingVolumeChangedDelegate = null;
            this.m_FadingPointReachedDelegate = null;
            this.m_FadeInStartedDelegate = null;
            this.m_FadeInCompletedDelegate = null;
            this.m_FadeOutStartedDelegate = null;
            this.m_FadeOutCompletedDelegate = null;
            this.m_TriggerReachedDelegate = null;
            this.m_CdPlayerStatusChangedDelegate = null;
            this.m_SoundSyncLoadedDelegate = null;
            this.m_CdReadTrackStartDelegate = null;
            this.m_CdReadTrackPercentageDelegate = null;
            this.m_CdReadTrackStopDelegate = null;
            this.m_SilencePositionAvailableDelegate = null;
            this.m_RangeLoopDoneDelegate = null;
            this.m_PCMTotalSizeReadDelegate = null;
            this.m_MetaTagChangedDelegate = null;
            this.m_DownloadCompleteDelegate = null;
            this.m_DownloadBufferingDelegate = null;
            this.m_StreamLoadedDelegate = null;
            this.m_PlayListStreamLoadedDelegate = null;
            this.m_ServerClosedDelegate = null;
            this.m_WaveAnalysisStartDelegate = null;
            this.m_WaveAnalysisPercDelegate = null;
            this.m_WaveAnalysisStopDelegate = null;
            this.m_PlayListSoundLoadFailureDelegate = null;
            this.m_ExportToWavStartDelegate = null;
            this.m_ExportToWavPercDelegate = null;
            this.m_ExportToWavStopDelegate = null;
            this.m_CddbServersListAvailableDelegate = null;
            this.m_CddbAlbumInfoAvailableDelegate = null;
            this.m_CdCoverURLsAvailableDelegate = null;
            this.m_CdCoverPictureFileAvailableDelegate = null;
            this.m_SpectrumValueChangeDelegate = null;
            this.m_EqualizerLoadedDelegate = null;
            this.m_VstParamChangedDelegate = null;
            this.m_VstEditorResizedDelegate = null;
            this.m_WarnNoOutputDeviceDelegate = null;
            this.m_BeatsAvailableOfflineDelegate = null;
            this.m_BeatDetectedRealTimeDelegate = null;
            this.m_PlayListLoadStartDelegate = null;
            this.m_PlayListLoadPercDelegate = null;
            this.m_PlayListLoadDoneDelegate = null;
            this.m_CuePointReachedDelegate = null;
            this.m_LrcFileAvailableDelegate = null;
            this.m_LrcAdvanceTimeLineFullDelegate = null;
            this.m_LrcRealTimeLineFullDelegate = null;
            this.m_LrcRealTimeLinePortionDelegate = null;
            this.m_SoundDurationChangedDelegate = null;
            this.m_CuePointsLoadedDelegate = null;
            this.m_CastingPlayerStartDelegate = null;
            // After the last assignment no field holds a delegate; the sink stays inert until code
            // outside sets a field.
            this.m_CastingPlayerPercDelegate = null;
        }
    }
}

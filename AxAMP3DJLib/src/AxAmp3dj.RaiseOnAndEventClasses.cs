namespace AxAMP3DJLib
{
    using System;
    using System.Drawing.Design;
    using System.Windows.Forms;
    using System.ComponentModel;
    using System.ComponentModel.Design;
    using AMP3DJLib;
    
    
#if DUPLICATE
    [System.ComponentModel.DesignTimeVisibleAttribute(true)]
    [System.ComponentModel.DefaultEventAttribute("SoundDone")]
    [System.Windows.Forms.AxHost.ClsidAttribute("{6f714d46-e4ef-11d4-93ef-00d0d7032099}")]
#endif
    public partial class AxAmp3dj : System.Windows.Forms.AxHost
    {
        // Metodi di invocazione per eventi generati su un controllo ActiveX
        internal void RaiseOnWaveAnalysisDone(object sender, _DAmp3djEvents_WaveAnalysisDoneEvent e)
        {
            // Does nothing when no handler is subscribed. The handlers run synchronously on the
            // calling thread, in the order they were added, before this method returns.
            if ((this.waveAnalysisDoneHandler != null))
            {
                // If a handler throws, the exception goes back to the caller and the handlers
                // after it do not run. All handlers get the same event object, so a change one
                // handler makes to its public fields is seen by the handlers after it.
                this.waveAnalysisDoneHandler(sender, e);
            }
        }
        
        /// <summary>
        /// The same pattern applies to every Raise method in this class: check the field for null,
        /// then invoke the whole delegate list with the sender and the event object as given.
        /// </summary>
        internal void RaiseOnStreamQueueStalled(object sender, _DAmp3djEvents_StreamQueueStalledEvent e)
        {
            if ((this.streamQueueStalledHandler != null))
            {
                this.streamQueueStalledHandler(sender, e);
            }
        }
        
        /// <summary>
        /// The strTag value is passed through untouched and can be null. Handlers that use it
        /// should check it first.
        /// </summary>
        internal void RaiseOnPlaylistSoundLoaded(object sender, _DAmp3djEvents_PlaylistSoundLoadedEvent e)
        {
            if ((this.playlistSoundLoadedHandler != null))
            {
                this.playlistSoundLoadedHandler(sender, e);
            }
        }
        
        /// <summary>
        /// The bConnected value is an AMP3DJLib.enumBoolean, not a .NET bool. Compare it with the
        /// enum's own members rather than casting it to bool.
        /// </summary>
        internal void RaiseOnWmaNetworkClientConnect(object sender, _DAmp3djEvents_WmaNetworkClientConnectEvent e)
        {
            if ((this.wmaNetworkClientConnectHandler != null))
            {
                this.wmaNetworkClientConnectHandler(sender, e);
            }
        }
        
        /// <summary>
        /// Extraction from video is reported in three steps: Start, then Perc, then Done. Each step
        /// has its own Raise method and event, so a handler that tracks progress must subscribe to
        /// all three.
        /// </summary>
        internal void RaiseOnAudioExtractFromVideoStart(object sender, _DAmp3djEvents_AudioExtractFromVideoStartEvent e)
        {
            if ((this.AudioExtractFromVideoStart != null))
            {
                this.AudioExtractFromVideoStart(sender, e);
            }
        }
        
        /// <summary>
        /// Nothing here limits or orders nPercentage. A handler that drives a progress bar should
        /// clamp the value itself.
        /// </summary>
        internal void RaiseOnAudioExtractFromVideoPerc(object sender, _DAmp3djEvents_AudioExtractFromVideoPercEvent e)
        {
            if ((this.AudioExtractFromVideoPerc != null))
            {
                this.AudioExtractFromVideoPerc(sender, e);
            }
        }
        
        /// <summary>
        /// The outcome is in two fields on the event: bOutputSwitchedToFile and the nResult error
        /// code. Neither is checked here.
        /// </summary>
        internal void RaiseOnAudioExtractFromVideoDone(object sender, _DAmp3djEvents_AudioExtractFromVideoDoneEvent e)
        {
            if ((this.AudioExtractFromVideoDone != null))
            {
                this.AudioExtractFromVideoDone(sender, e);
            }
        }
        
        /// <summary>
        /// The percentage is handed on exactly as received. It is not clamped or filtered for
        /// duplicate values.
        /// </summary>
        internal void RaiseOnDownloadPercentage(object sender, _DAmp3djEvents_DownloadPercentageEvent e)
        {
            if ((this.DownloadPercentage != null))
            {
                this.DownloadPercentage(sender, e);
            }
        }
        
        internal void RaiseOnStreamConnecting(object sender, _DAmp3djEvents_StreamConnectingEvent e)
        {
            if ((this.StreamConnecting != null))
            {
                this.StreamConnecting(sender, e);
            }
        }
        
        /// <summary>
        /// The bSuccess value is an enumBoolean. strItemURL is passed through untouched.
        /// </summary>
        internal void RaiseOnStreamLoadedFromInetPlaylist(object sender, _DAmp3djEvents_StreamLoadedFromInetPlaylistEvent e)
        {
            if ((this.StreamLoadedFromInetPlaylist != null))
            {
                this.StreamLoadedFromInetPlaylist(sender, e);
            }
        }
        
        /// <summary>
        /// SoundDone is the control's default event, set by DefaultEventAttribute on this class.
        /// Double-clicking the control in the designer creates a handler for this event.
        /// </summary>
        internal void RaiseOnSoundDone(object sender, _DAmp3djEvents_SoundDoneEvent e)
        {
            if ((this.SoundDone != null))
            {
                this.SoundDone(sender, e);
            }
        }
        
        internal void RaiseOnSoundPlaying(object sender, _DAmp3djEvents_SoundPlayingEvent e)
        {
            if ((this.SoundPlaying != null))
            {
                this.SoundPlaying(sender, e);
            }
        }
        
        internal void RaiseOnSoundPaused(object sender, _DAmp3djEvents_SoundPausedEvent e)
        {
            if ((this.SoundPaused != null))
            {
                this.SoundPaused(sender, e);
            }
        }
        
        internal void RaiseOnSoundStopped(object sender, _DAmp3djEvents_SoundStoppedEvent e)
        {
            if ((this.SoundStopped != null))
            {
                this.SoundStopped(sender, e);
            }
        }
        
        internal void RaiseOnSoundLoaded(object sender, _DAmp3djEvents_SoundLoadedEvent e)
        {
            if ((this.SoundLoaded != null))
            {
                this.SoundLoaded(sender, e);
            }
        }
        
        internal void RaiseOnPlayListDone(object sender, _DAmp3djEvents_PlayListDoneEvent e)
        {
            if ((this.PlayListDone != null))
            {
                this.PlayListDone(sender, e);
            }
        }
        
        /// <summary>
        /// This method takes plain System.EventArgs because the notification carries no data.
        /// Handlers get no player number.
        /// </summary>
        internal void RaiseOnDeviceChange(object sender, System.EventArgs e)
        {
            if ((this.DeviceChange != null))
            {
                this.DeviceChange(sender, e);
            }
        }
        
        /// <summary>
        /// This is raised once per meter update, which can be very often. Slow handlers here hold
        /// up the caller for every update.
        /// </summary>
        internal void RaiseOnVUMeterValueChange(object sender, _DAmp3djEvents_VUMeterValueChangeEvent e)
        {
            if ((this.VUMeterValueChange != null))
            {
                this.VUMeterValueChange(sender, e);
            }
        }
        
        internal void RaiseOnSoundClosed(object sender, _DAmp3djEvents_SoundClosedEvent e)
        {
            if ((this.SoundClosed != null))
            {
                this.SoundClosed(sender, e);
            }
        }
        
        internal void RaiseOnOutputDeviceChanged(object sender, _DAmp3djEvents_OutputDeviceChangedEvent e)
        {
            if ((this.OutputDeviceChanged != null))
            {
                this.OutputDeviceChanged(sender, e);
            }
        }
        
        internal void RaiseOnDurationChanged(object sender, _DAmp3djEvents_DurationChangedEvent e)
        {
            if ((this.DurationChanged != null))
            {
                this.DurationChanged(sender, e);
            }
        }
        
        internal void RaiseOnBPMAvailable(object sender, _DAmp3djEvents_BPMAvailableEvent e)
        {
            if ((this.BPMAvailable != null))
            {
                this.BPMAvailable(sender, e);
            }
        }
        
        internal void RaiseOnFadingVolumeChanged(object sender, _DAmp3djEvents_FadingVolumeChangedEvent e)
        {
            if ((this.FadingVolumeChanged != null))
            {
                this.FadingVolumeChanged(sender, e);
            }
        }
        
        internal void RaiseOnFadingPointReached(object sender, _DAmp3djEvents_FadingPointReachedEvent e)
        {
            if ((this.FadingPointReached != null))
            {
                this.FadingPointReached(sender, e);
            }
        }
        
        internal void RaiseOnFadeInStarted(object sender, _DAmp3djEvents_FadeInStartedEvent e)
        {
            if ((this.FadeInStarted != null))
            {
                this.FadeInStarted(sender, e);
            }
        }
        
        internal void RaiseOnFadeInCompleted(object sender, _DAmp3djEvents_FadeInCompletedEvent e)
        {
            if ((this.FadeInCompleted != null))
            {
                this.FadeInCompleted(sender, e);
            }
        }
        
        internal void RaiseOnFadeOutStarted(object sender, _DAmp3djEvents_FadeOutStartedEvent e)
        {
            if ((this.FadeOutStarted != null))
            {
                this.FadeOutStarted(sender, e);
            }
        }
        
        internal void RaiseOnFadeOutCompleted(object sender, _DAmp3djEvents_FadeOutCompletedEvent e)
        {
            if ((this.FadeOutCompleted != null))
            {
                this.FadeOutCompleted(sender, e);
            }
        }
        
        /// <summary>
        /// nTriggerID is passed on untouched. The handler matches it against the IDs it set up.
        /// </summary>
        internal void RaiseOnTriggerReached(object sender, _DAmp3djEvents_TriggerReachedEvent e)
        {
            if ((this.TriggerReached != null))
            {
                this.TriggerReached(sender, e);
            }
        }
        
        /// <summary>
        /// CD notifications are keyed by nDrive rather than nPlayer.
        /// </summary>
        internal void RaiseOnCdPlayerStatusChanged(object sender, _DAmp3djEvents_CdPlayerStatusChangedEvent e)
        {
            if ((this.CdPlayerStatusChanged != null))
            {
                this.CdPlayerStatusChanged(sender, e);
            }
        }
        
        internal void RaiseOnSoundSyncLoaded(object sender, _DAmp3djEvents_SoundSyncLoadedEvent e)
        {
            if ((this.SoundSyncLoaded != null))
            {
                this.SoundSyncLoaded(sender, e);
            }
        }
        
        /// <summary>
        /// CD track reading is reported in three steps: Start, then Percentage, then Stop. Each
        /// event carries the drive and track, so a handler can link the steps of one read.
        /// </summary>
        internal void RaiseOnCdReadTrackStart(object sender, _DAmp3djEvents_CdReadTrackStartEvent e)
        {
            if ((this.CdReadTrackStart != null))
            {
                this.CdReadTrackStart(sender, e);
            }
        }
        
        internal void RaiseOnCdReadTrackPercentage(object sender, _DAmp3djEvents_CdReadTrackPercentageEvent e)
        {
            if ((this.CdReadTrackPercentage != null))
            {
                this.CdReadTrackPercentage(sender, e);
            }
        }
        
        internal void RaiseOnCdReadTrackStop(object sender, _DAmp3djEvents_CdReadTrackStopEvent e)
        {
            if ((this.CdReadTrackStop != null))
            {
                this.CdReadTrackStop(sender, e);
            }
        }
        
        internal void RaiseOnSilencePositionAvailable(object sender, _DAmp3djEvents_SilencePositionAvailableEvent e)
        {
            if ((this.SilencePositionAvailable != null))
            {
                this.SilencePositionAvailable(sender, e);
            }
        }
        
        /// <summary>
        /// nRemainingLoops is passed on as received. No check is made for zero or negative values.
        /// </summary>
        internal void RaiseOnRangeLoopDone(object sender, _DAmp3djEvents_RangeLoopDoneEvent e)
        {
            if ((this.RangeLoopDone != null))
            {
                this.RangeLoopDone(sender, e);
            }
        }
        
        /// <summary>
        /// nDataSize is an int, so the size it can report is limited to int's range.
        /// </summary>
        internal void RaiseOnPCMTotalSizeRead(object sender, _DAmp3djEvents_PCMTotalSizeReadEvent e)
        {
            if ((this.PCMTotalSizeRead != null))
            {
                this.PCMTotalSizeRead(sender, e);
            }
        }
        
        internal void RaiseOnMetaTagChanged(object sender, _DAmp3djEvents_MetaTagChangedEvent e)
        {
            if ((this.MetaTagChanged != null))
            {
                this.MetaTagChanged(sender, e);
            }
        }
        
        internal void RaiseOnDownloadComplete(object sender, _DAmp3djEvents_DownloadCompleteEvent e)
        {
            if ((this.DownloadComplete != null))
            {
                this.DownloadComplete(sender, e);
            }
        }
        
        /// <summary>
        /// The buffering state comes as an enumEventStreaming value and is not interpreted here.
        /// </summary>
        internal void RaiseOnDownloadBuffering(object sender, _DAmp3djEvents_DownloadBufferingEvent e)
        {
            if ((this.DownloadBuffering != null))
            {
                this.DownloadBuffering(sender, e);
            }
        }
        
        /// <summary>
        /// The load outcome is an enumEventLoadStreamResults value, a different enum from the
        /// enumErrorCodes used elsewhere.
        /// </summary>
        internal void RaiseOnStreamLoaded(object sender, _DAmp3djEvents_StreamLoadedEvent e)
        {
            if ((this.StreamLoaded != null))
            {
                this.StreamLoaded(sender, e);
            }
        }
        
        internal void RaiseOnPlayListStreamLoaded(object sender, _DAmp3djEvents_PlayListStreamLoadedEvent e)
        {
            if ((this.PlayListStreamLoaded != null))
            {
                this.PlayListStreamLoaded(sender, e);
            }
        }
        
        internal void RaiseOnServerClosed(object sender, _DAmp3djEvents_ServerClosedEvent e)
        {
            if ((this.ServerClosed != null))
            {
                this.ServerClosed(sender, e);
            }
        }
        
        /// <summary>
        /// Wave analysis is reported through Start, then Perc, then Stop, plus a separate Done
        /// event. Done and Stop carry different fields.
        /// </summary>
        internal void RaiseOnWaveAnalysisStart(object sender, _DAmp3djEvents_WaveAnalysisStartEvent e)
        {
            if ((this.WaveAnalysisStart != null))
            {
                this.WaveAnalysisStart(sender, e);
            }
        }
        
        internal void RaiseOnWaveAnalysisPerc(object sender, _DAmp3djEvents_WaveAnalysisPercEvent e)
        {
            if ((this.WaveAnalysisPerc != null))
            {
                this.WaveAnalysisPerc(sender, e);
            }
        }
        
        internal void RaiseOnWaveAnalysisStop(object sender, _DAmp3djEvents_WaveAnalysisStopEvent e)
        {
            if ((this.WaveAnalysisStop != null))
            {
                this.WaveAnalysisStop(sender, e);
            }
        }
        
        internal void RaiseOnPlayListSoundLoadFailure(object sender, _DAmp3djEvents_PlayListSoundLoadFailureEvent e)
        {
            if ((this.PlayListSoundLoadFailure != null))
            {
                this.PlayListSoundLoadFailure(sender, e);
            }
        }
        
        internal void RaiseOnExportToWavStart(object sender, _DAmp3djEvents_ExportToWavStartEvent e)
        {
            if ((this.ExportToWavStart != null))
            {
                this.ExportToWavStart(sender, e);
            }
        }
        
        internal void RaiseOnExportToWavPerc(object sender, _DAmp3djEvents_ExportToWavPercEvent e)
        {
            if ((this.ExportToWavPerc != null))
            {
                this.ExportToWavPerc(sender, e);
            }
        }
        
        internal void RaiseOnExportToWavStop(object sender, _DAmp3djEvents_ExportToWavStopEvent e)
        {
            if ((this.ExportToWavStop != null))
            {
                this.ExportToWavStop(sender, e);
            }
        }
        
        internal void RaiseOnCddbServersListAvailable(object sender, _DAmp3djEvents_CddbServersListAvailableEvent e)
        {
            if ((this.CddbServersListAvailable != null))
            {
                this.CddbServersListAvailable(sender, e);
            }
        }
        
        internal void RaiseOnCddbAlbumInfoAvailable(object sender, _DAmp3djEvents_CddbAlbumInfoAvailableEvent e)
        {
            if ((this.CddbAlbumInfoAvailable != null))
            {
                this.CddbAlbumInfoAvailable(sender, e);
            }
        }
        
        internal void RaiseOnCdCoverURLsAvailable(object sender, _DAmp3djEvents_CdCoverURLsAvailableEvent e)
        {
            if ((this.CdCoverURLsAvailable != null))
            {
                this.CdCoverURLsAvailable(sender, e);
            }
        }
        
        internal void RaiseOnCdCoverPictureFileAvailable(object sender, _DAmp3djEvents_CdCoverPictureFileAvailableEvent e)
        {
            if ((this.CdCoverPictureFileAvailable != null))
            {
                this.CdCoverPictureFileAvailable(sender, e);
            }
        }
        
        /// <summary>
        /// Like the VU meter, this can be raised very often. Work done in the handler adds to the
        /// caller's time for each update.
        /// </summary>
        internal void RaiseOnSpectrumValueChange(object sender, _DAmp3djEvents_SpectrumValueChangeEvent e)
        {
            if ((this.SpectrumValueChange != null))
            {
                this.SpectrumValueChange(sender, e);
            }
        }
        
        internal void RaiseOnEqualizerLoaded(object sender, _DAmp3djEvents_EqualizerLoadedEvent e)
        {
            if ((this.EqualizerLoaded != null))
            {
                this.EqualizerLoaded(sender, e);
            }
        }
        
        internal void RaiseOnVstParamChanged(object sender, _DAmp3djEvents_VstParamChangedEvent e)
        {
            if ((this.VstParamChanged != null))
            {
                this.VstParamChanged(sender, e);
            }
        }
        
        internal void RaiseOnVstEditorResized(object sender, _DAmp3djEvents_VstEditorResizedEvent e)
        {
            if ((this.VstEditorResized != null))
            {
                this.VstEditorResized(sender, e);
            }
        }
        
        /// <summary>
        /// This method takes plain EventArgs because no data is carried. The handler cannot tell
        /// which player it refers to.
        /// </summary>
        internal void RaiseOnWarnNoOutputDevice(object sender, System.EventArgs e)
        {
            if ((this.WarnNoOutputDevice != null))
            {
                this.WarnNoOutputDevice(sender, e);
            }
        }
        
        /// <summary>
        /// There are two beat notifications, offline and real-time, each with its own event type
        /// and field.
        /// </summary>
        internal void RaiseOnBeatsAvailableOffline(object sender, _DAmp3djEvents_BeatsAvailableOfflineEvent e)
        {
            if ((this.BeatsAvailableOffline != null))
            {
                this.BeatsAvailableOffline(sender, e);
            }
        }
        
        internal void RaiseOnBeatDetectedRealTime(object sender, _DAmp3djEvents_BeatDetectedRealTimeEvent e)
        {
            if ((this.BeatDetectedRealTime != null))
            {
                this.BeatDetectedRealTime(sender, e);
            }
        }
        
        /// <summary>
        /// Playlist loading is reported through Start, then Perc, then Done, each through its own
        /// event.
        /// </summary>
        internal void RaiseOnPlayListLoadStart(object sender, _DAmp3djEvents_PlayListLoadStartEvent e)
        {
            if ((this.PlayListLoadStart != null))
            {
                this.PlayListLoadStart(sender, e);
            }
        }
        
        internal void RaiseOnPlayListLoadPerc(object sender, _DAmp3djEvents_PlayListLoadPercEvent e)
        {
            if ((this.PlayListLoadPerc != null))
            {
                this.PlayListLoadPerc(sender, e);
            }
        }
        
        internal void RaiseOnPlayListLoadDone(object sender, _DAmp3djEvents_PlayListLoadDoneEvent e)
        {
            if ((this.PlayListLoadDone != null))
            {
                this.PlayListLoadDone(sender, e);
            }
        }
        
        internal void RaiseOnCuePointReached(object sender, _DAmp3djEvents_CuePointReachedEvent e)
        {
            if ((this.CuePointReached != null))
            {
                this.CuePointReached(sender, e);
            }
        }
        
        /// <summary>
        /// Lyrics notifications are split across four events. Each one has its own handler field
        /// and none of them depend on each other.
        /// </summary>
        internal void RaiseOnLrcFileAvailable(object sender, _DAmp3djEvents_LrcFileAvailableEvent e)
        {
            if ((this.LrcFileAvailable != null))
            {
                this.LrcFileAvailable(sender, e);
            }
        }
        
        internal void RaiseOnLrcAdvanceTimeLineFull(object sender, _DAmp3djEvents_LrcAdvanceTimeLineFullEvent e)
        {
            if ((this.LrcAdvanceTimeLineFull != null))
            {
                this.LrcAdvanceTimeLineFull(sender, e);
            }
        }
        
        internal void RaiseOnLrcRealTimeLineFull(object sender, _DAmp3djEvents_LrcRealTimeLineFullEvent e)
        {
            if ((this.LrcRealTimeLineFull != null))
            {
                this.LrcRealTimeLineFull(sender, e);
            }
        }
        
        internal void RaiseOnLrcRealTimeLinePortion(object sender, _DAmp3djEvents_LrcRealTimeLinePortionEvent e)
        {
            if ((this.LrcRealTimeLinePortion != null))
            {
                this.LrcRealTimeLinePortion(sender, e);
            }
        }
        
        internal void RaiseOnSoundDurationChanged(object sender, _DAmp3djEvents_SoundDurationChangedEvent e)
        {
            if ((this.SoundDurationChanged != null))
            {
                this.SoundDurationChanged(sender, e);
            }
        }
        
        internal void RaiseOnCuePointsLoaded(object sender, _DAmp3djEvents_CuePointsLoadedEvent e)
        {
            if ((this.CuePointsLoaded != null))
            {
                this.CuePointsLoaded(sender, e);
            }
        }
        
        /// <summary>
        /// Casting progress is reported through Start and Perc here. The CastingPlayerDone event
        /// type below has no Raise method in this class.
        /// </summary>
        internal void RaiseOnCastingPlayerStart(object sender, _DAmp3djEvents_CastingPlayerStartEvent e)
        {
            if ((this.CastingPlayerStart != null))
            {
                this.CastingPlayerStart(sender, e);
            }
        }
        
        internal void RaiseOnCastingPlayerPerc(object sender, _DAmp3djEvents_CastingPlayerPercEvent e)
        {
            if ((this.CastingPlayerPerc != null))
            {
                this.CastingPlayerPerc(sender, e);
            }
        }
    }

    /// <summary>
    /// Casting events are keyed by nCastingUniqueId rather than by player. nResult is an
    /// enumErrorCodes value.
    /// </summary>
    public class _DAmp3djEvents_CastingPlayerDoneEvent {
        /// <summary>
        /// Fields are public and can be changed, and one instance is shared by all handlers of one
        /// notification.
        /// </summary>
        public int nCastingUniqueId;
        public AMP3DJLib.enumErrorCodes nResult;
        
        public _DAmp3djEvents_CastingPlayerDoneEvent(int nCastingUniqueId, AMP3DJLib.enumErrorCodes nResult) {
            this.nCastingUniqueId = nCastingUniqueId;
            this.nResult = nResult;
        }
    }

    /// <summary>
    /// This carries only the casting ID, with no result code. The matching Stop event carries the
    /// result.
    /// </summary>
    public class _DAmp3djEvents_CastingStreamMixerStartEvent {
        public int nCastingUniqueId;
        
        public _DAmp3djEvents_CastingStreamMixerStartEvent(int nCastingUniqueId) {
            this.nCastingUniqueId = nCastingUniqueId;
        }
    }

    public class _DAmp3djEvents_CastingStreamMixerStopEvent {
        public int nCastingUniqueId;
        public AMP3DJLib.enumErrorCodes nResult;
        
        public _DAmp3djEvents_CastingStreamMixerStopEvent(int nCastingUniqueId, AMP3DJLib.enumErrorCodes nResult) {
            this.nCastingUniqueId = nCastingUniqueId;
            this.nResult = nResult;
        }
    }

    /// <summary>
    /// Every value is stored exactly as given. strVolumePointName can be null, and fPosition is not
    /// checked for range.
    /// </summary>
    public class _DAmp3djEvents_VolumeAutomationPointReachedEvent {
        public short nPlayer;
        public string strVolumePointName;
        public float fPosition;
        
        public _DAmp3djEvents_VolumeAutomationPointReachedEvent(short nPlayer, string strVolumePointName, float fPosition) {
            this.nPlayer = nPlayer;
            this.strVolumePointName = strVolumePointName;
            this.fPosition = fPosition;
        }
    }

    public class _DAmp3djEvents_VolumeAutomationLoadedEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_VolumeAutomationLoadedEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    /// <summary>
    /// The two points are short coordinates stored as given. Nothing here checks that left is less
    /// than right or that any value is in range.
    /// </summary>
    public class _DAmp3djEvents_VolumeCurveDesignerChangedEvent {
        public int nDesignerUniqueId;
        public short nLeftX;
        public short nLeftY;
        public short nRightX;
        public short nRightY;
        
        public _DAmp3djEvents_VolumeCurveDesignerChangedEvent(int nDesignerUniqueId, short nLeftX, short nLeftY, short nRightX, short nRightY) {
            this.nDesignerUniqueId = nDesignerUniqueId;
            this.nLeftX = nLeftX;
            this.nLeftY = nLeftY;
            this.nRightX = nRightX;
            this.nRightY = nRightY;
        }
    }

    /// <summary>
    /// The lyrics outcome is reported only through nResult. The event carries no lyrics text.
    /// </summary>
    public class _DAmp3djEvents_SoundLyricsAvailableEvent {
        public short nPlayer;
        public AMP3DJLib.enumErrorCodes nResult;
        
        public _DAmp3djEvents_SoundLyricsAvailableEvent(short nPlayer, AMP3DJLib.enumErrorCodes nResult) {
            this.nPlayer = nPlayer;
            this.nResult = nResult;
        }
    }

    /// <summary>
    /// This carries per-channel maximum peaks and a peak duration in milliseconds as a float. For
    /// example, 100 peaks at 10.0 ms each cover one second.
    /// </summary>
    public class _DAmp3djEvents_WaveAnalysisDoneEvent {
        public short nPlayer;
        public int nTotalPeaksDetected;
        public float fPeakDurationInMs;
        public int nMaxPeakLeft;
        public int nMaxPeakRight;
        
        public _DAmp3djEvents_WaveAnalysisDoneEvent(short nPlayer, int nTotalPeaksDetected, float fPeakDurationInMs, int nMaxPeakLeft, int nMaxPeakRight) {
            this.nPlayer = nPlayer;
            this.nTotalPeaksDetected = nTotalPeaksDetected;
            this.fPeakDurationInMs = fPeakDurationInMs;
            this.nMaxPeakLeft = nMaxPeakLeft;
            this.nMaxPeakRight = nMaxPeakRight;
        }
    }

    /// <summary>
    /// Every field on these event classes is copied from the constructor arguments with no checks.
    /// The constructor never throws on any value.
    /// </summary>
    public class _DAmp3djEvents_StreamQueueStalledEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_StreamQueueStalledEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    /// <summary>
    /// nItemIndex is a short, so the indexes it can report are limited to short's range.
    /// </summary>
    public class _DAmp3djEvents_PlaylistSoundLoadedEvent {
        public short nPlayer;
        public short nItemIndex;
        public string strTag;
        
        public _DAmp3djEvents_PlaylistSoundLoadedEvent(short nPlayer, short nItemIndex, string strTag) {
            this.nPlayer = nPlayer;
            this.nItemIndex = nItemIndex;
            this.strTag = strTag;
        }
    }

    /// <summary>
    /// strIP is passed through as given and is not parsed or validated.
    /// </summary>
    public class _DAmp3djEvents_WmaNetworkClientConnectEvent {
        public int nCastingUniqueId;
        public AMP3DJLib.enumBoolean bConnected;
        public string strIP;
        
        public _DAmp3djEvents_WmaNetworkClientConnectEvent(int nCastingUniqueId, AMP3DJLib.enumBoolean bConnected, string strIP) {
            this.nCastingUniqueId = nCastingUniqueId;
            this.bConnected = bConnected;
            this.strIP = strIP;
        }
    }

    public class _DAmp3djEvents_AudioExtractFromVideoStartEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_AudioExtractFromVideoStartEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_AudioExtractFromVideoPercEvent {
        public short nPlayer;
        public short nPercentage;
        
        public _DAmp3djEvents_AudioExtractFromVideoPercEvent(short nPlayer, short nPercentage) {
            this.nPlayer = nPlayer;
            this.nPercentage = nPercentage;
        }
    }

    /// <summary>
    /// Two outcomes are reported: whether output was switched to a file, and the error code. Read
    /// both fields.
    /// </summary>
    public class _DAmp3djEvents_AudioExtractFromVideoDoneEvent {
        public short nPlayer;
        public AMP3DJLib.enumBoolean bOutputSwitchedToFile;
        public AMP3DJLib.enumErrorCodes nResult;
        
        public _DAmp3djEvents_AudioExtractFromVideoDoneEvent(short nPlayer, AMP3DJLib.enumBoolean bOutputSwitchedToFile, AMP3DJLib.enumErrorCodes nResult) {
            this.nPlayer = nPlayer;
            this.bOutputSwitchedToFile = bOutputSwitchedToFile;
            this.nResult = nResult;
        }
    }

    public class _DAmp3djEvents_DownloadPercentageEvent {
        public short nPlayer;
        public short nPercentage;
        
        public _DAmp3djEvents_DownloadPercentageEvent(short nPlayer, short nPercentage) {
            this.nPlayer = nPlayer;
            this.nPercentage = nPercentage;
        }
    }

    public class _DAmp3djEvents_StreamConnectingEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_StreamConnectingEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    /// <summary>
    /// Success is reported as an enumBoolean along with the item URL string.
    /// </summary>
    public class _DAmp3djEvents_StreamLoadedFromInetPlaylistEvent {
        public short nPlayer;
        public AMP3DJLib.enumBoolean bSuccess;
        public string strItemURL;
        
        public _DAmp3djEvents_StreamLoadedFromInetPlaylistEvent(short nPlayer, AMP3DJLib.enumBoolean bSuccess, string strItemURL) {
            this.nPlayer = nPlayer;
            this.bSuccess = bSuccess;
            this.strItemURL = strItemURL;
        }
    }

    public class _DAmp3djEvents_SoundDoneEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_SoundDoneEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_SoundPlayingEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_SoundPlayingEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_SoundPausedEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_SoundPausedEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_SoundStoppedEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_SoundStoppedEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    /// <summary>
    /// SoundLoaded carries an item index as well as the player number, unlike the other plain
    /// sound-state events.
    /// </summary>
    public class _DAmp3djEvents_SoundLoadedEvent {
        public short nPlayer;
        public short nItemIndex;
        
        public _DAmp3djEvents_SoundLoadedEvent(short nPlayer, short nItemIndex) {
            this.nPlayer = nPlayer;
            this.nItemIndex = nItemIndex;
        }
    }

    public class _DAmp3djEvents_PlayListDoneEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_PlayListDoneEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    /// <summary>
    /// The left and right peaks are shorts stored as given. No scale is applied here.
    /// </summary>
    public class _DAmp3djEvents_VUMeterValueChangeEvent {
        public short nPlayer;
        public short nPeakLeft;
        public short nPeakRight;
        
        public _DAmp3djEvents_VUMeterValueChangeEvent(short nPlayer, short nPeakLeft, short nPeakRight) {
            this.nPlayer = nPlayer;
            this.nPeakLeft = nPeakLeft;
            this.nPeakRight = nPeakRight;
        }
    }

    public class _DAmp3djEvents_SoundClosedEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_SoundClosedEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_OutputDeviceChangedEvent {
        public short nPlayer;
        public short nOutput;
        
        public _DAmp3djEvents_OutputDeviceChangedEvent(short nPlayer, short nOutput) {
            this.nPlayer = nPlayer;
            this.nOutput = nOutput;
        }
    }

    /// <summary>
    /// nNewDuration is an int stored as given. Its unit is not set here.
    /// </summary>
    public class _DAmp3djEvents_DurationChangedEvent {
        public short nPlayer;
        public int nNewDuration;
        
        public _DAmp3djEvents_DurationChangedEvent(short nPlayer, int nNewDuration) {
            this.nPlayer = nPlayer;
            this.nNewDuration = nNewDuration;
        }
    }

    /// <summary>
    /// fBpm is a float copied as is. No rounding or range check is done.
    /// </summary>
    public class _DAmp3djEvents_BPMAvailableEvent {
        public short nPlayer;
        public float fBpm;
        
        public _DAmp3djEvents_BPMAvailableEvent(short nPlayer, float fBpm) {
            this.nPlayer = nPlayer;
            this.fBpm = fBpm;
        }
    }

    /// <summary>
    /// fVolume is a float copied as is during a fade. It is not clamped.
    /// </summary>
    public class _DAmp3djEvents_FadingVolumeChangedEvent {
        public short nPlayer;
        public float fVolume;
        
        public _DAmp3djEvents_FadingVolumeChangedEvent(short nPlayer, float fVolume) {
            this.nPlayer = nPlayer;
            this.fVolume = fVolume;
        }
    }

    public class _DAmp3djEvents_FadingPointReachedEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_FadingPointReachedEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_FadeInStartedEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_FadeInStartedEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_FadeInCompletedEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_FadeInCompletedEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_FadeOutStartedEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_FadeOutStartedEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_FadeOutCompletedEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_FadeOutCompletedEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_TriggerReachedEvent {
        public short nPlayer;
        public short nTriggerID;
        
        public _DAmp3djEvents_TriggerReachedEvent(short nPlayer, short nTriggerID) {
            this.nPlayer = nPlayer;
            this.nTriggerID = nTriggerID;
        }
    }

    /// <summary>
    /// The CD state is an enumCdStates value, keyed by drive rather than player.
    /// </summary>
    public class _DAmp3djEvents_CdPlayerStatusChangedEvent {
        public short nDrive;
        public AMP3DJLib.enumCdStates nCdStatus;
        
        public _DAmp3djEvents_CdPlayerStatusChangedEvent(short nDrive, AMP3DJLib.enumCdStates nCdStatus) {
            this.nDrive = nDrive;
            this.nCdStatus = nCdStatus;
        }
    }

    public class _DAmp3djEvents_SoundSyncLoadedEvent {
        public short nPlayer;
        public AMP3DJLib.enumErrorCodes nResult;
        
        public _DAmp3djEvents_SoundSyncLoadedEvent(short nPlayer, AMP3DJLib.enumErrorCodes nResult) {
            this.nPlayer = nPlayer;
            this.nResult = nResult;
        }
    }

    public class _DAmp3djEvents_CdReadTrackStartEvent {
        public short nDrive;
        public short nTrack;
        
        public _DAmp3djEvents_CdReadTrackStartEvent(short nDrive, short nTrack) {
            this.nDrive = nDrive;
            this.nTrack = nTrack;
        }
    }

    public class _DAmp3djEvents_CdReadTrackPercentageEvent {
        public short nDrive;
        public short nTrack;
        public short nPercentage;
        
        public _DAmp3djEvents_CdReadTrackPercentageEvent(short nDrive, short nTrack, short nPercentage) {
            this.nDrive = nDrive;
            this.nTrack = nTrack;
            this.nPercentage = nPercentage;
        }
    }

    public class _DAmp3djEvents_CdReadTrackStopEvent {
        public short nDrive;
        public short nTrack;
        
        public _DAmp3djEvents_CdReadTrackStopEvent(short nDrive, short nTrack) {
            this.nDrive = nDrive;
            this.nTrack = nTrack;
        }
    }

    /// <summary>
    /// Both silence positions are ints copied as given. Nothing here checks that the initial
    /// position comes before the final one.
    /// </summary>
    public class _DAmp3djEvents_SilencePositionAvailableEvent {
        public short nPlayer;
        public int nInitialSilencePos;
        public int nFinalSilencePos;
        
        public _DAmp3djEvents_SilencePositionAvailableEvent(short nPlayer, int nInitialSilencePos, int nFinalSilencePos) {
            this.nPlayer = nPlayer;
            this.nInitialSilencePos = nInitialSilencePos;
            this.nFinalSilencePos = nFinalSilencePos;
        }
    }

    public class _DAmp3djEvents_RangeLoopDoneEvent {
        public short nPlayer;
        public int nRemainingLoops;
        
        public _DAmp3djEvents_RangeLoopDoneEvent(short nPlayer, int nRemainingLoops) {
            this.nPlayer = nPlayer;
            this.nRemainingLoops = nRemainingLoops;
        }
    }

    public class _DAmp3djEvents_PCMTotalSizeReadEvent {
        public short nPlayer;
        public int nDataSize;
        
        public _DAmp3djEvents_PCMTotalSizeReadEvent(short nPlayer, int nDataSize) {
            this.nPlayer = nPlayer;
            this.nDataSize = nDataSize;
        }
    }

    public class _DAmp3djEvents_MetaTagChangedEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_MetaTagChangedEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_DownloadCompleteEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_DownloadCompleteEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_DownloadBufferingEvent {
        public short nPlayer;
        public AMP3DJLib.enumEventStreaming nState;
        
        public _DAmp3djEvents_DownloadBufferingEvent(short nPlayer, AMP3DJLib.enumEventStreaming nState) {
            this.nPlayer = nPlayer;
            this.nState = nState;
        }
    }

    public class _DAmp3djEvents_StreamLoadedEvent {
        public short nPlayer;
        public AMP3DJLib.enumEventLoadStreamResults nResult;
        
        public _DAmp3djEvents_StreamLoadedEvent(short nPlayer, AMP3DJLib.enumEventLoadStreamResults nResult) {
            this.nPlayer = nPlayer;
            this.nResult = nResult;
        }
    }

    public class _DAmp3djEvents_PlayListStreamLoadedEvent {
        public short nPlayer;
        public short nItemIndex;
        
        public _DAmp3djEvents_PlayListStreamLoadedEvent(short nPlayer, short nItemIndex) {
            this.nPlayer = nPlayer;
            this.nItemIndex = nItemIndex;
        }
    }

    public class _DAmp3djEvents_ServerClosedEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_ServerClosedEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_WaveAnalysisStartEvent {
        public short nPlayer;
        
        public _DAmp3djEvents_WaveAnalysisStartEvent(short nPlayer) {
            this.nPlayer = nPlayer;
        }
    }

    public class _DAmp3djEvents_WaveAnalysisPercEvent {
        public short nPlayer;
        public short nPercentage;
        
        public _DAmp3djEvents_WaveAnalysisPercEvent(short nPlayer, short nPercentage) {
            this.nPlayer = nPlayer;
            this.nPercentage = nPercentage;
        }
    }

    /// <summary>
    /// This carries the same peak totals as WaveAnalysisDone but without the left and right maximum
    /// peaks.
    /// </summary>
    public class _DAmp3djEvents_WaveAnalysisStopEvent {
        public short nPlayer;
        public int nTotalPeaksDetected;
        public float fPeakDurationInMs;
        
        public _DAmp3djEvents_WaveAnalysisStopEvent(short nPlayer, int nTotalPeaksDetected, float fPeakDurationInMs) {
            this.nPlayer = nPlayer;
            this.nTotalPeaksDetected = nTotalPeaksDetected;
            this.fPeakDurationInMs = fPeakDurationInMs;
        }
    }
}

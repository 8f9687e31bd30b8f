#pragma warning disable 1591

namespace AxAMP3DJLib
{
    using System;
    using System.Windows.Forms;
    using System.ComponentModel.Design;
    using System.Security.Permissions;


    public partial class AxAmp3dj : AxHost
    {
        /// <summary>
        /// Each of these events uses a delegate type named after the matching entry of the
        /// _DAmp3djEvents interface, so the handler signature and argument type come from that
        /// delegate.
        /// </summary>
        public event _DAmp3djEvents_AudioExtractFromVideoStartEventHandler AudioExtractFromVideoStart;
        public event _DAmp3djEvents_AudioExtractFromVideoPercEventHandler AudioExtractFromVideoPerc;
        public event _DAmp3djEvents_AudioExtractFromVideoDoneEventHandler AudioExtractFromVideoDone;
        public event _DAmp3djEvents_DownloadPercentageEventHandler DownloadPercentage;
        public event _DAmp3djEvents_StreamConnectingEventHandler StreamConnecting;
        public event _DAmp3djEvents_StreamLoadedFromInetPlaylistEventHandler StreamLoadedFromInetPlaylist;
        public event _DAmp3djEvents_SoundDoneEventHandler SoundDone;
        public event _DAmp3djEvents_SoundPlayingEventHandler SoundPlaying;
        public event _DAmp3djEvents_SoundPausedEventHandler SoundPaused;
        public event _DAmp3djEvents_SoundStoppedEventHandler SoundStopped;
        public event _DAmp3djEvents_SoundLoadedEventHandler SoundLoaded;
        public event _DAmp3djEvents_PlayListDoneEventHandler PlayListDone;
        /// <summary>
        /// DeviceChange, like WarnNoOutputDevice further down, uses plain EventHandler, so its
        /// handlers get only sender and EventArgs and no event-specific data.
        /// </summary>
        public event EventHandler DeviceChange;
        public event _DAmp3djEvents_VUMeterValueChangeEventHandler VUMeterValueChange;
        public event _DAmp3djEvents_SoundClosedEventHandler SoundClosed;
        public event _DAmp3djEvents_OutputDeviceChangedEventHandler OutputDeviceChanged;
        public event _DAmp3djEvents_DurationChangedEventHandler DurationChanged;
        public event _DAmp3djEvents_BPMAvailableEventHandler BPMAvailable;
        public event _DAmp3djEvents_FadingVolumeChangedEventHandler FadingVolumeChanged;
        public event _DAmp3djEvents_FadingPointReachedEventHandler FadingPointReached;
        public event _DAmp3djEvents_FadeInStartedEventHandler FadeInStarted;
        public event _DAmp3djEvents_FadeInCompletedEventHandler FadeInCompleted;
        public event _DAmp3djEvents_FadeOutStartedEventHandler FadeOutStarted;
        public event _DAmp3djEvents_FadeOutCompletedEventHandler FadeOutCompleted;
        public event _DAmp3djEvents_TriggerReachedEventHandler TriggerReached;
        public event _DAmp3djEvents_CdPlayerStatusChangedEventHandler CdPlayerStatusChanged;
        public event _DAmp3djEvents_SoundSyncLoadedEventHandler SoundSyncLoaded;
        public event _DAmp3djEvents_CdReadTrackStartEventHandler CdReadTrackStart;
        public event _DAmp3djEvents_CdReadTrackPercentageEventHandler CdReadTrackPercentage;
        public event _DAmp3djEvents_CdReadTrackStopEventHandler CdReadTrackStop;
        public event _DAmp3djEvents_SilencePositionAvailableEventHandler SilencePositionAvailable;
        public event _DAmp3djEvents_RangeLoopDoneEventHandler RangeLoopDone;
        public event _DAmp3djEvents_PCMTotalSizeReadEventHandler PCMTotalSizeRead;
        public event _DAmp3djEvents_MetaTagChangedEventHandler MetaTagChanged;
        public event _DAmp3djEvents_DownloadCompleteEventHandler DownloadComplete;
        public event _DAmp3djEvents_DownloadBufferingEventHandler DownloadBuffering;
        public event _DAmp3djEvents_StreamLoadedEventHandler StreamLoaded;
        public event _DAmp3djEvents_PlayListStreamLoadedEventHandler PlayListStreamLoaded;
        public event _DAmp3djEvents_ServerClosedEventHandler ServerClosed;
        public event _DAmp3djEvents_WaveAnalysisStartEventHandler WaveAnalysisStart;
        public event _DAmp3djEvents_WaveAnalysisPercEventHandler WaveAnalysisPerc;
        public event _DAmp3djEvents_WaveAnalysisStopEventHandler WaveAnalysisStop;
        public event _DAmp3djEvents_PlayListSoundLoadFailureEventHandler PlayListSoundLoadFailure;
        public event _DAmp3djEvents_ExportToWavStartEventHandler ExportToWavStart;
        public event _DAmp3djEvents_ExportToWavPercEventHandler ExportToWavPerc;
        public event _DAmp3djEvents_ExportToWavStopEventHandler ExportToWavStop;
        public event _DAmp3djEvents_CddbServersListAvailableEventHandler CddbServersListAvailable;
        public event _DAmp3djEvents_CddbAlbumInfoAvailableEventHandler CddbAlbumInfoAvailable;
        public event _DAmp3djEvents_CdCoverURLsAvailableEventHandler CdCoverURLsAvailable;
        public event _DAmp3djEvents_CdCoverPictureFileAvailableEventHandler CdCoverPictureFileAvailable;
        public event _DAmp3djEvents_SpectrumValueChangeEventHandler SpectrumValueChange;
        public event _DAmp3djEvents_EqualizerLoadedEventHandler EqualizerLoaded;
        public event _DAmp3djEvents_VstParamChangedEventHandler VstParamChanged;
        public event _DAmp3djEvents_VstEditorResizedEventHandler VstEditorResized;
        /// <summary>
        /// This is the second of the two events typed as plain EventHandler rather than a dedicated
        /// _DAmp3djEvents delegate.
        /// </summary>
        public event EventHandler WarnNoOutputDevice;
        public event _DAmp3djEvents_BeatsAvailableOfflineEventHandler BeatsAvailableOffline;
        public event _DAmp3djEvents_BeatDetectedRealTimeEventHandler BeatDetectedRealTime;
        public event _DAmp3djEvents_PlayListLoadStartEventHandler PlayListLoadStart;
        public event _DAmp3djEvents_PlayListLoadPercEventHandler PlayListLoadPerc;
        public event _DAmp3djEvents_PlayListLoadDoneEventHandler PlayListLoadDone;
        public event _DAmp3djEvents_CuePointReachedEventHandler CuePointReached;
        public event _DAmp3djEvents_LrcFileAvailableEventHandler LrcFileAvailable;
        public event _DAmp3djEvents_LrcAdvanceTimeLineFullEventHandler LrcAdvanceTimeLineFull;
        public event _DAmp3djEvents_LrcRealTimeLineFullEventHandler LrcRealTimeLineFull;
        public event _DAmp3djEvents_LrcRealTimeLinePortionEventHandler LrcRealTimeLinePortion;
        public event _DAmp3djEvents_SoundDurationChangedEventHandler SoundDurationChanged;
        public event _DAmp3djEvents_CuePointsLoadedEventHandler CuePointsLoaded;
        public event _DAmp3djEvents_CastingPlayerStartEventHandler CastingPlayerStart;
        public event _DAmp3djEvents_CastingPlayerPercEventHandler CastingPlayerPerc;
        /// <summary>
        /// Virtual, like the other forwarding methods, so a derived wrapper can override it. The
        /// null check has to come before the call: calling through a null ocx would raise a
        /// NullReferenceException instead of the AxHost state exception that says the control is
        /// not ready.
        /// </summary>
        public virtual int GetSoundOriginalDuration(short nPlayer)
        {
            if ((this.ocx == null))
            {
                // The first argument is the method name reported in the exception. MethodInvoke
                // marks the failed access as a method call, not a property get or set.
                throw new AxHost.InvalidActiveXStateException("GetSoundOriginalDuration", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // nPlayer goes through as a short with no range check here, so an out-of-range player
            // index is left to the control to handle.
            int retVal = this.ocx.GetSoundOriginalDuration(nPlayer);
            return retVal;
        }
        
        /// <summary>
        /// Follows the same guard-then-forward pattern. The wrapper does no formatting of its own;
        /// the string comes back exactly as the control produces it.
        /// </summary>
        public virtual string GetFormattedSoundOriginalDuration(short nPlayer)
        {
            if ((this.ocx == null))
            {
                // The name given here matches the public method, so the exception points the
                // caller at the wrapper call that failed.
                throw new AxHost.InvalidActiveXStateException("GetFormattedSoundOriginalDuration", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal = this.ocx.GetFormattedSoundOriginalDuration(nPlayer);
            return retVal;
        }
        
        /// <summary>
        /// Takes the library's enumBoolean instead of a .NET bool, so callers must pass an
        /// AMP3DJLib.enumBoolean value. The bool result is whatever the control reports, returned
        /// unchanged.
        /// </summary>
        public virtual bool EnableFloatingPointQuality(AMP3DJLib.enumBoolean bEnable)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("EnableFloatingPointQuality", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal = this.ocx.EnableFloatingPointQuality(bEnable);
            return retVal;
        }
        
        /// <summary>
        /// The outcome comes back as an AMP3DJLib.enumErrorCodes value, which callers need to
        /// inspect. The wrapper adds no check of its own on that code and throws only when ocx is
        /// null.
        /// </summary>
        public virtual AMP3DJLib.enumErrorCodes PlaySoundDisableLoop(short nPlayer)
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("PlaySoundDisableLoop", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            // The result is returned without translation, so any code the control produces reaches
            // the caller as is.
            AMP3DJLib.enumErrorCodes retVal = this.ocx.PlaySoundDisableLoop(nPlayer);
            return retVal;
        }
    }
}

#pragma warning restore 1591

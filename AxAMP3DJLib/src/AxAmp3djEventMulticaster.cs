/*
 * Turns each callback of the AMP3DJLib _DAmp3djEvents interface into a call on the owning AxAmp3dj
 * control. Each callback method puts its parameters, in the same order, into a new event-argument
 * object and hands it to the matching RaiseOn method of the parent, with the parent itself as the
 * sender. The only shared state is the parent reference set once in the constructor. No method
 * reads or changes anything else here, so callbacks can arrive in any order without affecting one
 * another. The two callbacks without data, DeviceChange and WarnNoOutputDevice, use a plain
 * System.EventArgs instead of a dedicated argument type.
 */
using System;
using System.Windows.Forms;
using System.Runtime.InteropServices;

namespace AxAMP3DJLib
{
    /// <summary>
    /// With ClassInterfaceType.None no class interface is generated for COM, so COM clients reach
    /// this object only through the interfaces it implements, here _DAmp3djEvents. Each method is
    /// virtual, so a derived class can override a callback to inspect, change or drop it before it
    /// reaches the control.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxAmp3djEventMulticaster : AMP3DJLib._DAmp3djEvents
    {
        /// <summary>
        /// The control that receives every forwarded callback; it is both the target of each
        /// RaiseOn call and the sender handed to it. Nothing here checks it for null, so a null
        /// parent is only noticed when the first callback throws a NullReferenceException, not at
        /// construction.
        /// </summary>
        private AxAmp3dj parent;
        
        /// <summary>
        /// Only stores the reference. No subscription, validation or other setup happens here, and
        /// the reference is never replaced afterwards.
        /// </summary>
        public AxAmp3djEventMulticaster(AxAmp3dj parent)
        {
            this.parent = parent;
        }
        
        public virtual void CastingPlayerDone(System.Int32 nCastingUniqueId, AMP3DJLib.enumErrorCodes nResult)
        {
          // The callback values go into the argument object as received, with no checking or
          // conversion. For example, CastingPlayerDone(7, code) builds an object from 7 and that
          // same error code.
          _DAmp3djEvents_CastingPlayerDoneEvent e = new _DAmp3djEvents_CastingPlayerDoneEvent(nCastingUniqueId, nResult);
          // The sender is the parent, not this multicaster, so handlers attached to the control
          // see the control itself as the source of the event.
          parent.RaiseOnCastingPlayerDone(parent, e);
        }
        
        public virtual void CastingStreamMixerStart(System.Int32 nCastingUniqueId)
        {
          // The start callback carries only the casting id; the stop callback below also carries
          // an error code, so a result is reported only when the mixer stops.
          _DAmp3djEvents_CastingStreamMixerStartEvent e = new _DAmp3djEvents_CastingStreamMixerStartEvent(nCastingUniqueId);
          parent.RaiseOnCastingStreamMixerStart(parent, e);
        }
        
        public virtual void CastingStreamMixerStop(System.Int32 nCastingUniqueId, AMP3DJLib.enumErrorCodes nResult)
        {
          _DAmp3djEvents_CastingStreamMixerStopEvent e = new _DAmp3djEvents_CastingStreamMixerStopEvent(nCastingUniqueId, nResult);
          parent.RaiseOnCastingStreamMixerStop(parent, e);
        }
        
        public virtual void VolumeAutomationPointReached(System.Int16 nPlayer, System.String strVolumePointName, System.Single fPosition)
        {
          // The point name string and the Single position are passed through unchanged; this layer
          // does not look up or round the position.
          _DAmp3djEvents_VolumeAutomationPointReachedEvent e = new _DAmp3djEvents_VolumeAutomationPointReachedEvent(nPlayer, strVolumePointName, fPosition);
          parent.RaiseOnVolumeAutomationPointReached(parent, e);
        }
        
        public virtual void VolumeAutomationLoaded(System.Int16 nPlayer)
        {
          _DAmp3djEvents_VolumeAutomationLoadedEvent e = new _DAmp3djEvents_VolumeAutomationLoadedEvent(nPlayer);
          parent.RaiseOnVolumeAutomationLoaded(parent, e);
        }
        
        public virtual void VolumeCurveDesignerChanged(System.Int32 nDesignerUniqueId, System.Int16 nLeftX, System.Int16 nLeftY, System.Int16 nRightX, System.Int16 nRightY)
        {
          // The four Int16 coordinates are passed in the order left X, left Y, right X, right Y;
          // swapping any pair in this call would silently mislabel them for every handler.
          _DAmp3djEvents_VolumeCurveDesignerChangedEvent e = new _DAmp3djEvents_VolumeCurveDesignerChangedEvent(nDesignerUniqueId, nLeftX, nLeftY, nRightX, nRightY);
          parent.RaiseOnVolumeCurveDesignerChanged(parent, e);
        }
        
        public virtual void SoundLyricsAvailable(System.Int16 nPlayer, AMP3DJLib.enumErrorCodes nResult)
        {
          // The enumErrorCodes result is forwarded as the library's own enum, so handlers compare
          // against AMP3DJLib values rather than .NET exceptions.
          _DAmp3djEvents_SoundLyricsAvailableEvent e = new _DAmp3djEvents_SoundLyricsAvailableEvent(nPlayer, nResult);
          parent.RaiseOnSoundLyricsAvailable(parent, e);
        }
        
        public virtual void WaveAnalysisDone(System.Int16 nPlayer, System.Int32 nTotalPeaksDetected, System.Single fPeakDurationInMs, System.Int32 nMaxPeakLeft, System.Int32 nMaxPeakRight)
        {
          // Forwards five values: player, peak count, the Single named fPeakDurationInMs, and the
          // left and right maximum peaks as Int32.
          _DAmp3djEvents_WaveAnalysisDoneEvent e = new _DAmp3djEvents_WaveAnalysisDoneEvent(nPlayer, nTotalPeaksDetected, fPeakDurationInMs, nMaxPeakLeft, nMaxPeakRight);
          parent.RaiseOnWaveAnalysisDone(parent, e);
        }
        
        public virtual void StreamQueueStalled(System.Int16 nPlayer)
        {
          // Only the player number is carried; the stall itself gives no further detail through
          // this path.
          _DAmp3djEvents_StreamQueueStalledEvent e = new _DAmp3djEvents_StreamQueueStalledEvent(nPlayer);
          parent.RaiseOnStreamQueueStalled(parent, e);
        }
        
        public virtual void PlaylistSoundLoaded(System.Int16 nPlayer, System.Int16 nItemIndex, System.String strTag)
        {
          // The item index and tag string are forwarded as received, so a handler can match the
          // loaded item by either one.
          _DAmp3djEvents_PlaylistSoundLoadedEvent e = new _DAmp3djEvents_PlaylistSoundLoadedEvent(nPlayer, nItemIndex, strTag);
          parent.RaiseOnPlaylistSoundLoaded(parent, e);
        }
        
        public virtual void WmaNetworkClientConnect(System.Int32 nCastingUniqueId, AMP3DJLib.enumBoolean bConnected, System.String strIP)
        {
          // bConnected is AMP3DJLib.enumBoolean, not a .NET bool, and reaches handlers unconverted
          // alongside the client address string.
          _DAmp3djEvents_WmaNetworkClientConnectEvent e = new _DAmp3djEvents_WmaNetworkClientConnectEvent(nCastingUniqueId, bConnected, strIP);
          parent.RaiseOnWmaNetworkClientConnect(parent, e);
        }
        
        public virtual void AudioExtractFromVideoStart(System.Int16 nPlayer)
        {
          _DAmp3djEvents_AudioExtractFromVideoStartEvent e = new _DAmp3djEvents_AudioExtractFromVideoStartEvent(nPlayer);
          parent.RaiseOnAudioExtractFromVideoStart(parent, e);
        }
        
        public virtual void AudioExtractFromVideoPerc(System.Int16 nPlayer, System.Int16 nPercentage)
        {
          // The Int16 percentage is not clamped here; handlers that need a 0 to 100 range must
          // bound it themselves.
          _DAmp3djEvents_AudioExtractFromVideoPercEvent e = new _DAmp3djEvents_AudioExtractFromVideoPercEvent(nPlayer, nPercentage);
          parent.RaiseOnAudioExtractFromVideoPerc(parent, e);
        }
        
        public virtual void AudioExtractFromVideoDone(System.Int16 nPlayer, AMP3DJLib.enumBoolean bOutputSwitchedToFile, AMP3DJLib.enumErrorCodes nResult)
        {
          // Carries two outcomes: whether output was switched to a file, as enumBoolean, and an
          // enumErrorCodes result.
          _DAmp3djEvents_AudioExtractFromVideoDoneEvent e = new _DAmp3djEvents_AudioExtractFromVideoDoneEvent(nPlayer, bOutputSwitchedToFile, nResult);
          parent.RaiseOnAudioExtractFromVideoDone(parent, e);
        }
        
        public virtual void DownloadPercentage(System.Int16 nPlayer, System.Int16 nPercentage)
        {
          // Like the other percentage callbacks, this one passes the raw Int16 value with the
          // player number and does nothing else.
          _DAmp3djEvents_DownloadPercentageEvent e = new _DAmp3djEvents_DownloadPercentageEvent(nPlayer, nPercentage);
          parent.RaiseOnDownloadPercentage(parent, e);
        }
        
        public virtual void StreamConnecting(System.Int16 nPlayer)
        {
          _DAmp3djEvents_StreamConnectingEvent e = new _DAmp3djEvents_StreamConnectingEvent(nPlayer);
          parent.RaiseOnStreamConnecting(parent, e);
        }
        
        public virtual void StreamLoadedFromInetPlaylist(System.Int16 nPlayer, AMP3DJLib.enumBoolean bSuccess, System.String strItemURL)
        {
          // bSuccess and the item URL string arrive together, so a handler sees which internet
          // playlist entry the result belongs to.
          _DAmp3djEvents_StreamLoadedFromInetPlaylistEvent e = new _DAmp3djEvents_StreamLoadedFromInetPlaylistEvent(nPlayer, bSuccess, strItemURL);
          parent.RaiseOnStreamLoadedFromInetPlaylist(parent, e);
        }
        
        public virtual void SoundDone(System.Int16 nPlayer)
        {
          // Trace: SoundDone(2) builds a SoundDone argument object holding 2 and calls
          // parent.RaiseOnSoundDone(parent, that object); no other state is touched.
          _DAmp3djEvents_SoundDoneEvent e = new _DAmp3djEvents_SoundDoneEvent(nPlayer);
          parent.RaiseOnSoundDone(parent, e);
        }
        
        public virtual void SoundPlaying(System.Int16 nPlayer)
        {
          // The play, pause, stop and close callbacks share one shape: only the Int16 player
          // number is carried.
          _DAmp3djEvents_SoundPlayingEvent e = new _DAmp3djEvents_SoundPlayingEvent(nPlayer);
          parent.RaiseOnSoundPlaying(parent, e);
        }
        
        public virtual void SoundPaused(System.Int16 nPlayer)
        {
          _DAmp3djEvents_SoundPausedEvent e = new _DAmp3djEvents_SoundPausedEvent(nPlayer);
          parent.RaiseOnSoundPaused(parent, e);
        }
        
        public virtual void SoundStopped(System.Int16 nPlayer)
        {
          _DAmp3djEvents_SoundStoppedEvent e = new _DAmp3djEvents_SoundStoppedEvent(nPlayer);
          parent.RaiseOnSoundStopped(parent, e);
        }
        
        public virtual void SoundLoaded(System.Int16 nPlayer, System.Int16 nItemIndex)
        {
          // Unlike the other sound state callbacks, SoundLoaded also carries an item index.
          _DAmp3djEvents_SoundLoadedEvent e = new _DAmp3djEvents_SoundLoadedEvent(nPlayer, nItemIndex);
          parent.RaiseOnSoundLoaded(parent, e);
        }
        
        public virtual void PlayListDone(System.Int16 nPlayer)
        {
          _DAmp3djEvents_PlayListDoneEvent e = new _DAmp3djEvents_PlayListDoneEvent(nPlayer);
          parent.RaiseOnPlayListDone(parent, e);
        }
        
        public virtual void DeviceChange()
        {
          // DeviceChange has no parameters, so a plain EventArgs is used, and a new instance is
          // created on each call.
          System.EventArgs e = new System.EventArgs();
          parent.RaiseOnDeviceChange(parent, e);
        }
        
        public virtual void VUMeterValueChange(System.Int16 nPlayer, System.Int16 nPeakLeft, System.Int16 nPeakRight)
        {
          // A new argument object is allocated on each meter update; nothing is cached or reused
          // between callbacks.
          _DAmp3djEvents_VUMeterValueChangeEvent e = new _DAmp3djEvents_VUMeterValueChangeEvent(nPlayer, nPeakLeft, nPeakRight);
          parent.RaiseOnVUMeterValueChange(parent, e);
        }
        
        public virtual void SoundClosed(System.Int16 nPlayer)
        {
          _DAmp3djEvents_SoundClosedEvent e = new _DAmp3djEvents_SoundClosedEvent(nPlayer);
          parent.RaiseOnSoundClosed(parent, e);
        }
        
        public virtual void OutputDeviceChanged(System.Int16 nPlayer, System.Int16 nOutput)
        {
          // Both Int16 values are forwarded in the order player, output.
          _DAmp3djEvents_OutputDeviceChangedEvent e = new _DAmp3djEvents_OutputDeviceChangedEvent(nPlayer, nOutput);
          parent.RaiseOnOutputDeviceChanged(parent, e);
        }
        
        public virtual void DurationChanged(System.Int16 nPlayer, System.Int32 nNewDuration)
        {
          // This duration is an Int32, while SoundDurationChanged further down carries a Single;
          // the two are raised separately and nothing here converts between them.
          _DAmp3djEvents_DurationChangedEvent e = new _DAmp3djEvents_DurationChangedEvent(nPlayer, nNewDuration);
          parent.RaiseOnDurationChanged(parent, e);
        }
        
        public virtual void BPMAvailable(System.Int16 nPlayer, System.Single fBpm)
        {
          // The Single tempo value is forwarded as received, with no rounding.
          _DAmp3djEvents_BPMAvailableEvent e = new _DAmp3djEvents_BPMAvailableEvent(nPlayer, fBpm);
          parent.RaiseOnBPMAvailable(parent, e);
        }
        
        public virtual void FadingVolumeChanged(System.Int16 nPlayer, System.Single fVolume)
        {
          // The Single volume passes straight through; no range is enforced here.
          _DAmp3djEvents_FadingVolumeChangedEvent e = new _DAmp3djEvents_FadingVolumeChangedEvent(nPlayer, fVolume);
          parent.RaiseOnFadingVolumeChanged(parent, e);
        }
        
        public virtual void FadingPointReached(System.Int16 nPlayer)
        {
          _DAmp3djEvents_FadingPointReachedEvent e = new _DAmp3djEvents_FadingPointReachedEvent(nPlayer);
          parent.RaiseOnFadingPointReached(parent, e);
        }
        
        public virtual void FadeInStarted(System.Int16 nPlayer)
        {
          _DAmp3djEvents_FadeInStartedEvent e = new _DAmp3djEvents_FadeInStartedEvent(nPlayer);
          parent.RaiseOnFadeInStarted(parent, e);
        }
        
        public virtual void FadeInCompleted(System.Int16 nPlayer)
        {
          _DAmp3djEvents_FadeInCompletedEvent e = new _DAmp3djEvents_FadeInCompletedEvent(nPlayer);
          parent.RaiseOnFadeInCompleted(parent, e);
        }
        
        public virtual void FadeOutStarted(System.Int16 nPlayer)
        {
          _DAmp3djEvents_FadeOutStartedEvent e = new _DAmp3djEvents_FadeOutStartedEvent(nPlayer);
          parent.RaiseOnFadeOutStarted(parent, e);
        }
        
        public virtual void FadeOutCompleted(System.Int16 nPlayer)
        {
          _DAmp3djEvents_FadeOutCompletedEvent e = new _DAmp3djEvents_FadeOutCompletedEvent(nPlayer);
          parent.RaiseOnFadeOutCompleted(parent, e);
        }
        
        public virtual void TriggerReached(System.Int16 nPlayer, System.Int16 nTriggerID)
        {
          // The trigger id is forwarded with the player, so handlers tell triggers apart by this
          // number alone.
          _DAmp3djEvents_TriggerReachedEvent e = new _DAmp3djEvents_TriggerReachedEvent(nPlayer, nTriggerID);
          parent.RaiseOnTriggerReached(parent, e);
        }
        
        public virtual void CdPlayerStatusChanged(System.Int16 nDrive, AMP3DJLib.enumCdStates nCdStatus)
        {
          // This CD callback is keyed by drive number rather than player, and its status is an
          // AMP3DJLib.enumCdStates value.
          _DAmp3djEvents_CdPlayerStatusChangedEvent e = new _DAmp3djEvents_CdPlayerStatusChangedEvent(nDrive, nCdStatus);
          parent.RaiseOnCdPlayerStatusChanged(parent, e);
        }
        
        public virtual void SoundSyncLoaded(System.Int16 nPlayer, AMP3DJLib.enumErrorCodes nResult)
        {
          _DAmp3djEvents_SoundSyncLoadedEvent e = new _DAmp3djEvents_SoundSyncLoadedEvent(nPlayer, nResult);
          parent.RaiseOnSoundSyncLoaded(parent, e);
        }
        
        public virtual void CdReadTrackStart(System.Int16 nDrive, System.Int16 nTrack)
        {
          _DAmp3djEvents_CdReadTrackStartEvent e = new _DAmp3djEvents_CdReadTrackStartEvent(nDrive, nTrack);
          parent.RaiseOnCdReadTrackStart(parent, e);
        }
        
        public virtual void CdReadTrackPercentage(System.Int16 nDrive, System.Int16 nTrack, System.Int16 nPercentage)
        {
          // The read progress callbacks pass drive and track together, so concurrent reads of
          // different tracks stay distinguishable to handlers.
          _DAmp3djEvents_CdReadTrackPercentageEvent e = new _DAmp3djEvents_CdReadTrackPercentageEvent(nDrive, nTrack, nPercentage);
          parent.RaiseOnCdReadTrackPercentage(parent, e);
        }
        
        public virtual void CdReadTrackStop(System.Int16 nDrive, System.Int16 nTrack)
        {
          _DAmp3djEvents_CdReadTrackStopEvent e = new _DAmp3djEvents_CdReadTrackStopEvent(nDrive, nTrack);
          parent.RaiseOnCdReadTrackStop(parent, e);
        }
        
        public virtual void SilencePositionAvailable(System.Int16 nPlayer, System.Int32 nInitialSilencePos, System.Int32 nFinalSilencePos)
        {
          // Both silence positions are Int32 and are forwarded in the order initial, final.
          _DAmp3djEvents_SilencePositionAvailableEvent e = new _DAmp3djEvents_SilencePositionAvailableEvent(nPlayer, nInitialSilencePos, nFinalSilencePos);
          parent.RaiseOnSilencePositionAvailable(parent, e);
        }
        
        public virtual void RangeLoopDone(System.Int16 nPlayer, System.Int32 nRemainingLoops)
        {
          // The remaining loop count is passed as received; this layer does not stop, count or
          // change the loop.
          _DAmp3djEvents_RangeLoopDoneEvent e = new _DAmp3djEvents_RangeLoopDoneEvent(nPlayer, nRemainingLoops);
          parent.RaiseOnRangeLoopDone(parent, e);
        }
        
        public virtual void PCMTotalSizeRead(System.Int16 nPlayer, System.Int32 nDataSize)
        {
          // The Int32 data size is forwarded unchanged; nothing here accumulates or checks it.
          _DAmp3djEvents_PCMTotalSizeReadEvent e = new _DAmp3djEvents_PCMTotalSizeReadEvent(nPlayer, nDataSize);
          parent.RaiseOnPCMTotalSizeRead(parent, e);
        }
        
        public virtual void MetaTagChanged(System.Int16 nPlayer)
        {
          _DAmp3djEvents_MetaTagChangedEvent e = new _DAmp3djEvents_MetaTagChangedEvent(nPlayer);
          parent.RaiseOnMetaTagChanged(parent, e);
        }
        
        public virtual void DownloadComplete(System.Int16 nPlayer)
        {
          _DAmp3djEvents_DownloadCompleteEvent e = new _DAmp3djEvents_DownloadCompleteEvent(nPlayer);
          parent.RaiseOnDownloadComplete(parent, e);
        }
        
        public virtual void DownloadBuffering(System.Int16 nPlayer, AMP3DJLib.enumEventStreaming nState)
        {
          // The buffering state arrives as AMP3DJLib.enumEventStreaming and is forwarded without
          // interpretation.
          _DAmp3djEvents_DownloadBufferingEvent e = new _DAmp3djEvents_DownloadBufferingEvent(nPlayer, nState);
          parent.RaiseOnDownloadBuffering(parent, e);
        }
        
        public virtual void StreamLoaded(System.Int16 nPlayer, AMP3DJLib.enumEventLoadStreamResults nResult)
        {
          // Stream load results use their own enumEventLoadStreamResults type instead of
          // enumErrorCodes, so handlers must compare against that enum.
          _DAmp3djEvents_StreamLoadedEvent e = new _DAmp3djEvents_StreamLoadedEvent(nPlayer, nResult);
          parent.RaiseOnStreamLoaded(parent, e);
        }
        
        public virtual void PlayListStreamLoaded(System.Int16 nPlayer, System.Int16 nItemIndex)
        {
          // Carries the player and the playlist item index, with the same parameter shape as
          // SoundLoaded.
          _DAmp3djEvents_PlayListStreamLoadedEvent e = new _DAmp3djEvents_PlayListStreamLoadedEvent(nPlayer, nItemIndex);
          parent.RaiseOnPlayListStreamLoaded(parent, e);
        }
        
        public virtual void ServerClosed(System.Int16 nPlayer)
        {
          _DAmp3djEvents_ServerClosedEvent e = new _DAmp3djEvents_ServerClosedEvent(nPlayer);
          parent.RaiseOnServerClosed(parent, e);
        }
        
        public virtual void WaveAnalysisStart(System.Int16 nPlayer)
        {
          _DAmp3djEvents_WaveAnalysisStartEvent e = new _DAmp3djEvents_WaveAnalysisStartEvent(nPlayer);
          parent.RaiseOnWaveAnalysisStart(parent, e);
        }
        
        public virtual void WaveAnalysisPerc(System.Int16 nPlayer, System.Int16 nPercentage)
        {
          _DAmp3djEvents_WaveAnalysisPercEvent e = new _DAmp3djEvents_WaveAnalysisPercEvent(nPlayer, nPercentage);
          parent.RaiseOnWaveAnalysisPerc(parent, e);
        }
        
        public virtual void WaveAnalysisStop(System.Int16 nPlayer, System.Int32 nTotalPeaksDetected, System.Single fPeakDurationInMs)
        {
          // The stop callback forwards three of the values WaveAnalysisDone carries, but not the
          // maximum left and right peaks.
          _DAmp3djEvents_WaveAnalysisStopEvent e = new _DAmp3djEvents_WaveAnalysisStopEvent(nPlayer, nTotalPeaksDetected, fPeakDurationInMs);
          parent.RaiseOnWaveAnalysisStop(parent, e);
        }
        
        public virtual void PlayListSoundLoadFailure(System.Int16 nPlayer, System.Int16 nItemIndex)
        {
          // A load failure reports only the player and item index; no error code is carried on
          // this path.
          _DAmp3djEvents_PlayListSoundLoadFailureEvent e = new _DAmp3djEvents_PlayListSoundLoadFailureEvent(nPlayer, nItemIndex);
          parent.RaiseOnPlayListSoundLoadFailure(parent, e);
        }
        
        public virtual void ExportToWavStart(System.Int16 nPlayer)
        {
          _DAmp3djEvents_ExportToWavStartEvent e = new _DAmp3djEvents_ExportToWavStartEvent(nPlayer);
          parent.RaiseOnExportToWavStart(parent, e);
        }
        
        public virtual void ExportToWavPerc(System.Int16 nPlayer, System.Int16 nPercentage)
        {
          _DAmp3djEvents_ExportToWavPercEvent e = new _DAmp3djEvents_ExportToWavPercEvent(nPlayer, nPercentage);
          parent.RaiseOnExportToWavPerc(parent, e);
        }
        
        public virtual void ExportToWavStop(System.Int16 nPlayer, System.Int32 nTotalSize)
        {
          // The total size is an Int32 passed as received at the end of a WAV export.
          _DAmp3djEvents_ExportToWavStopEvent e = new _DAmp3djEvents_ExportToWavStopEvent(nPlayer, nTotalSize);
          parent.RaiseOnExportToWavStop(parent, e);
        }
        
        public virtual void CddbServersListAvailable(System.Int16 nServersCount)
        {
          // The only value carried is the server count; no player or drive number is involved.
          _DAmp3djEvents_CddbServersListAvailableEvent e = new _DAmp3djEvents_CddbServersListAvailableEvent(nServersCount);
          parent.RaiseOnCddbServersListAvailable(parent, e);
        }
        
        public virtual void CddbAlbumInfoAvailable(System.Int16 nCdDriveIndex, AMP3DJLib.enumBoolean bSuccess)
        {
          // Keyed by CD drive index, with success as enumBoolean rather than an error code.
          _DAmp3djEvents_CddbAlbumInfoAvailableEvent e = new _DAmp3djEvents_CddbAlbumInfoAvailableEvent(nCdDriveIndex, bSuccess);
          parent.RaiseOnCddbAlbumInfoAvailable(parent, e);
        }
        
        public virtual void CdCoverURLsAvailable(System.Int16 nCdDriveIndex)
        {
          _DAmp3djEvents_CdCoverURLsAvailableEvent e = new _DAmp3djEvents_CdCoverURLsAvailableEvent(nCdDriveIndex);
          parent.RaiseOnCdCoverURLsAvailable(parent, e);
        }
        
        public virtual void CdCoverPictureFileAvailable(System.Int16 nCdDriveIndex, AMP3DJLib.enumCdCoverSizes nSize)
        {
          // The cover size is an AMP3DJLib.enumCdCoverSizes value forwarded with the drive index.
          _DAmp3djEvents_CdCoverPictureFileAvailableEvent e = new _DAmp3djEvents_CdCoverPictureFileAvailableEvent(nCdDriveIndex, nSize);
          parent.RaiseOnCdCoverPictureFileAvailable(parent, e);
        }
        
        public virtual void SpectrumValueChange(System.Int16 nPlayer)
        {
          // Only the player number passes through; the callback itself carries no spectrum values.
          _DAmp3djEvents_SpectrumValueChangeEvent e = new _DAmp3djEvents_SpectrumValueChangeEvent(nPlayer);
          parent.RaiseOnSpectrumValueChange(parent, e);
        }
        
        public virtual void EqualizerLoaded(System.Int16 nPlayer)
        {
          _DAmp3djEvents_EqualizerLoadedEvent e = new _DAmp3djEvents_EqualizerLoadedEvent(nPlayer);
          parent.RaiseOnEqualizerLoaded(parent, e);
        }
        
        public virtual void VstParamChanged(System.Int16 nPlayer, System.Int32 nIdVST)
        {
          // The Int32 id of the VST item is forwarded with the player number.
          _DAmp3djEvents_VstParamChangedEvent e = new _DAmp3djEvents_VstParamChangedEvent(nPlayer, nIdVST);
          parent.RaiseOnVstParamChanged(parent, e);
        }
        
        public virtual void VstEditorResized(System.Int16 nPlayer, System.Int32 nIdVST, System.Int16 nWidth, System.Int16 nHeight)
        {
          // Width and height are Int16 and are forwarded after the player number and VST id, in
          // that order.
          _DAmp3djEvents_VstEditorResizedEvent e = new _DAmp3djEvents_VstEditorResizedEvent(nPlayer, nIdVST, nWidth, nHeight);
          parent.RaiseOnVstEditorResized(parent, e);
        }
        
        public virtual void WarnNoOutputDevice()
        {
          // Like DeviceChange, this parameterless callback sends a new plain EventArgs each time.
          System.EventArgs e = new System.EventArgs();
          parent.RaiseOnWarnNoOutputDevice(parent, e);
        }
        
        public virtual void BeatsAvailableOffline(System.Int16 nPlayer, System.Int32 nBeatsDetected)
        {
          // The offline callback reports a beat count, while BeatDetectedRealTime below reports
          // one beat position; both are Int32 and are raised separately.
          _DAmp3djEvents_BeatsAvailableOfflineEvent e = new _DAmp3djEvents_BeatsAvailableOfflineEvent(nPlayer, nBeatsDetected);
          parent.RaiseOnBeatsAvailableOffline(parent, e);
        }
        
        public virtual void BeatDetectedRealTime(System.Int16 nPlayer, System.Int32 nBeatPosition)
        {
          _DAmp3djEvents_BeatDetectedRealTimeEvent e = new _DAmp3djEvents_BeatDetectedRealTimeEvent(nPlayer, nBeatPosition);
          parent.RaiseOnBeatDetectedRealTime(parent, e);
        }
        
        public virtual void PlayListLoadStart(System.Int16 nPlayer)
        {
          _DAmp3djEvents_PlayListLoadStartEvent e = new _DAmp3djEvents_PlayListLoadStartEvent(nPlayer);
          parent.RaiseOnPlayListLoadStart(parent, e);
        }
        
        public virtual void PlayListLoadPerc(System.Int16 nPlayer, System.Int16 nPercentage)
        {
          _DAmp3djEvents_PlayListLoadPercEvent e = new _DAmp3djEvents_PlayListLoadPercEvent(nPlayer, nPercentage);
          parent.RaiseOnPlayListLoadPerc(parent, e);
        }
        
        public virtual void PlayListLoadDone(System.Int16 nPlayer, AMP3DJLib.enumBoolean bSuccess)
        {
          // Ends the playlist load sequence reported by the start and percentage callbacks above,
          // with success given as enumBoolean.
          _DAmp3djEvents_PlayListLoadDoneEvent e = new _DAmp3djEvents_PlayListLoadDoneEvent(nPlayer, bSuccess);
          parent.RaiseOnPlayListLoadDone(parent, e);
        }
        
        public virtual void CuePointReached(System.Int16 nPlayer, System.String strCuePointName, System.Int32 nPosition)
        {
          // The cue position is an Int32, unlike the Single position of
          // VolumeAutomationPointReached, and is not converted here.
          _DAmp3djEvents_CuePointReachedEvent e = new _DAmp3djEvents_CuePointReachedEvent(nPlayer, strCuePointName, nPosition);
          parent.RaiseOnCuePointReached(parent, e);
        }
        
        public virtual void LrcFileAvailable(System.Int16 nPlayer, AMP3DJLib.enumBoolean bIsEnhanced)
        {
          // bIsEnhanced is passed as an enumBoolean, unconverted.
          _DAmp3djEvents_LrcFileAvailableEvent e = new _DAmp3djEvents_LrcFileAvailableEvent(nPlayer, bIsEnhanced);
          parent.RaiseOnLrcFileAvailable(parent, e);
        }
        
        public virtual void LrcAdvanceTimeLineFull(System.Int16 nPlayer, System.Int32 nLineIndex, System.String strLine, System.Int32 nPosition)
        {
          // The advance and real-time full line callbacks have the same four parameters (player,
          // line index, line text, position) but are raised through separate methods.
          _DAmp3djEvents_LrcAdvanceTimeLineFullEvent e = new _DAmp3djEvents_LrcAdvanceTimeLineFullEvent(nPlayer, nLineIndex, strLine, nPosition);
          parent.RaiseOnLrcAdvanceTimeLineFull(parent, e);
        }
        
        public virtual void LrcRealTimeLineFull(System.Int16 nPlayer, System.Int32 nLineIndex, System.String strLine, System.Int32 nPosition)
        {
          _DAmp3djEvents_LrcRealTimeLineFullEvent e = new _DAmp3djEvents_LrcRealTimeLineFullEvent(nPlayer, nLineIndex, strLine, nPosition);
          parent.RaiseOnLrcRealTimeLineFull(parent, e);
        }
        
        public virtual void LrcRealTimeLinePortion(System.Int16 nPlayer, System.Int32 nIndex, System.String strLinePortion, System.Int32 nPosition, System.Int32 nDuration)
        {
          // Forwards five values in order: player, portion index, portion text, position and
          // duration.
          _DAmp3djEvents_LrcRealTimeLinePortionEvent e = new _DAmp3djEvents_LrcRealTimeLinePortionEvent(nPlayer, nIndex, strLinePortion, nPosition, nDuration);
          parent.RaiseOnLrcRealTimeLinePortion(parent, e);
        }
        
        public virtual void SoundDurationChanged(System.Int16 nPlayer, System.Single fNewDuration)
        {
          // The Single duration is forwarded as is; see DurationChanged above for the Int32
          // variant.
          _DAmp3djEvents_SoundDurationChangedEvent e = new _DAmp3djEvents_SoundDurationChangedEvent(nPlayer, fNewDuration);
          parent.RaiseOnSoundDurationChanged(parent, e);
        }
        
        public virtual void CuePointsLoaded(System.Int16 nPlayer)
        {
          _DAmp3djEvents_CuePointsLoadedEvent e = new _DAmp3djEvents_CuePointsLoadedEvent(nPlayer);
          parent.RaiseOnCuePointsLoaded(parent, e);
        }
        
        public virtual void CastingPlayerStart(System.Int32 nCastingUniqueId)
        {
          // Casting callbacks are keyed by an Int32 casting id instead of an Int16 player number.
          _DAmp3djEvents_CastingPlayerStartEvent e = new _DAmp3djEvents_CastingPlayerStartEvent(nCastingUniqueId);
          parent.RaiseOnCastingPlayerStart(parent, e);
        }
        
        public virtual void CastingPlayerPerc(System.Int32 nCastingUniqueId, System.Int16 nPercentage)
        {
          // The Int16 percentage is forwarded with the casting id and is not clamped here.
          _DAmp3djEvents_CastingPlayerPercEvent e = new _DAmp3djEvents_CastingPlayerPercEvent(nCastingUniqueId, nPercentage);
          parent.RaiseOnCastingPlayerPerc(parent, e);
        }
    }
}

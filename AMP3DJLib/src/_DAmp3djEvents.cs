/*
 * Declares the COM event interface that the audio component raises toward its client. The client
 * supplies an object that implements these methods, and the component calls them through
 * IDispatch::Invoke, choosing each one by its DispId. Most events name the source by a short
 * player number. CD events use a drive index instead, casting events use an int casting id, and
 * one event uses a designer id. Several operations report progress in a fixed pattern: a Start
 * event, repeated percentage events, then a Stop, Done or Perc-final event carrying the result.
 */
using System;
using System.Runtime.InteropServices;

namespace AMP3DJLib {
    /// <summary>
    /// ComImport and the Guid tie this type to an interface defined in an existing type library.
    /// The Guid must match the event interface the component advertises, or the component cannot
    /// connect the sink. InterfaceIsIDispatch means no vtable layout is used, so calls arrive only
    /// through Invoke.
    /// </summary>
    [ComImport()]
    [Guid("6F714D45-E4EF-11D4-93EF-00D0D7032099")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _DAmp3djEvents {

        /// <summary>
        /// The DispId values form the contract with the component. Changing one sends that event to
        /// a different method, or to none.
        /// </summary>
        [DispId(1)]
        void SoundDone(short nPlayer);

        [DispId(2)]
        void SoundPlaying(short nPlayer);

        [DispId(3)]
        void SoundPaused(short nPlayer);

        [DispId(4)]
        void SoundStopped(short nPlayer);

        /// <summary>
        /// nItemIndex names the loaded item, so two loads on the same player can be told apart.
        /// </summary>
        [DispId(5)]
        void SoundLoaded(short nPlayer, short nItemIndex);

        [DispId(6)]
        void PlayListDone(short nPlayer);

        [DispId(7)]
        void DeviceChange();

        /// <summary>
        /// Both channel peaks come in a single call, so a handler sees left and right values from
        /// the same moment.
        /// </summary>
        [DispId(8)]
        void VUMeterValueChange(short nPlayer, short nPeakLeft, short nPeakRight);

        /// <summary>
        /// No member here uses DispId 9. Ids need not be contiguous because Invoke looks each one
        /// up by number.
        /// </summary>
        [DispId(10)]
        void SoundClosed(short nPlayer);

        [DispId(11)]
        void OutputDeviceChanged(short nPlayer, short nOutput);

        /// <summary>
        /// FHidden only hides the member from type-library browsers. Invoke still dispatches it, so
        /// it must keep its signature. nNewDuration is an int, unlike the short player number.
        /// </summary>
        [DispId(12)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void DurationChanged(short nPlayer, int nNewDuration);

        [DispId(13)]
        void BPMAvailable(short nPlayer, float fBpm);

        [DispId(14)]
        void FadingVolumeChanged(short nPlayer, float fVolume);

        [DispId(15)]
        void FadingPointReached(short nPlayer);

        [DispId(16)]
        void FadeInStarted(short nPlayer);

        [DispId(17)]
        void FadeInCompleted(short nPlayer);

        [DispId(18)]
        void FadeOutStarted(short nPlayer);

        [DispId(19)]
        void FadeOutCompleted(short nPlayer);

        [DispId(20)]
        void TriggerReached(
            short nPlayer, 
            short nTriggerID);

        /// <summary>
        /// nDrive counts CD drives, not players, so it must not be used to index player state.
        /// </summary>
        [DispId(21)]
        void CdPlayerStatusChanged(short nDrive, enumCdStates nCdStatus);

        [DispId(22)]
        void SoundSyncLoaded(short nPlayer, enumErrorCodes nResult);

        [DispId(23)]
        void CdReadTrackStart(short nDrive, short nTrack);

        [DispId(24)]
        void CdReadTrackPercentage(
            short nDrive, 
            short nTrack, 
            short nPercentage);

        [DispId(25)]
        void CdReadTrackStop(short nDrive, short nTrack);

        /// <summary>
        /// Both silence positions arrive as ints together, so a handler gets the start and end in
        /// one call.
        /// </summary>
        [DispId(26)]
        void SilencePositionAvailable(
            short nPlayer, 
            int nInitialSilencePos, 
            int nFinalSilencePos);

        [DispId(27)]
        void RangeLoopDone(short nPlayer, int nRemainingLoops);

        [DispId(28)]
        void PCMTotalSizeRead(short nPlayer, int nDataSize);

        [DispId(29)]
        void MetaTagChanged(short nPlayer);

        [DispId(30)]
        void DownloadComplete(short nPlayer);

        [DispId(31)]
        void DownloadBuffering(short nPlayer, enumEventStreaming nState);

        [DispId(32)]
        void StreamLoaded(
            short nPlayer, 
            enumEventLoadStreamResults nResult);

        [DispId(33)]
        void PlayListStreamLoaded(short nPlayer, short nItemIndex);

        [DispId(34)]
        void ServerClosed(short nPlayer);

        [DispId(35)]
        void WaveAnalysisStart(short nPlayer);

        /// <summary>
        /// This member is declared before WaveAnalysisStop even though its DispId is higher.
        /// Routing follows the id, so declaration order has no effect here.
        /// </summary>
        [DispId(37)]
        void WaveAnalysisPerc(short nPlayer, short nPercentage);

        /// <summary>
        /// WaveAnalysisStop is hidden. WaveAnalysisDone, DispId 72, carries the same first three
        /// values plus the left and right maximum peaks.
        /// </summary>
        [DispId(36)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void WaveAnalysisStop(
            short nPlayer, 
            int nTotalPeaksDetected, 
            float fPeakDurationInMs);

        [DispId(38)]
        void PlayListSoundLoadFailure(
            short nPlayer, 
            short nItemIndex);

        [DispId(39)]
        void ExportToWavStart(short nPlayer);

        [DispId(40)]
        void ExportToWavPerc(short nPlayer, short nPercentage);

        [DispId(41)]
        void ExportToWavStop(short nPlayer, int nTotalSize);

        [DispId(42)]
        void CddbServersListAvailable(short nServersCount);

        [DispId(43)]
        void CddbAlbumInfoAvailable(
            short nCdDriveIndex, 
            enumBoolean bSuccess);

        [DispId(44)]
        void CdCoverURLsAvailable(short nCdDriveIndex);

        [DispId(45)]
        void CdCoverPictureFileAvailable(
            short nCdDriveIndex, 
            enumCdCoverSizes nSize);

        [DispId(46)]
        void SpectrumValueChange(short nPlayer);

        [DispId(47)]
        void EqualizerLoaded(short nPlayer);

        [DispId(48)]
        void VstParamChanged(short nPlayer, int nIdVST);

        [DispId(49)]
        void VstEditorResized(
            short nPlayer, 
            int nIdVST, 
            short nWidth, 
            short nHeight);

        [DispId(50)]
        void WarnNoOutputDevice();

        [DispId(51)]
        void BeatsAvailableOffline(short nPlayer, int nBeatsDetected);

        [DispId(52)]
        void BeatDetectedRealTime(short nPlayer, int nBeatPosition);

        [DispId(53)]
        void PlayListLoadStart(short nPlayer);

        [DispId(54)]
        void PlayListLoadPerc(short nPlayer, short nPercentage);

        [DispId(55)]
        void PlayListLoadDone(short nPlayer, enumBoolean bSuccess);

        /// <summary>
        /// The BStr attribute converts the incoming BSTR into a managed string. It must match the
        /// type-library parameter, or the text is read wrongly.
        /// </summary>
        [DispId(56)]
        void CuePointReached(
            short nPlayer, 
            [MarshalAs(UnmanagedType.BStr)] string strCuePointName, 
            int nPosition);

        [DispId(57)]
        void LrcFileAvailable(short nPlayer, enumBoolean bIsEnhanced);

        [DispId(58)]
        void LrcAdvanceTimeLineFull(
            short nPlayer, 
            int nLineIndex, 
            [MarshalAs(UnmanagedType.BStr)] string strLine, 
            int nPosition);

        [DispId(59)]
        void LrcRealTimeLineFull(
            short nPlayer, 
            int nLineIndex, 
            [MarshalAs(UnmanagedType.BStr)] string strLine, 
            int nPosition);

        [DispId(60)]
        void LrcRealTimeLinePortion(
            short nPlayer, 
            int nIndex, 
            [MarshalAs(UnmanagedType.BStr)] string strLinePortion, 
            int nPosition, 
            int nDuration);

        [DispId(61)]
        void SoundDurationChanged(short nPlayer, float fNewDuration);

        [DispId(62)]
        void CuePointsLoaded(short nPlayer);

        /// <summary>
        /// The casting events are keyed by nCastingUniqueId, not by a player number. Start, Perc
        /// and Done for one casting session share the same id.
        /// </summary>
        [DispId(63)]
        void CastingPlayerStart(int nCastingUniqueId);

        [DispId(64)]
        void CastingPlayerPerc(int nCastingUniqueId, short nPercentage);

        [DispId(65)]
        void CastingPlayerDone(int nCastingUniqueId, enumErrorCodes nResult);

        [DispId(66)]
        void CastingStreamMixerStart(int nCastingUniqueId);

        [DispId(67)]
        void CastingStreamMixerStop(
            int nCastingUniqueId, 
            enumErrorCodes nResult);

        [DispId(68)]
        void VolumeAutomationPointReached(
            short nPlayer, 
            [MarshalAs(UnmanagedType.BStr)] string strVolumePointName, 
            float fPosition);

        [DispId(69)]
        void VolumeAutomationLoaded(short nPlayer);

        /// <summary>
        /// This event is keyed by nDesignerUniqueId and carries two x/y pairs as shorts, with no
        /// player number.
        /// </summary>
        [DispId(70)]
        void VolumeCurveDesignerChanged(
            int nDesignerUniqueId, 
            short nLeftX, 
            short nLeftY, 
            short nRightX, 
            short nRightY);

        [DispId(71)]
        void SoundLyricsAvailable(short nPlayer, enumErrorCodes nResult);

        [DispId(72)]
        void WaveAnalysisDone(
            short nPlayer, 
            int nTotalPeaksDetected, 
            float fPeakDurationInMs, 
            int nMaxPeakLeft, 
            int nMaxPeakRight);

        [DispId(73)]
        void StreamQueueStalled(short nPlayer);

        [DispId(74)]
        void PlaylistSoundLoaded(
            short nPlayer, 
            short nItemIndex, 
            [MarshalAs(UnmanagedType.BStr)] string strTag);

        /// <summary>
        /// bConnected says whether the client at strIP joined or left. Both values come in the same
        /// call.
        /// </summary>
        [DispId(75)]
        void WmaNetworkClientConnect(
            int nCastingUniqueId, 
            enumBoolean bConnected, 
            [MarshalAs(UnmanagedType.BStr)] string strIP);

        [DispId(76)]
        void AudioExtractFromVideoStart(short nPlayer);

        [DispId(77)]
        void AudioExtractFromVideoPerc(short nPlayer, short nPercentage);

        [DispId(78)]
        void AudioExtractFromVideoDone(
            short nPlayer, 
            enumBoolean bOutputSwitchedToFile, 
            enumErrorCodes nResult);

        [DispId(79)]
        void DownloadPercentage(short nPlayer, short nPercentage);

        [DispId(80)]
        void StreamConnecting(short nPlayer);

        /// <summary>
        /// At DispId 81 this is the highest id in the interface. bSuccess must be checked before
        /// strItemURL is trusted as loaded.
        /// </summary>
        [DispId(81)]
        void StreamLoadedFromInetPlaylist(
            short nPlayer, 
            enumBoolean bSuccess, 
            [MarshalAs(UnmanagedType.BStr)] string strItemURL);
    }
}

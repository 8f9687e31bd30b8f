using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace ACTIVESOUNDEDITORLib
{
    /// <summary>
    /// The _DActiveSoundEditorEvents interface is implemented by ASE and can be used by a controlling application.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDispatchable), Guid("11F6ACCB-0FE1-453D-B439-392F1845B17B"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), ComImport]
    public interface _DActiveSoundEditorEvents
    {
        /// <summary>
        /// The event occurs when sound editing is started.
        /// </summary>
        /// <param name="nCommand">Specifies a command that caused the event (see list of StartEditor commands).</param>
        [DispId(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SoundEditStarted(enumSoundEditCommands nCommand);
        /// <summary>
        /// The event occurs when sound editing is finished.
        /// </summary>
        /// <param name="nCommand">Specifies a command that caused the event (see list of StartEditor commands).</param>
        /// <param name="bResult">TRUE if the sound was modified by the sound editing operation, FALSE if not.</param>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SoundEditDone(enumSoundEditCommands nCommand, enumBoolean bResult);
        /// <summary>
        /// The event occurs when wave analysis is started.
        /// </summary>
        [DispId(3)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void WaveAnalysisStart();
        /// <summary>
        /// The event occurs periodically, while wave analysis is active. The event can be used for progress indication.
        /// </summary>
        /// <param name="nPercentage">Percentage value from 1 to 100.</param>
        [DispId(5)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void WaveAnalysisPerc(short nPercentage);
        /// <summary>
        /// The event occurs when the wave analysis is stopped.
        /// </summary>
        /// <param name="nTotalPeaksDetected">Total amount of detected peaks (i.e. places with amplitude values above a certain threshold) in the analyzed sound. The following formula might be helpful: (1000 * nTotalPeaksDetected/fPeakDurationInMs) = count of peaks per second.</param>
        /// <param name="fPeakDurationInMs">Duration of all detected peaks in milliseconds (with any fractions, i.e. 111.999).</param>
        [DispId(4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void WaveAnalysisStop(int nTotalPeaksDetected, float fPeakDurationInMs);
        /// <summary>
        /// The event occurs whenever a sound selection is changed.
        /// </summary>
        /// <param name="bSelectionAvailable">True if a selection is available.</param>
        /// <param name="nBeginPosInMs">Selection start time in milliseconds.</param>
        /// <param name="nEndPosInMs">Selection end time in milliseconds.</param>
        [DispId(6)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void WaveAnalyzerSelectionChange(enumBoolean bSelectionAvailable, int nBeginPosInMs, int nEndPosInMs);
        /// <summary>
        /// The event occurs whenever the waveform display range changes (i.e., after zooming or scrolling).
        /// </summary>
        /// <param name="nBeginPosInMs">Start time of the display range in ms.</param>
        /// <param name="nEndPosInMs">End time of the display range in ms.</param>
        [DispId(7)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void WaveAnalyzerDisplayRangeChange(int nBeginPosInMs, int nEndPosInMs);
        /// <summary>
        /// The event occurs whenever the waveform display width changes (i.e., after zooming or scrolling).
        /// </summary>
        /// <param name="nWidthInMs">Current width of the waveform display range in milliseconds.</param>
        /// <param name="nWidthInPixels">Current width of the waveform display range in pixels.</param>
        [DispId(8)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void WaveAnalyzerDisplayWidthChange(int nWidthInMs, int nWidthInPixels);
        /// <summary>
        /// The event occurs when the sound export procedure is started.
        /// </summary>
        [DispId(9)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SoundExportStarted();
        /// <summary>
        /// The event occurs when the sound export procedure is finished.
        /// </summary>
        /// <param name="nResult">Outcome of the operation.</param>
        [DispId(10)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SoundExportDone(enumErrorCodes nResult);
        /// <summary>
        /// The event informs that playback was finished and so the playback was automatically stopped. It is not called when playback was manually stopped by StopPlayback method.
        /// </summary>
        [DispId(11)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SoundPlaybackDone();
        /// <summary>
        /// The event occurs when the sound playback is playing the sound.
        /// </summary>
        [DispId(12)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SoundPlaybackPlaying();
        /// <summary>
        /// The event occurs when the sound playback is paused.
        /// </summary>
        [DispId(13)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SoundPlaybackPaused();
        /// <summary>
        /// The event occurs when the sound playback is stopped.
        /// </summary>
        [DispId(14)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SoundPlaybackStopped();
        /// <summary>
        /// The event occurs when the sound loading starts.
        /// </summary>
        [DispId(15)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SoundLoadingStarted();
        /// <summary>
        /// The event occurs when the sound loading procedure finishes.
        /// </summary>
        /// <param name="bResult">Result of the loading operation (TRUE if loading was successful).</param>
        [DispId(16)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SoundLoadingDone(enumBoolean bResult);
        /// <summary>
        /// The event occurs periodically, while sound editing is active. The event can be used for progress indication of long editing operations.
        /// </summary>
        /// <param name="nCommand">Number of the command that caused the event.</param>
        /// <param name="nPercentage">Percentage value from 1 to 100.</param>
        [DispId(17)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SoundEditPerc(enumSoundEditCommands nCommand, short nPercentage);
        /// <summary>
        /// The event occurs periodically, while sound loading is performed. The event can be used for progress indication.
        /// </summary>
        /// <param name="nPercentage">Percentage value from 1 to 100.</param>
        [DispId(18)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SoundLoadingPerc(short nPercentage);
        /// <summary>
        /// The event occurs periodically, while sound export is performed. The event can be used for progress indication.
        /// </summary>
        /// <param name="nPercentage">Percentage value from 1 to 100.</param>
        [DispId(19)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SoundExportPerc(int nPercentage);
        /// <summary>
        /// The event occurs when the Play command is called while no output device is defined.
        /// </summary>
        [DispId(20)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void WarnNoOutputDevice();
        /// <summary>
        /// The event occurs when a WaveAnalyzer-display area was clicked.
        /// </summary>
        /// <param name="nAction">Action that occurred (mouse move or button down or button up).</param>
        /// <param name="nFlags">Different flags like key-down.</param>
        /// <param name="nPressPosInPix">Click x-position on the Wave-Analyzer-display area in pixels.</param>
        /// <param name="nPressPosInMs">Click x-position on the Wave-Analyzer-display area in milliseconds.</param>
        [DispId(21)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void WaveAnalyzerMouseAction(enumMouseActions nAction, int nFlags, int nPressPosInPix, int nPressPosInMs);
        /// <summary>
        /// This event occurs when a VST effect parameter was changed in its editor.
        /// </summary>
        /// <param name="nIdVST">Unique VST effect ID for this sound.</param>
        [DispId(22)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void VstParamChanged(int nIdVST);
        /// <summary>
        /// The event occurs when the VST editor window is resized by the user.
        /// </summary>
        /// <param name="nIdVST">Unique VST effect ID for this sound.</param>
        /// <param name="nWidth">New width of the VST editor window inside the current PlugWindow.</param>
        /// <param name="nHeight">New height of the VST editor window inside the current PlugWindow.</param>
        [DispId(23)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void VstEditorResized(int nIdVST, short nWidth, short nHeight);
        /// <summary>
        /// Event occurs when the sound was closed, either manually or because another sound was opened.
        /// </summary>
        [DispId(24)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SoundClosed();
        /// <summary>
        /// The event occurs when the audible range detection starts.
        /// </summary>
        [DispId(25)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SilencePosDetectionStarted();
        /// <summary>
        /// This event occurs periodically, while audible range detection is active. The event can be used for progress indication of long operations.
        /// </summary>
        /// <param name="nPercentage">Percentage value from 1 to 100.</param>
        [DispId(26)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SilencePosDetectionPerc(short nPercentage);
        /// <summary>
        /// The event occurs when the audible range detection is finished.
        /// </summary>
        /// <param name="nResult">Outcome of the operation.</param>
        [DispId(27)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SilencePosDetectionDone(enumErrorCodes nResult);
        /// <summary>
        /// The event occurs when the wave analysis was finished.
        /// </summary>
        /// <param name="nTotalPeaksDetected">Total number of detected peaks (i.e., regions with amplitude values above a certain threshold) in the analyzed sound.</param>
        /// <param name="fPeakDurationInMs">Duration of all detected peaks in milliseconds (including fractional parts, e.g. 111.999).</param>
        /// <param name="nMaxPeakLeft">Maximum (highest) peak occurring in the left channel in the analyzed region.</param>
        /// <param name="nMaxPeakRight">Maximum (highest) peak occurring in the right channel in the analyzed region.</param>
        [DispId(28)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void WaveAnalysisDone(int nTotalPeaksDetected, float fPeakDurationInMs, int nMaxPeakLeft, int nMaxPeakRight);
        /// <summary>
        /// This event occurs whenever the volume designer envelope is adjusted.
        /// </summary>
        /// <param name="nDesignerUniqueId">Unique ID for selecting a specified volume designer. 1: Left channel 2: Right channel.</param>
        /// <param name="nLeftX">Left x value (range 0-100).</param>
        /// <param name="nLeftY">Left y value (range 0-100).</param>
        /// <param name="nRightX">Right x value (range 0-100).</param>
        /// <param name="nRightY">Right y value (range 0-100).</param>
        [DispId(29)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void VolumeCurveDesignerChanged(int nDesignerUniqueId, short nLeftX, short nLeftY, short nRightX, short nRightY);
        /// <summary>
        /// The event occurs after one of WaveAnalyzer's draggable lines got repositioned manually by the user.
        /// </summary>
        /// <param name="nUniqueId">Unique ID of the moved line.</param>
        /// <param name="nPosInMs">New Position in ms of the moved line.</param>
        [DispId(30)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void WaveAnalyzerLineMoved(short nUniqueId, int nPosInMs);
        /// <summary>
        /// The event indicates start of the "Append Automation" operation.
        /// </summary>
        [DispId(31)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AppendAutomationStarted();
        /// <summary>
        /// The event occurs periodically during a running "Append Automation" operation.
        /// </summary>
        /// <param name="nPercentage">Percentage value from 1 to 100.</param>
        /// <param name="nFileCounter">Current file being processed (e.g. 1 ... nFileCount).</param>
        [DispId(32)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AppendAutomationFilePerc(short nPercentage, short nFileCounter);
        /// <summary>
        /// The event occurs periodically during a running "Append Automation" operation.
        /// </summary>
        /// <param name="nPercentage">Percentage value from 1 to 100.</param>
        [DispId(33)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AppendAutomationTotalPerc(short nPercentage);
        /// <summary>
        /// The event indicates that either the "Append Automation" operation was finished or that it was aborted.
        /// </summary>
        /// <param name="nResult">Result of operation: 0: operation was successful 1: operation failed because input was empty 2: operation failed because no output file was specified 3: operation failed because no valid output format was defined 4: operation was canceled 5: operation failed because the "AppendAutomationCancel" flag was set.</param>
        [DispId(34)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AppendAutomationDone(enumErrorCodes nResult);
        /// <summary>
        /// The event indicates start of the "Mix Automation" operation.
        /// </summary>
        [DispId(35)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MixAutomationStarted();
        /// <summary>
        /// The event occurs periodically during a running "Mix Automation" operation.
        /// </summary>
        /// <param name="nPercentage">Percentage value from 1 to 100.</param>
        [DispId(36)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MixAutomationPerc(short nPercentage);
        /// <summary>
        /// The event indicates, that either the "Mix Automation" operation was finished or that it was aborted.
        /// </summary>
        /// <param name="nResult">Result of operation: 0: operation was successful 1: operation failed because input was empty 2: operation failed because no output file was specified 3: operation failed because no valid output format was defined 4: operation was canceled 5: operation failed because the "MixAutomationCancel" flag was set.</param>
        [DispId(37)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MixAutomationDone(enumErrorCodes nResult);
        /// <summary>
        /// The event occurs when the complete window content is painted on a WaveAnalyzer instance, e.g. when sound analysis is finished and the waveform is completely painted into the waveform display.
        /// </summary>
        /// <param name="hWnd">The window handle which was painted.</param>
        [DispId(38)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void WaveAnalyzerPaintDone(int hWnd);
        /// <summary>
        /// The event occurs when a WaveAnalyzer-display area was clicked in a specified WaveAnalyzer instance.
        /// </summary>
        /// <param name="nAction">Action that occurred (mouse move or button down or button up).</param>
        /// <param name="nFlags">Different flags like key-down.</param>
        /// <param name="xPos">x-position of mouse cursor in plug-window client coordinates.</param>
        /// <param name="yPos">y-position of mouse cursor in plug-window client coordinates.</param>
        /// <param name="nPressPosInPix">Click x-position on the Wave-Analyzer-display area in pixels.</param>
        /// <param name="nPressPosInMs">Click x-position on the Wave-Analyzer-display area in milliseconds.</param>
        [DispId(39)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void WaveAnalyzerMouseNotification(enumMouseActions nAction, int nFlags, int xPos, int yPos, int nPressPosInPix, int nPressPosInMs);
        /// <summary>
        /// The event indicates the start of the download how to decode the current sound file (e.g. MP3, WMA..).
        /// </summary>
        [DispId(40)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void CodecWavFormatDownloadStarted();
        /// <summary>
        /// This event indicates the end of the download how to decode the current sound file (e.g. MP3, WMA..).
        /// </summary>
        /// <param name="nResult">0: download successful else : download not successful.</param>
        [DispId(41)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void CodecWavFormatDownloadDone(enumErrorCodes nResult);
        /// <summary>
        /// This event is triggered when the audible range detection (DetectSilencePositions) is finished.
        /// </summary>
        /// <param name="nPosAudibleStart">Start position of the audible (non-silence) part in ms.</param>
        /// <param name="nPosAudibleEnd">End position of the audible (non-silence) part in ms.</param>
        [DispId(42)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AudibleRangeDetected(int nPosAudibleStart, int nPosAudibleEnd);
    }
}

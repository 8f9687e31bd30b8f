using System.Runtime.InteropServices;

namespace ACTIVESOUNDEDITORLib
{
    /// <summary>
    /// The event indicates the end of the download how to decode the current sound file (e.g. MP3, WMA..).
    /// </summary>
    /// <param name="nResult">0: download successful else : download not successful.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEventHandler(enumErrorCodes nResult);

    /// <summary>
    /// The event indicates start of the "Append Automation" operation.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_AppendAutomationStartedEventHandler();

    /// <summary>
    /// The event occurs when the sound export procedure is finished.
    /// </summary>
    /// <param name="nResult">Outcome of the operation.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SoundExportDoneEventHandler(enumErrorCodes nResult);

    /// <summary>
    /// The event occurs when the sound loading starts.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SoundLoadingStartedEventHandler();

    /// <summary>
    /// The event occurs when the complete window content is painted on a WaveAnalyzer instance.
    /// </summary>
    /// <param name="hWnd">Window handle.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEventHandler(int hWnd);

    /// <summary>
    /// The event occurs periodically, while wave analysis is active. The event can be used for progress indication.
    /// </summary>
    /// <param name="nPercentage">Percentage value from 1 to 100.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_WaveAnalysisPercEventHandler(short nPercentage);

    /// <summary>
    /// The event occurs when the wave analysis is started.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_WaveAnalysisStartEventHandler();

    /// <summary>
    /// The event occurs when the wave analysis is stopped.
    /// </summary>
    /// <param name="nTotalPeaksDetected">Total amount of detected peaks (i.e., places with amplitude values above a certain threshold) in the analyzed sound. The following formula might be helpful: (1000 * nTotalPeaksDetected/fPeakDurationInMs) = count of peaks per second.</param>
    /// <param name="fPeakDurationInMs">Duration of all detected peaks in milliseconds (including fractional digits, e.g. 111.999).</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_WaveAnalysisStopEventHandler(int nTotalPeaksDetected, float fPeakDurationInMs);

    /// <summary>
    /// The event occurs whenever the wave display range changed (after Zoom In, Zoom Out or scrolling the wave).
    /// </summary>
    /// <param name="nBeginPosInMs">Start time of the display range in ms.</param>
    /// <param name="nEndPosInMs">End time of the display range in ms.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEventHandler(int nBeginPosInMs, int nEndPosInMs);

    /// <summary>
    /// The event occurs whenever the waveform display width changes (after Zoom In, Zoom Out or resizing the waveform-display).
    /// </summary>
    /// <param name="nWidthInMs">Current width of the waveform display range in milliseconds.</param>
    /// <param name="nWidthInPixels">Current width of the waveform display range in pixels.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEventHandler(int nWidthInMs, int nWidthInPixels);

    /// <summary>
    /// The event occurs when sound editing is started.
    /// </summary>
    /// <param name="nCommand">Specifies a command that raised the event (see list of StartEditor commands).</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SoundEditStartedEventHandler(enumSoundEditCommands nCommand);

    /// <summary>
    /// The event occurs when the sound playback is paused.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SoundPlaybackPausedEventHandler();

    /// <summary>
    /// This event occurs when a VST effect parameter was changed in its editor.
    /// </summary>
    /// <param name="nIdVST">Unique VST effect ID for this sound.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_VstParamChangedEventHandler(int nIdVST);

    /// <summary>
    /// The event occurs when the sound export procedure is started.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SoundExportStartedEventHandler();

    /// <summary>
    /// The event occurs when a WaveAnalyzer-display area was clicked.
    /// </summary>
    /// <param name="nAction">Mouse action that occurred (mouse move, left-button-press or button-release).</param>
    /// <param name="nFlags">Different flags like key-down.</param>
    /// <param name="nPressPosInPix">click x-position on the Wave-Analyzer-display in pixels.</param>
    /// <param name="nPressPosInMs">click x-position on the Wave-Analyzer-display in milliseconds.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_WaveAnalyzerMouseActionEventHandler(enumMouseActions nAction, int nFlags, int nPressPosInPix, int nPressPosInMs);

    /// <summary>
    /// The event occurs when the VST editor window is resized by the user.
    /// </summary>
    /// <param name="nIdVST">Unique VST effect ID for this sound.</param>
    /// <param name="nWidth">New width of the VST editor window inside the current PlugWindow.</param>
    /// <param name="nHeight">New height of the VST editor window inside the current PlugWindow.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_VstEditorResizedEventHandler(int nIdVST, short nWidth, short nHeight);

    /// <summary>
    /// The event occurs when the sound playback is stopped.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SoundPlaybackStoppedEventHandler();

    /// <summary>
    /// The event occurs when the sound loading procedure finishes.
    /// </summary>
    /// <param name="bResult">Result of the loading operation (TRUE if loading was successful).</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SoundLoadingDoneEventHandler(enumBoolean bResult);

    /// <summary>
    /// The event is fired when the automatic playback is finished. It is not called when playback was stopped manually by the StopPlayback method.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SoundPlaybackDoneEventHandler();

    /// <summary>
    /// This event occurs whenever the volume designer envelope is adjusted.
    /// </summary>
    /// <param name="nDesignerUniqueId">Unique ID for selecting a specified volume designer. (1 = left, 2 = right).</param>
    /// <param name="nLeftX">Left x value (range 0-100).</param>
    /// <param name="nLeftY">Left y value (range 0-100).</param>
    /// <param name="nRightX">Right x value (range 0-100).</param>
    /// <param name="nRightY">Right y value (range 0-100).</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_VolumeCurveDesignerChangedEventHandler(int nDesignerUniqueId, short nLeftX, short nLeftY, short nRightX, short nRightY);

    /// <summary>
    /// The event occurs when the Play command was called while no output device is defined.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_WarnNoOutputDeviceEventHandler();

    /// <summary>
    /// The event occurs periodically, while sound loading is performed. The event can be used for progress indication.
    /// </summary>
    /// <param name="nPercentage">Percentage value from 1 to 100.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SoundLoadingPercEventHandler(short nPercentage);

    /// <summary>
    /// The event indicates that either the "Append Automation" operation was finished or that it was aborted.
    /// </summary>
    /// <param name="nResult">Result of operation: 0: operation was successful 1: operation failed because input was empty 2: operation failed because no output file was specified 3: operation failed because no valid output format was defined 4: operation was canceled 5: operation failed because the "AppendAutomationCancel" flag was set.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_AppendAutomationDoneEventHandler(enumErrorCodes nResult);

    /// <summary>
    /// The event occurs whenever a sound selection was changed (after creating a new waveform selection, moving or removing an existing selection).
    /// </summary>
    /// <param name="bSelectionAvailable">True if a selection is available.</param>
    /// <param name="nEndPosInMs">Selection end position in milliseconds.</param>
    /// <param name="nBeginPosInMs">selection start position in milliseconds.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEventHandler(enumBoolean bSelectionAvailable, int nBeginPosInMs, int nEndPosInMs);

    /// <summary>
    /// The event occurs when a WaveAnalyzer-display area was clicked on any created wave analyzer instance.
    /// </summary>
    /// <param name="nAction">Mouse action that occurred (mouse move, left-button-press or button-release).</param>
    /// <param name="nFlags">Different flags like key-down.</param>
    /// <param name="nPressPosInMs">click x-position on the Wave-Analyzer-display in milliseconds.</param>
    /// <param name="nPressPosInPix">click x-position on the Wave-Analyzer-display in pixels.</param>
    /// <param name="xPos">new x-position of mouse cursor in plug-window client coordinates.</param>
    /// <param name="yPos">new y-position of mouse cursor in plug-window client coordinates.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEventHandler(enumMouseActions nAction, int nFlags, int xPos, int yPos, int nPressPosInPix, int nPressPosInMs);

    /// <summary>
    /// The event occurs periodically, while sound export is performed. The event can be used for progress indication.
    /// </summary>
    /// <param name="nPercentage">Percentage value from 1 to 100.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SoundExportPercEventHandler(int nPercentage);

    /// <summary>
    /// The event occurs periodically, while sound editing is active. This event can be used for sound editing progress indication.
    /// </summary>
    /// <param name="nCommand">Specifies a command that raised the event (see list of StartEditor commands).</param>
    /// <param name="nPercentage">Percentage value from 1 to 100.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SoundEditPercEventHandler(enumSoundEditCommands nCommand, short nPercentage);

    /// <summary>
    /// The event indicates, that either the "Mix Automation" operation was finished or that it was aborted.
    /// </summary>
    /// <param name="nResult">Result of operation: 0: operation was successful 1: operation failed because input was empty 2: operation failed because no output file was specified 3: operation failed because no valid output format was defined 4: operation was canceled 5: operation failed because the "MixAutomationCancel" flag was set.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_MixAutomationDoneEventHandler(enumErrorCodes nResult);

    /// <summary>
    /// The event occurs when the sound playback is playing the sound.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SoundPlaybackPlayingEventHandler();

    /// <summary>
    /// The event occurs when the sound editing has finished.
    /// </summary>
    /// <param name="bResult">True if the sound was modified by the sound editing operation, false if not.</param>
    /// <param name="nCommand">Specifies a command that raised the event (see list of StartEditor commands).</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SoundEditDoneEventHandler(enumSoundEditCommands nCommand, enumBoolean bResult);

    /// <summary>
    /// The event indicates start of the "Mix Automation" operation.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_MixAutomationStartedEventHandler();

    /// <summary>
    /// The event occurs when the wave analysis was finished.
    /// </summary>
    /// <param name="nTotalPeaksDetected">Total number of detected peaks (i.e., regions with amplitude values above a certain threshold) in the analyzed sound.</param>
    /// <param name="fPeakDurationInMs">Duration of all detected peaks in milliseconds (including fractional digits, e.g. 111.999).</param>
    /// <param name="nMaxPeakLeft">Maximum (highest) peak occurring in the left channel in the analyzed region.</param>
    /// <param name="nMaxPeakRight">Maximum (highest) peak occurring in the right channel in the analyzed region.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_WaveAnalysisDoneEventHandler(int nTotalPeaksDetected, float fPeakDurationInMs, int nMaxPeakLeft, int nMaxPeakRight);

    /// <summary>
    /// The event indicates the start of the download process how to decode the current sound file (e.g. MP3, WMA..).
    /// </summary>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_CodecWavFormatDownloadStartedEventHandler();

    /// <summary>
    /// The event occurs when the audible range detection is finished.
    /// </summary>
    /// <param name="nResult">Result of the operation.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SilencePosDetectionDoneEventHandler(enumErrorCodes nResult);

    /// <summary>
    /// This event occurs periodically, while audible range detection is active. The event can be used for progress indication of long operations.
    /// </summary>
    /// <param name="nPercentage">Percentage value from 1 to 100.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SilencePosDetectionPercEventHandler(short nPercentage);

    /// <summary>
    /// The event occurs when Sound was closed either manually or because another sound was opened.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SoundClosedEventHandler();

    /// <summary>
    /// This event is triggered when the audible range detection is finished.
    /// </summary>
    /// <param name="nPosAudibleStart">Start position of the audible (non-silence) part in ms.</param>
    /// <param name="nPosAudibleEnd">End position of the audible (non-silence) part in ms.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_AudibleRangeDetectedEventHandler(int nPosAudibleStart, int nPosAudibleEnd);

    /// <summary>
    /// The event occurs periodically during a running "Append Automation" operation.
    /// </summary>
    /// <param name="nFileCounter">Current file being processed (e.g.: 1 ... nFileCount).</param>
    /// <param name="nPercentage">Percentage value from 1 to 100.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_AppendAutomationFilePercEventHandler(short nPercentage, short nFileCounter);

    /// <summary>
    /// The event occurs periodically during a running "Append Automation" operation.
    /// </summary>
    /// <param name="nPercentage">Percentage value from 1 to 100.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_AppendAutomationTotalPercEventHandler(short nPercentage);

    /// <summary>
    /// The event occurs when the audible range detection starts.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_SilencePosDetectionStartedEventHandler();

    /// <summary>
    /// The event occurs periodically during a running "Mix Automation" operation.
    /// </summary>
    /// <param name="nPercentage">Percentage value from 1 to 100.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_MixAutomationPercEventHandler(short nPercentage);

    /// <summary>
    /// The event occurs after one of WaveAnalyzer's draggable lines got repositioned manually by the user.
    /// </summary>
    /// <param name="nUniqueId">Unique ID of the moved line.</param>
    /// <param name="nPosInMs">New position in ms of the moved line.</param>
    [ComVisible(false)]
    public delegate void _DActiveSoundEditorEvents_WaveAnalyzerLineMovedEventHandler(short nUniqueId, int nPosInMs);
}

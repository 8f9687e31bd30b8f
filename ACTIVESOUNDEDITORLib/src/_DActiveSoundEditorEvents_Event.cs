/*
 * Declares the managed event interface through which .NET code subscribes to the notifications of
 * the _DActiveSoundEditorEvents COM source interface, as one registration pair per notification.
 * The ComEventInterface attribute names _DActiveSoundEditorEvents_EventProvider, so the runtime
 * hands calls made through this interface on a wrapped COM object to that provider type. The
 * interface holds no state of its own. A caller passes a delegate to add_ before the notification
 * should be seen, and passes the same delegate to remove_ once it no longer wants it.
 */
namespace ACTIVESOUNDEDITORLib
{
    using System.Runtime.InteropServices;


    /// <summary>
    /// Managed event interface of the _DActiveSoundEditorEvents source interface, written from its
    /// implementers: _DActiveSoundEditorEvents_EventProvider declares each event as an add_/remove_
    /// method pair taking the event's handler delegate, and ActiveSoundEditorClass exposes the same
    /// pairs.
    /// </summary>
    [ComEventInterface(typeof(_DActiveSoundEditorEvents), typeof(_DActiveSoundEditorEvents_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComVisible(false)]
    public interface _DActiveSoundEditorEvents_Event
    {
        /// <summary>
        /// Registers a handler for SoundEditStarted. A handler receives only notifications raised
        /// after it is registered, so this call has to come before the control is asked to start
        /// the work being observed.
        /// </summary>
        void add_SoundEditStarted(_DActiveSoundEditorEvents_SoundEditStartedEventHandler handler);
        
        /// <summary>
        /// Undoes add_SoundEditStarted for the given delegate. Keep the delegate instance that was
        /// passed to add_ so that the same one can be passed here when the subscriber is finished.
        /// </summary>
        void remove_SoundEditStarted(_DActiveSoundEditorEvents_SoundEditStartedEventHandler handler);
        
        /// <summary>
        /// Each pair takes a delegate type of its own. C# has no implicit conversion between
        /// different delegate types, so passing a
        /// _DActiveSoundEditorEvents_SoundEditStartedEventHandler here fails to compile, even when
        /// both delegates have the same parameter list.
        /// </summary>
        void add_SoundEditDone(_DActiveSoundEditorEvents_SoundEditDoneEventHandler handler);
        
        void remove_SoundEditDone(_DActiveSoundEditorEvents_SoundEditDoneEventHandler handler);
        
        /// <summary>
        /// WaveAnalysisStart, WaveAnalysisPerc, WaveAnalysisStop and WaveAnalysisDone are separate
        /// members. Subscribing to one of them does not subscribe to the others, so each needs its
        /// own add_ call with its own delegate.
        /// </summary>
        void add_WaveAnalysisStart(_DActiveSoundEditorEvents_WaveAnalysisStartEventHandler handler);
        
        void remove_WaveAnalysisStart(_DActiveSoundEditorEvents_WaveAnalysisStartEventHandler handler);
        
        void add_WaveAnalysisPerc(_DActiveSoundEditorEvents_WaveAnalysisPercEventHandler handler);
        
        void remove_WaveAnalysisPerc(_DActiveSoundEditorEvents_WaveAnalysisPercEventHandler handler);
        
        void add_WaveAnalysisStop(_DActiveSoundEditorEvents_WaveAnalysisStopEventHandler handler);
        
        void remove_WaveAnalysisStop(_DActiveSoundEditorEvents_WaveAnalysisStopEventHandler handler);
        
        /// <summary>
        /// The WaveAnalyzer pairs that follow are likewise independent. A subscriber that wants
        /// selection, display range and display width changes makes three add_ calls with three
        /// delegate types.
        /// </summary>
        void add_WaveAnalyzerSelectionChange(_DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEventHandler handler);
        
        void remove_WaveAnalyzerSelectionChange(_DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEventHandler handler);
        
        void add_WaveAnalyzerDisplayRangeChange(_DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEventHandler handler);
        
        void remove_WaveAnalyzerDisplayRangeChange(_DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEventHandler handler);
        
        void add_WaveAnalyzerDisplayWidthChange(_DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEventHandler handler);
        
        void remove_WaveAnalyzerDisplayWidthChange(_DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEventHandler handler);
        
        /// <summary>
        /// SoundExportStarted, SoundExportPerc and SoundExportDone are registered separately.
        /// SoundExportPerc is declared further down, so the order of members here does not group
        /// related notifications.
        /// </summary>
        void add_SoundExportStarted(_DActiveSoundEditorEvents_SoundExportStartedEventHandler handler);
        
        void remove_SoundExportStarted(_DActiveSoundEditorEvents_SoundExportStartedEventHandler handler);
        
        void add_SoundExportDone(_DActiveSoundEditorEvents_SoundExportDoneEventHandler handler);
        
        void remove_SoundExportDone(_DActiveSoundEditorEvents_SoundExportDoneEventHandler handler);
        
        void add_SoundPlaybackDone(_DActiveSoundEditorEvents_SoundPlaybackDoneEventHandler handler);
        
        void remove_SoundPlaybackDone(_DActiveSoundEditorEvents_SoundPlaybackDoneEventHandler handler);
        
        void add_SoundPlaybackPlaying(_DActiveSoundEditorEvents_SoundPlaybackPlayingEventHandler handler);
        
        void remove_SoundPlaybackPlaying(_DActiveSoundEditorEvents_SoundPlaybackPlayingEventHandler handler);
        
        void add_SoundPlaybackPaused(_DActiveSoundEditorEvents_SoundPlaybackPausedEventHandler handler);
        
        void remove_SoundPlaybackPaused(_DActiveSoundEditorEvents_SoundPlaybackPausedEventHandler handler);
        
        void add_SoundPlaybackStopped(_DActiveSoundEditorEvents_SoundPlaybackStoppedEventHandler handler);
        
        void remove_SoundPlaybackStopped(_DActiveSoundEditorEvents_SoundPlaybackStoppedEventHandler handler);
        
        void add_SoundLoadingStarted(_DActiveSoundEditorEvents_SoundLoadingStartedEventHandler handler);
        
        void remove_SoundLoadingStarted(_DActiveSoundEditorEvents_SoundLoadingStartedEventHandler handler);
        
        void add_SoundLoadingDone(_DActiveSoundEditorEvents_SoundLoadingDoneEventHandler handler);
        
        void remove_SoundLoadingDone(_DActiveSoundEditorEvents_SoundLoadingDoneEventHandler handler);
        
        void add_SoundEditPerc(_DActiveSoundEditorEvents_SoundEditPercEventHandler handler);
        
        void remove_SoundEditPerc(_DActiveSoundEditorEvents_SoundEditPercEventHandler handler);
        
        void add_SoundLoadingPerc(_DActiveSoundEditorEvents_SoundLoadingPercEventHandler handler);
        
        void remove_SoundLoadingPerc(_DActiveSoundEditorEvents_SoundLoadingPercEventHandler handler);
        
        void add_SoundExportPerc(_DActiveSoundEditorEvents_SoundExportPercEventHandler handler);
        
        void remove_SoundExportPerc(_DActiveSoundEditorEvents_SoundExportPercEventHandler handler);
        
        /// <summary>
        /// AMP3DJLib has a notification of the same name with the delegate type
        /// _DAmp3djEvents_WarnNoOutputDeviceEventHandler, which is a distinct type. A handler built
        /// for that library cannot be passed here; a new delegate of this type must be created from
        /// the same method.
        /// </summary>
        void add_WarnNoOutputDevice(_DActiveSoundEditorEvents_WarnNoOutputDeviceEventHandler handler);
        
        void remove_WarnNoOutputDevice(_DActiveSoundEditorEvents_WarnNoOutputDeviceEventHandler handler);
        
        void add_WaveAnalyzerMouseAction(_DActiveSoundEditorEvents_WaveAnalyzerMouseActionEventHandler handler);
        
        void remove_WaveAnalyzerMouseAction(_DActiveSoundEditorEvents_WaveAnalyzerMouseActionEventHandler handler);
        
        void add_VstParamChanged(_DActiveSoundEditorEvents_VstParamChangedEventHandler handler);
        
        void remove_VstParamChanged(_DActiveSoundEditorEvents_VstParamChangedEventHandler handler);
        
        void add_VstEditorResized(_DActiveSoundEditorEvents_VstEditorResizedEventHandler handler);
        
        void remove_VstEditorResized(_DActiveSoundEditorEvents_VstEditorResizedEventHandler handler);
        
        /// <summary>
        /// A registered delegate references its target object, so the subscriber stays reachable
        /// for as long as the registration stores the delegate. Calling remove_SoundClosed and the
        /// other remove_ methods releases that reference.
        /// </summary>
        void add_SoundClosed(_DActiveSoundEditorEvents_SoundClosedEventHandler handler);
        
        void remove_SoundClosed(_DActiveSoundEditorEvents_SoundClosedEventHandler handler);
        
        /// <summary>
        /// SilencePosDetectionStarted, SilencePosDetectionPerc and SilencePosDetectionDone are
        /// three registrations, each with its own delegate type. A handler added for one of them is
        /// not invoked for the others.
        /// </summary>
        void add_SilencePosDetectionStarted(_DActiveSoundEditorEvents_SilencePosDetectionStartedEventHandler handler);
        
        void remove_SilencePosDetectionStarted(_DActiveSoundEditorEvents_SilencePosDetectionStartedEventHandler handler);
        
        void add_SilencePosDetectionPerc(_DActiveSoundEditorEvents_SilencePosDetectionPercEventHandler handler);
        
        void remove_SilencePosDetectionPerc(_DActiveSoundEditorEvents_SilencePosDetectionPercEventHandler handler);
        
        void add_SilencePosDetectionDone(_DActiveSoundEditorEvents_SilencePosDetectionDoneEventHandler handler);
        
        void remove_SilencePosDetectionDone(_DActiveSoundEditorEvents_SilencePosDetectionDoneEventHandler handler);
        
        void add_WaveAnalysisDone(_DActiveSoundEditorEvents_WaveAnalysisDoneEventHandler handler);
        
        void remove_WaveAnalysisDone(_DActiveSoundEditorEvents_WaveAnalysisDoneEventHandler handler);
        
        void add_VolumeCurveDesignerChanged(_DActiveSoundEditorEvents_VolumeCurveDesignerChangedEventHandler handler);
        
        void remove_VolumeCurveDesignerChanged(_DActiveSoundEditorEvents_VolumeCurveDesignerChangedEventHandler handler);
        
        void add_WaveAnalyzerLineMoved(_DActiveSoundEditorEvents_WaveAnalyzerLineMovedEventHandler handler);
        
        void remove_WaveAnalyzerLineMoved(_DActiveSoundEditorEvents_WaveAnalyzerLineMovedEventHandler handler);
        
        /// <summary>
        /// Every member of an interface is abstract, so adding or renaming a pair here requires
        /// both _DActiveSoundEditorEvents_EventProvider and ActiveSoundEditorClass to implement the
        /// new signature before the project compiles.
        /// </summary>
        void add_AppendAutomationStarted(_DActiveSoundEditorEvents_AppendAutomationStartedEventHandler handler);
        
        void remove_AppendAutomationStarted(_DActiveSoundEditorEvents_AppendAutomationStartedEventHandler handler);
        
        void add_AppendAutomationFilePerc(_DActiveSoundEditorEvents_AppendAutomationFilePercEventHandler handler);
        
        void remove_AppendAutomationFilePerc(_DActiveSoundEditorEvents_AppendAutomationFilePercEventHandler handler);
        
        void add_AppendAutomationTotalPerc(_DActiveSoundEditorEvents_AppendAutomationTotalPercEventHandler handler);
        
        void remove_AppendAutomationTotalPerc(_DActiveSoundEditorEvents_AppendAutomationTotalPercEventHandler handler);
        
        void add_AppendAutomationDone(_DActiveSoundEditorEvents_AppendAutomationDoneEventHandler handler);
        
        void remove_AppendAutomationDone(_DActiveSoundEditorEvents_AppendAutomationDoneEventHandler handler);
        
        void add_MixAutomationStarted(_DActiveSoundEditorEvents_MixAutomationStartedEventHandler handler);
        
        void remove_MixAutomationStarted(_DActiveSoundEditorEvents_MixAutomationStartedEventHandler handler);
        
        void add_MixAutomationPerc(_DActiveSoundEditorEvents_MixAutomationPercEventHandler handler);
        
        void remove_MixAutomationPerc(_DActiveSoundEditorEvents_MixAutomationPercEventHandler handler);
        
        void add_MixAutomationDone(_DActiveSoundEditorEvents_MixAutomationDoneEventHandler handler);
        
        void remove_MixAutomationDone(_DActiveSoundEditorEvents_MixAutomationDoneEventHandler handler);
        
        void add_WaveAnalyzerPaintDone(_DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEventHandler handler);
        
        void remove_WaveAnalyzerPaintDone(_DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEventHandler handler);
        
        void add_WaveAnalyzerMouseNotification(_DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEventHandler handler);
        
        void remove_WaveAnalyzerMouseNotification(_DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEventHandler handler);
        
        void add_CodecWavFormatDownloadStarted(_DActiveSoundEditorEvents_CodecWavFormatDownloadStartedEventHandler handler);
        
        void remove_CodecWavFormatDownloadStarted(_DActiveSoundEditorEvents_CodecWavFormatDownloadStartedEventHandler handler);
        
        void add_CodecWavFormatDownloadDone(_DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEventHandler handler);
        
        void remove_CodecWavFormatDownloadDone(_DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEventHandler handler);
        
        /// <summary>
        /// The final pair follows the same rules as the others. Pass a handler of the
        /// AudibleRangeDetected delegate type before the notification it should see, and remove it
        /// later with the same delegate.
        /// </summary>
        void add_AudibleRangeDetected(_DActiveSoundEditorEvents_AudibleRangeDetectedEventHandler handler);
        
        void remove_AudibleRangeDetected(_DActiveSoundEditorEvents_AudibleRangeDetectedEventHandler handler);
    }
}

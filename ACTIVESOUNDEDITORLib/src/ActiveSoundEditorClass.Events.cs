/*
 * Lets managed code subscribe to and unsubscribe from the native sound editor control's
 * notifications. Each event has an add_/remove_ method pair that takes its own delegate type. The
 * runtime supplies every body and connects the handler to the _DActiveSoundEditorEvents source
 * interface that ComSourceInterfaces names on the class. No managed state lives here, because the
 * handler bookkeeping sits behind those runtime-supplied bodies. Call add_ before starting the
 * operation to be observed, and call remove_ with the same delegate when done, or the handler and
 * its target stay referenced.
 */
namespace ACTIVESOUNDEDITORLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;


    /// <summary>
    /// The _DActiveSoundEditorEvents_Event members of the runtime-callable wrapper: one
    /// add_/remove_ pair per event of _DActiveSoundEditorEvents, as the interface declares them.
    /// </summary>
    public partial class ActiveSoundEditorClass
    {
        /// <summary>
        /// The delegate type is specific to this event, so the compiler rejects a handler built for
        /// any other event of the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundEditStarted(_DActiveSoundEditorEvents_SoundEditStartedEventHandler handler);
        
        /// <summary>
        /// Removal matches by delegate equality, so pass the instance that was added or one for the
        /// same method and target; any other delegate leaves the handler attached.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundEditStarted(_DActiveSoundEditorEvents_SoundEditStartedEventHandler handler);
        
        /// <summary>
        /// A notification raised before a handler is attached is not replayed to it, so attach this
        /// before starting the work whose completion should be seen.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundEditDone(_DActiveSoundEditorEvents_SoundEditDoneEventHandler handler);
        
        /// <summary>
        /// Skipping this removal keeps the handler reachable for as long as the control wrapper is,
        /// and through the handler its target object too.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundEditDone(_DActiveSoundEditorEvents_SoundEditDoneEventHandler handler);
        
        /// <summary>
        /// Each WaveAnalysis notification is a separate subscription, so attaching this one does
        /// not attach WaveAnalysisPerc, WaveAnalysisStop or WaveAnalysisDone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WaveAnalysisStart(_DActiveSoundEditorEvents_WaveAnalysisStartEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WaveAnalysisStart(_DActiveSoundEditorEvents_WaveAnalysisStartEventHandler handler);
        
        /// <summary>
        /// Adding the same delegate twice subscribes it twice, so it runs twice per notification
        /// and needs two removals to detach fully.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WaveAnalysisPerc(_DActiveSoundEditorEvents_WaveAnalysisPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WaveAnalysisPerc(_DActiveSoundEditorEvents_WaveAnalysisPercEventHandler handler);
        
        /// <summary>
        /// InternalCall with no managed body means there is nothing to step into here, so a
        /// breakpoint belongs in the handler itself.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WaveAnalysisStop(_DActiveSoundEditorEvents_WaveAnalysisStopEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WaveAnalysisStop(_DActiveSoundEditorEvents_WaveAnalysisStopEventHandler handler);
        
        /// <summary>
        /// Being virtual, this accessor can be overridden in a derived class, but only this
        /// runtime-supplied body reaches the native control, so an override must call it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WaveAnalyzerSelectionChange(_DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEventHandler handler);
        
        /// <summary>
        /// Remove with the same delegate that add_WaveAnalyzerSelectionChange received; a lambda
        /// written out again at the removal site is a different method and is not matched.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WaveAnalyzerSelectionChange(_DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEventHandler handler);
        
        /// <summary>
        /// WaveAnalyzerDisplayRangeChange and WaveAnalyzerDisplayWidthChange are separate events
        /// with separate delegate types, so code that tracks both needs two subscriptions.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WaveAnalyzerDisplayRangeChange(_DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WaveAnalyzerDisplayRangeChange(_DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WaveAnalyzerDisplayWidthChange(_DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WaveAnalyzerDisplayWidthChange(_DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEventHandler handler);
        
        /// <summary>
        /// Attach before calling ExportToFile if this notification for that export should be
        /// received, since notifications raised earlier are not replayed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundExportStarted(_DActiveSoundEditorEvents_SoundExportStartedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundExportStarted(_DActiveSoundEditorEvents_SoundExportStartedEventHandler handler);
        
        /// <summary>
        /// ExportToFile's enumErrorCodes result and this notification are separate channels, so
        /// handling one does not replace checking the other.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundExportDone(_DActiveSoundEditorEvents_SoundExportDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundExportDone(_DActiveSoundEditorEvents_SoundExportDoneEventHandler handler);
        
        /// <summary>
        /// SoundPlaybackDone, SoundPlaybackPlaying, SoundPlaybackPaused and SoundPlaybackStopped
        /// each need their own handler, and no subscription implies another.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundPlaybackDone(_DActiveSoundEditorEvents_SoundPlaybackDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundPlaybackDone(_DActiveSoundEditorEvents_SoundPlaybackDoneEventHandler handler);
        
        /// <summary>
        /// Subscribing here does not start playback; PlaySound or PlaySoundRange still has to be
        /// called and its enumErrorCodes result checked.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundPlaybackPlaying(_DActiveSoundEditorEvents_SoundPlaybackPlayingEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundPlaybackPlaying(_DActiveSoundEditorEvents_SoundPlaybackPlayingEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundPlaybackPaused(_DActiveSoundEditorEvents_SoundPlaybackPausedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundPlaybackPaused(_DActiveSoundEditorEvents_SoundPlaybackPausedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundPlaybackStopped(_DActiveSoundEditorEvents_SoundPlaybackStoppedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundPlaybackStopped(_DActiveSoundEditorEvents_SoundPlaybackStoppedEventHandler handler);
        
        /// <summary>
        /// Attach before LoadSound or another load method is called, because a handler added
        /// afterwards can miss this notification for that load.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundLoadingStarted(_DActiveSoundEditorEvents_SoundLoadingStartedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundLoadingStarted(_DActiveSoundEditorEvents_SoundLoadingStartedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundLoadingDone(_DActiveSoundEditorEvents_SoundLoadingDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundLoadingDone(_DActiveSoundEditorEvents_SoundLoadingDoneEventHandler handler);
        
        /// <summary>
        /// SoundEditPerc, SoundLoadingPerc and SoundExportPerc are separate subscriptions with
        /// distinct delegate types, so one delegate instance cannot be passed to all three.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundEditPerc(_DActiveSoundEditorEvents_SoundEditPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundEditPerc(_DActiveSoundEditorEvents_SoundEditPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundLoadingPerc(_DActiveSoundEditorEvents_SoundLoadingPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundLoadingPerc(_DActiveSoundEditorEvents_SoundLoadingPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundExportPerc(_DActiveSoundEditorEvents_SoundExportPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundExportPerc(_DActiveSoundEditorEvents_SoundExportPercEventHandler handler);
        
        /// <summary>
        /// Attach early if this warning should be handled, because it reaches only the handlers
        /// attached when it is raised.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WarnNoOutputDevice(_DActiveSoundEditorEvents_WarnNoOutputDeviceEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WarnNoOutputDevice(_DActiveSoundEditorEvents_WarnNoOutputDeviceEventHandler handler);
        
        /// <summary>
        /// WaveAnalyzerMouseAction and WaveAnalyzerMouseNotification are distinct events, so
        /// subscribing to one does not deliver the other.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WaveAnalyzerMouseAction(_DActiveSoundEditorEvents_WaveAnalyzerMouseActionEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WaveAnalyzerMouseAction(_DActiveSoundEditorEvents_WaveAnalyzerMouseActionEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_VstParamChanged(_DActiveSoundEditorEvents_VstParamChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_VstParamChanged(_DActiveSoundEditorEvents_VstParamChangedEventHandler handler);
        
        /// <summary>
        /// VstParamChanged and VstEditorResized are separate subscriptions, and a handler for one
        /// is never called for the other.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_VstEditorResized(_DActiveSoundEditorEvents_VstEditorResizedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_VstEditorResized(_DActiveSoundEditorEvents_VstEditorResizedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SoundClosed(_DActiveSoundEditorEvents_SoundClosedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SoundClosed(_DActiveSoundEditorEvents_SoundClosedEventHandler handler);
        
        /// <summary>
        /// SilencePositionsDetect starts the work these SilencePosDetection events are named for,
        /// so attach them before that call so that early notifications are not missed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SilencePosDetectionStarted(_DActiveSoundEditorEvents_SilencePosDetectionStartedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SilencePosDetectionStarted(_DActiveSoundEditorEvents_SilencePosDetectionStartedEventHandler handler);
        
        /// <summary>
        /// SilencePositionsCancelDetect stops detection from the caller's side, but a handler on
        /// this event stays attached after a cancel until remove_SilencePosDetectionPerc is called.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SilencePosDetectionPerc(_DActiveSoundEditorEvents_SilencePosDetectionPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SilencePosDetectionPerc(_DActiveSoundEditorEvents_SilencePosDetectionPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SilencePosDetectionDone(_DActiveSoundEditorEvents_SilencePosDetectionDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SilencePosDetectionDone(_DActiveSoundEditorEvents_SilencePosDetectionDoneEventHandler handler);
        
        /// <summary>
        /// WaveAnalysisDone is separate from WaveAnalysisStop declared above, so code that handles
        /// both needs two subscriptions and two removals.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WaveAnalysisDone(_DActiveSoundEditorEvents_WaveAnalysisDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WaveAnalysisDone(_DActiveSoundEditorEvents_WaveAnalysisDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_VolumeCurveDesignerChanged(_DActiveSoundEditorEvents_VolumeCurveDesignerChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_VolumeCurveDesignerChanged(_DActiveSoundEditorEvents_VolumeCurveDesignerChangedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WaveAnalyzerLineMoved(_DActiveSoundEditorEvents_WaveAnalyzerLineMovedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WaveAnalyzerLineMoved(_DActiveSoundEditorEvents_WaveAnalyzerLineMovedEventHandler handler);
        
        /// <summary>
        /// AppendAutomationExecute runs the queue built by the AppendAutomationItemAdd methods, so
        /// attach these AppendAutomation handlers before that call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_AppendAutomationStarted(_DActiveSoundEditorEvents_AppendAutomationStartedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_AppendAutomationStarted(_DActiveSoundEditorEvents_AppendAutomationStartedEventHandler handler);
        
        /// <summary>
        /// AppendAutomationFilePerc and AppendAutomationTotalPerc are separate events with their
        /// own delegate types, so each is subscribed independently.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_AppendAutomationFilePerc(_DActiveSoundEditorEvents_AppendAutomationFilePercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_AppendAutomationFilePerc(_DActiveSoundEditorEvents_AppendAutomationFilePercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_AppendAutomationTotalPerc(_DActiveSoundEditorEvents_AppendAutomationTotalPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_AppendAutomationTotalPerc(_DActiveSoundEditorEvents_AppendAutomationTotalPercEventHandler handler);
        
        /// <summary>
        /// AppendAutomationCancel stops the queue but does not detach this handler; remove it here
        /// when it is no longer wanted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_AppendAutomationDone(_DActiveSoundEditorEvents_AppendAutomationDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_AppendAutomationDone(_DActiveSoundEditorEvents_AppendAutomationDoneEventHandler handler);
        
        /// <summary>
        /// MixAutomationExecute runs the queued MixAutomationItemAdd items, so attach these
        /// handlers before that call, as with the append group.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_MixAutomationStarted(_DActiveSoundEditorEvents_MixAutomationStartedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_MixAutomationStarted(_DActiveSoundEditorEvents_MixAutomationStartedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_MixAutomationPerc(_DActiveSoundEditorEvents_MixAutomationPercEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_MixAutomationPerc(_DActiveSoundEditorEvents_MixAutomationPercEventHandler handler);
        
        /// <summary>
        /// MixAutomationCancel does not detach this handler, so remove it explicitly when it is no
        /// longer needed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_MixAutomationDone(_DActiveSoundEditorEvents_MixAutomationDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_MixAutomationDone(_DActiveSoundEditorEvents_MixAutomationDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WaveAnalyzerPaintDone(_DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WaveAnalyzerPaintDone(_DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_WaveAnalyzerMouseNotification(_DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_WaveAnalyzerMouseNotification(_DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEventHandler handler);
        
        /// <summary>
        /// CodecWavFormatDownloadStarted and CodecWavFormatDownloadDone each take their own
        /// delegate type and must be added and removed separately.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CodecWavFormatDownloadStarted(_DActiveSoundEditorEvents_CodecWavFormatDownloadStartedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CodecWavFormatDownloadStarted(_DActiveSoundEditorEvents_CodecWavFormatDownloadStartedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_CodecWavFormatDownloadDone(_DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_CodecWavFormatDownloadDone(_DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEventHandler handler);
        
        /// <summary>
        /// Like every accessor above, this has a runtime-supplied body, and calling
        /// remove_AudibleRangeDetected with the same delegate is the only way to detach it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_AudibleRangeDetected(_DActiveSoundEditorEvents_AudibleRangeDetectedEventHandler handler);
        
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_AudibleRangeDetected(_DActiveSoundEditorEvents_AudibleRangeDetectedEventHandler handler);
    }
}

/*
 * Receives notifications through the _DActiveSoundEditorEvents interface and relays each one to a
 * matching delegate held in a public field. Every interface method follows one pattern: if its own
 * delegate field is not null, it invokes that delegate with the same arguments in the same order;
 * otherwise it returns and the notification is dropped. The fields are the only shared state. Code
 * that holds an instance subscribes by assigning or combining a delegate into a field, and no
 * method here reads any field but its own. The constructor, reachable only from within this
 * assembly, starts every delegate field empty and the cookie at zero.
 */
namespace ACTIVESOUNDEDITORLib
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// ClassInterfaceType.None stops COM interop from generating a class interface, so COM clients
    /// see only the interfaces the object implements, here _DActiveSoundEditorEvents. FHidden marks
    /// the type as hidden in its type library so browsers do not list it. Being sealed, the class
    /// cannot be derived from, so the forwarding below cannot be overridden.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class _DActiveSoundEditorEvents_SinkHelper : _DActiveSoundEditorEvents
    {
        /// <summary>
        /// Each field holds the handler for the interface method of the matching name. The fields
        /// are public, so callers attach handlers by writing them directly, for example with +=.
        /// That combines delegates so one notification reaches several handlers in the order they
        /// were added. Setting a field back to null makes its method a no-op again.
        /// </summary>
        public _DActiveSoundEditorEvents_SoundEditStartedEventHandler m_SoundEditStartedDelegate;
        public _DActiveSoundEditorEvents_SoundEditDoneEventHandler m_SoundEditDoneDelegate;
        public _DActiveSoundEditorEvents_WaveAnalysisStartEventHandler m_WaveAnalysisStartDelegate;
        public _DActiveSoundEditorEvents_WaveAnalysisPercEventHandler m_WaveAnalysisPercDelegate;
        public _DActiveSoundEditorEvents_WaveAnalysisStopEventHandler m_WaveAnalysisStopDelegate;
        public _DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEventHandler m_WaveAnalyzerSelectionChangeDelegate;
        public _DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEventHandler m_WaveAnalyzerDisplayRangeChangeDelegate;
        public _DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEventHandler m_WaveAnalyzerDisplayWidthChangeDelegate;
        public _DActiveSoundEditorEvents_SoundExportStartedEventHandler m_SoundExportStartedDelegate;
        public _DActiveSoundEditorEvents_SoundExportDoneEventHandler m_SoundExportDoneDelegate;
        public _DActiveSoundEditorEvents_SoundPlaybackDoneEventHandler m_SoundPlaybackDoneDelegate;
        public _DActiveSoundEditorEvents_SoundPlaybackPlayingEventHandler m_SoundPlaybackPlayingDelegate;
        public _DActiveSoundEditorEvents_SoundPlaybackPausedEventHandler m_SoundPlaybackPausedDelegate;
        public _DActiveSoundEditorEvents_SoundPlaybackStoppedEventHandler m_SoundPlaybackStoppedDelegate;
        public _DActiveSoundEditorEvents_SoundLoadingStartedEventHandler m_SoundLoadingStartedDelegate;
        public _DActiveSoundEditorEvents_SoundLoadingDoneEventHandler m_SoundLoadingDoneDelegate;
        public _DActiveSoundEditorEvents_SoundEditPercEventHandler m_SoundEditPercDelegate;
        public _DActiveSoundEditorEvents_SoundLoadingPercEventHandler m_SoundLoadingPercDelegate;
        public _DActiveSoundEditorEvents_SoundExportPercEventHandler m_SoundExportPercDelegate;
        public _DActiveSoundEditorEvents_WarnNoOutputDeviceEventHandler m_WarnNoOutputDeviceDelegate;
        public _DActiveSoundEditorEvents_WaveAnalyzerMouseActionEventHandler m_WaveAnalyzerMouseActionDelegate;
        public _DActiveSoundEditorEvents_VstParamChangedEventHandler m_VstParamChangedDelegate;
        public _DActiveSoundEditorEvents_VstEditorResizedEventHandler m_VstEditorResizedDelegate;
        public _DActiveSoundEditorEvents_SoundClosedEventHandler m_SoundClosedDelegate;
        public _DActiveSoundEditorEvents_SilencePosDetectionStartedEventHandler m_SilencePosDetectionStartedDelegate;
        public _DActiveSoundEditorEvents_SilencePosDetectionPercEventHandler m_SilencePosDetectionPercDelegate;
        public _DActiveSoundEditorEvents_SilencePosDetectionDoneEventHandler m_SilencePosDetectionDoneDelegate;
        public _DActiveSoundEditorEvents_WaveAnalysisDoneEventHandler m_WaveAnalysisDoneDelegate;
        public _DActiveSoundEditorEvents_VolumeCurveDesignerChangedEventHandler m_VolumeCurveDesignerChangedDelegate;
        public _DActiveSoundEditorEvents_WaveAnalyzerLineMovedEventHandler m_WaveAnalyzerLineMovedDelegate;
        public _DActiveSoundEditorEvents_AppendAutomationStartedEventHandler m_AppendAutomationStartedDelegate;
        public _DActiveSoundEditorEvents_AppendAutomationFilePercEventHandler m_AppendAutomationFilePercDelegate;
        public _DActiveSoundEditorEvents_AppendAutomationTotalPercEventHandler m_AppendAutomationTotalPercDelegate;
        public _DActiveSoundEditorEvents_AppendAutomationDoneEventHandler m_AppendAutomationDoneDelegate;
        public _DActiveSoundEditorEvents_MixAutomationStartedEventHandler m_MixAutomationStartedDelegate;
        public _DActiveSoundEditorEvents_MixAutomationPercEventHandler m_MixAutomationPercDelegate;
        public _DActiveSoundEditorEvents_MixAutomationDoneEventHandler m_MixAutomationDoneDelegate;
        public _DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEventHandler m_WaveAnalyzerPaintDoneDelegate;
        public _DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEventHandler m_WaveAnalyzerMouseNotificationDelegate;
        public _DActiveSoundEditorEvents_CodecWavFormatDownloadStartedEventHandler m_CodecWavFormatDownloadStartedDelegate;
        public _DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEventHandler m_CodecWavFormatDownloadDoneDelegate;
        public _DActiveSoundEditorEvents_AudibleRangeDetectedEventHandler m_AudibleRangeDetectedDelegate;
        /// <summary>
        /// Starts at 0 in the constructor, and no method in this class reads or changes it
        /// afterwards. Its value is whatever the code that owns this instance stores in it.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// The null test covers the case where no handler is attached: the call returns without
        /// effect instead of throwing NullReferenceException. If a handler throws, the exception is
        /// not caught here and propagates to whoever called SoundEditStarted. With several combined
        /// handlers, those after the throwing one do not run.
        /// </summary>
        public void SoundEditStarted(enumSoundEditCommands a)
        {
            if (this.m_SoundEditStartedDelegate != null)
            {
                this.m_SoundEditStartedDelegate(a);
            }
        }

        /// <summary>
        /// Both arguments reach the handler unchanged and in the same order. b stays an enumBoolean
        /// value rather than being turned into a bool, so handlers compare it against that enum's
        /// members.
        /// </summary>
        public void SoundEditDone(enumSoundEditCommands a, enumBoolean b)
        {
            if (this.m_SoundEditDoneDelegate != null)
            {
                this.m_SoundEditDoneDelegate(a, b);
            }
        }

        /// <summary>
        /// Parameterless events like this one carry no data; the handler learns only that the call
        /// happened.
        /// </summary>
        public void WaveAnalysisStart()
        {
            if (this.m_WaveAnalysisStartDelegate != null)
            {
                this.m_WaveAnalysisStartDelegate();
            }
        }

        /// <summary>
        /// No range check is made on a. Any short from -32768 to 32767 is handed to the handler as
        /// is, so a handler that expects a narrower range must check it itself.
        /// </summary>
        public void WaveAnalysisPerc(short a)
        {
            if (this.m_WaveAnalysisPercDelegate != null)
            {
                this.m_WaveAnalysisPercDelegate(a);
            }
        }

        /// <summary>
        /// The float b passes through without rounding or conversion, so values such as NaN or
        /// infinity, if supplied, reach the handler as well.
        /// </summary>
        public void WaveAnalysisStop(int a, float b)
        {
            if (this.m_WaveAnalysisStopDelegate != null)
            {
                this.m_WaveAnalysisStopDelegate(a, b);
            }
        }

        /// <summary>
        /// With a handler attached, a call such as WaveAnalyzerSelectionChange(x, 10, 25) invokes
        /// it as handler(x, 10, 25). The three values are not compared, reordered or validated
        /// before the call.
        /// </summary>
        public void WaveAnalyzerSelectionChange(enumBoolean a, int b, int c)
        {
            if (this.m_WaveAnalyzerSelectionChangeDelegate != null)
            {
                this.m_WaveAnalyzerSelectionChangeDelegate(a, b, c);
            }
        }

        /// <summary>
        /// Shares its (int, int) signature with WaveAnalyzerDisplayWidthChange below but uses its
        /// own delegate field. A handler attached for one never receives the other's calls.
        /// </summary>
        public void WaveAnalyzerDisplayRangeChange(int a, int b)
        {
            if (this.m_WaveAnalyzerDisplayRangeChangeDelegate != null)
            {
                this.m_WaveAnalyzerDisplayRangeChangeDelegate(a, b);
            }
        }

        public void WaveAnalyzerDisplayWidthChange(int a, int b)
        {
            if (this.m_WaveAnalyzerDisplayWidthChangeDelegate != null)
            {
                this.m_WaveAnalyzerDisplayWidthChangeDelegate(a, b);
            }
        }

        public void SoundExportStarted()
        {
            if (this.m_SoundExportStartedDelegate != null)
            {
                this.m_SoundExportStartedDelegate();
            }
        }

        /// <summary>
        /// The enumErrorCodes value is forwarded, not inspected. This method behaves the same
        /// whatever code arrives, and any reaction to a particular code belongs to the handler.
        /// </summary>
        public void SoundExportDone(enumErrorCodes a)
        {
            if (this.m_SoundExportDoneDelegate != null)
            {
                this.m_SoundExportDoneDelegate(a);
            }
        }

        /// <summary>
        /// Each of the four SoundPlayback methods tests and invokes only its own field. Attaching a
        /// handler for Done therefore does not observe Playing, Paused or Stopped calls.
        /// </summary>
        public void SoundPlaybackDone()
        {
            if (this.m_SoundPlaybackDoneDelegate != null)
            {
                this.m_SoundPlaybackDoneDelegate();
            }
        }

        public void SoundPlaybackPlaying()
        {
            if (this.m_SoundPlaybackPlayingDelegate != null)
            {
                this.m_SoundPlaybackPlayingDelegate();
            }
        }

        public void SoundPlaybackPaused()
        {
            if (this.m_SoundPlaybackPausedDelegate != null)
            {
                this.m_SoundPlaybackPausedDelegate();
            }
        }

        public void SoundPlaybackStopped()
        {
            if (this.m_SoundPlaybackStoppedDelegate != null)
            {
                this.m_SoundPlaybackStoppedDelegate();
            }
        }

        public void SoundLoadingStarted()
        {
            if (this.m_SoundLoadingStartedDelegate != null)
            {
                this.m_SoundLoadingStartedDelegate();
            }
        }

        /// <summary>
        /// The enumBoolean a is relayed as is, so the handler, not this method, decides what each
        /// value means.
        /// </summary>
        public void SoundLoadingDone(enumBoolean a)
        {
            if (this.m_SoundLoadingDoneDelegate != null)
            {
                this.m_SoundLoadingDoneDelegate(a);
            }
        }

        /// <summary>
        /// Forwards the enumSoundEditCommands value together with b, so one handler attached here
        /// can distinguish calls by the value of a.
        /// </summary>
        public void SoundEditPerc(enumSoundEditCommands a, short b)
        {
            if (this.m_SoundEditPercDelegate != null)
            {
                this.m_SoundEditPercDelegate(a, b);
            }
        }

        public void SoundLoadingPerc(short a)
        {
            if (this.m_SoundLoadingPercDelegate != null)
            {
                this.m_SoundLoadingPercDelegate(a);
            }
        }

        /// <summary>
        /// The other methods here whose names end in Perc take a short, but this one takes an int,
        /// and its delegate type matches that wider parameter.
        /// </summary>
        public void SoundExportPerc(int a)
        {
            if (this.m_SoundExportPercDelegate != null)
            {
                this.m_SoundExportPercDelegate(a);
            }
        }

        /// <summary>
        /// Called with no arguments. If nothing is attached, the call is dropped silently, the same
        /// as every other method here.
        /// </summary>
        public void WarnNoOutputDevice()
        {
            if (this.m_WarnNoOutputDeviceDelegate != null)
            {
                this.m_WarnNoOutputDeviceDelegate();
            }
        }

        /// <summary>
        /// All four arguments are forwarded positionally. The handler receives a, b, c and d
        /// exactly as passed, with no transformation.
        /// </summary>
        public void WaveAnalyzerMouseAction(enumMouseActions a, int b, int c, int d)
        {
            if (this.m_WaveAnalyzerMouseActionDelegate != null)
            {
                this.m_WaveAnalyzerMouseActionDelegate(a, b, c, d);
            }
        }

        public void VstParamChanged(int a)
        {
            if (this.m_VstParamChangedDelegate != null)
            {
                this.m_VstParamChangedDelegate(a);
            }
        }

        /// <summary>
        /// Mixes an int with two shorts. Each keeps its declared type on the way through, so b and
        /// c reach the handler as shorts.
        /// </summary>
        public void VstEditorResized(int a, short b, short c)
        {
            if (this.m_VstEditorResizedDelegate != null)
            {
                this.m_VstEditorResizedDelegate(a, b, c);
            }
        }

        public void SoundClosed()
        {
            if (this.m_SoundClosedDelegate != null)
            {
                this.m_SoundClosedDelegate();
            }
        }

        public void SilencePosDetectionStarted()
        {
            if (this.m_SilencePosDetectionStartedDelegate != null)
            {
                this.m_SilencePosDetectionStartedDelegate();
            }
        }

        public void SilencePosDetectionPerc(short a)
        {
            if (this.m_SilencePosDetectionPercDelegate != null)
            {
                this.m_SilencePosDetectionPercDelegate(a);
            }
        }

        public void SilencePosDetectionDone(enumErrorCodes a)
        {
            if (this.m_SilencePosDetectionDoneDelegate != null)
            {
                this.m_SilencePosDetectionDoneDelegate(a);
            }
        }

        /// <summary>
        /// Takes four values of mixed types (int, float, int, int) in the order the delegate's
        /// parameters expect. The handler sees them exactly as supplied.
        /// </summary>
        public void WaveAnalysisDone(int a, float b, int c, int d)
        {
            if (this.m_WaveAnalysisDoneDelegate != null)
            {
                this.m_WaveAnalysisDoneDelegate(a, b, c, d);
            }
        }

        /// <summary>
        /// Relays an int followed by four shorts without checks. Only WaveAnalyzerMouseNotification
        /// forwards more arguments.
        /// </summary>
        public void VolumeCurveDesignerChanged(int a, short b, short c, short d, short e)
        {
            if (this.m_VolumeCurveDesignerChangedDelegate != null)
            {
                this.m_VolumeCurveDesignerChangedDelegate(a, b, c, d, e);
            }
        }

        public void WaveAnalyzerLineMoved(short a, int b)
        {
            if (this.m_WaveAnalyzerLineMovedDelegate != null)
            {
                this.m_WaveAnalyzerLineMovedDelegate(a, b);
            }
        }

        public void AppendAutomationStarted()
        {
            if (this.m_AppendAutomationStartedDelegate != null)
            {
                this.m_AppendAutomationStartedDelegate();
            }
        }

        /// <summary>
        /// Forwards two shorts, whereas AppendAutomationTotalPerc forwards one. This handler
        /// receives both values and must tell them apart by position.
        /// </summary>
        public void AppendAutomationFilePerc(short a, short b)
        {
            if (this.m_AppendAutomationFilePercDelegate != null)
            {
                this.m_AppendAutomationFilePercDelegate(a, b);
            }
        }

        public void AppendAutomationTotalPerc(short a)
        {
            if (this.m_AppendAutomationTotalPercDelegate != null)
            {
                this.m_AppendAutomationTotalPercDelegate(a);
            }
        }

        public void AppendAutomationDone(enumErrorCodes a)
        {
            if (this.m_AppendAutomationDoneDelegate != null)
            {
                this.m_AppendAutomationDoneDelegate(a);
            }
        }

        public void MixAutomationStarted()
        {
            if (this.m_MixAutomationStartedDelegate != null)
            {
                this.m_MixAutomationStartedDelegate();
            }
        }

        public void MixAutomationPerc(short a)
        {
            if (this.m_MixAutomationPercDelegate != null)
            {
                this.m_MixAutomationPercDelegate(a);
            }
        }

        public void MixAutomationDone(enumErrorCodes a)
        {
            if (this.m_MixAutomationDoneDelegate != null)
            {
                this.m_MixAutomationDoneDelegate(a);
            }
        }

        /// <summary>
        /// Forwards a single int to its handler and returns. It performs no painting or waiting
        /// itself.
        /// </summary>
        public void WaveAnalyzerPaintDone(int a)
        {
            if (this.m_WaveAnalyzerPaintDoneDelegate != null)
            {
                this.m_WaveAnalyzerPaintDoneDelegate(a);
            }
        }

        /// <summary>
        /// Relays six arguments in order, the most of any method here. WaveAnalyzerMouseAction
        /// carries the same enumMouseActions type with fewer values and has a separate field, so
        /// the two handlers are independent.
        /// </summary>
        public void WaveAnalyzerMouseNotification(enumMouseActions a, int b, int c, int d, int e, int f)
        {
            if (this.m_WaveAnalyzerMouseNotificationDelegate != null)
            {
                this.m_WaveAnalyzerMouseNotificationDelegate(a, b, c, d, e, f);
            }
        }

        public void CodecWavFormatDownloadStarted()
        {
            if (this.m_CodecWavFormatDownloadStartedDelegate != null)
            {
                this.m_CodecWavFormatDownloadStartedDelegate();
            }
        }

        public void CodecWavFormatDownloadDone(enumErrorCodes a)
        {
            if (this.m_CodecWavFormatDownloadDoneDelegate != null)
            {
                this.m_CodecWavFormatDownloadDoneDelegate(a);
            }
        }

        /// <summary>
        /// The last of the forwarding methods. Like the rest, it returns nothing and gives the
        /// caller no sign of whether a handler ran.
        /// </summary>
        public void AudibleRangeDetected(int a, int b)
        {
            if (this.m_AudibleRangeDetectedDelegate != null)
            {
                this.m_AudibleRangeDetectedDelegate(a, b);
            }
        }

        /// <summary>
        /// Internal, so only code in this assembly can create the object.
        /// </summary>
        internal _DActiveSoundEditorEvents_SinkHelper()
        {
            // These fields would already default to 0 and null; setting them here states the
            // starting condition outright. Until a delegate is assigned, every event method
            // returns without doing anything.
            this.m_dwCookie = 0;
            this.m_SoundEditStartedDelegate = null;
            this.m_SoundEditDoneDelegate = null;
            this.m_WaveAnalysisStartDelegate = null;
            this.m_WaveAnalysisPercDelegate = null;
            this.m_WaveAnalysisStopDelegate = null;
            this.m_WaveAnalyzerSelectionChangeDelegate = null;
            this.m_WaveAnalyzerDisplayRangeChangeDelegate = null;
            this.m_WaveAnalyzerDisplayWidthChangeDelegate = null;
            this.m_SoundExportStartedDelegate = null;
            this.m_SoundExportDoneDelegate = null;
            this.m_SoundPlaybackDoneDelegate = null;
            this.m_SoundPlaybackPlayingDelegate = null;
            this.m_SoundPlaybackPausedDelegate = null;
            this.m_SoundPlaybackStoppedDelegate = null;
            this.m_SoundLoadingStartedDelegate = null;
            this.m_SoundLoadingDoneDelegate = null;
            this.m_SoundEditPercDelegate = null;
            this.m_SoundLoadingPercDelegate = null;
            this.m_SoundExportPercDelegate = null;
            this.m_WarnNoOutputDeviceDelegate = null;
            this.m_WaveAnalyzerMouseActionDelegate = null;
            this.m_VstParamChangedDelegate = null;
            this.m_VstEditorResizedDelegate = null;
            this.m_SoundClosedDelegate = null;
            this.m_SilencePosDetectionStartedDelegate = null;
            this.m_SilencePosDetectionPercDelegate = null;
            this.m_SilencePosDetectionDoneDelegate = null;
            this.m_WaveAnalysisDoneDelegate = null;
            this.m_VolumeCurveDesignerChangedDelegate = null;
            this.m_WaveAnalyzerLineMovedDelegate = null;
            this.m_AppendAutomationStartedDelegate = null;
            this.m_AppendAutomationFilePercDelegate = null;
            this.m_AppendAutomationTotalPercDelegate = null;
            this.m_AppendAutomationDoneDelegate = null;
            this.m_MixAutomationStartedDelegate = null;
            this.m_MixAutomationPercDelegate = null;
            this.m_MixAutomationDoneDelegate = null;
            this.m_WaveAnalyzerPaintDoneDelegate = null;
            this.m_WaveAnalyzerMouseNotificationDelegate = null;
            this.m_CodecWavFormatDownloadStartedDelegate = null;
            this.m_CodecWavFormatDownloadDoneDelegate = null;
            this.m_AudibleRangeDetectedDelegate = null;
        }
    }
}

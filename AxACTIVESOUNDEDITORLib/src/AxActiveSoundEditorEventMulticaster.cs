/*
 * Receives callbacks through the ACTIVESOUNDEDITORLib._DActiveSoundEditorEvents interface and
 * forwards each one to the AxActiveSoundEditor instance given at construction. Every callback
 * takes the same path: it packs its arguments into a new event-arguments object, or a plain
 * EventArgs when it has no arguments, then calls the matching RaiseOn method on that instance,
 * passing the instance itself as sender. The only shared state is that parent reference, set once
 * in the constructor and read by every callback. Because nothing else is stored, calls keep no
 * memory of earlier ones and need no particular order, and values are handed over unchanged
 * without range checks or unit conversion.
 */
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;
namespace AxACTIVESOUNDEDITORLib
{
    /// <summary>
    /// With ClassInterfaceType.None no class interface is exposed to COM for this type, so COM
    /// callers reach it only through the interfaces it implements, here _DActiveSoundEditorEvents.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxActiveSoundEditorEventMulticaster : ACTIVESOUNDEDITORLib._DActiveSoundEditorEvents
    {
        /// <summary>
        /// Target of every forwarded callback and also the sender its handlers receive; it is
        /// assigned only in the constructor and never replaced, so one instance serves one control
        /// for its whole life.
        /// </summary>
        private AxACTIVESOUNDEDITORLib.AxActiveSoundEditor parent;
        /// <summary>
        /// The parent is stored without a null check; a null argument is accepted here but makes
        /// the first callback throw NullReferenceException when it dereferences the field.
        /// </summary>
        public AxActiveSoundEditorEventMulticaster(AxACTIVESOUNDEDITORLib.AxActiveSoundEditor parent)
        {
            this.parent = parent;
        }

        /// <summary>
        /// Callbacks are virtual, so a subclass can override one to filter, log or suppress an
        /// event; calling the base method keeps the forwarding.
        /// </summary>
        public virtual void SoundEditStarted(ACTIVESOUNDEDITORLib.enumSoundEditCommands nCommand)
        {
            _DActiveSoundEditorEvents_SoundEditStartedEvent e = new _DActiveSoundEditorEvents_SoundEditStartedEvent(nCommand);
            // The sender is the parent control, not this object, so handlers see the control they
            // subscribed to; an exception thrown by a handler is not caught here and propagates to
            // whoever invoked this callback.
            parent.RaiseOnSoundEditStarted(parent, e);
        }

        public virtual void SoundEditDone(ACTIVESOUNDEDITORLib.enumSoundEditCommands nCommand, ACTIVESOUNDEDITORLib.enumBoolean bResult)
        {
            // Both values travel in one event object, so a handler gets the command and its
            // enumBoolean result together rather than through separate calls.
            _DActiveSoundEditorEvents_SoundEditDoneEvent e = new _DActiveSoundEditorEvents_SoundEditDoneEvent(nCommand, bResult);
            parent.RaiseOnSoundEditDone(parent, e);
        }

        public virtual void WaveAnalysisStart()
        {
            // Callbacks without arguments create a fresh EventArgs on each call rather than
            // sharing one instance; nothing beyond the sender reaches the handler.
            EventArgs e = new EventArgs();
            parent.RaiseOnWaveAnalysisStart(parent, e);
        }

        public virtual void WaveAnalysisPerc(short nPercentage)
        {
            // The short value is passed through untouched: a call with 42 builds the event object
            // from 42, and a negative or larger value is forwarded the same way because nothing
            // here validates it.
            _DActiveSoundEditorEvents_WaveAnalysisPercEvent e = new _DActiveSoundEditorEvents_WaveAnalysisPercEvent(nPercentage);
            parent.RaiseOnWaveAnalysisPerc(parent, e);
        }

        public virtual void WaveAnalysisStop(int nTotalPeaksDetected, float fPeakDurationInMs)
        {
            // The count and the float duration are forwarded as received; zero peaks or a duration
            // of 0.0 produce an ordinary event, with no special branch.
            _DActiveSoundEditorEvents_WaveAnalysisStopEvent e = new _DActiveSoundEditorEvents_WaveAnalysisStopEvent(nTotalPeaksDetected, fPeakDurationInMs);
            parent.RaiseOnWaveAnalysisStop(parent, e);
        }

        public virtual void WaveAnalyzerSelectionChange(ACTIVESOUNDEDITORLib.enumBoolean bSelectionAvailable, int nBeginPosInMs, int nEndPosInMs)
        {
            // The flag and both positions are forwarded together; nothing checks that begin is not
            // after end, so a call with 500 and 200 reaches the handler as 500 and 200.
            _DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEvent e = new _DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEvent(bSelectionAvailable, nBeginPosInMs, nEndPosInMs);
            parent.RaiseOnWaveAnalyzerSelectionChange(parent, e);
        }

        public virtual void WaveAnalyzerDisplayRangeChange(int nBeginPosInMs, int nEndPosInMs)
        {
            _DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEvent e = new _DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEvent(nBeginPosInMs, nEndPosInMs);
            parent.RaiseOnWaveAnalyzerDisplayRangeChange(parent, e);
        }

        public virtual void WaveAnalyzerDisplayWidthChange(int nWidthInMs, int nWidthInPixels)
        {
            // No ratio of the two widths is computed here, so a pixel width of zero is forwarded
            // without any division taking place.
            _DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEvent e = new _DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEvent(nWidthInMs, nWidthInPixels);
            parent.RaiseOnWaveAnalyzerDisplayWidthChange(parent, e);
        }

        public virtual void SoundExportStarted()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnSoundExportStarted(parent, e);
        }

        public virtual void SoundExportDone(ACTIVESOUNDEDITORLib.enumErrorCodes nResult)
        {
            // The enumErrorCodes value is wrapped as received; interpreting it is left to the
            // handler of the parent's event.
            _DActiveSoundEditorEvents_SoundExportDoneEvent e = new _DActiveSoundEditorEvents_SoundExportDoneEvent(nResult);
            parent.RaiseOnSoundExportDone(parent, e);
        }

        /// <summary>
        /// The four playback callbacks below each raise a separate parent event with no arguments;
        /// no playback state is kept, so repeated or out-of-order calls, such as Paused after
        /// Stopped, are forwarded exactly as they arrive.
        /// </summary>
        public virtual void SoundPlaybackDone()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnSoundPlaybackDone(parent, e);
        }

        public virtual void SoundPlaybackPlaying()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnSoundPlaybackPlaying(parent, e);
        }

        public virtual void SoundPlaybackPaused()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnSoundPlaybackPaused(parent, e);
        }

        public virtual void SoundPlaybackStopped()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnSoundPlaybackStopped(parent, e);
        }

        public virtual void SoundLoadingStarted()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnSoundLoadingStarted(parent, e);
        }

        public virtual void SoundLoadingDone(ACTIVESOUNDEDITORLib.enumBoolean bResult)
        {
            _DActiveSoundEditorEvents_SoundLoadingDoneEvent e = new _DActiveSoundEditorEvents_SoundLoadingDoneEvent(bResult);
            parent.RaiseOnSoundLoadingDone(parent, e);
        }

        public virtual void SoundEditPerc(ACTIVESOUNDEDITORLib.enumSoundEditCommands nCommand, short nPercentage)
        {
            // Carries the command alongside its percentage, unlike the single-value progress
            // callbacks, so one handler can track progress for several commands at once.
            _DActiveSoundEditorEvents_SoundEditPercEvent e = new _DActiveSoundEditorEvents_SoundEditPercEvent(nCommand, nPercentage);
            parent.RaiseOnSoundEditPerc(parent, e);
        }

        public virtual void SoundLoadingPerc(short nPercentage)
        {
            _DActiveSoundEditorEvents_SoundLoadingPercEvent e = new _DActiveSoundEditorEvents_SoundLoadingPercEvent(nPercentage);
            parent.RaiseOnSoundLoadingPerc(parent, e);
        }

        /// <summary>
        /// Unlike the other percentage callbacks this one takes an int rather than a short, and
        /// that int reaches its event object without narrowing.
        /// </summary>
        public virtual void SoundExportPerc(int nPercentage)
        {
            _DActiveSoundEditorEvents_SoundExportPercEvent e = new _DActiveSoundEditorEvents_SoundExportPercEvent(nPercentage);
            parent.RaiseOnSoundExportPerc(parent, e);
        }

        public virtual void WarnNoOutputDevice()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnWarnNoOutputDevice(parent, e);
        }

        public virtual void WaveAnalyzerMouseAction(ACTIVESOUNDEDITORLib.enumMouseActions nAction, int nFlags, int nPressPosInPix, int nPressPosInMs)
        {
            _DActiveSoundEditorEvents_WaveAnalyzerMouseActionEvent e = new _DActiveSoundEditorEvents_WaveAnalyzerMouseActionEvent(nAction, nFlags, nPressPosInPix, nPressPosInMs);
            parent.RaiseOnWaveAnalyzerMouseAction(parent, e);
        }

        public virtual void VstParamChanged(int nIdVST)
        {
            _DActiveSoundEditorEvents_VstParamChangedEvent e = new _DActiveSoundEditorEvents_VstParamChangedEvent(nIdVST);
            parent.RaiseOnVstParamChanged(parent, e);
        }

        public virtual void VstEditorResized(int nIdVST, short nWidth, short nHeight)
        {
            // The width and height arrive as shorts and are forwarded with the identifier; any
            // response to the new size is up to the handler.
            _DActiveSoundEditorEvents_VstEditorResizedEvent e = new _DActiveSoundEditorEvents_VstEditorResizedEvent(nIdVST, nWidth, nHeight);
            parent.RaiseOnVstEditorResized(parent, e);
        }

        public virtual void SoundClosed()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnSoundClosed(parent, e);
        }

        public virtual void SilencePosDetectionStarted()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnSilencePosDetectionStarted(parent, e);
        }

        public virtual void SilencePosDetectionPerc(short nPercentage)
        {
            _DActiveSoundEditorEvents_SilencePosDetectionPercEvent e = new _DActiveSoundEditorEvents_SilencePosDetectionPercEvent(nPercentage);
            parent.RaiseOnSilencePosDetectionPerc(parent, e);
        }

        public virtual void SilencePosDetectionDone(ACTIVESOUNDEDITORLib.enumErrorCodes nResult)
        {
            _DActiveSoundEditorEvents_SilencePosDetectionDoneEvent e = new _DActiveSoundEditorEvents_SilencePosDetectionDoneEvent(nResult);
            parent.RaiseOnSilencePosDetectionDone(parent, e);
        }

        public virtual void WaveAnalysisDone(int nTotalPeaksDetected, float fPeakDurationInMs, int nMaxPeakLeft, int nMaxPeakRight)
        {
            _DActiveSoundEditorEvents_WaveAnalysisDoneEvent e = new _DActiveSoundEditorEvents_WaveAnalysisDoneEvent(nTotalPeaksDetected, fPeakDurationInMs, nMaxPeakLeft, nMaxPeakRight);
            parent.RaiseOnWaveAnalysisDone(parent, e);
        }

        public virtual void VolumeCurveDesignerChanged(int nDesignerUniqueId, short nLeftX, short nLeftY, short nRightX, short nRightY)
        {
            _DActiveSoundEditorEvents_VolumeCurveDesignerChangedEvent e = new _DActiveSoundEditorEvents_VolumeCurveDesignerChangedEvent(nDesignerUniqueId, nLeftX, nLeftY, nRightX, nRightY);
            parent.RaiseOnVolumeCurveDesignerChanged(parent, e);
        }

        public virtual void WaveAnalyzerLineMoved(short nUniqueId, int nPosInMs)
        {
            _DActiveSoundEditorEvents_WaveAnalyzerLineMovedEvent e = new _DActiveSoundEditorEvents_WaveAnalyzerLineMovedEvent(nUniqueId, nPosInMs);
            parent.RaiseOnWaveAnalyzerLineMoved(parent, e);
        }

        public virtual void AppendAutomationStarted()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnAppendAutomationStarted(parent, e);
        }

        public virtual void AppendAutomationFilePerc(short nPercentage, short nFileCounter)
        {
            // File progress and the file counter share one event, so a handler sees which file a
            // percentage belongs to; overall progress arrives separately through
            // AppendAutomationTotalPerc.
            _DActiveSoundEditorEvents_AppendAutomationFilePercEvent e = new _DActiveSoundEditorEvents_AppendAutomationFilePercEvent(nPercentage, nFileCounter);
            parent.RaiseOnAppendAutomationFilePerc(parent, e);
        }

        public virtual void AppendAutomationTotalPerc(short nPercentage)
        {
            _DActiveSoundEditorEvents_AppendAutomationTotalPercEvent e = new _DActiveSoundEditorEvents_AppendAutomationTotalPercEvent(nPercentage);
            parent.RaiseOnAppendAutomationTotalPerc(parent, e);
        }

        public virtual void AppendAutomationDone(ACTIVESOUNDEDITORLib.enumErrorCodes nResult)
        {
            _DActiveSoundEditorEvents_AppendAutomationDoneEvent e = new _DActiveSoundEditorEvents_AppendAutomationDoneEvent(nResult);
            parent.RaiseOnAppendAutomationDone(parent, e);
        }

        public virtual void MixAutomationStarted()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnMixAutomationStarted(parent, e);
        }

        public virtual void MixAutomationPerc(short nPercentage)
        {
            _DActiveSoundEditorEvents_MixAutomationPercEvent e = new _DActiveSoundEditorEvents_MixAutomationPercEvent(nPercentage);
            parent.RaiseOnMixAutomationPerc(parent, e);
        }

        public virtual void MixAutomationDone(ACTIVESOUNDEDITORLib.enumErrorCodes nResult)
        {
            _DActiveSoundEditorEvents_MixAutomationDoneEvent e = new _DActiveSoundEditorEvents_MixAutomationDoneEvent(nResult);
            parent.RaiseOnMixAutomationDone(parent, e);
        }

        public virtual void WaveAnalyzerPaintDone(int hWnd)
        {
            // The handle arrives as a 32-bit int and is forwarded as that int, with no conversion
            // to IntPtr.
            _DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEvent e = new _DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEvent(hWnd);
            parent.RaiseOnWaveAnalyzerPaintDone(parent, e);
        }

        public virtual void WaveAnalyzerMouseNotification(ACTIVESOUNDEDITORLib.enumMouseActions nAction, int nFlags, int xPos, int yPos, int nPressPosInPix, int nPressPosInMs)
        {
            // Takes two more coordinate values than WaveAnalyzerMouseAction and forwards all six
            // unchanged to a separate parent event.
            _DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEvent e = new _DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEvent(nAction, nFlags, xPos, yPos, nPressPosInPix, nPressPosInMs);
            parent.RaiseOnWaveAnalyzerMouseNotification(parent, e);
        }

        public virtual void CodecWavFormatDownloadStarted()
        {
            EventArgs e = new EventArgs();
            parent.RaiseOnCodecWavFormatDownloadStarted(parent, e);
        }

        public virtual void CodecWavFormatDownloadDone(ACTIVESOUNDEDITORLib.enumErrorCodes nResult)
        {
            _DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEvent e = new _DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEvent(nResult);
            parent.RaiseOnCodecWavFormatDownloadDone(parent, e);
        }

        public virtual void AudibleRangeDetected(int nPosAudibleStart, int nPosAudibleEnd)
        {
            // Both positions go to the event object as received, with no check that start precedes
            // end.
            _DActiveSoundEditorEvents_AudibleRangeDetectedEvent e = new _DActiveSoundEditorEvents_AudibleRangeDetectedEvent(nPosAudibleStart, nPosAudibleEnd);
            parent.RaiseOnAudibleRangeDetected(parent, e);
        }
    }
}

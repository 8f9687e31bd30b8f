/*
 * Wraps a COM sound-editing control so a Windows Forms form can host it, through the AxHost base.
 * AxHost creates the control and calls AttachInterfaces, which stores the typed interface in ocx.
 * CreateSink then subscribes a multicaster to the control's event interface, and DetachSink
 * removes that subscription through the saved cookie. Each public property and method tests ocx,
 * throws InvalidActiveXStateException if it is unset, and otherwise forwards its arguments to the
 * control and returns the control's result unchanged. Notifications go from the control to the
 * multicaster, then to an internal RaiseOn method, which raises the matching public event.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace AxACTIVESOUNDEDITORLib
{
	/// <summary>
	/// Hosts the sound editor control on a form. Every call passes straight to the control once it
	/// is created; before that, or if the typed interface could not be obtained, calls throw rather
	/// than fail quietly. Notifications arrive through the multicaster and are raised as the events
	/// below.
	/// </summary>
	[DefaultEvent("SoundEditStarted")]
	[AxHost.Clsid("{1ba4141c-f322-49aa-96fc-d2814fc7eeb2}")]
	[DesignTimeVisible(true)]
	public partial class AxActiveSoundEditor : AxHost
	{
		/// <summary>
		/// Null until AttachInterfaces has run and again whenever the cast to the typed interface
		/// fails; every member checks it first and throws InvalidActiveXStateException naming
		/// itself and the kind of access.
		/// </summary>
		private ACTIVESOUNDEDITORLib._DActiveSoundEditor ocx;
		/// <summary>
		/// Receives the control's notifications and forwards them to the RaiseOn methods; created
		/// in CreateSink.
		/// </summary>
		private AxActiveSoundEditorEventMulticaster eventMulticaster;
		/// <summary>
		/// Kept only so DetachSink can undo the subscription made in CreateSink; stays null if that
		/// subscription failed.
		/// </summary>
		private AxHost.ConnectionPointCookie cookie;

		/// <summary>
		/// The class ID passed to the base must match the Clsid attribute above, or the designer
		/// and the runtime would each create a different object.
		/// </summary>
		public AxActiveSoundEditor() :
			base("1ba4141c-f322-49aa-96fc-d2814fc7eeb2")
		{
			// Lets the host's About box verb call through to the control's own dialog.
			SetAboutBoxDelegate(new AxHost.AboutBoxDelegate(AboutBox));
		}

		/// <summary>
		/// Hidden from designer serialization, so the value is read live from the control and never
		/// written into the form's generated code.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(4)]
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes LastError
		{
			// The getter asks the control each time and keeps no copy, so two reads in a row can
			// differ if the control has changed its error state in between.
			get
			{
				// The null test is the wrapper's only check. Once ocx is set, any exception the
				// control itself throws passes to the caller without being caught here.
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("LastError", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.LastError;
			}
			// Writes are forwarded at once, with no comparison against the current value, so
			// setting the same code twice makes two calls into the control.
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("LastError", AxHost.ActiveXInvokeKind.PropertySet);
				}
				// Any value of the enum type is passed on, including an integer cast to
				// enumErrorCodes that matches no named member, because C# does not range-check
				// enums.
				ocx.LastError = value;
			}
		}

		/// <summary>
		/// Returns the control's analyzer object as is; it stays usable only while this control is
		/// alive.
		/// </summary>
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(5)]
		public virtual ACTIVESOUNDEDITORLib.WaveformAnalyzer WaveformAnalyzer
		{
			// Because of Browsable(false), the property does not appear in the designer's grid. It
			// can only be read from code at run time, after ocx is set, or the test below throws.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("WaveformAnalyzer", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.WaveformAnalyzer;
			}
			// The setter hands the given object reference to the control without a null test, so
			// what a null value does is up to the control.
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("WaveformAnalyzer", AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.WaveformAnalyzer = value;
			}
		}

		/// <summary>
		/// Browsable(false) keeps Effects out of the property grid and Hidden keeps it out of the
		/// form's generated code, so only run-time code reaches it. DispId 40 binds it to the
		/// control's dispatch member.
		/// </summary>
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(40)]
		public virtual ACTIVESOUNDEDITORLib.Effects Effects
		{
			// Same guard as the other object properties: when ocx is null, the read throws with
			// the PropertyGet access kind before anything reaches the control.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Effects", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.Effects;
			}
			// The setter names PropertySet as the access kind, so the exception message tells a
			// failed write apart from a failed read of the same property.
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Effects", AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.Effects = value;
			}
		}

		/// <summary>
		/// Has the same designer attributes as Effects, with DispId 49. A change to this dispatch
		/// ID would bind the property to a different member of the control.
		/// </summary>
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(49)]
		public virtual ACTIVESOUNDEDITORLib.EncodeFormats EncodeFormats
		{
			// The reference is returned exactly as the control gives it; the wrapper does not wrap
			// or copy it.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EncodeFormats", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return ocx.EncodeFormats;
			}
			// The new object is forwarded without any type or null check beyond what the declared
			// parameter type enforces.
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EncodeFormats", AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.EncodeFormats = value;
			}
		}

		/// <summary>
		/// The window handle as a 32-bit value; it is carried as an int, as the ComAliasName shows.
		/// </summary>
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		[DispId(-515)]
		[ComAliasName("System.Int32")]
		public virtual int hWnd
		{
			// DispId -515 is the standard OLE dispatch ID for a control's window handle property.
			// The explicit int cast gives the result the property's declared int type.
			get
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("hWnd", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return (int)ocx.hWnd;
			}
			// The int is forwarded as is; this setter does not touch the wrapper's own window,
			// which AxHost manages separately.
			set
			{
				if (ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("hWnd", AxHost.ActiveXInvokeKind.PropertySet);
				}
				ocx.hWnd = value;
			}
		}

		/// <summary>
		/// Each event here is a field-like event, so it stays null until the first handler is
		/// added; the RaiseOn methods test for that null. Because of DefaultEvent, double-clicking
		/// the control in the designer creates a handler for this one.
		/// </summary>
		public event _DActiveSoundEditorEvents_SoundEditStartedEventHandler SoundEditStarted;

		public event _DActiveSoundEditorEvents_SoundEditDoneEventHandler SoundEditDone;

		/// <summary>
		/// Notifications that carry no data use plain EventHandler; the matching RaiseOn method
		/// passes on the EventArgs object it receives from the multicaster.
		/// </summary>
		public event EventHandler WaveAnalysisStart;

		/// <summary>
		/// Handlers run at once inside the RaiseOn call, so a slow handler here holds up the
		/// multicaster call that delivered the progress value.
		/// </summary>
		public event _DActiveSoundEditorEvents_WaveAnalysisPercEventHandler WaveAnalysisPerc;

		public event _DActiveSoundEditorEvents_WaveAnalysisStopEventHandler WaveAnalysisStop;

		/// <summary>
		/// The argument type is specific to this notification; handlers read its fields rather than
		/// query the control again.
		/// </summary>
		public event _DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEventHandler WaveAnalyzerSelectionChange;

		public event _DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEventHandler WaveAnalyzerDisplayRangeChange;

		public event _DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEventHandler WaveAnalyzerDisplayWidthChange;

		public event EventHandler SoundExportStarted;

		/// <summary>
		/// This event and SoundExportStarted reach subscribers only if CreateSink managed to create
		/// the cookie; otherwise neither ever fires.
		/// </summary>
		public event _DActiveSoundEditorEvents_SoundExportDoneEventHandler SoundExportDone;

		/// <summary>
		/// None of the four playback events carries data. A handler that needs the position must
		/// call GetPlaybackPosition or GetFormattedPlaybackPosition itself.
		/// </summary>
		public event EventHandler SoundPlaybackDone;

		public event EventHandler SoundPlaybackPlaying;

		public event EventHandler SoundPlaybackPaused;

		public event EventHandler SoundPlaybackStopped;

		public event EventHandler SoundLoadingStarted;

		/// <summary>
		/// The wrapper does no thread marshaling: handlers run on whatever thread the multicaster
		/// is called on.
		/// </summary>
		public event _DActiveSoundEditorEvents_SoundLoadingDoneEventHandler SoundLoadingDone;

		public event _DActiveSoundEditorEvents_SoundEditPercEventHandler SoundEditPerc;

		public event _DActiveSoundEditorEvents_SoundLoadingPercEventHandler SoundLoadingPerc;

		public event _DActiveSoundEditorEvents_SoundExportPercEventHandler SoundExportPerc;

		/// <summary>
		/// This warning carries no data. EnableOutputDevice is the only call here that takes a
		/// device index, as a short.
		/// </summary>
		public event EventHandler WarnNoOutputDevice;

		public event _DActiveSoundEditorEvents_WaveAnalyzerMouseActionEventHandler WaveAnalyzerMouseAction;

		/// <summary>
		/// Raised through RaiseOnVstParamChanged, with its specific argument object passed through
		/// unchanged.
		/// </summary>
		public event _DActiveSoundEditorEvents_VstParamChangedEventHandler VstParamChanged;

		public event _DActiveSoundEditorEvents_VstEditorResizedEventHandler VstEditorResized;

		/// <summary>
		/// CloseSound is the method with the matching name. This event comes only through the sink,
		/// whatever the return code of that call.
		/// </summary>
		public event EventHandler SoundClosed;

		/// <summary>
		/// The silence-detection events form a group: Started, then Perc, then Done, each with its
		/// own RaiseOn method below.
		/// </summary>
		public event EventHandler SilencePosDetectionStarted;

		public event _DActiveSoundEditorEvents_SilencePosDetectionPercEventHandler SilencePosDetectionPerc;

		public event _DActiveSoundEditorEvents_SilencePosDetectionDoneEventHandler SilencePosDetectionDone;

		public event _DActiveSoundEditorEvents_WaveAnalysisDoneEventHandler WaveAnalysisDone;

		/// <summary>
		/// Carries its own argument type and is raised only through
		/// RaiseOnVolumeCurveDesignerChanged.
		/// </summary>
		public event _DActiveSoundEditorEvents_VolumeCurveDesignerChangedEventHandler VolumeCurveDesignerChanged;

		public event _DActiveSoundEditorEvents_WaveAnalyzerLineMovedEventHandler WaveAnalyzerLineMoved;

		public event EventHandler AppendAutomationStarted;

		public event _DActiveSoundEditorEvents_AppendAutomationFilePercEventHandler AppendAutomationFilePerc;

		public event _DActiveSoundEditorEvents_AppendAutomationTotalPercEventHandler AppendAutomationTotalPerc;

		public event _DActiveSoundEditorEvents_AppendAutomationDoneEventHandler AppendAutomationDone;

		/// <summary>
		/// The three mix events mirror the append events but have no per-file progress event.
		/// </summary>
		public event EventHandler MixAutomationStarted;

		public event _DActiveSoundEditorEvents_MixAutomationPercEventHandler MixAutomationPerc;

		public event _DActiveSoundEditorEvents_MixAutomationDoneEventHandler MixAutomationDone;

		/// <summary>
		/// Raised through RaiseOnWaveAnalyzerPaintDone; as with every event here, nothing happens
		/// if no handler is attached.
		/// </summary>
		public event _DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEventHandler WaveAnalyzerPaintDone;

		public event _DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEventHandler WaveAnalyzerMouseNotification;

		/// <summary>
		/// Its pair CodecWavFormatDownloadDone carries an argument object, while this start event
		/// carries none.
		/// </summary>
		public event EventHandler CodecWavFormatDownloadStarted;

		public event _DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEventHandler CodecWavFormatDownloadDone;

		/// <summary>
		/// The last event declared; it is raised through RaiseOnAudibleRangeDetected at the end of
		/// the class.
		/// </summary>
		public event _DActiveSoundEditorEvents_AudibleRangeDetectedEventHandler AudibleRangeDetected;

		/// <summary>
		/// Like most methods here, failures are reported through the returned error code rather
		/// than an exception; only a missing control throws. Callers must check the result.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes SetDownmixFilterQuality(short nQuality)
		{
			// The short goes through as given. A value such as -1 reaches the control, and only
			// the returned code shows whether it was accepted.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SetDownmixFilterQuality", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.SetDownmixFilterQuality(nQuality);
			return _retval;
		}

		/// <summary>
		/// Returns nothing, so unlike most calls here there is no error code to check. Inside the
		/// wrapper, the null guard is the only path that fails.
		/// </summary>
		public virtual void ResetControl(int hWndParent)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("ResetControl", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.ResetControl(hWndParent);
		}

		/// <summary>
		/// The path and key are handed to the control unchanged; this wrapper does not check either
		/// one.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes LoadSoundEncrypted(string strPathname, string strDecryptionKey)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("LoadSoundEncrypted", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.LoadSoundEncrypted(strPathname, strDecryptionKey);
			return _retval;
		}

		/// <summary>
		/// nIndex is a short and bEnable an enum. Neither is range-checked here, so an index past
		/// the device list is passed on as is.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes EnableOutputDevice(short nIndex, ACTIVESOUNDEDITORLib.enumBoolean bEnable)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("EnableOutputDevice", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.EnableOutputDevice(nIndex, bEnable);
			return _retval;
		}

		/// <summary>
		/// Makes a method call into the control, separate from the hWnd property's dispatch member.
		/// Both return an int.
		/// </summary>
		public virtual int GetHwnd()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetHwnd", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			int _retval = ocx.GetHwnd();
			return _retval;
		}

		/// <summary>
		/// Positions are in milliseconds, as the parameter names say. The item is only queued;
		/// nothing runs until AppendAutomationExecute is called, and AppendAutomationCancel drops
		/// it.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes AppendAutomationItemAddFromFile(string strPathname, int nStartPosInMs, int nEndPosInMs, float fVolume)
		{
			// The two positions and the volume go to the control unchanged; a start of 2000 and an
			// end of 1000 would arrive as (2000, 1000) without being reordered.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("AppendAutomationItemAddFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.AppendAutomationItemAddFromFile(strPathname, nStartPosInMs, nEndPosInMs, fVolume);
			return _retval;
		}

		/// <summary>
		/// Raw data has no header, so encoding, byte order, frequency and channel count must all be
		/// given and must match the file.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes AppendAutomationItemAddFromFileRaw(string strPathname, ACTIVESOUNDEDITORLib.enumRAWEncodeModes nRawEncodeMode, ACTIVESOUNDEDITORLib.enumBoolean bRawIsBigEndian, int nRawFrequency, int nRawChannels, int nStartPosInMs, int nEndPosInMs, float fVolume)
		{
			// The raw format fields sit between the path and the range, in the same order as in
			// LoadSoundFromRawFile.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("AppendAutomationItemAddFromFileRaw", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.AppendAutomationItemAddFromFileRaw(strPathname, nRawEncodeMode, bRawIsBigEndian, nRawFrequency, nRawChannels, nStartPosInMs, nEndPosInMs, fVolume);
			return _retval;
		}

		/// <summary>
		/// hWndEditorCtrl is an int handle, the same type that GetHwnd and hWnd return. The wrapper
		/// does not check that it refers to a live window.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes AppendAutomationItemAddFromEditor(int hWndEditorCtrl, int nStartPosInMs, int nEndPosInMs, float fVolume)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("AppendAutomationItemAddFromEditor", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.AppendAutomationItemAddFromEditor(hWndEditorCtrl, nStartPosInMs, nEndPosInMs, fVolume);
			return _retval;
		}

		/// <summary>
		/// Works like the editor variant but takes a recorder handle. Range and volume are passed
		/// through the same way.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes AppendAutomationItemAddFromRecorder(int hWndRecorderCtrl, int nStartPosInMs, int nEndPosInMs, float fVolume)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("AppendAutomationItemAddFromRecorder", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.AppendAutomationItemAddFromRecorder(hWndRecorderCtrl, nStartPosInMs, nEndPosInMs, fVolume);
			return _retval;
		}

		/// <summary>
		/// Runs the queued append items. Progress is reported through AppendAutomationFilePerc for
		/// each file and AppendAutomationTotalPerc overall, ending with AppendAutomationDone.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes AppendAutomationExecute()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("AppendAutomationExecute", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.AppendAutomationExecute();
			return _retval;
		}

		/// <summary>
		/// Returns an error code like the Add calls, so a caller can tell whether there was
		/// anything to cancel only from that code.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes AppendAutomationCancel()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("AppendAutomationCancel", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.AppendAutomationCancel();
			return _retval;
		}

		/// <summary>
		/// Like the append items, but nMixPosInMs sets where in the current sound this item is
		/// mixed. The work runs only on MixAutomationExecute.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes MixAutomationItemAddFromFile(string strPathname, int nStartPosInMs, int nEndPosInMs, float fVolume, int nMixPosInMs)
		{
			// Takes five arguments, the four of the append version plus nMixPosInMs, and forwards
			// them in declared order.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("MixAutomationItemAddFromFile", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.MixAutomationItemAddFromFile(strPathname, nStartPosInMs, nEndPosInMs, fVolume, nMixPosInMs);
			return _retval;
		}

		/// <summary>
		/// Has the argument order of MixAutomationItemAddFromFile with the raw format fields after
		/// the path; nMixPosInMs stays last.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes MixAutomationItemAddFromFileRaw(string strPathname, ACTIVESOUNDEDITORLib.enumRAWEncodeModes nRawEncodeMode, ACTIVESOUNDEDITORLib.enumBoolean bRawIsBigEndian, int nRawFrequency, int nRawChannels, int nStartPosInMs, int nEndPosInMs, float fVolume, int nMixPosInMs)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("MixAutomationItemAddFromFileRaw", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.MixAutomationItemAddFromFileRaw(strPathname, nRawEncodeMode, bRawIsBigEndian, nRawFrequency, nRawChannels, nStartPosInMs, nEndPosInMs, fVolume, nMixPosInMs);
			return _retval;
		}

		/// <summary>
		/// Takes the editor handle as int, as AppendAutomationItemAddFromEditor does, plus the
		/// trailing mix position.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes MixAutomationItemAddFromEditor(int hWndEditorCtrl, int nStartPosInMs, int nEndPosInMs, float fVolume, int nMixPosInMs)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("MixAutomationItemAddFromEditor", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.MixAutomationItemAddFromEditor(hWndEditorCtrl, nStartPosInMs, nEndPosInMs, fVolume, nMixPosInMs);
			return _retval;
		}

		/// <summary>
		/// Takes the recorder handle as int; all five values are forwarded unchanged.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes MixAutomationItemAddFromRecorder(int hWndRecorderCtrl, int nStartPosInMs, int nEndPosInMs, float fVolume, int nMixPosInMs)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("MixAutomationItemAddFromRecorder", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.MixAutomationItemAddFromRecorder(hWndRecorderCtrl, nStartPosInMs, nEndPosInMs, fVolume, nMixPosInMs);
			return _retval;
		}

		/// <summary>
		/// Progress comes through MixAutomationPerc and completion through MixAutomationDone, not
		/// through the return value.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes MixAutomationExecute()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("MixAutomationExecute", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.MixAutomationExecute();
			return _retval;
		}

		/// <summary>
		/// Stands apart from AppendAutomationCancel: each cancels only its own queue on the control
		/// side, through a separate interface member.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes MixAutomationCancel()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("MixAutomationCancel", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.MixAutomationCancel();
			return _retval;
		}

		/// <summary>
		/// Returns an error code for the cancel request itself; the outcome of the load still
		/// arrives through the loading events.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes LoadSoundCancel()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("LoadSoundCancel", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.LoadSoundCancel();
			return _retval;
		}

		/// <summary>
		/// Forwards to the control's own cancel member for edits; the wrapper keeps no record of
		/// whether an edit is running.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes EditSoundCancel()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("EditSoundCancel", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.EditSoundCancel();
			return _retval;
		}

		/// <summary>
		/// This method and CancelExportToFile are separate members of the control's interface. The
		/// wrapper forwards each to its own call and does not relate them.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes ExportSoundCancel()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("ExportSoundCancel", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.ExportSoundCancel();
			return _retval;
		}

		/// <summary>
		/// The version string is returned as the control gives it; a caller comparing versions must
		/// parse it.
		/// </summary>
		public virtual string GetControlVersion()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetControlVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			string _retval = ocx.GetControlVersion();
			return _retval;
		}

		/// <summary>
		/// Makes a separate call from GetControlVersion and may return a different string.
		/// </summary>
		public virtual string GetEngineVersion()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetEngineVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			string _retval = ocx.GetEngineVersion();
			return _retval;
		}

		/// <summary>
		/// Returns a bool instead of an error code, so the only failure signal is false, with no
		/// code telling why.
		/// </summary>
		public virtual bool EnableFloatingPointQuality(ACTIVESOUNDEDITORLib.enumBoolean bEnable)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("EnableFloatingPointQuality", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			bool _retval = ocx.EnableFloatingPointQuality(bEnable);
			return _retval;
		}

		/// <summary>
		/// The constructor registers this method as the AxHost About box delegate. Since the method
		/// is virtual, an override in a subclass changes both the direct call and the designer's
		/// About verb.
		/// </summary>
		public virtual void AboutBox()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("AboutBox", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.AboutBox();
		}

		/// <summary>
		/// Takes a parent handle as int, as ResetControl does, but reports its result as an error
		/// code instead of returning nothing.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes InitEditor(int hWndParent)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("InitEditor", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.InitEditor(hWndParent);
			return _retval;
		}

		/// <summary>
		/// Returns a short, the only method here with that return type.
		/// </summary>
		public virtual short GetDirectSoundVersion()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetDirectSoundVersion", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			short _retval = ocx.GetDirectSoundVersion();
			return _retval;
		}

		/// <summary>
		/// A plain bool query; it has no side effect that this wrapper can see.
		/// </summary>
		public virtual bool IsWmaAvailable()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("IsWmaAvailable", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			bool _retval = ocx.IsWmaAvailable();
			return _retval;
		}

		/// <summary>
		/// Can be tested before LoadSoundFromClipboard, but the wrapper does not do that check
		/// itself.
		/// </summary>
		public virtual bool IsSoundAvailableInClipboard()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("IsSoundAvailableInClipboard", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			bool _retval = ocx.IsSoundAvailableInClipboard();
			return _retval;
		}

		/// <summary>
		/// The returned code covers only the start of loading; progress and the outcome arrive
		/// through SoundLoadingPerc and SoundLoadingDone.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes LoadSound(string strPathname)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("LoadSound", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.LoadSound(strPathname);
			return _retval;
		}

		/// <summary>
		/// Takes no arguments, so it works on whatever sound the control currently holds.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes PlaySound()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("PlaySound", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.PlaySound();
			return _retval;
		}

		/// <summary>
		/// Returns the control's int as is. GetFormattedSoundDuration asks the control for a text
		/// form through a separate call.
		/// </summary>
		public virtual int GetSoundDuration()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetSoundDuration", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			int _retval = ocx.GetSoundDuration();
			return _retval;
		}

		/// <summary>
		/// This method, PauseSound and ResumeSound each return a code; none of them waits for the
		/// matching playback event.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes StopSound()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("StopSound", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.StopSound();
			return _retval;
		}

		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes PauseSound()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("PauseSound", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.PauseSound();
			return _retval;
		}

		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes CloseSound()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("CloseSound", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.CloseSound();
			return _retval;
		}

		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes ResumeSound()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("ResumeSound", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.ResumeSound();
			return _retval;
		}

		/// <summary>
		/// The offset and its unit selector go to the control together; the wrapper converts
		/// neither.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes SeekSound(int nOffset, ACTIVESOUNDEDITORLib.enumScaleUnits nScaleUnits)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SeekSound", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.SeekSound(nOffset, nScaleUnits);
			return _retval;
		}

		/// <summary>
		/// Both ends go through unchanged, so a from value above the to value is neither swapped
		/// nor rejected here; (5000, 1000) reaches the control as is.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes PlaySoundRange(int nFromPosition, int nToPosition)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("PlaySoundRange", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.PlaySoundRange(nFromPosition, nToPosition);
			return _retval;
		}

		/// <summary>
		/// All formatting happens in the control. For 65000 with both flags off, the wrapper simply
		/// forwards 65000 and the two enum values.
		/// </summary>
		public virtual string GetFormattedTime(int nTimeInMs, ACTIVESOUNDEDITORLib.enumBoolean bShowHour, ACTIVESOUNDEDITORLib.enumBoolean bShowMs)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetFormattedTime", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			string _retval = ocx.GetFormattedTime(nTimeInMs, bShowHour, bShowMs);
			return _retval;
		}

		/// <summary>
		/// The buffer is passed to the control as an object together with its length; the two must
		/// agree, since the wrapper checks neither.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes LoadSoundFromMemory(object pBuffer, int nBufferLen)
		{
			// pBuffer is typed object, so what it holds is left to COM marshaling and the control.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("LoadSoundFromMemory", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.LoadSoundFromMemory(pBuffer, nBufferLen);
			return _retval;
		}

		/// <summary>
		/// Takes the recorder's handle as int, the same form the recorder-based automation items
		/// use.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes LoadSoundFromRecordingSession(int hWndRecorderCtrl)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("LoadSoundFromRecordingSession", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.LoadSoundFromRecordingSession(hWndRecorderCtrl);
			return _retval;
		}

		/// <summary>
		/// Comes with GetMemorySize. The value is returned as a 32-bit int, as the control gives
		/// it.
		/// </summary>
		public virtual int GetMemoryPtr()
		{
			// The pointer comes back as a 32-bit int with no pinning or copying; reading it is
			// left entirely to the caller.
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetMemoryPtr", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			int _retval = ocx.GetMemoryPtr();
			return _retval;
		}

		/// <summary>
		/// Gives the size that goes with GetMemoryPtr, as a separate call into the control.
		/// </summary>
		public virtual int GetMemorySize()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetMemorySize", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			int _retval = ocx.GetMemorySize();
			return _retval;
		}

		/// <summary>
		/// Keeps the given range and is the opposite of DeleteRange, which takes the same two int
		/// positions.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes ReduceToRange(int nStartPosition, int nEndPosition)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("ReduceToRange", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.ReduceToRange(nStartPosition, nEndPosition);
			return _retval;
		}

		/// <summary>
		/// Start and end are forwarded unchanged; an empty range such as (3000, 3000) is not
		/// filtered out here.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes DeleteRange(int nStartPosition, int nEndPosition)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("DeleteRange", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.DeleteRange(nStartPosition, nEndPosition);
			return _retval;
		}

		/// <summary>
		/// The second int is a length, not an end as in DeleteRange: inserting at 2000 with length
		/// 500 passes (2000, 500).
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes InsertSilence(int nStartPosition, int nSilenceLength)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("InsertSilence", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.InsertSilence(nStartPosition, nSilenceLength);
			return _retval;
		}

		/// <summary>
		/// Works like DeleteRange in how it takes and forwards the range;
		/// IsSoundAvailableInClipboard and LoadSoundFromClipboard read the clipboard back.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes CopyRangeToClipboard(int nStartPosition, int nEndPosition)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("CopyRangeToClipboard", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.CopyRangeToClipboard(nStartPosition, nEndPosition);
			return _retval;
		}

		/// <summary>
		/// Export progress and its result arrive through SoundExportPerc and SoundExportDone;
		/// nReserved is passed through unchanged.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes ExportToFile(int nFrequency, int nChannels, int nReserved, int nStartPosition, int nEndPosition, string strPathname)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("ExportToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// strPathname comes last here, after the range, while the load methods take the path
			// first.
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.ExportToFile(nFrequency, nChannels, nReserved, nStartPosition, nEndPosition, strPathname);
			return _retval;
		}

		/// <summary>
		/// Returns the raw int position; GetFormattedPlaybackPosition gives text instead.
		/// </summary>
		public virtual int GetPlaybackPosition()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetPlaybackPosition", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			int _retval = ocx.GetPlaybackPosition();
			return _retval;
		}

		/// <summary>
		/// Sends the mode to the control; the wrapper keeps no copy of it to compare with later
		/// loads.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes SetLoadingMode(ACTIVESOUNDEDITORLib.enumLoadingModes nMode)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SetLoadingMode", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.SetLoadingMode(nMode);
			return _retval;
		}

		/// <summary>
		/// Takes a single position, while SetMixingPos and SetOverwritePos take a start and an end.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes SetInsertPos(int nPosition)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SetInsertPos", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.SetInsertPos(nPosition);
			return _retval;
		}

		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes SetMixingPos(int nStartPosition, int nEndPosition)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SetMixingPos", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.SetMixingPos(nStartPosition, nEndPosition);
			return _retval;
		}

		/// <summary>
		/// The two volumes are floats whose scale is chosen by nScaleType. All five values reach
		/// the control in declared order with no checks.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes SetMixingParams(ACTIVESOUNDEDITORLib.enumBoolean bStopMixOnCompletion, ACTIVESOUNDEDITORLib.enumBoolean bLoop, float fVolumeOriginalSound, float fVolumeNewSound, ACTIVESOUNDEDITORLib.enumVolumeScales nScaleType)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SetMixingParams", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.SetMixingParams(bStopMixOnCompletion, bLoop, fVolumeOriginalSound, fVolumeNewSound, nScaleType);
			return _retval;
		}

		/// <summary>
		/// Takes a range with the same two-int form as SetMixingPos.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes SetOverwritePos(int nStartPosition, int nEndPosition)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SetOverwritePos", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.SetOverwritePos(nStartPosition, nEndPosition);
			return _retval;
		}

		/// <summary>
		/// No arguments; the clipboard content is read by the control itself.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes LoadSoundFromClipboard()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("LoadSoundFromClipboard", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.LoadSoundFromClipboard();
			return _retval;
		}

		/// <summary>
		/// This getter, GetBitsPerSample and GetChannels each cross into the control on every call;
		/// nothing is cached.
		/// </summary>
		public virtual int GetFrequency()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetFrequency", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			int _retval = ocx.GetFrequency();
			return _retval;
		}

		public virtual int GetBitsPerSample()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetBitsPerSample", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			int _retval = ocx.GetBitsPerSample();
			return _retval;
		}

		public virtual int GetChannels()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetChannels", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			int _retval = ocx.GetChannels();
			return _retval;
		}

		/// <summary>
		/// Returns the enum directly, while SetStoreMode below returns an error code, so only the
		/// setter reports failure.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumStoreModes GetStoreMode()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetStoreMode", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumStoreModes _retval = ocx.GetStoreMode();
			return _retval;
		}

		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes SetStoreMode(ACTIVESOUNDEDITORLib.enumStoreModes nStoreMode)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SetStoreMode", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.SetStoreMode(nStoreMode);
			return _retval;
		}

		/// <summary>
		/// The path string comes back as the control gives it; GetTempFileSize is a separate call.
		/// </summary>
		public virtual string GetTempFilePathname()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetTempFilePathname", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			string _retval = ocx.GetTempFilePathname();
			return _retval;
		}

		public virtual int GetTempFileSize()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetTempFileSize", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			int _retval = ocx.GetTempFileSize();
			return _retval;
		}

		/// <summary>
		/// Both flags are enums rather than bool, as in GetFormattedTime; they are forwarded
		/// without conversion.
		/// </summary>
		public virtual string GetFormattedSoundDuration(ACTIVESOUNDEDITORLib.enumBoolean bShowHour, ACTIVESOUNDEDITORLib.enumBoolean bShowMs)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetFormattedSoundDuration", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			string _retval = ocx.GetFormattedSoundDuration(bShowHour, bShowMs);
			return _retval;
		}

		/// <summary>
		/// Makes its own call to the control; it does not combine GetPlaybackPosition with
		/// GetFormattedTime.
		/// </summary>
		public virtual string GetFormattedPlaybackPosition(ACTIVESOUNDEDITORLib.enumBoolean bShowHour, ACTIVESOUNDEDITORLib.enumBoolean bShowMs)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("GetFormattedPlaybackPosition", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			string _retval = ocx.GetFormattedPlaybackPosition(bShowHour, bShowMs);
			return _retval;
		}

		/// <summary>
		/// Void, so no error code tells whether the setting was accepted.
		/// </summary>
		public virtual void SetRewindOnEndOfPlayback(ACTIVESOUNDEDITORLib.enumBoolean bRewind)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SetRewindOnEndOfPlayback", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.SetRewindOnEndOfPlayback(bRewind);
		}

		/// <summary>
		/// Takes another editor's handle as int, like AppendAutomationItemAddFromEditor.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes LoadSoundFromEditingSession(int hWndEditorCtrl)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("LoadSoundFromEditingSession", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.LoadSoundFromEditingSession(hWndEditorCtrl);
			return _retval;
		}

		/// <summary>
		/// The threshold is a short and the minimum length an int; both go straight to the control
		/// without range checks.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes RemoveSilence(int nStartPosition, int nEndPosition, short nSilenceThreshold, int nSilenceMinLength)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("RemoveSilence", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// Uses the same threshold and minimum-length types as SilencePositionsDetect, but acts
			// on the given range instead of only reporting positions.
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.RemoveSilence(nStartPosition, nEndPosition, nSilenceThreshold, nSilenceMinLength);
			return _retval;
		}

		/// <summary>
		/// Void, like SetRewindOnEndOfPlayback, so turning undo on or off reports no result.
		/// </summary>
		public virtual void UndoEnable(ACTIVESOUNDEDITORLib.enumBoolean bEnable)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("UndoEnable", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.UndoEnable(bEnable);
		}

		/// <summary>
		/// Can be tested before UndoApply. The wrapper does not test it, so UndoApply is forwarded
		/// either way.
		/// </summary>
		public virtual bool UndoIsAvailable()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("UndoIsAvailable", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			bool _retval = ocx.UndoIsAvailable();
			return _retval;
		}

		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes UndoApply()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("UndoApply", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.UndoApply();
			return _retval;
		}

		/// <summary>
		/// Has the same raw format fields as the raw automation items, without the range and
		/// volume.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes LoadSoundFromRawFile(string strPathname, ACTIVESOUNDEDITORLib.enumRAWEncodeModes nEncodeMode, ACTIVESOUNDEDITORLib.enumBoolean bIsBigEndian, int nFrequency, int nChannels)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("LoadSoundFromRawFile", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.LoadSoundFromRawFile(strPathname, nEncodeMode, bIsBigEndian, nFrequency, nChannels);
			return _retval;
		}

		/// <summary>
		/// Combines the buffer-and-length pair of LoadSoundFromMemory with the raw format fields;
		/// none of the six values is checked.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes LoadSoundFromRawMemory(object pBuffer, int nBufferLen, ACTIVESOUNDEDITORLib.enumRAWEncodeModes nEncodeMode, ACTIVESOUNDEDITORLib.enumBoolean bIsBigEndian, int nFrequency, int nChannels)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("LoadSoundFromRawMemory", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.LoadSoundFromRawMemory(pBuffer, nBufferLen, nEncodeMode, bIsBigEndian, nFrequency, nChannels);
			return _retval;
		}

		/// <summary>
		/// Like most calls here it returns an error code, and it is forwarded independently of
		/// ExportSoundCancel.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes CancelExportToFile()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("CancelExportToFile", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.CancelExportToFile();
			return _retval;
		}

		/// <summary>
		/// Takes a two-int range, forwarded unchanged like the editing ranges.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes SetLoadingRange(int nStartPosition, int nEndPosition)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SetLoadingRange", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.SetLoadingRange(nStartPosition, nEndPosition);
			return _retval;
		}

		/// <summary>
		/// Detection runs in the background. Read the results with SilencePositionsGetNum and
		/// SilencePositionsGetRange only after SilencePosDetectionDone has fired.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes SilencePositionsDetect(short nSilenceThreshold, int nSilenceMinLength, ACTIVESOUNDEDITORLib.enumBoolean bIgnoreInitAndFinal)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SilencePositionsDetect", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.SilencePositionsDetect(nSilenceThreshold, nSilenceMinLength, bIgnoreInitAndFinal);
			return _retval;
		}

		/// <summary>
		/// Void, so cancelling reports no code; only the silence-detection events show what
		/// happened.
		/// </summary>
		public virtual void SilencePositionsCancelDetect()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SilencePositionsCancelDetect", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			ocx.SilencePositionsCancelDetect();
		}

		/// <summary>
		/// Returns the count as an int straight from the control.
		/// </summary>
		public virtual int SilencePositionsGetNum()
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SilencePositionsGetNum", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			int _retval = ocx.SilencePositionsGetNum();
			return _retval;
		}

		/// <summary>
		/// The range is written back through the two ref parameters; they are valid only when the
		/// returned code reports success.
		/// </summary>
		public virtual ACTIVESOUNDEDITORLib.enumErrorCodes SilencePositionsGetRange(int nPortionIndex, ref int nRangeStart, ref int nRangeEnd)
		{
			if (ocx == null)
			{
				throw new AxHost.InvalidActiveXStateException("SilencePositionsGetRange", AxHost.ActiveXInvokeKind.MethodInvoke);
			}
			// C# requires the caller's two variables to be definitely assigned before passing them
			// by ref, even though only the values written back matter.
			ACTIVESOUNDEDITORLib.enumErrorCodes _retval = ocx.SilencePositionsGetRange(nPortionIndex, ref nRangeStart, ref nRangeEnd);
			return _retval;
		}
		/// <summary>
		/// Runs after AttachInterfaces has set ocx, so the connection point can be looked up on the
		/// live control. Any failure is swallowed, so the form still loads but none of the events
		/// below will ever fire; a silent lack of events points here first.
		/// </summary>
		protected override void CreateSink()
		{
			// If the multicaster is created but the cookie constructor throws, eventMulticaster
			// stays set while cookie stays null.
			try
			{
				// The multicaster must exist before the cookie is made, because the connection
				// point hands each control notification to it, and it passes them back through the
				// internal RaiseOn methods of this instance.
				eventMulticaster = new AxActiveSoundEditorEventMulticaster(this);
				// Subscribes the multicaster to the control's event interface. The cookie is kept
				// so DetachSink can unsubscribe later; without the Disconnect call the control
				// would keep a reference to the multicaster and keep calling into a torn-down
				// wrapper.
				cookie = new AxHost.ConnectionPointCookie(ocx, eventMulticaster, typeof(ACTIVESOUNDEDITORLib._DActiveSoundEditorEvents));
			}
			catch (Exception)
			{
			}
		}

		/// <summary>
		/// Unsubscribes from the control's events. If CreateSink failed, cookie is still null and
		/// Disconnect throws; the empty catch absorbs that and any other teardown error, so
		/// detaching never stops the form from closing.
		/// </summary>
		protected override void DetachSink()
		{
			try
			{
				// Disconnect releases the connection held by the cookie. The field is not cleared
				// afterwards, so it still refers to the disconnected cookie.
				cookie.Disconnect();
			}
			catch (Exception)
			{
			}
		}

		/// <summary>
		/// Sets ocx, the typed interface every member below calls through. If the cast fails the
		/// error is swallowed and ocx stays null, so each later property or method call throws
		/// InvalidActiveXStateException instead of a null reference error.
		/// </summary>
		protected override void AttachInterfaces()
		{
			try
			{
				// GetOcx returns the underlying control object; the cast to the typed interface is
				// the step that throws if the object does not implement it.
				ocx = (ACTIVESOUNDEDITORLib._DActiveSoundEditor)GetOcx();
			}
			catch (Exception)
			{
			}
		}

		/// <summary>
		/// Called by the multicaster. The null test skips raising the event when nothing is
		/// subscribed; every RaiseOn method below follows the same pattern and passes the sender
		/// and arguments through unchanged.
		/// </summary>
		internal void RaiseOnSoundEditStarted(object sender, _DActiveSoundEditorEvents_SoundEditStartedEvent e)
		{
			// If a handler throws, the exception leaves this method and goes back to the
			// multicaster, and any later handlers in the invocation list do not run.
			if (SoundEditStarted != null) SoundEditStarted(sender, e);
		}

		internal void RaiseOnSoundEditDone(object sender, _DActiveSoundEditorEvents_SoundEditDoneEvent e)
		{
			// With several handlers attached, they run one after another, in the order they were
			// added, within this single call.
			if (SoundEditDone != null) SoundEditDone(sender, e);
		}

		/// <summary>
		/// The EventArgs object from the multicaster is passed on as is; this method does not swap
		/// in EventArgs.Empty.
		/// </summary>
		internal void RaiseOnWaveAnalysisStart(object sender, System.EventArgs e)
		{
			if (WaveAnalysisStart != null) WaveAnalysisStart(sender, e);
		}

		internal void RaiseOnWaveAnalysisPerc(object sender, _DActiveSoundEditorEvents_WaveAnalysisPercEvent e)
		{
			// Each progress notification is handled at once, so subscribers see every value the
			// multicaster delivers, in order.
			if (WaveAnalysisPerc != null) WaveAnalysisPerc(sender, e);
		}

		internal void RaiseOnWaveAnalysisStop(object sender, _DActiveSoundEditorEvents_WaveAnalysisStopEvent e)
		{
			if (WaveAnalysisStop != null) WaveAnalysisStop(sender, e);
		}

		internal void RaiseOnWaveAnalyzerSelectionChange(object sender, _DActiveSoundEditorEvents_WaveAnalyzerSelectionChangeEvent e)
		{
			if (WaveAnalyzerSelectionChange != null) WaveAnalyzerSelectionChange(sender, e);
		}

		internal void RaiseOnWaveAnalyzerDisplayRangeChange(object sender, _DActiveSoundEditorEvents_WaveAnalyzerDisplayRangeChangeEvent e)
		{
			if (WaveAnalyzerDisplayRangeChange != null) WaveAnalyzerDisplayRangeChange(sender, e);
		}

		internal void RaiseOnWaveAnalyzerDisplayWidthChange(object sender, _DActiveSoundEditorEvents_WaveAnalyzerDisplayWidthChangeEvent e)
		{
			if (WaveAnalyzerDisplayWidthChange != null) WaveAnalyzerDisplayWidthChange(sender, e);
		}

		internal void RaiseOnSoundExportStarted(object sender, System.EventArgs e)
		{
			// The sender is whatever the multicaster supplies; this method does not replace it
			// with this control.
			if (SoundExportStarted != null) SoundExportStarted(sender, e);
		}

		internal void RaiseOnSoundExportDone(object sender, _DActiveSoundEditorEvents_SoundExportDoneEvent e)
		{
			if (SoundExportDone != null) SoundExportDone(sender, e);
		}

		internal void RaiseOnSoundPlaybackDone(object sender, System.EventArgs e)
		{
			if (SoundPlaybackDone != null) SoundPlaybackDone(sender, e);
		}

		internal void RaiseOnSoundPlaybackPlaying(object sender, System.EventArgs e)
		{
			if (SoundPlaybackPlaying != null) SoundPlaybackPlaying(sender, e);
		}

		internal void RaiseOnSoundPlaybackPaused(object sender, System.EventArgs e)
		{
			if (SoundPlaybackPaused != null) SoundPlaybackPaused(sender, e);
		}

		internal void RaiseOnSoundPlaybackStopped(object sender, System.EventArgs e)
		{
			if (SoundPlaybackStopped != null) SoundPlaybackStopped(sender, e);
		}

		internal void RaiseOnSoundLoadingStarted(object sender, System.EventArgs e)
		{
			if (SoundLoadingStarted != null) SoundLoadingStarted(sender, e);
		}

		internal void RaiseOnSoundLoadingDone(object sender, _DActiveSoundEditorEvents_SoundLoadingDoneEvent e)
		{
			// A handler here runs inside the notification from the control, so calling back into
			// the control from it happens before the notification returns.
			if (SoundLoadingDone != null) SoundLoadingDone(sender, e);
		}

		internal void RaiseOnSoundEditPerc(object sender, _DActiveSoundEditorEvents_SoundEditPercEvent e)
		{
			if (SoundEditPerc != null) SoundEditPerc(sender, e);
		}

		internal void RaiseOnSoundLoadingPerc(object sender, _DActiveSoundEditorEvents_SoundLoadingPercEvent e)
		{
			if (SoundLoadingPerc != null) SoundLoadingPerc(sender, e);
		}

		internal void RaiseOnSoundExportPerc(object sender, _DActiveSoundEditorEvents_SoundExportPercEvent e)
		{
			if (SoundExportPerc != null) SoundExportPerc(sender, e);
		}

		internal void RaiseOnWarnNoOutputDevice(object sender, System.EventArgs e)
		{
			// The warning carries only EventArgs, as raised by the multicaster.
			if (WarnNoOutputDevice != null) WarnNoOutputDevice(sender, e);
		}

		internal void RaiseOnWaveAnalyzerMouseAction(object sender, _DActiveSoundEditorEvents_WaveAnalyzerMouseActionEvent e)
		{
			if (WaveAnalyzerMouseAction != null) WaveAnalyzerMouseAction(sender, e);
		}

		internal void RaiseOnVstParamChanged(object sender, _DActiveSoundEditorEvents_VstParamChangedEvent e)
		{
			if (VstParamChanged != null) VstParamChanged(sender, e);
		}

		internal void RaiseOnVstEditorResized(object sender, _DActiveSoundEditorEvents_VstEditorResizedEvent e)
		{
			if (VstEditorResized != null) VstEditorResized(sender, e);
		}

		internal void RaiseOnSoundClosed(object sender, System.EventArgs e)
		{
			if (SoundClosed != null) SoundClosed(sender, e);
		}

		internal void RaiseOnSilencePosDetectionStarted(object sender, System.EventArgs e)
		{
			if (SilencePosDetectionStarted != null) SilencePosDetectionStarted(sender, e);
		}

		internal void RaiseOnSilencePosDetectionPerc(object sender, _DActiveSoundEditorEvents_SilencePosDetectionPercEvent e)
		{
			if (SilencePosDetectionPerc != null) SilencePosDetectionPerc(sender, e);
		}

		internal void RaiseOnSilencePosDetectionDone(object sender, _DActiveSoundEditorEvents_SilencePosDetectionDoneEvent e)
		{
			// Results read with SilencePositionsGetNum inside this handler are read while the
			// notification is still running.
			if (SilencePosDetectionDone != null) SilencePosDetectionDone(sender, e);
		}

		internal void RaiseOnWaveAnalysisDone(object sender, _DActiveSoundEditorEvents_WaveAnalysisDoneEvent e)
		{
			if (WaveAnalysisDone != null) WaveAnalysisDone(sender, e);
		}

		internal void RaiseOnVolumeCurveDesignerChanged(object sender, _DActiveSoundEditorEvents_VolumeCurveDesignerChangedEvent e)
		{
			if (VolumeCurveDesignerChanged != null) VolumeCurveDesignerChanged(sender, e);
		}

		internal void RaiseOnWaveAnalyzerLineMoved(object sender, _DActiveSoundEditorEvents_WaveAnalyzerLineMovedEvent e)
		{
			if (WaveAnalyzerLineMoved != null) WaveAnalyzerLineMoved(sender, e);
		}

		internal void RaiseOnAppendAutomationStarted(object sender, System.EventArgs e)
		{
			if (AppendAutomationStarted != null) AppendAutomationStarted(sender, e);
		}

		internal void RaiseOnAppendAutomationFilePerc(object sender, _DActiveSoundEditorEvents_AppendAutomationFilePercEvent e)
		{
			if (AppendAutomationFilePerc != null) AppendAutomationFilePerc(sender, e);
		}

		internal void RaiseOnAppendAutomationTotalPerc(object sender, _DActiveSoundEditorEvents_AppendAutomationTotalPercEvent e)
		{
			if (AppendAutomationTotalPerc != null) AppendAutomationTotalPerc(sender, e);
		}

		internal void RaiseOnAppendAutomationDone(object sender, _DActiveSoundEditorEvents_AppendAutomationDoneEvent e)
		{
			// Fires after the AppendAutomationTotalPerc notifications that come before it, in
			// whatever order the multicaster calls these methods.
			if (AppendAutomationDone != null) AppendAutomationDone(sender, e);
		}

		internal void RaiseOnMixAutomationStarted(object sender, System.EventArgs e)
		{
			if (MixAutomationStarted != null) MixAutomationStarted(sender, e);
		}

		internal void RaiseOnMixAutomationPerc(object sender, _DActiveSoundEditorEvents_MixAutomationPercEvent e)
		{
			if (MixAutomationPerc != null) MixAutomationPerc(sender, e);
		}

		internal void RaiseOnMixAutomationDone(object sender, _DActiveSoundEditorEvents_MixAutomationDoneEvent e)
		{
			// Fires in the same way as the append Done event, through its own argument type.
			if (MixAutomationDone != null) MixAutomationDone(sender, e);
		}

		internal void RaiseOnWaveAnalyzerPaintDone(object sender, _DActiveSoundEditorEvents_WaveAnalyzerPaintDoneEvent e)
		{
			if (WaveAnalyzerPaintDone != null) WaveAnalyzerPaintDone(sender, e);
		}

		internal void RaiseOnWaveAnalyzerMouseNotification(object sender, _DActiveSoundEditorEvents_WaveAnalyzerMouseNotificationEvent e)
		{
			if (WaveAnalyzerMouseNotification != null) WaveAnalyzerMouseNotification(sender, e);
		}

		internal void RaiseOnCodecWavFormatDownloadStarted(object sender, System.EventArgs e)
		{
			if (CodecWavFormatDownloadStarted != null) CodecWavFormatDownloadStarted(sender, e);
		}

		internal void RaiseOnCodecWavFormatDownloadDone(object sender, _DActiveSoundEditorEvents_CodecWavFormatDownloadDoneEvent e)
		{
			// Passes its argument object through; its start partner above receives EventArgs only.
			if (CodecWavFormatDownloadDone != null) CodecWavFormatDownloadDone(sender, e);
		}

		internal void RaiseOnAudibleRangeDetected(object sender, _DActiveSoundEditorEvents_AudibleRangeDetectedEvent e)
		{
			// Follows the same null test and pass-through as every RaiseOn method; it is the last
			// of them in the class.
			if (AudibleRangeDetected != null) AudibleRangeDetected(sender, e);
		}
	}
}

using System;
using System.ComponentModel;
using System.Drawing.Design;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using AMP3DJLib;

namespace AxAMP3DJLib
{
	[DefaultEvent("SoundDone"), DesignTimeVisible(true), AxHost.ClsidAttribute("{6f714d46-e4ef-11d4-93ef-00d0d7032099}")]
	public partial class AxAmp3dj : AxHost
	{
		/// <summary>
		/// This is the control's dispatch interface. Every property below checks it for null first
		/// and throws InvalidActiveXStateException when it is null, so a value read or written
		/// before the control exists fails loudly instead of being dropped.
		/// </summary>
		private _DAmp3dj ocx;
		/// <summary>
		/// The event sink object is kept in a field so that it stays reachable while the control
		/// can still raise events through it.
		/// </summary>
		private AxAmp3djEventMulticaster eventMulticaster;
		/// <summary>
		/// The connection point cookie is held so that the event sink can be identified and
		/// detached later.
		/// </summary>
		private AxHost.ConnectionPointCookie cookie;
		/// <summary>
		/// Each handler field holds the combined delegate behind one public event. It stays null
		/// until the first subscriber is added, so any code that raises the event must check it for
		/// null first.
		/// </summary>
		private _DAmp3djEvents_CastingPlayerDoneEventHandler castingPlayerDoneHandler;
		private _DAmp3djEvents_CastingStreamMixerStartEventHandler castingStreamMixerStartHandler;
		private _DAmp3djEvents_CastingStreamMixerStopEventHandler castingStreamMixerStopHandler;
		private _DAmp3djEvents_VolumeAutomationPointReachedEventHandler volumeAutomationPointReachedHandler;
		private _DAmp3djEvents_VolumeAutomationLoadedEventHandler volumeAutomationLoadedHandler;
		private _DAmp3djEvents_VolumeCurveDesignerChangedEventHandler volumeCurveDesignerChangedHandler;
		private _DAmp3djEvents_SoundLyricsAvailableEventHandler soundLyricsAvailableHandler;
		private _DAmp3djEvents_WaveAnalysisDoneEventHandler waveAnalysisDoneHandler;
		private _DAmp3djEvents_StreamQueueStalledEventHandler streamQueueStalledHandler;
		private _DAmp3djEvents_PlaylistSoundLoadedEventHandler playlistSoundLoadedHandler;
		private _DAmp3djEvents_WmaNetworkClientConnectEventHandler wmaNetworkClientConnectHandler;
#if DUPLICATE
		private _DAmp3djEvents_AudioExtractFromVideoStartEventHandler audioExtractFromVideoStartHandler;
		private _DAmp3djEvents_AudioExtractFromVideoPercEventHandler audioExtractFromVideoPercHandler;
		private _DAmp3djEvents_AudioExtractFromVideoDoneEventHandler audioExtractFromVideoDoneHandler;
		private _DAmp3djEvents_DownloadPercentageEventHandler downloadPercentageHandler;
		private _DAmp3djEvents_StreamConnectingEventHandler streamConnectingHandler;
		private _DAmp3djEvents_StreamLoadedFromInetPlaylistEventHandler streamLoadedFromInetPlaylistHandler;
		private _DAmp3djEvents_SoundDoneEventHandler soundDoneHandler;
		private _DAmp3djEvents_SoundPlayingEventHandler soundPlayingHandler;
		private _DAmp3djEvents_SoundPausedEventHandler soundPausedHandler;
		private _DAmp3djEvents_SoundStoppedEventHandler soundStoppedHandler;
		private _DAmp3djEvents_SoundLoadedEventHandler soundLoadedHandler;
		private _DAmp3djEvents_PlayListDoneEventHandler playListDoneHandler;
		/// <summary>
		/// This field is a plain EventHandler, so the event it backs passes only the sender and
		/// EventArgs and has no event-specific arguments.
		/// </summary>
		private EventHandler parameterlessEventHandler1;
		private _DAmp3djEvents_VUMeterValueChangeEventHandler vuMeterValueChangeHandler;
		private _DAmp3djEvents_SoundClosedEventHandler soundClosedHandler;
		private _DAmp3djEvents_OutputDeviceChangedEventHandler outputDeviceChangedHandler;
		private _DAmp3djEvents_DurationChangedEventHandler durationChangedHandler;
		private _DAmp3djEvents_BPMAvailableEventHandler bpmAvailableHandler;
		private _DAmp3djEvents_FadingVolumeChangedEventHandler fadingVolumeChangedHandler;
		private _DAmp3djEvents_FadingPointReachedEventHandler fadingPointReachedHandler;
		private _DAmp3djEvents_FadeInStartedEventHandler fadeInStartedHandler;
		private _DAmp3djEvents_FadeInCompletedEventHandler fadeInCompletedHandler;
		private _DAmp3djEvents_FadeOutStartedEventHandler fadeOutStartedHandler;
		private _DAmp3djEvents_FadeOutCompletedEventHandler fadeOutCompletedHandler;
		private _DAmp3djEvents_TriggerReachedEventHandler triggerReachedHandler;
		private _DAmp3djEvents_CdPlayerStatusChangedEventHandler cdPlayerStatusChangedHandler;
		private _DAmp3djEvents_SoundSyncLoadedEventHandler soundSyncLoadedHandler;
		private _DAmp3djEvents_CdReadTrackStartEventHandler cdReadTrackStartHandler;
		private _DAmp3djEvents_CdReadTrackPercentageEventHandler cdReadTrackPercentageHandler;
		private _DAmp3djEvents_CdReadTrackStopEventHandler cdReadTrackStopHandler;
		private _DAmp3djEvents_SilencePositionAvailableEventHandler silencePositionAvailableHandler;
		private _DAmp3djEvents_RangeLoopDoneEventHandler rangeLoopDoneHandler;
		private _DAmp3djEvents_PCMTotalSizeReadEventHandler pcmTotalSizeReadHandler;
		private _DAmp3djEvents_MetaTagChangedEventHandler metaTagChangedHandler;
		private _DAmp3djEvents_DownloadCompleteEventHandler downloadCompleteHandler;
		private _DAmp3djEvents_DownloadBufferingEventHandler downloadBufferingHandler;
		private _DAmp3djEvents_StreamLoadedEventHandler streamLoadedHandler;
		private _DAmp3djEvents_PlayListStreamLoadedEventHandler playListStreamLoadedHandler;
		private _DAmp3djEvents_ServerClosedEventHandler serverClosedHandler;
		private _DAmp3djEvents_WaveAnalysisStartEventHandler waveAnalysisStartHandler;
		private _DAmp3djEvents_WaveAnalysisPercEventHandler waveAnalysisPercHandler;
		private _DAmp3djEvents_WaveAnalysisStopEventHandler waveAnalysisStopHandler;
		private _DAmp3djEvents_PlayListSoundLoadFailureEventHandler playListSoundLoadFailureHandler;
		private _DAmp3djEvents_ExportToWavStartEventHandler exportToWavStartHandler;
		private _DAmp3djEvents_ExportToWavPercEventHandler exportToWavPercHandler;
		private _DAmp3djEvents_ExportToWavStopEventHandler exportToWavStopHandler;
		private _DAmp3djEvents_CddbServersListAvailableEventHandler cddbServersListAvailableHandler;
		private _DAmp3djEvents_CddbAlbumInfoAvailableEventHandler cddbAlbumInfoAvailableHandler;
		private _DAmp3djEvents_CdCoverURLsAvailableEventHandler cdCoverURLsAvailableHandler;
		private _DAmp3djEvents_CdCoverPictureFileAvailableEventHandler cdCoverPictureFileAvailableHandler;
		private _DAmp3djEvents_SpectrumValueChangeEventHandler spectrumValueChangeHandler;
		private _DAmp3djEvents_EqualizerLoadedEventHandler equalizerLoadedHandler;
		private _DAmp3djEvents_VstParamChangedEventHandler vstParamChangedHandler;
		private _DAmp3djEvents_VstEditorResizedEventHandler vstEditorResizedHandler;
		/// <summary>
		/// Like the first parameterless field, this one uses the plain EventHandler signature.
		/// </summary>
		private EventHandler parameterlessEventHandler2;
		private _DAmp3djEvents_BeatsAvailableOfflineEventHandler beatsAvailableOfflineHandler;
		private _DAmp3djEvents_BeatDetectedRealTimeEventHandler beatDetectedRealTimeHandler;
		private _DAmp3djEvents_PlayListLoadStartEventHandler playListLoadStartHandler;
		private _DAmp3djEvents_PlayListLoadPercEventHandler playListLoadPercHandler;
		private _DAmp3djEvents_PlayListLoadDoneEventHandler playListLoadDoneHandler;
		private _DAmp3djEvents_CuePointReachedEventHandler cuePointReachedHandler;
		private _DAmp3djEvents_LrcFileAvailableEventHandler lrcFileAvailableHandler;
		private _DAmp3djEvents_LrcAdvanceTimeLineFullEventHandler lrcAdvanceTimeLineFullHandler;
		private _DAmp3djEvents_LrcRealTimeLineFullEventHandler lrcRealTimeLineFullHandler;
		private _DAmp3djEvents_LrcRealTimeLinePortionEventHandler lrcRealTimeLinePortionHandler;
		private _DAmp3djEvents_SoundDurationChangedEventHandler soundDurationChangedHandler;
		private _DAmp3djEvents_CuePointsLoadedEventHandler cuePointsLoadedHandler;
		private _DAmp3djEvents_CastingPlayerStartEventHandler castingPlayerStartHandler;
		private _DAmp3djEvents_CastingPlayerPercEventHandler castingPlayerPercHandler;
#endif

		/// <summary>
		/// The GUID passed to the base constructor must match the ClsidAttribute on the class,
		/// because AxHost creates the ActiveX control from this string. If the two differ, the
		/// designer and the runtime would refer to different controls.
		/// </summary>
		public AxAmp3dj() : base("6f714d46-e4ef-11d4-93ef-00d0d7032099")
		{
			// Registering the about-box delegate lets AxHost show the control's own About dialog
			// from the designer. Removing it leaves the About verb without an action.
			base.SetAboutBoxDelegate(new AxHost.AboutBoxDelegate(this.AboutBox));
		}

		/// <summary>
		/// The add and remove accessors are marked Synchronized, so they lock on this instance.
		/// Combining or removing delegates is a read-modify-write on the field, and the lock stops
		/// two threads that subscribe at the same time from losing one of the subscriptions. Every
		/// other event accessor follows the same pattern and should keep it.
		/// </summary>
		public event _DAmp3djEvents_CastingPlayerDoneEventHandler CastingPlayerDone
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				// Adding the same handler twice makes it run twice. Removing it takes off only one
				// of the copies.
				this.castingPlayerDoneHandler += value;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				// Removing a handler that was never added leaves the field as it was. Removing the
				// last handler sets the field back to null.
				this.castingPlayerDoneHandler -= value;
			}
		}

		public event _DAmp3djEvents_CastingStreamMixerStartEventHandler CastingStreamMixerStart
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				this.castingStreamMixerStartHandler += value;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				this.castingStreamMixerStartHandler -= value;
			}
		}

		public event _DAmp3djEvents_CastingStreamMixerStopEventHandler CastingStreamMixerStop
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				this.castingStreamMixerStopHandler += value;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				this.castingStreamMixerStopHandler -= value;
			}
		}

		public event _DAmp3djEvents_VolumeAutomationPointReachedEventHandler VolumeAutomationPointReached
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				this.volumeAutomationPointReachedHandler += value;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				this.volumeAutomationPointReachedHandler -= value;
			}
		}

		public event _DAmp3djEvents_VolumeAutomationLoadedEventHandler VolumeAutomationLoaded
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				this.volumeAutomationLoadedHandler += value;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				this.volumeAutomationLoadedHandler -= value;
			}
		}

		public event _DAmp3djEvents_VolumeCurveDesignerChangedEventHandler VolumeCurveDesignerChanged
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				this.volumeCurveDesignerChangedHandler += value;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				this.volumeCurveDesignerChangedHandler -= value;
			}
		}

		public event _DAmp3djEvents_SoundLyricsAvailableEventHandler SoundLyricsAvailable
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				this.soundLyricsAvailableHandler += value;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				this.soundLyricsAvailableHandler -= value;
			}
		}

		public event _DAmp3djEvents_WaveAnalysisDoneEventHandler WaveAnalysisDone
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				this.waveAnalysisDoneHandler += value;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				this.waveAnalysisDoneHandler -= value;
			}
		}

		public event _DAmp3djEvents_StreamQueueStalledEventHandler StreamQueueStalled
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				this.streamQueueStalledHandler += value;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				this.streamQueueStalledHandler -= value;
			}
		}

		public event _DAmp3djEvents_PlaylistSoundLoadedEventHandler PlaylistSoundLoaded
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				this.playlistSoundLoadedHandler += value;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				this.playlistSoundLoadedHandler -= value;
			}
		}

		public event _DAmp3djEvents_WmaNetworkClientConnectEventHandler WmaNetworkClientConnect
		{
			[MethodImpl(MethodImplOptions.Synchronized)]
			add
			{
				this.wmaNetworkClientConnectHandler += value;
			}
			[MethodImpl(MethodImplOptions.Synchronized)]
			remove
			{
				this.wmaNetworkClientConnectHandler -= value;
			}
		}

		/// <summary>
		/// The DispId values must match the dispatch ids in the control's type library, because the
		/// interop call is bound through them. Renumbering one sends the call to a different member
		/// of the control or makes it fail.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(1)]
		public virtual string SoundsDirectory
		{
			get
			{
				// While ocx is null, both the get and the set throw. They do not return a default
				// value or ignore the write.
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("SoundsDirectory", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.SoundsDirectory;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("SoundsDirectory", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.SoundsDirectory = value;
			}
		}

		/// <summary>
		/// Attributes such as DispId can be listed in any order. Only the numbers have meaning.
		/// </summary>
		[DispId(2), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual enumScaleUnits ScaleUnits
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ScaleUnits", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.ScaleUnits;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ScaleUnits", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.ScaleUnits = value;
			}
		}

		[DispId(3), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual enumGranulType ForwRewGranularityType
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ForwRewGranularityType", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.ForwRewGranularityType;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ForwRewGranularityType", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.ForwRewGranularityType = value;
			}
		}

		/// <summary>
		/// The granularity is a 16-bit short, so it must lie between -32768 and 32767. Callers that
		/// compute it as an int need a cast, and that cast silently wraps any value outside this
		/// range.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(4)]
		public virtual short ForwRewGranularity
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ForwRewGranularity", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.ForwRewGranularity;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ForwRewGranularity", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.ForwRewGranularity = value;
			}
		}

		/// <summary>
		/// The sub-component properties are Browsable(false), so they are hidden from the property
		/// grid and can only be reached in code. Each getter returns the object the control
		/// exposes, and each setter hands the given object to the control, which replaces what it
		/// held.
		/// </summary>
		[DispId(79), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual VUMeter VUMeter
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("VUMeter", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.VUMeter;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("VUMeter", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.VUMeter = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false), DispId(80)]
		public virtual Spectrum Spectrum
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Spectrum", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Spectrum;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Spectrum", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.Spectrum = value;
			}
		}

		[DispId(81), Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual Oscilloscope Oscilloscope
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Oscilloscope", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Oscilloscope;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Oscilloscope", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.Oscilloscope = value;
			}
		}

		[DispId(82), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual Waveform Waveform
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Waveform", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Waveform;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Waveform", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.Waveform = value;
			}
		}

		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(88)]
		public virtual Fader Fader
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Fader", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.Fader;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("Fader", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.Fader = value;
			}
		}

		/// <summary>
		/// LastError can be written as well as read, so a host can set it to a known value before a
		/// call and then tell whether the call changed it.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(104)]
		public virtual enumErrorCodes LastError
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("LastError", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.LastError;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("LastError", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.LastError = value;
			}
		}

		/// <summary>
		/// BufferLength is a short, which limits it to at most 32767. The unit of the value is
		/// defined by the control.
		/// </summary>
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(119)]
		public virtual short BufferLength
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("BufferLength", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.BufferLength;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("BufferLength", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.BufferLength = value;
			}
		}

		[DispId(120), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool CheckOutputDevicesLatency
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("CheckOutputDevicesLatency", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.CheckOutputDevicesLatency;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("CheckOutputDevicesLatency", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.CheckOutputDevicesLatency = value;
			}
		}

		[DispId(157), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool EnableSpeakers
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnableSpeakers", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.EnableSpeakers;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnableSpeakers", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.EnableSpeakers = value;
			}
		}

		[DispId(196), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual bool EnableAutoEqualiz
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnableAutoEqualiz", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.EnableAutoEqualiz;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnableAutoEqualiz", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.EnableAutoEqualiz = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(197)]
		public virtual bool EnableMixingFeatures
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnableMixingFeatures", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.EnableMixingFeatures;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("EnableMixingFeatures", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.EnableMixingFeatures = value;
			}
		}

		/// <summary>
		/// Like the other sub-components, this manager object belongs to the control and is reached
		/// only through ocx. When the control is not created, accessing it throws the same
		/// exception as the scalar properties.
		/// </summary>
		[DispId(224), Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual GraphicBarsManager GraphicBarsManager
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("GraphicBarsManager", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.GraphicBarsManager;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("GraphicBarsManager", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.GraphicBarsManager = value;
			}
		}

		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(226)]
		public virtual VideoPlayer VideoPlayer
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("VideoPlayer", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.VideoPlayer;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("VideoPlayer", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.VideoPlayer = value;
			}
		}

		[Browsable(false), DispId(228), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual CustomDSP CustomDSP
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("CustomDSP", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.CustomDSP;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("CustomDSP", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.CustomDSP = value;
			}
		}

		[Browsable(false), DispId(229), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public virtual VST VST
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("VST", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.VST;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("VST", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.VST = value;
			}
		}

		[DispId(263), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual DelayedPlayback DelayedPlayback
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DelayedPlayback", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.DelayedPlayback;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("DelayedPlayback", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.DelayedPlayback = value;
			}
		}

		[DispId(309), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual VolumeAutomation VolumeAutomation
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("VolumeAutomation", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.VolumeAutomation;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("VolumeAutomation", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.VolumeAutomation = value;
			}
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false), DispId(318)]
		public virtual ASIO ASIO
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ASIO", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.ASIO;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("ASIO", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.ASIO = value;
			}
		}

		[DispId(348), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(false)]
		public virtual VideoMixer VideoMixer
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("VideoMixer", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				return this.ocx.VideoMixer;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("VideoMixer", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.VideoMixer = value;
			}
		}

		/// <summary>
		/// DispId -515 is the standard OLE dispatch id for a window handle. The ComAliasName marks
		/// the value as a 32-bit integer in the interop signature, so the handle is passed as an
		/// int.
		/// </summary>
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), DispId(-515), ComAliasName("System.Int32")]
		public virtual int hWnd
		{
			get
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("hWnd", AxHost.ActiveXInvokeKind.PropertyGet);
				}
				// This is the control's own window handle as the control reports it. It can differ
				// from the Handle property that Windows Forms gives AxHost.
				return this.ocx.hWnd;
			}
			set
			{
				if (this.ocx == null)
				{
					throw new AxHost.InvalidActiveXStateException("hWnd", AxHost.ActiveXInvokeKind.PropertySet);
				}
				this.ocx.hWnd = value;
			}
		}
	}
}

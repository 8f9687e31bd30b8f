namespace AxAMP3DJLib
{
    using System.Windows.Forms;
    using System.Security;
    using System.Security.Permissions;
    using AMP3DJLib;
    
    /// <summary>
    /// Occurs when playing the playlist has reached the end.
    /// </summary>
	public delegate void _DAmp3djEvents_PlayListDoneEventHandler(object sender, _DAmp3djEvents_PlayListDoneEvent e);

    /// <summary>
    /// Occurs when all sound files in the playlist are successfully loaded.
    /// </summary>
	public delegate void _DAmp3djEvents_PlayListLoadDoneEventHandler(object sender, _DAmp3djEvents_PlayListLoadDoneEvent e);

    /// <summary>
    /// Notifies of the load percentage of a playlist sound file.
    /// </summary>
	public delegate void _DAmp3djEvents_PlayListLoadPercEventHandler(object sender, _DAmp3djEvents_PlayListLoadPercEvent e);

    /// <summary>
    /// Occurs when loading all sound files in the playlist has started.
    /// </summary>
	public delegate void _DAmp3djEvents_PlayListLoadStartEventHandler(object sender, _DAmp3djEvents_PlayListLoadStartEvent e);

    /// <summary>
    /// Occurs when a sound file within the playlist cannot be loaded.
    /// </summary>
	public delegate void _DAmp3djEvents_PlayListSoundLoadFailureEventHandler(object sender, _DAmp3djEvents_PlayListSoundLoadFailureEvent e);

    /// <summary>
    /// Occurs when a sound file out of the playlist has been finish loading.
    /// </summary>
	public delegate void _DAmp3djEvents_PlayListStreamLoadedEventHandler(object sender, _DAmp3djEvents_PlayListStreamLoadedEvent e);

    /// <summary>
    /// Occurs when a sound file within the playlist is successfully loaded.
    /// </summary>
	public delegate void _DAmp3djEvents_PlaylistSoundLoadedEventHandler(object sender, _DAmp3djEvents_PlaylistSoundLoadedEvent e);

    /// <summary>
    /// Occurs when the loop finished.
    /// </summary>
	public delegate void _DAmp3djEvents_RangeLoopDoneEventHandler(object sender, _DAmp3djEvents_RangeLoopDoneEvent e);

    /// <summary>
    /// Notifies in case the internal server has been closed.
    /// </summary>
	public delegate void _DAmp3djEvents_ServerClosedEventHandler(object sender, _DAmp3djEvents_ServerClosedEvent e);

    /// <summary>
    /// Notifies of available silence positions.
    /// </summary>
	public delegate void _DAmp3djEvents_SilencePositionAvailableEventHandler(object sender, _DAmp3djEvents_SilencePositionAvailableEvent e);

    /// <summary>
    /// Occurs when a sound has been closed.
    /// </summary>
	public delegate void _DAmp3djEvents_SoundClosedEventHandler(object sender, _DAmp3djEvents_SoundClosedEvent e);

    /// <summary>
    /// Occurs when playing the current sound has reached the end.
    /// </summary>
	public delegate void _DAmp3djEvents_SoundDoneEventHandler(object sender, _DAmp3djEvents_SoundDoneEvent e);

    /// <summary>
    /// Occurs when the length of the current sound has changed.
    /// </summary>
	public delegate void _DAmp3djEvents_SoundDurationChangedEventHandler(object sender, _DAmp3djEvents_SoundDurationChangedEvent e);

    /// <summary>
    /// Occurs when a sound file has been successfully loaded.
    /// </summary>
	public delegate void _DAmp3djEvents_SoundLoadedEventHandler(object sender, _DAmp3djEvents_SoundLoadedEvent e);

    /// <summary>
    /// Occurs when lyrics are available.
    /// </summary>
	public delegate void _DAmp3djEvents_SoundLyricsAvailableEventHandler(object sender, _DAmp3djEvents_SoundLyricsAvailableEvent e);

    /// <summary>
    /// Occurs when playback of the current sound has been paused.
    /// </summary>
	public delegate void _DAmp3djEvents_SoundPausedEventHandler(object sender, _DAmp3djEvents_SoundPausedEvent e);

    /// <summary>
    /// Occurs when playback of the current sound has started.
    /// </summary>
	public delegate void _DAmp3djEvents_SoundPlayingEventHandler(object sender, _DAmp3djEvents_SoundPlayingEvent e);

    /// <summary>
    /// Occurs when playback of the current sound has been stopped.
    /// </summary>
	public delegate void _DAmp3djEvents_SoundStoppedEventHandler(object sender, _DAmp3djEvents_SoundStoppedEvent e);

    /// <summary>
    /// Occurs when the sync sound has been successfully loaded.
    /// </summary>
	public delegate void _DAmp3djEvents_SoundSyncLoadedEventHandler(object sender, _DAmp3djEvents_SoundSyncLoadedEvent e);

    /// <summary>
    /// Occurs when spectrum analyzer intensity value has changed.
    /// </summary>
	public delegate void _DAmp3djEvents_SpectrumValueChangeEventHandler(object sender, _DAmp3djEvents_SpectrumValueChangeEvent e);

    /// <summary>
    /// Occurs prior to connecting to an internet stream.
    /// </summary>
	public delegate void _DAmp3djEvents_StreamConnectingEventHandler(object sender, _DAmp3djEvents_StreamConnectingEvent e);

    /// <summary>
    /// Occurs when the stream has been successfully loaded.
    /// </summary>
	public delegate void _DAmp3djEvents_StreamLoadedEventHandler(object sender, _DAmp3djEvents_StreamLoadedEvent e);

    /// <summary>
    /// Occurs when streaming from playlist has been finish loading.
    /// </summary>
	public delegate void _DAmp3djEvents_StreamLoadedFromInetPlaylistEventHandler(object sender, _DAmp3djEvents_StreamLoadedFromInetPlaylistEvent e);

    /// <summary>
    /// Occurs when the stream queue has stalled.
    /// </summary>
	public delegate void _DAmp3djEvents_StreamQueueStalledEventHandler(object sender, _DAmp3djEvents_StreamQueueStalledEvent e);

    /// <summary>
    /// Occurs when sound has reached a trigger.
    /// </summary>
	public delegate void _DAmp3djEvents_TriggerReachedEventHandler(object sender, _DAmp3djEvents_TriggerReachedEvent e);

    /// <summary>
    /// Occurs when VU meter intensity value has changed.
    /// </summary>
	public delegate void _DAmp3djEvents_VUMeterValueChangeEventHandler(object sender, _DAmp3djEvents_VUMeterValueChangeEvent e);

    /// <summary>
    /// Occurs when the volume automation has been loaded.
    /// </summary>
	public delegate void _DAmp3djEvents_VolumeAutomationLoadedEventHandler(object sender, _DAmp3djEvents_VolumeAutomationLoadedEvent e);

    /// <summary>
    /// Occurs when the position of an automated volume change has been reached.
    /// </summary>
	public delegate void _DAmp3djEvents_VolumeAutomationPointReachedEventHandler(object sender, _DAmp3djEvents_VolumeAutomationPointReachedEvent e);

    /// <summary>
    /// Occurs when the volume curve designer changes.
    /// </summary>
	public delegate void _DAmp3djEvents_VolumeCurveDesignerChangedEventHandler(object sender, _DAmp3djEvents_VolumeCurveDesignerChangedEvent e);

    /// <summary>
    /// Occurs when the dimension of the VST plugin editor has been changed.
    /// </summary>
	public delegate void _DAmp3djEvents_VstEditorResizedEventHandler(object sender, _DAmp3djEvents_VstEditorResizedEvent e);

    /// <summary>
    /// Occurs when a VST parameter has been changed.
    /// </summary>
	public delegate void _DAmp3djEvents_VstParamChangedEventHandler(object sender, _DAmp3djEvents_VstParamChangedEvent e);

    /// <summary>
    /// Occurs when wave analysis has been finished.
    /// </summary>
	public delegate void _DAmp3djEvents_WaveAnalysisDoneEventHandler(object sender, _DAmp3djEvents_WaveAnalysisDoneEvent e);

    /// <summary>
    /// Reports on the progress of wave analysis.
    /// </summary>
	public delegate void _DAmp3djEvents_WaveAnalysisPercEventHandler(object sender, _DAmp3djEvents_WaveAnalysisPercEvent e);

    /// <summary>
    /// Occurs when wave analysis has been started.
    /// </summary>
	public delegate void _DAmp3djEvents_WaveAnalysisStartEventHandler(object sender, _DAmp3djEvents_WaveAnalysisStartEvent e);

    /// <summary>
    /// Occurs when wave analysis has been stopped.
    /// </summary>
	public delegate void _DAmp3djEvents_WaveAnalysisStopEventHandler(object sender, _DAmp3djEvents_WaveAnalysisStopEvent e);

    /// <summary>
    /// Occurs when a client has connected to the WMA network.
    /// </summary>
	public delegate void _DAmp3djEvents_WmaNetworkClientConnectEventHandler(object sender, _DAmp3djEvents_WmaNetworkClientConnectEvent e);
}

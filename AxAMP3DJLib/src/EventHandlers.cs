/*
 * Declares the handler signatures for the Amp3dj control's events, one delegate per event. Each
 * delegate takes the object that raised the event and an argument object whose type carries the
 * same event name with an Event suffix. The delegates hold no state and need no order of calls.
 * Each delegate's second parameter is its own event type, so a handler must be written against the
 * exact argument type of the event it handles.
 */
namespace AxAMP3DJLib
{

	public delegate void _DAmp3djEvents_OutputDeviceChangedEventHandler(object sender, _DAmp3djEvents_OutputDeviceChangedEvent e);

	public delegate void _DAmp3djEvents_DurationChangedEventHandler(object sender, _DAmp3djEvents_DurationChangedEvent e);

	public delegate void _DAmp3djEvents_BPMAvailableEventHandler(object sender, _DAmp3djEvents_BPMAvailableEvent e);

	public delegate void _DAmp3djEvents_FadingVolumeChangedEventHandler(object sender, _DAmp3djEvents_FadingVolumeChangedEvent e);

	public delegate void _DAmp3djEvents_FadingPointReachedEventHandler(object sender, _DAmp3djEvents_FadingPointReachedEvent e);

	public delegate void _DAmp3djEvents_FadeInStartedEventHandler(object sender, _DAmp3djEvents_FadeInStartedEvent e);

	public delegate void _DAmp3djEvents_FadeInCompletedEventHandler(object sender, _DAmp3djEvents_FadeInCompletedEvent e);

	public delegate void _DAmp3djEvents_FadeOutStartedEventHandler(object sender, _DAmp3djEvents_FadeOutStartedEvent e);

	public delegate void _DAmp3djEvents_FadeOutCompletedEventHandler(object sender, _DAmp3djEvents_FadeOutCompletedEvent e);

	public delegate void _DAmp3djEvents_CdPlayerStatusChangedEventHandler(object sender, _DAmp3djEvents_CdPlayerStatusChangedEvent e);

	/// <summary>
	/// CdReadTrackStart, CdReadTrackPercentage and CdReadTrackStop are three distinct delegate
	/// types with distinct argument types, so a subscriber that needs all three stages of a track
	/// read must attach a handler to each one.
	/// </summary>
	public delegate void _DAmp3djEvents_CdReadTrackStartEventHandler(object sender, _DAmp3djEvents_CdReadTrackStartEvent e);

	public delegate void _DAmp3djEvents_CdReadTrackPercentageEventHandler(object sender, _DAmp3djEvents_CdReadTrackPercentageEvent e);

	public delegate void _DAmp3djEvents_CdReadTrackStopEventHandler(object sender, _DAmp3djEvents_CdReadTrackStopEvent e);

	public delegate void _DAmp3djEvents_PCMTotalSizeReadEventHandler(object sender, _DAmp3djEvents_PCMTotalSizeReadEvent e);

	public delegate void _DAmp3djEvents_MetaTagChangedEventHandler(object sender, _DAmp3djEvents_MetaTagChangedEvent e);

	public delegate void _DAmp3djEvents_DownloadCompleteEventHandler(object sender, _DAmp3djEvents_DownloadCompleteEvent e);

	public delegate void _DAmp3djEvents_DownloadBufferingEventHandler(object sender, _DAmp3djEvents_DownloadBufferingEvent e);

	/// <summary>
	/// ExportToWavStart, ExportToWavPerc and ExportToWavStop follow the same pattern as the CD
	/// track read: one delegate per stage, each with its own argument type.
	/// </summary>
	public delegate void _DAmp3djEvents_ExportToWavStartEventHandler(object sender, _DAmp3djEvents_ExportToWavStartEvent e);

	public delegate void _DAmp3djEvents_ExportToWavPercEventHandler(object sender, _DAmp3djEvents_ExportToWavPercEvent e);

	public delegate void _DAmp3djEvents_ExportToWavStopEventHandler(object sender, _DAmp3djEvents_ExportToWavStopEvent e);

	public delegate void _DAmp3djEvents_CddbServersListAvailableEventHandler(object sender, _DAmp3djEvents_CddbServersListAvailableEvent e);

	public delegate void _DAmp3djEvents_CddbAlbumInfoAvailableEventHandler(object sender, _DAmp3djEvents_CddbAlbumInfoAvailableEvent e);

	public delegate void _DAmp3djEvents_CdCoverURLsAvailableEventHandler(object sender, _DAmp3djEvents_CdCoverURLsAvailableEvent e);

	public delegate void _DAmp3djEvents_CdCoverPictureFileAvailableEventHandler(object sender, _DAmp3djEvents_CdCoverPictureFileAvailableEvent e);

	public delegate void _DAmp3djEvents_EqualizerLoadedEventHandler(object sender, _DAmp3djEvents_EqualizerLoadedEvent e);

	public delegate void _DAmp3djEvents_BeatsAvailableOfflineEventHandler(object sender, _DAmp3djEvents_BeatsAvailableOfflineEvent e);

	public delegate void _DAmp3djEvents_BeatDetectedRealTimeEventHandler(object sender, _DAmp3djEvents_BeatDetectedRealTimeEvent e);

	public delegate void _DAmp3djEvents_CuePointReachedEventHandler(object sender, _DAmp3djEvents_CuePointReachedEvent e);

	public delegate void _DAmp3djEvents_LrcFileAvailableEventHandler(object sender, _DAmp3djEvents_LrcFileAvailableEvent e);

	public delegate void _DAmp3djEvents_LrcAdvanceTimeLineFullEventHandler(object sender, _DAmp3djEvents_LrcAdvanceTimeLineFullEvent e);

	public delegate void _DAmp3djEvents_LrcRealTimeLineFullEventHandler(object sender, _DAmp3djEvents_LrcRealTimeLineFullEvent e);

	public delegate void _DAmp3djEvents_LrcRealTimeLinePortionEventHandler(object sender, _DAmp3djEvents_LrcRealTimeLinePortionEvent e);

	public delegate void _DAmp3djEvents_CuePointsLoadedEventHandler(object sender, _DAmp3djEvents_CuePointsLoadedEvent e);

	/// <summary>
	/// The casting player (71–75), stream mixer (77–79) and audio extraction (81–85) events are
	/// also split into one delegate per stage.
	/// </summary>
	public delegate void _DAmp3djEvents_CastingPlayerStartEventHandler(object sender, _DAmp3djEvents_CastingPlayerStartEvent e);

	public delegate void _DAmp3djEvents_CastingPlayerPercEventHandler(object sender, _DAmp3djEvents_CastingPlayerPercEvent e);

	public delegate void _DAmp3djEvents_CastingPlayerDoneEventHandler(object sender, _DAmp3djEvents_CastingPlayerDoneEvent e);

	public delegate void _DAmp3djEvents_CastingStreamMixerStartEventHandler(object sender, _DAmp3djEvents_CastingStreamMixerStartEvent e);

	public delegate void _DAmp3djEvents_CastingStreamMixerStopEventHandler(object sender, _DAmp3djEvents_CastingStreamMixerStopEvent e);

	public delegate void _DAmp3djEvents_AudioExtractFromVideoStartEventHandler(object sender, _DAmp3djEvents_AudioExtractFromVideoStartEvent e);

	public delegate void _DAmp3djEvents_AudioExtractFromVideoPercEventHandler(object sender, _DAmp3djEvents_AudioExtractFromVideoPercEvent e);

	public delegate void _DAmp3djEvents_AudioExtractFromVideoDoneEventHandler(object sender, _DAmp3djEvents_AudioExtractFromVideoDoneEvent e);

	/// <summary>
	/// DownloadPercentage has its own delegate, separate from DownloadComplete and
	/// DownloadBuffering at 35–37, so each of the three needs its own handler.
	/// </summary>
	public delegate void _DAmp3djEvents_DownloadPercentageEventHandler(object sender, _DAmp3djEvents_DownloadPercentageEvent e);
}

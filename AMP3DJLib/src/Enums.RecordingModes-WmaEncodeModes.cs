/*
 * Declares the remaining int-backed option sets, for recording, layout, tags, speakers, volume,
 * WAV chunk fields, waveform display and encoders. Members are numbered from 0 upward in
 * declaration order, so the int is a position or an index; the only repeated values are the hidden
 * aliases in enumWmaEncodeModes. Look-alike sets are numbered independently, so an int taken from
 * one enum names a different member, or none, in another. Any int casts to these types without
 * error, so values outside the listed members can still occur.
 */
namespace AMP3DJLib {
    public enum enumRecordingModes : int {
        REC_MODE_NEW = 0,
        REC_MODE_APPEND = 1,
        REC_MODE_MIX = 2,
        REC_MODE_INSERT = 3,
        REC_MODE_OVERWRITE = 4,
    }
    /// <summary>
    /// Values form a 3 by 3 grid read row by row: value = row * 3 + column, with top, middle,
    /// bottom as rows 0 to 2 and left, center, right as columns 0 to 2; CENTER_BOTTOM is 2 * 3 + 1
    /// = 7.
    /// </summary>
    public enum enumRectAlignment : int {
        RECT_ALIGN_LEFT_TOP = 0,
        RECT_ALIGN_CENTER_TOP = 1,
        RECT_ALIGN_RIGHT_TOP = 2,
        RECT_ALIGN_LEFT_MIDDLE = 3,
        RECT_ALIGN_CENTER_MIDDLE = 4,
        RECT_ALIGN_RIGHT_MIDDLE = 5,
        RECT_ALIGN_LEFT_BOTTOM = 6,
        RECT_ALIGN_CENTER_BOTTOM = 7,
        RECT_ALIGN_RIGHT_BOTTOM = 8,
    }
    public enum enumResampleModes : int {
        RESAMPLE_MODE_CUSTOM_FORMAT = 0,
        RESAMPLE_MODE_NATIVE_FORMAT = 1,
    }
    public enum enumSVXEncodeModes : int {
        SVX_ENCODE_PCM_S8 = 0,
        SVX_ENCODE_PCM_S16 = 1,
    }
    /// <summary>
    /// MILLISECONDS is 0 here but 2 in enumVolumeAutomationPosUnits, and value 1 is SCALE_SECONDS
    /// here but VA_POS_UNIT_PERCENTAGE there, so a unit must be mapped by name, not by its int.
    /// </summary>
    public enum enumScaleUnits : int {
        SCALE_MILLISECONDS = 0,
        SCALE_SECONDS = 1,
        SCALE_MINUTES = 2,
        SCALE_HOURS = 3,
        SCALE_PERCENTAGE = 4,
    }
    public enum enumSoundDirections : int {
        DIRECTION_FORWARD = 0,
        DIRECTION_REVERSE = 1,
    }
    public enum enumSoundEditCommands : int {
        SOUND_EDIT_CMD_REDUCE_TO_RANGE = 0,
        SOUND_EDIT_CMD_DELETE_RANGE = 1,
        SOUND_EDIT_CMD_INSERT_SILENCE = 2,
        SOUND_EDIT_CMD_APPLY_VOLUME_FLAT = 3,
        SOUND_EDIT_CMD_APPLY_VOLUME_SLIDING = 4,
        SOUND_EDIT_CMD_APPLY_VOLUME_AUTOMATION = 5,
    }
    /// <summary>
    /// Values run 0 to 11 as plain indexes, not bit flags: SPEAKER_FRONT (0) | SPEAKER_REAR (1)
    /// gives 1, which is SPEAKER_REAR itself, so members cannot be combined.
    /// </summary>
    public enum enumSpeakers : int {
        SPEAKER_FRONT = 0,
        SPEAKER_REAR = 1,
        SPEAKER_CENTER_LFE = 2,
        SPEAKER_REAR_CENTER = 3,
        SPEAKER_FRONT_LEFT = 4,
        SPEAKER_FRONT_RIGHT = 5,
        SPEAKER_REAR_LEFT = 6,
        SPEAKER_REAR_RIGHT = 7,
        SPEAKER_CENTER = 8,
        SPEAKER_LFE = 9,
        SPEAKER_REAR_CENTER_LEFT = 10,
        SPEAKER_REAR_CENTER_RIGHT = 11,
    }
    public enum enumSpeakersConfig : int {
        SPEAKERS_STEREO = 0,
        SPEAKERS_QUADRAPHONIC = 1,
        SPEAKERS_5_1 = 2,
        SPEAKERS_7_1 = 3,
    }
    public enum enumStates : int {
        SOUND_NONE = 0,
        SOUND_PLAYING = 1,
        SOUND_PAUSED = 2,
        SOUND_STOPPED = 3,
        SOUND_BUFFERING = 4,
    }
    public enum enumStoreModes : int {
        STORE_MODE_MEMORY_BUFFER = 0,
        STORE_MODE_TEMP_FILE = 1,
    }
    public enum enumSysVolumes : int {
        SYS_MASTER_VOLUME = 0,
        SYS_WAVE_VOLUME = 1,
    }
    public enum enumTag1Fields : int {
        TAG1FIELD_TITLE = 0,
        TAG1FIELD_ARTIST = 1,
        TAG1FIELD_ALBUM = 2,
        TAG1FIELD_YEAR = 3,
        TAG1FIELD_COMMENT = 4,
        TAG1FIELD_TRACK = 5,
        TAG1FIELD_GENRE_CODE = 6,
        TAG1FIELD_GENRE_STRING = 7,
    }
    /// <summary>
    /// The first eight members match enumTag1Fields name for name and value for value, 0 to 7;
    /// COMPOSER to ALBUMARTIST add 8 to 11, which have no counterpart there.
    /// </summary>
    public enum enumTagFields : int {
        TAG_FIELD_TITLE = 0,
        TAG_FIELD_ARTIST = 1,
        TAG_FIELD_ALBUM = 2,
        TAG_FIELD_YEAR = 3,
        TAG_FIELD_COMMENT = 4,
        TAG_FIELD_TRACK = 5,
        TAG_FIELD_GENRE_CODE = 6,
        TAG_FIELD_GENRE_STRING = 7,
        TAG_FIELD_COMPOSER = 8,
        TAG_FIELD_COPYRIGHT = 9,
        TAG_FIELD_SUBTITLE = 10,
        TAG_FIELD_ALBUMARTIST = 11,
    }
    public enum enumTagTypes : int {
        TAGTYPE_ID3V1 = 0,
        TAGTYPE_ID3V2 = 1,
        TAGTYPE_ICY = 2,
        TAGTYPE_METADATA = 3,
        TAGTYPE_OGG = 4,
        TAGTYPE_WMA = 5,
        TAGTYPE_MP4 = 6,
        TAGTYPE_APE = 7,
    }
    /// <summary>
    /// Combined versions are their own values, not bit flags: TAGVER_1 (1) | TAGVER_2 (3) gives 3,
    /// which is TAGVER_2, while TAGVER_1_2 is 4.
    /// </summary>
    public enum enumTagVersions : int {
        TAGVER_NONE = 0,
        TAGVER_1 = 1,
        TAGVER_11 = 2,
        TAGVER_2 = 3,
        TAGVER_1_2 = 4,
        TAGVER_11_2 = 5,
    }
    public enum enumTextAlignment : int {
        TEXT_ALIGN_LEFT = 0,
        TEXT_ALIGN_CENTER = 1,
        TEXT_ALIGN_RIGHT = 2,
    }
    public enum enumTrackerCursorModes : int {
        TRACKER_CURSOR_MODE_ARROWS = 0,
        TRACKER_CURSOR_MODE_HANDS = 1,
        TRACKER_CURSOR_MODE_CUSTOM = 2,
    }
    public enum enumVOCEncodeModes : int {
        VOC_ENCODE_PCM_U8 = 0,
        VOC_ENCODE_PCM_S16 = 1,
        VOC_ENCODE_G711_ULAW = 2,
        VOC_ENCODE_G711_ALAW = 3,
    }
    public enum enumVideoGrabberRangeTypes : int {
        VIDEOGRABBER_STOP_ON_POSITION = 0,
        VIDEOGRABBER_STOP_ON_FRAMES_NUM = 1,
    }
    /// <summary>
    /// Units are not ordered by size: MILLISECONDS comes last at 2, after PERCENTAGE at 1.
    /// </summary>
    public enum enumVolumeAutomationPosUnits : int {
        VA_POS_UNIT_SECONDS = 0,
        VA_POS_UNIT_PERCENTAGE = 1,
        VA_POS_UNIT_MILLISECONDS = 2,
    }
    public enum enumVolumeCurves : int {
        VOLUME_CURVE_NONE = 0,
        VOLUME_CURVE_LINEAR = 1,
        VOLUME_CURVE_EXPONENTIAL = 2,
        VOLUME_CURVE_COSINE = 3,
        VOLUME_CURVE_SMOOTH = 4,
        VOLUME_CURVE_CUSTOM = 5,
    }
    public enum enumVolumeScales : int {
        SCALE_LINEAR = 0,
        SCALE_LOG = 1,
    }
    public enum enumVstInfo : int {
        VST_INFO_EFFECT_NAME = 0,
        VST_INFO_VENDOR_NAME = 1,
        VST_INFO_PRODUCT_NAME = 2,
    }
    public enum enumVstParamInfo : int {
        VST_PARAM_INFO_NAME = 0,
        VST_PARAM_INFO_LABEL = 1,
        VST_PARAM_INFO_DISPLAY = 2,
    }
    public enum enumVuBandsMode : int {
        VU_BAND_LEFTRIGHT = 0,
        VU_BAND_MIXED = 1,
    }
    public enum enumW64EncodeModes : int {
        W64_ENCODE_PCM_U8 = 0,
        W64_ENCODE_PCM_S16 = 1,
        W64_ENCODE_PCM_S24 = 2,
        W64_ENCODE_PCM_S32 = 3,
        W64_ENCODE_FLOAT32 = 4,
        W64_ENCODE_G711_ULAW = 5,
        W64_ENCODE_G711_ALAW = 6,
        W64_ENCODE_GSM_610 = 7,
        W64_ENCODE_IMA_ADPCM = 8,
        W64_ENCODE_MS_ADPCM = 9,
    }
    /// <summary>
    /// As in the numeric and string sets below, CART members come first and BEXT members follow in
    /// the same numbering: CART at 0, BEXT at 1 and 2.
    /// </summary>
    public enum enumWavChunkBinaryInfo : int {
        WAV_CHUNK_CART_BIN_Reserved = 0,
        WAV_CHUNK_BEXT_BIN_UMID_0 = 1,
        WAV_CHUNK_BEXT_BIN_Reserved = 2,
    }
    public enum enumWavChunkNumericInfo : int {
        WAV_CHUNK_CART_NUM_LevelReference = 0,
        /// <summary>
        /// The eight PostTimer values occupy 1 to 8, so PostTimer_Value_n is n + 1;
        /// PostTimer_Value_4 is 5.
        /// </summary>
        WAV_CHUNK_CART_NUM_PostTimer_Value_0 = 1,
        WAV_CHUNK_CART_NUM_PostTimer_Value_1 = 2,
        WAV_CHUNK_CART_NUM_PostTimer_Value_2 = 3,
        WAV_CHUNK_CART_NUM_PostTimer_Value_3 = 4,
        WAV_CHUNK_CART_NUM_PostTimer_Value_4 = 5,
        WAV_CHUNK_CART_NUM_PostTimer_Value_5 = 6,
        WAV_CHUNK_CART_NUM_PostTimer_Value_6 = 7,
        WAV_CHUNK_CART_NUM_PostTimer_Value_7 = 8,
        WAV_CHUNK_BEXT_NUM_TimeReferenceLow = 9,
        WAV_CHUNK_BEXT_NUM_TimeReferenceHigh = 10,
        WAV_CHUNK_BEXT_NUM_Version = 11,
    }
    /// <summary>
    /// CART and BEXT string fields share one numbering: CART takes 0 to 24 and BEXT 25 to 30, so
    /// the chunk a value belongs to follows from which range holds it.
    /// </summary>
    public enum enumWavChunkStringInfo : int {
        WAV_CHUNK_CART_STR_Version = 0,
        WAV_CHUNK_CART_STR_Title = 1,
        WAV_CHUNK_CART_STR_Artist = 2,
        WAV_CHUNK_CART_STR_CutID = 3,
        WAV_CHUNK_CART_STR_ClientID = 4,
        WAV_CHUNK_CART_STR_Category = 5,
        WAV_CHUNK_CART_STR_Classification = 6,
        WAV_CHUNK_CART_STR_OutCue = 7,
        WAV_CHUNK_CART_STR_StartDate = 8,
        WAV_CHUNK_CART_STR_StartTime = 9,
        WAV_CHUNK_CART_STR_EndDate = 10,
        WAV_CHUNK_CART_STR_EndTime = 11,
        WAV_CHUNK_CART_STR_ProducerAppID = 12,
        WAV_CHUNK_CART_STR_ProducerAppVersion = 13,
        WAV_CHUNK_CART_STR_UserDef = 14,
        /// <summary>
        /// The eight PostTimer FOURCC strings occupy 15 to 22, so PostTimer_Fourcc_n is n + 15;
        /// PostTimer_Fourcc_3 is 18.
        /// </summary>
        WAV_CHUNK_CART_STR_PostTimer_Fourcc_0 = 15,
        WAV_CHUNK_CART_STR_PostTimer_Fourcc_1 = 16,
        WAV_CHUNK_CART_STR_PostTimer_Fourcc_2 = 17,
        WAV_CHUNK_CART_STR_PostTimer_Fourcc_3 = 18,
        WAV_CHUNK_CART_STR_PostTimer_Fourcc_4 = 19,
        WAV_CHUNK_CART_STR_PostTimer_Fourcc_5 = 20,
        WAV_CHUNK_CART_STR_PostTimer_Fourcc_6 = 21,
        WAV_CHUNK_CART_STR_PostTimer_Fourcc_7 = 22,
        WAV_CHUNK_CART_STR_URL = 23,
        WAV_CHUNK_CART_STR_TagText = 24,
        WAV_CHUNK_BEXT_STR_Description = 25,
        WAV_CHUNK_BEXT_STR_Originator = 26,
        WAV_CHUNK_BEXT_STR_OriginatorReference = 27,
        WAV_CHUNK_BEXT_STR_OriginationDate = 28,
        WAV_CHUNK_BEXT_STR_OriginationTime = 29,
        WAV_CHUNK_BEXT_STR_CodHistory = 30,
    }
    /// <summary>
    /// U8 through G711_ALAW carry the same values 0 to 6 here and in enumW64EncodeModes, but the
    /// ADPCM and GSM members are reordered: GSM_610 is 9 here and 7 there, and G721_ADPCM_32 at 10
    /// exists only here.
    /// </summary>
    public enum enumWavEncodeModes : int {
        WAV_ENCODE_PCM_U8 = 0,
        WAV_ENCODE_PCM_S16 = 1,
        WAV_ENCODE_PCM_S24 = 2,
        WAV_ENCODE_PCM_S32 = 3,
        WAV_ENCODE_FLOAT32 = 4,
        WAV_ENCODE_G711_ULAW = 5,
        WAV_ENCODE_G711_ALAW = 6,
        WAV_ENCODE_IMA_ADPCM = 7,
        WAV_ENCODE_MS_ADPCM = 8,
        WAV_ENCODE_GSM_610 = 9,
        WAV_ENCODE_G721_ADPCM_32 = 10,
    }
    public enum enumWaveAnalyzerRectangles : int {
        WAVEANALYZER_RECT_TOTAL = 0,
        WAVEANALYZER_RECT_WAVEFORM = 1,
        WAVEANALYZER_RECT_WAVEFORM_LEFT_CH = 2,
        WAVEANALYZER_RECT_WAVEFORM_RIGHT_CH = 3,
        WAVEANALYZER_RECT_SB_TOP = 4,
        WAVEANALYZER_RECT_SB_BOTTOM = 5,
        WAVEANALYZER_RECT_RULER_LEFT = 6,
        WAVEANALYZER_RECT_RULER_RIGHT = 7,
        WAVEANALYZER_RECT_RULER_TOP = 8,
        WAVEANALYZER_RECT_RULER_BOTTOM = 9,
        WAVEANALYZER_RECT_SELECTION = 10,
        WAVEANALYZER_RECT_PLAYBACK_LINE = 11,
        WAVEANALYZER_RECT_CUSTOM_LINE = 12,
    }
    /// <summary>
    /// Members are indexes 0 to 21 that choose which analyzer setting is meant, not the setting's
    /// value.
    /// </summary>
    public enum enumWaveformAnalyzerParams : int {
        WaveformAnalyzer_bAppearance3d = 0,
        WaveformAnalyzer_colorWaveLine = 1,
        WaveformAnalyzer_colorWaveBackground = 2,
        WaveformAnalyzer_colorWavePositionLine = 3,
        WaveformAnalyzer_colorWavePlaybackLine = 4,
        WaveformAnalyzer_colorRulersBackground = 5,
        WaveformAnalyzer_colorRulersLines = 6,
        WaveformAnalyzer_colorRulersText = 7,
        WaveformAnalyzer_colorScrollbarsBackground = 8,
        WaveformAnalyzer_colorScrollbarsThumb = 9,
        WaveformAnalyzer_bRulerAmplitudeVisibleLeft = 10,
        WaveformAnalyzer_bRulerAmplitudeVisibleRight = 11,
        WaveformAnalyzer_bRulerTimeVisibleTop = 12,
        WaveformAnalyzer_bRulerTimeVisibleBottom = 13,
        WaveformAnalyzer_bScrollbarVisibleTop = 14,
        WaveformAnalyzer_bScrollbarVisibleBottom = 15,
        WaveformAnalyzer_nResolution = 16,
        WaveformAnalyzer_fZoomFactor = 17,
        WaveformAnalyzer_nStereoVisualizationMode = 18,
        WaveformAnalyzer_nWavePositionLineType = 19,
        WaveformAnalyzer_nWavePlaybackLineType = 20,
        WaveformAnalyzer_bWavePlaybackLineVisible = 21,
    }
    public enum enumWaveformLineModes : int {
        LINE_MODE_DOTTED = 0,
        LINE_MODE_DASHED = 1,
        LINE_MODE_SOLID = 2,
    }
    /// <summary>
    /// Three-level set kept apart from enumWaveformResolutions: LOW is 0 here but WAVEFORM_RES_LOW
    /// is 2 there, where seven levels run from MINIMUM at 0 to MAXIMUM at 6.
    /// </summary>
    public enum enumWaveformRes : int {
        WAVE_RES_LOW = 0,
        WAVE_RES_MEDIUM = 1,
        WAVE_RES_HIGH = 2,
    }
    public enum enumWaveformResolutions : int {
        WAVEFORM_RES_MINIMUM = 0,
        WAVEFORM_RES_VERY_LOW = 1,
        WAVEFORM_RES_LOW = 2,
        WAVEFORM_RES_MIDDLE = 3,
        WAVEFORM_RES_HIGH = 4,
        WAVEFORM_RES_VERY_HIGH = 5,
        WAVEFORM_RES_MAXIMUM = 6,
    }
    public enum enumWaveformStereoModes : int {
        STEREO_MODE_CHANNELS_BOTH = 0,
        STEREO_MODE_CHANNELS_LEFT = 1,
        STEREO_MODE_CHANNELS_RIGHT = 2,
        STEREO_MODE_CHANNELS_MIXED = 3,
    }
    /// <summary>
    /// MIXED is 2 here but STEREO_MODE_CHANNELS_MIXED is 3 in enumWaveformStereoModes, which adds a
    /// both-channels member at 0, so the two sets do not line up by value.
    /// </summary>
    public enum enumWaveformTypes : int {
        WAVEFORM_TYPE_LEFT = 0,
        WAVEFORM_TYPE_RIGHT = 1,
        WAVEFORM_TYPE_MIXED = 2,
    }
    public enum enumWaveformUpdateRes : int {
        UPDATE_RES_LOW = 0,
        UPDATE_RES_MIDDLE = 1,
        UPDATE_RES_HIGH = 2,
    }
    public enum enumWindowTypes : int {
        WINDOW_TYPE_BARTLETT = 0,
        WINDOW_TYPE_BLACKMAN = 1,
        WINDOW_TYPE_GAUSSIAN = 2,
        WINDOW_TYPE_HAMMING = 3,
        WINDOW_TYPE_HANNING = 4,
        WINDOW_TYPE_HARRIS = 5,
        WINDOW_TYPE_WELCH = 6,
    }
    public enum enumWmaEncodeModes : int {
        WMA_ENCODE_VBR_QUALITY = 0,
        /// <summary>
        /// WMA_ENCODE_CBR is hidden from COM type-library browsers by TypeLibVar FHidden and shares
        /// 1 with WMA_ENCODE_CBR_STD_16; either name parses to the same value, and Enum.ToString
        /// does not promise which of the two names it returns for 1.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVar(System.Runtime.InteropServices.TypeLibVarFlags.FHidden)]
        WMA_ENCODE_CBR = 1,
        WMA_ENCODE_CBR_STD_16 = 1,
        /// <summary>
        /// Hidden alias of WMA_ENCODE_PROFILE_STD; both are 2, so comparing against either name
        /// matches the same setting.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVar(System.Runtime.InteropServices.TypeLibVarFlags.FHidden)]
        WMA_ENCODE_PROFILE = 2,
        WMA_ENCODE_PROFILE_STD = 2,
        WMA_ENCODE_CBR_PRO_16 = 3,
        WMA_ENCODE_CBR_PRO_24 = 4,
        WMA_ENCODE_PROFILE_PRO = 5,
    }
}

/*
 * Declares the int-backed option sets that callers pass to pick filters, graphics, encoders,
 * playlist fields and recorder settings. All but enumRecorderBitDepths number their members from 0
 * in declaration order, so the int value is a position, not a measurement; enumRecorderBitDepths
 * holds the bit count itself. Sets that look alike are numbered on their own, so the same int
 * names different things in different enums, and a value must not be carried from one enum to
 * another by casting. Any int casts to these types without error, so a value outside the listed
 * members can still be held.
 */
namespace AMP3DJLib {
    public enum enumFilterNames : int {
        FILTER_NAME_BESSEL = 0,
        FILTER_NAME_BUTTERWORTH = 1,
        FILTER_NAME_HAMMING = 2,
        FILTER_NAME_HANNING = 3,
        FILTER_NAME_BLACKMAN = 4,
        FILTER_NAME_RECTANGULAR = 5,
        FILTER_NAME_KAISER = 6,
    }
    public enum enumFilterTypes : int {
        FILTER_TYPE_LOW_PASS = 0,
        FILTER_TYPE_HIGH_PASS = 1,
        FILTER_TYPE_BAND_PASS = 2,
        FILTER_TYPE_BAND_STOP = 3,
    }
    /// <summary>
    /// NONE is 0, so a field of this type that is never assigned reads as no grabbed frames.
    /// </summary>
    public enum enumFramesSet : int {
        TYPE_OF_GRABBED_FRAME_NONE = 0,
        TYPE_OF_GRABBED_FRAME_FILES = 1,
        TYPE_OF_GRABBED_FRAME_BITMAPS = 2,
    }
    public enum enumGranulType : int {
        GRANUL_SECONDS = 0,
        GRANUL_PERCENTAGE = 1,
    }
    public enum enumGraphicBarOrientations : int {
        GRAPHIC_BAR_ORIENT_VERTICAL = 0,
        GRAPHIC_BAR_ORIENT_HORIZONTAL = 1,
    }
    public enum enumGraphicBarShapes : int {
        GRAPHIC_BAR_SHAPE_RECT = 0,
        GRAPHIC_BAR_SHAPE_ROUND_RECT = 1,
        GRAPHIC_BAR_SHAPE_ELLIPSE = 2,
    }
    /// <summary>
    /// Members are indexes 0 to 7 that pick which bar setting is meant, not the value that setting
    /// takes.
    /// </summary>
    public enum enumGraphicBarsParams : int {
        GraphicBar_nOrientation = 0,
        GraphicBar_bAppearance3d = 1,
        GraphicBar_bSmoothing = 2,
        GraphicBar_bAutomaticDrop = 3,
        GraphicBar_colorStart = 4,
        GraphicBar_colorEnd = 5,
        GraphicBar_colorBackground = 6,
        GraphicBar_nShape = 7,
    }
    public enum enumGraphicFormats : int {
        GRAPHIC_FORMAT_BMP = 0,
        GRAPHIC_FORMAT_JPEG = 1,
        GRAPHIC_FORMAT_PNG = 2,
        GRAPHIC_FORMAT_GIF = 3,
        GRAPHIC_FORMAT_TIFF = 4,
        GRAPHIC_FORMAT_TIFF_MP = 5,
    }
    /// <summary>
    /// Encode-mode sets for different formats number shared sample formats differently: PCM_S16 is
    /// 0 here, 1 in enumNISTEncodeModes and 2 in enumRAWEncodeModes, so each set is valid only with
    /// its own format.
    /// </summary>
    public enum enumIRCAMEncodeModes : int {
        IRCAM_ENCODE_PCM_S16 = 0,
        IRCAM_ENCODE_PCM_S24 = 1,
        IRCAM_ENCODE_PCM_S32 = 2,
        IRCAM_ENCODE_FLOAT32 = 3,
        IRCAM_ENCODE_G711_ULAW = 4,
        IRCAM_ENCODE_G711_ALAW = 5,
    }
    /// <summary>
    /// UNDEF is 0, the value a new field or array element of this type holds by default.
    /// </summary>
    public enum enumInputChannelTypes : int {
        INPUT_CHANNEL_TYPE_UNDEF = 0,
        INPUT_CHANNEL_TYPE_MIC = 1,
        INPUT_CHANNEL_TYPE_LINEIN = 2,
        INPUT_CHANNEL_TYPE_DIGITAL_INTERFACE = 3,
        INPUT_CHANNEL_TYPE_MIDI_SYNTH = 4,
        INPUT_CHANNEL_TYPE_ANALOG_AUDIO_CD = 5,
        INPUT_CHANNEL_TYPE_PHONE = 6,
        INPUT_CHANNEL_TYPE_PC_SPEAKER = 7,
        INPUT_CHANNEL_TYPE_WAVEMIX = 8,
        INPUT_CHANNEL_TYPE_AUX = 9,
        INPUT_CHANNEL_TYPE_ANALOG = 10,
    }
    /// <summary>
    /// Lists the same five names in the same order, 0 to 4, as enumRecordingModes; they stay
    /// separate types, so C# requires an explicit cast to pass one where the other is expected.
    /// </summary>
    public enum enumLoadingModes : int {
        LOAD_MODE_NEW = 0,
        LOAD_MODE_APPEND = 1,
        LOAD_MODE_MIX = 2,
        LOAD_MODE_INSERT = 3,
        LOAD_MODE_OVERWRITE = 4,
    }
    public enum enumLrcFileIdTags : int {
        LRC_FILE_ID_TAG_TITLE = 0,
        LRC_FILE_ID_TAG_ARTIST = 1,
        LRC_FILE_ID_TAG_AUTHORS = 2,
        LRC_FILE_ID_TAG_ALBUM = 3,
        LRC_FILE_ID_TAG_CREATOR = 4,
        LRC_FILE_ID_TAG_PROGRAM = 5,
        LRC_FILE_ID_TAG_VERSION = 6,
    }
    public enum enumMemoryMediaFormats : int {
        MEMORY_MEDIA_FORMAT_UNKNOWN = 0,
        MEMORY_MEDIA_FORMAT_AVI = 1,
        MEMORY_MEDIA_FORMAT_MPEG1 = 2,
        MEMORY_MEDIA_FORMAT_MPEG2 = 3,
    }
    /// <summary>
    /// Left-button actions take 0 to 3 and the right-button ones repeat them at 4 to 7, so
    /// RIGHT_CLICK (6) is LEFT_CLICK (2) plus 4; MOVE stands alone at 8.
    /// </summary>
    public enum enumMouseActions : int {
        MOUSE_ACTION_LEFT_DOWN = 0,
        MOUSE_ACTION_LEFT_UP = 1,
        MOUSE_ACTION_LEFT_CLICK = 2,
        MOUSE_ACTION_LEFT_DBLCLICK = 3,
        MOUSE_ACTION_RIGHT_DOWN = 4,
        MOUSE_ACTION_RIGHT_UP = 5,
        MOUSE_ACTION_RIGHT_CLICK = 6,
        MOUSE_ACTION_RIGHT_DBLCLICK = 7,
        MOUSE_ACTION_MOVE = 8,
    }
    public enum enumMp3EncodeModes : int {
        MP3_ENCODE_PRESETS = 0,
        MP3_ENCODE_CBR = 1,
        MP3_ENCODE_ABR = 2,
        MP3_ENCODE_CUSTOM = 3,
    }
    public enum enumMp3EncodePresets : int {
        MP3_PRESET_MEDIUM = 0,
        MP3_PRESET_STANDARD = 1,
        MP3_PRESET_EXTREME = 2,
        MP3_PRESET_INSANE = 3,
    }
    public enum enumNISTEncodeModes : int {
        NIST_ENCODE_PCM_S8 = 0,
        NIST_ENCODE_PCM_S16 = 1,
        NIST_ENCODE_PCM_S24 = 2,
        NIST_ENCODE_PCM_S32 = 3,
        NIST_ENCODE_G711_ULAW = 4,
        NIST_ENCODE_G711_ALAW = 5,
    }
    public enum enumOggEncodeModes : int {
        OGG_ENCODE_QUALITY = 0,
        OGG_ENCODE_BITRATE = 1,
        OGG_ENCODE_CUSTOM = 2,
    }
    public enum enumOscillType : int {
        OSCILL_TYPE_LINES = 0,
        OSCILL_TYPE_DOTS = 1,
    }
    public enum enumOutputModes : int {
        OUTPUT_MODE_DIRECT = 0,
        OUTPUT_MODE_SPEAKERS = 1,
        OUTPUT_MODE_TRACK_MIXER = 2,
    }
    public enum enumPAFEncodeModes : int {
        PAF_ENCODE_PCM_S8 = 0,
        PAF_ENCODE_PCM_S16 = 1,
        PAF_ENCODE_PCM_S24 = 2,
    }
    public enum enumPVFEncodeModes : int {
        PVF_ENCODE_PCM_S8 = 0,
        PVF_ENCODE_PCM_S16 = 1,
        PVF_ENCODE_PCM_S32 = 2,
    }
    public enum enumPlayListFields : int {
        PL_STR_URL = 0,
        PL_STR_FILENAME = 1,
        PL_STR_INFO_FORMATTED_DURAT = 2,
        PL_STR_INFO_FORMATTED_DURAT_NO_MS = 3,
    }
    /// <summary>
    /// Shares its first two members with enumPlayListFields, but the formatted-duration fields sit
    /// at 18 and 19 here against 2 and 3 there, so value 2 means PL_STRING_INFO_FRAMES in this set
    /// and a formatted duration in the other.
    /// </summary>
    public enum enumPlayListFieldsForDj : int {
        PL_STRING_URL = 0,
        PL_STRING_FILENAME = 1,
        PL_STRING_INFO_FRAMES = 2,
        PL_STRING_INFO_DURATION = 3,
        PL_STRING_INFO_LEVEL = 4,
        PL_STRING_INFO_LAYER = 5,
        PL_STRING_INFO_BITRATE = 6,
        PL_STRING_INFO_FREQ = 7,
        PL_STRING_INFO_MODE = 8,
        PL_STRING_INFO_CHANNELS = 9,
        PL_STRING_INFO_TITLE = 10,
        PL_STRING_INFO_ARTIST = 11,
        PL_STRING_INFO_ALBUM = 12,
        PL_STRING_INFO_YEAR = 13,
        PL_STRING_INFO_COMMENT = 14,
        PL_STRING_INFO_TRACK = 15,
        PL_STRING_INFO_GENRECODE = 16,
        PL_STRING_INFO_GENRE_STR = 17,
        PL_STRING_INFO_FORMATTED_DURAT = 18,
        PL_STRING_INFO_FORMATTED_DURAT_NO_MS = 19,
    }
    public enum enumPlayListFormats : int {
        PLAYLIST_FORMAT_M3U = 0,
        PLAYLIST_FORMAT_PLS = 1,
        PLAYLIST_FORMAT_WPL = 2,
        PLAYLIST_FORMAT_PDJ = 3,
    }
    public enum enumPlayListItemType : int {
        PLAYLIST_ITEM_SOUND_FILE = 0,
        PLAYLIST_ITEM_PLAYLIST_FILE = 1,
        PLAYLIST_ITEM_DIRECTORY = 2,
    }
    public enum enumPlayListModes : int {
        PLAYLIST_SPEED_MODE = 0,
        PLAYLIST_FULL_MODE = 1,
        PLAYLIST_AUTOMATION_MODE = 2,
    }
    public enum enumRAWEncodeModes : int {
        RAW_ENCODE_PCM_U8 = 0,
        RAW_ENCODE_PCM_S8 = 1,
        RAW_ENCODE_PCM_S16 = 2,
        RAW_ENCODE_PCM_S24 = 3,
        RAW_ENCODE_PCM_S32 = 4,
        RAW_ENCODE_FLOAT32 = 5,
        RAW_ENCODE_G711_ULAW = 6,
        RAW_ENCODE_G711_ALAW = 7,
        RAW_ENCODE_GSM_610 = 8,
        RAW_ENCODE_DIALOGIC_VOX = 9,
    }
    /// <summary>
    /// Values are the bit depth itself rather than a position: casting BIT_DEPTH_16 to int gives
    /// 16, and 32 stands for the float member.
    /// </summary>
    public enum enumRecorderBitDepths : int {
        BIT_DEPTH_8 = 8,
        BIT_DEPTH_16 = 16,
        BIT_DEPTH_32_FLOAT = 32,
    }
}

/*
 * Defines the option codes this library works with, such as encode modes, output formats,
 * channels, effects and presets. Each member is given an explicit integer, so that number is what
 * a value means, not where the member is declared. Renumbering a member would change how values
 * already passed or received are read. Some of these enums, such as enumBoolean, are argument
 * types in _DActiveSoundEditorEvents. Numbers are not shared across enums: the same codec can have
 * a different value in each format's enum.
 */
namespace ACTIVESOUNDEDITORLib
{
    /// <summary>
    /// Unsigned 8-bit PCM takes 0 here, so each later mode is one higher than its AU and CAF
    /// counterpart. For example, signed 16-bit PCM is 2 here but 1 in enumAUEncodeModes and
    /// enumCAFEncodeModes, so map between formats by name, never by number.
    /// </summary>
    public enum enumAIFFEncodeModes
    {
        AIFF_ENCODE_PCM_U8 = 0,
        AIFF_ENCODE_PCM_S8 = 1,
        AIFF_ENCODE_PCM_S16 = 2,
        AIFF_ENCODE_PCM_S24 = 3,
        AIFF_ENCODE_PCM_S32 = 4,
        AIFF_ENCODE_FLOAT32 = 5,
        AIFF_ENCODE_G711_ULAW = 6,
        AIFF_ENCODE_G711_ALAW = 7,
        AIFF_ENCODE_GSM_610 = 8
    }

    /// <summary>
    /// The last three members are ADPCM modes that have no match in the AIFF or CAF enums. A mode
    /// chosen here therefore cannot always be carried over to those formats.
    /// </summary>
    public enum enumAUEncodeModes
    {
        AU_ENCODE_PCM_S8 = 0,
        AU_ENCODE_PCM_S16 = 1,
        AU_ENCODE_PCM_S24 = 2,
        AU_ENCODE_PCM_S32 = 3,
        AU_ENCODE_FLOAT32 = 4,
        AU_ENCODE_G711_ULAW = 5,
        AU_ENCODE_G711_ALAW = 6,
        AU_ENCODE_G721_ADPCM_32 = 7,
        AU_ENCODE_G723_ADPCM_24 = 8,
        AU_ENCODE_G723_ADPCM_40 = 9
    }

    public enum enumAacEncodeModes
    {
        AAC_ENCODE_VBR_QUALITY = 0,
        AAC_ENCODE_CUSTOM = 1
    }

    public enum enumAcmEncodeModes
    {
        ACM_ENCODE_USE_CODEC_INDEX = 0,
        ACM_ENCODE_USE_WAV_FORMAT = 1,
        ACM_ENCODE_USE_WAV_FORMAT_FROM_URL = 2
    }

    /// <summary>
    /// Values start at 100, so 0, the default of an unset field of this type, names no resolution.
    /// MINIMUM through MAXIMUM run without gaps from 100 to 106.
    /// </summary>
    public enum enumAnalyzerResolutions
    {
        WAVEANALYZER_RES_MINIMUM = 100,
        WAVEANALYZER_RES_VERY_LOW = 101,
        WAVEANALYZER_RES_LOW = 102,
        WAVEANALYZER_RES_MIDDLE = 103,
        WAVEANALYZER_RES_HIGH = 104,
        WAVEANALYZER_RES_VERY_HIGH = 105,
        WAVEANALYZER_RES_MAXIMUM = 106
    }

    public enum enumAsioChannelModes
    {
        ASIO_CHANNEL_MODE_MULTI = 0,
        ASIO_CHANNEL_MODE_STEREO = 1,
        ASIO_CHANNEL_MODE_MIRROR_STEREO = 2,
        ASIO_CHANNEL_MODE_MIRROR_MONO = 3
    }

    public enum enumAudioRendererModes
    {
        AUDIO_RENDERER_MODE_CUSTOM = 0,
        AUDIO_RENDERER_MODE_CUSTOM_RESAMPLE_STEREO = 1,
        AUDIO_RENDERER_MODE_CUSTOM_NO_SURROUND = 2,
        AUDIO_RENDERER_MODE_DS_STANDARD = 3,
        AUDIO_RENDERER_MODE_NULL = 4
    }

    /// <summary>
    /// NONE is 0, so a default-initialized value selects no BPM source.
    /// </summary>
    public enum enumBPMSources
    {
        BPM_SOURCE_NONE = 0,
        BPM_SOURCE_IN = 1,
        BPM_SOURCE_OUT = 2
    }

    public enum enumBitmapModes
    {
        BITMAP_MODE_TOP_LEFT = 0,
        BITMAP_MODE_CENTER = 1,
        BITMAP_MODE_STRETCH = 2,
        BITMAP_MODE_TILE = 3
    }

    /// <summary>
    /// Carries truth as an integer instead of a .NET bool. Event arguments such as bResult in
    /// SoundLoadingDone and SoundEditDone use it, so compare against BOOL_TRUE or BOOL_FALSE rather
    /// than casting.
    /// </summary>
    public enum enumBoolean
    {
        BOOL_FALSE = 0,
        BOOL_TRUE = 1
    }

    /// <summary>
    /// Without an unsigned 8-bit or GSM mode, the numbering matches enumAUEncodeModes member for
    /// member from PCM_S8 at 0 to G711_ALAW at 6, and ends there.
    /// </summary>
    public enum enumCAFEncodeModes
    {
        CAF_ENCODE_PCM_S8 = 0,
        CAF_ENCODE_PCM_S16 = 1,
        CAF_ENCODE_PCM_S24 = 2,
        CAF_ENCODE_PCM_S32 = 3,
        CAF_ENCODE_FLOAT32 = 4,
        CAF_ENCODE_G711_ULAW = 5,
        CAF_ENCODE_G711_ALAW = 6
    }

    public enum enumCastEncodeModes
    {
        CAST_ENCODE_QUALITY = 0,
        CAST_ENCODE_BITRATE = 1
    }

    public enum enumCdActions
    {
        CD_ACTION_OPEN = 0,
        CD_ACTION_CLOSE = 1
    }

    public enum enumCdCoverSizes
    {
        CD_COVER_SIZE_SMALL = 0,
        CD_COVER_SIZE_MEDIUM = 1,
        CD_COVER_SIZE_LARGE = 2
    }

    public enum enumCdIdCodes
    {
        CD_IDENTIF_TEXT = 0,
        CD_IDENTIF_CDDB = 1
    }

    public enum enumCdStates
    {
        CD_STATUS_OPEN = 0,
        CD_STATUS_CLOSED = 1,
        CD_STATUS_READY = 2,
        CD_STATUS_BUSY = 3
    }

    public enum enumCddbAlbumInfo
    {
        CDDB_ALBUM_TITLE = 0,
        CDDB_ALBUM_ARTIST = 1,
        CDDB_ALBUM_YEAR = 2,
        CDDB_ALBUM_GENRE = 3,
        CDDB_ALBUM_CLIENT_INFO = 4
    }

    /// <summary>
    /// BOTH is 0, so a default-initialized value selects both channels, not the left one.
    /// </summary>
    public enum enumChannels
    {
        CHANNELS_BOTH = 0,
        CHANNELS_LEFT = 1,
        CHANNELS_RIGHT = 2
    }

    public enum enumDirectXEffects
    {
        DX_CHORUS = 0,
        DX_COMPRESSOR = 1,
        DX_DISTORTION = 2,
        DX_ECHO = 3,
        DX_FLANGER = 4,
        DX_GARGLE = 5,
        DX_I3DL2REVERB = 6,
        DX_PARAMEQ = 7,
        DX_REVERB = 8
    }

    public enum enumDriverTypes
    {
        DRIVER_TYPE_DIRECT_SOUND = 0,
        DRIVER_TYPE_ASIO = 1,
        DRIVER_TYPE_BOTH_DS_FIRST = 2,
        DRIVER_TYPE_BOTH_ASIO_FIRST = 3
    }

    public enum enumDspExternalFunctions
    {
        DSP_FUNC_CALLBACK = 0,
        DSP_FUNC_PARAMS_GET = 1,
        DSP_FUNC_PARAMS_SET = 2,
        DSP_FUNC_COMMAND_SEND = 3,
        DSP_FUNC_EDITOR_DISPLAY = 4,
        DSP_FUNC_EDITOR_GET_INFO = 5
    }

    /// <summary>
    /// NONE is -1, so the 26 presets occupy 0 through 25. A default-initialized value is 0, which
    /// is EAX_GENERIC rather than EAX_NONE, so turning the effect off needs an explicit EAX_NONE.
    /// </summary>
    public enum enumEaxEffects
    {
        EAX_NONE = -1,
        EAX_GENERIC = 0,
        EAX_PADDEDCELL = 1,
        EAX_ROOM = 2,
        EAX_BATHROOM = 3,
        EAX_LIVINGROOM = 4,
        EAX_STONEROOM = 5,
        EAX_AUDITORIUM = 6,
        EAX_CONCERTHALL = 7,
        EAX_CAVE = 8,
        EAX_ARENA = 9,
        EAX_HANGAR = 10,
        EAX_CARPETEDHALLWAY = 11,
        EAX_HALLWAY = 12,
        EAX_STONECORRIDOR = 13,
        EAX_ALLEY = 14,
        EAX_FOREST = 15,
        EAX_CITY = 16,
        EAX_MOUNTAINS = 17,
        EAX_QUARRY = 18,
        EAX_PLAIN = 19,
        EAX_PARKINGLOT = 20,
        EAX_SEWERPIPE = 21,
        EAX_UNDERWATER = 22,
        EAX_DRUGGED = 23,
        EAX_DIZZY = 24,
        EAX_PSYCHOTIC = 25
    }

    /// <summary>
    /// NOFILE is 0, so a default-initialized value means no output file. The twenty formats run
    /// without gaps from 0 to 19.
    /// </summary>
    public enum enumEncodingFormats
    {
        ENCODING_FORMAT_NOFILE = 0,
        ENCODING_FORMAT_WAV = 1,
        ENCODING_FORMAT_MP3 = 2,
        ENCODING_FORMAT_WMA = 3,
        ENCODING_FORMAT_OGG = 4,
        ENCODING_FORMAT_WAV_IEEE_FLOAT = 5,
        ENCODING_FORMAT_AAC = 6,
        ENCODING_FORMAT_ACM = 7,
        ENCODING_FORMAT_AIFF = 8,
        ENCODING_FORMAT_AU = 9,
        ENCODING_FORMAT_PAF = 10,
        ENCODING_FORMAT_SVX = 11,
        ENCODING_FORMAT_NIST = 12,
        ENCODING_FORMAT_IRCAM = 13,
        ENCODING_FORMAT_VOC = 14,
        ENCODING_FORMAT_W64 = 15,
        ENCODING_FORMAT_PVF = 16,
        ENCODING_FORMAT_CAF = 17,
        ENCODING_FORMAT_RAW = 18,
        ENCODING_FORMAT_FLAC = 19
    }

    /// <summary>
    /// Seventeen presets numbered 0 to 16 without gaps, so a value outside that range names no
    /// preset.
    /// </summary>
    public enum enumEqualizerPresets
    {
        EQU_PRESET_WINAMP_CLASSICAL = 0,
        EQU_PRESET_WINAMP_CLUB = 1,
        EQU_PRESET_WINAMP_DANCE = 2,
        EQU_PRESET_WINAMP_FULL_BASS = 3,
        EQU_PRESET_WINAMP_FULL_BASS_TREBLE = 4,
        EQU_PRESET_WINAMP_FULL_TREBLE = 5,
        EQU_PRESET_WINAMP_LAPTOP_SPEAKERS = 6,
        EQU_PRESET_WINAMP_LARGE_HALL = 7,
        EQU_PRESET_WINAMP_LIVE = 8,
        EQU_PRESET_WINAMP_PARTY = 9,
        EQU_PRESET_WINAMP_POP = 10,
        EQU_PRESET_WINAMP_REGGAE = 11,
        EQU_PRESET_WINAMP_ROCK = 12,
        EQU_PRESET_WINAMP_SKA = 13,
        EQU_PRESET_WINAMP_SOFT = 14,
        EQU_PRESET_WINAMP_SOFT_ROCK = 15,
        EQU_PRESET_WINAMP_TECHNO = 16
    }
}
